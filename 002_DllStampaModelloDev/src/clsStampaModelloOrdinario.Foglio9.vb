' Fills one page of a form from a PDF template: it loads 9.pdf from PathModelli, writes strings
' onto its last page at fixed positions, and hands the processor to SalvaFile. CreaFoglio9 first
' normalises the main array Dato in place, blanking certain zero values and passing chosen fields
' through DaBooleanAX or FormattaADestra. Then it draws the header (CF and MODULO) and walks the
' form row by row, downwards. The seven DatoG arrays each fill a row of twelve single-character
' cells. Positions are given in 96-DPI units and converted to page space through
' ConvertCoordinates before each draw.
Imports ADODB
Imports ZallaFenGestioneErrore
Imports DevExpress.Docs
Imports DevExpress.Pdf
Imports System.Drawing
Imports System.Drawing.Printing

Partial Public Class clsStampaModelloOrdinario

    ''' <summary>
    ''' Dato is an array, so although it is passed ByVal, the caller's elements are overwritten by
    ''' the blanking and formatting below. Dato must reach index 73, and each DatoG array must reach
    ''' index 12, because index 0 of a DatoG array is never read.
    ''' </summary>
    Public Sub CreaFoglio9(ByVal Dato() As String, PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String, ByVal DatoG1() As String, ByVal DatoG2() As String, ByVal DatoG3() As String, ByVal DatoG4() As String, ByVal DatoG5() As String, ByVal DatoG6() As String, ByVal DatoG7() As String)
        Dim modulo1 As String = ""
        Dim modulo2 As String = ""
        Dim i, i2 As Short
        ' The processor, the graphics and the font are disposed by the nested Using blocks, so
        ' SalvaFile must run inside them.
        Using p As New PdfDocumentProcessor
        p.LoadDocument(PathModelli & "\9.pdf")
        Using g As PdfGraphics = p.CreateGraphics()
        Dim Pages As IList(Of PdfPage) = p.Document.Pages
        ' Everything is drawn on the last page of the loaded template.
        Dim Page As PdfPage = Pages(Pages.Count - 1)
        ' Brushes.Black is a shared system brush, so it is left outside any Using block and is
        ' never disposed here.
        Dim b As SolidBrush = Brushes.Black
        Using font As New Font("Lucida Console", 8, FontStyle.Regular)
        Dim nuovo As New PointF
        Dim new2 As New PointF

        nuovo = New PointF(128, 27)
        ' Every coordinate pair is treated as 96-DPI horizontal and vertical units;
        ' ConvertCoordinates maps it onto the page before the string is drawn.
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(CF, font, b, new2)

        ' A two-character MODULO puts one character in each of two cells (x 544 and 560). A
        ' one-character value goes only in the right cell, so "7" lands where "07" would put its
        ' 7. Any other length, including empty, draws nothing.
        If Len(MODULO) = 2 Then
            modulo1 = Mid(MODULO, 1, 1)
            modulo2 = Mid(MODULO, 2, 1)
            nuovo = New PointF(544, 27)
            new2 = ConvertCoordinates(nuovo, Page, 96, 96)
            g.DrawString(modulo1, font, b, new2)
            nuovo = New PointF(560, 27)
            new2 = ConvertCoordinates(nuovo, Page, 96, 96)
            g.DrawString(modulo2, font, b, new2)
        ElseIf Len(MODULO) = 1 Then
            modulo1 = Mid(MODULO, 1, 1)
            nuovo = New PointF(560, 27)
            new2 = ConvertCoordinates(nuovo, Page, 96, 96)
            g.DrawString(modulo1, font, b, new2)
        End If

        ' These blankings run before any formatting, so they compare the raw values. Fields 13 and
        ' 14 accept both "0" and "00" as zero, while fields 12, 15 and 16 are cleared only on a
        ' single "0".
        If Dato(13) = "0" Then Dato(13) = ""
        If Dato(13) = "00" Then Dato(13) = ""
        If Dato(12) = "0" Then Dato(12) = ""
        If Dato(14) = "00" Then Dato(14) = ""
        If Dato(14) = "0" Then Dato(14) = ""
        If Dato(15) = "0" Then Dato(15) = ""
        If Dato(16) = "0" Then Dato(16) = ""

        ' Field 55 is blanked here, before FormattaADestra rewrites it at the formatting step, so
        ' the comparison still sees the caller's raw text.
        If Dato(55) = "0" Then Dato(55) = ""
        If Dato(62) = "0" Then Dato(62) = ""

        ' Fields 2, 3, 7, 37 and 64 are passed through DaBooleanAX before drawing. Fields 49, 59
        ' and 69 get the same treatment among the formatting calls, and field 71 only at the
        ' moment it is drawn.
        Dato(2) = DaBooleanAX(Dato(2))
        Dato(3) = DaBooleanAX(Dato(3))
        Dato(7) = DaBooleanAX(Dato(7))
        Dato(37) = DaBooleanAX(Dato(37))
        Dato(64) = DaBooleanAX(Dato(64))

        ' Fields 4 to 6 are formatted with 13 and 2 as arguments. The amounts that follow (18 to
        ' 36, 42, 45 to 48, 53 to 58 and 63 to 68) use 11 and 2.
        Dato(4) = FormattaADestra(Dato(4), 13, 2)
        Dato(5) = FormattaADestra(Dato(5), 13, 2)
        Dato(6) = FormattaADestra(Dato(6), 13, 2)
        ' i is a Short that serves as the loop index here and later holds x coordinates for the
        ' cell loops.
        For i = 18 To 36
            Dato(i) = FormattaADestra(Dato(i), 11, 2)
        Next
        Dato(42) = FormattaADestra(Dato(42), 11, 2)
        Dato(45) = FormattaADestra(Dato(45), 11, 2)
        Dato(46) = FormattaADestra(Dato(46), 11, 2)
        Dato(47) = FormattaADestra(Dato(47), 11, 2)
        Dato(48) = FormattaADestra(Dato(48), 11, 2)
        Dato(49) = DaBooleanAX(Dato(49))
        Dato(53) = FormattaADestra(Dato(53), 11, 2)
        Dato(54) = FormattaADestra(Dato(54), 11, 2)
        Dato(55) = FormattaADestra(Dato(55), 11, 2)
        Dato(56) = FormattaADestra(Dato(56), 11, 2)
        Dato(57) = FormattaADestra(Dato(57), 11, 2)
        Dato(58) = FormattaADestra(Dato(58), 11, 2)
        Dato(59) = DaBooleanAX(Dato(59))
        For i = 63 To 68
            Dato(i) = FormattaADestra(Dato(i), 11, 2)
        Next
        Dato(69) = DaBooleanAX(Dato(69))

        ' A field 1 of ten zeros is treated as empty and left blank on the page.
        If Dato(1) = "0000000000" Then Dato(1) = ""

        ' First data row at y 78: field 1, then fields 2 and 3, then the three amounts 4, 5 and 6.
        nuovo = New PointF(125, 78)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(1), font, b, new2)

        nuovo = New PointF(226, 78)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(2), font, b, new2)

        nuovo = New PointF(262, 78)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(3), font, b, new2)

        nuovo = New PointF(298, 78)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(4), font, b, new2)

        nuovo = New PointF(399, 78)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(5), font, b, new2)

        nuovo = New PointF(485, 78)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(6), font, b, new2)

        nuovo = New PointF(125, 110)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(7), font, b, new2)

        ' Twelve DatoG1 characters are drawn in cells 14 units apart, so x runs from 150 to 150 +
        ' 11 × 14 = 304 on the same y as field 7.
        i2 = 110
        i = 150
        For j = 1 To 12
            nuovo = New PointF(i, i2)
            new2 = ConvertCoordinates(nuovo, Page, 96, 96)
            g.DrawString(DatoG1(j), font, b, new2)
            i = i + 14
        Next

        ' Row at y 162. Fields 12 to 16 are drawn in narrow adjacent slots (403, 418, 461, 475,
        ' 490), so longer text there would overlap its neighbour.
        nuovo = New PointF(125, 162)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(9), font, b, new2)

        nuovo = New PointF(241, 162)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(10), font, b, new2)

        nuovo = New PointF(334, 162)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(11), font, b, new2)

        nuovo = New PointF(403, 162)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(12), font, b, new2)

        nuovo = New PointF(418, 162)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(13), font, b, new2)

        nuovo = New PointF(461, 162)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(14), font, b, new2)

        nuovo = New PointF(475, 162)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(15), font, b, new2)

        nuovo = New PointF(490, 162)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(16), font, b, new2)

        nuovo = New PointF(514, 162)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(17), font, b, new2)

        ' Five-column amount grid at x 125, 215, 305, 395 and 485, stepping 36 units down per row
        ' (198, 234, 270, 306). The last row holds only fields 33 to 36.
        nuovo = New PointF(125, 198)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(18), font, b, new2)

        nuovo = New PointF(215, 198)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(19), font, b, new2)

        nuovo = New PointF(305, 198)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(20), font, b, new2)

        nuovo = New PointF(395, 198)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(21), font, b, new2)

        nuovo = New PointF(485, 198)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(22), font, b, new2)

        nuovo = New PointF(125, 234)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(23), font, b, new2)

        nuovo = New PointF(215, 234)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(24), font, b, new2)

        nuovo = New PointF(305, 234)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(25), font, b, new2)

        nuovo = New PointF(395, 234)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(26), font, b, new2)

        nuovo = New PointF(485, 234)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(27), font, b, new2)

        nuovo = New PointF(125, 270)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(28), font, b, new2)

        nuovo = New PointF(215, 270)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(29), font, b, new2)

        nuovo = New PointF(305, 270)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(30), font, b, new2)

        nuovo = New PointF(395, 270)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(31), font, b, new2)

        nuovo = New PointF(485, 270)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(32), font, b, new2)

        nuovo = New PointF(125, 306)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(33), font, b, new2)

        nuovo = New PointF(215, 306)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(34), font, b, new2)

        nuovo = New PointF(305, 306)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(35), font, b, new2)

        nuovo = New PointF(395, 306)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(36), font, b, new2)

        ' Field 37, the DatoG2 cells and field 39 share one row, but their y values differ
        ' slightly (335, 338, 341) to line up with the printed boxes.
        nuovo = New PointF(126, 335)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(37), font, b, new2)

        i2 = 338
        i = 150
        For j = 1 To 12
            nuovo = New PointF(i, i2)
            new2 = ConvertCoordinates(nuovo, Page, 96, 96)
            g.DrawString(DatoG2(j), font, b, new2)
            i = i + 14
        Next

        nuovo = New PointF(341, 341)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(39), font, b, new2)

        ' The DatoG3 cells start further left than the other grids, at x 127, ending at 127 + 11 ×
        ' 14 = 281.
        i2 = 375
        i = 127
        For j = 1 To 12
            nuovo = New PointF(i, i2)
            new2 = ConvertCoordinates(nuovo, Page, 96, 96)
            g.DrawString(DatoG3(j), font, b, new2)
            i = i + 14
        Next

        nuovo = New PointF(342, 377)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(41), font, b, new2)

        nuovo = New PointF(125, 413)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(42), font, b, new2)

        nuovo = New PointF(212, 413)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(43), font, b, new2)

        ' The DatoG4 cells sit to the right of fields 42 and 43, from x 329 to 483, at y 411
        ' rather than the row's 413.
        i = 329
        i2 = 411
        For j = 1 To 12
            nuovo = New PointF(i, i2)
            new2 = ConvertCoordinates(nuovo, Page, 96, 96)
            g.DrawString(DatoG4(j), font, b, new2)
            i = i + 14
        Next

        nuovo = New PointF(125, 449)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(45), font, b, new2)

        nuovo = New PointF(241, 449)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(46), font, b, new2)

        nuovo = New PointF(356, 449)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(47), font, b, new2)

        nuovo = New PointF(471, 449)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(48), font, b, new2)

        ' From here i2 holds the row's y, so every item in a row shares the same vertical
        ' position; only i changes for the cell loops.
        i2 = 482
        nuovo = New PointF(129, i2)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(49), font, b, new2)

        ' The DatoG5 cells follow field 49 on the same row, from x 150 to 304, before fields 51
        ' and 52 at 340 and 380.
        i = 150
        For j = 1 To 12
            nuovo = New PointF(i, i2)
            new2 = ConvertCoordinates(nuovo, Page, 96, 96)
            g.DrawString(DatoG5(j), font, b, new2)
            i = i + 14
        Next

        nuovo = New PointF(340, i2)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(51), font, b, new2)

        nuovo = New PointF(380, i2)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(52), font, b, new2)

        ' Row at y 532 repeats the five-amount layout at x 130, 230, 316, 402 and 488 with fields
        ' 53 to 57. Field 55 may be blank because of the earlier zero check.
        i2 = 532
        nuovo = New PointF(130, i2)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(53), font, b, new2)

        nuovo = New PointF(230, i2)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(54), font, b, new2)

        nuovo = New PointF(316, i2)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(55), font, b, new2)

        nuovo = New PointF(402, i2)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(56), font, b, new2)

        nuovo = New PointF(488, i2)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(57), font, b, new2)

        ' Row at y 569: field 58, field 59, DatoG6 cells from x 252 to 406, then fields 61 and 62.
        ' Field 62 was blanked earlier when it was "0".
        i2 = 569
        nuovo = New PointF(130, i2)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(58), font, b, new2)

        nuovo = New PointF(229, i2)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(59), font, b, new2)

        i = 252
        For j = 1 To 12
            nuovo = New PointF(i, i2)
            new2 = ConvertCoordinates(nuovo, Page, 96, 96)
            g.DrawString(DatoG6(j), font, b, new2)
            i = i + 14
        Next

        nuovo = New PointF(440, i2)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(61), font, b, new2)

        nuovo = New PointF(485, i2)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(62), font, b, new2)

        ' Row at y 615 uses the same five x positions as the y 532 row, for fields 63 to 67. Field
        ' 64 was passed through DaBooleanAX during preparation.
        i2 = 615
        nuovo = New PointF(130, i2)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(63), font, b, new2)

        nuovo = New PointF(230, i2)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(64), font, b, new2)

        nuovo = New PointF(316, i2)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(65), font, b, new2)

        nuovo = New PointF(402, i2)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(66), font, b, new2)

        nuovo = New PointF(488, i2)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(67), font, b, new2)

        i2 = 652
        nuovo = New PointF(130, i2)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(68), font, b, new2)

        nuovo = New PointF(222, i2)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(69), font, b, new2)

        ' The DatoG7 cells run from x 243 to 397, placed between field 69 and field 71 on the y
        ' 652 row.
        i = 243
        For j = 1 To 12
            nuovo = New PointF(i, i2)
            new2 = ConvertCoordinates(nuovo, Page, 96, 96)
            g.DrawString(DatoG7(j), font, b, new2)
            i = i + 14
        Next

        ' Field 71 is converted only here at draw time, so Dato(71) itself keeps the caller's
        ' value.
        nuovo = New PointF(422, i2)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(DaBooleanAX(Dato(71)), font, b, new2)

        nuovo = New PointF(528, i2)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(72), font, b, new2)


        ' Field 73 is the last item, alone on the y 689 row.
        i2 = 689
        nuovo = New PointF(130, i2)
        new2 = ConvertCoordinates(nuovo, Page, 96, 96)
        g.DrawString(Dato(73), font, b, new2)

        ' The drawing is committed to the page foreground only here, so this call must come before
        ' SalvaFile or the saved document would lack every string drawn above.
        g.AddToPageForeground(Page)
        ' SalvaFile receives the processor while it is still open; the Using blocks release the
        ' font, graphics and processor only after it returns.
        SalvaFile(p)
        End Using
        End Using
        End Using
    End Sub
End Class
