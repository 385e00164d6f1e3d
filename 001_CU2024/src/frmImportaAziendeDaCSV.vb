' Lets the user either write a template CSV or import company and person records from such a file.
' The template is a single UTF-8 header line of 17 semicolon-separated headings, each stating a
' maximum length. Import reads the chosen file with Chilkat.Csv using ';' as the delimiter and
' rejects any file whose column count is not 17. Each row's cells are cleaned, truncated and
' placed in Dato(1) to Dato(17), then passed to SalvaAB_AZIENDE. Both actions disable the form and
' show a wait cursor while they work, and send errors to GestioneERRORE.
Imports System.IO
Imports System.Text
Public Class frmImportaAziendeDaCSV
    Private Sub cmdGeneraFileEsempio_Click(sender As Object, e As EventArgs) Handles cmdGeneraFileEsempio.Click
        ' On error, control jumps to errHandler. Unless GestioneERRORE returns "N", Resume Next
        ' continues after the failing statement, so the lines that re-enable the form still run.
        On Error GoTo errHandler
        Dim nomefile As String
        nomefile = ""
        SaveFileDialogCSV.FileName = "Sostituti.csv"
        SaveFileDialogCSV.Title = "Crea file CSV"
        SaveFileDialogCSV.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        ' Cancelling leaves the form untouched because the wait state is only set further down.
        If SaveFileDialogCSV.ShowDialog() = DialogResult.Cancel Then
            Exit Sub
        End If
        nomefile = SaveFileDialogCSV.FileName

        If nomefile <> "" Then
            Me.Enabled = False
            Me.UseWaitCursor = True
            ' Any existing file is deleted before the StreamWriter creates a new one.
            If System.IO.File.Exists(nomefile) = True Then
                Kill(nomefile)
            End If
            ' The heading order must match the GetCell column indices 0 to 16 in ImportaSostituti,
            ' and each MAX value must match the truncation length applied there, e.g.
            ' Provincia(MAX-2) and Left(...,2).
            Using objWriter As New StreamWriter(nomefile, False, Encoding.UTF8)
                '1° riga intestazione
                objWriter.Write("CodiceFiscale(MAX-16);")
                objWriter.Write("Cognome(MAX-24);")
                objWriter.Write("Nome(MAX-20);")
                objWriter.Write("RagioneSociale(MAX-60);")
                objWriter.Write("Comune(MAX-40);")
                objWriter.Write("Provincia(MAX-2);")
                objWriter.Write("CAP(MAX-5);")
                objWriter.Write("Indirizzo(MAX-35);")
                objWriter.Write("TelefonoFax(MAX-12);")
                objWriter.Write("Email(MAX-100);")
                objWriter.Write("CodiceAttività(MAX-14);")
                objWriter.Write("RappresentanteCodFiscale(MAX-16);")
                objWriter.Write("RapprCodiceCarica(MAX-2);")
                objWriter.Write("RapprCognome(MAX-24);")
                objWriter.Write("RapprNome(MAX-20);")
                objWriter.Write("RapprCodFiscalePersonaGiuridica(MAX-11);")
                ' The last heading has no trailing semicolon, so the line holds 17 fields, which
                ' passes the 17-column check on import.
                objWriter.WriteLine("IntermediarioCodFiscale(MAX-16)")
                objWriter.Close()
            End Using
        End If
        ' This message also appears when nomefile is empty and nothing was written.
        MsgBox("Creazione file ultimata.", vbInformation, "Crea file")
        Me.Enabled = True
        Me.UseWaitCursor = False
        Exit Sub
errHandler:
        ' Returning "N" ends the whole application through End, not just this handler.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - cmdGeneraFileEsempio_Click", False) <> "N" Then
            Resume Next
        Else
            End
        End If
    End Sub

    Private Sub cmdImporta_Click(sender As Object, e As EventArgs) Handles cmdImporta.Click
        ImportaSostituti()
    End Sub
    Private Sub ImportaSostituti()
        On Error GoTo errHandler

        Dim objCSV As Chilkat.Csv
        Dim oldCSVaziende As String
        Dim success As Boolean
        Dim row As Long
        Dim maxrow As Long
        Dim maxcols As Long
        Dim maxcols_ok As Integer
        Dim nommeseFileDefault As String
        Dim AziendaSostituti As Boolean
        Dim Z As Integer

        nommeseFileDefault = My.Application.Info.DirectoryPath & "\"
        objCSV = New Chilkat.Csv
        ' When the box is checked, row 0 is read as column names and left out of NumRows. A
        ' template imported with the box unchecked would send its heading row to SalvaAB_AZIENDE
        ' as a record.
        objCSV.HasColumnNames = Me.chkIntestazioneSuPrimaRigaCSV.Checked
        objCSV.Delimiter = ";" 'Il separatore dei campi nei file csv è il punto e virgola (;) e non la tab

        OpenFileDialogCSV.Title = "Seleziona file CSV Azienda sostituti"
        OpenFileDialogCSV.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        If OpenFileDialogCSV.ShowDialog() = DialogResult.Cancel Then
            Exit Sub
        End If
        oldCSVaziende = OpenFileDialogCSV.FileName
        success = objCSV.LoadFile(oldCSVaziende)
        If success <> True Then
            MsgBox(objCSV.LastErrorText, vbCritical, Me.Text)
            Exit Sub
        End If

        Me.Enabled = False
        Me.UseWaitCursor = True

        maxrow = objCSV.NumRows
        row = 0
        maxcols = objCSV.NumColumns
        maxcols_ok = 17
        ' Only the column count is checked; the header text and the values are not validated.
        If maxcols <> maxcols_ok Then
            MsgBox("Nel file sono presenti " & maxcols & " colonne invece che le " & maxcols_ok & " richieste. File non conforme.", vbInformation, "Controllo")
            Me.UseWaitCursor = False
            Me.Enabled = True
            Exit Sub
        End If
        Me.ProgressBarControl1.Visible = True
        ' The bar's maximum is the data row count, and it advances by one for each saved row.
        Me.ProgressBarControl1.Properties.Maximum = maxrow
        Me.ProgressBarControl1.Properties.Minimum = 0
        Me.ProgressBarControl1.EditValue = 0
        Dim numeroClientePerRagSocPF As Long = 0
        Dim numeroClientePerRagSocPF_string As String = "0"

        For row = 0 To maxrow - 1
            ' Clearing all 17 slots keeps values from the previous row out of the current one.
            For Z = 1 To 17
                Dato(Z) = ""
            Next

            ' Each cell goes through TogliSpazi and is then cut to its maximum length, e.g. a
            ' 20-character codice fiscale keeps its first 16 characters.
            Dato(1) = Strings.Left(TogliSpazi(objCSV.GetCell(row, 0)), 16) 'Codice fiscale Persona fisica o Azienda 
            Dato(2) = Strings.Left(TogliSpazi(objCSV.GetCell(row, 1)), 24) 'Cognome persona fisica o Vuoto se ragione sociale azienda
            Dato(3) = Strings.Left(TogliSpazi(objCSV.GetCell(row, 2)), 20) 'Nome persona fisica o Vuoto se ragione sociale azienda
            Dato(4) = Strings.Left(TogliSpazi(objCSV.GetCell(row, 3)), 60) 'Ragione sociale dell'Azienda
            Dato(5) = Strings.Left(TogliSpazi(objCSV.GetCell(row, 4)), 40) 'Comune azienda
            Dato(6) = Strings.Left(TogliSpazi(objCSV.GetCell(row, 5)), 2) 'Provincia azienda
            Dato(7) = Strings.Left(TogliSpazi(objCSV.GetCell(row, 6)), 5) 'Cap azienda
            Dato(8) = Strings.Left(TogliSpazi(objCSV.GetCell(row, 7)), 35) 'Indirizzo azienda
            Dato(9) = Strings.Left(TogliSpazi(objCSV.GetCell(row, 8)), 12) 'Telefono azienda
            ' The email uses only Trim, because TogliSpazi would strip the dots and hyphens,
            ' turning "a.b@x-y.it" into "ab@xyit".
            Dato(10) = Strings.Left(Trim(objCSV.GetCell(row, 9)), 100) 'Email azienda
            Dato(11) = Strings.Left(TogliSpazi(objCSV.GetCell(row, 10)), 14) 'CodiceAttività dell'azienda
            Dato(12) = Strings.Left(TogliSpazi(objCSV.GetCell(row, 11)), 16) 'Rappresentante CodFisc azienda
            Dato(13) = Strings.Left(TogliSpazi(objCSV.GetCell(row, 12)), 2) 'CodiceCarica Rapp azienda
            Dato(14) = Strings.Left(TogliSpazi(objCSV.GetCell(row, 13)), 24) 'Cognome Rapp azienda
            Dato(15) = Strings.Left(TogliSpazi(objCSV.GetCell(row, 14)), 20) 'Nome Rapp azienda
            Dato(16) = Strings.Left(TogliSpazi(objCSV.GetCell(row, 15)), 11) 'CodFisc Rapp azienda Persona Giuridica
            Dato(17) = Strings.Left(TogliSpazi(objCSV.GetCell(row, 16)), 16) 'Codice fiscale INTERMEDIARIO

            AziendaSostituti = True
            ' A non-empty RagioneSociale marks the row as a company, and any Cognome/Nome values
            ' are discarded. Otherwise AziendaSostituti stays True.
            If Trim(Dato(4)) <> "" Then
                AziendaSostituti = False
                Dato(2) = ""
                Dato(3) = ""
            End If
            ' CodAnaAzienda is emptied before every save.
            CodAnaAzienda = ""
            SalvaAB_AZIENDE(Dato(1), AziendaSostituti, Dato(2), Dato(3), Dato(4), Dato(5), Dato(6), Dato(7), Dato(8), Dato(9), Dato(10), Dato(11), "001", Dato(12), Dato(13), Dato(14), Dato(15), Dato(16), Dato(17), False, "", False, "")

            Me.ProgressBarControl1.EditValue += 1
            ' DoEvents lets the progress bar repaint while the loop runs on the UI thread.
            Application.DoEvents()
        Next

        Me.ProgressBarControl1.EditValue = 0
        Me.Enabled = True
        Me.UseWaitCursor = False
        MsgBox("Import terminato.", vbInformation, Me.Text)
        ' The form closes only after every row has been processed.
        Me.Close()
        Exit Sub
errHandler:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " ImportaSostituti", False) <> "N" Then
            Resume Next
        Else
            End
        End If
    End Sub

    ''' <summary>
    ''' Despite its name, this trims the value and removes the characters . - : ; , but keeps spaces
    ''' inside the text, e.g. " 00.123-45 " becomes "0012345". The parameter has no declared type,
    ''' so it is received as Object.
    ''' </summary>
    Private Function TogliSpazi(tsCampo) As String
        Dim tsCampoOut As String
        tsCampoOut = Trim(tsCampo)
        tsCampoOut = Trim(Replace(tsCampoOut, ".", ""))
        tsCampoOut = Trim(Replace(tsCampoOut, "-", ""))
        tsCampoOut = Trim(Replace(tsCampoOut, ":", ""))
        tsCampoOut = Trim(Replace(tsCampoOut, ";", ""))
        tsCampoOut = Trim(Replace(tsCampoOut, ",", ""))
        TogliSpazi = tsCampoOut
    End Function
End Class
