Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart30()
        '
        'txtDF001A57
        '
        Me.txtDF001A57.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001A57.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001A57.Properties.MaxLength = 99
        Me.txtDF001A57.Properties.NullText = "0"
        Me.txtDF001A57.Properties.NullValuePrompt = "0"
        Me.txtDF001A57.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001A57.Size = New System.Drawing.Size(38, 20)
        Me.txtDF001A57.TabIndex = 6
        '
        'txtDF001856
        '
        Me.txtDF001856.Location = New System.Drawing.Point(391, 53)
        Me.txtDF001856.Name = "txtDF001856"
        Me.txtDF001856.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001856.Properties.MaxLength = 16
        Me.txtDF001856.Size = New System.Drawing.Size(160, 20)
        Me.txtDF001856.TabIndex = 3
        '
        'chkDF001855
        '
        Me.chkDF001855.Location = New System.Drawing.Point(152, 53)
        Me.chkDF001855.Name = "chkDF001855"
        Me.chkDF001855.Properties.Caption = "855 - Fondo di tesoreria"
        Me.chkDF001855.Size = New System.Drawing.Size(174, 20)
        Me.chkDF001855.TabIndex = 1
        '
        'chkDF001854
        '
        Me.chkDF001854.Location = New System.Drawing.Point(14, 53)
        Me.chkDF001854.Name = "chkDF001854"
        Me.chkDF001854.Properties.Caption = "854 - Datore di lavoro"
        Me.chkDF001854.Size = New System.Drawing.Size(132, 20)
        Me.chkDF001854.TabIndex = 0
        '
        'Label561
        '
        Me.Label561.Location = New System.Drawing.Point(417, 210)
        Me.Label561.Name = "Label561"
        Me.Label561.Size = New System.Drawing.Size(253, 27)
        Me.Label561.TabIndex = 47
        Me.Label561.Text = "873 - Codice fiscale del sostituto (vedere istruzioni)"
        Me.Label561.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label563
        '
        Me.Label563.BackColor = System.Drawing.Color.Transparent
        Me.Label563.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label563.Location = New System.Drawing.Point(512, 143)
        Me.Label563.Name = "Label563"
        Me.Label563.Size = New System.Drawing.Size(127, 27)
        Me.Label563.TabIndex = 36
        Me.Label563.Text = "868 - TFR destinato al fondo"
        Me.Label563.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label564
        '
        Me.Label564.BackColor = System.Drawing.Color.Transparent
        Me.Label564.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label564.Location = New System.Drawing.Point(494, 107)
        Me.Label564.Name = "Label564"
        Me.Label564.Size = New System.Drawing.Size(145, 12)
        Me.Label564.TabIndex = 25
        Me.Label564.Text = "862 - TFR erogato nel 2023"
        Me.Label564.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label565
        '
        Me.Label565.Location = New System.Drawing.Point(365, 23)
        Me.Label565.Name = "Label565"
        Me.Label565.Size = New System.Drawing.Size(253, 27)
        Me.Label565.TabIndex = 2
        Me.Label565.Text = "856 - Codice fiscale del datore di lavoro che ha erogato il TFR maturato al 31/12/" &
    "2006"
        Me.Label565.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label566
        '
        Me.Label566.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label566.Location = New System.Drawing.Point(11, 196)
        Me.Label566.Name = "Label566"
        Me.Label566.Size = New System.Drawing.Size(368, 17)
        Me.Label566.TabIndex = 38
        Me.Label566.Text = "                                        Altre indennità                                             "
        Me.Label566.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label567
        '
        Me.Label567.BackColor = System.Drawing.Color.Transparent
        Me.Label567.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label567.Location = New System.Drawing.Point(205, 210)
        Me.Label567.Name = "Label567"
        Me.Label567.Size = New System.Drawing.Size(101, 27)
        Me.Label567.TabIndex = 43
        Me.Label567.Text = "871 - Erogato in anni precedenti"
        Me.Label567.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label568
        '
        Me.Label568.BackColor = System.Drawing.Color.Transparent
        Me.Label568.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label568.Location = New System.Drawing.Point(303, 210)
        Me.Label568.Name = "Label568"
        Me.Label568.Size = New System.Drawing.Size(73, 29)
        Me.Label568.TabIndex = 45
        Me.Label568.Text = "872 - Anno di ultima erog."
        Me.Label568.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label569
        '
        Me.Label569.BackColor = System.Drawing.Color.Transparent
        Me.Label569.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label569.Location = New System.Drawing.Point(163, 210)
        Me.Label569.Name = "Label569"
        Me.Label569.Size = New System.Drawing.Size(37, 27)
        Me.Label569.TabIndex = 41
        Me.Label569.Text = "870 - Titolo"
        Me.Label569.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label570
        '
        Me.Label570.BackColor = System.Drawing.Color.Transparent
        Me.Label570.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label570.Location = New System.Drawing.Point(5, 210)
        Me.Label570.Name = "Label570"
        Me.Label570.Size = New System.Drawing.Size(152, 27)
        Me.Label570.TabIndex = 39
        Me.Label570.Text = "869 - Ammontare erogato nel 2023"
        Me.Label570.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label571
        '
        Me.Label571.BackColor = System.Drawing.Color.Transparent
        Me.Label571.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label571.Location = New System.Drawing.Point(299, 143)
        Me.Label571.Name = "Label571"
        Me.Label571.Size = New System.Drawing.Size(127, 27)
        Me.Label571.TabIndex = 32
        Me.Label571.Text = "866 - TFR erogato in anni precedenti"
        Me.Label571.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label572
        '
        Me.Label572.BackColor = System.Drawing.Color.Transparent
        Me.Label572.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label572.Location = New System.Drawing.Point(428, 143)
        Me.Label572.Name = "Label572"
        Me.Label572.Size = New System.Drawing.Size(81, 29)
        Me.Label572.TabIndex = 34
        Me.Label572.Text = "867 - Anno di ultima erog."
        Me.Label572.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label573
        '
        Me.Label573.BackColor = System.Drawing.Color.Transparent
        Me.Label573.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label573.Location = New System.Drawing.Point(58, 143)
        Me.Label573.Name = "Label573"
        Me.Label573.Size = New System.Drawing.Size(88, 27)
        Me.Label573.TabIndex = 29
        Me.Label573.Text = "864 - Rate - 865"
        Me.Label573.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label574
        '
        Me.Label574.BackColor = System.Drawing.Color.Transparent
        Me.Label574.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label574.Location = New System.Drawing.Point(9, 143)
        Me.Label574.Name = "Label574"
        Me.Label574.Size = New System.Drawing.Size(37, 27)
        Me.Label574.TabIndex = 27
        Me.Label574.Text = "863 - Titolo"
        Me.Label574.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label575
        '
        Me.Label575.BackColor = System.Drawing.Color.Transparent
        Me.Label575.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label575.Location = New System.Drawing.Point(365, 107)
        Me.Label575.Name = "Label575"
        Me.Label575.Size = New System.Drawing.Size(126, 12)
        Me.Label575.TabIndex = 22
        Me.Label575.Text = "861 - TFR maturato"
        Me.Label575.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label576
        '
        Me.Label576.BackColor = System.Drawing.Color.Transparent
        Me.Label576.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label576.Location = New System.Drawing.Point(324, 107)
        Me.Label576.Name = "Label576"
        Me.Label576.Size = New System.Drawing.Size(41, 14)
        Me.Label576.TabIndex = 20
        Me.Label576.Text = "%"
        Me.Label576.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label577
        '
        Me.Label577.BackColor = System.Drawing.Color.Transparent
        Me.Label577.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label577.Location = New System.Drawing.Point(267, 107)
        Me.Label577.Name = "Label577"
        Me.Label577.Size = New System.Drawing.Size(41, 14)
        Me.Label577.TabIndex = 18
        Me.Label577.Text = "mesi"
        Me.Label577.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label578
        '
        Me.Label578.BackColor = System.Drawing.Color.Transparent
        Me.Label578.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label578.Location = New System.Drawing.Point(220, 107)
        Me.Label578.Name = "Label578"
        Me.Label578.Size = New System.Drawing.Size(41, 14)
        Me.Label578.TabIndex = 16
        Me.Label578.Text = "anni"
        Me.Label578.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label579
        '
        Me.Label579.BackColor = System.Drawing.Color.Transparent
        Me.Label579.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label579.Location = New System.Drawing.Point(217, 92)
        Me.Label579.Name = "Label579"
        Me.Label579.Size = New System.Drawing.Size(148, 15)
        Me.Label579.TabIndex = 15
        Me.Label579.Text = "859 - Tempo parziale - 860"
        Me.Label579.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label580
        '
        Me.Label580.BackColor = System.Drawing.Color.Transparent
        Me.Label580.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label580.Location = New System.Drawing.Point(154, 107)
        Me.Label580.Name = "Label580"
        Me.Label580.Size = New System.Drawing.Size(41, 14)
        Me.Label580.TabIndex = 12
        Me.Label580.Text = "mesi"
        Me.Label580.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label581
        '
        Me.Label581.BackColor = System.Drawing.Color.Transparent
        Me.Label581.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label581.Location = New System.Drawing.Point(107, 107)
        Me.Label581.Name = "Label581"
        Me.Label581.Size = New System.Drawing.Size(41, 14)
        Me.Label581.TabIndex = 10
        Me.Label581.Text = "anni"
        Me.Label581.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label582
        '
        Me.Label582.BackColor = System.Drawing.Color.Transparent
        Me.Label582.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label582.Location = New System.Drawing.Point(104, 80)
        Me.Label582.Name = "Label582"
        Me.Label582.Size = New System.Drawing.Size(91, 27)
        Me.Label582.TabIndex = 9
        Me.Label582.Text = "858 - Periodo convenzionale"
        Me.Label582.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label583
        '
        Me.Label583.BackColor = System.Drawing.Color.Transparent
        Me.Label583.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label583.Location = New System.Drawing.Point(57, 107)
        Me.Label583.Name = "Label583"
        Me.Label583.Size = New System.Drawing.Size(41, 14)
        Me.Label583.TabIndex = 7
        Me.Label583.Text = "mesi"
        Me.Label583.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label584
        '
        Me.Label584.BackColor = System.Drawing.Color.Transparent
        Me.Label584.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label584.Location = New System.Drawing.Point(10, 107)
        Me.Label584.Name = "Label584"
        Me.Label584.Size = New System.Drawing.Size(41, 14)
        Me.Label584.TabIndex = 5
        Me.Label584.Text = "anni"
        Me.Label584.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label585
        '
        Me.Label585.BackColor = System.Drawing.Color.Transparent
        Me.Label585.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label585.Location = New System.Drawing.Point(7, 80)
        Me.Label585.Name = "Label585"
        Me.Label585.Size = New System.Drawing.Size(91, 27)
        Me.Label585.TabIndex = 4
        Me.Label585.Text = "857 - Periodo di commisurazione"
        Me.Label585.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label586
        '
        Me.Label586.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label586.Location = New System.Drawing.Point(364, 76)
        Me.Label586.Name = "Label586"
        Me.Label586.Size = New System.Drawing.Size(288, 16)
        Me.Label586.TabIndex = 24
        Me.Label586.Text = "                                                TFR                                         "
        Me.Label586.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupControl30
        '
        Me.GroupControl30.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl30.Controls.Add(Me.txtDF001853)
        Me.GroupControl30.Controls.Add(Me.txtDF001852)
        Me.GroupControl30.Controls.Add(Me.txtDF001847)
        Me.GroupControl30.Controls.Add(Me.txtDF001845)
        Me.GroupControl30.Controls.Add(Me.txtDF001850)
        Me.GroupControl30.Controls.Add(Me.txtDF001851)
        Me.GroupControl30.Controls.Add(Me.txtDF001849)
        Me.GroupControl30.Controls.Add(Me.txtDF001848)
        Me.GroupControl30.Controls.Add(Me.txtDF001846)
        Me.GroupControl30.Controls.Add(Me.txtDF001844)
        Me.GroupControl30.Controls.Add(Me.txtDF001840)
        Me.GroupControl30.Controls.Add(Me.txtDF001843)
        Me.GroupControl30.Controls.Add(Me.txtDF001842)
        Me.GroupControl30.Controls.Add(Me.txtDF001841)
        Me.GroupControl30.Controls.Add(Me.txtDF001839)
        Me.GroupControl30.Controls.Add(Me.txtDF001838)
        Me.GroupControl30.Controls.Add(Me.txtDF001B37)
        Me.GroupControl30.Controls.Add(Me.txtDF001A37)
        Me.GroupControl30.Controls.Add(Me.txtDF001B36)
        Me.GroupControl30.Controls.Add(Me.txtDF001A36)
        Me.GroupControl30.Controls.Add(Me.txtDF001B35)
        Me.GroupControl30.Controls.Add(Me.txtDF001A35)
        Me.GroupControl30.Controls.Add(Me.Label560)
        Me.GroupControl30.Controls.Add(Me.Label559)
        Me.GroupControl30.Controls.Add(Me.Label558)
        Me.GroupControl30.Controls.Add(Me.Label557)
        Me.GroupControl30.Controls.Add(Me.Label535)
        Me.GroupControl30.Controls.Add(Me.Label536)
        Me.GroupControl30.Controls.Add(Me.Label537)
        Me.GroupControl30.Controls.Add(Me.Label538)
        Me.GroupControl30.Controls.Add(Me.Label539)
        Me.GroupControl30.Controls.Add(Me.Label540)
        Me.GroupControl30.Controls.Add(Me.Label541)
        Me.GroupControl30.Controls.Add(Me.Label542)
        Me.GroupControl30.Controls.Add(Me.Label543)
        Me.GroupControl30.Controls.Add(Me.Label544)
        Me.GroupControl30.Controls.Add(Me.Label545)
        Me.GroupControl30.Controls.Add(Me.Label546)
        Me.GroupControl30.Controls.Add(Me.Label547)
        Me.GroupControl30.Controls.Add(Me.Label548)
        Me.GroupControl30.Controls.Add(Me.Label549)
        Me.GroupControl30.Controls.Add(Me.Label550)
        Me.GroupControl30.Controls.Add(Me.Label551)
        Me.GroupControl30.Controls.Add(Me.Label552)
        Me.GroupControl30.Controls.Add(Me.Label553)
        Me.GroupControl30.Controls.Add(Me.Label554)
        Me.GroupControl30.Controls.Add(Me.Label555)
        Me.GroupControl30.Controls.Add(Me.Label556)
        Me.GroupControl30.Location = New System.Drawing.Point(4, 3)
        Me.GroupControl30.Name = "GroupControl30"
        Me.GroupControl30.Size = New System.Drawing.Size(877, 232)
        Me.GroupControl30.TabIndex = 1
        Me.GroupControl30.Text = "TFR ED ALTRE INDENNITÀ MATURATE AL 31/12/2000 – PASSAGGI DA INDENNITÀ EQUIPOLLENT" &
    "I A TFR"
        '
        'txtDF001853
        '
        Me.txtDF001853.Location = New System.Drawing.Point(426, 201)
        Me.txtDF001853.Name = "txtDF001853"
        Me.txtDF001853.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001853.Properties.MaxLength = 16
        Me.txtDF001853.Size = New System.Drawing.Size(160, 20)
        Me.txtDF001853.TabIndex = 0
        '
        'txtDF001852
        '
        Me.txtDF001852.Location = New System.Drawing.Point(303, 201)
        Me.txtDF001852.Name = "txtDF001852"
        Me.txtDF001852.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001852.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001852.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001852.Properties.MaxLength = 4
        Me.txtDF001852.Size = New System.Drawing.Size(40, 20)
        Me.txtDF001852.TabIndex = 46
        '
        'txtDF001847
        '
        Me.txtDF001847.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001847.Location = New System.Drawing.Point(366, 134)
        Me.txtDF001847.Name = "txtDF001847"
        Me.txtDF001847.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001847.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001847.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001847.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001847.Properties.MaskSettings.Set("mask", "f3")
        Me.txtDF001847.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001847.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001847.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001847.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDF001847.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001847.Properties.MaxLength = 11
        Me.txtDF001847.Properties.NullText = "0"
        Me.txtDF001847.Properties.NullValuePrompt = "0"
        Me.txtDF001847.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001847.Size = New System.Drawing.Size(56, 20)
        Me.txtDF001847.TabIndex = 34
        '
        'txtDF001845
        '
        Me.txtDF001845.Location = New System.Drawing.Point(149, 134)
        Me.txtDF001845.Name = "txtDF001845"
        Me.txtDF001845.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001845.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001845.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001845.Properties.MaxLength = 4
        Me.txtDF001845.Size = New System.Drawing.Size(40, 20)
        Me.txtDF001845.TabIndex = 30
        '
        'txtDF001850
        '
        Me.txtDF001850.Location = New System.Drawing.Point(151, 201)
        Me.txtDF001850.Name = "txtDF001850"
        Me.txtDF001850.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001850.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001850.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001850.Properties.MaxLength = 1
        Me.txtDF001850.Size = New System.Drawing.Size(30, 20)
        Me.txtDF001850.TabIndex = 43
        '
        'txtDF001851
        '
        Me.txtDF001851.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001851.Location = New System.Drawing.Point(194, 201)
        Me.txtDF001851.Name = "txtDF001851"
        Me.txtDF001851.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001851.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001851.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001851.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001851.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001851.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001851.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001851.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001851.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDF001851.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001851.Properties.MaxLength = 11
        Me.txtDF001851.Properties.NullText = "0"
        Me.txtDF001851.Properties.NullValuePrompt = "0"
        Me.txtDF001851.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001851.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001851.TabIndex = 44
        '
        'txtDF001849
        '
        Me.txtDF001849.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001849.Location = New System.Drawing.Point(10, 201)
        Me.txtDF001849.Name = "txtDF001849"
        Me.txtDF001849.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001849.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001849.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001849.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001849.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001849.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001849.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001849.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001849.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDF001849.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001849.Properties.MaxLength = 11
        Me.txtDF001849.Properties.NullText = "0"
        Me.txtDF001849.Properties.NullValuePrompt = "0"
        Me.txtDF001849.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001849.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001849.TabIndex = 39
        '
        'txtDF001848
        '
        Me.txtDF001848.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001848.Location = New System.Drawing.Point(460, 134)
        Me.txtDF001848.Name = "txtDF001848"
        Me.txtDF001848.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001848.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001848.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001848.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001848.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001848.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001848.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001848.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001848.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDF001848.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001848.Properties.MaxLength = 11
        Me.txtDF001848.Properties.NullText = "0"
        Me.txtDF001848.Properties.NullValuePrompt = "0"
        Me.txtDF001848.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001848.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001848.TabIndex = 36
        '
        'txtDF001846
        '
        Me.txtDF001846.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001846.Location = New System.Drawing.Point(226, 134)
        Me.txtDF001846.Name = "txtDF001846"
        Me.txtDF001846.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001846.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001846.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001846.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001846.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001846.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001846.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001846.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001846.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDF001846.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001846.Properties.MaxLength = 11
        Me.txtDF001846.Properties.NullText = "0"
        Me.txtDF001846.Properties.NullValuePrompt = "0"
        Me.txtDF001846.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001846.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001846.TabIndex = 32
        '
        'txtDF001844
        '
        Me.txtDF001844.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001844.Location = New System.Drawing.Point(10, 134)
        Me.txtDF001844.Name = "txtDF001844"
        Me.txtDF001844.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001844.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001844.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001844.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001844.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001844.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001844.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001844.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001844.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDF001844.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001844.Properties.MaxLength = 11
        Me.txtDF001844.Properties.NullText = "0"
        Me.txtDF001844.Properties.NullValuePrompt = "0"
        Me.txtDF001844.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001844.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001844.TabIndex = 28
        '
        'txtDF001840
        '
        Me.txtDF001840.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001840.Location = New System.Drawing.Point(515, 81)
        Me.txtDF001840.Name = "txtDF001840"
        Me.txtDF001840.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001840.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001840.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001840.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001840.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001840.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001840.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001840.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001840.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDF001840.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001840.Properties.MaxLength = 11
        Me.txtDF001840.Properties.NullText = "0"
        Me.txtDF001840.Properties.NullValuePrompt = "0"
        Me.txtDF001840.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001840.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001840.TabIndex = 21
        '
        'txtDF001843
        '
        Me.txtDF001843.EditValue = "0"
        Me.txtDF001843.Location = New System.Drawing.Point(751, 81)
        Me.txtDF001843.Name = "txtDF001843"
        Me.txtDF001843.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001843.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001843.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001843.Properties.MaxLength = 99
        Me.txtDF001843.Properties.NullText = "0"
        Me.txtDF001843.Properties.NullValuePrompt = "0"
        Me.txtDF001843.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001843.Size = New System.Drawing.Size(38, 20)
        Me.txtDF001843.TabIndex = 26
        '
        'txtDF001842
        '
        Me.txtDF001842.EditValue = "0"
        Me.txtDF001842.Location = New System.Drawing.Point(697, 81)
        Me.txtDF001842.Name = "txtDF001842"
        Me.txtDF001842.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001842.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001842.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001842.Properties.MaxLength = 99
        Me.txtDF001842.Properties.NullText = "0"
        Me.txtDF001842.Properties.NullValuePrompt = "0"
        Me.txtDF001842.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001842.Size = New System.Drawing.Size(38, 20)
        Me.txtDF001842.TabIndex = 25
        '
        'txtDF001841
        '
        Me.txtDF001841.Location = New System.Drawing.Point(655, 81)
        Me.txtDF001841.Name = "txtDF001841"
        Me.txtDF001841.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001841.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001841.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001841.Properties.MaxLength = 1
        Me.txtDF001841.Size = New System.Drawing.Size(30, 20)
        Me.txtDF001841.TabIndex = 23
        '
        'txtDF001839
        '
        Me.txtDF001839.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001839.Location = New System.Drawing.Point(379, 81)
        Me.txtDF001839.Name = "txtDF001839"
        Me.txtDF001839.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001839.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001839.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001839.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001839.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001839.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001839.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001839.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001839.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDF001839.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001839.Properties.MaxLength = 11
        Me.txtDF001839.Properties.NullText = "0"
        Me.txtDF001839.Properties.NullValuePrompt = "0"
        Me.txtDF001839.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001839.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001839.TabIndex = 19
        '
        'txtDF001838
        '
        Me.txtDF001838.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001838.Location = New System.Drawing.Point(303, 81)
        Me.txtDF001838.Name = "txtDF001838"
        Me.txtDF001838.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001838.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001838.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001838.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001838.Properties.MaskSettings.Set("mask", "f3")
        Me.txtDF001838.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001838.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001838.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001838.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDF001838.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001838.Properties.MaxLength = 11
        Me.txtDF001838.Properties.NullText = "0"
        Me.txtDF001838.Properties.NullValuePrompt = "0"
        Me.txtDF001838.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001838.Size = New System.Drawing.Size(56, 20)
        Me.txtDF001838.TabIndex = 17
        '
        'txtDF001B37
        '
        Me.txtDF001B37.EditValue = "0"
        Me.txtDF001B37.Location = New System.Drawing.Point(256, 81)
        Me.txtDF001B37.Name = "txtDF001B37"
        Me.txtDF001B37.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001B37.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001B37.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001B37.Properties.MaxLength = 99
        Me.txtDF001B37.Properties.NullText = "0"
        Me.txtDF001B37.Properties.NullValuePrompt = "0"
        Me.txtDF001B37.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001B37.Size = New System.Drawing.Size(38, 20)
        Me.txtDF001B37.TabIndex = 15
        '
        'txtDF001A37
        '
        Me.txtDF001A37.EditValue = "0"
        Me.txtDF001A37.Location = New System.Drawing.Point(212, 81)
        Me.txtDF001A37.Name = "txtDF001A37"
        Me.txtDF001A37.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001A37.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001A37.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001A37.Properties.MaxLength = 99
        Me.txtDF001A37.Properties.NullText = "0"
        Me.txtDF001A37.Properties.NullValuePrompt = "0"
        Me.txtDF001A37.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001A37.Size = New System.Drawing.Size(38, 20)
        Me.txtDF001A37.TabIndex = 13
        '
        'txtDF001B36
        '
        Me.txtDF001B36.EditValue = "0"
        Me.txtDF001B36.Location = New System.Drawing.Point(143, 81)
        Me.txtDF001B36.Name = "txtDF001B36"
        Me.txtDF001B36.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001B36.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001B36.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001B36.Properties.MaxLength = 99
        Me.txtDF001B36.Properties.NullText = "0"
        Me.txtDF001B36.Properties.NullValuePrompt = "0"
        Me.txtDF001B36.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001B36.Size = New System.Drawing.Size(38, 20)
        Me.txtDF001B36.TabIndex = 10
        '
        'txtDF001A36
        '
        Me.txtDF001A36.EditValue = "0"
        Me.txtDF001A36.Location = New System.Drawing.Point(99, 81)
        Me.txtDF001A36.Name = "txtDF001A36"
        Me.txtDF001A36.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001A36.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001A36.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001A36.Properties.MaxLength = 99
        Me.txtDF001A36.Properties.NullText = "0"
        Me.txtDF001A36.Properties.NullValuePrompt = "0"
        Me.txtDF001A36.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001A36.Size = New System.Drawing.Size(38, 20)
        Me.txtDF001A36.TabIndex = 8
        '
        'txtDF001B35
        '
        Me.txtDF001B35.EditValue = "0"
        Me.txtDF001B35.Location = New System.Drawing.Point(49, 81)
        Me.txtDF001B35.Name = "txtDF001B35"
        Me.txtDF001B35.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001B35.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001B35.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001B35.Properties.MaxLength = 99
        Me.txtDF001B35.Properties.NullText = "0"
        Me.txtDF001B35.Properties.NullValuePrompt = "0"
        Me.txtDF001B35.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001B35.Size = New System.Drawing.Size(38, 20)
        Me.txtDF001B35.TabIndex = 5
        '
        'txtDF001A35
        '
        Me.txtDF001A35.EditValue = "0"
        Me.txtDF001A35.Location = New System.Drawing.Point(5, 81)
        Me.txtDF001A35.Name = "txtDF001A35"
        Me.txtDF001A35.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001A35.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001A35.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001A35.Properties.MaxLength = 99
        Me.txtDF001A35.Properties.NullText = "0"
        Me.txtDF001A35.Properties.NullValuePrompt = "0"
        Me.txtDF001A35.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001A35.Size = New System.Drawing.Size(38, 20)
        Me.txtDF001A35.TabIndex = 3
        '
        'Label560
        '
        Me.Label560.BackColor = System.Drawing.Color.Transparent
        Me.Label560.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label560.Location = New System.Drawing.Point(445, 102)
        Me.Label560.Name = "Label560"
        Me.Label560.Size = New System.Drawing.Size(127, 27)
        Me.Label560.TabIndex = 35
        Me.Label560.Text = "848 - Riduzioni riconosciute dal fondo"
        Me.Label560.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label559
        '
        Me.Label559.BackColor = System.Drawing.Color.Transparent
        Me.Label559.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label559.Location = New System.Drawing.Point(363, 102)
        Me.Label559.Name = "Label559"
        Me.Label559.Size = New System.Drawing.Size(72, 29)
        Me.Label559.TabIndex = 33
        Me.Label559.Text = "847 - Percentuale"
        Me.Label559.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label558
        '
        Me.Label558.BackColor = System.Drawing.Color.Transparent
        Me.Label558.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label558.Location = New System.Drawing.Point(214, 102)
        Me.Label558.Name = "Label558"
        Me.Label558.Size = New System.Drawing.Size(127, 27)
        Me.Label558.TabIndex = 31
        Me.Label558.Text = "846 - TFR destinato al fondo"
        Me.Label558.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label557
        '
        Me.Label557.BackColor = System.Drawing.Color.Transparent
        Me.Label557.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label557.Location = New System.Drawing.Point(488, 49)
        Me.Label557.Name = "Label557"
        Me.Label557.Size = New System.Drawing.Size(145, 27)
        Me.Label557.TabIndex = 20
        Me.Label557.Text = "840 - TFR erogato nel 2023"
        Me.Label557.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label535
        '
        Me.Label535.Location = New System.Drawing.Point(397, 169)
        Me.Label535.Name = "Label535"
        Me.Label535.Size = New System.Drawing.Size(253, 27)
        Me.Label535.TabIndex = 47
        Me.Label535.Text = "853 - Codice fiscale del sostituto (vedere istruzioni)"
        Me.Label535.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label536
        '
        Me.Label536.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label536.Location = New System.Drawing.Point(1, 155)
        Me.Label536.Name = "Label536"
        Me.Label536.Size = New System.Drawing.Size(368, 17)
        Me.Label536.TabIndex = 37
        Me.Label536.Text = "                                        Altre indennità                                             "
        Me.Label536.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label537
        '
        Me.Label537.BackColor = System.Drawing.Color.Transparent
        Me.Label537.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label537.Location = New System.Drawing.Point(195, 169)
        Me.Label537.Name = "Label537"
        Me.Label537.Size = New System.Drawing.Size(101, 27)
        Me.Label537.TabIndex = 42
        Me.Label537.Text = "851 - Erogato in anni precedenti"
        Me.Label537.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label538
        '
        Me.Label538.BackColor = System.Drawing.Color.Transparent
        Me.Label538.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label538.Location = New System.Drawing.Point(293, 169)
        Me.Label538.Name = "Label538"
        Me.Label538.Size = New System.Drawing.Size(73, 29)
        Me.Label538.TabIndex = 45
        Me.Label538.Text = "852 - Anno di ultima erog."
        Me.Label538.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label539
        '
        Me.Label539.BackColor = System.Drawing.Color.Transparent
        Me.Label539.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label539.Location = New System.Drawing.Point(153, 169)
        Me.Label539.Name = "Label539"
        Me.Label539.Size = New System.Drawing.Size(37, 27)
        Me.Label539.TabIndex = 40
        Me.Label539.Text = "850 - Titolo"
        Me.Label539.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label540
        '
        Me.Label540.BackColor = System.Drawing.Color.Transparent
        Me.Label540.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label540.Location = New System.Drawing.Point(2, 171)
        Me.Label540.Name = "Label540"

    End Sub

End Class
