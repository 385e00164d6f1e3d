Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è obbligatoria per la finestra di progettazione
    'Può essere modificata in Progettazione finestra. 
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        CType(Me.txtDB001547.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001547.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001547.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001547.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001547.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001547.Properties.MaxLength = 11
        Me.txtDB001547.Properties.NullText = "0"
        Me.txtDB001547.Properties.NullValuePrompt = "0"
        Me.txtDB001547.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001547.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001547.TabIndex = 34
        '
        'txtDB001546
        '
        Me.txtDB001546.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001546.Location = New System.Drawing.Point(346, 208)
        Me.txtDB001546.Name = "txtDB001546"
        Me.txtDB001546.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001546.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001546.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001546.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001546.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001546.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001546.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001546.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001546.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001546.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001546.Properties.MaxLength = 11
        Me.txtDB001546.Properties.NullText = "0"
        Me.txtDB001546.Properties.NullValuePrompt = "0"
        Me.txtDB001546.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001546.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001546.TabIndex = 32
        '
        'txtDB001545
        '
        Me.txtDB001545.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001545.Location = New System.Drawing.Point(186, 208)
        Me.txtDB001545.Name = "txtDB001545"
        Me.txtDB001545.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001545.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001545.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001545.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001545.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001545.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001545.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001545.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001545.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001545.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001545.Properties.MaxLength = 11
        Me.txtDB001545.Properties.NullText = "0"
        Me.txtDB001545.Properties.NullValuePrompt = "0"
        Me.txtDB001545.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001545.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001545.TabIndex = 30
        '
        'txtDB001544
        '
        Me.txtDB001544.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001544.Location = New System.Drawing.Point(29, 208)
        Me.txtDB001544.Name = "txtDB001544"
        Me.txtDB001544.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001544.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001544.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001544.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001544.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001544.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001544.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001544.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001544.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001544.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001544.Properties.MaxLength = 11
        Me.txtDB001544.Properties.NullText = "0"
        Me.txtDB001544.Properties.NullValuePrompt = "0"
        Me.txtDB001544.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001544.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001544.TabIndex = 28
        '
        'txtDB001543
        '
        Me.txtDB001543.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001543.Location = New System.Drawing.Point(500, 160)
        Me.txtDB001543.Name = "txtDB001543"
        Me.txtDB001543.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001543.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001543.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001543.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001543.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001543.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001543.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001543.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001543.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001543.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001543.Properties.MaxLength = 11
        Me.txtDB001543.Properties.NullText = "0"
        Me.txtDB001543.Properties.NullValuePrompt = "0"
        Me.txtDB001543.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001543.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001543.TabIndex = 26
        '
        'txtDB001542
        '
        Me.txtDB001542.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001542.Location = New System.Drawing.Point(346, 160)
        Me.txtDB001542.Name = "txtDB001542"
        Me.txtDB001542.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001542.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001542.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001542.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001542.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001542.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001542.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001542.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001542.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001542.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001542.Properties.MaxLength = 11
        Me.txtDB001542.Properties.NullText = "0"
        Me.txtDB001542.Properties.NullValuePrompt = "0"
        Me.txtDB001542.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001542.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001542.TabIndex = 24
        '
        'txtDB001541
        '
        Me.txtDB001541.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001541.Location = New System.Drawing.Point(186, 160)
        Me.txtDB001541.Name = "txtDB001541"
        Me.txtDB001541.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001541.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001541.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001541.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001541.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001541.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001541.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001541.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001541.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001541.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001541.Properties.MaxLength = 11
        Me.txtDB001541.Properties.NullText = "0"
        Me.txtDB001541.Properties.NullValuePrompt = "0"
        Me.txtDB001541.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001541.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001541.TabIndex = 22
        '
        'txtDB001540
        '
        Me.txtDB001540.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001540.Location = New System.Drawing.Point(29, 160)
        Me.txtDB001540.Name = "txtDB001540"
        Me.txtDB001540.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001540.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001540.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001540.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001540.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001540.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001540.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001540.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001540.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001540.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001540.Properties.MaxLength = 11
        Me.txtDB001540.Properties.NullText = "0"
        Me.txtDB001540.Properties.NullValuePrompt = "0"
        Me.txtDB001540.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001540.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001540.TabIndex = 20
        '
        'cmbDB001537
        '
        Me.cmbDB001537.Location = New System.Drawing.Point(184, 112)
        Me.cmbDB001537.Name = "cmbDB001537"
        Me.cmbDB001537.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001537.Size = New System.Drawing.Size(310, 20)
        Me.cmbDB001537.TabIndex = 14
        '
        'txtDB001536
        '
        Me.txtDB001536.Location = New System.Drawing.Point(7, 112)
        Me.txtDB001536.Name = "txtDB001536"
        Me.txtDB001536.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001536.Properties.MaxLength = 16
        Me.txtDB001536.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001536.TabIndex = 12
        '
        'txtDB001539
        '
        Me.txtDB001539.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001539.Location = New System.Drawing.Point(654, 112)
        Me.txtDB001539.Name = "txtDB001539"
        Me.txtDB001539.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001539.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001539.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001539.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001539.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001539.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001539.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001539.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001539.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001539.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001539.Properties.MaxLength = 11
        Me.txtDB001539.Properties.NullText = "0"
        Me.txtDB001539.Properties.NullValuePrompt = "0"
        Me.txtDB001539.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001539.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001539.TabIndex = 18
        '
        'txtDB001538
        '
        Me.txtDB001538.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001538.Location = New System.Drawing.Point(500, 112)
        Me.txtDB001538.Name = "txtDB001538"
        Me.txtDB001538.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001538.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001538.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001538.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001538.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001538.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001538.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001538.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001538.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001538.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001538.Properties.MaxLength = 11
        Me.txtDB001538.Properties.NullText = "0"
        Me.txtDB001538.Properties.NullValuePrompt = "0"
        Me.txtDB001538.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001538.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001538.TabIndex = 16
        '
        'txtDB001535
        '
        Me.txtDB001535.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001535.Location = New System.Drawing.Point(654, 64)
        Me.txtDB001535.Name = "txtDB001535"
        Me.txtDB001535.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001535.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001535.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001535.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001535.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001535.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001535.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001535.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001535.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001535.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001535.Properties.MaxLength = 11
        Me.txtDB001535.Properties.NullText = "0"
        Me.txtDB001535.Properties.NullValuePrompt = "0"
        Me.txtDB001535.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001535.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001535.TabIndex = 10
        '
        'txtDB001534
        '
        Me.txtDB001534.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001534.Location = New System.Drawing.Point(500, 64)
        Me.txtDB001534.Name = "txtDB001534"
        Me.txtDB001534.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001534.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001534.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001534.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001534.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001534.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001534.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001534.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001534.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001534.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001534.Properties.MaxLength = 11
        Me.txtDB001534.Properties.NullText = "0"
        Me.txtDB001534.Properties.NullValuePrompt = "0"
        Me.txtDB001534.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001534.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001534.TabIndex = 8
        '
        'txtDB001533
        '
        Me.txtDB001533.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001533.Location = New System.Drawing.Point(346, 64)
        Me.txtDB001533.Name = "txtDB001533"
        Me.txtDB001533.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001533.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001533.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001533.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001533.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001533.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001533.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001533.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001533.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001533.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001533.Properties.MaxLength = 11
        Me.txtDB001533.Properties.NullText = "0"
        Me.txtDB001533.Properties.NullValuePrompt = "0"
        Me.txtDB001533.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001533.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001533.TabIndex = 6
        '
        'txtDB001532
        '
        Me.txtDB001532.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001532.Location = New System.Drawing.Point(186, 64)
        Me.txtDB001532.Name = "txtDB001532"
        Me.txtDB001532.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001532.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001532.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001532.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001532.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001532.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001532.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001532.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001532.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001532.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001532.Properties.MaxLength = 11
        Me.txtDB001532.Properties.NullText = "0"
        Me.txtDB001532.Properties.NullValuePrompt = "0"
        Me.txtDB001532.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001532.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001532.TabIndex = 4
        '
        'txtDB001531
        '
        Me.txtDB001531.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001531.Location = New System.Drawing.Point(29, 64)
        Me.txtDB001531.Name = "txtDB001531"
        Me.txtDB001531.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001531.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001531.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001531.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001531.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001531.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001531.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001531.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001531.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001531.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001531.Properties.MaxLength = 11
        Me.txtDB001531.Properties.NullText = "0"
        Me.txtDB001531.Properties.NullValuePrompt = "0"
        Me.txtDB001531.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001531.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001531.TabIndex = 2
        '
        'Label459
        '
        Me.Label459.BackColor = System.Drawing.Color.Transparent
        Me.Label459.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label459.Location = New System.Drawing.Point(673, 298)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(200, 12)
        Me.Label459.TabIndex = 61
        Me.Label459.Text = "566 - Addizionale reg. all’Irpef sospesa"
        Me.Label459.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label458
        '
        Me.Label458.BackColor = System.Drawing.Color.Transparent
        Me.Label458.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label458.Location = New System.Drawing.Point(513, 298)
        Me.Label458.Name = "Label458"
        Me.Label458.Size = New System.Drawing.Size(148, 12)
        Me.Label458.TabIndex = 59
        Me.Label458.Text = "565 - Ritenute Irpef sospese"
        Me.Label458.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label495
        '
        Me.Label495.BackColor = System.Drawing.Color.Transparent
        Me.Label495.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label495.Location = New System.Drawing.Point(619, 245)
        Me.Label495.Name = "Label495"
        Me.Label495.Size = New System.Drawing.Size(100, 13)
        Me.Label495.TabIndex = 48
        Me.Label495.Text = "554 - ammontare"
        Me.Label495.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label496
        '
        Me.Label496.BackColor = System.Drawing.Color.Transparent
        Me.Label496.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label496.Location = New System.Drawing.Point(541, 245)
        Me.Label496.Name = "Label496"
        Me.Label496.Size = New System.Drawing.Size(85, 13)
        Me.Label496.TabIndex = 46
        Me.Label496.Text = "553 - codice"
        Me.Label496.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label497
        '
        Me.Label497.BackColor = System.Drawing.Color.Transparent
        Me.Label497.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label497.Location = New System.Drawing.Point(422, 245)
        Me.Label497.Name = "Label497"
        Me.Label497.Size = New System.Drawing.Size(100, 13)
        Me.Label497.TabIndex = 44
        Me.Label497.Text = "552 - ammontare"
        Me.Label497.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label498
        '
        Me.Label498.BackColor = System.Drawing.Color.Transparent
        Me.Label498.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label498.Location = New System.Drawing.Point(344, 245)
        Me.Label498.Name = "Label498"
        Me.Label498.Size = New System.Drawing.Size(85, 13)
        Me.Label498.TabIndex = 42
        Me.Label498.Text = "551 - codice"
        Me.Label498.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label494
        '
        Me.Label494.BackColor = System.Drawing.Color.Transparent
        Me.Label494.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label494.Location = New System.Drawing.Point(169, 231)
        Me.Label494.Name = "Label494"
        Me.Label494.Size = New System.Drawing.Size(152, 27)
        Me.Label494.TabIndex = 39
        Me.Label494.Text = "550 - Addizionale comunale a saldo sospesa"
        Me.Label494.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label493
        '
        Me.Label493.BackColor = System.Drawing.Color.Transparent
        Me.Label493.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label493.Location = New System.Drawing.Point(14, 231)
        Me.Label493.Name = "Label493"
        Me.Label493.Size = New System.Drawing.Size(152, 27)
        Me.Label493.TabIndex = 37
        Me.Label493.Text = "549 - Addizionale comunale in acconto sospesa"
        Me.Label493.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label492
        '
        Me.Label492.BackColor = System.Drawing.Color.Transparent
        Me.Label492.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label492.Location = New System.Drawing.Point(7, 134)
        Me.Label492.Name = "Label492"
        Me.Label492.Size = New System.Drawing.Size(152, 27)
        Me.Label492.TabIndex = 19
        Me.Label492.Text = "540 - Reddito conguagliato già compreso nel punto 3"
        Me.Label492.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label491
        '
        Me.Label491.AutoSize = True
        Me.Label491.Location = New System.Drawing.Point(183, 99)
        Me.Label491.Name = "Label491"
        Me.Label491.Size = New System.Drawing.Size(65, 13)
        Me.Label491.TabIndex = 13
        Me.Label491.Text = "537 - Causa"
        '
        'Label452
        '
        Me.Label452.BackColor = System.Drawing.Color.Transparent
        Me.Label452.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label452.Location = New System.Drawing.Point(162, 36)
        Me.Label452.Name = "Label452"
        Me.Label452.Size = New System.Drawing.Size(159, 27)
        Me.Label452.TabIndex = 3
        Me.Label452.Text = "532 - Totale redditi conguagliati già compresi nel punto 2"
        Me.Label452.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label453
        '
        Me.Label453.BackColor = System.Drawing.Color.Transparent
        Me.Label453.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label453.Location = New System.Drawing.Point(335, 298)
        Me.Label453.Name = "Label453"
        Me.Label453.Size = New System.Drawing.Size(172, 12)
        Me.Label453.TabIndex = 57
        Me.Label453.Text = "564 - Addizionale regionale all’Irpef"
        Me.Label453.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label454
        '
        Me.Label454.BackColor = System.Drawing.Color.Transparent
        Me.Label454.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label454.Location = New System.Drawing.Point(231, 298)
        Me.Label454.Name = "Label454"
        Me.Label454.Size = New System.Drawing.Size(98, 12)
        Me.Label454.TabIndex = 55
        Me.Label454.Text = "563 - Ritenute Irpef"
        Me.Label454.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label455
        '
        Me.Label455.BackColor = System.Drawing.Color.Transparent
        Me.Label455.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label455.Location = New System.Drawing.Point(113, 298)
        Me.Label455.Name = "Label455"
        Me.Label455.Size = New System.Drawing.Size(112, 12)
        Me.Label455.TabIndex = 53
        Me.Label455.Text = "562 - Quota imponibile"
        Me.Label455.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label456
        '
        Me.Label456.BackColor = System.Drawing.Color.Transparent
        Me.Label456.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label456.Location = New System.Drawing.Point(7, 298)
        Me.Label456.Name = "Label456"
        Me.Label456.Size = New System.Drawing.Size(100, 12)
        Me.Label456.TabIndex = 51
        Me.Label456.Text = "561 - Quota esente"
        Me.Label456.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label457
        '
        Me.Label457.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label457.Location = New System.Drawing.Point(7, 282)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(797, 13)
        Me.Label457.TabIndex = 50
        Me.Label457.Text = resources.GetString("Label457.Text")
        Me.Label457.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label461
        '
        Me.Label461.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label461.Location = New System.Drawing.Point(344, 231)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(391, 14)
        Me.Label461.TabIndex = 41
        Me.Label461.Text = "                                            REDDITI ESENTI                                                       "
        Me.Label461.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label462
        '
        Me.Label462.BackColor = System.Drawing.Color.Transparent
        Me.Label462.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label462.Location = New System.Drawing.Point(317, 181)
        Me.Label462.Name = "Label462"
        Me.Label462.Size = New System.Drawing.Size(152, 27)
        Me.Label462.TabIndex = 31
        Me.Label462.Text = "546 - Addizionale comunale saldo 2022"
        Me.Label462.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label463
        '
        Me.Label463.BackColor = System.Drawing.Color.Transparent
        Me.Label463.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label463.Location = New System.Drawing.Point(156, 181)
        Me.Label463.Name = "Label463"
        Me.Label463.Size = New System.Drawing.Size(152, 27)
        Me.Label463.TabIndex = 29
        Me.Label463.Text = "545 - Addizionale comunale acconto 2022"
        Me.Label463.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label464
        '
        Me.Label464.BackColor = System.Drawing.Color.Transparent
        Me.Label464.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label464.Location = New System.Drawing.Point(7, 181)
        Me.Label464.Name = "Label464"
        Me.Label464.Size = New System.Drawing.Size(152, 27)
        Me.Label464.TabIndex = 27
        Me.Label464.Text = "544 - Addizionale regionale"
        Me.Label464.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label465
        '
        Me.Label465.BackColor = System.Drawing.Color.Transparent
        Me.Label465.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label465.Location = New System.Drawing.Point(636, 183)
        Me.Label465.Name = "Label465"
        Me.Label465.Size = New System.Drawing.Size(197, 25)
        Me.Label465.TabIndex = 35
        Me.Label465.Text = "548 - Addizionale regionale sospesa"
        Me.Label465.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label466
        '
        Me.Label466.BackColor = System.Drawing.Color.Transparent
        Me.Label466.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label466.Location = New System.Drawing.Point(472, 133)
        Me.Label466.Name = "Label466"
        Me.Label466.Size = New System.Drawing.Size(152, 27)
        Me.Label466.TabIndex = 25
        Me.Label466.Text = "543 - Ritenute"
        Me.Label466.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label467
        '
        Me.Label467.BackColor = System.Drawing.Color.Transparent
        Me.Label467.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label467.Location = New System.Drawing.Point(481, 183)
        Me.Label467.Name = "Label467"
        Me.Label467.Size = New System.Drawing.Size(152, 21)
        Me.Label467.TabIndex = 33
        Me.Label467.Text = "547 - Ritenute sospese"
        Me.Label467.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label468
        '
        Me.Label468.BackColor = System.Drawing.Color.Transparent
        Me.Label468.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label468.Location = New System.Drawing.Point(317, 134)
        Me.Label468.Name = "Label468"
        Me.Label468.Size = New System.Drawing.Size(152, 27)
        Me.Label468.TabIndex = 23
        Me.Label468.Text = "542 - Reddito conguagliato già compreso nel punto 5"
        Me.Label468.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label469
        '
        Me.Label469.BackColor = System.Drawing.Color.Transparent
        Me.Label469.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label469.Location = New System.Drawing.Point(162, 134)
        Me.Label469.Name = "Label469"
        Me.Label469.Size = New System.Drawing.Size(152, 27)
        Me.Label469.TabIndex = 21
        Me.Label469.Text = "541 - Reddito conguagliato già compreso nel punto 4"
        Me.Label469.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label470
        '
        Me.Label470.BackColor = System.Drawing.Color.Transparent
        Me.Label470.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label470.Location = New System.Drawing.Point(627, 85)
        Me.Label470.Name = "Label470"
        Me.Label470.Size = New System.Drawing.Size(152, 27)
        Me.Label470.TabIndex = 17
        Me.Label470.Text = "539 - Reddito conguagliato già compreso nel punto 2"
        Me.Label470.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label471
        '
        Me.Label471.BackColor = System.Drawing.Color.Transparent
        Me.Label471.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label471.Location = New System.Drawing.Point(472, 85)
        Me.Label471.Name = "Label471"
        Me.Label471.Size = New System.Drawing.Size(152, 27)
        Me.Label471.TabIndex = 15
        Me.Label471.Text = "538 - Reddito conguagliato già compreso nel punto 1"
        Me.Label471.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label472
        '
        Me.Label472.AutoSize = True
        Me.Label472.Location = New System.Drawing.Point(17, 99)
        Me.Label472.Name = "Label472"
        Me.Label472.Size = New System.Drawing.Size(100, 13)
        Me.Label472.TabIndex = 11
        Me.Label472.Text = "536 - Codice fiscale"
        '
        'Label473
        '
        Me.Label473.BackColor = System.Drawing.Color.Transparent
        Me.Label473.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label473.Location = New System.Drawing.Point(627, 36)
        Me.Label473.Name = "Label473"
        Me.Label473.Size = New System.Drawing.Size(162, 27)
        Me.Label473.TabIndex = 9
        Me.Label473.Text = "535 - Totale redditi conguagliati già compresi nel punto 5"
        Me.Label473.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label474
        '
        Me.Label474.BackColor = System.Drawing.Color.Transparent
        Me.Label474.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label474.Location = New System.Drawing.Point(472, 36)
        Me.Label474.Name = "Label474"
        Me.Label474.Size = New System.Drawing.Size(161, 27)
        Me.Label474.TabIndex = 7
        Me.Label474.Text = "534 - Totale redditi conguagliati già compresi nel punto 4"
        Me.Label474.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label475
        '
        Me.Label475.BackColor = System.Drawing.Color.Transparent
        Me.Label475.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label475.Location = New System.Drawing.Point(317, 36)
        Me.Label475.Name = "Label475"
        Me.Label475.Size = New System.Drawing.Size(159, 27)
        Me.Label475.TabIndex = 5
        Me.Label475.Text = "533 - Totale redditi conguagliati già compresi nel punto 3"
        Me.Label475.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label476
        '
        Me.Label476.BackColor = System.Drawing.Color.Transparent
        Me.Label476.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label476.Location = New System.Drawing.Point(7, 36)
        Me.Label476.Name = "Label476"
        Me.Label476.Size = New System.Drawing.Size(159, 27)
        Me.Label476.TabIndex = 1
        Me.Label476.Text = "531 - Totale redditi conguagliati già compresi nel punto 1"
        Me.Label476.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label477
        '
        Me.Label477.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label477.Location = New System.Drawing.Point(7, 23)
        Me.Label477.Name = "Label477"
        Me.Label477.Size = New System.Drawing.Size(797, 13)
        Me.Label477.TabIndex = 0
        Me.Label477.Text = resources.GetString("Label477.Text")
        Me.Label477.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl21
        '
        Me.GroupControl21.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl21.Controls.Add(Me.txtDB001526)
        Me.GroupControl21.Controls.Add(Me.txtDB001525)
        Me.GroupControl21.Controls.Add(Me.txtDB001519)
        Me.GroupControl21.Controls.Add(Me.txtDB001524)
        Me.GroupControl21.Controls.Add(Me.txtDB001523)
        Me.GroupControl21.Controls.Add(Me.txtDB001522)
        Me.GroupControl21.Controls.Add(Me.txtDB001521)
        Me.GroupControl21.Controls.Add(Me.txtDB001520)
        Me.GroupControl21.Controls.Add(Me.txtDB001516)
        Me.GroupControl21.Controls.Add(Me.txtDB001515)
        Me.GroupControl21.Controls.Add(Me.txtDB001514)
        Me.GroupControl21.Controls.Add(Me.txtDB001513)
        Me.GroupControl21.Controls.Add(Me.txtDB001512)
        Me.GroupControl21.Controls.Add(Me.txtDB001511)
        Me.GroupControl21.Controls.Add(Me.Label153)
        Me.GroupControl21.Controls.Add(Me.Label152)
        Me.GroupControl21.Controls.Add(Me.Label141)
        Me.GroupControl21.Controls.Add(Me.Label450)
        Me.GroupControl21.Controls.Add(Me.Label449)
        Me.GroupControl21.Controls.Add(Me.Label448)
        Me.GroupControl21.Controls.Add(Me.Label447)
        Me.GroupControl21.Controls.Add(Me.Label446)
        Me.GroupControl21.Controls.Add(Me.Label445)
        Me.GroupControl21.Controls.Add(Me.Label444)
        Me.GroupControl21.Controls.Add(Me.Label443)
        Me.GroupControl21.Controls.Add(Me.Label167)
        Me.GroupControl21.Controls.Add(Me.Label168)
        Me.GroupControl21.Controls.Add(Me.Label169)
        Me.GroupControl21.Controls.Add(Me.Label170)
        Me.GroupControl21.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl21.Name = "GroupControl21"
        Me.GroupControl21.Size = New System.Drawing.Size(871, 175)
        Me.GroupControl21.TabIndex = 0
        Me.GroupControl21.Text = "COMPENSI RELATIVI AGLI ANNI PRECEDENTI SOGGETTI A TASSAZIONE SEPARATA (da non ind" & _
    "icare nella dichiarazione dei redditi)"
        '
        'txtDB001526
        '
        Me.txtDB001526.Location = New System.Drawing.Point(673, 153)
        Me.txtDB001526.Name = "txtDB001526"
        Me.txtDB001526.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001526.Properties.MaxLength = 16
        Me.txtDB001526.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001526.TabIndex = 28
        '
        'txtDB001525
        '
        Me.txtDB001525.EditValue = ""
        Me.txtDB001525.Location = New System.Drawing.Point(590, 153)
        Me.txtDB001525.Name = "txtDB001525"
        Me.txtDB001525.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001525.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001525.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001525.Properties.MaxLength = 4
        Me.txtDB001525.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001525.Size = New System.Drawing.Size(50, 20)
        Me.txtDB001525.TabIndex = 26
        '
        'txtDB001519
        '
        Me.txtDB001519.EditValue = ""
        Me.txtDB001519.Location = New System.Drawing.Point(327, 102)
        Me.txtDB001519.Name = "txtDB001519"
        Me.txtDB001519.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001519.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001519.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001519.Properties.MaxLength = 4
        Me.txtDB001519.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001519.Size = New System.Drawing.Size(50, 20)
        Me.txtDB001519.TabIndex = 14

    End Sub

End Class
