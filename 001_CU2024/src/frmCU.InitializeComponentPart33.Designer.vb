Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart33()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        Me.Label590.Location = New System.Drawing.Point(359, 23)
        Me.Label590.Name = "Label590"
        Me.Label590.Size = New System.Drawing.Size(182, 17)
        Me.Label590.TabIndex = 7
        Me.Label590.Text = "876 - Ammontare erogato nel 2023"
        Me.Label590.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label591.BackColor = System.Drawing.Color.Transparent
        Me.Label591.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label591.Location = New System.Drawing.Point(547, 23)
        Me.Label591.Name = "Label591"
        Me.Label591.Size = New System.Drawing.Size(68, 17)
        Me.Label591.TabIndex = 8
        Me.Label591.Text = "877 - Titolo"
        Me.Label591.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label587.BackColor = System.Drawing.Color.Transparent
        Me.Label587.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label587.Location = New System.Drawing.Point(241, 46)
        Me.Label587.Name = "Label587"
        Me.Label587.Size = New System.Drawing.Size(41, 14)
        Me.Label587.TabIndex = 5
        Me.Label587.Text = "mesi"
        Me.Label587.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label588.BackColor = System.Drawing.Color.Transparent
        Me.Label588.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label588.Location = New System.Drawing.Point(155, 45)
        Me.Label588.Name = "Label588"
        Me.Label588.Size = New System.Drawing.Size(41, 14)
        Me.Label588.TabIndex = 3
        Me.Label588.Text = "anni"
        Me.Label588.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label589.BackColor = System.Drawing.Color.Transparent
        Me.Label589.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label589.Location = New System.Drawing.Point(122, 23)
        Me.Label589.Name = "Label589"
        Me.Label589.Size = New System.Drawing.Size(231, 17)
        Me.Label589.TabIndex = 1
        Me.Label589.Text = "875 - Periodo di contribuzione al 31/12/2000"
        Me.Label589.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label562.BackColor = System.Drawing.Color.Transparent
        Me.Label562.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label562.Location = New System.Drawing.Point(8, 23)
        Me.Label562.Name = "Label562"
        Me.Label562.Size = New System.Drawing.Size(103, 17)
        Me.Label562.TabIndex = 0
        Me.Label562.Text = "874 - Natura iscritto"
        Me.Label562.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl31
        '
        Me.GroupControl31.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl31.Controls.Add(Me.txtDF001888)
        Me.GroupControl31.Controls.Add(Me.txtDF001887)
        Me.GroupControl31.Controls.Add(Me.txtDF001886)
        Me.GroupControl31.Controls.Add(Me.txtDF001885)
        Me.GroupControl31.Controls.Add(Me.txtDF001884)
        Me.GroupControl31.Controls.Add(Me.txtDF001B83)
        Me.GroupControl31.Controls.Add(Me.txtDF001A83)
        Me.GroupControl31.Controls.Add(Me.chkDF001889)
        Me.GroupControl31.Controls.Add(Me.Label597)
        Me.GroupControl31.Controls.Add(Me.Label598)
        Me.GroupControl31.Controls.Add(Me.Label604)
        Me.GroupControl31.Controls.Add(Me.Label603)
        Me.GroupControl31.Controls.Add(Me.Label602)
        Me.GroupControl31.Controls.Add(Me.Label601)
        Me.GroupControl31.Controls.Add(Me.Label600)
        Me.GroupControl31.Controls.Add(Me.Label599)
        Me.GroupControl31.Location = New System.Drawing.Point(3, 110)
        Me.GroupControl31.Name = "GroupControl31"
        Me.GroupControl31.Size = New System.Drawing.Size(877, 92)
        Me.GroupControl31.TabIndex = 7
        Me.GroupControl31.Text = "PRESTAZIONI IN FORMA DI CAPITALE MATURATE DAL 1/1/2001 AL 31/12/2006 EROGATE DA F" &
    "ORME PENSIONISTICHE"
        '
        'txtDF001888
        '
        Me.txtDF001888.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001888.Location = New System.Drawing.Point(580, 65)
        Me.txtDF001888.Name = "txtDF001888"
        Me.txtDF001888.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001888.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001888.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001888.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001888.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001888.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001888.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001888.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001888.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDF001888.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001888.Properties.MaxLength = 11
        Me.txtDF001888.Properties.NullText = "0"
        Me.txtDF001888.Properties.NullValuePrompt = "0"
        Me.txtDF001888.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001888.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001888.TabIndex = 14
        '
        'txtDF001887
        '
        Me.txtDF001887.Location = New System.Drawing.Point(510, 67)
        Me.txtDF001887.Name = "txtDF001887"
        Me.txtDF001887.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001887.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001887.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001887.Properties.MaxLength = 4
        Me.txtDF001887.Size = New System.Drawing.Size(40, 20)
        Me.txtDF001887.TabIndex = 12
        '
        'txtDF001886
        '
        Me.txtDF001886.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001886.Location = New System.Drawing.Point(378, 67)
        Me.txtDF001886.Name = "txtDF001886"
        Me.txtDF001886.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001886.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001886.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001886.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001886.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001886.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001886.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001886.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001886.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDF001886.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001886.Properties.MaxLength = 11
        Me.txtDF001886.Properties.NullText = "0"
        Me.txtDF001886.Properties.NullValuePrompt = "0"
        Me.txtDF001886.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001886.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001886.TabIndex = 10
        '
        'txtDF001885
        '
        Me.txtDF001885.Location = New System.Drawing.Point(320, 67)
        Me.txtDF001885.Name = "txtDF001885"
        Me.txtDF001885.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001885.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001885.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001885.Properties.MaxLength = 1
        Me.txtDF001885.Size = New System.Drawing.Size(30, 20)
        Me.txtDF001885.TabIndex = 8
        '
        'txtDF001884
        '
        Me.txtDF001884.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001884.Location = New System.Drawing.Point(189, 65)
        Me.txtDF001884.Name = "txtDF001884"
        Me.txtDF001884.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001884.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001884.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001884.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001884.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001884.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001884.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001884.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001884.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDF001884.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001884.Properties.MaxLength = 11
        Me.txtDF001884.Properties.NullText = "0"
        Me.txtDF001884.Properties.NullValuePrompt = "0"
        Me.txtDF001884.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001884.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001884.TabIndex = 6
        '
        'txtDF001B83
        '
        Me.txtDF001B83.EditValue = "0"
        Me.txtDF001B83.Location = New System.Drawing.Point(80, 67)
        Me.txtDF001B83.Name = "txtDF001B83"
        Me.txtDF001B83.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001B83.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001B83.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001B83.Properties.MaxLength = 99
        Me.txtDF001B83.Properties.NullText = "0"
        Me.txtDF001B83.Properties.NullValuePrompt = "0"
        Me.txtDF001B83.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001B83.Size = New System.Drawing.Size(38, 20)
        Me.txtDF001B83.TabIndex = 4
        '
        'txtDF001A83
        '
        Me.txtDF001A83.EditValue = "0"
        Me.txtDF001A83.Location = New System.Drawing.Point(36, 67)
        Me.txtDF001A83.Name = "txtDF001A83"
        Me.txtDF001A83.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001A83.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001A83.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001A83.Properties.MaxLength = 99
        Me.txtDF001A83.Properties.NullText = "0"
        Me.txtDF001A83.Properties.NullValuePrompt = "0"
        Me.txtDF001A83.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001A83.Size = New System.Drawing.Size(38, 20)
        Me.txtDF001A83.TabIndex = 2
        '
        'chkDF001889
        '
        Me.chkDF001889.Location = New System.Drawing.Point(690, 65)
        Me.chkDF001889.Name = "chkDF001889"
        Me.chkDF001889.Properties.Caption = "889 - Vecchi iscritti a vecchi fondi"
        Me.chkDF001889.Size = New System.Drawing.Size(184, 20)
        Me.chkDF001889.TabIndex = 15
        '
        'Label597
        '
        Me.Label597.BackColor = System.Drawing.Color.Transparent
        Me.Label597.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label597.Location = New System.Drawing.Point(80, 50)
        Me.Label597.Name = "Label597"
        Me.Label597.Size = New System.Drawing.Size(41, 14)
        Me.Label597.TabIndex = 3
        Me.Label597.Text = "mesi"
        Me.Label597.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label598
        '
        Me.Label598.BackColor = System.Drawing.Color.Transparent
        Me.Label598.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label598.Location = New System.Drawing.Point(33, 50)
        Me.Label598.Name = "Label598"
        Me.Label598.Size = New System.Drawing.Size(41, 14)
        Me.Label598.TabIndex = 1
        Me.Label598.Text = "anni"
        Me.Label598.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label604
        '
        Me.Label604.BackColor = System.Drawing.Color.Transparent
        Me.Label604.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label604.Location = New System.Drawing.Point(577, 35)
        Me.Label604.Name = "Label604"
        Me.Label604.Size = New System.Drawing.Size(127, 27)
        Me.Label604.TabIndex = 13
        Me.Label604.Text = "888 - Redditi già assoggettati ad imposta"
        Me.Label604.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label603
        '
        Me.Label603.BackColor = System.Drawing.Color.Transparent
        Me.Label603.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label603.Location = New System.Drawing.Point(494, 34)
        Me.Label603.Name = "Label603"
        Me.Label603.Size = New System.Drawing.Size(73, 29)
        Me.Label603.TabIndex = 11
        Me.Label603.Text = "887 - Anno di ultima erog."
        Me.Label603.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label602
        '
        Me.Label602.BackColor = System.Drawing.Color.Transparent
        Me.Label602.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label602.Location = New System.Drawing.Point(360, 34)
        Me.Label602.Name = "Label602"
        Me.Label602.Size = New System.Drawing.Size(145, 27)
        Me.Label602.TabIndex = 9
        Me.Label602.Text = "886 - Erogato in anni precedenti"
        Me.Label602.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label601
        '
        Me.Label601.BackColor = System.Drawing.Color.Transparent
        Me.Label601.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label601.Location = New System.Drawing.Point(317, 34)
        Me.Label601.Name = "Label601"
        Me.Label601.Size = New System.Drawing.Size(37, 27)
        Me.Label601.TabIndex = 7
        Me.Label601.Text = "885 - Titolo"
        Me.Label601.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label600
        '
        Me.Label600.BackColor = System.Drawing.Color.Transparent
        Me.Label600.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label600.Location = New System.Drawing.Point(169, 35)
        Me.Label600.Name = "Label600"
        Me.Label600.Size = New System.Drawing.Size(145, 27)
        Me.Label600.TabIndex = 5
        Me.Label600.Text = "884 - Ammontare erogato nel 2023"
        Me.Label600.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label599
        '
        Me.Label599.BackColor = System.Drawing.Color.Transparent
        Me.Label599.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label599.Location = New System.Drawing.Point(7, 23)
        Me.Label599.Name = "Label599"
        Me.Label599.Size = New System.Drawing.Size(146, 27)
        Me.Label599.TabIndex = 0
        Me.Label599.Text = "883 - Periodo di contribuzione al 31/12/2001"
        Me.Label599.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG18
        '
        Me.UiTabPageG18.Controls.Add(Me.GroupControl32)
        Me.UiTabPageG18.Name = "UiTabPageG18"
        Me.UiTabPageG18.Size = New System.Drawing.Size(884, 521)
        Me.UiTabPageG18.Text = "NOTE pag.18"
        '
        'GroupControl32
        '
        Me.GroupControl32.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl32.Controls.Add(Me.cmdHelpAnnotazioni)
        Me.GroupControl32.Controls.Add(Me.txtDN001054)
        Me.GroupControl32.Controls.Add(Me.txtDN001053)
        Me.GroupControl32.Controls.Add(Me.txtDN001052)
        Me.GroupControl32.Controls.Add(Me.txtDN001051)
        Me.GroupControl32.Controls.Add(Me.txtDN001050)
        Me.GroupControl32.Controls.Add(Me.txtDN001049)
        Me.GroupControl32.Controls.Add(Me.txtDN001048)
        Me.GroupControl32.Controls.Add(Me.txtDN001047)
        Me.GroupControl32.Controls.Add(Me.txtDN001046)
        Me.GroupControl32.Controls.Add(Me.txtDN001045)
        Me.GroupControl32.Controls.Add(Me.txtDN001044)
        Me.GroupControl32.Controls.Add(Me.txtDN001043)
        Me.GroupControl32.Controls.Add(Me.txtDN001042)
        Me.GroupControl32.Controls.Add(Me.txtDN001041)
        Me.GroupControl32.Controls.Add(Me.txtDN001040)
        Me.GroupControl32.Controls.Add(Me.txtDN001039)
        Me.GroupControl32.Controls.Add(Me.txtDN001038)
        Me.GroupControl32.Controls.Add(Me.txtDN001037)
        Me.GroupControl32.Controls.Add(Me.txtDN001036)
        Me.GroupControl32.Controls.Add(Me.txtDN001035)
        Me.GroupControl32.Controls.Add(Me.txtDN001034)
        Me.GroupControl32.Controls.Add(Me.txtDN001033)
        Me.GroupControl32.Controls.Add(Me.txtDN001032)
        Me.GroupControl32.Controls.Add(Me.txtDN001031)
        Me.GroupControl32.Controls.Add(Me.txtDN001030)
        Me.GroupControl32.Controls.Add(Me.txtDN001029)
        Me.GroupControl32.Controls.Add(Me.txtDN001028)
        Me.GroupControl32.Controls.Add(Me.txtDN001027)
        Me.GroupControl32.Controls.Add(Me.txtDN001026)
        Me.GroupControl32.Controls.Add(Me.txtDN001025)
        Me.GroupControl32.Controls.Add(Me.txtDN001024)
        Me.GroupControl32.Controls.Add(Me.txtDN001023)
        Me.GroupControl32.Controls.Add(Me.txtDN001022)
        Me.GroupControl32.Controls.Add(Me.txtDN001021)
        Me.GroupControl32.Controls.Add(Me.txtDN001020)
        Me.GroupControl32.Controls.Add(Me.txtDN001019)
        Me.GroupControl32.Controls.Add(Me.txtDN001018)
        Me.GroupControl32.Controls.Add(Me.txtDN001017)
        Me.GroupControl32.Controls.Add(Me.txtDN001016)
        Me.GroupControl32.Controls.Add(Me.txtDN001015)
        Me.GroupControl32.Controls.Add(Me.txtDN001014)
        Me.GroupControl32.Controls.Add(Me.txtDN001013)
        Me.GroupControl32.Controls.Add(Me.txtDN001012)
        Me.GroupControl32.Controls.Add(Me.txtDN001011)
        Me.GroupControl32.Controls.Add(Me.txtDN001010)
        Me.GroupControl32.Controls.Add(Me.txtDN001009)
        Me.GroupControl32.Controls.Add(Me.txtDN001008)
        Me.GroupControl32.Controls.Add(Me.txtDN001007)
        Me.GroupControl32.Controls.Add(Me.txtDN001006)
        Me.GroupControl32.Controls.Add(Me.txtDN001005)
        Me.GroupControl32.Controls.Add(Me.txtDN001004)
        Me.GroupControl32.Controls.Add(Me.txtDN001003)
        Me.GroupControl32.Controls.Add(Me.txtDN001002)
        Me.GroupControl32.Controls.Add(Me.txtDN001001)
        Me.GroupControl32.Controls.Add(Me.Label64)
        Me.GroupControl32.Controls.Add(Me.Label805)
        Me.GroupControl32.Controls.Add(Me.Label804)
        Me.GroupControl32.Controls.Add(Me.Label803)
        Me.GroupControl32.Controls.Add(Me.Label802)
        Me.GroupControl32.Controls.Add(Me.Label801)
        Me.GroupControl32.Controls.Add(Me.Label800)
        Me.GroupControl32.Controls.Add(Me.Label799)
        Me.GroupControl32.Controls.Add(Me.Label677)
        Me.GroupControl32.Controls.Add(Me.Label676)
        Me.GroupControl32.Controls.Add(Me.Label675)
        Me.GroupControl32.Controls.Add(Me.Label637)
        Me.GroupControl32.Controls.Add(Me.Label634)
        Me.GroupControl32.Controls.Add(Me.Label635)
        Me.GroupControl32.Controls.Add(Me.Label636)
        Me.GroupControl32.Controls.Add(Me.Label191)
        Me.GroupControl32.Controls.Add(Me.Label192)
        Me.GroupControl32.Controls.Add(Me.Label193)
        Me.GroupControl32.Controls.Add(Me.Label194)
        Me.GroupControl32.Controls.Add(Me.Label195)
        Me.GroupControl32.Controls.Add(Me.Label196)
        Me.GroupControl32.Controls.Add(Me.Label197)
        Me.GroupControl32.Controls.Add(Me.Label198)
        Me.GroupControl32.Controls.Add(Me.Label199)
        Me.GroupControl32.Controls.Add(Me.Label200)
        Me.GroupControl32.Controls.Add(Me.Label201)
        Me.GroupControl32.Controls.Add(Me.Label202)
        Me.GroupControl32.Controls.Add(Me.Label203)
        Me.GroupControl32.Controls.Add(Me.Label204)
        Me.GroupControl32.Controls.Add(Me.Label205)
        Me.GroupControl32.Controls.Add(Me.Label206)
        Me.GroupControl32.Controls.Add(Me.Label207)
        Me.GroupControl32.Controls.Add(Me.Label208)
        Me.GroupControl32.Controls.Add(Me.Label451)
        Me.GroupControl32.Controls.Add(Me.Label633)
        Me.GroupControl32.Controls.Add(Me.Label190)
        Me.GroupControl32.Controls.Add(Me.Label189)
        Me.GroupControl32.Controls.Add(Me.Label183)
        Me.GroupControl32.Controls.Add(Me.Label184)
        Me.GroupControl32.Controls.Add(Me.Label185)
        Me.GroupControl32.Controls.Add(Me.Label186)
        Me.GroupControl32.Controls.Add(Me.Label187)
        Me.GroupControl32.Controls.Add(Me.Label188)
        Me.GroupControl32.Controls.Add(Me.Label177)
        Me.GroupControl32.Controls.Add(Me.Label178)
        Me.GroupControl32.Controls.Add(Me.Label179)
        Me.GroupControl32.Controls.Add(Me.Label180)
        Me.GroupControl32.Controls.Add(Me.Label181)
        Me.GroupControl32.Controls.Add(Me.Label182)
        Me.GroupControl32.Controls.Add(Me.Label174)
        Me.GroupControl32.Controls.Add(Me.Label175)
        Me.GroupControl32.Controls.Add(Me.Label176)
        Me.GroupControl32.Controls.Add(Me.Label173)
        Me.GroupControl32.Controls.Add(Me.Label172)
        Me.GroupControl32.Controls.Add(Me.Label171)
        Me.GroupControl32.Controls.Add(Me.GroupControl50)
        Me.GroupControl32.Location = New System.Drawing.Point(6, 6)
        Me.GroupControl32.Name = "GroupControl32"
        Me.GroupControl32.Size = New System.Drawing.Size(868, 508)
        Me.GroupControl32.TabIndex = 1
        Me.GroupControl32.Text = "Annotazioni - Codici"
        '
        'cmdHelpAnnotazioni
        '
        Me.cmdHelpAnnotazioni.ImageOptions.Image = CType(resources.GetObject("cmdHelpAnnotazioni.ImageOptions.Image"), System.Drawing.Image)
        Me.cmdHelpAnnotazioni.Location = New System.Drawing.Point(613, 123)
        Me.cmdHelpAnnotazioni.Name = "cmdHelpAnnotazioni"
        Me.cmdHelpAnnotazioni.Size = New System.Drawing.Size(254, 24)
        Me.cmdHelpAnnotazioni.TabIndex = 111
        Me.cmdHelpAnnotazioni.Text = "Consulta tabella C - Codifica Annotazioni"
        '
        'txtDN001054
        '
        Me.txtDN001054.Location = New System.Drawing.Point(567, 127)
        Me.txtDN001054.Name = "txtDN001054"
        Me.txtDN001054.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001054.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001054.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001054.Properties.MaxLength = 2
        Me.txtDN001054.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001054.TabIndex = 107
        '
        'txtDN001053
        '
        Me.txtDN001053.Location = New System.Drawing.Point(524, 127)
        Me.txtDN001053.Name = "txtDN001053"
        Me.txtDN001053.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001053.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001053.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001053.Properties.MaxLength = 2
        Me.txtDN001053.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001053.TabIndex = 105
        '
        'txtDN001052
        '
        Me.txtDN001052.Location = New System.Drawing.Point(478, 127)
        Me.txtDN001052.Name = "txtDN001052"
        Me.txtDN001052.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001052.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001052.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001052.Properties.MaxLength = 2
        Me.txtDN001052.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001052.TabIndex = 103
        '
        'txtDN001051
        '
        Me.txtDN001051.Location = New System.Drawing.Point(436, 127)
        Me.txtDN001051.Name = "txtDN001051"
        Me.txtDN001051.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001051.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001051.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001051.Properties.MaxLength = 2
        Me.txtDN001051.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001051.TabIndex = 101
        '
        'txtDN001050
        '
        Me.txtDN001050.Location = New System.Drawing.Point(393, 127)
        Me.txtDN001050.Name = "txtDN001050"
        Me.txtDN001050.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001050.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001050.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001050.Properties.MaxLength = 2
        Me.txtDN001050.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001050.TabIndex = 99
        '
        'txtDN001049
        '
        Me.txtDN001049.Location = New System.Drawing.Point(348, 127)
        Me.txtDN001049.Name = "txtDN001049"
        Me.txtDN001049.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001049.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001049.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001049.Properties.MaxLength = 2
        Me.txtDN001049.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001049.TabIndex = 97
        '
        'txtDN001048
        '
        Me.txtDN001048.Location = New System.Drawing.Point(306, 127)
        Me.txtDN001048.Name = "txtDN001048"
        Me.txtDN001048.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001048.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001048.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001048.Properties.MaxLength = 2
        Me.txtDN001048.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001048.TabIndex = 95
        '
        'txtDN001047
        '
        Me.txtDN001047.Location = New System.Drawing.Point(263, 127)
        Me.txtDN001047.Name = "txtDN001047"
        Me.txtDN001047.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001047.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001047.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001047.Properties.MaxLength = 2
        Me.txtDN001047.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001047.TabIndex = 93
        '
        'txtDN001046
        '
        Me.txtDN001046.Location = New System.Drawing.Point(220, 127)
        Me.txtDN001046.Name = "txtDN001046"
        Me.txtDN001046.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001046.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001046.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001046.Properties.MaxLength = 2
        Me.txtDN001046.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001046.TabIndex = 91
        '
        'txtDN001045
        '
        Me.txtDN001045.Location = New System.Drawing.Point(178, 127)
        Me.txtDN001045.Name = "txtDN001045"
        Me.txtDN001045.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001045.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001045.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001045.Properties.MaxLength = 2
        Me.txtDN001045.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001045.TabIndex = 89
        '
        'txtDN001044
        '
        Me.txtDN001044.Location = New System.Drawing.Point(135, 127)
        Me.txtDN001044.Name = "txtDN001044"
        Me.txtDN001044.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001044.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001044.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001044.Properties.MaxLength = 2
        Me.txtDN001044.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001044.TabIndex = 87
        '
        'txtDN001043
        '
        Me.txtDN001043.Location = New System.Drawing.Point(90, 127)
        Me.txtDN001043.Name = "txtDN001043"
        Me.txtDN001043.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001043.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001043.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001043.Properties.MaxLength = 2
        Me.txtDN001043.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001043.TabIndex = 85
        '
        'txtDN001042
        '
        Me.txtDN001042.Location = New System.Drawing.Point(48, 127)
        Me.txtDN001042.Name = "txtDN001042"
        Me.txtDN001042.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001042.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001042.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001042.Properties.MaxLength = 2
        Me.txtDN001042.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001042.TabIndex = 83
        '
        'txtDN001041
        '
        Me.txtDN001041.Location = New System.Drawing.Point(5, 127)
        Me.txtDN001041.Name = "txtDN001041"
        Me.txtDN001041.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001041.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001041.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001041.Properties.MaxLength = 2
        Me.txtDN001041.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001041.TabIndex = 81
        '
        'txtDN001040
        '
        Me.txtDN001040.Location = New System.Drawing.Point(824, 84)
        Me.txtDN001040.Name = "txtDN001040"
        Me.txtDN001040.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001040.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001040.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001040.Properties.MaxLength = 2
        Me.txtDN001040.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001040.TabIndex = 79
        '
        'txtDN001039
        '
        Me.txtDN001039.Location = New System.Drawing.Point(782, 84)
        Me.txtDN001039.Name = "txtDN001039"
        Me.txtDN001039.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001039.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001039.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001039.Properties.MaxLength = 2
        Me.txtDN001039.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001039.TabIndex = 77
        '
        'txtDN001038
        '
        Me.txtDN001038.Location = New System.Drawing.Point(739, 84)
        Me.txtDN001038.Name = "txtDN001038"
        Me.txtDN001038.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001038.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001038.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001038.Properties.MaxLength = 2
        Me.txtDN001038.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001038.TabIndex = 75
        '
        'txtDN001037
        '
        Me.txtDN001037.Location = New System.Drawing.Point(697, 84)
        Me.txtDN001037.Name = "txtDN001037"
        Me.txtDN001037.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001037.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001037.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001037.Properties.MaxLength = 2
        Me.txtDN001037.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001037.TabIndex = 73
        '
        'txtDN001036
        '
        Me.txtDN001036.Location = New System.Drawing.Point(654, 84)
        Me.txtDN001036.Name = "txtDN001036"
        Me.txtDN001036.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001036.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001036.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001036.Properties.MaxLength = 2
        Me.txtDN001036.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001036.TabIndex = 71
        '
        'txtDN001035
        '
        Me.txtDN001035.Location = New System.Drawing.Point(609, 84)
        Me.txtDN001035.Name = "txtDN001035"
        Me.txtDN001035.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001035.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001035.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001035.Properties.MaxLength = 2
        Me.txtDN001035.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001035.TabIndex = 69
        '
        'txtDN001034
        '
        Me.txtDN001034.Location = New System.Drawing.Point(567, 84)
        Me.txtDN001034.Name = "txtDN001034"
        Me.txtDN001034.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001034.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001034.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001034.Properties.MaxLength = 2
        Me.txtDN001034.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001034.TabIndex = 67
        '
        'txtDN001033
        '
        Me.txtDN001033.Location = New System.Drawing.Point(524, 84)
        Me.txtDN001033.Name = "txtDN001033"
        Me.txtDN001033.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001033.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001033.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001033.Properties.MaxLength = 2
        Me.txtDN001033.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001033.TabIndex = 65
        '
        'txtDN001032
        '
        Me.txtDN001032.Location = New System.Drawing.Point(478, 84)
        Me.txtDN001032.Name = "txtDN001032"
        Me.txtDN001032.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001032.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001032.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001032.Properties.MaxLength = 2
        Me.txtDN001032.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001032.TabIndex = 63
        '
        'txtDN001031
        '
        Me.txtDN001031.Location = New System.Drawing.Point(436, 84)
        Me.txtDN001031.Name = "txtDN001031"
        Me.txtDN001031.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001031.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001031.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001031.Properties.MaxLength = 2
        Me.txtDN001031.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001031.TabIndex = 61
        '
        'txtDN001030
        '
        Me.txtDN001030.Location = New System.Drawing.Point(393, 84)
        Me.txtDN001030.Name = "txtDN001030"
        Me.txtDN001030.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001030.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001030.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001030.Properties.MaxLength = 2
        Me.txtDN001030.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001030.TabIndex = 59
        '
        'txtDN001029
        '
        Me.txtDN001029.Location = New System.Drawing.Point(348, 84)
        Me.txtDN001029.Name = "txtDN001029"
        Me.txtDN001029.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001029.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001029.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001029.Properties.MaxLength = 2
        Me.txtDN001029.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001029.TabIndex = 57
        '
        'txtDN001028
        '
        Me.txtDN001028.Location = New System.Drawing.Point(306, 84)
        Me.txtDN001028.Name = "txtDN001028"
        Me.txtDN001028.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001028.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001028.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001028.Properties.MaxLength = 2
        Me.txtDN001028.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001028.TabIndex = 55
        '
        'txtDN001027
        '
        Me.txtDN001027.Location = New System.Drawing.Point(263, 84)
        Me.txtDN001027.Name = "txtDN001027"
        Me.txtDN001027.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001027.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001027.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001027.Properties.MaxLength = 2
        Me.txtDN001027.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001027.TabIndex = 53
        '
        'txtDN001026
        '
        Me.txtDN001026.Location = New System.Drawing.Point(220, 84)
        Me.txtDN001026.Name = "txtDN001026"
        Me.txtDN001026.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001026.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001026.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001026.Properties.MaxLength = 2
        Me.txtDN001026.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001026.TabIndex = 51
        '
        'txtDN001025
        '
        Me.txtDN001025.Location = New System.Drawing.Point(178, 84)
        Me.txtDN001025.Name = "txtDN001025"
        Me.txtDN001025.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001025.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001025.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001025.Properties.MaxLength = 2
        Me.txtDN001025.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001025.TabIndex = 49
        '
        'txtDN001024
        '
        Me.txtDN001024.Location = New System.Drawing.Point(135, 84)
        Me.txtDN001024.Name = "txtDN001024"
        Me.txtDN001024.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001024.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001024.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001024.Properties.MaxLength = 2
        Me.txtDN001024.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001024.TabIndex = 47
        '
        'txtDN001023
        '
        Me.txtDN001023.Location = New System.Drawing.Point(90, 84)
        Me.txtDN001023.Name = "txtDN001023"
        Me.txtDN001023.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001023.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001023.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001023.Properties.MaxLength = 2
        Me.txtDN001023.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001023.TabIndex = 45
        '
        'txtDN001022
        '
        Me.txtDN001022.Location = New System.Drawing.Point(48, 84)
        Me.txtDN001022.Name = "txtDN001022"
        Me.txtDN001022.Properties.Appearance.Options.UseTextOptions = True
    End Sub

End Class
