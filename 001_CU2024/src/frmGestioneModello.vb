' Edits and saves a company's master data (tax code, person or company name, address, legal
' representative, intermediary and successor tax codes), then leads either back to the company
' input form or on to the model form. The load handler fills the combos and reads the company's
' AB_AZIENDE row. ControllaDati validates the fields and SalvaDatiAnagrafici hands them to
' SalvaAB_AZIENDE. The form shares state with the rest of the program through CodAnaAzienda, Base,
' ModelloNuovo and RisultatoRicerca. Every exit goes through Me.Close, and the closing handler
' then shows the next form named in frmDaAprire.
Imports ADODB
Imports DevExpress.XtraEditors.Controls

Public Class frmGestioneModello
    ''' <summary>
    ''' Holds the form that the closing handler shows next. It defaults to the company input form,
    ''' so closing by the window button acts like cmdCambioAzienda. It is set to "frmModello" only
    ''' in cmdModello_Click, just before each Me.Close.
    ''' </summary>
    Private frmDaAprire As String = "frmInputAzienda"

    ''' <summary>
    ''' When returning to company input with no current company code, the user is asked whether to
    ''' save. Answering No skips the save. Answering Yes with invalid data cancels the close and
    ''' jumps to uscita, skipping Show and Dispose. With a current company code, the data is saved
    ''' without asking or validating. In the "frmModello" case nothing is saved here, so
    ''' cmdModello_Click saves first.
    ''' </summary>
    Private Sub frmGestioneModello_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        On Error GoTo errorHandler

        If frmDaAprire = "frmInputAzienda" Then
            If basModulo.CodAnaAzienda = "" Then
                If MsgBox("Salvare i dati anagrafici inseriti?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
                    If ControllaDati() Then
                        SalvaDatiAnagrafici()
                    Else
                        e.Cancel = True
                        GoTo uscita
                    End If
                End If
            Else
                SalvaDatiAnagrafici()
            End If
            frmInputAzienda.Show()
        ElseIf frmDaAprire = "frmModello" Then
            frmModello.Show()
        End If

        Me.Dispose()

        Exit Sub
errorHandler:
        ' Any result from GestioneERRORE other than "N" resumes at the statement after the failing
        ' one. "N" reaches End, which ends the whole application.
        If basGestioneErrore.GestioneERRORE(Err.Number, Err.Description, Me.Text & " - frmGestioneModello_FormClosing", False) <> "N" Then
            Resume Next
        End If
        End
uscita:
    End Sub

    ''' <summary>
    ''' Collects the form fields and passes them by position to SalvaAB_AZIENDE. The argument order
    ''' must stay in step with that routine's parameter list.
    ''' </summary>
    Private Sub SalvaDatiAnagrafici()
        On Error GoTo errorHandler

        Dim cFromFiscDel As String = ""

        Dim tipoinvio As String = "0"

        Dim pf As String = "A"

        ' A blank representative tax code clears the charge, surname, name and representative
        ' fields, so no representative data is saved without a tax code.
        If Trim(txtRCF.Text) = "" Then
            cmbRCODICECARICA.EditValue = ""
            txtRCOGNOME.Text = ""
            txtRNOME.Text = ""
            txtRCFRS.Text = ""
        End If

        ' EditValue may be Nothing, or the empty string set just above. Both end up as an empty
        ' charge code.
        If cmbRCODICECARICA.EditValue = Nothing Then
            cFromFiscDel = ""
        Else
            cFromFiscDel = cmbRCODICECARICA.EditValue
        End If


        SalvaAB_AZIENDE(txtCF.Text,
                        optPersona1.Checked,
                        txtCOGNOME.Text,
                        txtNOME.Text,
                        txtRS.Text,
                        txtCOMUNE.Text,
                        txtPR.Text,
                        txtCAP.Text,
                        txtINDIRIZZO.Text,
                        txtTEL_FAX.Text,
                        txtEMAIL.Text,
                        txtCODICEATTIVITA.Text,
                        txtCODICESEDE.Text,
                        txtRCF.Text,
                        cFromFiscDel,
                        txtRCOGNOME.Text,
                        txtRNOME.Text,
                        txtRCFRS.Text,
                        txtINTCF.Text,
                        chkRCASIPARTICOLARI.Checked,
                        txtCFSOSTSUBENTR.Text,
                        AziendaAbaco,
                        "")

        Exit Sub

errorHandler:
        If basGestioneErrore.GestioneERRORE(Err.Number, Err.Description, Me.Text & " - SalvaDatiAnagrafici", False) <> "N" Then
            Resume Next
        End If
        End
    End Sub

    ''' <summary>
    ''' RiempiCombo runs before the read so the charge combo already holds its coded items when
    ''' EditValue is set from RCODICECARICA. With an empty company code the fields keep their
    ''' designer values.
    ''' </summary>
    Private Sub frmGestioneModello_Load(sender As Object, e As EventArgs) Handles Me.Load
        On Error GoTo errorHandler

        Dim rs As Recordset

        rs = New Recordset

        RiempiCombo()
        If CodAnaAzienda <> "" Then
            ' Single quotes in the code are doubled to keep the SQL literal intact. A
            ' forward-only, read-only cursor is enough for this single pass over one row.
            rs.Open("SELECT * FROM AB_AZIENDE WHERE CodiceAz='" & Replace(CodAnaAzienda, "'", "''") & "'", Base, CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockReadOnly)
            If rs.EOF = False Then
                ' Each column is checked for DBNull before being assigned, so a NULL column leaves
                ' the control's current value unchanged.
                If Not IsDBNull(rs.Fields("CF").Value) Then
                    txtCF.Text = rs.Fields("CF").Value
                End If
                If Not IsDBNull(rs.Fields("CODICEATTIVITA").Value) Then
                    txtCODICEATTIVITA.Text = rs.Fields("CODICEATTIVITA").Value
                End If
                If Not IsDBNull(rs.Fields("CODICESEDE").Value) Then
                    txtCODICESEDE.Text = rs.Fields("CODICESEDE").Value
                End If
                If Not IsDBNull(rs.Fields("TEL_FAX").Value) Then
                    txtTEL_FAX.Text = rs.Fields("TEL_FAX").Value
                End If
                If Not IsDBNull(rs.Fields("EMAIL").Value) Then
                    txtEMAIL.Text = rs.Fields("EMAIL").Value
                End If
                ' Checking one option fires optPersona_CheckedChanged, which enables the matching
                ' name fields. Only the fields for the stored kind of subject are then filled.
                If rs.Fields("Persona").Value Then
                    optPersona1.Checked = True
                    If Not IsDBNull(rs.Fields("COGNOME").Value) Then
                        txtCOGNOME.Text = rs.Fields("COGNOME").Value
                    End If
                    If Not IsDBNull(rs.Fields("NOME").Value) Then
                        txtNOME.Text = rs.Fields("NOME").Value
                    End If
                Else
                    optPersona2.Checked = True
                    If Not IsDBNull(rs.Fields("RS").Value) Then
                        txtRS.Text = rs.Fields("RS").Value
                    End If
                End If
                If Not IsDBNull(rs.Fields("COMUNE").Value) Then
                    txtCOMUNE.Text = rs.Fields("COMUNE").Value
                End If
                If Not IsDBNull(rs.Fields("PR").Value) Then
                    txtPR.Text = rs.Fields("PR").Value
                End If
                If Not IsDBNull(rs.Fields("CAP").Value) Then
                    txtCAP.Text = rs.Fields("CAP").Value
                End If
                If Not IsDBNull(rs.Fields("INDIRIZZO").Value) Then
                    txtINDIRIZZO.Text = rs.Fields("INDIRIZZO").Value
                End If
                If Not IsDBNull(rs.Fields("RCF").Value) Then
                    txtRCF.Text = rs.Fields("RCF").Value
                End If
                If Not IsDBNull(rs.Fields("RCODICECARICA").Value) Then
                    cmbRCODICECARICA.EditValue = rs.Fields("RCODICECARICA").Value
                End If
                If Not IsDBNull(rs.Fields("RCOGNOME").Value) Then
                    txtRCOGNOME.Text = rs.Fields("RCOGNOME").Value
                End If
                If Not IsDBNull(rs.Fields("RNOME").Value) Then
                    txtRNOME.Text = rs.Fields("RNOME").Value
                End If
                If Not IsDBNull(rs.Fields("RCFRS").Value) Then
                    txtRCFRS.Text = rs.Fields("RCFRS").Value
                End If
                If Not IsDBNull(rs.Fields("INTCF").Value) Then
                    txtINTCF.Text = rs.Fields("INTCF").Value
                End If
                If Not IsDBNull(rs.Fields("RCASIPARTICOLARI").Value) Then
                    chkRCASIPARTICOLARI.Checked = rs.Fields("RCASIPARTICOLARI").Value
                End If
                If Not IsDBNull(rs.Fields("CFSOSTSUBENTR").Value) Then
                    txtCFSOSTSUBENTR.Text = rs.Fields("CFSOSTSUBENTR").Value
                End If
            End If
            rs.Close()
        End If

        Exit Sub

errorHandler:
        If basGestioneErrore.GestioneERRORE(Err.Number, Err.Description, Me.Text & " - frmGestioneModello_Load", False) <> "N" Then
            Resume Next
        End If
        End
    End Sub

    ''' <summary>
    ''' Items are added as description, value and image index. The charge combo stores two-digit
    ''' codes such as "01", which are the values saved and read back as RCODICECARICA. Both combos
    ''' are cleared first, so a repeated call does not duplicate entries.
    ''' </summary>
    Private Sub RiempiCombo()
        cmbRCODICECARICA.Properties.Items.Clear()
        cmbRCODICECARICA.Properties.Items.Add("", "", -1)
        cmbRCODICECARICA.Properties.Items.Add("1 Rappresentante legale, negoziale o di fatto, socio amministratore", "01", -1)
        cmbRCODICECARICA.Properties.Items.Add("2 Rappresentante di minore, inabilitato o interdetto," & " ovvero curatore eredità giacente, amministratore dell'eredità", "02", -1)
        cmbRCODICECARICA.Properties.Items.Add("3 Curatore fallimentare", "03", -1)
        cmbRCODICECARICA.Properties.Items.Add("4 Commissario liquidatore", "04", -1)
        cmbRCODICECARICA.Properties.Items.Add("5 Commissario giudiziali", "05", -1)
        cmbRCODICECARICA.Properties.Items.Add("6 Rappresentante fiscale di soggetto non residente", "06", -1)
        cmbRCODICECARICA.Properties.Items.Add("7 Erede", "07", -1)
        cmbRCODICECARICA.Properties.Items.Add("8 Liquidatore (liquidazione volontaria)", "08", -1)
        cmbRCODICECARICA.Properties.Items.Add("9 Soggetto tenuto a presentare dichiarazione in caso di operazioni straordinarie", "09", -1)
        cmbRCODICECARICA.Properties.Items.Add("11 Soggetto esercente l'attività tutoria del minore o interdetto in relazione alla funzione istituzionale rivestita", "11", -1)
        cmbRCODICECARICA.Properties.Items.Add("12 Liquidatore (liquidazione volontaria di ditta individuale - periodo ante messa in liquidazione)", "12", -1)
        cmbRCODICECARICA.Properties.Items.Add("13 Amministratore di condominio", "13", -1)
        cmbRCODICECARICA.Properties.Items.Add("14 Soggetto che sottoscrive la dichiarazione per conto di una pubblica amministrazione", "14", -1)
        cmbRCODICECARICA.Properties.Items.Add("15 Commissario liquidatore di una pubblica amministrazione", "15", -1)

        cmbEVENTIECCEZIONALI.Properties.Items.Clear()
        ' The blank events entry carries the value "0", which cmdModello_Click converts to an
        ' eventiecc of 0.
        cmbEVENTIECCEZIONALI.Properties.Items.Add("", "0", -1)
        cmbEVENTIECCEZIONALI.Properties.Items.Add("Tipo 1", "1", -1)
        cmbEVENTIECCEZIONALI.Properties.Items.Add("Tipo 99", "99", -1)

    End Sub

    ''' <summary>
    ''' Both radio buttons share this handler. Surname and name are enabled only for a person, and
    ''' the denomination field only for the other option.
    ''' </summary>
    Private Sub optPersona_CheckedChanged(sender As Object, e As EventArgs) Handles optPersona2.CheckedChanged, optPersona1.CheckedChanged
        txtCOGNOME.Enabled = optPersona1.Checked
        txtNOME.Enabled = optPersona1.Checked
        txtRS.Enabled = optPersona2.Checked
    End Sub

    ''' <summary>
    ''' Returns True unless a check fails. On the first failure it shows a message, focuses the
    ''' field, returns False and jumps to uscita. Format errors can be overridden: answering Yes to
    ''' "Forzatura?" accepts the value and continues. The default button is No, so pressing Enter
    ''' rejects it.
    ''' </summary>
    Private Function ControllaDati() As Boolean
        ControllaDati = True

        If Trim(txtCF.Text) = "" Then
            MsgBox("Campo codice fiscale obbligatorio.", MsgBoxStyle.Exclamation, "Controllo")
            txtCF.Focus()
            ControllaDati = False
            GoTo uscita
        Else
            ' A value made only of digits is checked as a partita IVA for country "IT", and any
            ' other value as a codice fiscale. The same rule applies to the intermediary and
            ' successor codes below.
            If IsNumeric(txtCF.Text) Then
                If Not CheckPartitaIVA(txtCF.Text, "IT") Then
                    If MsgBox("Campo 'codice fiscale' formalmente errato. Forzatura?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        txtCF.Focus()
                        ControllaDati = False
                        GoTo uscita
                    End If
                End If
            Else
                If Not CheckCodFiscale(txtCF.Text) Then
                    If MsgBox("Campo 'codice fiscale' formalmente errato. Forzatura?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        txtCF.Focus()
                        ControllaDati = False
                        GoTo uscita
                    End If
                End If
            End If


            If optPersona1.Checked Then
                If Trim(txtCOGNOME.Text) = "" Then
                    MsgBox("Campo cognome obbligatorio.", MsgBoxStyle.Exclamation, "Controllo")
                    txtCOGNOME.Focus()
                    ControllaDati = False
                    GoTo uscita
                End If

                If Trim(txtNOME.Text) = "" Then
                    MsgBox("Campo nome obbligatorio.", MsgBoxStyle.Exclamation, "Controllo")
                    txtNOME.Focus()
                    ControllaDati = False
                    GoTo uscita
                End If
                ' The fields for the unselected kind of subject are cleared, so the save never
                ' stores both a name pair and a denomination.
                txtRS.Text = ""
            Else
                If Trim(txtRS.Text) = "" Then
                    MsgBox("Campo Denominazione/Ragione Sociale obbligatorio.", MsgBoxStyle.Exclamation, "Controllo")
                    txtRS.Focus()
                    ControllaDati = False
                    GoTo uscita
                End If
                txtCOGNOME.Text = ""
                txtNOME.Text = ""
            End If

            ' The intermediary code is optional. It is checked only when not blank.
            If Trim(txtINTCF.Text) <> "" Then
                If IsNumeric(txtINTCF.Text) Then
                    If Not CheckPartitaIVA(txtINTCF.Text, "IT") Then
                        If MsgBox("Campo 'codice fiscale del delegato' formalmente errato. Forzatura?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                            txtINTCF.Focus()
                            ControllaDati = False
                            GoTo uscita
                        End If
                    End If
                Else
                    If Not CheckCodFiscale(txtINTCF.Text) Then
                        If MsgBox("Campo 'codice fiscale del delegato' formalmente errato. Forzatura?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                            txtINTCF.Focus()
                            ControllaDati = False
                            GoTo uscita
                        End If
                    End If
                End If

            End If

            ' This is the last check, so a rejected value sets False and falls through to uscita
            ' without needing a GoTo.
            If Trim(txtCFSOSTSUBENTR.Text) <> "" Then
                If IsNumeric(txtCFSOSTSUBENTR.Text) Then
                    If Not CheckPartitaIVA(txtCFSOSTSUBENTR.Text, "IT") Then
                        If MsgBox("Campo 'codice fiscale del subentrante' formalmente errato. Forzatura?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                            txtCFSOSTSUBENTR.Focus()
                            ControllaDati = False
                        End If
                    End If
                Else
                    If Not CheckCodFiscale(txtCFSOSTSUBENTR.Text) Then
                        If MsgBox("Campo 'codice fiscale del subentrante' formalmente errato. Forzatura?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                            txtCFSOSTSUBENTR.Focus()
                            ControllaDati = False
                        End If
                    End If
                End If
            End If

        End If
uscita:
    End Function

    ''' <summary>
    ''' Only selects the next form. The save or confirmation happens in the closing handler.
    ''' </summary>
    Private Sub cmdCambioAzienda_Click(sender As Object, e As EventArgs) Handles cmdCambioAzienda.Click
        frmDaAprire = "frmInputAzienda"
        Me.Close()
    End Sub

    ''' <summary>
    ''' Validates and saves the company first, because the closing handler does not save when
    ''' leading to the model form. Every path that opens a model calls CreaColonne and then
    ''' RichiamaModelloEsistente, sets frmDaAprire, then closes. A cancelled choice or an empty
    ''' search result leaves this form open.
    ''' </summary>
    Private Sub cmdModello_Click(sender As Object, e As EventArgs) Handles cmdModello.Click
        On Error GoTo errorHandler

        Dim tipoinvio As String = "0"

        Dim eventiecc As Integer = 0

        If ControllaDati() Then
            SalvaDatiAnagrafici()

            ' If neither send-type option is checked, tipoinvio keeps its initial "0".
            If optTipoInvio_0.Checked Then tipoinvio = "0"
            If optTipoInvio_1_2.Checked Then tipoinvio = "1"

            ' The events combo value is converted to Integer. For example, choosing "Tipo 99"
            ' yields 99 and the blank item yields 0.
            If cmbEVENTIECCEZIONALI.EditValue <> Nothing Then eventiecc = cmbEVENTIECCEZIONALI.EditValue

            Dim rs As Recordset

            rs = New Recordset

            rs.Open("SELECT * FROM [AB_FRONTESPIZIO] WHERE CodiceAz='" & Replace(CodAnaAzienda, "'", "''") & "'" & " AND TIPOINVIO='" & tipoinvio & "'", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
            ' ModelloNuovo is True when no frontispiece row exists for this company and send type.
            ModelloNuovo = rs.EOF

            If tipoinvio = "0" Then
                ' With no saved frontispiece for send type "0", a new model is opened directly
                ' with argument 0, without asking.
                If ModelloNuovo Then
                    rs.Close()
                    frmModello.CreaColonne(tipoinvio, eventiecc)
                    frmModello.RichiamaModelloEsistente(0)
                    frmDaAprire = "frmModello"
                    Me.Close()
                    Me.Dispose()
                Else
                    frmSceltaModello.SceltaModello(tipoinvio)
                    ' Cancel keeps this form open. Otherwise the branch below depends on
                    ' ModelloNuovo as it stands after the dialog returns.
                    If frmSceltaModello.ShowDialog = System.Windows.Forms.DialogResult.Cancel Then
                        rs.Close()
                        GoTo uscita
                    End If
                    If ModelloNuovo Then
                        frmModello.CreaColonne(tipoinvio, eventiecc)
                        frmModello.RichiamaModelloEsistente(0)
                        frmDaAprire = "frmModello"
                        rs.Close()
                        Me.Close()
                        Me.Dispose()
                    Else
                        ' The "Modelli" search for this send type leaves its choice in
                        ' RisultatoRicerca. An empty result means nothing was chosen, and the form
                        ' stays open.
                        Dim frmRic As New frmRicerca

                        frmRic.CortruisciRicerca("Modelli", tipoinvio)
                        frmRic.ShowDialog()

                        If RisultatoRicerca <> "" Then
                            frmModello.CreaColonne(tipoinvio, eventiecc)
                            frmModello.RichiamaModelloEsistente(RisultatoRicerca)
                            frmDaAprire = "frmModello"
                            rs.Close()
                            Me.Close()
                            Me.Dispose()
                        Else
                            rs.Close()
                        End If
                    End If
                End If
            Else
                ' For send type "1", only ModelloNuovo is taken from the first query. The choice
                ' dialog is shown only if the company has any frontispiece whose TIPOINVIO is not
                ' "0".
                rs.Close()

                Dim rs2 As New Recordset

                rs2.Open("SELECT * FROM [AB_FRONTESPIZIO] WHERE CodiceAz='" & Replace(CodAnaAzienda, "'", "''") & "'" & " AND TIPOINVIO<>'0'", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
                If rs2.EOF = False Then
                    frmSceltaModello.SceltaModello(tipoinvio)
                    If frmSceltaModello.ShowDialog = System.Windows.Forms.DialogResult.Cancel Then
                        rs2.Close()
                        GoTo uscita
                    End If
                    ' ModelloNuovo was set from the TIPOINVIO='1' query, as it stands after the
                    ' dialog, so it can differ from what rs2 found.
                    If ModelloNuovo Then
                        frmModello.CreaColonne(tipoinvio, eventiecc)
                        frmModello.RichiamaModelloEsistente(0)
                        frmDaAprire = "frmModello"
                        rs2.Close()
                        Me.Close()
                        Me.Dispose()
                    Else
                        Dim frmRic2 As New frmRicerca

                        frmRic2.CortruisciRicerca("Modelli", tipoinvio)
                        frmRic2.ShowDialog()

                        If RisultatoRicerca <> "" Then
                            frmModello.CreaColonne(tipoinvio, eventiecc)
                            frmModello.RichiamaModelloEsistente(RisultatoRicerca)
                            frmDaAprire = "frmModello"
                            rs2.Close()
                            Me.Close()
                            Me.Dispose()
                        Else
                            rs2.Close()
                        End If
                    End If
                Else
                    ' With no frontispiece of any send type other than "0", a new model opens
                    ' directly.
                    frmModello.CreaColonne(tipoinvio, eventiecc)
                    frmModello.RichiamaModelloEsistente(0)
                    frmDaAprire = "frmModello"
                    rs2.Close()
                    Me.Close()
                    Me.Dispose()
                End If
            End If
        End If
        Exit Sub

errorHandler:
        If basGestioneErrore.GestioneERRORE(Err.Number, Err.Description, Me.Text & " - cmdModello_Click", False) <> "N" Then
            Resume Next
        End If
        End
uscita:
    End Sub

    ''' <summary>
    ''' Opens the activity-code search, and a non-empty result replaces the field with the dots
    ''' removed. For example, "12.34.56" becomes "123456". An empty result leaves the field
    ''' unchanged.
    ''' </summary>
    Private Sub txtCODICEATTIVITA_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtCODICEATTIVITA.ButtonClick
        Dim frmRic As New frmRicerca

        frmRic.CortruisciRicerca("_CODICEATTIVITA", "")
        frmRic.ShowDialog()

        If RisultatoRicerca <> "" Then
            txtCODICEATTIVITA.Text = Replace(RisultatoRicerca, ".", "")
        End If
    End Sub
End Class
