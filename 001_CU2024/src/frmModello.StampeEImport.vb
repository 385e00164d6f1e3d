' Handles the form's commands for deleting percipient rows, opening the info, search and import
' windows, printing the model, and checking header fields before a print. Both print commands
' follow the same order: stop the autosave timer, run ControllaDati, call Salva, stop if lblID is
' still "0" or VersioneDemo is true, then build a page folder beside basModulo.CartellaDtb. They
' then drive a DllStampaModelloDev printer through IniziaStampa and, only when that returns True,
' StampaDefinitivamente. While printing, the form is disabled and TimerErroreiClassi runs; both
' are restored afterwards. The three import commands switch autosave off for their work and back
' on after it, which the print, info and search commands do not.
Imports ADODB

Partial Public Class frmModello
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    ''' <summary>
    ''' The context-menu entry only forwards to EliminaRigo, so any change to the deletion rules
    ''' belongs there.
    ''' </summary>
    Private Sub ToolStripMenuItemEliminaRigo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemEliminaRigo.Click
        EliminaRigo()
    End Sub

    ''' <summary>
    ''' Deletes only the first selected grid row (index 0 of GetSelectedRows), even when several are
    ''' selected. An empty selection exits without a prompt. DefaultButton2 makes No the default, so
    ''' pressing Enter does not delete. The row itself is removed by EliminaRiga, which receives the
    ''' DataRowView.
    ''' </summary>
    Private Sub EliminaRigo()
        Dim intRiga() As Integer
        intRiga = Me.GridViewPercipienti.GetSelectedRows()
        If intRiga.Length = 0 Then Exit Sub
        Dim objDR As DataRowView
        objDR = Me.GridViewPercipienti.GetRow(intRiga(0))

        If MsgBox("Confermi la cancellazione del rigo?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Question, "Eliminazione percipienti") = MsgBoxResult.Yes Then
            EliminaRiga(objDR)
        End If
    End Sub

    Private Sub BarButtonItemCancellaElenco_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemCancellaElenco.ItemClick
        ' An empty table D means there is nothing to clear, so the user is not asked.
        If dsD.Tables("D").Rows.Count = 0 Then Exit Sub
        If MsgBox("Verranno cancellati tutti i percipienti e le loro certificazioni. Continuare?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Question, "Eliminazione percipienti") = MsgBoxResult.Yes Then
            ' EliminaQuadro is expected to remove every percipient together with its
            ' certifications, as the prompt warns.
            EliminaQuadro()
        End If
    End Sub

    Private Sub BarButtonItemInfo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemInfo.ItemClick
        ' Autosave is stopped and not re-enabled here. frmAbout is shown modeless and owned by
        ' this form.
        TimerAutoSalvataggio.Enabled = False

        Dim objFRM As New frmAbout
        objFRM.Show(Me)
    End Sub


    Private Sub BarButtonItemStampaModello_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemStampaModello.ItemClick
        TimerAutoSalvataggio.Enabled = False
        If ControllaDati() = False Then Exit Sub

        ' Saving first lets the printer read the current data through StringaConnessioneDB and
        ' lblID.Text. An ID still at "0" after Salva means there is no stored record to print.
        Salva()
        If lblID.Text = "0" Then
            Exit Sub
        End If

        If VersioneDemo() Then Exit Sub


        ' The filter dialog is expected to fill basModulo.CampoDOrdinamentoStampa. An empty value
        ' after it closes stops the print.
        frmFitroStampa.ShowDialog()

        If basModulo.CampoDOrdinamentoStampa = "" Then Exit Sub

        If basModulo.StampaOrdinario Then
            ' The timer runs only for the length of the print and is switched off in both outcomes
            ' below.
            TimerErroreiClassi.Enabled = True
            Me.Enabled = False
            Cursor.Current = Cursors.WaitCursor
            Dim objFRM As New DllStampaModelloDev.clsStampaModelloOrdinario
            Dim StringaDirectoryModuli As String


            Cursor.Current = Cursors.WaitCursor
            ' The page folder is built from the database file's directory. For example, a
            ' CartellaDtb of C:\Dati\cu.mdb gives C:\Dati\Modelli\Pagine\Ordinario.
            StringaDirectoryModuli = System.IO.Path.GetDirectoryName(basModulo.CartellaDtb) & "\Modelli\Pagine\Ordinario"
            objFRM = New DllStampaModelloDev.clsStampaModelloOrdinario
            Cursor.Current = Cursors.WaitCursor
            ' The fifth argument, 0, is where the single-certificate print passes a PROGRESSIVO.
            ' The last two arguments are the ordering fields chosen in the filter dialog. A False
            ' result is reported as the model pages not being found.
            If objFRM.IniziaStampa(StringaDirectoryModuli, lblID.Text, StringaConnessioneDB, CodAnaAzienda, 0, basModulo.CampoDOrdinamentoStampa, basModulo.CampoOrdinamentoDaStampare) = True Then
                Me.Refresh()
                Cursor.Current = Cursors.WaitCursor

                ' An empty name, an empty folder and False are passed here, while the per-row
                ' print passes a CF-based name, a chosen folder and True.
                objFRM.StampaDefinitivamente("", "", False)

                Me.Refresh()
            Else
                MsgBox("Modelli non trovati", MsgBoxStyle.Critical, "Controllo:")
            End If
            objFRM = Nothing
            ' The cursor, form state and timer are restored whether or not the pages were found.
            Cursor.Current = Cursors.Default
            Me.Enabled = True
            TimerErroreiClassi.Enabled = False
        Else
            ' This branch mirrors the ordinary one, with the Sintetico folder and class instead of
            ' Ordinario.
            Me.Enabled = False
            Cursor.Current = Cursors.WaitCursor
            Dim objFRM As New DllStampaModelloDev.clsStampaModelloSintetico
            Dim StringaDirectoryModuli As String

            TimerErroreiClassi.Enabled = True
            Cursor.Current = Cursors.WaitCursor
            StringaDirectoryModuli = System.IO.Path.GetDirectoryName(basModulo.CartellaDtb) & "\Modelli\Pagine\Sintetico"
            objFRM = New DllStampaModelloDev.clsStampaModelloSintetico
            Cursor.Current = Cursors.WaitCursor
            If objFRM.IniziaStampa(StringaDirectoryModuli, lblID.Text, StringaConnessioneDB, CodAnaAzienda, 0, basModulo.CampoDOrdinamentoStampa, basModulo.CampoOrdinamentoDaStampare) = True Then
                Me.Refresh()
                Cursor.Current = Cursors.WaitCursor

                objFRM.StampaDefinitivamente("", "", False)

                Me.Refresh()
            Else
                MsgBox("Modelli non trovati", MsgBoxStyle.Critical, "Controllo:")
            End If
            objFRM = Nothing
            Cursor.Current = Cursors.Default
            Me.Enabled = True
            TimerErroreiClassi.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Produces one output per selected percipient in a folder the user picks, always with the
    ''' synthetic layout. Each row gets its own printer object, and the form is disabled and
    ''' re-enabled around each one.
    ''' </summary>
    Private Sub BarButtonItemStampaSingoloModello_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemStampaSingoloModello.ItemClick
        TimerAutoSalvataggio.Enabled = False
        If ControllaDati() = False Then Exit Sub

        Salva()
        If lblID.Text = "0" Then
            Exit Sub
        End If

        If VersioneDemo() Then Exit Sub


        Dim Selezionato As Boolean = False
        Dim intRiga() As Integer
        intRiga = Me.GridViewPercipienti.GetSelectedRows()
        ' Any selected row is enough. The indices are kept in intRiga for the loop below.
        If intRiga.Length <> 0 Then Selezionato = True

        If Selezionato Then
            ' Cancelling the folder dialog ends the command with no message and nothing produced.
            If FolderBrowserDialogCartellaSingoliFile.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim StringaCArtella As String = Me.FolderBrowserDialogCartellaSingoliFile.SelectedPath

                For IndiceRiga As Integer = 0 To intRiga.Length - 1
                    Dim objDR As DataRowView
                    objDR = Me.GridViewPercipienti.GetRow(intRiga(IndiceRiga))

                    ' The value becomes the base of the output name. When CF is empty, the name
                    ' falls back to PCF followed by the progressive number; for example,
                    ' PROGRESSIVO 7 gives PCF7.
                    Dim StringaCF As String = objDR("CF")
                    If StringaCF = "" Then StringaCF = "PCF" & objDR("PROGRESSIVO")

                    Me.Enabled = False
                    Cursor.Current = Cursors.WaitCursor
                    Dim objFRM As New DllStampaModelloDev.clsStampaModelloSintetico
                    Dim StringaDirectoryModuli As String

                    TimerErroreiClassi.Enabled = True
                    Cursor.Current = Cursors.WaitCursor
                    StringaDirectoryModuli = System.IO.Path.GetDirectoryName(basModulo.CartellaDtb) & "\Modelli\Pagine\Sintetico"
                    objFRM = New DllStampaModelloDev.clsStampaModelloSintetico
                    Cursor.Current = Cursors.WaitCursor
                    ' CLng(PROGRESSIVO) limits the print to this percipient. The ordering is fixed
                    ' to "CF" with an empty second field, instead of the dialog values used by the
                    ' full print.
                    If objFRM.IniziaStampa(StringaDirectoryModuli, lblID.Text, StringaConnessioneDB, CodAnaAzienda, CLng(objDR("PROGRESSIVO")), "CF", "") = True Then
                        Me.Refresh()
                        Cursor.Current = Cursors.WaitCursor

                        ' True together with a name and folder makes this call write to
                        ' StringaCArtella under StringaCF, unlike the full print.
                        objFRM.StampaDefinitivamente(StringaCF, StringaCArtella, True)

                        Me.Refresh()
                    Else
                        MsgBox("Modelli non trovati", MsgBoxStyle.Critical, "Controllo:")
                    End If
                    objFRM = Nothing
                    Cursor.Current = Cursors.Default
                    Me.Enabled = True
                    TimerErroreiClassi.Enabled = False
                Next IndiceRiga
                ' Shown once after the loop, even if some rows reported that the model pages were
                ' not found.
                MsgBox("Creazione file PDF terminata.", MsgBoxStyle.Information, "Stampa singola certificazione")
            End If
        Else
            ' Without a selection, the user is sent to the D tab, where the percipients grid
            ' lives.
            MsgBox("Selezionare le certificazioni da stampare singolarmente.", MsgBoxStyle.Exclamation, "Stampa singola certificazione")
            Me.tabModello.SelectedPage = Me.UiTabPageD
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' frmRicercaCU is shown modally, and autosave stays off when it closes.
    ''' </summary>
    Private Sub BarButtonItemRichiamaD_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemRichiamaD.ItemClick
        TimerAutoSalvataggio.Enabled = False

        Dim objFRM As New frmRicercaCU
        objFRM.ShowDialog()

    End Sub

    Private Sub BarButtonItemImportDaAbaco_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemImportDaAbaco.ItemClick
        TimerAutoSalvataggio.Enabled = False
        ImportQuadroH_Da_Abaco()
        TimerAutoSalvataggio.Enabled = True

    End Sub

    ''' <summary>
    ''' chkTipo on the CSV import form is enabled only when TipoModello is not "0".
    ''' </summary>
    Private Sub BarButtonItemImportCSV_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemImportCSV.ItemClick
        TimerAutoSalvataggio.Enabled = False

        Dim objFRMCSV As New frmImportaCSV
        If TipoModello <> "0" Then
            objFRMCSV.chkTipo.Enabled = True
        Else
            objFRMCSV.chkTipo.Enabled = False
        End If
        objFRMCSV.ShowDialog()
        TimerAutoSalvataggio.Enabled = True
    End Sub

    Private Sub BarButtonItemImportaPercipienti_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemImportaPercipienti.ItemClick
        TimerAutoSalvataggio.Enabled = False
        ImportD_DaCU2023()
        TimerAutoSalvataggio.Enabled = True

    End Sub

    ''' <summary>
    ''' Returns True unless a rule fails. Checks run in this order: commitment date, signature date,
    ''' then the CT section. The first failure shows a message, selects the tab holding the field,
    ''' focuses that field and returns False, so later rules are not reached.
    ''' </summary>
    Private Function ControllaDati() As Boolean
        'Questa procedura deve controllrare il numero di alcuni campi ritenuti importanti per l'utente quali
        'codice fiscale alla compilazione o chiusura del controllo
        'In particolare: correttezza codice fiscale come calcolato e soprattutto coerenza con data.
        'Diciture formali con controlli case sensitive
        ControllaDati = True
        ' The trigger is the lblINTCF label, not the txtINTCF box that is checked further down.
        If Trim(lblINTCF.Text) <> "" Then
            'In presenza di intermediario, l'impegno a trasmettere è obbligatoria
            If txtDATAIMPEGNO.Text = "__/__/____" Then txtDATAIMPEGNO.Text = ""
            ' The input mask's untouched pattern "__/__/____" is cleared just before this, so an
            ' unfilled mask counts as empty.
            If txtDATAIMPEGNO.Text = "" Then
                MsgBox("Data dell'impegno a trasmettere obbligatoria in presenza di intermediario.", MsgBoxStyle.Exclamation, "Controllo")

                Me.tabModello.SelectedPage = Me.UiTabPageDati
                txtDATAIMPEGNO.Focus()
                Return False
            End If
            If txtDATAIMPEGNO.Text = "__/__/____" Then
                MsgBox("Data dell'impegno a trasmettere obbligatoria in presenza di intermediario.", MsgBoxStyle.Exclamation, "Controllo")

                Me.tabModello.SelectedPage = Me.UiTabPageDati
                txtDATAIMPEGNO.Focus()
                Return False
            End If
            ' IsDate parses using the current culture, so a filled but impossible date such as
            ' 31/02/2024 is rejected here.
            If IsDate(txtDATAIMPEGNO.Text) = False Then
                MsgBox("Data dell'impegno a trasmettere non corretta.", MsgBoxStyle.Exclamation, "Controllo")

                Me.tabModello.SelectedPage = Me.UiTabPageDati
                txtDATAIMPEGNO.Focus()
                Return False
            End If
        End If

        ' Same sequence as the commitment date: clear the placeholder, require a value, then
        ' require a parseable date.
        If chkFIRMA.Checked Then
            'In presenza di firma è obbligatoria la data di firma
            If txtDATAFIRMA.Text = "__/__/____" Then txtDATAFIRMA.Text = ""
            If txtDATAFIRMA.Text = "" Then
                MsgBox("Data firma sostituto obbligatoria in presenza della firma.", MsgBoxStyle.Exclamation, "Controllo")

                Me.tabModello.SelectedPage = Me.UiTabPageDati
                txtDATAFIRMA.Focus()
                Return False
            End If
            If txtDATAFIRMA.Text = "__/__/____" Then
                MsgBox("Data firma sostituto obbligatoria in presenza della firma.", MsgBoxStyle.Exclamation, "Controllo")

                Me.tabModello.SelectedPage = Me.UiTabPageDati
                txtDATAFIRMA.Focus()
                Return False
            End If
            If IsDate(txtDATAFIRMA.Text) = False Then
                MsgBox("Data firma sostituto non valida.", MsgBoxStyle.Exclamation, "Controllo")

                Me.tabModello.SelectedPage = Me.UiTabPageDati
                txtDATAFIRMA.Focus()
                Return False
            End If
        End If
        'CT120 - Verificare Sostituto richiedente
        Dim ControlloSTR As Boolean = False     'Sostituto richiedente
        ' ControlloSTR becomes true when the FISCONLINE box is checked or an Entratel site code is
        ' present. ControlloINT becomes true when any intermediary field is filled or
        ' chkFIRMASOSTITUTO is checked.
        Dim ControlloINT As Boolean = False     'Intermediario
        If chkFISCONLINE.Checked Then ControlloSTR = True
        If Trim(txtCODSEDEENTRATEL.Text) <> "" Then ControlloSTR = True
        If Trim(txtINTCF.Text) <> "" Then ControlloINT = True
        If Trim(txtINTCELLULARE.Text) <> "" Then ControlloINT = True
        If Trim(txtINTCODSEDEENTRATEL.Text) <> "" Then ControlloINT = True
        If Trim(txtINTEMAIL.Text) <> "" Then ControlloINT = True
        If chkFIRMASOSTITUTO.Checked Then ControlloINT = True

        'Se sei presente nella sezione A, devi compilare la sezione A o la sezione B ma non la sezione C CU2024-20
        If ControlloSTR Then
            'Controllare se compilata una sez. B e firma
            If Trim(txtCTCF.Text) = "" Then
                ' The comparison below uses trimmed values, so surrounding spaces in either code
                ' do not cause a mismatch.
                MsgBox("Codice Fiscale sostituto richiedente obbligatorio.", MsgBoxStyle.Exclamation, "Controllo")
                Me.tabModello.SelectedPage = Me.UiTabPageCT
                txtCTCF.Focus()
                Return False
            End If
            'CT45 - Dichiarazione telematica e codice fiscale non congruente con il dichiarante (comma 1 - dichiarazione telematica compilato per le SEZIONi A o B) 
            If Trim(txtCTCF.Text) <> Trim(lblCF.Text) Then
                MsgBox("Il codice fiscale del sostituto richiedente non è uguale al dichiarante.", MsgBoxStyle.Exclamation, "Controllo")
                Me.tabModello.SelectedPage = Me.UiTabPageCT
                txtCTCF.Focus()
                Return False
            End If
            'Se sei presente nella sezione A, devi compilare la sezione A o la sezione B ma non la sezione C CU2023-21
            If ControlloINT Then
                ' Reached only when both groups are filled and the CF checks passed. For example,
                ' checking FISCONLINE and also entering txtINTEMAIL with a matching CF stops here.
                MsgBox("Compilare la sezione A o la sezione B del quadro CT.", MsgBoxStyle.Exclamation, "Controllo")
                Me.tabModello.SelectedPage = Me.UiTabPageCT
                txtCTCF.Focus()
                Return False
            End If
        End If
        'Se sei presente nella sezione A, devi compilare la sezione A o la sezione B ma non la sezione C CU2024-20
        If ControlloINT Then
            'Controllare se compilata una sez. B e firma
            If Trim(txtCTCF.Text) = "" Then
                ' When only intermediary fields are filled, the same CF rules apply: txtCTCF must
                ' be present and equal lblCF. If no rule fails, the True set at the start is
                ' returned.
                MsgBox("Codice Fiscale sostituto richiedente obbligatorio.", MsgBoxStyle.Exclamation, "Controllo")
                Me.tabModello.SelectedPage = Me.UiTabPageCT
                txtCTCF.Focus()
                Return False
            End If
            'CT45 - Dichiarazione telematica e codice fiscale non congruente con il dichiarante (comma 1 - dichiarazione telematica compilato per le SEZIONi A o B) 
            If Trim(txtCTCF.Text) <> Trim(lblCF.Text) Then
                MsgBox("Il codice fiscale del sostituto richiedente non è uguale al dichiarante.", MsgBoxStyle.Exclamation, "Controllo")
                Me.tabModello.SelectedPage = Me.UiTabPageCT
                txtCTCF.Focus()
                Return False
            End If
        End If

    End Function


End Class
