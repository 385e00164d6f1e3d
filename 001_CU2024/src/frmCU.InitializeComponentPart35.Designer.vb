Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart35()
        Me.txtAU001022.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001022.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001022.TabIndex = 0
        Me.txtAU001021.EditValue = New Decimal(0)
        Me.txtAU001021.Location = New System.Drawing.Point(206, 355)
        Me.txtAU001021.Name = "txtAU001021"
        Me.txtAU001021.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001021.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001021.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001021.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtAU001021.Properties.MaskSettings.Set("mask", "n")
        Me.txtAU001021.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtAU001021.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtAU001021.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtAU001021.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtAU001021.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtAU001021.Properties.MaxLength = 11
        Me.txtAU001021.Properties.NullText = "0"
        Me.txtAU001021.Properties.NullValuePrompt = "0"
        Me.txtAU001021.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001021.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001021.TabIndex = 39
        Me.txtAU001020.EditValue = New Decimal(0)
        Me.txtAU001020.Location = New System.Drawing.Point(21, 355)
        Me.txtAU001020.Name = "txtAU001020"
        Me.txtAU001020.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001020.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001020.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001020.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtAU001020.Properties.MaskSettings.Set("mask", "n")
        Me.txtAU001020.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtAU001020.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtAU001020.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtAU001020.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtAU001020.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtAU001020.Properties.MaxLength = 11
        Me.txtAU001020.Properties.NullText = "0"
        Me.txtAU001020.Properties.NullValuePrompt = "0"
        Me.txtAU001020.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001020.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001020.TabIndex = 37
        Me.txtAU001019.EditValue = New Decimal(0)
        Me.txtAU001019.Location = New System.Drawing.Point(564, 297)
        Me.txtAU001019.Name = "txtAU001019"
        Me.txtAU001019.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001019.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001019.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001019.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtAU001019.Properties.MaskSettings.Set("mask", "n")
        Me.txtAU001019.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtAU001019.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtAU001019.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtAU001019.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtAU001019.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtAU001019.Properties.MaxLength = 11
        Me.txtAU001019.Properties.NullText = "0"
        Me.txtAU001019.Properties.NullValuePrompt = "0"
        Me.txtAU001019.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001019.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001019.TabIndex = 35
        Me.txtAU001018.EditValue = New Decimal(0)
        Me.txtAU001018.Location = New System.Drawing.Point(384, 297)
        Me.txtAU001018.Name = "txtAU001018"
        Me.txtAU001018.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001018.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001018.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001018.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtAU001018.Properties.MaskSettings.Set("mask", "n")
        Me.txtAU001018.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtAU001018.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtAU001018.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtAU001018.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtAU001018.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtAU001018.Properties.MaxLength = 11
        Me.txtAU001018.Properties.NullText = "0"
        Me.txtAU001018.Properties.NullValuePrompt = "0"
        Me.txtAU001018.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001018.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001018.TabIndex = 33
        Me.txtAU001017.EditValue = New Decimal(0)
        Me.txtAU001017.Location = New System.Drawing.Point(206, 297)
        Me.txtAU001017.Name = "txtAU001017"
        Me.txtAU001017.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001017.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001017.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001017.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtAU001017.Properties.MaskSettings.Set("mask", "n")
        Me.txtAU001017.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtAU001017.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtAU001017.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtAU001017.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtAU001017.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtAU001017.Properties.MaxLength = 11
        Me.txtAU001017.Properties.NullText = "0"
        Me.txtAU001017.Properties.NullValuePrompt = "0"
        Me.txtAU001017.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001017.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001017.TabIndex = 31
        Me.txtAU001016.EditValue = New Decimal(0)
        Me.txtAU001016.Location = New System.Drawing.Point(21, 297)
        Me.txtAU001016.Name = "txtAU001016"
        Me.txtAU001016.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001016.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001016.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001016.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtAU001016.Properties.MaskSettings.Set("mask", "n")
        Me.txtAU001016.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtAU001016.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtAU001016.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtAU001016.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtAU001016.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtAU001016.Properties.MaxLength = 11
        Me.txtAU001016.Properties.NullText = "0"
        Me.txtAU001016.Properties.NullValuePrompt = "0"
        Me.txtAU001016.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001016.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001016.TabIndex = 29
        Me.txtAU001015.EditValue = New Decimal(0)
        Me.txtAU001015.Location = New System.Drawing.Point(564, 237)
        Me.txtAU001015.Name = "txtAU001015"
        Me.txtAU001015.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001015.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001015.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001015.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtAU001015.Properties.MaskSettings.Set("mask", "n")
        Me.txtAU001015.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtAU001015.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtAU001015.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtAU001015.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtAU001015.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtAU001015.Properties.MaxLength = 11
        Me.txtAU001015.Properties.NullText = "0"
        Me.txtAU001015.Properties.NullValuePrompt = "0"
        Me.txtAU001015.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001015.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001015.TabIndex = 27
        Me.txtAU001014.EditValue = New Decimal(0)
        Me.txtAU001014.Location = New System.Drawing.Point(384, 237)
        Me.txtAU001014.Name = "txtAU001014"
        Me.txtAU001014.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001014.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001014.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001014.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtAU001014.Properties.MaskSettings.Set("mask", "n")
        Me.txtAU001014.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtAU001014.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtAU001014.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtAU001014.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtAU001014.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtAU001014.Properties.MaxLength = 11
        Me.txtAU001014.Properties.NullText = "0"
        Me.txtAU001014.Properties.NullValuePrompt = "0"
        Me.txtAU001014.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001014.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001014.TabIndex = 25
        Me.txtAU001013.EditValue = New Decimal(0)
        Me.txtAU001013.Location = New System.Drawing.Point(206, 237)
        Me.txtAU001013.Name = "txtAU001013"
        Me.txtAU001013.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001013.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001013.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001013.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtAU001013.Properties.MaskSettings.Set("mask", "n")
        Me.txtAU001013.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtAU001013.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtAU001013.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtAU001013.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtAU001013.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtAU001013.Properties.MaxLength = 11
        Me.txtAU001013.Properties.NullText = "0"
        Me.txtAU001013.Properties.NullValuePrompt = "0"
        Me.txtAU001013.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001013.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001013.TabIndex = 23
        Me.txtAU001012.EditValue = New Decimal(0)
        Me.txtAU001012.Location = New System.Drawing.Point(21, 237)
        Me.txtAU001012.Name = "txtAU001012"
        Me.txtAU001012.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001012.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001012.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001012.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtAU001012.Properties.MaskSettings.Set("mask", "n")
        Me.txtAU001012.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtAU001012.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtAU001012.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtAU001012.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtAU001012.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtAU001012.Properties.MaxLength = 11
        Me.txtAU001012.Properties.NullText = "0"
        Me.txtAU001012.Properties.NullValuePrompt = "0"
        Me.txtAU001012.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001012.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001012.TabIndex = 21
        Me.txtAU001011.EditValue = New Decimal(0)
        Me.txtAU001011.Location = New System.Drawing.Point(564, 179)
        Me.txtAU001011.Name = "txtAU001011"
        Me.txtAU001011.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001011.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001011.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001011.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtAU001011.Properties.MaskSettings.Set("mask", "n")
        Me.txtAU001011.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtAU001011.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtAU001011.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtAU001011.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtAU001011.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtAU001011.Properties.MaxLength = 11
        Me.txtAU001011.Properties.NullText = "0"
        Me.txtAU001011.Properties.NullValuePrompt = "0"
        Me.txtAU001011.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001011.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001011.TabIndex = 19
        Me.txtAU001010.EditValue = New Decimal(0)
        Me.txtAU001010.Location = New System.Drawing.Point(384, 179)
        Me.txtAU001010.Name = "txtAU001010"
        Me.txtAU001010.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001010.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001010.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001010.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtAU001010.Properties.MaskSettings.Set("mask", "n")
        Me.txtAU001010.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtAU001010.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtAU001010.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtAU001010.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtAU001010.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtAU001010.Properties.MaxLength = 11
        Me.txtAU001010.Properties.NullText = "0"
        Me.txtAU001010.Properties.NullValuePrompt = "0"
        Me.txtAU001010.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001010.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001010.TabIndex = 17
        Me.txtAU001009.EditValue = New Decimal(0)
        Me.txtAU001009.Location = New System.Drawing.Point(206, 179)
        Me.txtAU001009.Name = "txtAU001009"
        Me.txtAU001009.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001009.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001009.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001009.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtAU001009.Properties.MaskSettings.Set("mask", "n")
        Me.txtAU001009.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtAU001009.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtAU001009.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtAU001009.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtAU001009.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtAU001009.Properties.MaxLength = 11
        Me.txtAU001009.Properties.NullText = "0"
        Me.txtAU001009.Properties.NullValuePrompt = "0"
        Me.txtAU001009.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001009.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001009.TabIndex = 15
        Me.txtAU001008.EditValue = New Decimal(0)
        Me.txtAU001008.Location = New System.Drawing.Point(21, 179)
        Me.txtAU001008.Name = "txtAU001008"
        Me.txtAU001008.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001008.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001008.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001008.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtAU001008.Properties.MaskSettings.Set("mask", "n")
        Me.txtAU001008.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtAU001008.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtAU001008.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtAU001008.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtAU001008.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtAU001008.Properties.MaxLength = 11
        Me.txtAU001008.Properties.NullText = "0"
        Me.txtAU001008.Properties.NullValuePrompt = "0"
        Me.txtAU001008.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001008.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001008.TabIndex = 13
        Me.txtAU001007.EditValue = New Decimal(0)
        Me.txtAU001007.Location = New System.Drawing.Point(564, 137)
        Me.txtAU001007.Name = "txtAU001007"
        Me.txtAU001007.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001007.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001007.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001007.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtAU001007.Properties.MaskSettings.Set("mask", "n")
        Me.txtAU001007.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtAU001007.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtAU001007.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtAU001007.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtAU001007.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtAU001007.Properties.MaxLength = 11
        Me.txtAU001007.Properties.NullText = "0"
        Me.txtAU001007.Properties.NullValuePrompt = "0"
        Me.txtAU001007.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001007.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001007.TabIndex = 11
        Me.cmbAU001006.Location = New System.Drawing.Point(21, 137)
        Me.cmbAU001006.Name = "cmbAU001006"
        Me.cmbAU001006.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAU001006.Size = New System.Drawing.Size(503, 20)
        Me.cmbAU001006.TabIndex = 9
        Me.txtAU001005.EditValue = New Decimal(0)
        Me.txtAU001005.Location = New System.Drawing.Point(384, 80)
        Me.txtAU001005.Name = "txtAU001005"
        Me.txtAU001005.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001005.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001005.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001005.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtAU001005.Properties.MaskSettings.Set("mask", "n")
        Me.txtAU001005.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtAU001005.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtAU001005.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtAU001005.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtAU001005.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtAU001005.Properties.MaxLength = 11
        Me.txtAU001005.Properties.NullText = "0"
        Me.txtAU001005.Properties.NullValuePrompt = "0"
        Me.txtAU001005.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001005.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001005.TabIndex = 7
        Me.txtAU001004.EditValue = New Decimal(0)
        Me.txtAU001004.Location = New System.Drawing.Point(206, 80)
        Me.txtAU001004.Name = "txtAU001004"
        Me.txtAU001004.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001004.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001004.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001004.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtAU001004.Properties.MaskSettings.Set("mask", "n")
        Me.txtAU001004.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtAU001004.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtAU001004.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtAU001004.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtAU001004.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtAU001004.Properties.MaxLength = 11
        Me.txtAU001004.Properties.NullText = "0"
        Me.txtAU001004.Properties.NullValuePrompt = "0"
        Me.txtAU001004.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001004.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001004.TabIndex = 5
        Me.txtAU001002.EditValue = ""
        Me.txtAU001002.Location = New System.Drawing.Point(21, 80)
        Me.txtAU001002.Name = "txtAU001002"
        Me.txtAU001002.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001002.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtAU001002.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001002.Properties.MaxLength = 4
        Me.txtAU001002.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001002.Size = New System.Drawing.Size(50, 20)
        Me.txtAU001002.TabIndex = 1
        Me.chkAU001003.Location = New System.Drawing.Point(91, 80)
        Me.chkAU001003.Name = "chkAU001003"
        Me.chkAU001003.Properties.Caption = "3 - Anticipazione"
        Me.chkAU001003.Size = New System.Drawing.Size(109, 20)
        Me.chkAU001003.TabIndex = 2
        Me.Label806.BackColor = System.Drawing.Color.Transparent
        Me.Label806.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label806.Location = New System.Drawing.Point(365, 318)
        Me.Label806.Name = "Label806"
        Me.Label806.Size = New System.Drawing.Size(174, 34)
        Me.Label806.TabIndex = 40
        Me.Label806.Text = "22 - Somme restituite al netto della ritenuta subita"
        Me.Label806.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(188, 318)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(174, 34)
        Me.Label87.TabIndex = 38
        Me.Label87.Text = "21 - Ritenute rimborsate"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(11, 318)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(174, 34)
        Me.Label88.TabIndex = 36
        Me.Label88.Text = "20 - Spese rimborsate"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(542, 260)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(174, 34)
        Me.Label86.TabIndex = 34
        Me.Label86.Text = "19 - Ritenute operate anni precedenti"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(365, 260)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(174, 34)
        Me.Label83.TabIndex = 32
        Me.Label83.Text = "18 - Imponibile anni precedenti"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(190, 260)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(174, 34)
        Me.Label82.TabIndex = 30
        Me.Label82.Text = "17 - Addizionale comunale sospesa"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(13, 260)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(174, 34)
        Me.Label81.TabIndex = 28
        Me.Label81.Text = "16 - Addizionale comunale a titolo d'imposta"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(545, 200)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(174, 34)
        Me.Label80.TabIndex = 26
        Me.Label80.Text = "15 - Addizionale comunale a titolo d'acconto"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(368, 200)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(174, 34)
        Me.Label79.TabIndex = 24
        Me.Label79.Text = "14 - Addizionale regionale sospesa"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(191, 200)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(174, 34)
        Me.Label78.TabIndex = 22
        Me.Label78.Text = "13 - Addizionale regionale a titolo d'imposta"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(14, 200)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(174, 34)
        Me.Label77.TabIndex = 20
        Me.Label77.Text = "12 - Addizionale regionale a titolo d'acconto"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(545, 156)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(174, 18)
        Me.Label76.TabIndex = 18
        Me.Label76.Text = "11 - Ritenute sospese"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(368, 156)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(174, 18)
        Me.Label75.TabIndex = 16
        Me.Label75.Text = "10 - Ritenute a titolo d'imposta"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(188, 158)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(174, 18)
        Me.Label72.TabIndex = 14
        Me.Label72.Text = "9 - Ritenute a titolo d'acconto"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(10, 158)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(174, 18)
        Me.Label71.TabIndex = 12
        Me.Label71.Text = "8 - Imponibile"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(194, 43)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(171, 34)
        Me.Label70.TabIndex = 4
        Me.Label70.Text = "4 - Ammontare lordo corrisposto"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label65.Location = New System.Drawing.Point(13, 119)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(80, 13)
        Me.Label65.TabIndex = 8
        Me.Label65.Text = "6 - Codice"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(368, 42)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(174, 34)
        Me.Label69.TabIndex = 6
        Me.Label69.Text = "5 - Somma non soggetta a ritenuta per regime convenzionale"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label67.Location = New System.Drawing.Point(13, 63)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(60, 13)
        Me.Label67.TabIndex = 0
        Me.Label67.Text = "2 - Anno"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(548, 100)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(174, 34)
        Me.Label66.TabIndex = 10
        Me.Label66.Text = "7 - Altre somme non soggette a ritenuta"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageH2
        '
        Me.UiTabPageH2.Controls.Add(Me.GroupControl57)
        Me.UiTabPageH2.Controls.Add(Me.GroupControl56)
        Me.UiTabPageH2.Controls.Add(Me.GroupControl53)
        Me.UiTabPageH2.Name = "UiTabPageH2"
        Me.UiTabPageH2.Size = New System.Drawing.Size(884, 567)
        Me.UiTabPageH2.Text = "Dati Previdenziali  - Fallimento e liquidazione coatta amministrativa - Redditi e" &
    "rogati da altri soggetti"
        '
        'GroupControl57
        '
        Me.GroupControl57.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl57.Controls.Add(Me.txtAU001059)
        Me.GroupControl57.Controls.Add(Me.txtAU001062)
        Me.GroupControl57.Controls.Add(Me.txtAU001061)
        Me.GroupControl57.Controls.Add(Me.txtAU001060)
        Me.GroupControl57.Controls.Add(Me.txtAU001058)
        Me.GroupControl57.Controls.Add(Me.txtAU001057)
        Me.GroupControl57.Controls.Add(Me.txtAU001056)
        Me.GroupControl57.Controls.Add(Me.txtAU001055)
        Me.GroupControl57.Controls.Add(Me.txtAU001054)
        Me.GroupControl57.Controls.Add(Me.txtAU001053)
        Me.GroupControl57.Controls.Add(Me.txtAU001052)
        Me.GroupControl57.Controls.Add(Me.Label288)
        Me.GroupControl57.Controls.Add(Me.Label287)
        Me.GroupControl57.Controls.Add(Me.Label286)
        Me.GroupControl57.Controls.Add(Me.Label285)
        Me.GroupControl57.Controls.Add(Me.Label284)
        Me.GroupControl57.Controls.Add(Me.Label283)
        Me.GroupControl57.Controls.Add(Me.Label282)
        Me.GroupControl57.Controls.Add(Me.Label281)
        Me.GroupControl57.Controls.Add(Me.Label280)
        Me.GroupControl57.Controls.Add(Me.Label279)
        Me.GroupControl57.Controls.Add(Me.Label278)
        Me.GroupControl57.Location = New System.Drawing.Point(3, 307)
        Me.GroupControl57.Name = "GroupControl57"
        Me.GroupControl57.Size = New System.Drawing.Size(878, 257)
        Me.GroupControl57.TabIndex = 2
        Me.GroupControl57.Text = "REDDITI EROGATI DA ALTRI SOGGETTI"
        '
        'txtAU001059
        '
        Me.txtAU001059.EditValue = New Decimal(0)
        Me.txtAU001059.Location = New System.Drawing.Point(558, 99)
        Me.txtAU001059.Name = "txtAU001059"
        Me.txtAU001059.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001059.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001059.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001059.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtAU001059.Properties.MaskSettings.Set("mask", "n")
        Me.txtAU001059.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtAU001059.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtAU001059.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtAU001059.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtAU001059.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtAU001059.Properties.MaxLength = 11
        Me.txtAU001059.Properties.NullText = "0"
        Me.txtAU001059.Properties.NullValuePrompt = "0"
        Me.txtAU001059.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001059.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001059.TabIndex = 15
        '
        'txtAU001062
        '
        Me.txtAU001062.EditValue = New Decimal(0)
        Me.txtAU001062.Location = New System.Drawing.Point(380, 155)
        Me.txtAU001062.Name = "txtAU001062"
        Me.txtAU001062.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001062.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001062.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    End Sub
End Class
