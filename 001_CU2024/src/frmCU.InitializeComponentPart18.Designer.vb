Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart18()
        ' 
        ' txtDB001524
        ' 
        txtDB001524.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001524.Location = New Point(446, 153)
        txtDB001524.Name = "txtDB001524"
        txtDB001524.Properties.Appearance.Options.UseTextOptions = True
        txtDB001524.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001524.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001524.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001524.Properties.MaskSettings.Set("mask", "n")
        txtDB001524.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001524.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001524.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001524.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDB001524.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001524.Properties.MaxLength = 11
        txtDB001524.Properties.NullText = "0"
        txtDB001524.Properties.NullValuePrompt = "0"
        txtDB001524.Properties.UseMaskAsDisplayFormat = True
        txtDB001524.Size = New Size(100, 20)
        txtDB001524.TabIndex = 24
        ' 
        ' txtDB001523
        ' 
        txtDB001523.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001523.Location = New Point(327, 153)
        txtDB001523.Name = "txtDB001523"
        txtDB001523.Properties.Appearance.Options.UseTextOptions = True
        txtDB001523.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001523.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001523.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001523.Properties.MaskSettings.Set("mask", "n")
        txtDB001523.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001523.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001523.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001523.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDB001523.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001523.Properties.MaxLength = 11
        txtDB001523.Properties.NullText = "0"
        txtDB001523.Properties.NullValuePrompt = "0"
        txtDB001523.Properties.UseMaskAsDisplayFormat = True
        txtDB001523.Size = New Size(100, 20)
        txtDB001523.TabIndex = 22
        ' 
        ' txtDB001522
        ' 
        txtDB001522.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001522.Location = New Point(221, 153)
        txtDB001522.Name = "txtDB001522"
        txtDB001522.Properties.Appearance.Options.UseTextOptions = True
        txtDB001522.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001522.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001522.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001522.Properties.MaskSettings.Set("mask", "n")
        txtDB001522.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001522.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001522.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001522.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDB001522.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001522.Properties.MaxLength = 11
        txtDB001522.Properties.NullText = "0"
        txtDB001522.Properties.NullValuePrompt = "0"
        txtDB001522.Properties.UseMaskAsDisplayFormat = True
        txtDB001522.Size = New Size(100, 20)
        txtDB001522.TabIndex = 20
        ' 
        ' txtDB001521
        ' 
        txtDB001521.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001521.Location = New Point(107, 153)
        txtDB001521.Name = "txtDB001521"
        txtDB001521.Properties.Appearance.Options.UseTextOptions = True
        txtDB001521.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001521.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001521.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001521.Properties.MaskSettings.Set("mask", "n")
        txtDB001521.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001521.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001521.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001521.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDB001521.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001521.Properties.MaxLength = 11
        txtDB001521.Properties.NullText = "0"
        txtDB001521.Properties.NullValuePrompt = "0"
        txtDB001521.Properties.UseMaskAsDisplayFormat = True
        txtDB001521.Size = New Size(100, 20)
        txtDB001521.TabIndex = 18
        ' 
        ' txtDB001520
        ' 
        txtDB001520.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001520.Location = New Point(446, 102)
        txtDB001520.Name = "txtDB001520"
        txtDB001520.Properties.Appearance.Options.UseTextOptions = True
        txtDB001520.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001520.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001520.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001520.Properties.MaskSettings.Set("mask", "n")
        txtDB001520.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001520.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001520.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001520.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDB001520.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001520.Properties.MaxLength = 11
        txtDB001520.Properties.NullText = "0"
        txtDB001520.Properties.NullValuePrompt = "0"
        txtDB001520.Properties.UseMaskAsDisplayFormat = True
        txtDB001520.Size = New Size(100, 20)
        txtDB001520.TabIndex = 16
        ' 
        ' txtDB001516
        ' 
        txtDB001516.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001516.Location = New Point(149, 105)
        txtDB001516.Name = "txtDB001516"
        txtDB001516.Properties.Appearance.Options.UseTextOptions = True
        txtDB001516.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001516.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001516.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001516.Properties.MaskSettings.Set("mask", "n")
        txtDB001516.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001516.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001516.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001516.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDB001516.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001516.Properties.MaxLength = 11
        txtDB001516.Properties.NullText = "0"
        txtDB001516.Properties.NullValuePrompt = "0"
        txtDB001516.Properties.UseMaskAsDisplayFormat = True
        txtDB001516.Size = New Size(100, 20)
        txtDB001516.TabIndex = 12
        ' 
        ' txtDB001515
        ' 
        txtDB001515.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001515.Location = New Point(25, 105)
        txtDB001515.Name = "txtDB001515"
        txtDB001515.Properties.Appearance.Options.UseTextOptions = True
        txtDB001515.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001515.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001515.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001515.Properties.MaskSettings.Set("mask", "n")
        txtDB001515.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001515.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001515.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001515.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDB001515.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001515.Properties.MaxLength = 11
        txtDB001515.Properties.NullText = "0"
        txtDB001515.Properties.NullValuePrompt = "0"
        txtDB001515.Properties.UseMaskAsDisplayFormat = True
        txtDB001515.Size = New Size(100, 20)
        txtDB001515.TabIndex = 10
        ' 
        ' txtDB001514
        ' 
        txtDB001514.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001514.Location = New Point(702, 53)
        txtDB001514.Name = "txtDB001514"
        txtDB001514.Properties.Appearance.Options.UseTextOptions = True
        txtDB001514.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001514.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001514.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001514.Properties.MaskSettings.Set("mask", "n")
        txtDB001514.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001514.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001514.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001514.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDB001514.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001514.Properties.MaxLength = 11
        txtDB001514.Properties.NullText = "0"
        txtDB001514.Properties.NullValuePrompt = "0"
        txtDB001514.Properties.UseMaskAsDisplayFormat = True
        txtDB001514.Size = New Size(100, 20)
        txtDB001514.TabIndex = 7
        ' 
        ' txtDB001513
        ' 
        txtDB001513.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001513.Location = New Point(531, 53)
        txtDB001513.Name = "txtDB001513"
        txtDB001513.Properties.Appearance.Options.UseTextOptions = True
        txtDB001513.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001513.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001513.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001513.Properties.MaskSettings.Set("mask", "n")
        txtDB001513.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001513.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001513.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001513.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDB001513.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001513.Properties.MaxLength = 11
        txtDB001513.Properties.NullText = "0"
        txtDB001513.Properties.NullValuePrompt = "0"
        txtDB001513.Properties.UseMaskAsDisplayFormat = True
        txtDB001513.Size = New Size(100, 20)
        txtDB001513.TabIndex = 5
        ' 
        ' txtDB001512
        ' 
        txtDB001512.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001512.Location = New Point(303, 53)
        txtDB001512.Name = "txtDB001512"
        txtDB001512.Properties.Appearance.Options.UseTextOptions = True
        txtDB001512.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001512.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001512.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001512.Properties.MaskSettings.Set("mask", "n")
        txtDB001512.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001512.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001512.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001512.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDB001512.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001512.Properties.MaxLength = 11
        txtDB001512.Properties.NullText = "0"
        txtDB001512.Properties.NullValuePrompt = "0"
        txtDB001512.Properties.UseMaskAsDisplayFormat = True
        txtDB001512.Size = New Size(100, 20)
        txtDB001512.TabIndex = 3
        ' 
        ' txtDB001511
        ' 
        txtDB001511.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001511.Location = New Point(73, 53)
        txtDB001511.Name = "txtDB001511"
        txtDB001511.Properties.Appearance.Options.UseTextOptions = True
        txtDB001511.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001511.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001511.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001511.Properties.MaskSettings.Set("mask", "n")
        txtDB001511.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001511.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001511.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001511.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDB001511.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001511.Properties.MaxLength = 11
        txtDB001511.Properties.NullText = "0"
        txtDB001511.Properties.NullValuePrompt = "0"
        txtDB001511.Properties.UseMaskAsDisplayFormat = True
        txtDB001511.Size = New Size(100, 20)
        txtDB001511.TabIndex = 1
        ' 
        ' Label153
        ' 
        Label153.BackColor = Color.Transparent
        Label153.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label153.Location = New Point(144, 91)
        Label153.Name = "Label153"
        Label153.Size = New Size(120, 13)
        Label153.TabIndex = 11
        Label153.Text = "516 - Detrazione fruita"
        Label153.TextAlign = ContentAlignment.BottomCenter
        ' 
        ' Label152
        ' 
        Label152.BackColor = Color.Transparent
        Label152.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label152.Location = New Point(5, 91)
        Label152.Name = "Label152"
        Label152.Size = New Size(133, 13)
        Label152.TabIndex = 9
        Label152.Text = "515 - Compenso erogato"
        Label152.TextAlign = ContentAlignment.BottomCenter
        ' 
        ' Label141
        ' 
        Label141.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Underline, GraphicsUnit.Point, CByte(0))
        Label141.Location = New Point(5, 76)
        Label141.Name = "Label141"
        Label141.Size = New Size(259, 13)
        Label141.TabIndex = 8
        Label141.Text = "                    COMPARTO SICUREZZA                    "
        Label141.TextAlign = ContentAlignment.BottomCenter
        ' 
        ' Label450
        ' 
        Label450.AutoSize = True
        Label450.Location = New Point(670, 138)
        Label450.Name = "Label450"
        Label450.Size = New Size(162, 13)
        Label450.TabIndex = 27
        Label450.Text = "526 - Codice fiscale del sostituto"
        ' 
        ' Label449
        ' 
        Label449.BackColor = Color.Transparent
        Label449.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label449.Location = New Point(569, 124)
        Label449.Name = "Label449"
        Label449.Size = New Size(95, 28)
        Label449.TabIndex = 25
        Label449.Text = "525 - Periodo d’imposta"
        Label449.TextAlign = ContentAlignment.BottomCenter
        ' 
        ' Label448
        ' 
        Label448.BackColor = Color.Transparent
        Label448.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label448.Location = New Point(429, 124)
        Label448.Name = "Label448"
        Label448.Size = New Size(134, 28)
        Label448.TabIndex = 23
        Label448.Text = "524 - Detrazioni (Art. 21, comma 4, del T.U.I.R.)"
        Label448.TextAlign = ContentAlignment.BottomCenter
        ' 
        ' Label447
        ' 
        Label447.BackColor = Color.Transparent
        Label447.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label447.Location = New Point(334, 125)
        Label447.Name = "Label447"
        Label447.Size = New Size(93, 26)
        Label447.TabIndex = 21
        Label447.Text = "523 - Ritenute sospese"
        Label447.TextAlign = ContentAlignment.BottomCenter
        ' 
        ' Label446
        ' 
        Label446.BackColor = Color.Transparent
        Label446.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label446.Location = New Point(242, 126)
        Label446.Name = "Label446"
        Label446.Size = New Size(93, 26)
        Label446.TabIndex = 19
        Label446.Text = "522 - Ritenute operate"
        Label446.TextAlign = ContentAlignment.BottomCenter
        ' 
        ' Label445
        ' 
        Label445.BackColor = Color.Transparent
        Label445.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label445.Location = New Point(70, 126)
        Label445.Name = "Label445"
        Label445.Size = New Size(179, 26)
        Label445.TabIndex = 17
        Label445.Text = "521 - Compensi arretrati per i quali non è possibile fruire delle detrazioni"
        Label445.TextAlign = ContentAlignment.BottomCenter
        ' 
        ' Label444
        ' 
        Label444.BackColor = Color.Transparent
        Label444.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label444.Location = New Point(409, 75)
        Label444.Name = "Label444"
        Label444.Size = New Size(176, 26)
        Label444.TabIndex = 15
        Label444.Text = "520 - Compensi arretrati per i quali è possibile fruire delle detrazioni"
        Label444.TextAlign = ContentAlignment.BottomCenter
        ' 
        ' Label443
        ' 
        Label443.BackColor = Color.Transparent
        Label443.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label443.Location = New Point(300, 75)
        Label443.Name = "Label443"
        Label443.Size = New Size(103, 26)
        Label443.TabIndex = 13
        Label443.Text = "519 - Anno apertura successione"
        Label443.TextAlign = ContentAlignment.BottomCenter
        ' 
        ' Label167
        ' 
        Label167.BackColor = Color.Transparent
        Label167.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label167.Location = New Point(681, 23)
        Label167.Name = "Label167"
        Label167.Size = New Size(152, 27)
        Label167.TabIndex = 6
        Label167.Text = "514 - Totale ritenute sospese"
        Label167.TextAlign = ContentAlignment.BottomCenter
        ' 
        ' Label168
        ' 
        Label168.BackColor = Color.Transparent
        Label168.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label168.Location = New Point(509, 23)
        Label168.Name = "Label168"
        Label168.Size = New Size(152, 27)
        Label168.TabIndex = 4
        Label168.Text = "513 - Totale ritenute operate"
        Label168.TextAlign = ContentAlignment.BottomCenter
        ' 
        ' Label169
        ' 
        Label169.BackColor = Color.Transparent
        Label169.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label169.Location = New Point(253, 23)
        Label169.Name = "Label169"
        Label169.Size = New Size(220, 27)
        Label169.TabIndex = 2
        Label169.Text = "512 - Totale compensi arretrati per i quali non è possibile fruire delle detrazioni"
        Label169.TextAlign = ContentAlignment.BottomCenter
        ' 
        ' Label170
        ' 
        Label170.BackColor = Color.Transparent
        Label170.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label170.Location = New Point(5, 23)
        Label170.Name = "Label170"
        Label170.Size = New Size(240, 27)
        Label170.TabIndex = 0
        Label170.Text = "511 - Totale compensi arretrati per i quali è possibile fruire delle detrazioni"
        Label170.TextAlign = ContentAlignment.BottomCenter
        ' 
        ' UiTabPageG8
        ' 
        UiTabPageG8.Controls.Add(GroupControl24)
        UiTabPageG8.Controls.Add(GroupControl23)
        UiTabPageG8.Name = "UiTabPageG8"
        UiTabPageG8.Size = New Size(884, 521)
        UiTabPageG8.Text = "FISCALI pag.8"
        ' 
        ' GroupControl24
        ' 
        GroupControl24.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        GroupControl24.Controls.Add(txtDB001632)
        GroupControl24.Controls.Add(txtDB001631)
        GroupControl24.Controls.Add(Label784)
        GroupControl24.Controls.Add(Label783)
        GroupControl24.Location = New Point(3, 398)
        GroupControl24.Name = "GroupControl24"
        GroupControl24.Size = New Size(254, 76)
        GroupControl24.TabIndex = 1
        GroupControl24.Text = "BENEFIT RELATIVI AD ANNI PRECEDENTI"
        ' 
        ' txtDB001632
        ' 
        txtDB001632.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001632.Location = New Point(147, 53)
        txtDB001632.Name = "txtDB001632"
        txtDB001632.Properties.Appearance.Options.UseTextOptions = True
        txtDB001632.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001632.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001632.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001632.Properties.MaskSettings.Set("mask", "n")
        txtDB001632.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001632.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001632.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001632.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDB001632.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001632.Properties.MaxLength = 11
        txtDB001632.Properties.NullText = "0"
        txtDB001632.Properties.NullValuePrompt = "0"
        txtDB001632.Properties.UseMaskAsDisplayFormat = True
        txtDB001632.Size = New Size(100, 20)
        txtDB001632.TabIndex = 3
        ' 
        ' txtDB001631
        ' 
        txtDB001631.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001631.Location = New Point(28, 53)
        txtDB001631.Name = "txtDB001631"
        txtDB001631.Properties.Appearance.Options.UseTextOptions = True
        txtDB001631.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001631.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001631.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001631.Properties.MaskSettings.Set("mask", "n")
        txtDB001631.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001631.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001631.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001631.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDB001631.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001631.Properties.MaxLength = 11
        txtDB001631.Properties.NullText = "0"
        txtDB001631.Properties.NullValuePrompt = "0"
        txtDB001631.Properties.UseMaskAsDisplayFormat = True
        txtDB001631.Size = New Size(100, 20)
        txtDB001631.TabIndex = 1
        ' 
        ' Label784
        ' 
        Label784.BackColor = Color.Transparent
        Label784.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label784.Location = New Point(156, 23)
        Label784.Name = "Label784"
        Label784.Size = New Size(98, 27)
        Label784.TabIndex = 2
        Label784.Text = "632 - Contributo di assistenza sanitaria"
        Label784.TextAlign = ContentAlignment.BottomCenter
        ' 
        ' Label783
        ' 
        Label783.BackColor = Color.Transparent
        Label783.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label783.Location = New Point(5, 23)
        Label783.Name = "Label783"
        Label783.Size = New Size(143, 27)
        Label783.TabIndex = 0
        Label783.Text = "631 - Contributo alle forme pensionistiche "
        Label783.TextAlign = ContentAlignment.BottomCenter
        ' 
        ' GroupControl23
        ' 
        GroupControl23.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        GroupControl23.Controls.Add(txtDB001603)
        GroupControl23.Controls.Add(Label847)
        GroupControl23.Controls.Add(txtDB001583)
        GroupControl23.Controls.Add(Label846)
        GroupControl23.Controls.Add(txtDB001602)
        GroupControl23.Controls.Add(Label841)
        GroupControl23.Controls.Add(txtDB001582)
        GroupControl23.Controls.Add(Label840)
        GroupControl23.Controls.Add(txtDB001613)
        GroupControl23.Controls.Add(cmbDB001614)
        GroupControl23.Controls.Add(txtDB001620)
        GroupControl23.Controls.Add(txtDB001619)
        GroupControl23.Controls.Add(txtDB001618)
        GroupControl23.Controls.Add(txtDB001617)
        GroupControl23.Controls.Add(txtDB001616)
        GroupControl23.Controls.Add(txtDB001615)
        GroupControl23.Controls.Add(txtDB001612)
        GroupControl23.Controls.Add(txtDB001611)
        GroupControl23.Controls.Add(txtDB001601)
        GroupControl23.Controls.Add(txtDB001600)
        GroupControl23.Controls.Add(txtDB001599)
        GroupControl23.Controls.Add(txtDB001598)
        GroupControl23.Controls.Add(txtDB001597)
        GroupControl23.Controls.Add(txtDB001596)
        GroupControl23.Controls.Add(txtDB001595)
        GroupControl23.Controls.Add(txtDB001594)
        GroupControl23.Controls.Add(txtDB001593)
        GroupControl23.Controls.Add(txtDB001592)
        GroupControl23.Controls.Add(cmbDB001591)
        GroupControl23.Controls.Add(txtDB001581)
        GroupControl23.Controls.Add(txtDB001580)
        GroupControl23.Controls.Add(txtDB001579)
        GroupControl23.Controls.Add(txtDB001578)
        GroupControl23.Controls.Add(txtDB001577)
        GroupControl23.Controls.Add(txtDB001576)
        GroupControl23.Controls.Add(txtDB001575)
        GroupControl23.Controls.Add(txtDB001574)
        GroupControl23.Controls.Add(txtDB001573)
        GroupControl23.Controls.Add(txtDB001572)
        GroupControl23.Controls.Add(Label384)
        GroupControl23.Controls.Add(cmbDB001571)
        GroupControl23.Controls.Add(Label781)
        GroupControl23.Controls.Add(Label763)
        GroupControl23.Controls.Add(Label431)
        GroupControl23.Controls.Add(Label382)
        GroupControl23.Controls.Add(Label689)
        GroupControl23.Controls.Add(Label688)
        GroupControl23.Controls.Add(Label146)
        GroupControl23.Controls.Add(Label687)
        GroupControl23.Controls.Add(Label145)
        GroupControl23.Controls.Add(Label147)
        GroupControl23.Controls.Add(Label144)
        GroupControl23.Controls.Add(Label643)
        GroupControl23.Controls.Add(Label642)
        GroupControl23.Controls.Add(Label641)
        GroupControl23.Controls.Add(Label652)
        GroupControl23.Controls.Add(Label640)
        GroupControl23.Controls.Add(Label639)
        GroupControl23.Controls.Add(Label645)
        GroupControl23.Controls.Add(Label660)
        GroupControl23.Controls.Add(Label385)
        GroupControl23.Controls.Add(Label653)
        GroupControl23.Controls.Add(Label659)
        GroupControl23.Controls.Add(Label654)
        GroupControl23.Controls.Add(Label658)
        GroupControl23.Controls.Add(Label383)
        GroupControl23.Controls.Add(Label657)
        GroupControl23.Controls.Add(Label638)
        GroupControl23.Controls.Add(Label655)
        GroupControl23.Controls.Add(Label656)
        GroupControl23.Controls.Add(Label336)
        GroupControl23.Controls.Add(Label644)
        GroupControl23.Controls.Add(Label335)
        GroupControl23.Location = New Point(3, 3)
        GroupControl23.Name = "GroupControl23"
        GroupControl23.Size = New Size(878, 389)
        GroupControl23.TabIndex = 0
        GroupControl23.Text = "SOMME EROGATE PER PREMI DI RISULTATO IN FORZA DI CONTRATTI COLLETTIVI AZIENDALI O TERRITORIALI"
        ' 
        ' txtDB001603
        ' 
        txtDB001603.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001603.Location = New Point(745, 240)
        txtDB001603.Name = "txtDB001603"
        txtDB001603.Properties.Appearance.Options.UseTextOptions = True
        txtDB001603.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001603.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001603.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001603.Properties.MaskSettings.Set("mask", "n")
        txtDB001603.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001603.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001603.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001603.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDB001603.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001603.Properties.MaxLength = 11
        txtDB001603.Properties.NullText = "0"
        txtDB001603.Properties.NullValuePrompt = "0"
        txtDB001603.Properties.UseMaskAsDisplayFormat = True
        txtDB001603.Size = New Size(100, 20)
        txtDB001603.TabIndex = 51
        ' 
        ' Label847
        ' 
        Label847.BackColor = Color.Transparent
        Label847.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label847.Location = New Point(486, 197)
        Label847.Name = "Label847"
        Label847.Size = New Size(113, 40)
        Label847.TabIndex = 46
        Label847.Text = "601 - di cui Benefeti erogati in caso di figli fiscalmente a carico"
        Label847.TextAlign = ContentAlignment.BottomCenter
        ' 
        ' txtDB001583
        ' 
        txtDB001583.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001583.Location = New Point(771, 121)
        txtDB001583.Name = "txtDB001583"
        txtDB001583.Properties.Appearance.Options.UseTextOptions = True
        txtDB001583.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001583.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001583.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001583.Properties.MaskSettings.Set("mask", "n")
        txtDB001583.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001583.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001583.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001583.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDB001583.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001583.Properties.MaxLength = 11
        txtDB001583.Properties.NullText = "0"
        txtDB001583.Properties.NullValuePrompt = "0"
        txtDB001583.Properties.UseMaskAsDisplayFormat = True
        txtDB001583.Size = New Size(100, 20)
        txtDB001583.TabIndex = 25
        ' 
        ' Label846
        ' 
        Label846.BackColor = Color.Transparent
        Label846.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label846.Location = New Point(465, 91)
        Label846.Name = "Label846"
        Label846.Size = New Size(170, 27)
        Label846.TabIndex = 20
        Label846.Text = "581 - di cui Benefit erogati in caso di figli fiscalmente a carico"
        Label846.TextAlign = ContentAlignment.BottomCenter
        ' 
        ' txtDB001602
        ' 
        txtDB001602.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001602.Location = New Point(611, 240)
        txtDB001602.Name = "txtDB001602"
        txtDB001602.Properties.Appearance.Options.UseTextOptions = True
        txtDB001602.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001602.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001602.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001602.Properties.MaskSettings.Set("mask", "n")
        txtDB001602.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001602.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001602.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001602.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDB001602.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001602.Properties.MaxLength = 11
        txtDB001602.Properties.NullText = "0"
        txtDB001602.Properties.NullValuePrompt = "0"
        txtDB001602.Properties.UseMaskAsDisplayFormat = True
        txtDB001602.Size = New Size(100, 20)
        txtDB001602.TabIndex = 49
        ' 
        ' Label841
        ' 
        Label841.BackColor = Color.Transparent
        Label841.Font = New Font("Microsoft Sans Serif", 8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label841.Location = New Point(747, 210)
        Label841.Name = "Label841"
        Label841.Size = New Size(100, 27)
        Label841.TabIndex = 50
        Label841.Text = "603 - di cui Bonus carburante"
        Label841.TextAlign = ContentAlignment.BottomCenter
        ' 
        ' txtDB001582
        ' 
        txtDB001582.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001582.Location = New Point(657, 121)
        txtDB001582.Name = "txtDB001582"
        txtDB001582.Properties.Appearance.Options.UseTextOptions = True
    End Sub

End Class
