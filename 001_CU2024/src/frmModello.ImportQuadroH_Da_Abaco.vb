' Imports withholding-tax movements for one company and one year from the Abaco Enterprise archive
' and turns each paying subject into a section H row of the form. A grouping query yields one row
' per subject and tax type. For each row the procedure builds the personal data, sums that
' subject's qualifying movements, runs a series of checks that set the anomaly flag, and fills the
' shared Dato array and AU001xxx fields. It then saves one row, or several when more than one kind
' of non-taxable sum is present. The archive connection BaseAbaco must be opened by ApriDBAbaco
' first and is closed at the end or in the error handler.
Imports ADODB
Imports MondoAbacoGestioneErrore

Partial Public Class frmModello
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Reads the archive in a fixed order: subjects, then their personal data, then their
    ''' movements. Each subject's data is written into the form-level Dato and AU001xxx values
    ''' before AggiungiRiga or SalvaH_Da_Abaco is called, so those calls see only the current
    ''' subject's values.
    ''' </summary>
    Private Sub ImportQuadroH_Da_Abaco()


        '*******************************************************************
        'Lettura archivio Abaco per individuare i soggetti
        '*******************************************************************
        On Error GoTo Errori
        ' The wait cursor is put back to the default both after the normal end of the loop and in
        ' the Errori handler.
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' The period bounds are date literals parsed from day/month/year text, and Anno is fixed
        ' to the same year. They filter both the subject query and the movement query.
        Dim MyDataInizioAnno As Date
        Dim MyDataFineAnno As Date
        MyDataInizioAnno = "01/01/2023"
        MyDataFineAnno = "31/12/2023"

        ' Switches the form to UiTabPageD and repaints it before the long import loop starts.
        tabModello.SelectedPage = UiTabPageD
        Me.Refresh()

        Dim rsAnagrafiche As New ADODB.Recordset
        Dim rsAnaPerFis As New ADODB.Recordset
        Dim rsSoggetto As New ADODB.Recordset
        Dim rsMovRA As New ADODB.Recordset

        '*******************************************************************
        Dim ArrayAnagrAzi(0 To 21) As String
        ' Declared outside the subject loop. It is set only when a movement qualifies, so a
        ' subject with no qualifying movement keeps the value left by the previous subject.
        Dim TipoTributoM1 As String = ""
        Dim Anno As String

        Anno = "2023"

        '=======================================================================================
        'IMPORTAZIONE DA ABACO ENTERPRISE
        '=======================================================================================
        Dim vTipoServer As String

        ' The server type is read from the registry through GetSetting. When the AbacoUI program
        ' folder setting is present, its own TipoServer entry replaces the AbaAziendale one. The
        ' value is passed to DQ with every date used in a query.
        vTipoServer = GetSetting("AbaAziendale", "Costanti", "TipoServer", "ACCESS")

        If GetSetting("AbacoUI", "Costanti", "CartellaProgramma", "") <> "" Then
            vTipoServer = GetSetting("AbacoUI", "Costanti", "TipoServer", "ACCESS")
        End If


        ' verifico se l'archivio di Abaco è aperto, altrimenti esce
        If ApriDBAbaco() = False Then
            ' All later queries run on BaseAbaco, so the procedure stops here when the archive
            ' check fails.
            MsgBox("Non è stato trovato l'archivio di Abaco Enterprise oppure non è più in linea.", MsgBoxStyle.Exclamation, "Controllo archivio Abaco Enterprise")
            Exit Sub
        End If


        ' Returns one row per distinct pair of CodiceAna and TipoTributo among the 'R' movements
        ' of the company in the period. A subject paid under two tax types is therefore processed
        ' twice and produces two records. Every text value put into the SQL has its single quotes
        ' doubled.
        rsSoggetto.Open("SELECT CodiceAna, TipoTributo FROM MovRA WHERE CODICEAZ='" + Replace(CodAnaAzienda, "'", "''") + "' AND DataOperazione>=" + DQ(MyDataInizioAnno, "MM/dd/yyyy", vTipoServer) + " and DataOperazione<=" + DQ(MyDataFineAnno, "MM/dd/yyyy", vTipoServer) + " And AzioneSuRitenuta='R' GROUP BY CodiceAna, TipoTributo", BaseAbaco, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
        ' An empty result only shows the message. The loop then does not run, and control still
        ' reaches the closing steps and AccendiLBLAnomalie.
        If rsSoggetto.EOF Then
            MsgBox("Nessun dato da importare.", MsgBoxStyle.Information, "Importazione da Abaco Enterprise")
        End If

        Do While Not rsSoggetto.EOF

            '====================================================================================================
            'CARICO L'ARRAY SOGGETTO
            For I As Integer = 1 To 21
                ' Slots 1 to 21 are cleared for each subject, so data never carries over between
                ' subjects. Slot 0 is never used.
                ArrayAnagrAzi(I) = ""
            Next I

            '****************************************************************************************************************
            'Dati anagrafici
            '****************************************************************************************************************
            rsAnagrafiche.Open("SELECT * FROM Anagrafiche where CodiceAna='" & Replace(rsSoggetto.Fields("CodiceAna").Value & "", "'", "''") & "'", BaseAbaco, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)

            ' When the subject has no Anagrafiche row, every slot stays empty, including sex. The
            ' AnaPerFis lookup is skipped as well, because it sits inside this branch.
            If Not rsAnagrafiche.EOF Then

                If Not IsDBNull(rsAnagrafiche.Fields("CodiceFiscale").Value) Then ArrayAnagrAzi(1) = UCase(rsAnagrafiche.Fields("CodiceFiscale").Value)
                If Not IsDBNull(rsAnagrafiche.Fields("RagioneSociale").Value) Then ArrayAnagrAzi(2) = UCase(Replace(rsAnagrafiche.Fields("RagioneSociale").Value, Chr(13) + Chr(10), ""))
                If Not IsDBNull(rsAnagrafiche.Fields("Nome").Value) Then ArrayAnagrAzi(3) = UCase(Replace(rsAnagrafiche.Fields("Nome").Value, Chr(13) + Chr(10), ""))
                ' "M" is only a default. It is replaced by the AnaPerFis sex or by the sex derived
                ' from the tax code further down.
                ArrayAnagrAzi(4) = "M" 'Sesso
                ArrayAnagrAzi(5) = "" 'Data di nascita
                ArrayAnagrAzi(6) = "" 'Comune di nascita
                ArrayAnagrAzi(7) = "" 'Provincia di nascita
                ArrayAnagrAzi(8) = "" 'Stato estero di nascita
                ArrayAnagrAzi(9) = "" 'Stato di residenza

                ArrayAnagrAzi(10) = ""

                ' Slots 11 to 13 and 14 to 16 hold two address groups: town, province and town
                ' code. Both groups are filled from the same Comune and Provincia fields.
                If Not IsDBNull(rsAnagrafiche.Fields("Comune").Value) Then ArrayAnagrAzi(11) = UCase(rsAnagrafiche.Fields("Comune").Value)
                If Not IsDBNull(rsAnagrafiche.Fields("Provincia").Value) Then ArrayAnagrAzi(12) = UCase(rsAnagrafiche.Fields("Provincia").Value)

                'Se il comune è valorizzato e la provincia è vuota, allora metto la provincia in base al comune
                If Trim(ArrayAnagrAzi(12)) = "" Then
                    ' When the province is blank it is looked up from the town name. For example,
                    ' a row with a town but no province gets the province that ProvinciaDaComune
                    ' returns for that town.
                    ArrayAnagrAzi(12) = ProvinciaDaComune(ArrayAnagrAzi(11))
                End If

                ArrayAnagrAzi(13) = CodiceComuneDaComune(ArrayAnagrAzi(11))

                If Not IsDBNull(rsAnagrafiche.Fields("Comune").Value) Then ArrayAnagrAzi(14) = UCase(rsAnagrafiche.Fields("Comune").Value)
                If Not IsDBNull(rsAnagrafiche.Fields("Provincia").Value) Then ArrayAnagrAzi(15) = UCase(rsAnagrafiche.Fields("Provincia").Value)

                'Se il comune è valorizzato e la provincia è vuota, allora metto la provincia in base al comune
                If Trim(ArrayAnagrAzi(15)) = "" Then
                    ArrayAnagrAzi(15) = ProvinciaDaComune(ArrayAnagrAzi(14))
                End If

                ArrayAnagrAzi(16) = CodiceComuneDaComune(ArrayAnagrAzi(14))
                ArrayAnagrAzi(17) = "" 'Vuoto nel caso di società
                ArrayAnagrAzi(18) = "" 'Vuoto nel caso di società
                ArrayAnagrAzi(19) = "" 'Vuoto nel caso di società
                ArrayAnagrAzi(20) = "" 'Vuoto nel caso di società
                ArrayAnagrAzi(21) = "" 'Vuoto nel caso di società

                '============================================================================================================
                'PERSONA FISICA/FIGLIO
                '============================================================================================================
                rsAnaPerFis.Open("SELECT * FROM AnaPerFis where CodiceAna='" & Replace(rsSoggetto.Fields("CodiceAna").Value & "", "'", "''") & "'", BaseAbaco, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
                If Not rsAnaPerFis.EOF Then

                    If ArrayAnagrAzi(1) = "" Then
                        If Not IsDBNull(rsAnaPerFis.Fields("CodiceFiscale").Value) Then ArrayAnagrAzi(1) = UCase(rsAnaPerFis.Fields("CodiceFiscale").Value)
                    End If
                    If Not IsDBNull(rsAnaPerFis.Fields("Cognome").Value) Then ArrayAnagrAzi(2) = UCase(Replace(rsAnaPerFis.Fields("Cognome").Value, Chr(13) + Chr(10), ""))
                    If Not IsDBNull(rsAnaPerFis.Fields("Nome").Value) Then ArrayAnagrAzi(3) = UCase(Replace(rsAnaPerFis.Fields("Nome").Value, Chr(13) + Chr(10), ""))
                    If Not IsDBNull(rsAnaPerFis.Fields("Sesso").Value) Then ArrayAnagrAzi(4) = UCase(rsAnaPerFis.Fields("Sesso").Value)
                    ' The birth date is stored as short-date text. This is the form IsDate checks
                    ' later.
                    If Not IsDBNull(rsAnaPerFis.Fields("DataNascita").Value) Then ArrayAnagrAzi(5) = FormatDateTime(rsAnaPerFis.Fields("DataNascita").Value, DateFormat.ShortDate)
                    If Not IsDBNull(rsAnaPerFis.Fields("ComuneNascita").Value) Then ArrayAnagrAzi(6) = UCase(rsAnaPerFis.Fields("ComuneNascita").Value)
                    If Not IsDBNull(rsAnaPerFis.Fields("ProvinciaNascita").Value) Then ArrayAnagrAzi(7) = UCase(rsAnaPerFis.Fields("ProvinciaNascita").Value)
                    If Trim(ArrayAnagrAzi(7)) = "" Then
                        If Not IsDBNull(rsAnaPerFis.Fields("ComuneNascita").Value) Then ArrayAnagrAzi(7) = ProvinciaDaComune(rsAnaPerFis.Fields("ComuneNascita").Value)
                    End If
                    If Trim(ArrayAnagrAzi(11)) = "" Then
                        If Not IsDBNull(rsAnaPerFis.Fields("Comune").Value) Then ArrayAnagrAzi(11) = UCase(rsAnaPerFis.Fields("Comune").Value)
                    End If
                    If Trim(ArrayAnagrAzi(12)) = "" Then
                        If Not IsDBNull(rsAnaPerFis.Fields("Provincia").Value) Then ArrayAnagrAzi(12) = UCase(rsAnaPerFis.Fields("Provincia").Value)
                    End If
                    'Se il comune è valorizzato e la provincia è vuota, allora metto la provincia in base al comune
                    If Trim(ArrayAnagrAzi(12)) = "" Then
                        If Not IsDBNull(rsAnaPerFis.Fields("Comune").Value) Then ArrayAnagrAzi(12) = ProvinciaDaComune(rsAnaPerFis.Fields("Comune").Value)
                    End If

                    ' The town codes are computed again because slots 11 and 14 may have been
                    ' filled by the person record just above.
                    ArrayAnagrAzi(13) = CodiceComuneDaComune(ArrayAnagrAzi(11))

                    If Trim(ArrayAnagrAzi(14)) = "" Then
                        If Not IsDBNull(rsAnaPerFis.Fields("Comune").Value) Then ArrayAnagrAzi(14) = UCase(rsAnaPerFis.Fields("Comune").Value)
                    End If
                    If Trim(ArrayAnagrAzi(15)) = "" Then
                        If Not IsDBNull(rsAnaPerFis.Fields("Provincia").Value) Then ArrayAnagrAzi(15) = UCase(rsAnaPerFis.Fields("Provincia").Value)
                    End If
                    'Se il comune è valorizzato e la provincia è vuota, allora metto la provincia in base al comune
                    If Trim(ArrayAnagrAzi(15)) = "" Then
                        If Not IsDBNull(rsAnaPerFis.Fields("Comune").Value) Then ArrayAnagrAzi(15) = ProvinciaDaComune(rsAnaPerFis.Fields("Comune").Value)
                    End If

                    ArrayAnagrAzi(16) = CodiceComuneDaComune(ArrayAnagrAzi(14))

                End If

                ' Closed inside the branch that opened it, so that the same Recordset object can
                ' be opened again for the next subject.
                rsAnaPerFis.Close()

            End If

            rsAnagrafiche.Close()

            '*************************************************************************
            If Trim(ArrayAnagrAzi(1)) <> "" Then
                ArrayAnagrAzi(4) = SessoDaCodiceFiscale(ArrayAnagrAzi(1))
            End If
            If Trim(ArrayAnagrAzi(1)) <> "" Then
                ArrayAnagrAzi(5) = DataNascitaDaCodiceFicale(ArrayAnagrAzi(1))
            End If
            If Trim(ArrayAnagrAzi(1)) <> "" Then
                ArrayAnagrAzi(6) = ComuneNascitaDaCodiceFiscale(ArrayAnagrAzi(1))
                ArrayAnagrAzi(7) = ProvinciaDaComune(ArrayAnagrAzi(6))
            End If

            '************************************************************************
            'leggo i dati dalle operazioni su ritenute
            Dim TotaleCorrisposto As Decimal = 0
            ' The payment totals and both 25-slot arrays are declared with initial values inside
            ' the subject loop, so they start again from zero for each subject. Slot n of
            ' Somma799W holds the non-taxable amount for code n, and CodTipoSommaNonSoggette(n)
            ' holds that code as text, or "0" when unused.
            Dim QuotaNonRicevuta As Decimal = 0
            Dim CodTipoSommaNonSoggette(0 To 24) As String
            Dim Somma799W(0 To 24) As Decimal

            '*************************************************************************
            For I As Integer = 0 To 24
                CodTipoSommaNonSoggette(I) = "0"
                Somma799W(I) = 0
            Next

            Dim Imponibile As Decimal = 0
            Dim ImportoRitenuta As Decimal = 0
            Dim TotaleSospesa As Decimal = 0

            ' Fetches this subject's 'R' movements for the current tax type in date order. The
            ' filters match the grouping query, so each movement belongs to exactly one subject
            ' row.
            rsMovRA.Open("SELECT * FROM MovRA WHERE CODICEAZ='" + Replace(CodAnaAzienda, "'", "''") + "' AND DataOperazione>=" + DQ(MyDataInizioAnno, "MM/dd/yyyy", vTipoServer) + " and DataOperazione<=" + DQ(MyDataFineAnno, "MM/dd/yyyy", vTipoServer) + " And AzioneSuRitenuta='R' AND CodiceAna='" & Replace(rsSoggetto.Fields("CodiceAna").Value & "", "'", "''") & "' AND TipoTributo='" & Replace(rsSoggetto.Fields("TipoTributo").Value & "", "'", "''") & "' ORDER BY DataOperazione;", BaseAbaco, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
            Do Until rsMovRA.EOF
                Dim rsMovRAAnnullato As New ADODB.Recordset
                ' A movement is counted only if a 'G' movement exists for the same company,
                ' subject, invoice number and invoice date. A null DataFattura makes CDate fail,
                ' which sends control to Errori.
                rsMovRAAnnullato.Open("SELECT * FROM MovRA WHERE CODICEAZ='" + Replace(CodAnaAzienda, "'", "''") + "' AND CodiceAna='" & Replace(rsMovRA.Fields("CodiceAna").Value & "", "'", "''") & "' AND NumeroFattura='" & Replace(rsMovRA.Fields("NumeroFattura").Value & "", "'", "''") & "' AND DataFattura=" + DQ(CDate(rsMovRA.Fields("DataFattura").Value), "MM/dd/yyyy", vTipoServer) + " AND AzioneSuRitenuta='G'", BaseAbaco, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
                If Not rsMovRAAnnullato.EOF Then

                    If Not IsDBNull(rsMovRA.Fields("TipoTributo").Value) Then TipoTributoM1 = rsMovRA.Fields("TipoTributo").Value
                    ' Anno is overwritten with the year of each counted movement, so it ends up
                    ' holding the year of the last one.
                    If Not IsDBNull(rsMovRA.Fields("DataOperazione").Value) Then Anno = Year(CDate(rsMovRA.Fields("DataOperazione").Value))
                    If Not IsDBNull(rsMovRA.Fields("TotaleCorrisposto").Value) Then TotaleCorrisposto = TotaleCorrisposto + rsMovRA.Fields("TotaleCorrisposto").Value

                    If Not IsDBNull(rsMovRA.Fields("TipoSommaNonSoggetta").Value) Then
                        If rsMovRA.Fields("TipoSommaNonSoggetta").Value <> "" Then
                            If rsMovRA.Fields("TipoSommaNonSoggetta").Value <> "0" Then
                                ' The code text is converted to an Integer and used as the array
                                ' index. Codes must lie between 0 and 24, otherwise the index
                                ' error goes to Errori.
                                Dim I_TipoSommaNonSoggetta As Integer = rsMovRA.Fields("TipoSommaNonSoggetta").Value
                                CodTipoSommaNonSoggette(I_TipoSommaNonSoggetta) = rsMovRA.Fields("TipoSommaNonSoggetta").Value
                                If Not IsDBNull(rsMovRA.Fields("SommaNonSoggetta").Value) Then Somma799W(I_TipoSommaNonSoggetta) = Somma799W(I_TipoSommaNonSoggetta) + rsMovRA.Fields("SommaNonSoggetta").Value
                            End If
                        End If
                    End If

                    ' Flat-rate codes share the same slots as ordinary codes. For example, code
                    ' "5" with 100 ordinary and 40 flat-rate gives Somma799W(5) = 140.
                    If Not IsDBNull(rsMovRA.Fields("TipoSommaNonSoggettaForfettari").Value) Then
                        If rsMovRA.Fields("TipoSommaNonSoggettaForfettari").Value <> "" Then
                            If rsMovRA.Fields("TipoSommaNonSoggettaForfettari").Value <> "0" Then
                                Dim I_TipoSommaNonSoggettaForf As Integer = rsMovRA.Fields("TipoSommaNonSoggettaForfettari").Value
                                CodTipoSommaNonSoggette(I_TipoSommaNonSoggettaForf) = rsMovRA.Fields("TipoSommaNonSoggettaForfettari").Value
                                If Not IsDBNull(rsMovRA.Fields("SommaNonSoggettaForfettari").Value) Then Somma799W(I_TipoSommaNonSoggettaForf) = Somma799W(I_TipoSommaNonSoggettaForf) + rsMovRA.Fields("SommaNonSoggettaForfettari").Value
                            End If
                        End If
                    End If

                    ' Commission shares go to slot 0, whose code stays "0". A nonzero slot 0 is
                    ' therefore counted as a coded sum but carries code "0".
                    If Not IsDBNull(rsMovRA.Fields("QuotaProvvigioni").Value) Then Somma799W(0) = Somma799W(0) + rsMovRA.Fields("QuotaProvvigioni").Value
                    ' Both fields go into QuotaNonRicevuta. That total later becomes AU001005 and
                    ' is subtracted from the amount paid.
                    If Not IsDBNull(rsMovRA.Fields("SommaNonSoggettaConv").Value) Then QuotaNonRicevuta = QuotaNonRicevuta + rsMovRA.Fields("SommaNonSoggettaConv").Value
                    If Not IsDBNull(rsMovRA.Fields("SpeseAnticipate").Value) Then QuotaNonRicevuta = QuotaNonRicevuta + rsMovRA.Fields("SpeseAnticipate").Value

                    If Not IsDBNull(rsMovRA.Fields("Imponibile").Value) Then Imponibile = Imponibile + rsMovRA.Fields("Imponibile").Value
                    If Not IsDBNull(rsMovRA.Fields("ImportoRitenuta").Value) Then ImportoRitenuta = ImportoRitenuta + rsMovRA.Fields("ImportoRitenuta").Value
                    If Not IsDBNull(rsMovRA.Fields("RitenutaSospesa").Value) Then TotaleSospesa = TotaleSospesa + rsMovRA.Fields("RitenutaSospesa").Value

                End If
                rsMovRAAnnullato.Close()

                rsMovRA.MoveNext()
            Loop
            rsMovRA.Close()

            '****************************************************
            'CONTO I CODICI DI SOMME NON SOGGETTE VALORIZZATI
            Dim ContaCodTipoSommaNonSoggette As Integer = 0
            ' Only slots with a nonzero amount are counted. A code that ends up with a zero total
            ' is ignored. This count chooses between the single-row and multi-row save paths and
            ' decides whether the IRPEF consistency checks run.
            For I As Integer = 0 To 24
                If Somma799W(I) <> 0 Then
                    ContaCodTipoSommaNonSoggette = ContaCodTipoSommaNonSoggette + 1
                End If
            Next


            '******************************************************************
            'VERIFICO CODICE FISCALE
            Dim AnomaliaQuadroH As Boolean = False
            ' Any failed check sets the flag to True and nothing resets it. The flag is copied
            ' into Dato(24) now and again after the fiscal checks.
            If Trim(ArrayAnagrAzi(1)) = "" Then AnomaliaQuadroH = True
            If CheckCodFiscale(ArrayAnagrAzi(1)) = False Then AnomaliaQuadroH = True

            If Trim(ArrayAnagrAzi(2)) = "" Then AnomaliaQuadroH = True
            ' When the tax code is not all digits, the subject is treated as a person. First name,
            ' sex, a birth date that parses as a date, birth town and birth province then become
            ' mandatory.
            If Not IsNumeric(ArrayAnagrAzi(1)) Then
                If Trim(ArrayAnagrAzi(3)) = "" Then AnomaliaQuadroH = True
                If Trim(ArrayAnagrAzi(4)) = "" Then AnomaliaQuadroH = True
                If Trim(ArrayAnagrAzi(5)) = "" Then AnomaliaQuadroH = True
                If IsDate(ArrayAnagrAzi(5)) = False Then AnomaliaQuadroH = True
                If Trim(ArrayAnagrAzi(6)) = "" Then AnomaliaQuadroH = True
                If Trim(ArrayAnagrAzi(7)) = "" Then AnomaliaQuadroH = True
            End If

            ' The first two characters of the trimmed tax type are compared with the one-character
            ' "N", so the match holds only when the trimmed value is exactly "N". Only then are
            ' the address groups kept. A missing town in the first group is flagged, while a
            ' missing town in the second group just clears its province and code. Any other tax
            ' type clears all address slots.
            If Mid(Trim(TipoTributoM1), 1, 2) = "N" Then
                If Trim(ArrayAnagrAzi(11)) = "" Then
                    ArrayAnagrAzi(12) = ""
                    ArrayAnagrAzi(13) = ""
                    AnomaliaQuadroH = True
                End If
                If Trim(ArrayAnagrAzi(14)) = "" Then
                    ArrayAnagrAzi(15) = ""
                    ArrayAnagrAzi(16) = ""
                End If
            Else
                ArrayAnagrAzi(11) = ""
                ArrayAnagrAzi(12) = ""
                ArrayAnagrAzi(13) = ""
                ArrayAnagrAzi(14) = ""
                ArrayAnagrAzi(15) = ""
                ArrayAnagrAzi(16) = ""
            End If

            If TotaleCorrisposto = 0 Then AnomaliaQuadroH = True


            '************************************************************************************************************************************
            'CARICO L'ARRAY DOPO AVER LETTO I DATI FISCALI
            '************************************************************************************************************************************
            '************************************************************************************************************************************

            Dato(0) = "1"
            ' Each value is trimmed and cut to a fixed maximum length. For example, a 30-character
            ' company name keeps its first 24 characters and a tax code keeps at most 16.
            Dato(1) = Mid(Trim(ArrayAnagrAzi(1)), 1, 16)
            Dato(2) = Mid(Trim(ArrayAnagrAzi(2)), 1, 24)
            Dato(3) = Mid(Trim(ArrayAnagrAzi(3)), 1, 20)
            Dato(4) = Mid(Trim(ArrayAnagrAzi(4)), 1, 1)
            Dato(5) = Mid(Trim(ArrayAnagrAzi(5)), 1, 10)
            Dato(6) = Mid(Trim(ArrayAnagrAzi(6)), 1, 35)
            Dato(7) = Mid(Trim(ArrayAnagrAzi(7)), 1, 2)
            Dato(8) = Mid(Trim(ArrayAnagrAzi(8)), 1, 3)
            Dato(9) = Mid(Trim(ArrayAnagrAzi(9)), 1, 1)
            Dato(10) = Mid(Trim(ArrayAnagrAzi(10)), 1, 1)
            Dato(11) = Mid(Trim(ArrayAnagrAzi(11)), 1, 35)
            Dato(12) = Mid(Trim(ArrayAnagrAzi(12)), 1, 2)
            Dato(13) = Mid(Trim(ArrayAnagrAzi(13)), 1, 4)
            Dato(14) = Mid(Trim(ArrayAnagrAzi(14)), 1, 35)
            Dato(15) = Mid(Trim(ArrayAnagrAzi(15)), 1, 2)
            Dato(16) = Mid(Trim(ArrayAnagrAzi(16)), 1, 4)
            Dato(17) = Mid(Trim(ArrayAnagrAzi(17)), 1, 16)
            Dato(18) = Mid(Trim(ArrayAnagrAzi(18)), 1, 16)
            Dato(19) = Mid(Trim(ArrayAnagrAzi(19)), 1, 40)
            Dato(20) = Mid(Trim(ArrayAnagrAzi(20)), 1, 40)
            Dato(21) = Mid(Trim(ArrayAnagrAzi(21)), 1, 16)
            ' Dato(24) is written here with the anomalies found so far and written again after the
            ' fiscal checks below. Dato(27) is the row number within the subject, 1 for the main
            ' row.
            Dato(22) = False    'Flag variato
            Dato(23) = True     'Flag da salvare
            Dato(24) = AnomaliaQuadroH
            Dato(25) = ""               'SupportoMagnetico
            Dato(26) = 0                'MassimoCorrentePerMemoria
            Dato(27) = 1
            Dato(28) = "0"
            Dato(29) = "0"
            Dato(30) = "000000"
            Dato(31) = ""
            Dato(32) = False
            Dato(33) = ""
            Dato(34) = ""
            Dato(35) = False
            Dato(36) = 0
            Dato(37) = ""
            Dato(38) = 0

            ' AU001001 takes the first two characters of the tax type. The later checks test this
            ' value against single letters such as "N", "G" and "X".
            AU001001 = Mid(Trim(TipoTributoM1), 1, 2)
            AU001002 = ""
            AU001003 = False
            AU001004 = TotaleCorrisposto
            AU001005 = QuotaNonRicevuta


            '****************************************************************************************************************************
            AU001006 = "0"
            AU001007 = 0

            Dim I_MemCodici As Integer = 0
            ' The lowest-indexed slot with a nonzero amount supplies the code and amount of the
            ' main row. I_MemCodici remembers that slot so the multi-row loop starts there.
            For I As Integer = 0 To 24
                If Somma799W(I) <> 0 Then
                    AU001006 = CodTipoSommaNonSoggette(I)
                    AU001007 = Somma799W(I)
                    I_MemCodici = I
                    Exit For
                End If
            Next I
            '****************************************************************************************************************************

            AU001008 = Imponibile
            ' Only the amount paid, the non-received share, the first non-taxable code and amount,
            ' the taxable base, the withholding and the suspended withholding come from the
            ' archive. Every other AU001xxx field is reset to empty, zero or False.
            AU001009 = ImportoRitenuta
            AU001010 = 0
            AU001011 = TotaleSospesa
            AU001012 = 0
            AU001013 = 0
            AU001014 = 0
            AU001015 = 0
            AU001016 = 0
            AU001017 = 0
            AU001018 = 0
            AU001019 = 0
            AU001020 = 0
            AU001021 = 0
            AU001022 = 0
            AU001029 = ""
            AU001030 = ""
            AU001032 = ""
            AU001033 = ""
            AU001034 = 0
            AU001035 = 0
            AU001036 = False
            AU001037 = 0
            AU001038 = 0
            AU001039 = 0
            AU001041 = 0
            AU001042 = 0
            AU001052 = ""
            AU001053 = 0
            AU001054 = 0
            AU001055 = 0
            AU001056 = 0
            AU001057 = 0
            AU001058 = 0
            AU001059 = 0
            AU001060 = 0
            AU001061 = 0
            AU001062 = 0
            AU001071 = ""
            AU001072 = ""
            AU001073 = ""
            AU001101 = ""
            AU001102 = 0
            AU001103 = 0
            AU001104 = 0
            AU001105 = ""
            AU001106 = 0
            AU001107 = 0
            AU001108 = 0
            AU001131 = 0
            AU001132 = 0
            AU001133 = 0
            AU001134 = 0
            AU001135 = 0
            AU001136 = 0
            AU001137 = 0
            AU001138 = 0


            'CONTROLLI SUI DATI INSERITI
            '*****************************************************************
            'W(951) Tipo rapporto
            '*****************************************************************
            If AU001001 = "" Then AnomaliaQuadroH = True

            '*****************************************************************
            'W(952) Tipo operazione
            '*****************************************************************
            If Trim(AU001002) = "" Then
                ' AU001002 and AU001003 are set just above to "" and False, so here the flag is
                ' set for tax types "G", "H" and "I".
                If AU001001 = "G" Or AU001001 = "H" Or AU001001 = "I" Or AU001003 Then AnomaliaQuadroH = True
            End If

            If AU001001 <> "X" Then
                If AU001001 <> "Y" Then
                    If AU001003 = False Then
                        'W(955) Compensi
                        If AU001004 = 0 Then AnomaliaQuadroH = True
                    End If
                End If
            End If

            ' A zero amount paid is flagged for every tax type, on top of the earlier test that
            ' excludes "X" and "Y".
            If AU001004 = 0 Then AnomaliaQuadroH = True

            '************************************************************************************************************************************
            '************************************************************************************************************************************
            'W(15) Importo delle SNS da riportare nel par. “I QUADRO CERTIFICAZIONE” e nel rigo 0H004 del quadro “H CERTIFICAZIONE DEL SOSTITUTO”
            Dim TotaleL As Decimal = 0
            ' Worked example: paid 1000, non-received 50 and first non-taxable amount 200 give
            ' TotaleL = 750.
            TotaleL = AU001004 - AU001005 - AU001007
            '************************************************************************************************************************************
            '************************************************************************************************************************************

            'Gestione IRPEF 
            If ContaCodTipoSommaNonSoggette <= 1 Then

                'ERRORE 1 (non previsto nell'invio telematico): la somma tra gli importi di cui ai righi W(959H), W(959J) e W(959K) della riga 2H travisa la somma tra gli importi di cui
                'ai punti 3), 4), 5), 6), 7), 8), 9) e 10) della determinazione dell’IRPEF dovuta esposti nel quadro “I CERTIFICAZIONE” (rigo 15), o dell’IRPEF trattenuta nel quadro “H
                'CERTIFICAZIONE DEL SOSTITUTO” (rigo 0H004).

                '---W(959H)    ISE nominativo imputabili al percipiente in relazione a somme corrisponde 0
                If AU001008 <> TotaleL Then AnomaliaQuadroH = True

                '---W(959J)+W(959K)    Acconti trattenuti 
                If AU001009 + AU001010 > AU001008 Then AnomaliaQuadroH = True

            End If


            '---W(960)     Importo connesso codici imponibile
            If CDec(AU001005) + CDec(AU001007) > CDec(AU001004) Then AnomaliaQuadroH = True
            ' A non-taxable amount must carry a code other than "0". This is flagged, for example,
            ' when the first nonzero slot is the commission slot 0.
            If AU001007 <> 0 Then
                If AU001006 = "0" Then AnomaliaQuadroH = True
            End If

            '---W(958) Codice tipo corrisposto
            If AU001006 = "8" Then AnomaliaQuadroH = True
            If AU001006 = "9" Then AnomaliaQuadroH = True

            ' The credit fields must respect their limits: a credit only for tax type "N", a
            ' residual no larger than the credit totals, family deductions no larger than their
            ' parts, and cumulative withholding no larger than AU001018.
            If AU001001 <> "N" Then
                'AnomaliaQuadroH - W(959R)   Credito di imposta
                If AU001012 <> 0 Then AnomaliaQuadroH = True
            End If

            '---W(959T)    Residuo credito di imposta non utilizzabile
            If AU001014 > AU001012 + AU001013 Then AnomaliaQuadroH = True

            '---W(959W)   Detrazioni familiari a carico per assenza imponibile 
            If AU001017 > AU001015 + AU001016 Then AnomaliaQuadroH = True


            '---W(959Y) Ritenuta operata cumulativamente per conto di più percipienti
            If AU001019 > AU001018 Then AnomaliaQuadroH = True
            '---------------------------------------------------------------------------


            Dato(24) = AnomaliaQuadroH

            Dim ContaRow As Integer = 1

            Dim MyAggiungiRiga As Boolean = False
            Dim MyNumeroProgressivoRecord As Long = 0
            ' With several coded sums, one row is saved per nonzero slot. For example, with slots
            ' 3 and 7 nonzero, row 1 holds the subject, its totals and code 3. Row 2 repeats the
            ' personal data with AU001001 blank, amount paid 0 and code 7, under the same
            ' progressive number. All rows carry the anomaly flag computed from the first code.
            If ContaCodTipoSommaNonSoggette > 1 Then
                '*************************************************************************************************
                For I_ShowIRPEF As Integer = I_MemCodici To 24
                    If Somma799W(I_ShowIRPEF) <> 0 Then
                        If I_ShowIRPEF = I_MemCodici Then
                            '********************************************************************************************************
                            'TROVO IL PROGRESSIVO PER CUI ALTRE RIGHE SI RIFERISCONO AL QUADRO A PRINCIPALE
                            MyNumeroProgressivoRecord = ProgressivoLibero()
                            '********************************************************************************************************
                        Else
                            ContaRow = ContaRow + 1
                            MyAggiungiRiga = True
                            Dato(27) = ContaRow

                            AU001001 = ""
                            AU001004 = 0
                            AU001006 = CodTipoSommaNonSoggette(I_ShowIRPEF)
                            AU001007 = Somma799W(I_ShowIRPEF)
                        End If

                        SalvaH_Da_Abaco(MyNumeroProgressivoRecord, ContaRow, MyAggiungiRiga)

                    End If
                Next I_ShowIRPEF
            Else
                ' With zero or one coded sum, the single row is added through AggiungiRiga with
                ' row 1, no extra-row flag and a progressive number of 0.
                AggiungiRiga(MyAggiungiRiga, ContaRow, 0, 0, True, MyNumeroProgressivoRecord)
            End If


            rsSoggetto.MoveNext()
        Loop

        rsSoggetto.Close()

        ' The connection is closed only after all subjects have been processed, because every
        ' query in the loop uses it.
        BaseAbaco.Close()

        ' AccendiLBLAnomalie runs once after the whole import, after all anomaly flags have been
        ' stored.
        AccendiLBLAnomalie()
        System.Windows.Forms.Cursor.Current = Cursors.Default

        Exit Sub
Errori:
        System.Windows.Forms.Cursor.Current = Cursors.Default
        Me.Enabled = True
        ' When GestioneERRORE returns anything other than "N", Resume Next continues at the
        ' statement after the failing one, with the cursor already reset. Only on "N" are the
        ' recordsets and the connection closed, and the import ends.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - ImportQuadroH_Da_Abaco", False) <> "N" Then Resume Next
        If rsMovRA IsNot Nothing AndAlso rsMovRA.State <> ObjectStateEnum.adStateClosed Then rsMovRA.Close()
        If rsAnaPerFis IsNot Nothing AndAlso rsAnaPerFis.State <> ObjectStateEnum.adStateClosed Then rsAnaPerFis.Close()
        If rsAnagrafiche IsNot Nothing AndAlso rsAnagrafiche.State <> ObjectStateEnum.adStateClosed Then rsAnagrafiche.Close()
        If rsSoggetto IsNot Nothing AndAlso rsSoggetto.State <> ObjectStateEnum.adStateClosed Then rsSoggetto.Close()
        If BaseAbaco IsNot Nothing AndAlso BaseAbaco.State <> ObjectStateEnum.adStateClosed Then BaseAbaco.Close()

    End Sub

End Class
