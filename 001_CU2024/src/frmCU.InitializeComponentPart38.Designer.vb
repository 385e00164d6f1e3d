Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart38()
        CType(txtLB001220.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(txtLB001220.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(txtLB001220.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(txtLB001220.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(txtLB001220.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtLB001220.Properties.MaxLength = 11
        Me.txtLB001220.Properties.NullText = "0"
        Me.txtLB001220.Properties.NullValuePrompt = "0"
        Me.txtLB001220.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001220.Size = New System.Drawing.Size(140, 20)
        Me.txtLB001220.TabIndex = 37
        Me.txtLB001219.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtLB001219.Location = New System.Drawing.Point(143, 146)
        Me.txtLB001219.Name = "txtLB001219"
        Me.txtLB001219.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001219.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtLB001219.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtLB001219.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtLB001219.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtLB001219.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtLB001219.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtLB001219.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtLB001219.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtLB001219.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtLB001219.Properties.MaxLength = 11
        Me.txtLB001219.Properties.NullText = "0"
        Me.txtLB001219.Properties.NullValuePrompt = "0"
        Me.txtLB001219.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001219.Size = New System.Drawing.Size(140, 20)
        Me.txtLB001219.TabIndex = 35
        '
        'txtLB001218
        '
        Me.txtLB001218.Location = New System.Drawing.Point(406, 120)
        Me.txtLB001218.Name = "txtLB001218"
        Me.txtLB001218.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001218.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001218.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001218.Properties.MaxLength = 4
        Me.txtLB001218.Size = New System.Drawing.Size(40, 20)
        Me.txtLB001218.TabIndex = 33
        '
        'txtLB001217
        '
        Me.txtLB001217.Location = New System.Drawing.Point(324, 120)
        Me.txtLB001217.Name = "txtLB001217"
        Me.txtLB001217.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001217.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001217.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001217.Properties.MaxLength = 4
        Me.txtLB001217.Size = New System.Drawing.Size(40, 20)
        Me.txtLB001217.TabIndex = 32
        '
        'Label729
        '
        Me.Label729.AutoSize = True
        Me.Label729.Location = New System.Drawing.Point(310, 123)
        Me.Label729.Name = "Label729"
        Me.Label729.Size = New System.Drawing.Size(11, 13)
        Me.Label729.TabIndex = 31
        Me.Label729.Text = "/"
        '
        'txtLB001216
        '
        Me.txtLB001216.Location = New System.Drawing.Point(256, 120)
        Me.txtLB001216.Name = "txtLB001216"
        Me.txtLB001216.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001216.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001216.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001216.Properties.MaxLength = 5
        Me.txtLB001216.Size = New System.Drawing.Size(50, 20)
        Me.txtLB001216.TabIndex = 29
        '
        'txtLB001215
        '
        Me.txtLB001215.Location = New System.Drawing.Point(165, 120)
        Me.txtLB001215.Name = "txtLB001215"
        Me.txtLB001215.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001215.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001215.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001215.Properties.MaxLength = 4
        Me.txtLB001215.Size = New System.Drawing.Size(40, 20)
        Me.txtLB001215.TabIndex = 27
        '
        'txtLB001214
        '
        Me.txtLB001214.Location = New System.Drawing.Point(63, 120)
        Me.txtLB001214.Name = "txtLB001214"
        Me.txtLB001214.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001214.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001214.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001214.Properties.MaxLength = 3
        Me.txtLB001214.Size = New System.Drawing.Size(30, 20)
        Me.txtLB001214.TabIndex = 25
        '
        'txtLB001213
        '
        Me.txtLB001213.Location = New System.Drawing.Point(733, 81)
        Me.txtLB001213.Name = "txtLB001213"
        Me.txtLB001213.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001213.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001213.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001213.Properties.MaxLength = 16
        Me.txtLB001213.Size = New System.Drawing.Size(60, 20)
        Me.txtLB001213.TabIndex = 23
        '
        'txtLB001212
        '
        Me.txtLB001212.Location = New System.Drawing.Point(656, 81)
        Me.txtLB001212.Name = "txtLB001212"
        Me.txtLB001212.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001212.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001212.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001212.Properties.MaxLength = 16
        Me.txtLB001212.Size = New System.Drawing.Size(60, 20)
        Me.txtLB001212.TabIndex = 20
        '
        'txtLB001211
        '
        Me.txtLB001211.Location = New System.Drawing.Point(587, 81)
        Me.txtLB001211.Name = "txtLB001211"
        Me.txtLB001211.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001211.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001211.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001211.Properties.MaxLength = 16
        Me.txtLB001211.Size = New System.Drawing.Size(60, 20)
        Me.txtLB001211.TabIndex = 18
        '
        'txtLB001210
        '
        Me.txtLB001210.Location = New System.Drawing.Point(181, 81)
        Me.txtLB001210.Name = "txtLB001210"
        Me.txtLB001210.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001210.Properties.MaxLength = 16
        Me.txtLB001210.Size = New System.Drawing.Size(393, 20)
        Me.txtLB001210.TabIndex = 16
        '
        'txtLB001209
        '
        Me.txtLB001209.Location = New System.Drawing.Point(7, 81)
        Me.txtLB001209.Name = "txtLB001209"
        Me.txtLB001209.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001209.Properties.MaxLength = 16
        Me.txtLB001209.Size = New System.Drawing.Size(152, 20)
        Me.txtLB001209.TabIndex = 14
        '
        'txtLB001208
        '
        Me.txtLB001208.Location = New System.Drawing.Point(765, 43)
        Me.txtLB001208.Name = "txtLB001208"
        Me.txtLB001208.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001208.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001208.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001208.Properties.MaxLength = 4
        Me.txtLB001208.Size = New System.Drawing.Size(55, 20)
        Me.txtLB001208.TabIndex = 11
        '
        'txtLB001207
        '
        Me.txtLB001207.Location = New System.Drawing.Point(607, 42)
        Me.txtLB001207.Name = "txtLB001207"
        Me.txtLB001207.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001207.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001207.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001207.Properties.MaxLength = 2
        Me.txtLB001207.Size = New System.Drawing.Size(35, 20)
        Me.txtLB001207.TabIndex = 9
        '
        'txtLB001206
        '
        Me.txtLB001206.Location = New System.Drawing.Point(85, 43)
        Me.txtLB001206.Name = "txtLB001206"
        Me.txtLB001206.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001206.Properties.MaxLength = 16
        Me.txtLB001206.Size = New System.Drawing.Size(400, 20)
        Me.txtLB001206.TabIndex = 7
        '
        'cmbLB001204
        '
        Me.cmbLB001204.Location = New System.Drawing.Point(601, 16)
        Me.cmbLB001204.Name = "cmbLB001204"
        Me.cmbLB001204.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLB001204.Size = New System.Drawing.Size(67, 20)
        Me.cmbLB001204.TabIndex = 5
        '
        'chkLB001203
        '
        Me.chkLB001203.Location = New System.Drawing.Point(357, 16)
        Me.chkLB001203.Name = "chkLB001203"
        Me.chkLB001203.Properties.Caption = "203 - Unità immobiliare parziale"
        Me.chkLB001203.Size = New System.Drawing.Size(175, 20)
        Me.chkLB001203.TabIndex = 3
        '
        'txtLB001201
        '
        Me.txtLB001201.EditValue = "0"
        Me.txtLB001201.Location = New System.Drawing.Point(145, 16)
        Me.txtLB001201.Name = "txtLB001201"
        Me.txtLB001201.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001201.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001201.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001201.Properties.MaxLength = 99
        Me.txtLB001201.Properties.NullText = "0"
        Me.txtLB001201.Properties.NullValuePrompt = "0"
        Me.txtLB001201.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001201.Size = New System.Drawing.Size(38, 20)
        Me.txtLB001201.TabIndex = 1
        '
        'Label730
        '
        Me.Label730.AutoSize = True
        Me.Label730.Location = New System.Drawing.Point(385, 104)
        Me.Label730.Name = "Label730"
        Me.Label730.Size = New System.Drawing.Size(87, 13)
        Me.Label730.TabIndex = 30
        Me.Label730.Text = "218 - Subalterno"
        '
        'txtLB001205
        '
        Me.txtLB001205.EditValue = "0"
        Me.txtLB001205.Location = New System.Drawing.Point(839, 16)
        Me.txtLB001205.Name = "txtLB001205"
        Me.txtLB001205.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001205.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001205.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001205.Properties.MaxLength = 6
        Me.txtLB001205.Properties.NullText = "0"
        Me.txtLB001205.Properties.NullValuePrompt = "0"
        Me.txtLB001205.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001205.Size = New System.Drawing.Size(32, 20)
        Me.txtLB001205.TabIndex = 12
        '
        'Label731
        '
        Me.Label731.AutoSize = True
        Me.Label731.Location = New System.Drawing.Point(258, 104)
        Me.Label731.Name = "Label731"
        Me.Label731.Size = New System.Drawing.Size(106, 13)
        Me.Label731.TabIndex = 28
        Me.Label731.Text = "216 - Particella - 217"
        '
        'chkLB001202
        '
        Me.chkLB001202.Location = New System.Drawing.Point(189, 16)
        Me.chkLB001202.Name = "chkLB001202"
        Me.chkLB001202.Properties.Caption = "202 - Unità immobiliare intera"
        Me.chkLB001202.Size = New System.Drawing.Size(162, 20)
        Me.chkLB001202.TabIndex = 2
        '
        'Label732
        '
        Me.Label732.AutoSize = True
        Me.Label732.Location = New System.Drawing.Point(162, 104)
        Me.Label732.Name = "Label732"
        Me.Label732.Size = New System.Drawing.Size(63, 13)
        Me.Label732.TabIndex = 26
        Me.Label732.Text = "215 - Foglio"
        '
        'Label733
        '
        Me.Label733.AutoSize = True
        Me.Label733.Location = New System.Drawing.Point(10, 104)
        Me.Label733.Name = "Label733"
        Me.Label733.Size = New System.Drawing.Size(147, 13)
        Me.Label733.TabIndex = 24
        Me.Label733.Text = "214 - Sez. Urb./Comune Cat."
        '
        'Label734
        '
        Me.Label734.AutoSize = True
        Me.Label734.Location = New System.Drawing.Point(538, 19)
        Me.Label734.Name = "Label734"
        Me.Label734.Size = New System.Drawing.Size(57, 13)
        Me.Label734.TabIndex = 4
        Me.Label734.Text = "204- Anno"
        '
        'Label735
        '
        Me.Label735.AutoSize = True
        Me.Label735.BackColor = System.Drawing.Color.Transparent
        Me.Label735.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label735.Location = New System.Drawing.Point(301, 150)
        Me.Label735.Name = "Label735"
        Me.Label735.Size = New System.Drawing.Size(113, 13)
        Me.Label735.TabIndex = 36
        Me.Label735.Text = "220 - Ritenuta operata"
        '
        'Label736
        '
        Me.Label736.AutoSize = True
        Me.Label736.BackColor = System.Drawing.Color.Transparent
        Me.Label736.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label736.Location = New System.Drawing.Point(14, 149)
        Me.Label736.Name = "Label736"
        Me.Label736.Size = New System.Drawing.Size(129, 13)
        Me.Label736.TabIndex = 34
        Me.Label736.Text = "219 - Importo corrispettivo"
        Me.Label736.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label737
        '
        Me.Label737.AutoSize = True
        Me.Label737.Location = New System.Drawing.Point(730, 65)
        Me.Label737.Name = "Label737"
        Me.Label737.Size = New System.Drawing.Size(71, 13)
        Me.Label737.TabIndex = 22
        Me.Label737.Text = "213 - Interno"
        '
        'Label738
        '
        Me.Label738.AutoSize = True
        Me.Label738.Location = New System.Drawing.Point(660, 65)
        Me.Label738.Name = "Label738"
        Me.Label738.Size = New System.Drawing.Size(60, 13)
        Me.Label738.TabIndex = 19
        Me.Label738.Text = "212 - Scala"
        '
        'Label739
        '
        Me.Label739.AutoSize = True
        Me.Label739.Location = New System.Drawing.Point(584, 65)
        Me.Label739.Name = "Label739"
        Me.Label739.Size = New System.Drawing.Size(75, 13)
        Me.Label739.TabIndex = 17
        Me.Label739.Text = "211 - N. civico"
        '
        'Label740
        '
        Me.Label740.AutoSize = True
        Me.Label740.Location = New System.Drawing.Point(178, 65)
        Me.Label740.Name = "Label740"
        Me.Label740.Size = New System.Drawing.Size(75, 13)
        Me.Label740.TabIndex = 15
        Me.Label740.Text = "210 - Indirizzo"
        '
        'Label741
        '
        Me.Label741.AutoSize = True
        Me.Label741.Location = New System.Drawing.Point(5, 66)
        Me.Label741.Name = "Label741"
        Me.Label741.Size = New System.Drawing.Size(166, 13)
        Me.Label741.TabIndex = 13
        Me.Label741.Text = "209 - Tipologia (via, piazza, ecc.)"
        '
        'Label742
        '
        Me.Label742.AutoSize = True
        Me.Label742.Location = New System.Drawing.Point(650, 46)
        Me.Label742.Name = "Label742"
        Me.Label742.Size = New System.Drawing.Size(109, 13)
        Me.Label742.TabIndex = 10
        Me.Label742.Text = "208 - Codice Comune"
        '
        'Label743
        '
        Me.Label743.AutoSize = True
        Me.Label743.Location = New System.Drawing.Point(491, 46)
        Me.Label743.Name = "Label743"
        Me.Label743.Size = New System.Drawing.Size(110, 13)
        Me.Label743.TabIndex = 8
        Me.Label743.Text = "207 - Provincia (sigla)"
        '
        'Label744
        '
        Me.Label744.AutoSize = True
        Me.Label744.Location = New System.Drawing.Point(7, 45)
        Me.Label744.Name = "Label744"
        Me.Label744.Size = New System.Drawing.Size(74, 13)
        Me.Label744.TabIndex = 21
        Me.Label744.Text = "206 - Comune"
        '
        'Label745
        '
        Me.Label745.BackColor = System.Drawing.Color.Transparent
        Me.Label745.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label745.Location = New System.Drawing.Point(674, 21)
        Me.Label745.Name = "Label745"
        Me.Label745.Size = New System.Drawing.Size(159, 12)
        Me.Label745.TabIndex = 6
        Me.Label745.Text = "205 - Durata del contratto anno rif."
        Me.Label745.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label746
        '
        Me.Label746.AutoSize = True
        Me.Label746.BackColor = System.Drawing.Color.Transparent
        Me.Label746.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label746.Location = New System.Drawing.Point(5, 19)
        Me.Label746.Name = "Label746"
        Me.Label746.Size = New System.Drawing.Size(134, 13)
        Me.Label746.TabIndex = 0
        Me.Label746.Text = "201 - N. contratti locazione"
        Me.Label746.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl10
        '
        Me.GroupControl10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl10.Controls.Add(Me.chkLB001121)
        Me.GroupControl10.Controls.Add(Me.txtLB001120)
        Me.GroupControl10.Controls.Add(Me.txtLB001119)
        Me.GroupControl10.Controls.Add(Me.txtLB001118)
        Me.GroupControl10.Controls.Add(Me.txtLB001117)
        Me.GroupControl10.Controls.Add(Me.Label150)
        Me.GroupControl10.Controls.Add(Me.txtLB001116)
        Me.GroupControl10.Controls.Add(Me.txtLB001115)
        Me.GroupControl10.Controls.Add(Me.txtLB001114)
        Me.GroupControl10.Controls.Add(Me.txtLB001113)
        Me.GroupControl10.Controls.Add(Me.txtLB001112)
        Me.GroupControl10.Controls.Add(Me.txtLB001111)
        Me.GroupControl10.Controls.Add(Me.txtLB001110)
        Me.GroupControl10.Controls.Add(Me.txtLB001109)
        Me.GroupControl10.Controls.Add(Me.txtLB001108)
        Me.GroupControl10.Controls.Add(Me.txtLB001107)
        Me.GroupControl10.Controls.Add(Me.txtLB001106)
        Me.GroupControl10.Controls.Add(Me.cmbLB001104)
        Me.GroupControl10.Controls.Add(Me.chkLB001103)
        Me.GroupControl10.Controls.Add(Me.txtLB001101)
        Me.GroupControl10.Controls.Add(Me.Label360)
        Me.GroupControl10.Controls.Add(Me.txtLB001105)
        Me.GroupControl10.Controls.Add(Me.Label686)
        Me.GroupControl10.Controls.Add(Me.chkLB001102)
        Me.GroupControl10.Controls.Add(Me.Label700)
        Me.GroupControl10.Controls.Add(Me.Label715)
        Me.GroupControl10.Controls.Add(Me.Label716)
        Me.GroupControl10.Controls.Add(Me.Label717)
        Me.GroupControl10.Controls.Add(Me.Label718)
        Me.GroupControl10.Controls.Add(Me.Label719)
        Me.GroupControl10.Controls.Add(Me.Label720)
        Me.GroupControl10.Controls.Add(Me.Label721)
        Me.GroupControl10.Controls.Add(Me.Label722)
        Me.GroupControl10.Controls.Add(Me.Label723)
        Me.GroupControl10.Controls.Add(Me.Label724)
        Me.GroupControl10.Controls.Add(Me.Label725)
        Me.GroupControl10.Controls.Add(Me.Label726)
        Me.GroupControl10.Controls.Add(Me.Label727)
        Me.GroupControl10.Controls.Add(Me.Label728)
        Me.GroupControl10.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.GroupControl10.Location = New System.Drawing.Point(3, 227)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(878, 168)
        Me.GroupControl10.TabIndex = 2
        '
        'chkLB001121
        '
        Me.chkLB001121.Location = New System.Drawing.Point(580, 146)
        Me.chkLB001121.Name = "chkLB001121"
        Me.chkLB001121.Properties.Caption = "121 - Locatore non proprietario"
        Me.chkLB001121.Size = New System.Drawing.Size(240, 20)
        Me.chkLB001121.TabIndex = 38
        '
        'txtLB001120
        '
        Me.txtLB001120.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtLB001120.Location = New System.Drawing.Point(414, 145)
        Me.txtLB001120.Name = "txtLB001120"
        Me.txtLB001120.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001120.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtLB001120.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtLB001120.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtLB001120.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtLB001120.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtLB001120.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtLB001120.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtLB001120.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtLB001120.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtLB001120.Properties.MaxLength = 11
        Me.txtLB001120.Properties.NullText = "0"
        Me.txtLB001120.Properties.NullValuePrompt = "0"
        Me.txtLB001120.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001120.Size = New System.Drawing.Size(140, 20)
        Me.txtLB001120.TabIndex = 37
        '
        'txtLB001119
        '
        Me.txtLB001119.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtLB001119.Location = New System.Drawing.Point(143, 145)
        Me.txtLB001119.Name = "txtLB001119"
        Me.txtLB001119.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001119.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtLB001119.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtLB001119.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtLB001119.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtLB001119.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtLB001119.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtLB001119.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtLB001119.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtLB001119.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtLB001119.Properties.MaxLength = 11
        Me.txtLB001119.Properties.NullText = "0"
        Me.txtLB001119.Properties.NullValuePrompt = "0"
        Me.txtLB001119.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001119.Size = New System.Drawing.Size(140, 20)
        Me.txtLB001119.TabIndex = 35
        '
        'txtLB001118
        '
        Me.txtLB001118.Location = New System.Drawing.Point(406, 119)
        Me.txtLB001118.Name = "txtLB001118"
        Me.txtLB001118.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001118.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001118.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001118.Properties.MaxLength = 4
        Me.txtLB001118.Size = New System.Drawing.Size(40, 20)
        Me.txtLB001118.TabIndex = 33
        '
        'txtLB001117
        '
        Me.txtLB001117.Location = New System.Drawing.Point(324, 119)
        Me.txtLB001117.Name = "txtLB001117"
        Me.txtLB001117.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001117.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001117.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001117.Properties.MaxLength = 4
        Me.txtLB001117.Size = New System.Drawing.Size(40, 20)
        Me.txtLB001117.TabIndex = 31
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(310, 122)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(11, 13)
        Me.Label150.TabIndex = 30
        Me.Label150.Text = "/"
        '
        'txtLB001116
        '
        Me.txtLB001116.Location = New System.Drawing.Point(256, 119)
        Me.txtLB001116.Name = "txtLB001116"
        Me.txtLB001116.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001116.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001116.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001116.Properties.MaxLength = 5
        Me.txtLB001116.Size = New System.Drawing.Size(50, 20)
        Me.txtLB001116.TabIndex = 29
        '
        'txtLB001115
        '
        Me.txtLB001115.Location = New System.Drawing.Point(165, 119)
        Me.txtLB001115.Name = "txtLB001115"
        Me.txtLB001115.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001115.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001115.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001115.Properties.MaxLength = 4
        Me.txtLB001115.Size = New System.Drawing.Size(40, 20)
        Me.txtLB001115.TabIndex = 27
        '
        'txtLB001114
        '
        Me.txtLB001114.Location = New System.Drawing.Point(63, 119)
        Me.txtLB001114.Name = "txtLB001114"
        Me.txtLB001114.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001114.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001114.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001114.Properties.MaxLength = 3
        Me.txtLB001114.Size = New System.Drawing.Size(30, 20)
        Me.txtLB001114.TabIndex = 25
        '
        'txtLB001113
        '
        Me.txtLB001113.Location = New System.Drawing.Point(733, 80)
        Me.txtLB001113.Name = "txtLB001113"
        Me.txtLB001113.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001113.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001113.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001113.Properties.MaxLength = 16
        Me.txtLB001113.Size = New System.Drawing.Size(60, 20)
        Me.txtLB001113.TabIndex = 23
        '
        'txtLB001112
        '
        Me.txtLB001112.Location = New System.Drawing.Point(656, 80)
        Me.txtLB001112.Name = "txtLB001112"
        Me.txtLB001112.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001112.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001112.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001112.Properties.MaxLength = 16
        Me.txtLB001112.Size = New System.Drawing.Size(60, 20)
        Me.txtLB001112.TabIndex = 21
        '
        'txtLB001111
        '
        Me.txtLB001111.Location = New System.Drawing.Point(587, 80)
        Me.txtLB001111.Name = "txtLB001111"
        Me.txtLB001111.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001111.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001111.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001111.Properties.MaxLength = 16
        Me.txtLB001111.Size = New System.Drawing.Size(60, 20)
        Me.txtLB001111.TabIndex = 19
        '
        'txtLB001110
        '
        Me.txtLB001110.Location = New System.Drawing.Point(181, 80)
        Me.txtLB001110.Name = "txtLB001110"
        Me.txtLB001110.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001110.Properties.MaxLength = 16
        Me.txtLB001110.Size = New System.Drawing.Size(393, 20)
        Me.txtLB001110.TabIndex = 17
        '
        'txtLB001109
        '
        Me.txtLB001109.Location = New System.Drawing.Point(7, 80)
        Me.txtLB001109.Name = "txtLB001109"
        Me.txtLB001109.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001109.Properties.MaxLength = 16
        Me.txtLB001109.Size = New System.Drawing.Size(152, 20)
        Me.txtLB001109.TabIndex = 15
        '
        'txtLB001108
        '
        Me.txtLB001108.Location = New System.Drawing.Point(765, 42)
        Me.txtLB001108.Name = "txtLB001108"
        Me.txtLB001108.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001108.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001108.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001108.Properties.MaxLength = 4
        Me.txtLB001108.Size = New System.Drawing.Size(55, 20)
        Me.txtLB001108.TabIndex = 13
        '
        'txtLB001107
        '
        Me.txtLB001107.Location = New System.Drawing.Point(607, 41)
        Me.txtLB001107.Name = "txtLB001107"
        Me.txtLB001107.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001107.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001107.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001107.Properties.MaxLength = 2
        Me.txtLB001107.Size = New System.Drawing.Size(35, 20)
        Me.txtLB001107.TabIndex = 11
        '
        'txtLB001106
        '
        Me.txtLB001106.Location = New System.Drawing.Point(85, 42)
        Me.txtLB001106.Name = "txtLB001106"
        Me.txtLB001106.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001106.Properties.MaxLength = 16
        Me.txtLB001106.Size = New System.Drawing.Size(400, 20)
        Me.txtLB001106.TabIndex = 9
        '
        'cmbLB001104
        '
        Me.cmbLB001104.Location = New System.Drawing.Point(601, 15)
        Me.cmbLB001104.Name = "cmbLB001104"
        Me.cmbLB001104.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLB001104.Size = New System.Drawing.Size(67, 20)
        Me.cmbLB001104.TabIndex = 5
        '
        'chkLB001103
        '
        Me.chkLB001103.Location = New System.Drawing.Point(357, 15)
        Me.chkLB001103.Name = "chkLB001103"
        Me.chkLB001103.Properties.Caption = "103 - Unità immobiliare parziale"
        Me.chkLB001103.Size = New System.Drawing.Size(175, 20)
        Me.chkLB001103.TabIndex = 3
        '
        'txtLB001101
        '
        Me.txtLB001101.EditValue = "0"
        Me.txtLB001101.Location = New System.Drawing.Point(145, 15)
        Me.txtLB001101.Name = "txtLB001101"
        Me.txtLB001101.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001101.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001101.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001101.Properties.MaxLength = 99
        Me.txtLB001101.Properties.NullText = "0"
        Me.txtLB001101.Properties.NullValuePrompt = "0"
        Me.txtLB001101.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001101.Size = New System.Drawing.Size(38, 20)
        Me.txtLB001101.TabIndex = 1
        '
        'Label360
        '
        Me.Label360.AutoSize = True
        Me.Label360.Location = New System.Drawing.Point(385, 103)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(87, 13)
        Me.Label360.TabIndex = 32
        Me.Label360.Text = "118 - Subalterno"
        '
        'txtLB001105
        '
        Me.txtLB001105.EditValue = "0"
        Me.txtLB001105.Location = New System.Drawing.Point(839, 15)
        Me.txtLB001105.Name = "txtLB001105"
        Me.txtLB001105.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001105.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001105.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001105.Properties.MaxLength = 6
        Me.txtLB001105.Properties.NullText = "0"
        Me.txtLB001105.Properties.NullValuePrompt = "0"
        Me.txtLB001105.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001105.Size = New System.Drawing.Size(32, 20)
        Me.txtLB001105.TabIndex = 7
        '
        'Label686
        '
        Me.Label686.AutoSize = True
        Me.Label686.Location = New System.Drawing.Point(258, 103)
        Me.Label686.Name = "Label686"
        Me.Label686.Size = New System.Drawing.Size(106, 13)
        Me.Label686.TabIndex = 28
        Me.Label686.Text = "116 - Particella - 117"
        '
        'chkLB001102
        '
        Me.chkLB001102.Location = New System.Drawing.Point(189, 15)
        Me.chkLB001102.Name = "chkLB001102"
        Me.chkLB001102.Properties.Caption = "102 - Unità immobiliare intera"
        Me.chkLB001102.Size = New System.Drawing.Size(162, 20)
        Me.chkLB001102.TabIndex = 2
        '
        'Label700
        '
        Me.Label700.AutoSize = True
        Me.Label700.Location = New System.Drawing.Point(162, 103)
        Me.Label700.Name = "Label700"
        Me.Label700.Size = New System.Drawing.Size(63, 13)
        Me.Label700.TabIndex = 26
        Me.Label700.Text = "115 - Foglio"
        '
        'Label715
        '
        Me.Label715.AutoSize = True
        Me.Label715.Location = New System.Drawing.Point(10, 103)
        Me.Label715.Name = "Label715"
        Me.Label715.Size = New System.Drawing.Size(147, 13)
        Me.Label715.TabIndex = 24
        Me.Label715.Text = "114 - Sez. Urb./Comune Cat."
        '
        'Label716
        '
        Me.Label716.AutoSize = True
        Me.Label716.Location = New System.Drawing.Point(538, 18)
        Me.Label716.Name = "Label716"
        Me.Label716.Size = New System.Drawing.Size(57, 13)
        Me.Label716.TabIndex = 4
        Me.Label716.Text = "104- Anno"
        '
        'Label717
        '
        Me.Label717.AutoSize = True
        Me.Label717.BackColor = System.Drawing.Color.Transparent
        Me.Label717.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label717.Location = New System.Drawing.Point(301, 149)
        Me.Label717.Name = "Label717"
        Me.Label717.Size = New System.Drawing.Size(113, 13)
        Me.Label717.TabIndex = 36
        Me.Label717.Text = "120 - Ritenuta operata"
        '
        'Label718
        '
        Me.Label718.AutoSize = True
        Me.Label718.BackColor = System.Drawing.Color.Transparent
        Me.Label718.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label718.Location = New System.Drawing.Point(14, 148)
        Me.Label718.Name = "Label718"
        Me.Label718.Size = New System.Drawing.Size(129, 13)
        Me.Label718.TabIndex = 34
        Me.Label718.Text = "119 - Importo corrispettivo"
        Me.Label718.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label719
        '
        Me.Label719.AutoSize = True
        Me.Label719.Location = New System.Drawing.Point(730, 64)
        Me.Label719.Name = "Label719"
        Me.Label719.Size = New System.Drawing.Size(71, 13)
        Me.Label719.TabIndex = 22
        Me.Label719.Text = "113 - Interno"
        '
        'Label720
        '
        Me.Label720.AutoSize = True
        Me.Label720.Location = New System.Drawing.Point(660, 64)
        Me.Label720.Name = "Label720"
        Me.Label720.Size = New System.Drawing.Size(60, 13)
        Me.Label720.TabIndex = 20
        Me.Label720.Text = "112 - Scala"
        '
        'Label721
        '
        Me.Label721.AutoSize = True
        Me.Label721.Location = New System.Drawing.Point(584, 64)
        Me.Label721.Name = "Label721"
        Me.Label721.Size = New System.Drawing.Size(75, 13)
        Me.Label721.TabIndex = 18
        Me.Label721.Text = "111 - N. civico"
        '
        'Label722
        '
        Me.Label722.AutoSize = True
        Me.Label722.Location = New System.Drawing.Point(178, 64)
        Me.Label722.Name = "Label722"
        Me.Label722.Size = New System.Drawing.Size(75, 13)
        Me.Label722.TabIndex = 16
        Me.Label722.Text = "110 - Indirizzo"
        '
        'Label723
        '
        Me.Label723.AutoSize = True
        Me.Label723.Location = New System.Drawing.Point(5, 64)
        Me.Label723.Name = "Label723"
        Me.Label723.Size = New System.Drawing.Size(166, 13)
        Me.Label723.TabIndex = 14
        Me.Label723.Text = "109 - Tipologia (via, piazza, ecc.)"
        '
        'Label724
        '
        Me.Label724.AutoSize = True
        Me.Label724.Location = New System.Drawing.Point(650, 45)
        Me.Label724.Name = "Label724"
        Me.Label724.Size = New System.Drawing.Size(109, 13)
        Me.Label724.TabIndex = 12
        Me.Label724.Text = "108 - Codice Comune"
        '
        'Label725
        '
        Me.Label725.AutoSize = True
        Me.Label725.Location = New System.Drawing.Point(491, 45)
        Me.Label725.Name = "Label725"
        Me.Label725.Size = New System.Drawing.Size(110, 13)
        Me.Label725.TabIndex = 10
        Me.Label725.Text = "107 - Provincia (sigla)"
        '
        'Label726
        '
        Me.Label726.AutoSize = True
        Me.Label726.Location = New System.Drawing.Point(5, 45)
        Me.Label726.Name = "Label726"
        Me.Label726.Size = New System.Drawing.Size(74, 13)
        Me.Label726.TabIndex = 8
        Me.Label726.Text = "106 - Comune"
        '
        'Label727
        '
        Me.Label727.BackColor = System.Drawing.Color.Transparent
        Me.Label727.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label727.Location = New System.Drawing.Point(674, 20)
        Me.Label727.Name = "Label727"
        Me.Label727.Size = New System.Drawing.Size(159, 12)
        Me.Label727.TabIndex = 6
        Me.Label727.Text = "105 - Durata del contratto anno rif."
        Me.Label727.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label728
        '
        Me.Label728.AutoSize = True
        Me.Label728.BackColor = System.Drawing.Color.Transparent
        Me.Label728.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label728.Location = New System.Drawing.Point(5, 18)
        Me.Label728.Name = "Label728"
        Me.Label728.Size = New System.Drawing.Size(134, 13)
        Me.Label728.TabIndex = 0
        Me.Label728.Text = "101 - N. contratti locazione"
        Me.Label728.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl61
        '
        Me.GroupControl61.Controls.Add(Me.cmdEliminaModuloL)
        Me.GroupControl61.Controls.Add(Me.cmdNuovoModuloL)
        Me.GroupControl61.Controls.Add(Me.udNModuliL)
        Me.GroupControl61.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl61.Name = "GroupControl61"
        Me.GroupControl61.Size = New System.Drawing.Size(321, 55)
        Me.GroupControl61.TabIndex = 0
        Me.GroupControl61.Text = "Numero Modulo"
        '
        'cmdEliminaModuloL
        '
        Me.cmdEliminaModuloL.Location = New System.Drawing.Point(197, 26)
        Me.cmdEliminaModuloL.Name = "cmdEliminaModuloL"
        Me.cmdEliminaModuloL.Size = New System.Drawing.Size(114, 21)
        Me.cmdEliminaModuloL.TabIndex = 2
        Me.cmdEliminaModuloL.Text = "Elimina modulo"
        '
        'cmdNuovoModuloL
        '
        Me.cmdNuovoModuloL.Location = New System.Drawing.Point(77, 26)
        Me.cmdNuovoModuloL.Name = "cmdNuovoModuloL"
        Me.cmdNuovoModuloL.Size = New System.Drawing.Size(114, 21)
        Me.cmdNuovoModuloL.TabIndex = 1
        Me.cmdNuovoModuloL.Text = "Aggiungi modulo"
        '
        'udNModuliL
        '
        Me.udNModuliL.Location = New System.Drawing.Point(7, 26)
        Me.udNModuliL.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.udNModuliL.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.udNModuliL.Name = "udNModuliL"
        Me.udNModuliL.Size = New System.Drawing.Size(64, 21)
        Me.udNModuliL.TabIndex = 0
        Me.udNModuliL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.udNModuliL.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupControl55
        '
        Me.GroupControl55.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl55.Controls.Add(Me.chkLB001021)
        Me.GroupControl55.Controls.Add(Me.txtLB001020)
        Me.GroupControl55.Controls.Add(Me.txtLB001019)
        Me.GroupControl55.Controls.Add(Me.txtLB001018)
        Me.GroupControl55.Controls.Add(Me.txtLB001017)
        Me.GroupControl55.Controls.Add(Me.Label121)
        Me.GroupControl55.Controls.Add(Me.txtLB001016)
        Me.GroupControl55.Controls.Add(Me.txtLB001015)
        Me.GroupControl55.Controls.Add(Me.txtLB001014)
        Me.GroupControl55.Controls.Add(Me.txtLB001013)
        Me.GroupControl55.Controls.Add(Me.txtLB001012)
        Me.GroupControl55.Controls.Add(Me.txtLB001011)
        Me.GroupControl55.Controls.Add(Me.txtLB001010)
        Me.GroupControl55.Controls.Add(Me.txtLB001009)
        Me.GroupControl55.Controls.Add(Me.txtLB001008)
        Me.GroupControl55.Controls.Add(Me.txtLB001007)
        Me.GroupControl55.Controls.Add(Me.txtLB001006)
        Me.GroupControl55.Controls.Add(Me.cmbLB001004)
        Me.GroupControl55.Controls.Add(Me.chkLB001003)
        Me.GroupControl55.Controls.Add(Me.txtLB001001)
        Me.GroupControl55.Controls.Add(Me.Label119)
        Me.GroupControl55.Controls.Add(Me.txtLB001005)
        Me.GroupControl55.Controls.Add(Me.Label74)
        Me.GroupControl55.Controls.Add(Me.chkLB001002)
        Me.GroupControl55.Controls.Add(Me.Label73)
        Me.GroupControl55.Controls.Add(Me.Label120)
        Me.GroupControl55.Controls.Add(Me.Label678)
        Me.GroupControl55.Controls.Add(Me.Label714)
        Me.GroupControl55.Controls.Add(Me.Label713)
        Me.GroupControl55.Controls.Add(Me.Label712)
        Me.GroupControl55.Controls.Add(Me.Label711)
        Me.GroupControl55.Controls.Add(Me.Label710)
        Me.GroupControl55.Controls.Add(Me.Label709)
        Me.GroupControl55.Controls.Add(Me.Label708)
        Me.GroupControl55.Controls.Add(Me.Label707)
        Me.GroupControl55.Controls.Add(Me.Label706)
        Me.GroupControl55.Controls.Add(Me.Label705)
        Me.GroupControl55.Controls.Add(Me.Label704)
        Me.GroupControl55.Controls.Add(Me.Label703)
        Me.GroupControl55.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.GroupControl55.Location = New System.Drawing.Point(3, 59)
        Me.GroupControl55.Name = "GroupControl55"
        Me.GroupControl55.Size = New System.Drawing.Size(878, 167)
        Me.GroupControl55.TabIndex = 1
        '
        'chkLB001021
        '
        Me.chkLB001021.Location = New System.Drawing.Point(580, 145)
        Me.chkLB001021.Name = "chkLB001021"
        Me.chkLB001021.Properties.Caption = "21 - Locatore non proprietario"
        Me.chkLB001021.Size = New System.Drawing.Size(240, 20)
        Me.chkLB001021.TabIndex = 0
        '
        'txtLB001020
        '
        Me.txtLB001020.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtLB001020.Location = New System.Drawing.Point(414, 144)
        Me.txtLB001020.Name = "txtLB001020"
        Me.txtLB001020.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001020.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtLB001020.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    End Sub

End Class
