Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        CType(Me.txtDB001654.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("autoHideDecimalSeparator", False)
        CType(Me.txtDB001654.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001654.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("valueType", GetType(Decimal))
        Me.txtDB001654.Properties.MaxLength = 11
        Me.txtDB001654.Properties.NullText = "0"
        Me.txtDB001654.Properties.NullValuePrompt = "0"
        Me.txtDB001654.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001654.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001654.TabIndex = 7
        '
        'txtDB001653
        '
        Me.txtDB001653.EditValue = New Decimal(0)
        Me.txtDB001653.Location = New System.Drawing.Point(394, 53)
        Me.txtDB001653.Name = "txtDB001653"
        Me.txtDB001653.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001653.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001653.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001653.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001653.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("mask", "n")
        CType(Me.txtDB001653.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("hideInsignificantZeros", False)
        CType(Me.txtDB001653.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001653.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("autoHideDecimalSeparator", False)
        CType(Me.txtDB001653.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001653.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("valueType", GetType(Decimal))
        Me.txtDB001653.Properties.MaxLength = 11
        Me.txtDB001653.Properties.NullText = "0"
        Me.txtDB001653.Properties.NullValuePrompt = "0"
        Me.txtDB001653.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001653.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001653.TabIndex = 5
        '
        'Label848
        '
        Me.Label848.BackColor = System.Drawing.Color.Transparent
        Me.Label848.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label848.Location = New System.Drawing.Point(691, 35)
        Me.Label848.Name = "Label848"
        Me.Label848.Size = New System.Drawing.Size(185, 15)
        Me.Label848.TabIndex = 8
        Me.Label848.Text = "655 - Mance assoggettate ad imposta "
        Me.Label848.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.Transparent
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(510, 35)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(175, 15)
        Me.Label106.TabIndex = 6
        Me.Label106.Text = "654 - Imposta sostitutiva sospesa"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(381, 35)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(123, 15)
        Me.Label105.TabIndex = 4
        Me.Label105.Text = "653 - Imposta sostitutiva"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001652
        '
        Me.txtDB001652.EditValue = New Decimal(0)
        Me.txtDB001652.Location = New System.Drawing.Point(226, 53)
        Me.txtDB001652.Name = "txtDB001652"
        Me.txtDB001652.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001652.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001652.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001652.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001652.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("mask", "n")
        CType(Me.txtDB001652.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("hideInsignificantZeros", False)
        CType(Me.txtDB001652.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001652.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("autoHideDecimalSeparator", False)
        CType(Me.txtDB001652.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001652.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("valueType", GetType(Decimal))
        Me.txtDB001652.Properties.MaxLength = 11
        Me.txtDB001652.Properties.NullText = "0"
        Me.txtDB001652.Properties.NullValuePrompt = "0"
        Me.txtDB001652.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001652.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001652.TabIndex = 3
        '
        'txtDB001651
        '
        Me.txtDB001651.EditValue = New Decimal(0)
        Me.txtDB001651.Location = New System.Drawing.Point(28, 53)
        Me.txtDB001651.Name = "txtDB001651"
        Me.txtDB001651.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001651.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001651.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001651.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001651.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("mask", "n")
        CType(Me.txtDB001651.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("hideInsignificantZeros", False)
        CType(Me.txtDB001651.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001651.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("autoHideDecimalSeparator", False)
        CType(Me.txtDB001651.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001651.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("valueType", GetType(Decimal))
        Me.txtDB001651.Properties.MaxLength = 11
        Me.txtDB001651.Properties.NullText = "0"
        Me.txtDB001651.Properties.NullValuePrompt = "0"
        Me.txtDB001651.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001651.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001651.TabIndex = 1
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.Color.Transparent
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(185, 35)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(190, 15)
        Me.Label103.TabIndex = 2
        Me.Label103.Text = "652 - Mance assoggettate ad imposta "
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.Color.Transparent
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(5, 35)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(183, 15)
        Me.Label104.TabIndex = 0
        Me.Label104.Text = "651 - Totale Reddito settore turistico "
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl65
        '
        Me.GroupControl65.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl65.Controls.Add(Me.chkDB001683)
        Me.GroupControl65.Controls.Add(Me.chkDB001682)
        Me.GroupControl65.Controls.Add(Me.txtDB001681)
        Me.GroupControl65.Controls.Add(Me.Label460)
        Me.GroupControl65.Location = New System.Drawing.Point(3, 220)
        Me.GroupControl65.Name = "GroupControl65"
        Me.GroupControl65.Size = New System.Drawing.Size(869, 69)
        Me.GroupControl65.TabIndex = 2
        Me.GroupControl65.Text = "CASI PARTICOLARI OPERAZIONI STRAORDINARIE"
        '
        'chkDB001683
        '
        Me.chkDB001683.Location = New System.Drawing.Point(309, 39)
        Me.chkDB001683.Name = "chkDB001683"
        Me.chkDB001683.Properties.Caption = "683 - Compensi non aventi carattere fisso e continuativo"
        Me.chkDB001683.Size = New System.Drawing.Size(309, 20)
        Me.chkDB001683.TabIndex = 3
        '
        'chkDB001682
        '
        Me.chkDB001682.Location = New System.Drawing.Point(170, 39)
        Me.chkDB001682.Name = "chkDB001682"
        Me.chkDB001682.Properties.Caption = "682 - Vedere istruzioni"
        Me.chkDB001682.Size = New System.Drawing.Size(133, 20)
        Me.chkDB001682.TabIndex = 2
        '
        'txtDB001681
        '
        Me.txtDB001681.Location = New System.Drawing.Point(4, 39)
        Me.txtDB001681.Name = "txtDB001681"
        Me.txtDB001681.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001681.Properties.MaxLength = 16
        Me.txtDB001681.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001681.TabIndex = 1
        '
        'Label460
        '
        Me.Label460.AutoSize = True
        Me.Label460.Location = New System.Drawing.Point(5, 23)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(100, 13)
        Me.Label460.TabIndex = 0
        Me.Label460.Text = "681 - Codice fiscale"
        '
        'UiTabPageG10
        '
        Me.UiTabPageG10.Controls.Add(Me.GroupControl33)
        Me.UiTabPageG10.Controls.Add(Me.GroupControl25)
        Me.UiTabPageG10.Name = "UiTabPageG10"
        Me.UiTabPageG10.Size = New System.Drawing.Size(884, 521)
        Me.UiTabPageG10.Text = "FISCALI pag.10"
        '
        'GroupControl33
        '
        Me.GroupControl33.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl33.Controls.Add(Me.chkDB001713)
        Me.GroupControl33.Controls.Add(Me.txtDB001712)
        Me.GroupControl33.Controls.Add(Me.txtDB001711)
        Me.GroupControl33.Controls.Add(Me.cmbDB001710)
        Me.GroupControl33.Controls.Add(Me.cmbDB001709)
        Me.GroupControl33.Controls.Add(Me.txtDB001708)
        Me.GroupControl33.Controls.Add(Me.txtDB001707)
        Me.GroupControl33.Controls.Add(Me.chkDB001706)
        Me.GroupControl33.Controls.Add(Me.txtDB001705)
        Me.GroupControl33.Controls.Add(Me.txtDB001704)
        Me.GroupControl33.Controls.Add(Me.cmbDB001703)
        Me.GroupControl33.Controls.Add(Me.cmbDB001702)
        Me.GroupControl33.Controls.Add(Me.txtDB001701)
        Me.GroupControl33.Controls.Add(Me.Label693)
        Me.GroupControl33.Controls.Add(Me.Label694)
        Me.GroupControl33.Controls.Add(Me.Label695)
        Me.GroupControl33.Controls.Add(Me.Label696)
        Me.GroupControl33.Controls.Add(Me.Label697)
        Me.GroupControl33.Controls.Add(Me.Label692)
        Me.GroupControl33.Controls.Add(Me.Label691)
        Me.GroupControl33.Controls.Add(Me.Label690)
        Me.GroupControl33.Controls.Add(Me.Label649)
        Me.GroupControl33.Controls.Add(Me.Label647)
        Me.GroupControl33.Controls.Add(Me.Label648)
        Me.GroupControl33.Controls.Add(Me.Label650)
        Me.GroupControl33.Controls.Add(Me.Label646)
        Me.GroupControl33.Location = New System.Drawing.Point(5, 297)
        Me.GroupControl33.Name = "GroupControl33"
        Me.GroupControl33.Size = New System.Drawing.Size(876, 188)
        Me.GroupControl33.TabIndex = 1
        Me.GroupControl33.Text = "RIMBORSI DI BENI E SERVIZI NON SOGGETTI A TASSAZIONE - ART. 51 TUIR"
        '
        'chkDB001713
        '
        Me.chkDB001713.Location = New System.Drawing.Point(522, 163)
        Me.chkDB001713.Name = "chkDB001713"
        Me.chkDB001713.Properties.Caption = "713 - Spesa rimborsata riferita al dipendente"
        Me.chkDB001713.Size = New System.Drawing.Size(253, 20)
        Me.chkDB001713.TabIndex = 25
        '
        'txtDB001712
        '
        Me.txtDB001712.Location = New System.Drawing.Point(356, 162)
        Me.txtDB001712.Name = "txtDB001712"
        Me.txtDB001712.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001712.Properties.MaxLength = 16
        Me.txtDB001712.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001712.TabIndex = 24
        '
        'txtDB001711
        '
        Me.txtDB001711.EditValue = New Decimal(0)
        Me.txtDB001711.Location = New System.Drawing.Point(605, 137)
        Me.txtDB001711.Name = "txtDB001711"
        Me.txtDB001711.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001711.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001711.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001711.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001711.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("mask", "n")
        CType(Me.txtDB001711.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("hideInsignificantZeros", False)
        CType(Me.txtDB001711.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001711.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("autoHideDecimalSeparator", False)
        CType(Me.txtDB001711.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001711.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("valueType", GetType(Decimal))
        Me.txtDB001711.Properties.MaxLength = 11
        Me.txtDB001711.Properties.NullText = "0"
        Me.txtDB001711.Properties.NullValuePrompt = "0"
        Me.txtDB001711.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001711.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001711.TabIndex = 22
        '
        'cmbDB001710
        '
        Me.cmbDB001710.Location = New System.Drawing.Point(477, 136)
        Me.cmbDB001710.Name = "cmbDB001710"
        Me.cmbDB001710.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001710.Size = New System.Drawing.Size(53, 20)
        Me.cmbDB001710.TabIndex = 20
        '
        'cmbDB001709
        '
        Me.cmbDB001709.Location = New System.Drawing.Point(333, 136)
        Me.cmbDB001709.Name = "cmbDB001709"
        Me.cmbDB001709.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001709.Size = New System.Drawing.Size(53, 20)
        Me.cmbDB001709.TabIndex = 18
        '
        'txtDB001708
        '
        Me.txtDB001708.Location = New System.Drawing.Point(198, 136)
        Me.txtDB001708.Name = "txtDB001708"
        Me.txtDB001708.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001708.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001708.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001708.Properties.MaxLength = 4
        Me.txtDB001708.Size = New System.Drawing.Size(55, 20)
        Me.txtDB001708.TabIndex = 16
        '
        'txtDB001707
        '
        Me.txtDB001707.Location = New System.Drawing.Point(13, 136)
        Me.txtDB001707.Name = "txtDB001707"
        Me.txtDB001707.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001707.Properties.MaxLength = 16
        Me.txtDB001707.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001707.TabIndex = 14
        '
        'chkDB001706
        '
        Me.chkDB001706.Location = New System.Drawing.Point(517, 82)
        Me.chkDB001706.Name = "chkDB001706"
        Me.chkDB001706.Properties.Caption = "706 - Spesa rimborsata riferita al dipendente"
        Me.chkDB001706.Size = New System.Drawing.Size(253, 20)
        Me.chkDB001706.TabIndex = 11
        '
        'txtDB001705
        '
        Me.txtDB001705.Location = New System.Drawing.Point(351, 82)
        Me.txtDB001705.Name = "txtDB001705"
        Me.txtDB001705.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001705.Properties.MaxLength = 16
        Me.txtDB001705.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001705.TabIndex = 10
        '
        'txtDB001704
        '
        Me.txtDB001704.EditValue = New Decimal(0)
        Me.txtDB001704.Location = New System.Drawing.Point(417, 56)
        Me.txtDB001704.Name = "txtDB001704"
        Me.txtDB001704.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001704.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001704.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001704.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001704.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("mask", "n")
        CType(Me.txtDB001704.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("hideInsignificantZeros", False)
        CType(Me.txtDB001704.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001704.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("autoHideDecimalSeparator", False)
        CType(Me.txtDB001704.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001704.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("valueType", GetType(Decimal))
        Me.txtDB001704.Properties.MaxLength = 11
        Me.txtDB001704.Properties.NullText = "0"
        Me.txtDB001704.Properties.NullValuePrompt = "0"
        Me.txtDB001704.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001704.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001704.TabIndex = 8
        '
        'cmbDB001703
        '
        Me.cmbDB001703.Location = New System.Drawing.Point(292, 56)
        Me.cmbDB001703.Name = "cmbDB001703"
        Me.cmbDB001703.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001703.Size = New System.Drawing.Size(53, 20)
        Me.cmbDB001703.TabIndex = 6
        '
        'cmbDB001702
        '
        Me.cmbDB001702.Location = New System.Drawing.Point(132, 56)
        Me.cmbDB001702.Name = "cmbDB001702"
        Me.cmbDB001702.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001702.Size = New System.Drawing.Size(53, 20)
        Me.cmbDB001702.TabIndex = 4
        '
        'txtDB001701
        '
        Me.txtDB001701.Location = New System.Drawing.Point(13, 56)
        Me.txtDB001701.Name = "txtDB001701"
        Me.txtDB001701.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001701.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001701.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001701.Properties.MaxLength = 4
        Me.txtDB001701.Size = New System.Drawing.Size(55, 20)
        Me.txtDB001701.TabIndex = 2
        '
        'Label693
        '
        Me.Label693.AutoSize = True
        Me.Label693.Location = New System.Drawing.Point(423, 121)
        Me.Label693.Name = "Label693"
        Me.Label693.Size = New System.Drawing.Size(148, 13)
        Me.Label693.TabIndex = 19
        Me.Label693.Text = "710 - Codice onere deducibile"
        '
        'Label694
        '
        Me.Label694.BackColor = System.Drawing.Color.Transparent
        Me.Label694.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label694.Location = New System.Drawing.Point(195, 120)
        Me.Label694.Name = "Label694"
        Me.Label694.Size = New System.Drawing.Size(71, 14)
        Me.Label694.TabIndex = 15
        Me.Label694.Text = "708 - Anno rif."
        Me.Label694.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label695
        '
        Me.Label695.AutoSize = True
        Me.Label695.Location = New System.Drawing.Point(279, 120)
        Me.Label695.Name = "Label695"
        Me.Label695.Size = New System.Drawing.Size(145, 13)
        Me.Label695.TabIndex = 17
        Me.Label695.Text = "709 - Codice onere detraibile"
        '
        'Label696
        '
        Me.Label696.AutoSize = True
        Me.Label696.Location = New System.Drawing.Point(590, 121)
        Me.Label696.Name = "Label696"
        Me.Label696.Size = New System.Drawing.Size(127, 13)
        Me.Label696.TabIndex = 21
        Me.Label696.Text = "711 - Importo rimborsato"
        '
        'Label697
        '
        Me.Label697.AutoSize = True
        Me.Label697.Location = New System.Drawing.Point(15, 165)
        Me.Label697.Name = "Label697"
        Me.Label697.Size = New System.Drawing.Size(335, 13)
        Me.Label697.TabIndex = 23
        Me.Label697.Text = "712 - Codice fiscale del soggetto a cui si riferisce la spesa rimborsata"
        '
        'Label692
        '
        Me.Label692.AutoSize = True
        Me.Label692.Location = New System.Drawing.Point(28, 120)
        Me.Label692.Name = "Label692"
        Me.Label692.Size = New System.Drawing.Size(100, 13)
        Me.Label692.TabIndex = 13
        Me.Label692.Text = "707 - Codice fiscale"
        '
        'Label691
        '
        Me.Label691.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label691.Location = New System.Drawing.Point(10, 104)
        Me.Label691.Name = "Label691"
        Me.Label691.Size = New System.Drawing.Size(797, 13)
        Me.Label691.TabIndex = 12
        Me.Label691.Text = resources.GetString("Label691.Text")
        Me.Label691.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label690
        '
        Me.Label690.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label690.Location = New System.Drawing.Point(7, 23)
        Me.Label690.Name = "Label690"
        Me.Label690.Size = New System.Drawing.Size(797, 13)
        Me.Label690.TabIndex = 0
        Me.Label690.Text = resources.GetString("Label690.Text")
        Me.Label690.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label649
        '
        Me.Label649.AutoSize = True
        Me.Label649.Location = New System.Drawing.Point(238, 41)
        Me.Label649.Name = "Label649"
        Me.Label649.Size = New System.Drawing.Size(148, 13)
        Me.Label649.TabIndex = 5
        Me.Label649.Text = "703 - Codice onere deducibile"
        '
        'Label647
        '
        Me.Label647.BackColor = System.Drawing.Color.Transparent
        Me.Label647.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label647.Location = New System.Drawing.Point(10, 40)
        Me.Label647.Name = "Label647"
        Me.Label647.Size = New System.Drawing.Size(71, 14)
        Me.Label647.TabIndex = 1
        Me.Label647.Text = "701 - Anno rif."
        Me.Label647.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label648
        '
        Me.Label648.AutoSize = True
        Me.Label648.Location = New System.Drawing.Point(94, 40)
        Me.Label648.Name = "Label648"
        Me.Label648.Size = New System.Drawing.Size(145, 13)
        Me.Label648.TabIndex = 3
        Me.Label648.Text = "702 - Codice onere detraibile"
        '
        'Label650
        '
        Me.Label650.AutoSize = True
        Me.Label650.Location = New System.Drawing.Point(405, 41)
        Me.Label650.Name = "Label650"
        Me.Label650.Size = New System.Drawing.Size(127, 13)
        Me.Label650.TabIndex = 7
        Me.Label650.Text = "704 - Importo rimborsato"
        '
        'Label646
        '
        Me.Label646.AutoSize = True
        Me.Label646.Location = New System.Drawing.Point(10, 85)
        Me.Label646.Name = "Label646"
        Me.Label646.Size = New System.Drawing.Size(335, 13)
        Me.Label646.TabIndex = 9
        Me.Label646.Text = "705 - Codice fiscale del soggetto a cui si riferisce la spesa rimborsata"
        '
        'GroupControl25
        '
        Me.GroupControl25.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl25.Controls.Add(Me.udDB609010)
        Me.GroupControl25.Controls.Add(Me.udDB608010)
        Me.GroupControl25.Controls.Add(Me.udDB607010)
        Me.GroupControl25.Controls.Add(Me.udDB606010)
        Me.GroupControl25.Controls.Add(Me.udDB605010)
        Me.GroupControl25.Controls.Add(Me.udDB604010)
        Me.GroupControl25.Controls.Add(Me.udDB603010)
        Me.GroupControl25.Controls.Add(Me.udDB602010)
        Me.GroupControl25.Controls.Add(Me.Label808)
        Me.GroupControl25.Controls.Add(Me.chkDB609008)
        Me.GroupControl25.Controls.Add(Me.chkDB609B07)
        Me.GroupControl25.Controls.Add(Me.txtDB609A07)
        Me.GroupControl25.Controls.Add(Me.udDB609005)
        Me.GroupControl25.Controls.Add(Me.txtDB609004)
        Me.GroupControl25.Controls.Add(Me.cmbDB609001)
        Me.GroupControl25.Controls.Add(Me.chkDB608008)
        Me.GroupControl25.Controls.Add(Me.chkDB608B07)
        Me.GroupControl25.Controls.Add(Me.txtDB608A07)
        Me.GroupControl25.Controls.Add(Me.udDB608005)
        Me.GroupControl25.Controls.Add(Me.txtDB608004)
        Me.GroupControl25.Controls.Add(Me.cmbDB608001)
        Me.GroupControl25.Controls.Add(Me.chkDB607008)
        Me.GroupControl25.Controls.Add(Me.chkDB607B07)
        Me.GroupControl25.Controls.Add(Me.txtDB607A07)
        Me.GroupControl25.Controls.Add(Me.udDB607005)
        Me.GroupControl25.Controls.Add(Me.txtDB607004)
        Me.GroupControl25.Controls.Add(Me.cmbDB607001)
        Me.GroupControl25.Controls.Add(Me.chkDB606008)
        Me.GroupControl25.Controls.Add(Me.chkDB606B07)
        Me.GroupControl25.Controls.Add(Me.txtDB606A07)
        Me.GroupControl25.Controls.Add(Me.udDB606005)
        Me.GroupControl25.Controls.Add(Me.txtDB606004)
        Me.GroupControl25.Controls.Add(Me.cmbDB606001)
        Me.GroupControl25.Controls.Add(Me.chkDB605008)
        Me.GroupControl25.Controls.Add(Me.chkDB605B07)
        Me.GroupControl25.Controls.Add(Me.txtDB605A07)
        Me.GroupControl25.Controls.Add(Me.udDB605005)
        Me.GroupControl25.Controls.Add(Me.txtDB605004)
        Me.GroupControl25.Controls.Add(Me.cmbDB605001)
        Me.GroupControl25.Controls.Add(Me.chkDB604008)
        Me.GroupControl25.Controls.Add(Me.chkDB604B07)
        Me.GroupControl25.Controls.Add(Me.txtDB604A07)
        Me.GroupControl25.Controls.Add(Me.udDB604005)
        Me.GroupControl25.Controls.Add(Me.txtDB604004)
        Me.GroupControl25.Controls.Add(Me.cmbDB604001)
        Me.GroupControl25.Controls.Add(Me.chkDB603008)
        Me.GroupControl25.Controls.Add(Me.chkDB603B07)
        Me.GroupControl25.Controls.Add(Me.txtDB603A07)
        Me.GroupControl25.Controls.Add(Me.udDB603005)
        Me.GroupControl25.Controls.Add(Me.txtDB603004)
        Me.GroupControl25.Controls.Add(Me.cmbDB603001)
        Me.GroupControl25.Controls.Add(Me.chkDB602008)
        Me.GroupControl25.Controls.Add(Me.chkDB602B07)
        Me.GroupControl25.Controls.Add(Me.txtDB602A07)
        Me.GroupControl25.Controls.Add(Me.udDB602005)
        Me.GroupControl25.Controls.Add(Me.txtDB602004)
        Me.GroupControl25.Controls.Add(Me.cmbDB602001)
        Me.GroupControl25.Controls.Add(Me.udDB601005)
        Me.GroupControl25.Controls.Add(Me.txtDB601004)
        Me.GroupControl25.Controls.Add(Me.Label233)
        Me.GroupControl25.Controls.Add(Me.Label218)
        Me.GroupControl25.Controls.Add(Me.Label217)
        Me.GroupControl25.Controls.Add(Me.Label216)
        Me.GroupControl25.Controls.Add(Me.Label215)
        Me.GroupControl25.Controls.Add(Me.Label214)
        Me.GroupControl25.Controls.Add(Me.Label213)
        Me.GroupControl25.Controls.Add(Me.Label212)
        Me.GroupControl25.Controls.Add(Me.Label211)
        Me.GroupControl25.Controls.Add(Me.Label210)
        Me.GroupControl25.Controls.Add(Me.Label237)
        Me.GroupControl25.Controls.Add(Me.Label236)
        Me.GroupControl25.Controls.Add(Me.Label232)
        Me.GroupControl25.Controls.Add(Me.Label231)
        Me.GroupControl25.Controls.Add(Me.Label209)
        Me.GroupControl25.Controls.Add(Me.chkDB601001)
        Me.GroupControl25.Location = New System.Drawing.Point(4, 3)
        Me.GroupControl25.Name = "GroupControl25"
        Me.GroupControl25.Size = New System.Drawing.Size(877, 288)
        Me.GroupControl25.TabIndex = 0
        Me.GroupControl25.Text = "DATI RELATIVI AL CONIUGE E AI FAMILIARI A CARICO"
        '
        'udDB609010
        '
        Me.udDB609010.Location = New System.Drawing.Point(679, 258)
        Me.udDB609010.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.udDB609010.Name = "udDB609010"
        Me.udDB609010.Size = New System.Drawing.Size(47, 21)
        Me.udDB609010.TabIndex = 74
        Me.udDB609010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'udDB608010
        '
        Me.udDB608010.Location = New System.Drawing.Point(679, 232)
        Me.udDB608010.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.udDB608010.Name = "udDB608010"
        Me.udDB608010.Size = New System.Drawing.Size(47, 21)
        Me.udDB608010.TabIndex = 66
        Me.udDB608010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'udDB607010
        '
        Me.udDB607010.Location = New System.Drawing.Point(679, 206)
        Me.udDB607010.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.udDB607010.Name = "udDB607010"
        Me.udDB607010.Size = New System.Drawing.Size(47, 21)
        Me.udDB607010.TabIndex = 58
        Me.udDB607010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'udDB606010
        '
        Me.udDB606010.Location = New System.Drawing.Point(679, 180)
        Me.udDB606010.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.udDB606010.Name = "udDB606010"
        Me.udDB606010.Size = New System.Drawing.Size(47, 21)
        Me.udDB606010.TabIndex = 50
        Me.udDB606010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'udDB605010
        '
        Me.udDB605010.Location = New System.Drawing.Point(679, 154)
        Me.udDB605010.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.udDB605010.Name = "udDB605010"
        Me.udDB605010.Size = New System.Drawing.Size(47, 21)
        Me.udDB605010.TabIndex = 42
        Me.udDB605010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'udDB604010
        '
        Me.udDB604010.Location = New System.Drawing.Point(679, 128)
        Me.udDB604010.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.udDB604010.Name = "udDB604010"
        Me.udDB604010.Size = New System.Drawing.Size(47, 21)
        Me.udDB604010.TabIndex = 34
        Me.udDB604010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'udDB603010
        '
        Me.udDB603010.Location = New System.Drawing.Point(679, 102)
        Me.udDB603010.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.udDB603010.Name = "udDB603010"
        Me.udDB603010.Size = New System.Drawing.Size(47, 21)
        Me.udDB603010.TabIndex = 26
        Me.udDB603010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'udDB602010
        '
        Me.udDB602010.Location = New System.Drawing.Point(679, 76)
        Me.udDB602010.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.udDB602010.Name = "udDB602010"
        Me.udDB602010.Size = New System.Drawing.Size(47, 21)
        Me.udDB602010.TabIndex = 18
        Me.udDB602010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label808
        '
        Me.Label808.BackColor = System.Drawing.Color.Transparent
        Me.Label808.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label808.Location = New System.Drawing.Point(647, 19)
        Me.Label808.Name = "Label808"
        Me.Label808.Size = New System.Drawing.Size(130, 29)
        Me.Label808.TabIndex = 9
        Me.Label808.Text = "N. MESI DETRAZ. FIGLI" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "da 21 anni o più"
        Me.Label808.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDB609008
        '
        Me.chkDB609008.Location = New System.Drawing.Point(583, 259)
        Me.chkDB609008.Name = "chkDB609008"
        Me.chkDB609008.Properties.Caption = ""
        Me.chkDB609008.Size = New System.Drawing.Size(27, 20)
        Me.chkDB609008.TabIndex = 73
        '
        'chkDB609B07
        '
        Me.chkDB609B07.Location = New System.Drawing.Point(445, 261)
        Me.chkDB609B07.Name = "chkDB609B07"
        Me.chkDB609B07.Properties.Caption = "Coniuge mancante"
        Me.chkDB609B07.Size = New System.Drawing.Size(114, 20)
        Me.chkDB609B07.TabIndex = 72
        '
        'txtDB609A07
        '
        Me.txtDB609A07.EditValue = New Decimal(0)
        Me.txtDB609A07.Location = New System.Drawing.Point(362, 261)
        Me.txtDB609A07.Name = "txtDB609A07"
        Me.txtDB609A07.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB609A07.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB609A07.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB609A07.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB609A07.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("mask", "f3")
        CType(Me.txtDB609A07.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("hideInsignificantZeros", False)
        CType(Me.txtDB609A07.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB609A07.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("autoHideDecimalSeparator", False)
        CType(Me.txtDB609A07.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB609A07.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("valueType", GetType(Decimal))
        Me.txtDB609A07.Properties.MaxLength = 11
        Me.txtDB609A07.Properties.NullText = "0"
        Me.txtDB609A07.Properties.NullValuePrompt = "0"
        Me.txtDB609A07.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB609A07.Size = New System.Drawing.Size(77, 20)
        Me.txtDB609A07.TabIndex = 71
        '
        'udDB609005
        '
        Me.udDB609005.Location = New System.Drawing.Point(309, 260)
        Me.udDB609005.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.udDB609005.Name = "udDB609005"
        Me.udDB609005.Size = New System.Drawing.Size(47, 21)
        Me.udDB609005.TabIndex = 70
        Me.udDB609005.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDB609004
        '
        Me.txtDB609004.Location = New System.Drawing.Point(143, 259)
        Me.txtDB609004.Name = "txtDB609004"
        Me.txtDB609004.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB609004.Properties.MaxLength = 16
        Me.txtDB609004.Size = New System.Drawing.Size(160, 20)
        Me.txtDB609004.TabIndex = 69
        '
        'cmbDB609001
        '
        Me.cmbDB609001.Location = New System.Drawing.Point(25, 259)
        Me.cmbDB609001.Name = "cmbDB609001"
        Me.cmbDB609001.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB609001.Size = New System.Drawing.Size(53, 20)
        Me.cmbDB609001.TabIndex = 68
        '
        'chkDB608008
        '
        Me.chkDB608008.Location = New System.Drawing.Point(583, 233)
        Me.chkDB608008.Name = "chkDB608008"
        Me.chkDB608008.Properties.Caption = ""
        Me.chkDB608008.Size = New System.Drawing.Size(27, 20)
        Me.chkDB608008.TabIndex = 65
        '
        'chkDB608B07
        '
        Me.chkDB608B07.Location = New System.Drawing.Point(445, 235)
        Me.chkDB608B07.Name = "chkDB608B07"
        Me.chkDB608B07.Properties.Caption = "Coniuge mancante"
        Me.chkDB608B07.Size = New System.Drawing.Size(114, 20)
        Me.chkDB608B07.TabIndex = 64
        '
        'txtDB608A07
        '
        Me.txtDB608A07.EditValue = New Decimal(0)
        Me.txtDB608A07.Location = New System.Drawing.Point(362, 235)
        Me.txtDB608A07.Name = "txtDB608A07"
        Me.txtDB608A07.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB608A07.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB608A07.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB608A07.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB608A07.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("mask", "f3")
        CType(Me.txtDB608A07.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("hideInsignificantZeros", False)
        CType(Me.txtDB608A07.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB608A07.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("autoHideDecimalSeparator", False)
        CType(Me.txtDB608A07.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB608A07.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("valueType", GetType(Decimal))
        Me.txtDB608A07.Properties.MaxLength = 11
        Me.txtDB608A07.Properties.NullText = "0"
        Me.txtDB608A07.Properties.NullValuePrompt = "0"
        Me.txtDB608A07.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB608A07.Size = New System.Drawing.Size(77, 20)
        Me.txtDB608A07.TabIndex = 63
        '
        'udDB608005
        '
        Me.udDB608005.Location = New System.Drawing.Point(309, 234)
        Me.udDB608005.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.udDB608005.Name = "udDB608005"
        Me.udDB608005.Size = New System.Drawing.Size(47, 21)
        Me.udDB608005.TabIndex = 62
        Me.udDB608005.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDB608004
        '
        Me.txtDB608004.Location = New System.Drawing.Point(143, 233)
        Me.txtDB608004.Name = "txtDB608004"
        Me.txtDB608004.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB608004.Properties.MaxLength = 16
        Me.txtDB608004.Size = New System.Drawing.Size(160, 20)
        Me.txtDB608004.TabIndex = 61
        '
        'cmbDB608001
        '
        Me.cmbDB608001.Location = New System.Drawing.Point(25, 233)
        Me.cmbDB608001.Name = "cmbDB608001"
        Me.cmbDB608001.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB608001.Size = New System.Drawing.Size(53, 20)
        Me.cmbDB608001.TabIndex = 60
        '
        'chkDB607008
        '
        Me.chkDB607008.Location = New System.Drawing.Point(583, 207)
        Me.chkDB607008.Name = "chkDB607008"
        Me.chkDB607008.Properties.Caption = ""
        Me.chkDB607008.Size = New System.Drawing.Size(27, 20)
        Me.chkDB607008.TabIndex = 57
        '
        'chkDB607B07
        '
        Me.chkDB607B07.Location = New System.Drawing.Point(445, 209)
        Me.chkDB607B07.Name = "chkDB607B07"
        Me.chkDB607B07.Properties.Caption = "Coniuge mancante"
        Me.chkDB607B07.Size = New System.Drawing.Size(114, 20)
        Me.chkDB607B07.TabIndex = 56
        '
        'txtDB607A07
        '
        Me.txtDB607A07.EditValue = New Decimal(0)
        Me.txtDB607A07.Location = New System.Drawing.Point(362, 209)
        Me.txtDB607A07.Name = "txtDB607A07"
        Me.txtDB607A07.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB607A07.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB607A07.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB607A07.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB607A07.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("mask", "f3")
        CType(Me.txtDB607A07.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("hideInsignificantZeros", False)
        CType(Me.txtDB607A07.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB607A07.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("autoHideDecimalSeparator", False)
        CType(Me.txtDB607A07.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB607A07.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).[Set]("valueType", GetType(Decimal))
        Me.txtDB607A07.Properties.MaxLength = 11
        Me.txtDB607A07.Properties.NullText = "0"
        Me.txtDB607A07.Properties.NullValuePrompt = "0"
        Me.txtDB607A07.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB607A07.Size = New System.Drawing.Size(77, 20)
        Me.txtDB607A07.TabIndex = 55
        '
        'udDB607005
        '
        Me.udDB607005.Location = New System.Drawing.Point(309, 208)
        Me.udDB607005.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.udDB607005.Name = "udDB607005"
        Me.udDB607005.Size = New System.Drawing.Size(47, 21)
        Me.udDB607005.TabIndex = 54
        Me.udDB607005.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDB607004
        '
        Me.txtDB607004.Location = New System.Drawing.Point(143, 207)
        Me.txtDB607004.Name = "txtDB607004"
        Me.txtDB607004.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB607004.Properties.MaxLength = 16
        Me.txtDB607004.Size = New System.Drawing.Size(160, 20)
        Me.txtDB607004.TabIndex = 53
        '
        'cmbDB607001
        '
        Me.cmbDB607001.Location = New System.Drawing.Point(25, 207)
        Me.cmbDB607001.Name = "cmbDB607001"
        Me.cmbDB607001.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB607001.Size = New System.Drawing.Size(53, 20)
        Me.cmbDB607001.TabIndex = 52
        '
        'chkDB606008
        '
        Me.chkDB606008.Location = New System.Drawing.Point(583, 181)
    End Sub
End Class
