Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Si può modificare in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        CType(Me.txtDB001437.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001437.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001437.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001437.Properties.MaxLength = 11
        Me.txtDB001437.Properties.NullText = "0"
        Me.txtDB001437.Properties.NullValuePrompt = "0"
        Me.txtDB001437.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001437.Size = New System.Drawing.Size(81, 20)
        Me.txtDB001437.TabIndex = 14
        '
        'cmbDB001436
        '
        Me.cmbDB001436.Location = New System.Drawing.Point(644, 62)
        Me.cmbDB001436.Name = "cmbDB001436"
        Me.cmbDB001436.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001436.Size = New System.Drawing.Size(95, 20)
        Me.cmbDB001436.TabIndex = 12
        '
        'txtDB001435
        '
        Me.txtDB001435.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001435.Location = New System.Drawing.Point(557, 62)
        Me.txtDB001435.Name = "txtDB001435"
        Me.txtDB001435.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001435.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001435.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001435.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001435.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001435.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001435.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001435.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001435.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001435.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001435.Properties.MaxLength = 11
        Me.txtDB001435.Properties.NullText = "0"
        Me.txtDB001435.Properties.NullValuePrompt = "0"
        Me.txtDB001435.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001435.Size = New System.Drawing.Size(81, 20)
        Me.txtDB001435.TabIndex = 10
        '
        'cmbDB001434
        '
        Me.cmbDB001434.Location = New System.Drawing.Point(456, 62)
        Me.cmbDB001434.Name = "cmbDB001434"
        Me.cmbDB001434.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001434.Size = New System.Drawing.Size(95, 20)
        Me.cmbDB001434.TabIndex = 8
        '
        'txtDB001433
        '
        Me.txtDB001433.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001433.Location = New System.Drawing.Point(369, 61)
        Me.txtDB001433.Name = "txtDB001433"
        Me.txtDB001433.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001433.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001433.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001433.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001433.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001433.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001433.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001433.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001433.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001433.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001433.Properties.MaxLength = 11
        Me.txtDB001433.Properties.NullText = "0"
        Me.txtDB001433.Properties.NullValuePrompt = "0"
        Me.txtDB001433.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001433.Size = New System.Drawing.Size(81, 20)
        Me.txtDB001433.TabIndex = 6
        '
        'cmbDB001432
        '
        Me.cmbDB001432.Location = New System.Drawing.Point(268, 61)
        Me.cmbDB001432.Name = "cmbDB001432"
        Me.cmbDB001432.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001432.Size = New System.Drawing.Size(95, 20)
        Me.cmbDB001432.TabIndex = 4
        '
        'txtDB001431
        '
        Me.txtDB001431.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001431.Location = New System.Drawing.Point(5, 65)
        Me.txtDB001431.Name = "txtDB001431"
        Me.txtDB001431.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001431.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001431.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001431.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001431.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001431.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001431.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001431.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001431.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001431.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001431.Properties.MaxLength = 11
        Me.txtDB001431.Properties.NullText = "0"
        Me.txtDB001431.Properties.NullValuePrompt = "0"
        Me.txtDB001431.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001431.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001431.TabIndex = 1
        '
        'Label415
        '
        Me.Label415.AutoSize = True
        Me.Label415.Location = New System.Drawing.Point(15, 155)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(185, 13)
        Me.Label415.TabIndex = 25
        Me.Label415.Text = "443 - Codice fiscale degli enti o casse"
        '
        'Label414
        '
        Me.Label414.BackColor = System.Drawing.Color.Transparent
        Me.Label414.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label414.Location = New System.Drawing.Point(170, 99)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(152, 34)
        Me.Label414.TabIndex = 17
        Me.Label414.Text = "439 - Residuo anno precedente"
        Me.Label414.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label413
        '
        Me.Label413.BackColor = System.Drawing.Color.Transparent
        Me.Label413.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label413.Location = New System.Drawing.Point(15, 99)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(152, 34)
        Me.Label413.TabIndex = 15
        Me.Label413.Text = "438 - Somme restituite nell'anno"
        Me.Label413.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label411
        '
        Me.Label411.BackColor = System.Drawing.Color.Transparent
        Me.Label411.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label411.Location = New System.Drawing.Point(753, 46)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(78, 13)
        Me.Label411.TabIndex = 13
        Me.Label411.Text = "437 - Importo"
        Me.Label411.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label412
        '
        Me.Label412.AutoSize = True
        Me.Label412.Location = New System.Drawing.Point(646, 46)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(98, 13)
        Me.Label412.TabIndex = 11
        Me.Label412.Text = "436 - Codice onere"
        '
        'Label409
        '
        Me.Label409.BackColor = System.Drawing.Color.Transparent
        Me.Label409.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label409.Location = New System.Drawing.Point(563, 46)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(78, 13)
        Me.Label409.TabIndex = 9
        Me.Label409.Text = "435 - Importo"
        Me.Label409.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label410
        '
        Me.Label410.AutoSize = True
        Me.Label410.Location = New System.Drawing.Point(456, 46)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(98, 13)
        Me.Label410.TabIndex = 7
        Me.Label410.Text = "434 - Codice onere"
        '
        'Label408
        '
        Me.Label408.BackColor = System.Drawing.Color.Transparent
        Me.Label408.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label408.Location = New System.Drawing.Point(365, 46)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(85, 13)
        Me.Label408.TabIndex = 5
        Me.Label408.Text = "433 - Importo"
        Me.Label408.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label367
        '
        Me.Label367.AutoSize = True
        Me.Label367.Location = New System.Drawing.Point(265, 46)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(98, 13)
        Me.Label367.TabIndex = 3
        Me.Label367.Text = "432 - Codice onere"
        '
        'Label366
        '
        Me.Label366.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label366.Location = New System.Drawing.Point(265, 23)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(566, 20)
        Me.Label366.TabIndex = 2
        Me.Label366.Text = "                                                                            ONERI DEDUCIBILI                                                                             "
        Me.Label366.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label140
        '
        Me.Label140.BackColor = System.Drawing.Color.Transparent
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(635, 84)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(152, 45)
        Me.Label140.TabIndex = 23
        Me.Label140.Text = "442 - Contributi versati a enti e casse aventi esclusivamente fini assistenziali n" &
    "on dedotti"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label139
        '
        Me.Label139.BackColor = System.Drawing.Color.Transparent
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(480, 84)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(152, 45)
        Me.Label139.TabIndex = 21
        Me.Label139.Text = "441 - Contributi versati a enti e casse aventi esclusivamente fini assistenziali d" &
    "edotti"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label138
        '
        Me.Label138.BackColor = System.Drawing.Color.Transparent
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(325, 84)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(152, 45)
        Me.Label138.TabIndex = 19
        Me.Label138.Text = "440 - Somme restituite non escluse dai redditi indicati nei punti 1, 2, 3, 4 e 5"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.Color.Transparent
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(4, 28)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(206, 34)
        Me.Label137.TabIndex = 0
        Me.Label137.Text = "431 - Totale oneri deducibili esclusi dai redditi indicati nei punti 1, 2, 3, 4 e " &
    "5"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG6
        '
        Me.UiTabPageG6.Controls.Add(Me.GroupControl20)
        Me.UiTabPageG6.Controls.Add(Me.GroupControl19)
        Me.UiTabPageG6.Name = "UiTabPageG6"
        Me.UiTabPageG6.Size = New System.Drawing.Size(884, 521)
        Me.UiTabPageG6.Text = "FISCALI pag.6"
        '
        'GroupControl20
        '
        Me.GroupControl20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl20.Controls.Add(Me.txtDB001479)
        Me.GroupControl20.Controls.Add(Me.Label845)
        Me.GroupControl20.Controls.Add(Me.txtDB001478)
        Me.GroupControl20.Controls.Add(Me.Label844)
        Me.GroupControl20.Controls.Add(Me.txtDB001477)
        Me.GroupControl20.Controls.Add(Me.Label101)
        Me.GroupControl20.Controls.Add(Me.chkDB001472)
        Me.GroupControl20.Controls.Add(Me.txtDB001466)
        Me.GroupControl20.Controls.Add(Me.cmbDB001473)
        Me.GroupControl20.Controls.Add(Me.cmbDB001464)
        Me.GroupControl20.Controls.Add(Me.cmbDB001462)
        Me.GroupControl20.Controls.Add(Me.txtDB001461)
        Me.GroupControl20.Controls.Add(Me.txtDB001458)
        Me.GroupControl20.Controls.Add(Me.txtDB001476)
        Me.GroupControl20.Controls.Add(Me.txtDB001475)
        Me.GroupControl20.Controls.Add(Me.txtDB001474)
        Me.GroupControl20.Controls.Add(Me.txtDB001471)
        Me.GroupControl20.Controls.Add(Me.txtDB001470)
        Me.GroupControl20.Controls.Add(Me.txtDB001469)
        Me.GroupControl20.Controls.Add(Me.txtDB001468)
        Me.GroupControl20.Controls.Add(Me.txtDB001467)
        Me.GroupControl20.Controls.Add(Me.txtDB001465)
        Me.GroupControl20.Controls.Add(Me.txtDB001463)
        Me.GroupControl20.Controls.Add(Me.txtDB001459)
        Me.GroupControl20.Controls.Add(Me.txtDB001457)
        Me.GroupControl20.Controls.Add(Me.txtDB001456)
        Me.GroupControl20.Controls.Add(Me.txtDB001455)
        Me.GroupControl20.Controls.Add(Me.Label823)
        Me.GroupControl20.Controls.Add(Me.Label822)
        Me.GroupControl20.Controls.Add(Me.Label125)
        Me.GroupControl20.Controls.Add(Me.Label142)
        Me.GroupControl20.Controls.Add(Me.Label334)
        Me.GroupControl20.Controls.Add(Me.Label430)
        Me.GroupControl20.Controls.Add(Me.Label429)
        Me.GroupControl20.Controls.Add(Me.Label428)
        Me.GroupControl20.Controls.Add(Me.Label427)
        Me.GroupControl20.Controls.Add(Me.Label425)
        Me.GroupControl20.Controls.Add(Me.Label426)
        Me.GroupControl20.Controls.Add(Me.Label424)
        Me.GroupControl20.Controls.Add(Me.Label143)
        Me.GroupControl20.Controls.Add(Me.Label423)
        Me.GroupControl20.Controls.Add(Me.Label422)
        Me.GroupControl20.Controls.Add(Me.Label420)
        Me.GroupControl20.Controls.Add(Me.Label419)
        Me.GroupControl20.Controls.Add(Me.Label416)
        Me.GroupControl20.Controls.Add(Me.Label417)
        Me.GroupControl20.Controls.Add(Me.Label418)
        Me.GroupControl20.Controls.Add(Me.Label151)
        Me.GroupControl20.Controls.Add(Me.Label148)
        Me.GroupControl20.Controls.Add(Me.Label149)
        Me.GroupControl20.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl20.Name = "GroupControl20"
        Me.GroupControl20.Size = New System.Drawing.Size(871, 277)
        Me.GroupControl20.TabIndex = 0
        Me.GroupControl20.Text = "ALTRI DATI"
        '
        'txtDB001479
        '
        Me.txtDB001479.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001479.Location = New System.Drawing.Point(724, 248)
        Me.txtDB001479.Name = "txtDB001479"
        Me.txtDB001479.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001479.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001479.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001479.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001479.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001479.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001479.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001479.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001479.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001479.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001479.Properties.MaxLength = 11
        Me.txtDB001479.Properties.NullText = "0"
        Me.txtDB001479.Properties.NullValuePrompt = "0"
        Me.txtDB001479.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001479.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001479.TabIndex = 50
        '
        'Label845
        '
        Me.Label845.BackColor = System.Drawing.Color.Transparent
        Me.Label845.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label845.Location = New System.Drawing.Point(708, 217)
        Me.Label845.Name = "Label845"
        Me.Label845.Size = New System.Drawing.Size(163, 28)
        Me.Label845.TabIndex = 49
        Me.Label845.Text = "479 - Trattamento integrativo speciale erogato"
        Me.Label845.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001478
        '
        Me.txtDB001478.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001478.Location = New System.Drawing.Point(589, 248)
        Me.txtDB001478.Name = "txtDB001478"
        Me.txtDB001478.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001478.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001478.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001478.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001478.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001478.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001478.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001478.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001478.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001478.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001478.Properties.MaxLength = 11
        Me.txtDB001478.Properties.NullText = "0"
        Me.txtDB001478.Properties.NullValuePrompt = "0"
        Me.txtDB001478.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001478.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001478.TabIndex = 48
        '
        'Label844
        '
        Me.Label844.BackColor = System.Drawing.Color.Transparent
        Me.Label844.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label844.Location = New System.Drawing.Point(308, 217)
        Me.Label844.Name = "Label844"
        Me.Label844.Size = New System.Drawing.Size(135, 28)
        Me.Label844.TabIndex = 47
        Me.Label844.Text = "476 - Bonu carburanti"
        Me.Label844.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001477
        '
        Me.txtDB001477.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001477.Location = New System.Drawing.Point(449, 248)
        Me.txtDB001477.Name = "txtDB001477"
        Me.txtDB001477.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001477.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001477.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001477.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001477.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001477.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001477.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001477.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001477.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001477.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001477.Properties.MaxLength = 11
        Me.txtDB001477.Properties.NullText = "0"
        Me.txtDB001477.Properties.NullValuePrompt = "0"
        Me.txtDB001477.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001477.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001477.TabIndex = 46
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(440, 217)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(135, 28)
        Me.Label101.TabIndex = 45
        Me.Label101.Text = "477 - Somme restituite al netto della ritenuta subita"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDB001472
        '
        Me.chkDB001472.Location = New System.Drawing.Point(532, 191)
        Me.chkDB001472.Name = "chkDB001472"
        Me.chkDB001472.Properties.Caption = "472 - Applicazione maggiore ritenuta"
        Me.chkDB001472.Size = New System.Drawing.Size(210, 20)
        Me.chkDB001472.TabIndex = 36
        '
        'txtDB001466
        '
        Me.txtDB001466.EditValue = ""
        Me.txtDB001466.Location = New System.Drawing.Point(420, 123)
        Me.txtDB001466.Name = "txtDB001466"
        Me.txtDB001466.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001466.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001466.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001466.Properties.MaxLength = 4
        Me.txtDB001466.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001466.Size = New System.Drawing.Size(50, 20)
        Me.txtDB001466.TabIndex = 24
        '
        'cmbDB001473
        '
        Me.cmbDB001473.Location = New System.Drawing.Point(748, 191)
        Me.cmbDB001473.Name = "cmbDB001473"
        Me.cmbDB001473.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001473.Size = New System.Drawing.Size(61, 20)
        Me.cmbDB001473.TabIndex = 38
        '
        'cmbDB001464
        '
        Me.cmbDB001464.Location = New System.Drawing.Point(212, 121)
        Me.cmbDB001464.Name = "cmbDB001464"
        Me.cmbDB001464.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001464.Size = New System.Drawing.Size(61, 20)
        Me.cmbDB001464.TabIndex = 19
        '
        'cmbDB001462
        '
        Me.cmbDB001462.Location = New System.Drawing.Point(10, 121)
        Me.cmbDB001462.Name = "cmbDB001462"
        Me.cmbDB001462.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001462.Size = New System.Drawing.Size(61, 20)
        Me.cmbDB001462.TabIndex = 15
        '
        'txtDB001461
        '
        Me.txtDB001461.EditValue = "0"
        Me.txtDB001461.Location = New System.Drawing.Point(629, 65)
        Me.txtDB001461.Name = "txtDB001461"
        Me.txtDB001461.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001461.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001461.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001461.Properties.MaxLength = 6
        Me.txtDB001461.Properties.NullText = "0"
        Me.txtDB001461.Properties.NullValuePrompt = "0"
        Me.txtDB001461.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001461.Size = New System.Drawing.Size(60, 20)
        Me.txtDB001461.TabIndex = 12
        '
        'txtDB001458
        '
        Me.txtDB001458.EditValue = "0"
        Me.txtDB001458.Location = New System.Drawing.Point(419, 65)
        Me.txtDB001458.Name = "txtDB001458"
        Me.txtDB001458.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001458.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001458.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001458.Properties.MaxLength = 6
        Me.txtDB001458.Properties.NullText = "0"
        Me.txtDB001458.Properties.NullValuePrompt = "0"
        Me.txtDB001458.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001458.Size = New System.Drawing.Size(60, 20)
        Me.txtDB001458.TabIndex = 8
        '
        'txtDB001476
        '
        Me.txtDB001476.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001476.Location = New System.Drawing.Point(320, 248)
        Me.txtDB001476.Name = "txtDB001476"
        Me.txtDB001476.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001476.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001476.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001476.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001476.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001476.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001476.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001476.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001476.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001476.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001476.Properties.MaxLength = 11
        Me.txtDB001476.Properties.NullText = "0"
        Me.txtDB001476.Properties.NullValuePrompt = "0"
        Me.txtDB001476.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001476.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001476.TabIndex = 44
        '
        'txtDB001475
        '
        Me.txtDB001475.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001475.Location = New System.Drawing.Point(169, 248)
        Me.txtDB001475.Name = "txtDB001475"
        Me.txtDB001475.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001475.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001475.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001475.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001475.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001475.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001475.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001475.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001475.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001475.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001475.Properties.MaxLength = 11
        Me.txtDB001475.Properties.NullText = "0"
        Me.txtDB001475.Properties.NullValuePrompt = "0"
        Me.txtDB001475.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001475.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001475.TabIndex = 42
        '
        'txtDB001474
        '
        Me.txtDB001474.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001474.Location = New System.Drawing.Point(30, 248)
        Me.txtDB001474.Name = "txtDB001474"
        Me.txtDB001474.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001474.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001474.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001474.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001474.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001474.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001474.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001474.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001474.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001474.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001474.Properties.MaxLength = 11
        Me.txtDB001474.Properties.NullText = "0"
        Me.txtDB001474.Properties.NullValuePrompt = "0"
        Me.txtDB001474.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001474.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001474.TabIndex = 40
        '
        'txtDB001471
        '
        Me.txtDB001471.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001471.Location = New System.Drawing.Point(396, 191)
        Me.txtDB001471.Name = "txtDB001471"
        Me.txtDB001471.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001471.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001471.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001471.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001471.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001471.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001471.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001471.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001471.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001471.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001471.Properties.MaxLength = 11
        Me.txtDB001471.Properties.NullText = "0"
        Me.txtDB001471.Properties.NullValuePrompt = "0"
        Me.txtDB001471.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001471.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001471.TabIndex = 35
        '
        'txtDB001470
        '
        Me.txtDB001470.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001470.Location = New System.Drawing.Point(235, 191)
        Me.txtDB001470.Name = "txtDB001470"
        Me.txtDB001470.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001470.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001470.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001470.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001470.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001470.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001470.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001470.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001470.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001470.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001470.Properties.MaxLength = 11
        Me.txtDB001470.Properties.NullText = "0"
        Me.txtDB001470.Properties.NullValuePrompt = "0"
        Me.txtDB001470.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001470.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001470.TabIndex = 33
        '
        'txtDB001469
        '
        Me.txtDB001469.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001469.Location = New System.Drawing.Point(28, 191)
        Me.txtDB001469.Name = "txtDB001469"
        Me.txtDB001469.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001469.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001469.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001469.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001469.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001469.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001469.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001469.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001469.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001469.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001469.Properties.MaxLength = 11
        Me.txtDB001469.Properties.NullText = "0"
        Me.txtDB001469.Properties.NullValuePrompt = "0"
        Me.txtDB001469.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001469.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001469.TabIndex = 31
        '
        'txtDB001468
        '
        Me.txtDB001468.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001468.Location = New System.Drawing.Point(592, 123)
        Me.txtDB001468.Name = "txtDB001468"
        Me.txtDB001468.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001468.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001468.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001468.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001468.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001468.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001468.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001468.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001468.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001468.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001468.Properties.MaxLength = 11
        Me.txtDB001468.Properties.NullText = "0"
        Me.txtDB001468.Properties.NullValuePrompt = "0"
        Me.txtDB001468.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001468.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001468.TabIndex = 28
        '
        'txtDB001467
        '
        Me.txtDB001467.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001467.Location = New System.Drawing.Point(486, 123)
        Me.txtDB001467.Name = "txtDB001467"
        Me.txtDB001467.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001467.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001467.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001467.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001467.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001467.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001467.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001467.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001467.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001467.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001467.Properties.MaxLength = 11
        Me.txtDB001467.Properties.NullText = "0"
        Me.txtDB001467.Properties.NullValuePrompt = "0"
        Me.txtDB001467.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001467.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001467.TabIndex = 26
        '
        'txtDB001465
        '
        Me.txtDB001465.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001465.Location = New System.Drawing.Point(279, 121)
        Me.txtDB001465.Name = "txtDB001465"
        Me.txtDB001465.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001465.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001465.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001465.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001465.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001465.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001465.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001465.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001465.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001465.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001465.Properties.MaxLength = 11
        Me.txtDB001465.Properties.NullText = "0"
        Me.txtDB001465.Properties.NullValuePrompt = "0"
        Me.txtDB001465.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001465.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001465.TabIndex = 21
        '
        'txtDB001463
        '
        Me.txtDB001463.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001463.Location = New System.Drawing.Point(86, 121)
        Me.txtDB001463.Name = "txtDB001463"
        Me.txtDB001463.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001463.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001463.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001463.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
    End Sub

End Class
