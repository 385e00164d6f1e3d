#Region "Imports"

Imports ADODB
Imports CU2024.ModuloH
Imports DevExpress.Data
Imports DevExpress.Data.Mask
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.Utils.DirectXPaint
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils.Svg
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars.Ribbon.Drawing
Imports DevExpress.XtraBars.Ribbon.ViewInfo
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.ButtonPanel
Imports DevExpress.XtraEditors.ColorPick
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Drawing
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Table
Imports DevExpress.XtraScheduler.UI

#End Region


Partial Public Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Checks the whole certificate before saving and returns True only when saving may go ahead.
    ''' Checks run in a fixed order and the first one that stops the save wins: it shows its
    ''' message, switches to the tab holding the field, moves focus there, returns False and skips
    ''' every later check. Most problems are warnings. Answering Yes lets the check pass but sets
    ''' DatoAnomaloDettagli. Hard errors offer no choice: an empty fiscal code, and every check in
    ''' the rental section. Runtime errors go to Errore.
    ''' </summary>
    Private Function ControllaDati() As Boolean
        Dim Controllo As Boolean = True
        ' Cleared on every run so warnings accepted on an earlier save attempt do not mark this
        ' one.
        DatoAnomaloDettagli = False
        ' Installed only after DatoAnomaloDettagli is cleared, so every check below runs under the
        ' handler. A runtime error in any of them, for example CDbl on non-numeric up-down text in
        ' the self-employment section, transfers control to Errore at the end rather than
        ' propagating to whoever called ControllaDati.
        On Error GoTo Errore

        ' Starts as True; each path that stops the save sets False before Exit Function.
        ControllaDati = True

        ' An empty fiscal code is the one hard error in the recipient section: no Continue option
        ' is offered.
        If Trim(txtCF.Text) = "" Then
            ' For this hard error the tab is switched before the message appears, so the recipient
            ' page is already visible behind the dialog. In the warnings that follow, the switch
            ' happens only after the user answers No.
            tabCertificazione.SelectedTabPage = tabPercipiente
            MsgBox("Campo 1 - Codice Fiscale obbligatorio.", MsgBoxStyle.Exclamation, "Controllo")
            ' Focus is set after the tab switch because a control on a page that is not shown
            ' cannot take focus. With the two lines the other way round, the caret would stay
            ' wherever it was and the user would not be taken to the field.
            txtCF.Focus()
            ' The function name doubles as the return variable. Without this assignment, Exit
            ' Function would return the True set at the start, and the caller would go on to save
            ' a certificate with no fiscal code.
            ControllaDati = False
            Exit Function
        Else
            ' A fully numeric code is checked as a partita IVA with country "IT". Anything else is
            ' checked as a personal fiscal code. Both failures show the same message and both can
            ' be accepted.
            If IsNumeric(txtCF.Text) = False Then
                ' The raw text, not the trimmed one, is handed to the validator. Leading or
                ' trailing spaces that got past the emptiness test above therefore reach
                ' CheckCodFiscale as part of the code.
                If CheckCodFiscale(txtCF.Text) = False Then
                    ' DefaultButton2 makes No the default, so pressing Enter on any of these
                    ' warnings stops the save. Every warning in this function uses the same
                    ' pattern.
                    If MsgBox("Campo 1 - Codice fiscale formalmente errato. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        ' Tab switch and focus come only after No. While the question is on
                        ' screen, the form still shows whichever tab was active when saving began.
                        tabCertificazione.SelectedTabPage = tabPercipiente
                        txtCF.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        ' Accepting a warning lets the check pass. The flag is the only record
                        ' that a dubious value was saved.
                        DatoAnomaloDettagli = True
                    End If
                End If
            Else
                ' Text that IsNumeric accepts lands here, for example an eleven-digit number. The
                ' partita IVA validator always receives the fixed country code "IT" from this
                ' method, whatever the recipient's other data says.
                If CheckPartitaIVA(txtCF.Text, "IT") = False Then
                    If MsgBox("Campo 1 - Codice fiscale formalmente errato. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabPercipiente
                        txtCF.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        ' Same outcome as the personal-code branch: a Yes records the anomaly, and
                        ' checking moves on to the surname.
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If
        End If

        ' The surname or company name is checked for every kind of code, numeric or not, and only
        ' as a warning. Whitespace-only text counts as empty because of Trim.
        If Trim(txtCOGNOME.Text) = "" Then
            If MsgBox("Campo 2 - Cognome o Denominazione obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                tabCertificazione.SelectedTabPage = tabPercipiente
                txtCOGNOME.Focus()
                ControllaDati = False
                ' A No here leaves every later field unchecked. The next save attempt runs the
                ' whole sequence again from field 1, asking again about any value the user had
                ' accepted before.
                Exit Function
            Else
                DatoAnomaloDettagli = True
            End If
        End If

        ' Name, sex and birth data are required only for a 16-character code. Any other length,
        ' such as a numeric code, skips all of them.
        If Len(txtCF.Text) = 16 Then
            ' The length gate above counts untrimmed characters. A 15-character code followed by
            ' one space therefore enters this block, while a 16-character code with a leading
            ' space (17 characters) skips it.
            If Trim(txtNOME.Text) = "" Then
                If MsgBox("Campo 3 - Nome obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabPercipiente
                    txtNOME.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    ' Accepting a missing name does not skip the sex, birth date and birthplace
                    ' checks that follow. Each Yes covers only its own question.
                    DatoAnomaloDettagli = True
                End If
            End If

            ' In VB, comparing with Nothing is also true for an empty string, so a cleared combo
            ' counts as missing as well as an unset one.
            If cmbSESSO.EditValue = Nothing Then
                If MsgBox("Campo 4 - Sesso obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabPercipiente
                    cmbSESSO.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' An untouched masked date shows its placeholder, which is itself 10 characters long.
            ' The length check below would accept it, so the placeholder is tested separately. A
            ' blank text and a length other than 10 (as in 01/02/1980) are each tested too.
            If txtDATANASCITA.Text = "__/__/____" Then
                If MsgBox("Campo 5 - Data nascita obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabPercipiente
                    txtDATANASCITA.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' The three date tests are independent, so an unusable date can raise more than one
            ' question when the user keeps answering Yes. A blank text fails both this test and
            ' the length test below, while the placeholder fails only the test above.
            If Trim(txtDATANASCITA.Text) = "" Then
                If MsgBox("Campo 5 - Data nascita obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabPercipiente
                    txtDATANASCITA.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Only the length is tested here, not whether the date exists.
            If Len(txtDATANASCITA.Text) <> 10 Then
                If MsgBox("Campo 5 - Formato data nascita errato (formato corretto GG/MM/AAAA). Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabPercipiente
                    txtDATANASCITA.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Birth municipality and province close the 16-character block. Each accepts any
            ' non-blank text; no format or list check is made here.
            If Trim(txtCOMUNENASCITA.Text) = "" Then
                If MsgBox("Campo 6 - Comune nascita obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabPercipiente
                    txtCOMUNENASCITA.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            If Trim(txtPRNASCITA.Text) = "" Then
                If MsgBox("Campo 7 - Provincia di nascita obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabPercipiente
                    txtPRNASCITA.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If
        End If


        ' The gate compares text, not a number: only the exact string "0" skips the address block.
        ' An empty field 21, or a zero written any other way, still runs it, so fields 20 to 22
        ' are requested.
        If txtDB001021.Text <> "0" Then
            ' IIf returns the comparison result unchanged, so these two nested tests simply
            ' exclude categories Z and Z1. With no category chosen, the EditValue is Nothing,
            ' which compares unequal to both strings, so the address checks still run.
            If IIf(cmbCATECORIEPARTICOLARI.EditValue <> "Z", True, False) = True Then
                If IIf(cmbCATECORIEPARTICOLARI.EditValue <> "Z1", True, False) = True Then
                    ' Fields 20, 21 and 22 are checked in that order, and a No on any of them
                    ' stops there. A later field is looked at only once the earlier one is filled
                    ' or accepted.
                    If Trim(txtCOMUNE2023.Text) = "" Then
                        If MsgBox("Campo 20 - Comune obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.SelectedTabPage = tabPercipiente
                            txtCOMUNE2023.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If

                    ' With both municipality and province missing, a Yes to the municipality
                    ' question is followed straight away by this one.
                    If Trim(txtPR2023.Text) = "" Then
                        If MsgBox("Campo 21 - Provincia obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.SelectedTabPage = tabPercipiente
                            txtPR2023.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If

                    If Trim(txtCODICECOMUNE2023.Text) = "" Then
                        If MsgBox("Campo 22 - Codice Comune obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.SelectedTabPage = tabPercipiente
                            txtCODICECOMUNE2023.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If
            End If
        End If

        ' With self-employment and field 1 set to "N", both address blocks (fields 20 to 22 and
        ' fields 24 and 25) are required.
        If chkQuadroH.Checked = True Then
            ' These repeat the field 20 to 22 tests made above. When both conditions hold and the
            ' user accepted a missing value there, the same question is asked a second time here.
            ' A No on either round stops the save.
            If cmbAU001001.EditValue = ("N") Then
                If Trim(txtCOMUNE2023.Text) = "" Then
                    If MsgBox("Campo 20 - Comune obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabPercipiente
                        txtCOMUNE2023.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                If Trim(txtPR2023.Text) = "" Then
                    If MsgBox("Campo 21 - Provincia obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabPercipiente
                        txtPR2023.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                If Trim(txtCODICECOMUNE2023.Text) = "" Then
                    If MsgBox("Campo 22 - Codice Comune obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabPercipiente
                        txtCODICECOMUNE2023.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                ' Fields 24 and 25 are checked only on this path. Outside the self-employment case
                ' with "N" in field 1, this method never requires them.
                If Trim(txtCOMUNE2024.Text) = "" Then
                    If MsgBox("Campo 24 - Comune obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabPercipiente
                        txtCOMUNE2024.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                If Trim(txtPR2024.Text) = "" Then
                    If MsgBox("Campo 24 - Provincia obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabPercipiente
                        txtPR2024.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                ' Field 25 closes the block. After it, checking continues with field 30 whether or
                ' not this path was taken.
                If Trim(txtCODICECOMUNE2024.Text) = "" Then
                    If MsgBox("Campo 25 - Codice Comune obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabPercipiente
                        txtCODICECOMUNE2024.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If
        End If


        ' Field 30 is optional and is validated only when filled, using the same
        ' numeric/alphanumeric split as field 1.
        If Trim(txtRCF.Text) <> "" Then
            ' As with field 1, the emptiness test above trims but the validators receive the raw
            ' text, so surrounding spaces are part of what gets checked.
            If IsNumeric(txtRCF.Text) = False Then
                If CheckCodFiscale(txtRCF.Text) = False Then
                    If MsgBox("Campo 30 - Codice fiscale formalmente errato. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabPercipiente
                        txtRCF.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            Else
                ' Numeric text in field 30 goes to the partita IVA validator with "IT", exactly as
                ' for field 1.
                If CheckPartitaIVA(txtRCF.Text, "IT") = False Then
                    If MsgBox("Campo 30 - Codice fiscale formalmente errato. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabPercipiente
                        txtRCF.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If
        End If

        ' A foreign fiscal code requires the foreign country code.
        If Trim(txtECF.Text) <> "" Then
            ' The country is required only when txtECF has text. The reverse case, a country
            ' chosen with no foreign fiscal code, passes without any question.
            If cmbECODICESTATO.EditValue = Nothing Then
                If MsgBox("Campo 43 - Codice stato estero obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabPercipiente
                    cmbECODICESTATO.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If
        End If

        ' When TipoModello is anything but "0", both protocol numbers are required: one of 17
        ' characters and one of 6. Each is tested for a zero value and for length. So
        ' "00000000000000000" has the right length but warns on the zero test.
        If TipoModello <> "0" Then

            ' Zero value and length are separate tests. Text that both converts to zero and has
            ' the wrong length therefore raises two questions in a row if the user answers Yes to
            ' the first.
            If CDblVS(txtPROTOCOLLO_SOST_ANN.Text) = 0 Then
                If MsgBox("Campo protocollo telematico non corretto. Previsti 17 numeri. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabPercipiente
                    txtPROTOCOLLO_SOST_ANN.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If

            End If

            ' Len counts every character, digit or not, and does not trim. Only the zero test
            ' above looks at the numeric value.
            If Not Len(txtPROTOCOLLO_SOST_ANN.Text) = 17 Then
                If MsgBox("Campo protocollo telematico non corretto. Previsti 17 numeri. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabPercipiente
                    txtPROTOCOLLO_SOST_ANN.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If

            End If

            ' The second protocol follows the same two-step pattern with a length of 6. For
            ' example, "000123" has six characters and a nonzero value, so it passes both tests.
            If CDblVS(txtPROTOCOLLO.Text) = 0 Then
                If MsgBox("Campo protocollo non corretto. Previsti 6 numeri. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabPercipiente
                    txtPROTOCOLLO.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Example: "12345" has a nonzero value but only five characters, so it passes the test
            ' above and warns here.
            If Not Len(txtPROTOCOLLO.Text) = 6 Then
                If MsgBox("Campo protocollo non corretto. Previsti 6 numeri. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabPercipiente
                    txtPROTOCOLLO.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If
        End If

        ' Everything up to the matching End If runs only with the employee-income box ticked. Each
        ' stop switches to tabG and then to the sub-page holding the field: G1 for fields up to
        ' 35, G2 for 75 to 153, G3 for 161 to 333, G4 for 361 to 391, G5 for 411 to 440, G6 for
        ' 458 to 501, G7 for 519 to 535, G8 for 571 to 613, G9 for spouse and dependants, and G11
        ' for the registration number.
        If chkQuadroG.Checked = True Then

            ' Fields 6 and 7 together may reach 365; from 366 it warns. For example 200 + 166 =
            ' 366 warns.
            If CIntVS(txtDB001006.Text) + CIntVS(txtDB001007.Text) >= 366 Then
                If MsgBox("La somma dei campi 6 e 7  non può superare 365. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    ' Both tab levels must be set. Selecting only tabG would leave whichever
                    ' sub-page was last shown, and the focus call below could then target a
                    ' control that is not visible.
                    tabCertificazione.SelectedTabPage = tabG
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG1
                    txtDB001006.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' The start date in field 8 is required once any of fields 1, 2 or 3 has an amount.
            ' Field 4 has its own check below with its own message.
            If txtDB001008.Text = "" Then
                ' The three amounts are summed before the test, so values that cancel out, such as
                ' 100 in field 1 and -100 in field 2, count as no amount and field 8 is not
                ' required.
                If CDecVS(txtDB001001.Text) + CDecVS(txtDB001002.Text) + CDecVS(txtDB001003.Text) <> 0 Then
                    If MsgBox("Campo 8 Data inizio obbligatorio se compilato il Campo 1, 2 o 3. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG1
                        txtDB001008.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' This test is separate from the one above, so with amounts in both field 1 and field
            ' 4 and an empty field 8, a Yes to the first question is followed by this one. The
            ' text is compared with "" untrimmed, so a field 8 holding only spaces counts as
            ' filled.
            If txtDB001008.Text = "" Then
                If CDecVS(txtDB001004.Text) <> 0 Then
                    If MsgBox("Campo 8 Data inizio obbligatorio se compilato il Campo 4 Altri redditi assimilati. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG1
                        txtDB001008.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' This gate repeats for fields 21, 22 and 29. Each is capped at the sum of fields 1 to
            ' 5, but only when box 472 is ticked and field 361 is positive.
            If chkDB001472.Checked = True And CDecVS(txtDB001361.Text) > 0 Then
                ' Example: fields 1 to 5 of 1,000, 0, 0, 0 and 200 make 1,200, so a field 21 of
                ' 1,200 passes and 1,200.01 warns. VB's And evaluates both sides of the gate, so
                ' field 361 is converted even when box 472 is clear.
                If CDecVS(txtDB001021.Text) > CDecVS(txtDB001001.Text) + CDecVS(txtDB001002.Text) + CDecVS(txtDB001003.Text) + CDecVS(txtDB001004.Text) + CDecVS(txtDB001005.Text) Then
                    If MsgBox("Il campo 21 non può essere superiore alla somma del campo 1 + campo 2 + campo 3 + campo 4 + campo 5 se è barrata la casella 472 e il campo 361 è maggiore di 0. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG1
                        txtDB001021.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Same gate and same five-field cap as for field 21, applied to field 22. The two
            ' fields are measured independently, so each may equal the whole sum on its own.
            If chkDB001472.Checked = True And CDecVS(txtDB001361.Text) > 0 Then
                If CDecVS(txtDB001022.Text) > CDecVS(txtDB001001.Text) + CDecVS(txtDB001002.Text) + CDecVS(txtDB001003.Text) + CDecVS(txtDB001004.Text) + CDecVS(txtDB001005.Text) Then
                    If MsgBox("Il campo 22 non può essere superiore alla somma del campo 1 + campo 2 + campo 3 + campo 4 + campo 5 se è barrata la casella 472 e il campo 361 è maggiore di 0. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG1
                        txtDB001022.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Field 29 gets the same gate and the same cap from fields 1 to 5, recomputed from the
            ' text boxes here rather than reused from the blocks above.
            If chkDB001472.Checked = True And CDecVS(txtDB001361.Text) > 0 Then
                If CDecVS(txtDB001029.Text) > CDecVS(txtDB001001.Text) + CDecVS(txtDB001002.Text) + CDecVS(txtDB001003.Text) + CDecVS(txtDB001004.Text) + CDecVS(txtDB001005.Text) Then
                    If MsgBox("Il campo 29 non può essere superiore alla somma del campo 1 + campo 3 + campo 4 + campo 5 se è barrata la casella 472 e il campo 361 è maggiore di 0. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG1
                        txtDB001029.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Fields 30 and 31 are each capped by field 21 alone, whatever the state of box 472.
            If CDecVS(txtDB001030.Text) > CDecVS(txtDB001021.Text) Then
                If MsgBox("Il campo 30 non può essere superiore al campo 21. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabG
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG1
                    txtDB001030.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Fields 30 and 31 are tested separately against field 21, so each may reach field 21
            ' on its own and their total is not limited. Example: field 21 = 800 with fields 30
            ' and 31 at 800 each raises no warning.
            If CDecVS(txtDB001031.Text) > CDecVS(txtDB001021.Text) Then
                If MsgBox("Il campo 31 non può essere superiore al campo 21. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabG
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG1
                    txtDB001031.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Example: fields 23 and 24 of 300 and 150 give field 32 a cap of 450, so 450 passes
            ' and 450.01 warns.
            If CDecVS(txtDB001032.Text) > CDecVS(txtDB001023.Text) + CDecVS(txtDB001024.Text) Then
                If MsgBox("Il campo 32 non può essere superiore alla somma del campo 23 e 24. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabG
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG1
                    txtDB001032.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Fields 33 and 34 each have a single-field cap, 26 and 27 respectively. Equal values
            ' are accepted because only a strictly greater amount warns.
            If CDecVS(txtDB001033.Text) > CDecVS(txtDB001026.Text) Then
                If MsgBox("Il campo 33 non può essere superiore al campo 26. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabG
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG1
                    txtDB001033.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Field 34 against field 27 is the last single-field cap on G1, before the two-field
            ' cap on field 35.
            If CDecVS(txtDB001034.Text) > CDecVS(txtDB001027.Text) Then
                If MsgBox("Il campo 34 non può essere superiore al campo 27. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabG
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG1
                    txtDB001034.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Field 35 is capped by fields 25 and 28 together, with the same strictly-greater test
            ' as the caps above.
            If CDecVS(txtDB001035.Text) > CDecVS(txtDB001025.Text) + CDecVS(txtDB001028.Text) Then
                If MsgBox("Il campo 35 non può essere superiore alla somma del campo 25 e 28. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabG
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG1
                    txtDB001035.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Field 75 counts as missing when its value is zero. Fields 85, 125, 285 and 325 count
            ' as missing only when their text is empty.
            If CDecVS(txtDB001075.Text) = 0 Then
                ' Example: field 71 = 500 with field 74 empty gives 500, so a zero field 75 warns.
                ' With both 71 and 74 empty, the question is never asked, whatever field 75 holds.
                If CDecVS(txtDB001071.Text) + CDecVS(txtDB001074.Text) <> 0 Then
                    If MsgBox("Il campo 75 è obbligatorio se valorizzato il campo 71 o il campo 74. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG2
                        txtDB001075.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' The test here is on text, so even a single space in field 85 satisfies it, and the
            ' amounts in 81 and 84 are then not weighed against it.
            If txtDB001085.Text = "" Then
                If CDecVS(txtDB001081.Text) + CDecVS(txtDB001084.Text) <> 0 Then
                    If MsgBox("Il campo 85 è obbligatorio se valorizzato il campo 81 o il campo 84. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG2
                        txtDB001085.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Field 125 depends on field 124 alone. An amount in field 121 or 122 does not make it
            ' required.
            If txtDB001125.Text = "" Then
                If CDecVS(txtDB001124.Text) <> 0 Then
                    If MsgBox("Il campo 125 è obbligatorio se valorizzato il campo 124. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG2
                        txtDB001125.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Example: fields 121 = 1,000 and 122 = 500 allow field 131 up to 1,500.
            If CDecVS(txtDB001131.Text) > CDecVS(txtDB001121.Text) + CDecVS(txtDB001122.Text) Then
                If MsgBox("Il campo 131 non può essere superiore alla somma del campo 121 e 122. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabG
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG2
                    txtDB001131.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Field 132 has a single cap, field 124, the same field that makes 125 required above.
            If CDecVS(txtDB001132.Text) > CDecVS(txtDB001124.Text) Then
                If MsgBox("Il campo 132 non può essere superiore al campo 124. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabG
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG2
                    txtDB001132.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Field 133 is capped by fields 126 and 127 together. As with every sum-based cap
            ' here, if those two total zero or less, any positive 133 warns.
            If CDecVS(txtDB001133.Text) > CDecVS(txtDB001126.Text) + CDecVS(txtDB001127.Text) Then
                If MsgBox("Il campo 133 non può essere superiore alla somma del campo 126 e 127. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabG
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG2
                    txtDB001133.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' The outer test looks only at field 141 itself, so a zero 141 skips the twelve-field
            ' dependency check entirely.
            If CDecVS(txtDB001141.Text) <> 0 Then
                ' Field 141 needs at least one of these twelve fields to be nonzero. The same list
                ' gates field 151 below.
                If CDecVS(txtDB001061.Text) + CDecVS(txtDB001091.Text) + CDecVS(txtDB001101.Text) + CDecVS(txtDB001111.Text) + CDecVS(txtDB001121.Text) + CDecVS(txtDB001126.Text) + CDecVS(txtDB001261.Text) + CDecVS(txtDB001291.Text) + CDecVS(txtDB001301.Text) + CDecVS(txtDB001311.Text) + CDecVS(txtDB001321.Text) + CDecVS(txtDB001326.Text) = 0 Then
                    If MsgBox("Il campo 141 può essere valorizzato solo se presente almeno uno dei campi 61, 91, 101, 111, 121, 126, 261, 291, 301, 311, 321, 326. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG2
                        txtDB001141.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Fields 142 and 152 need field 71 or 271. Fields 143 and 153 need field 81, 124, 281
            ' or 324.
            If CDecVS(txtDB001142.Text) <> 0 Then
                ' Fields 71 and 271 are summed, so an amount in either one alone is enough to
                ' allow field 142.
                If CDecVS(txtDB001071.Text) + CDecVS(txtDB001271.Text) = 0 Then
                    If MsgBox("Il campo 142 può essere valorizzato solo se presente almeno uno dei campi 71, 271. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG2
                        txtDB001142.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Field 143 is allowed when any of fields 81, 124, 281 or 324 has an amount. As with
            ' the other dependency tests, the amounts are summed, so they must not add up to zero.
            If CDecVS(txtDB001143.Text) <> 0 Then
                If CDecVS(txtDB001081.Text) + CDecVS(txtDB001124.Text) + CDecVS(txtDB001281.Text) + CDecVS(txtDB001324.Text) = 0 Then
                    If MsgBox("Il campo 143 può essere valorizzato solo se presente almeno uno dei campi 81, 124, 281, 324. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG2
                        txtDB001143.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Same twelve-field dependency as field 141. The list is written out again here, so
            ' changing it means editing both sums.
            If CDecVS(txtDB001151.Text) <> 0 Then
                If CDecVS(txtDB001061.Text) + CDecVS(txtDB001091.Text) + CDecVS(txtDB001101.Text) + CDecVS(txtDB001111.Text) + CDecVS(txtDB001121.Text) + CDecVS(txtDB001126.Text) + CDecVS(txtDB001261.Text) + CDecVS(txtDB001291.Text) + CDecVS(txtDB001301.Text) + CDecVS(txtDB001311.Text) + CDecVS(txtDB001321.Text) + CDecVS(txtDB001326.Text) = 0 Then
                    If MsgBox("Il campo 151 può essere valorizzato solo se presente almeno uno dei campi 61, 91, 101, 111, 121, 126, 261, 291, 301,  311, 321, 326. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG2
                        txtDB001151.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Field 152 mirrors the rule for 142, and field 153 below mirrors the one for 143.
            If CDecVS(txtDB001152.Text) <> 0 Then
                If CDecVS(txtDB001071.Text) + CDecVS(txtDB001271.Text) = 0 Then
                    If MsgBox("Il campo 152 può essere valorizzato solo se presente almeno uno dei campi 71, 271. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG2
                        txtDB001152.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Focus goes to field 153 itself, so the user is sent to the dependent field rather
            ' than to one of the four fields that would allow it.
            If CDecVS(txtDB001153.Text) <> 0 Then
                If CDecVS(txtDB001081.Text) + CDecVS(txtDB001124.Text) + CDecVS(txtDB001281.Text) + CDecVS(txtDB001324.Text) = 0 Then
                    If MsgBox("Il campo 153 può essere valorizzato solo se presente almeno uno dei campi 81, 124, 281, 324. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG2
                        txtDB001153.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Fields 161 to 166 are summed here and need at least one of fields 61, 153, 261 or
            ' 333.
            If CDecVS(txtDB001161.Text) + CDecVS(txtDB001162.Text) + CDecVS(txtDB001163.Text) + CDecVS(txtDB001164.Text) + CDecVS(txtDB001165.Text) + CDecVS(txtDB001166.Text) <> 0 Then
                ' Field 153, checked just above as depending on other fields, is here one of the
                ' fields that can allow 161 to 166. A warning focuses field 161, whichever of the
                ' six holds the amount.
                If CDecVS(txtDB001061.Text) + CDecVS(txtDB001153.Text) + CDecVS(txtDB001261.Text) + CDecVS(txtDB001333.Text) = 0 Then
                    If MsgBox("I campi dal 161 al 167  possono essere valorizzati solo se presente almeno uno dei campi 61, 153, 261, 333. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG3
                        txtDB001161.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Like field 75, field 275 is judged by value, so text that converts to zero counts as
            ' missing when field 271 or 274 has an amount. Its warning opens sub-page G3 instead
            ' of G2.
            If CDecVS(txtDB001275.Text) = 0 Then
                If CDecVS(txtDB001271.Text) + CDecVS(txtDB001274.Text) <> 0 Then
                    If MsgBox("Il campo 275 è obbligatorio se valorizzato il campo 271 o 274. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG3
                        txtDB001275.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Field 285 follows the field 85 pattern: only empty text counts as missing, and a
            ' single space satisfies the test.
            If txtDB001285.Text = "" Then
                If CDecVS(txtDB001281.Text) + CDecVS(txtDB001284.Text) <> 0 Then
                    If MsgBox("Il campo 285 è obbligatorio se valorizzato il campo 281 o 284. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG3
                        txtDB001285.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Field 325 depends on field 324 alone, mirroring the 124 and 125 pair on the previous
            ' sub-page.
            If txtDB001325.Text = "" Then
                If CDecVS(txtDB001324.Text) <> 0 Then
                    If MsgBox("Il campo 325 è obbligatorio se valorizzato il campo 324. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG3
                        txtDB001325.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Fields 331, 332 and 333 repeat the caps of 131 to 133 with field numbers 200 higher:
            ' 321 plus 322, then 324, then 326 plus 327.
            If CDecVS(txtDB001331.Text) > CDecVS(txtDB001321.Text) + CDecVS(txtDB001322.Text) Then
                If MsgBox("Il campo 331 non può essere superiore al campo 321 + 322. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabG
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG3
                    txtDB001331.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Field 332 has a single cap, field 324, the same field that makes 325 required above.
            If CDecVS(txtDB001332.Text) > CDecVS(txtDB001324.Text) Then
                If MsgBox("Il campo 332 non può essere superiore al campo 324. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabG
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG3
                    txtDB001332.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Example: fields 326 and 327 of 700 and 300 allow field 333 up to 1,000.
            If CDecVS(txtDB001333.Text) > CDecVS(txtDB001326.Text) + CDecVS(txtDB001327.Text) Then
                If MsgBox("Il campo 333 non può essere superiore al campo 326 + 327. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabG
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG3
                    txtDB001333.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Only two checks sit behind this gate: the 43% cap and the Z or Z1 category test.
            ' Both are skipped when 361 is zero. Fields 367, 374 and 375 below are checked either
            ' way.
            If CDecVS(txtDB001361.Text) <> 0 Then

                ' The cap for field 361 is 43% of fields 1 to 5 together. Example: a total of
                ' 10,000 gives 4,300, so 361 = 4,300 passes and 4,300.01 warns. When the total is
                ' zero the cap stays 0, so any nonzero 361 warns.
                Dim TotaleVoceA As Decimal = CDecVS(txtDB001001.Text) + CDecVS(txtDB001002.Text) + CDecVS(txtDB001003.Text) + CDecVS(txtDB001004.Text) + CDecVS(txtDB001005.Text)
                ' Declared Decimal, so the 43% product is kept exactly and not rounded to cents.
                ' Example: a total of 1,234.56 gives 530.8608, so 530.86 passes and 530.87 warns.
                Dim TotaleVoceA43 As Decimal = 0.0#
                If TotaleVoceA <> 0 Then
                    TotaleVoceA43 = TotaleVoceA * 43 / 100
                End If

                ' The comparison is strict, so a 361 exactly equal to the cap passes.
                If CDecVS(txtDB001361.Text) > TotaleVoceA43 Then
                    If MsgBox("Il campo 361 non può essere superiore del 43% della somma die campi 1, 2, 3, 4 e 5. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG4
                        txtDB001361.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                ' With field 361 filled, the particular category Z or Z1 always raises this
                ' warning.
                If (cmbCATECORIEPARTICOLARI.EditValue = "Z" Or cmbCATECORIEPARTICOLARI.EditValue = "Z1") Then
                    ' Focus lands on field 361 because filling that field is what triggers this
                    ' question.
                    If MsgBox("In presenza del caso particolare 'Z' o 'Z1' il campo 101 non deve essere compilato. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG4
                        txtDB001361.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Field 367 is capped at 3,167; the cap itself is accepted.
            If CDecVS(txtDB001367.Text) > 3167 Then
                If MsgBox("Il campo 367 non può essere superiore a 3.167. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabG
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG4
                    txtDB001367.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Both values are local and are rebuilt from the text boxes on every run of
            ' ControllaDati, so nothing carries over between save attempts.
            Dim TotaleVoce362_370 As Decimal = 0.0#
            Dim RedditoImponibileRidotto As Decimal = 0.0#
            ' Only these four fields make up the sum, whatever the message lists.
            TotaleVoce362_370 = CDecVS(txtDB001362.Text) + CDecVS(txtDB001367.Text) + CDecVS(txtDB001369.Text) + CDecVS(txtDB001370.Text)

            ' Field 374 is checked only when 362 + 367 + 369 + 370 does not exceed 361. It must
            ' then equal that sum or equal 361 itself. Example: 361 = 5,000 and the sum is 1,200.
            ' A 374 of 1,200 or 5,000 passes; 3,000 warns. If the sum were 6,000, field 374 would
            ' not be checked at all.
            If TotaleVoce362_370 <= CDecVS(txtDB001361.Text) Then
                ' The two nested tests mean field 374 warns only when it matches neither accepted
                ' value. With 361, the sum and 374 all zero, the first test already fails to fire,
                ' so an empty section raises nothing here.
                If TotaleVoce362_370 <> CDecVS(txtDB001374.Text) Then
                    If CDecVS(txtDB001374.Text) <> CDecVS(txtDB001361.Text) Then
                        If MsgBox("Il campo 374 deve essere uguale alla somma dei campi 362 363 367 365 369 370 o deve essere uguale al campo 361. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.SelectedTabPage = tabG
                            Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG4
                            txtDB001374.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If
            End If


            ' A negative difference is floored at zero, so when 374 exceeds 361 the 375 check
            ' compares against 0.
            RedditoImponibileRidotto = CDecVS(txtDB001361.Text) - CDecVS(txtDB001374.Text)
            ' Example: 361 = 1,000 and 374 = 1,500 give -500, which is floored to 0. Field 375
            ' then warns from 1.01 upward.
            If RedditoImponibileRidotto < 0 Then RedditoImponibileRidotto = 0

            ' Field 375 may exceed 361 minus 374 (floored at zero) by at most 1, to absorb
            ' rounding. Example: 361 = 5,000 and 374 = 1,200 give 3,800. Then 375 = 3,801 passes
            ' and 3,801.01 warns. A 375 below the difference never warns here, because only the
            ' excess is tested.
            If CDecVS(txtDB001375.Text) - RedditoImponibileRidotto > 1 Then
                ' The subtraction comes before the comparison, so the one-unit allowance applies
                ' to the excess. Example: a 375 of 3,800.50 against a difference of 3,800 leaves
                ' 0.50 and passes.
                If MsgBox("Il campo 375 non può essere uguale al risultato del  campo 361 meno il campo 374. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabG
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG4

                    txtDB001375.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Field 390 is checked only when field 1 or 2 has an amount. "0" counts as not chosen.
            ' "1" requires a nonzero field 391, and "2" requires field 391 to be zero. Other
            ' values are not checked.
            If CDecVS(txtDB001001.Text) + CDecVS(txtDB001002.Text) <> 0 Then

                ' The combo value is compared as text. A combo with no value at all is neither
                ' "0", "1" nor "2", so it passes this block with no question; only an explicit "0"
                ' is treated as a missing choice.
                If cmbDB001390.EditValue = "0" Then
                    If MsgBox("Il campo 390 è obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG4
                        ' Focus goes to the combo for a missing choice. In the two cases below,
                        ' the combo is set but field 391 disagrees with it, so focus goes to 391
                        ' instead.
                        cmbDB001390.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                Else
                    If cmbDB001390.EditValue = "1" Then
                        ' Value 1 requires a nonzero 391. The test is only against zero, so a
                        ' negative 391 also counts as present.
                        If CDecVS(txtDB001391.Text) = 0 Then
                            If MsgBox("Il campo 391 è obbligatorio se il campo 390 è uguale a 1. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                                tabCertificazione.SelectedTabPage = tabG
                                Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG4
                                txtDB001391.Focus()
                                ControllaDati = False
                                Exit Function
                            Else
                                DatoAnomaloDettagli = True
                            End If
                        End If
                    Else
                        If cmbDB001390.EditValue = "2" Then
                            ' Value 2 is the mirror case: any nonzero 391, positive or negative,
                            ' warns.
                            If CDecVS(txtDB001391.Text) <> 0 Then
                                If MsgBox("Il campo 391 deve essere 0 se il campo 390 è uguale a 2. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                                    tabCertificazione.SelectedTabPage = tabG
                                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG4
                                    txtDB001391.Focus()
                                    ControllaDati = False
                                    Exit Function
                                Else
                                    DatoAnomaloDettagli = True
                                End If
                            End If
                        End If
                    End If
                End If
            End If

            '411
            If cmbDB001411.EditValue = Nothing Then
                ' With field 411 empty, any amount in fields 412, 413 or 416 to 423 warns. Fields
                ' 414 and 415 are not part of this sum; field 415 is tested just below.
                If CDecVS(txtDB001412.Text) + CDecVS(txtDB001413.Text) + CDecVS(txtDB001416.Text) + CDecVS(txtDB001417.Text) + CDecVS(txtDB001418.Text) + CDecVS(txtDB001419.Text) + CDecVS(txtDB001420.Text) + CDecVS(txtDB001421.Text) + CDecVS(txtDB001422.Text) + CDecVS(txtDB001423.Text) <> 0 Then
                    If MsgBox("Il campo 411 è obbligatorio se è presente almeno un campo da 412 a 423. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG5
                        cmbDB001411.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                ' This test sits inside the empty-411 branch and looks at text only, so any
                ' characters in field 415, even a space, warn. Focus goes to the 411 combo, the
                ' field left empty, not to 415.
                If txtDB001415.Text <> "" Then
                    If MsgBox("Il campo 415 è obbligatorio se è presente almeno un campo da 411. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG5
                        cmbDB001411.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If

                End If

            Else
                ' Once field 411 is chosen, at least one of fields 412 and 413 must have an
                ' amount.
                If cmbDB001411.EditValue > 0 Then
                    ' Example: 411 chosen with fields 412 and 413 both empty or zero warns and
                    ' focuses 412. An amount in either one alone is enough.
                    If CDecVS(txtDB001412.Text) + CDecVS(txtDB001413.Text) = 0 Then
                        If MsgBox("Se campo 411 è compilato deve essere presente un valore nel campo 412 o 413. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.SelectedTabPage = tabG
                            Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG5
                            txtDB001412.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If

                ' A nonzero field 417 is accepted only when field 411 is 3, and is capped at
                ' 2,583.
                If CDecVS(txtDB001417.Text) <> 0 Then
                    ' With an amount in 417, any value of 411 other than 3 warns.
                    If cmbDB001411.EditValue <> 3 Then
                        If MsgBox("Il campo 417 può essere valorizzato solo se il campo 411 assume il valore 3. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.SelectedTabPage = tabG
                            Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG5
                            txtDB001417.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If

                    ' The cap test runs after the value-3 test, whatever the answer to it. With
                    ' 417 at 3,000 and 411 not 3, a Yes to the first question leads straight to
                    ' this one. Exactly 2,583 passes.
                    If CDecVS(txtDB001417.Text) > 2583 Then
                        If MsgBox("Il campo 147 può essere maggiore di 2.583,00. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.SelectedTabPage = tabG
                            Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG5
                            txtDB001417.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If

                End If
            End If


            ' IsDate follows the current culture's date format, so the same text can pass on one
            ' machine and fail on another.
            If txtDB001415.Text <> "" Then
                ' The validity test runs whether or not 411 is chosen. With 411 empty and text in
                ' 415 that IsDate rejects, the user is asked twice: once in the branch above and
                ' once here.
                If Not IsDate(txtDB001415.Text) Then
                    If MsgBox("Il campo 415 non è una data valida. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG5
                        txtDB001415.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Field 420 may be at most 19.
            If CDecVS(txtDB001420.Text) > 19 Then
                If MsgBox("Il campo 420 non può essere maggiore di 19. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabG
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG5
                    txtDB001420.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Fields 422 and 423 are capped by 412 and 413 respectively. The test applies even
            ' when 411 is empty, a case already questioned above.
            If CDecVS(txtDB001422.Text) > CDecVS(txtDB001412.Text) Then
                If MsgBox("Il campo 422 non può essere maggiore del campo 412. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabG
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG5
                    txtDB001422.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Field 423 against field 413 follows the same strictly-greater pattern as 422 against
            ' 412.
            If CDecVS(txtDB001423.Text) > CDecVS(txtDB001413.Text) Then
                If MsgBox("Il campo 423 non può essere maggiore del campo 413. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabG
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG5
                    txtDB001423.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Example: fields 438 and 439 of 200 and 100 cap field 440 at 300.
            If CDecVS(txtDB001440.Text) > CDecVS(txtDB001438.Text) + CDecVS(txtDB001439.Text) Then
                If MsgBox("Il campo 440 non può essere maggiore alla somma dei camp1 438 e 439. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabG
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG5
                    txtDB001440.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' From here the checks move to sub-page G6. Each of the caps that follow compares one
            ' field with one other field, and equal amounts pass.
            If CDecVS(txtDB001458.Text) > CDecVS(txtDB001457.Text) Then
                If MsgBox("Il campo 458 non può essere maggiore del campo 457. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabG
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG6
                    txtDB001458.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Fields 468 and 470 share field 21 as their cap, the same limit used for fields 30
            ' and 31, and each is tested on its own.
            If CDecVS(txtDB001468.Text) > CDecVS(txtDB001021.Text) Then
                If MsgBox("Il campo 468 non può essere maggiore del campo 21. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabG
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG6
                    txtDB001468.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            If CDecVS(txtDB001470.Text) > CDecVS(txtDB001021.Text) Then
                If MsgBox("Il campo 470 non può essere maggiore del campo 21. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabG
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG6
                    txtDB001470.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Fields 483 and 488 follow the same single-cap pattern, against 482 and 487.
            If CDecVS(txtDB001483.Text) > CDecVS(txtDB001482.Text) Then
                If MsgBox("Il campo 483 non può essere maggiore del campo 482. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabG
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG6
                    txtDB001483.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            If CDecVS(txtDB001488.Text) > CDecVS(txtDB001487.Text) Then
                If MsgBox("Il campo 488 non può essere maggiore del campo 487. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabG
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG6
                    txtDB001488.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Fields 498 and 499 each need field 496 or 497, and further down 500 and 501 are
            ' capped by 498 and 499. So 500 and 501 pass without a question only when 498 and 499
            ' carry amounts, and those in turn rely on 496 or 497.
            If CDecVS(txtDB001498.Text) <> 0 Then
                If CDecVS(txtDB001496.Text) + CDecVS(txtDB001497.Text) = 0 Then
                    If MsgBox("Il campo 498 può essere presente solo se compilato del campo 496 o 497. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG6
                        txtDB001498.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If


            ' Same dependency as field 498. The two are asked separately, so both can warn in one
            ' run.
            If CDecVS(txtDB001499.Text) <> 0 Then
                If CDecVS(txtDB001496.Text) + CDecVS(txtDB001497.Text) = 0 Then
                    If MsgBox("Il campo 499 può essere presente solo se compilato del campo 496 o 497. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG6
                        txtDB001499.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' With field 498 at zero, the cap is zero, so any positive amount in 500 warns here.
            If CDecVS(txtDB001500.Text) > CDecVS(txtDB001498.Text) Then
                If MsgBox("Il campo 500 non può essere maggiore del campo 498. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabG
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG6
                    txtDB001500.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Field 501 against field 499 closes the G6 checks.
            If CDecVS(txtDB001501.Text) > CDecVS(txtDB001499.Text) Then
                If MsgBox("Il campo 501 non può essere maggiore del campo 499. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabG
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG6
                    txtDB001501.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Non-numeric text is not checked here. An empty field 525 is caught by the required
            ' check further down when field 524 has an amount.
            If IsNumeric(txtDB001519.Text) Then
                ' CIntVS converts the year only after IsNumeric has accepted the text. Example:
                ' 2022 passes, while 2023 and later warn; there is no lower bound.
                If CIntVS(txtDB001519.Text) >= 2023 Then
                    If MsgBox("Il campo 519 deve essere minore del 2023. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG7
                        txtDB001519.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Field 523 is capped by 522 with the usual strictly-greater test.
            If CDecVS(txtDB001523.Text) > CDecVS(txtDB001522.Text) Then
                If MsgBox("Il campo 523 non può essere maggiore del campo 522. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabG
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG7
                    txtDB001523.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Same year bound as field 519. It runs before the required test, so a filled but
            ' too-late year warns with its own message.
            If IsNumeric(txtDB001525.Text) Then
                If CIntVS(txtDB001525.Text) >= 2023 Then
                    If MsgBox("Il campo 525 deve essere minore del 2023. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG7
                        txtDB001525.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' The comparison is untrimmed. A field 525 holding only a space is neither numeric nor
            ' empty, so it passes both this test and the one above.
            If txtDB001525.Text = "" Then
                If CDecVS(txtDB001524.Text) <> 0 Then
                    If MsgBox("Il campo 525 è obbligatorio se valorizzato il campo 524. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG7
                        txtDB001525.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Fields 531 to 535 are each capped by the matching field among 1 to 5.
            If CDecVS(txtDB001531.Text) > CDecVS(txtDB001001.Text) Then
                If MsgBox("Il campo 531 non può essere maggiore del campo 1. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabG
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG7
                    txtDB001531.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Example: field 2 = 10,000 lets field 532 reach 10,000, and 10,000.01 warns. The five
            ' pairs are independent, so a Yes on one pair does not skip the next.
            If CDecVS(txtDB001532.Text) > CDecVS(txtDB001002.Text) Then
                If MsgBox("Il campo 532 non può essere maggiore del campo 2. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabG
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG7
                    txtDB001532.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            If CDecVS(txtDB001533.Text) > CDecVS(txtDB001003.Text) Then
                If MsgBox("Il campo 533 non può essere maggiore del campo 3. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabG
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG7
                    txtDB001533.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            If CDecVS(txtDB001534.Text) > CDecVS(txtDB001004.Text) Then
                If MsgBox("Il campo 534 non può essere maggiore del campo 4. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabG
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG7
                    txtDB001534.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Field 535 against field 5 is the last of the five pairs; after it the checks move to
            ' sub-page G8.
            If CDecVS(txtDB001535.Text) > CDecVS(txtDB001005.Text) Then
                If MsgBox("Il campo 535 non può essere maggiore del campo 5. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabG
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG7
                    txtDB001535.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' The combo counts as empty when it has no value or shows no text. Either case,
            ' combined with an amount in fields 572 to 579, warns.
            If cmbDB001571.EditValue = Nothing Or cmbDB001571.Text = "" Then
                ' The eight amounts are summed, so an amount in any one of them with no choice in
                ' cmbDB001571 warns and focuses that combo.
                If CDecVS(txtDB001572.Text) + CDecVS(txtDB001573.Text) + CDecVS(txtDB001574.Text) + CDecVS(txtDB001575.Text) + CDecVS(txtDB001576.Text) + CDecVS(txtDB001577.Text) + CDecVS(txtDB001578.Text) + CDecVS(txtDB001579.Text) <> 0 Then
                    If MsgBox("Il campo 571 è obbligatorio se presente une dei campi 572, 573, 574, 575, 576, 577, 578 o 579. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG8
                        cmbDB001571.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' The second combo and fields 592 to 599 follow the same rule as the first group.
            If cmbDB001591.EditValue = Nothing Or cmbDB001591.Text = "" Then
                ' Focus goes to cmbDB001591, and the sub-page stays G8, the same page as the first
                ' group.
                If CDecVS(txtDB001592.Text) + CDecVS(txtDB001593.Text) + CDecVS(txtDB001594.Text) + CDecVS(txtDB001595.Text) + CDecVS(txtDB001596.Text) + CDecVS(txtDB001597.Text) + CDecVS(txtDB001598.Text) + CDecVS(txtDB001599.Text) <> 0 Then
                    If MsgBox("Il campo 581 è obbligatorio se presente une dei campi 582, 583, 584, 585, 586, 587, 588, o 589. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG8
                        cmbDB001591.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' The two combos are compared by their displayed text. An empty first combo is never
            ' compared, so leaving both empty does not warn.
            Dim ID571 As String = ""
            Dim ID581 As String = ""

            ' Text is read only when EditValue is set, so a combo with no value leaves its
            ' variable at "".
            If cmbDB001571.EditValue <> Nothing Then
                ID571 = cmbDB001571.Text
            End If

            ' If the second combo is empty, ID581 stays "" and cannot equal a non-empty ID571. One
            ' chosen combo with the other empty therefore never warns here.
            If cmbDB001591.EditValue <> Nothing Then
                ID581 = cmbDB001591.Text
            End If

            If ID571 <> "" Then
                ' The comparison uses displayed text, so two entries that display the same text
                ' count as equal here.
                If ID571 = ID581 Then
                    If MsgBox("Il campo 571 non può essere uguale al campo 581. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG8
                        cmbDB001571.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Field 613 is required by text, like 85 and 285: empty text with an amount in 611 or
            ' 612 warns.
            If txtDB001613.Text = "" Then
                If CDecVS(txtDB001611.Text) + CDecVS(txtDB001612.Text) <> 0 Then
                    If MsgBox("Il campo 613 è obbligatorio se presente une dei campi 611 0 612. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG8
                        txtDB001613.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If


            ' The spouse checks run only when the spouse box is ticked. A code typed without
            ' ticking the box is not checked here.
            If chkDB601001.Checked = True Then
                ' Inside the ticked-spouse block, the code is checked for presence first, then its
                ' format, then the months.
                If Trim(txtDB601004.Text) = "" Then
                    If MsgBox("Il campo Codice fiscale coniuge obbligatorio.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG9
                        txtDB601004.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If


                ' The spouse code is always checked as a personal fiscal code. There is no partita
                ' IVA fallback for numeric input, unlike fields 1 and 30.
                If Trim(txtDB601004.Text) <> "" Then
                    ' Reached only with a non-blank code. After a Yes to the missing-code question
                    ' above, this format test is skipped because the code is still empty.
                    If CheckCodFiscale(txtDB601004.Text) = False Then
                        If MsgBox("Il campo Codice fiscale coniuge formalmente errato. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.SelectedTabPage = tabG
                            Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG9
                            txtDB601004.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If

                ' The months are read from the Value property. Example: 0 and 13 warn, while 1 and
                ' 12 pass. This test runs even when the code was empty and accepted above.
                If udDB601005.Value <= 0 Or udDB601005.Value >= 13 Then
                    If MsgBox("Il campo mesi a carico coniuge deve essere compreso tra 1 e 12. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG9
                        udDB601005.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                Else
                    If Trim(txtDB601004.Text) <> "" Then
                        If chkDB601001.Checked = False Then
                            If MsgBox("In presenza del Codice fiscale del coniuge è obbligatorio spuntare il campo coniuge. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                                tabCertificazione.SelectedTabPage = tabG
                                Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG9
                                chkDB601001.Focus()
                                ControllaDati = False
                                Exit Function
                            Else
                                DatoAnomaloDettagli = True
                            End If
                        End If
                    End If
                End If

            End If

            ' Dependants occupy eight fixed rows, numbered 2 to 9. The Select maps each number to
            ' its own controls. The initial assignments equal case 2, so the variables are never
            ' left unset. Adding a row means adding a Case here and raising the loop bound.
            For AZ As Integer = 2 To 9
                Dim Cod As DevExpress.XtraEditors.TextEdit = txtDB602004
                Dim ATipoFam As DevExpress.XtraScheduler.UI.ResourcesComboBoxControl = cmbDB602001
                Dim ACMese As NumericUpDown = udDB602005
                Dim APercDet As DevExpress.XtraEditors.TextEdit = txtDB602A07
                Dim Proge As NumericUpDown = udDB602010
                ' The checks below use only the controls of the current row, so a warning focuses
                ' the exact text box, combo or up-down of that row.
                Select Case AZ
                    Case 2
                        Cod = txtDB602004
                        ATipoFam = cmbDB602001
                        ACMese = udDB602005
                        APercDet = txtDB602A07
                        Proge = udDB602010
                    Case 3
                        Cod = txtDB603004
                        ATipoFam = cmbDB603001
                        ACMese = udDB603005
                        APercDet = txtDB603A07
                        Proge = udDB603010
                    Case 4
                        Cod = txtDB604004
                        ATipoFam = cmbDB604001
                        ACMese = udDB604005
                        APercDet = txtDB604A07
                        Proge = udDB604010
                    Case 5
                        Cod = txtDB605004
                        ATipoFam = cmbDB605001
                        ACMese = udDB605005
                        APercDet = txtDB605A07
                        Proge = udDB605010
                    Case 6
                        Cod = txtDB606004
                        ATipoFam = cmbDB606001
                        ACMese = udDB606005
                        APercDet = txtDB606A07
                        Proge = udDB606010
                    Case 7
                        Cod = txtDB607004
                        ATipoFam = cmbDB607001
                        ACMese = udDB607005
                        APercDet = txtDB607A07
                        Proge = udDB607010
                    Case 8
                        Cod = txtDB608004
                        ATipoFam = cmbDB608001
                        ACMese = udDB608005
                        APercDet = txtDB608A07
                        Proge = udDB608010
                    Case 9
                        Cod = txtDB609004
                        ATipoFam = cmbDB609001
                        ACMese = udDB609005
                        APercDet = txtDB609A07
                        Proge = udDB609010
                End Select


                ' Each row is checked on its own. The months and percentage checks below apply
                ' only to rows whose fiscal code is filled, so an empty row with a type chosen
                ' only gets the missing-code warning.
                If Trim(Cod.Text) <> "" Then
                    ' The dependant code gets only the personal fiscal-code check, like the spouse
                    ' code. A numeric code is never routed to the partita IVA check here.
                    If CheckCodFiscale(Cod.Text) = False Then
                        If MsgBox("Il campo Codice fiscale del figlio formalmente errato. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.SelectedTabPage = tabG
                            Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG9
                            Cod.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If

                ' The fiscal code and the family type must be both present or both absent; the two
                ' checks below cover the two ways they can disagree.
                If Trim(Cod.Text) <> "" And ATipoFam.EditValue = Nothing Then
                    ' Focus goes to the combo here and to the code box in the opposite case below,
                    ' each time to whichever field is missing.
                    If MsgBox("In presenza del Codice fiscale del figlio a carico è obbligatorio indicare il tipo. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG9
                        ATipoFam.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                ' Rows are checked one after another, so a problem in row 3 is reported only after
                ' row 2 has passed or been accepted on every test. A row with neither a code nor a
                ' type raises nothing.
                If Trim(Cod.Text) = "" And ATipoFam.EditValue <> Nothing Then
                    If MsgBox("In presenza del tipo famigliare a carico è obbligatorio indicare il codice fiscale. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.SelectedTabPage = tabG
                        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG9
                        Cod.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                If Trim(Cod.Text) <> "" Then
                    ' Months must be 1 to 12. Zero, and anything from 13 up, warns. The same range
                    ' applies to the spouse above.
                    If ACMese.Value <= 0 Or ACMese.Value >= 13 Then
                        If MsgBox("Il campo mesi a carico deve essere compreso tra 1 e 12. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.SelectedTabPage = tabG
                            Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG9
                            ACMese.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If

                    ' Only values above 100 warn; exactly 100 is accepted.
                    If CDecVS(APercDet.Text) > 100 Then
                        If MsgBox("La percentuale di detrazione non può essere maggiore di 100. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.SelectedTabPage = tabG
                            Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG9
                            APercDet.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If
            Next


            ' Runs for every employee-income section, so an empty registration number (length 0)
            ' always warns.
            If Len(txtDC001001.Text) <> 10 Then
                If MsgBox("La matricola azienda deve essere di 10 caratteri. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.SelectedTabPage = tabG
                    ' The registration number on sub-page G11 is the last employee-income check.
                    ' After it, the self-employment section is examined.
                    Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG11
                    txtDC001001.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

        End If


        'Quadro H
        If chkQuadroH.Checked = True Then
            ' Only the first self-employment module gets the full set of checks. Later modules
            ' only check that field 6 is chosen when field 7 has an amount. CDbl on the up-down's
            ' text raises an error on non-numeric text, and that error goes to Errore.
            If CDbl(udNModuliH.Text) = 1 Then
                ' An unset field 1 also flows into the later tests on this combo. It is unequal to
                ' "X", "Y" and "N", so the field 4 requirement and the zero tests on fields 12,
                ' 13, 15 and 16 all apply to it.
                If cmbAU001001.EditValue = Nothing Then
                    ' Field 1 may stay empty only when field 101 has text.
                    If txtAU001101.Text = "" Then
                        If MsgBox("Il campo 1 del quadro lavoratore autonomo è obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                            ' The self-employment checks reach tabH and its sub-pages through Me;
                            ' this selects the same pages as the unqualified names used elsewhere.
                            Me.tabCertificazione.SelectedTabPage = Me.tabH
                            Me.UiTabPageH.SelectedTabPage = Me.UiTabPageH1
                            cmbAU001001.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If

                If Trim(txtAU001002.Text) = "" Then
                    ' The year in field 2 is required when field 1 is G, H or I, or when box 3 is
                    ' ticked.
                    If cmbAU001001.EditValue = "G" Or cmbAU001001.EditValue = "H" Or cmbAU001001.EditValue = "I" Or chkAU001003.Checked = True Then
                        If MsgBox("Il campo 2 anno del quadro lavoratore autonomo è obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                            Me.tabCertificazione.SelectedTabPage = Me.tabH
                            Me.UiTabPageH.SelectedTabPage = Me.UiTabPageH1
                            txtAU001002.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If

                ' The gross amount in field 4 is required unless field 1 is X or Y, box 3 is
                ' ticked, or field 101 has text.
                If cmbAU001001.EditValue <> "X" Then
                    ' Each exemption is its own nested test, so the amount question appears only
                    ' when all of these hold at once: field 1 is neither X nor Y, box 3 is clear,
                    ' field 4 is zero and field 101 is empty.
                    If cmbAU001001.EditValue <> "Y" Then

                        If chkAU001003.Checked = False Then
                            If CDecVS(txtAU001004.Text) = 0 Then
                                If txtAU001101.Text = "" Then
                                    If MsgBox("Il campo 4 ammontare lordo corrisposto del quadro lavoratore autonomo è obbligatorio.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                                        Me.tabCertificazione.SelectedTabPage = Me.tabH
                                        Me.UiTabPageH.SelectedTabPage = Me.UiTabPageH1
                                        txtAU001004.Focus()
                                        ControllaDati = False
                                        Exit Function
                                    Else
                                        DatoAnomaloDettagli = True
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If

                ' Fields 5 and 7 together may not exceed field 4; a 0 in field 4 makes any amount
                ' in 5 or 7 warn.
                If CDecVS(txtAU001005.Text) + CDecVS(txtAU001007.Text) > CDecVS(txtAU001004.Text) Then
                    If MsgBox("La somma dei campi 5 e 7 non può essere maggiore al valore del campo 4 nel quadro lavoratore autonomo.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        Me.tabCertificazione.SelectedTabPage = Me.tabH
                        Me.UiTabPageH.SelectedTabPage = Me.UiTabPageH1
                        txtAU001004.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                ' Field 7 with an amount requires the field 6 combo.
                If CDecVS(txtAU001007.Text) <> 0 Then
                    ' This is the same rule that the Else branch below applies to later modules.
                    If cmbAU001006.EditValue = Nothing Then
                        If MsgBox("Campo 6 obbligatorio nel quadro lavoratore autonomo. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                            Me.tabCertificazione.SelectedTabPage = Me.tabH
                            Me.UiTabPageH.SelectedTabPage = Me.UiTabPageH1
                            cmbAU001006.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If

                ' Expected value of field 8: field 4 minus field 5 minus field 7. For example
                ' 1,000 - 200 - 300 = 500. The result can be negative when 5 and 7 exceed 4; that
                ' case has already warned just above.
                Dim DifTrà45781 As Decimal = CDecVS(txtAU001004.Text) - CDecVS(txtAU001005.Text) - CDecVS(txtAU001007.Text)
                If CDbl(udNModuliH.Text) = 1 Then

                    ' If field 8 is left at zero on the only module allowed (Maximum = 1) and the
                    ' difference is positive, the user is offered a second module instead of a
                    ' warning. Yes sets CreaModuloH2 and stores the difference in DiiferenzaH4H7
                    ' for the code that saves. No only sets the anomaly flag. Either answer lets
                    ' the save continue, and this box has no DefaultButton2, so Enter answers Yes.
                    If CDecVS(txtAU001008.Text) = 0 Then
                        If udNModuliH.Maximum = 1 Then
                            If DifTrà45781 > 0 Then
                                If MsgBox("L'ammontare lordo corrisposto (campo 4) è superiore alla somma del campo 5 più campo 7. Vuoi generare un nuovo modulo con la differenza?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Controllo") = MsgBoxResult.Yes Then
                                    CreaModuloH2 = True
                                    DiiferenzaH4H7 = DifTrà45781
                                Else
                                    DatoAnomaloDettagli = True
                                End If
                            End If
                        End If
                    Else
                        ' Once field 8 is filled it must equal the difference exactly; unlike
                        ' field 375 there is no rounding tolerance.
                        If CDecVS(txtAU001008.Text) <> DifTrà45781 Then
                            If MsgBox("Campo 8 non è uguale alla somma del campo 4 meno il campo 5 meno campo 7 del quadro lavoratore autonomo. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                                Me.tabCertificazione.SelectedTabPage = Me.tabH
                                Me.UiTabPageH.SelectedTabPage = Me.UiTabPageH1
                                txtAU001008.Focus()
                                ControllaDati = False
                                Exit Function
                            Else
                                DatoAnomaloDettagli = True
                            End If
                        End If
                    End If
                Else
                    If CDecVS(txtAU001008.Text) <> DifTrà45781 Then
                        If MsgBox("Campo 8 non è uguale alla somma del campo 4 meno il campo 5 meno campo 7 del quadro lavoratore autonomo. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                            Me.tabCertificazione.SelectedTabPage = Me.tabH
                            Me.UiTabPageH.SelectedTabPage = Me.UiTabPageH1
                            txtAU001008.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If

                ' Fields 9 and 10 together are capped by field 8.
                If CDecVS(txtAU001009.Text) + CDecVS(txtAU001010.Text) > CDecVS(txtAU001008.Text) Then
                    ' Example: field 8 = 500 with fields 9 = 300 and 10 = 250 totals 550 and
                    ' warns. The cap uses field 8 as typed, not the difference computed above.
                    If MsgBox("La somma del campo 9 più il campo 10 non può essere maggiore del campo 8 del quadro lavoratore autonomo.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        Me.tabCertificazione.SelectedTabPage = Me.tabH
                        Me.UiTabPageH.SelectedTabPage = Me.UiTabPageH1
                        txtAU001008.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                ' Field 12 must be zero unless field 1 is "N".
                If cmbAU001001.EditValue <> "N" Then
                    ' Example: field 1 = "G" with field 12 = 50 warns, while with "N" any amount
                    ' in field 12 passes this test.
                    If CDecVS(txtAU001012.Text) <> 0 Then
                        If MsgBox("Se il campo 1 assume il valore diverso da 'N' il campo 12 deve essere 0 del quadro lavoratore autonomo.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                            Me.tabCertificazione.SelectedTabPage = Me.tabH
                            Me.UiTabPageH.SelectedTabPage = Me.UiTabPageH1
                            txtAU001012.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If

                ' A second If on the same condition covers fields 13, 15 and 16, each with its own
                ' question. Up to three questions can follow one another here when several are
                ' nonzero and the user keeps answering Yes.
                If cmbAU001001.EditValue <> "N" Then
                    If CDecVS(txtAU001013.Text) <> 0 Then
                        If MsgBox("Se il campo 1 assume il valore diverso da 'N' il campo 13 deve essere 0 del quadro lavoratore autonomo.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                            Me.tabCertificazione.SelectedTabPage = Me.tabH
                            Me.UiTabPageH.SelectedTabPage = Me.UiTabPageH1
                            txtAU001013.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If

                    ' Field 15, and after it field 16, get the same treatment as field 13 within
                    ' this block.
                    If CDecVS(txtAU001015.Text) <> 0 Then
                        If MsgBox("Se il campo 1 assume il valore diverso da 'N' il campo 15 deve essere 0 del quadro lavoratore autonomo.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                            Me.tabCertificazione.SelectedTabPage = Me.tabH
                            Me.UiTabPageH.SelectedTabPage = Me.UiTabPageH1
                            txtAU001015.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If

                    If CDecVS(txtAU001016.Text) <> 0 Then
                        If MsgBox("Se il campo 1 assume il valore diverso da 'N' il campo 16 deve essere 0 del quadro lavoratore autonomo.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                            Me.tabCertificazione.SelectedTabPage = Me.tabH
                            Me.UiTabPageH.SelectedTabPage = Me.UiTabPageH1
                            txtAU001016.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If

                ' Field 14 is capped by fields 12 plus 13, and field 17 by fields 15 plus 16.
                If CDecVS(txtAU001014.Text) > CDecVS(txtAU001012.Text) + CDecVS(txtAU001013.Text) Then
                    ' Example: fields 12 and 13 of 400 and 100 cap field 14 at 500. When field 1
                    ' is not "N" and fields 12 and 13 are zero as asked above, any amount in 14
                    ' warns.
                    If MsgBox("Il campo 14 non può essere superiore alla somma del campo 12 più il campo 13 del quadro lavoratore autonomo. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        Me.tabCertificazione.SelectedTabPage = Me.tabH
                        Me.UiTabPageH.SelectedTabPage = Me.UiTabPageH1
                        txtAU001014.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                ' Field 17 mirrors the field 14 rule, using fields 15 and 16.
                If CDecVS(txtAU001017.Text) > CDecVS(txtAU001015.Text) + CDecVS(txtAU001016.Text) Then
                    If MsgBox("Il campo 17 non può essere superiore alla somma del campo 15 più il campo 16 del quadro lavoratore autonomo. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        Me.tabCertificazione.SelectedTabPage = Me.tabH
                        Me.UiTabPageH.SelectedTabPage = Me.UiTabPageH1
                        txtAU001017.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                ' Field 19 is capped by field 18.
                If CDecVS(txtAU001019.Text) > CDecVS(txtAU001018.Text) Then
                    If MsgBox("Campo 19 non può essere superiore al campo 18 del quadro lavoratore autonomo.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                        Me.tabCertificazione.SelectedTabPage = Me.tabH
                        Me.UiTabPageH.SelectedTabPage = Me.UiTabPageH1
                        txtAU001019.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

            Else
                ' Later modules get only this one rule, read from the same txtAU001007 and
                ' cmbAU001006 controls as the first module.
                If CDecVS(txtAU001007.Text) <> 0 Then
                    If cmbAU001006.EditValue = Nothing Then
                        If MsgBox("Campo 6 obbligatorio nel quadro lavoratore autonomo. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.No Then
                            Me.tabCertificazione.SelectedTabPage = Me.tabH
                            Me.UiTabPageH.SelectedTabPage = Me.UiTabPageH1
                            cmbAU001006.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If

            End If
        End If

        ' Every rental check is a hard error with no option to continue. The same block repeats
        ' for four rows on the first page (starting at fields 1, 101, 201 and 301) and one on the
        ' second page (401). A row is checked only when its first field is nonzero.
        If chkQuadroL.Checked = True Then

            ' A row counts as used when its first field converts to a nonzero amount. A zero first
            ' field skips the whole row, whatever the other fields hold.
            If CDecVS(txtLB001001.Text) <> 0 Then

                ' Whole unit and partial unit are mutually exclusive and one of them is required:
                ' neither stops the save, and so do both.
                If chkLB001002.Checked = False And chkLB001003.Checked = False Then
                    ' Unlike the fiscal-code error at the start, the message comes first and the
                    ' tab is switched after it closes. The Exit Function that follows ends the
                    ' method before any later row is looked at.
                    MsgBox("Indicare almeno uno tra i campi 2 Unità immobiliare intera e 3 Unità immobiliare parziale.", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    chkLB001002.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                ' This test comes after the neither-ticked test, so a row reaches the duration
                ' test only with exactly one of the two boxes ticked.
                If chkLB001002.Checked = True And chkLB001003.Checked = True Then
                    MsgBox("Campo 2 Unità immobiliare intera e 3 Unità immobiliare parziale sono alternativi.", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    chkLB001002.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                ' The contract length must be between 1 and 365 days. The zero test and the
                ' over-365 test are separate so each gets its own message.
                If CDecVS(txtLB001005.Text) = 0 Then
                    ' A zero duration stops here with the missing-field message, before the range
                    ' test below is reached.
                    MsgBox("Campo 5 - Durata del contratto obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001005.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                ' Example: 365 passes and 366 stops the save.
                If CDecVS(txtLB001005.Text) > 365 Then
                    MsgBox("Campo 5 - Durata del contratto non può essere superiore a 365 gg", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001005.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                ' The municipality code and the address are both required whenever the row is in
                ' use.
                If Trim(txtLB001008.Text) = "" Then
                    ' The municipality code is required only as non-blank text; its content is not
                    ' checked against any list here.
                    MsgBox("Campo 8 - Codice comune obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001008.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                ' Whitespace-only text counts as missing because of Trim, unlike the untrimmed
                ' text tests in the employee-income section.
                If Trim(txtLB001010.Text) = "" Then
                    MsgBox("Campo 10 - Indirizzo obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001010.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                ' The fee and the withholding are read from controls 19 and 20 of the row, and
                ' both must be nonzero.
                If CDecVS(txtLB001019.Text) = 0 Then
                    MsgBox("Campo 14 - Importo corrispettivo obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001019.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                ' The withholding must be nonzero as well, so a row with a fee but no withholding
                ' cannot be saved.
                If CDecVS(txtLB001020.Text) = 0 Then
                    MsgBox("Campo 15 - Ritenuta operata obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001020.Focus()
                    ControllaDati = False
                    Exit Function
                End If

            End If

            ' Second row, fields 101 to 120 on sub-page L1, with the same eight tests as the first
            ' row in the same order.
            If CDecVS(txtLB001101.Text) <> 0 Then

                If chkLB001102.Checked = False And chkLB001103.Checked = False Then
                    MsgBox("Indicare almeno uno tra i campi 102 Unità immobiliare intera e 103 Unità immobiliare parziale.", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    chkLB001102.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If chkLB001102.Checked = True And chkLB001103.Checked = True Then
                    MsgBox("Campo 102 Unità immobiliare intera e 103 Unità immobiliare parziale sono alternativi.", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    chkLB001102.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If CDecVS(txtLB001105.Text) = 0 Then
                    MsgBox("Campo 105 - Durata del contratto obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001105.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If CDecVS(txtLB001105.Text) > 365 Then
                    MsgBox("Campo 105 - Durata del contratto non può essere superiore a 365 gg", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001105.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If Trim(txtLB001108.Text) = "" Then
                    MsgBox("Campo 108 - Codice comune obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001108.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If Trim(txtLB001110.Text) = "" Then
                    MsgBox("Campo 110 - Indirizzo obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001110.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If CDecVS(txtLB001119.Text) = 0 Then
                    MsgBox("Campo 114 - Importo corrispettivo obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001119.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If CDecVS(txtLB001120.Text) = 0 Then
                    MsgBox("Campo 115 - Ritenuta operata obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001120.Focus()
                    ControllaDati = False
                    Exit Function
                End If

            End If


            ' Third row, fields 201 to 220, still on sub-page L1. It is checked only after the
            ' first two rows pass, and whether or not they are in use.
            If CDecVS(txtLB001201.Text) <> 0 Then

                If chkLB001202.Checked = False And chkLB001203.Checked = False Then
                    MsgBox("Indicare almeno uno tra i campi 202 Unità immobiliare intera e 203 Unità immobiliare parziale.", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    chkLB001202.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If chkLB001202.Checked = True And chkLB001203.Checked = True Then
                    MsgBox("Campo 202 Unità immobiliare intera e 203 Unità immobiliare parziale sono alternativi.", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    chkLB001202.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If CDecVS(txtLB001205.Text) = 0 Then
                    MsgBox("Campo 205 - Durata del contratto obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001205.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If CDecVS(txtLB001205.Text) > 365 Then
                    MsgBox("Campo 205 - Durata del contratto non può essere superiore a 365 gg", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001205.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If Trim(txtLB001208.Text) = "" Then
                    MsgBox("Campo 208 - Codice comune obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001208.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If Trim(txtLB001210.Text) = "" Then
                    MsgBox("Campo 210 - Indirizzo obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001210.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If CDecVS(txtLB001219.Text) = 0 Then
                    MsgBox("Campo 214 - Importo corrispettivo obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001219.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If CDecVS(txtLB001220.Text) = 0 Then
                    MsgBox("Campo 215 - Ritenuta operata obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001220.Focus()
                    ControllaDati = False
                    Exit Function
                End If

            End If

            ' Fourth row, fields 301 to 320, the last row on sub-page L1.
            If CDecVS(txtLB001301.Text) <> 0 Then

                If chkLB001302.Checked = False And chkLB001303.Checked = False Then
                    MsgBox("Indicare almeno uno tra i campi 302 Unità immobiliare intera e 303 Unità immobiliare parziale.", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    chkLB001302.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If chkLB001302.Checked = True And chkLB001303.Checked = True Then
                    MsgBox("Campo 302 Unità immobiliare intera e 303 Unità immobiliare parziale sono alternativi.", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    chkLB001302.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If CDecVS(txtLB001305.Text) = 0 Then
                    MsgBox("Campo 305 - Durata del contratto obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001305.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If CDecVS(txtLB001305.Text) > 365 Then
                    MsgBox("Campo 305 - Durata del contratto non può essere superiore a 365 gg", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001305.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If Trim(txtLB001308.Text) = "" Then
                    MsgBox("Campo 308 - Codice comune obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001308.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If Trim(txtLB001310.Text) = "" Then
                    MsgBox("Campo 310 - Indirizzo obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001310.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If CDecVS(txtLB001319.Text) = 0 Then
                    MsgBox("Campo 314 - Importo corrispettivo obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001319.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If CDecVS(txtLB001320.Text) = 0 Then
                    MsgBox("Campo 315 - Ritenuta operata obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001320.Focus()
                    ControllaDati = False
                    Exit Function
                End If

            End If

            ' The fifth row, fields 401 to 420, is on sub-page L2, so every stop in this block
            ' switches to UiTabPageL2 instead of L1.
            If CDecVS(txtLB001401.Text) <> 0 Then

                If chkLB001402.Checked = False And chkLB001403.Checked = False Then
                    MsgBox("Indicare almeno uno tra i campi 402 Unità immobiliare intera e 403 Unità immobiliare parziale.", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL2
                    chkLB001402.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If chkLB001402.Checked = True And chkLB001403.Checked = True Then
                    MsgBox("Campo 402 Unità immobiliare intera e 403 Unità immobiliare parziale sono alternativi.", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL2
                    chkLB001402.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                ' The duration limits for this row are the same as for the others, 1 to 365.
                If CDecVS(txtLB001405.Text) = 0 Then
                    MsgBox("Campo 405 - Durata del contratto obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL2
                    txtLB001405.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If CDecVS(txtLB001405.Text) > 365 Then
                    MsgBox("Campo 405 - Durata del contratto non può essere superiore a 365 gg", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL2
                    txtLB001405.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If Trim(txtLB001408.Text) = "" Then
                    MsgBox("Campo 408 - Codice comune obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL2
                    txtLB001408.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If Trim(txtLB001410.Text) = "" Then
                    MsgBox("Campo 410 - Indirizzo obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL2
                    txtLB001410.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If CDecVS(txtLB001419.Text) = 0 Then
                    MsgBox("Campo 414 - Importo corrispettivo obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL2
                    txtLB001419.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If CDecVS(txtLB001420.Text) = 0 Then
                    MsgBox("Campo 415 - Ritenuta operata obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL2
                    txtLB001420.Focus()
                    ControllaDati = False
                    Exit Function
                End If

            End If

        End If

        ' Keeps the normal path from falling into the error handler. ControllaDati is still True
        ' here, because every path that stops the save exits earlier with False.
        Exit Function

' Runtime error handler. Unless GestioneERRORE returns "N", Resume Next carries on with the
' statement after the one that failed. The remaining checks then still run and the function can
' still return True. When it returns "N", the End statement ends the whole application, not just
' this check.
Errore:
        ' Reset the cursor and re-enable the form before any error dialog, so a failure here does
        ' not leave the form busy or locked.
        System.Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default
        Enabled = True
        ' Every False assignment above is followed at once by Exit Function, so when Resume Next
        ' is taken ControllaDati still holds True. After an error the method ends either with a
        ' later check stopping the save or with True.
        If GestioneERRORE(Err.Number, Err.Description, Text & " ControllaDati", False) <> "N" Then Resume Next
        End
    End Function

End Class
