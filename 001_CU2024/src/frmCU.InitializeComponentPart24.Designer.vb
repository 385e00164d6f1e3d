Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form  .  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart24()

        Me.chkDC001044_1.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001044_1.TabIndex = 178
        Me.chkDC001040_12.Location = New System.Drawing.Point(461, 310)
        Me.chkDC001040_12.Name = "chkDC001040_12"
        Me.chkDC001040_12.Properties.Caption = "D"
        Me.chkDC001040_12.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001040_12.TabIndex = 177
        Me.chkDC001040_11.Location = New System.Drawing.Point(421, 310)
        Me.chkDC001040_11.Name = "chkDC001040_11"
        Me.chkDC001040_11.Properties.Caption = "N"
        Me.chkDC001040_11.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001040_11.TabIndex = 176
        Me.chkDC001040_10.Location = New System.Drawing.Point(381, 310)
        Me.chkDC001040_10.Name = "chkDC001040_10"
        Me.chkDC001040_10.Properties.Caption = "O"
        Me.chkDC001040_10.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001040_10.TabIndex = 175
        Me.chkDC001040_9.Location = New System.Drawing.Point(341, 310)
        Me.chkDC001040_9.Name = "chkDC001040_9"
        Me.chkDC001040_9.Properties.Caption = "S"
        Me.chkDC001040_9.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001040_9.TabIndex = 174
        Me.chkDC001040_8.Location = New System.Drawing.Point(301, 310)
        Me.chkDC001040_8.Name = "chkDC001040_8"
        Me.chkDC001040_8.Properties.Caption = "A"
        Me.chkDC001040_8.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001040_8.TabIndex = 173
        Me.chkDC001040_7.Location = New System.Drawing.Point(261, 310)
        Me.chkDC001040_7.Name = "chkDC001040_7"
        Me.chkDC001040_7.Properties.Caption = "L"
        Me.chkDC001040_7.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001040_7.TabIndex = 172
        Me.chkDC001040_6.Location = New System.Drawing.Point(221, 310)
        Me.chkDC001040_6.Name = "chkDC001040_6"
        Me.chkDC001040_6.Properties.Caption = "G"
        Me.chkDC001040_6.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001040_6.TabIndex = 171
        Me.chkDC001040_5.Location = New System.Drawing.Point(181, 310)
        Me.chkDC001040_5.Name = "chkDC001040_5"
        Me.chkDC001040_5.Properties.Caption = "M"
        Me.chkDC001040_5.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001040_5.TabIndex = 170
        Me.chkDC001040_4.Location = New System.Drawing.Point(141, 310)
        Me.chkDC001040_4.Name = "chkDC001040_4"
        Me.chkDC001040_4.Properties.Caption = "A"
        Me.chkDC001040_4.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001040_4.TabIndex = 169
        Me.chkDC001040_3.Location = New System.Drawing.Point(101, 310)
        Me.chkDC001040_3.Name = "chkDC001040_3"
        Me.chkDC001040_3.Properties.Caption = "M"
        Me.chkDC001040_3.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001040_3.TabIndex = 168
        Me.chkDC001040_2.Location = New System.Drawing.Point(69, 310)
        Me.chkDC001040_2.Name = "chkDC001040_2"
        Me.chkDC001040_2.Properties.Caption = "F"
        Me.chkDC001040_2.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001040_2.TabIndex = 167
        Me.chkDC001040_1.Location = New System.Drawing.Point(29, 310)
        Me.chkDC001040_1.Name = "chkDC001040_1"
        Me.chkDC001040_1.Properties.Caption = "G"
        Me.chkDC001040_1.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001040_1.TabIndex = 166
        Me.chkDC001038_12.Location = New System.Drawing.Point(515, 268)
        Me.chkDC001038_12.Name = "chkDC001038_12"
        Me.chkDC001038_12.Properties.Caption = "D"
        Me.chkDC001038_12.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001038_12.TabIndex = 165
        Me.chkDC001038_11.Location = New System.Drawing.Point(475, 268)
        Me.chkDC001038_11.Name = "chkDC001038_11"
        Me.chkDC001038_11.Properties.Caption = "N"
        Me.chkDC001038_11.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001038_11.TabIndex = 164
        Me.chkDC001038_10.Location = New System.Drawing.Point(435, 268)
        Me.chkDC001038_10.Name = "chkDC001038_10"
        Me.chkDC001038_10.Properties.Caption = "O"
        Me.chkDC001038_10.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001038_10.TabIndex = 163
        Me.chkDC001038_9.Location = New System.Drawing.Point(395, 268)
        Me.chkDC001038_9.Name = "chkDC001038_9"
        Me.chkDC001038_9.Properties.Caption = "S"
        Me.chkDC001038_9.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001038_9.TabIndex = 162
        Me.chkDC001038_8.Location = New System.Drawing.Point(355, 268)
        Me.chkDC001038_8.Name = "chkDC001038_8"
        Me.chkDC001038_8.Properties.Caption = "A"
        Me.chkDC001038_8.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001038_8.TabIndex = 161
        Me.chkDC001038_7.Location = New System.Drawing.Point(315, 268)
        Me.chkDC001038_7.Name = "chkDC001038_7"
        Me.chkDC001038_7.Properties.Caption = "L"
        Me.chkDC001038_7.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001038_7.TabIndex = 160
        Me.chkDC001038_6.Location = New System.Drawing.Point(275, 268)
        Me.chkDC001038_6.Name = "chkDC001038_6"
        Me.chkDC001038_6.Properties.Caption = "G"
        Me.chkDC001038_6.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001038_6.TabIndex = 159
        Me.chkDC001038_5.Location = New System.Drawing.Point(235, 268)
        Me.chkDC001038_5.Name = "chkDC001038_5"
        Me.chkDC001038_5.Properties.Caption = "M"
        Me.chkDC001038_5.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001038_5.TabIndex = 158
        Me.chkDC001038_4.Location = New System.Drawing.Point(195, 268)
        Me.chkDC001038_4.Name = "chkDC001038_4"
        Me.chkDC001038_4.Properties.Caption = "A"
        Me.chkDC001038_4.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001038_4.TabIndex = 157
        Me.chkDC001038_3.Location = New System.Drawing.Point(155, 268)
        Me.chkDC001038_3.Name = "chkDC001038_3"
        Me.chkDC001038_3.Properties.Caption = "M"
        Me.chkDC001038_3.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001038_3.TabIndex = 156
        Me.chkDC001038_2.Location = New System.Drawing.Point(123, 268)
        Me.chkDC001038_2.Name = "chkDC001038_2"
        Me.chkDC001038_2.Properties.Caption = "F"
        Me.chkDC001038_2.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001038_2.TabIndex = 155
        Me.chkDC001038_1.Location = New System.Drawing.Point(83, 268)
        Me.chkDC001038_1.Name = "chkDC001038_1"
        Me.chkDC001038_1.Properties.Caption = "G"
        Me.chkDC001038_1.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001038_1.TabIndex = 154
        Me.chkDC001037.Location = New System.Drawing.Point(21, 268)
        Me.chkDC001037.Name = "chkDC001037"
        Me.chkDC001037.Properties.Caption = ""
        Me.chkDC001037.Size = New System.Drawing.Size(23, 20)
        Me.chkDC001037.TabIndex = 153
        Me.Label244.BackColor = System.Drawing.Color.Transparent
        Me.Label244.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.Location = New System.Drawing.Point(12, 249)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(51, 16)
        Me.Label244.TabIndex = 151
        Me.Label244.Text = "37 - Tutti"
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label245.BackColor = System.Drawing.Color.Transparent
        Me.Label245.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.Location = New System.Drawing.Point(201, 249)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(152, 16)
        Me.Label245.TabIndex = 152
        Me.Label245.Text = "38 - Tutti con l’esclusione di"
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDC001036.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001036.Location = New System.Drawing.Point(692, 213)
        Me.txtDC001036.Name = "txtDC001036"
        Me.txtDC001036.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001036.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001036.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDC001036.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001036.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001036.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001036.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001036.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001036.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDC001036.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001036.Properties.MaxLength = 11
        Me.txtDC001036.Properties.NullText = "0"
        Me.txtDC001036.Properties.NullValuePrompt = "0"
        Me.txtDC001036.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001036.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001036.TabIndex = 150
        Me.txtDC001035.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001035.Location = New System.Drawing.Point(429, 213)
        Me.txtDC001035.Name = "txtDC001035"
        Me.txtDC001035.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001035.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001035.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDC001035.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001035.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001035.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001035.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001035.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001035.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDC001035.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001035.Properties.MaxLength = 11
        Me.txtDC001035.Properties.NullText = "0"
        Me.txtDC001035.Properties.NullValuePrompt = "0"
        Me.txtDC001035.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001035.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001035.TabIndex = 149
        Me.txtDC001034.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001034.Location = New System.Drawing.Point(260, 211)
        Me.txtDC001034.Name = "txtDC001034"
        Me.txtDC001034.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001034.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001034.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDC001034.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001034.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001034.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001034.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001034.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001034.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDC001034.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001034.Properties.MaxLength = 11
        Me.txtDC001034.Properties.NullText = "0"
        Me.txtDC001034.Properties.NullValuePrompt = "0"
        Me.txtDC001034.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001034.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001034.TabIndex = 148
        Me.txtDC001033.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001033.Location = New System.Drawing.Point(29, 211)
        Me.txtDC001033.Name = "txtDC001033"
        Me.txtDC001033.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001033.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001033.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDC001033.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001033.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001033.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001033.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001033.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001033.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDC001033.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001033.Properties.MaxLength = 11
        Me.txtDC001033.Properties.NullText = "0"
        Me.txtDC001033.Properties.NullValuePrompt = "0"
        Me.txtDC001033.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001033.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001033.TabIndex = 147
        Me.txtDC001032.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001032.Location = New System.Drawing.Point(739, 171)
        Me.txtDC001032.Name = "txtDC001032"
        Me.txtDC001032.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001032.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001032.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDC001032.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001032.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001032.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001032.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001032.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001032.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDC001032.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001032.Properties.MaxLength = 11
        Me.txtDC001032.Properties.NullText = "0"
        Me.txtDC001032.Properties.NullValuePrompt = "0"
        Me.txtDC001032.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001032.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001032.TabIndex = 146
        Me.txtDC001031.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001031.Location = New System.Drawing.Point(603, 171)
        Me.txtDC001031.Name = "txtDC001031"
        Me.txtDC001031.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001031.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001031.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDC001031.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001031.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001031.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001031.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001031.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001031.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDC001031.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001031.Properties.MaxLength = 11
        Me.txtDC001031.Properties.NullText = "0"
        Me.txtDC001031.Properties.NullValuePrompt = "0"
        Me.txtDC001031.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001031.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001031.TabIndex = 145
        Me.txtDC001030.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001030.Location = New System.Drawing.Point(435, 171)
        Me.txtDC001030.Name = "txtDC001030"
        Me.txtDC001030.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001030.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001030.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDC001030.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001030.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001030.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001030.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001030.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001030.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDC001030.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001030.Properties.MaxLength = 11
        Me.txtDC001030.Properties.NullText = "0"
        Me.txtDC001030.Properties.NullValuePrompt = "0"
        Me.txtDC001030.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001030.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001030.TabIndex = 144
        Me.txtDC001029.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001029.Location = New System.Drawing.Point(189, 171)
        Me.txtDC001029.Name = "txtDC001029"
        Me.txtDC001029.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001029.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001029.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDC001029.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001029.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001029.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001029.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001029.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001029.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDC001029.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001029.Properties.MaxLength = 11
        Me.txtDC001029.Properties.NullText = "0"
        Me.txtDC001029.Properties.NullValuePrompt = "0"
        Me.txtDC001029.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001029.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001029.TabIndex = 143
        Me.txtDC001028.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001028.Location = New System.Drawing.Point(29, 171)
        Me.txtDC001028.Name = "txtDC001028"
        Me.txtDC001028.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001028.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001028.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDC001028.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001028.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001028.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001028.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001028.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001028.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDC001028.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001028.Properties.MaxLength = 11
        Me.txtDC001028.Properties.NullText = "0"
        Me.txtDC001028.Properties.NullValuePrompt = "0"
        Me.txtDC001028.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001028.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001028.TabIndex = 142
        Me.txtDC001027.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001027.Location = New System.Drawing.Point(682, 132)
        Me.txtDC001027.Name = "txtDC001027"
        Me.txtDC001027.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001027.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001027.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDC001027.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001027.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001027.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001027.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001027.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001027.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDC001027.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001027.Properties.MaxLength = 11
        Me.txtDC001027.Properties.NullText = "0"
        Me.txtDC001027.Properties.NullValuePrompt = "0"
        Me.txtDC001027.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001027.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001027.TabIndex = 141
        Me.txtDC001026.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001026.Location = New System.Drawing.Point(517, 132)
        Me.txtDC001026.Name = "txtDC001026"
        Me.txtDC001026.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001026.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001026.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDC001026.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001026.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001026.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001026.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001026.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001026.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDC001026.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001026.Properties.MaxLength = 11
        Me.txtDC001026.Properties.NullText = "0"
        Me.txtDC001026.Properties.NullValuePrompt = "0"
        Me.txtDC001026.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001026.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001026.TabIndex = 140
        Me.txtDC001025.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001025.Location = New System.Drawing.Point(357, 132)
        Me.txtDC001025.Name = "txtDC001025"
        Me.txtDC001025.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001025.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001025.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDC001025.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001025.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001025.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001025.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001025.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001025.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDC001025.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001025.Properties.MaxLength = 11
        Me.txtDC001025.Properties.NullText = "0"
        Me.txtDC001025.Properties.NullValuePrompt = "0"
        Me.txtDC001025.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001025.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001025.TabIndex = 139
        Me.txtDC001024.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001024.Location = New System.Drawing.Point(189, 132)
        Me.txtDC001024.Name = "txtDC001024"
        Me.txtDC001024.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001024.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001024.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDC001024.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001024.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001024.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001024.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001024.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001024.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDC001024.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001024.Properties.MaxLength = 11
        Me.txtDC001024.Properties.NullText = "0"
        Me.txtDC001024.Properties.NullValuePrompt = "0"
        Me.txtDC001024.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001024.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001024.TabIndex = 138
        Me.txtDC001023.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001023.Location = New System.Drawing.Point(29, 132)
        Me.txtDC001023.Name = "txtDC001023"
        Me.txtDC001023.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001023.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001023.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDC001023.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001023.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001023.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001023.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001023.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001023.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDC001023.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001023.Properties.MaxLength = 11
        Me.txtDC001023.Properties.NullText = "0"
        Me.txtDC001023.Properties.NullValuePrompt = "0"
        Me.txtDC001023.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001023.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001023.TabIndex = 137
        Me.txtDC001022.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001022.Location = New System.Drawing.Point(682, 91)
        Me.txtDC001022.Name = "txtDC001022"
        Me.txtDC001022.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001022.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001022.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDC001022.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001022.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001022.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001022.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001022.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001022.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDC001022.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001022.Properties.MaxLength = 11
        Me.txtDC001022.Properties.NullText = "0"
        Me.txtDC001022.Properties.NullValuePrompt = "0"
        Me.txtDC001022.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001022.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001022.TabIndex = 136
        Me.txtDC001021.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001021.Location = New System.Drawing.Point(517, 91)
        Me.txtDC001021.Name = "txtDC001021"
        Me.txtDC001021.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001021.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001021.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDC001021.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001021.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001021.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001021.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001021.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001021.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDC001021.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001021.Properties.MaxLength = 11
        Me.txtDC001021.Properties.NullText = "0"
        Me.txtDC001021.Properties.NullValuePrompt = "0"
        Me.txtDC001021.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001021.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001021.TabIndex = 135
        Me.txtDC001020.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001020.Location = New System.Drawing.Point(357, 91)
        Me.txtDC001020.Name = "txtDC001020"
        Me.txtDC001020.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001020.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001020.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDC001020.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001020.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001020.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001020.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001020.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001020.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDC001020.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001020.Properties.MaxLength = 11
        Me.txtDC001020.Properties.NullText = "0"
        Me.txtDC001020.Properties.NullValuePrompt = "0"
        Me.txtDC001020.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001020.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001020.TabIndex = 134
        Me.txtDC001019.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001019.Location = New System.Drawing.Point(189, 91)
        Me.txtDC001019.Name = "txtDC001019"
        Me.txtDC001019.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001019.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001019.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDC001019.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001019.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001019.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001019.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001019.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001019.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDC001019.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001019.Properties.MaxLength = 11
        Me.txtDC001019.Properties.NullText = "0"
        Me.txtDC001019.Properties.NullValuePrompt = "0"
        Me.txtDC001019.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001019.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001019.TabIndex = 133
        Me.txtDC001018.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001018.Location = New System.Drawing.Point(29, 91)
        Me.txtDC001018.Name = "txtDC001018"
        Me.txtDC001018.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001018.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001018.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDC001018.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001018.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001018.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001018.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001018.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001018.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDC001018.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001018.Properties.MaxLength = 11
        Me.txtDC001018.Properties.NullText = "0"
        Me.txtDC001018.Properties.NullValuePrompt = "0"
        Me.txtDC001018.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001018.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001018.TabIndex = 132
        Me.txtDC001017.Location = New System.Drawing.Point(757, 51)
        Me.txtDC001017.Name = "txtDC001017"
        Me.txtDC001017.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001017.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDC001017.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDC001017.Properties.MaxLength = 4
        Me.txtDC001017.Size = New System.Drawing.Size(55, 20)
        Me.txtDC001017.TabIndex = 131
        Me.txtDC001016.EditValue = "0"
        Me.txtDC001016.Location = New System.Drawing.Point(717, 50)
        Me.txtDC001016.Name = "txtDC001016"
        Me.txtDC001016.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001016.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDC001016.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDC001016.Properties.MaskSettings.Set("mask", "d")
        Me.txtDC001016.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001016.Properties.MaxLength = 10
        Me.txtDC001016.Properties.NullText = "0"
        Me.txtDC001016.Properties.NullValuePrompt = "0"
        Me.txtDC001016.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001016.Size = New System.Drawing.Size(24, 20)
        Me.txtDC001016.TabIndex = 130
        Me.txtDC001015.EditValue = "0"
        Me.txtDC001015.Location = New System.Drawing.Point(672, 50)
        Me.txtDC001015.Name = "txtDC001015"
        Me.txtDC001015.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001015.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDC001015.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDC001015.Properties.MaskSettings.Set("mask", "d")
        Me.txtDC001015.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001015.Properties.MaxLength = 10
        Me.txtDC001015.Properties.NullText = "0"
        Me.txtDC001015.Properties.NullValuePrompt = "0"
        Me.txtDC001015.Properties.UseMaskAsDisplayFormat = True
    End Sub

End Class
