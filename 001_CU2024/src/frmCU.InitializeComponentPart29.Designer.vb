Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart29()
        ' 
        ' txtDF001809
        ' 
        Me.txtDF001809.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001809.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001809.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001809.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDF001809.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDF001809.Properties.MaxLength = 11
        Me.txtDF001809.Properties.NullText = "0"
        Me.txtDF001809.Properties.NullValuePrompt = "0"
        Me.txtDF001809.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001809.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001809.TabIndex = 17
        ' 
        ' txtDF001807
        ' 
        Me.txtDF001807.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001807.Location = New System.Drawing.Point(173, 106)
        Me.txtDF001807.Name = "txtDF001807"
        Me.txtDF001807.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001807.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001807.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001807.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001807.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001807.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001807.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001807.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001807.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDF001807.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDF001807.Properties.MaxLength = 11
        Me.txtDF001807.Properties.NullText = "0"
        Me.txtDF001807.Properties.NullValuePrompt = "0"
        Me.txtDF001807.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001807.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001807.TabIndex = 13
        ' 
        ' txtDF001806
        ' 
        Me.txtDF001806.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001806.Location = New System.Drawing.Point(21, 106)
        Me.txtDF001806.Name = "txtDF001806"
        Me.txtDF001806.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001806.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001806.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001806.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001806.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001806.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001806.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001806.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001806.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDF001806.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDF001806.Properties.MaxLength = 11
        Me.txtDF001806.Properties.NullText = "0"
        Me.txtDF001806.Properties.NullValuePrompt = "0"
        Me.txtDF001806.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001806.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001806.TabIndex = 11
        ' 
        ' txtDF001805
        ' 
        Me.txtDF001805.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001805.Location = New System.Drawing.Point(647, 53)
        Me.txtDF001805.Name = "txtDF001805"
        Me.txtDF001805.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001805.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001805.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001805.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001805.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001805.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001805.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001805.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001805.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDF001805.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDF001805.Properties.MaxLength = 11
        Me.txtDF001805.Properties.NullText = "0"
        Me.txtDF001805.Properties.NullValuePrompt = "0"
        Me.txtDF001805.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001805.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001805.TabIndex = 9
        ' 
        ' txtDF001804
        ' 
        Me.txtDF001804.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001804.Location = New System.Drawing.Point(492, 53)
        Me.txtDF001804.Name = "txtDF001804"
        Me.txtDF001804.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001804.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001804.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001804.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001804.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001804.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001804.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001804.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001804.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDF001804.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDF001804.Properties.MaxLength = 11
        Me.txtDF001804.Properties.NullText = "0"
        Me.txtDF001804.Properties.NullValuePrompt = "0"
        Me.txtDF001804.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001804.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001804.TabIndex = 7
        ' 
        ' txtDF001803
        ' 
        Me.txtDF001803.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001803.Location = New System.Drawing.Point(341, 53)
        Me.txtDF001803.Name = "txtDF001803"
        Me.txtDF001803.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001803.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001803.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001803.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001803.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001803.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001803.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001803.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001803.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDF001803.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDF001803.Properties.MaxLength = 11
        Me.txtDF001803.Properties.NullText = "0"
        Me.txtDF001803.Properties.NullValuePrompt = "0"
        Me.txtDF001803.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001803.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001803.TabIndex = 5
        ' 
        ' txtDF001802
        ' 
        Me.txtDF001802.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001802.Location = New System.Drawing.Point(173, 53)
        Me.txtDF001802.Name = "txtDF001802"
        Me.txtDF001802.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001802.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001802.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001802.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001802.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001802.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001802.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001802.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001802.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDF001802.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDF001802.Properties.MaxLength = 11
        Me.txtDF001802.Properties.NullText = "0"
        Me.txtDF001802.Properties.NullValuePrompt = "0"
        Me.txtDF001802.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001802.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001802.TabIndex = 3
        ' 
        ' txtDF001801
        ' 
        Me.txtDF001801.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001801.Location = New System.Drawing.Point(21, 53)
        Me.txtDF001801.Name = "txtDF001801"
        Me.txtDF001801.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001801.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001801.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001801.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001801.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001801.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001801.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001801.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001801.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDF001801.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDF001801.Properties.MaxLength = 11
        Me.txtDF001801.Properties.NullText = "0"
        Me.txtDF001801.Properties.NullValuePrompt = "0"
        Me.txtDF001801.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001801.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001801.TabIndex = 1
        ' 
        ' Label478
        ' 
        Me.Label478.BackColor = System.Drawing.Color.Transparent
        Me.Label478.Font = New System.Drawing.Font("Microsoft Sans Serif", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Label478.Location = New System.Drawing.Point(315, 129)
        Me.Label478.Name = "Label478"
        Me.Label478.Size = New System.Drawing.Size(152, 27)
        Me.Label478.TabIndex = 24
        Me.Label478.Text = "813 - TFR mat. dall’1/1/2007 e versato al fondo"
        Me.Label478.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        ' 
        ' Label479
        ' 
        Me.Label479.BackColor = System.Drawing.Color.Transparent
        Me.Label479.Font = New System.Drawing.Font("Microsoft Sans Serif", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Label479.Location = New System.Drawing.Point(160, 129)
        Me.Label479.Name = "Label479"
        Me.Label479.Size = New System.Drawing.Size(152, 27)
        Me.Label479.TabIndex = 22
        Me.Label479.Text = "812 - TFR mat. dall’1/1/2001 al 31/12/2006 e vers. al fondo"
        Me.Label479.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        ' 
        ' Label480
        ' 
        Me.Label480.BackColor = System.Drawing.Color.Transparent
        Me.Label480.Font = New System.Drawing.Font("Microsoft Sans Serif", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Label480.Location = New System.Drawing.Point(5, 129)
        Me.Label480.Name = "Label480"
        Me.Label480.Size = New System.Drawing.Size(152, 27)
        Me.Label480.TabIndex = 20
        Me.Label480.Text = "811 - TFR mat. fino al 31/12/2000 e ver. al f.do"
        Me.Label480.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        ' 
        ' Label481
        ' 
        Me.Label481.BackColor = System.Drawing.Color.Transparent
        Me.Label481.Font = New System.Drawing.Font("Microsoft Sans Serif", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Label481.Location = New System.Drawing.Point(625, 76)
        Me.Label481.Name = "Label481"
        Me.Label481.Size = New System.Drawing.Size(152, 27)
        Me.Label481.TabIndex = 18
        Me.Label481.Text = "810 - TFR maturato dall’ 1/1/2001 e rimasto in azienda"
        Me.Label481.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        ' 
        ' Label482
        ' 
        Me.Label482.BackColor = System.Drawing.Color.Transparent
        Me.Label482.Font = New System.Drawing.Font("Microsoft Sans Serif", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Label482.Location = New System.Drawing.Point(470, 76)
        Me.Label482.Name = "Label482"
        Me.Label482.Size = New System.Drawing.Size(152, 27)
        Me.Label482.TabIndex = 16
        Me.Label482.Text = "809 - TFR mat. fino al 31/12/2000 e rimasto in az."
        Me.Label482.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        ' 
        ' Label483
        ' 
        Me.Label483.BackColor = System.Drawing.Color.Transparent
        Me.Label483.Font = New System.Drawing.Font("Microsoft Sans Serif", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Label483.Location = New System.Drawing.Point(315, 76)
        Me.Label483.Name = "Label483"
        Me.Label483.Size = New System.Drawing.Size(152, 27)
        Me.Label483.TabIndex = 14
        Me.Label483.Text = "808 - Quota spett. per ind. erog. ai sensi art. 2122 c.c."
        Me.Label483.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        ' 
        ' Label484
        ' 
        Me.Label484.BackColor = System.Drawing.Color.Transparent
        Me.Label484.Font = New System.Drawing.Font("Microsoft Sans Serif", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Label484.Location = New System.Drawing.Point(160, 76)
        Me.Label484.Name = "Label484"
        Me.Label484.Size = New System.Drawing.Size(152, 27)
        Me.Label484.TabIndex = 12
        Me.Label484.Text = "807 - Ritenute di anni precedenti sospese"
        Me.Label484.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        ' 
        ' Label485
        ' 
        Me.Label485.BackColor = System.Drawing.Color.Transparent
        Me.Label485.Font = New System.Drawing.Font("Microsoft Sans Serif", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Label485.Location = New System.Drawing.Point(5, 76)
        Me.Label485.Name = "Label485"
        Me.Label485.Size = New System.Drawing.Size(152, 27)
        Me.Label485.TabIndex = 10
        Me.Label485.Text = "806 - Ritenute operate in anni precedenti"
        Me.Label485.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        ' 
        ' Label486
        ' 
        Me.Label486.BackColor = System.Drawing.Color.Transparent
        Me.Label486.Font = New System.Drawing.Font("Microsoft Sans Serif", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Label486.Location = New System.Drawing.Point(625, 23)
        Me.Label486.Name = "Label486"
        Me.Label486.Size = New System.Drawing.Size(152, 27)
        Me.Label486.TabIndex = 8
        Me.Label486.Text = "805 - Ritenute sospese"
        Me.Label486.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        ' 
        ' Label487
        ' 
        Me.Label487.BackColor = System.Drawing.Color.Transparent
        Me.Label487.Font = New System.Drawing.Font("Microsoft Sans Serif", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Label487.Location = New System.Drawing.Point(470, 23)
        Me.Label487.Name = "Label487"
        Me.Label487.Size = New System.Drawing.Size(152, 27)
        Me.Label487.TabIndex = 6
        Me.Label487.Text = "804 - Ritenuta netta operata nell’anno"
        Me.Label487.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        ' 
        ' Label488
        ' 
        Me.Label488.BackColor = System.Drawing.Color.Transparent
        Me.Label488.Font = New System.Drawing.Font("Microsoft Sans Serif", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Label488.Location = New System.Drawing.Point(315, 23)
        Me.Label488.Name = "Label488"
        Me.Label488.Size = New System.Drawing.Size(152, 27)
        Me.Label488.TabIndex = 4
        Me.Label488.Text = "803 - Detrazione"
        Me.Label488.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        ' 
        ' Label489
        ' 
        Me.Label489.BackColor = System.Drawing.Color.Transparent
        Me.Label489.Font = New System.Drawing.Font("Microsoft Sans Serif", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Label489.Location = New System.Drawing.Point(160, 23)
        Me.Label489.Name = "Label489"
        Me.Label489.Size = New System.Drawing.Size(152, 27)
        Me.Label489.TabIndex = 2
        Me.Label489.Text = "802 - Acconti ed anticipazioni erogati in anni precedenti"
        Me.Label489.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        ' 
        ' Label490
        ' 
        Me.Label490.BackColor = System.Drawing.Color.Transparent
        Me.Label490.Font = New System.Drawing.Font("Microsoft Sans Serif", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Label490.Location = New System.Drawing.Point(5, 23)
        Me.Label490.Name = "Label490"
        Me.Label490.Size = New System.Drawing.Size(152, 27)
        Me.Label490.TabIndex = 0
        Me.Label490.Text = "801 - Ind., acc., ant. e somme erogate nell’anno"
        Me.Label490.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        ' 
        ' UiTabPageG16
        ' 
        Me.UiTabPageG16.Controls.Add(Me.GroupControl43)
        Me.UiTabPageG16.Controls.Add(Me.GroupControl30)
        Me.UiTabPageG16.Name = "UiTabPageG16"
        Me.UiTabPageG16.Size = New System.Drawing.Size(884, 521)
        Me.UiTabPageG16.Text = "T.F.R.  pag.16"
        ' 
        ' GroupControl43
        ' 
        Me.GroupControl43.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.GroupControl43.Controls.Add(Me.txtDF001873)
        Me.GroupControl43.Controls.Add(Me.txtDF001872)
        Me.GroupControl43.Controls.Add(Me.txtDF001871)
        Me.GroupControl43.Controls.Add(Me.txtDF001870)
        Me.GroupControl43.Controls.Add(Me.txtDF001869)
        Me.GroupControl43.Controls.Add(Me.txtDF001868)
        Me.GroupControl43.Controls.Add(Me.txtDF001867)
        Me.GroupControl43.Controls.Add(Me.txtDF001866)
        Me.GroupControl43.Controls.Add(Me.txtDF001865)
        Me.GroupControl43.Controls.Add(Me.txtDF001864)
        Me.GroupControl43.Controls.Add(Me.txtDF001863)
        Me.GroupControl43.Controls.Add(Me.txtDF001862)
        Me.GroupControl43.Controls.Add(Me.txtDF001861)
        Me.GroupControl43.Controls.Add(Me.txtDF001860)
        Me.GroupControl43.Controls.Add(Me.txtDF001B59)
        Me.GroupControl43.Controls.Add(Me.txtDF001A59)
        Me.GroupControl43.Controls.Add(Me.txtDF001B58)
        Me.GroupControl43.Controls.Add(Me.txtDF001A58)
        Me.GroupControl43.Controls.Add(Me.txtDF001B57)
        Me.GroupControl43.Controls.Add(Me.txtDF001A57)
        Me.GroupControl43.Controls.Add(Me.txtDF001856)
        Me.GroupControl43.Controls.Add(Me.chkDF001855)
        Me.GroupControl43.Controls.Add(Me.chkDF001854)
        Me.GroupControl43.Controls.Add(Me.Label561)
        Me.GroupControl43.Controls.Add(Me.Label563)
        Me.GroupControl43.Controls.Add(Me.Label564)
        Me.GroupControl43.Controls.Add(Me.Label565)
        Me.GroupControl43.Controls.Add(Me.Label566)
        Me.GroupControl43.Controls.Add(Me.Label567)
        Me.GroupControl43.Controls.Add(Me.Label568)
        Me.GroupControl43.Controls.Add(Me.Label569)
        Me.GroupControl43.Controls.Add(Me.Label570)
        Me.GroupControl43.Controls.Add(Me.Label571)
        Me.GroupControl43.Controls.Add(Me.Label572)
        Me.GroupControl43.Controls.Add(Me.Label573)
        Me.GroupControl43.Controls.Add(Me.Label574)
        Me.GroupControl43.Controls.Add(Me.Label575)
        Me.GroupControl43.Controls.Add(Me.Label576)
        Me.GroupControl43.Controls.Add(Me.Label577)
        Me.GroupControl43.Controls.Add(Me.Label578)
        Me.GroupControl43.Controls.Add(Me.Label579)
        Me.GroupControl43.Controls.Add(Me.Label580)
        Me.GroupControl43.Controls.Add(Me.Label581)
        Me.GroupControl43.Controls.Add(Me.Label582)
        Me.GroupControl43.Controls.Add(Me.Label583)
        Me.GroupControl43.Controls.Add(Me.Label584)
        Me.GroupControl43.Controls.Add(Me.Label585)
        Me.GroupControl43.Controls.Add(Me.Label586)
        Me.GroupControl43.Location = New System.Drawing.Point(4, 241)
        Me.GroupControl43.Name = "GroupControl43"
        Me.GroupControl43.Size = New System.Drawing.Size(877, 270)
        Me.GroupControl43.TabIndex = 2
        Me.GroupControl43.Text = "TFR ED ALTRE INDENNITÀ MATURATE DAL 1/1/2001"
        ' 
        ' txtDF001873
        ' 
        Me.txtDF001873.Location = New System.Drawing.Point(460, 242)
        Me.txtDF001873.Name = "txtDF001873"
        Me.txtDF001873.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001873.Properties.MaxLength = 16
        Me.txtDF001873.Size = New System.Drawing.Size(160, 20)
        Me.txtDF001873.TabIndex = 0
        ' 
        ' txtDF001872
        ' 
        Me.txtDF001872.Location = New System.Drawing.Point(319, 242)
        Me.txtDF001872.Name = "txtDF001872"
        Me.txtDF001872.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001872.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001872.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001872.Properties.MaxLength = 4
        Me.txtDF001872.Size = New System.Drawing.Size(40, 20)
        Me.txtDF001872.TabIndex = 46
        ' 
        ' txtDF001871
        ' 
        Me.txtDF001871.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001871.Location = New System.Drawing.Point(202, 242)
        Me.txtDF001871.Name = "txtDF001871"
        Me.txtDF001871.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001871.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001871.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001871.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001871.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001871.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001871.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001871.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001871.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDF001871.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDF001871.Properties.MaxLength = 11
        Me.txtDF001871.Properties.NullText = "0"
        Me.txtDF001871.Properties.NullValuePrompt = "0"
        Me.txtDF001871.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001871.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001871.TabIndex = 44
        ' 
        ' txtDF001870
        ' 
        Me.txtDF001870.Location = New System.Drawing.Point(165, 242)
        Me.txtDF001870.Name = "txtDF001870"
        Me.txtDF001870.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001870.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001870.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001870.Properties.MaxLength = 1
        Me.txtDF001870.Size = New System.Drawing.Size(30, 20)
        Me.txtDF001870.TabIndex = 42
        ' 
        ' txtDF001869
        ' 
        Me.txtDF001869.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001869.Location = New System.Drawing.Point(37, 242)
        Me.txtDF001869.Name = "txtDF001869"
        Me.txtDF001869.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001869.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001869.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001869.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001869.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001869.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001869.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001869.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001869.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDF001869.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDF001869.Properties.MaxLength = 11
        Me.txtDF001869.Properties.NullText = "0"
        Me.txtDF001869.Properties.NullValuePrompt = "0"
        Me.txtDF001869.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001869.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001869.TabIndex = 40
        ' 
        ' txtDF001868
        ' 
        Me.txtDF001868.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001868.Location = New System.Drawing.Point(522, 173)
        Me.txtDF001868.Name = "txtDF001868"
        Me.txtDF001868.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001868.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001868.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001868.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001868.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001868.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001868.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001868.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001868.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDF001868.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDF001868.Properties.MaxLength = 11
        Me.txtDF001868.Properties.NullText = "0"
        Me.txtDF001868.Properties.NullValuePrompt = "0"
        Me.txtDF001868.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001868.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001868.TabIndex = 37
        ' 
        ' txtDF001867
        ' 
        Me.txtDF001867.Location = New System.Drawing.Point(448, 175)
        Me.txtDF001867.Name = "txtDF001867"
        Me.txtDF001867.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001867.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001867.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001867.Properties.MaxLength = 4
        Me.txtDF001867.Size = New System.Drawing.Size(40, 20)
        Me.txtDF001867.TabIndex = 35
        ' 
        ' txtDF001866
        ' 
        Me.txtDF001866.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001866.Location = New System.Drawing.Point(310, 175)
        Me.txtDF001866.Name = "txtDF001866"
        Me.txtDF001866.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001866.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001866.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001866.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001866.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001866.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001866.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001866.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001866.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDF001866.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDF001866.Properties.MaxLength = 11
        Me.txtDF001866.Properties.NullText = "0"
        Me.txtDF001866.Properties.NullValuePrompt = "0"
        Me.txtDF001866.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001866.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001866.TabIndex = 33
        ' 
        ' txtDF001865
        ' 
        Me.txtDF001865.EditValue = "0"
        Me.txtDF001865.Location = New System.Drawing.Point(110, 175)
        Me.txtDF001865.Name = "txtDF001865"
        Me.txtDF001865.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001865.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001865.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001865.Properties.MaxLength = 99
        Me.txtDF001865.Properties.NullText = "0"
        Me.txtDF001865.Properties.NullValuePrompt = "0"
        Me.txtDF001865.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001865.Size = New System.Drawing.Size(38, 20)
        Me.txtDF001865.TabIndex = 31
        ' 
        ' txtDF001864
        ' 
        Me.txtDF001864.EditValue = "0"
        Me.txtDF001864.Location = New System.Drawing.Point(56, 175)
        Me.txtDF001864.Name = "txtDF001864"
        Me.txtDF001864.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001864.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001864.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001864.Properties.MaxLength = 99
        Me.txtDF001864.Properties.NullText = "0"
        Me.txtDF001864.Properties.NullValuePrompt = "0"
        Me.txtDF001864.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001864.Size = New System.Drawing.Size(38, 20)
        Me.txtDF001864.TabIndex = 30
        ' 
        ' txtDF001863
        ' 
        Me.txtDF001863.Location = New System.Drawing.Point(14, 175)
        Me.txtDF001863.Name = "txtDF001863"
        Me.txtDF001863.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001863.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001863.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001863.Properties.MaxLength = 1
        Me.txtDF001863.Size = New System.Drawing.Size(30, 20)
        Me.txtDF001863.TabIndex = 28
        ' 
        ' txtDF001862
        ' 
        Me.txtDF001862.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001862.Location = New System.Drawing.Point(522, 124)
        Me.txtDF001862.Name = "txtDF001862"
        Me.txtDF001862.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001862.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001862.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001862.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001862.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001862.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001862.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001862.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001862.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDF001862.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDF001862.Properties.MaxLength = 11
        Me.txtDF001862.Properties.NullText = "0"
        Me.txtDF001862.Properties.NullValuePrompt = "0"
        Me.txtDF001862.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001862.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001862.TabIndex = 26
        ' 
        ' txtDF001861
        ' 
        Me.txtDF001861.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001861.Location = New System.Drawing.Point(386, 124)
        Me.txtDF001861.Name = "txtDF001861"
        Me.txtDF001861.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001861.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001861.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001861.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001861.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001861.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001861.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001861.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001861.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDF001861.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDF001861.Properties.MaxLength = 11
        Me.txtDF001861.Properties.NullText = "0"
        Me.txtDF001861.Properties.NullValuePrompt = "0"
        Me.txtDF001861.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001861.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001861.TabIndex = 23
        ' 
        ' txtDF001860
        ' 
        Me.txtDF001860.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001860.Location = New System.Drawing.Point(310, 124)
        Me.txtDF001860.Name = "txtDF001860"
        Me.txtDF001860.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001860.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001860.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001860.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001860.Properties.MaskSettings.Set("mask", "f3")
        Me.txtDF001860.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001860.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001860.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001860.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDF001860.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDF001860.Properties.MaxLength = 11
        Me.txtDF001860.Properties.NullText = "0"
        Me.txtDF001860.Properties.NullValuePrompt = "0"
        Me.txtDF001860.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001860.Size = New System.Drawing.Size(56, 20)
        Me.txtDF001860.TabIndex = 21
        ' 
        ' txtDF001B59
        ' 
        Me.txtDF001B59.EditValue = "0"
        Me.txtDF001B59.Location = New System.Drawing.Point(263, 124)
        Me.txtDF001B59.Name = "txtDF001B59"
        Me.txtDF001B59.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001B59.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001B59.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001B59.Properties.MaxLength = 99
        Me.txtDF001B59.Properties.NullText = "0"
        Me.txtDF001B59.Properties.NullValuePrompt = "0"
        Me.txtDF001B59.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001B59.Size = New System.Drawing.Size(38, 20)
        Me.txtDF001B59.TabIndex = 19
        ' 
        ' txtDF001A59
        ' 
        Me.txtDF001A59.EditValue = "0"
        Me.txtDF001A59.Location = New System.Drawing.Point(219, 124)
        Me.txtDF001A59.Name = "txtDF001A59"
        Me.txtDF001A59.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001A59.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001A59.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001A59.Properties.MaxLength = 99
        Me.txtDF001A59.Properties.NullText = "0"
        Me.txtDF001A59.Properties.NullValuePrompt = "0"
        Me.txtDF001A59.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001A59.Size = New System.Drawing.Size(38, 20)
        Me.txtDF001A59.TabIndex = 17
        ' 
        ' txtDF001B58
        ' 
        Me.txtDF001B58.EditValue = "0"
        Me.txtDF001B58.Location = New System.Drawing.Point(150, 124)
        Me.txtDF001B58.Name = "txtDF001B58"
        Me.txtDF001B58.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001B58.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001B58.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001B58.Properties.MaxLength = 99
        Me.txtDF001B58.Properties.NullText = "0"
        Me.txtDF001B58.Properties.NullValuePrompt = "0"
        Me.txtDF001B58.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001B58.Size = New System.Drawing.Size(38, 20)
        Me.txtDF001B58.TabIndex = 14
        ' 
        ' txtDF001A58
        ' 
        Me.txtDF001A58.EditValue = "0"
        Me.txtDF001A58.Location = New System.Drawing.Point(106, 124)
        Me.txtDF001A58.Name = "txtDF001A58"
        Me.txtDF001A58.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001A58.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001A58.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001A58.Properties.MaxLength = 99
        Me.txtDF001A58.Properties.NullText = "0"
        Me.txtDF001A58.Properties.NullValuePrompt = "0"
        Me.txtDF001A58.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001A58.Size = New System.Drawing.Size(38, 20)
        Me.txtDF001A58.TabIndex = 11
        ' 
        ' txtDF001B57
        ' 
        Me.txtDF001B57.EditValue = "0"
        Me.txtDF001B57.Location = New System.Drawing.Point(56, 124)
        Me.txtDF001B57.Name = "txtDF001B57"
        Me.txtDF001B57.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001B57.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001B57.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001B57.Properties.MaxLength = 99
        Me.txtDF001B57.Properties.NullText = "0"
        Me.txtDF001B57.Properties.NullValuePrompt = "0"
        Me.txtDF001B57.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001B57.Size = New System.Drawing.Size(38, 20)
        Me.txtDF001B57.TabIndex = 8
        ' 
        ' txtDF001A57
        ' 
        Me.txtDF001A57.EditValue = "0"
        Me.txtDF001A57.Location = New System.Drawing.Point(12, 124)
        Me.txtDF001A57.Name = "txtDF001A57"
        Me.txtDF001A57.Properties.Appearance.Options.UseTextOptions = True
    End Sub
End Class
