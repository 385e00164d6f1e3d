' Saves the model being edited on frmModello into the database reached through Base, as one header
' row plus rows in several child tables. The header in AB_FRONTESPIZIO is written first because
' that write produces the numeric ID kept in lblID, and every later step keys on that ID. Next a
' CT row is written or removed, depending on the lblCT mark. Then, for each of D, G1, G2, G3, G4,
' H and L, the code runs a strDELETE-based statement for that ID and appends every non-deleted row
' of the matching DataSet table. Progress is shown per row while the form is disabled, and errors
' are routed to GestioneERRORE.
Imports System.Windows.Forms
Imports System.Drawing.Imaging
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraScheduler
Imports ADODB
Imports ChilkatDotNet48
Imports DevExpress.XtraGrid.Views.Grid
Imports CU2024.basModConnessione
Imports RegistrazioneCU2024.modRegistrazione
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors.Repository
Imports DllStampaModelloDev.basStampaModello
Imports DllStampaModelloDev.dtoStAbacoNomi
Imports System.ComponentModel
Imports ZallaFenGestioneErrore.basGestioneErrore
Imports System.Data.SqlClient
Imports CU2024.frmModelloRicercaContribuente
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports System.Runtime.ExceptionServices
Imports DevExpress.XtraEditors.Drawing
Imports ZallaFenGestioneErrore
Imports SKeyLicenzaCU2024.SKeyLicenzaCU2024.clsControlloLicenza
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.Utils


Partial Public Class frmModello
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Takes no arguments and returns nothing. Its inputs are the form's controls, the DataSets
    ''' dsD, dsG1, dsG2, dsG3, dsG4, dsH and dsL, and the shared values Base, CodAnaAzienda and
    ''' TipoModello. Besides the database, its one lasting output is lblID.Text, which holds the
    ''' saved header's key after the call. A second save then finds that key and edits the same
    ''' AB_FRONTESPIZIO row instead of appending another.
    ''' </summary>
    Private Sub Salva()
        ' Any runtime error in the body jumps to ERR_Salva. The handler can Resume Next, so one
        ' failing statement does not abort the save: execution continues at the statement after
        ' it. For example, a column name that one table lacks makes only that single rs(...)
        ' assignment fail, and the following Update still runs for the rest of the record.
        On Error GoTo ERR_Salva


        ' One Recordset object serves every table. Each section opens it, appends or edits, and
        ' closes it before the next Open, because ADO refuses to open a Recordset that is already
        ' open. Any section added later must keep the same Open/Close pairing.
        Dim rs As New ADODB.Recordset

        ' Loop index shared by all the child-table loops, reset by each For statement.
        Dim I As Integer
        Dim TIPO_IMPEGNO As String

        ' The wait cursor, the stopped timer and the disabled form cover the whole save. The loops
        ' below call Application.DoEvents, which processes pending input and timer messages
        ' mid-save. With the form disabled, the user cannot change the grids or labels while they
        ' are being copied.
        Cursor.Current = Cursors.WaitCursor
        ' Stopping the timer keeps its Tick from running while DoEvents pumps messages during the
        ' save. Salva re-enables the form at the end but never turns this timer back on, so it is
        ' still disabled when the method returns.
        TimerAutoSalvataggio.Enabled = False
        Me.Enabled = False

        ' Starts at "1" and becomes "2" only when optTIPO_IMPEGNO_2 is checked. Any other state of
        ' the option buttons stores "1". The value is written as text into the header's
        ' TIPO_IMPEGNO column after the other header fields.
        TIPO_IMPEGNO = "1"
        If optTIPO_IMPEGNO_2.Checked = True Then TIPO_IMPEGNO = "2"

        ' lblID is normalised before it is used in SQL: blank text, or text IsNumeric rejects,
        ' becomes "0". This method treats "0" as "no header saved yet". For example, a label
        ' holding "abc" is reset to "0", so a new AB_FRONTESPIZIO row is appended instead of a
        ' WHERE clause being built from that text.
        If Trim(lblID.Text) = "" Then
            lblID.Text = "0"
        End If
        If Not IsNumeric(lblID.Text) Then
            lblID.Text = "0"
        End If


        ' With ID "0" the whole AB_FRONTESPIZIO table is opened only so AddNew can append a
        ' record; no existing row is read. The header block never assigns the ID column, so the
        ' key comes from the database and is read back after Update.
        If lblID.Text = "0" Then
            rs.Open("SELECT * FROM AB_FRONTESPIZIO", Base, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)
            rs.AddNew()
        Else
            ' For a known ID only that header is selected, with the label text concatenated into
            ' the WHERE clause. The IsNumeric check above has already limited that text to numeric
            ' input.
            rs.Open("SELECT * FROM AB_FRONTESPIZIO WHERE ID=" & lblID.Text & "", Base, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)
            ' If the stored ID no longer matches a header, a new one is appended instead and lblID
            ' goes back to "0". That reset tells the step after Update to replace the label with
            ' the newly assigned key. Without it, every child row would be written under the old
            ' ID, which has no header.
            If rs.EOF Then
                rs.AddNew()
                lblID.Text = "0"
            End If

        End If
        ' These values are set on every save, for new and existing headers alike. The company code
        ' and model type come from shared values. The two protocol columns get the fixed texts "0"
        ' and "000000", so whatever protocol a header held before is overwritten each time it is
        ' saved.
        rs("CodiceAZ").Value = CodAnaAzienda
        rs("TIPOINVIO").Value = TipoModello
        rs("PROTOCOLLO_SOST_ANN").Value = "0"
        rs("PROTOCOLLO").Value = "000000"

        ' The three counts are copied as the labels' text, with no numeric check here.
        rs("NG").Value = lblNG.Text
        rs("NH").Value = lblNH.Text
        rs("NL").Value = lblNL.Text

        ' lblCT works as a text check mark: only exactly "X" stores True, while blank, "x" or
        ' anything else stores False. The CT section further down tests the same label text, so
        ' the CT column and the presence of a CT row follow the same rule.
        If lblCT.Text = "X" Then
            rs("CT").Value = True
        Else
            rs("CT").Value = False
        End If
        ' DATAIMPEGNO receives the box's text as typed. IMPEGNO is derived from that same box:
        ' True when the text is non-blank after Trim, False otherwise. A box holding only spaces
        ' therefore gives IMPEGNO False.
        rs("DATAIMPEGNO").Value = txtDATAIMPEGNO.Text
        If Trim(txtDATAIMPEGNO.Text) = "" Then
            rs("IMPEGNO").Value = False
        Else
            rs("IMPEGNO").Value = True
        End If
        ' INVIATO is forced to False on every save, whatever value the header held before. The
        ' signature-related columns are copied straight from their check box and text boxes.
        rs("INVIATO").Value = False
        rs("FIRMA").Value = chkFIRMA.Checked
        rs("DATAFIRMA").Value = txtDATAFIRMA.Text
        rs("FIRMASTINT").Value = txtFIRMASTINT.Text
        rs("FIRMAST").Value = txtFIRMAST.Text
        ' An empty label stores 0. Any other text goes through CInt, which rounds fractional text
        ' ("2.6" stores 3) and raises an error for text that is not a number, sending control to
        ' ERR_Salva. A label with only spaces is not treated as empty by this test.
        If lblEVENTIECCEZIONALI.Text = "" Then
            rs("EVENTIECCEZIONALI").Value = 0
        Else
            rs("EVENTIECCEZIONALI").Value = CInt(lblEVENTIECCEZIONALI.Text)
        End If
        ' A creation date already in the label is kept when IsDate accepts it. Otherwise today's
        ' date is stored: FormatDateTime with ShortDate turns Now into date-only text, and CDate
        ' parses it back, which drops the time. A save at 14:35 therefore stores today at
        ' midnight. Both conversions use the current culture's short date format.
        If IsDate(lblDATACREAZIONEMOD.Text) Then
            rs("DATACREAZIONEMOD").Value = CDate(lblDATACREAZIONEMOD.Text)
        Else
            rs("DATACREAZIONEMOD").Value = CDate(FormatDateTime(Now, DateFormat.ShortDate))
        End If
        rs("TIPO_IMPEGNO").Value = TIPO_IMPEGNO


        ' Update writes the header. For a new record, this is where the database assigns the ID
        ' read just below, and every child section depends on that key.
        rs.Update()

        ' Only a header appended in this call still has lblID "0" here. The key just assigned is
        ' copied into the label, so the child rows and later saves use it. An existing header
        ' keeps the ID it was opened with.
        If lblID.Text = "0" Then
            lblID.Text = rs("ID").Value
        End If

        ' Closed so the same Recordset can be opened on CT or the child tables next.
        rs.Close()

        ' When lblCT is "X", the CT row with the header's ID is edited, or appended if there is
        ' none. When the mark is absent, the strDELETE-based statement is run on CT for this ID
        ' instead of writing a row. Each save therefore re-applies the mark's state to CT, so
        ' unmarking and saving no longer writes contact data.
        If lblCT.Text = "X" Then
            rs.Open("SELECT * FROM CT WHERE ID=" & lblID.Text & "", Base, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)
            If rs.EOF Then
                rs.AddNew()
            End If

            ' ID and CodiceAZ are set on both paths, new and existing, so the CT row always
            ' carries the header's key and the current company code. CLng parses the label, which
            ' by now holds the assigned key.
            rs("ID").Value = CLng(lblID.Text)
            rs("CodiceAZ").Value = CodAnaAzienda

            ' Contact values are copied from the text boxes and check boxes as they stand, empty
            ' text included. The INT-prefixed columns take the matching txtINT boxes.
            rs("CELLULARE").Value = txtCELLULARE.Text
            rs("EMAIL").Value = txtEMAIL.Text
            rs("FISCONLINE").Value = chkFISCONLINE.Checked
            rs("CODSEDEENTRATEL").Value = txtCODSEDEENTRATEL.Text

            rs("INTCF").Value = txtINTCF.Text
            rs("INTCODSEDEENTRATEL").Value = txtINTCODSEDEENTRATEL.Text
            rs("INTCELLULARE").Value = txtINTCELLULARE.Text
            rs("INTEMAIL").Value = txtINTEMAIL.Text
            rs("FIRMASOSTITUTO").Value = chkFIRMASOSTITUTO.Checked

            ' Update then Close, so the Recordset is free for the child sections.
            rs.Update()
            rs.Close()
        Else
            ' The SQL text is strDELETE("SQL") followed directly by the table name and the ID
            ' clause. Whatever that call returns must therefore end with the words that come
            ' before a table name, because nothing is added in between. The same concatenation is
            ' used for every child table below.
            Base.Execute(strDELETE("SQL") & "CT WHERE ID=" & lblID.Text)
        End If


        ' From here on, each child table follows one pattern. First the strDELETE-based statement
        ' runs for this ID. Then the progress values are reset, the table is opened, one record is
        ' appended per surviving DataTable row, and the table is closed. Rows are only appended,
        ' never matched against stored ones, so a repeated save depends on that first statement to
        ' leave no earlier rows for the ID.
        If lblID.Text <> "0" Then
            ' After the header step lblID is never "0" unless the assigned key read back as 0. In
            ' practice this guard passes on every normal save, including a first save.
            Base.Execute(strDELETE("SQL") & "D WHERE ID=" & lblID.Text)
        End If

        ' D is the only table skipped entirely when it has no rows. The later sections open and
        ' close their recordset even for an empty table, where a For loop from 0 to -1 runs no
        ' pass.
        If dsD.Tables("D").Rows.Count > 0 Then
            ' pgbTempo.Maximum counts every row, including those marked Deleted, and the counter
            ' goes up once per pass whatever the row's state, so the two end equal. With 10 rows
            ' of which 2 are deleted, 8 records are appended and the counter still reaches 10.
            ' Unlike the later sections, this one resets the value without calling Refresh.
            pgbTempo.Maximum = dsD.Tables("D").Rows.Count
            stbPanelRightTempo.EditValue = 0
            ' The whole D table is opened only so AddNew can append records; no stored row is read
            ' or edited.
            rs.Open("SELECT * FROM D", Base, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)
            For I = 0 To dsD.Tables("D").Rows.Count - 1
                With dsD.Tables("D").Rows(I)
                    ' Rows marked Deleted are skipped, because reading a field of a deleted
                    ' DataRow raises an error. Skipping them also keeps rows removed in memory
                    ' from being written back. Added, Modified and Unchanged rows are all
                    ' appended.
                    If Not .RowState = DataRowState.Deleted Then
                        rs.AddNew()

                        ' Every record gets the header's ID and the current company code, whatever
                        ' the DataRow itself may hold in those columns. Rows loaded under another
                        ' key are therefore re-filed under this header.
                        rs("ID").Value = CLng(lblID.Text)
                        rs("CodiceAZ").Value = CodAnaAzienda

                        ' Each remaining value is copied from the DataRow to the field of the same
                        ' name. A DBNull value reaches the field as Null. Both names must exist,
                        ' or the assignment raises an error that goes to ERR_Salva.
                        rs("PROGRESSIVO").Value = .Item("PROGRESSIVO")

                        rs("CF").Value = .Item("CF")
                        rs("COGNOME").Value = .Item("COGNOME")
                        rs("NOME").Value = .Item("NOME")

                        rs("SESSO").Value = .Item("SESSO")

                        rs("DATANASCITA").Value = .Item("DATANASCITA")
                        rs("COMUNENASCITA").Value = .Item("COMUNENASCITA")
                        rs("PRNASCITA").Value = .Item("PRNASCITA")

                        rs("CATECORIEPARTICOLARI").Value = .Item("CATECORIEPARTICOLARI")
                        rs("EVENTIECCEZ").Value = .Item("EVENTIECCEZ")

                        rs("CASIDIESCLUSIONE").Value = .Item("CASIDIESCLUSIONE")

                        rs("STATOESTERO").Value = .Item("STATOESTERO")

                        rs("COMUNE2023").Value = .Item("COMUNE2023")
                        rs("PR2023").Value = .Item("PR2023")

                        rs("CODICECOMUNE2023").Value = .Item("CODICECOMUNE2023")
                        rs("FUSIONECOMUNI2023").Value = .Item("FUSIONECOMUNI2023")

                        rs("COMUNE2024").Value = .Item("COMUNE2024")
                        rs("PR2024").Value = .Item("PR2024")

                        rs("CODICECOMUNE2024").Value = .Item("CODICECOMUNE2024")
                        rs("FUSIONECOMUNI2024").Value = .Item("FUSIONECOMUNI2024")

                        rs("RCF").Value = .Item("RCF")

                        rs("ECF").Value = .Item("ECF")

                        rs("ELOCALITA").Value = .Item("ELOCALITA")
                        rs("EINDIRIZZO").Value = .Item("EINDIRIZZO")
                        rs("ECODICESTATO").Value = .Item("ECODICESTATO")

                        rs("ENORESSHUMAKER").Value = .Item("ENORESSHUMAKER")
                        rs("QUADROG").Value = .Item("QUADROG")
                        rs("QUADROH").Value = .Item("QUADROH")
                        rs("QUADROL").Value = .Item("QUADROL")
                        rs("DatoAnomalo").Value = .Item("DatoAnomalo")
                        rs("ORDINEINTERNO").Value = .Item("ORDINEINTERNO")
                        rs("NMODULIG").Value = .Item("NMODULIG")
                        rs("NMODULIH").Value = .Item("NMODULIH")
                        rs("NMODULIL").Value = .Item("NMODULIL")

                        ' Before copying, null TIPOINVIO, PROTOCOLLO_SOST_ANN and PROTOCOLLO are
                        ' replaced in the DataRow itself with "0", "" and "". The in-memory table
                        ' changes too, not only the stored record: an Unchanged row becomes
                        ' Modified, and later readers of dsD see the defaults. A row with a null
                        ' TIPOINVIO is stored as "0".
                        If IsDBNull(.Item("TIPOINVIO")) Then .Item("TIPOINVIO") = "0"
                        If IsDBNull(.Item("PROTOCOLLO_SOST_ANN")) Then .Item("PROTOCOLLO_SOST_ANN") = ""
                        If IsDBNull(.Item("PROTOCOLLO")) Then .Item("PROTOCOLLO") = ""

                        rs("TIPOINVIO").Value = .Item("TIPOINVIO")
                        rs("PROTOCOLLO_SOST_ANN").Value = .Item("PROTOCOLLO_SOST_ANN")
                        rs("PROTOCOLLO").Value = .Item("PROTOCOLLO")
                        ' CHEK is always stored as False on every appended D row, whatever the
                        ' DataRow holds.
                        rs("CHEK").Value = False

                        ' Each record is sent with its own Update, so rows appended before a
                        ' failure stay stored even if a later row fails.
                        rs.Update()
                    End If
                End With

                ' The counter goes up outside the RowState test, so deleted rows still advance the
                ' progress. DoEvents lets the status bar repaint between rows, which is why the
                ' form was disabled and the timer stopped at the start.
                stbPanelRightTempo.EditValue += 1
                Application.DoEvents()
            Next I
            ' The D recordset is closed only inside the row-count test, matching the Open, which
            ' happens only when D has rows.
            rs.Close()
        End If

        ' G1 gets the same treatment as D: the strDELETE-based statement for this ID, then one
        ' append per surviving row of dsG1's G1 table.
        If lblID.Text <> "0" Then
            Base.Execute(strDELETE("SQL") & "G1 WHERE ID=" & lblID.Text)
        End If

        ' Reset, Maximum and Refresh come before the Open so the bar shows this table's row count
        ' from its first pass. If G1 has no rows, Maximum becomes 0.
        stbPanelRightTempo.EditValue = 0
        pgbTempo.Maximum = dsG1.Tables("G1").Rows.Count
        stbPanelRightTempo.Refresh()
        rs.Open("SELECT * FROM G1", Base, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)
        For I = 0 To dsG1.Tables("G1").Rows.Count - 1
            With dsG1.Tables("G1").Rows(I)
                ' The same Deleted-row skip as in D, for the same reason: a deleted DataRow's
                ' fields cannot be read.
                If Not .RowState = DataRowState.Deleted Then
                    rs.AddNew()

                    ' Header key and company code are forced on every record, as in D.
                    rs("ID").Value = CLng(lblID.Text)
                    rs("CodiceAZ").Value = CodAnaAzienda

                    ' PROGRESSIVO, CF and MODULO are copied alongside the key. Every section from
                    ' G1 to L copies MODULO, which the D section does not.
                    rs("PROGRESSIVO").Value = .Item("PROGRESSIVO")

                    rs("CF").Value = .Item("CF")
                    rs("MODULO").Value = .Item("MODULO")

                    ' The rest of the block copies each listed DataRow column to the same-named G1
                    ' field. Only the names listed here are saved: a column that exists in the
                    ' DataTable but not in this list is not written. Fields are addressed by name,
                    ' so the order of the assignments has no effect.
                    rs("DB001001").Value = .Item("DB001001")
                    rs("DB001002").Value = .Item("DB001002")
                    rs("DB001003").Value = .Item("DB001003")
                    rs("DB001004").Value = .Item("DB001004")
                    rs("DB001005").Value = .Item("DB001005")
                    rs("DB001006").Value = .Item("DB001006")
                    rs("DB001007").Value = .Item("DB001007")
                    rs("DB001008").Value = .Item("DB001008")
                    rs("DB001009").Value = .Item("DB001009")
                    rs("DB001010").Value = .Item("DB001010")
                    rs("DB001011").Value = .Item("DB001011")
                    rs("DB001012").Value = .Item("DB001012")

                    rs("DB001021").Value = .Item("DB001021")
                    rs("DB001022").Value = .Item("DB001022")
                    rs("DB001023").Value = .Item("DB001023")
                    rs("DB001024").Value = .Item("DB001024")
                    rs("DB001025").Value = .Item("DB001025")
                    rs("DB001026").Value = .Item("DB001026")
                    rs("DB001027").Value = .Item("DB001027")
                    rs("DB001028").Value = .Item("DB001028")
                    rs("DB001029").Value = .Item("DB001029")
                    rs("DB001030").Value = .Item("DB001030")
                    rs("DB001031").Value = .Item("DB001031")
                    rs("DB001032").Value = .Item("DB001032")
                    rs("DB001033").Value = .Item("DB001033")
                    rs("DB001034").Value = .Item("DB001034")
                    rs("DB001035").Value = .Item("DB001035")
                    rs("DB001036").Value = .Item("DB001036")

                    rs("DB001051").Value = .Item("DB001051")
                    rs("DB001052").Value = .Item("DB001052")
                    rs("DB001054").Value = .Item("DB001054")
                    rs("DB001055").Value = .Item("DB001055")

                    rs("DB001061").Value = .Item("DB001061")
                    rs("DB001062").Value = .Item("DB001062")
                    rs("DB001063").Value = .Item("DB001063")
                    rs("DB001064").Value = .Item("DB001064")

                    rs("DB001071").Value = .Item("DB001071")
                    rs("DB001072").Value = .Item("DB001072")
                    rs("DB001073").Value = .Item("DB001073")
                    rs("DB001074").Value = .Item("DB001074")
                    rs("DB001075").Value = .Item("DB001075")

                    rs("DB001081").Value = .Item("DB001081")
                    rs("DB001082").Value = .Item("DB001082")
                    rs("DB001083").Value = .Item("DB001083")
                    rs("DB001084").Value = .Item("DB001084")
                    rs("DB001085").Value = .Item("DB001085")

                    rs("DB001091").Value = .Item("DB001091")
                    rs("DB001092").Value = .Item("DB001092")
                    rs("DB001093").Value = .Item("DB001093")
                    rs("DB001094").Value = .Item("DB001094")

                    rs("DB001101").Value = .Item("DB001101")
                    rs("DB001102").Value = .Item("DB001102")

                    rs("DB001111").Value = .Item("DB001111")
                    rs("DB001112").Value = .Item("DB001112")

                    rs("DB001121").Value = .Item("DB001121")
                    rs("DB001122").Value = .Item("DB001122")
                    rs("DB001123").Value = .Item("DB001123")
                    rs("DB001124").Value = .Item("DB001124")
                    rs("DB001125").Value = .Item("DB001125")
                    rs("DB001126").Value = .Item("DB001126")
                    rs("DB001127").Value = .Item("DB001127")
                    rs("DB001128").Value = .Item("DB001128")

                    rs("DB001131").Value = .Item("DB001131")
                    rs("DB001132").Value = .Item("DB001132")
                    rs("DB001133").Value = .Item("DB001133")

                    rs("DB001141").Value = .Item("DB001141")
                    rs("DB001142").Value = .Item("DB001142")
                    rs("DB001143").Value = .Item("DB001143")

                    rs("DB001151").Value = .Item("DB001151")
                    rs("DB001152").Value = .Item("DB001152")
                    rs("DB001153").Value = .Item("DB001153")

                    rs("DB001161").Value = .Item("DB001161")
                    rs("DB001162").Value = .Item("DB001162")
                    rs("DB001163").Value = .Item("DB001163")
                    rs("DB001164").Value = .Item("DB001164")
                    rs("DB001165").Value = .Item("DB001165")
                    rs("DB001166").Value = .Item("DB001166")

                    ' Numbering jumps from one group to the next, but each column is still copied
                    ' name for name. To add a column, it must exist in dsG1's G1 table and in the
                    ' G1 table in the database, and it needs its own assignment here.
                    rs("DB001261").Value = .Item("DB001261")
                    rs("DB001262").Value = .Item("DB001262")
                    rs("DB001263").Value = .Item("DB001263")
                    rs("DB001264").Value = .Item("DB001264")

                    rs("DB001271").Value = .Item("DB001271")
                    rs("DB001272").Value = .Item("DB001272")
                    rs("DB001273").Value = .Item("DB001273")
                    rs("DB001274").Value = .Item("DB001274")
                    rs("DB001275").Value = .Item("DB001275")

                    rs("DB001281").Value = .Item("DB001281")
                    rs("DB001282").Value = .Item("DB001282")
                    rs("DB001283").Value = .Item("DB001283")
                    rs("DB001284").Value = .Item("DB001284")
                    rs("DB001285").Value = .Item("DB001285")

                    rs("DB001291").Value = .Item("DB001291")
                    rs("DB001292").Value = .Item("DB001292")
                    rs("DB001293").Value = .Item("DB001293")
                    rs("DB001294").Value = .Item("DB001294")

                    rs("DB001301").Value = .Item("DB001301")
                    rs("DB001302").Value = .Item("DB001302")

                    rs("DB001311").Value = .Item("DB001311")
                    rs("DB001312").Value = .Item("DB001312")

                    rs("DB001321").Value = .Item("DB001321")
                    rs("DB001322").Value = .Item("DB001322")
                    rs("DB001323").Value = .Item("DB001323")
                    rs("DB001324").Value = .Item("DB001324")
                    rs("DB001325").Value = .Item("DB001325")
                    rs("DB001326").Value = .Item("DB001326")
                    rs("DB001327").Value = .Item("DB001327")
                    rs("DB001328").Value = .Item("DB001328")

                    rs("DB001331").Value = .Item("DB001331")
                    rs("DB001332").Value = .Item("DB001332")
                    rs("DB001333").Value = .Item("DB001333")

                    rs("DB001341").Value = .Item("DB001341")
                    rs("DB001342").Value = .Item("DB001342")
                    rs("DB001343").Value = .Item("DB001343")
                    rs("DB001344").Value = .Item("DB001344")
                    rs("DB001345").Value = .Item("DB001345")
                    rs("DB001346").Value = .Item("DB001346")
                    rs("DB001347").Value = .Item("DB001347")
                    rs("DB001348").Value = .Item("DB001348")
                    rs("DB001349").Value = .Item("DB001349")
                    rs("DB001350").Value = .Item("DB001350")
                    rs("DB001351").Value = .Item("DB001351")
                    rs("DB001352").Value = .Item("DB001352")

                    rs("DB001361").Value = .Item("DB001361")
                    rs("DB001362").Value = .Item("DB001362")
                    rs("DB001367").Value = .Item("DB001367")
                    rs("DB001369").Value = .Item("DB001369")
                    rs("DB001370").Value = .Item("DB001370")
                    rs("DB001371").Value = .Item("DB001371")
                    rs("DB001372").Value = .Item("DB001372")
                    rs("DB001373").Value = .Item("DB001373")
                    rs("DB001374").Value = .Item("DB001374")
                    rs("DB001375").Value = .Item("DB001375")
                    rs("DB001376").Value = .Item("DB001376")
                    rs("DB001377").Value = .Item("DB001377")
                    rs("DB001378").Value = .Item("DB001378")
                    rs("DB001379").Value = .Item("DB001379")
                    rs("DB001380").Value = .Item("DB001380")
                    rs("DB001381").Value = .Item("DB001381")
                    rs("DB001382").Value = .Item("DB001382")
                    rs("DB001383").Value = .Item("DB001383")
                    rs("DB001384").Value = .Item("DB001384")
                    rs("DB001385").Value = .Item("DB001385")

                    rs("DB001390").Value = .Item("DB001390")
                    rs("DB001391").Value = .Item("DB001391")
                    rs("DB001392").Value = .Item("DB001392")
                    rs("DB001393").Value = .Item("DB001393")
                    rs("DB001394").Value = .Item("DB001394")
                    rs("DB001397").Value = .Item("DB001397")
                    rs("DB001398").Value = .Item("DB001398")
                    rs("DB001399").Value = .Item("DB001399")
                    rs("DB001400").Value = .Item("DB001400")

                    ' This assignment sits after a higher-numbered group. Because fields are
                    ' looked up by name, its position in the list does not matter.
                    rs("DB001395").Value = .Item("DB001395")

                    rs("DB001403").Value = .Item("DB001403")

                    rs("DB001411").Value = .Item("DB001411")
                    rs("DB001412").Value = .Item("DB001412")
                    rs("DB001413").Value = .Item("DB001413")

                    rs("DB001415").Value = .Item("DB001415")
                    rs("DB001416").Value = .Item("DB001416")
                    rs("DB001417").Value = .Item("DB001417")
                    rs("DB001418").Value = .Item("DB001418")
                    rs("DB001419").Value = .Item("DB001419")
                    rs("DB001420").Value = .Item("DB001420")
                    rs("DB001421").Value = .Item("DB001421")
                    rs("DB001422").Value = .Item("DB001422")
                    rs("DB001423").Value = .Item("DB001423")
                    rs("DB001424").Value = .Item("DB001424")
                    rs("DB001425").Value = .Item("DB001425")
                    rs("DB001426").Value = .Item("DB001426")
                    rs("DB001427").Value = .Item("DB001427")

                    rs("DB001431").Value = .Item("DB001431")
                    rs("DB001432").Value = .Item("DB001432")
                    rs("DB001433").Value = .Item("DB001433")
                    rs("DB001434").Value = .Item("DB001434")
                    rs("DB001435").Value = .Item("DB001435")
                    rs("DB001436").Value = .Item("DB001436")
                    rs("DB001437").Value = .Item("DB001437")
                    rs("DB001438").Value = .Item("DB001438")
                    rs("DB001439").Value = .Item("DB001439")
                    rs("DB001440").Value = .Item("DB001440")
                    rs("DB001441").Value = .Item("DB001441")
                    rs("DB001442").Value = .Item("DB001442")
                    rs("DB001443").Value = .Item("DB001443")
                    rs("DB001444").Value = .Item("DB001444")

                    rs("DB001455").Value = .Item("DB001455")
                    rs("DB001456").Value = .Item("DB001456")
                    rs("DB001457").Value = .Item("DB001457")
                    rs("DB001458").Value = .Item("DB001458")
                    rs("DB001459").Value = .Item("DB001459")

                    rs("DB001461").Value = .Item("DB001461")
                    rs("DB001462").Value = .Item("DB001462")
                    rs("DB001463").Value = .Item("DB001463")
                    rs("DB001464").Value = .Item("DB001464")
                    rs("DB001465").Value = .Item("DB001465")
                    rs("DB001466").Value = .Item("DB001466")
                    rs("DB001467").Value = .Item("DB001467")
                    rs("DB001468").Value = .Item("DB001468")
                    rs("DB001469").Value = .Item("DB001469")

                    ' One Update per record, as in D. A failure here leaves earlier G1 rows
                    ' already stored.
                    rs.Update()
                End If
            End With

            ' Progress counts every pass, deleted rows included, so the counter finishes equal to
            ' pgbTempo.Maximum.
            stbPanelRightTempo.EditValue += 1
            Application.DoEvents()
        Next I
        ' Closed before the G2 section reopens the same Recordset object.
        rs.Close()

        If lblID.Text <> "0" Then
            ' G2 follows the same pattern: the strDELETE-based statement for this ID, a progress
            ' reset, then appends from dsG2's G2 table.
            Base.Execute(strDELETE("SQL") & "G2 WHERE ID=" & lblID.Text)
        End If

        stbPanelRightTempo.EditValue = 0
        pgbTempo.Maximum = dsG2.Tables("G2").Rows.Count
        stbPanelRightTempo.Refresh()
        rs.Open("SELECT * FROM G2", Base, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)
        For I = 0 To dsG2.Tables("G2").Rows.Count - 1
            With dsG2.Tables("G2").Rows(I)
                ' Deleted rows are skipped, and every other row is appended with the header key,
                ' company code, PROGRESSIVO, CF and MODULO.
                If Not .RowState = DataRowState.Deleted Then
                    rs.AddNew()

                    rs("ID").Value = CLng(lblID.Text)
                    rs("CodiceAZ").Value = CodAnaAzienda

                    rs("PROGRESSIVO").Value = .Item("PROGRESSIVO")

                    rs("CF").Value = .Item("CF")
                    rs("MODULO").Value = .Item("MODULO")

                    ' Named columns are copied one to one from dsG2. Names with a letter in the
                    ' middle, such as the A and B pairs below, are handled like any other name:
                    ' both must exist on each side.
                    rs("DB001470").Value = .Item("DB001470")
                    rs("DB001471").Value = .Item("DB001471")
                    rs("DB001472").Value = .Item("DB001472")
                    rs("DB001473").Value = .Item("DB001473")
                    rs("DB001474").Value = .Item("DB001474")
                    rs("DB001475").Value = .Item("DB001475")
                    rs("DB001476").Value = .Item("DB001476")
                    rs("DB001477").Value = .Item("DB001477")
                    rs("DB001478").Value = .Item("DB001478")
                    rs("DB001479").Value = .Item("DB001479")

                    rs("DB001481").Value = .Item("DB001481")
                    rs("DB001482").Value = .Item("DB001482")
                    rs("DB001483").Value = .Item("DB001483")
                    rs("DB001484").Value = .Item("DB001484")
                    rs("DB001485").Value = .Item("DB001485")
                    rs("DB001486").Value = .Item("DB001486")
                    rs("DB001487").Value = .Item("DB001487")
                    rs("DB001488").Value = .Item("DB001488")

                    rs("DB001A89").Value = .Item("DB001A89")
                    rs("DB001B89").Value = .Item("DB001B89")

                    rs("DB001490").Value = .Item("DB001490")
                    rs("DB001491").Value = .Item("DB001491")
                    rs("DB001492").Value = .Item("DB001492")
                    rs("DB001493").Value = .Item("DB001493")
                    rs("DB001494").Value = .Item("DB001494")
                    rs("DB001495").Value = .Item("DB001495")
                    rs("DB001496").Value = .Item("DB001496")
                    rs("DB001497").Value = .Item("DB001497")
                    rs("DB001498").Value = .Item("DB001498")
                    rs("DB001499").Value = .Item("DB001499")
                    rs("DB001500").Value = .Item("DB001500")
                    rs("DB001501").Value = .Item("DB001501")

                    rs("DB001511").Value = .Item("DB001511")
                    rs("DB001512").Value = .Item("DB001512")
                    rs("DB001513").Value = .Item("DB001513")
                    rs("DB001514").Value = .Item("DB001514")
                    rs("DB001515").Value = .Item("DB001515")
                    rs("DB001516").Value = .Item("DB001516")

                    rs("DB001519").Value = .Item("DB001519")
                    rs("DB001520").Value = .Item("DB001520")
                    rs("DB001521").Value = .Item("DB001521")
                    rs("DB001522").Value = .Item("DB001522")
                    rs("DB001523").Value = .Item("DB001523")
                    rs("DB001524").Value = .Item("DB001524")
                    rs("DB001525").Value = .Item("DB001525")
                    rs("DB001526").Value = .Item("DB001526")

                    rs("DB001531").Value = .Item("DB001531")
                    rs("DB001532").Value = .Item("DB001532")
                    rs("DB001533").Value = .Item("DB001533")
                    rs("DB001534").Value = .Item("DB001534")
                    rs("DB001535").Value = .Item("DB001535")
                    rs("DB001536").Value = .Item("DB001536")
                    rs("DB001537").Value = .Item("DB001537")
                    rs("DB001538").Value = .Item("DB001538")
                    rs("DB001539").Value = .Item("DB001539")
                    rs("DB001540").Value = .Item("DB001540")

                    rs("DB001541").Value = .Item("DB001541")
                    rs("DB001542").Value = .Item("DB001542")
                    rs("DB001543").Value = .Item("DB001543")
                    rs("DB001544").Value = .Item("DB001544")
                    rs("DB001545").Value = .Item("DB001545")
                    rs("DB001546").Value = .Item("DB001546")
                    rs("DB001547").Value = .Item("DB001547")
                    rs("DB001548").Value = .Item("DB001548")
                    rs("DB001549").Value = .Item("DB001549")
                    rs("DB001550").Value = .Item("DB001550")
                    rs("DB001551").Value = .Item("DB001551")
                    rs("DB001552").Value = .Item("DB001552")
                    rs("DB001553").Value = .Item("DB001553")
                    rs("DB001554").Value = .Item("DB001554")

                    rs("DB001561").Value = .Item("DB001561")
                    rs("DB001562").Value = .Item("DB001562")
                    rs("DB001563").Value = .Item("DB001563")
                    rs("DB001564").Value = .Item("DB001564")
                    rs("DB001565").Value = .Item("DB001565")
                    rs("DB001566").Value = .Item("DB001566")

                    rs("DB001571").Value = .Item("DB001571")
                    rs("DB001572").Value = .Item("DB001572")
                    rs("DB001573").Value = .Item("DB001573")
                    rs("DB001574").Value = .Item("DB001574")
                    rs("DB001575").Value = .Item("DB001575")
                    rs("DB001576").Value = .Item("DB001576")
                    rs("DB001577").Value = .Item("DB001577")
                    rs("DB001578").Value = .Item("DB001578")
                    rs("DB001579").Value = .Item("DB001579")
                    rs("DB001580").Value = .Item("DB001580")
                    rs("DB001581").Value = .Item("DB001581")
                    rs("DB001582").Value = .Item("DB001582")
                    rs("DB001583").Value = .Item("DB001583")

                    rs("DB001591").Value = .Item("DB001591")
                    rs("DB001592").Value = .Item("DB001592")
                    rs("DB001593").Value = .Item("DB001593")
                    rs("DB001594").Value = .Item("DB001594")
                    rs("DB001595").Value = .Item("DB001595")
                    rs("DB001596").Value = .Item("DB001596")
                    rs("DB001597").Value = .Item("DB001597")
                    rs("DB001598").Value = .Item("DB001598")
                    rs("DB001599").Value = .Item("DB001599")
                    rs("DB001600").Value = .Item("DB001600")
                    rs("DB001601").Value = .Item("DB001601")
                    rs("DB001602").Value = .Item("DB001602")
                    rs("DB001603").Value = .Item("DB001603")

                    rs("DB001611").Value = .Item("DB001611")
                    rs("DB001612").Value = .Item("DB001612")
                    rs("DB001613").Value = .Item("DB001613")
                    rs("DB001614").Value = .Item("DB001614")
                    rs("DB001615").Value = .Item("DB001615")
                    rs("DB001616").Value = .Item("DB001616")
                    rs("DB001617").Value = .Item("DB001617")
                    rs("DB001618").Value = .Item("DB001618")
                    rs("DB001619").Value = .Item("DB001619")
                    rs("DB001620").Value = .Item("DB001620")

                    rs("DB001631").Value = .Item("DB001631")
                    rs("DB001632").Value = .Item("DB001632")

                    rs("DB001651").Value = .Item("DB001651")
                    rs("DB001652").Value = .Item("DB001652")
                    rs("DB001653").Value = .Item("DB001653")
                    rs("DB001654").Value = .Item("DB001654")
                    rs("DB001655").Value = .Item("DB001655")
                    rs("DB001656").Value = .Item("DB001656")
                    rs("DB001657").Value = .Item("DB001657")
                    rs("DB001658").Value = .Item("DB001658")
                    rs("DB001659").Value = .Item("DB001659")
                    rs("DB001660").Value = .Item("DB001660")
                    rs("DB001661").Value = .Item("DB001661")
                    rs("DB001662").Value = .Item("DB001662")
                    rs("DB001663").Value = .Item("DB001663")

                    rs("DB001681").Value = .Item("DB001681")
                    rs("DB001682").Value = .Item("DB001682")
                    rs("DB001683").Value = .Item("DB001683")

                    ' The DB6-prefixed group is saved into G2. Columns with the same prefixes but
                    ' ending in 010 are written by the G3 section instead, so each column has to
                    ' be added to the table that holds it.
                    rs("DB601001").Value = .Item("DB601001")
                    rs("DB601004").Value = .Item("DB601004")
                    rs("DB601005").Value = .Item("DB601005")
                    rs("DB602001").Value = .Item("DB602001")
                    rs("DB602004").Value = .Item("DB602004")
                    rs("DB602005").Value = .Item("DB602005")
                    rs("DB602A07").Value = .Item("DB602A07")
                    rs("DB602B07").Value = .Item("DB602B07")
                    rs("DB602008").Value = .Item("DB602008")

                    rs("DB603001").Value = .Item("DB603001")
                    rs("DB603004").Value = .Item("DB603004")
                    rs("DB603005").Value = .Item("DB603005")
                    rs("DB603A07").Value = .Item("DB603A07")
                    rs("DB603B07").Value = .Item("DB603B07")
                    rs("DB603008").Value = .Item("DB603008")
                    rs("DB604001").Value = .Item("DB604001")
                    rs("DB604004").Value = .Item("DB604004")
                    rs("DB604005").Value = .Item("DB604005")
                    rs("DB604A07").Value = .Item("DB604A07")
                    rs("DB604B07").Value = .Item("DB604B07")
                    rs("DB604008").Value = .Item("DB604008")
                    rs("DB605001").Value = .Item("DB605001")
                    rs("DB605004").Value = .Item("DB605004")
                    rs("DB605005").Value = .Item("DB605005")
                    rs("DB605A07").Value = .Item("DB605A07")
                    rs("DB605B07").Value = .Item("DB605B07")
                    rs("DB605008").Value = .Item("DB605008")
                    rs("DB606001").Value = .Item("DB606001")
                    rs("DB606004").Value = .Item("DB606004")
                    rs("DB606005").Value = .Item("DB606005")
                    rs("DB606A07").Value = .Item("DB606A07")
                    rs("DB606B07").Value = .Item("DB606B07")
                    rs("DB606008").Value = .Item("DB606008")
                    rs("DB607001").Value = .Item("DB607001")
                    rs("DB607004").Value = .Item("DB607004")
                    rs("DB607005").Value = .Item("DB607005")
                    rs("DB607A07").Value = .Item("DB607A07")
                    rs("DB607B07").Value = .Item("DB607B07")
                    rs("DB607008").Value = .Item("DB607008")
                    rs("DB608001").Value = .Item("DB608001")
                    rs("DB608004").Value = .Item("DB608004")
                    rs("DB608005").Value = .Item("DB608005")
                    rs("DB608A07").Value = .Item("DB608A07")
                    rs("DB608B07").Value = .Item("DB608B07")
                    rs("DB608008").Value = .Item("DB608008")
                    rs("DB609001").Value = .Item("DB609001")
                    rs("DB609004").Value = .Item("DB609004")
                    rs("DB609005").Value = .Item("DB609005")
                    rs("DB609A07").Value = .Item("DB609A07")
                    rs("DB609B07").Value = .Item("DB609B07")
                    rs("DB609008").Value = .Item("DB609008")

                    rs("DB001701").Value = .Item("DB001701")
                    rs("DB001702").Value = .Item("DB001702")
                    rs("DB001703").Value = .Item("DB001703")
                    rs("DB001704").Value = .Item("DB001704")

                    rs("DB001705").Value = .Item("DB001705")
                    rs("DB001706").Value = .Item("DB001706")
                    rs("DB001707").Value = .Item("DB001707")
                    rs("DB001708").Value = .Item("DB001708")
                    rs("DB001709").Value = .Item("DB001709")
                    rs("DB001710").Value = .Item("DB001710")
                    rs("DB001711").Value = .Item("DB001711")
                    rs("DB001712").Value = .Item("DB001712")
                    rs("DB001713").Value = .Item("DB001713")

                    rs("DB001741").Value = .Item("DB001741")
                    rs("DB001742").Value = .Item("DB001742")
                    rs("DB001743").Value = .Item("DB001743")
                    rs("DB001744").Value = .Item("DB001744")
                    rs("DB001745").Value = .Item("DB001745")
                    rs("DB001746").Value = .Item("DB001746")

                    rs("DB001761").Value = .Item("DB001761")
                    rs("DB001762").Value = .Item("DB001762")
                    rs("DB001763").Value = .Item("DB001763")
                    rs("DB001764").Value = .Item("DB001764")
                    rs("DB001765").Value = .Item("DB001765")
                    rs("DB001766").Value = .Item("DB001766")

                    rs("DB001771").Value = .Item("DB001771")
                    rs("DB001772").Value = .Item("DB001772")
                    rs("DB001773").Value = .Item("DB001773")
                    rs("DB001774").Value = .Item("DB001774")
                    rs("DB001775").Value = .Item("DB001775")

                    rs("DB001781").Value = .Item("DB001781")
                    rs("DB001782").Value = .Item("DB001782")
                    rs("DB001783").Value = .Item("DB001783")
                    rs("DB001784").Value = .Item("DB001784")
                    rs("DB001785").Value = .Item("DB001785")
                    rs("DB001786").Value = .Item("DB001786")

                    ' The DC series is split across three tables: DC001001 to DC001023 go to G2,
                    ' further DC numbers to G3, and DC001053 to DC001073 to G4. A new DC column
                    ' goes in the section of the table whose schema contains it.
                    rs("DC001001").Value = .Item("DC001001")
                    rs("DC001002").Value = .Item("DC001002")
                    rs("DC001003").Value = .Item("DC001003")
                    rs("DC001004").Value = .Item("DC001004")
                    rs("DC001005").Value = .Item("DC001005")
                    rs("DC001006").Value = .Item("DC001006")
                    rs("DC001007").Value = .Item("DC001007")
                    rs("DC001008").Value = .Item("DC001008")
                    rs("DC001009").Value = .Item("DC001009")
                    rs("DC001010").Value = .Item("DC001010")
                    rs("DC001011").Value = .Item("DC001011")
                    rs("DC001012").Value = .Item("DC001012")

                    rs("DC001A13").Value = .Item("DC001A13")
                    rs("DC001B13").Value = .Item("DC001B13")

                    rs("DC001014").Value = .Item("DC001014")
                    rs("DC001015").Value = .Item("DC001015")
                    rs("DC001016").Value = .Item("DC001016")
                    rs("DC001017").Value = .Item("DC001017")
                    rs("DC001018").Value = .Item("DC001018")
                    rs("DC001019").Value = .Item("DC001019")
                    rs("DC001020").Value = .Item("DC001020")
                    rs("DC001021").Value = .Item("DC001021")
                    rs("DC001022").Value = .Item("DC001022")
                    rs("DC001023").Value = .Item("DC001023")

                    ' Each G2 record is stored by its own Update.
                    rs.Update()
                End If
            End With

            ' Per-row progress and message pumping, the same as the earlier sections.
            stbPanelRightTempo.EditValue += 1
            Application.DoEvents()
        Next I
        rs.Close()

        If lblID.Text <> "0" Then
            ' G3 uses the same per-ID statement and re-append pattern with dsG3's G3 table.
            Base.Execute(strDELETE("SQL") & "G3 WHERE ID=" & lblID.Text)
        End If

        stbPanelRightTempo.EditValue = 0
        pgbTempo.Maximum = dsG3.Tables("G3").Rows.Count
        stbPanelRightTempo.Refresh()
        rs.Open("SELECT * FROM G3", Base, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)
        For I = 0 To dsG3.Tables("G3").Rows.Count - 1
            With dsG3.Tables("G3").Rows(I)
                ' The same Deleted skip and the same forced header key and company code as the
                ' other child tables.
                If Not .RowState = DataRowState.Deleted Then
                    rs.AddNew()

                    rs("ID").Value = CLng(lblID.Text)
                    rs("CodiceAZ").Value = CodAnaAzienda

                    rs("PROGRESSIVO").Value = .Item("PROGRESSIVO")

                    rs("CF").Value = .Item("CF")
                    rs("MODULO").Value = .Item("MODULO")

                    ' The DC columns here continue the series saved in G2, copied name for name
                    ' from dsG3.
                    rs("DC001024").Value = .Item("DC001024")
                    rs("DC001025").Value = .Item("DC001025")
                    rs("DC001026").Value = .Item("DC001026")
                    rs("DC001027").Value = .Item("DC001027")
                    rs("DC001028").Value = .Item("DC001028")
                    rs("DC001029").Value = .Item("DC001029")
                    rs("DC001030").Value = .Item("DC001030")
                    rs("DC001031").Value = .Item("DC001031")
                    rs("DC001032").Value = .Item("DC001032")
                    rs("DC001033").Value = .Item("DC001033")
                    rs("DC001034").Value = .Item("DC001034")
                    rs("DC001035").Value = .Item("DC001035")
                    rs("DC001036").Value = .Item("DC001036")
                    rs("DC001037").Value = .Item("DC001037")
                    rs("DC001038").Value = .Item("DC001038")
                    rs("DC001039").Value = .Item("DC001039")

                    ' These DB6-prefixed columns ending in 010 are stored in G3, separately from
                    ' the other DB6 columns saved in G2.
                    rs("DB602010").Value = .Item("DB602010")
                    rs("DB603010").Value = .Item("DB603010")
                    rs("DB604010").Value = .Item("DB604010")
                    rs("DB605010").Value = .Item("DB605010")
                    rs("DB606010").Value = .Item("DB606010")
                    rs("DB607010").Value = .Item("DB607010")
                    rs("DB608010").Value = .Item("DB608010")
                    rs("DB609010").Value = .Item("DB609010")

                    rs("DC001040").Value = .Item("DC001040")
                    rs("DC001041").Value = .Item("DC001041")
                    rs("DC001042").Value = .Item("DC001042")
                    rs("DC001043").Value = .Item("DC001043")
                    rs("DC001044").Value = .Item("DC001044")
                    rs("DC001045").Value = .Item("DC001045")
                    rs("DC001046").Value = .Item("DC001046")
                    rs("DC001047").Value = .Item("DC001047")
                    rs("DC001048").Value = .Item("DC001048")
                    rs("DC001049").Value = .Item("DC001049")
                    rs("DC001050").Value = .Item("DC001050")
                    rs("DC001051").Value = .Item("DC001051")
                    rs("DC001052").Value = .Item("DC001052")

                    rs("DC001074").Value = .Item("DC001074")
                    rs("DC001075").Value = .Item("DC001075")
                    rs("DC001076").Value = .Item("DC001076")
                    rs("DC001077").Value = .Item("DC001077")
                    rs("DC001078").Value = .Item("DC001078")
                    rs("DC001079").Value = .Item("DC001079")
                    rs("DC001080").Value = .Item("DC001080")
                    rs("DC001081").Value = .Item("DC001081")
                    rs("DC001082").Value = .Item("DC001082")
                    rs("DC001083").Value = .Item("DC001083")
                    rs("DC001084").Value = .Item("DC001084")
                    rs("DC001085").Value = .Item("DC001085")
                    rs("DC001086").Value = .Item("DC001086")

                    rs("DC001091").Value = .Item("DC001091")
                    rs("DC001092").Value = .Item("DC001092")
                    rs("DC001093").Value = .Item("DC001093")
                    rs("DC001094").Value = .Item("DC001094")
                    rs("DC001095").Value = .Item("DC001095")
                    rs("DC001096").Value = .Item("DC001096")

                    ' DF columns, including the A/B-lettered pairs, are copied name for name. Each
                    ' name needs a matching column in dsG3's G3 table and in the database table.
                    rs("DF001801").Value = .Item("DF001801")
                    rs("DF001802").Value = .Item("DF001802")
                    rs("DF001803").Value = .Item("DF001803")
                    rs("DF001804").Value = .Item("DF001804")
                    rs("DF001805").Value = .Item("DF001805")
                    rs("DF001806").Value = .Item("DF001806")
                    rs("DF001807").Value = .Item("DF001807")
                    rs("DF001808").Value = .Item("DF001808")
                    rs("DF001809").Value = .Item("DF001809")
                    rs("DF001810").Value = .Item("DF001810")
                    rs("DF001811").Value = .Item("DF001811")
                    rs("DF001812").Value = .Item("DF001812")
                    rs("DF001813").Value = .Item("DF001813")
                    rs("DF001814").Value = .Item("DF001814")
                    rs("DF001815").Value = .Item("DF001815")
                    rs("DF001816").Value = .Item("DF001816")
                    rs("DF001817").Value = .Item("DF001817")
                    rs("DF001818").Value = .Item("DF001818")
                    rs("DF001819").Value = .Item("DF001819")
                    rs("DF001A20").Value = .Item("DF001A20")
                    rs("DF001B20").Value = .Item("DF001B20")
                    rs("DF001A21").Value = .Item("DF001A21")
                    rs("DF001B21").Value = .Item("DF001B21")
                    rs("DF001A22").Value = .Item("DF001A22")
                    rs("DF001B22").Value = .Item("DF001B22")
                    rs("DF001823").Value = .Item("DF001823")
                    rs("DF001824").Value = .Item("DF001824")
                    rs("DF001825").Value = .Item("DF001825")
                    rs("DF001826").Value = .Item("DF001826")
                    rs("DF001827").Value = .Item("DF001827")
                    rs("DF001828").Value = .Item("DF001828")
                    rs("DF001829").Value = .Item("DF001829")
                    rs("DF001830").Value = .Item("DF001830")
                    rs("DF001831").Value = .Item("DF001831")
                    rs("DF001832").Value = .Item("DF001832")
                    rs("DF001833").Value = .Item("DF001833")
                    rs("DF001834").Value = .Item("DF001834")
                    rs("DF001A35").Value = .Item("DF001A35")
                    rs("DF001B35").Value = .Item("DF001B35")
                    rs("DF001A36").Value = .Item("DF001A36")
                    rs("DF001B36").Value = .Item("DF001B36")
                    rs("DF001A37").Value = .Item("DF001A37")
                    rs("DF001B37").Value = .Item("DF001B37")
                    rs("DF001838").Value = .Item("DF001838")
                    rs("DF001839").Value = .Item("DF001839")
                    rs("DF001840").Value = .Item("DF001840")
                    rs("DF001841").Value = .Item("DF001841")
                    rs("DF001842").Value = .Item("DF001842")
                    rs("DF001843").Value = .Item("DF001843")
                    rs("DF001844").Value = .Item("DF001844")
                    rs("DF001845").Value = .Item("DF001845")
                    rs("DF001846").Value = .Item("DF001846")
                    rs("DF001847").Value = .Item("DF001847")
                    rs("DF001848").Value = .Item("DF001848")
                    rs("DF001849").Value = .Item("DF001849")
                    rs("DF001850").Value = .Item("DF001850")
                    rs("DF001851").Value = .Item("DF001851")
                    rs("DF001852").Value = .Item("DF001852")
                    rs("DF001853").Value = .Item("DF001853")
                    rs("DF001854").Value = .Item("DF001854")
                    rs("DF001855").Value = .Item("DF001855")
                    rs("DF001856").Value = .Item("DF001856")
                    rs("DF001A57").Value = .Item("DF001A57")
                    rs("DF001B57").Value = .Item("DF001B57")
                    rs("DF001A58").Value = .Item("DF001A58")
                    rs("DF001B58").Value = .Item("DF001B58")
                    rs("DF001A59").Value = .Item("DF001A59")
                    rs("DF001B59").Value = .Item("DF001B59")
                    rs("DF001860").Value = .Item("DF001860")
                    rs("DF001861").Value = .Item("DF001861")
                    rs("DF001862").Value = .Item("DF001862")
                    rs("DF001863").Value = .Item("DF001863")
                    rs("DF001864").Value = .Item("DF001864")
                    rs("DF001865").Value = .Item("DF001865")
                    rs("DF001866").Value = .Item("DF001866")
                    rs("DF001867").Value = .Item("DF001867")
                    rs("DF001868").Value = .Item("DF001868")
                    rs("DF001869").Value = .Item("DF001869")
                    rs("DF001870").Value = .Item("DF001870")
                    rs("DF001871").Value = .Item("DF001871")
                    rs("DF001872").Value = .Item("DF001872")
                    rs("DF001873").Value = .Item("DF001873")
                    rs("DF001874").Value = .Item("DF001874")
                    rs("DF001A75").Value = .Item("DF001A75")
                    rs("DF001B75").Value = .Item("DF001B75")
                    rs("DF001876").Value = .Item("DF001876")
                    rs("DF001877").Value = .Item("DF001877")
                    rs("DF001878").Value = .Item("DF001878")
                    rs("DF001879").Value = .Item("DF001879")
                    rs("DF001880").Value = .Item("DF001880")
                    rs("DF001881").Value = .Item("DF001881")
                    rs("DF001882").Value = .Item("DF001882")
                    rs("DF001A83").Value = .Item("DF001A83")
                    rs("DF001B83").Value = .Item("DF001B83")
                    rs("DF001884").Value = .Item("DF001884")
                    rs("DF001885").Value = .Item("DF001885")
                    rs("DF001886").Value = .Item("DF001886")
                    rs("DF001887").Value = .Item("DF001887")
                    rs("DF001888").Value = .Item("DF001888")
                    rs("DF001889").Value = .Item("DF001889")
                    rs("DF001890").Value = .Item("DF001890")
                    rs("DF001891").Value = .Item("DF001891")
                    rs("DF001892").Value = .Item("DF001892")
                    rs("DF001893").Value = .Item("DF001893")
                    rs("DF001894").Value = .Item("DF001894")
                    rs("DF001895").Value = .Item("DF001895")
                    rs("DF001A96").Value = .Item("DF001A96")
                    rs("DF001B96").Value = .Item("DF001B96")
                    rs("DF001A97").Value = .Item("DF001A97")
                    rs("DF001B97").Value = .Item("DF001B97")
                    rs("DF001898").Value = .Item("DF001898")
                    rs("DF001899").Value = .Item("DF001899")
                    rs("DF001900").Value = .Item("DF001900")
                    rs("DF001901").Value = .Item("DF001901")
                    rs("DF001902").Value = .Item("DF001902")
                    rs("DF001903").Value = .Item("DF001903")
                    rs("DF001904").Value = .Item("DF001904")
                    rs("DF001905").Value = .Item("DF001905")
                    rs("DF001906").Value = .Item("DF001906")
                    rs("DF001907").Value = .Item("DF001907")
                    rs("DF001908").Value = .Item("DF001908")
                    rs("DF001909").Value = .Item("DF001909")
                    rs("DF001910").Value = .Item("DF001910")
                    rs("DF001911").Value = .Item("DF001911")
                    rs("DF001912").Value = .Item("DF001912")
                    rs("DF001913").Value = .Item("DF001913")
                    rs("DF001914").Value = .Item("DF001914")
                    rs("DF001915").Value = .Item("DF001915")
                    rs("DF001916").Value = .Item("DF001916")
                    rs("DF001917").Value = .Item("DF001917")
                    rs("DF001920").Value = .Item("DF001920")

                    ' DN columns are copied the same way; none of these values is converted or
                    ' checked here.
                    rs("DN001001").Value = .Item("DN001001")
                    rs("DN001002").Value = .Item("DN001002")
                    rs("DN001003").Value = .Item("DN001003")
                    rs("DN001004").Value = .Item("DN001004")
                    rs("DN001005").Value = .Item("DN001005")
                    rs("DN001006").Value = .Item("DN001006")
                    rs("DN001007").Value = .Item("DN001007")
                    rs("DN001008").Value = .Item("DN001008")
                    rs("DN001009").Value = .Item("DN001009")
                    rs("DN001010").Value = .Item("DN001010")
                    rs("DN001011").Value = .Item("DN001011")
                    rs("DN001012").Value = .Item("DN001012")
                    rs("DN001013").Value = .Item("DN001013")
                    rs("DN001014").Value = .Item("DN001014")
                    rs("DN001015").Value = .Item("DN001015")
                    rs("DN001016").Value = .Item("DN001016")
                    rs("DN001017").Value = .Item("DN001017")
                    rs("DN001018").Value = .Item("DN001018")
                    rs("DN001019").Value = .Item("DN001019")
                    rs("DN001020").Value = .Item("DN001020")
                    rs("DN001021").Value = .Item("DN001021")
                    rs("DN001022").Value = .Item("DN001022")
                    rs("DN001023").Value = .Item("DN001023")
                    rs("DN001024").Value = .Item("DN001024")
                    rs("DN001025").Value = .Item("DN001025")
                    rs("DN001026").Value = .Item("DN001026")
                    rs("DN001027").Value = .Item("DN001027")
                    rs("DN001028").Value = .Item("DN001028")
                    rs("DN001029").Value = .Item("DN001029")
                    rs("DN001030").Value = .Item("DN001030")
                    rs("DN001031").Value = .Item("DN001031")
                    rs("DN001032").Value = .Item("DN001032")
                    rs("DN001033").Value = .Item("DN001033")
                    rs("DN001034").Value = .Item("DN001034")
                    rs("DN001035").Value = .Item("DN001035")
                    rs("DN001036").Value = .Item("DN001036")
                    rs("DN001037").Value = .Item("DN001037")
                    rs("DN001038").Value = .Item("DN001038")
                    rs("DN001039").Value = .Item("DN001039")
                    rs("DN001040").Value = .Item("DN001040")
                    rs("DN001041").Value = .Item("DN001041")
                    rs("DN001042").Value = .Item("DN001042")
                    rs("DN001043").Value = .Item("DN001043")
                    rs("DN001044").Value = .Item("DN001044")
                    rs("DN001045").Value = .Item("DN001045")
                    rs("DN001046").Value = .Item("DN001046")
                    rs("DN001047").Value = .Item("DN001047")
                    rs("DN001048").Value = .Item("DN001048")
                    rs("DN001049").Value = .Item("DN001049")
                    rs("DN001050").Value = .Item("DN001050")
                    rs("DN001051").Value = .Item("DN001051")
                    rs("DN001052").Value = .Item("DN001052")
                    rs("DN001053").Value = .Item("DN001053")
                    rs("DN001054").Value = .Item("DN001054")

                    ' ANNOTAZIONI is copied as whatever object the DataRow holds, with no length
                    ' or null handling here.
                    rs("ANNOTAZIONI").Value = .Item("ANNOTAZIONI")

                    ' Each G3 record is sent with its own Update.
                    rs.Update()
                End If
            End With

            ' The progress counter includes deleted rows, so it ends equal to Maximum.
            stbPanelRightTempo.EditValue += 1
            Application.DoEvents()
        Next I
        rs.Close()

        If lblID.Text <> "0" Then
            ' G4 follows the same pattern with dsG4's G4 table.
            Base.Execute(strDELETE("SQL") & "G4 WHERE ID=" & lblID.Text)
        End If

        stbPanelRightTempo.EditValue = 0
        pgbTempo.Maximum = dsG4.Tables("G4").Rows.Count
        stbPanelRightTempo.Refresh()
        rs.Open("SELECT * FROM G4", Base, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)
        For I = 0 To dsG4.Tables("G4").Rows.Count - 1

            With dsG4.Tables("G4").Rows(I)
                If Not .RowState = DataRowState.Deleted Then
                    rs.AddNew()

                    rs("ID").Value = CLng(lblID.Text)
                    rs("CodiceAZ").Value = CodAnaAzienda

                    rs("PROGRESSIVO").Value = .Item("PROGRESSIVO")

                    rs("CF").Value = .Item("CF")
                    rs("MODULO").Value = .Item("MODULO")

                    ' Holds the DC001053 to DC001073 part of the DC series, copied one to one.
                    rs("DC001053").Value = .Item("DC001053")
                    rs("DC001054").Value = .Item("DC001054")
                    rs("DC001055").Value = .Item("DC001055")
                    rs("DC001056").Value = .Item("DC001056")

                    rs("DC001057").Value = .Item("DC001057")
                    rs("DC001058").Value = .Item("DC001058")
                    rs("DC001059").Value = .Item("DC001059")
                    rs("DC001060").Value = .Item("DC001060")
                    rs("DC001061").Value = .Item("DC001061")
                    rs("DC001062").Value = .Item("DC001062")
                    rs("DC001063").Value = .Item("DC001063")
                    rs("DC001064").Value = .Item("DC001064")
                    rs("DC001065").Value = .Item("DC001065")
                    rs("DC001066").Value = .Item("DC001066")
                    rs("DC001067").Value = .Item("DC001067")
                    rs("DC001068").Value = .Item("DC001068")
                    rs("DC001069").Value = .Item("DC001069")
                    rs("DC001070").Value = .Item("DC001070")
                    rs("DC001071").Value = .Item("DC001071")
                    rs("DC001072").Value = .Item("DC001072")
                    rs("DC001073").Value = .Item("DC001073")

                    ' One Update per G4 record.
                    rs.Update()
                End If
            End With

            stbPanelRightTempo.EditValue += 1
            Application.DoEvents()
        Next I
        rs.Close()

        If lblID.Text <> "0" Then
            ' H follows the same pattern with dsH's H table.
            Base.Execute(strDELETE("SQL") & "H WHERE ID=" & lblID.Text)
        End If

        stbPanelRightTempo.EditValue = 0
        pgbTempo.Maximum = dsH.Tables("H").Rows.Count
        stbPanelRightTempo.Refresh()
        rs.Open("SELECT * FROM H", Base, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)
        For I = 0 To dsH.Tables("H").Rows.Count - 1
            With dsH.Tables("H").Rows(I)
                If Not .RowState = DataRowState.Deleted Then
                    rs.AddNew()

                    rs("ID").Value = CLng(lblID.Text)
                    rs("CodiceAZ").Value = CodAnaAzienda

                    rs("PROGRESSIVO").Value = .Item("PROGRESSIVO")

                    rs("CF").Value = .Item("CF")
                    rs("MODULO").Value = .Item("MODULO")

                    ' AU columns are copied name for name from dsH. Only the listed names are
                    ' saved; other DataTable columns are not written.
                    rs("AU001001").Value = .Item("AU001001")
                    rs("AU001002").Value = .Item("AU001002")
                    rs("AU001003").Value = .Item("AU001003")
                    rs("AU001004").Value = .Item("AU001004")
                    rs("AU001005").Value = .Item("AU001005")
                    ' Only AU001006 goes through CStr before assignment, so the field receives a
                    ' String rather than the DataRow's own type. A numeric 5, for example, is
                    ' stored as "5".
                    rs("AU001006").Value = CStr(.Item("AU001006"))
                    rs("AU001007").Value = .Item("AU001007")
                    rs("AU001008").Value = .Item("AU001008")
                    rs("AU001009").Value = .Item("AU001009")
                    rs("AU001010").Value = .Item("AU001010")

                    rs("AU001011").Value = .Item("AU001011")
                    rs("AU001012").Value = .Item("AU001012")
                    rs("AU001013").Value = .Item("AU001013")
                    rs("AU001014").Value = .Item("AU001014")
                    rs("AU001015").Value = .Item("AU001015")
                    rs("AU001016").Value = .Item("AU001016")
                    rs("AU001017").Value = .Item("AU001017")
                    rs("AU001018").Value = .Item("AU001018")
                    rs("AU001019").Value = .Item("AU001019")
                    rs("AU001020").Value = .Item("AU001020")
                    rs("AU001021").Value = .Item("AU001021")
                    rs("AU001022").Value = .Item("AU001022")


                    rs("AU001029").Value = .Item("AU001029")
                    rs("AU001030").Value = .Item("AU001030")

                    rs("AU001032").Value = .Item("AU001032")
                    rs("AU001033").Value = .Item("AU001033")
                    rs("AU001034").Value = .Item("AU001034")
                    rs("AU001035").Value = .Item("AU001035")
                    rs("AU001036").Value = .Item("AU001036")
                    rs("AU001037").Value = .Item("AU001037")
                    rs("AU001038").Value = .Item("AU001038")
                    rs("AU001039").Value = .Item("AU001039")

                    rs("AU001041").Value = .Item("AU001041")
                    rs("AU001042").Value = .Item("AU001042")

                    rs("AU001052").Value = .Item("AU001052")
                    rs("AU001053").Value = .Item("AU001053")
                    rs("AU001054").Value = .Item("AU001054")

                    rs("AU001055").Value = .Item("AU001055")
                    rs("AU001056").Value = .Item("AU001056")

                    rs("AU001057").Value = .Item("AU001057")
                    rs("AU001058").Value = .Item("AU001058")
                    rs("AU001059").Value = .Item("AU001059")
                    rs("AU001060").Value = .Item("AU001060")
                    rs("AU001061").Value = .Item("AU001061")
                    rs("AU001062").Value = .Item("AU001062")

                    rs("AU001071").Value = .Item("AU001071")
                    rs("AU001072").Value = .Item("AU001072")
                    rs("AU001073").Value = .Item("AU001073")

                    rs("AU001101").Value = .Item("AU001101")
                    rs("AU001102").Value = .Item("AU001102")
                    rs("AU001103").Value = .Item("AU001103")
                    rs("AU001104").Value = .Item("AU001104")
                    rs("AU001105").Value = .Item("AU001105")
                    rs("AU001106").Value = .Item("AU001106")
                    rs("AU001107").Value = .Item("AU001107")
                    rs("AU001108").Value = .Item("AU001108")

                    rs("AU001131").Value = .Item("AU001131")
                    rs("AU001132").Value = .Item("AU001132")
                    rs("AU001133").Value = .Item("AU001133")
                    rs("AU001134").Value = .Item("AU001134")
                    rs("AU001135").Value = .Item("AU001135")
                    rs("AU001136").Value = .Item("AU001136")
                    rs("AU001137").Value = .Item("AU001137")
                    rs("AU001138").Value = .Item("AU001138")

                    ' One Update per H record.
                    rs.Update()
                End If
            End With

            ' The progress counter counts every row of dsH's H table, deleted rows included.
            stbPanelRightTempo.EditValue += 1
            Application.DoEvents()
        Next I

        ' Closed before the L section reopens the shared Recordset.
        rs.Close()

        If lblID.Text <> "0" Then
            ' L, the last child table, follows the same pattern with dsL's L table.
            Base.Execute(strDELETE("SQL") & "L WHERE ID=" & lblID.Text)
        End If

        stbPanelRightTempo.EditValue = 0
        pgbTempo.Maximum = dsL.Tables("L").Rows.Count
        stbPanelRightTempo.Refresh()
        rs.Open("SELECT * FROM L", Base, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)
        For I = 0 To dsL.Tables("L").Rows.Count - 1
            With dsL.Tables("L").Rows(I)
                ' Deleted rows are skipped, and every other record gets the header key and company
                ' code.
                If Not .RowState = DataRowState.Deleted Then
                    rs.AddNew()

                    rs("ID").Value = CLng(lblID.Text)
                    rs("CodiceAZ").Value = CodAnaAzienda

                    rs("PROGRESSIVO").Value = .Item("PROGRESSIVO")

                    rs("CF").Value = .Item("CF")
                    rs("MODULO").Value = .Item("MODULO")

                    ' LB columns are copied one to one in numbered groups. Each name must exist
                    ' both in dsL's L table and in the database table.
                    rs("LB001001").Value = .Item("LB001001")
                    rs("LB001002").Value = .Item("LB001002")
                    rs("LB001003").Value = .Item("LB001003")
                    rs("LB001004").Value = .Item("LB001004")
                    rs("LB001005").Value = .Item("LB001005")
                    rs("LB001006").Value = .Item("LB001006")
                    rs("LB001007").Value = .Item("LB001007")
                    rs("LB001008").Value = .Item("LB001008")
                    rs("LB001009").Value = .Item("LB001009")
                    rs("LB001010").Value = .Item("LB001010")

                    rs("LB001011").Value = .Item("LB001011")
                    rs("LB001012").Value = .Item("LB001012")
                    rs("LB001013").Value = .Item("LB001013")
                    rs("LB001014").Value = .Item("LB001014")
                    rs("LB001015").Value = .Item("LB001015")
                    rs("LB001016").Value = .Item("LB001016")
                    rs("LB001017").Value = .Item("LB001017")
                    rs("LB001018").Value = .Item("LB001018")
                    rs("LB001019").Value = .Item("LB001019")
                    rs("LB001020").Value = .Item("LB001020")
                    rs("LB001021").Value = .Item("LB001021")

                    rs("LB001101").Value = .Item("LB001101")
                    rs("LB001102").Value = .Item("LB001102")
                    rs("LB001103").Value = .Item("LB001103")
                    rs("LB001104").Value = .Item("LB001104")
                    rs("LB001105").Value = .Item("LB001105")
                    rs("LB001106").Value = .Item("LB001106")
                    rs("LB001107").Value = .Item("LB001107")
                    rs("LB001108").Value = .Item("LB001108")
                    rs("LB001109").Value = .Item("LB001109")
                    rs("LB001110").Value = .Item("LB001110")
                    rs("LB001111").Value = .Item("LB001111")
                    rs("LB001112").Value = .Item("LB001112")
                    rs("LB001113").Value = .Item("LB001113")
                    rs("LB001114").Value = .Item("LB001114")
                    rs("LB001115").Value = .Item("LB001115")
                    rs("LB001116").Value = .Item("LB001116")
                    rs("LB001117").Value = .Item("LB001117")
                    rs("LB001118").Value = .Item("LB001118")
                    rs("LB001119").Value = .Item("LB001119")
                    rs("LB001120").Value = .Item("LB001120")
                    rs("LB001121").Value = .Item("LB001121")

                    rs("LB001201").Value = .Item("LB001201")
                    rs("LB001202").Value = .Item("LB001202")
                    rs("LB001203").Value = .Item("LB001203")
                    rs("LB001204").Value = .Item("LB001204")
                    rs("LB001205").Value = .Item("LB001205")
                    rs("LB001206").Value = .Item("LB001206")
                    rs("LB001207").Value = .Item("LB001207")
                    rs("LB001208").Value = .Item("LB001208")
                    rs("LB001209").Value = .Item("LB001209")
                    rs("LB001210").Value = .Item("LB001210")
                    rs("LB001211").Value = .Item("LB001211")
                    rs("LB001212").Value = .Item("LB001212")
                    rs("LB001213").Value = .Item("LB001213")
                    rs("LB001214").Value = .Item("LB001214")
                    rs("LB001215").Value = .Item("LB001215")
                    rs("LB001216").Value = .Item("LB001216")
                    rs("LB001217").Value = .Item("LB001217")
                    rs("LB001218").Value = .Item("LB001218")
                    rs("LB001219").Value = .Item("LB001219")
                    rs("LB001220").Value = .Item("LB001220")
                    rs("LB001221").Value = .Item("LB001221")

                    rs("LB001301").Value = .Item("LB001301")
                    rs("LB001302").Value = .Item("LB001302")
                    rs("LB001303").Value = .Item("LB001303")
                    rs("LB001304").Value = .Item("LB001304")
                    rs("LB001305").Value = .Item("LB001305")
                    rs("LB001306").Value = .Item("LB001306")
                    rs("LB001307").Value = .Item("LB001307")
                    rs("LB001308").Value = .Item("LB001308")
                    rs("LB001309").Value = .Item("LB001309")
                    rs("LB001310").Value = .Item("LB001310")
                    rs("LB001311").Value = .Item("LB001311")
                    rs("LB001312").Value = .Item("LB001312")
                    rs("LB001313").Value = .Item("LB001313")
                    rs("LB001314").Value = .Item("LB001314")
                    rs("LB001315").Value = .Item("LB001315")
                    rs("LB001316").Value = .Item("LB001316")
                    rs("LB001317").Value = .Item("LB001317")
                    rs("LB001318").Value = .Item("LB001318")
                    rs("LB001319").Value = .Item("LB001319")
                    rs("LB001320").Value = .Item("LB001320")
                    rs("LB001321").Value = .Item("LB001321")

                    rs("LB001401").Value = .Item("LB001401")
                    rs("LB001402").Value = .Item("LB001402")
                    rs("LB001403").Value = .Item("LB001403")
                    rs("LB001404").Value = .Item("LB001404")
                    rs("LB001405").Value = .Item("LB001405")
                    rs("LB001406").Value = .Item("LB001406")
                    rs("LB001407").Value = .Item("LB001407")
                    rs("LB001408").Value = .Item("LB001408")
                    rs("LB001409").Value = .Item("LB001409")
                    rs("LB001410").Value = .Item("LB001410")
                    rs("LB001411").Value = .Item("LB001411")
                    rs("LB001412").Value = .Item("LB001412")
                    rs("LB001413").Value = .Item("LB001413")
                    rs("LB001414").Value = .Item("LB001414")
                    rs("LB001415").Value = .Item("LB001415")
                    rs("LB001416").Value = .Item("LB001416")
                    rs("LB001417").Value = .Item("LB001417")
                    rs("LB001418").Value = .Item("LB001418")
                    rs("LB001419").Value = .Item("LB001419")
                    rs("LB001420").Value = .Item("LB001420")
                    rs("LB001421").Value = .Item("LB001421")


                    ' One Update per L record; rows appended before a failure stay stored.
                    rs.Update()
                End If
            End With

            stbPanelRightTempo.EditValue += 1
            Application.DoEvents()
        Next I

        ' Last Close of the shared Recordset on the normal path.
        rs.Close()

        ' The status value is reset and repainted so it shows zero once saving is done.
        stbPanelRightTempo.EditValue = 0
        stbPanelRightTempo.Refresh()

        ' The normal path restores the cursor and re-enables the form. DoEvents and Refresh then
        ' let it repaint in its enabled state before returning. TimerAutoSalvataggio is not
        ' restarted here.
        Cursor.Current = Cursors.Default
        Me.Enabled = True
        Application.DoEvents()
        Me.Refresh()


        ' Exit Sub stops the normal path from running into the handler below.
        Exit Sub
ERR_Salva:
        ' The cursor and form are restored before GestioneERRORE is consulted. If it chooses to
        ' resume, the rest of the save runs with the form enabled, while the DoEvents calls are
        ' still pumping messages.
        Cursor.Current = Cursors.Default
        Me.Enabled = True

        ' GestioneERRORE gets the error number, description, the form caption with " Salva"
        ' appended, and False; only its return value is used. Any result other than "N" resumes at
        ' the statement after the failing one. A result of "N" falls through to End, which stops
        ' the whole program at once, leaving the shared Recordset as it was.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " Salva", False) <> "N" Then
            Resume Next
        End If

        End
    End Sub

End Class
