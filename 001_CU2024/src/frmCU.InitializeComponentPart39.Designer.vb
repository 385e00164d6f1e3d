Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificato in Progettazione Windows Form.  
    'Non modificarlo mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart39()
        CType(Me.txtLB001020.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtLB001020.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtLB001020.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtLB001020.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtLB001020.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtLB001020.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtLB001020.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtLB001020.Properties.MaxLength = 11
        Me.txtLB001020.Properties.NullText = "0"
        Me.txtLB001020.Properties.NullValuePrompt = "0"
        Me.txtLB001020.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001020.Size = New System.Drawing.Size(140, 20)
        Me.txtLB001020.TabIndex = 38
        '
        'txtLB001019
        '
        Me.txtLB001019.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtLB001019.Location = New System.Drawing.Point(143, 144)
        Me.txtLB001019.Name = "txtLB001019"
        Me.txtLB001019.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001019.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtLB001019.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtLB001019.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtLB001019.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtLB001019.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtLB001019.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtLB001019.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtLB001019.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtLB001019.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtLB001019.Properties.MaxLength = 11
        Me.txtLB001019.Properties.NullText = "0"
        Me.txtLB001019.Properties.NullValuePrompt = "0"
        Me.txtLB001019.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001019.Size = New System.Drawing.Size(140, 20)
        Me.txtLB001019.TabIndex = 36
        '
        'txtLB001018
        '
        Me.txtLB001018.Location = New System.Drawing.Point(406, 118)
        Me.txtLB001018.Name = "txtLB001018"
        Me.txtLB001018.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001018.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001018.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001018.Properties.MaxLength = 4
        Me.txtLB001018.Size = New System.Drawing.Size(40, 20)
        Me.txtLB001018.TabIndex = 34
        '
        'txtLB001017
        '
        Me.txtLB001017.Location = New System.Drawing.Point(320, 118)
        Me.txtLB001017.Name = "txtLB001017"
        Me.txtLB001017.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001017.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001017.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001017.Properties.MaxLength = 4
        Me.txtLB001017.Size = New System.Drawing.Size(40, 20)
        Me.txtLB001017.TabIndex = 33
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(303, 121)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(11, 13)
        Me.Label121.TabIndex = 31
        Me.Label121.Text = "/"
        '
        'txtLB001016
        '
        Me.txtLB001016.Location = New System.Drawing.Point(247, 118)
        Me.txtLB001016.Name = "txtLB001016"
        Me.txtLB001016.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001016.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001016.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001016.Properties.MaxLength = 5
        Me.txtLB001016.Size = New System.Drawing.Size(50, 20)
        Me.txtLB001016.TabIndex = 30
        '
        'txtLB001015
        '
        Me.txtLB001015.Location = New System.Drawing.Point(165, 118)
        Me.txtLB001015.Name = "txtLB001015"
        Me.txtLB001015.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001015.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001015.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001015.Properties.MaxLength = 4
        Me.txtLB001015.Size = New System.Drawing.Size(40, 20)
        Me.txtLB001015.TabIndex = 28
        '
        'txtLB001014
        '
        Me.txtLB001014.Location = New System.Drawing.Point(63, 118)
        Me.txtLB001014.Name = "txtLB001014"
        Me.txtLB001014.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001014.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001014.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001014.Properties.MaxLength = 3
        Me.txtLB001014.Size = New System.Drawing.Size(30, 20)
        Me.txtLB001014.TabIndex = 26
        '
        'txtLB001013
        '
        Me.txtLB001013.Location = New System.Drawing.Point(733, 79)
        Me.txtLB001013.Name = "txtLB001013"
        Me.txtLB001013.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001013.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001013.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001013.Properties.MaxLength = 16
        Me.txtLB001013.Size = New System.Drawing.Size(60, 20)
        Me.txtLB001013.TabIndex = 24
        '
        'txtLB001012
        '
        Me.txtLB001012.Location = New System.Drawing.Point(656, 79)
        Me.txtLB001012.Name = "txtLB001012"
        Me.txtLB001012.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001012.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001012.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001012.Properties.MaxLength = 16
        Me.txtLB001012.Size = New System.Drawing.Size(60, 20)
        Me.txtLB001012.TabIndex = 22
        '
        'txtLB001011
        '
        Me.txtLB001011.Location = New System.Drawing.Point(587, 79)
        Me.txtLB001011.Name = "txtLB001011"
        Me.txtLB001011.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001011.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001011.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001011.Properties.MaxLength = 16
        Me.txtLB001011.Size = New System.Drawing.Size(60, 20)
        Me.txtLB001011.TabIndex = 20
        '
        'txtLB001010
        '
        Me.txtLB001010.Location = New System.Drawing.Point(181, 79)
        Me.txtLB001010.Name = "txtLB001010"
        Me.txtLB001010.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001010.Properties.MaxLength = 16
        Me.txtLB001010.Size = New System.Drawing.Size(393, 20)
        Me.txtLB001010.TabIndex = 18
        '
        'txtLB001009
        '
        Me.txtLB001009.Location = New System.Drawing.Point(7, 79)
        Me.txtLB001009.Name = "txtLB001009"
        Me.txtLB001009.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001009.Properties.MaxLength = 16
        Me.txtLB001009.Size = New System.Drawing.Size(152, 20)
        Me.txtLB001009.TabIndex = 16
        '
        'txtLB001008
        '
        Me.txtLB001008.Location = New System.Drawing.Point(765, 41)
        Me.txtLB001008.Name = "txtLB001008"
        Me.txtLB001008.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001008.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001008.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001008.Properties.MaxLength = 4
        Me.txtLB001008.Size = New System.Drawing.Size(55, 20)
        Me.txtLB001008.TabIndex = 14
        '
        'txtLB001007
        '
        Me.txtLB001007.Location = New System.Drawing.Point(613, 41)
        Me.txtLB001007.Name = "txtLB001007"
        Me.txtLB001007.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001007.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001007.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001007.Properties.MaxLength = 2
        Me.txtLB001007.Size = New System.Drawing.Size(35, 20)
        Me.txtLB001007.TabIndex = 12
        '
        'txtLB001006
        '
        Me.txtLB001006.Location = New System.Drawing.Point(73, 41)
        Me.txtLB001006.Name = "txtLB001006"
        Me.txtLB001006.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001006.Properties.MaxLength = 16
        Me.txtLB001006.Size = New System.Drawing.Size(430, 20)
        Me.txtLB001006.TabIndex = 10
        '
        'cmbLB001004
        '
        Me.cmbLB001004.Location = New System.Drawing.Point(580, 14)
        Me.cmbLB001004.Name = "cmbLB001004"
        Me.cmbLB001004.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLB001004.Size = New System.Drawing.Size(67, 20)
        Me.cmbLB001004.TabIndex = 6
        '
        'chkLB001003
        '
        Me.chkLB001003.Location = New System.Drawing.Point(358, 14)
        Me.chkLB001003.Name = "chkLB001003"
        Me.chkLB001003.Properties.Caption = "3 - Unità immobiliare parziale"
        Me.chkLB001003.Size = New System.Drawing.Size(162, 20)
        Me.chkLB001003.TabIndex = 4
        '
        'txtLB001001
        '
        Me.txtLB001001.EditValue = "0"
        Me.txtLB001001.Location = New System.Drawing.Point(133, 14)
        Me.txtLB001001.Name = "txtLB001001"
        Me.txtLB001001.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001001.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001001.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001001.Properties.MaxLength = 99
        Me.txtLB001001.Properties.NullText = "0"
        Me.txtLB001001.Properties.NullValuePrompt = "0"
        Me.txtLB001001.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001001.Size = New System.Drawing.Size(50, 20)
        Me.txtLB001001.TabIndex = 1
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(385, 102)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(81, 13)
        Me.Label119.TabIndex = 32
        Me.Label119.Text = "18 - Subalterno"
        '
        'txtLB001005
        '
        Me.txtLB001005.EditValue = "0"
        Me.txtLB001005.Location = New System.Drawing.Point(818, 14)
        Me.txtLB001005.Name = "txtLB001005"
        Me.txtLB001005.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001005.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001005.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001005.Properties.MaxLength = 6
        Me.txtLB001005.Properties.NullText = "0"
        Me.txtLB001005.Properties.NullValuePrompt = "0"
        Me.txtLB001005.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001005.Size = New System.Drawing.Size(32, 20)
        Me.txtLB001005.TabIndex = 8
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(258, 102)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(94, 13)
        Me.Label74.TabIndex = 29
        Me.Label74.Text = "16 - Particella - 17"
        '
        'chkLB001002
        '
        Me.chkLB001002.Location = New System.Drawing.Point(190, 14)
        Me.chkLB001002.Name = "chkLB001002"
        Me.chkLB001002.Properties.Caption = "2 - Unità immobiliare intera"
        Me.chkLB001002.Size = New System.Drawing.Size(162, 20)
        Me.chkLB001002.TabIndex = 2
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(162, 102)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(57, 13)
        Me.Label73.TabIndex = 27
        Me.Label73.Text = "15 - Foglio"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(10, 102)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(141, 13)
        Me.Label120.TabIndex = 25
        Me.Label120.Text = "14 - Sez. Urb./Comune Cat."
        '
        'Label678
        '
        Me.Label678.AutoSize = True
        Me.Label678.Location = New System.Drawing.Point(529, 17)
        Me.Label678.Name = "Label678"
        Me.Label678.Size = New System.Drawing.Size(45, 13)
        Me.Label678.TabIndex = 5
        Me.Label678.Text = "4- Anno"
        '
        'Label714
        '
        Me.Label714.AutoSize = True
        Me.Label714.BackColor = System.Drawing.Color.Transparent
        Me.Label714.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label714.Location = New System.Drawing.Point(301, 148)
        Me.Label714.Name = "Label714"
        Me.Label714.Size = New System.Drawing.Size(107, 13)
        Me.Label714.TabIndex = 37
        Me.Label714.Text = "20 - Ritenuta operata"
        '
        'Label713
        '
        Me.Label713.AutoSize = True
        Me.Label713.BackColor = System.Drawing.Color.Transparent
        Me.Label713.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label713.Location = New System.Drawing.Point(14, 147)
        Me.Label713.Name = "Label713"
        Me.Label713.Size = New System.Drawing.Size(123, 13)
        Me.Label713.TabIndex = 35
        Me.Label713.Text = "19 - Importo corrispettivo"
        Me.Label713.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label712
        '
        Me.Label712.AutoSize = True
        Me.Label712.Location = New System.Drawing.Point(730, 63)
        Me.Label712.Name = "Label712"
        Me.Label712.Size = New System.Drawing.Size(65, 13)
        Me.Label712.TabIndex = 23
        Me.Label712.Text = "13 - Interno"
        '
        'Label711
        '
        Me.Label711.AutoSize = True
        Me.Label711.Location = New System.Drawing.Point(660, 63)
        Me.Label711.Name = "Label711"
        Me.Label711.Size = New System.Drawing.Size(54, 13)
        Me.Label711.TabIndex = 21
        Me.Label711.Text = "12 - Scala"
        '
        'Label710
        '
        Me.Label710.AutoSize = True
        Me.Label710.Location = New System.Drawing.Point(584, 63)
        Me.Label710.Name = "Label710"
        Me.Label710.Size = New System.Drawing.Size(69, 13)
        Me.Label710.TabIndex = 19
        Me.Label710.Text = "11 - N. civico"
        '
        'Label709
        '
        Me.Label709.AutoSize = True
        Me.Label709.Location = New System.Drawing.Point(178, 63)
        Me.Label709.Name = "Label709"
        Me.Label709.Size = New System.Drawing.Size(69, 13)
        Me.Label709.TabIndex = 17
        Me.Label709.Text = "10 - Indirizzo"
        '
        'Label708
        '
        Me.Label708.AutoSize = True
        Me.Label708.Location = New System.Drawing.Point(5, 63)
        Me.Label708.Name = "Label708"
        Me.Label708.Size = New System.Drawing.Size(154, 13)
        Me.Label708.TabIndex = 15
        Me.Label708.Text = "9 - Tipologia (via, piazza, ecc.)"
        '
        'Label707
        '
        Me.Label707.AutoSize = True
        Me.Label707.Location = New System.Drawing.Point(662, 44)
        Me.Label707.Name = "Label707"
        Me.Label707.Size = New System.Drawing.Size(97, 13)
        Me.Label707.TabIndex = 13
        Me.Label707.Text = "8 - Codice Comune"
        '
        'Label706
        '
        Me.Label706.AutoSize = True
        Me.Label706.Location = New System.Drawing.Point(509, 44)
        Me.Label706.Name = "Label706"
        Me.Label706.Size = New System.Drawing.Size(98, 13)
        Me.Label706.TabIndex = 11
        Me.Label706.Text = "7 - Provincia (sigla)"
        '
        'Label705
        '
        Me.Label705.AutoSize = True
        Me.Label705.Location = New System.Drawing.Point(5, 44)
        Me.Label705.Name = "Label705"
        Me.Label705.Size = New System.Drawing.Size(62, 13)
        Me.Label705.TabIndex = 9
        Me.Label705.Text = "6 - Comune"
        '
        'Label704
        '
        Me.Label704.BackColor = System.Drawing.Color.Transparent
        Me.Label704.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label704.Location = New System.Drawing.Point(653, 19)
        Me.Label704.Name = "Label704"
        Me.Label704.Size = New System.Drawing.Size(159, 12)
        Me.Label704.TabIndex = 7
        Me.Label704.Text = "5 - Durata del contratto anno rif."
        Me.Label704.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label703
        '
        Me.Label703.AutoSize = True
        Me.Label703.BackColor = System.Drawing.Color.Transparent
        Me.Label703.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label703.Location = New System.Drawing.Point(5, 17)
        Me.Label703.Name = "Label703"
        Me.Label703.Size = New System.Drawing.Size(122, 13)
        Me.Label703.TabIndex = 0
        Me.Label703.Text = "1 - N. contratti locazione"
        Me.Label703.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageL2
        '
        Me.UiTabPageL2.Controls.Add(Me.GroupControl64)
        Me.UiTabPageL2.Controls.Add(Me.GroupControl63)
        Me.UiTabPageL2.Name = "UiTabPageL2"
        Me.UiTabPageL2.Size = New System.Drawing.Size(884, 567)
        Me.UiTabPageL2.Text = "Pagina 2"
        '
        'GroupControl64
        '
        Me.GroupControl64.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl64.Controls.Add(Me.chkLB001421)
        Me.GroupControl64.Controls.Add(Me.txtLB001420)
        Me.GroupControl64.Controls.Add(Me.txtLB001419)
        Me.GroupControl64.Controls.Add(Me.txtLB001418)
        Me.GroupControl64.Controls.Add(Me.txtLB001417)
        Me.GroupControl64.Controls.Add(Me.Label772)
        Me.GroupControl64.Controls.Add(Me.txtLB001416)
        Me.GroupControl64.Controls.Add(Me.txtLB001415)
        Me.GroupControl64.Controls.Add(Me.txtLB001414)
        Me.GroupControl64.Controls.Add(Me.txtLB001413)
        Me.GroupControl64.Controls.Add(Me.txtLB001412)
        Me.GroupControl64.Controls.Add(Me.txtLB001411)
        Me.GroupControl64.Controls.Add(Me.txtLB001410)
        Me.GroupControl64.Controls.Add(Me.txtLB001409)
        Me.GroupControl64.Controls.Add(Me.txtLB001408)
        Me.GroupControl64.Controls.Add(Me.txtLB001407)
        Me.GroupControl64.Controls.Add(Me.txtLB001406)
        Me.GroupControl64.Controls.Add(Me.cmbLB001404)
        Me.GroupControl64.Controls.Add(Me.chkLB001403)
        Me.GroupControl64.Controls.Add(Me.txtLB001401)
        Me.GroupControl64.Controls.Add(Me.Label782)
        Me.GroupControl64.Controls.Add(Me.txtLB001405)
        Me.GroupControl64.Controls.Add(Me.Label807)
        Me.GroupControl64.Controls.Add(Me.chkLB001402)
        Me.GroupControl64.Controls.Add(Me.Label810)
        Me.GroupControl64.Controls.Add(Me.Label811)
        Me.GroupControl64.Controls.Add(Me.Label824)
        Me.GroupControl64.Controls.Add(Me.Label825)
        Me.GroupControl64.Controls.Add(Me.Label826)
        Me.GroupControl64.Controls.Add(Me.Label830)
        Me.GroupControl64.Controls.Add(Me.Label831)
        Me.GroupControl64.Controls.Add(Me.Label832)
        Me.GroupControl64.Controls.Add(Me.Label833)
        Me.GroupControl64.Controls.Add(Me.Label834)
        Me.GroupControl64.Controls.Add(Me.Label835)
        Me.GroupControl64.Controls.Add(Me.Label836)
        Me.GroupControl64.Controls.Add(Me.Label837)
        Me.GroupControl64.Controls.Add(Me.Label838)
        Me.GroupControl64.Controls.Add(Me.Label839)
        Me.GroupControl64.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.GroupControl64.Location = New System.Drawing.Point(3, 190)
        Me.GroupControl64.Name = "GroupControl64"
        Me.GroupControl64.Size = New System.Drawing.Size(878, 185)
        Me.GroupControl64.TabIndex = 15
        '
        'chkLB001421
        '
        Me.chkLB001421.Location = New System.Drawing.Point(580, 162)
        Me.chkLB001421.Name = "chkLB001421"
        Me.chkLB001421.Properties.Caption = "421 - Locatore non proprietario"
        Me.chkLB001421.Size = New System.Drawing.Size(240, 20)
        Me.chkLB001421.TabIndex = 67
        '
        'txtLB001420
        '
        Me.txtLB001420.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtLB001420.Location = New System.Drawing.Point(414, 162)
        Me.txtLB001420.Name = "txtLB001420"
        Me.txtLB001420.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001420.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtLB001420.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtLB001420.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtLB001420.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtLB001420.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtLB001420.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtLB001420.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtLB001420.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtLB001420.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtLB001420.Properties.MaxLength = 11
        Me.txtLB001420.Properties.NullText = "0"
        Me.txtLB001420.Properties.NullValuePrompt = "0"
        Me.txtLB001420.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001420.Size = New System.Drawing.Size(140, 20)
        Me.txtLB001420.TabIndex = 66
        '
        'txtLB001419
        '
        Me.txtLB001419.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtLB001419.Location = New System.Drawing.Point(143, 162)
        Me.txtLB001419.Name = "txtLB001419"
        Me.txtLB001419.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001419.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtLB001419.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtLB001419.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtLB001419.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtLB001419.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtLB001419.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtLB001419.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtLB001419.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtLB001419.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtLB001419.Properties.MaxLength = 11
        Me.txtLB001419.Properties.NullText = "0"
        Me.txtLB001419.Properties.NullValuePrompt = "0"
        Me.txtLB001419.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001419.Size = New System.Drawing.Size(140, 20)
        Me.txtLB001419.TabIndex = 65
        '
        'txtLB001418
        '
        Me.txtLB001418.Location = New System.Drawing.Point(406, 136)
        Me.txtLB001418.Name = "txtLB001418"
        Me.txtLB001418.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001418.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001418.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001418.Properties.MaxLength = 4
        Me.txtLB001418.Size = New System.Drawing.Size(40, 20)
        Me.txtLB001418.TabIndex = 64
        '
        'txtLB001417
        '
        Me.txtLB001417.Location = New System.Drawing.Point(324, 136)
        Me.txtLB001417.Name = "txtLB001417"
        Me.txtLB001417.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001417.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001417.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001417.Properties.MaxLength = 4
        Me.txtLB001417.Size = New System.Drawing.Size(40, 20)
        Me.txtLB001417.TabIndex = 63
        '
        'Label772
        '
        Me.Label772.AutoSize = True
        Me.Label772.Location = New System.Drawing.Point(310, 139)
        Me.Label772.Name = "Label772"
        Me.Label772.Size = New System.Drawing.Size(11, 13)
        Me.Label772.TabIndex = 62
        Me.Label772.Text = "/"
        '
        'txtLB001416
        '
        Me.txtLB001416.Location = New System.Drawing.Point(256, 136)
        Me.txtLB001416.Name = "txtLB001416"
        Me.txtLB001416.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001416.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001416.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001416.Properties.MaxLength = 5
        Me.txtLB001416.Size = New System.Drawing.Size(50, 20)
        Me.txtLB001416.TabIndex = 61
        '
        'txtLB001415
        '
        Me.txtLB001415.Location = New System.Drawing.Point(165, 136)
        Me.txtLB001415.Name = "txtLB001415"
        Me.txtLB001415.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001415.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001415.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001415.Properties.MaxLength = 4
        Me.txtLB001415.Size = New System.Drawing.Size(40, 20)
        Me.txtLB001415.TabIndex = 60
        '
        'txtLB001414
        '
        Me.txtLB001414.Location = New System.Drawing.Point(63, 136)
        Me.txtLB001414.Name = "txtLB001414"
        Me.txtLB001414.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001414.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001414.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001414.Properties.MaxLength = 3
        Me.txtLB001414.Size = New System.Drawing.Size(30, 20)
        Me.txtLB001414.TabIndex = 59
        '
        'txtLB001413
        '
        Me.txtLB001413.Location = New System.Drawing.Point(733, 97)
        Me.txtLB001413.Name = "txtLB001413"
        Me.txtLB001413.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001413.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001413.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001413.Properties.MaxLength = 16
        Me.txtLB001413.Size = New System.Drawing.Size(60, 20)
        Me.txtLB001413.TabIndex = 58
        '
        'txtLB001412
        '
        Me.txtLB001412.Location = New System.Drawing.Point(656, 97)
        Me.txtLB001412.Name = "txtLB001412"
        Me.txtLB001412.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001412.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001412.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001412.Properties.MaxLength = 16
        Me.txtLB001412.Size = New System.Drawing.Size(60, 20)
        Me.txtLB001412.TabIndex = 57
        '
        'txtLB001411
        '
        Me.txtLB001411.Location = New System.Drawing.Point(587, 97)
        Me.txtLB001411.Name = "txtLB001411"
        Me.txtLB001411.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001411.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001411.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001411.Properties.MaxLength = 16
        Me.txtLB001411.Size = New System.Drawing.Size(60, 20)
        Me.txtLB001411.TabIndex = 56
        '
        'txtLB001410
        '
        Me.txtLB001410.Location = New System.Drawing.Point(181, 97)
        Me.txtLB001410.Name = "txtLB001410"
        Me.txtLB001410.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001410.Properties.MaxLength = 16
        Me.txtLB001410.Size = New System.Drawing.Size(393, 20)
        Me.txtLB001410.TabIndex = 55
        '
        'txtLB001409
        '
        Me.txtLB001409.Location = New System.Drawing.Point(7, 97)
        Me.txtLB001409.Name = "txtLB001409"
        Me.txtLB001409.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001409.Properties.MaxLength = 16
        Me.txtLB001409.Size = New System.Drawing.Size(152, 20)
        Me.txtLB001409.TabIndex = 54
        '
        'txtLB001408
        '
        Me.txtLB001408.Location = New System.Drawing.Point(765, 59)
        Me.txtLB001408.Name = "txtLB001408"
        Me.txtLB001408.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001408.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001408.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001408.Properties.MaxLength = 4
        Me.txtLB001408.Size = New System.Drawing.Size(55, 20)
        Me.txtLB001408.TabIndex = 53
        '
        'txtLB001407
        '
        Me.txtLB001407.Location = New System.Drawing.Point(607, 58)
        Me.txtLB001407.Name = "txtLB001407"
        Me.txtLB001407.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001407.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001407.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001407.Properties.MaxLength = 2
        Me.txtLB001407.Size = New System.Drawing.Size(35, 20)
        Me.txtLB001407.TabIndex = 52
        '
        'txtLB001406
        '
        Me.txtLB001406.Location = New System.Drawing.Point(85, 59)
        Me.txtLB001406.Name = "txtLB001406"
        Me.txtLB001406.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001406.Properties.MaxLength = 16
        Me.txtLB001406.Size = New System.Drawing.Size(400, 20)
        Me.txtLB001406.TabIndex = 51
        '
        'cmbLB001404
        '
        Me.cmbLB001404.Location = New System.Drawing.Point(601, 32)
        Me.cmbLB001404.Name = "cmbLB001404"
        Me.cmbLB001404.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLB001404.Size = New System.Drawing.Size(67, 20)
        Me.cmbLB001404.TabIndex = 25
        '
        'chkLB001403
        '
        Me.chkLB001403.Location = New System.Drawing.Point(357, 32)
        Me.chkLB001403.Name = "chkLB001403"
        Me.chkLB001403.Properties.Caption = "403 - Unità immobiliare parziale"
        Me.chkLB001403.Size = New System.Drawing.Size(175, 20)
        Me.chkLB001403.TabIndex = 50
        '
        'txtLB001401
        '
        Me.txtLB001401.EditValue = "0"
        Me.txtLB001401.Location = New System.Drawing.Point(145, 32)
        Me.txtLB001401.Name = "txtLB001401"
        Me.txtLB001401.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001401.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001401.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001401.Properties.MaxLength = 99
        Me.txtLB001401.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001401.Size = New System.Drawing.Size(38, 20)
        Me.txtLB001401.TabIndex = 49
        '
        'Label782
        '
        Me.Label782.AutoSize = True
        Me.Label782.Location = New System.Drawing.Point(385, 120)
        Me.Label782.Name = "Label782"
        Me.Label782.Size = New System.Drawing.Size(87, 13)
        Me.Label782.TabIndex = 48
        Me.Label782.Text = "418 - Subalterno"
        '
        'txtLB001405
        '
        Me.txtLB001405.EditValue = "0"
        Me.txtLB001405.Location = New System.Drawing.Point(839, 32)
        Me.txtLB001405.Name = "txtLB001405"
        Me.txtLB001405.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001405.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001405.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001405.Properties.MaxLength = 6
        Me.txtLB001405.Properties.NullText = "0"
        Me.txtLB001405.Properties.NullValuePrompt = "0"
        Me.txtLB001405.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001405.Size = New System.Drawing.Size(32, 20)
        Me.txtLB001405.TabIndex = 23
        '
        'Label807
        '
        Me.Label807.AutoSize = True
        Me.Label807.Location = New System.Drawing.Point(258, 120)
        Me.Label807.Name = "Label807"
        Me.Label807.Size = New System.Drawing.Size(106, 13)
        Me.Label807.TabIndex = 47
        Me.Label807.Text = "416 - Particella - 417"
        '
        'chkLB001402
        '
        Me.chkLB001402.Location = New System.Drawing.Point(189, 32)
        Me.chkLB001402.Name = "chkLB001402"
        Me.chkLB001402.Properties.Caption = "402 - Unità immobiliare intera"
        Me.chkLB001402.Size = New System.Drawing.Size(162, 20)
        Me.chkLB001402.TabIndex = 24
        '
        'Label810
        '
        Me.Label810.AutoSize = True
        Me.Label810.Location = New System.Drawing.Point(162, 120)
        Me.Label810.Name = "Label810"
        Me.Label810.Size = New System.Drawing.Size(63, 13)
        Me.Label810.TabIndex = 46
        Me.Label810.Text = "415 - Foglio"
        '
        'Label811
        '
        Me.Label811.AutoSize = True
        Me.Label811.Location = New System.Drawing.Point(10, 120)
        Me.Label811.Name = "Label811"
        Me.Label811.Size = New System.Drawing.Size(147, 13)
        Me.Label811.TabIndex = 44
        Me.Label811.Text = "414 - Sez. Urb./Comune Cat."
        '
        'Label824
        '
        Me.Label824.AutoSize = True
        Me.Label824.Location = New System.Drawing.Point(538, 35)
        Me.Label824.Name = "Label824"
        Me.Label824.Size = New System.Drawing.Size(57, 13)
        Me.Label824.TabIndex = 33
        Me.Label824.Text = "404- Anno"
        '
        'Label825
        '
        Me.Label825.AutoSize = True
        Me.Label825.BackColor = System.Drawing.Color.Transparent
        Me.Label825.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label825.Location = New System.Drawing.Point(301, 166)
        Me.Label825.Name = "Label825"
        Me.Label825.Size = New System.Drawing.Size(113, 13)
        Me.Label825.TabIndex = 45
        Me.Label825.Text = "420 - Ritenuta operata"
        '
        'Label826
        '
        Me.Label826.AutoSize = True
        Me.Label826.BackColor = System.Drawing.Color.Transparent
        Me.Label826.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label826.Location = New System.Drawing.Point(14, 165)
        Me.Label826.Name = "Label826"
        Me.Label826.Size = New System.Drawing.Size(129, 13)
        Me.Label826.TabIndex = 43
        Me.Label826.Text = "419 - Importo corrispettivo"
        Me.Label826.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label830
        '
        Me.Label830.AutoSize = True
        Me.Label830.Location = New System.Drawing.Point(730, 81)
        Me.Label830.Name = "Label830"
        Me.Label830.Size = New System.Drawing.Size(71, 13)
        Me.Label830.TabIndex = 42
        Me.Label830.Text = "413 - Interno"
        '
        'Label831
        '
        Me.Label831.AutoSize = True
        Me.Label831.Location = New System.Drawing.Point(660, 81)
        Me.Label831.Name = "Label831"
        Me.Label831.Size = New System.Drawing.Size(60, 13)
        Me.Label831.TabIndex = 41
        Me.Label831.Text = "412 - Scala"
        '
        'Label832
        '
        Me.Label832.AutoSize = True
        Me.Label832.Location = New System.Drawing.Point(584, 81)
        Me.Label832.Name = "Label832"
        Me.Label832.Size = New System.Drawing.Size(75, 13)
        Me.Label832.TabIndex = 40
        Me.Label832.Text = "411 - N. civico"
        '
        'Label833
        '
        Me.Label833.AutoSize = True
        Me.Label833.Location = New System.Drawing.Point(178, 81)
        Me.Label833.Name = "Label833"
        Me.Label833.Size = New System.Drawing.Size(75, 13)
        Me.Label833.TabIndex = 39
        Me.Label833.Text = "410 - Indirizzo"
        '
        'Label834
        '
        Me.Label834.AutoSize = True
        Me.Label834.Location = New System.Drawing.Point(5, 81)
        Me.Label834.Name = "Label834"
        Me.Label834.Size = New System.Drawing.Size(166, 13)
        Me.Label834.TabIndex = 38
        Me.Label834.Text = "409 - Tipologia (via, piazza, ecc.)"
        '
        'Label835
        '
        Me.Label835.AutoSize = True
        Me.Label835.Location = New System.Drawing.Point(650, 62)
        Me.Label835.Name = "Label835"
        Me.Label835.Size = New System.Drawing.Size(109, 13)
        Me.Label835.TabIndex = 37
        Me.Label835.Text = "408 - Codice Comune"
        '
        'Label836
        '
        Me.Label836.AutoSize = True
        Me.Label836.Location = New System.Drawing.Point(491, 62)
        Me.Label836.Name = "Label836"
        Me.Label836.Size = New System.Drawing.Size(110, 13)
        Me.Label836.TabIndex = 36
        Me.Label836.Text = "407 - Provincia (sigla)"
        '
        'Label837
        '
        Me.Label837.AutoSize = True
        Me.Label837.Location = New System.Drawing.Point(5, 62)
        Me.Label837.Name = "Label837"
        Me.Label837.Size = New System.Drawing.Size(74, 13)
        Me.Label837.TabIndex = 34
        Me.Label837.Text = "406 - Comune"
        '
        'Label838
        '
        Me.Label838.BackColor = System.Drawing.Color.Transparent
        Me.Label838.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label838.Location = New System.Drawing.Point(674, 37)
        Me.Label838.Name = "Label838"
        Me.Label838.Size = New System.Drawing.Size(159, 12)
        Me.Label838.TabIndex = 35
        Me.Label838.Text = "405 - Durata del contratto anno rif."
        Me.Label838.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label839
        '
        Me.Label839.AutoSize = True
        Me.Label839.BackColor = System.Drawing.Color.Transparent
        Me.Label839.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label839.Location = New System.Drawing.Point(5, 35)
        Me.Label839.Name = "Label839"
        Me.Label839.Size = New System.Drawing.Size(134, 13)
        Me.Label839.TabIndex = 32
        Me.Label839.Text = "401 - N. contratti locazione"
        Me.Label839.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl63
        '
        Me.GroupControl63.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl63.Controls.Add(Me.chkLB001321)
        Me.GroupControl63.Controls.Add(Me.txtLB001320)
        Me.GroupControl63.Controls.Add(Me.txtLB001319)
        Me.GroupControl63.Controls.Add(Me.txtLB001318)
        Me.GroupControl63.Controls.Add(Me.txtLB001317)
        Me.GroupControl63.Controls.Add(Me.Label747)
        Me.GroupControl63.Controls.Add(Me.txtLB001316)
        Me.GroupControl63.Controls.Add(Me.txtLB001315)
        Me.GroupControl63.Controls.Add(Me.txtLB001314)
        Me.GroupControl63.Controls.Add(Me.txtLB001313)
        Me.GroupControl63.Controls.Add(Me.txtLB001312)
        Me.GroupControl63.Controls.Add(Me.txtLB001311)
        Me.GroupControl63.Controls.Add(Me.txtLB001310)
        Me.GroupControl63.Controls.Add(Me.txtLB001309)
        Me.GroupControl63.Controls.Add(Me.txtLB001308)
        Me.GroupControl63.Controls.Add(Me.txtLB001307)
        Me.GroupControl63.Controls.Add(Me.txtLB001306)
        Me.GroupControl63.Controls.Add(Me.cmbLB001304)
        Me.GroupControl63.Controls.Add(Me.chkLB001303)
        Me.GroupControl63.Controls.Add(Me.txtLB001301)
        Me.GroupControl63.Controls.Add(Me.Label748)
        Me.GroupControl63.Controls.Add(Me.txtLB001305)
        Me.GroupControl63.Controls.Add(Me.Label749)
        Me.GroupControl63.Controls.Add(Me.chkLB001302)
        Me.GroupControl63.Controls.Add(Me.Label750)
        Me.GroupControl63.Controls.Add(Me.Label751)
        Me.GroupControl63.Controls.Add(Me.Label752)
        Me.GroupControl63.Controls.Add(Me.Label753)
        Me.GroupControl63.Controls.Add(Me.Label754)
        Me.GroupControl63.Controls.Add(Me.Label755)
        Me.GroupControl63.Controls.Add(Me.Label756)
        Me.GroupControl63.Controls.Add(Me.Label757)
        Me.GroupControl63.Controls.Add(Me.Label758)
        Me.GroupControl63.Controls.Add(Me.Label759)
        Me.GroupControl63.Controls.Add(Me.Label760)
        Me.GroupControl63.Controls.Add(Me.Label761)
        Me.GroupControl63.Controls.Add(Me.Label762)
        Me.GroupControl63.Controls.Add(Me.Label770)
        Me.GroupControl63.Controls.Add(Me.Label771)
        Me.GroupControl63.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.GroupControl63.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl63.Name = "GroupControl63"
        Me.GroupControl63.Size = New System.Drawing.Size(878, 185)
        Me.GroupControl63.TabIndex = 14
        '
        'chkLB001321
        '
        Me.chkLB001321.Location = New System.Drawing.Point(580, 162)
        Me.chkLB001321.Name = "chkLB001321"
        Me.chkLB001321.Properties.Caption = "321 - Locatore non proprietario"
        Me.chkLB001321.Size = New System.Drawing.Size(240, 20)
        Me.chkLB001321.TabIndex = 67
        '
        'txtLB001320
        '
        Me.txtLB001320.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtLB001320.Location = New System.Drawing.Point(414, 162)
        Me.txtLB001320.Name = "txtLB001320"
        Me.txtLB001320.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001320.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtLB001320.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtLB001320.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtLB001320.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtLB001320.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtLB001320.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtLB001320.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtLB001320.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtLB001320.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtLB001320.Properties.MaxLength = 11
        Me.txtLB001320.Properties.NullText = "0"
        Me.txtLB001320.Properties.NullValuePrompt = "0"
        Me.txtLB001320.Properties.UseMaskAsDisplayFormat = True
    End Sub

End Class
