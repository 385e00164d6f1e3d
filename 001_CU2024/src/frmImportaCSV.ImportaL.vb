' Imports a semicolon-separated CSV of L-module rows and hands them one at a time to frmModello.
' ImportaL asks for a file, loads it with Chilkat.Csv and rejects it unless the column count
' matches the layout chosen by chkTipo. For each CSV row it calls SvuotaDati, fills the shared
' Dato array and the LB0010xx to LB0014xx members from the cells, and works out an anomaly flag.
' It then calls frmModello.AggiungiRiga once per row, and calls frmModello.AccendiLBLAnomalie once
' after the last row. The form is disabled while the rows are read, and runtime errors are routed
' to GestioneERRORE.
Partial Public Class frmImportaCSV
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs end to end on the UI thread; the only user choices are the file dialog, the header
    ''' checkbox and chkTipo, all read before the first row is processed.
    ''' </summary>
    Private Sub ImportaL()

        ' With Resume Next below, a failing statement is skipped and the next one runs. A failing
        ' cell read therefore leaves that field with whatever value it already held, instead of
        ' aborting the row.
        On Error GoTo gest_error


        Dim NomeFileMdb As String = My.Application.Info.DirectoryPath & "\"
        Dim NF As String
        Dim csv As New Chilkat.Csv
        Dim success As Boolean
        Dim KRec As Long
        Dim TotRec As Long
        Dim NumCol As Long
        Dim Colonne As Integer

        ' Set before LoadFile, so the parser knows at load time whether the first line is a
        ' header. When it is, that line is not counted by NumRows and row index 0 in GetCell is
        ' the first data line.
        csv.HasColumnNames = chkIntestazioneSuPrimaRigaCSV.Checked
        ' Fields are split on semicolons only, so a comma-separated file loads as one column per
        ' row and then fails the column-count check.
        csv.Delimiter = ";"

        OpenFileDialogCSV.Title = "Seleziona file CSV Quadro Lavoratori Automi"
        OpenFileDialogCSV.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        ' Cancelling returns before the form is disabled, so nothing has to be restored.
        If OpenFileDialogCSV.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        NF = OpenFileDialogCSV.FileName

        ' On a load failure the parser's own error text is shown and the method returns while the
        ' form is still enabled.
        success = csv.LoadFile(NF)
        If Not success Then
            MsgBox(csv.LastErrorText, MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If

        ' From here on, every exit path must undo these two settings; the column-count rejection
        ' and the normal end both do.
        Enabled = False
        UseWaitCursor = True

        TotRec = csv.NumRows()
        KRec = 0
        NumCol = csv.NumColumns()

        ' The base layout is 25 fixed columns (0 to 24) plus five blocks of 21 columns (25 to
        ' 129), which gives 25 + 5 × 21 = 130. chkTipo adds columns 130 to 132, making 133.
        Colonne = 130
        If chkTipo.Checked Then
            Colonne = 133
        End If

        ' The count must match exactly. For example, a 131-column file is rejected whichever
        ' layout is selected, and a 133-column file is rejected when chkTipo is unchecked.
        If NumCol <> Colonne Then
            MsgBox("Nel file sono presenti " & NumCol & " colonne invece che le " & Colonne & " richieste. File non conforme.", MsgBoxStyle.Information, "Controllo")
            UseWaitCursor = False
            Enabled = True
            Exit Sub
        End If

        ProgressBarControl1.Visible = True
        ' The maximum is the data-row count, and the loop adds one per row, so the bar reaches the
        ' maximum on the last row.
        ProgressBarControl1.Properties.Maximum = TotRec
        ProgressBarControl1.Properties.Minimum = 0
        ProgressBarControl1.EditValue = 0

        Dim NumRiga As Long = 0
        Dim Prog As String = "0"
        ' With zero data rows the body never runs, yet the completion message below is still
        ' shown.
        For KRec = 0 To TotRec - 1

            ' Called at the start of every iteration, before any Dato or LB assignment, so
            ' whatever it resets is reset per row.
            SvuotaDati(False, False, True, True)
            Dato(0) = "1" 'Tipo Modello
            'Campi solari
            Dato(1) = UCase(Left(TogliSpazi(csv.GetCell(KRec, 0)), 16)) 'codice fiscale
            Dato(2) = UCase(Left(TogliSpazi(csv.GetCell(KRec, 1)), 24)) 'cognome
            Dato(3) = UCase(Left(TogliSpazi(csv.GetCell(KRec, 2)), 20)) 'nome
            Dato(4) = UCase(Left(TogliSpazi(csv.GetCell(KRec, 3)), 1)) 'sesso
            Dato(5) = Left(TogliSpazi(csv.GetCell(KRec, 4)), 10) 'data di nascita
            Dato(6) = UCase(Left(TogliSpazi(csv.GetCell(KRec, 5)), 35)) 'comune_nascita
            Dato(7) = UCase(Left(TogliSpazi(csv.GetCell(KRec, 6)), 2)) 'provincia_nascita
            Dato(8) = Left(TogliSpazi(csv.GetCell(KRec, 7)), 3) 'stato_nascita
            Dato(9) = Left(TogliSpazi(csv.GetCell(KRec, 8)), 2) 'posizione_nel_nucleo
            Dato(10) = Left(TogliSpazi(csv.GetCell(KRec, 9)), 1) 'nucleo_familiare
            ' Dato indices do not follow column order here: column 10 goes to Dato(37), column 14
            ' to Dato(34) and column 18 to Dato(33). Keep these pairs together if columns are
            ' moved.
            Dato(37) = Left(TogliSpazi(csv.GetCell(KRec, 10)), 3) 'n_componenti_nucleo_familiare
            Dato(11) = UCase(Left(TogliSpazi(csv.GetCell(KRec, 11)), 35)) 'comune_residenza
            Dato(12) = UCase(Left(TogliSpazi(csv.GetCell(KRec, 12)), 2)) 'provincia_residenza
            Dato(13) = Left(TogliSpazi(csv.GetCell(KRec, 13)), 4) 'cap_residenza
            Dato(34) = Left(TogliSpazi(csv.GetCell(KRec, 14)), 4) 'cod_legale_rappresentante
            Dato(14) = UCase(Left(TogliSpazi(csv.GetCell(KRec, 15)), 35)) 'comune_domicilio
            Dato(15) = UCase(Left(TogliSpazi(csv.GetCell(KRec, 16)), 2)) 'provincia_domicilio
            Dato(16) = Left(TogliSpazi(csv.GetCell(KRec, 17)), 4) 'cap_domicilio
            Dato(33) = Left(TogliSpazi(csv.GetCell(KRec, 18)), 4) 'cod_rappresentante_fiscale
            'Campi variabili
            Dato(17) = Left(TogliSpazi(csv.GetCell(KRec, 19)), 16) 'data inizio
            Dato(18) = Left(TogliSpazi(csv.GetCell(KRec, 20)), 16) 'data_fine
            Dato(19) = Left(TogliSpazi(csv.GetCell(KRec, 21)), 40) 'causale_fine
            Dato(20) = Left(TogliSpazi(csv.GetCell(KRec, 22)), 40) 'causale_cessazione

            ' Only the first character of the cell is passed to DaXABoolean.
            Dato(32) = DaXABoolean(Left(TogliSpazi(csv.GetCell(KRec, 23)), 1)) 'tipo_reddito
            Dato(21) = Left(TogliSpazi(csv.GetCell(KRec, 24)), 16) 'data_riferimento

            ' These Dato slots are set to the same constants on every row and are not read from
            ' the file.
            Dato(22) = False 'check
            Dato(23) = False
            Dato(35) = True
            Dato(25) = "" 'Prog univoco
            Dato(26) = 0 'Check responsabile
            ' The row has one L module and no H module (NMODULIH is Dato(27), NMODULIL Dato(36)).
            Dato(27) = 0 'data controllabile

            Dato(36) = 1 'KMsg
            'Campi automi
            Dato(28) = "0"
            Dato(29) = "0"
            Dato(30) = "000000"
            If chkTipo.Checked Then
                ' Read only when chkTipo is checked, because only the 133-column layout, already
                ' enforced above, contains indices 130 to 132.
                Dato(28) = Left(TogliSpazi(csv.GetCell(KRec, 130)), 1) 'struttura
                Dato(29) = Left(TogliSpazi(csv.GetCell(KRec, 131)), 17) 'codice fiscale struttura
                Dato(30) = Left(TogliSpazi(csv.GetCell(KRec, 132)), 6) 'progressivo ISTAT
            End If

            Dato(38) = False 'Flag abbinamento
            NModuloQG = 0
            NModuloQH = 0

            ' With the default Dato(28) of "0", a row counts one L module. It counts none only
            ' when column 130 holds "2", and the same value also skips all block checks further
            ' down.
            If Dato(28) <> "2" Then
                NModuloQL = 1
            Else
                NModuloQL = 0
            End If

            ' Kcol walks the five blocks in order, 21 columns each: 25–45, 46–66, 67–87, 88–108
            ' and 109–129. Inserting or removing a read shifts every later field.
            Dim Kcol = 25
            ' Each block uses the same pattern. Positions 01, 04, 05, 19 and 20 are read with
            ' CNumero, positions 02, 03 and 21 with DaXABoolean on the first character, and the
            ' rest are text cut to a fixed length.
            LB001001 = CNumero(csv.GetCell(KRec, Kcol))
            Kcol += 1
            LB001002 = DaXABoolean(Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 1)) '002,"#####0"),dbBoolean
            Kcol += 1
            LB001003 = DaXABoolean(Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 1)) '003,"#,##0.00"),dbBoolean
            Kcol += 1
            LB001004 = CNumero(csv.GetCell(KRec, Kcol))
            Kcol += 1
            LB001005 = CNumero(csv.GetCell(KRec, Kcol))
            Kcol += 1
            LB001006 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 40) '006,"###0"),dbText
            Kcol += 1
            LB001007 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 2) '007,"###0"),dbText
            Kcol += 1
            LB001008 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 4) '008,">"),dbText
            Kcol += 1
            LB001009 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 16) '009,">"),dbText
            Kcol += 1
            LB001010 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 40) '010,">"),dbText
            Kcol += 1
            LB001011 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 16) '011,">"),dbText
            Kcol += 1
            LB001012 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 16) '012,">"),dbText
            Kcol += 1
            LB001013 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 16) '013,">"),dbText
            Kcol += 1
            LB001014 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 3) '014,">"),dbText
            Kcol += 1
            LB001015 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 4) '015,">"),dbText
            Kcol += 1
            LB001016 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 5) '016,">"),dbText
            Kcol += 1
            LB001017 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 4) '017,">"),dbText
            Kcol += 1
            LB001018 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 4) '018,">"),dbText
            Kcol += 1
            LB001019 = CNumero(csv.GetCell(KRec, Kcol))
            Kcol += 1
            LB001020 = CNumero(csv.GetCell(KRec, Kcol))
            Kcol += 1
            LB001021 = DaXABoolean(Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 1)) '033,"###0"),dbBoolean

            Kcol += 1
            ' Second block; Kcol is 46 here.
            LB001101 = CNumero(csv.GetCell(KRec, Kcol))
            Kcol += 1
            LB001102 = DaXABoolean(Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 1)) '002,"#####0"),dbBoolean
            Kcol += 1
            LB001103 = DaXABoolean(Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 1)) '003,"#,##0.00"),dbBoolean
            Kcol += 1
            LB001104 = CNumero(csv.GetCell(KRec, Kcol))
            Kcol += 1
            LB001105 = CNumero(csv.GetCell(KRec, Kcol))
            Kcol += 1
            LB001106 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 40) '006,"###0"),dbText
            Kcol += 1
            LB001107 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 2) '007,"###0"),dbText
            Kcol += 1
            LB001108 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 4) '008,">"),dbText
            Kcol += 1
            LB001109 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 16) '009,">"),dbText
            Kcol += 1
            LB001110 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 40) '010,">"),dbText
            Kcol += 1
            LB001111 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 16) '011,">"),dbText
            Kcol += 1
            LB001112 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 16) '012,">"),dbText
            Kcol += 1
            LB001113 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 16) '013,">"),dbText
            Kcol += 1
            LB001114 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 3) '014,">"),dbText
            Kcol += 1
            LB001115 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 4) '015,">"),dbText
            Kcol += 1
            LB001116 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 5) '016,">"),dbText
            Kcol += 1
            LB001117 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 4) '017,">"),dbText
            Kcol += 1
            LB001118 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 4) '018,">"),dbText
            Kcol += 1
            LB001119 = CNumero(csv.GetCell(KRec, Kcol))
            Kcol += 1
            LB001120 = CNumero(csv.GetCell(KRec, Kcol))
            Kcol += 1
            LB001121 = DaXABoolean(Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 1)) '033,"###0"),dbBoolean
            Kcol += 1
            ' Third block; Kcol is 67 here.
            LB001201 = CNumero(csv.GetCell(KRec, Kcol))
            Kcol += 1
            LB001202 = DaXABoolean(Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 1)) '002,"#####0"),dbBoolean
            Kcol += 1
            LB001203 = DaXABoolean(Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 1)) '003,"#,##0.00"),dbBoolean
            Kcol += 1
            LB001204 = CNumero(csv.GetCell(KRec, Kcol))
            Kcol += 1
            LB001205 = CNumero(csv.GetCell(KRec, Kcol))
            Kcol += 1
            LB001206 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 40) '006,"###0"),dbText
            Kcol += 1
            LB001207 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 2) '007,"###0"),dbText
            Kcol += 1
            LB001208 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 4) '008,">"),dbText
            Kcol += 1
            LB001209 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 16) '009,">"),dbText
            Kcol += 1
            LB001210 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 40) '010,">"),dbText
            Kcol += 1
            LB001211 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 16) '011,">"),dbText
            Kcol += 1
            LB001212 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 16) '012,">"),dbText
            Kcol += 1
            LB001213 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 16) '013,">"),dbText
            Kcol += 1
            LB001214 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 3) '014,">"),dbText
            Kcol += 1
            LB001215 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 4) '015,">"),dbText
            Kcol += 1
            LB001216 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 5) '016,">"),dbText
            Kcol += 1
            LB001217 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 4) '017,">"),dbText
            Kcol += 1
            LB001218 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 4) '018,">"),dbText
            Kcol += 1
            LB001219 = CNumero(csv.GetCell(KRec, Kcol))
            Kcol += 1
            LB001220 = CNumero(csv.GetCell(KRec, Kcol))
            Kcol += 1
            LB001221 = DaXABoolean(Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 1)) '033,"###0"),dbBoolean
            Kcol += 1
            ' Fourth block; Kcol is 88 here.
            LB001301 = CNumero(csv.GetCell(KRec, Kcol))
            Kcol += 1
            LB001302 = DaXABoolean(Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 1)) '002,"#####0"),dbBoolean
            Kcol += 1
            LB001303 = DaXABoolean(Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 1)) '003,"#,##0.00"),dbBoolean
            Kcol += 1
            LB001304 = CNumero(csv.GetCell(KRec, Kcol))
            Kcol += 1
            LB001305 = CNumero(csv.GetCell(KRec, Kcol))
            Kcol += 1
            LB001306 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 40) '006,"###0"),dbText
            Kcol += 1
            LB001307 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 2) '007,"###0"),dbText
            Kcol += 1
            LB001308 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 4) '008,">"),dbText
            Kcol += 1
            LB001309 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 16) '009,">"),dbText
            Kcol += 1
            LB001310 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 40) '010,">"),dbText
            Kcol += 1
            LB001311 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 16) '011,">"),dbText
            Kcol += 1
            LB001312 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 16) '012,">"),dbText
            Kcol += 1
            LB001313 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 16) '013,">"),dbText
            Kcol += 1
            LB001314 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 3) '014,">"),dbText
            Kcol += 1
            LB001315 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 4) '015,">"),dbText
            Kcol += 1
            LB001316 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 5) '016,">"),dbText
            Kcol += 1
            LB001317 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 4) '017,">"),dbText
            Kcol += 1
            LB001318 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 4) '018,">"),dbText
            Kcol += 1
            LB001319 = CNumero(csv.GetCell(KRec, Kcol))
            Kcol += 1
            LB001320 = CNumero(csv.GetCell(KRec, Kcol))
            Kcol += 1
            LB001321 = DaXABoolean(Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 1)) '033,"###0"),dbBoolean
            Kcol += 1
            ' Fifth block; Kcol is 109 here, and its last field is read from column 129.
            LB001401 = CNumero(csv.GetCell(KRec, Kcol))
            Kcol += 1
            LB001402 = DaXABoolean(Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 1)) '002,"#####0"),dbBoolean
            Kcol += 1
            LB001403 = DaXABoolean(Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 1)) '003,"#,##0.00"),dbBoolean
            Kcol += 1
            LB001404 = CNumero(csv.GetCell(KRec, Kcol))
            Kcol += 1
            LB001405 = CNumero(csv.GetCell(KRec, Kcol))
            Kcol += 1
            LB001406 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 40) '006,"###0"),dbText
            Kcol += 1
            LB001407 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 2) '007,"###0"),dbText
            Kcol += 1
            LB001408 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 4) '008,">"),dbText
            Kcol += 1
            LB001409 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 16) '009,">"),dbText
            Kcol += 1
            LB001410 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 40) '010,">"),dbText
            Kcol += 1
            LB001411 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 16) '011,">"),dbText
            Kcol += 1
            LB001412 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 16) '012,">"),dbText
            Kcol += 1
            LB001413 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 16) '013,">"),dbText
            Kcol += 1
            LB001414 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 3) '014,">"),dbText
            Kcol += 1
            LB001415 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 4) '015,">"),dbText
            Kcol += 1
            LB001416 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 5) '016,">"),dbText
            Kcol += 1
            LB001417 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 4) '017,">"),dbText
            Kcol += 1
            LB001418 = Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 4) '018,">"),dbText
            Kcol += 1
            LB001419 = CNumero(csv.GetCell(KRec, Kcol))
            Kcol += 1
            LB001420 = CNumero(csv.GetCell(KRec, Kcol))
            Kcol += 1
            LB001421 = DaXABoolean(Left(TogliSpazi(csv.GetCell(KRec, Kcol)), 1)) '033,"###0"),dbBoolean
            Kcol += 1

            ' A row with anomalies is still added; the flag only marks it, and the import never
            ' stops because of it.
            Dim Anomalia As Boolean = False

            ' An empty or whitespace code fiscale is flagged, and CheckCodFiscale is also called
            ' on every row, whatever the value.
            If Trim(Dato(1)) = "" Then Anomalia = True
            If CheckCodFiscale(Dato(1)) = False Then Anomalia = True

            If Trim(Dato(2)) = "" Then Anomalia = True

            ' The personal-data checks below run only when the code is not numeric; a numeric
            ' Dato(1) needs only the code and the surname.
            If Not IsNumeric(Dato(1)) Then
                If Trim(Dato(3)) = "" Then Anomalia = True
                If Trim(Dato(4)) = "" Then Anomalia = True
                If Trim(Dato(5)) = "" Then Anomalia = True
                ' The birth date must parse and be exactly 10 characters long. For example,
                ' "01/02/1980" passes, but "1/2/1980" parses and is flagged for length 8.
                If Not IsDate(Dato(5)) Then
                    Anomalia = True
                ElseIf Not Len(Dato(5)) = 10 Then
                    Anomalia = True
                End If
                If Trim(Dato(6)) = "" Then Anomalia = True
                If Trim(Dato(7)) = "" Then Anomalia = True

            End If
            ' Blocks LB0010xx to LB0014xx are checked, each only when its xx01 value is
            ' nonzero; a zero there leaves the whole block unchecked.
            If Dato(28) <> "2" Then
                ' The rules in this block are repeated unchanged for blocks 11 to 14 below, each
                ' guarded by its own xx01 value.
                If LB001001 <> 0 Then
                    ' Exactly one of 002 and 003 may be true: both false or both true sets the
                    ' flag.
                    If LB001002 = False And LB001003 = False Then Anomalia = True
                    If LB001002 And LB001003 Then Anomalia = True
                    If LB001004 And LB001021 Then Anomalia = True
                    ' Together with the next line, 005 is flagged when it is 0 or above 365; for
                    ' example, 366 is flagged and 365 is not.
                    If LB001005 = 0 Then Anomalia = True
                    If LB001005 > 365 Then Anomalia = True
                    ' The 008 and 010 texts are required, and whitespace alone counts as empty.
                    If Trim(LB001008) = "" Then Anomalia = True
                    If Trim(LB001010) = "" Then Anomalia = True
                    ' Both numeric fields 019 and 020 must be nonzero.
                    If LB001019 = 0 Then Anomalia = True
                    If LB001020 = 0 Then Anomalia = True
                End If

                ' Same rules as block 10, applied to the 11xx fields.
                If LB001101 <> 0 Then
                    If LB001102 = False And LB001103 = False Then Anomalia = True
                    If LB001102 And LB001103 Then Anomalia = True
                    If LB001104 And LB001121 Then Anomalia = True
                    If LB001105 = 0 Then Anomalia = True
                    If LB001105 > 365 Then Anomalia = True
                    If Trim(LB001108) = "" Then Anomalia = True
                    If Trim(LB001110) = "" Then Anomalia = True
                    If LB001119 = 0 Then Anomalia = True
                    If LB001120 = 0 Then Anomalia = True
                End If

                ' Same rules, applied to the 12xx fields.
                If LB001201 <> 0 Then
                    If LB001202 = False And LB001203 = False Then Anomalia = True
                    If LB001202 And LB001203 Then Anomalia = True
                    If LB001204 And LB001221 Then Anomalia = True
                    If LB001205 = 0 Then Anomalia = True
                    If LB001205 > 365 Then Anomalia = True
                    If Trim(LB001208) = "" Then Anomalia = True
                    If Trim(LB001210) = "" Then Anomalia = True
                    If LB001219 = 0 Then Anomalia = True
                    If LB001220 = 0 Then Anomalia = True
                End If
                ' Same rules, applied to the 13xx fields.
                If LB001301 <> 0 Then
                    If LB001302 = False And LB001303 = False Then Anomalia = True
                    If LB001302 And LB001303 Then Anomalia = True
                    If LB001304 And LB001321 Then Anomalia = True
                    If LB001305 = 0 Then Anomalia = True
                    If LB001305 > 365 Then Anomalia = True
                    If Trim(LB001308) = "" Then Anomalia = True
                    If Trim(LB001310) = "" Then Anomalia = True
                    If LB001319 = 0 Then Anomalia = True
                    If LB001320 = 0 Then Anomalia = True
                End If
                ' Same rules, applied to the 14xx fields.
                If LB001401 <> 0 Then
                    If LB001402 = False And LB001403 = False Then Anomalia = True
                    If LB001402 And LB001403 Then Anomalia = True
                    If LB001404 And LB001421 Then Anomalia = True
                    If LB001405 = 0 Then Anomalia = True
                    If LB001405 > 365 Then Anomalia = True
                    If Trim(LB001408) = "" Then Anomalia = True
                    If Trim(LB001410) = "" Then Anomalia = True
                    If LB001419 = 0 Then Anomalia = True
                    If LB001420 = 0 Then Anomalia = True
                End If
            End If

            ' Stored as a Boolean in the shared array before AggiungiRiga is called, so the flag
            ' travels with the rest of this row's Dato values.
            Dato(24) = Anomalia 'Anomalia campi obbligatori

            ' Called once per CSV row. The H and G module counts are always 0 here, and the L
            ' count is 0 or 1 as set above.
            frmModello.AggiungiRiga(False, NModuloQH, NModuloQG, NModuloQL, True, 0)
            ProgressBarControl1.EditValue += 1
            ' Lets the progress bar repaint during the loop; the form stays disabled, so input to
            ' it is not acted on meanwhile.
            System.Windows.Forms.Application.DoEvents()


        Next
        ' Restores the bar and the form only after the last row has been passed to frmModello.
        ProgressBarControl1.EditValue = 0
        Enabled = True
        UseWaitCursor = False

        ' Called once after all rows, not per row.
        frmModello.AccendiLBLAnomalie()
        MsgBox("Import terminato.", MsgBoxStyle.Information, Me.Text)
        Exit Sub
gest_error:
        ' When the handler's answer is anything but "N", execution resumes at the statement after
        ' the failing one. On "N", End terminates the whole application at once, so Enabled and
        ' UseWaitCursor are never restored.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " ImportaH", False) <> "N" Then
            Resume Next
        End If
        End
    End Sub
End Class
