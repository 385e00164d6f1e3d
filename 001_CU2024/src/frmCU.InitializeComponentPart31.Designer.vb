Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart31()
        Me.Label540.Size = New System.Drawing.Size(152, 27)
        Me.Label540.TabIndex = 38
        Me.Label540.Text = "849 - Ammontare erogato nel 2023"
        Me.Label540.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label541
        '
        Me.Label541.BackColor = System.Drawing.Color.Transparent
        Me.Label541.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label541.Location = New System.Drawing.Point(7, 104)
        Me.Label541.Name = "Label541"
        Me.Label541.Size = New System.Drawing.Size(127, 27)
        Me.Label541.TabIndex = 27
        Me.Label541.Text = "844 - TFR erogato in anni precedenti"
        Me.Label541.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label542
        '
        Me.Label542.BackColor = System.Drawing.Color.Transparent
        Me.Label542.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label542.Location = New System.Drawing.Point(130, 102)
        Me.Label542.Name = "Label542"
        Me.Label542.Size = New System.Drawing.Size(81, 29)
        Me.Label542.TabIndex = 29
        Me.Label542.Text = "845 - Anno di ultima erog."
        Me.Label542.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label543
        '
        Me.Label543.BackColor = System.Drawing.Color.Transparent
        Me.Label543.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label543.Location = New System.Drawing.Point(701, 49)
        Me.Label543.Name = "Label543"
        Me.Label543.Size = New System.Drawing.Size(88, 27)
        Me.Label543.TabIndex = 24
        Me.Label543.Text = "842 - Rate - 843"
        Me.Label543.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label544
        '
        Me.Label544.BackColor = System.Drawing.Color.Transparent
        Me.Label544.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label544.Location = New System.Drawing.Point(652, 49)
        Me.Label544.Name = "Label544"
        Me.Label544.Size = New System.Drawing.Size(37, 27)
        Me.Label544.TabIndex = 22
        Me.Label544.Text = "841 - Titolo"
        Me.Label544.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label545
        '
        Me.Label545.BackColor = System.Drawing.Color.Transparent
        Me.Label545.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label545.Location = New System.Drawing.Point(359, 49)
        Me.Label545.Name = "Label545"
        Me.Label545.Size = New System.Drawing.Size(126, 27)
        Me.Label545.TabIndex = 18
        Me.Label545.Text = "839 - TFR maturato"
        Me.Label545.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label546
        '
        Me.Label546.BackColor = System.Drawing.Color.Transparent
        Me.Label546.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label546.Location = New System.Drawing.Point(318, 64)
        Me.Label546.Name = "Label546"
        Me.Label546.Size = New System.Drawing.Size(41, 14)
        Me.Label546.TabIndex = 16
        Me.Label546.Text = "%"
        Me.Label546.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label547
        '
        Me.Label547.BackColor = System.Drawing.Color.Transparent
        Me.Label547.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label547.Location = New System.Drawing.Point(261, 64)
        Me.Label547.Name = "Label547"
        Me.Label547.Size = New System.Drawing.Size(41, 14)
        Me.Label547.TabIndex = 14
        Me.Label547.Text = "mesi"
        Me.Label547.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label548
        '
        Me.Label548.BackColor = System.Drawing.Color.Transparent
        Me.Label548.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label548.Location = New System.Drawing.Point(214, 64)
        Me.Label548.Name = "Label548"
        Me.Label548.Size = New System.Drawing.Size(41, 14)
        Me.Label548.TabIndex = 12
        Me.Label548.Text = "anni"
        Me.Label548.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label549
        '
        Me.Label549.BackColor = System.Drawing.Color.Transparent
        Me.Label549.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label549.Location = New System.Drawing.Point(211, 49)
        Me.Label549.Name = "Label549"
        Me.Label549.Size = New System.Drawing.Size(148, 15)
        Me.Label549.TabIndex = 11
        Me.Label549.Text = "837 - Tempo parziale - 838"
        Me.Label549.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label550
        '
        Me.Label550.BackColor = System.Drawing.Color.Transparent
        Me.Label550.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label550.Location = New System.Drawing.Point(148, 64)
        Me.Label550.Name = "Label550"
        Me.Label550.Size = New System.Drawing.Size(41, 14)
        Me.Label550.TabIndex = 9
        Me.Label550.Text = "mesi"
        Me.Label550.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label551
        '
        Me.Label551.BackColor = System.Drawing.Color.Transparent
        Me.Label551.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label551.Location = New System.Drawing.Point(101, 64)
        Me.Label551.Name = "Label551"
        Me.Label551.Size = New System.Drawing.Size(41, 14)
        Me.Label551.TabIndex = 7
        Me.Label551.Text = "anni"
        Me.Label551.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label552
        '
        Me.Label552.BackColor = System.Drawing.Color.Transparent
        Me.Label552.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label552.Location = New System.Drawing.Point(98, 37)
        Me.Label552.Name = "Label552"
        Me.Label552.Size = New System.Drawing.Size(91, 27)
        Me.Label552.TabIndex = 6
        Me.Label552.Text = "836 - Periodo convenzionale"
        Me.Label552.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label553
        '
        Me.Label553.BackColor = System.Drawing.Color.Transparent
        Me.Label553.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label553.Location = New System.Drawing.Point(51, 64)
        Me.Label553.Name = "Label553"
        Me.Label553.Size = New System.Drawing.Size(41, 14)
        Me.Label553.TabIndex = 4
        Me.Label553.Text = "mesi"
        Me.Label553.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label554
        '
        Me.Label554.BackColor = System.Drawing.Color.Transparent
        Me.Label554.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label554.Location = New System.Drawing.Point(4, 64)
        Me.Label554.Name = "Label554"
        Me.Label554.Size = New System.Drawing.Size(41, 14)
        Me.Label554.TabIndex = 2
        Me.Label554.Text = "anni"
        Me.Label554.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label555
        '
        Me.Label555.BackColor = System.Drawing.Color.Transparent
        Me.Label555.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label555.Location = New System.Drawing.Point(7, 37)
        Me.Label555.Name = "Label555"
        Me.Label555.Size = New System.Drawing.Size(91, 27)
        Me.Label555.TabIndex = 1
        Me.Label555.Text = "835 - Periodo di commisurazione"
        Me.Label555.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label556
        '
        Me.Label556.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label556.Location = New System.Drawing.Point(7, 23)
        Me.Label556.Name = "Label556"
        Me.Label556.Size = New System.Drawing.Size(797, 13)
        Me.Label556.TabIndex = 0
        Me.Label556.Text = "                                                        TFR                                                        "
        Me.Label556.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UiTabPageG17
        '
        Me.UiTabPageG17.Controls.Add(Me.GroupControl49)
        Me.UiTabPageG17.Controls.Add(Me.GroupControl47)
        Me.UiTabPageG17.Controls.Add(Me.GroupControl46)
        Me.UiTabPageG17.Controls.Add(Me.GroupControl45)
        Me.UiTabPageG17.Controls.Add(Me.GroupControl44)
        Me.UiTabPageG17.Controls.Add(Me.GroupControl31)
        Me.UiTabPageG17.Name = "UiTabPageG17"
        Me.UiTabPageG17.Size = New System.Drawing.Size(884, 521)
        Me.UiTabPageG17.Text = "T.F.R.  pag.17"
        '
        'GroupControl49
        '
        Me.GroupControl49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl49.Controls.Add(Me.txtDF001920)
        Me.GroupControl49.Controls.Add(Me.txtDF001917)
        Me.GroupControl49.Controls.Add(Me.txtDF001916)
        Me.GroupControl49.Controls.Add(Me.txtDF001915)
        Me.GroupControl49.Controls.Add(Me.Label674)
        Me.GroupControl49.Controls.Add(Me.Label632)
        Me.GroupControl49.Controls.Add(Me.Label631)
        Me.GroupControl49.Controls.Add(Me.Label630)
        Me.GroupControl49.Location = New System.Drawing.Point(3, 453)
        Me.GroupControl49.Name = "GroupControl49"
        Me.GroupControl49.Size = New System.Drawing.Size(877, 64)
        Me.GroupControl49.TabIndex = 11
        Me.GroupControl49.Text = "ART. 2122 CODICE CIVILE"
        '
        'txtDF001920
        '
        Me.txtDF001920.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001920.Location = New System.Drawing.Point(679, 41)
        Me.txtDF001920.Name = "txtDF001920"
        Me.txtDF001920.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001920.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001920.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001920.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001920.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001920.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001920.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001920.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001920.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDF001920.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001920.Properties.MaxLength = 11
        Me.txtDF001920.Properties.NullText = "0"
        Me.txtDF001920.Properties.NullValuePrompt = "0"
        Me.txtDF001920.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001920.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001920.TabIndex = 7
        '
        'txtDF001917
        '
        Me.txtDF001917.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001917.Location = New System.Drawing.Point(441, 41)
        Me.txtDF001917.Name = "txtDF001917"
        Me.txtDF001917.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001917.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001917.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001917.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001917.Properties.MaskSettings.Set("mask", "f3")
        Me.txtDF001917.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001917.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001917.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001917.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDF001917.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001917.Properties.MaxLength = 11
        Me.txtDF001917.Properties.NullText = "0"
        Me.txtDF001917.Properties.NullValuePrompt = "0"
        Me.txtDF001917.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001917.Size = New System.Drawing.Size(49, 20)
        Me.txtDF001917.TabIndex = 5
        '
        'txtDF001916
        '
        Me.txtDF001916.Location = New System.Drawing.Point(189, 41)
        Me.txtDF001916.Name = "txtDF001916"
        Me.txtDF001916.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001916.Properties.MaxLength = 16
        Me.txtDF001916.Size = New System.Drawing.Size(160, 20)
        Me.txtDF001916.TabIndex = 3
        '
        'txtDF001915
        '
        Me.txtDF001915.Location = New System.Drawing.Point(2, 41)
        Me.txtDF001915.Name = "txtDF001915"
        Me.txtDF001915.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001915.Properties.MaxLength = 16
        Me.txtDF001915.Size = New System.Drawing.Size(160, 20)
        Me.txtDF001915.TabIndex = 1
        '
        'Label674
        '
        Me.Label674.AutoSize = True
        Me.Label674.Location = New System.Drawing.Point(608, 25)
        Me.Label674.Name = "Label674"
        Me.Label674.Size = New System.Drawing.Size(233, 13)
        Me.Label674.TabIndex = 6
        Me.Label674.Text = "920 - Imposta sostitutiva sulle rivalutazioni TFR"
        Me.Label674.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label632
        '
        Me.Label632.AutoSize = True
        Me.Label632.Location = New System.Drawing.Point(369, 25)
        Me.Label632.Name = "Label632"
        Me.Label632.Size = New System.Drawing.Size(233, 13)
        Me.Label632.TabIndex = 4
        Me.Label632.Text = "917 - Quota spettante per le indennità erogate"
        Me.Label632.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label631
        '
        Me.Label631.AutoSize = True
        Me.Label631.Location = New System.Drawing.Point(177, 25)
        Me.Label631.Name = "Label631"
        Me.Label631.Size = New System.Drawing.Size(186, 13)
        Me.Label631.TabIndex = 2
        Me.Label631.Text = "916 - Codice fiscale dell’avente diritto"
        Me.Label631.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label630
        '
        Me.Label630.AutoSize = True
        Me.Label630.Location = New System.Drawing.Point(4, 25)
        Me.Label630.Name = "Label630"
        Me.Label630.Size = New System.Drawing.Size(167, 13)
        Me.Label630.TabIndex = 0
        Me.Label630.Text = "915 - Cod. fisc. del dip. deceduto"
        Me.Label630.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'GroupControl47
        '
        Me.GroupControl47.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl47.Controls.Add(Me.GroupControl48)
        Me.GroupControl47.Controls.Add(Me.txtDF001911)
        Me.GroupControl47.Controls.Add(Me.txtDF001910)
        Me.GroupControl47.Controls.Add(Me.txtDF001909)
        Me.GroupControl47.Controls.Add(Me.txtDF001908)
        Me.GroupControl47.Controls.Add(Me.txtDF001907)
        Me.GroupControl47.Controls.Add(Me.txtDF001906)
        Me.GroupControl47.Controls.Add(Me.txtDF001905)
        Me.GroupControl47.Controls.Add(Me.txtDF001904)
        Me.GroupControl47.Controls.Add(Me.txtDF001903)
        Me.GroupControl47.Controls.Add(Me.txtDF001902)
        Me.GroupControl47.Controls.Add(Me.txtDF001901)
        Me.GroupControl47.Controls.Add(Me.txtDF001900)
        Me.GroupControl47.Controls.Add(Me.txtDF001899)
        Me.GroupControl47.Controls.Add(Me.txtDF001898)
        Me.GroupControl47.Controls.Add(Me.txtDF001B97)
        Me.GroupControl47.Controls.Add(Me.txtDF001A97)
        Me.GroupControl47.Controls.Add(Me.txtDF001B96)
        Me.GroupControl47.Controls.Add(Me.txtDF001A96)
        Me.GroupControl47.Controls.Add(Me.txtDF001894)
        Me.GroupControl47.Controls.Add(Me.Label43)
        Me.GroupControl47.Controls.Add(Me.chkDF001895)
        Me.GroupControl47.Controls.Add(Me.Label629)
        Me.GroupControl47.Controls.Add(Me.Label626)
        Me.GroupControl47.Controls.Add(Me.Label627)
        Me.GroupControl47.Controls.Add(Me.Label628)
        Me.GroupControl47.Controls.Add(Me.Label625)
        Me.GroupControl47.Controls.Add(Me.Label624)
        Me.GroupControl47.Controls.Add(Me.Label623)
        Me.GroupControl47.Controls.Add(Me.Label622)
        Me.GroupControl47.Controls.Add(Me.Label621)
        Me.GroupControl47.Controls.Add(Me.Label620)
        Me.GroupControl47.Controls.Add(Me.Label619)
        Me.GroupControl47.Controls.Add(Me.Label618)
        Me.GroupControl47.Controls.Add(Me.Label617)
        Me.GroupControl47.Controls.Add(Me.Label616)
        Me.GroupControl47.Controls.Add(Me.Label615)
        Me.GroupControl47.Controls.Add(Me.Label614)
        Me.GroupControl47.Controls.Add(Me.Label612)
        Me.GroupControl47.Controls.Add(Me.Label613)
        Me.GroupControl47.Controls.Add(Me.Label611)
        Me.GroupControl47.Controls.Add(Me.Label610)
        Me.GroupControl47.Controls.Add(Me.Label609)
        Me.GroupControl47.Location = New System.Drawing.Point(4, 268)
        Me.GroupControl47.Name = "GroupControl47"
        Me.GroupControl47.Size = New System.Drawing.Size(877, 184)
        Me.GroupControl47.TabIndex = 10
        Me.GroupControl47.Text = "DATI RIEPILOGATIVI"
        '
        'GroupControl48
        '
        Me.GroupControl48.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl48.Controls.Add(Me.txtDF001914)
        Me.GroupControl48.Controls.Add(Me.txtDF001913)
        Me.GroupControl48.Controls.Add(Me.txtDF001912)
        Me.GroupControl48.Controls.Add(Me.Label798)
        Me.GroupControl48.Controls.Add(Me.Label793)
        Me.GroupControl48.Controls.Add(Me.Label797)
        Me.GroupControl48.GroupStyle = DevExpress.Utils.GroupStyle.Light
        Me.GroupControl48.Location = New System.Drawing.Point(462, 128)
        Me.GroupControl48.Name = "GroupControl48"
        Me.GroupControl48.Size = New System.Drawing.Size(410, 56)
        Me.GroupControl48.TabIndex = 42
        Me.GroupControl48.Text = "DETASSAZIONE TFS"
        '
        'txtDF001914
        '
        Me.txtDF001914.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001914.Location = New System.Drawing.Point(293, 34)
        Me.txtDF001914.Name = "txtDF001914"
        Me.txtDF001914.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001914.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001914.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001914.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001914.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001914.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001914.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001914.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001914.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDF001914.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001914.Properties.MaxLength = 11
        Me.txtDF001914.Properties.NullText = "0"
        Me.txtDF001914.Properties.NullValuePrompt = "0"
        Me.txtDF001914.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001914.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001914.TabIndex = 5
        '
        'txtDF001913
        '
        Me.txtDF001913.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001913.Location = New System.Drawing.Point(154, 34)
        Me.txtDF001913.Name = "txtDF001913"
        Me.txtDF001913.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001913.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001913.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001913.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001913.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001913.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001913.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001913.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001913.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDF001913.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001913.Properties.MaxLength = 11
        Me.txtDF001913.Properties.NullText = "0"
        Me.txtDF001913.Properties.NullValuePrompt = "0"
        Me.txtDF001913.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001913.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001913.TabIndex = 3
        '
        'txtDF001912
        '
        Me.txtDF001912.Location = New System.Drawing.Point(48, 34)
        Me.txtDF001912.Name = "txtDF001912"
        Me.txtDF001912.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001912.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001912.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001912.Properties.MaxLength = 1
        Me.txtDF001912.Size = New System.Drawing.Size(30, 20)
        Me.txtDF001912.TabIndex = 1
        '
        'Label798
        '
        Me.Label798.BackColor = System.Drawing.Color.Transparent
        Me.Label798.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label798.Location = New System.Drawing.Point(5, 20)
        Me.Label798.Name = "Label798"
        Me.Label798.Size = New System.Drawing.Size(126, 13)
        Me.Label798.TabIndex = 0
        Me.Label798.Text = "912 - Cod. Detrazione"
        Me.Label798.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label793
        '
        Me.Label793.BackColor = System.Drawing.Color.Transparent
        Me.Label793.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label793.Location = New System.Drawing.Point(278, 20)
        Me.Label793.Name = "Label793"
        Me.Label793.Size = New System.Drawing.Size(128, 13)
        Me.Label793.TabIndex = 4
        Me.Label793.Text = "914 - Detrazione Totale"
        Me.Label793.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label797
        '
        Me.Label797.BackColor = System.Drawing.Color.Transparent
        Me.Label797.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label797.Location = New System.Drawing.Point(140, 20)
        Me.Label797.Name = "Label797"
        Me.Label797.Size = New System.Drawing.Size(132, 13)
        Me.Label797.TabIndex = 2
        Me.Label797.Text = "913 - Detrazione nell'anno"
        Me.Label797.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001911
        '
        Me.txtDF001911.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001911.Location = New System.Drawing.Point(320, 164)
        Me.txtDF001911.Name = "txtDF001911"
        Me.txtDF001911.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001911.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001911.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001911.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001911.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001911.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001911.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001911.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001911.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDF001911.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001911.Properties.MaxLength = 11
        Me.txtDF001911.Properties.NullText = "0"
        Me.txtDF001911.Properties.NullValuePrompt = "0"
        Me.txtDF001911.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001911.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001911.TabIndex = 41
        '
        'txtDF001910
        '
        Me.txtDF001910.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001910.Location = New System.Drawing.Point(152, 164)
        Me.txtDF001910.Name = "txtDF001910"
        Me.txtDF001910.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001910.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001910.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001910.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001910.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001910.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001910.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001910.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001910.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDF001910.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001910.Properties.MaxLength = 11
        Me.txtDF001910.Properties.NullText = "0"
        Me.txtDF001910.Properties.NullValuePrompt = "0"
        Me.txtDF001910.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001910.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001910.TabIndex = 39
        '
        'txtDF001909
        '
        Me.txtDF001909.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001909.Location = New System.Drawing.Point(7, 164)
        Me.txtDF001909.Name = "txtDF001909"
        Me.txtDF001909.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001909.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001909.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001909.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001909.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001909.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001909.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001909.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001909.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDF001909.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001909.Properties.MaxLength = 11
        Me.txtDF001909.Properties.NullText = "0"
        Me.txtDF001909.Properties.NullValuePrompt = "0"
        Me.txtDF001909.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001909.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001909.TabIndex = 37
        '
        'txtDF001908
        '
        Me.txtDF001908.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001908.Location = New System.Drawing.Point(734, 108)
        Me.txtDF001908.Name = "txtDF001908"
        Me.txtDF001908.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001908.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001908.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001908.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001908.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001908.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001908.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001908.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001908.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDF001908.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001908.Properties.MaxLength = 11
        Me.txtDF001908.Properties.NullText = "0"
        Me.txtDF001908.Properties.NullValuePrompt = "0"
        Me.txtDF001908.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001908.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001908.TabIndex = 34
        '
        'txtDF001907
        '
        Me.txtDF001907.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001907.Location = New System.Drawing.Point(616, 107)
        Me.txtDF001907.Name = "txtDF001907"
        Me.txtDF001907.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001907.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001907.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001907.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001907.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001907.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001907.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001907.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001907.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDF001907.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001907.Properties.MaxLength = 11
        Me.txtDF001907.Properties.NullText = "0"
        Me.txtDF001907.Properties.NullValuePrompt = "0"
        Me.txtDF001907.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001907.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001907.TabIndex = 32
        '
        'txtDF001906
        '
        Me.txtDF001906.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001906.Location = New System.Drawing.Point(503, 107)
        Me.txtDF001906.Name = "txtDF001906"
        Me.txtDF001906.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001906.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001906.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001906.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001906.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001906.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001906.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001906.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001906.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDF001906.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001906.Properties.MaxLength = 11
        Me.txtDF001906.Properties.NullText = "0"
        Me.txtDF001906.Properties.NullValuePrompt = "0"
        Me.txtDF001906.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001906.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001906.TabIndex = 30
        '
        'txtDF001905
        '
        Me.txtDF001905.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001905.Location = New System.Drawing.Point(397, 107)
        Me.txtDF001905.Name = "txtDF001905"
        Me.txtDF001905.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001905.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001905.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001905.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001905.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001905.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001905.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001905.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001905.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDF001905.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001905.Properties.MaxLength = 11
        Me.txtDF001905.Properties.NullText = "0"
        Me.txtDF001905.Properties.NullValuePrompt = "0"
        Me.txtDF001905.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001905.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001905.TabIndex = 29
        '
        'txtDF001904
        '
        Me.txtDF001904.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001904.Location = New System.Drawing.Point(281, 107)
        Me.txtDF001904.Name = "txtDF001904"
        Me.txtDF001904.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001904.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001904.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001904.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001904.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001904.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001904.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001904.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001904.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDF001904.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001904.Properties.MaxLength = 11
        Me.txtDF001904.Properties.NullText = "0"
        Me.txtDF001904.Properties.NullValuePrompt = "0"
        Me.txtDF001904.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001904.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001904.TabIndex = 28
        '
        'txtDF001903
        '
        Me.txtDF001903.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001903.Location = New System.Drawing.Point(155, 107)
        Me.txtDF001903.Name = "txtDF001903"
        Me.txtDF001903.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001903.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001903.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001903.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001903.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001903.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001903.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001903.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001903.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDF001903.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001903.Properties.MaxLength = 11
        Me.txtDF001903.Properties.NullText = "0"
        Me.txtDF001903.Properties.NullValuePrompt = "0"
        Me.txtDF001903.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001903.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001903.TabIndex = 27
        '
        'txtDF001902
        '
        Me.txtDF001902.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001902.Location = New System.Drawing.Point(10, 107)
        Me.txtDF001902.Name = "txtDF001902"
        Me.txtDF001902.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001902.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001902.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001902.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001902.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001902.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001902.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001902.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001902.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDF001902.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001902.Properties.MaxLength = 11
        Me.txtDF001902.Properties.NullText = "0"
        Me.txtDF001902.Properties.NullValuePrompt = "0"
        Me.txtDF001902.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001902.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001902.TabIndex = 26
        '
        'txtDF001901
        '
        Me.txtDF001901.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001901.Location = New System.Drawing.Point(744, 54)
        Me.txtDF001901.Name = "txtDF001901"
        Me.txtDF001901.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001901.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001901.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001901.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001901.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001901.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001901.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001901.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001901.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDF001901.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001901.Properties.MaxLength = 11
        Me.txtDF001901.Properties.NullText = "0"
        Me.txtDF001901.Properties.NullValuePrompt = "0"
        Me.txtDF001901.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001901.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001901.TabIndex = 19
        '
        'txtDF001900
        '
        Me.txtDF001900.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDF001900.Location = New System.Drawing.Point(638, 54)
        Me.txtDF001900.Name = "txtDF001900"
        Me.txtDF001900.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001900.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001900.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001900.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001900.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001900.Properties.MaskSettings.Set("hideInsignificantZeros", False)
    End Sub

End Class
