Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        CType(Me.txtDB001372.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001372.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", false)
        CType(Me.txtDB001372.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001372.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtDB001372.Properties.MaxLength = 11
        Me.txtDB001372.Properties.NullText = "0"
        Me.txtDB001372.Properties.NullValuePrompt = "0"
        Me.txtDB001372.Properties.UseMaskAsDisplayFormat = true
        Me.txtDB001372.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001372.TabIndex = 23
        Me.txtDB001371.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001371.Location = New System.Drawing.Point(477, 105)
        Me.txtDB001371.Name = "txtDB001371"
        Me.txtDB001371.Properties.Appearance.Options.UseTextOptions = true
        Me.txtDB001371.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001371.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001371.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001371.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001371.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", false)
        CType(Me.txtDB001371.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001371.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", false)
        CType(Me.txtDB001371.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001371.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtDB001371.Properties.MaxLength = 11
        Me.txtDB001371.Properties.NullText = "0"
        Me.txtDB001371.Properties.NullValuePrompt = "0"
        Me.txtDB001371.Properties.UseMaskAsDisplayFormat = true
        Me.txtDB001371.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001371.TabIndex = 21
        Me.txtDB001370.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001370.Location = New System.Drawing.Point(321, 105)
        Me.txtDB001370.Name = "txtDB001370"
        Me.txtDB001370.Properties.Appearance.Options.UseTextOptions = true
        Me.txtDB001370.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001370.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001370.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001370.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001370.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", false)
        CType(Me.txtDB001370.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001370.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", false)
        CType(Me.txtDB001370.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001370.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtDB001370.Properties.MaxLength = 11
        Me.txtDB001370.Properties.NullText = "0"
        Me.txtDB001370.Properties.NullValuePrompt = "0"
        Me.txtDB001370.Properties.UseMaskAsDisplayFormat = true
        Me.txtDB001370.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001370.TabIndex = 19
        Me.txtDB001369.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001369.Location = New System.Drawing.Point(165, 105)
        Me.txtDB001369.Name = "txtDB001369"
        Me.txtDB001369.Properties.Appearance.Options.UseTextOptions = true
        Me.txtDB001369.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001369.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001369.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001369.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001369.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", false)
        CType(Me.txtDB001369.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001369.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", false)
        CType(Me.txtDB001369.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001369.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtDB001369.Properties.MaxLength = 11
        Me.txtDB001369.Properties.NullText = "0"
        Me.txtDB001369.Properties.NullValuePrompt = "0"
        Me.txtDB001369.Properties.UseMaskAsDisplayFormat = true
        Me.txtDB001369.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001369.TabIndex = 17
        Me.txtDB001367.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001367.Location = New System.Drawing.Point(9, 105)
        Me.txtDB001367.Name = "txtDB001367"
        Me.txtDB001367.Properties.Appearance.Options.UseTextOptions = true
        Me.txtDB001367.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001367.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001367.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001367.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001367.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", false)
        CType(Me.txtDB001367.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001367.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", false)
        CType(Me.txtDB001367.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001367.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtDB001367.Properties.MaxLength = 11
        Me.txtDB001367.Properties.NullText = "0"
        Me.txtDB001367.Properties.NullValuePrompt = "0"
        Me.txtDB001367.Properties.UseMaskAsDisplayFormat = true
        Me.txtDB001367.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001367.TabIndex = 13
        Me.txtDB001362.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001362.Location = New System.Drawing.Point(164, 52)
        Me.txtDB001362.Name = "txtDB001362"
        Me.txtDB001362.Properties.Appearance.Options.UseTextOptions = true
        Me.txtDB001362.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001362.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001362.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001362.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001362.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", false)
        CType(Me.txtDB001362.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001362.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", false)
        CType(Me.txtDB001362.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001362.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtDB001362.Properties.MaxLength = 11
        Me.txtDB001362.Properties.NullText = "0"
        Me.txtDB001362.Properties.NullValuePrompt = "0"
        Me.txtDB001362.Properties.UseMaskAsDisplayFormat = true
        Me.txtDB001362.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001362.TabIndex = 3
        Me.txtDB001361.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001361.Location = New System.Drawing.Point(8, 52)
        Me.txtDB001361.Name = "txtDB001361"
        Me.txtDB001361.Properties.Appearance.Options.UseTextOptions = true
        Me.txtDB001361.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001361.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001361.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001361.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001361.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", false)
        CType(Me.txtDB001361.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001361.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", false)
        CType(Me.txtDB001361.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001361.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtDB001361.Properties.MaxLength = 11
        Me.txtDB001361.Properties.NullText = "0"
        Me.txtDB001361.Properties.NullValuePrompt = "0"
        Me.txtDB001361.Properties.UseMaskAsDisplayFormat = true
        Me.txtDB001361.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001361.TabIndex = 1
        '
        'Label821
        '
        Me.Label821.AutoSize = true
        Me.Label821.Location = New System.Drawing.Point(669, 351)
        Me.Label821.Name = "Label821"
        Me.Label821.Size = New System.Drawing.Size(145, 13)
        Me.Label821.TabIndex = 73
        Me.Label821.Text = "403 - Codice fiscale sostituto"
        '
        'Label816
        '
        Me.Label816.BackColor = System.Drawing.Color.Transparent
        Me.Label816.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label816.Location = New System.Drawing.Point(602, 297)
        Me.Label816.Name = "Label816"
        Me.Label816.Size = New System.Drawing.Size(124, 26)
        Me.Label816.TabIndex = 63
        Me.Label816.Text = "395 - Tr. rec. succ. alle op. di cong."
        Me.Label816.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label817
        '
        Me.Label817.BackColor = System.Drawing.Color.Transparent
        Me.Label817.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label817.Location = New System.Drawing.Point(452, 351)
        Me.Label817.Name = "Label817"
        Me.Label817.Size = New System.Drawing.Size(169, 14)
        Me.Label817.TabIndex = 71
        Me.Label817.Text = "400 - Tr. rec. entro le op. di cong."
        Me.Label817.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label818
        '
        Me.Label818.BackColor = System.Drawing.Color.Transparent
        Me.Label818.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label818.Location = New System.Drawing.Point(285, 351)
        Me.Label818.Name = "Label818"
        Me.Label818.Size = New System.Drawing.Size(161, 14)
        Me.Label818.TabIndex = 69
        Me.Label818.Text = "399 - Trattamento non erogato"
        Me.Label818.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label819
        '
        Me.Label819.BackColor = System.Drawing.Color.Transparent
        Me.Label819.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label819.Location = New System.Drawing.Point(114, 350)
        Me.Label819.Name = "Label819"
        Me.Label819.Size = New System.Drawing.Size(167, 14)
        Me.Label819.TabIndex = 67
        Me.Label819.Text = "398 - Trattamento erogato"
        Me.Label819.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label820
        '
        Me.Label820.BackColor = System.Drawing.Color.Transparent
        Me.Label820.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label820.Location = New System.Drawing.Point(17, 348)
        Me.Label820.Name = "Label820"
        Me.Label820.Size = New System.Drawing.Size(88, 14)
        Me.Label820.TabIndex = 65
        Me.Label820.Text = "397 - Codice trattamento"
        Me.Label820.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label815
        '
        Me.Label815.BackColor = System.Drawing.Color.Transparent
        Me.Label815.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label815.Location = New System.Drawing.Point(478, 297)
        Me.Label815.Name = "Label815"
        Me.Label815.Size = New System.Drawing.Size(121, 27)
        Me.Label815.TabIndex = 61
        Me.Label815.Text = "394 - Tr. da rec. succ. alle op. di cong."
        Me.Label815.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label814
        '
        Me.Label814.BackColor = System.Drawing.Color.Transparent
        Me.Label814.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label814.Location = New System.Drawing.Point(349, 296)
        Me.Label814.Name = "Label814"
        Me.Label814.Size = New System.Drawing.Size(124, 27)
        Me.Label814.TabIndex = 59
        Me.Label814.Text = "393 - Tr. rec. entro le op. di cong."
        Me.Label814.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label813
        '
        Me.Label813.BackColor = System.Drawing.Color.Transparent
        Me.Label813.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label813.Location = New System.Drawing.Point(232, 296)
        Me.Label813.Name = "Label813"
        Me.Label813.Size = New System.Drawing.Size(114, 27)
        Me.Label813.TabIndex = 57
        Me.Label813.Text = "392 - Trattamento non erogato"
        Me.Label813.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label812
        '
        Me.Label812.BackColor = System.Drawing.Color.Transparent
        Me.Label812.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label812.Location = New System.Drawing.Point(113, 297)
        Me.Label812.Name = "Label812"
        Me.Label812.Size = New System.Drawing.Size(96, 27)
        Me.Label812.TabIndex = 55
        Me.Label812.Text = "391 - Trattamento erogato"
        Me.Label812.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label780
        '
        Me.Label780.BackColor = System.Drawing.Color.Transparent
        Me.Label780.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label780.Location = New System.Drawing.Point(19, 296)
        Me.Label780.Name = "Label780"
        Me.Label780.Size = New System.Drawing.Size(88, 26)
        Me.Label780.TabIndex = 53
        Me.Label780.Text = "390 - Codice trattamento"
        Me.Label780.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label779
        '
        Me.Label779.BackColor = System.Drawing.Color.Transparent
        Me.Label779.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label779.Location = New System.Drawing.Point(8, 278)
        Me.Label779.Name = "Label779"
        Me.Label779.Size = New System.Drawing.Size(840, 15)
        Me.Label779.TabIndex = 52
        Me.Label779.Text = "                                                                                        TRATTAMENTO INTEGRATIVO       " & _
    "                                                                                 "
        Me.Label779.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label778
        '
        Me.Label778.BackColor = System.Drawing.Color.Transparent
        Me.Label778.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label778.Location = New System.Drawing.Point(632, 179)
        Me.Label778.Name = "Label778"
        Me.Label778.Size = New System.Drawing.Size(149, 14)
        Me.Label778.TabIndex = 38
        Me.Label778.Text = "380 - Imposta estera definitiva"
        Me.Label778.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label777
        '
        Me.Label777.BackColor = System.Drawing.Color.Transparent
        Me.Label777.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label777.Location = New System.Drawing.Point(460, 179)
        Me.Label777.Name = "Label777"
        Me.Label777.Size = New System.Drawing.Size(169, 14)
        Me.Label777.TabIndex = 36
        Me.Label777.Text = "379 - Reddito prodotto all’estero"
        Me.Label777.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label776
        '
        Me.Label776.BackColor = System.Drawing.Color.Transparent
        Me.Label776.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label776.Location = New System.Drawing.Point(654, 235)
        Me.Label776.Name = "Label776"
        Me.Label776.Size = New System.Drawing.Size(152, 18)
        Me.Label776.TabIndex = 50
        Me.Label776.Text = "385 - Detrazione non fruita"
        Me.Label776.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label775
        '
        Me.Label775.BackColor = System.Drawing.Color.Transparent
        Me.Label775.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label775.Location = New System.Drawing.Point(499, 235)
        Me.Label775.Name = "Label775"
        Me.Label775.Size = New System.Drawing.Size(152, 18)
        Me.Label775.TabIndex = 48
        Me.Label775.Text = "384 - Detrazione fruita"
        Me.Label775.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label774
        '
        Me.Label774.BackColor = System.Drawing.Color.Transparent
        Me.Label774.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label774.Location = New System.Drawing.Point(344, 235)
        Me.Label774.Name = "Label774"
        Me.Label774.Size = New System.Drawing.Size(152, 18)
        Me.Label774.TabIndex = 46
        Me.Label774.Text = "383 - Comparto erogato"
        Me.Label774.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label773
        '
        Me.Label773.BackColor = System.Drawing.Color.Transparent
        Me.Label773.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label773.Location = New System.Drawing.Point(344, 218)
        Me.Label773.Name = "Label773"
        Me.Label773.Size = New System.Drawing.Size(459, 15)
        Me.Label773.TabIndex = 45
        Me.Label773.Text = "                                                        COMPARTO SICUREZZA      " & _
    "                                        "
        Me.Label773.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label337
        '
        Me.Label337.BackColor = System.Drawing.Color.Transparent
        Me.Label337.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label337.Location = New System.Drawing.Point(166, 233)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(152, 18)
        Me.Label337.TabIndex = 43
        Me.Label337.Text = "382 - Rimborsato"
        Me.Label337.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label338
        '
        Me.Label338.BackColor = System.Drawing.Color.Transparent
        Me.Label338.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label338.Location = New System.Drawing.Point(8, 233)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(152, 18)
        Me.Label338.TabIndex = 41
        Me.Label338.Text = "381 - Utilizzato"
        Me.Label338.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(11, 218)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(307, 15)
        Me.Label44.TabIndex = 40
        Me.Label44.Text = "                          CREDITO D'IMPOSTA APE                         " & _
    " "
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label118
        '
        Me.Label118.AutoSize = true
        Me.Label118.Location = New System.Drawing.Point(498, 140)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(103, 13)
        Me.Label118.TabIndex = 28
        Me.Label118.Text = "375 - Imposta netta"
        '
        'Label116
        '
        Me.Label116.Location = New System.Drawing.Point(628, 127)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(149, 26)
        Me.Label116.TabIndex = 30
        Me.Label116.Text = "376 - Credito d’imposta per le imposte pagate all’estero"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(226, 179)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(228, 14)
        Me.Label117.TabIndex = 34
        Me.Label117.Text = "378 - Anno di percezione reddito estero"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.Transparent
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(4, 179)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(191, 16)
        Me.Label111.TabIndex = 32
        Me.Label111.Text = "377 - Codice stato estero"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(320, 127)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(152, 27)
        Me.Label112.TabIndex = 26
        Me.Label112.Text = "374 - Totale detrazioni"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(161, 127)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(152, 27)
        Me.Label113.TabIndex = 24
        Me.Label113.Text = "373 - Credito per canoni di locazione recuperato"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(3, 127)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(152, 27)
        Me.Label114.TabIndex = 22
        Me.Label114.Text = "372 - Credito non riconosciuto per canoni di locazione"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(474, 75)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(152, 28)
        Me.Label115.TabIndex = 20
        Me.Label115.Text = "371 - Credito riconosciuto per canoni di locazione"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.Transparent
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(317, 75)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(152, 28)
        Me.Label109.TabIndex = 18
        Me.Label109.Text = "370 - Detrazioni per canoni di locazione"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.Transparent
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(162, 75)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(152, 28)
        Me.Label110.TabIndex = 16
        Me.Label110.Text = "369 - Totale detrazioni per oneri"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label102
        '
        Me.Label102.BackColor = System.Drawing.Color.Transparent
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(5, 75)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(152, 28)
        Me.Label102.TabIndex = 12
        Me.Label102.Text = "367 - Detr. per lav. dip., pensioni e redditi assimilati"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label107
        '
        Me.Label107.BackColor = System.Drawing.Color.Transparent
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(160, 23)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(152, 28)
        Me.Label107.TabIndex = 2
        Me.Label107.Text = "362 - Detrazioni per carichi di famiglia"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.Color.Transparent
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(5, 23)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(152, 28)
        Me.Label108.TabIndex = 0
        Me.Label108.Text = "361 - Imposta lorda"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl15
        '
        Me.GroupControl15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl15.Controls.Add(Me.txtDB001352)
        Me.GroupControl15.Controls.Add(Me.cmbDB001351)
        Me.GroupControl15.Controls.Add(Me.txtDB001350)
        Me.GroupControl15.Controls.Add(Me.cmbDB001349)
        Me.GroupControl15.Controls.Add(Me.txtDB001348)
        Me.GroupControl15.Controls.Add(Me.cmbDB001347)
        Me.GroupControl15.Controls.Add(Me.txtDB001346)
        Me.GroupControl15.Controls.Add(Me.cmbDB001345)
        Me.GroupControl15.Controls.Add(Me.txtDB001344)
        Me.GroupControl15.Controls.Add(Me.cmbDB001343)
        Me.GroupControl15.Controls.Add(Me.txtDB001342)
        Me.GroupControl15.Controls.Add(Me.cmbDB001341)
        Me.GroupControl15.Controls.Add(Me.Label95)
        Me.GroupControl15.Controls.Add(Me.Label96)
        Me.GroupControl15.Controls.Add(Me.Label97)
        Me.GroupControl15.Controls.Add(Me.Label98)
        Me.GroupControl15.Controls.Add(Me.Label99)
        Me.GroupControl15.Controls.Add(Me.Label100)
        Me.GroupControl15.Controls.Add(Me.Label93)
        Me.GroupControl15.Controls.Add(Me.Label94)
        Me.GroupControl15.Controls.Add(Me.Label91)
        Me.GroupControl15.Controls.Add(Me.Label92)
        Me.GroupControl15.Controls.Add(Me.Label90)
        Me.GroupControl15.Controls.Add(Me.Label89)
        Me.GroupControl15.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(878, 107)
        Me.GroupControl15.TabIndex = 0
        Me.GroupControl15.Text = "ONERI DETRAIBILI"
        '
        'txtDB001352
        '
        Me.txtDB001352.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001352.Location = New System.Drawing.Point(695, 83)
        Me.txtDB001352.Name = "txtDB001352"
        Me.txtDB001352.Properties.Appearance.Options.UseTextOptions = true
        Me.txtDB001352.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001352.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001352.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001352.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001352.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", false)
        CType(Me.txtDB001352.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001352.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", false)
        CType(Me.txtDB001352.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001352.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtDB001352.Properties.MaxLength = 11
        Me.txtDB001352.Properties.NullText = "0"
        Me.txtDB001352.Properties.NullValuePrompt = "0"
        Me.txtDB001352.Properties.UseMaskAsDisplayFormat = true
        Me.txtDB001352.Size = New System.Drawing.Size(90, 20)
        Me.txtDB001352.TabIndex = 23
        '
        'cmbDB001351
        '
        Me.cmbDB001351.Location = New System.Drawing.Point(529, 83)
        Me.cmbDB001351.Name = "cmbDB001351"
        Me.cmbDB001351.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001351.Size = New System.Drawing.Size(160, 20)
        Me.cmbDB001351.TabIndex = 21
        '
        'txtDB001350
        '
        Me.txtDB001350.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001350.Location = New System.Drawing.Point(433, 83)
        Me.txtDB001350.Name = "txtDB001350"
        Me.txtDB001350.Properties.Appearance.Options.UseTextOptions = true
        Me.txtDB001350.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001350.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001350.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001350.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001350.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", false)
        CType(Me.txtDB001350.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001350.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", false)
        CType(Me.txtDB001350.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001350.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtDB001350.Properties.MaxLength = 11
        Me.txtDB001350.Properties.NullText = "0"
        Me.txtDB001350.Properties.NullValuePrompt = "0"
        Me.txtDB001350.Properties.UseMaskAsDisplayFormat = true
        Me.txtDB001350.Size = New System.Drawing.Size(90, 20)
        Me.txtDB001350.TabIndex = 19
        '
        'cmbDB001349
        '
        Me.cmbDB001349.Location = New System.Drawing.Point(267, 83)
        Me.cmbDB001349.Name = "cmbDB001349"
        Me.cmbDB001349.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001349.Size = New System.Drawing.Size(160, 20)
        Me.cmbDB001349.TabIndex = 17
        '
        'txtDB001348
        '
        Me.txtDB001348.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001348.Location = New System.Drawing.Point(174, 83)
        Me.txtDB001348.Name = "txtDB001348"
        Me.txtDB001348.Properties.Appearance.Options.UseTextOptions = true
        Me.txtDB001348.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001348.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001348.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001348.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001348.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", false)
        CType(Me.txtDB001348.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001348.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", false)
        CType(Me.txtDB001348.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001348.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtDB001348.Properties.MaxLength = 11
        Me.txtDB001348.Properties.NullText = "0"
        Me.txtDB001348.Properties.NullValuePrompt = "0"
        Me.txtDB001348.Properties.UseMaskAsDisplayFormat = true
        Me.txtDB001348.Size = New System.Drawing.Size(90, 20)
        Me.txtDB001348.TabIndex = 15
        '
        'cmbDB001347
        '
        Me.cmbDB001347.Location = New System.Drawing.Point(8, 83)
        Me.cmbDB001347.Name = "cmbDB001347"
        Me.cmbDB001347.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001347.Size = New System.Drawing.Size(160, 20)
        Me.cmbDB001347.TabIndex = 13
        '
        'txtDB001346
        '
        Me.txtDB001346.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001346.Location = New System.Drawing.Point(695, 42)
        Me.txtDB001346.Name = "txtDB001346"
        Me.txtDB001346.Properties.Appearance.Options.UseTextOptions = true
        Me.txtDB001346.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001346.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001346.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001346.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001346.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", false)
        CType(Me.txtDB001346.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001346.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", false)
        CType(Me.txtDB001346.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001346.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtDB001346.Properties.MaxLength = 11
        Me.txtDB001346.Properties.NullText = "0"
        Me.txtDB001346.Properties.NullValuePrompt = "0"
        Me.txtDB001346.Properties.UseMaskAsDisplayFormat = true
        Me.txtDB001346.Size = New System.Drawing.Size(90, 20)
        Me.txtDB001346.TabIndex = 11
        '
        'cmbDB001345
        '
        Me.cmbDB001345.Location = New System.Drawing.Point(529, 42)
        Me.cmbDB001345.Name = "cmbDB001345"
        Me.cmbDB001345.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001345.Size = New System.Drawing.Size(160, 20)
        Me.cmbDB001345.TabIndex = 9
        '
        'txtDB001344
        '
        Me.txtDB001344.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001344.Location = New System.Drawing.Point(433, 42)
        Me.txtDB001344.Name = "txtDB001344"
        Me.txtDB001344.Properties.Appearance.Options.UseTextOptions = true
        Me.txtDB001344.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001344.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001344.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001344.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001344.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", false)
        CType(Me.txtDB001344.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001344.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", false)
        CType(Me.txtDB001344.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001344.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtDB001344.Properties.MaxLength = 11
        Me.txtDB001344.Properties.NullText = "0"
        Me.txtDB001344.Properties.NullValuePrompt = "0"
        Me.txtDB001344.Properties.UseMaskAsDisplayFormat = true
        Me.txtDB001344.Size = New System.Drawing.Size(90, 20)
        Me.txtDB001344.TabIndex = 7
        '
        'cmbDB001343
        '
        Me.cmbDB001343.Location = New System.Drawing.Point(267, 42)
        Me.cmbDB001343.Name = "cmbDB001343"
        Me.cmbDB001343.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001343.Size = New System.Drawing.Size(160, 20)
        Me.cmbDB001343.TabIndex = 5
        '
        'txtDB001342
        '
        Me.txtDB001342.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001342.Location = New System.Drawing.Point(174, 42)
        Me.txtDB001342.Name = "txtDB001342"
        Me.txtDB001342.Properties.Appearance.Options.UseTextOptions = true
        Me.txtDB001342.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001342.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001342.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001342.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001342.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", false)
        CType(Me.txtDB001342.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001342.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", false)
        CType(Me.txtDB001342.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001342.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtDB001342.Properties.MaxLength = 11
        Me.txtDB001342.Properties.NullText = "0"
        Me.txtDB001342.Properties.NullValuePrompt = "0"
        Me.txtDB001342.Properties.UseMaskAsDisplayFormat = true
        Me.txtDB001342.Size = New System.Drawing.Size(90, 20)
        Me.txtDB001342.TabIndex = 3
        '
        'cmbDB001341
        '
        Me.cmbDB001341.Location = New System.Drawing.Point(8, 42)
        Me.cmbDB001341.Name = "cmbDB001341"
        Me.cmbDB001341.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001341.Size = New System.Drawing.Size(160, 20)
        Me.cmbDB001341.TabIndex = 1
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(695, 64)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(93, 16)
        Me.Label95.TabIndex = 22
        Me.Label95.Text = "352 - Importo"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(529, 64)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(100, 16)
        Me.Label96.TabIndex = 20
        Me.Label96.Text = "351 - Codice onere"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(433, 64)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(93, 16)
        Me.Label97.TabIndex = 18
        Me.Label97.Text = "350 - Importo"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(267, 64)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(100, 16)
        Me.Label98.TabIndex = 16
        Me.Label98.Text = "349 - Codice onere"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(171, 64)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(93, 16)
        Me.Label99.TabIndex = 14
        Me.Label99.Text = "348 - Importo"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(5, 64)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(100, 16)
        Me.Label100.TabIndex = 12
        Me.Label100.Text = "347 - Codice onere"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(695, 23)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(93, 16)
        Me.Label93.TabIndex = 10
        Me.Label93.Text = "346 - Importo"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(529, 23)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(100, 16)
        Me.Label94.TabIndex = 8
        Me.Label94.Text = "345 - Codice onere"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(433, 23)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(93, 16)
    End Sub

End Class
