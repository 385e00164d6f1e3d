' Fills the PDF template 6.pdf with the values of one record: it loads the file from PathModelli,
' writes CF, the characters of MODULO and a fixed set of Dato entries onto the template's last
' page, then passes the processor to SalvaFile. Every value is drawn the same way: a PointF with a
' fixed x and the current row y is passed with the page and 96, 96 to ConvertCoordinates, and the
' result is where DrawString places the text. Each block starts by setting y again for its row.
' When Prova is True, several fields are replaced by X placeholders. Some Dato entries are
' rewritten in place, so the caller's array sees those changes.
Imports System.Drawing
Imports ADODB
Imports DevExpress.Pdf
Imports DevExpress.Utils
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors
Imports System.Windows.Forms
Imports DevExpress.Docs
Imports System.Drawing.Text


Partial Public Class clsStampaModelloSintetico

    '------------Modifica 19/05/2011 
    Sub CreaFoglio6(Dato() As String, PROGRESSIVO As String, MODULO As String,
                    CF As String)
        ' These hold single characters split from MODULO. They stay empty when MODULO has neither
        ' one nor two characters.
        Dim MODULOPR As String = ""
        Dim MODULOSE As String = ""
        Dim y, z As Short

        ' The template is loaded from disk on each call, so every call draws onto a fresh copy and
        ' never onto the output of an earlier call.
        Dim MyPdfProcessor As New PdfDocumentProcessor
        MyPdfProcessor.LoadDocument(PathModelli & "\6.pdf")
        ' Text is drawn onto the template's last page (index Pages.Count - 1). It reaches that
        ' page only when AddToPageForeground runs near the end. The Using block disposes the
        ' graphics object after SalvaFile returns.
        Using Graphics As PdfGraphics = MyPdfProcessor.CreateGraphics()

        'prendo l'ultima pagina del documento
        Dim page As PdfPage = MyPdfProcessor.Document.Pages(MyPdfProcessor.Document.Pages.Count - 1)
        ' Brushes.Black is a shared stock brush, so unlike the font it is not placed in a Using
        ' block.
        Dim blackBrush As SolidBrush = CType(Brushes.Black, SolidBrush)
        ' Lucida Console is a monospaced font, so every character of a drawn value takes the same
        ' width.
        Using redFont As Font = New Font("Lucida Console", 8, FontStyle.Regular)
        Dim j As PointF
        j = New PointF()
        Dim k As PointF
        k = New PointF()
        j = New PointF(128, 27)
        k = ConvertCoordinates(j, page, 96, 96)
        Graphics.DrawString(CF, redFont, blackBrush, k)


        ' MODULO fills two boxes. With "12", "1" goes at x 544 and "2" goes at x 560. A length
        ' other than one or two draws nothing.
        If Len(MODULO) = 2 Then
            MODULOPR = Mid(MODULO, 1, 1)
            MODULOSE = Mid(MODULO, 2, 1)
            j = New PointF(544, 27)
            k = ConvertCoordinates(j, page, 96, 96)
            Graphics.DrawString(MODULOPR, redFont, blackBrush, k)
            j = New PointF(560, 27)
            k = ConvertCoordinates(j, page, 96, 96)
            Graphics.DrawString(MODULOSE, redFont, blackBrush, k)
        ElseIf Len(MODULO) = 1 Then
            ' A single character, for example "7", goes into the right-hand box at x 560 and
            ' leaves the box at x 544 blank.
            MODULOPR = Mid(MODULO, 1, 1)
            j = New PointF(560, 27)
            k = ConvertCoordinates(j, page, 96, 96)
            Graphics.DrawString(MODULOPR, redFont, blackBrush, k)
        End If

        ' SCHERMATA 1
        y = 73
        '--------------------Modifica 16/03/2015--------------------
        Dato(74) = Replace(Dato(74), "/", "")
        ' Slashes are removed from Dato(74) and Dato(75) before the length checks below. The
        ' cleaned values are written back into the caller's array.
        Dato(75) = Replace(Dato(75), "/", "")
        '--------------------17/03/2015-----------------------------------

        If Prova = True Then Dato(96) = "1"


        ' When Prova is True, both boxes show "XX" whatever Dato(74) holds.
        If Prova = True Then
            j = New PointF(130, y)
            k = ConvertCoordinates(j, page, 96, 96)
            Graphics.DrawString("XX", redFont, blackBrush, k)

            j = New PointF(150, y)
            k = ConvertCoordinates(j, page, 96, 96)
            Graphics.DrawString("XX", redFont, blackBrush, k)
        Else
            ' Only a six-character value is drawn, split 2 + 4. For example "03/2014" becomes
            ' "032014", which puts "03" at x 130 and "2014" at x 150. Any other length leaves both
            ' boxes blank.
            If Len(Dato(74)) = 6 Then

                j = New PointF(130, y)
                k = ConvertCoordinates(j, page, 96, 96)
                Graphics.DrawString(Mid(Dato(74), 1, 2), redFont, blackBrush, k)

                j = New PointF(150, y)
                k = ConvertCoordinates(j, page, 96, 96)
                Graphics.DrawString(Mid(Dato(74), 3, 4), redFont, blackBrush, k)
            End If
        End If

        If Prova = True Then

            j = New PointF(198, y)
            k = ConvertCoordinates(j, page, 96, 96)
            Graphics.DrawString("XX", redFont, blackBrush, k)

            j = New PointF(220, y)
            k = ConvertCoordinates(j, page, 96, 96)
            Graphics.DrawString("XX", redFont, blackBrush, k)
        Else
            ' This uses the same 2 + 4 split as Dato(74), at x 198 and x 220 on the same row.
            If Len(Dato(75)) = 6 Then

                j = New PointF(198, y)
                k = ConvertCoordinates(j, page, 96, 96)
                Graphics.DrawString(Mid(Dato(75), 1, 2), redFont, blackBrush, k)

                j = New PointF(220, y)
                k = ConvertCoordinates(j, page, 96, 96)
                Graphics.DrawString(Mid(Dato(75), 3, 4), redFont, blackBrush, k)
            End If

        End If

        j = New PointF(280, y)
        k = ConvertCoordinates(j, page, 96, 96)
        ' FormattaADestra is called here with 11 and 2, as it is for every formatted field on this
        ' sheet. Its result is drawn exactly as returned.
        Graphics.DrawString(FormattaADestra(Dato(76), 11, 2), redFont, blackBrush, k)

        '-------------Rigo 107
        y = 113

        j = New PointF(135, y)
        k = ConvertCoordinates(j, page, 96, 96)
        ' Dato(77) and Dato(78) are drawn as received, without FormattaADestra.
        Graphics.DrawString(Dato(77), redFont, blackBrush, k)

        j = New PointF(250, y)
        k = ConvertCoordinates(j, page, 96, 96)
        Graphics.DrawString(Dato(78), redFont, blackBrush, k)

        '-------------Rigo125

        y = 137
        j = New PointF(135, y)
        k = ConvertCoordinates(j, page, 96, 96)
        Graphics.DrawString(Dato(79), redFont, blackBrush, k)

        j = New PointF(231, y)
        k = ConvertCoordinates(j, page, 96, 96)
        Graphics.DrawString(Dato(80), redFont, blackBrush, k)

        j = New PointF(292, y)
        k = ConvertCoordinates(j, page, 96, 96)
        Graphics.DrawString(FormattaADestra(Dato(81), 11, 2), redFont, blackBrush, k)

        j = New PointF(386, y)
        k = ConvertCoordinates(j, page, 96, 96)
        Graphics.DrawString(FormattaADestra(Dato(82), 11, 2), redFont, blackBrush, k)


        '-------------------------Rigo 148

        y = 160

        j = New PointF(135, y)
        k = ConvertCoordinates(j, page, 96, 96)
        Graphics.DrawString(FormattaADestra(Dato(83), 11, 2), redFont, blackBrush, k)

        j = New PointF(232, y)
        k = ConvertCoordinates(j, page, 96, 96)
        Graphics.DrawString(FormattaADestra(Dato(84), 11, 2), redFont, blackBrush, k)

        j = New PointF(335, y)
        k = ConvertCoordinates(j, page, 96, 96)
        ' Dato(85) goes through DaBooleanAX instead of FormattaADestra. Dato(96) later gets the
        ' same conversion.
        Graphics.DrawString(DaBooleanAX(Dato(85)), redFont, blackBrush, k)

        j = New PointF(386, y)
        k = ConvertCoordinates(j, page, 96, 96)
        Graphics.DrawString(FormattaADestra(Dato(86), 11, 2), redFont, blackBrush, k)

        '-------------------------------Rigo 193
        y = 205

        j = New PointF(125, y)
        k = ConvertCoordinates(j, page, 96, 96)
        ' Dato(91) is drawn as received.
        Graphics.DrawString(Dato(91), redFont, blackBrush, k)

        '-------------------------------Modifica 14/03/2013-----
        '   Cod Catastale
        If Dato(92) = "00000000000" Then Dato(92) = ""
        ' The all-zero check runs before this override, so when Prova is True all eleven boxes
        ' show X whatever Dato(92) held.
        If Prova = True Then Dato(92) = "XXXXXXXXXXX"
        ' An empty value, including one blanked by the zero check, skips all eleven boxes. Each
        ' character gets its own box. A shorter value leaves the trailing boxes empty because Mid
        ' returns an empty string past the end. Characters after the eleventh are not drawn.
        If Len(Dato(92)) > 0 Then
            j = New PointF(161, y)
            k = ConvertCoordinates(j, page, 96, 96)
            Graphics.DrawString(Mid(Dato(92), 1, 1), redFont, blackBrush, k)

            j = New PointF(175, y)
            k = ConvertCoordinates(j, page, 96, 96)
            Graphics.DrawString(Mid(Dato(92), 2, 1), redFont, blackBrush, k)

            j = New PointF(193, y)
            k = ConvertCoordinates(j, page, 96, 96)
            Graphics.DrawString(Mid(Dato(92), 3, 1), redFont, blackBrush, k)

            j = New PointF(209, y)
            k = ConvertCoordinates(j, page, 96, 96)
            Graphics.DrawString(Mid(Dato(92), 4, 1), redFont, blackBrush, k)

            j = New PointF(222, y)
            k = ConvertCoordinates(j, page, 96, 96)
            Graphics.DrawString(Mid(Dato(92), 5, 1), redFont, blackBrush, k)

            j = New PointF(237, y)
            k = ConvertCoordinates(j, page, 96, 96)
            Graphics.DrawString(Mid(Dato(92), 6, 1), redFont, blackBrush, k)

            j = New PointF(251, y)
            k = ConvertCoordinates(j, page, 96, 96)
            Graphics.DrawString(Mid(Dato(92), 7, 1), redFont, blackBrush, k)

            j = New PointF(265, y)
            k = ConvertCoordinates(j, page, 96, 96)
            Graphics.DrawString(Mid(Dato(92), 8, 1), redFont, blackBrush, k)

            j = New PointF(278, y)
            k = ConvertCoordinates(j, page, 96, 96)
            Graphics.DrawString(Mid(Dato(92), 9, 1), redFont, blackBrush, k)

            j = New PointF(294, y)
            k = ConvertCoordinates(j, page, 96, 96)
            Graphics.DrawString(Mid(Dato(92), 10, 1), redFont, blackBrush, k)

            j = New PointF(307, y)
            k = ConvertCoordinates(j, page, 96, 96)
            Graphics.DrawString(Mid(Dato(92), 11, 1), redFont, blackBrush, k)
        End If
        '-------------------------------
        Dato(93) = Replace(Dato(93), "/", "")
        ' Slashes are stripped from Dato(93) and Dato(94) and written back, as was done for
        ' Dato(74) and Dato(75).
        Dato(94) = Replace(Dato(94), "/", "")
        If Prova = True Then
            j = New PointF(335, y)
            k = ConvertCoordinates(j, page, 96, 96)
            Graphics.DrawString("XX", redFont, blackBrush, k)

            j = New PointF(354, y)
            k = ConvertCoordinates(j, page, 96, 96)
            Graphics.DrawString("XX", redFont, blackBrush, k)
        Else

            ' Here the required length is four, split 2 + 2. For example "05/12" becomes "0512",
            ' drawn as "05" at x 335 and "12" at x 354.
            If Len(Dato(93)) = 4 Then

                j = New PointF(335, y)
                k = ConvertCoordinates(j, page, 96, 96)
                Graphics.DrawString(Mid(Dato(93), 1, 2), redFont, blackBrush, k)


                j = New PointF(354, y)
                k = ConvertCoordinates(j, page, 96, 96)
                Graphics.DrawString(Mid(Dato(93), 3, 2), redFont, blackBrush, k)
            End If

        End If
        If Prova = True Then

            j = New PointF(407, y)
            k = ConvertCoordinates(j, page, 96, 96)
            Graphics.DrawString("XX", redFont, blackBrush, k)

            j = New PointF(426, y)
            k = ConvertCoordinates(j, page, 96, 96)
            Graphics.DrawString("XX", redFont, blackBrush, k)
        Else
            ' This uses the same 2 + 2 split for Dato(94), at x 407 and x 426.
            If Len(Dato(94)) = 4 Then


                j = New PointF(407, y)
                k = ConvertCoordinates(j, page, 96, 96)
                Graphics.DrawString(Mid(Dato(94), 1, 2), redFont, blackBrush, k)

                j = New PointF(426, y)
                k = ConvertCoordinates(j, page, 96, 96)
                Graphics.DrawString(Mid(Dato(94), 3, 2), redFont, blackBrush, k)
            End If

        End If

        j = New PointF(478, y)
        k = ConvertCoordinates(j, page, 96, 96)
        Graphics.DrawString(Dato(95), redFont, blackBrush, k)

        If Prova = True Then Dato(96) = "1"
        j = New PointF(545, y)
        k = ConvertCoordinates(j, page, 96, 96)
        ' When Prova is True, Dato(96) is "1" at this point, before DaBooleanAX converts it.
        Graphics.DrawString(DaBooleanAX(Dato(96)), redFont, blackBrush, k)

        '-------------------------------Rigo 221
        y = 269

        j = New PointF(125, y)
        k = ConvertCoordinates(j, page, 96, 96)
        ' Three rows of columns at x 125, 212, 298, 385 and 471 take Dato(801) through Dato(813)
        ' in order, five values per row.
        Graphics.DrawString(FormattaADestra(Dato(801), 11, 2), redFont, blackBrush, k)

        j = New PointF(212, y)
        k = ConvertCoordinates(j, page, 96, 96)
        Graphics.DrawString(FormattaADestra(Dato(802), 11, 2), redFont, blackBrush, k)

        j = New PointF(298, y)
        k = ConvertCoordinates(j, page, 96, 96)
        Graphics.DrawString(FormattaADestra(Dato(803), 11, 2), redFont, blackBrush, k)

        j = New PointF(385, y)
        k = ConvertCoordinates(j, page, 96, 96)
        Graphics.DrawString(FormattaADestra(Dato(804), 11, 2), redFont, blackBrush, k)

        j = New PointF(471, y)
        k = ConvertCoordinates(j, page, 96, 96)
        Graphics.DrawString(FormattaADestra(Dato(805), 11, 2), redFont, blackBrush, k)

        '-------------------------------Rigo 246
        y = 294

        j = New PointF(125, y)
        k = ConvertCoordinates(j, page, 96, 96)
        Graphics.DrawString(FormattaADestra(Dato(806), 11, 2), redFont, blackBrush, k)

        j = New PointF(212, y)
        k = ConvertCoordinates(j, page, 96, 96)
        Graphics.DrawString(FormattaADestra(Dato(807), 11, 2), redFont, blackBrush, k)

        j = New PointF(298, y)
        k = ConvertCoordinates(j, page, 96, 96)
        Graphics.DrawString(FormattaADestra(Dato(808), 11, 2), redFont, blackBrush, k)

        j = New PointF(385, y)
        k = ConvertCoordinates(j, page, 96, 96)
        Graphics.DrawString(FormattaADestra(Dato(809), 11, 2), redFont, blackBrush, k)

        j = New PointF(471, y)
        k = ConvertCoordinates(j, page, 96, 96)
        Graphics.DrawString(FormattaADestra(Dato(810), 11, 2), redFont, blackBrush, k)

        '-------------------------------Rigo 270
        y = 317

        j = New PointF(125, y)
        k = ConvertCoordinates(j, page, 96, 96)
        Graphics.DrawString(FormattaADestra(Dato(811), 11, 2), redFont, blackBrush, k)

        j = New PointF(212, y)
        k = ConvertCoordinates(j, page, 96, 96)
        Graphics.DrawString(FormattaADestra(Dato(812), 11, 2), redFont, blackBrush, k)

        j = New PointF(298, y)
        k = ConvertCoordinates(j, page, 96, 96)
        Graphics.DrawString(FormattaADestra(Dato(813), 11, 2), redFont, blackBrush, k)

        j = New PointF(385, y)
        k = ConvertCoordinates(j, page, 96, 96)
        ' The fourth cell of the last row takes Dato(920). Dato must therefore have at least 921
        ' elements, or this line throws an IndexOutOfRangeException.
        Graphics.DrawString(FormattaADestra(Dato(920), 11, 2), redFont, blackBrush, k)


        ' The drawn text is committed to the page only here. This must run before SalvaFile, or
        ' the saved file would lack every value drawn above.
        Graphics.AddToPageForeground(page)
        ' SalvaFile receives the processor with the filled page. The font and graphics object are
        ' disposed only after it returns, when the two Using blocks close.
        SalvaFile(MyPdfProcessor)
        End Using
        End Using

    End Sub


End Class
