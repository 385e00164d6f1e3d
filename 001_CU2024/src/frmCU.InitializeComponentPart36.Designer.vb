Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart36()
        CType(Me.txtAU001062.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtAU001062.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtAU001062.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtAU001062.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtAU001062.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtAU001062.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        CType(Me.txtAU001062.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtAU001062.Properties.MaxLength = 11
        Me.txtAU001062.Properties.NullText = "0"
        Me.txtAU001062.Properties.NullValuePrompt = "0"
        Me.txtAU001062.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001062.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001062.TabIndex = 21
        Me.txtAU001061.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAU001061.Location = New System.Drawing.Point(195, 155)
        Me.txtAU001061.Name = "txtAU001061"
        Me.txtAU001061.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001061.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001061.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtAU001061.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtAU001061.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtAU001061.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtAU001061.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtAU001061.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtAU001061.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        CType(Me.txtAU001061.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtAU001061.Properties.MaxLength = 11
        Me.txtAU001061.Properties.NullText = "0"
        Me.txtAU001061.Properties.NullValuePrompt = "0"
        Me.txtAU001061.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001061.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001061.TabIndex = 19
        Me.txtAU001060.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAU001060.Location = New System.Drawing.Point(10, 155)
        Me.txtAU001060.Name = "txtAU001060"
        Me.txtAU001060.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001060.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001060.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtAU001060.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtAU001060.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtAU001060.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtAU001060.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtAU001060.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtAU001060.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        CType(Me.txtAU001060.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtAU001060.Properties.MaxLength = 11
        Me.txtAU001060.Properties.NullText = "0"
        Me.txtAU001060.Properties.NullValuePrompt = "0"
        Me.txtAU001060.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001060.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001060.TabIndex = 17
        Me.txtAU001058.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAU001058.Location = New System.Drawing.Point(380, 99)
        Me.txtAU001058.Name = "txtAU001058"
        Me.txtAU001058.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001058.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001058.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtAU001058.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtAU001058.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtAU001058.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtAU001058.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtAU001058.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtAU001058.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        CType(Me.txtAU001058.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtAU001058.Properties.MaxLength = 11
        Me.txtAU001058.Properties.NullText = "0"
        Me.txtAU001058.Properties.NullValuePrompt = "0"
        Me.txtAU001058.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001058.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001058.TabIndex = 13
        Me.txtAU001057.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAU001057.Location = New System.Drawing.Point(195, 99)
        Me.txtAU001057.Name = "txtAU001057"
        Me.txtAU001057.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001057.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001057.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtAU001057.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtAU001057.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtAU001057.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtAU001057.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtAU001057.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtAU001057.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        CType(Me.txtAU001057.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtAU001057.Properties.MaxLength = 11
        Me.txtAU001057.Properties.NullText = "0"
        Me.txtAU001057.Properties.NullValuePrompt = "0"
        Me.txtAU001057.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001057.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001057.TabIndex = 11
        Me.txtAU001056.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAU001056.Location = New System.Drawing.Point(10, 99)
        Me.txtAU001056.Name = "txtAU001056"
        Me.txtAU001056.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001056.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001056.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtAU001056.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtAU001056.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtAU001056.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtAU001056.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtAU001056.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtAU001056.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        CType(Me.txtAU001056.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtAU001056.Properties.MaxLength = 11
        Me.txtAU001056.Properties.NullText = "0"
        Me.txtAU001056.Properties.NullValuePrompt = "0"
        Me.txtAU001056.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001056.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001056.TabIndex = 10
        Me.txtAU001055.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAU001055.Location = New System.Drawing.Point(558, 41)
        Me.txtAU001055.Name = "txtAU001055"
        Me.txtAU001055.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001055.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001055.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtAU001055.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtAU001055.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtAU001055.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtAU001055.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtAU001055.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtAU001055.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        CType(Me.txtAU001055.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtAU001055.Properties.MaxLength = 11
        Me.txtAU001055.Properties.NullText = "0"
        Me.txtAU001055.Properties.NullValuePrompt = "0"
        Me.txtAU001055.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001055.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001055.TabIndex = 7
        Me.txtAU001054.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAU001054.Location = New System.Drawing.Point(380, 41)
        Me.txtAU001054.Name = "txtAU001054"
        Me.txtAU001054.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001054.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001054.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtAU001054.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtAU001054.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtAU001054.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtAU001054.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtAU001054.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtAU001054.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        CType(Me.txtAU001054.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtAU001054.Properties.MaxLength = 11
        Me.txtAU001054.Properties.NullText = "0"
        Me.txtAU001054.Properties.NullValuePrompt = "0"
        Me.txtAU001054.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001054.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001054.TabIndex = 5
        Me.txtAU001053.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAU001053.Location = New System.Drawing.Point(195, 41)
        Me.txtAU001053.Name = "txtAU001053"
        Me.txtAU001053.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001053.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001053.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtAU001053.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtAU001053.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtAU001053.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtAU001053.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtAU001053.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtAU001053.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        CType(Me.txtAU001053.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtAU001053.Properties.MaxLength = 11
        Me.txtAU001053.Properties.NullText = "0"
        Me.txtAU001053.Properties.NullValuePrompt = "0"
        Me.txtAU001053.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001053.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001053.TabIndex = 3
        Me.txtAU001052.Location = New System.Drawing.Point(10, 39)
        Me.txtAU001052.Name = "txtAU001052"
        Me.txtAU001052.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001052.Properties.MaxLength = 16
        Me.txtAU001052.Size = New System.Drawing.Size(160, 20)
        Me.txtAU001052.TabIndex = 1
        '
        'Label288
        '
        Me.Label288.BackColor = System.Drawing.Color.Transparent
        Me.Label288.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label288.Location = New System.Drawing.Point(358, 122)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(174, 30)
        Me.Label288.TabIndex = 20
        Me.Label288.Text = "62 - Addizionale comunale sospesa"
        Me.Label288.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label287
        '
        Me.Label287.BackColor = System.Drawing.Color.Transparent
        Me.Label287.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label287.Location = New System.Drawing.Point(180, 122)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(174, 30)
        Me.Label287.TabIndex = 18
        Me.Label287.Text = "61 - Addizionale comunale a titolo d’imposta"
        Me.Label287.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label286
        '
        Me.Label286.BackColor = System.Drawing.Color.Transparent
        Me.Label286.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label286.Location = New System.Drawing.Point(4, 122)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(174, 28)
        Me.Label286.TabIndex = 16
        Me.Label286.Text = "60 - Addizionale comunale a titolo d’acconto"
        Me.Label286.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label285
        '
        Me.Label285.BackColor = System.Drawing.Color.Transparent
        Me.Label285.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label285.Location = New System.Drawing.Point(4, 78)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(174, 18)
        Me.Label285.TabIndex = 9
        Me.Label285.Text = "56 - Ritenute sospese"
        Me.Label285.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label284
        '
        Me.Label284.BackColor = System.Drawing.Color.Transparent
        Me.Label284.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label284.Location = New System.Drawing.Point(538, 62)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(174, 34)
        Me.Label284.TabIndex = 14
        Me.Label284.Text = "59 - Addizionale Regionale sospesa"
        Me.Label284.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label283
        '
        Me.Label283.BackColor = System.Drawing.Color.Transparent
        Me.Label283.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label283.Location = New System.Drawing.Point(364, 62)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(174, 34)
        Me.Label283.TabIndex = 12
        Me.Label283.Text = "58 - Addizionale Regionale a titolo d’imposta"
        Me.Label283.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label282
        '
        Me.Label282.BackColor = System.Drawing.Color.Transparent
        Me.Label282.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label282.Location = New System.Drawing.Point(184, 62)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(174, 34)
        Me.Label282.TabIndex = 8
        Me.Label282.Text = "57 - Addizionale Regionale a titolo d’acconto"
        Me.Label282.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label281
        '
        Me.Label281.BackColor = System.Drawing.Color.Transparent
        Me.Label281.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label281.Location = New System.Drawing.Point(534, 20)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(174, 18)
        Me.Label281.TabIndex = 6
        Me.Label281.Text = "55 - Ritenute a titolo d’imposta"
        Me.Label281.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label280
        '
        Me.Label280.BackColor = System.Drawing.Color.Transparent
        Me.Label280.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label280.Location = New System.Drawing.Point(357, 20)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(174, 18)
        Me.Label280.TabIndex = 4
        Me.Label280.Text = "54 - Ritenute a titolo d’acconto"
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label279
        '
        Me.Label279.BackColor = System.Drawing.Color.Transparent
        Me.Label279.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label279.Location = New System.Drawing.Point(180, 20)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(174, 18)
        Me.Label279.TabIndex = 2
        Me.Label279.Text = "53 - Imponibile"
        Me.Label279.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.Location = New System.Drawing.Point(7, 23)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(96, 13)
        Me.Label278.TabIndex = 0
        Me.Label278.Text = "52 - Codice Fiscale"
        '
        'GroupControl56
        '
        Me.GroupControl56.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl56.Controls.Add(Me.txtAU001042)
        Me.GroupControl56.Controls.Add(Me.txtAU001041)
        Me.GroupControl56.Controls.Add(Me.Label276)
        Me.GroupControl56.Controls.Add(Me.Label277)
        Me.GroupControl56.Location = New System.Drawing.Point(3, 220)
        Me.GroupControl56.Name = "GroupControl56"
        Me.GroupControl56.Size = New System.Drawing.Size(878, 81)
        Me.GroupControl56.TabIndex = 1
        Me.GroupControl56.Text = "FALLIMENTO E LIQUIDAZIONE COATTA AMMINISTRATIVA"
        '
        'txtAU001042
        '
        Me.txtAU001042.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAU001042.Location = New System.Drawing.Point(195, 54)
        Me.txtAU001042.Name = "txtAU001042"
        Me.txtAU001042.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001042.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001042.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtAU001042.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtAU001042.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtAU001042.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtAU001042.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtAU001042.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtAU001042.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        CType(Me.txtAU001042.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtAU001042.Properties.MaxLength = 11
        Me.txtAU001042.Properties.NullText = "0"
        Me.txtAU001042.Properties.NullValuePrompt = "0"
        Me.txtAU001042.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001042.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001042.TabIndex = 3
        '
        'txtAU001041
        '
        Me.txtAU001041.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAU001041.Location = New System.Drawing.Point(10, 54)
        Me.txtAU001041.Name = "txtAU001041"
        Me.txtAU001041.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001041.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001041.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtAU001041.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtAU001041.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtAU001041.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtAU001041.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtAU001041.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtAU001041.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        CType(Me.txtAU001041.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtAU001041.Properties.MaxLength = 11
        Me.txtAU001041.Properties.NullText = "0"
        Me.txtAU001041.Properties.NullValuePrompt = "0"
        Me.txtAU001041.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001041.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001041.TabIndex = 1
        '
        'Label276
        '
        Me.Label276.BackColor = System.Drawing.Color.Transparent
        Me.Label276.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label276.Location = New System.Drawing.Point(184, 23)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(174, 28)
        Me.Label276.TabIndex = 2
        Me.Label276.Text = "42 - Somme corrisposte dal curatore/commissario"
        Me.Label276.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label277
        '
        Me.Label277.BackColor = System.Drawing.Color.Transparent
        Me.Label277.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label277.Location = New System.Drawing.Point(7, 23)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(174, 28)
        Me.Label277.TabIndex = 0
        Me.Label277.Text = "41 - Somme corrisposte prima della data di fallimento"
        Me.Label277.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl53
        '
        Me.GroupControl53.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl53.Controls.Add(Me.chkAU001036)
        Me.GroupControl53.Controls.Add(Me.txtAU001035)
        Me.GroupControl53.Controls.Add(Me.txtAU001034)
        Me.GroupControl53.Controls.Add(Me.txtAU001039)
        Me.GroupControl53.Controls.Add(Me.txtAU001038)
        Me.GroupControl53.Controls.Add(Me.txtAU001037)
        Me.GroupControl53.Controls.Add(Me.cmbAU001033)
        Me.GroupControl53.Controls.Add(Me.txtAU001032)
        Me.GroupControl53.Controls.Add(Me.txtAU001030)
        Me.GroupControl53.Controls.Add(Me.txtAU001029)
        Me.GroupControl53.Controls.Add(Me.Label275)
        Me.GroupControl53.Controls.Add(Me.Label274)
        Me.GroupControl53.Controls.Add(Me.Label272)
        Me.GroupControl53.Controls.Add(Me.Label273)
        Me.GroupControl53.Controls.Add(Me.Label271)
        Me.GroupControl53.Controls.Add(Me.Label270)
        Me.GroupControl53.Controls.Add(Me.Label269)
        Me.GroupControl53.Controls.Add(Me.Label85)
        Me.GroupControl53.Controls.Add(Me.Label268)
        Me.GroupControl53.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl53.Name = "GroupControl53"
        Me.GroupControl53.Size = New System.Drawing.Size(878, 211)
        Me.GroupControl53.TabIndex = 0
        Me.GroupControl53.Text = "DATI PREVIDENZIALI"
        '
        'chkAU001036
        '
        Me.chkAU001036.Location = New System.Drawing.Point(373, 135)
        Me.chkAU001036.Name = "chkAU001036"
        Me.chkAU001036.Properties.Caption = "36 - Altri contributi"
        Me.chkAU001036.Size = New System.Drawing.Size(109, 20)
        Me.chkAU001036.TabIndex = 12
        '
        'txtAU001035
        '
        Me.txtAU001035.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAU001035.Location = New System.Drawing.Point(195, 135)
        Me.txtAU001035.Name = "txtAU001035"
        Me.txtAU001035.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001035.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001035.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtAU001035.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtAU001035.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtAU001035.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtAU001035.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtAU001035.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtAU001035.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        CType(Me.txtAU001035.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtAU001035.Properties.MaxLength = 11
        Me.txtAU001035.Properties.NullText = "0"
        Me.txtAU001035.Properties.NullValuePrompt = "0"
        Me.txtAU001035.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001035.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001035.TabIndex = 11
        '
        'txtAU001034
        '
        Me.txtAU001034.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAU001034.Location = New System.Drawing.Point(10, 135)
        Me.txtAU001034.Name = "txtAU001034"
        Me.txtAU001034.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001034.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001034.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtAU001034.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtAU001034.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtAU001034.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtAU001034.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtAU001034.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtAU001034.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        CType(Me.txtAU001034.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtAU001034.Properties.MaxLength = 11
        Me.txtAU001034.Properties.NullText = "0"
        Me.txtAU001034.Properties.NullValuePrompt = "0"
        Me.txtAU001034.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001034.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001034.TabIndex = 9
        '
        'txtAU001039
        '
        Me.txtAU001039.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAU001039.Location = New System.Drawing.Point(373, 179)
        Me.txtAU001039.Name = "txtAU001039"
        Me.txtAU001039.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001039.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001039.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtAU001039.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtAU001039.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtAU001039.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtAU001039.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtAU001039.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtAU001039.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        CType(Me.txtAU001039.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtAU001039.Properties.MaxLength = 11
        Me.txtAU001039.Properties.NullText = "0"
        Me.txtAU001039.Properties.NullValuePrompt = "0"
        Me.txtAU001039.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001039.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001039.TabIndex = 18
        '
        'txtAU001038
        '
        Me.txtAU001038.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAU001038.Location = New System.Drawing.Point(195, 179)
        Me.txtAU001038.Name = "txtAU001038"
        Me.txtAU001038.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001038.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001038.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtAU001038.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtAU001038.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtAU001038.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtAU001038.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtAU001038.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtAU001038.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        CType(Me.txtAU001038.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtAU001038.Properties.MaxLength = 11
        Me.txtAU001038.Properties.NullText = "0"
        Me.txtAU001038.Properties.NullValuePrompt = "0"
        Me.txtAU001038.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001038.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001038.TabIndex = 16
        '
        'txtAU001037
        '
        Me.txtAU001037.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAU001037.Location = New System.Drawing.Point(10, 179)
        Me.txtAU001037.Name = "txtAU001037"
        Me.txtAU001037.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001037.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001037.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtAU001037.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtAU001037.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtAU001037.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtAU001037.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtAU001037.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtAU001037.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        CType(Me.txtAU001037.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtAU001037.Properties.MaxLength = 11
        Me.txtAU001037.Properties.NullText = "0"
        Me.txtAU001037.Properties.NullValuePrompt = "0"
        Me.txtAU001037.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001037.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001037.TabIndex = 14
        '
        'cmbAU001033
        '
        Me.cmbAU001033.Location = New System.Drawing.Point(176, 78)
        Me.cmbAU001033.Name = "cmbAU001033"
        Me.cmbAU001033.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAU001033.Size = New System.Drawing.Size(412, 20)
        Me.cmbAU001033.TabIndex = 7
        '
        'txtAU001032
        '
        Me.txtAU001032.Location = New System.Drawing.Point(10, 77)
        Me.txtAU001032.Name = "txtAU001032"
        Me.txtAU001032.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001032.Properties.MaxLength = 16
        Me.txtAU001032.Size = New System.Drawing.Size(160, 20)
        Me.txtAU001032.TabIndex = 5
        '
        'txtAU001030
        '
        Me.txtAU001030.Location = New System.Drawing.Point(203, 39)
        Me.txtAU001030.Name = "txtAU001030"
        Me.txtAU001030.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001030.Properties.MaxLength = 16
        Me.txtAU001030.Size = New System.Drawing.Size(160, 20)
        Me.txtAU001030.TabIndex = 3
        '
        'txtAU001029
        '
        Me.txtAU001029.Location = New System.Drawing.Point(10, 39)
        Me.txtAU001029.Name = "txtAU001029"
        Me.txtAU001029.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001029.Properties.MaxLength = 16
        Me.txtAU001029.Size = New System.Drawing.Size(160, 20)
        Me.txtAU001029.TabIndex = 1
        '
        'Label275
        '
        Me.Label275.BackColor = System.Drawing.Color.Transparent
        Me.Label275.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label275.Location = New System.Drawing.Point(357, 158)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(174, 18)
        Me.Label275.TabIndex = 17
        Me.Label275.Text = "39 - Contributi versati"
        Me.Label275.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label274
        '
        Me.Label274.BackColor = System.Drawing.Color.Transparent
        Me.Label274.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label274.Location = New System.Drawing.Point(180, 158)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(174, 18)
        Me.Label274.TabIndex = 15
        Me.Label274.Text = "38 - Contributi dovuti"
        Me.Label274.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label272
        '
        Me.Label272.BackColor = System.Drawing.Color.Transparent
        Me.Label272.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label272.Location = New System.Drawing.Point(184, 100)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(174, 32)
        Me.Label272.TabIndex = 10
        Me.Label272.Text = "35 - Contributi previdenziali a carico del percipiente"
        Me.Label272.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label273
        '
        Me.Label273.BackColor = System.Drawing.Color.Transparent
        Me.Label273.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label273.Location = New System.Drawing.Point(3, 158)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(174, 18)
        Me.Label273.TabIndex = 13
        Me.Label273.Text = "37 - Importo altri contributi"
        Me.Label273.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label271
        '
        Me.Label271.BackColor = System.Drawing.Color.Transparent
        Me.Label271.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label271.Location = New System.Drawing.Point(7, 100)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(174, 32)
        Me.Label271.TabIndex = 8
        Me.Label271.Text = "34 - Contributi previdenziali a carico del soggetto erogante"
        Me.Label271.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label270
        '
        Me.Label270.AutoSize = True
        Me.Label270.Location = New System.Drawing.Point(173, 62)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(76, 13)
        Me.Label270.TabIndex = 6
        Me.Label270.Text = "33 - Categoria"
        '
        'Label269
        '
        Me.Label269.AutoSize = True
        Me.Label269.Location = New System.Drawing.Point(7, 62)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(101, 13)
        Me.Label269.TabIndex = 4
        Me.Label269.Text = "32 - Codice azienda"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(7, 23)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(187, 13)
        Me.Label85.TabIndex = 0
        Me.Label85.Text = "29 - Codice Fiscale Ente previdenziale"
        '
        'Label268
        '
        Me.Label268.AutoSize = True
        Me.Label268.Location = New System.Drawing.Point(200, 23)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(192, 13)
        Me.Label268.TabIndex = 2
        Me.Label268.Text = "30 - Denominazione Ente previdenziale"
        '
        'UiTabPageH3
        '
        Me.UiTabPageH3.Controls.Add(Me.GroupControl59)
        Me.UiTabPageH3.Controls.Add(Me.GroupControl58)
        Me.UiTabPageH3.Controls.Add(Me.GroupControl54)
        Me.UiTabPageH3.Name = "UiTabPageH3"
        Me.UiTabPageH3.Size = New System.Drawing.Size(884, 567)
        Me.UiTabPageH3.Text = "Altri dati"
        '
        'GroupControl59
        '
        Me.GroupControl59.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl59.Controls.Add(Me.GroupControl60)
        Me.GroupControl59.Controls.Add(Me.txtAU001104)
        Me.GroupControl59.Controls.Add(Me.txtAU001103)
        Me.GroupControl59.Controls.Add(Me.txtAU001102)
        Me.GroupControl59.Controls.Add(Me.txtAU001101)
        Me.GroupControl59.Controls.Add(Me.Label84)
        Me.GroupControl59.Controls.Add(Me.Label294)
        Me.GroupControl59.Controls.Add(Me.Label293)
        Me.GroupControl59.Controls.Add(Me.Label292)
        Me.GroupControl59.Location = New System.Drawing.Point(3, 90)
        Me.GroupControl59.Name = "GroupControl59"
        Me.GroupControl59.Size = New System.Drawing.Size(878, 143)
        Me.GroupControl59.TabIndex = 1
        Me.GroupControl59.Text = "Somme liquidate a seguito di pignoramento presso terzi"
        '
        'GroupControl60
        '
        Me.GroupControl60.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl60.Controls.Add(Me.txtAU001108)
        Me.GroupControl60.Controls.Add(Me.txtAU001107)
        Me.GroupControl60.Controls.Add(Me.txtAU001106)
        Me.GroupControl60.Controls.Add(Me.txtAU001105)
        Me.GroupControl60.Controls.Add(Me.Label517)
        Me.GroupControl60.Controls.Add(Me.Label295)
        Me.GroupControl60.Controls.Add(Me.Label296)
        Me.GroupControl60.Controls.Add(Me.Label297)
        Me.GroupControl60.Location = New System.Drawing.Point(7, 68)
        Me.GroupControl60.Name = "GroupControl60"
        Me.GroupControl60.Size = New System.Drawing.Size(864, 68)
        Me.GroupControl60.TabIndex = 8
        Me.GroupControl60.Text = "Riservata al soggetto erogatore delle somme"
        '
        'txtAU001108
        '
        Me.txtAU001108.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAU001108.Location = New System.Drawing.Point(591, 44)
        Me.txtAU001108.Name = "txtAU001108"
        Me.txtAU001108.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001108.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001108.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtAU001108.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtAU001108.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
    End Sub

End Class
