<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGestioneModello
    Inherits DevExpress.XtraEditors.XtraForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGestioneModello))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.txtINDIRIZZO = New DevExpress.XtraEditors.TextEdit()
        Me.txtCAP = New DevExpress.XtraEditors.TextEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtPR = New DevExpress.XtraEditors.TextEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtCOMUNE = New DevExpress.XtraEditors.TextEdit()
        Me.txtCODICESEDE = New DevExpress.XtraEditors.TextEdit()
        Me.txtTEL_FAX = New DevExpress.XtraEditors.TextEdit()
        Me.txtEMAIL = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.grpPerosnaFisica = New DevExpress.XtraEditors.GroupControl()
        Me.txtNOME = New DevExpress.XtraEditors.TextEdit()
        Me.txtCOGNOME = New DevExpress.XtraEditors.TextEdit()
        Me.txtCF = New DevExpress.XtraEditors.TextEdit()
        Me.optPersona1 = New System.Windows.Forms.RadioButton()
        Me.optPersona2 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.grpPerosnaGiuridica = New DevExpress.XtraEditors.GroupControl()
        Me.txtRS = New DevExpress.XtraEditors.TextEdit()
        Me.txtCODICEATTIVITA = New DevExpress.XtraEditors.ButtonEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbRCODICECARICA = New DevExpress.XtraScheduler.UI.ResourcesComboBoxControl()
        Me.chkRCASIPARTICOLARI = New DevExpress.XtraEditors.CheckEdit()
        Me.txtRCFRS = New DevExpress.XtraEditors.TextEdit()
        Me.txtRNOME = New DevExpress.XtraEditors.TextEdit()
        Me.txtRCOGNOME = New DevExpress.XtraEditors.TextEdit()
        Me.txtRCF = New DevExpress.XtraEditors.TextEdit()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.txtINTCF = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCFSOSTSUBENTR = New DevExpress.XtraEditors.TextEdit()
        Me.cmdCambioAzienda = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdModello = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbEVENTIECCEZIONALI = New DevExpress.XtraScheduler.UI.ResourcesComboBoxControl()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.optTipoInvio_1_2 = New System.Windows.Forms.RadioButton()
        Me.optTipoInvio_0 = New System.Windows.Forms.RadioButton()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtINDIRIZZO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCAP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCOMUNE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCODICESEDE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTEL_FAX.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEMAIL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpPerosnaFisica, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPerosnaFisica.SuspendLayout()
        CType(Me.txtNOME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCOGNOME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpPerosnaGiuridica, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPerosnaGiuridica.SuspendLayout()
        CType(Me.txtRS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCODICEATTIVITA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.cmbRCODICECARICA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRCASIPARTICOLARI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRCFRS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRNOME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRCOGNOME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRCF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.txtINTCF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.txtCFSOSTSUBENTR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.cmbEVENTIECCEZIONALI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.GroupControl2)
        Me.GroupControl1.Controls.Add(Me.txtCODICESEDE)
        Me.GroupControl1.Controls.Add(Me.txtTEL_FAX)
        Me.GroupControl1.Controls.Add(Me.txtEMAIL)
        Me.GroupControl1.Controls.Add(Me.Label3)
        Me.GroupControl1.Controls.Add(Me.Label5)
        Me.GroupControl1.Controls.Add(Me.Label10)
        Me.GroupControl1.Controls.Add(Me.Label2)
        Me.GroupControl1.Controls.Add(Me.grpPerosnaFisica)
        Me.GroupControl1.Controls.Add(Me.txtCF)
        Me.GroupControl1.Controls.Add(Me.optPersona1)
        Me.GroupControl1.Controls.Add(Me.optPersona2)
        Me.GroupControl1.Controls.Add(Me.Label1)
        Me.GroupControl1.Controls.Add(Me.grpPerosnaGiuridica)
        Me.GroupControl1.Controls.Add(Me.txtCODICEATTIVITA)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(693, 339)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Dati del dichiarante"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.txtINDIRIZZO)
        Me.GroupControl2.Controls.Add(Me.txtCAP)
        Me.GroupControl2.Controls.Add(Me.Label8)
        Me.GroupControl2.Controls.Add(Me.txtPR)
        Me.GroupControl2.Controls.Add(Me.Label7)
        Me.GroupControl2.Controls.Add(Me.Label6)
        Me.GroupControl2.Controls.Add(Me.Label9)
        Me.GroupControl2.Controls.Add(Me.txtCOMUNE)
        Me.GroupControl2.Location = New System.Drawing.Point(5, 229)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(683, 105)
        Me.GroupControl2.TabIndex = 16
        Me.GroupControl2.Text = "Residenza fiscale"
        '
        'txtINDIRIZZO
        '
        Me.txtINDIRIZZO.Location = New System.Drawing.Point(5, 78)
        Me.txtINDIRIZZO.Name = "txtINDIRIZZO"
        Me.txtINDIRIZZO.Properties.MaxLength = 35
        Me.txtINDIRIZZO.Size = New System.Drawing.Size(350, 20)
        Me.txtINDIRIZZO.TabIndex = 15
        '
        'txtCAP
        '
        Me.txtCAP.Location = New System.Drawing.Point(457, 39)
        Me.txtCAP.Name = "txtCAP"
        Me.txtCAP.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCAP.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtCAP.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCAP.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        Me.txtCAP.Properties.MaskSettings.Set("mask", "00000")
        Me.txtCAP.Properties.MaxLength = 5
        Me.txtCAP.Size = New System.Drawing.Size(53, 20)
        Me.txtCAP.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(430, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(21, 13)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Pr."
        '
        'txtPR
        '
        Me.txtPR.Location = New System.Drawing.Point(421, 39)
        Me.txtPR.Name = "txtPR"
        Me.txtPR.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPR.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtPR.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPR.Properties.MaxLength = 2
        Me.txtPR.Size = New System.Drawing.Size(30, 20)
        Me.txtPR.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(470, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(26, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Cap"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(5, 62)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(98, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Via e numero civico"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(5, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 13)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Comune"
        '
        'txtCOMUNE
        '
        Me.txtCOMUNE.Location = New System.Drawing.Point(5, 39)
        Me.txtCOMUNE.Name = "txtCOMUNE"
        Me.txtCOMUNE.Properties.MaxLength = 40
        Me.txtCOMUNE.Size = New System.Drawing.Size(410, 20)
        Me.txtCOMUNE.TabIndex = 10
        '
        'txtCODICESEDE
        '
        Me.txtCODICESEDE.EditValue = "001"
        Me.txtCODICESEDE.Location = New System.Drawing.Point(628, 66)
        Me.txtCODICESEDE.Name = "txtCODICESEDE"
        Me.txtCODICESEDE.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCODICESEDE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtCODICESEDE.Properties.MaxLength = 6
        Me.txtCODICESEDE.Size = New System.Drawing.Size(60, 20)
        Me.txtCODICESEDE.TabIndex = 15
        '
        'txtTEL_FAX
        '
        Me.txtTEL_FAX.Location = New System.Drawing.Point(407, 66)
        Me.txtTEL_FAX.Name = "txtTEL_FAX"
        Me.txtTEL_FAX.Properties.MaxLength = 12
        Me.txtTEL_FAX.Size = New System.Drawing.Size(120, 20)
        Me.txtTEL_FAX.TabIndex = 14
        '
        'txtEMAIL
        '
        Me.txtEMAIL.Location = New System.Drawing.Point(5, 66)
        Me.txtEMAIL.Name = "txtEMAIL"
        Me.txtEMAIL.Properties.MaxLength = 100
        Me.txtEMAIL.Size = New System.Drawing.Size(396, 20)
        Me.txtEMAIL.TabIndex = 13
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(533, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 13)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Progressivo sede"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(418, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Telefono o fax"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(5, 50)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(142, 13)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Indirizzo di posta elettronica"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(439, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Codice attività"
        '
        'grpPerosnaFisica
        '
        Me.grpPerosnaFisica.Controls.Add(Me.txtNOME)
        Me.grpPerosnaFisica.Controls.Add(Me.txtCOGNOME)
        Me.grpPerosnaFisica.Location = New System.Drawing.Point(5, 115)
        Me.grpPerosnaFisica.Name = "grpPerosnaFisica"
        Me.grpPerosnaFisica.Size = New System.Drawing.Size(683, 51)
        Me.grpPerosnaFisica.TabIndex = 7
        Me.grpPerosnaFisica.Text = "Cognome e Nome"
        '
        'txtNOME
        '
        Me.txtNOME.Location = New System.Drawing.Point(252, 26)
        Me.txtNOME.Name = "txtNOME"
        Me.txtNOME.Properties.MaxLength = 20
        Me.txtNOME.Size = New System.Drawing.Size(200, 20)
        Me.txtNOME.TabIndex = 3
        '
        'txtCOGNOME
        '
        Me.txtCOGNOME.Location = New System.Drawing.Point(5, 26)
        Me.txtCOGNOME.Name = "txtCOGNOME"
        Me.txtCOGNOME.Properties.MaxLength = 24
        Me.txtCOGNOME.Size = New System.Drawing.Size(240, 20)
        Me.txtCOGNOME.TabIndex = 1
        '
        'txtCF
        '
        Me.txtCF.Location = New System.Drawing.Point(85, 27)
        Me.txtCF.Name = "txtCF"
        Me.txtCF.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCF.Properties.MaxLength = 16
        Me.txtCF.Size = New System.Drawing.Size(170, 20)
        Me.txtCF.TabIndex = 1
        '
        'optPersona1
        '
        Me.optPersona1.AutoSize = True
        Me.optPersona1.Checked = True
        Me.optPersona1.Location = New System.Drawing.Point(8, 92)
        Me.optPersona1.Name = "optPersona1"
        Me.optPersona1.Size = New System.Drawing.Size(93, 17)
        Me.optPersona1.TabIndex = 5
        Me.optPersona1.TabStop = True
        Me.optPersona1.Text = "Persona Fisica"
        Me.optPersona1.UseVisualStyleBackColor = True
        '
        'optPersona2
        '
        Me.optPersona2.AutoSize = True
        Me.optPersona2.Location = New System.Drawing.Point(107, 92)
        Me.optPersona2.Name = "optPersona2"
        Me.optPersona2.Size = New System.Drawing.Size(191, 17)
        Me.optPersona2.TabIndex = 4
        Me.optPersona2.Text = "Soggetto diverso da persona fisica"
        Me.optPersona2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Codice Fiscale"
        '
        'grpPerosnaGiuridica
        '
        Me.grpPerosnaGiuridica.Controls.Add(Me.txtRS)
        Me.grpPerosnaGiuridica.Location = New System.Drawing.Point(5, 172)
        Me.grpPerosnaGiuridica.Name = "grpPerosnaGiuridica"
        Me.grpPerosnaGiuridica.Size = New System.Drawing.Size(683, 51)
        Me.grpPerosnaGiuridica.TabIndex = 6
        Me.grpPerosnaGiuridica.Text = "Denominazione/Ragione Sociale:"
        '
        'txtRS
        '
        Me.txtRS.Location = New System.Drawing.Point(5, 26)
        Me.txtRS.Name = "txtRS"
        Me.txtRS.Properties.MaxLength = 60
        Me.txtRS.Size = New System.Drawing.Size(670, 20)
        Me.txtRS.TabIndex = 0
        '
        'txtCODICEATTIVITA
        '
        Me.txtCODICEATTIVITA.Location = New System.Drawing.Point(521, 27)
        Me.txtCODICEATTIVITA.Name = "txtCODICEATTIVITA"
        Me.txtCODICEATTIVITA.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtCODICEATTIVITA.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCODICEATTIVITA.Properties.MaxLength = 14
        Me.txtCODICEATTIVITA.Size = New System.Drawing.Size(165, 20)
        Me.txtCODICEATTIVITA.TabIndex = 9
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.cmbRCODICECARICA)
        Me.GroupControl3.Controls.Add(Me.chkRCASIPARTICOLARI)
        Me.GroupControl3.Controls.Add(Me.txtRCFRS)
        Me.GroupControl3.Controls.Add(Me.txtRNOME)
        Me.GroupControl3.Controls.Add(Me.txtRCOGNOME)
        Me.GroupControl3.Controls.Add(Me.txtRCF)
        Me.GroupControl3.Controls.Add(Me.Label16)
        Me.GroupControl3.Controls.Add(Me.Label14)
        Me.GroupControl3.Controls.Add(Me.Label13)
        Me.GroupControl3.Controls.Add(Me.Label26)
        Me.GroupControl3.Controls.Add(Me.Label12)
        Me.GroupControl3.Location = New System.Drawing.Point(12, 357)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(693, 106)
        Me.GroupControl3.TabIndex = 17
        Me.GroupControl3.Text = "Dati relativi al rappresentante firmatario della comunicazione"
        '
        'cmbRCODICECARICA
        '
        Me.cmbRCODICECARICA.Location = New System.Drawing.Point(183, 40)
        Me.cmbRCODICECARICA.Name = "cmbRCODICECARICA"
        Me.cmbRCODICECARICA.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRCODICECARICA.Size = New System.Drawing.Size(376, 20)
        Me.cmbRCODICECARICA.TabIndex = 28
        '
        'chkRCASIPARTICOLARI
        '
        Me.chkRCASIPARTICOLARI.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkRCASIPARTICOLARI.Location = New System.Drawing.Point(575, 40)
        Me.chkRCASIPARTICOLARI.Name = "chkRCASIPARTICOLARI"
        Me.chkRCASIPARTICOLARI.Properties.Caption = "Casi particolari"
        Me.chkRCASIPARTICOLARI.Size = New System.Drawing.Size(113, 20)
        Me.chkRCASIPARTICOLARI.TabIndex = 27
        '
        'txtRCFRS
        '
        Me.txtRCFRS.Location = New System.Drawing.Point(491, 79)
        Me.txtRCFRS.Name = "txtRCFRS"
        Me.txtRCFRS.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRCFRS.Properties.MaxLength = 11
        Me.txtRCFRS.Size = New System.Drawing.Size(120, 20)
        Me.txtRCFRS.TabIndex = 17
        '
        'txtRNOME
        '
        Me.txtRNOME.Location = New System.Drawing.Point(255, 79)
        Me.txtRNOME.Name = "txtRNOME"
        Me.txtRNOME.Properties.MaxLength = 20
        Me.txtRNOME.Size = New System.Drawing.Size(200, 20)
        Me.txtRNOME.TabIndex = 16
        '
        'txtRCOGNOME
        '
        Me.txtRCOGNOME.Location = New System.Drawing.Point(8, 79)
        Me.txtRCOGNOME.Name = "txtRCOGNOME"
        Me.txtRCOGNOME.Properties.MaxLength = 24
        Me.txtRCOGNOME.Size = New System.Drawing.Size(240, 20)
        Me.txtRCOGNOME.TabIndex = 15
        '
        'txtRCF
        '
        Me.txtRCF.Location = New System.Drawing.Point(8, 40)
        Me.txtRCF.Name = "txtRCF"
        Me.txtRCF.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRCF.Properties.MaxLength = 16
        Me.txtRCF.Size = New System.Drawing.Size(170, 20)
        Me.txtRCF.TabIndex = 14
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(457, 63)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(168, 13)
        Me.Label16.TabIndex = 13
        Me.Label16.Text = "Cod. Fisc. soc. o ente dichiarante"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(5, 63)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(52, 13)
        Me.Label14.TabIndex = 11
        Me.Label14.Text = "Cognome"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(254, 63)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(34, 13)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "Nome"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(180, 23)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(74, 13)
        Me.Label26.TabIndex = 10
        Me.Label26.Text = "Codice carica:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(5, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(74, 13)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "Codice Fiscale"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.txtINTCF)
        Me.GroupControl4.Location = New System.Drawing.Point(168, 469)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(211, 55)
        Me.GroupControl4.TabIndex = 18
        Me.GroupControl4.Text = "Codice fiscale dell'intermediario"
        '
        'txtINTCF
        '
        Me.txtINTCF.Location = New System.Drawing.Point(22, 28)
        Me.txtINTCF.Name = "txtINTCF"
        Me.txtINTCF.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtINTCF.Properties.MaxLength = 16
        Me.txtINTCF.Size = New System.Drawing.Size(170, 20)
        Me.txtINTCF.TabIndex = 0
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.txtCFSOSTSUBENTR)
        Me.GroupControl5.Location = New System.Drawing.Point(386, 469)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(237, 55)
        Me.GroupControl5.TabIndex = 19
        Me.GroupControl5.Text = "Codice fiscale sostituto subentrante"
        '
        'txtCFSOSTSUBENTR
        '
        Me.txtCFSOSTSUBENTR.Location = New System.Drawing.Point(22, 28)
        Me.txtCFSOSTSUBENTR.Name = "txtCFSOSTSUBENTR"
        Me.txtCFSOSTSUBENTR.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCFSOSTSUBENTR.Properties.MaxLength = 16
        Me.txtCFSOSTSUBENTR.Size = New System.Drawing.Size(170, 20)
        Me.txtCFSOSTSUBENTR.TabIndex = 0
        '
        'cmdCambioAzienda
        '
        Me.cmdCambioAzienda.ImageOptions.SvgImage = CType(resources.GetObject("cmdCambioAzienda.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCambioAzienda.Location = New System.Drawing.Point(12, 482)
        Me.cmdCambioAzienda.Name = "cmdCambioAzienda"
        Me.cmdCambioAzienda.Size = New System.Drawing.Size(150, 42)
        Me.cmdCambioAzienda.TabIndex = 20
        Me.cmdCambioAzienda.Text = "Elenco Aziende"
        '
        'cmdModello
        '
        Me.cmdModello.ImageOptions.SvgImage = CType(resources.GetObject("cmdModello.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdModello.Location = New System.Drawing.Point(741, 482)
        Me.cmdModello.Name = "cmdModello"
        Me.cmdModello.Size = New System.Drawing.Size(150, 42)
        Me.cmdModello.TabIndex = 21
        Me.cmdModello.Text = "Modello"
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.cmbEVENTIECCEZIONALI)
        Me.GroupControl6.Controls.Add(Me.Label11)
        Me.GroupControl6.Controls.Add(Me.optTipoInvio_1_2)
        Me.GroupControl6.Controls.Add(Me.optTipoInvio_0)
        Me.GroupControl6.Location = New System.Drawing.Point(711, 12)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(180, 150)
        Me.GroupControl6.TabIndex = 22
        Me.GroupControl6.Text = "Tipo di comunicazione"
        '
        'cmbEVENTIECCEZIONALI
        '
        Me.cmbEVENTIECCEZIONALI.Location = New System.Drawing.Point(5, 110)
        Me.cmbEVENTIECCEZIONALI.Name = "cmbEVENTIECCEZIONALI"
        Me.cmbEVENTIECCEZIONALI.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbEVENTIECCEZIONALI.Size = New System.Drawing.Size(170, 20)
        Me.cmbEVENTIECCEZIONALI.TabIndex = 29
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(7, 94)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(91, 13)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "Eventi eccezionali"
        '
        'optTipoInvio_1_2
        '
        Me.optTipoInvio_1_2.AutoSize = True
        Me.optTipoInvio_1_2.Location = New System.Drawing.Point(5, 53)
        Me.optTipoInvio_1_2.Name = "optTipoInvio_1_2"
        Me.optTipoInvio_1_2.Size = New System.Drawing.Size(158, 30)
        Me.optTipoInvio_1_2.TabIndex = 7
        Me.optTipoInvio_1_2.Text = "Certificazioni di Sostituzione" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "o Annullamento"
        Me.optTipoInvio_1_2.UseVisualStyleBackColor = True
        '
        'optTipoInvio_0
        '
        Me.optTipoInvio_0.AutoSize = True
        Me.optTipoInvio_0.Checked = True
        Me.optTipoInvio_0.Location = New System.Drawing.Point(5, 30)
        Me.optTipoInvio_0.Name = "optTipoInvio_0"
        Me.optTipoInvio_0.Size = New System.Drawing.Size(133, 17)
        Me.optTipoInvio_0.TabIndex = 6
        Me.optTipoInvio_0.TabStop = True
        Me.optTipoInvio_0.Text = "Certificazioni Ordinarie"
        Me.optTipoInvio_0.UseVisualStyleBackColor = True
        '
        'frmGestioneModello
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(903, 540)
        Me.Controls.Add(Me.GroupControl6)
        Me.Controls.Add(Me.cmdCambioAzienda)
        Me.Controls.Add(Me.cmdModello)
        Me.Controls.Add(Me.GroupControl5)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Image = My.Resources.Resources.CU2024
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGestioneModello"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Certificazione Unica 2024 - Dati Sostituto"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txtINDIRIZZO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCAP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCOMUNE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCODICESEDE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTEL_FAX.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEMAIL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpPerosnaFisica, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPerosnaFisica.ResumeLayout(False)
        CType(Me.txtNOME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCOGNOME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpPerosnaGiuridica, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPerosnaGiuridica.ResumeLayout(False)
        CType(Me.txtRS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCODICEATTIVITA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.cmbRCODICECARICA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRCASIPARTICOLARI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRCFRS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRNOME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRCOGNOME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRCF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.txtINTCF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.txtCFSOSTSUBENTR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        CType(Me.cmbEVENTIECCEZIONALI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtRCFRS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRNOME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRCOGNOME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRCF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtINDIRIZZO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCAP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtPR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtCOMUNE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCODICESEDE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTEL_FAX As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEMAIL As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents grpPerosnaFisica As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtNOME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCOGNOME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents optPersona1 As System.Windows.Forms.RadioButton
    Friend WithEvents optPersona2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grpPerosnaGiuridica As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtRS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCODICEATTIVITA As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents cmbRCODICECARICA As DevExpress.XtraScheduler.UI.ResourcesComboBoxControl
    Friend WithEvents chkRCASIPARTICOLARI As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtINTCF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCFSOSTSUBENTR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmdCambioAzienda As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdModello As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbEVENTIECCEZIONALI As DevExpress.XtraScheduler.UI.ResourcesComboBoxControl
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents optTipoInvio_1_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optTipoInvio_0 As System.Windows.Forms.RadioButton
End Class
