Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.GroupControl5.Location = New System.Drawing.Point(3, 253)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(653, 62)
        Me.GroupControl5.TabIndex = 1
        Me.GroupControl5.Text = "DATI RELATIVI AL RAPPRESENTANTE"
        '
        'txtRCF
        '
        Me.txtRCF.Location = New System.Drawing.Point(8, 39)
        Me.txtRCF.Name = "txtRCF"
        Me.txtRCF.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRCF.Properties.MaxLength = 16
        Me.txtRCF.Size = New System.Drawing.Size(160, 20)
        Me.txtRCF.TabIndex = 1
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(8, 23)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(96, 13)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "30 - Codice Fiscale"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.chkFLAGCONFERMA)
        Me.GroupControl4.Controls.Add(Me.Label265)
        Me.GroupControl4.Controls.Add(Me.cmdQuadroL)
        Me.GroupControl4.Controls.Add(Me.cmdQuadroH)
        Me.GroupControl4.Controls.Add(Me.cmdQuadroG)
        Me.GroupControl4.Controls.Add(Me.chkQuadroL)
        Me.GroupControl4.Controls.Add(Me.chkQuadroH)
        Me.GroupControl4.Controls.Add(Me.chkQuadroG)
        Me.GroupControl4.Controls.Add(Me.txtORDINEINTERNO)
        Me.GroupControl4.Location = New System.Drawing.Point(3, 462)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(872, 119)
        Me.GroupControl4.TabIndex = 4
        Me.GroupControl4.Text = "QUADRI COMPILATI"
        '
        'chkFLAGCONFERMA
        '
        Me.chkFLAGCONFERMA.Location = New System.Drawing.Point(582, 96)
        Me.chkFLAGCONFERMA.Name = "chkFLAGCONFERMA"
        Me.chkFLAGCONFERMA.Properties.Caption = "Flag Conf. Singola Cert. per i contr. di rispond."
        Me.chkFLAGCONFERMA.Size = New System.Drawing.Size(285, 20)
        Me.chkFLAGCONFERMA.TabIndex = 8
        '
        'Label265
        '
        Me.Label265.Location = New System.Drawing.Point(579, 23)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(290, 31)
        Me.Label265.TabIndex = 6
        Me.Label265.Text = "Raggruppamento (campo facoltativo ad uso interno utilizzabile per l'ordinamento d" &
    "ella stampa dei percipienti)"
        '
        'cmdQuadroL
        '
        Me.cmdQuadroL.Location = New System.Drawing.Point(295, 90)
        Me.cmdQuadroL.Name = "cmdQuadroL"
        Me.cmdQuadroL.Size = New System.Drawing.Size(270, 26)
        Me.cmdQuadroL.TabIndex = 5
        Me.cmdQuadroL.Text = "Vai al quadro Certif. Redd. - Locaz. Brevi >>"
        '
        'cmdQuadroH
        '
        Me.cmdQuadroH.Location = New System.Drawing.Point(295, 58)
        Me.cmdQuadroH.Name = "cmdQuadroH"
        Me.cmdQuadroH.Size = New System.Drawing.Size(270, 26)
        Me.cmdQuadroH.TabIndex = 3
        Me.cmdQuadroH.Text = "Vai al quadro Lav. Aut. Provv. e Redd. Div. >>"
        '
        'cmdQuadroG
        '
        Me.cmdQuadroG.Location = New System.Drawing.Point(295, 26)
        Me.cmdQuadroG.Name = "cmdQuadroG"
        Me.cmdQuadroG.Size = New System.Drawing.Size(270, 26)
        Me.cmdQuadroG.TabIndex = 1
        Me.cmdQuadroG.Text = "Vai al quadro Lav.Dip. e Ass. >>"
        '
        'chkQuadroL
        '
        Me.chkQuadroL.Location = New System.Drawing.Point(5, 93)
        Me.chkQuadroL.Name = "chkQuadroL"
        Me.chkQuadroL.Properties.Caption = "Certificazione Redditi - Locazioni Brevi"
        Me.chkQuadroL.Size = New System.Drawing.Size(284, 20)
        Me.chkQuadroL.TabIndex = 4
        '
        'chkQuadroH
        '
        Me.chkQuadroH.Location = New System.Drawing.Point(5, 61)
        Me.chkQuadroH.Name = "chkQuadroH"
        Me.chkQuadroH.Properties.Caption = "Lavoro Autonomo Provvigioni e Redditi Diversi"
        Me.chkQuadroH.Size = New System.Drawing.Size(281, 20)
        Me.chkQuadroH.TabIndex = 2
        '
        'chkQuadroG
        '
        Me.chkQuadroG.Location = New System.Drawing.Point(5, 29)
        Me.chkQuadroG.Name = "chkQuadroG"
        Me.chkQuadroG.Properties.Caption = "Lavoro Dipendente, Assimilati ed Assistenza Fiscale"
        Me.chkQuadroG.Size = New System.Drawing.Size(284, 20)
        Me.chkQuadroG.TabIndex = 0
        '
        'txtORDINEINTERNO
        '
        Me.txtORDINEINTERNO.Location = New System.Drawing.Point(582, 58)
        Me.txtORDINEINTERNO.Name = "txtORDINEINTERNO"
        Me.txtORDINEINTERNO.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtORDINEINTERNO.Properties.MaxLength = 100
        Me.txtORDINEINTERNO.Size = New System.Drawing.Size(285, 37)
        Me.txtORDINEINTERNO.TabIndex = 7
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.txtSTATOESTERO)
        Me.GroupControl1.Controls.Add(Me.Label63)
        Me.GroupControl1.Controls.Add(Me.GroupControl3)
        Me.GroupControl1.Controls.Add(Me.GroupControl2)
        Me.GroupControl1.Controls.Add(Me.cmbCASIDIESCLUSIONE)
        Me.GroupControl1.Controls.Add(Me.cmbEVENTIECCEZ)
        Me.GroupControl1.Controls.Add(Me.cmbCATECORIEPARTICOLARI)
        Me.GroupControl1.Controls.Add(Me.txtPRNASCITA)
        Me.GroupControl1.Controls.Add(Me.txtCOMUNENASCITA)
        Me.GroupControl1.Controls.Add(Me.cmbSESSO)
        Me.GroupControl1.Controls.Add(Me.txtDATANASCITA)
        Me.GroupControl1.Controls.Add(Me.txtNOME)
        Me.GroupControl1.Controls.Add(Me.txtCOGNOME)
        Me.GroupControl1.Controls.Add(Me.txtCF)
        Me.GroupControl1.Controls.Add(Me.Label258)
        Me.GroupControl1.Controls.Add(Me.Label7)
        Me.GroupControl1.Controls.Add(Me.Label6)
        Me.GroupControl1.Controls.Add(Me.Label5)
        Me.GroupControl1.Controls.Add(Me.Label4)
        Me.GroupControl1.Controls.Add(Me.Label3)
        Me.GroupControl1.Controls.Add(Me.Label2)
        Me.GroupControl1.Controls.Add(Me.Label1)
        Me.GroupControl1.Controls.Add(Me.Label12)
        Me.GroupControl1.Controls.Add(Me.Label9)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(872, 249)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "DATI RELATIVI AL DIPENDENTE, PENSIONATO O ALTRO PERCETTORE DELLE SOMME"
        '
        'txtSTATOESTERO
        '
        Me.txtSTATOESTERO.Location = New System.Drawing.Point(795, 78)
        Me.txtSTATOESTERO.Name = "txtSTATOESTERO"
        Me.txtSTATOESTERO.Properties.Appearance.Options.UseTextOptions = True
        Me.txtSTATOESTERO.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtSTATOESTERO.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSTATOESTERO.Properties.MaxLength = 3
        Me.txtSTATOESTERO.Size = New System.Drawing.Size(35, 20)
        Me.txtSTATOESTERO.TabIndex = 22
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(778, 62)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(89, 13)
        Me.Label63.TabIndex = 21
        Me.Label63.Text = "11 - Stato estero"
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.txtFUSIONECOMUNI2024)
        Me.GroupControl3.Controls.Add(Me.txtCODICECOMUNE2024)
        Me.GroupControl3.Controls.Add(Me.txtPR2024)
        Me.GroupControl3.Controls.Add(Me.txtCOMUNE2024)
        Me.GroupControl3.Controls.Add(Me.Label651)
        Me.GroupControl3.Controls.Add(Me.Label13)
        Me.GroupControl3.Controls.Add(Me.Label15)
        Me.GroupControl3.Controls.Add(Me.Label16)
        Me.GroupControl3.Location = New System.Drawing.Point(11, 169)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(856, 64)
        Me.GroupControl3.TabIndex = 0
        Me.GroupControl3.Text = "DOMICILIO FISCALE ALL’ 1/1/2024"
        '
        'txtFUSIONECOMUNI2024
        '
        Me.txtFUSIONECOMUNI2024.Location = New System.Drawing.Point(571, 41)
        Me.txtFUSIONECOMUNI2024.Name = "txtFUSIONECOMUNI2024"
        Me.txtFUSIONECOMUNI2024.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFUSIONECOMUNI2024.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtFUSIONECOMUNI2024.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFUSIONECOMUNI2024.Properties.MaxLength = 4
        Me.txtFUSIONECOMUNI2024.Size = New System.Drawing.Size(55, 20)
        Me.txtFUSIONECOMUNI2024.TabIndex = 7
        '
        'txtCODICECOMUNE2024
        '
        Me.txtCODICECOMUNE2024.Location = New System.Drawing.Point(462, 41)
        Me.txtCODICECOMUNE2024.Name = "txtCODICECOMUNE2024"
        Me.txtCODICECOMUNE2024.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCODICECOMUNE2024.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtCODICECOMUNE2024.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCODICECOMUNE2024.Properties.MaxLength = 4
        Me.txtCODICECOMUNE2024.Size = New System.Drawing.Size(55, 20)
        Me.txtCODICECOMUNE2024.TabIndex = 5
        '
        'txtPR2024
        '
        Me.txtPR2024.Location = New System.Drawing.Point(377, 40)
        Me.txtPR2024.Name = "txtPR2024"
        Me.txtPR2024.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPR2024.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtPR2024.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPR2024.Properties.MaxLength = 2
        Me.txtPR2024.Size = New System.Drawing.Size(35, 20)
        Me.txtPR2024.TabIndex = 3
        '
        'txtCOMUNE2024
        '
        Me.txtCOMUNE2024.Location = New System.Drawing.Point(8, 40)
        Me.txtCOMUNE2024.Name = "txtCOMUNE2024"
        Me.txtCOMUNE2024.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCOMUNE2024.Properties.MaxLength = 35
        Me.txtCOMUNE2024.Size = New System.Drawing.Size(350, 20)
        Me.txtCOMUNE2024.TabIndex = 1
        '
        'Label651
        '
        Me.Label651.AutoSize = True
        Me.Label651.Location = New System.Drawing.Point(549, 23)
        Me.Label651.Name = "Label651"
        Me.Label651.Size = New System.Drawing.Size(104, 13)
        Me.Label651.TabIndex = 6
        Me.Label651.Text = "27 - Fusione Comuni"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(440, 23)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(103, 13)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "26 - Codice Comune"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(361, 23)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 13)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "25 - Provincia"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(5, 23)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(68, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "24 - Comune"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.txtFUSIONECOMUNI2023)
        Me.GroupControl2.Controls.Add(Me.txtCODICECOMUNE2023)
        Me.GroupControl2.Controls.Add(Me.txtPR2023)
        Me.GroupControl2.Controls.Add(Me.txtCOMUNE2023)
        Me.GroupControl2.Controls.Add(Me.Label54)
        Me.GroupControl2.Controls.Add(Me.Label11)
        Me.GroupControl2.Controls.Add(Me.Label8)
        Me.GroupControl2.Controls.Add(Me.Label10)
        Me.GroupControl2.Location = New System.Drawing.Point(11, 101)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(856, 63)
        Me.GroupControl2.TabIndex = 23
        Me.GroupControl2.Text = "DOMICILIO FISCALE ALL’ 1/1/2023"
        '
        'txtFUSIONECOMUNI2023
        '
        Me.txtFUSIONECOMUNI2023.Location = New System.Drawing.Point(571, 40)
        Me.txtFUSIONECOMUNI2023.Name = "txtFUSIONECOMUNI2023"
        Me.txtFUSIONECOMUNI2023.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFUSIONECOMUNI2023.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtFUSIONECOMUNI2023.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFUSIONECOMUNI2023.Properties.MaxLength = 4
        Me.txtFUSIONECOMUNI2023.Size = New System.Drawing.Size(55, 20)
        Me.txtFUSIONECOMUNI2023.TabIndex = 7
        '
        'txtCODICECOMUNE2023
        '
        Me.txtCODICECOMUNE2023.Location = New System.Drawing.Point(462, 40)
        Me.txtCODICECOMUNE2023.Name = "txtCODICECOMUNE2023"
        Me.txtCODICECOMUNE2023.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCODICECOMUNE2023.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtCODICECOMUNE2023.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCODICECOMUNE2023.Properties.MaxLength = 4
        Me.txtCODICECOMUNE2023.Size = New System.Drawing.Size(55, 20)
        Me.txtCODICECOMUNE2023.TabIndex = 5
        '
        'txtPR2023
        '
        Me.txtPR2023.Location = New System.Drawing.Point(377, 39)
        Me.txtPR2023.Name = "txtPR2023"
        Me.txtPR2023.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPR2023.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtPR2023.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPR2023.Properties.MaxLength = 2
        Me.txtPR2023.Size = New System.Drawing.Size(35, 20)
        Me.txtPR2023.TabIndex = 3
        '
        'txtCOMUNE2023
        '
        Me.txtCOMUNE2023.Location = New System.Drawing.Point(8, 39)
        Me.txtCOMUNE2023.Name = "txtCOMUNE2023"
        Me.txtCOMUNE2023.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCOMUNE2023.Properties.MaxLength = 35
        Me.txtCOMUNE2023.Size = New System.Drawing.Size(350, 20)
        Me.txtCOMUNE2023.TabIndex = 1
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(549, 23)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(104, 13)
        Me.Label54.TabIndex = 6
        Me.Label54.Text = "23 - Fusione Comuni"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(440, 23)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(103, 13)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "22 - Codice Comune"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(361, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "21 - Provincia"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(5, 23)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "20 - Comune"
        '
        'cmbCASIDIESCLUSIONE
        '
        Me.cmbCASIDIESCLUSIONE.Location = New System.Drawing.Point(699, 78)
        Me.cmbCASIDIESCLUSIONE.Name = "cmbCASIDIESCLUSIONE"
        Me.cmbCASIDIESCLUSIONE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCASIDIESCLUSIONE.Size = New System.Drawing.Size(67, 20)
        Me.cmbCASIDIESCLUSIONE.TabIndex = 20
        '
        'cmbEVENTIECCEZ
        '
        Me.cmbEVENTIECCEZ.Location = New System.Drawing.Point(613, 78)
        Me.cmbEVENTIECCEZ.Name = "cmbEVENTIECCEZ"
        Me.cmbEVENTIECCEZ.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbEVENTIECCEZ.Size = New System.Drawing.Size(67, 20)
        Me.cmbEVENTIECCEZ.TabIndex = 18
        '
        'cmbCATECORIEPARTICOLARI
        '
        Me.cmbCATECORIEPARTICOLARI.Location = New System.Drawing.Point(473, 78)
        Me.cmbCATECORIEPARTICOLARI.Name = "cmbCATECORIEPARTICOLARI"
        Me.cmbCATECORIEPARTICOLARI.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCATECORIEPARTICOLARI.Size = New System.Drawing.Size(117, 20)
        Me.cmbCATECORIEPARTICOLARI.TabIndex = 16
        '
        'txtPRNASCITA
        '
        Me.txtPRNASCITA.Location = New System.Drawing.Point(411, 78)
        Me.txtPRNASCITA.Name = "txtPRNASCITA"
        Me.txtPRNASCITA.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPRNASCITA.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtPRNASCITA.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPRNASCITA.Properties.MaxLength = 2
        Me.txtPRNASCITA.Size = New System.Drawing.Size(35, 20)
        Me.txtPRNASCITA.TabIndex = 14
        '
        'txtCOMUNENASCITA
        '
        Me.txtCOMUNENASCITA.Location = New System.Drawing.Point(202, 78)
        Me.txtCOMUNENASCITA.Name = "txtCOMUNENASCITA"
        Me.txtCOMUNENASCITA.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCOMUNENASCITA.Properties.MaxLength = 35
        Me.txtCOMUNENASCITA.Size = New System.Drawing.Size(189, 20)
        Me.txtCOMUNENASCITA.TabIndex = 12
        '
        'cmbSESSO
        '
        Me.cmbSESSO.Location = New System.Drawing.Point(22, 78)
        Me.cmbSESSO.Name = "cmbSESSO"
        Me.cmbSESSO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSESSO.Size = New System.Drawing.Size(57, 20)
        Me.cmbSESSO.TabIndex = 8
        '
        'txtDATANASCITA
        '
        Me.txtDATANASCITA.EditValue = ""
        Me.txtDATANASCITA.Location = New System.Drawing.Point(104, 78)
        Me.txtDATANASCITA.Name = "txtDATANASCITA"
        Me.txtDATANASCITA.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDATANASCITA.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDATANASCITA.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        Me.txtDATANASCITA.Properties.MaskSettings.Set("mask", "00/00/0000")
        Me.txtDATANASCITA.Properties.MaxLength = 10
        Me.txtDATANASCITA.Size = New System.Drawing.Size(92, 20)
        Me.txtDATANASCITA.TabIndex = 10
        '
        'txtNOME
        '
        Me.txtNOME.Location = New System.Drawing.Point(420, 39)
        Me.txtNOME.Name = "txtNOME"
        Me.txtNOME.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNOME.Properties.MaxLength = 20
        Me.txtNOME.Size = New System.Drawing.Size(200, 20)
        Me.txtNOME.TabIndex = 5
        '
        'txtCOGNOME
        '
        Me.txtCOGNOME.Location = New System.Drawing.Point(174, 39)
        Me.txtCOGNOME.Name = "txtCOGNOME"
        Me.txtCOGNOME.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCOGNOME.Properties.MaxLength = 24
        Me.txtCOGNOME.Size = New System.Drawing.Size(240, 20)
        Me.txtCOGNOME.TabIndex = 3
        '
        'txtCF
        '
        Me.txtCF.Location = New System.Drawing.Point(8, 39)
        Me.txtCF.Name = "txtCF"
        Me.txtCF.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCF.Properties.MaxLength = 16
        Me.txtCF.Size = New System.Drawing.Size(160, 20)
        Me.txtCF.TabIndex = 1
        '
        'Label258
        '
        Me.Label258.Location = New System.Drawing.Point(696, 34)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(85, 41)
        Me.Label258.TabIndex = 19
        Me.Label258.Text = "10 - Casi di esclusione dalla precompilata"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(588, 62)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(107, 13)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "9 - Eventi eccezionali"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(470, 62)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 13)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "8 - Categorie particolari"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(394, 62)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "7 - Prov. nasc."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(204, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(190, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "6 - Comune (o Stato estero) di nascita"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(101, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "5 - Data di nascita"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "4 - Sesso (M o F)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(417, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "3 - Nome"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(8, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "1 - Codice Fiscale"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(171, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(152, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "2 - Cognome o Denominazione"
        '
        'tabG
        '
        Me.tabG.Controls.Add(Me.UiTabPageG)
        Me.tabG.Name = "tabG"
        Me.tabG.Size = New System.Drawing.Size(886, 592)
        Me.tabG.Text = "Lavoro Dipendente, Assimilati ed Assistenza Fiscale"
        '
        'UiTabPageG
        '
        Me.UiTabPageG.AppearancePage.Header.Options.UseTextOptions = True
        Me.UiTabPageG.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.UiTabPageG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiTabPageG.Location = New System.Drawing.Point(0, 0)
        Me.UiTabPageG.MultiLine = DevExpress.Utils.DefaultBoolean.[True]
        Me.UiTabPageG.Name = "UiTabPageG"
        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG1
        Me.UiTabPageG.Size = New System.Drawing.Size(886, 592)
        Me.UiTabPageG.TabIndex = 0
        Me.UiTabPageG.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.UiTabPageG1, Me.UiTabPageG2, Me.UiTabPageG3, Me.UiTabPageG4, Me.UiTabPageG5, Me.UiTabPageG6, Me.UiTabPageG7, Me.UiTabPageG8, Me.UiTabPageG9, Me.UiTabPageG10, Me.UiTabPageG11, Me.UiTabPageG12, Me.UiTabPageG13, Me.UiTabPageG14, Me.UiTabPageG15, Me.UiTabPageG16, Me.UiTabPageG17, Me.UiTabPageG18})
        '
        'UiTabPageG1
        '
        Me.UiTabPageG1.Controls.Add(Me.GroupControl11)
        Me.UiTabPageG1.Controls.Add(Me.GroupControl7)
        Me.UiTabPageG1.Controls.Add(Me.GroupControl8)
        Me.UiTabPageG1.Name = "UiTabPageG1"
        Me.UiTabPageG1.Size = New System.Drawing.Size(884, 521)
        Me.UiTabPageG1.Text = "FISCALI pag.1"
        '
        'GroupControl11
        '
        Me.GroupControl11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl11.Controls.Add(Me.cmbDB001011)
        Me.GroupControl11.Controls.Add(Me.txtDB001009)
        Me.GroupControl11.Controls.Add(Me.txtDB001008)
        Me.GroupControl11.Controls.Add(Me.txtDB001007)
        Me.GroupControl11.Controls.Add(Me.txtDB001006)
        Me.GroupControl11.Controls.Add(Me.txtDB001012)
        Me.GroupControl11.Controls.Add(Me.txtDB001005)
        Me.GroupControl11.Controls.Add(Me.txtDB001004)
        Me.GroupControl11.Controls.Add(Me.txtDB001003)
        Me.GroupControl11.Controls.Add(Me.txtDB001002)
        Me.GroupControl11.Controls.Add(Me.txtDB001001)
        Me.GroupControl11.Controls.Add(Me.chkDB001010)
        Me.GroupControl11.Controls.Add(Me.Label809)
        Me.GroupControl11.Controls.Add(Me.Label315)
        Me.GroupControl11.Controls.Add(Me.Label31)
        Me.GroupControl11.Controls.Add(Me.Label30)
        Me.GroupControl11.Controls.Add(Me.Label29)
        Me.GroupControl11.Controls.Add(Me.Label28)
        Me.GroupControl11.Controls.Add(Me.Label27)
        Me.GroupControl11.Controls.Add(Me.Label26)
        Me.GroupControl11.Controls.Add(Me.Label25)
        Me.GroupControl11.Controls.Add(Me.Label24)
        Me.GroupControl11.Controls.Add(Me.Label23)
        Me.GroupControl11.Controls.Add(Me.Label22)
        Me.GroupControl11.Controls.Add(Me.Label21)
        Me.GroupControl11.Location = New System.Drawing.Point(3, 64)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(871, 154)
        Me.GroupControl11.TabIndex = 1
        Me.GroupControl11.Text = "REDDITI"
        '
        'cmbDB001011
        '
        Me.cmbDB001011.Location = New System.Drawing.Point(613, 122)
        Me.cmbDB001011.Name = "cmbDB001011"
        Me.cmbDB001011.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001011.Size = New System.Drawing.Size(67, 20)
        Me.cmbDB001011.TabIndex = 22
        '
        'txtDB001009
        '
        Me.txtDB001009.EditValue = ""
        Me.txtDB001009.Location = New System.Drawing.Point(369, 122)
        Me.txtDB001009.Name = "txtDB001009"
        Me.txtDB001009.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001009.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001009.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        Me.txtDB001009.Properties.MaskSettings.Set("mask", "00/00/0000")
        Me.txtDB001009.Properties.MaxLength = 10
        Me.txtDB001009.Size = New System.Drawing.Size(92, 20)
        Me.txtDB001009.TabIndex = 19
        '
        'txtDB001008
        '
        Me.txtDB001008.EditValue = ""
        Me.txtDB001008.Location = New System.Drawing.Point(257, 122)
        Me.txtDB001008.Name = "txtDB001008"
        Me.txtDB001008.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001008.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001008.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        Me.txtDB001008.Properties.MaskSettings.Set("mask", "00/00/0000")
        Me.txtDB001008.Properties.MaxLength = 10
        Me.txtDB001008.Size = New System.Drawing.Size(92, 20)
        Me.txtDB001008.TabIndex = 17
        '
        'txtDB001007
        '
        Me.txtDB001007.EditValue = "0"
        Me.txtDB001007.Location = New System.Drawing.Point(134, 122)
        Me.txtDB001007.Name = "txtDB001007"
        Me.txtDB001007.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001007.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001007.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001007.Properties.MaxLength = 3
        Me.txtDB001007.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001007.Size = New System.Drawing.Size(114, 20)
        Me.txtDB001007.TabIndex = 14
        '
        'txtDB001006
        '
        Me.txtDB001006.EditValue = "0"
        Me.txtDB001006.Location = New System.Drawing.Point(11, 122)
        Me.txtDB001006.Name = "txtDB001006"
        Me.txtDB001006.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001006.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001006.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001006.Properties.MaxLength = 3
        Me.txtDB001006.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001006.Size = New System.Drawing.Size(114, 20)
        Me.txtDB001006.TabIndex = 12
        '
        'txtDB001012
        '
        Me.txtDB001012.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001012.Location = New System.Drawing.Point(716, 122)
        Me.txtDB001012.Name = "txtDB001012"
        Me.txtDB001012.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001012.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001012.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001012.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001012.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001012.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001012.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001012.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001012.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001012.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001012.Properties.MaxLength = 11
        Me.txtDB001012.Properties.NullText = "0"
        Me.txtDB001012.Properties.NullValuePrompt = "0"
        Me.txtDB001012.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001012.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001012.TabIndex = 24
        '
        'txtDB001005
        '
        Me.txtDB001005.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001005.Location = New System.Drawing.Point(631, 65)
        Me.txtDB001005.Name = "txtDB001005"
        Me.txtDB001005.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001005.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001005.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001005.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001005.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001005.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001005.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001005.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001005.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001005.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001005.Properties.MaxLength = 11
        Me.txtDB001005.Properties.NullText = "0"
        Me.txtDB001005.Properties.NullValuePrompt = "0"
        Me.txtDB001005.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001005.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001005.TabIndex = 9
        '
        'txtDB001004
        '
        Me.txtDB001004.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001004.Location = New System.Drawing.Point(476, 65)
        Me.txtDB001004.Name = "txtDB001004"
        Me.txtDB001004.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001004.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001004.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001004.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001004.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001004.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001004.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001004.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001004.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001004.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001004.Properties.MaxLength = 11
        Me.txtDB001004.Properties.NullText = "0"
        Me.txtDB001004.Properties.NullValuePrompt = "0"
        Me.txtDB001004.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001004.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001004.TabIndex = 7
        '
        'txtDB001003
        '
        Me.txtDB001003.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001003.Location = New System.Drawing.Point(321, 65)
        Me.txtDB001003.Name = "txtDB001003"
        Me.txtDB001003.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001003.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001003.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001003.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001003.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001003.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001003.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001003.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001003.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001003.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001003.Properties.MaxLength = 11
        Me.txtDB001003.Properties.NullText = "0"
        Me.txtDB001003.Properties.NullValuePrompt = "0"
        Me.txtDB001003.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001003.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001003.TabIndex = 5
        '
        'txtDB001002
        '
        Me.txtDB001002.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001002.Location = New System.Drawing.Point(163, 65)
        Me.txtDB001002.Name = "txtDB001002"
        Me.txtDB001002.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001002.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001002.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001002.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001002.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001002.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001002.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001002.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001002.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001002.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001002.Properties.MaxLength = 11
        Me.txtDB001002.Properties.NullText = "0"
        Me.txtDB001002.Properties.NullValuePrompt = "0"
        Me.txtDB001002.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001002.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001002.TabIndex = 3
        '
        'txtDB001001
        '
        Me.txtDB001001.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001001.Location = New System.Drawing.Point(8, 65)
        Me.txtDB001001.Name = "txtDB001001"
        Me.txtDB001001.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001001.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001001.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001001.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001001.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001001.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001001.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001001.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001001.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001001.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001001.Properties.MaxLength = 11
        Me.txtDB001001.Properties.NullText = "0"
        Me.txtDB001001.Properties.NullValuePrompt = "0"
        Me.txtDB001001.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001001.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001001.TabIndex = 1
        '
        'chkDB001010
        '
        Me.chkDB001010.Location = New System.Drawing.Point(476, 122)
        Me.chkDB001010.Name = "chkDB001010"
        Me.chkDB001010.Properties.Caption = "10 - In forza al 31/12"
        Me.chkDB001010.Size = New System.Drawing.Size(131, 20)
        Me.chkDB001010.TabIndex = 20
        '
        'Label809
        '
        Me.Label809.BackColor = System.Drawing.Color.Transparent
        Me.Label809.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label809.Location = New System.Drawing.Point(710, 102)
        Me.Label809.Name = "Label809"
        Me.Label809.Size = New System.Drawing.Size(149, 17)
        Me.Label809.TabIndex = 23
        Me.Label809.Text = "12 - Redditi erogati in franchi"
        Me.Label809.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label315
        '
        Me.Label315.BackColor = System.Drawing.Color.Transparent
        Me.Label315.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label315.Location = New System.Drawing.Point(588, 101)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(118, 15)
        Me.Label315.TabIndex = 21
        Me.Label315.Text = "11 - Periodi particolari"
        Me.Label315.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(254, 85)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(498, 15)
        Me.Label31.TabIndex = 15
        Me.Label31.Text = "                                                          RAPPORTO " &
    "DI LAVORO                                                          "
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(356, 104)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(118, 15)
        Me.Label30.TabIndex = 18
        Me.Label30.Text = "9 - Data di cessazione"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(254, 104)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(99, 15)
        Me.Label29.TabIndex = 16
        Me.Label29.Text = "8 - Data di inizio"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(131, 104)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(117, 15)
        Me.Label28.TabIndex = 13
        Me.Label28.Text = "7 - Pensione"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(8, 85)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(255, 15)
        Me.Label27.TabIndex = 10
        Me.Label27.Text = "Numero di giorni per i quali spettano le detrazioni"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(8, 104)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(117, 15)
        Me.Label26.TabIndex = 11
    End Sub

End Class
