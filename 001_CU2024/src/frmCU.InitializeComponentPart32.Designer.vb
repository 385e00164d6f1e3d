Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart32()
        txtDF001900.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDF001900.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDF001900.Properties.MaskSettings.Set("valueAfterDelete", CType(1, Global.DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDF001900.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001900.Properties.MaxLength = 11
        Me.txtDF001900.Properties.NullText = "0"
        Me.txtDF001900.Properties.NullValuePrompt = "0"
        Me.txtDF001900.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001900.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001900.TabIndex = 17
        Me.txtDF001899.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        Me.txtDF001899.Location = New System.Drawing.Point(532, 54)
        Me.txtDF001899.Name = "txtDF001899"
        Me.txtDF001899.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001899.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001899.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001899.Properties.MaskSettings.Set("MaskManagerType", GetType(Global.DevExpress.Data.Mask.NumericMaskManager))
        txtDF001899.Properties.MaskSettings.Set("mask", "n")
        txtDF001899.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDF001899.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDF001899.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDF001899.Properties.MaskSettings.Set("valueAfterDelete", CType(1, Global.DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDF001899.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001899.Properties.MaxLength = 11
        Me.txtDF001899.Properties.NullText = "0"
        Me.txtDF001899.Properties.NullValuePrompt = "0"
        Me.txtDF001899.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001899.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001899.TabIndex = 15
        Me.txtDF001898.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        Me.txtDF001898.Location = New System.Drawing.Point(426, 54)
        Me.txtDF001898.Name = "txtDF001898"
        Me.txtDF001898.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001898.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001898.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001898.Properties.MaskSettings.Set("MaskManagerType", GetType(Global.DevExpress.Data.Mask.NumericMaskManager))
        txtDF001898.Properties.MaskSettings.Set("mask", "n")
        txtDF001898.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDF001898.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDF001898.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDF001898.Properties.MaskSettings.Set("valueAfterDelete", CType(1, Global.DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDF001898.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001898.Properties.MaxLength = 11
        Me.txtDF001898.Properties.NullText = "0"
        Me.txtDF001898.Properties.NullValuePrompt = "0"
        Me.txtDF001898.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001898.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001898.TabIndex = 13
        Me.txtDF001B97.Location = New System.Drawing.Point(378, 54)
        Me.txtDF001B97.Name = "txtDF001B97"
        Me.txtDF001B97.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001B97.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001B97.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001B97.Properties.MaxLength = 1
        Me.txtDF001B97.Size = New System.Drawing.Size(30, 20)
        Me.txtDF001B97.TabIndex = 12
        Me.txtDF001A97.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        Me.txtDF001A97.Location = New System.Drawing.Point(323, 54)
        Me.txtDF001A97.Name = "txtDF001A97"
        Me.txtDF001A97.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001A97.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001A97.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001A97.Properties.MaskSettings.Set("MaskManagerType", GetType(Global.DevExpress.Data.Mask.NumericMaskManager))
        txtDF001A97.Properties.MaskSettings.Set("mask", "f3")
        txtDF001A97.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDF001A97.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDF001A97.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDF001A97.Properties.MaskSettings.Set("valueAfterDelete", CType(1, Global.DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDF001A97.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001A97.Properties.MaxLength = 11
        Me.txtDF001A97.Properties.NullText = "0"
        Me.txtDF001A97.Properties.NullValuePrompt = "0"
        Me.txtDF001A97.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001A97.Size = New System.Drawing.Size(49, 20)
        Me.txtDF001A97.TabIndex = 11
        Me.txtDF001B96.Location = New System.Drawing.Point(261, 54)
        Me.txtDF001B96.Name = "txtDF001B96"
        Me.txtDF001B96.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001B96.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001B96.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001B96.Properties.MaxLength = 1
        Me.txtDF001B96.Size = New System.Drawing.Size(30, 20)
        Me.txtDF001B96.TabIndex = 8
        Me.txtDF001A96.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        Me.txtDF001A96.Location = New System.Drawing.Point(206, 54)
        Me.txtDF001A96.Name = "txtDF001A96"
        Me.txtDF001A96.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001A96.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001A96.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001A96.Properties.MaskSettings.Set("MaskManagerType", GetType(Global.DevExpress.Data.Mask.NumericMaskManager))
        txtDF001A96.Properties.MaskSettings.Set("mask", "f3")
        txtDF001A96.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDF001A96.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDF001A96.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDF001A96.Properties.MaskSettings.Set("valueAfterDelete", CType(1, Global.DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDF001A96.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001A96.Properties.MaxLength = 11
        Me.txtDF001A96.Properties.NullText = "0"
        Me.txtDF001A96.Properties.NullValuePrompt = "0"
        Me.txtDF001A96.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001A96.Size = New System.Drawing.Size(49, 20)
        Me.txtDF001A96.TabIndex = 5
        Me.txtDF001894.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        Me.txtDF001894.Location = New System.Drawing.Point(10, 54)
        Me.txtDF001894.Name = "txtDF001894"
        Me.txtDF001894.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001894.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001894.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001894.Properties.MaskSettings.Set("MaskManagerType", GetType(Global.DevExpress.Data.Mask.NumericMaskManager))
        txtDF001894.Properties.MaskSettings.Set("mask", "n")
        txtDF001894.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDF001894.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDF001894.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDF001894.Properties.MaskSettings.Set("valueAfterDelete", CType(1, Global.DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDF001894.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001894.Properties.MaxLength = 11
        Me.txtDF001894.Properties.NullText = "0"
        Me.txtDF001894.Properties.NullValuePrompt = "0"
        Me.txtDF001894.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001894.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001894.TabIndex = 1
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(141, 43)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(69, 27)
        Me.Label43.TabIndex = 3
        Me.Label43.Text = "895 - Vedere istruzioni"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.chkDF001895.Location = New System.Drawing.Point(120, 46)
        Me.chkDF001895.Name = "chkDF001895"
        Me.chkDF001895.Properties.Caption = ""
        Me.chkDF001895.Size = New System.Drawing.Size(28, 20)
        Me.chkDF001895.TabIndex = 2
        Me.Label629.BackColor = System.Drawing.Color.Transparent
        Me.Label629.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label629.Location = New System.Drawing.Point(302, 128)
        Me.Label629.Name = "Label629"
        Me.Label629.Size = New System.Drawing.Size(154, 29)
        Me.Label629.TabIndex = 40
        Me.Label629.Text = "911 - Rivalutazioni sul TFR già assoggettate ad imposta"
        Me.Label629.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label626.BackColor = System.Drawing.Color.Transparent
        Me.Label626.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label626.Location = New System.Drawing.Point(123, 148)
        Me.Label626.Name = "Label626"
        Me.Label626.Size = New System.Drawing.Size(173, 13)
        Me.Label626.TabIndex = 38
        Me.Label626.Text = "910 - Ritenute post 01/01/2007"
        Me.Label626.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label627.BackColor = System.Drawing.Color.Transparent
        Me.Label627.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label627.Location = New System.Drawing.Point(8, 148)
        Me.Label627.Name = "Label627"
        Me.Label627.Size = New System.Drawing.Size(94, 13)
        Me.Label627.TabIndex = 36
        Me.Label627.Text = "909 - Ris.33/2003"
        Me.Label627.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label628.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label628.Location = New System.Drawing.Point(11, 130)
        Me.Label628.Name = "Label628"
        Me.Label628.Size = New System.Drawing.Size(275, 13)
        Me.Label628.TabIndex = 35
        Me.Label628.Text = "                            COMPENSAZIONI                            "
        Me.Label628.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label625.BackColor = System.Drawing.Color.Transparent
        Me.Label625.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label625.Location = New System.Drawing.Point(725, 92)
        Me.Label625.Name = "Label625"
        Me.Label625.Size = New System.Drawing.Size(121, 13)
        Me.Label625.TabIndex = 33
        Me.Label625.Text = "908 - Anni precedenti"
        Me.Label625.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label624.BackColor = System.Drawing.Color.Transparent
        Me.Label624.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label624.Location = New System.Drawing.Point(621, 92)
        Me.Label624.Name = "Label624"
        Me.Label624.Size = New System.Drawing.Size(94, 13)
        Me.Label624.TabIndex = 31
        Me.Label624.Text = "907 - Anno 2023"
        Me.Label624.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label623.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label623.Location = New System.Drawing.Point(613, 74)
        Me.Label623.Name = "Label623"
        Me.Label623.Size = New System.Drawing.Size(215, 13)
        Me.Label623.TabIndex = 25
        Me.Label623.Text = "IMPORTO A TASSAZIONE ORDINARIA"
        Me.Label623.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label622.BackColor = System.Drawing.Color.Transparent
        Me.Label622.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label622.Location = New System.Drawing.Point(505, 73)
        Me.Label622.Name = "Label622"
        Me.Label622.Size = New System.Drawing.Size(94, 29)
        Me.Label622.TabIndex = 24
        Me.Label622.Text = "906 - Ritenute del 2023 sospese"
        Me.Label622.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label621.BackColor = System.Drawing.Color.Transparent
        Me.Label621.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label621.Location = New System.Drawing.Point(394, 73)
        Me.Label621.Name = "Label621"
        Me.Label621.Size = New System.Drawing.Size(95, 29)
        Me.Label621.TabIndex = 23
        Me.Label621.Text = "905 - Ritenute operate nel 2023"
        Me.Label621.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label620.BackColor = System.Drawing.Color.Transparent
        Me.Label620.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label620.Location = New System.Drawing.Point(278, 74)
        Me.Label620.Name = "Label620"
        Me.Label620.Size = New System.Drawing.Size(111, 29)
        Me.Label620.TabIndex = 22
        Me.Label620.Text = "904 - Ritenute di anni precedenti sospese"
        Me.Label620.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label619.BackColor = System.Drawing.Color.Transparent
        Me.Label619.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label619.Location = New System.Drawing.Point(149, 74)
        Me.Label619.Name = "Label619"
        Me.Label619.Size = New System.Drawing.Size(123, 29)
        Me.Label619.TabIndex = 21
        Me.Label619.Text = "903 - Ritenute operate in anni precedenti"
        Me.Label619.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label618.BackColor = System.Drawing.Color.Transparent
        Me.Label618.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label618.Location = New System.Drawing.Point(11, 72)
        Me.Label618.Name = "Label618"
        Me.Label618.Size = New System.Drawing.Size(132, 29)
        Me.Label618.TabIndex = 20
        Me.Label618.Text = "902 - Detrazione di cui al decreto 20/03/08"
        Me.Label618.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label617.BackColor = System.Drawing.Color.Transparent
        Me.Label617.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label617.Location = New System.Drawing.Point(731, 19)
        Me.Label617.Name = "Label617"
        Me.Label617.Size = New System.Drawing.Size(94, 29)
        Me.Label617.TabIndex = 18
        Me.Label617.Text = "901 - Detrazioni d’imposta"
        Me.Label617.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label616.BackColor = System.Drawing.Color.Transparent
        Me.Label616.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label616.Location = New System.Drawing.Point(631, 19)
        Me.Label616.Name = "Label616"
        Me.Label616.Size = New System.Drawing.Size(94, 29)
        Me.Label616.TabIndex = 16
        Me.Label616.Text = "900 - Imposta complessiva"
        Me.Label616.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label615.BackColor = System.Drawing.Color.Transparent
        Me.Label615.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label615.Location = New System.Drawing.Point(531, 19)
        Me.Label615.Name = "Label615"
        Me.Label615.Size = New System.Drawing.Size(94, 29)
        Me.Label615.TabIndex = 14
        Me.Label615.Text = "899 - Totale imponibile"
        Me.Label615.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label614.BackColor = System.Drawing.Color.Transparent
        Me.Label614.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label614.Location = New System.Drawing.Point(431, 35)
        Me.Label614.Name = "Label614"
        Me.Label614.Size = New System.Drawing.Size(94, 13)
        Me.Label614.TabIndex = 10
        Me.Label614.Text = "898 - Riduzioni"
        Me.Label614.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label612.BackColor = System.Drawing.Color.Transparent
        Me.Label612.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label612.Location = New System.Drawing.Point(369, 36)
        Me.Label612.Name = "Label612"
        Me.Label612.Size = New System.Drawing.Size(50, 14)
        Me.Label612.TabIndex = 9
        Me.Label612.Text = "Clausola"
        Me.Label612.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label613.BackColor = System.Drawing.Color.Transparent
        Me.Label613.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label613.Location = New System.Drawing.Point(315, 24)
        Me.Label613.Name = "Label613"
        Me.Label613.Size = New System.Drawing.Size(104, 12)
        Me.Label613.TabIndex = 6
        Me.Label613.Text = "897 - Aliquota"
        Me.Label613.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label611.BackColor = System.Drawing.Color.Transparent
        Me.Label611.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label611.Location = New System.Drawing.Point(257, 36)
        Me.Label611.Name = "Label611"
        Me.Label611.Size = New System.Drawing.Size(50, 14)
        Me.Label611.TabIndex = 7
        Me.Label611.Text = "Clausola"
        Me.Label611.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label610.BackColor = System.Drawing.Color.Transparent
        Me.Label610.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label610.Location = New System.Drawing.Point(203, 24)
        Me.Label610.Name = "Label610"
        Me.Label610.Size = New System.Drawing.Size(104, 12)
        Me.Label610.TabIndex = 4
        Me.Label610.Text = "896 - Aliquota"
        Me.Label610.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label609.BackColor = System.Drawing.Color.Transparent
        Me.Label609.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label609.Location = New System.Drawing.Point(5, 23)
        Me.Label609.Name = "Label609"
        Me.Label609.Size = New System.Drawing.Size(104, 28)
        Me.Label609.TabIndex = 0
        Me.Label609.Text = "894 - Reddito di riferimento"
        Me.Label609.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.GroupControl46.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl46.Controls.Add(Me.txtDF001893)
        Me.GroupControl46.Controls.Add(Me.txtDF001892)
        Me.GroupControl46.Controls.Add(Me.Label608)
        Me.GroupControl46.Controls.Add(Me.Label607)
        Me.GroupControl46.Location = New System.Drawing.Point(347, 204)
        Me.GroupControl46.Name = "GroupControl46"
        Me.GroupControl46.Size = New System.Drawing.Size(534, 61)
        Me.GroupControl46.TabIndex = 9
        Me.GroupControl46.Text = "RAPPORTI DI LAVORO CESSATI AL 31/12/1973"
        Me.txtDF001893.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        Me.txtDF001893.Location = New System.Drawing.Point(310, 38)
        Me.txtDF001893.Name = "txtDF001893"
        Me.txtDF001893.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001893.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001893.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001893.Properties.MaskSettings.Set("MaskManagerType", GetType(Global.DevExpress.Data.Mask.NumericMaskManager))
        txtDF001893.Properties.MaskSettings.Set("mask", "n")
        txtDF001893.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDF001893.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDF001893.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDF001893.Properties.MaskSettings.Set("valueAfterDelete", CType(1, Global.DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDF001893.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001893.Properties.MaxLength = 11
        Me.txtDF001893.Properties.NullText = "0"
        Me.txtDF001893.Properties.NullValuePrompt = "0"
        Me.txtDF001893.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001893.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001893.TabIndex = 3
        Me.txtDF001892.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        Me.txtDF001892.Location = New System.Drawing.Point(83, 38)
        Me.txtDF001892.Name = "txtDF001892"
        Me.txtDF001892.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001892.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001892.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001892.Properties.MaskSettings.Set("MaskManagerType", GetType(Global.DevExpress.Data.Mask.NumericMaskManager))
        txtDF001892.Properties.MaskSettings.Set("mask", "n")
        txtDF001892.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDF001892.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDF001892.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDF001892.Properties.MaskSettings.Set("valueAfterDelete", CType(1, Global.DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDF001892.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001892.Properties.MaxLength = 11
        Me.txtDF001892.Properties.NullText = "0"
        Me.txtDF001892.Properties.NullValuePrompt = "0"
        Me.txtDF001892.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001892.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001892.TabIndex = 1
        Me.Label608.BackColor = System.Drawing.Color.Transparent
        Me.Label608.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label608.Location = New System.Drawing.Point(290, 23)
        Me.Label608.Name = "Label608"
        Me.Label608.Size = New System.Drawing.Size(145, 13)
        Me.Label608.TabIndex = 2
        Me.Label608.Text = "893 - Totale imponibile"
        Me.Label608.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label607.BackColor = System.Drawing.Color.Transparent
        Me.Label607.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label607.Location = New System.Drawing.Point(32, 24)
        Me.Label607.Name = "Label607"
        Me.Label607.Size = New System.Drawing.Size(217, 13)
        Me.Label607.TabIndex = 0
        Me.Label607.Text = "892 - Erogazioni rapporti cessati ante 1974"
        Me.Label607.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'GroupControl45
        Me.GroupControl45.Controls.Add(Me.txtDF001891)
        Me.GroupControl45.Controls.Add(Me.txtDF001890)
        Me.GroupControl45.Controls.Add(Me.Label606)
        Me.GroupControl45.Controls.Add(Me.Label605)
        Me.GroupControl45.Location = New System.Drawing.Point(4, 204)
        Me.GroupControl45.Name = "GroupControl45"
        Me.GroupControl45.Size = New System.Drawing.Size(337, 61)
        Me.GroupControl45.TabIndex = 8
        Me.GroupControl45.Text = "ART. 4, 3° COMMA, LEGGE N. 482/1985"
        'txtDF001891
        Me.txtDF001891.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        Me.txtDF001891.Location = New System.Drawing.Point(254, 38)
        Me.txtDF001891.Name = "txtDF001891"
        Me.txtDF001891.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001891.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001891.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001891.Properties.MaskSettings.Set("MaskManagerType", GetType(Global.DevExpress.Data.Mask.NumericMaskManager))
        txtDF001891.Properties.MaskSettings.Set("mask", "f3")
        txtDF001891.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDF001891.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDF001891.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDF001891.Properties.MaskSettings.Set("valueAfterDelete", CType(1, Global.DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDF001891.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001891.Properties.MaxLength = 11
        Me.txtDF001891.Properties.NullText = "0"
        Me.txtDF001891.Properties.NullValuePrompt = "0"
        Me.txtDF001891.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001891.Size = New System.Drawing.Size(56, 20)
        Me.txtDF001891.TabIndex = 3
        'txtDF001890
        Me.txtDF001890.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        Me.txtDF001890.Location = New System.Drawing.Point(53, 38)
        Me.txtDF001890.Name = "txtDF001890"
        Me.txtDF001890.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001890.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001890.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001890.Properties.MaskSettings.Set("MaskManagerType", GetType(Global.DevExpress.Data.Mask.NumericMaskManager))
        txtDF001890.Properties.MaskSettings.Set("mask", "n")
        txtDF001890.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDF001890.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDF001890.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDF001890.Properties.MaskSettings.Set("valueAfterDelete", CType(1, Global.DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDF001890.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001890.Properties.MaxLength = 11
        Me.txtDF001890.Properties.NullText = "0"
        Me.txtDF001890.Properties.NullValuePrompt = "0"
        Me.txtDF001890.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001890.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001890.TabIndex = 1
        'Label606
        Me.Label606.BackColor = System.Drawing.Color.Transparent
        Me.Label606.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label606.Location = New System.Drawing.Point(245, 24)
        Me.Label606.Name = "Label606"
        Me.Label606.Size = New System.Drawing.Size(80, 12)
        Me.Label606.TabIndex = 2
        Me.Label606.Text = "891 - Aliquota"
        Me.Label606.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label605
        Me.Label605.BackColor = System.Drawing.Color.Transparent
        Me.Label605.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label605.Location = New System.Drawing.Point(7, 23)
        Me.Label605.Name = "Label605"
        Me.Label605.Size = New System.Drawing.Size(232, 12)
        Me.Label605.TabIndex = 0
        Me.Label605.Text = "890 - Retribuzione media biennio precedente"
        Me.Label605.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'GroupControl44
        Me.GroupControl44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl44.Controls.Add(Me.txtDF001882)
        Me.GroupControl44.Controls.Add(Me.txtDF001881)
        Me.GroupControl44.Controls.Add(Me.txtDF001880)
        Me.GroupControl44.Controls.Add(Me.txtDF001879)
        Me.GroupControl44.Controls.Add(Me.txtDF001878)
        Me.GroupControl44.Controls.Add(Me.txtDF001877)
        Me.GroupControl44.Controls.Add(Me.txtDF001876)
        Me.GroupControl44.Controls.Add(Me.txtDF001B75)
        Me.GroupControl44.Controls.Add(Me.txtDF001A75)
        Me.GroupControl44.Controls.Add(Me.txtDF001874)
        Me.GroupControl44.Controls.Add(Me.Label596)
        Me.GroupControl44.Controls.Add(Me.Label595)
        Me.GroupControl44.Controls.Add(Me.Label594)
        Me.GroupControl44.Controls.Add(Me.Label592)
        Me.GroupControl44.Controls.Add(Me.Label593)
        Me.GroupControl44.Controls.Add(Me.Label590)
        Me.GroupControl44.Controls.Add(Me.Label591)
        Me.GroupControl44.Controls.Add(Me.Label587)
        Me.GroupControl44.Controls.Add(Me.Label588)
        Me.GroupControl44.Controls.Add(Me.Label589)
        Me.GroupControl44.Controls.Add(Me.Label562)
        Me.GroupControl44.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl44.Name = "GroupControl44"
        Me.GroupControl44.Size = New System.Drawing.Size(878, 106)
        Me.GroupControl44.TabIndex = 6
        Me.GroupControl44.Text = "PRESTAZIONI IN FORMA DI CAPITALE MATURATE AL 31/12/2000 EROGATE DA FORME PENSIONIS" &
    "TICHE"
        'txtDF001882
        Me.txtDF001882.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        Me.txtDF001882.Location = New System.Drawing.Point(586, 82)
        Me.txtDF001882.Name = "txtDF001882"
        Me.txtDF001882.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001882.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001882.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001882.Properties.MaskSettings.Set("MaskManagerType", GetType(Global.DevExpress.Data.Mask.NumericMaskManager))
        txtDF001882.Properties.MaskSettings.Set("mask", "n")
        txtDF001882.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDF001882.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDF001882.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDF001882.Properties.MaskSettings.Set("valueAfterDelete", CType(1, Global.DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDF001882.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001882.Properties.MaxLength = 11
        Me.txtDF001882.Properties.NullText = "0"
        Me.txtDF001882.Properties.NullValuePrompt = "0"
        Me.txtDF001882.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001882.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001882.TabIndex = 20
        'txtDF001881
        Me.txtDF001881.EditValue = "0"
        Me.txtDF001881.Location = New System.Drawing.Point(448, 81)
        Me.txtDF001881.Name = "txtDF001881"
        Me.txtDF001881.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001881.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001881.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001881.Properties.MaxLength = 99
        Me.txtDF001881.Properties.NullText = "0"
        Me.txtDF001881.Properties.NullValuePrompt = "0"
        Me.txtDF001881.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001881.Size = New System.Drawing.Size(38, 20)
        Me.txtDF001881.TabIndex = 18
        'txtDF001880
        Me.txtDF001880.Location = New System.Drawing.Point(187, 82)
        Me.txtDF001880.Name = "txtDF001880"
        Me.txtDF001880.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001880.Properties.MaxLength = 16
        Me.txtDF001880.Size = New System.Drawing.Size(160, 20)
        Me.txtDF001880.TabIndex = 16
        'txtDF001879
        Me.txtDF001879.Location = New System.Drawing.Point(28, 80)
        Me.txtDF001879.Name = "txtDF001879"
        Me.txtDF001879.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001879.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001879.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001879.Properties.MaxLength = 4
        Me.txtDF001879.Size = New System.Drawing.Size(40, 20)
        Me.txtDF001879.TabIndex = 14
        'txtDF001878
        Me.txtDF001878.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        Me.txtDF001878.Location = New System.Drawing.Point(649, 43)
        Me.txtDF001878.Name = "txtDF001878"
        Me.txtDF001878.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001878.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001878.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001878.Properties.MaskSettings.Set("MaskManagerType", GetType(Global.DevExpress.Data.Mask.NumericMaskManager))
        txtDF001878.Properties.MaskSettings.Set("mask", "n")
        txtDF001878.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDF001878.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDF001878.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDF001878.Properties.MaskSettings.Set("valueAfterDelete", CType(1, Global.DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDF001878.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001878.Properties.MaxLength = 11
        Me.txtDF001878.Properties.NullText = "0"
        Me.txtDF001878.Properties.NullValuePrompt = "0"
        Me.txtDF001878.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001878.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001878.TabIndex = 12
        'txtDF001877
        Me.txtDF001877.Location = New System.Drawing.Point(560, 43)
        Me.txtDF001877.Name = "txtDF001877"
        Me.txtDF001877.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001877.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001877.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001877.Properties.MaxLength = 1
        Me.txtDF001877.Size = New System.Drawing.Size(30, 20)
        Me.txtDF001877.TabIndex = 11
        'txtDF001876
        Me.txtDF001876.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        Me.txtDF001876.Location = New System.Drawing.Point(399, 43)
        Me.txtDF001876.Name = "txtDF001876"
        Me.txtDF001876.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001876.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001876.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001876.Properties.MaskSettings.Set("MaskManagerType", GetType(Global.DevExpress.Data.Mask.NumericMaskManager))
        txtDF001876.Properties.MaskSettings.Set("mask", "n")
        txtDF001876.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDF001876.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDF001876.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDF001876.Properties.MaskSettings.Set("valueAfterDelete", CType(1, Global.DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDF001876.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001876.Properties.MaxLength = 11
        Me.txtDF001876.Properties.NullText = "0"
        Me.txtDF001876.Properties.NullValuePrompt = "0"
        Me.txtDF001876.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001876.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001876.TabIndex = 10
        'txtDF001B75
        Me.txtDF001B75.EditValue = "0"
        Me.txtDF001B75.Location = New System.Drawing.Point(288, 43)
        Me.txtDF001B75.Name = "txtDF001B75"
        Me.txtDF001B75.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001B75.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001B75.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001B75.Properties.MaxLength = 99
        Me.txtDF001B75.Properties.NullText = "0"
        Me.txtDF001B75.Properties.NullValuePrompt = "0"
        Me.txtDF001B75.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001B75.Size = New System.Drawing.Size(38, 20)
        Me.txtDF001B75.TabIndex = 6
        'txtDF001A75
        Me.txtDF001A75.EditValue = "0"
        Me.txtDF001A75.Location = New System.Drawing.Point(202, 43)
        Me.txtDF001A75.Name = "txtDF001A75"
        Me.txtDF001A75.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001A75.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001A75.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001A75.Properties.MaxLength = 99
        Me.txtDF001A75.Properties.NullText = "0"
        Me.txtDF001A75.Properties.NullValuePrompt = "0"
        Me.txtDF001A75.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001A75.Size = New System.Drawing.Size(38, 20)
        Me.txtDF001A75.TabIndex = 4
        'txtDF001874
        Me.txtDF001874.EditValue = "0"
        Me.txtDF001874.Location = New System.Drawing.Point(37, 43)
        Me.txtDF001874.Name = "txtDF001874"
        Me.txtDF001874.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001874.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001874.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001874.Properties.MaxLength = 99
        Me.txtDF001874.Properties.NullText = "0"
        Me.txtDF001874.Properties.NullValuePrompt = "0"
        Me.txtDF001874.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001874.Size = New System.Drawing.Size(38, 20)
        Me.txtDF001874.TabIndex = 2
        'Label596
        Me.Label596.BackColor = System.Drawing.Color.Transparent
        Me.Label596.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label596.Location = New System.Drawing.Point(525, 68)
        Me.Label596.Name = "Label596"
        Me.Label596.Size = New System.Drawing.Size(254, 12)
        Me.Label596.TabIndex = 19
        Me.Label596.Text = "882 - TFR interamente destinato al fondo pensione"
        Me.Label596.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label595
        Me.Label595.BackColor = System.Drawing.Color.Transparent
        Me.Label595.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label595.Location = New System.Drawing.Point(621, 23)
        Me.Label595.Name = "Label595"
        Me.Label595.Size = New System.Drawing.Size(158, 17)
        Me.Label595.TabIndex = 9
        Me.Label595.Text = "878 - Erogato in anni precedenti"
        Me.Label595.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label594
        Me.Label594.BackColor = System.Drawing.Color.Transparent
        Me.Label594.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label594.Location = New System.Drawing.Point(401, 68)
        Me.Label594.Name = "Label594"
        Me.Label594.Size = New System.Drawing.Size(118, 12)
        Me.Label594.TabIndex = 17
        Me.Label594.Text = "881 - Vedere istruzioni"
        Me.Label594.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label592
        Me.Label592.Location = New System.Drawing.Point(142, 66)
        Me.Label592.Name = "Label592"
        Me.Label592.Size = New System.Drawing.Size(253, 12)
        Me.Label592.TabIndex = 15
        Me.Label592.Text = "880 - Codice fiscale del sostituto (vedere istruzioni)"
        Me.Label592.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        'Label593
        Me.Label593.BackColor = System.Drawing.Color.Transparent
        Me.Label593.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label593.Location = New System.Drawing.Point(7, 64)
        Me.Label593.Name = "Label593"
        Me.Label593.Size = New System.Drawing.Size(129, 14)
        Me.Label593.TabIndex = 13
        Me.Label593.Text = "879 - Anno di ultima erog."
        Me.Label593.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label590
        Me.Label590.BackColor = System.Drawing.Color.Transparent
        Me.Label590.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
