' Fills in the pre-printed PDF template "14.pdf" by drawing text onto its last page at fixed
' positions, then hands the result to SalvaFile. The text is the CF string, one or two characters
' of MODULO, and selected entries of the Dato array, each in its own box. Each position is written
' as a 96-per-inch point and passed through BasCostanti.ConvertCoordinates for that page. Some
' values are drawn as given, while others go through BasCostanti.FormattaADestra or
' BasCostanti.DaBooleanAX first. A single PdfGraphics collects all the drawing, is stamped onto
' the page, and is disposed with the font and processor in Finally.
Imports ADODB
Imports DevExpress
Imports DevExpress.XtraEditors

Imports System.Drawing.Printing
Imports DevExpress.Pdf
Imports DevExpress.Office.Utils
Imports System.Drawing


Partial Public Class clsStampaModelloOrdinario

    ''' <summary>
    ''' Dato is read only at fixed indices between 1 and 138, with gaps (for example 23–28, 43–51
    ''' and 109–130 are skipped), so the array must have at least 139 elements. A shorter array
    ''' throws IndexOutOfRangeException partway through; Finally still releases everything and no
    ''' file is saved.
    ''' </summary>
    Public Sub CreaFoglio14(Dato() As String, PROGRESSIVO As String, MODULO As String, CF As String)
        Dim I As Int16 = 0
        Dim CASELLA1 As String = ""
        Dim CASELLA2 As String = ""
        Dim YRIGA As Integer = 0


        ' graphics and fontC start as Nothing outside the Try so that Finally can tell whether
        ' they were ever created before disposing them.
        Dim pdfProcessor As New DevExpress.Pdf.PdfDocumentProcessor
        Dim graphics As PdfGraphics = Nothing
        Dim fontC As Font = Nothing
        Try
        ' If the template cannot be loaded, the exception leaves through Finally with graphics and
        ' fontC still Nothing, so only the processor is disposed.
        pdfProcessor.LoadDocument(PathModelli & "\14.pdf")
        graphics = pdfProcessor.CreateGraphics
        ' Only the template's last page is filled; on a one-page template this is page 0.
        Dim page = pdfProcessor.Document.Pages(pdfProcessor.Document.Pages.Count - 1)
        ' Brushes.Black is a shared system brush, so Finally does not dispose it.
        Dim brush As SolidBrush = Brushes.Black
        ' Lucida Console is monospaced, so two strings with the same character count take the same
        ' width, and padded values line up inside their boxes.
        fontC = New Font("Lucida Console", 8, FontStyle.Regular)
        Dim PaPointOrigine As New PointF
        Dim Pa As New PointF

        ' Every point on this sheet uses the same 96/96 pair in ConvertCoordinates, so all the x/y
        ' offsets below share one scale and can be compared directly.
        PaPointOrigine = New PointF(128, 27)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        ' CF is drawn as given, with no padding or trimming.
        graphics.DrawString(CF, fontC, brush, Pa)

        ' A two-character MODULO is split across two boxes 16 units apart: "12" puts "1" at x 544
        ' and "2" at x 560.
        If Len(MODULO) = 2 Then
            CASELLA1 = Mid(MODULO, 1, 1)
            CASELLA2 = Mid(MODULO, 2, 1)
            PaPointOrigine = New PointF(544, 27)
            Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
            graphics.DrawString(CASELLA1, fontC, brush, Pa)
            PaPointOrigine = New PointF(560, 27)
            Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
            graphics.DrawString(CASELLA2, fontC, brush, Pa)
        ElseIf Len(MODULO) = 1 Then
            ' A one-character MODULO goes only into the right-hand box at x 560, so "7" prints
            ' like "07" without the zero. An empty MODULO or one longer than two characters prints
            ' nothing here.
            CASELLA1 = Mid(MODULO, 1, 1)
            PaPointOrigine = New PointF(560, 27)
            Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
            graphics.DrawString(CASELLA1, fontC, brush, Pa)
        End If

        ' YRIGA holds the y of the current row, and all boxes in a row share it. The rows from 95
        ' to 311 are 36 units apart, and the next row (346) is 35 below.
        YRIGA = 95
        PaPointOrigine = New PointF(131, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        ' Dato(1) and Dato(6) are drawn raw at x 131, which is left of the 168 column used by the
        ' values below them.
        graphics.DrawString(Dato(1), fontC, brush, Pa)

        YRIGA = 131
        'A2
        PaPointOrigine = New PointF(168, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        ' Dato(2) is drawn raw, but its neighbour Dato(3) goes through DaBooleanAX before drawing.
        graphics.DrawString(Dato(2), fontC, brush, Pa)

        PaPointOrigine = New PointF(225, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.DaBooleanAX(Dato(3)), fontC, brush, Pa)

        'A3
        PaPointOrigine = New PointF(312, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        ' Amount boxes in the main grid pass width argument 18 and 2 to FormattaADestra. They sit
        ' in columns at x 168, 312 and 466, so each column is 154 units wide.
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(4), 18, 2), fontC, brush, Pa)
        PaPointOrigine = New PointF(466, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(5), 18, 2), fontC, brush, Pa)

        ' Dato(6) starts this row at x 131; Dato(7), Dato(8) and Dato(9) follow in the usual three
        ' columns.
        YRIGA = 167
        PaPointOrigine = New PointF(131, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(Dato(6), fontC, brush, Pa)

        'A5
        PaPointOrigine = New PointF(168, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(7), 18, 2), fontC, brush, Pa)

        'A6
        PaPointOrigine = New PointF(312, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(8), 18, 2), fontC, brush, Pa)

        'A7
        PaPointOrigine = New PointF(466, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(9), 18, 2), fontC, brush, Pa)

        'A8
        YRIGA = 203
        ' Rows from here to 311 use all three columns, and the Dato index rises by one per box:
        ' row 203 holds 10–12, 239 holds 13–15, 275 holds 16–18.
        PaPointOrigine = New PointF(168, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(10), 18, 2), fontC, brush, Pa)

        'A9
        PaPointOrigine = New PointF(312, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(11), 18, 2), fontC, brush, Pa)

        'A10
        PaPointOrigine = New PointF(466, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(12), 18, 2), fontC, brush, Pa)

        'A11
        YRIGA = 239
        PaPointOrigine = New PointF(168, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(13), 18, 2), fontC, brush, Pa)

        'A12
        PaPointOrigine = New PointF(312, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(14), 18, 2), fontC, brush, Pa)

        'A13
        PaPointOrigine = New PointF(466, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(15), 18, 2), fontC, brush, Pa)

        'A14
        YRIGA = 275
        PaPointOrigine = New PointF(168, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(16), 18, 2), fontC, brush, Pa)

        'A15
        PaPointOrigine = New PointF(312, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(17), 18, 2), fontC, brush, Pa)

        'A16
        PaPointOrigine = New PointF(466, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(18), 18, 2), fontC, brush, Pa)

        'A17
        YRIGA = 311
        PaPointOrigine = New PointF(168, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(19), 18, 2), fontC, brush, Pa)

        'A18
        PaPointOrigine = New PointF(312, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(20), 18, 2), fontC, brush, Pa)

        'A19
        PaPointOrigine = New PointF(466, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(21), 18, 2), fontC, brush, Pa)

        'A20
        YRIGA = 346
        ' Only the left column is used on row 346, so Dato(22) is the last value of this block,
        ' and indices 23 to 28 are not read.
        PaPointOrigine = New PointF(168, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(22), 18, 2), fontC, brush, Pa)

        'CONTRIBUTI PREVIDENZA

        'A37
        YRIGA = 383
        ' Dato(29), Dato(30), Dato(32) and Dato(33) are drawn raw, without FormattaADestra;
        ' Dato(31) is not read.
        PaPointOrigine = New PointF(168, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(Dato(29), fontC, brush, Pa)

        'A40
        PaPointOrigine = New PointF(312, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(Dato(30), fontC, brush, Pa)

        'A42
        YRIGA = 419
        PaPointOrigine = New PointF(168, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(Dato(32), fontC, brush, Pa)

        'A43
        PaPointOrigine = New PointF(312, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(Dato(33), fontC, brush, Pa)

        'A45
        YRIGA = 455
        PaPointOrigine = New PointF(168, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        ' From row 455 the values go back through FormattaADestra with width 18.
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(34), 18, 2), fontC, brush, Pa)

        'A46
        PaPointOrigine = New PointF(312, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(35), 18, 2), fontC, brush, Pa)

        'A47
        PaPointOrigine = New PointF(464, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.DaBooleanAX(Dato(36)), fontC, brush, Pa)

        'A48
        YRIGA = 491
        PaPointOrigine = New PointF(168, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(37), 18, 2), fontC, brush, Pa)

        'A49
        PaPointOrigine = New PointF(312, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(38), 18, 2), fontC, brush, Pa)

        'A50
        PaPointOrigine = New PointF(466, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(39), 18, 2), fontC, brush, Pa)

        'A52
        YRIGA = 532
        ' Row 532 is 41 units below 491 rather than 36, and Dato(40) is skipped, so the left box
        ' takes Dato(41).
        PaPointOrigine = New PointF(168, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(41), 18, 2), fontC, brush, Pa)

        'A53
        PaPointOrigine = New PointF(312, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(42), 18, 2), fontC, brush, Pa)

        'CONTRIBUTI COMUNALI

        'A62
        YRIGA = 556
        ' Row 556 has no left-column box. Dato(52) is drawn raw in the middle column and Dato(53)
        ' goes through FormattaADestra on the right.
        PaPointOrigine = New PointF(312, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(Dato(52), fontC, brush, Pa)

        'A65
        PaPointOrigine = New PointF(466, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(53), 18, 2), fontC, brush, Pa)

        'A66
        YRIGA = 579
        ' Rows 556 to 628 are only 23–25 units apart, which is tighter than the 36-unit grid
        ' above; the same three x columns are reused.
        PaPointOrigine = New PointF(168, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(54), 18, 2), fontC, brush, Pa)

        'A67
        PaPointOrigine = New PointF(312, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(55), 18, 2), fontC, brush, Pa)

        'A68
        PaPointOrigine = New PointF(466, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(56), 18, 2), fontC, brush, Pa)

        'A69
        YRIGA = 604
        PaPointOrigine = New PointF(168, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(57), 18, 2), fontC, brush, Pa)

        'A70
        PaPointOrigine = New PointF(312, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(58), 18, 2), fontC, brush, Pa)

        'A74
        PaPointOrigine = New PointF(466, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(59), 18, 2), fontC, brush, Pa)

        'ADDIZIONALE REGIONALE

        'A75
        YRIGA = 628
        ' Dato(60) to Dato(62) continue straight on from Dato(59), so this row needs no gap in the
        ' index sequence.
        PaPointOrigine = New PointF(168, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(60), 18, 2), fontC, brush, Pa)

        'A76
        PaPointOrigine = New PointF(312, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(61), 18, 2), fontC, brush, Pa)

        'A77
        PaPointOrigine = New PointF(466, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(62), 18, 2), fontC, brush, Pa)

        'INFORMAZIONI DICHIARANTE

        'A88
        YRIGA = 658
        ' This block uses a different column set (x 140, 291, 444), and Dato(71) to Dato(73) are
        ' drawn raw.
        PaPointOrigine = New PointF(140, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(Dato(71), fontC, brush, Pa)

        'A89
        PaPointOrigine = New PointF(291, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(Dato(72), fontC, brush, Pa)

        'A90
        PaPointOrigine = New PointF(444, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(Dato(73), fontC, brush, Pa)

        'REGIME IVA PERTINENZA

        'A130

        YRIGA = 695
        'C
        PaPointOrigine = New PointF(140, YRIGA)
        ' Dato(101) is drawn raw at x 140; the three amounts beside it on this row pass width 13
        ' to FormattaADestra and sit at x 291, 377 and 477.
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(Dato(101), fontC, brush, Pa)

        'A131
        PaPointOrigine = New PointF(291, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        ' Width 13 instead of 18 matches the narrower spacing of these columns (86 and 100 units
        ' instead of 154).
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(102), 13, 2), fontC, brush, Pa)

        'A132
        PaPointOrigine = New PointF(377, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(103), 13, 2), fontC, brush, Pa)

        'A133
        PaPointOrigine = New PointF(477, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(104), 13, 2), fontC, brush, Pa)

        'REGIME IVA CONSOLIDATO

        'A135
        YRIGA = 719
        'C
        PaPointOrigine = New PointF(140, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        ' This row repeats the layout of row 695 for Dato(105) to Dato(108).
        graphics.DrawString(Dato(105), fontC, brush, Pa)

        'A136
        PaPointOrigine = New PointF(291, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(106), 13, 2), fontC, brush, Pa)

        'A137
        PaPointOrigine = New PointF(377, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(107), 13, 2), fontC, brush, Pa)

        'A138
        PaPointOrigine = New PointF(477, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(108), 13, 2), fontC, brush, Pa)

        'RIQUADRO C QUADRO TA

        'A153
        YRIGA = 773

        ' The last two rows have four boxes each at x 157, 257, 396 and 490, and pass width 11 to
        ' FormattaADestra.
        PaPointOrigine = New PointF(157, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(131), 11, 2), fontC, brush, Pa)

        PaPointOrigine = New PointF(257, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(132), 11, 2), fontC, brush, Pa)

        PaPointOrigine = New PointF(396, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(133), 11, 2), fontC, brush, Pa)

        PaPointOrigine = New PointF(490, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(134), 11, 2), fontC, brush, Pa)

        'RIQUADRO C QUADRO TB

        'A154
        YRIGA = 809

        ' Dato(138), drawn at the end of this row, is the highest index read, which is what sets
        ' the 139-element minimum for Dato.
        PaPointOrigine = New PointF(157, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(135), 11, 2), fontC, brush, Pa)

        PaPointOrigine = New PointF(257, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(136), 11, 2), fontC, brush, Pa)

        PaPointOrigine = New PointF(396, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(137), 11, 2), fontC, brush, Pa)

        PaPointOrigine = New PointF(490, YRIGA)
        Pa = BasCostanti.ConvertCoordinates(PaPointOrigine, page, 96, 96)
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(138), 11, 2), fontC, brush, Pa)

        ' Nothing drawn through graphics appears on the page until this call, so it must follow
        ' every DrawString and precede SalvaFile.
        graphics.AddToPageForeground(page)

        ' SalvaFile receives the processor with the stamped page still loaded, so it has to run
        ' before Finally disposes the processor.
        Me.SalvaFile(pdfProcessor)
        Finally
            ' Finally runs on both success and failure. It releases the font, then the graphics,
            ' then the processor, and the processor is always created before the Try.
            If fontC IsNot Nothing Then fontC.Dispose()
            If graphics IsNot Nothing Then graphics.Dispose()
            pdfProcessor.Dispose()
        End Try

    End Sub
End Class
