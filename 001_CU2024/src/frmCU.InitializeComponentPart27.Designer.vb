Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificare nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart27()
        CType(txtDC001048.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(txtDC001048.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(txtDC001048.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(txtDC001048.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroValue)
        CType(txtDC001048.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        txtDC001048.Properties.MaxLength = 11
        txtDC001048.Properties.NullText = "0"
        txtDC001048.Properties.NullValuePrompt = "0"
        txtDC001048.Properties.UseMaskAsDisplayFormat = True
        txtDC001048.Size = New System.Drawing.Size(100, 20)
        txtDC001048.TabIndex = 7
        '
        'txtDC001047
        '
        txtDC001047.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDC001047.Location = New System.Drawing.Point(331, 53)
        txtDC001047.Name = "txtDC001047"
        txtDC001047.Properties.Appearance.Options.UseTextOptions = True
        txtDC001047.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001047.Properties.CharacterCasing = CharacterCasing.Upper
        CType(txtDC001047.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(txtDC001047.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(txtDC001047.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(txtDC001047.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(txtDC001047.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(txtDC001047.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroValue)
        CType(txtDC001047.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        txtDC001047.Properties.MaxLength = 11
        txtDC001047.Properties.NullText = "0"
        txtDC001047.Properties.NullValuePrompt = "0"
        txtDC001047.Properties.UseMaskAsDisplayFormat = True
        txtDC001047.Size = New System.Drawing.Size(100, 20)
        txtDC001047.TabIndex = 5
        '
        'txtDC001046
        '
        txtDC001046.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDC001046.Location = New System.Drawing.Point(188, 53)
        txtDC001046.Name = "txtDC001046"
        txtDC001046.Properties.Appearance.Options.UseTextOptions = True
        txtDC001046.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001046.Properties.CharacterCasing = CharacterCasing.Upper
        CType(txtDC001046.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(txtDC001046.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(txtDC001046.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(txtDC001046.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(txtDC001046.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(txtDC001046.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroValue)
        CType(txtDC001046.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        txtDC001046.Properties.MaxLength = 11
        txtDC001046.Properties.NullText = "0"
        txtDC001046.Properties.NullValuePrompt = "0"
        txtDC001046.Properties.UseMaskAsDisplayFormat = True
        txtDC001046.Size = New System.Drawing.Size(100, 20)
        txtDC001046.TabIndex = 3
        '
        'txtDC001045
        '
        txtDC001045.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDC001045.Location = New System.Drawing.Point(28, 53)
        txtDC001045.Name = "txtDC001045"
        txtDC001045.Properties.Appearance.Options.UseTextOptions = True
        txtDC001045.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001045.Properties.CharacterCasing = CharacterCasing.Upper
        CType(txtDC001045.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(txtDC001045.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(txtDC001045.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(txtDC001045.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(txtDC001045.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(txtDC001045.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroValue)
        CType(txtDC001045.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        txtDC001045.Properties.MaxLength = 11
        txtDC001045.Properties.NullText = "0"
        txtDC001045.Properties.NullValuePrompt = "0"
        txtDC001045.Properties.UseMaskAsDisplayFormat = True
        txtDC001045.Size = New System.Drawing.Size(100, 20)
        txtDC001045.TabIndex = 1
        '
        'Label662
        '
        Label662.AutoSize = True
        Label662.Location = New System.Drawing.Point(653, 92)
        Label662.Name = "Label662"
        Label662.Size = New System.Drawing.Size(165, 13)
        Label662.TabIndex = 26
        Label662.Text = "52 - Codice fiscale PPAA/Azienda"
        '
        'Label661
        '
        Label661.BackColor = System.Drawing.Color.Transparent
        Label661.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label661.Location = New System.Drawing.Point(583, 78)
        Label661.Name = "Label661"
        Label661.Size = New System.Drawing.Size(62, 27)
        Label661.TabIndex = 24
        Label661.Text = "51 - Tipo rapporto"
        Label661.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label239
        '
        Label239.BackColor = System.Drawing.Color.Transparent
        Label239.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label239.Location = New System.Drawing.Point(472, 23)
        Label239.Name = "Label239"
        Label239.Size = New System.Drawing.Size(152, 27)
        Label239.TabIndex = 6
        Label239.Text = "48 - Contributi versati"
        Label239.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label230
        '
        Label230.BackColor = System.Drawing.Color.Transparent
        Label230.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label230.Location = New System.Drawing.Point(317, 23)
        Label230.Name = "Label230"
        Label230.Size = New System.Drawing.Size(152, 27)
        Label230.TabIndex = 4
        Label230.Text = "47 - Contributi a carico del lavoratore"
        Label230.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label234
        '
        Label234.BackColor = System.Drawing.Color.Transparent
        Label234.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label234.Location = New System.Drawing.Point(162, 23)
        Label234.Name = "Label234"
        Label234.Size = New System.Drawing.Size(152, 27)
        Label234.TabIndex = 2
        Label234.Text = "46 - Contributi dovuti"
        Label234.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label238
        '
        Label238.BackColor = System.Drawing.Color.Transparent
        Label238.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label238.Location = New System.Drawing.Point(7, 23)
        Label238.Name = "Label238"
        Label238.Size = New System.Drawing.Size(152, 27)
        Label238.TabIndex = 0
        Label238.Text = "45 - Compensi corrisposti al parasubordinato"
        Label238.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label227
        '
        Label227.BackColor = System.Drawing.Color.Transparent
        Label227.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label227.Location = New System.Drawing.Point(8, 89)
        Label227.Name = "Label227"
        Label227.Size = New System.Drawing.Size(51, 16)
        Label227.TabIndex = 9
        Label227.Text = "49 - Tutti"
        Label227.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label228
        '
        Label228.BackColor = System.Drawing.Color.Transparent
        Label228.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label228.Location = New System.Drawing.Point(245, 89)
        Label228.Name = "Label228"
        Label228.Size = New System.Drawing.Size(152, 16)
        Label228.TabIndex = 11
        Label228.Text = "50 - Tutti con l’esclusione di"
        Label228.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label229
        '
        Label229.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label229.Location = New System.Drawing.Point(8, 76)
        Label229.Name = "Label229"
        Label229.Size = New System.Drawing.Size(545, 13)
        Label229.TabIndex = 8
        Label229.Text = "                                        MESI PER I QUALI È STATA PRESENTATA LA DENUNCIA Uniemens                                        "
        Label229.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG14
        '
        UiTabPageG14.Controls.Add(GroupControl38)
        UiTabPageG14.Controls.Add(GroupControl39)
        UiTabPageG14.Controls.Add(GroupControl40)
        UiTabPageG14.Name = "UiTabPageG14"
        UiTabPageG14.Size = New System.Drawing.Size(884, 521)
        UiTabPageG14.Text = "PREVIDENZIALI ED ASSICURATIVI INAIL pag.14"
        '
        'GroupControl38
        '
        GroupControl38.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupControl38.Controls.Add(txtDC001076)
        GroupControl38.Controls.Add(txtDC001075)
        GroupControl38.Controls.Add(txtDC001074)
        GroupControl38.Controls.Add(Label827)
        GroupControl38.Controls.Add(Label155)
        GroupControl38.Controls.Add(Label421)
        GroupControl38.Controls.Add(Label154)
        GroupControl38.Location = New System.Drawing.Point(4, 3)
        GroupControl38.Name = "GroupControl38"
        GroupControl38.Size = New System.Drawing.Size(878, 78)
        GroupControl38.TabIndex = 0
        GroupControl38.Text = "SEZIONE 4 INPS SOCI COOPERATIVE ARTIGIANE"
        '
        'txtDC001076
        '
        txtDC001076.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDC001076.Location = New System.Drawing.Point(297, 52)
        txtDC001076.Name = "txtDC001076"
        txtDC001076.Properties.Appearance.Options.UseTextOptions = True
        txtDC001076.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001076.Properties.CharacterCasing = CharacterCasing.Upper
        CType(txtDC001076.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(txtDC001076.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(txtDC001076.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(txtDC001076.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(txtDC001076.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(txtDC001076.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroValue)
        CType(txtDC001076.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        txtDC001076.Properties.MaxLength = 11
        txtDC001076.Properties.NullText = "0"
        txtDC001076.Properties.NullValuePrompt = "0"
        txtDC001076.Properties.UseMaskAsDisplayFormat = True
        txtDC001076.Size = New System.Drawing.Size(100, 20)
        txtDC001076.TabIndex = 6
        '
        'txtDC001075
        '
        txtDC001075.EditValue = ""
        txtDC001075.Location = New System.Drawing.Point(152, 52)
        txtDC001075.Name = "txtDC001075"
        txtDC001075.Properties.Appearance.Options.UseTextOptions = True
        txtDC001075.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(txtDC001075.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        CType(txtDC001075.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "00/0000")
        txtDC001075.Properties.MaxLength = 7
        txtDC001075.Size = New System.Drawing.Size(59, 20)
        txtDC001075.TabIndex = 4
        '
        'txtDC001074
        '
        txtDC001074.EditValue = ""
        txtDC001074.Location = New System.Drawing.Point(45, 52)
        txtDC001074.Name = "txtDC001074"
        txtDC001074.Properties.Appearance.Options.UseTextOptions = True
        txtDC001074.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(txtDC001074.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        CType(txtDC001074.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "00/0000")
        txtDC001074.Properties.MaxLength = 7
        txtDC001074.Size = New System.Drawing.Size(59, 20)
        txtDC001074.TabIndex = 2
        '
        'Label827
        '
        Label827.BackColor = System.Drawing.Color.Transparent
        Label827.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label827.Location = New System.Drawing.Point(277, 22)
        Label827.Name = "Label827"
        Label827.Size = New System.Drawing.Size(152, 27)
        Label827.TabIndex = 5
        Label827.Text = "76 - Reddito"
        Label827.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label155
        '
        Label155.AutoSize = True
        Label155.Location = New System.Drawing.Point(142, 36)
        Label155.Name = "Label155"
        Label155.Size = New System.Drawing.Size(89, 13)
        Label155.TabIndex = 3
        Label155.Text = "75 - Al MM/AAAA"
        '
        'Label421
        '
        Label421.AutoSize = True
        Label421.Location = New System.Drawing.Point(29, 36)
        Label421.Name = "Label421"
        Label421.Size = New System.Drawing.Size(95, 13)
        Label421.TabIndex = 1
        Label421.Text = "74 - Dal MM/AAAA"
        '
        'Label154
        '
        Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label154.Location = New System.Drawing.Point(5, 23)
        Label154.Name = "Label154"
        Label154.Size = New System.Drawing.Size(255, 13)
        Label154.TabIndex = 0
        Label154.Text = "                         PERIODO                         "
        Label154.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl39
        '
        GroupControl39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupControl39.Controls.Add(chkDC001085)
        GroupControl39.Controls.Add(txtDC001086)
        GroupControl39.Controls.Add(txtDC001084)
        GroupControl39.Controls.Add(txtDC001083)
        GroupControl39.Controls.Add(txtDC001082)
        GroupControl39.Controls.Add(txtDC001081)
        GroupControl39.Controls.Add(cmbDC001080)
        GroupControl39.Controls.Add(txtDC001079)
        GroupControl39.Controls.Add(txtDC001078)
        GroupControl39.Controls.Add(txtDC001077)
        GroupControl39.Controls.Add(Label519)
        GroupControl39.Controls.Add(Label518)
        GroupControl39.Controls.Add(Label504)
        GroupControl39.Controls.Add(Label508)
        GroupControl39.Controls.Add(Label509)
        GroupControl39.Controls.Add(Label510)
        GroupControl39.Controls.Add(Label511)
        GroupControl39.Controls.Add(Label512)
        GroupControl39.Controls.Add(Label513)
        GroupControl39.Location = New System.Drawing.Point(4, 87)
        GroupControl39.Name = "GroupControl39"
        GroupControl39.Size = New System.Drawing.Size(878, 160)
        GroupControl39.TabIndex = 1
        GroupControl39.Text = "SEZIONE 5 ALTRI ENTI"
        '
        'chkDC001085
        '
        chkDC001085.Location = New System.Drawing.Point(312, 133)
        chkDC001085.Name = "chkDC001085"
        chkDC001085.Properties.Caption = "85 - Altri contributi"
        chkDC001085.Size = New System.Drawing.Size(147, 20)
        chkDC001085.TabIndex = 16
        '
        'txtDC001086
        '
        txtDC001086.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDC001086.Location = New System.Drawing.Point(475, 133)
        txtDC001086.Name = "txtDC001086"
        txtDC001086.Properties.Appearance.Options.UseTextOptions = True
        txtDC001086.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001086.Properties.CharacterCasing = CharacterCasing.Upper
        CType(txtDC001086.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(txtDC001086.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(txtDC001086.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(txtDC001086.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(txtDC001086.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(txtDC001086.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroValue)
        CType(txtDC001086.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        txtDC001086.Properties.MaxLength = 11
        txtDC001086.Properties.NullText = "0"
        txtDC001086.Properties.NullValuePrompt = "0"
        txtDC001086.Properties.UseMaskAsDisplayFormat = True
        txtDC001086.Size = New System.Drawing.Size(100, 20)
        txtDC001086.TabIndex = 18
        '
        'txtDC001084
        '
        txtDC001084.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDC001084.Location = New System.Drawing.Point(192, 133)
        txtDC001084.Name = "txtDC001084"
        txtDC001084.Properties.Appearance.Options.UseTextOptions = True
        txtDC001084.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001084.Properties.CharacterCasing = CharacterCasing.Upper
        CType(txtDC001084.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(txtDC001084.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(txtDC001084.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(txtDC001084.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(txtDC001084.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(txtDC001084.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroValue)
        CType(txtDC001084.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        txtDC001084.Properties.MaxLength = 11
        txtDC001084.Properties.NullText = "0"
        txtDC001084.Properties.NullValuePrompt = "0"
        txtDC001084.Properties.UseMaskAsDisplayFormat = True
        txtDC001084.Size = New System.Drawing.Size(100, 20)
        txtDC001084.TabIndex = 15
        '
        'txtDC001083
        '
        txtDC001083.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDC001083.Location = New System.Drawing.Point(32, 133)
        txtDC001083.Name = "txtDC001083"
        txtDC001083.Properties.Appearance.Options.UseTextOptions = True
        txtDC001083.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001083.Properties.CharacterCasing = CharacterCasing.Upper
        CType(txtDC001083.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(txtDC001083.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(txtDC001083.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(txtDC001083.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(txtDC001083.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(txtDC001083.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroValue)
        CType(txtDC001083.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        txtDC001083.Properties.MaxLength = 11
        txtDC001083.Properties.NullText = "0"
        txtDC001083.Properties.NullValuePrompt = "0"
        txtDC001083.Properties.UseMaskAsDisplayFormat = True
        txtDC001083.Size = New System.Drawing.Size(100, 20)
        txtDC001083.TabIndex = 13
        '
        'txtDC001082
        '
        txtDC001082.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDC001082.Location = New System.Drawing.Point(512, 80)
        txtDC001082.Name = "txtDC001082"
        txtDC001082.Properties.Appearance.Options.UseTextOptions = True
        txtDC001082.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001082.Properties.CharacterCasing = CharacterCasing.Upper
        CType(txtDC001082.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(txtDC001082.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(txtDC001082.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(txtDC001082.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(txtDC001082.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(txtDC001082.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroValue)
        CType(txtDC001082.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        txtDC001082.Properties.MaxLength = 11
        txtDC001082.Properties.NullText = "0"
        txtDC001082.Properties.NullValuePrompt = "0"
        txtDC001082.Properties.UseMaskAsDisplayFormat = True
        txtDC001082.Size = New System.Drawing.Size(100, 20)
        txtDC001082.TabIndex = 11
        '
        'txtDC001081
        '
        txtDC001081.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDC001081.Location = New System.Drawing.Point(359, 80)
        txtDC001081.Name = "txtDC001081"
        txtDC001081.Properties.Appearance.Options.UseTextOptions = True
        txtDC001081.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001081.Properties.CharacterCasing = CharacterCasing.Upper
        CType(txtDC001081.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(txtDC001081.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(txtDC001081.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(txtDC001081.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(txtDC001081.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(txtDC001081.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroValue)
        CType(txtDC001081.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        txtDC001081.Properties.MaxLength = 11
        txtDC001081.Properties.NullText = "0"
        txtDC001081.Properties.NullValuePrompt = "0"
        txtDC001081.Properties.UseMaskAsDisplayFormat = True
        txtDC001081.Size = New System.Drawing.Size(100, 20)
        txtDC001081.TabIndex = 9
        '
        'cmbDC001080
        '
        cmbDC001080.Location = New System.Drawing.Point(171, 78)
        cmbDC001080.Name = "cmbDC001080"
        cmbDC001080.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbDC001080.Size = New System.Drawing.Size(164, 20)
        cmbDC001080.TabIndex = 7
        '
        'txtDC001079
        '
        txtDC001079.Location = New System.Drawing.Point(5, 78)
        txtDC001079.Name = "txtDC001079"
        txtDC001079.Properties.CharacterCasing = CharacterCasing.Upper
        txtDC001079.Properties.MaxLength = 16
        txtDC001079.Size = New System.Drawing.Size(160, 20)
        txtDC001079.TabIndex = 5
        '
        'txtDC001078
        '
        txtDC001078.Location = New System.Drawing.Point(198, 39)
        txtDC001078.Name = "txtDC001078"
        txtDC001078.Properties.CharacterCasing = CharacterCasing.Upper
        txtDC001078.Properties.MaxLength = 50
        txtDC001078.Size = New System.Drawing.Size(500, 20)
        txtDC001078.TabIndex = 3
        '
        'txtDC001077
        '
        txtDC001077.Location = New System.Drawing.Point(5, 39)
        txtDC001077.Name = "txtDC001077"
        txtDC001077.Properties.CharacterCasing = CharacterCasing.Upper
        txtDC001077.Properties.MaxLength = 16
        txtDC001077.Size = New System.Drawing.Size(160, 20)
        txtDC001077.TabIndex = 1
        '
        'Label519
        '
        Label519.AutoSize = True
        Label519.Location = New System.Drawing.Point(171, 62)
        Label519.Name = "Label519"
        Label519.Size = New System.Drawing.Size(76, 13)
        Label519.TabIndex = 6
        Label519.Text = "80 - Categoria"
        '
        'Label518
        '
        Label518.AutoSize = True
        Label518.Location = New System.Drawing.Point(5, 62)
        Label518.Name = "Label518"
        Label518.Size = New System.Drawing.Size(101, 13)
        Label518.TabIndex = 4
        Label518.Text = "79 - Codice azienda"
        '
        'Label504
        '
        Label504.BackColor = System.Drawing.Color.Transparent
        Label504.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label504.Location = New System.Drawing.Point(444, 103)
        Label504.Name = "Label504"
        Label504.Size = New System.Drawing.Size(152, 27)
        Label504.TabIndex = 17
        Label504.Text = "86 - Importo altri contributi"
        Label504.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label508
        '
        Label508.AutoSize = True
        Label508.Location = New System.Drawing.Point(195, 23)
        Label508.Name = "Label508"
        Label508.Size = New System.Drawing.Size(192, 13)
        Label508.TabIndex = 2
        Label508.Text = "78 - Denominazione Ente previdenziale"
        '
        'Label509
        '
        Label509.AutoSize = True
        Label509.Location = New System.Drawing.Point(5, 23)
        Label509.Name = "Label509"
        Label509.Size = New System.Drawing.Size(185, 13)
        Label509.TabIndex = 0
        Label509.Text = "77 - Codice fiscale Ente previdenziale"
        '
        'Label510
        '
        Label510.BackColor = System.Drawing.Color.Transparent
        Label510.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label510.Location = New System.Drawing.Point(168, 103)
        Label510.Name = "Label510"
        Label510.Size = New System.Drawing.Size(152, 27)
        Label510.TabIndex = 14
        Label510.Text = "84 - Contributi versati"
        Label510.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label511
        '
        Label511.BackColor = System.Drawing.Color.Transparent
        Label511.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label511.Location = New System.Drawing.Point(13, 103)
        Label511.Name = "Label511"
        Label511.Size = New System.Drawing.Size(152, 27)
        Label511.TabIndex = 12
        Label511.Text = "83 - Contributi a carico del lavoratore trattenuti"
        Label511.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label512
        '
        Label512.BackColor = System.Drawing.Color.Transparent
        Label512.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label512.Location = New System.Drawing.Point(492, 60)
        Label512.Name = "Label512"
        Label512.Size = New System.Drawing.Size(152, 15)
        Label512.TabIndex = 10
        Label512.Text = "82 - Contributi dovuti"
        Label512.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label513
        '
        Label513.BackColor = System.Drawing.Color.Transparent
        Label513.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label513.Location = New System.Drawing.Point(334, 60)
        Label513.Name = "Label513"
        Label513.Size = New System.Drawing.Size(152, 15)
        Label513.TabIndex = 8
        Label513.Text = "81 - Imponibile previdenziale"
        Label513.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl40
        '
        GroupControl40.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupControl40.Controls.Add(chkDC001096)
        GroupControl40.Controls.Add(txtDC001095)
        GroupControl40.Controls.Add(txtDC001094)
        GroupControl40.Controls.Add(txtDC001093)
        GroupControl40.Controls.Add(txtDC001092)
        GroupControl40.Controls.Add(cmbDC001091)
        GroupControl40.Controls.Add(Label263)
        GroupControl40.Controls.Add(Label262)
        GroupControl40.Controls.Add(Label261)
        GroupControl40.Controls.Add(Label260)
        GroupControl40.Controls.Add(Label259)
        GroupControl40.Location = New System.Drawing.Point(4, 253)
        GroupControl40.Name = "GroupControl40"
        GroupControl40.Size = New System.Drawing.Size(878, 71)
        GroupControl40.TabIndex = 2
        GroupControl40.Text = "DATI ASSICURATIVI INAIL"
        '
        'chkDC001096
        '
        chkDC001096.Location = New System.Drawing.Point(614, 39)
        chkDC001096.Name = "chkDC001096"
        chkDC001096.Properties.Caption = "96 - Personale viaggiante"
        chkDC001096.Size = New System.Drawing.Size(147, 20)
        chkDC001096.TabIndex = 10
        '
        'txtDC001095
        '
        txtDC001095.Location = New System.Drawing.Point(525, 39)
        txtDC001095.Name = "txtDC001095"
        txtDC001095.Properties.CharacterCasing = CharacterCasing.Upper
        txtDC001095.Properties.MaxLength = 4
        txtDC001095.Size = New System.Drawing.Size(50, 20)
        txtDC001095.TabIndex = 9
        '
        'txtDC001094
        '
        txtDC001094.EditValue = ""
        txtDC001094.Location = New System.Drawing.Point(404, 39)
        txtDC001094.Name = "txtDC001094"
        txtDC001094.Properties.Appearance.Options.UseTextOptions = True
        txtDC001094.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(txtDC001094.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        CType(txtDC001094.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "00/00")
        txtDC001094.Properties.MaxLength = 7
        txtDC001094.Size = New System.Drawing.Size(59, 20)
        txtDC001094.TabIndex = 7
        '
        'txtDC001093
        '
        txtDC001093.EditValue = ""
        txtDC001093.Location = New System.Drawing.Point(297, 39)
        txtDC001093.Name = "txtDC001093"
        txtDC001093.Properties.Appearance.Options.UseTextOptions = True
        txtDC001093.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(txtDC001093.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        CType(txtDC001093.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "00/00")
        txtDC001093.Properties.MaxLength = 7
        txtDC001093.Size = New System.Drawing.Size(59, 20)
        txtDC001093.TabIndex = 5
        '
        'txtDC001092
        '
        txtDC001092.EditValue = "0000000000"
        txtDC001092.Location = New System.Drawing.Point(112, 39)
        txtDC001092.Name = "txtDC001092"
        txtDC001092.Properties.Appearance.Options.UseTextOptions = True
        txtDC001092.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtDC001092.Properties.CharacterCasing = CharacterCasing.Upper
        CType(txtDC001092.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        CType(txtDC001092.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "ignoreMaskBlank=True")
        CType(txtDC001092.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "00000000000")
        CType(txtDC001092.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("placeholder", Global.Microsoft.VisualBasic.ChrW(48))
        txtDC001092.Properties.MaxLength = 11
        txtDC001092.Properties.UseMaskAsDisplayFormat = True
        txtDC001092.Size = New System.Drawing.Size(114, 20)
        txtDC001092.TabIndex = 3
        '
        'cmbDC001091
        '
        cmbDC001091.Location = New System.Drawing.Point(5, 39)
        cmbDC001091.Name = "cmbDC001091"
        cmbDC001091.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbDC001091.Size = New System.Drawing.Size(61, 20)
        cmbDC001091.TabIndex = 1
        '
        'Label263
        '
        Label263.AutoSize = True
        Label263.Location = New System.Drawing.Point(502, 23)
        Label263.Name = "Label263"
        Label263.Size = New System.Drawing.Size(103, 13)
        Label263.TabIndex = 8
        Label263.Text = "95 - Codice Comune"
        '
        'Label262
        '
        Label262.AutoSize = True
        Label262.Location = New System.Drawing.Point(387, 23)
        Label262.Name = "Label262"
        Label262.Size = New System.Drawing.Size(110, 13)
        Label262.TabIndex = 6
        Label262.Text = "94 - Data fine GG/MM"
        '
        'Label261
        '
        Label261.AutoSize = True
        Label261.Location = New System.Drawing.Point(266, 23)
        Label261.Name = "Label261"
        Label261.Size = New System.Drawing.Size(115, 13)
        Label261.TabIndex = 4
        Label261.Text = "93 - Data inizio GG/MM"
        '
        'Label260
        '
        Label260.AutoSize = True
        Label260.Location = New System.Drawing.Point(80, 23)
        Label260.Name = "Label260"
        Label260.Size = New System.Drawing.Size(186, 13)
        Label260.TabIndex = 2
        Label260.Text = "92 - Posizione assicurativa territoriale"
        '
        'Label259
        '
        Label259.AutoSize = True
        Label259.Location = New System.Drawing.Point(5, 23)
        Label259.Name = "Label259"
        Label259.Size = New System.Drawing.Size(70, 13)
        Label259.TabIndex = 0
        Label259.Text = "91 - Qualifica"
        '
        'UiTabPageG15
        '
        UiTabPageG15.Controls.Add(GroupControl42)
        UiTabPageG15.Controls.Add(GroupControl41)
        UiTabPageG15.Controls.Add(GroupControl29)
        UiTabPageG15.Name = "UiTabPageG15"
        UiTabPageG15.Size = New System.Drawing.Size(884, 521)
        UiTabPageG15.Text = "T.F.R.  pag.15"
        '
        'GroupControl42
        '
        GroupControl42.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupControl42.Controls.Add(txtDF001834)
        GroupControl42.Controls.Add(txtDF001833)
        GroupControl42.Controls.Add(txtDF001832)
        GroupControl42.Controls.Add(txtDF001831)
        GroupControl42.Controls.Add(txtDF001830)
        GroupControl42.Controls.Add(txtDF001829)
        GroupControl42.Controls.Add(txtDF001828)
        GroupControl42.Controls.Add(txtDF001827)
        GroupControl42.Controls.Add(txtDF001826)
        GroupControl42.Controls.Add(txtDF001825)
        GroupControl42.Controls.Add(txtDF001824)
        GroupControl42.Controls.Add(txtDF001823)
        GroupControl42.Controls.Add(txtDF001B22)
        GroupControl42.Controls.Add(txtDF001A22)
        GroupControl42.Controls.Add(txtDF001B21)
        GroupControl42.Controls.Add(txtDF001A21)
        GroupControl42.Controls.Add(txtDF001B20)
        GroupControl42.Controls.Add(txtDF001A20)
        GroupControl42.Controls.Add(Label534)
        GroupControl42.Controls.Add(Label533)
        GroupControl42.Controls.Add(Label529)
        GroupControl42.Controls.Add(Label530)
        GroupControl42.Controls.Add(Label531)
        GroupControl42.Controls.Add(Label532)
        GroupControl42.Controls.Add(Label528)
        GroupControl42.Controls.Add(Label527)
        GroupControl42.Controls.Add(Label526)
        GroupControl42.Controls.Add(Label525)
        GroupControl42.Controls.Add(Label524)
        GroupControl42.Controls.Add(Label523)
        GroupControl42.Controls.Add(Label520)
        GroupControl42.Controls.Add(Label521)
        GroupControl42.Controls.Add(Label522)
        GroupControl42.Controls.Add(Label514)
        GroupControl42.Controls.Add(Label515)
        GroupControl42.Controls.Add(Label516)
        GroupControl42.Controls.Add(Label505)
        GroupControl42.Controls.Add(Label506)
        GroupControl42.Controls.Add(Label507)
        GroupControl42.Controls.Add(Label503)
        GroupControl42.Location = New System.Drawing.Point(3, 290)
        GroupControl42.Name = "GroupControl42"
        GroupControl42.Size = New System.Drawing.Size(878, 191)
        GroupControl42.TabIndex = 3
        GroupControl42.Text = "INDENNITÀ EQUIPOLLENTI ED ALTRE INDENNITÀ"
        '
        'txtDF001834
        '
        txtDF001834.Location = New System.Drawing.Point(473, 153)
        txtDF001834.Name = "txtDF001834"
        txtDF001834.Properties.CharacterCasing = CharacterCasing.Upper
        txtDF001834.Properties.MaxLength = 16
        txtDF001834.Size = New System.Drawing.Size(160, 20)
        txtDF001834.TabIndex = 39
        '
        'txtDF001833
        '
        txtDF001833.Location = New System.Drawing.Point(317, 153)
        txtDF001833.Name = "txtDF001833"
        txtDF001833.Properties.Appearance.Options.UseTextOptions = True
        txtDF001833.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtDF001833.Properties.CharacterCasing = CharacterCasing.Upper
        txtDF001833.Properties.MaxLength = 4
        txtDF001833.Size = New System.Drawing.Size(40, 20)
        txtDF001833.TabIndex = 37
        '
        'txtDF001832
        '
        txtDF001832.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDF001832.Location = New System.Drawing.Point(200, 153)
        txtDF001832.Name = "txtDF001832"
        txtDF001832.Properties.Appearance.Options.UseTextOptions = True
        txtDF001832.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDF001832.Properties.CharacterCasing = CharacterCasing.Upper
        CType(txtDF001832.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(txtDF001832.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(txtDF001832.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(txtDF001832.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(txtDF001832.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(txtDF001832.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroValue)
        CType(txtDF001832.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
    End Sub

End Class
