' Fills the "8.pdf" template from the PathModelli folder by drawing text at fixed positions on the
' last page of the document, then hands the processor to SalvaFile. Control runs in one straight
' pass: load the template, create graphics, draw the CF and MODULO header, draw Dato entries by
' index in row blocks, add the graphics to the page foreground, and save. When Prova is set,
' Dato(3) and Dato(36) are overwritten with "1" before they are read, and the caller's array keeps
' those values. The Finally block disposes the font, the graphics and the processor whether
' drawing succeeds or throws.
Imports System.Drawing
Imports DevExpress.Pdf
Imports DevExpress.Utils

Partial Public Class clsStampaModelloSintetico
    ' **********************************************************************************
    '   PARAMETRI
    ' **********************************************************************************
    ' **********************************************************************************
    '   Foglio 8
    ' **********************************************************************************
    Sub CreaFoglio8(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        ' The processor is created before Try, so Finally can always dispose it; g and font start
        ' as Nothing, so Finally disposes only the objects that exist if a failure comes early.
        Dim pdfProcessor As New PdfDocumentProcessor()
        Dim g As PdfGraphics = Nothing
        Dim font As Font = Nothing
        Try
        ' Any exception here or in later drawing skips to Finally, and nothing is saved.
        pdfProcessor.LoadDocument(PathModelli + "\8.pdf")
        g = pdfProcessor.CreateGraphics()
        Dim pages As IList(Of PdfPage) = pdfProcessor.Document.Pages
        ' Only the last page is drawn on, so a one-page template gets everything on page index 0.
        Dim page As PdfPage = pages(pages.Count - 1)
        ' Brushes.Black is the shared system brush, and it is not among the objects disposed in
        ' Finally.
        Dim br As SolidBrush = DirectCast(Brushes.Black, SolidBrush)
        ' Lucida Console is monospaced, so every character has the same width and strings of equal
        ' length take the same horizontal space.
        font = New Font("Lucida Console", 8, FontStyle.Regular)
        ' pScpvs holds a position in the template's layout, and pScpvp holds the same position
        ' after ConvertCoordinates with the page and 96, 96; every field below reassigns this pair
        ' and then draws at pScpvp.
        Dim pScpvs As New PointF
        Dim pScpvp As New PointF
        Dim ImportoA As String
        Dim ImportoB As String
        'CASELLA FISCALE
        pScpvs = New PointF(128, 27)
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(CF, font, br, pScpvp)
        ' A two-character MODULO is split into its two cells at x 544 and 560, and a single
        ' character goes only in the right cell at 560. For example, "12" draws "1" at 544 and "2"
        ' at 560, while "7" draws "7" at 560. Any other length, including empty, draws nothing.
        If Len(MODULO) = 2 Then
            ImportoA = Mid(MODULO, 1, 1)
            ImportoB = Mid(MODULO, 2, 1)
            pScpvs = New PointF(544, 27)
            pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
            g.DrawString(ImportoA, font, br, pScpvp)
            pScpvs = New PointF(560, 27)
            pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
            g.DrawString(ImportoB, font, br, pScpvp)
        ElseIf Len(MODULO) = 1 Then
            ImportoA = Mid(MODULO, 1, 1)
            pScpvs = New PointF(560, 27)
            pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
            g.DrawString(ImportoA, font, br, pScpvp)
        End If

        ' RIENTRO DATI
        If Prova Then Dato(36) = "1"
        If Prova Then Dato(3) = "1"

        ' RIQUADRO RIGO 1
        pScpvs = New PointF(130, 107)
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        ' Dato(1) is drawn as given, with no call to FormattaADestra.
        g.DrawString(Dato(1), font, br, pScpvp)                 ' CODICE ENTE

        ' RIQUADRO RIGO 2
        pScpvs = New PointF(168, 148)
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(Dato(2), font, br, pScpvp)                 ' PROGRESSIVO MODELLO
        If Prova Then Dato(3) = "1"
        pScpvs = New PointF(225, 148)
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        ' Dato(3) goes through DaBooleanAX before drawing, as Dato(36) does further down; both can
        ' be forced to "1" by Prova.
        g.DrawString(DaBooleanAX(Dato(3)), font, br, pScpvp)    ' ANNO ACCERTAMENTO 
        pScpvs = New PointF(312, 148)
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        ' The amount fields in this block and the next rows all call FormattaADestra with 18 and
        ' 2, and each row uses x 168, 312 and 466.
        g.DrawString(FormattaADestra(Dato(4), 18, 2), font, br, pScpvp)    ' ANNO ACCERTAMENTO 
        pScpvs = New PointF(466, 148)
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(5), 18, 2), font, br, pScpvp)    ' ANNO ACCERTAMENTO 

        ' This row starts with Dato(6) drawn as given at x 131, then continues at the usual three
        ' columns.
        pScpvs = New PointF(131, 178)
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(Dato(6), font, br, pScpvp)                 ' NUMERO ELENCO SCHEDE
        pScpvs = New PointF(168, 178)
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(7), 18, 2), font, br, pScpvp)    ' ANNO ACCERTAMENTO 
        pScpvs = New PointF(312, 178)
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(8), 18, 2), font, br, pScpvp)    ' ANNO ACCERTAMENTO 
        pScpvs = New PointF(466, 178)
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(9), 18, 2), font, br, pScpvp)    ' ANNO ACCERTAMENTO 

        ' Rows at y 216, 252, 289 and 324 take Dato(10) through Dato(21) in order, three per row,
        ' left to right.
        pScpvs = New PointF(168, 216)
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(10), 18, 2), font, br, pScpvp)    ' NUMERO SCHEDE
        pScpvs = New PointF(312, 216)
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(11), 18, 2), font, br, pScpvp)    ' NUMERO SCHEDE
        pScpvs = New PointF(466, 216)
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(12), 18, 2), font, br, pScpvp)    ' NUMERO SCHEDE
        pScpvs = New PointF(168, 252)
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(13), 18, 2), font, br, pScpvp)    ' NUMERO SCHEDE
        pScpvs = New PointF(312, 252)
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(14), 18, 2), font, br, pScpvp)    ' NUMERO SCHEDE
        pScpvs = New PointF(466, 252)
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(15), 18, 2), font, br, pScpvp)    ' NUMERO SCHEDE

        pScpvs = New PointF(168, 289)
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(16), 18, 2), font, br, pScpvp)    ' NUMERO SCHEDE
        pScpvs = New PointF(312, 289)
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(17), 18, 2), font, br, pScpvp)    ' NUMERO SCHEDE
        pScpvs = New PointF(466, 289)
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(18), 18, 2), font, br, pScpvp)    ' NUMERO SCHEDE
        pScpvs = New PointF(168, 324)
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(19), 18, 2), font, br, pScpvp)    ' NUMERO SCHEDE
        pScpvs = New PointF(312, 324)
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(20), 18, 2), font, br, pScpvp)    ' NUMERO SCHEDE
        pScpvs = New PointF(466, 324)
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(21), 18, 2), font, br, pScpvp)    ' NUMERO SCHEDE
        ' The indices jump from 21 to 29 here, so Dato(22) through Dato(28) are not drawn on this
        ' sheet. Dato(29), Dato(30), Dato(32) and Dato(33) are drawn as given.
        pScpvs = New PointF(168, 360)                                                   ' DATA ULTIMO VERSAMENTO CORRETTO
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(Dato(29), font, br, pScpvp)
        pScpvs = New PointF(312, 360)                                                   ' ELENCO CONFERIMENTO ISOLATO
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(Dato(30), font, br, pScpvp)
        pScpvs = New PointF(168, 396)                                                   ' PROGRESSIVO
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(Dato(32), font, br, pScpvp)
        pScpvs = New PointF(312, 396)                                                   ' ANNO ACCERTAMENTO
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(Dato(33), font, br, pScpvp)
        ' Dato(31) is also skipped, and the sequence resumes with Dato(34).
        pScpvs = New PointF(168, 432)                                                   ' NUMERO DI ELENCO
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(34), 18, 2), font, br, pScpvp)
        pScpvs = New PointF(312, 432)                                                   ' NUMERO DI SCHEDE
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(35), 18, 2), font, br, pScpvp)
        If Prova Then Dato(36) = "1"
        ' This flag column sits at x 464, not the 466 used by the other right-hand fields.
        pScpvs = New PointF(464, 432)                                           ' FLAG A RUOLI
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(DaBooleanAX(Dato(36)), font, br, pScpvp)
        pScpvs = New PointF(168, 467)                                                   ' NUMERO DI ELENCO
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(37), 18, 2), font, br, pScpvp)
        pScpvs = New PointF(312, 467)                                                   ' NUMERO DI SCHEDE
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(38), 18, 2), font, br, pScpvp)
        pScpvs = New PointF(466, 467)                                                   ' NUMERO DI SCHEDE
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(39), 18, 2), font, br, pScpvp)

        ' RIQUADRO DI DESTRA
        pScpvs = New PointF(140, 517)                                           ' Contribuente Versante
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(Dato(101), font, br, pScpvp)
        pScpvs = New PointF(291, 517)                                           ' IMU Comune
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(102), 13, 2), font, br, pScpvp)
        pScpvs = New PointF(377, 517)                                           ' Detrazione IMU Comune
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(103), 13, 2), font, br, pScpvp)
        pScpvs = New PointF(477, 517)                                           ' Imposta Comunale Dovuta
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(104), 13, 2), font, br, pScpvp)

        pScpvs = New PointF(140, 540)                                           ' dati PROVINCIA
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(Dato(105), font, br, pScpvp)
        pScpvs = New PointF(291, 540)                                           ' IMU Provinciaale
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(106), 13, 2), font, br, pScpvp)
        pScpvs = New PointF(377, 540)                                           ' Detrazione IMU Comunale
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(107), 13, 2), font, br, pScpvp)
        pScpvs = New PointF(477, 540)                                           ' Imposta Provinciale Dovuta
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(108), 13, 2), font, br, pScpvp)

        'BOX SX ABITAZIONE PRINCIPALE
        pScpvs = New PointF(150, 591)
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(131), 11, 2), font, br, pScpvp)                                            ' Riepilogo B.S.
        pScpvs = New PointF(249, 591)
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(132), 11, 2), font, br, pScpvp)                                            ' Riepilogo B.S.
        pScpvs = New PointF(391, 591)
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(133), 11, 2), font, br, pScpvp)                                            ' Riepilogo B.S.
        pScpvs = New PointF(484, 591)
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(134), 11, 2), font, br, pScpvp)                                            ' Riepilogo B.S.

        'BOX SX TERRENI
        pScpvs = New PointF(150, 628)
        ' Dato(138) is the highest index read, so Dato needs an upper bound of at least 138. A
        ' shorter array throws IndexOutOfRangeException at the first missing index, and then
        ' nothing is added to the page or saved.
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(135), 11, 2), font, br, pScpvp)                                            ' Riepilogo terreni
        pScpvs = New PointF(249, 628)
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(136), 11, 2), font, br, pScpvp)                                            ' Riepilogo terreni
        pScpvs = New PointF(391, 628)
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(137), 11, 2), font, br, pScpvp)                                            ' Riepilogo terreni
        pScpvs = New PointF(484, 628)
        pScpvp = ConvertCoordinates(pScpvs, page, 96, 96)
        g.DrawString(FormattaADestra(Dato(138), 11, 2), font, br, pScpvp)                                            ' Riepilogo terreni

        ' Text drawn on g reaches the page only through this call, so it must come after every
        ' DrawString and before SalvaFile, or the saved file lacks the text.
        g.AddToPageForeground(page)

        ' SalvaFile gets the processor while it is still open, and the Finally block disposes it
        ' right after this call returns.
        SalvaFile(pdfProcessor)
        Finally
            ' Disposal runs in order: font, then graphics, then processor. The Nothing checks
            ' cover a failure in LoadDocument or CreateGraphics, when g or font was never
            ' assigned.
            If font IsNot Nothing Then font.Dispose()
            If g IsNot Nothing Then g.Dispose()
            pdfProcessor.Dispose()
        End Try
    End Sub

End Class
