Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        CType(txtDB001487.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(txtDB001487.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001487.Properties.MaxLength = 11
        Me.txtDB001487.Properties.NullText = "0"
        Me.txtDB001487.Properties.NullValuePrompt = "0"
        Me.txtDB001487.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001487.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001487.TabIndex = 15
        Me.txtDB001485.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001485.Location = New System.Drawing.Point(117, 92)
        Me.txtDB001485.Name = "txtDB001485"
        Me.txtDB001485.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001485.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001485.Properties.CharacterCasing = CharacterCasing.Upper
        CType(txtDB001485.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(txtDB001485.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(txtDB001485.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(txtDB001485.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(txtDB001485.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(txtDB001485.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(txtDB001485.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001485.Properties.MaxLength = 11
        Me.txtDB001485.Properties.NullText = "0"
        Me.txtDB001485.Properties.NullValuePrompt = "0"
        Me.txtDB001485.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001485.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001485.TabIndex = 11
        Me.txtDB001483.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001483.Location = New System.Drawing.Point(334, 52)
        Me.txtDB001483.Name = "txtDB001483"
        Me.txtDB001483.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001483.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001483.Properties.CharacterCasing = CharacterCasing.Upper
        CType(txtDB001483.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(txtDB001483.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(txtDB001483.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(txtDB001483.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(txtDB001483.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(txtDB001483.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(txtDB001483.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001483.Properties.MaxLength = 11
        Me.txtDB001483.Properties.NullText = "0"
        Me.txtDB001483.Properties.NullValuePrompt = "0"
        Me.txtDB001483.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001483.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001483.TabIndex = 6
        Me.txtDB001482.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001482.Location = New System.Drawing.Point(185, 52)
        Me.txtDB001482.Name = "txtDB001482"
        Me.txtDB001482.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001482.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001482.Properties.CharacterCasing = CharacterCasing.Upper
        CType(txtDB001482.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(txtDB001482.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(txtDB001482.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(txtDB001482.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(txtDB001482.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(txtDB001482.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(txtDB001482.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001482.Properties.MaxLength = 11
        Me.txtDB001482.Properties.NullText = "0"
        Me.txtDB001482.Properties.NullValuePrompt = "0"
        Me.txtDB001482.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001482.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001482.TabIndex = 4
        Me.txtDB001481.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001481.Location = New System.Drawing.Point(28, 52)
        Me.txtDB001481.Name = "txtDB001481"
        Me.txtDB001481.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001481.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001481.Properties.CharacterCasing = CharacterCasing.Upper
        CType(txtDB001481.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(txtDB001481.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(txtDB001481.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(txtDB001481.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(txtDB001481.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(txtDB001481.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(txtDB001481.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001481.Properties.MaxLength = 11
        Me.txtDB001481.Properties.NullText = "0"
        Me.txtDB001481.Properties.NullValuePrompt = "0"
        Me.txtDB001481.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001481.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001481.TabIndex = 2
        Me.Label381.Location = New System.Drawing.Point(487, 113)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(136, 14)
        Me.Label381.TabIndex = 30
        Me.Label381.Text = "494 - Data di cessazione"
        Me.Label381.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label380.Location = New System.Drawing.Point(374, 113)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(117, 14)
        Me.Label380.TabIndex = 28
        Me.Label380.Text = "493 - Data di Inizio"
        Me.Label380.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label339.BackColor = System.Drawing.Color.Transparent
        Me.Label339.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label339.Location = New System.Drawing.Point(246, 113)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(117, 14)
        Me.Label339.TabIndex = 26
        Me.Label339.Text = "492 - Numero giorni"
        Me.Label339.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label442.AutoSize = True
        Me.Label442.Location = New System.Drawing.Point(629, 114)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(162, 13)
        Me.Label442.TabIndex = 32
        Me.Label442.Text = "495 - Codice fiscale del sostituto"
        Me.Label441.BackColor = System.Drawing.Color.Transparent
        Me.Label441.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label441.Location = New System.Drawing.Point(98, 115)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(155, 14)
        Me.Label441.TabIndex = 24
        Me.Label441.Text = "491 - Anticipazioni reintegrate"
        Me.Label441.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label440.BackColor = System.Drawing.Color.Transparent
        Me.Label440.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label440.Location = New System.Drawing.Point(5, 113)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(85, 14)
        Me.Label440.TabIndex = 22
        Me.Label440.Text = "490 - Aliquote"
        Me.Label440.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label439.BackColor = System.Drawing.Color.Transparent
        Me.Label439.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label439.Location = New System.Drawing.Point(637, 75)
        Me.Label439.Name = "Label439"
        Me.Label439.Size = New System.Drawing.Size(41, 14)
        Me.Label439.TabIndex = 20
        Me.Label439.Text = "mesi"
        Me.Label439.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label438.BackColor = System.Drawing.Color.Transparent
        Me.Label438.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label438.Location = New System.Drawing.Point(590, 75)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(41, 14)
        Me.Label438.TabIndex = 18
        Me.Label438.Text = "anni"
        Me.Label438.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label437.BackColor = System.Drawing.Color.Transparent
        Me.Label437.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label437.Location = New System.Drawing.Point(587, 39)
        Me.Label437.Name = "Label437"
        Me.Label437.Size = New System.Drawing.Size(91, 36)
        Me.Label437.TabIndex = 7
        Me.Label437.Text = "489 - Periodo di partecipazione"
        Me.Label437.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label436.BackColor = System.Drawing.Color.Transparent
        Me.Label436.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label436.Location = New System.Drawing.Point(438, 75)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(146, 14)
        Me.Label436.TabIndex = 16
        Me.Label436.Text = "488 - Ritenute Irpef sospese"
        Me.Label436.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label435.BackColor = System.Drawing.Color.Transparent
        Me.Label435.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label435.Location = New System.Drawing.Point(283, 75)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(146, 14)
        Me.Label435.TabIndex = 14
        Me.Label435.Text = "487 - Ritenute Irpef"
        Me.Label435.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label434.BackColor = System.Drawing.Color.Transparent
        Me.Label434.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label434.Location = New System.Drawing.Point(223, 75)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(66, 14)
        Me.Label434.TabIndex = 12
        Me.Label434.Text = "486 - Titolo"
        Me.Label434.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label433.BackColor = System.Drawing.Color.Transparent
        Me.Label433.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label433.Location = New System.Drawing.Point(96, 75)
        Me.Label433.Name = "Label433"
        Me.Label433.Size = New System.Drawing.Size(127, 14)
        Me.Label433.TabIndex = 10
        Me.Label433.Text = "485 - Redditi"
        Me.Label433.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label432.BackColor = System.Drawing.Color.Transparent
        Me.Label432.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label432.Location = New System.Drawing.Point(10, 75)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(80, 14)
        Me.Label432.TabIndex = 8
        Me.Label432.Text = "484 - Causale"
        Me.Label432.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label166.BackColor = System.Drawing.Color.Transparent
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(686, 166)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(145, 36)
        Me.Label166.TabIndex = 45
        Me.Label166.Text = "501 - Totale addizionale regionale dell’irpef sospesa"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label165.BackColor = System.Drawing.Color.Transparent
        Me.Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(541, 166)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(149, 36)
        Me.Label165.TabIndex = 43
        Me.Label165.Text = "500 - Totale ritenute irpef sospese"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label164.BackColor = System.Drawing.Color.Transparent
        Me.Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.Location = New System.Drawing.Point(406, 166)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(124, 36)
        Me.Label164.TabIndex = 41
        Me.Label164.Text = "499 - Addizionale regionale all’Irpef"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label160.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(5, 153)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(797, 13)
        Me.Label160.TabIndex = 34
        Me.Label160.Text = resources.GetString("Label160.Text")
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label161.BackColor = System.Drawing.Color.Transparent
        Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(277, 166)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(100, 36)
        Me.Label161.TabIndex = 39
        Me.Label161.Text = "498 - Ritenute Irpef"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label162.BackColor = System.Drawing.Color.Transparent
        Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(145, 166)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(109, 36)
        Me.Label162.TabIndex = 37
        Me.Label162.Text = "497 - Quota imponibile"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label163.BackColor = System.Drawing.Color.Transparent
        Me.Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(8, 166)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(100, 36)
        Me.Label163.TabIndex = 35
        Me.Label163.Text = "496 - Quota esente"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(5, 23)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(462, 13)
        Me.Label156.TabIndex = 0
        Me.Label156.Text = "                  REDDITI ASSOGGETTATI A RITENUTA A TITOLO DI IMPOSTA                  "
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label157.BackColor = System.Drawing.Color.Transparent
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(315, 36)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(152, 14)
        Me.Label157.TabIndex = 5
        Me.Label157.Text = "483 - Tot rit. Irpef sospese"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label158.BackColor = System.Drawing.Color.Transparent
        Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(160, 36)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(152, 14)
        Me.Label158.TabIndex = 3
        Me.Label158.Text = "482 - Totale ritenute Irpef"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label159.BackColor = System.Drawing.Color.Transparent
        Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(5, 36)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(152, 14)
        Me.Label159.TabIndex = 1
        Me.Label159.Text = "481 - Totale redditi"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG7
        '
        Me.UiTabPageG7.Controls.Add(Me.GroupControl22)
        Me.UiTabPageG7.Controls.Add(Me.GroupControl21)
        Me.UiTabPageG7.Name = "UiTabPageG7"
        Me.UiTabPageG7.Size = New System.Drawing.Size(884, 521)
        Me.UiTabPageG7.Text = "FISCALI pag.7"
        '
        'GroupControl22
        '
        Me.GroupControl22.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl22.Controls.Add(Me.txtDB001566)
        Me.GroupControl22.Controls.Add(Me.txtDB001565)
        Me.GroupControl22.Controls.Add(Me.txtDB001564)
        Me.GroupControl22.Controls.Add(Me.txtDB001563)
        Me.GroupControl22.Controls.Add(Me.txtDB001562)
        Me.GroupControl22.Controls.Add(Me.txtDB001561)
        Me.GroupControl22.Controls.Add(Me.txtDB001554)
        Me.GroupControl22.Controls.Add(Me.txtDB001552)
        Me.GroupControl22.Controls.Add(Me.cmbDB001553)
        Me.GroupControl22.Controls.Add(Me.cmbDB001551)
        Me.GroupControl22.Controls.Add(Me.txtDB001550)
        Me.GroupControl22.Controls.Add(Me.txtDB001549)
        Me.GroupControl22.Controls.Add(Me.txtDB001548)
        Me.GroupControl22.Controls.Add(Me.txtDB001547)
        Me.GroupControl22.Controls.Add(Me.txtDB001546)
        Me.GroupControl22.Controls.Add(Me.txtDB001545)
        Me.GroupControl22.Controls.Add(Me.txtDB001544)
        Me.GroupControl22.Controls.Add(Me.txtDB001543)
        Me.GroupControl22.Controls.Add(Me.txtDB001542)
        Me.GroupControl22.Controls.Add(Me.txtDB001541)
        Me.GroupControl22.Controls.Add(Me.txtDB001540)
        Me.GroupControl22.Controls.Add(Me.cmbDB001537)
        Me.GroupControl22.Controls.Add(Me.txtDB001536)
        Me.GroupControl22.Controls.Add(Me.txtDB001539)
        Me.GroupControl22.Controls.Add(Me.txtDB001538)
        Me.GroupControl22.Controls.Add(Me.txtDB001535)
        Me.GroupControl22.Controls.Add(Me.txtDB001534)
        Me.GroupControl22.Controls.Add(Me.txtDB001533)
        Me.GroupControl22.Controls.Add(Me.txtDB001532)
        Me.GroupControl22.Controls.Add(Me.txtDB001531)
        Me.GroupControl22.Controls.Add(Me.Label459)
        Me.GroupControl22.Controls.Add(Me.Label458)
        Me.GroupControl22.Controls.Add(Me.Label495)
        Me.GroupControl22.Controls.Add(Me.Label496)
        Me.GroupControl22.Controls.Add(Me.Label497)
        Me.GroupControl22.Controls.Add(Me.Label498)
        Me.GroupControl22.Controls.Add(Me.Label494)
        Me.GroupControl22.Controls.Add(Me.Label493)
        Me.GroupControl22.Controls.Add(Me.Label492)
        Me.GroupControl22.Controls.Add(Me.Label491)
        Me.GroupControl22.Controls.Add(Me.Label452)
        Me.GroupControl22.Controls.Add(Me.Label453)
        Me.GroupControl22.Controls.Add(Me.Label454)
        Me.GroupControl22.Controls.Add(Me.Label455)
        Me.GroupControl22.Controls.Add(Me.Label456)
        Me.GroupControl22.Controls.Add(Me.Label457)
        Me.GroupControl22.Controls.Add(Me.Label461)
        Me.GroupControl22.Controls.Add(Me.Label462)
        Me.GroupControl22.Controls.Add(Me.Label463)
        Me.GroupControl22.Controls.Add(Me.Label464)
        Me.GroupControl22.Controls.Add(Me.Label465)
        Me.GroupControl22.Controls.Add(Me.Label466)
        Me.GroupControl22.Controls.Add(Me.Label467)
        Me.GroupControl22.Controls.Add(Me.Label468)
        Me.GroupControl22.Controls.Add(Me.Label469)
        Me.GroupControl22.Controls.Add(Me.Label470)
        Me.GroupControl22.Controls.Add(Me.Label471)
        Me.GroupControl22.Controls.Add(Me.Label472)
        Me.GroupControl22.Controls.Add(Me.Label473)
        Me.GroupControl22.Controls.Add(Me.Label474)
        Me.GroupControl22.Controls.Add(Me.Label475)
        Me.GroupControl22.Controls.Add(Me.Label476)
        Me.GroupControl22.Controls.Add(Me.Label477)
        Me.GroupControl22.Location = New System.Drawing.Point(3, 179)
        Me.GroupControl22.Name = "GroupControl22"
        Me.GroupControl22.Size = New System.Drawing.Size(871, 337)
        Me.GroupControl22.TabIndex = 1
        Me.GroupControl22.Text = "DATI RELATIVI AI CONGUAGLI"
        '
        'txtDB001566
        '
        Me.txtDB001566.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001566.Location = New System.Drawing.Point(730, 312)
        Me.txtDB001566.Name = "txtDB001566"
        Me.txtDB001566.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001566.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001566.Properties.CharacterCasing = CharacterCasing.Upper
        CType(txtDB001566.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(txtDB001566.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(txtDB001566.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(txtDB001566.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(txtDB001566.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(txtDB001566.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(txtDB001566.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001566.Properties.MaxLength = 11
        Me.txtDB001566.Properties.NullText = "0"
        Me.txtDB001566.Properties.NullValuePrompt = "0"
        Me.txtDB001566.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001566.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001566.TabIndex = 62
        '
        'txtDB001565
        '
        Me.txtDB001565.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001565.Location = New System.Drawing.Point(526, 314)
        Me.txtDB001565.Name = "txtDB001565"
        Me.txtDB001565.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001565.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001565.Properties.CharacterCasing = CharacterCasing.Upper
        CType(txtDB001565.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(txtDB001565.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(txtDB001565.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(txtDB001565.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(txtDB001565.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(txtDB001565.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(txtDB001565.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001565.Properties.MaxLength = 11
        Me.txtDB001565.Properties.NullText = "0"
        Me.txtDB001565.Properties.NullValuePrompt = "0"
        Me.txtDB001565.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001565.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001565.TabIndex = 60
        '
        'txtDB001564
        '
        Me.txtDB001564.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001564.Location = New System.Drawing.Point(373, 314)
        Me.txtDB001564.Name = "txtDB001564"
        Me.txtDB001564.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001564.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001564.Properties.CharacterCasing = CharacterCasing.Upper
        CType(txtDB001564.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(txtDB001564.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(txtDB001564.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(txtDB001564.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(txtDB001564.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(txtDB001564.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(txtDB001564.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001564.Properties.MaxLength = 11
        Me.txtDB001564.Properties.NullText = "0"
        Me.txtDB001564.Properties.NullValuePrompt = "0"
        Me.txtDB001564.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001564.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001564.TabIndex = 58
        '
        'txtDB001563
        '
        Me.txtDB001563.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001563.Location = New System.Drawing.Point(229, 312)
        Me.txtDB001563.Name = "txtDB001563"
        Me.txtDB001563.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001563.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001563.Properties.CharacterCasing = CharacterCasing.Upper
        CType(txtDB001563.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(txtDB001563.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(txtDB001563.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(txtDB001563.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(txtDB001563.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(txtDB001563.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(txtDB001563.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001563.Properties.MaxLength = 11
        Me.txtDB001563.Properties.NullText = "0"
        Me.txtDB001563.Properties.NullValuePrompt = "0"
        Me.txtDB001563.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001563.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001563.TabIndex = 56
        '
        'txtDB001562
        '
        Me.txtDB001562.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001562.Location = New System.Drawing.Point(116, 314)
        Me.txtDB001562.Name = "txtDB001562"
        Me.txtDB001562.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001562.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001562.Properties.CharacterCasing = CharacterCasing.Upper
        CType(txtDB001562.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(txtDB001562.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(txtDB001562.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(txtDB001562.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(txtDB001562.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(txtDB001562.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(txtDB001562.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001562.Properties.MaxLength = 11
        Me.txtDB001562.Properties.NullText = "0"
        Me.txtDB001562.Properties.NullValuePrompt = "0"
        Me.txtDB001562.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001562.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001562.TabIndex = 54
        '
        'txtDB001561
        '
        Me.txtDB001561.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001561.Location = New System.Drawing.Point(8, 312)
        Me.txtDB001561.Name = "txtDB001561"
        Me.txtDB001561.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001561.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001561.Properties.CharacterCasing = CharacterCasing.Upper
        CType(txtDB001561.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(txtDB001561.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(txtDB001561.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(txtDB001561.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(txtDB001561.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(txtDB001561.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(txtDB001561.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001561.Properties.MaxLength = 11
        Me.txtDB001561.Properties.NullText = "0"
        Me.txtDB001561.Properties.NullValuePrompt = "0"
        Me.txtDB001561.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001561.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001561.TabIndex = 52
        '
        'txtDB001554
        '
        Me.txtDB001554.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001554.Location = New System.Drawing.Point(622, 259)
        Me.txtDB001554.Name = "txtDB001554"
        Me.txtDB001554.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001554.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001554.Properties.CharacterCasing = CharacterCasing.Upper
        CType(txtDB001554.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(txtDB001554.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(txtDB001554.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(txtDB001554.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(txtDB001554.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(txtDB001554.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(txtDB001554.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001554.Properties.MaxLength = 11
        Me.txtDB001554.Properties.NullText = "0"
        Me.txtDB001554.Properties.NullValuePrompt = "0"
        Me.txtDB001554.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001554.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001554.TabIndex = 49
        '
        'txtDB001552
        '
        Me.txtDB001552.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001552.Location = New System.Drawing.Point(425, 259)
        Me.txtDB001552.Name = "txtDB001552"
        Me.txtDB001552.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001552.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001552.Properties.CharacterCasing = CharacterCasing.Upper
        CType(txtDB001552.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(txtDB001552.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(txtDB001552.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(txtDB001552.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(txtDB001552.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(txtDB001552.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(txtDB001552.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001552.Properties.MaxLength = 11
        Me.txtDB001552.Properties.NullText = "0"
        Me.txtDB001552.Properties.NullValuePrompt = "0"
        Me.txtDB001552.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001552.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001552.TabIndex = 45
        '
        'cmbDB001553
        '
        Me.cmbDB001553.Location = New System.Drawing.Point(547, 259)
        Me.cmbDB001553.Name = "cmbDB001553"
        Me.cmbDB001553.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001553.Size = New System.Drawing.Size(66, 20)
        Me.cmbDB001553.TabIndex = 47
        '
        'cmbDB001551
        '
        Me.cmbDB001551.Location = New System.Drawing.Point(357, 259)
        Me.cmbDB001551.Name = "cmbDB001551"
        Me.cmbDB001551.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001551.Size = New System.Drawing.Size(53, 20)
        Me.cmbDB001551.TabIndex = 43
        '
        'txtDB001550
        '
        Me.txtDB001550.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001550.Location = New System.Drawing.Point(197, 259)
        Me.txtDB001550.Name = "txtDB001550"
        Me.txtDB001550.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001550.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001550.Properties.CharacterCasing = CharacterCasing.Upper
        CType(txtDB001550.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(txtDB001550.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(txtDB001550.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(txtDB001550.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(txtDB001550.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(txtDB001550.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(txtDB001550.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001550.Properties.MaxLength = 11
        Me.txtDB001550.Properties.NullText = "0"
        Me.txtDB001550.Properties.NullValuePrompt = "0"
        Me.txtDB001550.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001550.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001550.TabIndex = 40
        '
        'txtDB001549
        '
        Me.txtDB001549.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001549.Location = New System.Drawing.Point(43, 259)
        Me.txtDB001549.Name = "txtDB001549"
        Me.txtDB001549.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001549.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001549.Properties.CharacterCasing = CharacterCasing.Upper
        CType(txtDB001549.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(txtDB001549.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(txtDB001549.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(txtDB001549.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(txtDB001549.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(txtDB001549.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(txtDB001549.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001549.Properties.MaxLength = 11
        Me.txtDB001549.Properties.NullText = "0"
        Me.txtDB001549.Properties.NullValuePrompt = "0"
        Me.txtDB001549.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001549.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001549.TabIndex = 38
        '
        'txtDB001548
        '
        Me.txtDB001548.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001548.Location = New System.Drawing.Point(654, 207)
        Me.txtDB001548.Name = "txtDB001548"
        Me.txtDB001548.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001548.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001548.Properties.CharacterCasing = CharacterCasing.Upper
        CType(txtDB001548.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(txtDB001548.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(txtDB001548.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(txtDB001548.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(txtDB001548.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(txtDB001548.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(txtDB001548.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001548.Properties.MaxLength = 11
        Me.txtDB001548.Properties.NullText = "0"
        Me.txtDB001548.Properties.NullValuePrompt = "0"
        Me.txtDB001548.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001548.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001548.TabIndex = 36
        '
        'txtDB001547
        '
        Me.txtDB001547.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001547.Location = New System.Drawing.Point(500, 207)
        Me.txtDB001547.Name = "txtDB001547"
        Me.txtDB001547.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001547.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001547.Properties.CharacterCasing = CharacterCasing.Upper
        CType(txtDB001547.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(txtDB001547.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
    End Sub

End Class
