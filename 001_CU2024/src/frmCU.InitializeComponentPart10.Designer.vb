Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Non modificare: la procedura che segue è richiesta da Progettazione Windows Form
    'è possibile modificarla nel Progettazione Windows Form.  
    'Non utilizzare l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        CType(Me.txtDB001301.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001301.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001301.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001301.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001301.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001301.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001301.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001301.Properties.MaxLength = 11
        Me.txtDB001301.Properties.NullText = "0"
        Me.txtDB001301.Properties.NullValuePrompt = "0"
        Me.txtDB001301.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001301.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001301.TabIndex = 42
        '
        'chkDB001323
        '
        Me.chkDB001323.Location = New System.Drawing.Point(297, 346)
        Me.chkDB001323.Name = "chkDB001323"
        Me.chkDB001323.Properties.Caption = "323 - Richiesta di minor acconto"
        Me.chkDB001323.Size = New System.Drawing.Size(183, 20)
        Me.chkDB001323.TabIndex = 54
        '
        'txtDB001294
        '
        Me.txtDB001294.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001294.Location = New System.Drawing.Point(470, 230)
        Me.txtDB001294.Name = "txtDB001294"
        Me.txtDB001294.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001294.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001294.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001294.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001294.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001294.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001294.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001294.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001294.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001294.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001294.Properties.MaxLength = 11
        Me.txtDB001294.Properties.NullText = "0"
        Me.txtDB001294.Properties.NullValuePrompt = "0"
        Me.txtDB001294.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001294.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001294.TabIndex = 39
        '
        'txtDB001293
        '
        Me.txtDB001293.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001293.Location = New System.Drawing.Point(317, 230)
        Me.txtDB001293.Name = "txtDB001293"
        Me.txtDB001293.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001293.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001293.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001293.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001293.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001293.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001293.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001293.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001293.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001293.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001293.Properties.MaxLength = 11
        Me.txtDB001293.Properties.NullText = "0"
        Me.txtDB001293.Properties.NullValuePrompt = "0"
        Me.txtDB001293.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001293.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001293.TabIndex = 37
        '
        'txtDB001292
        '
        Me.txtDB001292.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001292.Location = New System.Drawing.Point(162, 230)
        Me.txtDB001292.Name = "txtDB001292"
        Me.txtDB001292.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001292.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001292.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001292.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001292.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001292.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001292.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001292.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001292.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001292.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001292.Properties.MaxLength = 11
        Me.txtDB001292.Properties.NullText = "0"
        Me.txtDB001292.Properties.NullValuePrompt = "0"
        Me.txtDB001292.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001292.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001292.TabIndex = 35
        '
        'txtDB001291
        '
        Me.txtDB001291.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001291.Location = New System.Drawing.Point(5, 228)
        Me.txtDB001291.Name = "txtDB001291"
        Me.txtDB001291.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001291.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001291.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001291.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001291.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001291.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001291.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001291.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001291.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001291.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001291.Properties.MaxLength = 11
        Me.txtDB001291.Properties.NullText = "0"
        Me.txtDB001291.Properties.NullValuePrompt = "0"
        Me.txtDB001291.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001291.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001291.TabIndex = 33
        '
        'txtDB001285
        '
        Me.txtDB001285.EditValue = ""
        Me.txtDB001285.Location = New System.Drawing.Point(656, 173)
        Me.txtDB001285.Name = "txtDB001285"
        Me.txtDB001285.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001285.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001285.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001285.Properties.MaxLength = 99
        Me.txtDB001285.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001285.Size = New System.Drawing.Size(50, 20)
        Me.txtDB001285.TabIndex = 30
        '
        'txtDB001284
        '
        Me.txtDB001284.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001284.Location = New System.Drawing.Point(470, 173)
        Me.txtDB001284.Name = "txtDB001284"
        Me.txtDB001284.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001284.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001284.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001284.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001284.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001284.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001284.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001284.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001284.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001284.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001284.Properties.MaxLength = 11
        Me.txtDB001284.Properties.NullText = "0"
        Me.txtDB001284.Properties.NullValuePrompt = "0"
        Me.txtDB001284.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001284.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001284.TabIndex = 28
        '
        'txtDB001283
        '
        Me.txtDB001283.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001283.Location = New System.Drawing.Point(317, 173)
        Me.txtDB001283.Name = "txtDB001283"
        Me.txtDB001283.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001283.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001283.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001283.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001283.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001283.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001283.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001283.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001283.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001283.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001283.Properties.MaxLength = 11
        Me.txtDB001283.Properties.NullText = "0"
        Me.txtDB001283.Properties.NullValuePrompt = "0"
        Me.txtDB001283.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001283.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001283.TabIndex = 26
        '
        'txtDB001282
        '
        Me.txtDB001282.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001282.Location = New System.Drawing.Point(162, 173)
        Me.txtDB001282.Name = "txtDB001282"
        Me.txtDB001282.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001282.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001282.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001282.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001282.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001282.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001282.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001282.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001282.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001282.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001282.Properties.MaxLength = 11
        Me.txtDB001282.Properties.NullText = "0"
        Me.txtDB001282.Properties.NullValuePrompt = "0"
        Me.txtDB001282.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001282.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001282.TabIndex = 24
        '
        'txtDB001281
        '
        Me.txtDB001281.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001281.Location = New System.Drawing.Point(5, 171)
        Me.txtDB001281.Name = "txtDB001281"
        Me.txtDB001281.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001281.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001281.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001281.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001281.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001281.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001281.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001281.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001281.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001281.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001281.Properties.MaxLength = 11
        Me.txtDB001281.Properties.NullText = "0"
        Me.txtDB001281.Properties.NullValuePrompt = "0"
        Me.txtDB001281.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001281.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001281.TabIndex = 22
        '
        'txtDB001275
        '
        Me.txtDB001275.EditValue = "0"
        Me.txtDB001275.Location = New System.Drawing.Point(656, 116)
        Me.txtDB001275.Name = "txtDB001275"
        Me.txtDB001275.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001275.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001275.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001275.Properties.MaxLength = 99
        Me.txtDB001275.Properties.NullText = "0"
        Me.txtDB001275.Properties.NullValuePrompt = "0"
        Me.txtDB001275.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001275.Size = New System.Drawing.Size(50, 20)
        Me.txtDB001275.TabIndex = 19
        '
        'txtDB001274
        '
        Me.txtDB001274.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001274.Location = New System.Drawing.Point(470, 116)
        Me.txtDB001274.Name = "txtDB001274"
        Me.txtDB001274.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001274.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001274.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001274.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001274.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001274.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001274.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001274.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001274.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001274.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001274.Properties.MaxLength = 11
        Me.txtDB001274.Properties.NullText = "0"
        Me.txtDB001274.Properties.NullValuePrompt = "0"
        Me.txtDB001274.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001274.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001274.TabIndex = 17
        '
        'txtDB001273
        '
        Me.txtDB001273.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001273.Location = New System.Drawing.Point(317, 116)
        Me.txtDB001273.Name = "txtDB001273"
        Me.txtDB001273.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001273.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001273.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001273.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001273.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001273.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001273.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001273.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001273.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001273.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001273.Properties.MaxLength = 11
        Me.txtDB001273.Properties.NullText = "0"
        Me.txtDB001273.Properties.NullValuePrompt = "0"
        Me.txtDB001273.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001273.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001273.TabIndex = 15
        '
        'txtDB001272
        '
        Me.txtDB001272.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001272.Location = New System.Drawing.Point(162, 116)
        Me.txtDB001272.Name = "txtDB001272"
        Me.txtDB001272.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001272.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001272.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001272.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001272.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001272.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001272.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001272.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001272.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001272.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001272.Properties.MaxLength = 11
        Me.txtDB001272.Properties.NullText = "0"
        Me.txtDB001272.Properties.NullValuePrompt = "0"
        Me.txtDB001272.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001272.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001272.TabIndex = 13
        '
        'txtDB001271
        '
        Me.txtDB001271.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001271.Location = New System.Drawing.Point(5, 116)
        Me.txtDB001271.Name = "txtDB001271"
        Me.txtDB001271.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001271.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001271.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001271.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001271.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001271.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001271.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001271.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001271.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001271.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001271.Properties.MaxLength = 11
        Me.txtDB001271.Properties.NullText = "0"
        Me.txtDB001271.Properties.NullValuePrompt = "0"
        Me.txtDB001271.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001271.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001271.TabIndex = 11
        '
        'txtDB001264
        '
        Me.txtDB001264.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001264.Location = New System.Drawing.Point(470, 60)
        Me.txtDB001264.Name = "txtDB001264"
        Me.txtDB001264.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001264.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001264.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001264.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001264.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001264.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001264.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001264.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001264.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001264.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001264.Properties.MaxLength = 11
        Me.txtDB001264.Properties.NullText = "0"
        Me.txtDB001264.Properties.NullValuePrompt = "0"
        Me.txtDB001264.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001264.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001264.TabIndex = 8
        '
        'txtDB001263
        '
        Me.txtDB001263.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001263.Location = New System.Drawing.Point(317, 60)
        Me.txtDB001263.Name = "txtDB001263"
        Me.txtDB001263.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001263.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001263.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001263.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001263.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001263.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001263.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001263.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001263.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001263.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001263.Properties.MaxLength = 11
        Me.txtDB001263.Properties.NullText = "0"
        Me.txtDB001263.Properties.NullValuePrompt = "0"
        Me.txtDB001263.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001263.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001263.TabIndex = 6
        '
        'txtDB001262
        '
        Me.txtDB001262.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001262.Location = New System.Drawing.Point(162, 60)
        Me.txtDB001262.Name = "txtDB001262"
        Me.txtDB001262.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001262.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001262.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001262.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001262.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001262.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001262.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001262.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001262.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001262.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001262.Properties.MaxLength = 11
        Me.txtDB001262.Properties.NullText = "0"
        Me.txtDB001262.Properties.NullValuePrompt = "0"
        Me.txtDB001262.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001262.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001262.TabIndex = 4
        '
        'txtDB001261
        '
        Me.txtDB001261.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001261.Location = New System.Drawing.Point(5, 60)
        Me.txtDB001261.Name = "txtDB001261"
        Me.txtDB001261.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001261.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001261.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001261.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001261.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001261.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001261.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001261.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001261.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001261.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001261.Properties.MaxLength = 11
        Me.txtDB001261.Properties.NullText = "0"
        Me.txtDB001261.Properties.NullValuePrompt = "0"
        Me.txtDB001261.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001261.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001261.TabIndex = 2
        '
        'Label683
        '
        Me.Label683.BackColor = System.Drawing.Color.Transparent
        Me.Label683.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label683.Location = New System.Drawing.Point(8, 251)
        Me.Label683.Name = "Label683"
        Me.Label683.Size = New System.Drawing.Size(307, 23)
        Me.Label683.TabIndex = 40
        Me.Label683.Text = "            IMPOSTA SOSTITUTIVA PREMI DI RISULTATO         "
        Me.Label683.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label684
        '
        Me.Label684.BackColor = System.Drawing.Color.Transparent
        Me.Label684.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label684.Location = New System.Drawing.Point(159, 272)
        Me.Label684.Name = "Label684"
        Me.Label684.Size = New System.Drawing.Size(152, 15)
        Me.Label684.TabIndex = 43
        Me.Label684.Text = "302 - non trattenuto"
        Me.Label684.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label685
        '
        Me.Label685.BackColor = System.Drawing.Color.Transparent
        Me.Label685.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label685.Location = New System.Drawing.Point(5, 272)
        Me.Label685.Name = "Label685"
        Me.Label685.Size = New System.Drawing.Size(152, 15)
        Me.Label685.TabIndex = 41
        Me.Label685.Text = "301 - Trattenuto"
        Me.Label685.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label368
        '
        Me.Label368.BackColor = System.Drawing.Color.Transparent
        Me.Label368.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label368.Location = New System.Drawing.Point(640, 368)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(114, 30)
        Me.Label368.TabIndex = 68
        Me.Label368.Text = "333 - Acconti cedolare secca sospesi"
        Me.Label368.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label369
        '
        Me.Label369.BackColor = System.Drawing.Color.Transparent
        Me.Label369.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label369.Location = New System.Drawing.Point(496, 369)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(114, 30)
        Me.Label369.TabIndex = 66
        Me.Label369.Text = "332 - Acc. add. com. Irpef sospeso"
        Me.Label369.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label370
        '
        Me.Label370.BackColor = System.Drawing.Color.Transparent
        Me.Label370.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label370.Location = New System.Drawing.Point(355, 369)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(117, 30)
        Me.Label370.TabIndex = 64
        Me.Label370.Text = "331 - Acconti Irpef sospesi"
        Me.Label370.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label371
        '
        Me.Label371.BackColor = System.Drawing.Color.Transparent
        Me.Label371.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label371.Location = New System.Drawing.Point(8, 369)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(141, 30)
        Me.Label371.TabIndex = 61
        Me.Label371.Text = "327 - Seconda o unica rata di acconto cedolare secca"
        Me.Label371.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label372
        '
        Me.Label372.BackColor = System.Drawing.Color.Transparent
        Me.Label372.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label372.Location = New System.Drawing.Point(722, 311)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(131, 30)
        Me.Label372.TabIndex = 59
        Me.Label372.Text = "326 - Prima rata di acconto cedolare secca"
        Me.Label372.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label373
        '
        Me.Label373.BackColor = System.Drawing.Color.Transparent
        Me.Label373.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label373.Location = New System.Drawing.Point(636, 313)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(70, 30)
        Me.Label373.TabIndex = 57
        Me.Label373.Text = "325 - Codice Comune"
        Me.Label373.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label374
        '
        Me.Label374.BackColor = System.Drawing.Color.Transparent
        Me.Label374.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label374.Location = New System.Drawing.Point(491, 309)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(131, 32)
        Me.Label374.TabIndex = 55
        Me.Label374.Text = "324 - Acconto addizionale comunale all’Irpef"
        Me.Label374.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label375
        '
        Me.Label375.BackColor = System.Drawing.Color.Transparent
        Me.Label375.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label375.Location = New System.Drawing.Point(142, 311)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(160, 32)
        Me.Label375.TabIndex = 52
        Me.Label375.Text = "322 - Secondo o unico acconto Irpef trattenuto nell’anno"
        Me.Label375.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label376
        '
        Me.Label376.BackColor = System.Drawing.Color.Transparent
        Me.Label376.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label376.Location = New System.Drawing.Point(8, 311)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(131, 32)
        Me.Label376.TabIndex = 50
        Me.Label376.Text = "321 - Primo acconto Irpef trattenuto nell’anno"
        Me.Label376.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label378
        '
        Me.Label378.BackColor = System.Drawing.Color.Transparent
        Me.Label378.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label378.Location = New System.Drawing.Point(315, 272)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(152, 15)
        Me.Label378.TabIndex = 46
        Me.Label378.Text = "311 - Trattenuto"
        Me.Label378.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label379
        '
        Me.Label379.BackColor = System.Drawing.Color.Transparent
        Me.Label379.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label379.Location = New System.Drawing.Point(321, 252)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(304, 20)
        Me.Label379.TabIndex = 45
        Me.Label379.Text = "                   ACCONTO TASSAZIONE SEPARATA                 "
        Me.Label379.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label386
        '
        Me.Label386.BackColor = System.Drawing.Color.Transparent
        Me.Label386.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label386.Location = New System.Drawing.Point(2, 192)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(816, 20)
        Me.Label386.TabIndex = 31
        Me.Label386.Text = resources.GetString("Label386.Text")
        Me.Label386.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label387
        '
        Me.Label387.BackColor = System.Drawing.Color.Transparent
        Me.Label387.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label387.Location = New System.Drawing.Point(470, 211)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(152, 15)
        Me.Label387.TabIndex = 38
        Me.Label387.Text = "294 - non rimborsato"
        Me.Label387.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label388
        '
        Me.Label388.BackColor = System.Drawing.Color.Transparent
        Me.Label388.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label388.Location = New System.Drawing.Point(315, 211)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(152, 15)
        Me.Label388.TabIndex = 36
        Me.Label388.Text = "293 - non trattenuto"
        Me.Label388.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label389
        '
        Me.Label389.BackColor = System.Drawing.Color.Transparent
        Me.Label389.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label389.Location = New System.Drawing.Point(160, 211)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(152, 15)
        Me.Label389.TabIndex = 34
        Me.Label389.Text = "292 - Rimborsato"
        Me.Label389.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label390
        '
        Me.Label390.BackColor = System.Drawing.Color.Transparent
        Me.Label390.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label390.Location = New System.Drawing.Point(5, 211)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(152, 15)
        Me.Label390.TabIndex = 32
        Me.Label390.Text = "291 - Trattenuto"
        Me.Label390.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label391
        '
        Me.Label391.BackColor = System.Drawing.Color.Transparent
        Me.Label391.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label391.Location = New System.Drawing.Point(625, 153)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(111, 15)
        Me.Label391.TabIndex = 29
        Me.Label391.Text = "285 - Codice Comune"
        Me.Label391.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label392
        '
        Me.Label392.BackColor = System.Drawing.Color.Transparent
        Me.Label392.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label392.Location = New System.Drawing.Point(5, 135)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(819, 20)
        Me.Label392.TabIndex = 20
        Me.Label392.Text = resources.GetString("Label392.Text")
        Me.Label392.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label393
        '
        Me.Label393.BackColor = System.Drawing.Color.Transparent
        Me.Label393.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label393.Location = New System.Drawing.Point(470, 153)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(152, 15)
        Me.Label393.TabIndex = 27
        Me.Label393.Text = "284 - non rimborsato"
        Me.Label393.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label394
        '
        Me.Label394.BackColor = System.Drawing.Color.Transparent
        Me.Label394.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label394.Location = New System.Drawing.Point(315, 153)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(152, 15)
        Me.Label394.TabIndex = 25
        Me.Label394.Text = "283 - non trattenuto"
        Me.Label394.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label395
        '
        Me.Label395.BackColor = System.Drawing.Color.Transparent
        Me.Label395.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label395.Location = New System.Drawing.Point(160, 153)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(152, 15)
        Me.Label395.TabIndex = 23
        Me.Label395.Text = "282 - Rimborsato"
        Me.Label395.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label396
        '
        Me.Label396.BackColor = System.Drawing.Color.Transparent
        Me.Label396.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label396.Location = New System.Drawing.Point(5, 153)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(152, 15)
        Me.Label396.TabIndex = 21
        Me.Label396.Text = "281 - Trattenuto"
        Me.Label396.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label397
        '
        Me.Label397.BackColor = System.Drawing.Color.Transparent
        Me.Label397.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label397.Location = New System.Drawing.Point(625, 98)
        Me.Label397.Name = "Label397"
        Me.Label397.Size = New System.Drawing.Size(111, 15)
        Me.Label397.TabIndex = 18
        Me.Label397.Text = "275 - Codice Regione"
        Me.Label397.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label398
        '
        Me.Label398.BackColor = System.Drawing.Color.Transparent
        Me.Label398.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label398.Location = New System.Drawing.Point(5, 80)
        Me.Label398.Name = "Label398"
        Me.Label398.Size = New System.Drawing.Size(819, 20)
        Me.Label398.TabIndex = 9
        Me.Label398.Text = resources.GetString("Label398.Text")
        Me.Label398.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label399
        '
        Me.Label399.BackColor = System.Drawing.Color.Transparent
        Me.Label399.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label399.Location = New System.Drawing.Point(470, 98)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(152, 15)
        Me.Label399.TabIndex = 16
        Me.Label399.Text = "274 - non rimborsato"
        Me.Label399.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label400
        '
        Me.Label400.BackColor = System.Drawing.Color.Transparent
        Me.Label400.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label400.Location = New System.Drawing.Point(315, 98)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(152, 15)
        Me.Label400.TabIndex = 14
        Me.Label400.Text = "273 - non trattenuto"
        Me.Label400.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label401
        '
        Me.Label401.BackColor = System.Drawing.Color.Transparent
        Me.Label401.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label401.Location = New System.Drawing.Point(160, 98)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(152, 15)
        Me.Label401.TabIndex = 12
        Me.Label401.Text = "272 - Rimborsato"
        Me.Label401.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label402
        '
        Me.Label402.BackColor = System.Drawing.Color.Transparent
        Me.Label402.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label402.Location = New System.Drawing.Point(5, 98)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(152, 15)
        Me.Label402.TabIndex = 10
        Me.Label402.Text = "271 - Trattenuto"
        Me.Label402.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label403
        '
        Me.Label403.BackColor = System.Drawing.Color.Transparent
        Me.Label403.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label403.Location = New System.Drawing.Point(5, 23)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(819, 20)
        Me.Label403.TabIndex = 0
        Me.Label403.Text = resources.GetString("Label403.Text")
        Me.Label403.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub


End Class
