' Lists the companies stored in AB_AZIENDE and serves as the starting window from which the user
' opens, creates, deletes, imports or transmits company records. On load it runs the update check
' and fills the grid's DataSet through CaricaListaAziende. If a registry setting shows the
' external program is installed and the list is empty, it offers to import companies from it.
' Opening a company first sets the shared CodAnaAzienda and AziendaAbaco values, then shows
' frmGestioneModello and closes this form. Every action that can change the table reloads the list
' afterwards, and backup and restore close the shared connection Base before launching a helper
' and ending the process.
Imports System.IO

Public Class frmInputAzienda
    Private Sub frmInputAzienda_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo errorHandler
        basModulo.ControlloAggiornamentoSito(True)

        CaricaListaAziende()

        ' The two registry keys are checked in order, and the second is read only when the first
        ' is empty. Either one makes the import button visible and leads to the same import offer.
        If GetSetting("AbacoUI", "Costanti", "CartellaProgramma", "") <> "" Then
            cmdImportaAbaco.Visible = True
            ' The offer appears only when the list just loaded has no rows, such as an empty
            ' archive on first start.
            If DataSetAziende.Tables("Aziende").Rows.Count = 0 Then
                If MsgBox("Vuoi importare le aziende di Abaco Enterprise?", vbQuestion + vbYesNo, "Abaco Enterprise") = vbYes Then
                    frmImportAziendaAbaco.ShowDialog()
                    ' Reloads so that companies added by the import dialog appear in the grid.
                    CaricaListaAziende()
                End If
            End If
        Else
            If GetSetting("AbaAziendale", "Costanti", "CartellaProgramma", "") <> "" Then
                cmdImportaAbaco.Visible = True
                If DataSetAziende.Tables("Aziende").Rows.Count = 0 Then
                    If MsgBox("Vuoi importare le aziende di Abaco Enterprise?", vbQuestion + vbYesNo, "Abaco Enterprise") = vbYes Then
                        frmImportAziendaAbaco.ShowDialog()
                        CaricaListaAziende()
                    End If
                End If
            End If
        End If
        ' Cleared on every load. The handlers that open an existing company set it again from the
        ' chosen row.
        AziendaAbaco = False
        Exit Sub
errorHandler:
        ' Any failing statement jumps here. Unless GestioneERRORE returns "N", Resume Next
        ' continues with the statement after the one that failed; otherwise End terminates the
        ' whole application.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - " & "frmInputAzienda_Load", False) <> "N" Then
            Resume Next
        Else
            End
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the Aziende DataTable from AB_AZIENDE sorted by CF, and every handler that alters
    ''' companies calls it again afterwards.
    ''' </summary>
    Private Sub CaricaListaAziende()
        On Error GoTo errorHandler
        Dim rs As New ADODB.Recordset
        Dim rsb As New ADODB.Recordset
        Dim Riga As DataRow

        Cursor.Current = Cursors.WaitCursor
        ' The form stays disabled while rows load. Because errors resume at the next statement,
        ' execution still reaches the re-enable at the end.
        Enabled = False

        ' Clearing first keeps repeated reloads after an import or delete from duplicating rows.
        DataSetAziende.Tables("Aziende").Clear()

        rs.Open("SELECT * FROM AB_AZIENDE ORDER BY CF", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

        ' The open, delete and transmit buttons are enabled only when at least one company exists.
        If Not rs.EOF Then
            cmdGestioneModello.Enabled = True
            cmdEliminaAzienda.Enabled = True
            cmdTelematico.Enabled = True
        Else
            cmdGestioneModello.Enabled = False
            cmdEliminaAzienda.Enabled = False
            cmdTelematico.Enabled = False
        End If

        Do While Not rs.EOF
            Riga = DataSetAziende.Tables("Aziende").NewRow
            ' The row is added to the table before its fields are filled, and BeginEdit/EndEdit
            ' group the field assignments into one edit.
            DataSetAziende.Tables("Aziende").Rows.Add(Riga)
            With Riga
                .BeginEdit()
                If Not IsDBNull(rs.Fields("CF").Value) Then
                    .Item("CF") = rs.Fields("CF").Value
                Else
                    .Item("CF") = ""
                End If
                ' Denominazione is built from RS, then COGNOME, then NOME, each appended after a
                ' space and trimmed. For example, RS null, COGNOME "X" and NOME "Y" give "", then
                ' "X", then "X Y".
                If Not IsDBNull(rs.Fields("RS").Value) Then
                    .Item("Denominazione") = rs.Fields("RS").Value
                Else
                    .Item("Denominazione") = ""
                End If
                If Not IsDBNull(rs.Fields("COGNOME").Value) Then
                    .Item("Denominazione") = Trim(.Item("Denominazione") & " " & rs.Fields("COGNOME").Value)
                End If
                If Not IsDBNull(rs.Fields("NOME").Value) Then
                    .Item("Denominazione") = Trim(.Item("Denominazione") & " " & rs.Fields("NOME").Value)
                End If
                If Not IsDBNull(rs.Fields("CodiceAz").Value) Then
                    .Item("CodiceAz") = rs.Fields("CodiceAz").Value
                Else
                    .Item("CodiceAz") = ""
                End If
                ' A null ABACO becomes False, so the value copied into AziendaAbaco on selection
                ' is always a boolean.
                If Not IsDBNull(rs.Fields("ABACO").Value) Then
                    .Item("ABACO") = rs.Fields("ABACO").Value
                Else
                    .Item("ABACO") = False
                End If
                .EndEdit()
            End With
            rs.MoveNext()
        Loop

        rs.Close()

        Cursor.Current = Cursors.Default
        Enabled = True
        Exit Sub
errorHandler:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - " & "CaricaListaAziende", False) <> "N" Then
            Resume Next
        Else
            End
        End If
    End Sub

    Private Sub GridControlAziende_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControlAziende.DoubleClick
    Dim row, rows() As Integer

        ' Only the first selected grid row is used, and with no selection nothing happens.
        rows = GridViewAziende.GetSelectedRows
        If rows.Length = 0 Then
            Exit Sub
        End If

      row = rows(0)

        Dim r As System.Data.DataRowView = CType(GridViewAziende.GetRow(row), System.Data.DataRowView)

        ' Both shared values are set before the next form is shown, so they are in place when it
        ' opens.
        CodAnaAzienda = r("CodiceAz")
        AziendaAbaco = r("ABACO")

        frmGestioneModello.Show()
        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub cmdCreaNuova_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCreaNuova.Click
        On Error GoTo errorHandler
        Dim rs As New ADODB.Recordset

        rs.Open("SELECT CodiceAz FROM AB_AZIENDE", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

        ' Without the multi-company licence, a new company can be created only while the table is
        ' empty. With one existing row the handler exits silently; with an empty table it
        ' continues.
        If Not rs.EOF AndAlso Not basModulo.VersioneMultiaziendale Then
            rs.Close()
            Exit Sub
        End If

        rs.Close()
        ' An empty code together with a False flag marks the new-company path for the form opened
        ' next.
        CodAnaAzienda = ""
        AziendaAbaco = False

        frmGestioneModello.Show()
        Me.Close()
        Me.Dispose()

        Exit Sub
errorHandler:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - " & "cmdCreaNuova_Click", False) <> "N" Then
            Resume Next
        Else
            End
        End If
    End Sub

    Private Sub cmdAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAnnulla.Click
        ' Closes the shared connection, then End terminates the process without further form
        ' events.
        Base.Close()
        End
    End Sub

    Private Sub cmdGestioneModello_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGestioneModello.Click
    Dim row, rows() As Integer

        ' Uses the same selection rule as the grid double-click: the first selected row, or
        ' nothing if none is selected.
        rows = GridViewAziende.GetSelectedRows
        If rows.Length = 0 Then
            Exit Sub
        End If

        row = rows(0)

        Dim r As System.Data.DataRowView = CType(GridViewAziende.GetRow(row), System.Data.DataRowView)
        CodAnaAzienda = r("CodiceAz")

        AziendaAbaco = r("ABACO")

        frmGestioneModello.Show()
        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub cmdEliminaAzienda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEliminaAzienda.Click
        On Error GoTo errorHandler
        Dim CodiceAz As String
        Dim Denominazione As String

        If DataSetAziende.Tables("Aziende").Rows.Count > 0 Then
            CodiceAz = ""
            Denominazione = ""
            Dim row, rows() As Integer

            rows = GridViewAziende.GetSelectedRows
            If rows.Length = 0 Then
                Exit Sub
            End If

            row = rows(0)

            Dim r As System.Data.DataRowView = CType(GridViewAziende.GetRow(row), System.Data.DataRowView)
            CodiceAz = r("CodiceAz")
            Denominazione = r("Denominazione")

            ' vbDefaultButton2 makes No the default answer, so pressing Enter does not delete the
            ' company.
            If MsgBox("Attenzione! Eliminando l'azienda " & Denominazione & " verranno eliminati anche tutti i suoi modelli. Confermi?", vbQuestion + vbYesNo + vbDefaultButton2, "Eliminazione archivio azienda") = vbYes Then
                Me.Cursor = Cursors.WaitCursor
                ' Rows are deleted from every listed table by CodiceAz, and the AB_AZIENDE record
                ' goes last. If one delete fails, the handler's Resume Next goes on with the
                ' following tables.
                EliminaRigheAzienda("AB_FRONTESPIZIO", CodiceAz)
                EliminaRigheAzienda("CT", CodiceAz)
                EliminaRigheAzienda("D", CodiceAz)
                EliminaRigheAzienda("G1", CodiceAz)
                EliminaRigheAzienda("G2", CodiceAz)
                EliminaRigheAzienda("G3", CodiceAz)
                EliminaRigheAzienda("G4", CodiceAz)
                EliminaRigheAzienda("H", CodiceAz)
                EliminaRigheAzienda("L", CodiceAz)
                EliminaRigheAzienda("AB_AZIENDE", CodiceAz)

                CaricaListaAziende()
                Me.Cursor = Cursors.Default
            End If
        End If

        Exit Sub
errorHandler:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - " & "cmdEliminaAzienda_Click", False) <> "N" Then
            Resume Next
        Else
            End
        End If
    End Sub

    ''' <summary>
    ''' Deletes every row of the named table whose CodiceAz matches. Only the code is a parameter;
    ''' the table name is concatenated into the SQL, so callers pass fixed names. The method has no
    ''' error handler of its own, so failures reach the caller's handler.
    ''' </summary>
    Private Sub EliminaRigheAzienda(ByVal Tabella As String, ByVal CodiceAz As String)
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = Base
        cmd.CommandText = basModulo.strDELETE("SQL") & Tabella & " WHERE CodiceAz=?"
        ' Math.Max keeps the parameter size at least 1, so an empty code gets size 1 instead of 0.
        cmd.Parameters.Append(cmd.CreateParameter("CodiceAz", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, Len(CodiceAz)), CodiceAz))
        cmd.Execute()
    End Sub

    Private Sub cmdIstruzioni_Ministeriali_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIstruzioni_Ministeriali.Click
        Dim Percorso As String
        ' The instructions PDF is looked for in Modelli\Pagine under the folder that holds the
        ' database path.
        Percorso = Path.GetDirectoryName(basModulo.CartellaDtb) & "\Modelli\Pagine\"

        ApriLink(Percorso & "Istruzioni_CU_2024.pdf")
    End Sub

    Private Sub cmdHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHelp.Click
        ApriLink("https://www.zallafen.it/prodotti/cu/manuale.aspx")
    End Sub
    Private Sub cmdNoteOnLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNoteOnLine.Click
        ApriLink("https://www.zallafen.it/prodotti/cu/novitaversione.aspx")
    End Sub

    Private Sub cmdFaq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFaq.Click
        ApriLink("https://www.zallafen.it/prodotti/cu/faq.aspx")
    End Sub

    Private Sub cmdTelematico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTelematico.Click
        frmInvioTelematico.Show()
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub cmbImporta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbImporta.Click
        frmImportaFile.ShowDialog()
        CaricaListaAziende()
    End Sub

    Private Sub cmdImportaAziende_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImportaAziende.Click
        ' CSV import of companies is allowed only with the multi-company licence; otherwise a
        ' notice is shown and the list is left unchanged.
        If basModulo.VersioneMultiaziendale Then
            frmImportaAziendeDaCSV.ShowDialog()
            CaricaListaAziende()
        Else
            MsgBox("Attenzione! Funzione abilitata solo per le versioni multiaziendali,", vbInformation, "Controllo Licenza")
        End If
    End Sub

    Private Sub cmdImportaAbaco_Click(sender As Object, e As EventArgs) Handles cmdImportaAbaco.Click
        frmImportAziendaAbaco.ShowDialog()
        CaricaListaAziende()
    End Sub

    Private Sub cmdCSV_Click(sender As Object, e As EventArgs) Handles cmdCSV.Click
        ' The import dialog is shown with its header checkbox and import button hidden, and the
        ' list is not reloaded afterwards.
        frmImportaCSV.chkIntestazioneSuPrimaRigaCSV.Visible = False
        frmImportaCSV.cmdImporta.Visible = False
        frmImportaCSV.ShowDialog()
    End Sub

    Private Sub lblRipristino_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblRipristino.LinkClicked
        Try
            ' After confirmation, and only if the helper executable exists, the connection is
            ' closed, the helper is started with the restore argument, and the application ends.
            ' If the executable is missing, nothing happens and no message is shown.
            If MsgBox("Attenzione, il programma verrà chiuso, vuoi continuare?", vbYesNo + vbDefaultButton2 + vbInformation, "Controllo:") = vbYes Then
                If File.Exists(Application.StartupPath & "\Redis\ZallaFenBackup.exe") Then
                    Try
                        ' The empty Catch blocks keep a failure to close or release the connection
                        ' from stopping the helper launch.
                        Base.Close()
                    Catch ex As Exception

                    End Try
                    Try
                        Base = Nothing
                    Catch ex As Exception

                    End Try
                    ' Shell starts the helper without waiting for it. This process then ends, with
                    ' its database connection already closed.
                    Shell(Application.StartupPath & "\Redis\ZallaFenBackup.exe" & " CU2024 RIPRISTINO", AppWinStyle.MinimizedFocus)

                    Try
                        Dispose()
                        End
                    Catch ex As Exception

                    End Try
                End If
            End If
        Catch ex As Exception
            GestioneERRORE(0, ex.Message, Me.Text & " - " & "cmbRipristino_Click", False)
        End Try
    End Sub

    Private Sub lblSalvataggio_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblSalvataggio.LinkClicked
        Try
            ' Works the same way as restore, but starts the helper with the backup argument.
            If MsgBox("Attenzione, il programma verrà chiuso, vuoi continuare?", vbYesNo + vbDefaultButton2 + vbInformation, "Controllo:") = vbYes Then
                If File.Exists(Application.StartupPath & "\Redis\ZallaFenBackup.exe") Then
                    Try
                        Base.Close()
                    Catch ex As Exception

                    End Try
                    Try
                        Base = Nothing
                    Catch ex As Exception

                    End Try
                    Shell(Application.StartupPath & "\Redis\ZallaFenBackup.exe" & " CU2024 BACKUP", AppWinStyle.MinimizedFocus)

                    Try
                        Dispose()
                        End
                    Catch ex As Exception

                    End Try
                End If
            End If
        Catch ex As Exception
            GestioneERRORE(0, ex.Message, Me.Text & " - " & "lblBackup_LinkClicked", False)
        End Try
    End Sub
End Class
