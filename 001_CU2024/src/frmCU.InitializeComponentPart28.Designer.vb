Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart28()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        Me.txtDF001832.Properties.MaxLength = 11
        Me.txtDF001832.Properties.NullText = "0"
        Me.txtDF001832.Properties.NullValuePrompt = "0"
        Me.txtDF001832.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001832.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001832.TabIndex = 35
        Me.txtDF001831.Location = New System.Drawing.Point(163, 153)
        Me.txtDF001831.Name = "txtDF001831"
        Me.txtDF001831.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001831.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001831.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001831.Properties.MaxLength = 1
        Me.txtDF001831.Size = New System.Drawing.Size(24, 20)
        Me.txtDF001831.TabIndex = 33
        Me.txtDF001830.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001830.Location = New System.Drawing.Point(23, 153)
        Me.txtDF001830.Name = "txtDF001830"
        Me.txtDF001830.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001830.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001830.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001830.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001830.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001830.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001830.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001830.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001830.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDF001830.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001830.Properties.MaxLength = 11
        Me.txtDF001830.Properties.NullText = "0"
        Me.txtDF001830.Properties.NullValuePrompt = "0"
        Me.txtDF001830.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001830.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001830.TabIndex = 31
        Me.txtDF001829.Location = New System.Drawing.Point(768, 84)
        Me.txtDF001829.Name = "txtDF001829"
        Me.txtDF001829.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001829.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001829.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001829.Properties.MaxLength = 4
        Me.txtDF001829.Size = New System.Drawing.Size(40, 20)
        Me.txtDF001829.TabIndex = 20
        Me.txtDF001828.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001828.Location = New System.Drawing.Point(652, 84)
        Me.txtDF001828.Name = "txtDF001828"
        Me.txtDF001828.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001828.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001828.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001828.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001828.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001828.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001828.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001828.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001828.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDF001828.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001828.Properties.MaxLength = 11
        Me.txtDF001828.Properties.NullText = "0"
        Me.txtDF001828.Properties.NullValuePrompt = "0"
        Me.txtDF001828.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001828.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001828.TabIndex = 18
        Me.txtDF001827.EditValue = "0"
        Me.txtDF001827.Location = New System.Drawing.Point(608, 84)
        Me.txtDF001827.Name = "txtDF001827"
        Me.txtDF001827.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001827.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001827.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001827.Properties.MaxLength = 99
        Me.txtDF001827.Properties.NullText = "0"
        Me.txtDF001827.Properties.NullValuePrompt = "0"
        Me.txtDF001827.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001827.Size = New System.Drawing.Size(38, 20)
        Me.txtDF001827.TabIndex = 16
        Me.txtDF001826.EditValue = "0"
        Me.txtDF001826.Location = New System.Drawing.Point(554, 84)
        Me.txtDF001826.Name = "txtDF001826"
        Me.txtDF001826.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001826.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001826.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001826.Properties.MaxLength = 99
        Me.txtDF001826.Properties.NullText = "0"
        Me.txtDF001826.Properties.NullValuePrompt = "0"
        Me.txtDF001826.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001826.Size = New System.Drawing.Size(38, 20)
        Me.txtDF001826.TabIndex = 15
        Me.txtDF001825.Location = New System.Drawing.Point(518, 84)
        Me.txtDF001825.Name = "txtDF001825"
        Me.txtDF001825.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001825.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001825.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001825.Properties.MaxLength = 1
        Me.txtDF001825.Size = New System.Drawing.Size(30, 20)
        Me.txtDF001825.TabIndex = 13
        Me.txtDF001824.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001824.Location = New System.Drawing.Point(379, 84)
        Me.txtDF001824.Name = "txtDF001824"
        Me.txtDF001824.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001824.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001824.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001824.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001824.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001824.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001824.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001824.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001824.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDF001824.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001824.Properties.MaxLength = 11
        Me.txtDF001824.Properties.NullText = "0"
        Me.txtDF001824.Properties.NullValuePrompt = "0"
        Me.txtDF001824.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001824.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001824.TabIndex = 28
        Me.txtDF001823.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001823.Location = New System.Drawing.Point(303, 84)
        Me.txtDF001823.Name = "txtDF001823"
        Me.txtDF001823.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001823.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001823.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001823.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001823.Properties.MaskSettings.Set("mask", "f3")
        Me.txtDF001823.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001823.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001823.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001823.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDF001823.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001823.Properties.MaxLength = 11
        Me.txtDF001823.Properties.NullText = "0"
        Me.txtDF001823.Properties.NullValuePrompt = "0"
        Me.txtDF001823.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001823.Size = New System.Drawing.Size(56, 20)
        Me.txtDF001823.TabIndex = 27
        Me.txtDF001B22.EditValue = "0"
        Me.txtDF001B22.Location = New System.Drawing.Point(256, 84)
        Me.txtDF001B22.Name = "txtDF001B22"
        Me.txtDF001B22.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001B22.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001B22.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001B22.Properties.MaxLength = 99
        Me.txtDF001B22.Properties.NullText = "0"
        Me.txtDF001B22.Properties.NullValuePrompt = "0"
        Me.txtDF001B22.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001B22.Size = New System.Drawing.Size(38, 20)
        Me.txtDF001B22.TabIndex = 26
        Me.txtDF001A22.EditValue = "0"
        Me.txtDF001A22.Location = New System.Drawing.Point(212, 84)
        Me.txtDF001A22.Name = "txtDF001A22"
        Me.txtDF001A22.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001A22.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001A22.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001A22.Properties.MaxLength = 99
        Me.txtDF001A22.Properties.NullText = "0"
        Me.txtDF001A22.Properties.NullValuePrompt = "0"
        Me.txtDF001A22.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001A22.Size = New System.Drawing.Size(38, 20)
        Me.txtDF001A22.TabIndex = 25
        Me.txtDF001B21.EditValue = "0"
        Me.txtDF001B21.Location = New System.Drawing.Point(143, 84)
        Me.txtDF001B21.Name = "txtDF001B21"
        Me.txtDF001B21.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001B21.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001B21.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001B21.Properties.MaxLength = 99
        Me.txtDF001B21.Properties.NullText = "0"
        Me.txtDF001B21.Properties.NullValuePrompt = "0"
        Me.txtDF001B21.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001B21.Size = New System.Drawing.Size(38, 20)
        Me.txtDF001B21.TabIndex = 24
        Me.txtDF001A21.EditValue = "0"
        Me.txtDF001A21.Location = New System.Drawing.Point(99, 84)
        Me.txtDF001A21.Name = "txtDF001A21"
        Me.txtDF001A21.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001A21.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001A21.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001A21.Properties.MaxLength = 99
        Me.txtDF001A21.Properties.NullText = "0"
        Me.txtDF001A21.Properties.NullValuePrompt = "0"
        Me.txtDF001A21.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001A21.Size = New System.Drawing.Size(38, 20)
        Me.txtDF001A21.TabIndex = 23
        Me.txtDF001B20.EditValue = "0"
        Me.txtDF001B20.Location = New System.Drawing.Point(49, 84)
        Me.txtDF001B20.Name = "txtDF001B20"
        Me.txtDF001B20.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001B20.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001B20.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001B20.Properties.MaxLength = 99
        Me.txtDF001B20.Properties.NullText = "0"
        Me.txtDF001B20.Properties.NullValuePrompt = "0"
        Me.txtDF001B20.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001B20.Size = New System.Drawing.Size(38, 20)
        Me.txtDF001B20.TabIndex = 22
        Me.txtDF001A20.EditValue = "0"
        Me.txtDF001A20.Location = New System.Drawing.Point(5, 84)
        Me.txtDF001A20.Name = "txtDF001A20"
        Me.txtDF001A20.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001A20.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001A20.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001A20.Properties.MaxLength = 99
        Me.txtDF001A20.Properties.NullText = "0"
        Me.txtDF001A20.Properties.NullValuePrompt = "0"
        Me.txtDF001A20.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001A20.Size = New System.Drawing.Size(38, 20)
        Me.txtDF001A20.TabIndex = 21
        Me.Label534.Location = New System.Drawing.Point(444, 121)
        Me.Label534.Name = "Label534"
        Me.Label534.Size = New System.Drawing.Size(253, 27)
        Me.Label534.TabIndex = 38
        Me.Label534.Text = "834 - Codice fiscale del sostituto (vedere istruzioni)"
        Me.Label534.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label533.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label533.Location = New System.Drawing.Point(5, 104)
        Me.Label533.Name = "Label533"
        Me.Label533.Size = New System.Drawing.Size(368, 17)
        Me.Label533.TabIndex = 29
        Me.Label533.Text = "                                        Altre indennità                                             "
        Me.Label533.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label529.BackColor = System.Drawing.Color.Transparent
        Me.Label529.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label529.Location = New System.Drawing.Point(202, 121)
        Me.Label529.Name = "Label529"
        Me.Label529.Size = New System.Drawing.Size(101, 27)
        Me.Label529.TabIndex = 34
        Me.Label529.Text = "832 - Erogato in anni precedenti"
        Me.Label529.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label530.BackColor = System.Drawing.Color.Transparent
        Me.Label530.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label530.Location = New System.Drawing.Point(300, 121)
        Me.Label530.Name = "Label530"
        Me.Label530.Size = New System.Drawing.Size(73, 29)
        Me.Label530.TabIndex = 36
        Me.Label530.Text = "833 - Anno di ultima erog."
        Me.Label530.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label531.BackColor = System.Drawing.Color.Transparent
        Me.Label531.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label531.Location = New System.Drawing.Point(160, 121)
        Me.Label531.Name = "Label531"
        Me.Label531.Size = New System.Drawing.Size(37, 27)
        Me.Label531.TabIndex = 32
        Me.Label531.Text = "831 - Titolo"
        Me.Label531.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label532.BackColor = System.Drawing.Color.Transparent
        Me.Label532.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label532.Location = New System.Drawing.Point(2, 121)
        Me.Label532.Name = "Label532"
        Me.Label532.Size = New System.Drawing.Size(152, 27)
        Me.Label532.TabIndex = 30
        Me.Label532.Text = "830 - Ammontare erogato nel 2023"
        Me.Label532.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label528.BackColor = System.Drawing.Color.Transparent
        Me.Label528.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label528.Location = New System.Drawing.Point(649, 52)
        Me.Label528.Name = "Label528"
        Me.Label528.Size = New System.Drawing.Size(101, 27)
        Me.Label528.TabIndex = 17
        Me.Label528.Text = "828 - Erogato in anni precedenti"
        Me.Label528.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label527.BackColor = System.Drawing.Color.Transparent
        Me.Label527.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label527.Location = New System.Drawing.Point(747, 42)
        Me.Label527.Name = "Label527"
        Me.Label527.Size = New System.Drawing.Size(81, 39)
        Me.Label527.TabIndex = 19
        Me.Label527.Text = "829 - Anno di ultima erog."
        Me.Label527.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label526.BackColor = System.Drawing.Color.Transparent
        Me.Label526.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label526.Location = New System.Drawing.Point(558, 54)
        Me.Label526.Name = "Label526"
        Me.Label526.Size = New System.Drawing.Size(88, 27)
        Me.Label526.TabIndex = 14
        Me.Label526.Text = "826 - Rate - 827"
        Me.Label526.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label525.BackColor = System.Drawing.Color.Transparent
        Me.Label525.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label525.Location = New System.Drawing.Point(515, 52)
        Me.Label525.Name = "Label525"
        Me.Label525.Size = New System.Drawing.Size(37, 27)
        Me.Label525.TabIndex = 12
        Me.Label525.Text = "825 - Titolo"
        Me.Label525.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label524.BackColor = System.Drawing.Color.Transparent
        Me.Label524.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label524.Location = New System.Drawing.Point(357, 52)
        Me.Label524.Name = "Label524"
        Me.Label524.Size = New System.Drawing.Size(152, 27)
        Me.Label524.TabIndex = 11
        Me.Label524.Text = "824 - Ammontare erogato nel 2023"
        Me.Label524.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label523.BackColor = System.Drawing.Color.Transparent
        Me.Label523.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label523.Location = New System.Drawing.Point(316, 67)
        Me.Label523.Name = "Label523"
        Me.Label523.Size = New System.Drawing.Size(41, 14)
        Me.Label523.TabIndex = 10
        Me.Label523.Text = "%"
        Me.Label523.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label520.BackColor = System.Drawing.Color.Transparent
        Me.Label520.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label520.Location = New System.Drawing.Point(259, 67)
        Me.Label520.Name = "Label520"
        Me.Label520.Size = New System.Drawing.Size(41, 14)
        Me.Label520.TabIndex = 9
        Me.Label520.Text = "mesi"
        Me.Label520.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label521.BackColor = System.Drawing.Color.Transparent
        Me.Label521.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label521.Location = New System.Drawing.Point(212, 67)
        Me.Label521.Name = "Label521"
        Me.Label521.Size = New System.Drawing.Size(41, 14)
        Me.Label521.TabIndex = 8
        Me.Label521.Text = "anni"
        Me.Label521.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label522.BackColor = System.Drawing.Color.Transparent
        Me.Label522.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label522.Location = New System.Drawing.Point(209, 52)
        Me.Label522.Name = "Label522"
        Me.Label522.Size = New System.Drawing.Size(148, 15)
        Me.Label522.TabIndex = 7
        Me.Label522.Text = "822 - Tempo parziale - 823"
        Me.Label522.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label514.BackColor = System.Drawing.Color.Transparent
        Me.Label514.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label514.Location = New System.Drawing.Point(146, 67)
        Me.Label514.Name = "Label514"
        Me.Label514.Size = New System.Drawing.Size(41, 14)
        Me.Label514.TabIndex = 6
        Me.Label514.Text = "mesi"
        Me.Label514.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label515.BackColor = System.Drawing.Color.Transparent
        Me.Label515.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label515.Location = New System.Drawing.Point(99, 67)
        Me.Label515.Name = "Label515"
        Me.Label515.Size = New System.Drawing.Size(41, 14)
        Me.Label515.TabIndex = 5
        Me.Label515.Text = "anni"
        Me.Label515.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label516.BackColor = System.Drawing.Color.Transparent
        Me.Label516.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label516.Location = New System.Drawing.Point(96, 40)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(91, 27)
        Me.Label516.TabIndex = 4
        Me.Label516.Text = "821 - Periodo convenzionale"
        Me.Label516.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label505.BackColor = System.Drawing.Color.Transparent
        Me.Label505.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label505.Location = New System.Drawing.Point(49, 67)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(41, 14)
        Me.Label505.TabIndex = 3
        Me.Label505.Text = "mesi"
        Me.Label505.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label506.BackColor = System.Drawing.Color.Transparent
        Me.Label506.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label506.Location = New System.Drawing.Point(2, 67)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(41, 14)
        Me.Label506.TabIndex = 2
        Me.Label506.Text = "anni"
        Me.Label506.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label507.BackColor = System.Drawing.Color.Transparent
        Me.Label507.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label507.Location = New System.Drawing.Point(-1, 40)
        Me.Label507.Name = "Label507"
        Me.Label507.Size = New System.Drawing.Size(91, 27)
        Me.Label507.TabIndex = 1
        Me.Label507.Text = "820 - Periodo di commisurazione"
        Me.Label507.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label503.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label503.Location = New System.Drawing.Point(5, 23)
        Me.Label503.Name = "Label503"
        Me.Label503.Size = New System.Drawing.Size(797, 13)
        Me.Label503.TabIndex = 0
        Me.Label503.Text = resources.GetString("Label503.Text")
        Me.Label503.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.GroupControl41.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl41.Controls.Add(Me.txtDF001819)
        Me.GroupControl41.Controls.Add(Me.chkDF001818)
        Me.GroupControl41.Controls.Add(Me.txtDF001817)
        Me.GroupControl41.Controls.Add(Me.txtDF001816)
        Me.GroupControl41.Controls.Add(Me.txtDF001815)
        Me.GroupControl41.Controls.Add(Me.txtDF001814)
        Me.GroupControl41.Controls.Add(Me.Label502)
        Me.GroupControl41.Controls.Add(Me.Label501)
        Me.GroupControl41.Controls.Add(Me.Label500)
        Me.GroupControl41.Controls.Add(Me.Label264)
        Me.GroupControl41.Controls.Add(Me.Label499)
        Me.GroupControl41.Location = New System.Drawing.Point(3, 195)
        Me.GroupControl41.Name = "GroupControl41"
        Me.GroupControl41.Size = New System.Drawing.Size(878, 89)
        Me.GroupControl41.TabIndex = 2
        Me.GroupControl41.Text = "DATI RELATIVI AL RAPPORTO DI LAVORO"
        Me.txtDF001819.Location = New System.Drawing.Point(617, 60)
        Me.txtDF001819.Name = "txtDF001819"
        Me.txtDF001819.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001819.Properties.MaxLength = 16
        Me.txtDF001819.Size = New System.Drawing.Size(160, 20)
        Me.txtDF001819.TabIndex = 10
        Me.chkDF001818.Location = New System.Drawing.Point(473, 60)
        Me.chkDF001818.Name = "chkDF001818"
        Me.chkDF001818.Properties.Caption = "818 - Tempo deter."
        Me.chkDF001818.Size = New System.Drawing.Size(119, 20)
        Me.chkDF001818.TabIndex = 8
        Me.txtDF001817.EditValue = "0"
        Me.txtDF001817.Location = New System.Drawing.Point(408, 60)
        Me.txtDF001817.Name = "txtDF001817"
        Me.txtDF001817.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001817.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001817.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001817.Properties.MaxLength = 99
        Me.txtDF001817.Properties.NullText = "0"
        Me.txtDF001817.Properties.NullValuePrompt = "0"
        Me.txtDF001817.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001817.Size = New System.Drawing.Size(50, 20)
        Me.txtDF001817.TabIndex = 7
        Me.txtDF001816.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001816.Location = New System.Drawing.Point(274, 60)
        Me.txtDF001816.Name = "txtDF001816"
        Me.txtDF001816.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001816.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001816.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001816.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001816.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001816.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001816.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001816.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001816.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDF001816.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001816.Properties.MaxLength = 11
        Me.txtDF001816.Properties.NullText = "0"
        Me.txtDF001816.Properties.NullValuePrompt = "0"
        Me.txtDF001816.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001816.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001816.TabIndex = 5
        Me.txtDF001815.EditValue = ""
        Me.txtDF001815.Location = New System.Drawing.Point(133, 60)
        Me.txtDF001815.Name = "txtDF001815"
        Me.txtDF001815.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001815.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001815.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        Me.txtDF001815.Properties.MaskSettings.Set("mask", "00/00/0000")
        Me.txtDF001815.Properties.MaxLength = 10
        Me.txtDF001815.Size = New System.Drawing.Size(92, 20)
        Me.txtDF001815.TabIndex = 3
        Me.txtDF001814.EditValue = ""
        Me.txtDF001814.Location = New System.Drawing.Point(21, 60)
        Me.txtDF001814.Name = "txtDF001814"
        Me.txtDF001814.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001814.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001814.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        Me.txtDF001814.Properties.MaskSettings.Set("mask", "00/00/0000")
        Me.txtDF001814.Properties.MaxLength = 10
        Me.txtDF001814.Size = New System.Drawing.Size(92, 20)
        Me.txtDF001814.TabIndex = 1
        Me.Label502.Location = New System.Drawing.Point(617, 30)
        Me.Label502.Name = "Label502"
        Me.Label502.Size = New System.Drawing.Size(160, 27)
        Me.Label502.TabIndex = 9
        Me.Label502.Text = "819 - Operazioni straordinarie (codice fiscale del sostituto)"
        Me.Label501.BackColor = System.Drawing.Color.Transparent
        Me.Label501.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label501.Location = New System.Drawing.Point(384, 30)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(111, 27)
        Me.Label501.TabIndex = 6
        Me.Label501.Text = "817 - Giorni di sospensione"
        Me.Label501.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label500.BackColor = System.Drawing.Color.Transparent
        Me.Label500.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label500.Location = New System.Drawing.Point(250, 30)
        Me.Label500.Name = "Label500"
        Me.Label500.Size = New System.Drawing.Size(152, 27)
        Me.Label500.TabIndex = 4
        Me.Label500.Text = "816 - Quota eccedente"
        Me.Label500.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label264.BackColor = System.Drawing.Color.Transparent
        Me.Label264.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label264.Location = New System.Drawing.Point(121, 23)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(138, 34)
        Me.Label264.TabIndex = 2
        Me.Label264.Text = "815 - Data di cessazione rapporto di lavoro"
        Me.Label264.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label499.BackColor = System.Drawing.Color.Transparent
        Me.Label499.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label499.Location = New System.Drawing.Point(5, 23)
        Me.Label499.Name = "Label499"
        Me.Label499.Size = New System.Drawing.Size(118, 34)
        Me.Label499.TabIndex = 0
        Me.Label499.Text = "814 - Data di inizio rapporto di lavoro"
        Me.Label499.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.GroupControl29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl29.Controls.Add(Me.txtDF001808)
        Me.GroupControl29.Controls.Add(Me.txtDF001813)
        Me.GroupControl29.Controls.Add(Me.txtDF001812)
        Me.GroupControl29.Controls.Add(Me.txtDF001811)
        Me.GroupControl29.Controls.Add(Me.txtDF001810)
        Me.GroupControl29.Controls.Add(Me.txtDF001809)
        Me.GroupControl29.Controls.Add(Me.txtDF001807)
        Me.GroupControl29.Controls.Add(Me.txtDF001806)
        Me.GroupControl29.Controls.Add(Me.txtDF001805)
        Me.GroupControl29.Controls.Add(Me.txtDF001804)
        Me.GroupControl29.Controls.Add(Me.txtDF001803)
        Me.GroupControl29.Controls.Add(Me.txtDF001802)
        Me.GroupControl29.Controls.Add(Me.txtDF001801)
        Me.GroupControl29.Controls.Add(Me.Label478)
        Me.GroupControl29.Controls.Add(Me.Label479)
        Me.GroupControl29.Controls.Add(Me.Label480)
        Me.GroupControl29.Controls.Add(Me.Label481)
        Me.GroupControl29.Controls.Add(Me.Label482)
        Me.GroupControl29.Controls.Add(Me.Label483)
        Me.GroupControl29.Controls.Add(Me.Label484)
        Me.GroupControl29.Controls.Add(Me.Label485)
        Me.GroupControl29.Controls.Add(Me.Label486)
        Me.GroupControl29.Controls.Add(Me.Label487)
        Me.GroupControl29.Controls.Add(Me.Label488)
        Me.GroupControl29.Controls.Add(Me.Label489)
        Me.GroupControl29.Controls.Add(Me.Label490)
        Me.GroupControl29.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl29.Name = "GroupControl29"
        Me.GroupControl29.Size = New System.Drawing.Size(878, 186)
        Me.GroupControl29.TabIndex = 1
        Me.GroupControl29.Text = "TRATTAMENTO DI FINE RAPPORTO, ALTRE INDENNITÀ E SOMME SOGGETTE A TASSAZIONE SEPARA" &
    "TA"
        Me.txtDF001808.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001808.Location = New System.Drawing.Point(362, 106)
        Me.txtDF001808.Name = "txtDF001808"
        Me.txtDF001808.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001808.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001808.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001808.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001808.Properties.MaskSettings.Set("mask", "f3")
        Me.txtDF001808.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001808.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001808.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001808.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDF001808.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001808.Properties.MaxLength = 11
        Me.txtDF001808.Properties.NullText = "0"
        Me.txtDF001808.Properties.NullValuePrompt = "0"
        Me.txtDF001808.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001808.Size = New System.Drawing.Size(56, 20)
        Me.txtDF001808.TabIndex = 15
        Me.txtDF001813.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001813.Location = New System.Drawing.Point(341, 159)
        Me.txtDF001813.Name = "txtDF001813"
        Me.txtDF001813.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001813.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001813.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001813.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001813.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001813.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001813.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001813.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001813.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDF001813.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001813.Properties.MaxLength = 11
        Me.txtDF001813.Properties.NullText = "0"
        Me.txtDF001813.Properties.NullValuePrompt = "0"
        Me.txtDF001813.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001813.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001813.TabIndex = 25
        Me.txtDF001812.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001812.Location = New System.Drawing.Point(173, 159)
        Me.txtDF001812.Name = "txtDF001812"
        Me.txtDF001812.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001812.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001812.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001812.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001812.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001812.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001812.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001812.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001812.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDF001812.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001812.Properties.MaxLength = 11
        Me.txtDF001812.Properties.NullText = "0"
        Me.txtDF001812.Properties.NullValuePrompt = "0"
        Me.txtDF001812.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001812.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001812.TabIndex = 23
        Me.txtDF001811.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001811.Location = New System.Drawing.Point(21, 159)
        Me.txtDF001811.Name = "txtDF001811"
        Me.txtDF001811.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001811.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001811.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001811.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001811.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001811.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001811.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001811.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001811.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDF001811.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001811.Properties.MaxLength = 11
        Me.txtDF001811.Properties.NullText = "0"
        Me.txtDF001811.Properties.NullValuePrompt = "0"
        Me.txtDF001811.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001811.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001811.TabIndex = 21
        Me.txtDF001810.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001810.Location = New System.Drawing.Point(647, 106)
        Me.txtDF001810.Name = "txtDF001810"
        Me.txtDF001810.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001810.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001810.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001810.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001810.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001810.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001810.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001810.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001810.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDF001810.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001810.Properties.MaxLength = 11
        Me.txtDF001810.Properties.NullText = "0"
        Me.txtDF001810.Properties.NullValuePrompt = "0"
        Me.txtDF001810.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001810.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001810.TabIndex = 19
        Me.txtDF001809.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001809.Location = New System.Drawing.Point(492, 106)
        Me.txtDF001809.Name = "txtDF001809"
        Me.txtDF001809.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001809.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001809.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001809.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001809.Properties.MaskSettings.Set("mask", "n")
    End Sub

End Class
