Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        Me.txtDB001091.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001091.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001091.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001091.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001091.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001091.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001091.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001091.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001091.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001091.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001091.Properties.MaxLength = 11
        Me.txtDB001091.Properties.NullText = "0"
        Me.txtDB001091.Properties.NullValuePrompt = "0"
        Me.txtDB001091.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001091.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001091.TabIndex = 40
        Me.txtDB001085.EditValue = ""
        Me.txtDB001085.Location = New System.Drawing.Point(656, 205)
        Me.txtDB001085.Name = "txtDB001085"
        Me.txtDB001085.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001085.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001085.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001085.Properties.MaxLength = 99
        Me.txtDB001085.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001085.Size = New System.Drawing.Size(50, 20)
        Me.txtDB001085.TabIndex = 37
        Me.txtDB001084.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001084.Location = New System.Drawing.Point(470, 205)
        Me.txtDB001084.Name = "txtDB001084"
        Me.txtDB001084.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001084.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001084.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001084.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001084.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001084.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001084.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001084.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001084.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001084.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001084.Properties.MaxLength = 11
        Me.txtDB001084.Properties.NullText = "0"
        Me.txtDB001084.Properties.NullValuePrompt = "0"
        Me.txtDB001084.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001084.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001084.TabIndex = 35
        Me.txtDB001083.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001083.Location = New System.Drawing.Point(317, 205)
        Me.txtDB001083.Name = "txtDB001083"
        Me.txtDB001083.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001083.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001083.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001083.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001083.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001083.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001083.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001083.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001083.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001083.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001083.Properties.MaxLength = 11
        Me.txtDB001083.Properties.NullText = "0"
        Me.txtDB001083.Properties.NullValuePrompt = "0"
        Me.txtDB001083.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001083.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001083.TabIndex = 33
        Me.txtDB001082.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001082.Location = New System.Drawing.Point(162, 205)
        Me.txtDB001082.Name = "txtDB001082"
        Me.txtDB001082.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001082.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001082.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001082.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001082.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001082.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001082.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001082.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001082.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001082.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001082.Properties.MaxLength = 11
        Me.txtDB001082.Properties.NullText = "0"
        Me.txtDB001082.Properties.NullValuePrompt = "0"
        Me.txtDB001082.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001082.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001082.TabIndex = 31
        Me.txtDB001081.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001081.Location = New System.Drawing.Point(5, 203)
        Me.txtDB001081.Name = "txtDB001081"
        Me.txtDB001081.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001081.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001081.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001081.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001081.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001081.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001081.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001081.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001081.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001081.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001081.Properties.MaxLength = 11
        Me.txtDB001081.Properties.NullText = "0"
        Me.txtDB001081.Properties.NullValuePrompt = "0"
        Me.txtDB001081.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001081.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001081.TabIndex = 29
        Me.txtDB001075.EditValue = "0"
        Me.txtDB001075.Location = New System.Drawing.Point(656, 147)
        Me.txtDB001075.Name = "txtDB001075"
        Me.txtDB001075.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001075.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001075.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001075.Properties.MaxLength = 99
        Me.txtDB001075.Properties.NullText = "0"
        Me.txtDB001075.Properties.NullValuePrompt = "0"
        Me.txtDB001075.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001075.Size = New System.Drawing.Size(50, 20)
        Me.txtDB001075.TabIndex = 26
        Me.txtDB001074.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001074.Location = New System.Drawing.Point(470, 147)
        Me.txtDB001074.Name = "txtDB001074"
        Me.txtDB001074.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001074.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001074.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001074.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001074.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001074.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001074.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001074.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001074.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001074.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001074.Properties.MaxLength = 11
        Me.txtDB001074.Properties.NullText = "0"
        Me.txtDB001074.Properties.NullValuePrompt = "0"
        Me.txtDB001074.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001074.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001074.TabIndex = 24
        Me.txtDB001073.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001073.Location = New System.Drawing.Point(317, 147)
        Me.txtDB001073.Name = "txtDB001073"
        Me.txtDB001073.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001073.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001073.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001073.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001073.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001073.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001073.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001073.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001073.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001073.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001073.Properties.MaxLength = 11
        Me.txtDB001073.Properties.NullText = "0"
        Me.txtDB001073.Properties.NullValuePrompt = "0"
        Me.txtDB001073.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001073.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001073.TabIndex = 22
        Me.txtDB001072.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001072.Location = New System.Drawing.Point(162, 147)
        Me.txtDB001072.Name = "txtDB001072"
        Me.txtDB001072.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001072.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001072.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001072.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001072.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001072.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001072.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001072.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001072.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001072.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001072.Properties.MaxLength = 11
        Me.txtDB001072.Properties.NullText = "0"
        Me.txtDB001072.Properties.NullValuePrompt = "0"
        Me.txtDB001072.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001072.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001072.TabIndex = 20
        Me.txtDB001071.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001071.Location = New System.Drawing.Point(5, 147)
        Me.txtDB001071.Name = "txtDB001071"
        Me.txtDB001071.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001071.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001071.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001071.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001071.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001071.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001071.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001071.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001071.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001071.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001071.Properties.MaxLength = 11
        Me.txtDB001071.Properties.NullText = "0"
        Me.txtDB001071.Properties.NullValuePrompt = "0"
        Me.txtDB001071.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001071.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001071.TabIndex = 18
        Me.txtDB001064.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001064.Location = New System.Drawing.Point(470, 89)
        Me.txtDB001064.Name = "txtDB001064"
        Me.txtDB001064.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001064.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001064.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001064.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001064.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001064.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001064.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001064.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001064.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001064.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001064.Properties.MaxLength = 11
        Me.txtDB001064.Properties.NullText = "0"
        Me.txtDB001064.Properties.NullValuePrompt = "0"
        Me.txtDB001064.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001064.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001064.TabIndex = 15
        Me.txtDB001063.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001063.Location = New System.Drawing.Point(317, 89)
        Me.txtDB001063.Name = "txtDB001063"
        Me.txtDB001063.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001063.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001063.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001063.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001063.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001063.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001063.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001063.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001063.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001063.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001063.Properties.MaxLength = 11
        Me.txtDB001063.Properties.NullText = "0"
        Me.txtDB001063.Properties.NullValuePrompt = "0"
        Me.txtDB001063.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001063.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001063.TabIndex = 13
        Me.txtDB001062.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001062.Location = New System.Drawing.Point(162, 89)
        Me.txtDB001062.Name = "txtDB001062"
        Me.txtDB001062.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001062.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001062.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001062.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001062.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001062.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001062.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001062.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001062.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001062.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001062.Properties.MaxLength = 11
        Me.txtDB001062.Properties.NullText = "0"
        Me.txtDB001062.Properties.NullValuePrompt = "0"
        Me.txtDB001062.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001062.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001062.TabIndex = 11
        Me.txtDB001061.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001061.Location = New System.Drawing.Point(5, 89)
        Me.txtDB001061.Name = "txtDB001061"
        Me.txtDB001061.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001061.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001061.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001061.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001061.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001061.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001061.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001061.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001061.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001061.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001061.Properties.MaxLength = 11
        Me.txtDB001061.Properties.NullText = "0"
        Me.txtDB001061.Properties.NullValuePrompt = "0"
        Me.txtDB001061.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001061.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001061.TabIndex = 9
        Me.txtDB001055.EditValue = "0"
        Me.txtDB001055.Location = New System.Drawing.Point(777, 32)
        Me.txtDB001055.Name = "txtDB001055"
        Me.txtDB001055.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001055.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001055.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001055.Properties.MaxLength = 99
        Me.txtDB001055.Properties.NullText = "0"
        Me.txtDB001055.Properties.NullValuePrompt = "0"
        Me.txtDB001055.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001055.Size = New System.Drawing.Size(50, 20)
        Me.txtDB001055.TabIndex = 6
        Me.txtDB001054.EditValue = "0"
        Me.txtDB001054.Location = New System.Drawing.Point(621, 32)
        Me.txtDB001054.Name = "txtDB001054"
        Me.txtDB001054.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001054.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001054.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001054.Properties.MaxLength = 99
        Me.txtDB001054.Properties.NullText = "0"
        Me.txtDB001054.Properties.NullValuePrompt = "0"
        Me.txtDB001054.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001054.Size = New System.Drawing.Size(50, 20)
        Me.txtDB001054.TabIndex = 4
        Me.chkDB001123.Location = New System.Drawing.Point(307, 356)
        Me.chkDB001123.Name = "chkDB001123"
        Me.chkDB001123.Properties.Caption = "123 - Richiesta di minor acconto"
        Me.chkDB001123.Size = New System.Drawing.Size(183, 20)
        Me.chkDB001123.TabIndex = 61
        Me.chkDB001052.Location = New System.Drawing.Point(225, 31)
        Me.chkDB001052.Name = "chkDB001052"
        Me.chkDB001052.Properties.Caption = "52 - Assistenza fiscale diretta"
        Me.chkDB001052.Size = New System.Drawing.Size(176, 20)
        Me.chkDB001052.TabIndex = 2
        Me.cmbDB001051.Location = New System.Drawing.Point(66, 32)
        Me.cmbDB001051.Name = "cmbDB001051"
        Me.cmbDB001051.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001051.Size = New System.Drawing.Size(153, 20)
        Me.cmbDB001051.TabIndex = 1
        Me.Label356.BackColor = System.Drawing.Color.Transparent
        Me.Label356.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label356.Location = New System.Drawing.Point(717, 478)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(128, 15)
        Me.Label356.TabIndex = 89
        Me.Label356.Text = "153 - Comune"
        Me.Label356.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label357.BackColor = System.Drawing.Color.Transparent
        Me.Label357.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label357.Location = New System.Drawing.Point(583, 478)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(128, 15)
        Me.Label357.TabIndex = 87
        Me.Label357.Text = "152 - Regione"
        Me.Label357.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label358.BackColor = System.Drawing.Color.Transparent
        Me.Label358.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label358.Location = New System.Drawing.Point(446, 478)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(131, 15)
        Me.Label358.TabIndex = 85
        Me.Label358.Text = "151 - Erario"
        Me.Label358.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label359.BackColor = System.Drawing.Color.Transparent
        Me.Label359.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label359.Location = New System.Drawing.Point(446, 459)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(399, 23)
        Me.Label359.TabIndex = 84
        Me.Label359.Text = "                                INTERESSI PER INCAPIENZA/RETTIFICA                              "
        Me.Label359.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label355.BackColor = System.Drawing.Color.Transparent
        Me.Label355.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label355.Location = New System.Drawing.Point(273, 478)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(128, 15)
        Me.Label355.TabIndex = 82
        Me.Label355.Text = "143 - Comune"
        Me.Label355.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label352.BackColor = System.Drawing.Color.Transparent
        Me.Label352.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label352.Location = New System.Drawing.Point(139, 478)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(128, 15)
        Me.Label352.TabIndex = 80
        Me.Label352.Text = "142 - Regione"
        Me.Label352.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label353.BackColor = System.Drawing.Color.Transparent
        Me.Label353.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label353.Location = New System.Drawing.Point(2, 478)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(131, 15)
        Me.Label353.TabIndex = 78
        Me.Label353.Text = "141 - Erario"
        Me.Label353.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label354.BackColor = System.Drawing.Color.Transparent
        Me.Label354.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label354.Location = New System.Drawing.Point(2, 459)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(399, 23)
        Me.Label354.TabIndex = 77
        Me.Label354.Text = "                                        INTERESSI PER RATEAZIONE                                   "
        Me.Label354.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label351.BackColor = System.Drawing.Color.Transparent
        Me.Label351.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label351.Location = New System.Drawing.Point(636, 405)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(114, 30)
        Me.Label351.TabIndex = 75
        Me.Label351.Text = "133 - Acconti cedolare secca sospesi"
        Me.Label351.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label350.BackColor = System.Drawing.Color.Transparent
        Me.Label350.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label350.Location = New System.Drawing.Point(496, 405)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(114, 30)
        Me.Label350.TabIndex = 73
        Me.Label350.Text = "132 - Acc. add. com. Irpef sospeso"
        Me.Label350.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label349.BackColor = System.Drawing.Color.Transparent
        Me.Label349.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label349.Location = New System.Drawing.Point(352, 404)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(117, 30)
        Me.Label349.TabIndex = 71
        Me.Label349.Text = "131 - Acconti Irpef sospesi"
        Me.Label349.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label348.BackColor = System.Drawing.Color.Transparent
        Me.Label348.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label348.Location = New System.Drawing.Point(5, 404)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(141, 30)
        Me.Label348.TabIndex = 68
        Me.Label348.Text = "127 - Seconda o unica rata di acconto cedolare secca"
        Me.Label348.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label702.BackColor = System.Drawing.Color.Transparent
        Me.Label702.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label702.Location = New System.Drawing.Point(677, 23)
        Me.Label702.Name = "Label702"
        Me.Label702.Size = New System.Drawing.Size(94, 34)
        Me.Label702.TabIndex = 5
        Me.Label702.Text = "55 - Presenza 730/4 rettificativo"
        Me.Label702.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label701.BackColor = System.Drawing.Color.Transparent
        Me.Label701.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label701.Location = New System.Drawing.Point(529, 23)
        Me.Label701.Name = "Label701"
        Me.Label701.Size = New System.Drawing.Size(89, 33)
        Me.Label701.TabIndex = 3
        Me.Label701.Text = "54 - Presenza 730/4 integrativo"
        Me.Label701.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label347.BackColor = System.Drawing.Color.Transparent
        Me.Label347.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label347.Location = New System.Drawing.Point(709, 349)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(131, 30)
        Me.Label347.TabIndex = 66
        Me.Label347.Text = "126 - Prima rata di acconto cedolare secca"
        Me.Label347.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label346.BackColor = System.Drawing.Color.Transparent
        Me.Label346.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label346.Location = New System.Drawing.Point(636, 349)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(70, 30)
        Me.Label346.TabIndex = 64
        Me.Label346.Text = "125 - Codice Comune"
        Me.Label346.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label345.BackColor = System.Drawing.Color.Transparent
        Me.Label345.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label345.Location = New System.Drawing.Point(496, 346)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(131, 32)
        Me.Label345.TabIndex = 62
        Me.Label345.Text = "124 - Acconto addizionale comunale all’Irpef"
        Me.Label345.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label344.BackColor = System.Drawing.Color.Transparent
        Me.Label344.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label344.Location = New System.Drawing.Point(141, 346)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(160, 32)
        Me.Label344.TabIndex = 59
        Me.Label344.Text = "122 - Secondo o unico acconto Irpef trattenuto nell’anno"
        Me.Label344.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label343.BackColor = System.Drawing.Color.Transparent
        Me.Label343.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label343.Location = New System.Drawing.Point(7, 346)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(131, 32)
        Me.Label343.TabIndex = 57
        Me.Label343.Text = "121 - Primo acconto Irpef trattenuto nell’anno"
        Me.Label343.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label341.BackColor = System.Drawing.Color.Transparent
        Me.Label341.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label341.Location = New System.Drawing.Point(472, 305)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(152, 15)
        Me.Label341.TabIndex = 55
        Me.Label341.Text = "112 - non trattenuto"
        Me.Label341.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label342.BackColor = System.Drawing.Color.Transparent
        Me.Label342.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label342.Location = New System.Drawing.Point(317, 305)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(152, 15)
        Me.Label342.TabIndex = 53
        Me.Label342.Text = "111 - Trattenuto"
        Me.Label342.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label340.BackColor = System.Drawing.Color.Transparent
        Me.Label340.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label340.Location = New System.Drawing.Point(317, 286)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(304, 23)
        Me.Label340.TabIndex = 52
        Me.Label340.Text = "                   ACCONTO TASSAZIONE SEPARATA                 "
        Me.Label340.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label681.BackColor = System.Drawing.Color.Transparent
        Me.Label681.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label681.Location = New System.Drawing.Point(7, 286)
        Me.Label681.Name = "Label681"
        Me.Label681.Size = New System.Drawing.Size(307, 23)
        Me.Label681.TabIndex = 47
        Me.Label681.Text = "            IMPOSTA SOSTITUTIVA PREMI DI RISULTATO         "
        Me.Label681.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label680.BackColor = System.Drawing.Color.Transparent
        Me.Label680.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label680.Location = New System.Drawing.Point(162, 305)
        Me.Label680.Name = "Label680"
        Me.Label680.Size = New System.Drawing.Size(152, 15)
        Me.Label680.TabIndex = 50
        Me.Label680.Text = "102 - non trattenuto"
        Me.Label680.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label679.BackColor = System.Drawing.Color.Transparent
        Me.Label679.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label679.Location = New System.Drawing.Point(7, 305)
        Me.Label679.Name = "Label679"
        Me.Label679.Size = New System.Drawing.Size(152, 15)
        Me.Label679.TabIndex = 48
        Me.Label679.Text = "101 - Trattenuto"
        Me.Label679.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label329.BackColor = System.Drawing.Color.Transparent
        Me.Label329.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label329.Location = New System.Drawing.Point(4, 226)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(816, 23)
        Me.Label329.TabIndex = 38
        Me.Label329.Text = resources.GetString("Label329.Text")
        Me.Label329.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label330.BackColor = System.Drawing.Color.Transparent
        Me.Label330.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label330.Location = New System.Drawing.Point(469, 245)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(152, 15)
        Me.Label330.TabIndex = 45
        Me.Label330.Text = "94 - non rimborsato"
        Me.Label330.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label331.BackColor = System.Drawing.Color.Transparent
        Me.Label331.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label331.Location = New System.Drawing.Point(314, 245)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(152, 15)
        Me.Label331.TabIndex = 43
        Me.Label331.Text = "93 - non trattenuto"
        Me.Label331.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label332.BackColor = System.Drawing.Color.Transparent
        Me.Label332.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label332.Location = New System.Drawing.Point(159, 245)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(152, 15)
        Me.Label332.TabIndex = 41
        Me.Label332.Text = "92 - Rimborsato"
        Me.Label332.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label333.BackColor = System.Drawing.Color.Transparent
        Me.Label333.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label333.Location = New System.Drawing.Point(4, 245)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(152, 15)
        Me.Label333.TabIndex = 39
        Me.Label333.Text = "91 - Trattenuto"
        Me.Label333.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label323.BackColor = System.Drawing.Color.Transparent
        Me.Label323.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label323.Location = New System.Drawing.Point(624, 187)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(111, 15)
        Me.Label323.TabIndex = 36
        Me.Label323.Text = "85 - Codice Comune"
        Me.Label323.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label324.BackColor = System.Drawing.Color.Transparent
        Me.Label324.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label324.Location = New System.Drawing.Point(4, 168)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(819, 23)
        Me.Label324.TabIndex = 27
        Me.Label324.Text = resources.GetString("Label324.Text")
        Me.Label324.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label325.BackColor = System.Drawing.Color.Transparent
        Me.Label325.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label325.Location = New System.Drawing.Point(469, 187)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(152, 15)
        Me.Label325.TabIndex = 34
        Me.Label325.Text = "84 - non rimborsato"
        Me.Label325.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label326.BackColor = System.Drawing.Color.Transparent
        Me.Label326.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label326.Location = New System.Drawing.Point(314, 187)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(152, 15)
        Me.Label326.TabIndex = 32
        Me.Label326.Text = "83 - non trattenuto"
        Me.Label326.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label327.BackColor = System.Drawing.Color.Transparent
        Me.Label327.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label327.Location = New System.Drawing.Point(159, 187)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(152, 15)
        Me.Label327.TabIndex = 30
        Me.Label327.Text = "82 - Rimborsato"
        Me.Label327.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label328.BackColor = System.Drawing.Color.Transparent
        Me.Label328.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label328.Location = New System.Drawing.Point(4, 187)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(152, 15)
        Me.Label328.TabIndex = 28
        Me.Label328.Text = "81 - Trattenuto"
        Me.Label328.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label322.BackColor = System.Drawing.Color.Transparent
        Me.Label322.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label322.Location = New System.Drawing.Point(624, 129)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(111, 15)
        Me.Label322.TabIndex = 25
        Me.Label322.Text = "75 - Codice Regione"
        Me.Label322.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(4, 110)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(819, 23)
        Me.Label51.TabIndex = 16
        Me.Label51.Text = resources.GetString("Label51.Text")
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(469, 129)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(152, 15)
        Me.Label52.TabIndex = 23
        Me.Label52.Text = "74 - non rimborsato"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(314, 129)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(152, 15)
        Me.Label53.TabIndex = 21
        Me.Label53.Text = "73 - non trattenuto"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label320.BackColor = System.Drawing.Color.Transparent
        Me.Label320.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label320.Location = New System.Drawing.Point(159, 129)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(152, 15)
        Me.Label320.TabIndex = 19
        Me.Label320.Text = "72 - Rimborsato"
        Me.Label320.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label321.BackColor = System.Drawing.Color.Transparent
        Me.Label321.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label321.Location = New System.Drawing.Point(4, 129)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(152, 15)
        Me.Label321.TabIndex = 17
        Me.Label321.Text = "71 - Trattenuto"
        Me.Label321.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(7, 51)
        Me.Label50.Name = "Label50"

    End Sub
End Class
