Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.Label404.BackColor = System.Drawing.Color.Transparent
        Me.Label404.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label404.Location = New System.Drawing.Point(467, 42)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(152, 15)
        Me.Label404.TabIndex = 7
        Me.Label404.Text = "264 - non rimborsato"
        Me.Label404.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label405
        '
        Me.Label405.BackColor = System.Drawing.Color.Transparent
        Me.Label405.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label405.Location = New System.Drawing.Point(312, 42)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(152, 15)
        Me.Label405.TabIndex = 5
        Me.Label405.Text = "263 - non trattenuto"
        Me.Label405.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label406
        '
        Me.Label406.BackColor = System.Drawing.Color.Transparent
        Me.Label406.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label406.Location = New System.Drawing.Point(157, 42)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(152, 15)
        Me.Label406.TabIndex = 3
        Me.Label406.Text = "262 - Rimborsato"
        Me.Label406.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label407
        '
        Me.Label407.BackColor = System.Drawing.Color.Transparent
        Me.Label407.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label407.Location = New System.Drawing.Point(2, 42)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(152, 15)
        Me.Label407.TabIndex = 1
        Me.Label407.Text = "261 - Trattenuto"
        Me.Label407.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG4
        '
        Me.UiTabPageG4.Controls.Add(Me.GroupControl16)
        Me.UiTabPageG4.Controls.Add(Me.GroupControl15)
        Me.UiTabPageG4.Name = "UiTabPageG4"
        Me.UiTabPageG4.Size = New System.Drawing.Size(884, 521)
        Me.UiTabPageG4.Text = "FISCALI pag.4"
        '
        'GroupControl16
        '
        Me.GroupControl16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl16.Controls.Add(Me.txtDB001403)
        Me.GroupControl16.Controls.Add(Me.txtDB001400)
        Me.GroupControl16.Controls.Add(Me.txtDB001399)
        Me.GroupControl16.Controls.Add(Me.txtDB001398)
        Me.GroupControl16.Controls.Add(Me.cmbDB001397)
        Me.GroupControl16.Controls.Add(Me.txtDB001395)
        Me.GroupControl16.Controls.Add(Me.txtDB001394)
        Me.GroupControl16.Controls.Add(Me.txtDB001393)
        Me.GroupControl16.Controls.Add(Me.txtDB001392)
        Me.GroupControl16.Controls.Add(Me.txtDB001391)
        Me.GroupControl16.Controls.Add(Me.cmbDB001390)
        Me.GroupControl16.Controls.Add(Me.txtDB001385)
        Me.GroupControl16.Controls.Add(Me.txtDB001384)
        Me.GroupControl16.Controls.Add(Me.txtDB001383)
        Me.GroupControl16.Controls.Add(Me.txtDB001382)
        Me.GroupControl16.Controls.Add(Me.txtDB001381)
        Me.GroupControl16.Controls.Add(Me.txtDB001380)
        Me.GroupControl16.Controls.Add(Me.txtDB001379)
        Me.GroupControl16.Controls.Add(Me.txtDB001378)
        Me.GroupControl16.Controls.Add(Me.cmbDB001377)
        Me.GroupControl16.Controls.Add(Me.txtDB001376)
        Me.GroupControl16.Controls.Add(Me.txtDB001375)
        Me.GroupControl16.Controls.Add(Me.txtDB001374)
        Me.GroupControl16.Controls.Add(Me.txtDB001373)
        Me.GroupControl16.Controls.Add(Me.txtDB001372)
        Me.GroupControl16.Controls.Add(Me.txtDB001371)
        Me.GroupControl16.Controls.Add(Me.txtDB001370)
        Me.GroupControl16.Controls.Add(Me.txtDB001369)
        Me.GroupControl16.Controls.Add(Me.txtDB001367)
        Me.GroupControl16.Controls.Add(Me.txtDB001362)
        Me.GroupControl16.Controls.Add(Me.txtDB001361)
        Me.GroupControl16.Controls.Add(Me.Label821)
        Me.GroupControl16.Controls.Add(Me.Label816)
        Me.GroupControl16.Controls.Add(Me.Label817)
        Me.GroupControl16.Controls.Add(Me.Label818)
        Me.GroupControl16.Controls.Add(Me.Label819)
        Me.GroupControl16.Controls.Add(Me.Label820)
        Me.GroupControl16.Controls.Add(Me.Label815)
        Me.GroupControl16.Controls.Add(Me.Label814)
        Me.GroupControl16.Controls.Add(Me.Label813)
        Me.GroupControl16.Controls.Add(Me.Label812)
        Me.GroupControl16.Controls.Add(Me.Label780)
        Me.GroupControl16.Controls.Add(Me.Label779)
        Me.GroupControl16.Controls.Add(Me.Label778)
        Me.GroupControl16.Controls.Add(Me.Label777)
        Me.GroupControl16.Controls.Add(Me.Label776)
        Me.GroupControl16.Controls.Add(Me.Label775)
        Me.GroupControl16.Controls.Add(Me.Label774)
        Me.GroupControl16.Controls.Add(Me.Label773)
        Me.GroupControl16.Controls.Add(Me.Label337)
        Me.GroupControl16.Controls.Add(Me.Label338)
        Me.GroupControl16.Controls.Add(Me.Label44)
        Me.GroupControl16.Controls.Add(Me.Label118)
        Me.GroupControl16.Controls.Add(Me.Label116)
        Me.GroupControl16.Controls.Add(Me.Label117)
        Me.GroupControl16.Controls.Add(Me.Label111)
        Me.GroupControl16.Controls.Add(Me.Label112)
        Me.GroupControl16.Controls.Add(Me.Label113)
        Me.GroupControl16.Controls.Add(Me.Label114)
        Me.GroupControl16.Controls.Add(Me.Label115)
        Me.GroupControl16.Controls.Add(Me.Label109)
        Me.GroupControl16.Controls.Add(Me.Label110)
        Me.GroupControl16.Controls.Add(Me.Label102)
        Me.GroupControl16.Controls.Add(Me.Label107)
        Me.GroupControl16.Controls.Add(Me.Label108)
        Me.GroupControl16.Location = New System.Drawing.Point(3, 112)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(878, 404)
        Me.GroupControl16.TabIndex = 1
        Me.GroupControl16.Text = "DETRAZIONI E CREDITI"
        '
        'txtDB001403
        '
        Me.txtDB001403.Location = New System.Drawing.Point(660, 368)
        Me.txtDB001403.Name = "txtDB001403"
        Me.txtDB001403.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001403.Properties.MaxLength = 16
        Me.txtDB001403.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001403.TabIndex = 74
        '
        'txtDB001400
        '
        Me.txtDB001400.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001400.Location = New System.Drawing.Point(471, 368)
        Me.txtDB001400.Name = "txtDB001400"
        Me.txtDB001400.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001400.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001400.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001400.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001400.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001400.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001400.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001400.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001400.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001400.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001400.Properties.MaxLength = 11
        Me.txtDB001400.Properties.NullText = "0"
        Me.txtDB001400.Properties.NullValuePrompt = "0"
        Me.txtDB001400.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001400.Size = New System.Drawing.Size(120, 20)
        Me.txtDB001400.TabIndex = 72
        '
        'txtDB001399
        '
        Me.txtDB001399.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001399.Location = New System.Drawing.Point(314, 368)
        Me.txtDB001399.Name = "txtDB001399"
        Me.txtDB001399.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001399.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001399.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001399.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001399.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001399.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001399.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001399.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001399.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001399.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001399.Properties.MaxLength = 11
        Me.txtDB001399.Properties.NullText = "0"
        Me.txtDB001399.Properties.NullValuePrompt = "0"
        Me.txtDB001399.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001399.Size = New System.Drawing.Size(120, 20)
        Me.txtDB001399.TabIndex = 70
        '
        'txtDB001398
        '
        Me.txtDB001398.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001398.Location = New System.Drawing.Point(144, 368)
        Me.txtDB001398.Name = "txtDB001398"
        Me.txtDB001398.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001398.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001398.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001398.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001398.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001398.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001398.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001398.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001398.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001398.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001398.Properties.MaxLength = 11
        Me.txtDB001398.Properties.NullText = "0"
        Me.txtDB001398.Properties.NullValuePrompt = "0"
        Me.txtDB001398.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001398.Size = New System.Drawing.Size(120, 20)
        Me.txtDB001398.TabIndex = 68
        '
        'cmbDB001397
        '
        Me.cmbDB001397.Location = New System.Drawing.Point(33, 368)
        Me.cmbDB001397.Name = "cmbDB001397"
        Me.cmbDB001397.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001397.Size = New System.Drawing.Size(46, 20)
        Me.cmbDB001397.TabIndex = 66
        '
        'txtDB001395
        '
        Me.txtDB001395.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001395.Location = New System.Drawing.Point(605, 326)
        Me.txtDB001395.Name = "txtDB001395"
        Me.txtDB001395.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001395.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001395.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001395.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001395.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001395.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001395.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001395.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001395.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001395.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001395.Properties.MaxLength = 11
        Me.txtDB001395.Properties.NullText = "0"
        Me.txtDB001395.Properties.NullValuePrompt = "0"
        Me.txtDB001395.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001395.Size = New System.Drawing.Size(120, 20)
        Me.txtDB001395.TabIndex = 64
        '
        'txtDB001394
        '
        Me.txtDB001394.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001394.Location = New System.Drawing.Point(479, 327)
        Me.txtDB001394.Name = "txtDB001394"
        Me.txtDB001394.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001394.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001394.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001394.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001394.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001394.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001394.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001394.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001394.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001394.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001394.Properties.MaxLength = 11
        Me.txtDB001394.Properties.NullText = "0"
        Me.txtDB001394.Properties.NullValuePrompt = "0"
        Me.txtDB001394.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001394.Size = New System.Drawing.Size(120, 20)
        Me.txtDB001394.TabIndex = 62
        '
        'txtDB001393
        '
        Me.txtDB001393.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001393.Location = New System.Drawing.Point(353, 327)
        Me.txtDB001393.Name = "txtDB001393"
        Me.txtDB001393.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001393.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001393.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001393.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001393.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001393.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001393.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001393.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001393.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001393.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001393.Properties.MaxLength = 11
        Me.txtDB001393.Properties.NullText = "0"
        Me.txtDB001393.Properties.NullValuePrompt = "0"
        Me.txtDB001393.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001393.Size = New System.Drawing.Size(120, 20)
        Me.txtDB001393.TabIndex = 60
        '
        'txtDB001392
        '
        Me.txtDB001392.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001392.Location = New System.Drawing.Point(227, 327)
        Me.txtDB001392.Name = "txtDB001392"
        Me.txtDB001392.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001392.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001392.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001392.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001392.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001392.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001392.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001392.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001392.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001392.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001392.Properties.MaxLength = 11
        Me.txtDB001392.Properties.NullText = "0"
        Me.txtDB001392.Properties.NullValuePrompt = "0"
        Me.txtDB001392.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001392.Size = New System.Drawing.Size(120, 20)
        Me.txtDB001392.TabIndex = 58
        '
        'txtDB001391
        '
        Me.txtDB001391.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001391.Location = New System.Drawing.Point(101, 327)
        Me.txtDB001391.Name = "txtDB001391"
        Me.txtDB001391.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001391.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001391.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001391.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001391.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001391.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001391.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001391.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001391.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001391.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001391.Properties.MaxLength = 11
        Me.txtDB001391.Properties.NullText = "0"
        Me.txtDB001391.Properties.NullValuePrompt = "0"
        Me.txtDB001391.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001391.Size = New System.Drawing.Size(120, 20)
        Me.txtDB001391.TabIndex = 56
        '
        'cmbDB001390
        '
        Me.cmbDB001390.Location = New System.Drawing.Point(33, 327)
        Me.cmbDB001390.Name = "cmbDB001390"
        Me.cmbDB001390.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001390.Size = New System.Drawing.Size(46, 20)
        Me.cmbDB001390.TabIndex = 54
        '
        'txtDB001385
        '
        Me.txtDB001385.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001385.Location = New System.Drawing.Point(660, 256)
        Me.txtDB001385.Name = "txtDB001385"
        Me.txtDB001385.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001385.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001385.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001385.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001385.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001385.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001385.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001385.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001385.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001385.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001385.Properties.MaxLength = 11
        Me.txtDB001385.Properties.NullText = "0"
        Me.txtDB001385.Properties.NullValuePrompt = "0"
        Me.txtDB001385.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001385.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001385.TabIndex = 51
        '
        'txtDB001384
        '
        Me.txtDB001384.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001384.Location = New System.Drawing.Point(504, 256)
        Me.txtDB001384.Name = "txtDB001384"
        Me.txtDB001384.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001384.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001384.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001384.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001384.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001384.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001384.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001384.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001384.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001384.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001384.Properties.MaxLength = 11
        Me.txtDB001384.Properties.NullText = "0"
        Me.txtDB001384.Properties.NullValuePrompt = "0"
        Me.txtDB001384.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001384.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001384.TabIndex = 49
        '
        'txtDB001383
        '
        Me.txtDB001383.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001383.Location = New System.Drawing.Point(348, 256)
        Me.txtDB001383.Name = "txtDB001383"
        Me.txtDB001383.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001383.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001383.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001383.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001383.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001383.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001383.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001383.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001383.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001383.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001383.Properties.MaxLength = 11
        Me.txtDB001383.Properties.NullText = "0"
        Me.txtDB001383.Properties.NullValuePrompt = "0"
        Me.txtDB001383.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001383.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001383.TabIndex = 47
        '
        'txtDB001382
        '
        Me.txtDB001382.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001382.Location = New System.Drawing.Point(169, 256)
        Me.txtDB001382.Name = "txtDB001382"
        Me.txtDB001382.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001382.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001382.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001382.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001382.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001382.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001382.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001382.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001382.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001382.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001382.Properties.MaxLength = 11
        Me.txtDB001382.Properties.NullText = "0"
        Me.txtDB001382.Properties.NullValuePrompt = "0"
        Me.txtDB001382.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001382.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001382.TabIndex = 44
        '
        'txtDB001381
        '
        Me.txtDB001381.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001381.Location = New System.Drawing.Point(12, 256)
        Me.txtDB001381.Name = "txtDB001381"
        Me.txtDB001381.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001381.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001381.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001381.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001381.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001381.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001381.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001381.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001381.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001381.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001381.Properties.MaxLength = 11
        Me.txtDB001381.Properties.NullText = "0"
        Me.txtDB001381.Properties.NullValuePrompt = "0"
        Me.txtDB001381.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001381.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001381.TabIndex = 42
        '
        'txtDB001380
        '
        Me.txtDB001380.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001380.Location = New System.Drawing.Point(632, 196)
        Me.txtDB001380.Name = "txtDB001380"
        Me.txtDB001380.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001380.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001380.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001380.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001380.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001380.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001380.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001380.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001380.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001380.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001380.Properties.MaxLength = 11
        Me.txtDB001380.Properties.NullText = "0"
        Me.txtDB001380.Properties.NullValuePrompt = "0"
        Me.txtDB001380.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001380.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001380.TabIndex = 39
        '
        'txtDB001379
        '
        Me.txtDB001379.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001379.Location = New System.Drawing.Point(475, 196)
        Me.txtDB001379.Name = "txtDB001379"
        Me.txtDB001379.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001379.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001379.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001379.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001379.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001379.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001379.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001379.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001379.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001379.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001379.Properties.MaxLength = 11
        Me.txtDB001379.Properties.NullText = "0"
        Me.txtDB001379.Properties.NullValuePrompt = "0"
        Me.txtDB001379.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001379.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001379.TabIndex = 37
        '
        'txtDB001378
        '
        Me.txtDB001378.Location = New System.Drawing.Point(314, 196)
        Me.txtDB001378.Name = "txtDB001378"
        Me.txtDB001378.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001378.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001378.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001378.Properties.MaxLength = 4
        Me.txtDB001378.Size = New System.Drawing.Size(60, 20)
        Me.txtDB001378.TabIndex = 35
        '
        'cmbDB001377
        '
        Me.cmbDB001377.Location = New System.Drawing.Point(8, 196)
        Me.cmbDB001377.Name = "cmbDB001377"
        Me.cmbDB001377.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001377.Size = New System.Drawing.Size(160, 20)
        Me.cmbDB001377.TabIndex = 33
        '
        'txtDB001376
        '
        Me.txtDB001376.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001376.Location = New System.Drawing.Point(632, 156)
        Me.txtDB001376.Name = "txtDB001376"
        Me.txtDB001376.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001376.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001376.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001376.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001376.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001376.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001376.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001376.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001376.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001376.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001376.Properties.MaxLength = 11
        Me.txtDB001376.Properties.NullText = "0"
        Me.txtDB001376.Properties.NullValuePrompt = "0"
        Me.txtDB001376.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001376.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001376.TabIndex = 31
        '
        'txtDB001375
        '
        Me.txtDB001375.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001375.Location = New System.Drawing.Point(476, 157)
        Me.txtDB001375.Name = "txtDB001375"
        Me.txtDB001375.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001375.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001375.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001375.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001375.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001375.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001375.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001375.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001375.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001375.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001375.Properties.MaxLength = 11
        Me.txtDB001375.Properties.NullText = "0"
        Me.txtDB001375.Properties.NullValuePrompt = "0"
        Me.txtDB001375.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001375.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001375.TabIndex = 29
        '
        'txtDB001374
        '
        Me.txtDB001374.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001374.Location = New System.Drawing.Point(320, 157)
        Me.txtDB001374.Name = "txtDB001374"
        Me.txtDB001374.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001374.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001374.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001374.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001374.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001374.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001374.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001374.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001374.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001374.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001374.Properties.MaxLength = 11
        Me.txtDB001374.Properties.NullText = "0"
        Me.txtDB001374.Properties.NullValuePrompt = "0"
        Me.txtDB001374.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001374.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001374.TabIndex = 27
        '
        'txtDB001373
        '
        Me.txtDB001373.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001373.Location = New System.Drawing.Point(164, 157)
        Me.txtDB001373.Name = "txtDB001373"
        Me.txtDB001373.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001373.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001373.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001373.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001373.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001373.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001373.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001373.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001373.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001373.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001373.Properties.MaxLength = 11
        Me.txtDB001373.Properties.NullText = "0"
        Me.txtDB001373.Properties.NullValuePrompt = "0"
        Me.txtDB001373.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001373.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001373.TabIndex = 25
        '
        'txtDB001372
        '
        Me.txtDB001372.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001372.Location = New System.Drawing.Point(8, 157)
        Me.txtDB001372.Name = "txtDB001372"
        Me.txtDB001372.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001372.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001372.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001372.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001372.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001372.Properties.MaskSettings.Set("hideInsignificantZeros", False)
    End Sub

End Class
