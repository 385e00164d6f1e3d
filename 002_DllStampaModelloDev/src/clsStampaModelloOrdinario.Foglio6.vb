' Fills in a one-page PDF form by drawing text at fixed positions on the last page of the template
' `6.pdf`, then passes the document processor to SalvaFile. CreaFoglio6 first prints CF and MODULO
' in the header. It then rewrites a block of Dato entries in place: it blanks exact "0" values,
' runs some entries through DaBooleanAX and others through FormattaADestra. Finally it draws the
' rows from top to bottom. Every string goes into a single PdfGraphics, which is attached to the
' page only once at the end, so the order is load, draw, AddToPageForeground, SalvaFile.
Imports System.Drawing
Imports DevExpress.Pdf

Partial Public Class clsStampaModelloOrdinario

    ''' <summary>
    ''' Dato must have at least 527 elements, because index 526 is read last. The array is passed by
    ''' reference value, so the blanking and formatting done here stay in the caller's array after
    ''' the call returns.
    ''' </summary>
    Sub CreaFoglio6(ByVal Dato() As String, PROGRESSIVO As String, MODULO As String, CF As String)
        ' Pos stores the 1-based position of the first hyphen in Dato(489), or 0 if there is none.
        Dim Pos As Short
        ' From the row at 317 onward, i holds the y coordinate shared by every field of the
        ' current row; it widens to Single when PointF is built.
        Dim i As Integer
        ' Quadra and Ottavo receive the first and second characters of MODULO before they are
        ' drawn into the two header boxes.
        Dim Quadra As String = ""
        Dim Ottavo As String = ""
        ' The processor owns the loaded template and is disposed at the outermost End Using, so
        ' SalvaFile has to run before that point.
        Using processor As New PdfDocumentProcessor()
        ' PathModelli is joined to "\6.pdf" with a literal backslash; if loading fails, nothing is
        ' drawn or saved.
        processor.LoadDocument(PathModelli & "\6.pdf")
        ' Each DrawString call below goes into this graphics object; none of it reaches the page
        ' until AddToPageForeground runs near the end.
        Using export As PdfGraphics = processor.CreateGraphics()
        Dim Pagine As IList(Of PdfPage) = processor.Document.Pages
        ' Only the last page receives text, so a template with more than one page would have its
        ' earlier pages left untouched.
        Dim page As PdfPage = Pagine(Pagine.Count - 1)
        ' Brushes.Black is a shared system brush, so it stays outside any Using block; the cast
        ' works because that brush is a SolidBrush.
        Dim FontColor As SolidBrush = CType(Brushes.Black, SolidBrush)
        ' Lucida Console is monospaced, so every character takes the same width and strings of
        ' equal length end at the same x.
        Using FontEdit As Font = New Font("Lucida Console", 8, System.Drawing.FontStyle.Regular)

        ' p1 holds each raw position written in this method, while p holds what ConvertCoordinates
        ' returns for it with the page and 96, 96; only p is passed to DrawString.
        Dim p1 As System.Drawing.PointF = New System.Drawing.PointF()

        Dim p As System.Drawing.PointF = New System.Drawing.PointF()

        ' CF is drawn exactly as received, with no trimming or formatting.
        p1 = New System.Drawing.PointF(128, 27) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(CF, FontEdit, FontColor, p)

        'STAMPO IL MODULO
        If Len(MODULO) = 2 Then
            ' A two-character value fills both boxes; for example, "12" puts "1" at x 544 and "2"
            ' at x 560.
            Quadra = Mid(MODULO, 1, 1)
            Ottavo = Mid(MODULO, 2, 1)

            p1 = New System.Drawing.PointF(544, 27) : p = ConvertCoordinates(p1, page, 96, 96)
            export.DrawString(Quadra, FontEdit, FontColor, p)

            p1 = New System.Drawing.PointF(560, 27) : p = ConvertCoordinates(p1, page, 96, 96)
            export.DrawString(Ottavo, FontEdit, FontColor, p)

        ElseIf Len(MODULO) = 1 Then
            ' A single character goes to x 560, the second box, so "7" appears where the last
            ' character of a two-character value would. A length of 0, which also covers Nothing
            ' because Len returns 0, or a length above 2 prints nothing.
            Quadra = Mid(MODULO, 1, 1)

            p1 = New System.Drawing.PointF(560, 27) : p = ConvertCoordinates(p1, page, 96, 96)
            export.DrawString(Quadra, FontEdit, FontColor, p)
        End If

        'Pulisco Valori 0
        If Dato(411) = "0" Then Dato(411) = ""
        ' Only a value that is exactly "0" gets blanked; "0,00" or " 0" stays as it is. None of
        ' these indices passes through FormattaADestra later, so a blanked entry prints as empty
        ' text.
        If Dato(420) = "0" Then Dato(420) = ""
        If Dato(434) = "0" Then Dato(434) = ""
        If Dato(432) = "0" Then Dato(432) = ""
        If Dato(436) = "0" Then Dato(436) = ""
        If Dato(458) = "0" Then Dato(458) = ""
        If Dato(461) = "0" Then Dato(461) = ""
        If Dato(462) = "0" Then Dato(462) = ""
        If Dato(464) = "0" Then Dato(464) = ""
        If Dato(466) = "0" Then Dato(466) = ""
        If Dato(484) = "0" Then Dato(484) = ""


        ' Each result overwrites its entry. Dato(478) is also passed to FormattaADestra further
        ' down, so that call receives the DaBooleanAX result, not the original text.
        Dato(444) = DaBooleanAX(Dato(444))
        Dato(472) = DaBooleanAX(Dato(472))
        Dato(478) = DaBooleanAX(Dato(478))

        'FORMATTO DATI
        Dato(412) = FormattaADestra(Dato(412), 11, 2)
        ' In this method the second argument is 3, 8, 11 or 13 and the third is always 2. The
        ' returned string replaces the entry, and that formatted value is what gets drawn.
        Dato(413) = FormattaADestra(Dato(413), 11, 2)

        Dato(416) = FormattaADestra(Dato(416), 11, 2)
        Dato(417) = FormattaADestra(Dato(417), 11, 2)
        Dato(418) = FormattaADestra(Dato(418), 11, 2)
        Dato(419) = FormattaADestra(Dato(419), 11, 2)
        Dato(421) = FormattaADestra(Dato(421), 11, 2)
        Dato(422) = FormattaADestra(Dato(422), 11, 2)
        Dato(423) = FormattaADestra(Dato(423), 11, 2)

        Dato(431) = FormattaADestra(Dato(431), 11, 2)
        Dato(433) = FormattaADestra(Dato(433), 11, 2)
        Dato(435) = FormattaADestra(Dato(435), 11, 2)
        Dato(437) = FormattaADestra(Dato(437), 11, 2)
        Dato(438) = FormattaADestra(Dato(438), 11, 2)
        Dato(439) = FormattaADestra(Dato(439), 11, 2)
        ' Dato(440) and Dato(441) use 13, while their neighbours in the same row use 11.
        Dato(440) = FormattaADestra(Dato(440), 13, 2)
        Dato(441) = FormattaADestra(Dato(441), 13, 2)

        Dato(442) = FormattaADestra(Dato(442), 11, 2)
        Dato(455) = FormattaADestra(Dato(455), 11, 2)
        Dato(456) = FormattaADestra(Dato(456), 11, 2)
        Dato(457) = FormattaADestra(Dato(457), 11, 2)
        Dato(459) = FormattaADestra(Dato(459), 11, 2)

        Dato(463) = FormattaADestra(Dato(463), 8, 2)
        Dato(465) = FormattaADestra(Dato(465), 8, 2)
        Dato(467) = FormattaADestra(Dato(467), 8, 2)
        Dato(468) = FormattaADestra(Dato(468), 8, 2)
        Dato(469) = FormattaADestra(Dato(469), 8, 2)
        Dato(470) = FormattaADestra(Dato(470), 8, 2)

        ' Dato(474) and Dato(475) are the only entries formatted with 3.
        Dato(474) = FormattaADestra(Dato(474), 3, 2)
        Dato(475) = FormattaADestra(Dato(475), 3, 2)
        Dato(476) = FormattaADestra(Dato(476), 8, 2)
        Dato(477) = FormattaADestra(Dato(477), 8, 2)

        Dato(478) = FormattaADestra(Dato(478), 8, 2)
        Dato(479) = FormattaADestra(Dato(479), 8, 2)
        Dato(481) = FormattaADestra(Dato(481), 13, 2)
        Dato(482) = FormattaADestra(Dato(482), 13, 2)
        Dato(483) = FormattaADestra(Dato(483), 13, 2)
        Dato(485) = FormattaADestra(Dato(485), 11, 2)
        Dato(487) = FormattaADestra(Dato(487), 11, 2)
        Dato(488) = FormattaADestra(Dato(488), 11, 2)

        Dato(491) = FormattaADestra(Dato(491), 11, 2)
        Dato(496) = FormattaADestra(Dato(496), 13, 2)
        Dato(497) = FormattaADestra(Dato(497), 13, 2)
        Dato(498) = FormattaADestra(Dato(498), 13, 2)
        Dato(499) = FormattaADestra(Dato(499), 13, 2)
        Dato(500) = FormattaADestra(Dato(500), 13, 2)
        Dato(501) = FormattaADestra(Dato(501), 13, 2)
        Dato(511) = FormattaADestra(Dato(511), 13, 2)
        Dato(512) = FormattaADestra(Dato(512), 13, 2)
        Dato(513) = FormattaADestra(Dato(513), 13, 2)
        Dato(514) = FormattaADestra(Dato(514), 13, 2)
        Dato(515) = FormattaADestra(Dato(515), 13, 2)
        Dato(516) = FormattaADestra(Dato(516), 13, 2)
        Dato(520) = FormattaADestra(Dato(520), 13, 2)
        Dato(521) = FormattaADestra(Dato(521), 13, 2)
        Dato(522) = FormattaADestra(Dato(522), 13, 2)
        Dato(523) = FormattaADestra(Dato(523), 13, 2)
        Dato(524) = FormattaADestra(Dato(524), 13, 2)

        ' Row at y 83: Dato(411) may be empty after blanking, and it is followed by the formatted
        ' amounts in Dato(412) and Dato(413).
        p1 = New System.Drawing.PointF(125, 83) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(411), FontEdit, FontColor, p)

        p1 = New System.Drawing.PointF(162, 83) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(412), FontEdit, FontColor, p)

        p1 = New System.Drawing.PointF(269, 83) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(413), FontEdit, FontColor, p)

        'DATA DI PAGAMENTO COSTO DEL PERSONALE
        If Len(Dato(415)) > 0 Then
            ' Text that fails IsDate is skipped silently, leaving the three boxes empty. The Len
            ' check first skips empty entries. Formatting Day with "00" pads 5 to "05", while Year
            ' keeps all its digits because "00" only sets a minimum, so 2024 prints as "2024".
            If IsDate(Dato(415)) Then
                p1 = New System.Drawing.PointF(481, 83) : p = ConvertCoordinates(p1, page, 96, 96)
                export.DrawString(Format(CDate(Dato(415)).Day, "00"), FontEdit, FontColor, p)

                p1 = New System.Drawing.PointF(512, 83) : p = ConvertCoordinates(p1, page, 96, 96)
                export.DrawString(Format(CDate(Dato(415)).Month, "00"), FontEdit, FontColor, p)

                p1 = New System.Drawing.PointF(536, 83) : p = ConvertCoordinates(p1, page, 96, 96)
                export.DrawString(Format(CDate(Dato(415)).Year, "00"), FontEdit, FontColor, p)
            End If
        End If
        'RIGA 137
        p1 = New System.Drawing.PointF(125, 137) : p = ConvertCoordinates(p1, page, 96, 96)
        ' Row at y 137: four formatted amounts are followed by Dato(420), which is drawn blank if
        ' it was "0".
        export.DrawString(Dato(416), FontEdit, FontColor, p)

        p1 = New System.Drawing.PointF(228, 137) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(417), FontEdit, FontColor, p)

        p1 = New System.Drawing.PointF(331, 137) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(418), FontEdit, FontColor, p)

        p1 = New System.Drawing.PointF(433, 137) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(419), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(536, 137) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(420), FontEdit, FontColor, p)

        'RIGA 173
        p1 = New System.Drawing.PointF(125, 173) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(421), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(226, 173) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(422), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(327, 173) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(423), FontEdit, FontColor, p)
        ' Dato(424) is drawn as stored, without formatting, at y 172, one unit above the rest of
        ' its row.
        p1 = New System.Drawing.PointF(427, 172) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(424), FontEdit, FontColor, p)

        'RIGA 208
        p1 = New System.Drawing.PointF(125, 208) : p = ConvertCoordinates(p1, page, 96, 96)
        ' Row at y 208: Dato(425) to Dato(427) are drawn as stored, with no blanking or
        ' formatting.
        export.DrawString(Dato(425), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(262, 208) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(426), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(399, 208) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(427), FontEdit, FontColor, p)


        'RIGA 244
        p1 = New System.Drawing.PointF(125, 244) : p = ConvertCoordinates(p1, page, 96, 96)
        ' The row alternates between entries blanked when "0" (432, 434, 436) and amounts
        ' formatted to 11 (433, 435, 437). Dato(431) sits at y 244, while the rest use 245.
        export.DrawString(Dato(431), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(227, 245) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(432), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(263, 245) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(433), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(343, 245) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(434), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(379, 245) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(435), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(458, 245) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(436), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(493, 245) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(437), FontEdit, FontColor, p)

        'RIGA 280
        p1 = New System.Drawing.PointF(124, 279) : p = ConvertCoordinates(p1, page, 96, 96)
        ' Dato(440) and Dato(441) in this row carry the 13-wide formatting applied above.
        export.DrawString(Dato(438), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(225, 279) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(439), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(326, 280) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(440), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(427, 280) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(441), FontEdit, FontColor, p)

        'RIGA 317
        i = 317
        ' Dato(444) holds the DaBooleanAX result, and Dato(443) is drawn as stored.
        p1 = New System.Drawing.PointF(125, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(442), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(228, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(443), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(334, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(444), FontEdit, FontColor, p)

        'RIFERIMENTI INVIO MODELLO TELEMATICO
        i = 364
        ' Dato(458) and Dato(461) may be empty after blanking, and index 460 is not drawn in this
        ' row.
        p1 = New System.Drawing.PointF(125, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(455), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(191, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(456), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(261, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(457), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(352, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(458), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(391, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(459), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(492, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(461), FontEdit, FontColor, p)


        'RIGA 401
        i = 401
        ' Entries blanked when "0" (462, 464, 466) alternate with amounts formatted to 8 (463,
        ' 465), followed by 467 and 468.
        p1 = New System.Drawing.PointF(125, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(462), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(152, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(463), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(221, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(464), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(253, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(465), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(338, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(466), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(382, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(467), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(446, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(468), FontEdit, FontColor, p)

        'RIGA 436
        i = 436
        ' Dato(471) and Dato(473) are drawn as stored, and Dato(472) holds the DaBooleanAX result.
        p1 = New System.Drawing.PointF(125, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(469), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(225, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(470), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(303, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(471), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(378, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(472), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(413, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(473), FontEdit, FontColor, p)


        'RIGA 471
        i = 471
        ' Dato(478), drawn fifth in this row, has passed through DaBooleanAX and then
        ' FormattaADestra, in that order.
        p1 = New System.Drawing.PointF(125, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(474), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(209, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(475), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(288, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(476), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(375, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(477), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(425, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(478), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(497, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(479), FontEdit, FontColor, p)

        'RIGA 520
        i = 520
        ' Row at y 520 holds three amounts formatted to 13.
        p1 = New System.Drawing.PointF(125, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(481), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(244, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(482), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(365, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(483), FontEdit, FontColor, p)

        'RIGA 544
        i = 544
        ' Dato(484) may be empty after blanking, and Dato(486) is drawn as stored.
        p1 = New System.Drawing.PointF(125, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(484), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(164, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(485), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(262, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(486), FontEdit, FontColor, p)


        p1 = New System.Drawing.PointF(298, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(487), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(390, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(488), FontEdit, FontColor, p)

        ' An entry that is exactly "-" is skipped, so both boxes stay empty.
        If Dato(489) <> "-" Then
            ' InStr returns 0 when there is no hyphen, and in that case nothing from Dato(489) is
            ' drawn.
            Pos = InStr(1, Dato(489), "-")
            If Pos > 0 Then
                ' If the part before the hyphen is exactly "0", the whole entry is cleared. Both
                ' Mid calls below then read an empty string and return "", so "0-X" prints nothing
                ' in either box. "0 -X" is not cleared, because its left part is "0 ".
                If Mid(Dato(489), 1, Pos - 1) = "0" Then Dato(489) = ""
                p1 = New System.Drawing.PointF(491, i) : p = ConvertCoordinates(p1, page, 96, 96)
                ' For example, "12 - ABC" gives Pos 4, so the left box gets "12 " (not trimmed)
                ' and the right box gets "ABC" after Trim.
                export.DrawString(Mid(Dato(489), 1, Pos - 1), FontEdit, FontColor, p)

                p1 = New System.Drawing.PointF(514, i) : p = ConvertCoordinates(p1, page, 96, 96)
                ' Mid takes at most 255 characters after the hyphen, and Trim removes the
                ' surrounding spaces.
                export.DrawString(Trim(Mid(Dato(489), Pos + 1, 255)), FontEdit, FontColor, p)
            End If
        End If

        'RIGA 581
        i = 581
        ' Dato(490) and Dato(492) are blanked here rather than in the block above, using the same
        ' exact "0" rule.
        If Dato(490) = "0" Then Dato(490) = ""
        p1 = New System.Drawing.PointF(125, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(490), FontEdit, FontColor, p)

        p1 = New System.Drawing.PointF(157, i) : p = ConvertCoordinates(p1, page, 96, 96)
        ' Dato(491) was formatted to 11 above.
        export.DrawString(Dato(491), FontEdit, FontColor, p)

        If Dato(492) = "0" Then Dato(492) = ""
        p1 = New System.Drawing.PointF(233, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(492), FontEdit, FontColor, p)

        If Len(Dato(493)) > 0 Then
            ' This is the same date handling as above, placed in boxes at x 272, 297 and 316; text
            ' that is not a date leaves them empty.
            If IsDate(Dato(493)) Then
                p1 = New System.Drawing.PointF(272, i) : p = ConvertCoordinates(p1, page, 96, 96)
                export.DrawString(Format(CDate(Dato(493)).Day, "00"), FontEdit, FontColor, p)

                p1 = New System.Drawing.PointF(297, i) : p = ConvertCoordinates(p1, page, 96, 96)
                export.DrawString(Format(CDate(Dato(493)).Month, "00"), FontEdit, FontColor, p)

                p1 = New System.Drawing.PointF(316, i) : p = ConvertCoordinates(p1, page, 96, 96)
                export.DrawString(Format(CDate(Dato(493)).Year, "00"), FontEdit, FontColor, p)
            End If
        End If

        If Len(Dato(494)) > 0 Then
            ' Dato(494) uses the same date handling, placed at x 347, 373 and 393.
            If IsDate(Dato(494)) Then
                p1 = New System.Drawing.PointF(347, i) : p = ConvertCoordinates(p1, page, 96, 96)
                export.DrawString(Format(CDate(Dato(494)).Day, "00"), FontEdit, FontColor, p)

                p1 = New System.Drawing.PointF(373, i) : p = ConvertCoordinates(p1, page, 96, 96)
                export.DrawString(Format(CDate(Dato(494)).Month, "00"), FontEdit, FontColor, p)

                p1 = New System.Drawing.PointF(393, i) : p = ConvertCoordinates(p1, page, 96, 96)
                export.DrawString(Format(CDate(Dato(494)).Year, "00"), FontEdit, FontColor, p)
            End If
        End If


        ' Dato(495) is drawn as stored.
        p1 = New System.Drawing.PointF(420, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(495), FontEdit, FontColor, p)

        'RIGA 616
        i = 616
        ' Rows at y 616 and 640 hold amounts formatted to 13.
        p1 = New System.Drawing.PointF(125, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(496), FontEdit, FontColor, p)

        p1 = New System.Drawing.PointF(234, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(497), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(357, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(498), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(465, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(499), FontEdit, FontColor, p)

        'RIGA 640
        i = 640
        p1 = New System.Drawing.PointF(125, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(500), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(234, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(501), FontEdit, FontColor, p)

        'RIGA 700
        i = 700
        ' Row at y 700 holds Dato(511) to Dato(514), all formatted to 13.
        p1 = New System.Drawing.PointF(125, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(511), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(240, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(512), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(355, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(513), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(470, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(514), FontEdit, FontColor, p)


        'RIGA 736
        i = 736
        p1 = New System.Drawing.PointF(125, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(515), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(241, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(516), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(355, i) : p = ConvertCoordinates(p1, page, 96, 96)
        ' Dato(519) is drawn as stored between formatted amounts, and indices 517 and 518 are not
        ' drawn.
        export.DrawString(Dato(519), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(469, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(520), FontEdit, FontColor, p)

        'RIGA 772
        i = 772
        ' Row at y 772 holds Dato(521) to Dato(524), formatted to 13.
        p1 = New System.Drawing.PointF(125, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(521), FontEdit, FontColor, p)

        p1 = New System.Drawing.PointF(240, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(522), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(354, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(523), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(470, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(524), FontEdit, FontColor, p)

        'RIGA 808
        i = 808
        ' Index 525 is the first one above 524 that is read. If Dato is shorter than needed, an
        ' IndexOutOfRangeException is raised here after the earlier drawing, and SalvaFile is
        ' never reached.
        p1 = New System.Drawing.PointF(139, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(525), FontEdit, FontColor, p)
        p1 = New System.Drawing.PointF(240, i) : p = ConvertCoordinates(p1, page, 96, 96)
        export.DrawString(Dato(526), FontEdit, FontColor, p)


        ' This moves everything drawn through export onto the page; without it, the saved file
        ' would show the template unchanged.
        export.AddToPageForeground(page)


        ' SalvaFile runs inside the Using blocks, so the processor is still alive. Any exception
        ' earlier in the method skips it, and nothing is saved.
        SalvaFile(processor)
        End Using
        End Using
        End Using
    End Sub
End Class
