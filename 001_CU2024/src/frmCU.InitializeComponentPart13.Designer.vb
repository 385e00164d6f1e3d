Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        Me.Label91.TabIndex = 6
        Me.Label91.Text = "344 - Importo"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(267, 23)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(100, 16)
        Me.Label92.TabIndex = 4
        Me.Label92.Text = "343 - Codice onere"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(171, 23)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(93, 16)
        Me.Label90.TabIndex = 2
        Me.Label90.Text = "342 - Importo"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(5, 23)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(100, 16)
        Me.Label89.TabIndex = 0
        Me.Label89.Text = "341 - Codice onere"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG5
        '
        Me.UiTabPageG5.Controls.Add(Me.GroupControl18)
        Me.UiTabPageG5.Controls.Add(Me.GroupControl17)
        Me.UiTabPageG5.Name = "UiTabPageG5"
        Me.UiTabPageG5.Size = New System.Drawing.Size(884, 521)
        Me.UiTabPageG5.Text = "FISCALI pag.5"
        '
        'GroupControl18
        '
        Me.GroupControl18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl18.Controls.Add(Me.txtDB001418)
        Me.GroupControl18.Controls.Add(Me.txtDB001427)
        Me.GroupControl18.Controls.Add(Me.txtDB001426)
        Me.GroupControl18.Controls.Add(Me.txtDB001425)
        Me.GroupControl18.Controls.Add(Me.txtDB001424)
        Me.GroupControl18.Controls.Add(Me.txtDB001423)
        Me.GroupControl18.Controls.Add(Me.txtDB001422)
        Me.GroupControl18.Controls.Add(Me.txtDB001421)
        Me.GroupControl18.Controls.Add(Me.txtDB001420)
        Me.GroupControl18.Controls.Add(Me.txtDB001419)
        Me.GroupControl18.Controls.Add(Me.txtDB001417)
        Me.GroupControl18.Controls.Add(Me.txtDB001416)
        Me.GroupControl18.Controls.Add(Me.txtDB001415)
        Me.GroupControl18.Controls.Add(Me.txtDB001413)
        Me.GroupControl18.Controls.Add(Me.txtDB001412)
        Me.GroupControl18.Controls.Add(Me.cmbDB001411)
        Me.GroupControl18.Controls.Add(Me.Label365)
        Me.GroupControl18.Controls.Add(Me.Label364)
        Me.GroupControl18.Controls.Add(Me.Label363)
        Me.GroupControl18.Controls.Add(Me.Label362)
        Me.GroupControl18.Controls.Add(Me.Label361)
        Me.GroupControl18.Controls.Add(Me.Label134)
        Me.GroupControl18.Controls.Add(Me.Label135)
        Me.GroupControl18.Controls.Add(Me.Label136)
        Me.GroupControl18.Controls.Add(Me.Label133)
        Me.GroupControl18.Controls.Add(Me.Label132)
        Me.GroupControl18.Controls.Add(Me.Label131)
        Me.GroupControl18.Controls.Add(Me.Label128)
        Me.GroupControl18.Controls.Add(Me.Label129)
        Me.GroupControl18.Controls.Add(Me.Label130)
        Me.GroupControl18.Controls.Add(Me.Label127)
        Me.GroupControl18.Controls.Add(Me.Label126)
        Me.GroupControl18.Controls.Add(Me.Label122)
        Me.GroupControl18.Controls.Add(Me.Label123)
        Me.GroupControl18.Controls.Add(Me.Label124)
        Me.GroupControl18.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl18.Name = "GroupControl18"
        Me.GroupControl18.Size = New System.Drawing.Size(871, 292)
        Me.GroupControl18.TabIndex = 0
        Me.GroupControl18.Text = "PREVIDENZA COMPLEMENTARE"
        '
        'txtDB001418
        '
        Me.txtDB001418.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001418.Location = New System.Drawing.Point(317, 152)
        Me.txtDB001418.Name = "txtDB001418"
        Me.txtDB001418.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001418.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001418.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001418.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001418.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001418.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001418.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001418.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001418.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001418.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001418.Properties.MaxLength = 11
        Me.txtDB001418.Properties.NullText = "0"
        Me.txtDB001418.Properties.NullValuePrompt = "0"
        Me.txtDB001418.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001418.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001418.TabIndex = 14
        '
        'txtDB001427
        '
        Me.txtDB001427.Location = New System.Drawing.Point(337, 264)
        Me.txtDB001427.Name = "txtDB001427"
        Me.txtDB001427.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001427.Properties.MaxLength = 16
        Me.txtDB001427.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001427.TabIndex = 34
        '
        'txtDB001426
        '
        Me.txtDB001426.Location = New System.Drawing.Point(171, 264)
        Me.txtDB001426.Name = "txtDB001426"
        Me.txtDB001426.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001426.Properties.MaxLength = 16
        Me.txtDB001426.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001426.TabIndex = 32
        '
        'txtDB001425
        '
        Me.txtDB001425.Location = New System.Drawing.Point(5, 264)
        Me.txtDB001425.Name = "txtDB001425"
        Me.txtDB001425.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001425.Properties.MaxLength = 16
        Me.txtDB001425.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001425.TabIndex = 30
        '
        'txtDB001424
        '
        Me.txtDB001424.Location = New System.Drawing.Point(497, 205)
        Me.txtDB001424.Name = "txtDB001424"
        Me.txtDB001424.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001424.Properties.MaxLength = 16
        Me.txtDB001424.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001424.TabIndex = 27
        '
        'txtDB001423
        '
        Me.txtDB001423.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001423.Location = New System.Drawing.Point(317, 205)
        Me.txtDB001423.Name = "txtDB001423"
        Me.txtDB001423.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001423.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001423.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001423.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001423.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001423.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001423.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001423.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001423.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001423.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001423.Properties.MaxLength = 11
        Me.txtDB001423.Properties.NullText = "0"
        Me.txtDB001423.Properties.NullValuePrompt = "0"
        Me.txtDB001423.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001423.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001423.TabIndex = 25
        '
        'txtDB001422
        '
        Me.txtDB001422.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001422.Location = New System.Drawing.Point(161, 205)
        Me.txtDB001422.Name = "txtDB001422"
        Me.txtDB001422.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001422.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001422.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001422.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001422.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001422.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001422.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001422.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001422.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001422.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001422.Properties.MaxLength = 11
        Me.txtDB001422.Properties.NullText = "0"
        Me.txtDB001422.Properties.NullValuePrompt = "0"
        Me.txtDB001422.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001422.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001422.TabIndex = 23
        '
        'txtDB001421
        '
        Me.txtDB001421.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001421.Location = New System.Drawing.Point(5, 205)
        Me.txtDB001421.Name = "txtDB001421"
        Me.txtDB001421.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001421.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001421.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001421.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001421.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001421.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001421.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001421.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001421.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001421.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001421.Properties.MaxLength = 11
        Me.txtDB001421.Properties.NullText = "0"
        Me.txtDB001421.Properties.NullValuePrompt = "0"
        Me.txtDB001421.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001421.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001421.TabIndex = 21
        '
        'txtDB001420
        '
        Me.txtDB001420.EditValue = "0"
        Me.txtDB001420.Location = New System.Drawing.Point(643, 152)
        Me.txtDB001420.Name = "txtDB001420"
        Me.txtDB001420.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001420.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001420.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001420.Properties.MaxLength = 2
        Me.txtDB001420.Properties.NullText = "0"
        Me.txtDB001420.Properties.NullValuePrompt = "0"
        Me.txtDB001420.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001420.Size = New System.Drawing.Size(50, 20)
        Me.txtDB001420.TabIndex = 18
        '
        'txtDB001419
        '
        Me.txtDB001419.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001419.Location = New System.Drawing.Point(473, 152)
        Me.txtDB001419.Name = "txtDB001419"
        Me.txtDB001419.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001419.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001419.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001419.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001419.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001419.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001419.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001419.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001419.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001419.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001419.Properties.MaxLength = 11
        Me.txtDB001419.Properties.NullText = "0"
        Me.txtDB001419.Properties.NullValuePrompt = "0"
        Me.txtDB001419.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001419.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001419.TabIndex = 16
        '
        'txtDB001417
        '
        Me.txtDB001417.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001417.Location = New System.Drawing.Point(161, 152)
        Me.txtDB001417.Name = "txtDB001417"
        Me.txtDB001417.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001417.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001417.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001417.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001417.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001417.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001417.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001417.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001417.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001417.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001417.Properties.MaxLength = 11
        Me.txtDB001417.Properties.NullText = "0"
        Me.txtDB001417.Properties.NullValuePrompt = "0"
        Me.txtDB001417.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001417.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001417.TabIndex = 12
        '
        'txtDB001416
        '
        Me.txtDB001416.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001416.Location = New System.Drawing.Point(5, 152)
        Me.txtDB001416.Name = "txtDB001416"
        Me.txtDB001416.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001416.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001416.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001416.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001416.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001416.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001416.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001416.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001416.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001416.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001416.Properties.MaxLength = 11
        Me.txtDB001416.Properties.NullText = "0"
        Me.txtDB001416.Properties.NullValuePrompt = "0"
        Me.txtDB001416.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001416.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001416.TabIndex = 10
        '
        'txtDB001415
        '
        Me.txtDB001415.EditValue = ""
        Me.txtDB001415.Location = New System.Drawing.Point(580, 74)
        Me.txtDB001415.Name = "txtDB001415"
        Me.txtDB001415.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001415.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001415.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        Me.txtDB001415.Properties.MaskSettings.Set("mask", "00/00/0000")
        Me.txtDB001415.Properties.MaxLength = 10
        Me.txtDB001415.Size = New System.Drawing.Size(92, 20)
        Me.txtDB001415.TabIndex = 7
        '
        'txtDB001413
        '
        Me.txtDB001413.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001413.Location = New System.Drawing.Point(424, 74)
        Me.txtDB001413.Name = "txtDB001413"
        Me.txtDB001413.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001413.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001413.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001413.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001413.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001413.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001413.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001413.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001413.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001413.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001413.Properties.MaxLength = 11
        Me.txtDB001413.Properties.NullText = "0"
        Me.txtDB001413.Properties.NullValuePrompt = "0"
        Me.txtDB001413.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001413.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001413.TabIndex = 5
        '
        'txtDB001412
        '
        Me.txtDB001412.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001412.Location = New System.Drawing.Point(268, 74)
        Me.txtDB001412.Name = "txtDB001412"
        Me.txtDB001412.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001412.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001412.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001412.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001412.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001412.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001412.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001412.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001412.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001412.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001412.Properties.MaxLength = 11
        Me.txtDB001412.Properties.NullText = "0"
        Me.txtDB001412.Properties.NullValuePrompt = "0"
        Me.txtDB001412.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001412.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001412.TabIndex = 3
        '
        'cmbDB001411
        '
        Me.cmbDB001411.Location = New System.Drawing.Point(5, 74)
        Me.cmbDB001411.Name = "cmbDB001411"
        Me.cmbDB001411.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cmbDB001411.Size = New System.Drawing.Size(257, 20)
        Me.cmbDB001411.TabIndex = 1
        '
        'Label365
        '
        Me.Label365.AutoSize = True
        Me.Label365.Location = New System.Drawing.Point(370, 248)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(100, 13)
        Me.Label365.TabIndex = 33
        Me.Label365.Text = "427 - Codice fiscale"
        '
        'Label364
        '
        Me.Label364.AutoSize = True
        Me.Label364.Location = New System.Drawing.Point(204, 248)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(100, 13)
        Me.Label364.TabIndex = 31
        Me.Label364.Text = "426 - Codice fiscale"
        '
        'Label363
        '
        Me.Label363.AutoSize = True
        Me.Label363.Location = New System.Drawing.Point(38, 248)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(100, 13)
        Me.Label363.TabIndex = 29
        Me.Label363.Text = "425 - Codice fiscale"
        '
        'Label362
        '
        Me.Label362.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label362.Location = New System.Drawing.Point(6, 228)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(496, 20)
        Me.Label362.TabIndex = 28
        Me.Label362.Text = "                                                     IDENTIFICATIVO DEL FONDO                                                    "
        Me.Label362.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label361
        '
        Me.Label361.AutoSize = True
        Me.Label361.Location = New System.Drawing.Point(475, 189)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(200, 13)
        Me.Label361.TabIndex = 26
        Me.Label361.Text = "424 - Codice fiscale del familiare a carico"
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.Color.Transparent
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(317, 188)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(152, 14)
        Me.Label134.TabIndex = 24
        Me.Label134.Text = "423 - Non dedotti"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label135
        '
        Me.Label135.BackColor = System.Drawing.Color.Transparent
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(162, 188)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(152, 14)
        Me.Label135.TabIndex = 22
        Me.Label135.Text = "422 - Dedotti"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label136
        '
        Me.Label136.BackColor = System.Drawing.Color.Transparent
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(7, 188)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(152, 14)
        Me.Label136.TabIndex = 20
        Me.Label136.Text = "421 - Versati"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label133
        '
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(13, 175)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(827, 13)
        Me.Label133.TabIndex = 19
        Me.Label133.Text = resources.GetString("Label133.Text")
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.Color.Transparent
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(627, 115)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(102, 34)
        Me.Label132.TabIndex = 17
        Me.Label132.Text = "420 - Annui residui"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label131
        '
        Me.Label131.BackColor = System.Drawing.Color.Transparent
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(472, 115)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(152, 34)
        Me.Label131.TabIndex = 15
        Me.Label131.Text = "419 - Differenziale"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label128
        '
        Me.Label128.BackColor = System.Drawing.Color.Transparent
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(317, 115)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(152, 34)
        Me.Label128.TabIndex = 13
        Me.Label128.Text = "418 - Importo totale"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label129
        '
        Me.Label129.BackColor = System.Drawing.Color.Transparent
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(153, 115)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(172, 34)
        Me.Label129.TabIndex = 11
        Me.Label129.Text = "417 - Imp. ecc. escl. dai redditi di cui ai punti 1, 2, 3, 4 e 5"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label130
        '
        Me.Label130.BackColor = System.Drawing.Color.Transparent
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(7, 115)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(152, 34)
        Me.Label130.TabIndex = 9
        Me.Label130.Text = "416 - Versati nell’anno"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label127
        '
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(7, 102)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(827, 13)
        Me.Label127.TabIndex = 8
        Me.Label127.Text = "                                                            CONTRIBUTI PREVIDENZA COMPLEMENTARE LAVORATORI DI PRIMA OCCUPAZIONE                                                            "
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label126
        '
        Me.Label126.Location = New System.Drawing.Point(582, 29)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(93, 43)
        Me.Label126.TabIndex = 6
        Me.Label126.Text = "415 - Data iscrizione al fondo"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label122
        '
        Me.Label122.BackColor = System.Drawing.Color.Transparent
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(425, 23)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(152, 48)
        Me.Label122.TabIndex = 4
        Me.Label122.Text = "413 - Contr. prev. compl. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "non dedotti dai redditi" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "di cui a" &
    "i punti 1, 2, 3, 4 e 5"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label123
        '
        Me.Label123.BackColor = System.Drawing.Color.Transparent
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(282, 23)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(137, 49)
        Me.Label123.TabIndex = 2
        Me.Label123.Text = "412 - Contr. prev. compl. dedotti dai redditi di cui ai punti 1, 2, 3, 4 e 5"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(7, 58)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(164, 13)
        Me.Label124.TabIndex = 0
        Me.Label124.Text = "411 - Previdenza complementare"
        '
        'GroupControl17
        '
        Me.GroupControl17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl17.Controls.Add(Me.chkDB001444)
        Me.GroupControl17.Controls.Add(Me.txtDB001443)
        Me.GroupControl17.Controls.Add(Me.txtDB001442)
        Me.GroupControl17.Controls.Add(Me.txtDB001441)
        Me.GroupControl17.Controls.Add(Me.txtDB001440)
        Me.GroupControl17.Controls.Add(Me.txtDB001439)
        Me.GroupControl17.Controls.Add(Me.txtDB001438)
        Me.GroupControl17.Controls.Add(Me.txtDB001437)
        Me.GroupControl17.Controls.Add(Me.cmbDB001436)
        Me.GroupControl17.Controls.Add(Me.txtDB001435)
        Me.GroupControl17.Controls.Add(Me.cmbDB001434)
        Me.GroupControl17.Controls.Add(Me.txtDB001433)
        Me.GroupControl17.Controls.Add(Me.cmbDB001432)
        Me.GroupControl17.Controls.Add(Me.txtDB001431)
        Me.GroupControl17.Controls.Add(Me.Label415)
        Me.GroupControl17.Controls.Add(Me.Label414)
        Me.GroupControl17.Controls.Add(Me.Label413)
        Me.GroupControl17.Controls.Add(Me.Label411)
        Me.GroupControl17.Controls.Add(Me.Label412)
        Me.GroupControl17.Controls.Add(Me.Label409)
        Me.GroupControl17.Controls.Add(Me.Label410)
        Me.GroupControl17.Controls.Add(Me.Label408)
        Me.GroupControl17.Controls.Add(Me.Label367)
        Me.GroupControl17.Controls.Add(Me.Label366)
        Me.GroupControl17.Controls.Add(Me.Label140)
        Me.GroupControl17.Controls.Add(Me.Label139)
        Me.GroupControl17.Controls.Add(Me.Label138)
        Me.GroupControl17.Controls.Add(Me.Label137)
        Me.GroupControl17.Location = New System.Drawing.Point(3, 301)
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.Size = New System.Drawing.Size(871, 202)
        Me.GroupControl17.TabIndex = 1
        Me.GroupControl17.Text = "ONERI DEDUCIBILI"
        '
        'chkDB001444
        '
        Me.chkDB001444.Location = New System.Drawing.Point(206, 171)
        Me.chkDB001444.Name = "chkDB001444"
        Me.chkDB001444.Properties.Caption = "444 - Assicurazioni sanitarie"
        Me.chkDB001444.Size = New System.Drawing.Size(183, 20)
        Me.chkDB001444.TabIndex = 27
        '
        'txtDB001443
        '
        Me.txtDB001443.Location = New System.Drawing.Point(29, 171)
        Me.txtDB001443.Name = "txtDB001443"
        Me.txtDB001443.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001443.Properties.MaxLength = 16
        Me.txtDB001443.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001443.TabIndex = 26
        '
        'txtDB001442
        '
        Me.txtDB001442.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001442.Location = New System.Drawing.Point(629, 132)
        Me.txtDB001442.Name = "txtDB001442"
        Me.txtDB001442.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001442.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001442.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001442.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001442.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001442.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001442.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001442.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001442.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001442.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001442.Properties.MaxLength = 11
        Me.txtDB001442.Properties.NullText = "0"
        Me.txtDB001442.Properties.NullValuePrompt = "0"
        Me.txtDB001442.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001442.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001442.TabIndex = 24
        '
        'txtDB001441
        '
        Me.txtDB001441.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001441.Location = New System.Drawing.Point(473, 132)
        Me.txtDB001441.Name = "txtDB001441"
        Me.txtDB001441.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001441.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001441.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001441.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001441.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001441.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001441.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001441.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001441.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001441.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001441.Properties.MaxLength = 11
        Me.txtDB001441.Properties.NullText = "0"
        Me.txtDB001441.Properties.NullValuePrompt = "0"
        Me.txtDB001441.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001441.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001441.TabIndex = 22
        '
        'txtDB001440
        '
        Me.txtDB001440.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001440.Location = New System.Drawing.Point(317, 132)
        Me.txtDB001440.Name = "txtDB001440"
        Me.txtDB001440.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001440.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001440.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001440.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001440.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001440.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001440.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001440.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001440.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001440.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001440.Properties.MaxLength = 11
        Me.txtDB001440.Properties.NullText = "0"
        Me.txtDB001440.Properties.NullValuePrompt = "0"
        Me.txtDB001440.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001440.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001440.TabIndex = 20
        '
        'txtDB001439
        '
        Me.txtDB001439.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001439.Location = New System.Drawing.Point(161, 132)
        Me.txtDB001439.Name = "txtDB001439"
        Me.txtDB001439.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001439.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001439.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001439.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001439.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001439.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001439.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001439.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001439.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001439.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001439.Properties.MaxLength = 11
        Me.txtDB001439.Properties.NullText = "0"
        Me.txtDB001439.Properties.NullValuePrompt = "0"
        Me.txtDB001439.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001439.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001439.TabIndex = 18
        '
        'txtDB001438
        '
        Me.txtDB001438.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001438.Location = New System.Drawing.Point(5, 132)
        Me.txtDB001438.Name = "txtDB001438"
        Me.txtDB001438.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001438.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001438.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001438.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001438.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001438.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001438.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001438.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001438.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001438.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001438.Properties.MaxLength = 11
        Me.txtDB001438.Properties.NullText = "0"
        Me.txtDB001438.Properties.NullValuePrompt = "0"
        Me.txtDB001438.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001438.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001438.TabIndex = 16
        '
        'txtDB001437
        '
        Me.txtDB001437.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001437.Location = New System.Drawing.Point(745, 62)
        Me.txtDB001437.Name = "txtDB001437"
        Me.txtDB001437.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001437.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001437.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001437.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001437.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001437.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001437.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
    End Sub
End Class
