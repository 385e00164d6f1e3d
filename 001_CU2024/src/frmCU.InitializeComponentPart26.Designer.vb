Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è necessaria per la creazione di Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart26()
        chkDC001070_9.TabIndex = 24
        chkDC001070_8.Location = New System.Drawing.Point(352, 108)
        chkDC001070_8.Name = "chkDC001070_8"
        chkDC001070_8.Properties.Caption = "A"
        chkDC001070_8.Size = New System.Drawing.Size(34, 20)
        chkDC001070_8.TabIndex = 23
        chkDC001070_7.Location = New System.Drawing.Point(312, 108)
        chkDC001070_7.Name = "chkDC001070_7"
        chkDC001070_7.Properties.Caption = "L"
        chkDC001070_7.Size = New System.Drawing.Size(34, 20)
        chkDC001070_7.TabIndex = 22
        chkDC001070_6.Location = New System.Drawing.Point(272, 108)
        chkDC001070_6.Name = "chkDC001070_6"
        chkDC001070_6.Properties.Caption = "G"
        chkDC001070_6.Size = New System.Drawing.Size(34, 20)
        chkDC001070_6.TabIndex = 21
        chkDC001070_5.Location = New System.Drawing.Point(232, 108)
        chkDC001070_5.Name = "chkDC001070_5"
        chkDC001070_5.Properties.Caption = "M"
        chkDC001070_5.Size = New System.Drawing.Size(34, 20)
        chkDC001070_5.TabIndex = 20
        chkDC001070_4.Location = New System.Drawing.Point(192, 108)
        chkDC001070_4.Name = "chkDC001070_4"
        chkDC001070_4.Properties.Caption = "A"
        chkDC001070_4.Size = New System.Drawing.Size(34, 20)
        chkDC001070_4.TabIndex = 19
        chkDC001070_3.Location = New System.Drawing.Point(152, 108)
        chkDC001070_3.Name = "chkDC001070_3"
        chkDC001070_3.Properties.Caption = "M"
        chkDC001070_3.Size = New System.Drawing.Size(34, 20)
        chkDC001070_3.TabIndex = 18
        chkDC001070_2.Location = New System.Drawing.Point(120, 108)
        chkDC001070_2.Name = "chkDC001070_2"
        chkDC001070_2.Properties.Caption = "F"
        chkDC001070_2.Size = New System.Drawing.Size(34, 20)
        chkDC001070_2.TabIndex = 17
        chkDC001070_1.Location = New System.Drawing.Point(80, 108)
        chkDC001070_1.Name = "chkDC001070_1"
        chkDC001070_1.Properties.Caption = "G"
        chkDC001070_1.Size = New System.Drawing.Size(34, 20)
        chkDC001070_1.TabIndex = 16
        chkDC001069.Location = New System.Drawing.Point(18, 108)
        chkDC001069.Name = "chkDC001069"
        chkDC001069.Properties.Caption = ""
        chkDC001069.Size = New System.Drawing.Size(23, 20)
        chkDC001069.TabIndex = 14
        txtDC001066.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDC001066.Location = New System.Drawing.Point(400, 53)
        txtDC001066.Name = "txtDC001066"
        txtDC001066.Properties.Appearance.Options.UseTextOptions = True
        txtDC001066.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001066.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDC001066.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDC001066.Properties.MaskSettings.Set("mask", "n")
        txtDC001066.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDC001066.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDC001066.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDC001066.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDC001066.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDC001066.Properties.MaxLength = 11
        txtDC001066.Properties.NullText = "0"
        txtDC001066.Properties.NullValuePrompt = "0"
        txtDC001066.Properties.UseMaskAsDisplayFormat = True
        txtDC001066.Size = New System.Drawing.Size(100, 20)
        txtDC001066.TabIndex = 7
        txtDC001065.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDC001065.Location = New System.Drawing.Point(294, 53)
        txtDC001065.Name = "txtDC001065"
        txtDC001065.Properties.Appearance.Options.UseTextOptions = True
        txtDC001065.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001065.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDC001065.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDC001065.Properties.MaskSettings.Set("mask", "n")
        txtDC001065.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDC001065.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDC001065.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDC001065.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDC001065.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDC001065.Properties.MaxLength = 11
        txtDC001065.Properties.NullText = "0"
        txtDC001065.Properties.NullValuePrompt = "0"
        txtDC001065.Properties.UseMaskAsDisplayFormat = True
        txtDC001065.Size = New System.Drawing.Size(100, 20)
        txtDC001065.TabIndex = 5
        txtDC001064.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDC001064.Location = New System.Drawing.Point(188, 53)
        txtDC001064.Name = "txtDC001064"
        txtDC001064.Properties.Appearance.Options.UseTextOptions = True
        txtDC001064.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001064.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDC001064.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDC001064.Properties.MaskSettings.Set("mask", "n")
        txtDC001064.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDC001064.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDC001064.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDC001064.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDC001064.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDC001064.Properties.MaxLength = 11
        txtDC001064.Properties.NullText = "0"
        txtDC001064.Properties.NullValuePrompt = "0"
        txtDC001064.Properties.UseMaskAsDisplayFormat = True
        txtDC001064.Size = New System.Drawing.Size(100, 20)
        txtDC001064.TabIndex = 3
        txtDC001063.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDC001063.Location = New System.Drawing.Point(28, 53)
        txtDC001063.Name = "txtDC001063"
        txtDC001063.Properties.Appearance.Options.UseTextOptions = True
        txtDC001063.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001063.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDC001063.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDC001063.Properties.MaskSettings.Set("mask", "n")
        txtDC001063.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDC001063.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDC001063.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDC001063.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDC001063.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDC001063.Properties.MaxLength = 11
        txtDC001063.Properties.NullText = "0"
        txtDC001063.Properties.NullValuePrompt = "0"
        txtDC001063.Properties.UseMaskAsDisplayFormat = True
        txtDC001063.Size = New System.Drawing.Size(100, 20)
        txtDC001063.TabIndex = 1
        Label873.BackColor = System.Drawing.Color.Transparent
        Label873.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label873.Location = New System.Drawing.Point(721, 78)
        Label873.Name = "Label873"
        Label873.Size = New System.Drawing.Size(62, 27)
        Label873.TabIndex = 29
        Label873.Text = "72 - Tipo rapporto"
        Label873.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label874.BackColor = System.Drawing.Color.Transparent
        Label874.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label874.Location = New System.Drawing.Point(400, 23)
        Label874.Name = "Label874"
        Label874.Size = New System.Drawing.Size(100, 27)
        Label874.TabIndex = 6
        Label874.Text = "66 - Contributi totali dovuti"
        Label874.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label875.BackColor = System.Drawing.Color.Transparent
        Label875.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label875.Location = New System.Drawing.Point(294, 23)
        Label875.Name = "Label875"
        Label875.Size = New System.Drawing.Size(100, 27)
        Label875.TabIndex = 4
        Label875.Text = "65 - Imponibile IVS"
        Label875.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label876.BackColor = System.Drawing.Color.Transparent
        Label876.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label876.Location = New System.Drawing.Point(188, 23)
        Label876.Name = "Label876"
        Label876.Size = New System.Drawing.Size(100, 27)
        Label876.TabIndex = 2
        Label876.Text = "64 - Imponibile contributivo"
        Label876.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label877.BackColor = System.Drawing.Color.Transparent
        Label877.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label877.Location = New System.Drawing.Point(7, 23)
        Label877.Name = "Label877"
        Label877.Size = New System.Drawing.Size(175, 27)
        Label877.TabIndex = 0
        Label877.Text = "63 - Compensi totali magistrati onorari confermati non esclusivisti"
        Label877.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label878.BackColor = System.Drawing.Color.Transparent
        Label878.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label878.Location = New System.Drawing.Point(8, 89)
        Label878.Name = "Label878"
        Label878.Size = New System.Drawing.Size(51, 16)
        Label878.TabIndex = 13
        Label878.Text = "69 - Tutti"
        Label878.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label879.BackColor = System.Drawing.Color.Transparent
        Label879.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label879.Location = New System.Drawing.Point(245, 89)
        Label879.Name = "Label879"
        Label879.Size = New System.Drawing.Size(152, 16)
        Label879.TabIndex = 15
        Label879.Text = "70 - Tutti con l’esclusione di"
        Label879.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label880.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label880.Location = New System.Drawing.Point(8, 76)
        Label880.Name = "Label880"
        Label880.Size = New System.Drawing.Size(545, 13)
        Label880.TabIndex = 12
        Label880.Text = "                                        MESI PER I QUALI È STATA PRESENTATA LA DENUNCIA U" & "niemens                                        "
        Label880.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        GroupControl69.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupControl69.Controls.Add(cmbDC001062)
        GroupControl69.Controls.Add(Label859)
        GroupControl69.Controls.Add(txtDC001058)
        GroupControl69.Controls.Add(Label869)
        GroupControl69.Controls.Add(txtDC001057)
        GroupControl69.Controls.Add(Label868)
        GroupControl69.Controls.Add(cmbDC001061)
        GroupControl69.Controls.Add(chkDC001060_12)
        GroupControl69.Controls.Add(chkDC001060_11)
        GroupControl69.Controls.Add(chkDC001060_10)
        GroupControl69.Controls.Add(chkDC001060_9)
        GroupControl69.Controls.Add(chkDC001060_8)
        GroupControl69.Controls.Add(chkDC001060_7)
        GroupControl69.Controls.Add(chkDC001060_6)
        GroupControl69.Controls.Add(chkDC001060_5)
        GroupControl69.Controls.Add(chkDC001060_4)
        GroupControl69.Controls.Add(chkDC001060_3)
        GroupControl69.Controls.Add(chkDC001060_2)
        GroupControl69.Controls.Add(chkDC001060_1)
        GroupControl69.Controls.Add(chkDC001059)
        GroupControl69.Controls.Add(txtDC001056)
        GroupControl69.Controls.Add(txtDC001055)
        GroupControl69.Controls.Add(txtDC001054)
        GroupControl69.Controls.Add(txtDC001053)
        GroupControl69.Controls.Add(Label860)
        GroupControl69.Controls.Add(Label861)
        GroupControl69.Controls.Add(Label862)
        GroupControl69.Controls.Add(Label863)
        GroupControl69.Controls.Add(Label864)
        GroupControl69.Controls.Add(Label865)
        GroupControl69.Controls.Add(Label866)
        GroupControl69.Controls.Add(Label867)
        GroupControl69.Location = New System.Drawing.Point(3, 146)
        GroupControl69.Name = "GroupControl69"
        GroupControl69.Size = New System.Drawing.Size(878, 137)
        GroupControl69.TabIndex = 1
        GroupControl69.Text = "SEZIONE 3-BIS INPS GESTIONE SEPARATA PARASUBORDINATI SPORTIVI  DILETTANTISTICI E " &
    "FIGURE ASSIMILATE"
        cmbDC001062.Location = New System.Drawing.Point(670, 108)
        cmbDC001062.Name = "cmbDC001062"
        cmbDC001062.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbDC001062.Size = New System.Drawing.Size(61, 20)
        cmbDC001062.TabIndex = 31
        Label859.BackColor = System.Drawing.Color.Transparent
        Label859.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label859.Location = New System.Drawing.Point(669, 78)
        Label859.Name = "Label859"
        Label859.Size = New System.Drawing.Size(62, 27)
        Label859.TabIndex = 30
        Label859.Text = "62 - Tipo rapporto"
        Label859.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDC001058.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDC001058.Location = New System.Drawing.Point(631, 53)
        txtDC001058.Name = "txtDC001058"
        txtDC001058.Properties.Appearance.Options.UseTextOptions = True
        txtDC001058.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001058.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDC001058.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDC001058.Properties.MaskSettings.Set("mask", "n")
        txtDC001058.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDC001058.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDC001058.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDC001058.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDC001058.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDC001058.Properties.MaxLength = 11
        txtDC001058.Properties.NullText = "0"
        txtDC001058.Properties.NullValuePrompt = "0"
        txtDC001058.Properties.UseMaskAsDisplayFormat = True
        txtDC001058.Size = New System.Drawing.Size(100, 20)
        txtDC001058.TabIndex = 11
        Label869.BackColor = System.Drawing.Color.Transparent
        Label869.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label869.Location = New System.Drawing.Point(628, 23)
        Label869.Name = "Label869"
        Label869.Size = New System.Drawing.Size(103, 27)
        Label869.TabIndex = 10
        Label869.Text = "58 - Contributi versati"
        Label869.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDC001057.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDC001057.Location = New System.Drawing.Point(509, 53)
        txtDC001057.Name = "txtDC001057"
        txtDC001057.Properties.Appearance.Options.UseTextOptions = True
        txtDC001057.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001057.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDC001057.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDC001057.Properties.MaskSettings.Set("mask", "n")
        txtDC001057.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDC001057.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDC001057.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDC001057.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDC001057.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDC001057.Properties.MaxLength = 11
        txtDC001057.Properties.NullText = "0"
        txtDC001057.Properties.NullValuePrompt = "0"
        txtDC001057.Properties.UseMaskAsDisplayFormat = True
        txtDC001057.Size = New System.Drawing.Size(100, 20)
        txtDC001057.TabIndex = 9
        Label868.BackColor = System.Drawing.Color.Transparent
        Label868.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label868.Location = New System.Drawing.Point(506, 23)
        Label868.Name = "Label868"
        Label868.Size = New System.Drawing.Size(116, 27)
        Label868.TabIndex = 8
        Label868.Text = "57 - Contributi a carico del parasubordinato"
        Label868.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        cmbDC001061.Location = New System.Drawing.Point(584, 108)
        cmbDC001061.Name = "cmbDC001061"
        cmbDC001061.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbDC001061.Size = New System.Drawing.Size(61, 20)
        cmbDC001061.TabIndex = 29
        chkDC001060_12.Location = New System.Drawing.Point(512, 108)
        chkDC001060_12.Name = "chkDC001060_12"
        chkDC001060_12.Properties.Caption = "D"
        chkDC001060_12.Size = New System.Drawing.Size(34, 20)
        chkDC001060_12.TabIndex = 27
        chkDC001060_11.Location = New System.Drawing.Point(472, 108)
        chkDC001060_11.Name = "chkDC001060_11"
        chkDC001060_11.Properties.Caption = "N"
        chkDC001060_11.Size = New System.Drawing.Size(34, 20)
        chkDC001060_11.TabIndex = 26
        chkDC001060_10.Location = New System.Drawing.Point(432, 108)
        chkDC001060_10.Name = "chkDC001060_10"
        chkDC001060_10.Properties.Caption = "O"
        chkDC001060_10.Size = New System.Drawing.Size(34, 20)
        chkDC001060_10.TabIndex = 25
        chkDC001060_9.Location = New System.Drawing.Point(392, 108)
        chkDC001060_9.Name = "chkDC001060_9"
        chkDC001060_9.Properties.Caption = "S"
        chkDC001060_9.Size = New System.Drawing.Size(34, 20)
        chkDC001060_9.TabIndex = 24
        chkDC001060_8.Location = New System.Drawing.Point(352, 108)
        chkDC001060_8.Name = "chkDC001060_8"
        chkDC001060_8.Properties.Caption = "A"
        chkDC001060_8.Size = New System.Drawing.Size(34, 20)
        chkDC001060_8.TabIndex = 23
        chkDC001060_7.Location = New System.Drawing.Point(312, 108)
        chkDC001060_7.Name = "chkDC001060_7"
        chkDC001060_7.Properties.Caption = "L"
        chkDC001060_7.Size = New System.Drawing.Size(34, 20)
        chkDC001060_7.TabIndex = 22
        chkDC001060_6.Location = New System.Drawing.Point(272, 108)
        chkDC001060_6.Name = "chkDC001060_6"
        chkDC001060_6.Properties.Caption = "G"
        chkDC001060_6.Size = New System.Drawing.Size(34, 20)
        chkDC001060_6.TabIndex = 21
        chkDC001060_5.Location = New System.Drawing.Point(232, 108)
        chkDC001060_5.Name = "chkDC001060_5"
        chkDC001060_5.Properties.Caption = "M"
        chkDC001060_5.Size = New System.Drawing.Size(34, 20)
        chkDC001060_5.TabIndex = 20
        chkDC001060_4.Location = New System.Drawing.Point(192, 108)
        chkDC001060_4.Name = "chkDC001060_4"
        chkDC001060_4.Properties.Caption = "A"
        chkDC001060_4.Size = New System.Drawing.Size(34, 20)
        chkDC001060_4.TabIndex = 19
        chkDC001060_3.Location = New System.Drawing.Point(152, 108)
        chkDC001060_3.Name = "chkDC001060_3"
        chkDC001060_3.Properties.Caption = "M"
        chkDC001060_3.Size = New System.Drawing.Size(34, 20)
        chkDC001060_3.TabIndex = 18
        chkDC001060_2.Location = New System.Drawing.Point(120, 108)
        chkDC001060_2.Name = "chkDC001060_2"
        chkDC001060_2.Properties.Caption = "F"
        chkDC001060_2.Size = New System.Drawing.Size(34, 20)
        chkDC001060_2.TabIndex = 17
        chkDC001060_1.Location = New System.Drawing.Point(80, 108)
        chkDC001060_1.Name = "chkDC001060_1"
        chkDC001060_1.Properties.Caption = "G"
        chkDC001060_1.Size = New System.Drawing.Size(34, 20)
        chkDC001060_1.TabIndex = 16
        chkDC001059.Location = New System.Drawing.Point(18, 108)
        chkDC001059.Name = "chkDC001059"
        chkDC001059.Properties.Caption = ""
        chkDC001059.Size = New System.Drawing.Size(23, 20)
        chkDC001059.TabIndex = 14
        txtDC001056.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDC001056.Location = New System.Drawing.Point(400, 53)
        txtDC001056.Name = "txtDC001056"
        txtDC001056.Properties.Appearance.Options.UseTextOptions = True
        txtDC001056.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001056.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDC001056.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDC001056.Properties.MaskSettings.Set("mask", "n")
        txtDC001056.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDC001056.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDC001056.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDC001056.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDC001056.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDC001056.Properties.MaxLength = 11
        txtDC001056.Properties.NullText = "0"
        txtDC001056.Properties.NullValuePrompt = "0"
        txtDC001056.Properties.UseMaskAsDisplayFormat = True
        txtDC001056.Size = New System.Drawing.Size(100, 20)
        txtDC001056.TabIndex = 7
        txtDC001055.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDC001055.Location = New System.Drawing.Point(294, 53)
        txtDC001055.Name = "txtDC001055"
        txtDC001055.Properties.Appearance.Options.UseTextOptions = True
        txtDC001055.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001055.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDC001055.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDC001055.Properties.MaskSettings.Set("mask", "n")
        txtDC001055.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDC001055.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDC001055.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDC001055.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDC001055.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDC001055.Properties.MaxLength = 11
        txtDC001055.Properties.NullText = "0"
        txtDC001055.Properties.NullValuePrompt = "0"
        txtDC001055.Properties.UseMaskAsDisplayFormat = True
        txtDC001055.Size = New System.Drawing.Size(100, 20)
        txtDC001055.TabIndex = 5
        txtDC001054.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDC001054.Location = New System.Drawing.Point(188, 53)
        txtDC001054.Name = "txtDC001054"
        txtDC001054.Properties.Appearance.Options.UseTextOptions = True
        txtDC001054.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001054.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDC001054.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDC001054.Properties.MaskSettings.Set("mask", "n")
        txtDC001054.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDC001054.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDC001054.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDC001054.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDC001054.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDC001054.Properties.MaxLength = 11
        txtDC001054.Properties.NullText = "0"
        txtDC001054.Properties.NullValuePrompt = "0"
        txtDC001054.Properties.UseMaskAsDisplayFormat = True
        txtDC001054.Size = New System.Drawing.Size(100, 20)
        txtDC001054.TabIndex = 3
        txtDC001053.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDC001053.Location = New System.Drawing.Point(28, 53)
        txtDC001053.Name = "txtDC001053"
        txtDC001053.Properties.Appearance.Options.UseTextOptions = True
        txtDC001053.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001053.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDC001053.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDC001053.Properties.MaskSettings.Set("mask", "n")
        txtDC001053.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDC001053.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDC001053.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDC001053.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDC001053.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDC001053.Properties.MaxLength = 11
        txtDC001053.Properties.NullText = "0"
        txtDC001053.Properties.NullValuePrompt = "0"
        txtDC001053.Properties.UseMaskAsDisplayFormat = True
        txtDC001053.Size = New System.Drawing.Size(100, 20)
        txtDC001053.TabIndex = 1
        Label860.BackColor = System.Drawing.Color.Transparent
        Label860.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label860.Location = New System.Drawing.Point(583, 78)
        Label860.Name = "Label860"
        Label860.Size = New System.Drawing.Size(62, 27)
        Label860.TabIndex = 28
        Label860.Text = "61 - Tipo rapporto"
        Label860.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label861.BackColor = System.Drawing.Color.Transparent
        Label861.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label861.Location = New System.Drawing.Point(400, 23)
        Label861.Name = "Label861"
        Label861.Size = New System.Drawing.Size(100, 27)
        Label861.TabIndex = 6
        Label861.Text = "56 - Contributi dovuti"
        Label861.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label862.BackColor = System.Drawing.Color.Transparent
        Label862.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label862.Location = New System.Drawing.Point(294, 23)
        Label862.Name = "Label862"
        Label862.Size = New System.Drawing.Size(100, 27)
        Label862.TabIndex = 4
        Label862.Text = "55 - Imponibile IVS"
        Label862.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label863.BackColor = System.Drawing.Color.Transparent
        Label863.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label863.Location = New System.Drawing.Point(188, 23)
        Label863.Name = "Label863"
        Label863.Size = New System.Drawing.Size(100, 27)
        Label863.TabIndex = 2
        Label863.Text = "54 - Imponibile contributivo"
        Label863.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label864.BackColor = System.Drawing.Color.Transparent
        Label864.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label864.Location = New System.Drawing.Point(7, 23)
        Label864.Name = "Label864"
        Label864.Size = New System.Drawing.Size(175, 27)
        Label864.TabIndex = 0
        Label864.Text = "53 - Compensi totali parasubordinati sportivi e assimilati"
        Label864.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label865.BackColor = System.Drawing.Color.Transparent
        Label865.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label865.Location = New System.Drawing.Point(8, 89)
        Label865.Name = "Label865"
        Label865.Size = New System.Drawing.Size(51, 16)
        Label865.TabIndex = 13
        Label865.Text = "59 - Tutti"
        Label865.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label866.BackColor = System.Drawing.Color.Transparent
        Label866.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label866.Location = New System.Drawing.Point(245, 89)
        Label866.Name = "Label866"
        Label866.Size = New System.Drawing.Size(152, 16)
        Label866.TabIndex = 15
        Label866.Text = "60 - Tutti con l’esclusione di"
        Label866.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label867.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label867.Location = New System.Drawing.Point(8, 76)
        Label867.Name = "Label867"
        Label867.Size = New System.Drawing.Size(545, 13)
        Label867.TabIndex = 12
        Label867.Text = "                                        MESI PER I QUALI È STATA PRESENTATA LA DENUNCIA U" & "niemens                                        "
        Label867.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        GroupControl28.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupControl28.Controls.Add(txtDC001052)
        GroupControl28.Controls.Add(cmbDC001051)
        GroupControl28.Controls.Add(chkDC001050_12)
        GroupControl28.Controls.Add(chkDC001050_11)
        GroupControl28.Controls.Add(chkDC001050_10)
        GroupControl28.Controls.Add(chkDC001050_9)
        GroupControl28.Controls.Add(chkDC001050_8)
        GroupControl28.Controls.Add(chkDC001050_7)
        GroupControl28.Controls.Add(chkDC001050_6)
        GroupControl28.Controls.Add(chkDC001050_5)
        GroupControl28.Controls.Add(chkDC001050_4)
        GroupControl28.Controls.Add(chkDC001050_3)
        GroupControl28.Controls.Add(chkDC001050_2)
        GroupControl28.Controls.Add(chkDC001050_1)
        GroupControl28.Controls.Add(chkDC001049)
        GroupControl28.Controls.Add(txtDC001048)
        GroupControl28.Controls.Add(txtDC001047)
        GroupControl28.Controls.Add(txtDC001046)
        GroupControl28.Controls.Add(txtDC001045)
        GroupControl28.Controls.Add(Label662)
        GroupControl28.Controls.Add(Label661)
        GroupControl28.Controls.Add(Label239)
        GroupControl28.Controls.Add(Label230)
        GroupControl28.Controls.Add(Label234)
        GroupControl28.Controls.Add(Label238)
        GroupControl28.Controls.Add(Label227)
        GroupControl28.Controls.Add(Label228)
        GroupControl28.Controls.Add(Label229)
        GroupControl28.Location = New System.Drawing.Point(3, 3)
        GroupControl28.Name = "GroupControl28"
        GroupControl28.Size = New System.Drawing.Size(878, 137)
        GroupControl28.TabIndex = 0
        GroupControl28.Text = "SEZIONE 3 INPS GESTIONE SEPARATA PARASUBORDINATI"
        txtDC001052.Location = New System.Drawing.Point(651, 108)
        txtDC001052.Name = "txtDC001052"
        txtDC001052.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDC001052.Properties.MaxLength = 16
        txtDC001052.Size = New System.Drawing.Size(160, 20)
        txtDC001052.TabIndex = 27
        cmbDC001051.Location = New System.Drawing.Point(584, 108)
        cmbDC001051.Name = "cmbDC001051"
        cmbDC001051.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbDC001051.Size = New System.Drawing.Size(61, 20)
        cmbDC001051.TabIndex = 25
        chkDC001050_12.Location = New System.Drawing.Point(512, 108)
        chkDC001050_12.Name = "chkDC001050_12"
        chkDC001050_12.Properties.Caption = "D"
        chkDC001050_12.Size = New System.Drawing.Size(34, 20)
        chkDC001050_12.TabIndex = 23
        chkDC001050_11.Location = New System.Drawing.Point(472, 108)
        chkDC001050_11.Name = "chkDC001050_11"
        chkDC001050_11.Properties.Caption = "N"
        chkDC001050_11.Size = New System.Drawing.Size(34, 20)
        chkDC001050_11.TabIndex = 22
        chkDC001050_10.Location = New System.Drawing.Point(432, 108)
        chkDC001050_10.Name = "chkDC001050_10"
        chkDC001050_10.Properties.Caption = "O"
        chkDC001050_10.Size = New System.Drawing.Size(34, 20)
        chkDC001050_10.TabIndex = 21
        chkDC001050_9.Location = New System.Drawing.Point(392, 108)
        chkDC001050_9.Name = "chkDC001050_9"
        chkDC001050_9.Properties.Caption = "S"
        chkDC001050_9.Size = New System.Drawing.Size(34, 20)
        chkDC001050_9.TabIndex = 20
        chkDC001050_8.Location = New System.Drawing.Point(352, 108)
        chkDC001050_8.Name = "chkDC001050_8"
        chkDC001050_8.Properties.Caption = "A"
        chkDC001050_8.Size = New System.Drawing.Size(34, 20)
        chkDC001050_8.TabIndex = 19
        chkDC001050_7.Location = New System.Drawing.Point(312, 108)
        chkDC001050_7.Name = "chkDC001050_7"
        chkDC001050_7.Properties.Caption = "L"
        chkDC001050_7.Size = New System.Drawing.Size(34, 20)
        chkDC001050_7.TabIndex = 18
        chkDC001050_6.Location = New System.Drawing.Point(272, 108)
        chkDC001050_6.Name = "chkDC001050_6"
        chkDC001050_6.Properties.Caption = "G"
        chkDC001050_6.Size = New System.Drawing.Size(34, 20)
        chkDC001050_6.TabIndex = 17
        chkDC001050_5.Location = New System.Drawing.Point(232, 108)
        chkDC001050_5.Name = "chkDC001050_5"
        chkDC001050_5.Properties.Caption = "M"
        chkDC001050_5.Size = New System.Drawing.Size(34, 20)
        chkDC001050_5.TabIndex = 16
        chkDC001050_4.Location = New System.Drawing.Point(192, 108)
        chkDC001050_4.Name = "chkDC001050_4"
        chkDC001050_4.Properties.Caption = "A"
        chkDC001050_4.Size = New System.Drawing.Size(34, 20)
        chkDC001050_4.TabIndex = 15
        chkDC001050_3.Location = New System.Drawing.Point(152, 108)
        chkDC001050_3.Name = "chkDC001050_3"
        chkDC001050_3.Properties.Caption = "M"
        chkDC001050_3.Size = New System.Drawing.Size(34, 20)
        chkDC001050_3.TabIndex = 14
        chkDC001050_2.Location = New System.Drawing.Point(120, 108)
        chkDC001050_2.Name = "chkDC001050_2"
        chkDC001050_2.Properties.Caption = "F"
        chkDC001050_2.Size = New System.Drawing.Size(34, 20)
        chkDC001050_2.TabIndex = 13
        chkDC001050_1.Location = New System.Drawing.Point(80, 108)
        chkDC001050_1.Name = "chkDC001050_1"
        chkDC001050_1.Properties.Caption = "G"
        chkDC001050_1.Size = New System.Drawing.Size(34, 20)
        chkDC001050_1.TabIndex = 12
        chkDC001049.Location = New System.Drawing.Point(18, 108)
        chkDC001049.Name = "chkDC001049"
        chkDC001049.Properties.Caption = ""
        chkDC001049.Size = New System.Drawing.Size(23, 20)
        chkDC001049.TabIndex = 10
        txtDC001048.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDC001048.Location = New System.Drawing.Point(500, 53)
        txtDC001048.Name = "txtDC001048"
        txtDC001048.Properties.Appearance.Options.UseTextOptions = True
        txtDC001048.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001048.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDC001048.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDC001048.Properties.MaskSettings.Set("mask", "n")
    End Sub

End Class
