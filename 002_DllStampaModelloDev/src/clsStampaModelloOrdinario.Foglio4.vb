' Fills in one page of a PDF form from a string array. It loads the template 4.pdf from the
' PathModelli folder and takes its last page. It draws CF and the MODULO characters in the header,
' then rewrites selected Dato entries in place: exact "0" values become blank, and others pass
' through DaBooleanAX or FormattaADestra. Each value is then drawn at a fixed point, always
' converted with the same page and 96, 96 arguments. All drawing is gathered in one PdfGraphics
' object, which is attached to the page before SalvaFile gets the processor, so the text must be
' complete before the save.
Imports System.IO
Imports DevExpress.Pdf
Imports System.Drawing
Imports ADODB
Imports MondoAbacoGestioneErrore
Imports DevExpress.XtraEditors

Partial Public Class clsStampaModelloOrdinario

    ''' <summary>
    ''' Dato must hold at least 167 entries, because index 166 is read, and any entry may be tested
    ''' or drawn. Because arrays are passed by reference, the blanking and reformatting below change
    ''' the caller's array too. PROGRESSIVO is not read in this method.
    ''' </summary>
    Public Sub CreaFoglio4(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        '*********************************************+
        Dim RiquadroModulo1 As String = ""
        Dim RiquadroModulo2 As String = ""
        ' DimCar holds the single vertical position, 143, shared by both date groups, so the day,
        ' month and year boxes of Dato(8) and Dato(9) sit on the same line as Dato(5), Dato(6),
        ' Dato(7), Dato(10) and Dato(11).
        Dim DimCar As Short
        '**********************************************
        Dim documentProcessor As New PdfDocumentProcessor()
        '*********************PAGINA1 *****************
        documentProcessor.LoadDocument(PathModelli & "\4.pdf")
        ' Nothing drawn through this graphics object reaches the page until AddToPageForeground
        ' runs near the end, so every DrawString call must come before that step.
        Dim graphics As PdfGraphics = documentProcessor.CreateGraphics()
        Dim pages As IList(Of PdfPage) = documentProcessor.Document.Pages
        ' The last page is chosen and named firstPage. For a one-page template it is also the
        ' first page. A template with no pages would make the index -1 and throw.
        Dim firstPage As PdfPage = pages(pages.Count - 1)
        Dim sb As SolidBrush = Brushes.Black
        ' Lucida Console is monospaced, so each character of a value takes the same width and the
        ' string length maps straight to horizontal space in a box. The font is disposed only
        ' after the save.
        Dim f As New Font("Lucida Console", 8, FontStyle.Regular)
        Dim p0, p1 As New PointF()
        '**************PRIMO RIQUADRO1**************************

        p0 = New PointF(128, 27)
        ' p0 holds the layout point. Every point in this method goes through ConvertCoordinates
        ' with firstPage and 96, 96, so all hard-coded coordinates share one unit and one origin.
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(CF, f, sb, p1)

        'GESTIONE DEL MODULO 
        If Len(MODULO) = 2 Then
            ' A two-character MODULO is split one character per box. For example, "12" draws "1"
            ' at x 544 and "2" at x 560.
            RiquadroModulo1 = Mid(MODULO, 1, 1)
            RiquadroModulo2 = Mid(MODULO, 2, 1)
            p0 = New PointF(544, 27)
            p1 = ConvertCoordinates(p0, firstPage, 96, 96)
            graphics.DrawString(RiquadroModulo1, f, sb, p1)

            p0 = New PointF(560, 27)
            p1 = ConvertCoordinates(p0, firstPage, 96, 96)
            graphics.DrawString(RiquadroModulo2, f, sb, p1)
        ElseIf Len(MODULO) = 1 Then
            ' A single character goes in the right-hand box at x 560, the same spot as the second
            ' character of a two-character value, so "7" lines up like a units digit. An empty,
            ' Nothing or longer MODULO matches neither branch and draws nothing in these boxes.
            RiquadroModulo1 = Mid(MODULO, 1, 1)
            p0 = New PointF(560, 27)
            p1 = ConvertCoordinates(p0, firstPage, 96, 96)
            graphics.DrawString(RiquadroModulo1, f, sb, p1)
        End If
        '**************GESTIONE DEL CAMPO '0' COME EMPTY*************************

        If Dato(6) = "0" Then
            ' Only the exact string "0" is cleared, so that box prints empty. Values such as
            ' "0,00", " 0" or "00" are left as they are. The same test is repeated for indices 7,
            ' 11, 75, 151, 152 and 153.
            Dato(6) = ""
        End If
        If Dato(7) = "0" Then
            Dato(7) = ""
        End If

        If Dato(11) = "0" Then
            Dato(11) = ""
        End If

        If Dato(75) = "0" Then
            Dato(75) = ""
        End If
        If Dato(151) = "0" Then
            Dato(151) = ""
        End If
        If Dato(152) = "0" Then
            Dato(152) = ""
        End If
        If Dato(153) = "0" Then
            Dato(153) = ""
        End If
        '***********************************************
        Dato(10) = DaBooleanAX(Dato(10))
        ' DaBooleanAX replaces indices 10, 52, 54, 55, 123 and 128 with its result before drawing.
        ' These values are later drawn at the small single-value positions such as x 507 on row
        ' 143 and x 185 on row 352.
        Dato(52) = DaBooleanAX(Dato(52))
        Dato(54) = DaBooleanAX(Dato(54))
        Dato(55) = DaBooleanAX(Dato(55))
        Dato(123) = DaBooleanAX(Dato(123))
        Dato(128) = DaBooleanAX(Dato(128))
        ' FormattaADestra results overwrite the entries, and this must happen before drawing.
        ' Widths fall into three groups: 18 for indices 1 to 5, 11 for the 121 to 133 group, and
        ' 13 for the rest. The last argument is always 2.
        dato(1) = FormattaADestra(Dato(1), 18, 2)
        dato(2) = FormattaADestra(Dato(2), 18, 2)
        Dato(3) = FormattaADestra(Dato(3), 18, 2)
        Dato(4) = FormattaADestra(Dato(4), 18, 2)
        Dato(5) = FormattaADestra(Dato(5), 18, 2)
        Dato(12) = FormattaADestra(Dato(12), 13, 2)
        Dato(21) = FormattaADestra(Dato(21), 13, 2)
        Dato(22) = FormattaADestra(Dato(22), 13, 2)
        Dato(23) = FormattaADestra(Dato(23), 13, 2)
        Dato(24) = FormattaADestra(Dato(24), 13, 2)
        Dato(25) = FormattaADestra(Dato(25), 13, 2)
        Dato(26) = FormattaADestra(Dato(26), 13, 2)
        Dato(27) = FormattaADestra(Dato(27), 13, 2)
        Dato(28) = FormattaADestra(Dato(28), 13, 2)
        Dato(29) = FormattaADestra(Dato(29), 13, 2)
        Dato(30) = FormattaADestra(Dato(30), 13, 2)
        Dato(31) = FormattaADestra(Dato(31), 13, 2)
        Dato(32) = FormattaADestra(Dato(32), 13, 2)
        Dato(33) = FormattaADestra(Dato(33), 13, 2)
        Dato(34) = FormattaADestra(Dato(34), 13, 2)
        Dato(35) = FormattaADestra(Dato(35), 13, 2)
        Dato(36) = FormattaADestra(Dato(36), 13, 2)
        Dato(61) = FormattaADestra(Dato(61), 13, 2)
        Dato(62) = FormattaADestra(Dato(62), 13, 2)
        Dato(63) = FormattaADestra(Dato(63), 13, 2)
        Dato(64) = FormattaADestra(Dato(64), 13, 2)
        Dato(71) = FormattaADestra(Dato(71), 13, 2)
        Dato(72) = FormattaADestra(Dato(72), 13, 2)
        Dato(73) = FormattaADestra(Dato(73), 13, 2)
        Dato(74) = FormattaADestra(Dato(74), 13, 2)
        Dato(81) = FormattaADestra(Dato(81), 13, 2)
        Dato(82) = FormattaADestra(Dato(82), 13, 2)
        Dato(83) = FormattaADestra(Dato(83), 13, 2)
        Dato(84) = FormattaADestra(Dato(84), 13, 2)
        Dato(91) = FormattaADestra(Dato(91), 13, 2)
        Dato(92) = FormattaADestra(Dato(92), 13, 2)
        Dato(93) = FormattaADestra(Dato(93), 13, 2)
        Dato(94) = FormattaADestra(Dato(94), 13, 2)
        Dato(101) = FormattaADestra(Dato(101), 13, 2)
        Dato(102) = FormattaADestra(Dato(102), 13, 2)
        Dato(111) = FormattaADestra(Dato(111), 13, 2)
        Dato(112) = FormattaADestra(Dato(112), 13, 2)
        ' The width-11 group covers 121, 122, 124, 126, 127, 131, 132 and 133. Index 125 is not
        ' reformatted, and 123 and 128 go through DaBooleanAX instead.
        Dato(121) = FormattaADestra(Dato(121), 11, 2)
        Dato(122) = FormattaADestra(Dato(122), 11, 2)
        Dato(124) = FormattaADestra(Dato(124), 11, 2)
        Dato(126) = FormattaADestra(Dato(126), 11, 2)
        Dato(127) = FormattaADestra(Dato(127), 11, 2)
        Dato(131) = FormattaADestra(Dato(131), 11, 2)
        Dato(132) = FormattaADestra(Dato(132), 11, 2)
        Dato(133) = FormattaADestra(Dato(133), 11, 2)
        Dato(141) = FormattaADestra(Dato(141), 13, 2)
        Dato(142) = FormattaADestra(Dato(142), 13, 2)
        Dato(143) = FormattaADestra(Dato(143), 13, 2)

        ' Indices 161 to 166 use width 13 and are drawn on the last two rows, at y 699 and y 724.
        Dato(161) = FormattaADestra(Dato(161), 13, 2)
        Dato(162) = FormattaADestra(Dato(162), 13, 2)
        Dato(163) = FormattaADestra(Dato(163), 13, 2)
        Dato(164) = FormattaADestra(Dato(164), 13, 2)
        Dato(165) = FormattaADestra(Dato(165), 13, 2)
        Dato(166) = FormattaADestra(Dato(166), 13, 2)

        '*****************stampa riga1*****************
        p0 = New PointF(125, 101)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        ' The first data row is at y 101. Indices 1 to 4 are spaced about 110 units apart, at x
        ' 125, 236, 346 and 456, matching their width-18 formatting.
        graphics.DrawString(Dato(1), f, sb, p1)

        p0 = New PointF(236, 101)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(2), f, sb, p1)

        p0 = New PointF(346, 101)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(3), f, sb, p1)

        p0 = New PointF(456, 101)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)

        graphics.DrawString(Dato(4), f, sb, p1)

        p0 = New PointF(125, 143)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        ' Dato(5) begins the second row at y 143. Dato(6) and Dato(7) follow at x 233 and 284 and
        ' may be blank after the zero check.
        graphics.DrawString(Dato(5), f, sb, p1)

        p0 = New PointF(233, 143)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(6), f, sb, p1)

        p0 = New PointF(284, 143)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(7), f, sb, p1)


        DimCar = 143
        ' The Len check skips empty or Nothing values. IsDate then skips any text that does not
        ' parse as a date, so a bad value prints nothing instead of throwing in CDate. Parsing
        ' depends on the current culture.
        If Len(Dato(8)) > 0 Then
            If IsDate(Dato(8)) Then
                'codice campo
                p0 = New PointF(342, DimCar)
                p1 = ConvertCoordinates(p0, firstPage, 96, 96)
                ' Format with "00" pads to at least two digits: day 5 becomes "05" and month 3
                ' becomes "03". A year such as 2021 stays "2021", because "00" only sets a minimum
                ' width.
                graphics.DrawString(Format(CDate(Dato(8)).Day, "00"), f, sb, p1)

                p0 = New PointF(366, DimCar)
                p1 = ConvertCoordinates(p0, firstPage, 96, 96)
                graphics.DrawString(Format(CDate(Dato(8)).Month, "00"), f, sb, p1)

                'codice campo
                p0 = New PointF(380, DimCar)
                p1 = ConvertCoordinates(p0, firstPage, 96, 96)
                graphics.DrawString(Format(CDate(Dato(8)).Year, "00"), f, sb, p1)
            End If
        End If

        ' Same handling as Dato(8), but the day, month and year go at x 428, 450 and 476 on the
        ' same line.
        If Len(Dato(9)) > 0 Then
            If IsDate(Dato(9)) Then
                p0 = New PointF(428, DimCar)
                p1 = ConvertCoordinates(p0, firstPage, 96, 96)
                graphics.DrawString(Format(CDate(Dato(9)).Day, "00"), f, sb, p1)

                p0 = New PointF(450, DimCar)
                p1 = ConvertCoordinates(p0, firstPage, 96, 96)
                graphics.DrawString(Format(CDate(Dato(9)).Month, "00"), f, sb, p1)

                'codice campo
                p0 = New PointF(476, DimCar)
                p1 = ConvertCoordinates(p0, firstPage, 96, 96)
                graphics.DrawString(Format(CDate(Dato(9)).Year, "00"), f, sb, p1)
            End If
        End If

        p0 = New PointF(507, 143)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        ' Dato(10) holds the DaBooleanAX result here. Dato(11) next may have been blanked by the
        ' zero check.
        graphics.DrawString(Dato(10), f, sb, p1)

        p0 = New PointF(536, 143)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(11), f, sb, p1)
        '*************************************************************************

        p0 = New PointF(125, 185)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        ' Dato(12) stands alone on row y 185.
        graphics.DrawString(Dato(12), f, sb, p1)

        p0 = New PointF(126, 220)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        ' Row y 220 holds indices 21 to 24 at x 126, 213, 301 and 389, roughly 88 units apart.
        ' Most later amount rows reuse this column grid.
        graphics.DrawString(Dato(21), f, sb, p1)

        p0 = New PointF(213, 220)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(22), f, sb, p1)

        p0 = New PointF(301, 220)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(23), f, sb, p1)

        p0 = New PointF(389, 220)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(24), f, sb, p1)
        '*************************************************************************
        p0 = New PointF(125, 255)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        ' Row y 255 or 256 has five columns, ending at x 478. The one-unit differences in y are
        ' fixed per field.
        graphics.DrawString(Dato(25), f, sb, p1)
        p0 = New PointF(213, 256)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(26), f, sb, p1)
        p0 = New PointF(301, 256)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(27), f, sb, p1)
        p0 = New PointF(389, 255)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(28), f, sb, p1)

        p0 = New PointF(478, 256)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(29), f, sb, p1)
        '*************************************************************************
        p0 = New PointF(125, 292)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        ' Row y 292 holds only three values, indices 30 to 32.
        graphics.DrawString(Dato(30), f, sb, p1)

        p0 = New PointF(213, 292)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(31), f, sb, p1)


        p0 = New PointF(301, 292)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(32), f, sb, p1)
        '*************************************************************************

        p0 = New PointF(125, 328)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(33), f, sb, p1)

        p0 = New PointF(213, 328)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(34), f, sb, p1)

        p0 = New PointF(301, 328)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(35), f, sb, p1)

        p0 = New PointF(406, 328)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        ' On row y 328 the fourth value, index 36, sits at x 406 rather than the 389 of the rows
        ' above.
        graphics.DrawString(Dato(36), f, sb, p1)
        '*************************************************************************

        p0 = New PointF(125, 352)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        ' Dato(51) is drawn exactly as received, with no blanking or formatting. Indices 52, 54
        ' and 55 on this row carry the DaBooleanAX results.
        graphics.DrawString(Dato(51), f, sb, p1)

        p0 = New PointF(185, 352)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(52), f, sb, p1)

        p0 = New PointF(248, 353)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(54), f, sb, p1)

        p0 = New PointF(305, 353)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(55), f, sb, p1)
        '*************************************************************************
        p0 = New PointF(125, 387)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        ' Rows y 387 to 389 and below share the x 125, 212, 302 and 406 grid for four-value groups
        ' such as 61 to 64.
        graphics.DrawString(Dato(61), f, sb, p1)

        p0 = New PointF(212, 387)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(62), f, sb, p1)

        p0 = New PointF(302, 389)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(63), f, sb, p1)

        p0 = New PointF(406, 389)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(64), f, sb, p1)
        '*************************************************************************
        p0 = New PointF(125, 423)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(71), f, sb, p1)

        p0 = New PointF(212, 423)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(72), f, sb, p1)

        p0 = New PointF(302, 425)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(73), f, sb, p1)

        p0 = New PointF(406, 425)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(74), f, sb, p1)

        p0 = New PointF(507, 424)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        ' Dato(75) is drawn at x 507 after the zero check only. It is not passed through
        ' FormattaADestra.
        graphics.DrawString(Dato(75), f, sb, p1)
        '*************************************************************************
        p0 = New PointF(125, 459)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(81), f, sb, p1)

        p0 = New PointF(212, 459)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(82), f, sb, p1)

        p0 = New PointF(302, 461)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(83), f, sb, p1)

        p0 = New PointF(406, 461)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(84), f, sb, p1)

        p0 = New PointF(507, 460)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        ' Dato(85) is drawn as received, so a "0" here prints as "0", unlike Dato(75) in the row
        ' above.
        graphics.DrawString(Dato(85), f, sb, p1)
        '*************************************************************************
        p0 = New PointF(125, 495)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(91), f, sb, p1)

        p0 = New PointF(212, 495)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(92), f, sb, p1)

        p0 = New PointF(302, 497)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(93), f, sb, p1)

        p0 = New PointF(406, 497)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(94), f, sb, p1)
        '*************************************************************************
        p0 = New PointF(125, 532)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        ' Row y 532 holds two pairs: 101 and 102 at x 125 and 229, then 111 and 112 at x 358 and
        ' 463.
        graphics.DrawString(Dato(101), f, sb, p1)

        p0 = New PointF(229, 532)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(102), f, sb, p1)
        '*************************************************************************

        p0 = New PointF(358, 532)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(111), f, sb, p1)

        p0 = New PointF(463, 532)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(112), f, sb, p1)
        '*************************************************************************



        p0 = New PointF(126, 568)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        ' Row y 567 or 568 mixes width-11 amounts with Dato(123), which holds the DaBooleanAX
        ' result, and Dato(125), which is drawn as received.
        graphics.DrawString(Dato(121), f, sb, p1)

        '*****************************************************************************

        'dato(122)
        p0 = New PointF(204, 568)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(122), f, sb, p1)
        'dato(123)
        p0 = New PointF(290, 567)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(123), f, sb, p1)

        'dato(124)
        p0 = New PointF(327, 568)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(124), f, sb, p1)

        'dato(125)
        p0 = New PointF(412, 567)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        ' Dato(125) sits between the width-11 values at x 327 and x 484.
        graphics.DrawString(Dato(125), f, sb, p1)

        'dato(126)
        p0 = New PointF(484, 568)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(126), f, sb, p1)

        '******************************************************************************
        'dato(127)
        p0 = New PointF(126, 605)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        ' Row y 604 or 605 follows the same mix: amounts 127 and 131 to 133, with Dato(128)
        ' holding the DaBooleanAX result at x 228.
        graphics.DrawString(Dato(127), f, sb, p1)
        'dato(128)
        p0 = New PointF(228, 604)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(128), f, sb, p1)
        'dato(131)
        p0 = New PointF(278, 605)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(131), f, sb, p1)

        'dato(132)
        p0 = New PointF(382, 605)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(132), f, sb, p1)
        'dato(133)
        p0 = New PointF(486, 605)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(133), f, sb, p1)


        'dato(141)
        p0 = New PointF(125, 639)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        ' Indices 141 to 143 on row y 639 or 640 use width 13 and the x 125, 212, 301 columns.
        graphics.DrawString(Dato(141), f, sb, p1)
        'dato(142)
        p0 = New PointF(212, 639)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(142), f, sb, p1)
        'dato(143)
        p0 = New PointF(301, 640)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(143), f, sb, p1)

        '*******************************************************************************

        'dato(151)
        p0 = New PointF(125, 675)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        ' Indices 151 to 153 are only zero-blanked, never reformatted, so non-zero values print
        ' exactly as received.
        graphics.DrawString(Dato(151), f, sb, p1)
        'dato(152)
        p0 = New PointF(212, 675)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(152), f, sb, p1)
        'dato(153)
        p0 = New PointF(301, 676)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(153), f, sb, p1)
        '****************************************************************************************

        p0 = New PointF(124, 699)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        ' Indices 161 to 165 fill row y 699 at about 88-unit spacing. Index 166 then wraps alone
        ' to x 124 on y 724.
        graphics.DrawString(Dato(161), f, sb, p1)

        p0 = New PointF(213, 699)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(162), f, sb, p1)
        p0 = New PointF(301, 699)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(163), f, sb, p1)
        p0 = New PointF(389, 699)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(164), f, sb, p1)
        p0 = New PointF(475, 699)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(165), f, sb, p1)
        p0 = New PointF(124, 724)
        p1 = ConvertCoordinates(p0, firstPage, 96, 96)
        graphics.DrawString(Dato(166), f, sb, p1)


        'CREO IL FILE DI OUTPUT*********************************************************************
        graphics.AddToPageForeground(firstPage)
        ' AddToPageForeground places the collected drawing on the page. It has to run before
        ' SalvaFile receives the processor, or the saved document would have none of the text.
        Call SalvaFile(documentProcessor)
        ' The graphics object and then the font are released only after the save, because both are
        ' used in the drawing that AddToPageForeground commits.
        graphics.Dispose()
        f.Dispose()

    End Sub
End Class
