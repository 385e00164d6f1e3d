' Partial form logic that loads one record from the shared Dato array into the editor controls,
' keeps the province and municipality-code fields in step with the municipality names, and hands
' the saved record back to frmModello. Rigo must run first: it stores the flags and progressive
' number that cmdOk_ItemClick later passes to frmModello.AggiungiRiga. The G, H and L flags decide
' which tab pages and buttons are enabled. The KeyPress and LostFocus handlers work as a pair:
' typing a name clears the derived fields, and leaving the box fills in whichever of them are
' still empty.
Partial Public Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Set only by Rigo from its arguments. In edit mode they drive the matching check boxes and
    ''' the module spinners.
    ''' </summary>
    Dim QuadroH As Boolean
    Dim QuadroG As Boolean
    Dim QuadroL As Boolean
    ''' <summary>
    ''' Kept from Rigo so that cmdOk_ItemClick can identify the same row when it calls
    ''' frmModello.AggiungiRiga.
    ''' </summary>
    Dim ProgressivoCU As Long

    ''' <summary>
    ''' The Dato indices are not in field order: for example, the 2023 merger field comes from
    ''' Dato(34) and the 2024 one from Dato(33). The send-type, protocol and confirmation fields are
    ''' read from Dato in both branches, so Dato must hold values for those slots even for a new
    ''' record.
    ''' </summary>
    Public Sub Rigo(ByVal bModifica As Boolean, ByVal bQuadroH As Boolean, ByVal bQuadroG As Boolean, ByVal bQuadroL As Boolean, ByVal bProgressivo As Long, ByVal bTipoModello As String)
        ' On an error, the cursor is reset and GestioneERRORE is called. Any answer other than "N"
        ' resumes at the statement after the failing one; "N" leaves the sub.
        On Error GoTo errror
        Cursor.Current = Cursors.WaitCursor
        Modifica = bModifica
        QuadroH = bQuadroH
        QuadroG = bQuadroG
        QuadroL = bQuadroL
        ProgressivoCU = bProgressivo
        TipoModello = bTipoModello

        RiempiCombo()
        If Modifica = True Then
            txtCF.Text = Dato(1)
            txtCOGNOME.Text = Dato(2)
            txtNOME.Text = Dato(3)
            cmbSESSO.EditValue = Dato(4)
            txtDATANASCITA.Text = Dato(5)
            txtCOMUNENASCITA.Text = Dato(6)
            txtPRNASCITA.Text = Dato(7)
            cmbCATECORIEPARTICOLARI.EditValue = Dato(8)
            cmbEVENTIECCEZ.EditValue = Dato(9)
            cmbCASIDIESCLUSIONE.EditValue = Dato(10)
            txtCOMUNE2023.Text = Dato(11)
            txtPR2023.Text = Dato(12)
            txtCODICECOMUNE2023.Text = Dato(13)
            txtFUSIONECOMUNI2023.Text = Dato(34)
            txtCOMUNE2024.Text = Dato(14)
            txtPR2024.Text = Dato(15)
            txtCODICECOMUNE2024.Text = Dato(16)
            txtFUSIONECOMUNI2024.Text = Dato(33)

            txtRCF.Text = Dato(17)
            txtECF.Text = Dato(18)
            txtELOCALITA.Text = Dato(19)
            txtEINDIRIZZO.Text = Dato(20)
            cmbECODICESTATO.EditValue = Dato(21)
            ' Dato(32) and Dato(38) are assigned straight to Checked, so they must convert to
            ' Boolean.
            chkENORESSHUMAKER.Checked = Dato(32)
            chkQuadroG.Checked = QuadroG
            chkQuadroH.Checked = QuadroH
            chkQuadroL.Checked = QuadroL
            txtORDINEINTERNO.Text = Dato(25)

            If QuadroG = True Then
                ' A stored module count below 1 is raised to 1. For example, Dato(26) = 0 makes
                ' the spinner's Maximum and Value both 1, so one G module is always shown.
                If Dato(26) < 1 Then
                    Dato(26) = 1
                End If
                ' Maximum is set before Value so the new value is not above the old upper bound.
                udNModuliG.Maximum = Dato(26)
                udNModuliG.Value = Dato(26)
                ' The handler is called directly with Nothing arguments, so it runs even when
                ' assigning Value did not change the value.
                udNModuliG_ValueChanged(Nothing, Nothing)
            End If

            If QuadroH = True Then
                If Dato(27) < 1 Then
                    Dato(27) = 1
                End If
                udNModuliH.Maximum = Dato(27)
                udNModuliH.Value = Dato(27)
                udNModuliH_ValueChanged(Nothing, Nothing)
            End If

            If QuadroL = True Then
                If Dato(36) < 1 Then
                    Dato(36) = 1
                End If
                udNModuliL.Maximum = Dato(36)
                udNModuliL.Value = Dato(36)
                udNModuliL_ValueChanged(Nothing, Nothing)
            End If

            ' With TipoModello "0" the send-type group is hidden. Otherwise a Dato(28) value other
            ' than "1" or "2" leaves both option buttons as they were.
            If TipoModello = "0" Then
                grpTIPOINVIO.Visible = False
            Else
                grpTIPOINVIO.Visible = True
                If Dato(28) = "1" Then
                    optTipoInvio_1.Checked = True
                    optTipoInvio_2.Checked = False
                Else
                    If Dato(28) = "2" Then
                        optTipoInvio_2.Checked = True
                        optTipoInvio_1.Checked = False
                    End If
                End If
            End If
            txtPROTOCOLLO_SOST_ANN.Text = Dato(29)
            txtPROTOCOLLO.Text = Dato(30)

            chkFLAGCONFERMA.Checked = Dato(38)

        Else
            If TipoModello = "0" Then
                grpTIPOINVIO.Visible = False
            Else
                grpTIPOINVIO.Visible = True
                If Dato(28) = "1" Then
                    optTipoInvio_1.Checked = True
                    optTipoInvio_2.Checked = False
                Else
                    If Dato(28) = "2" Then
                        optTipoInvio_2.Checked = True
                        optTipoInvio_1.Checked = False
                    End If
                End If
            End If
            txtPROTOCOLLO_SOST_ANN.Text = Dato(29)
            txtPROTOCOLLO.Text = Dato(30)

            chkFLAGCONFERMA.Checked = Dato(38)

        End If
        ' In new-record mode the check boxes are not set by Rigo, so the tabs and buttons follow
        ' whatever state the boxes already have.
        tabG.PageEnabled = chkQuadroG.Checked
        tabH.PageEnabled = chkQuadroH.Checked
        tabL.PageEnabled = chkQuadroL.Checked
        cmdQuadroG.Enabled = chkQuadroG.Checked
        cmdQuadroH.Enabled = chkQuadroH.Checked
        cmdQuadroL.Enabled = chkQuadroL.Checked
        Cursor.Current = Cursors.Default
        Exit Sub
errror:
        Cursor.Current = Cursors.Default
        If GestioneERRORE(Err.Number, Err.Description, "Rigo", False) <> "N" Then
            Resume Next
        End If
    End Sub
    Private Sub cmdOk_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdOk.ItemClick
        ' Cleared before ControllaDati, which is the only shown code path that can set it to True
        ' before it is tested.
        CreaModuloH2 = False
        If ControllaDati() = True Then
            ' When another H module is requested, the current data is saved and the record is
            ' switched to edit mode. The spinner is then extended by one and moved to the new last
            ' module. For example, with Maximum 2 it becomes 3 and is set to 3. The new module is
            ' prefilled with fixed defaults and with DiiferenzaH4H7 formatted to two decimals.
            If CreaModuloH2 = True Then
                Salva()
                SalvaH()
                Modifica = True
                udNModuliH.Maximum = udNModuliH.Maximum + 1
                udNModuliH.Value = udNModuliH.Maximum
                cmbAU001001.EditValue = ""
                txtAU001004.Text = "0"
                cmbAU001006.EditValue = "23"
                txtAU001007.Text = FormatNumber(DiiferenzaH4H7, 2)
            End If
            ' Runs in both cases, so with a new H module the prefilled defaults are saved too
            ' before the row is sent back to frmModello.
            Salva()
            frmModello.AggiungiRiga(Modifica, NModuloQH, NModuloQG, NModuloQL, False, ProgressivoCU)
            Me.Close()
            ' Dispose follows Close, so the form instance must not be used again after a
            ' successful OK.
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Any key pressed in a municipality box clears its derived province, and for 2023 and 2024
    ''' also the code, so that LostFocus will recompute them from the new name.
    ''' </summary>
    Private Sub txtComune_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCOMUNE2024.KeyPress, txtCOMUNE2023.KeyPress, txtCOMUNENASCITA.KeyPress
        On Error GoTo errror
        Dim oControl As DevExpress.XtraEditors.TextEdit = DirectCast(sender, DevExpress.XtraEditors.TextEdit)
        ' sender is typed Object, so Name is resolved through late binding.
        Select Case sender.Name
            Case "txtCOMUNENASCITA"
                txtPRNASCITA.Text = ""
            Case "txtCOMUNE2023"
                txtPR2023.Text = ""
                txtCODICECOMUNE2023.Text = ""
            Case "txtCOMUNE2024"
                txtPR2024.Text = ""
                txtCODICECOMUNE2024.Text = ""
        End Select
        Exit Sub
errror:
        Cursor.Current = Cursors.Default
        If GestioneERRORE(Err.Number, Err.Description, "txtComune_KeyPress", False) <> "N" Then
            Resume Next
        End If
    End Sub
    ''' <summary>
    ''' A derived field is filled only when it is empty, so a manual entry survives. The txtLB boxes
    ''' follow the pattern x06 for the name, x07 for the province and x08 for the code. They have no
    ''' KeyPress clearing, so changing their name does not refresh a province or code that is
    ''' already filled.
    ''' </summary>
    Private Sub txtComune_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCOMUNE2024.LostFocus, txtCOMUNE2023.LostFocus, txtCOMUNENASCITA.LostFocus, txtLB001006.LostFocus, txtLB001106.LostFocus, txtLB001206.LostFocus, txtLB001306.LostFocus, txtLB001406.LostFocus
        On Error GoTo errror
        Dim oControl As DevExpress.XtraEditors.TextEdit = DirectCast(sender, DevExpress.XtraEditors.TextEdit)
        Select Case sender.Name
            Case "txtCOMUNENASCITA"
                ' The birth municipality has no code field, so only its province is derived.
                If Trim(txtPRNASCITA.Text) = "" Then
                    txtPRNASCITA.Text = ProvinciaDaComune(oControl.Text)
                End If
            Case "txtCOMUNE2023"
                If Trim(txtPR2023.Text) = "" Then
                    txtPR2023.Text = ProvinciaDaComune(txtCOMUNE2023.Text)
                End If
                If Trim(txtCODICECOMUNE2023.Text) = "" Then
                    txtCODICECOMUNE2023.Text = CodiceComuneDaComune(txtCOMUNE2023.Text)
                End If
            Case "txtCOMUNE2024"
                If Trim(txtPR2024.Text) = "" Then
                    txtPR2024.Text = ProvinciaDaComune(txtCOMUNE2024.Text)
                End If
                If Trim(txtCODICECOMUNE2024.Text) = "" Then
                    txtCODICECOMUNE2024.Text = CodiceComuneDaComune(txtCOMUNE2024.Text)
                End If
            Case "txtLB001006"
                If Trim(txtLB001007.Text) = "" Then
                    txtLB001007.Text = ProvinciaDaComune(txtLB001006.Text)
                End If
                If Trim(txtLB001008.Text) = "" Then
                    txtLB001008.Text = CodiceComuneDaComune(txtLB001006.Text)
                End If
            Case "txtLB001106"
                If Trim(txtLB001107.Text) = "" Then
                    txtLB001107.Text = ProvinciaDaComune(txtLB001106.Text)
                End If
                If Trim(txtLB001108.Text) = "" Then
                    txtLB001108.Text = CodiceComuneDaComune(txtLB001106.Text)
                End If
            Case "txtLB001206"
                If Trim(txtLB001207.Text) = "" Then
                    txtLB001207.Text = ProvinciaDaComune(txtLB001206.Text)
                End If
                If Trim(txtLB001208.Text) = "" Then
                    txtLB001208.Text = CodiceComuneDaComune(txtLB001206.Text)
                End If
            Case "txtLB001306"
                If Trim(txtLB001307.Text) = "" Then
                    txtLB001307.Text = ProvinciaDaComune(txtLB001306.Text)
                End If
                If Trim(txtLB001308.Text) = "" Then
                    txtLB001308.Text = CodiceComuneDaComune(txtLB001306.Text)
                End If
            Case "txtLB001406"
                If Trim(txtLB001407.Text) = "" Then
                    txtLB001407.Text = ProvinciaDaComune(txtLB001406.Text)
                End If
                If Trim(txtLB001408.Text) = "" Then
                    txtLB001408.Text = CodiceComuneDaComune(txtLB001406.Text)
                End If
        End Select

        Exit Sub
errror:
        Cursor.Current = Cursors.Default
        If GestioneERRORE(Err.Number, Err.Description, "txtComune_LostFocus", False) <> "N" Then
            Resume Next
        End If
    End Sub
End Class
