' Reads a semicolon-delimited CSV chosen by the user and writes each row's second column into the
' ANNOTAZIONI field of the G3 row in frmModello.dsG3 whose CF matches the row's cleaned first
' column. The form is disabled with a wait cursor while rows are processed, and a progress bar
' advances once per CSV row. Runtime errors jump to a handler that asks GestioneERRORE whether to
' resume or end.
Imports System.Data
Imports System.Data.Odbc


Partial Public Class frmImportaCSV
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub ImportaGNote()
        On Error GoTo gestisci_errorigen

        Dim VarProvvisoria As String
        Dim FileProvvisorio As String
        FileProvvisorio = My.Application.Info.DirectoryPath & "\"

        Dim csv As New Chilkat.Csv()
        ' The first row may be a set of column names.
        csv.HasColumnNames = chkIntestazioneSuPrimaRigaCSV.Checked

        ' Tell the CSV object to expect semicolon delimited fields.
        csv.Delimiter = ";"

        OpenFileDialogCSV.Title = "Seleziona file CSV Annotazioni Quadro Lavoratori Dipendenti"
        OpenFileDialogCSV.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        If OpenFileDialogCSV.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub

        VarProvvisoria = OpenFileDialogCSV.FileName

        Dim success As Boolean
        success = csv.LoadFile(VarProvvisoria)
        If (success = False) Then
            MsgBox(csv.LastErrorText, 16, Me.Text)
            Exit Sub
        End If
        Me.Enabled = False
        Me.UseWaitCursor = True


        Dim nRighe As Long = csv.NumRows
        Dim nRigheImportate As Long = 0

        Dim nColonneImportate As Long = csv.NumColumns
        Dim nColonneRichieste As Integer = 2

        ' Exactly two columns are accepted. The form was disabled just above, so it must be
        ' re-enabled before leaving.
        If Not nColonneImportate = nColonneRichieste Then
            MsgBox("Nel file sono presenti " & nColonneImportate & " colonne invece che le " & nColonneRichieste & " richieste. File non conforme.", 64, "Controllo")
            Me.UseWaitCursor = False
            Me.Enabled = True
            Exit Sub
        End If


        ProgressBarControl1.Visible = True
        ProgressBarControl1.Properties.Maximum = nRighe
        ProgressBarControl1.Properties.Minimum = 0
        ProgressBarControl1.EditValue = 0

        'scorro il file CSV
        Dim i As Long
        For i = 0 To nRighe - 1

            Dato(0) = "1"
            ' The code is cleaned, uppercased and cut to 16 characters, so " ab.c-12 " becomes
            ' "ABC12".
            Dato(1) = UCase(Strings.Left(TogliSpazi(csv.GetCell(i, 0)), 16))   'codice fiscale
            ANNOTAZIONI = Strings.Left(csv.GetCell(i, 1), 1400)

            On Error GoTo gestisci_errorigen
            Dim DvAppoggio As New BindingSource
            Dim rigaTrovataDV As DataRowView

            DvAppoggio.DataSource = frmModello.dsG3
            DvAppoggio.DataMember = "G3"
            ' Single quotes are doubled so that a code containing a quote still gives a valid
            ' filter expression.
            DvAppoggio.Filter = "CF =" & "'" & Replace(CStr(Dato(1)), "'", "''") & "'"
            ' Only the first matching row is updated. Codes with no match are skipped without
            ' notice.
            If DvAppoggio.Count Then
                rigaTrovataDV = CType(DvAppoggio.Item(0), DataRowView)

                rigaTrovataDV.BeginEdit()
                rigaTrovataDV.Item("ANNOTAZIONI") = ANNOTAZIONI
                rigaTrovataDV.EndEdit()

            End If


            ProgressBarControl1.EditValue += 1
            ' This keeps the progress bar repainting during the loop. User input is blocked
            ' because the form is disabled.
            Application.DoEvents()


        Next


        frmModello.AccendiLBLAnomalie()


        ProgressBarControl1.EditValue = 0
        Me.Enabled = True
        Me.UseWaitCursor = False

        MsgBox("Import terminato.", 64, Me.Text)

        Exit Sub

gestisci_errorigen:

        ' Unless GestioneERRORE returns "N", execution resumes at the statement after the failing
        ' one. Otherwise End terminates the application.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " ImportaG", False) <> "N" Then

            Resume Next
        End If
        End

    End Sub
    ''' <summary>
    ''' Trims outer spaces and removes the characters . - : ; and , from the value, but inner spaces
    ''' are kept.
    ''' </summary>
    Private Function TogliSpazi(ByVal tsCampo) As String
        TogliSpazi = Trim(tsCampo)
        TogliSpazi = Trim(Replace(TogliSpazi, ".", ""))
        TogliSpazi = Trim(Replace(TogliSpazi, "-", ""))
        TogliSpazi = Trim(Replace(TogliSpazi, ":", ""))
        TogliSpazi = Trim(Replace(TogliSpazi, ";", ""))
        TogliSpazi = Trim(Replace(TogliSpazi, ",", ""))
    End Function

    ''' <summary>
    ''' Non-numeric input yields 0 instead of raising an error.
    ''' </summary>
    Private Function CNumero(ByVal tscampo) As Double
        CNumero = 0
        If IsNumeric(tscampo) = True Then CNumero = CDbl(tscampo)
    End Function

End Class
