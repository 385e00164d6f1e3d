Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        CType(Me.txtDB001576.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001576.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001576.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001576.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDB001576.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001576.Properties.MaxLength = 11
        Me.txtDB001576.Properties.NullText = "0"
        Me.txtDB001576.Properties.NullValuePrompt = "0"
        Me.txtDB001576.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001576.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001576.TabIndex = 11
        Me.txtDB001575.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001575.Location = New System.Drawing.Point(456, 68)
        Me.txtDB001575.Name = "txtDB001575"
        Me.txtDB001575.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001575.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001575.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001575.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001575.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001575.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001575.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001575.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001575.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDB001575.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001575.Properties.MaxLength = 11
        Me.txtDB001575.Properties.NullText = "0"
        Me.txtDB001575.Properties.NullValuePrompt = "0"
        Me.txtDB001575.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001575.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001575.TabIndex = 9
        Me.txtDB001574.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001574.Location = New System.Drawing.Point(326, 68)
        Me.txtDB001574.Name = "txtDB001574"
        Me.txtDB001574.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001574.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001574.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001574.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001574.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001574.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001574.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001574.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001574.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDB001574.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001574.Properties.MaxLength = 11
        Me.txtDB001574.Properties.NullText = "0"
        Me.txtDB001574.Properties.NullValuePrompt = "0"
        Me.txtDB001574.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001574.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001574.TabIndex = 7
        Me.txtDB001573.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001573.Location = New System.Drawing.Point(196, 68)
        Me.txtDB001573.Name = "txtDB001573"
        Me.txtDB001573.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001573.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001573.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001573.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001573.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001573.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001573.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001573.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001573.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDB001573.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001573.Properties.MaxLength = 11
        Me.txtDB001573.Properties.NullText = "0"
        Me.txtDB001573.Properties.NullValuePrompt = "0"
        Me.txtDB001573.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001573.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001573.TabIndex = 5
        Me.txtDB001572.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001572.Location = New System.Drawing.Point(90, 68)
        Me.txtDB001572.Name = "txtDB001572"
        Me.txtDB001572.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001572.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001572.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001572.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001572.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001572.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001572.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001572.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001572.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDB001572.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001572.Properties.MaxLength = 11
        Me.txtDB001572.Properties.NullText = "0"
        Me.txtDB001572.Properties.NullValuePrompt = "0"
        Me.txtDB001572.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001572.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001572.TabIndex = 3
        Me.Label384.BackColor = System.Drawing.Color.Transparent
        Me.Label384.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label384.Location = New System.Drawing.Point(573, 38)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(100, 27)
        Me.Label384.TabIndex = 10
        Me.Label384.Text = "576 - Imposta sostitutiva"
        Me.Label384.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmbDB001571.Location = New System.Drawing.Point(14, 68)
        Me.cmbDB001571.Name = "cmbDB001571"
        Me.cmbDB001571.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.cmbDB001571.Size = New System.Drawing.Size(53, 20)
        Me.cmbDB001571.TabIndex = 1
        Me.Label781.BackColor = System.Drawing.Color.Transparent
        Me.Label781.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label781.Location = New System.Drawing.Point(598, 197)
        Me.Label781.Name = "Label781"
        Me.Label781.Size = New System.Drawing.Size(143, 40)
        Me.Label781.TabIndex = 48
        Me.Label781.Text = "602 - di cui sottoforma di riscatto di periodo non coperti da contribuzione"
        Me.Label781.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label763.BackColor = System.Drawing.Color.Transparent
        Me.Label763.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label763.Location = New System.Drawing.Point(370, 197)
        Me.Label763.Name = "Label763"
        Me.Label763.Size = New System.Drawing.Size(100, 40)
        Me.Label763.TabIndex = 44
        Me.Label763.Text = "600 - Benefit di cui all'art. 51 comma 3 del Tuir"
        Me.Label763.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label431.BackColor = System.Drawing.Color.Transparent
        Me.Label431.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label431.Location = New System.Drawing.Point(627, 91)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(146, 27)
        Me.Label431.TabIndex = 22
        Me.Label431.Text = "582 - di cui sottof. di risc. di per. non coperti da contr."
        Me.Label431.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label382.BackColor = System.Drawing.Color.Transparent
        Me.Label382.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label382.Location = New System.Drawing.Point(322, 91)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(137, 27)
        Me.Label382.TabIndex = 18
        Me.Label382.Text = "580 - di cui Benefit ai sensi dell'Art.51 comma 3 del Tuir"
        Me.Label382.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label689.BackColor = System.Drawing.Color.Transparent
        Me.Label689.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label689.Location = New System.Drawing.Point(692, 334)
        Me.Label689.Name = "Label689"
        Me.Label689.Size = New System.Drawing.Size(130, 27)
        Me.Label689.TabIndex = 71
        Me.Label689.Text = "620 - Benefit di cui all'art. 51 comma 4 del Tuir"
        Me.Label689.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label688.BackColor = System.Drawing.Color.Transparent
        Me.Label688.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label688.Location = New System.Drawing.Point(250, 197)
        Me.Label688.Name = "Label688"
        Me.Label688.Size = New System.Drawing.Size(100, 40)
        Me.Label688.TabIndex = 42
        Me.Label688.Text = "599 - Benefit di cui all'art. 51 comma 4 del Tuir"
        Me.Label688.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label146.BackColor = System.Drawing.Color.Transparent
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(190, 91)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(130, 27)
        Me.Label146.TabIndex = 16
        Me.Label146.Text = "579 - Benefit di cui all'art. 51 comma 4 del Tuir"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label687.BackColor = System.Drawing.Color.Transparent
        Me.Label687.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label687.Location = New System.Drawing.Point(570, 144)
        Me.Label687.Name = "Label687"
        Me.Label687.Size = New System.Drawing.Size(162, 27)
        Me.Label687.TabIndex = 34
        Me.Label687.Text = "595 - di cui sottoforma di contributI di assistenza sanitaria"
        Me.Label687.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(453, 23)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(114, 42)
        Me.Label145.TabIndex = 8
        Me.Label145.Text = "575 - di cui sottoforma di contributi di assistenza sanitaria"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label147.BackColor = System.Drawing.Color.Transparent
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(342, 144)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(210, 27)
        Me.Label147.TabIndex = 32
        Me.Label147.Text = "594 - di cui sottoforma di contributo alle forme pensionistiche complementari"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label144.BackColor = System.Drawing.Color.Transparent
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(302, 23)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(151, 42)
        Me.Label144.TabIndex = 6
        Me.Label144.Text = "574 - di cui sottoforma di contributo alle forme pensionistiche complementari"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label643.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label643.Location = New System.Drawing.Point(21, 271)
        Me.Label643.Name = "Label643"
        Me.Label643.Size = New System.Drawing.Size(797, 13)
        Me.Label643.TabIndex = 52
        Me.Label643.Text = resources.GetString("Label643.Text")
        Me.Label643.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label642.BackColor = System.Drawing.Color.Transparent
        Me.Label642.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label642.Location = New System.Drawing.Point(11, 284)
        Me.Label642.Name = "Label642"
        Me.Label642.Size = New System.Drawing.Size(236, 27)
        Me.Label642.TabIndex = 53
        Me.Label642.Text = "611 - Somma già assoggettata ad imposta sostitutiva da assoggettare a tassazione o" & _
        "rd."
        Me.Label642.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label641.BackColor = System.Drawing.Color.Transparent
        Me.Label641.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label641.Location = New System.Drawing.Point(261, 284)
        Me.Label641.Name = "Label641"
        Me.Label641.Size = New System.Drawing.Size(222, 27)
        Me.Label641.TabIndex = 55
        Me.Label641.Text = "612 - Somme già assoggettate a tassazione ordinaria da assogg. ad imposta sost."
        Me.Label641.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label652.BackColor = System.Drawing.Color.Transparent
        Me.Label652.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label652.Location = New System.Drawing.Point(514, 337)
        Me.Label652.Name = "Label652"
        Me.Label652.Size = New System.Drawing.Size(173, 27)
        Me.Label652.TabIndex = 69
        Me.Label652.Text = "619 - Premi di risultato assoggettati a tassazione ordinaria"
        Me.Label652.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label640.BackColor = System.Drawing.Color.Transparent
        Me.Label640.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label640.Location = New System.Drawing.Point(742, 298)
        Me.Label640.Name = "Label640"
        Me.Label640.Size = New System.Drawing.Size(85, 13)
        Me.Label640.TabIndex = 59
        Me.Label640.Text = "614 - codice"
        Me.Label640.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label639.AutoSize = True
        Me.Label639.Location = New System.Drawing.Point(513, 296)
        Me.Label639.Name = "Label639"
        Me.Label639.Size = New System.Drawing.Size(100, 13)
        Me.Label639.TabIndex = 57
        Me.Label639.Text = "613 - Codice fiscale"
        Me.Label645.BackColor = System.Drawing.Color.Transparent
        Me.Label645.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label645.Location = New System.Drawing.Point(28, 337)
        Me.Label645.Name = "Label645"
        Me.Label645.Size = New System.Drawing.Size(169, 27)
        Me.Label645.TabIndex = 61
        Me.Label645.Text = "615 - Premi di risultato assoggettati ad imposta sostitutiva"
        Me.Label645.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label660.BackColor = System.Drawing.Color.Transparent
        Me.Label660.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label660.Location = New System.Drawing.Point(28, 197)
        Me.Label660.Name = "Label660"
        Me.Label660.Size = New System.Drawing.Size(100, 40)
        Me.Label660.TabIndex = 38
        Me.Label660.Text = "597 - Imposta sostitutiva sospesa"
        Me.Label660.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label385.BackColor = System.Drawing.Color.Transparent
        Me.Label385.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label385.Location = New System.Drawing.Point(672, 36)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(133, 27)
        Me.Label385.TabIndex = 12
        Me.Label385.Text = "577 - Imposta sostitutiva sospesa"
        Me.Label385.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label653.BackColor = System.Drawing.Color.Transparent
        Me.Label653.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label653.Location = New System.Drawing.Point(408, 334)
        Me.Label653.Name = "Label653"
        Me.Label653.Size = New System.Drawing.Size(100, 27)
        Me.Label653.TabIndex = 67
        Me.Label653.Text = "618 - Imposta sostitutiva sospesa"
        Me.Label653.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label659.BackColor = System.Drawing.Color.Transparent
        Me.Label659.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label659.Location = New System.Drawing.Point(731, 144)
        Me.Label659.Name = "Label659"
        Me.Label659.Size = New System.Drawing.Size(133, 27)
        Me.Label659.TabIndex = 36
        Me.Label659.Text = "596 - Imposta sostitutiva"
        Me.Label659.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label654.BackColor = System.Drawing.Color.Transparent
        Me.Label654.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label654.Location = New System.Drawing.Point(302, 334)
        Me.Label654.Name = "Label654"
        Me.Label654.Size = New System.Drawing.Size(100, 27)
        Me.Label654.TabIndex = 65
        Me.Label654.Text = "617 - Imposta sostitutiva"
        Me.Label654.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label658.BackColor = System.Drawing.Color.Transparent
        Me.Label658.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label658.Location = New System.Drawing.Point(250, 144)
        Me.Label658.Name = "Label658"
        Me.Label658.Size = New System.Drawing.Size(100, 27)
        Me.Label658.TabIndex = 30
        Me.Label658.Text = "593 - Benefit"
        Me.Label658.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label383.BackColor = System.Drawing.Color.Transparent
        Me.Label383.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label383.Location = New System.Drawing.Point(196, 38)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(100, 27)
        Me.Label383.TabIndex = 4
        Me.Label383.Text = "573 - Benefit"
        Me.Label383.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label657.BackColor = System.Drawing.Color.Transparent
        Me.Label657.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label657.Location = New System.Drawing.Point(131, 197)
        Me.Label657.Name = "Label657"
        Me.Label657.Size = New System.Drawing.Size(112, 40)
        Me.Label657.TabIndex = 40
        Me.Label657.Text = "598 - Premi di risultato assoggettati a tassazione ordinaria"
        Me.Label657.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label638.BackColor = System.Drawing.Color.Transparent
        Me.Label638.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label638.Location = New System.Drawing.Point(11, 91)
        Me.Label638.Name = "Label638"
        Me.Label638.Size = New System.Drawing.Size(173, 27)
        Me.Label638.TabIndex = 14
        Me.Label638.Text = "578 - Premi di risultato assoggettati a tassazione ordinaria"
        Me.Label638.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label655.BackColor = System.Drawing.Color.Transparent
        Me.Label655.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label655.Location = New System.Drawing.Point(196, 335)
        Me.Label655.Name = "Label655"
        Me.Label655.Size = New System.Drawing.Size(100, 27)
        Me.Label655.TabIndex = 63
        Me.Label655.Text = "616 - Benefit"
        Me.Label655.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label656.BackColor = System.Drawing.Color.Transparent
        Me.Label656.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label656.Location = New System.Drawing.Point(91, 144)
        Me.Label656.Name = "Label656"
        Me.Label656.Size = New System.Drawing.Size(163, 27)
        Me.Label656.TabIndex = 28
        Me.Label656.Text = "592 - Premi di risultato assoggettati a imposta sostitutiva"
        Me.Label656.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label336.BackColor = System.Drawing.Color.Transparent
        Me.Label336.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label336.Location = New System.Drawing.Point(87, 23)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(107, 42)
        Me.Label336.TabIndex = 2
        Me.Label336.Text = "572 - Premi di risultato assoggettati a imposta sostitutiva"
        Me.Label336.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label644.BackColor = System.Drawing.Color.Transparent
        Me.Label644.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label644.Location = New System.Drawing.Point(11, 158)
        Me.Label644.Name = "Label644"
        Me.Label644.Size = New System.Drawing.Size(74, 13)
        Me.Label644.TabIndex = 26
        Me.Label644.Text = "591 - codice"
        Me.Label644.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label335.BackColor = System.Drawing.Color.Transparent
        Me.Label335.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label335.Location = New System.Drawing.Point(7, 52)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(74, 13)
        Me.Label335.TabIndex = 0
        Me.Label335.Text = "571 - codice"
        Me.Label335.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG9
        '
        Me.UiTabPageG9.Controls.Add(Me.GroupControl67)
        Me.UiTabPageG9.Controls.Add(Me.GroupControl66)
        Me.UiTabPageG9.Controls.Add(Me.GroupControl65)
        Me.UiTabPageG9.Name = "UiTabPageG9"
        Me.UiTabPageG9.Size = New System.Drawing.Size(884, 521)
        Me.UiTabPageG9.Text = "FISCALI pag.9"
        '
        'GroupControl67
        '
        Me.GroupControl67.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl67.Controls.Add(Me.txtDB001663)
        Me.GroupControl67.Controls.Add(Me.Label856)
        Me.GroupControl67.Controls.Add(Me.txtDB001662)
        Me.GroupControl67.Controls.Add(Me.Label855)
        Me.GroupControl67.Controls.Add(Me.txtDB001658)
        Me.GroupControl67.Controls.Add(Me.Label854)
        Me.GroupControl67.Controls.Add(Me.txtDB001661)
        Me.GroupControl67.Controls.Add(Me.txtDB001660)
        Me.GroupControl67.Controls.Add(Me.txtDB001659)
        Me.GroupControl67.Controls.Add(Me.Label849)
        Me.GroupControl67.Controls.Add(Me.Label850)
        Me.GroupControl67.Controls.Add(Me.Label851)
        Me.GroupControl67.Controls.Add(Me.txtDB001657)
        Me.GroupControl67.Controls.Add(Me.txtDB001656)
        Me.GroupControl67.Controls.Add(Me.Label852)
        Me.GroupControl67.Controls.Add(Me.Label853)
        Me.GroupControl67.Location = New System.Drawing.Point(3, 88)
        Me.GroupControl67.Name = "GroupControl67"
        Me.GroupControl67.Size = New System.Drawing.Size(871, 126)
        Me.GroupControl67.TabIndex = 1
        Me.GroupControl67.Text = "SEZIONE MANCE EROGATE DA ALTRI SOGGETTI"
        '
        'txtDB001663
        '
        Me.txtDB001663.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001663.Location = New System.Drawing.Point(585, 96)
        Me.txtDB001663.Name = "txtDB001663"
        Me.txtDB001663.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001663.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001663.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001663.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001663.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001663.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001663.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001663.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001663.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDB001663.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001663.Properties.MaxLength = 11
        Me.txtDB001663.Properties.NullText = "0"
        Me.txtDB001663.Properties.NullValuePrompt = "0"
        Me.txtDB001663.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001663.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001663.TabIndex = 15
        '
        'Label856
        '
        Me.Label856.BackColor = System.Drawing.Color.Transparent
        Me.Label856.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label856.Location = New System.Drawing.Point(565, 78)
        Me.Label856.Name = "Label856"
        Me.Label856.Size = New System.Drawing.Size(136, 15)
        Me.Label856.TabIndex = 14
        Me.Label856.Text = "663 - Mance assoggettate ad imposta ordinaria"
        Me.Label856.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001662
        '
        Me.txtDB001662.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001662.Location = New System.Drawing.Point(413, 96)
        Me.txtDB001662.Name = "txtDB001662"
        Me.txtDB001662.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001662.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001662.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001662.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001662.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001662.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001662.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001662.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001662.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDB001662.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001662.Properties.MaxLength = 11
        Me.txtDB001662.Properties.NullText = "0"
        Me.txtDB001662.Properties.NullValuePrompt = "0"
        Me.txtDB001662.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001662.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001662.TabIndex = 13
        '
        'Label855
        '
        Me.Label855.BackColor = System.Drawing.Color.Transparent
        Me.Label855.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label855.Location = New System.Drawing.Point(392, 78)
        Me.Label855.Name = "Label855"
        Me.Label855.Size = New System.Drawing.Size(167, 15)
        Me.Label855.TabIndex = 12
        Me.Label855.Text = "662 - imposta sostitutiva sospesa"
        Me.Label855.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001658
        '
        Me.txtDB001658.Location = New System.Drawing.Point(500, 55)
        Me.txtDB001658.Name = "txtDB001658"
        Me.txtDB001658.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001658.Properties.MaxLength = 16
        Me.txtDB001658.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001658.TabIndex = 5
        '
        'Label854
        '
        Me.Label854.AutoSize = True
        Me.Label854.Location = New System.Drawing.Point(500, 39)
        Me.Label854.Name = "Label854"
        Me.Label854.Size = New System.Drawing.Size(100, 13)
        Me.Label854.TabIndex = 4
        Me.Label854.Text = "658 - Codice fiscale"
        '
        'txtDB001661
        '
        Me.txtDB001661.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001661.Location = New System.Drawing.Point(258, 96)
        Me.txtDB001661.Name = "txtDB001661"
        Me.txtDB001661.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001661.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001661.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001661.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001661.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001661.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001661.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001661.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001661.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDB001661.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001661.Properties.MaxLength = 11
        Me.txtDB001661.Properties.NullText = "0"
        Me.txtDB001661.Properties.NullValuePrompt = "0"
        Me.txtDB001661.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001661.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001661.TabIndex = 11
        '
        'txtDB001660
        '
        Me.txtDB001660.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001660.Location = New System.Drawing.Point(63, 99)
        Me.txtDB001660.Name = "txtDB001660"
        Me.txtDB001660.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001660.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001660.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001660.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001660.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001660.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001660.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001660.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001660.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDB001660.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001660.Properties.MaxLength = 11
        Me.txtDB001660.Properties.NullText = "0"
        Me.txtDB001660.Properties.NullValuePrompt = "0"
        Me.txtDB001660.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001660.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001660.TabIndex = 9
        '
        'txtDB001659
        '
        Me.txtDB001659.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001659.Location = New System.Drawing.Point(694, 55)
        Me.txtDB001659.Name = "txtDB001659"
        Me.txtDB001659.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001659.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001659.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001659.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001659.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001659.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001659.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001659.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001659.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDB001659.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001659.Properties.MaxLength = 11
        Me.txtDB001659.Properties.NullText = "0"
        Me.txtDB001659.Properties.NullValuePrompt = "0"
        Me.txtDB001659.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001659.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001659.TabIndex = 7
        '
        'Label849
        '
        Me.Label849.BackColor = System.Drawing.Color.Transparent
        Me.Label849.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label849.Location = New System.Drawing.Point(250, 78)
        Me.Label849.Name = "Label849"
        Me.Label849.Size = New System.Drawing.Size(136, 15)
        Me.Label849.TabIndex = 10
        Me.Label849.Text = "661 - Imposta sostitutiva"
        Me.Label849.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label850
        '
        Me.Label850.BackColor = System.Drawing.Color.Transparent
        Me.Label850.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label850.Location = New System.Drawing.Point(5, 78)
        Me.Label850.Name = "Label850"
        Me.Label850.Size = New System.Drawing.Size(239, 15)
        Me.Label850.TabIndex = 8
        Me.Label850.Text = "660 - Mance assoggettate ad imposta sostitutiva"
        Me.Label850.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label851
        '
        Me.Label851.BackColor = System.Drawing.Color.Transparent
        Me.Label851.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label851.Location = New System.Drawing.Point(667, 23)
        Me.Label851.Name = "Label851"
        Me.Label851.Size = New System.Drawing.Size(142, 29)
        Me.Label851.TabIndex = 6
        Me.Label851.Text = "659 -Reddito settore turistico"
        Me.Label851.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001657
        '
        Me.txtDB001657.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001657.Location = New System.Drawing.Point(321, 55)
        Me.txtDB001657.Name = "txtDB001657"
        Me.txtDB001657.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001657.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001657.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001657.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001657.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001657.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001657.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001657.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001657.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDB001657.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001657.Properties.MaxLength = 11
        Me.txtDB001657.Properties.NullText = "0"
        Me.txtDB001657.Properties.NullValuePrompt = "0"
        Me.txtDB001657.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001657.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001657.TabIndex = 3
        '
        'txtDB001656
        '
        Me.txtDB001656.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001656.Location = New System.Drawing.Point(63, 56)
        Me.txtDB001656.Name = "txtDB001656"
        Me.txtDB001656.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001656.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001656.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001656.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001656.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001656.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001656.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001656.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001656.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDB001656.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001656.Properties.MaxLength = 11
        Me.txtDB001656.Properties.NullText = "0"
        Me.txtDB001656.Properties.NullValuePrompt = "0"
        Me.txtDB001656.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001656.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001656.TabIndex = 1
        '
        'Label852
        '
        Me.Label852.BackColor = System.Drawing.Color.Transparent
        Me.Label852.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label852.Location = New System.Drawing.Point(250, 23)
        Me.Label852.Name = "Label852"
        Me.Label852.Size = New System.Drawing.Size(244, 30)
        Me.Label852.TabIndex = 2
        Me.Label852.Text = "657 - Somme già assoggettate a tassazione ordinaria da assoggettare ad imposta so" & _
        "stitutiva"
        Me.Label852.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label853
        '
        Me.Label853.BackColor = System.Drawing.Color.Transparent
        Me.Label853.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label853.Location = New System.Drawing.Point(5, 23)
        Me.Label853.Name = "Label853"
        Me.Label853.Size = New System.Drawing.Size(239, 30)
        Me.Label853.TabIndex = 0
        Me.Label853.Text = "656 - Somme già assoggettate ad imposta sostitutiva da assoggettare a tassazione " & _
        "ordinaria"
        Me.Label853.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl66
        '
        Me.GroupControl66.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl66.Controls.Add(Me.txtDB001655)
        Me.GroupControl66.Controls.Add(Me.txtDB001654)
        Me.GroupControl66.Controls.Add(Me.txtDB001653)
        Me.GroupControl66.Controls.Add(Me.Label848)
        Me.GroupControl66.Controls.Add(Me.Label106)
        Me.GroupControl66.Controls.Add(Me.Label105)
        Me.GroupControl66.Controls.Add(Me.txtDB001652)
        Me.GroupControl66.Controls.Add(Me.txtDB001651)
        Me.GroupControl66.Controls.Add(Me.Label103)
        Me.GroupControl66.Controls.Add(Me.Label104)
        Me.GroupControl66.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl66.Name = "GroupControl66"
        Me.GroupControl66.Size = New System.Drawing.Size(871, 79)
        Me.GroupControl66.TabIndex = 0
        Me.GroupControl66.Text = "SOMME ASSOGGETTATE AD IMPOSTA SOSTITUTIVA"
        '
        'txtDB001655
        '
        Me.txtDB001655.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001655.Location = New System.Drawing.Point(728, 53)
        Me.txtDB001655.Name = "txtDB001655"
        Me.txtDB001655.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001655.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001655.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001655.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001655.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001655.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001655.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001655.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001655.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDB001655.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001655.Properties.MaxLength = 11
        Me.txtDB001655.Properties.NullText = "0"
        Me.txtDB001655.Properties.NullValuePrompt = "0"
        Me.txtDB001655.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001655.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001655.TabIndex = 9
        '
        'txtDB001654
        '
        Me.txtDB001654.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001654.Location = New System.Drawing.Point(552, 53)
        Me.txtDB001654.Name = "txtDB001654"
        Me.txtDB001654.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001654.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001654.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001654.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001654.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001654.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001654.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
    End Sub

End Class
