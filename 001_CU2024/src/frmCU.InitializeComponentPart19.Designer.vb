Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Me.txtDB001582.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001582.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001582.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001582.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001582.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001582.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001582.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001582.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001582.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001582.Properties.MaxLength = 11
        Me.txtDB001582.Properties.NullText = "0"
        Me.txtDB001582.Properties.NullValuePrompt = "0"
        Me.txtDB001582.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001582.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001582.TabIndex = 23
        '
        'Label840
        '
        Me.Label840.BackColor = System.Drawing.Color.Transparent
        Me.Label840.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label840.Location = New System.Drawing.Point(773, 91)
        Me.Label840.Name = "Label840"
        Me.Label840.Size = New System.Drawing.Size(100, 27)
        Me.Label840.TabIndex = 24
        Me.Label840.Text = "583 - di cui Bonus carburante"
        Me.Label840.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001613
        '
        Me.txtDB001613.Location = New System.Drawing.Point(489, 312)
        Me.txtDB001613.Name = "txtDB001613"
        Me.txtDB001613.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001613.Properties.MaxLength = 16
        Me.txtDB001613.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001613.TabIndex = 58
        '
        'cmbDB001614
        '
        Me.cmbDB001614.Location = New System.Drawing.Point(749, 314)
        Me.cmbDB001614.Name = "cmbDB001614"
        Me.cmbDB001614.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001614.Size = New System.Drawing.Size(53, 20)
        Me.cmbDB001614.TabIndex = 60
        '
        'txtDB001620
        '
        Me.txtDB001620.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001620.Location = New System.Drawing.Point(705, 364)
        Me.txtDB001620.Name = "txtDB001620"
        Me.txtDB001620.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001620.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001620.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001620.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001620.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001620.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001620.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001620.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001620.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001620.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001620.Properties.MaxLength = 11
        Me.txtDB001620.Properties.NullText = "0"
        Me.txtDB001620.Properties.NullValuePrompt = "0"
        Me.txtDB001620.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001620.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001620.TabIndex = 72
        '
        'txtDB001619
        '
        Me.txtDB001619.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001619.Location = New System.Drawing.Point(554, 367)
        Me.txtDB001619.Name = "txtDB001619"
        Me.txtDB001619.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001619.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001619.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001619.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001619.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001619.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001619.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001619.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001619.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001619.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001619.Properties.MaxLength = 11
        Me.txtDB001619.Properties.NullText = "0"
        Me.txtDB001619.Properties.NullValuePrompt = "0"
        Me.txtDB001619.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001619.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001619.TabIndex = 70
        '
        'txtDB001618
        '
        Me.txtDB001618.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001618.Location = New System.Drawing.Point(408, 364)
        Me.txtDB001618.Name = "txtDB001618"
        Me.txtDB001618.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001618.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001618.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001618.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001618.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001618.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001618.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001618.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001618.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001618.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001618.Properties.MaxLength = 11
        Me.txtDB001618.Properties.NullText = "0"
        Me.txtDB001618.Properties.NullValuePrompt = "0"
        Me.txtDB001618.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001618.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001618.TabIndex = 68
        '
        'txtDB001617
        '
        Me.txtDB001617.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001617.Location = New System.Drawing.Point(302, 364)
        Me.txtDB001617.Name = "txtDB001617"
        Me.txtDB001617.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001617.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001617.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001617.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001617.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001617.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001617.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001617.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001617.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001617.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001617.Properties.MaxLength = 11
        Me.txtDB001617.Properties.NullText = "0"
        Me.txtDB001617.Properties.NullValuePrompt = "0"
        Me.txtDB001617.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001617.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001617.TabIndex = 66
        '
        'txtDB001616
        '
        Me.txtDB001616.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001616.Location = New System.Drawing.Point(196, 365)
        Me.txtDB001616.Name = "txtDB001616"
        Me.txtDB001616.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001616.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001616.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001616.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001616.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001616.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001616.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001616.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001616.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001616.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001616.Properties.MaxLength = 11
        Me.txtDB001616.Properties.NullText = "0"
        Me.txtDB001616.Properties.NullValuePrompt = "0"
        Me.txtDB001616.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001616.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001616.TabIndex = 64
        '
        'txtDB001615
        '
        Me.txtDB001615.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001615.Location = New System.Drawing.Point(66, 368)
        Me.txtDB001615.Name = "txtDB001615"
        Me.txtDB001615.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001615.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001615.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001615.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001615.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001615.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001615.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001615.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001615.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001615.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001615.Properties.MaxLength = 11
        Me.txtDB001615.Properties.NullText = "0"
        Me.txtDB001615.Properties.NullValuePrompt = "0"
        Me.txtDB001615.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001615.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001615.TabIndex = 62
        '
        'txtDB001612
        '
        Me.txtDB001612.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001612.Location = New System.Drawing.Point(317, 314)
        Me.txtDB001612.Name = "txtDB001612"
        Me.txtDB001612.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001612.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001612.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001612.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001612.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001612.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001612.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001612.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001612.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001612.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001612.Properties.MaxLength = 11
        Me.txtDB001612.Properties.NullText = "0"
        Me.txtDB001612.Properties.NullValuePrompt = "0"
        Me.txtDB001612.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001612.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001612.TabIndex = 56
        '
        'txtDB001611
        '
        Me.txtDB001611.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001611.Location = New System.Drawing.Point(73, 314)
        Me.txtDB001611.Name = "txtDB001611"
        Me.txtDB001611.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001611.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001611.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001611.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001611.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001611.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001611.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001611.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001611.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001611.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001611.Properties.MaxLength = 11
        Me.txtDB001611.Properties.NullText = "0"
        Me.txtDB001611.Properties.NullValuePrompt = "0"
        Me.txtDB001611.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001611.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001611.TabIndex = 54
        '
        'txtDB001601
        '
        Me.txtDB001601.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001601.Location = New System.Drawing.Point(489, 240)
        Me.txtDB001601.Name = "txtDB001601"
        Me.txtDB001601.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001601.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001601.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001601.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001601.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001601.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001601.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001601.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001601.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001601.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001601.Properties.MaxLength = 11
        Me.txtDB001601.Properties.NullText = "0"
        Me.txtDB001601.Properties.NullValuePrompt = "0"
        Me.txtDB001601.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001601.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001601.TabIndex = 47
        '
        'txtDB001600
        '
        Me.txtDB001600.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001600.Location = New System.Drawing.Point(370, 240)
        Me.txtDB001600.Name = "txtDB001600"
        Me.txtDB001600.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001600.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001600.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001600.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001600.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001600.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001600.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001600.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001600.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001600.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001600.Properties.MaxLength = 11
        Me.txtDB001600.Properties.NullText = "0"
        Me.txtDB001600.Properties.NullValuePrompt = "0"
        Me.txtDB001600.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001600.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001600.TabIndex = 45
        '
        'txtDB001599
        '
        Me.txtDB001599.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001599.Location = New System.Drawing.Point(250, 240)
        Me.txtDB001599.Name = "txtDB001599"
        Me.txtDB001599.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001599.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001599.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001599.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001599.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001599.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001599.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001599.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001599.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001599.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001599.Properties.MaxLength = 11
        Me.txtDB001599.Properties.NullText = "0"
        Me.txtDB001599.Properties.NullValuePrompt = "0"
        Me.txtDB001599.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001599.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001599.TabIndex = 43
        '
        'txtDB001598
        '
        Me.txtDB001598.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001598.Location = New System.Drawing.Point(134, 240)
        Me.txtDB001598.Name = "txtDB001598"
        Me.txtDB001598.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001598.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001598.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001598.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001598.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001598.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001598.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001598.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001598.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001598.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001598.Properties.MaxLength = 11
        Me.txtDB001598.Properties.NullText = "0"
        Me.txtDB001598.Properties.NullValuePrompt = "0"
        Me.txtDB001598.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001598.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001598.TabIndex = 41
        '
        'txtDB001597
        '
        Me.txtDB001597.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001597.Location = New System.Drawing.Point(28, 240)
        Me.txtDB001597.Name = "txtDB001597"
        Me.txtDB001597.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001597.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001597.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001597.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001597.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001597.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001597.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001597.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001597.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001597.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001597.Properties.MaxLength = 11
        Me.txtDB001597.Properties.NullText = "0"
        Me.txtDB001597.Properties.NullValuePrompt = "0"
        Me.txtDB001597.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001597.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001597.TabIndex = 39
        '
        'txtDB001596
        '
        Me.txtDB001596.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001596.Location = New System.Drawing.Point(747, 174)
        Me.txtDB001596.Name = "txtDB001596"
        Me.txtDB001596.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001596.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001596.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001596.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001596.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001596.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001596.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001596.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001596.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001596.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001596.Properties.MaxLength = 11
        Me.txtDB001596.Properties.NullText = "0"
        Me.txtDB001596.Properties.NullValuePrompt = "0"
        Me.txtDB001596.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001596.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001596.TabIndex = 37
        '
        'txtDB001595
        '
        Me.txtDB001595.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001595.Location = New System.Drawing.Point(598, 174)
        Me.txtDB001595.Name = "txtDB001595"
        Me.txtDB001595.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001595.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001595.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001595.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001595.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001595.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001595.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001595.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001595.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001595.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001595.Properties.MaxLength = 11
        Me.txtDB001595.Properties.NullText = "0"
        Me.txtDB001595.Properties.NullValuePrompt = "0"
        Me.txtDB001595.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001595.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001595.TabIndex = 35
        '
        'txtDB001594
        '
        Me.txtDB001594.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001594.Location = New System.Drawing.Point(397, 174)
        Me.txtDB001594.Name = "txtDB001594"
        Me.txtDB001594.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001594.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001594.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001594.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001594.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001594.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001594.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001594.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001594.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001594.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001594.Properties.MaxLength = 11
        Me.txtDB001594.Properties.NullText = "0"
        Me.txtDB001594.Properties.NullValuePrompt = "0"
        Me.txtDB001594.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001594.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001594.TabIndex = 33
        '
        'txtDB001593
        '
        Me.txtDB001593.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001593.Location = New System.Drawing.Point(250, 174)
        Me.txtDB001593.Name = "txtDB001593"
        Me.txtDB001593.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001593.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001593.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001593.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001593.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001593.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001593.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001593.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001593.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001593.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001593.Properties.MaxLength = 11
        Me.txtDB001593.Properties.NullText = "0"
        Me.txtDB001593.Properties.NullValuePrompt = "0"
        Me.txtDB001593.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001593.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001593.TabIndex = 31
        '
        'txtDB001592
        '
        Me.txtDB001592.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001592.Location = New System.Drawing.Point(106, 174)
        Me.txtDB001592.Name = "txtDB001592"
        Me.txtDB001592.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001592.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001592.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001592.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001592.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001592.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001592.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001592.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001592.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001592.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001592.Properties.MaxLength = 11
        Me.txtDB001592.Properties.NullText = "0"
        Me.txtDB001592.Properties.NullValuePrompt = "0"
        Me.txtDB001592.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001592.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001592.TabIndex = 29
        '
        'cmbDB001591
        '
        Me.cmbDB001591.Location = New System.Drawing.Point(14, 174)
        Me.cmbDB001591.Name = "cmbDB001591"
        Me.cmbDB001591.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001591.Size = New System.Drawing.Size(53, 20)
        Me.cmbDB001591.TabIndex = 27
        '
        'txtDB001581
        '
        Me.txtDB001581.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001581.Location = New System.Drawing.Point(505, 121)
        Me.txtDB001581.Name = "txtDB001581"
        Me.txtDB001581.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001581.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001581.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001581.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001581.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001581.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001581.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001581.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001581.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001581.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001581.Properties.MaxLength = 11
        Me.txtDB001581.Properties.NullText = "0"
        Me.txtDB001581.Properties.NullValuePrompt = "0"
        Me.txtDB001581.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001581.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001581.TabIndex = 21
        '
        'txtDB001580
        '
        Me.txtDB001580.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001580.Location = New System.Drawing.Point(340, 123)
        Me.txtDB001580.Name = "txtDB001580"
        Me.txtDB001580.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001580.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001580.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001580.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001580.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001580.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001580.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001580.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001580.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001580.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001580.Properties.MaxLength = 11
        Me.txtDB001580.Properties.NullText = "0"
        Me.txtDB001580.Properties.NullValuePrompt = "0"
        Me.txtDB001580.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001580.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001580.TabIndex = 19
        '
        'txtDB001579
        '
        Me.txtDB001579.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001579.Location = New System.Drawing.Point(206, 121)
        Me.txtDB001579.Name = "txtDB001579"
        Me.txtDB001579.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001579.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001579.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001579.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001579.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001579.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001579.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001579.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001579.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001579.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001579.Properties.MaxLength = 11
        Me.txtDB001579.Properties.NullText = "0"
        Me.txtDB001579.Properties.NullValuePrompt = "0"
        Me.txtDB001579.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001579.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001579.TabIndex = 17
        '
        'txtDB001578
        '
        Me.txtDB001578.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001578.Location = New System.Drawing.Point(48, 121)
        Me.txtDB001578.Name = "txtDB001578"
        Me.txtDB001578.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001578.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001578.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001578.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001578.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001578.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001578.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001578.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001578.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001578.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001578.Properties.MaxLength = 11
        Me.txtDB001578.Properties.NullText = "0"
        Me.txtDB001578.Properties.NullValuePrompt = "0"
        Me.txtDB001578.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001578.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001578.TabIndex = 15
        '
        'txtDB001577
        '
        Me.txtDB001577.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001577.Location = New System.Drawing.Point(679, 66)
        Me.txtDB001577.Name = "txtDB001577"
        Me.txtDB001577.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001577.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001577.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001577.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001577.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001577.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001577.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001577.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001577.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001577.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001577.Properties.MaxLength = 11
        Me.txtDB001577.Properties.NullText = "0"
        Me.txtDB001577.Properties.NullValuePrompt = "0"
        Me.txtDB001577.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001577.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001577.TabIndex = 13
        '
        'txtDB001576
        '
        Me.txtDB001576.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001576.Location = New System.Drawing.Point(573, 68)
        Me.txtDB001576.Name = "txtDB001576"
        Me.txtDB001576.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001576.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001576.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001576.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001576.Properties.MaskSettings.Set("mask", "n")
    End Sub
End Class
