' Fills in page 3 of a printed form by loading a PDF template and drawing text onto its last page,
' then handing the processor to SalvaFile. A single method does all the work. Each value comes
' from Dato, indexed by a DatiPag3 member, and is drawn at a fixed point that is first passed
' through ConvertCoordinates with the arguments 96, 96. Values are grouped into rows by the Y
' value held in LL. The Prova flag replaces some cells with fixed content, and several Dato
' entries equal to "0" are blanked in place before they are drawn. The graphics object, the font
' and the processor are released in a Finally block, whether drawing succeeds or fails.
Imports System.Drawing
Imports DevExpress.Pdf

Partial Public Class clsStampaModelloSintetico

    ' Creazione Foglio 3 semplificato....

#Region "Pagina3"
    ''' <summary>
    ''' Dato is an array, so even though it is passed ByVal, every write below ("0" blanking and the
    ''' Prova overrides) changes the caller's array. CF and MODULO go in the header row. The other
    ''' values come from Dato by DatiPag3 index, so an index beyond the array's bounds throws.
    ''' </summary>
    Public Sub CreaFoglio3(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        Dim a1 As String = ""
        Dim a2 As String = ""
        Dim LL As Short
        Dim myPDFFileName As String
        ' The processor is created before Try so that Finally can always dispose it. graphics and
        ' f1 start as Nothing so that Finally can tell whether they were ever assigned when
        ' loading fails early.
        Dim processor As PdfDocumentProcessor = New PdfDocumentProcessor()
        Dim graphics As PdfGraphics = Nothing
        Dim f1 As Font = Nothing
        ' There is no Catch here, so errors from loading, drawing or SalvaFile reach the caller
        ' after Finally has released the resources.
        Try

        ' The template path is PathModelli plus a backslash plus "3.pdf". If that file is missing
        ' or unreadable, LoadDocument throws and nothing is drawn.
        myPDFFileName = PathModelli & "\" & "3.pdf"
        processor.LoadDocument(myPDFFileName)
        ' The graphics object must be created after the document is loaded. Every DrawString below
        ' accumulates on it until AddToPageForeground writes it to a page.
        graphics = processor.CreateGraphics()


        Dim pages As IList(Of PdfPage) = processor.Document.Pages
        ' Drawing targets the last page. For a one-page template that is the only page. A document
        ' with no pages would give index -1 and throw.
        Dim pPrima As PdfPage = pages(pages.Count - 1)
        Dim myBrush As SolidBrush = Brushes.Black
        ' Lucida Console is monospaced, so every character gets the same width inside the form's
        ' boxes. The 8-point size is shared by every field.
        f1 = New Font("Lucida Console", 8, FontStyle.Regular)
        Dim PuntoWord As PointF = New PointF
        Dim punto As PointF = New PointF

        ' Header row at Y 27: the CF value starts at X 128.
        PuntoWord = New PointF(128, 27)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(CF, f1, myBrush, punto)
        ' A two-character MODULO is split into separate boxes at X 544 and 560. A single character
        ' goes only to the right-hand box at 560, so "7" sits where the second digit of "17"
        ' would. Any other length, including empty, draws nothing in these boxes.
        If Len(MODULO) = 2 Then
            a1 = Mid(MODULO, 1, 1)
            a2 = Mid(MODULO, 2, 1)
            PuntoWord = New PointF(544, 27)
            punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
            graphics.DrawString(a1, f1, myBrush, punto)
            PuntoWord = New PointF(560, 27)
            punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
            graphics.DrawString(a2, f1, myBrush, punto)
        ElseIf Len(MODULO) = 1 Then
            a1 = Mid(MODULO, 1, 1)
            PuntoWord = New PointF(560, 27)
            punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
            graphics.DrawString(a1, f1, myBrush, punto)
        End If

        ' An exact "0" is turned into an empty string, so the cell is left blank instead of
        ' showing a zero. The test is an exact string match, so values such as "00" or " 0" are
        ' still printed.
        If Dato(DatiPag3.PeriodoRifProg) = "0" Then
            Dato(DatiPag3.PeriodoRifProg) = ""
        End If
        ' LL holds the Y coordinate of the current row. Each block below resets it and then steps
        ' along X for the columns of that row.
        LL = 77
        PuntoWord = New PointF(134, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(Dato(DatiPag3.PeriodoRifProg), f1, myBrush, punto)
        PuntoWord = New PointF(188, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        ' FormattaADestra receives a per-column second argument (10 here, 13 in the Y 125 row, 8
        ' and 4 in the Y 270 row), while the third argument is 2 in every call in this method.
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.MesiLegaleRappProg), 10, 2), f1, myBrush, punto)
        PuntoWord = New PointF(288, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ContrattoTempoIndeterminatoProg), 10, 2), f1, myBrush, punto)
        ' In Prova mode the day, month and year cells at X 487, 509 and 529 get the placeholders
        ' "XX", "XX" and "XXXX", and the real termination date is ignored.
        If Prova Then
            PuntoWord = New PointF(487, LL)
            punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
            graphics.DrawString("XX", f1, myBrush, punto)
            PuntoWord = New PointF(509, LL)
            punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
            graphics.DrawString("XX", f1, myBrush, punto)
            PuntoWord = New PointF(529, LL)
            punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
            graphics.DrawString("XXXX", f1, myBrush, punto)
        Else
            ' The date is drawn only when the entry is non-empty and IsDate accepts it. Otherwise
            ' the three cells stay blank. CDate below parses with the same current-culture rules
            ' as IsDate.
            If Len(Dato(DatiPag3.DataCessazioneRapporto)) > 0 Then
                If IsDate(Dato(DatiPag3.DataCessazioneRapporto)) Then
                    PuntoWord = New PointF(487, LL)
                    punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
                    ' Format with "00" zero-pads: day 5 prints as "05", and month 11 prints as
                    ' "11".
                    graphics.DrawString(Format(CDate(Dato(DatiPag3.DataCessazioneRapporto)).Day, "00"), f1, myBrush, punto)
                    PuntoWord = New PointF(509, LL)
                    punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
                    graphics.DrawString(Format(CDate(Dato(DatiPag3.DataCessazioneRapporto)).Month, "00"), f1, myBrush, punto)
                    PuntoWord = New PointF(529, LL)
                    punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
                    ' Year is an Integer passed straight to DrawString, so it is converted
                    ' implicitly to text with no padding, unlike the day and month.
                    graphics.DrawString(CDate(Dato(DatiPag3.DataCessazioneRapporto)).Year, f1, myBrush, punto)
                End If
            End If
        End If

        ' Row at Y 125 uses width 13 for its four formatted amounts, starting at X 142, 244, 344
        ' and 448.
        LL = 125
        PuntoWord = New PointF(142, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ComandoTotUtilizzi), 13, 2), f1, myBrush, punto)
        PuntoWord = New PointF(244, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ComandoTotUtilizziRetribuiti), 13, 2), f1, myBrush, punto)
        PuntoWord = New PointF(344, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ComandoTotUtilizziNonRetrib), 13, 2), f1, myBrush, punto)
        PuntoWord = New PointF(448, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ComandoTotNETTOTTENUTO), 13, 2), f1, myBrush, punto)
        ' Same exact-"0" blanking as above, so this raw value leaves its cell at X 544 empty
        ' instead of printing 0.
        If Dato(DatiPag3.ComandoanzianitaEffettiva) = "0" Then
            Dato(DatiPag3.ComandoanzianitaEffettiva) = ""
        End If
        PuntoWord = New PointF(544, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(Dato(DatiPag3.ComandoanzianitaEffettiva), f1, myBrush, punto)

        ' Row at Y 160 fills only three columns. It reuses the X positions 142, 244 and 344 of the
        ' row above.
        LL = 160
        PuntoWord = New PointF(142, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ComandoTotScoperto), 13, 2), f1, myBrush, punto)
        PuntoWord = New PointF(244, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ComandoTotNonUtilizzatiIndennizzati), 13, 2), f1, myBrush, punto)
        PuntoWord = New PointF(344, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ComandoTotNettoRimborsato), 13, 2), f1, myBrush, punto)

        ' In the Y 198 row, formatted amounts alternate with raw values. GGDisocc,
        ' ImpResidAnniPrecDisocc and ImpPagatoTramCassaEdileDisocc are drawn exactly as stored,
        ' after "0" blanking.
        LL = 198
        PuntoWord = New PointF(142, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.AnzianitaContDisocc), 13, 2), f1, myBrush, punto)
        If Dato(DatiPag3.GGDisocc) = "0" Then
            Dato(DatiPag3.GGDisocc) = ""
        End If
        PuntoWord = New PointF(231, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(Dato(DatiPag3.GGDisocc), f1, myBrush, punto)
        PuntoWord = New PointF(268, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ImponibileDisocc), 10, 2), f1, myBrush, punto)
        If Dato(DatiPag3.ImpResidAnniPrecDisocc) = "0" Then
            Dato(DatiPag3.ImpResidAnniPrecDisocc) = ""
        End If
        PuntoWord = New PointF(347, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(Dato(DatiPag3.ImpResidAnniPrecDisocc), f1, myBrush, punto)
        PuntoWord = New PointF(386, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ImpUtilizzatoDisocc), 10, 2), f1, myBrush, punto)
        If Dato(DatiPag3.ImpPagatoTramCassaEdileDisocc) = "0" Then
            Dato(DatiPag3.ImpPagatoTramCassaEdileDisocc) = ""
        End If
        PuntoWord = New PointF(463, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(Dato(DatiPag3.ImpPagatoTramCassaEdileDisocc), f1, myBrush, punto)
        PuntoWord = New PointF(500, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.SaldoDisocc), 10, 2), f1, myBrush, punto)

        ' Row at Y 232 mixes width-13 formatted values with the raw codFineDisocc and the
        ' RispDisocc value converted by DaBooleanAX.
        LL = 232
        PuntoWord = New PointF(142, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.CIGnutilizzatoDisocc), 13, 2), f1, myBrush, punto)
        PuntoWord = New PointF(235, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.RestoCIGDisocc), 13, 2), f1, myBrush, punto)
        PuntoWord = New PointF(332, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.CoeffDisocc), 13, 2), f1, myBrush, punto)
        PuntoWord = New PointF(433, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        ' codFineDisocc is drawn raw and has no "0" blanking, so a "0" code is printed as is.
        graphics.DrawString(Dato(DatiPag3.codFineDisocc), f1, myBrush, punto)
        ' Prova forces RispDisocc to "1" before it goes through DaBooleanAX. The overwrite also
        ' stays in the caller's Dato.
        If Prova Then
            Dato(DatiPag3.RispDisocc) = "1"
        End If
        PuntoWord = New PointF(536, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(DaBooleanAX(Dato(DatiPag3.RispDisocc)), f1, myBrush, punto)

        ' Row at Y 270 uses the narrowest widths in the method: 8 for the first three amounts and
        ' 4 for TotImpnEroCorrisp and TotErogatoCorrisp.
        LL = 270
        PuntoWord = New PointF(125, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ImponibileCorrisp), 8, 2), f1, myBrush, punto)
        PuntoWord = New PointF(190, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ImpRatei), 8, 2), f1, myBrush, punto)
        PuntoWord = New PointF(254, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.TotImponibileCorrisp), 8, 2), f1, myBrush, punto)
        ' Exact-"0" blanking for one of the two raw values in this row.
        ' ImpVersamentoTramCassaEdileCorrisp gets the same treatment below.
        If Dato(DatiPag3.ImpResidAnniPrecCorrisp) = "0" Then
            Dato(DatiPag3.ImpResidAnniPrecCorrisp) = ""
        End If
        PuntoWord = New PointF(323, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(Dato(DatiPag3.ImpResidAnniPrecCorrisp), f1, myBrush, punto)
        PuntoWord = New PointF(362, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.TotImpnEroCorrisp), 4, 2), f1, myBrush, punto)
        If Dato(DatiPag3.ImpVersamentoTramCassaEdileCorrisp) = "0" Then
            Dato(DatiPag3.ImpVersamentoTramCassaEdileCorrisp) = ""
        End If
        PuntoWord = New PointF(404, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(Dato(DatiPag3.ImpVersamentoTramCassaEdileCorrisp), f1, myBrush, punto)
        PuntoWord = New PointF(440, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.TotErogatoCorrisp), 4, 2), f1, myBrush, punto)
        PuntoWord = New PointF(500, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.SaldoNettoDopoRatei), 10, 2), f1, myBrush, punto)


        ' Row at Y 305: formatted amounts around a DaBooleanAX cell at X 210 and the raw
        ' CodAnticipoTFR at X 238.
        LL = 305
        PuntoWord = New PointF(125, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ImponibileFerie), 10, 2), f1, myBrush, punto)
        ' As for RispDisocc, Prova forces RispFeriePermessoNontratt to "1" in the caller's array
        ' before conversion.
        If Prova Then
            Dato(DatiPag3.RispFeriePermessoNontratt) = "1"
        End If
        PuntoWord = New PointF(210, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(DaBooleanAX(Dato(DatiPag3.RispFeriePermessoNontratt)), f1, myBrush, punto)
        PuntoWord = New PointF(238, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        ' CodAnticipoTFR is drawn unformatted and without "0" blanking.
        graphics.DrawString(Dato(DatiPag3.CodAnticipoTFR), f1, myBrush, punto)
        PuntoWord = New PointF(276, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ImponibileTFR), 10, 2), f1, myBrush, punto)
        PuntoWord = New PointF(353, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ImpTFRIppica), 10, 2), f1, myBrush, punto)
        PuntoWord = New PointF(427, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ImpAsseg540), 10, 2), f1, myBrush, punto)
        PuntoWord = New PointF(498, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.SaldoNettFinale), 10, 2), f1, myBrush, punto)

        ' From here down, each row draws only formatted amounts of width 10, with the first column
        ' at or near X 125.
        LL = 342
        PuntoWord = New PointF(125, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.GiorniMalattiaGettito), 10, 2), f1, myBrush, punto)
        PuntoWord = New PointF(240, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ImpMalattiaGettito), 10, 2), f1, myBrush, punto)
        PuntoWord = New PointF(363, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ImpMensilitaAggiuntiveGettito), 10, 2), f1, myBrush, punto)

        LL = 378
        PuntoWord = New PointF(125, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ImponibileSanatoriaGettito), 10, 2), f1, myBrush, punto)
        PuntoWord = New PointF(234, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ContributoSanatoriaGettito), 10, 2), f1, myBrush, punto)
        PuntoWord = New PointF(356, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ImponibileRecupero), 10, 2), f1, myBrush, punto)
        PuntoWord = New PointF(464, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ContributoRecupero), 10, 2), f1, myBrush, punto)

        ' Row at Y 401 has just two amounts, at X 125 and 234, matching the first two columns of
        ' the row above.
        LL = 401
        PuntoWord = New PointF(125, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ImponibileConguaglio), 10, 2), f1, myBrush, punto)
        PuntoWord = New PointF(234, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ContributoConguaglio), 10, 2), f1, myBrush, punto)

        LL = 437
        PuntoWord = New PointF(125, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ImponibileTrasferimento), 10, 2), f1, myBrush, punto)
        PuntoWord = New PointF(239, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ImpAsseg100Trasferimento), 10, 2), f1, myBrush, punto)
        PuntoWord = New PointF(354, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ImpAsseg80Trasferimento), 10, 2), f1, myBrush, punto)
        PuntoWord = New PointF(470, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ContributoTrasferimento), 10, 2), f1, myBrush, punto)

        ' Row at Y 473 has two amounts. The second starts at X 212, not 234 as in the rows just
        ' above.
        LL = 473
        PuntoWord = New PointF(125, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ImpSanzioneLavorazioneIrreg), 10, 2), f1, myBrush, punto)
        PuntoWord = New PointF(212, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ImpSanzioneMancataRegolarizzazione), 10, 2), f1, myBrush, punto)

        ' Row at Y 510 fills five columns at X 125, 219, 305, 391 and 478. The rows at Y 557 and
        ' 582 reuse roughly the same columns.
        LL = 510
        PuntoWord = New PointF(125, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.FaidaDaVersareAssicurazione), 10, 2), f1, myBrush, punto)
        PuntoWord = New PointF(219, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ImponibilePrevidenza), 10, 2), f1, myBrush, punto)
        PuntoWord = New PointF(305, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ALRIMPONIBILI), 10, 2), f1, myBrush, punto)
        PuntoWord = New PointF(391, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.Imponibile_x_FIS), 10, 2), f1, myBrush, punto)
        PuntoWord = New PointF(478, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.Imponibile_x_Conguaglio), 10, 2), f1, myBrush, punto)

        ' NumeroRecupero is drawn raw at X 130. Nothing is drawn in this row between it and the
        ' amount at X 391.
        LL = 533
        PuntoWord = New PointF(130, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(Dato(DatiPag3.NumeroRecupero), f1, myBrush, punto)
        PuntoWord = New PointF(391, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ERRATOREFISC), 10, 2), f1, myBrush, punto)
        PuntoWord = New PointF(477, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ERRATO_x_CONG), 10, 2), f1, myBrush, punto)

        LL = 557
        PuntoWord = New PointF(125, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ImponibileFiscRecup), 10, 2), f1, myBrush, punto)
        PuntoWord = New PointF(219, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.TotInps2), 10, 2), f1, myBrush, punto)
        PuntoWord = New PointF(305, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.SaldoNetto), 10, 2), f1, myBrush, punto)
        PuntoWord = New PointF(391, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ImponibilePrevidenzaRecup), 10, 2), f1, myBrush, punto)

        ' This row's X values 124, 218 and 304 are one point left of the matching columns at 125,
        ' 219 and 305 in the row above.
        LL = 582
        PuntoWord = New PointF(124, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.AlriImponibiliPrevRecup), 10, 2), f1, myBrush, punto)
        PuntoWord = New PointF(218, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ImponibiliRecup_X_FIS), 10, 2), f1, myBrush, punto)
        PuntoWord = New PointF(304, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ImponibiliRecup_X_Conguaglio), 10, 2), f1, myBrush, punto)


        ' Last row at Y 617 holds four amounts. It is the lowest point drawn on the page.
        LL = 617
        PuntoWord = New PointF(125, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.SanzioneArticolo14LotiFiche), 10, 2), f1, myBrush, punto)
        PuntoWord = New PointF(236, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.RitardoVersamentoLicenziamento), 10, 2), f1, myBrush, punto)
        PuntoWord = New PointF(346, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.ImpSanzioneEvasioneFiscale), 10, 2), f1, myBrush, punto)
        PuntoWord = New PointF(457, LL)
        punto = ConvertCoordinates(PuntoWord, pPrima, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(DatiPag3.Interessi69), 10, 2), f1, myBrush, punto)
        ' AddToPageForeground must come after the last DrawString. It places everything drawn so
        ' far over the template's existing content on the last page.
        graphics.AddToPageForeground(pPrima)


        ' SalvaFile gets the processor before Finally disposes it. All saving must therefore
        ' finish inside that call, because the processor is unusable once this method returns.
        SalvaFile(processor)

        Finally
            ' Each release is guarded or unconditional to match its initialization. graphics and
            ' f1 may still be Nothing if an early step threw, while processor always exists.
            If graphics IsNot Nothing Then graphics.Dispose()
            If f1 IsNot Nothing Then f1.Dispose()
            processor.Dispose()
        End Try

    End Sub

#End Region

End Class
