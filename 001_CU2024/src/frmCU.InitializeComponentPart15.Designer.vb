Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        txtDB001463.Properties.MaskSettings.Set("mask", "n")
        txtDB001463.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001463.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001463.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001463.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001463.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001463.Properties.MaxLength = 11
        txtDB001463.Properties.NullText = "0"
        txtDB001463.Properties.NullValuePrompt = "0"
        txtDB001463.Properties.UseMaskAsDisplayFormat = True
        txtDB001463.Size = New System.Drawing.Size(100, 20)
        txtDB001463.TabIndex = 17
        txtDB001459.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001459.Location = New System.Drawing.Point(516, 65)
        txtDB001459.Name = "txtDB001459"
        txtDB001459.Properties.Appearance.Options.UseTextOptions = True
        txtDB001459.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001459.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB001459.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001459.Properties.MaskSettings.Set("mask", "n")
        txtDB001459.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001459.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001459.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001459.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001459.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001459.Properties.MaxLength = 11
        txtDB001459.Properties.NullText = "0"
        txtDB001459.Properties.NullValuePrompt = "0"
        txtDB001459.Properties.UseMaskAsDisplayFormat = True
        txtDB001459.Size = New System.Drawing.Size(100, 20)
        txtDB001459.TabIndex = 10
        txtDB001457.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001457.Location = New System.Drawing.Point(279, 67)
        txtDB001457.Name = "txtDB001457"
        txtDB001457.Properties.Appearance.Options.UseTextOptions = True
        txtDB001457.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001457.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB001457.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001457.Properties.MaskSettings.Set("mask", "n")
        txtDB001457.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001457.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001457.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001457.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001457.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001457.Properties.MaxLength = 11
        txtDB001457.Properties.NullText = "0"
        txtDB001457.Properties.NullValuePrompt = "0"
        txtDB001457.Properties.UseMaskAsDisplayFormat = True
        txtDB001457.Size = New System.Drawing.Size(100, 20)
        txtDB001457.TabIndex = 6
        txtDB001456.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001456.Location = New System.Drawing.Point(141, 67)
        txtDB001456.Name = "txtDB001456"
        txtDB001456.Properties.Appearance.Options.UseTextOptions = True
        txtDB001456.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001456.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB001456.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001456.Properties.MaskSettings.Set("mask", "n")
        txtDB001456.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001456.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001456.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001456.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001456.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001456.Properties.MaxLength = 11
        txtDB001456.Properties.NullText = "0"
        txtDB001456.Properties.NullValuePrompt = "0"
        txtDB001456.Properties.UseMaskAsDisplayFormat = True
        txtDB001456.Size = New System.Drawing.Size(100, 20)
        txtDB001456.TabIndex = 4
        txtDB001455.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001455.Location = New System.Drawing.Point(22, 67)
        txtDB001455.Name = "txtDB001455"
        txtDB001455.Properties.Appearance.Options.UseTextOptions = True
        txtDB001455.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001455.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB001455.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001455.Properties.MaskSettings.Set("mask", "n")
        txtDB001455.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001455.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001455.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001455.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001455.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001455.Properties.MaxLength = 11
        txtDB001455.Properties.NullText = "0"
        txtDB001455.Properties.NullValuePrompt = "0"
        txtDB001455.Properties.UseMaskAsDisplayFormat = True
        txtDB001455.Size = New System.Drawing.Size(100, 20)
        txtDB001455.TabIndex = 2
        Label823.BackColor = System.Drawing.Color.Transparent
        Label823.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label823.Location = New System.Drawing.Point(573, 217)
        Label823.Name = "Label823"
        Label823.Size = New System.Drawing.Size(135, 28)
        Label823.TabIndex = 43
        Label823.Text = "478 - Indennità di disoccupazione NASPI"
        Label823.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label822.BackColor = System.Drawing.Color.Transparent
        Label822.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label822.Location = New System.Drawing.Point(152, 217)
        Label822.Name = "Label822"
        Label822.Size = New System.Drawing.Size(150, 28)
        Label822.TabIndex = 41
        Label822.Text = "475 - Erogazioni in nauta - " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "con figli fiscalmetne a carico"
        Label822.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label125.BackColor = System.Drawing.Color.Transparent
        Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label125.Location = New System.Drawing.Point(7, 214)
        Label125.Name = "Label125"
        Label125.Size = New System.Drawing.Size(152, 31)
        Label125.TabIndex = 39
        Label125.Text = "474 - Erogazioni in natura - " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Art.51, comma 3 del Tur"
        Label125.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label142.BackColor = System.Drawing.Color.Transparent
        Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label142.Location = New System.Drawing.Point(276, 36)
        Label142.Name = "Label142"
        Label142.Size = New System.Drawing.Size(111, 26)
        Label142.TabIndex = 5
        Label142.Text = "457 - Pensione orfani non campione d'Italia"
        Label142.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label334.BackColor = System.Drawing.Color.Transparent
        Label334.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label334.Location = New System.Drawing.Point(589, 107)
        Label334.Name = "Label334"
        Label334.Size = New System.Drawing.Size(100, 13)
        Label334.TabIndex = 27
        Label334.Text = "468 - ritenute"
        Label334.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label430.BackColor = System.Drawing.Color.Transparent
        Label430.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label430.Location = New System.Drawing.Point(184, 154)
        Label430.Name = "Label430"
        Label430.Size = New System.Drawing.Size(195, 34)
        Label430.TabIndex = 32
        Label430.Text = "470 - Irpef trattenuta dal sostituto successivamente alle op. di cong."
        Label430.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label429.BackColor = System.Drawing.Color.Transparent
        Label429.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label429.Location = New System.Drawing.Point(483, 107)
        Label429.Name = "Label429"
        Label429.Size = New System.Drawing.Size(100, 13)
        Label429.TabIndex = 25
        Label429.Text = "467 - eccedenza"
        Label429.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label428.BackColor = System.Drawing.Color.Transparent
        Label428.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label428.Location = New System.Drawing.Point(416, 107)
        Label428.Name = "Label428"
        Label428.Size = New System.Drawing.Size(64, 13)
        Label428.TabIndex = 23
        Label428.Text = "466 - anno"
        Label428.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label427.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label427.Location = New System.Drawing.Point(417, 92)
        Label427.Name = "Label427"
        Label427.Size = New System.Drawing.Size(272, 13)
        Label427.TabIndex = 22
        Label427.Text = "                    BONUS E STOCK OPTION                    "
        Label427.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label425.BackColor = System.Drawing.Color.Transparent
        Label425.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label425.Location = New System.Drawing.Point(280, 105)
        Label425.Name = "Label425"
        Label425.Size = New System.Drawing.Size(100, 13)
        Label425.TabIndex = 20
        Label425.Text = "465 - ammontare"
        Label425.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label426.BackColor = System.Drawing.Color.Transparent
        Label426.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label426.Location = New System.Drawing.Point(202, 105)
        Label426.Name = "Label426"
        Label426.Size = New System.Drawing.Size(85, 13)
        Label426.TabIndex = 18
        Label426.Text = "464 - codice"
        Label426.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label424.BackColor = System.Drawing.Color.Transparent
        Label424.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label424.Location = New System.Drawing.Point(83, 105)
        Label424.Name = "Label424"
        Label424.Size = New System.Drawing.Size(100, 13)
        Label424.TabIndex = 16
        Label424.Text = "463 - ammontare"
        Label424.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label143.BackColor = System.Drawing.Color.Transparent
        Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label143.Location = New System.Drawing.Point(5, 105)
        Label143.Name = "Label143"
        Label143.Size = New System.Drawing.Size(85, 13)
        Label143.TabIndex = 14
        Label143.Text = "462 - codice"
        Label143.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label423.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label423.Location = New System.Drawing.Point(-1, 92)
        Label423.Name = "Label423"
        Label423.Size = New System.Drawing.Size(412, 13)
        Label423.TabIndex = 13
        Label423.Text = "                                                 REDDITI ESENTI                                                 "
        Label423.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label422.BackColor = System.Drawing.Color.Transparent
        Label422.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label422.Location = New System.Drawing.Point(619, 36)
        Label422.Name = "Label422"
        Label422.Size = New System.Drawing.Size(89, 26)
        Label422.TabIndex = 11
        Label422.Text = "461 - Periodo di pensione"
        Label422.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label420.BackColor = System.Drawing.Color.Transparent
        Label420.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label420.Location = New System.Drawing.Point(516, 36)
        Label420.Name = "Label420"
        Label420.Size = New System.Drawing.Size(100, 26)
        Label420.TabIndex = 9
        Label420.Text = "459 - Altri redditi"
        Label420.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label419.BackColor = System.Drawing.Color.Transparent
        Label419.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label419.Location = New System.Drawing.Point(393, 36)
        Label419.Name = "Label419"
        Label419.Size = New System.Drawing.Size(117, 26)
        Label419.TabIndex = 7
        Label419.Text = "458 - Numero giorni marittimi"
        Label419.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label416.BackColor = System.Drawing.Color.Transparent
        Label416.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label416.Location = New System.Drawing.Point(138, 38)
        Label416.Name = "Label416"
        Label416.Size = New System.Drawing.Size(107, 26)
        Label416.TabIndex = 3
        Label416.Text = "456 - Con contratto a tempo determinato"
        Label416.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label417.BackColor = System.Drawing.Color.Transparent
        Label417.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label417.Location = New System.Drawing.Point(19, 38)
        Label417.Name = "Label417"
        Label417.Size = New System.Drawing.Size(107, 26)
        Label417.TabIndex = 1
        Label417.Text = "455 - Con contratto a tempo indeterminato"
        Label417.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label418.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label418.Location = New System.Drawing.Point(7, 23)
        Label418.Name = "Label418"
        Label418.Size = New System.Drawing.Size(244, 13)
        Label418.TabIndex = 0
        Label418.Text = "          REDDITO FRONTALIERI          "
        Label418.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label151.BackColor = System.Drawing.Color.Transparent
        Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label151.Location = New System.Drawing.Point(744, 159)
        Label151.Name = "Label151"
        Label151.Size = New System.Drawing.Size(65, 26)
        Label151.TabIndex = 37
        Label151.Text = "473 - Casi particolari"
        Label151.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label148.BackColor = System.Drawing.Color.Transparent
        Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label148.Location = New System.Drawing.Point(376, 154)
        Label148.Name = "Label148"
        Label148.Size = New System.Drawing.Size(150, 34)
        Label148.TabIndex = 34
        Label148.Text = "471 - Irpef da versare all’erario da parte del dipendente"
        Label148.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label149.BackColor = System.Drawing.Color.Transparent
        Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label149.Location = New System.Drawing.Point(5, 154)
        Label149.Name = "Label149"
        Label149.Size = New System.Drawing.Size(177, 34)
        Label149.TabIndex = 30
        Label149.Text = "469 - Irpef da trattenere dal sostituto successivamente alle op. di cong."
        Label149.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        GroupControl19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupControl19.Controls.Add(txtDB001495)
        GroupControl19.Controls.Add(txtDB001494)
        GroupControl19.Controls.Add(txtDB001493)
        GroupControl19.Controls.Add(txtDB001492)
        GroupControl19.Controls.Add(txtDB001B89)
        GroupControl19.Controls.Add(txtDB001A89)
        GroupControl19.Controls.Add(cmbDB001486)
        GroupControl19.Controls.Add(cmbDB001484)
        GroupControl19.Controls.Add(txtDB001501)
        GroupControl19.Controls.Add(txtDB001500)
        GroupControl19.Controls.Add(txtDB001499)
        GroupControl19.Controls.Add(txtDB001498)
        GroupControl19.Controls.Add(txtDB001497)
        GroupControl19.Controls.Add(txtDB001496)
        GroupControl19.Controls.Add(txtDB001491)
        GroupControl19.Controls.Add(txtDB001490)
        GroupControl19.Controls.Add(txtDB001488)
        GroupControl19.Controls.Add(txtDB001487)
        GroupControl19.Controls.Add(txtDB001485)
        GroupControl19.Controls.Add(txtDB001483)
        GroupControl19.Controls.Add(txtDB001482)
        GroupControl19.Controls.Add(txtDB001481)
        GroupControl19.Controls.Add(Label381)
        GroupControl19.Controls.Add(Label380)
        GroupControl19.Controls.Add(Label339)
        GroupControl19.Controls.Add(Label442)
        GroupControl19.Controls.Add(Label441)
        GroupControl19.Controls.Add(Label440)
        GroupControl19.Controls.Add(Label439)
        GroupControl19.Controls.Add(Label438)
        GroupControl19.Controls.Add(Label437)
        GroupControl19.Controls.Add(Label436)
        GroupControl19.Controls.Add(Label435)
        GroupControl19.Controls.Add(Label434)
        GroupControl19.Controls.Add(Label433)
        GroupControl19.Controls.Add(Label432)
        GroupControl19.Controls.Add(Label166)
        GroupControl19.Controls.Add(Label165)
        GroupControl19.Controls.Add(Label164)
        GroupControl19.Controls.Add(Label160)
        GroupControl19.Controls.Add(Label161)
        GroupControl19.Controls.Add(Label162)
        GroupControl19.Controls.Add(Label163)
        GroupControl19.Controls.Add(Label156)
        GroupControl19.Controls.Add(Label157)
        GroupControl19.Controls.Add(Label158)
        GroupControl19.Controls.Add(Label159)
        GroupControl19.Location = New System.Drawing.Point(5, 281)
        GroupControl19.Name = "GroupControl19"
        GroupControl19.Size = New System.Drawing.Size(869, 234)
        GroupControl19.TabIndex = 1
        GroupControl19.Text = "REDDITI ASSOGGETTATI A RITENUTA A TITOLO DI IMPOSTA"
        txtDB001495.Location = New System.Drawing.Point(627, 130)
        txtDB001495.Name = "txtDB001495"
        txtDB001495.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB001495.Properties.MaxLength = 16
        txtDB001495.Size = New System.Drawing.Size(160, 20)
        txtDB001495.TabIndex = 33
        txtDB001494.EditValue = ""
        txtDB001494.Location = New System.Drawing.Point(506, 130)
        txtDB001494.Name = "txtDB001494"
        txtDB001494.Properties.Appearance.Options.UseTextOptions = True
        txtDB001494.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtDB001494.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        txtDB001494.Properties.MaskSettings.Set("mask", "00/00/0000")
        txtDB001494.Properties.MaxLength = 10
        txtDB001494.Size = New System.Drawing.Size(92, 20)
        txtDB001494.TabIndex = 31
        txtDB001493.EditValue = ""
        txtDB001493.Location = New System.Drawing.Point(394, 130)
        txtDB001493.Name = "txtDB001493"
        txtDB001493.Properties.Appearance.Options.UseTextOptions = True
        txtDB001493.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtDB001493.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        txtDB001493.Properties.MaskSettings.Set("mask", "00/00/0000")
        txtDB001493.Properties.MaxLength = 10
        txtDB001493.Size = New System.Drawing.Size(92, 20)
        txtDB001493.TabIndex = 29
        txtDB001492.EditValue = "0"
        txtDB001492.Location = New System.Drawing.Point(286, 130)
        txtDB001492.Name = "txtDB001492"
        txtDB001492.Properties.Appearance.Options.UseTextOptions = True
        txtDB001492.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtDB001492.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB001492.Properties.MaxLength = 6
        txtDB001492.Properties.NullText = "0"
        txtDB001492.Properties.NullValuePrompt = "0"
        txtDB001492.Properties.UseMaskAsDisplayFormat = True
        txtDB001492.Size = New System.Drawing.Size(41, 20)
        txtDB001492.TabIndex = 27
        txtDB001B89.EditValue = "0"
        txtDB001B89.Location = New System.Drawing.Point(637, 91)
        txtDB001B89.Name = "txtDB001B89"
        txtDB001B89.Properties.Appearance.Options.UseTextOptions = True
        txtDB001B89.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtDB001B89.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB001B89.Properties.MaxLength = 3
        txtDB001B89.Properties.NullText = "0"
        txtDB001B89.Properties.NullValuePrompt = "0"
        txtDB001B89.Properties.UseMaskAsDisplayFormat = True
        txtDB001B89.Size = New System.Drawing.Size(41, 20)
        txtDB001B89.TabIndex = 21
        txtDB001A89.EditValue = "0"
        txtDB001A89.Location = New System.Drawing.Point(590, 92)
        txtDB001A89.Name = "txtDB001A89"
        txtDB001A89.Properties.Appearance.Options.UseTextOptions = True
        txtDB001A89.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtDB001A89.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB001A89.Properties.MaxLength = 3
        txtDB001A89.Properties.NullText = "0"
        txtDB001A89.Properties.NullValuePrompt = "0"
        txtDB001A89.Properties.UseMaskAsDisplayFormat = True
        txtDB001A89.Size = New System.Drawing.Size(41, 20)
        txtDB001A89.TabIndex = 19
        cmbDB001486.Location = New System.Drawing.Point(231, 92)
        cmbDB001486.Name = "cmbDB001486"
        cmbDB001486.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbDB001486.Size = New System.Drawing.Size(61, 20)
        cmbDB001486.TabIndex = 13
        cmbDB001484.Location = New System.Drawing.Point(13, 92)
        cmbDB001484.Name = "cmbDB001484"
        cmbDB001484.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbDB001484.Size = New System.Drawing.Size(61, 20)
        cmbDB001484.TabIndex = 9
        txtDB001501.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001501.Location = New System.Drawing.Point(702, 205)
        txtDB001501.Name = "txtDB001501"
        txtDB001501.Properties.Appearance.Options.UseTextOptions = True
        txtDB001501.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001501.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB001501.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001501.Properties.MaskSettings.Set("mask", "n")
        txtDB001501.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001501.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001501.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001501.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001501.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001501.Properties.MaxLength = 11
        txtDB001501.Properties.NullText = "0"
        txtDB001501.Properties.NullValuePrompt = "0"
        txtDB001501.Properties.UseMaskAsDisplayFormat = True
        txtDB001501.Size = New System.Drawing.Size(100, 20)
        txtDB001501.TabIndex = 46
        txtDB001500.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001500.Location = New System.Drawing.Point(562, 205)
        txtDB001500.Name = "txtDB001500"
        txtDB001500.Properties.Appearance.Options.UseTextOptions = True
        txtDB001500.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001500.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB001500.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001500.Properties.MaskSettings.Set("mask", "n")
        txtDB001500.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001500.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001500.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001500.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001500.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001500.Properties.MaxLength = 11
        txtDB001500.Properties.NullText = "0"
        txtDB001500.Properties.NullValuePrompt = "0"
        txtDB001500.Properties.UseMaskAsDisplayFormat = True
        txtDB001500.Size = New System.Drawing.Size(100, 20)
        txtDB001500.TabIndex = 44
        txtDB001499.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001499.Location = New System.Drawing.Point(417, 205)
        txtDB001499.Name = "txtDB001499"
        txtDB001499.Properties.Appearance.Options.UseTextOptions = True
        txtDB001499.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001499.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB001499.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001499.Properties.MaskSettings.Set("mask", "n")
        txtDB001499.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001499.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001499.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001499.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001499.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001499.Properties.MaxLength = 11
        txtDB001499.Properties.NullText = "0"
        txtDB001499.Properties.NullValuePrompt = "0"
        txtDB001499.Properties.UseMaskAsDisplayFormat = True
        txtDB001499.Size = New System.Drawing.Size(100, 20)
        txtDB001499.TabIndex = 42
        txtDB001498.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001498.Location = New System.Drawing.Point(278, 205)
        txtDB001498.Name = "txtDB001498"
        txtDB001498.Properties.Appearance.Options.UseTextOptions = True
        txtDB001498.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001498.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB001498.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001498.Properties.MaskSettings.Set("mask", "n")
        txtDB001498.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001498.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001498.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001498.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001498.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001498.Properties.MaxLength = 11
        txtDB001498.Properties.NullText = "0"
        txtDB001498.Properties.NullValuePrompt = "0"
        txtDB001498.Properties.UseMaskAsDisplayFormat = True
        txtDB001498.Size = New System.Drawing.Size(100, 20)
        txtDB001498.TabIndex = 40
        txtDB001497.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001497.Location = New System.Drawing.Point(139, 205)
        txtDB001497.Name = "txtDB001497"
        txtDB001497.Properties.Appearance.Options.UseTextOptions = True
        txtDB001497.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001497.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB001497.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001497.Properties.MaskSettings.Set("mask", "n")
        txtDB001497.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001497.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001497.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001497.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001497.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001497.Properties.MaxLength = 11
        txtDB001497.Properties.NullText = "0"
        txtDB001497.Properties.NullValuePrompt = "0"
        txtDB001497.Properties.UseMaskAsDisplayFormat = True
        txtDB001497.Size = New System.Drawing.Size(100, 20)
        txtDB001497.TabIndex = 38
        txtDB001496.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001496.Location = New System.Drawing.Point(8, 205)
        txtDB001496.Name = "txtDB001496"
        txtDB001496.Properties.Appearance.Options.UseTextOptions = True
        txtDB001496.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001496.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB001496.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001496.Properties.MaskSettings.Set("mask", "n")
        txtDB001496.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001496.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001496.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001496.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001496.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001496.Properties.MaxLength = 11
        txtDB001496.Properties.NullText = "0"
        txtDB001496.Properties.NullValuePrompt = "0"
        txtDB001496.Properties.UseMaskAsDisplayFormat = True
        txtDB001496.Size = New System.Drawing.Size(100, 20)
        txtDB001496.TabIndex = 36
        txtDB001491.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001491.Location = New System.Drawing.Point(117, 130)
        txtDB001491.Name = "txtDB001491"
        txtDB001491.Properties.Appearance.Options.UseTextOptions = True
        txtDB001491.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001491.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB001491.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001491.Properties.MaskSettings.Set("mask", "n")
        txtDB001491.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001491.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001491.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001491.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001491.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001491.Properties.MaxLength = 11
        txtDB001491.Properties.NullText = "0"
        txtDB001491.Properties.NullValuePrompt = "0"
        txtDB001491.Properties.UseMaskAsDisplayFormat = True
        txtDB001491.Size = New System.Drawing.Size(100, 20)
        txtDB001491.TabIndex = 25
        txtDB001490.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001490.Location = New System.Drawing.Point(13, 130)
        txtDB001490.Name = "txtDB001490"
        txtDB001490.Properties.Appearance.Options.UseTextOptions = True
        txtDB001490.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001490.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB001490.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001490.Properties.MaskSettings.Set("mask", "n")
        txtDB001490.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001490.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001490.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001490.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001490.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001490.Properties.MaxLength = 11
        txtDB001490.Properties.NullText = "0"
        txtDB001490.Properties.NullValuePrompt = "0"
        txtDB001490.Properties.UseMaskAsDisplayFormat = True
        txtDB001490.Size = New System.Drawing.Size(67, 20)
        txtDB001490.TabIndex = 23
        txtDB001488.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001488.Location = New System.Drawing.Point(456, 92)
        txtDB001488.Name = "txtDB001488"
        txtDB001488.Properties.Appearance.Options.UseTextOptions = True
        txtDB001488.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001488.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB001488.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001488.Properties.MaskSettings.Set("mask", "n")
        txtDB001488.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001488.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001488.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001488.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001488.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001488.Properties.MaxLength = 11
        txtDB001488.Properties.NullText = "0"
        txtDB001488.Properties.NullValuePrompt = "0"
        txtDB001488.Properties.UseMaskAsDisplayFormat = True
        txtDB001488.Size = New System.Drawing.Size(100, 20)
        txtDB001488.TabIndex = 17
        txtDB001487.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001487.Location = New System.Drawing.Point(309, 92)
        txtDB001487.Name = "txtDB001487"
        txtDB001487.Properties.Appearance.Options.UseTextOptions = True
        txtDB001487.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001487.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB001487.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001487.Properties.MaskSettings.Set("mask", "n")
        txtDB001487.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001487.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001487.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
    End Sub

End Class
