Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart22()
        chkDB606008.Name = "chkDB606008"
        chkDB606008.Properties.Caption = ""
        chkDB606008.Size = New System.Drawing.Size(27, 20)
        chkDB606008.TabIndex = 49
        '
        'chkDB606B07
        '
        chkDB606B07.Location = New System.Drawing.Point(445, 183)
        chkDB606B07.Name = "chkDB606B07"
        chkDB606B07.Properties.Caption = "Coniuge mancante"
        chkDB606B07.Size = New System.Drawing.Size(114, 20)
        chkDB606B07.TabIndex = 48
        '
        'txtDB606A07
        '
        txtDB606A07.EditValue = CType(0, Decimal)
        txtDB606A07.Location = New System.Drawing.Point(362, 183)
        txtDB606A07.Name = "txtDB606A07"
        txtDB606A07.Properties.Appearance.Options.UseTextOptions = True
        txtDB606A07.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB606A07.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB606A07.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB606A07.Properties.MaskSettings.Set("mask", "f3")
        txtDB606A07.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB606A07.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB606A07.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB606A07.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDB606A07.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB606A07.Properties.MaxLength = 11
        txtDB606A07.Properties.NullText = "0"
        txtDB606A07.Properties.NullValuePrompt = "0"
        txtDB606A07.Properties.UseMaskAsDisplayFormat = True
        txtDB606A07.Size = New System.Drawing.Size(77, 20)
        txtDB606A07.TabIndex = 47
        '
        'udDB606005
        '
        udDB606005.Location = New System.Drawing.Point(309, 182)
        udDB606005.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        udDB606005.Name = "udDB606005"
        udDB606005.Size = New System.Drawing.Size(47, 21)
        udDB606005.TabIndex = 46
        udDB606005.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDB606004
        '
        txtDB606004.Location = New System.Drawing.Point(143, 181)
        txtDB606004.Name = "txtDB606004"
        txtDB606004.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB606004.Properties.MaxLength = 16
        txtDB606004.Size = New System.Drawing.Size(160, 20)
        txtDB606004.TabIndex = 45
        '
        'cmbDB606001
        '
        cmbDB606001.Location = New System.Drawing.Point(25, 181)
        cmbDB606001.Name = "cmbDB606001"
        cmbDB606001.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbDB606001.Size = New System.Drawing.Size(53, 20)
        cmbDB606001.TabIndex = 44
        '
        'chkDB605008
        '
        chkDB605008.Location = New System.Drawing.Point(583, 155)
        chkDB605008.Name = "chkDB605008"
        chkDB605008.Properties.Caption = ""
        chkDB605008.Size = New System.Drawing.Size(27, 20)
        chkDB605008.TabIndex = 41
        '
        'chkDB605B07
        '
        chkDB605B07.Location = New System.Drawing.Point(445, 157)
        chkDB605B07.Name = "chkDB605B07"
        chkDB605B07.Properties.Caption = "Coniuge mancante"
        chkDB605B07.Size = New System.Drawing.Size(114, 20)
        chkDB605B07.TabIndex = 40
        '
        'txtDB605A07
        '
        txtDB605A07.EditValue = CType(0, Decimal)
        txtDB605A07.Location = New System.Drawing.Point(362, 157)
        txtDB605A07.Name = "txtDB605A07"
        txtDB605A07.Properties.Appearance.Options.UseTextOptions = True
        txtDB605A07.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB605A07.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB605A07.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB605A07.Properties.MaskSettings.Set("mask", "f3")
        txtDB605A07.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB605A07.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB605A07.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB605A07.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDB605A07.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB605A07.Properties.MaxLength = 11
        txtDB605A07.Properties.NullText = "0"
        txtDB605A07.Properties.NullValuePrompt = "0"
        txtDB605A07.Properties.UseMaskAsDisplayFormat = True
        txtDB605A07.Size = New System.Drawing.Size(77, 20)
        txtDB605A07.TabIndex = 39
        '
        'udDB605005
        '
        udDB605005.Location = New System.Drawing.Point(309, 156)
        udDB605005.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        udDB605005.Name = "udDB605005"
        udDB605005.Size = New System.Drawing.Size(47, 21)
        udDB605005.TabIndex = 38
        udDB605005.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDB605004
        '
        txtDB605004.Location = New System.Drawing.Point(143, 155)
        txtDB605004.Name = "txtDB605004"
        txtDB605004.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB605004.Properties.MaxLength = 16
        txtDB605004.Size = New System.Drawing.Size(160, 20)
        txtDB605004.TabIndex = 37
        '
        'cmbDB605001
        '
        cmbDB605001.Location = New System.Drawing.Point(25, 155)
        cmbDB605001.Name = "cmbDB605001"
        cmbDB605001.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbDB605001.Size = New System.Drawing.Size(53, 20)
        cmbDB605001.TabIndex = 36
        '
        'chkDB604008
        '
        chkDB604008.Location = New System.Drawing.Point(583, 129)
        chkDB604008.Name = "chkDB604008"
        chkDB604008.Properties.Caption = ""
        chkDB604008.Size = New System.Drawing.Size(27, 20)
        chkDB604008.TabIndex = 33
        '
        'chkDB604B07
        '
        chkDB604B07.Location = New System.Drawing.Point(445, 131)
        chkDB604B07.Name = "chkDB604B07"
        chkDB604B07.Properties.Caption = "Coniuge mancante"
        chkDB604B07.Size = New System.Drawing.Size(114, 20)
        chkDB604B07.TabIndex = 32
        '
        'txtDB604A07
        '
        txtDB604A07.EditValue = CType(0, Decimal)
        txtDB604A07.Location = New System.Drawing.Point(362, 131)
        txtDB604A07.Name = "txtDB604A07"
        txtDB604A07.Properties.Appearance.Options.UseTextOptions = True
        txtDB604A07.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB604A07.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB604A07.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB604A07.Properties.MaskSettings.Set("mask", "f3")
        txtDB604A07.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB604A07.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB604A07.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB604A07.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDB604A07.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB604A07.Properties.MaxLength = 11
        txtDB604A07.Properties.NullText = "0"
        txtDB604A07.Properties.NullValuePrompt = "0"
        txtDB604A07.Properties.UseMaskAsDisplayFormat = True
        txtDB604A07.Size = New System.Drawing.Size(77, 20)
        txtDB604A07.TabIndex = 31
        '
        'udDB604005
        '
        udDB604005.Location = New System.Drawing.Point(309, 130)
        udDB604005.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        udDB604005.Name = "udDB604005"
        udDB604005.Size = New System.Drawing.Size(47, 21)
        udDB604005.TabIndex = 30
        udDB604005.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDB604004
        '
        txtDB604004.Location = New System.Drawing.Point(143, 129)
        txtDB604004.Name = "txtDB604004"
        txtDB604004.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB604004.Properties.MaxLength = 16
        txtDB604004.Size = New System.Drawing.Size(160, 20)
        txtDB604004.TabIndex = 29
        '
        'cmbDB604001
        '
        cmbDB604001.Location = New System.Drawing.Point(25, 129)
        cmbDB604001.Name = "cmbDB604001"
        cmbDB604001.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbDB604001.Size = New System.Drawing.Size(53, 20)
        cmbDB604001.TabIndex = 28
        '
        'chkDB603008
        '
        chkDB603008.Location = New System.Drawing.Point(583, 103)
        chkDB603008.Name = "chkDB603008"
        chkDB603008.Properties.Caption = ""
        chkDB603008.Size = New System.Drawing.Size(27, 20)
        chkDB603008.TabIndex = 25
        '
        'chkDB603B07
        '
        chkDB603B07.Location = New System.Drawing.Point(445, 105)
        chkDB603B07.Name = "chkDB603B07"
        chkDB603B07.Properties.Caption = "Coniuge mancante"
        chkDB603B07.Size = New System.Drawing.Size(114, 20)
        chkDB603B07.TabIndex = 24
        '
        'txtDB603A07
        '
        txtDB603A07.EditValue = CType(0, Decimal)
        txtDB603A07.Location = New System.Drawing.Point(362, 105)
        txtDB603A07.Name = "txtDB603A07"
        txtDB603A07.Properties.Appearance.Options.UseTextOptions = True
        txtDB603A07.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB603A07.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB603A07.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB603A07.Properties.MaskSettings.Set("mask", "f3")
        txtDB603A07.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB603A07.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB603A07.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB603A07.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDB603A07.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB603A07.Properties.MaxLength = 11
        txtDB603A07.Properties.NullText = "0"
        txtDB603A07.Properties.NullValuePrompt = "0"
        txtDB603A07.Properties.UseMaskAsDisplayFormat = True
        txtDB603A07.Size = New System.Drawing.Size(77, 20)
        txtDB603A07.TabIndex = 23
        '
        'udDB603005
        '
        udDB603005.Location = New System.Drawing.Point(309, 104)
        udDB603005.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        udDB603005.Name = "udDB603005"
        udDB603005.Size = New System.Drawing.Size(47, 21)
        udDB603005.TabIndex = 22
        udDB603005.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDB603004
        '
        txtDB603004.Location = New System.Drawing.Point(143, 103)
        txtDB603004.Name = "txtDB603004"
        txtDB603004.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB603004.Properties.MaxLength = 16
        txtDB603004.Size = New System.Drawing.Size(160, 20)
        txtDB603004.TabIndex = 21
        '
        'cmbDB603001
        '
        cmbDB603001.Location = New System.Drawing.Point(25, 103)
        cmbDB603001.Name = "cmbDB603001"
        cmbDB603001.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbDB603001.Size = New System.Drawing.Size(53, 20)
        cmbDB603001.TabIndex = 20
        '
        'chkDB602008
        '
        chkDB602008.Location = New System.Drawing.Point(583, 77)
        chkDB602008.Name = "chkDB602008"
        chkDB602008.Properties.Caption = ""
        chkDB602008.Size = New System.Drawing.Size(27, 20)
        chkDB602008.TabIndex = 17
        '
        'chkDB602B07
        '
        chkDB602B07.Location = New System.Drawing.Point(445, 79)
        chkDB602B07.Name = "chkDB602B07"
        chkDB602B07.Properties.Caption = "Coniuge mancante"
        chkDB602B07.Size = New System.Drawing.Size(114, 20)
        chkDB602B07.TabIndex = 16
        '
        'txtDB602A07
        '
        txtDB602A07.EditValue = CType(0, Decimal)
        txtDB602A07.Location = New System.Drawing.Point(362, 79)
        txtDB602A07.Name = "txtDB602A07"
        txtDB602A07.Properties.Appearance.Options.UseTextOptions = True
        txtDB602A07.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB602A07.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB602A07.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB602A07.Properties.MaskSettings.Set("mask", "f3")
        txtDB602A07.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB602A07.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB602A07.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB602A07.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDB602A07.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB602A07.Properties.MaxLength = 11
        txtDB602A07.Properties.NullText = "0"
        txtDB602A07.Properties.NullValuePrompt = "0"
        txtDB602A07.Properties.UseMaskAsDisplayFormat = True
        txtDB602A07.Size = New System.Drawing.Size(77, 20)
        txtDB602A07.TabIndex = 15
        '
        'udDB602005
        '
        udDB602005.Location = New System.Drawing.Point(309, 78)
        udDB602005.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        udDB602005.Name = "udDB602005"
        udDB602005.Size = New System.Drawing.Size(47, 21)
        udDB602005.TabIndex = 14
        udDB602005.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDB602004
        '
        txtDB602004.Location = New System.Drawing.Point(143, 77)
        txtDB602004.Name = "txtDB602004"
        txtDB602004.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB602004.Properties.MaxLength = 16
        txtDB602004.Size = New System.Drawing.Size(160, 20)
        txtDB602004.TabIndex = 13
        '
        'cmbDB602001
        '
        cmbDB602001.Location = New System.Drawing.Point(25, 77)
        cmbDB602001.Name = "cmbDB602001"
        cmbDB602001.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbDB602001.Size = New System.Drawing.Size(53, 20)
        cmbDB602001.TabIndex = 11
        '
        'udDB601005
        '
        udDB601005.Location = New System.Drawing.Point(309, 52)
        udDB601005.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        udDB601005.Name = "udDB601005"
        udDB601005.Size = New System.Drawing.Size(47, 21)
        udDB601005.TabIndex = 6
        udDB601005.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDB601004
        '
        txtDB601004.Location = New System.Drawing.Point(143, 51)
        txtDB601004.Name = "txtDB601004"
        txtDB601004.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB601004.Properties.MaxLength = 16
        txtDB601004.Size = New System.Drawing.Size(160, 20)
        txtDB601004.TabIndex = 4
        '
        'Label233
        '
        Label233.AutoSize = True
        Label233.Location = New System.Drawing.Point(79, 80)
        Label233.Name = "Label233"
        Label233.Size = New System.Drawing.Size(58, 13)
        Label233.TabIndex = 12
        Label233.Text = "Primo figlio"
        '
        'Label218
        '
        Label218.AutoSize = True
        Label218.Location = New System.Drawing.Point(6, 262)
        Label218.Name = "Label218"
        Label218.Size = New System.Drawing.Size(13, 13)
        Label218.TabIndex = 67
        Label218.Text = "9"
        '
        'Label217
        '
        Label217.AutoSize = True
        Label217.Location = New System.Drawing.Point(8, 236)
        Label217.Name = "Label217"
        Label217.Size = New System.Drawing.Size(13, 13)
        Label217.TabIndex = 59
        Label217.Text = "8"
        '
        'Label216
        '
        Label216.AutoSize = True
        Label216.Location = New System.Drawing.Point(8, 210)
        Label216.Name = "Label216"
        Label216.Size = New System.Drawing.Size(13, 13)
        Label216.TabIndex = 51
        Label216.Text = "7"
        '
        'Label215
        '
        Label215.AutoSize = True
        Label215.Location = New System.Drawing.Point(8, 184)
        Label215.Name = "Label215"
        Label215.Size = New System.Drawing.Size(13, 13)
        Label215.TabIndex = 43
        Label215.Text = "6"
        '
        'Label214
        '
        Label214.AutoSize = True
        Label214.Location = New System.Drawing.Point(6, 158)
        Label214.Name = "Label214"
        Label214.Size = New System.Drawing.Size(13, 13)
        Label214.TabIndex = 35
        Label214.Text = "5"
        '
        'Label213
        '
        Label213.AutoSize = True
        Label213.Location = New System.Drawing.Point(6, 132)
        Label213.Name = "Label213"
        Label213.Size = New System.Drawing.Size(13, 13)
        Label213.TabIndex = 27
        Label213.Text = "4"
        '
        'Label212
        '
        Label212.AutoSize = True
        Label212.Location = New System.Drawing.Point(8, 106)
        Label212.Name = "Label212"
        Label212.Size = New System.Drawing.Size(13, 13)
        Label212.TabIndex = 19
        Label212.Text = "3"
        '
        'Label211
        '
        Label211.AutoSize = True
        Label211.Location = New System.Drawing.Point(6, 80)
        Label211.Name = "Label211"
        Label211.Size = New System.Drawing.Size(13, 13)
        Label211.TabIndex = 10
        Label211.Text = "2"
        '
        'Label210
        '
        Label210.AutoSize = True
        Label210.Location = New System.Drawing.Point(7, 54)
        Label210.Name = "Label210"
        Label210.Size = New System.Drawing.Size(13, 13)
        Label210.TabIndex = 1
        Label210.Text = "1"
        '
        'Label237
        '
        Label237.BackColor = System.Drawing.Color.Transparent
        Label237.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label237.Location = New System.Drawing.Point(549, 22)
        Label237.Name = "Label237"
        Label237.Size = New System.Drawing.Size(92, 27)
        Label237.TabIndex = 8
        Label237.Text = "Detrazione 100% affidamento figli"
        Label237.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label236
        '
        Label236.BackColor = System.Drawing.Color.Transparent
        Label236.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label236.Location = New System.Drawing.Point(362, 22)
        Label236.Name = "Label236"
        Label236.Size = New System.Drawing.Size(107, 27)
        Label236.TabIndex = 7
        Label236.Text = "Percentuale di detrazione spettante"
        Label236.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label232
        '
        Label232.BackColor = System.Drawing.Color.Transparent
        Label232.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label232.Location = New System.Drawing.Point(309, 23)
        Label232.Name = "Label232"
        Label232.Size = New System.Drawing.Size(47, 27)
        Label232.TabIndex = 5
        Label232.Text = "N. Mesi carico"
        Label232.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label231
        '
        Label231.AutoSize = True
        Label231.Location = New System.Drawing.Point(140, 35)
        Label231.Name = "Label231"
        Label231.Size = New System.Drawing.Size(72, 13)
        Label231.TabIndex = 3
        Label231.Text = "Codice fiscale"
        '
        'Label209
        '
        Label209.AutoSize = True
        Label209.Location = New System.Drawing.Point(7, 35)
        Label209.Name = "Label209"
        Label209.Size = New System.Drawing.Size(113, 13)
        Label209.TabIndex = 0
        Label209.Text = "Relazione di parentela"
        '
        'chkDB601001
        '
        chkDB601001.Location = New System.Drawing.Point(26, 51)
        chkDB601001.Name = "chkDB601001"
        chkDB601001.Properties.Caption = "Coniuge"
        chkDB601001.Size = New System.Drawing.Size(68, 20)
        chkDB601001.TabIndex = 2
        '
        'UiTabPageG11
        '
        UiTabPageG11.Controls.Add(GroupControl68)
        UiTabPageG11.Controls.Add(GroupControl34)
        UiTabPageG11.Controls.Add(GroupControl35)
        UiTabPageG11.Controls.Add(GroupControl26)
        UiTabPageG11.Name = "UiTabPageG11"
        UiTabPageG11.Size = New System.Drawing.Size(884, 521)
        UiTabPageG11.Text = "FISCALI pag.11"
        '
        'GroupControl68
        '
        GroupControl68.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupControl68.Controls.Add(txtDB001786)
        GroupControl68.Controls.Add(txtDB001785)
        GroupControl68.Controls.Add(txtDB001784)
        GroupControl68.Controls.Add(txtDB001783)
        GroupControl68.Controls.Add(txtDB001782)
        GroupControl68.Controls.Add(txtDB001781)
        GroupControl68.Controls.Add(Label219)
        GroupControl68.Controls.Add(Label235)
        GroupControl68.Controls.Add(Label842)
        GroupControl68.Controls.Add(Label843)
        GroupControl68.Controls.Add(Label857)
        GroupControl68.Controls.Add(Label858)
        GroupControl68.Location = New System.Drawing.Point(2, 289)
        GroupControl68.Name = "GroupControl68"
        GroupControl68.Size = New System.Drawing.Size(879, 137)
        GroupControl68.TabIndex = 3
        GroupControl68.Text = "REDDITI LAVORO SPORTIVO"
        '
        'txtDB001786
        '
        txtDB001786.EditValue = CType(0, Decimal)
        txtDB001786.Location = New System.Drawing.Point(600, 110)
        txtDB001786.Name = "txtDB001786"
        txtDB001786.Properties.Appearance.Options.UseTextOptions = True
        txtDB001786.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001786.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB001786.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001786.Properties.MaskSettings.Set("mask", "n")
        txtDB001786.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001786.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001786.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001786.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDB001786.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001786.Properties.MaxLength = 11
        txtDB001786.Properties.NullText = "0"
        txtDB001786.Properties.NullValuePrompt = "0"
        txtDB001786.Properties.UseMaskAsDisplayFormat = True
        txtDB001786.Size = New System.Drawing.Size(100, 20)
        txtDB001786.TabIndex = 11
        '
        'txtDB001785
        '
        txtDB001785.EditValue = CType(0, Decimal)
        txtDB001785.Location = New System.Drawing.Point(336, 110)
        txtDB001785.Name = "txtDB001785"
        txtDB001785.Properties.Appearance.Options.UseTextOptions = True
        txtDB001785.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001785.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB001785.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001785.Properties.MaskSettings.Set("mask", "n")
        txtDB001785.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001785.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001785.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001785.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDB001785.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001785.Properties.MaxLength = 11
        txtDB001785.Properties.NullText = "0"
        txtDB001785.Properties.NullValuePrompt = "0"
        txtDB001785.Properties.UseMaskAsDisplayFormat = True
        txtDB001785.Size = New System.Drawing.Size(100, 20)
        txtDB001785.TabIndex = 9
        '
        'txtDB001784
        '
        txtDB001784.EditValue = CType(0, Decimal)
        txtDB001784.Location = New System.Drawing.Point(61, 110)
        txtDB001784.Name = "txtDB001784"
        txtDB001784.Properties.Appearance.Options.UseTextOptions = True
        txtDB001784.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001784.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB001784.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001784.Properties.MaskSettings.Set("mask", "n")
        txtDB001784.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001784.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001784.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001784.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDB001784.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001784.Properties.MaxLength = 11
        txtDB001784.Properties.NullText = "0"
        txtDB001784.Properties.NullValuePrompt = "0"
        txtDB001784.Properties.UseMaskAsDisplayFormat = True
        txtDB001784.Size = New System.Drawing.Size(100, 20)
        txtDB001784.TabIndex = 7
        '
        'txtDB001783
        '
        txtDB001783.EditValue = CType(0, Decimal)
        txtDB001783.Location = New System.Drawing.Point(601, 54)
        txtDB001783.Name = "txtDB001783"
        txtDB001783.Properties.Appearance.Options.UseTextOptions = True
        txtDB001783.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001783.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB001783.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001783.Properties.MaskSettings.Set("mask", "n")
        txtDB001783.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001783.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001783.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001783.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDB001783.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001783.Properties.MaxLength = 11
        txtDB001783.Properties.NullText = "0"
        txtDB001783.Properties.NullValuePrompt = "0"
        txtDB001783.Properties.UseMaskAsDisplayFormat = True
        txtDB001783.Size = New System.Drawing.Size(100, 20)
        txtDB001783.TabIndex = 5
        '
        'txtDB001782
        '
        txtDB001782.EditValue = CType(0, Decimal)
        txtDB001782.Location = New System.Drawing.Point(337, 54)
        txtDB001782.Name = "txtDB001782"
        txtDB001782.Properties.Appearance.Options.UseTextOptions = True
        txtDB001782.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001782.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB001782.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001782.Properties.MaskSettings.Set("mask", "n")
        txtDB001782.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001782.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001782.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001782.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDB001782.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001782.Properties.MaxLength = 11
        txtDB001782.Properties.NullText = "0"
        txtDB001782.Properties.NullValuePrompt = "0"
        txtDB001782.Properties.UseMaskAsDisplayFormat = True
        txtDB001782.Size = New System.Drawing.Size(100, 20)
        txtDB001782.TabIndex = 3
        '
        'txtDB001781
        '
        txtDB001781.EditValue = CType(0, Decimal)
        txtDB001781.Location = New System.Drawing.Point(62, 54)
        txtDB001781.Name = "txtDB001781"
        txtDB001781.Properties.Appearance.Options.UseTextOptions = True
        txtDB001781.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001781.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB001781.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001781.Properties.MaskSettings.Set("mask", "n")
        txtDB001781.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001781.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001781.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001781.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDB001781.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001781.Properties.MaxLength = 11
        txtDB001781.Properties.NullText = "0"
        txtDB001781.Properties.NullValuePrompt = "0"
        txtDB001781.Properties.UseMaskAsDisplayFormat = True
        txtDB001781.Size = New System.Drawing.Size(100, 20)
        txtDB001781.TabIndex = 1
        '
        'Label219
        '
        Label219.BackColor = System.Drawing.Color.Transparent
        Label219.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label219.Location = New System.Drawing.Point(536, 77)
        Label219.Name = "Label219"
        Label219.Size = New System.Drawing.Size(262, 30)
        Label219.TabIndex = 10
        Label219.Text = "786 - CONTRATTO A TEMPO INDETERMINATO - Altri redditi di cui al punto 2"
        Label219.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label235
        '
        Label235.BackColor = System.Drawing.Color.Transparent
        Label235.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label235.Location = New System.Drawing.Point(265, 77)
        Label235.Name = "Label235"
        Label235.Size = New System.Drawing.Size(265, 30)
        Label235.TabIndex = 8
        Label235.Text = "785 - CONTRATTO A TEMPO DETERMINATO - Reddito lordo lavoro sportivo professionisti" &
    "co under 23"
        Label235.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label842
        '
        Label842.BackColor = System.Drawing.Color.Transparent
        Label842.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label842.Location = New System.Drawing.Point(6, 77)
        Label842.Name = "Label842"
        Label842.Size = New System.Drawing.Size(239, 30)
        Label842.TabIndex = 6
        Label842.Text = "784 - CONTRATTO A TEMPO DETERMINATO - Reddito lordo lavoro sportivo dilettantistico"
        Label842.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label843
        '
        Label843.BackColor = System.Drawing.Color.Transparent
        Label843.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label843.Location = New System.Drawing.Point(537, 23)
        Label843.Name = "Label843"
        Label843.Size = New System.Drawing.Size(262, 28)
        Label843.TabIndex = 4
        Label843.Text = "783 - CONTRATTO A TEMPO INDETERMINATO - Altri redditi di cui al punto 1"
        Label843.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label857
        '
        Label857.BackColor = System.Drawing.Color.Transparent
        Label857.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label857.Location = New System.Drawing.Point(266, 23)
        Label857.Name = "Label857"
        Label857.Size = New System.Drawing.Size(265, 28)
        Label857.TabIndex = 2
        Label857.Text = "782 - CONTRATTO A TEMPO INDETERMINATO - Reddito lordo lavoro sportivo professionist" &
    "ico under 23"
        Label857.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label858
        '
        Label858.BackColor = System.Drawing.Color.Transparent
        Label858.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label858.Location = New System.Drawing.Point(6, 23)
        Label858.Name = "Label858"
        Label858.Size = New System.Drawing.Size(254, 28)
        Label858.TabIndex = 0
        Label858.Text = "781 - CONTRATTO A TEMPO INDETERMINATO - Reddito lordo lavoro sportivo dilettantisti" &
    "co"
        Label858.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl34
        '
        GroupControl34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupControl34.Controls.Add(txtDB001746)
        GroupControl34.Controls.Add(cmbDB001745)
        GroupControl34.Controls.Add(txtDB001744)
        GroupControl34.Controls.Add(cmbDB001743)
        GroupControl34.Controls.Add(txtDB001742)
        GroupControl34.Controls.Add(cmbDB001741)
        GroupControl34.Controls.Add(Label768)
        GroupControl34.Controls.Add(Label769)
        GroupControl34.Controls.Add(Label766)
        GroupControl34.Controls.Add(Label767)
        GroupControl34.Controls.Add(Label764)
        GroupControl34.Controls.Add(Label765)
        GroupControl34.Location = New System.Drawing.Point(3, 3)
        GroupControl34.Name = "GroupControl34"
        GroupControl34.Size = New System.Drawing.Size(878, 66)
        GroupControl34.TabIndex = 0
        GroupControl34.Text = "PARTICOLARI TIPOLOGIE REDDITUALI"
        '
        'txtDB001746
        '
        txtDB001746.EditValue = CType(0, Decimal)
        txtDB001746.Location = New System.Drawing.Point(509, 39)
        txtDB001746.Name = "txtDB001746"
        txtDB001746.Properties.Appearance.Options.UseTextOptions = True
        txtDB001746.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001746.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB001746.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001746.Properties.MaskSettings.Set("mask", "n")
        txtDB001746.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001746.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001746.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001746.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDB001746.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001746.Properties.MaxLength = 11
        txtDB001746.Properties.NullText = "0"
        txtDB001746.Properties.NullValuePrompt = "0"
        txtDB001746.Properties.UseMaskAsDisplayFormat = True
        txtDB001746.Size = New System.Drawing.Size(100, 20)
        txtDB001746.TabIndex = 11
        '
        'cmbDB001745
        '
        cmbDB001745.Location = New System.Drawing.Point(437, 39)
        cmbDB001745.Name = "cmbDB001745"
        cmbDB001745.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbDB001745.Size = New System.Drawing.Size(53, 20)
        cmbDB001745.TabIndex = 9
        '
        'txtDB001744
        '
        txtDB001744.EditValue = CType(0, Decimal)
        txtDB001744.Location = New System.Drawing.Point(297, 39)
        txtDB001744.Name = "txtDB001744"
        txtDB001744.Properties.Appearance.Options.UseTextOptions = True
        txtDB001744.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001744.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB001744.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001744.Properties.MaskSettings.Set("mask", "n")
        txtDB001744.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001744.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001744.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001744.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDB001744.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001744.Properties.MaxLength = 11
        txtDB001744.Properties.NullText = "0"
        txtDB001744.Properties.NullValuePrompt = "0"
        txtDB001744.Properties.UseMaskAsDisplayFormat = True
        txtDB001744.Size = New System.Drawing.Size(100, 20)
        txtDB001744.TabIndex = 7
        '
        'cmbDB001743
        '
        cmbDB001743.Location = New System.Drawing.Point(225, 39)
        cmbDB001743.Name = "cmbDB001743"
        cmbDB001743.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbDB001743.Size = New System.Drawing.Size(53, 20)
        cmbDB001743.TabIndex = 5
        '
        'txtDB001742
        '
        txtDB001742.EditValue = CType(0, Decimal)
        txtDB001742.Location = New System.Drawing.Point(85, 39)
        txtDB001742.Name = "txtDB001742"
        txtDB001742.Properties.Appearance.Options.UseTextOptions = True
        txtDB001742.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001742.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB001742.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001742.Properties.MaskSettings.Set("mask", "n")
        txtDB001742.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001742.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001742.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001742.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDB001742.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001742.Properties.MaxLength = 11
        txtDB001742.Properties.NullText = "0"
        txtDB001742.Properties.NullValuePrompt = "0"
        txtDB001742.Properties.UseMaskAsDisplayFormat = True
        txtDB001742.Size = New System.Drawing.Size(100, 20)
    End Sub
End Class
