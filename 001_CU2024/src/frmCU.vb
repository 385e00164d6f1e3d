Imports DevExpress.XtraEditors

Partial Public Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        Me.Label50.Size = New System.Drawing.Size(819, 23)
        Me.Label50.TabIndex = 7
        Me.Label50.Text = resources.GetString("Label50.Text")
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(469, 71)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(152, 15)
        Me.Label59.TabIndex = 14
        Me.Label59.Text = "64 - non rimborsato"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(314, 71)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(152, 15)
        Me.Label60.TabIndex = 12
        Me.Label60.Text = "63 - non trattenuto"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(159, 71)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(152, 15)
        Me.Label61.TabIndex = 10
        Me.Label61.Text = "62 - Rimborsato"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(4, 71)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(152, 15)
        Me.Label62.TabIndex = 8
        Me.Label62.Text = "61 - Trattenuto"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(4, 34)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(60, 15)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "51 - Esito"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG3
        '
        Me.UiTabPageG3.Controls.Add(Me.GroupControl14)
        Me.UiTabPageG3.Controls.Add(Me.GroupControl13)
        Me.UiTabPageG3.Name = "UiTabPageG3"
        Me.UiTabPageG3.Size = New System.Drawing.Size(884, 521)
        Me.UiTabPageG3.Text = "FISCALI pag.3"
        '
        'GroupControl14
        '
        Me.GroupControl14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl14.Controls.Add(Me.txtDB001166)
        Me.GroupControl14.Controls.Add(Me.txtDB001165)
        Me.GroupControl14.Controls.Add(Me.txtDB001164)
        Me.GroupControl14.Controls.Add(Me.txtDB001163)
        Me.GroupControl14.Controls.Add(Me.txtDB001162)
        Me.GroupControl14.Controls.Add(Me.txtDB001161)
        Me.GroupControl14.Controls.Add(Me.Label45)
        Me.GroupControl14.Controls.Add(Me.Label682)
        Me.GroupControl14.Controls.Add(Me.Label55)
        Me.GroupControl14.Controls.Add(Me.Label56)
        Me.GroupControl14.Controls.Add(Me.Label57)
        Me.GroupControl14.Controls.Add(Me.Label58)
        Me.GroupControl14.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(871, 70)
        Me.GroupControl14.TabIndex = 0
        Me.GroupControl14.Text = "ASSISTENZA FISCALE SOSPESA"
        '
        'txtDB001166
        '
        Me.txtDB001166.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001166.Location = New System.Drawing.Point(626, 42)
        Me.txtDB001166.Name = "txtDB001166"
        Me.txtDB001166.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001166.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001166.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001166.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001166.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001166.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001166.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001166.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001166.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001166.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001166.Properties.MaxLength = 11
        Me.txtDB001166.Properties.NullText = "0"
        Me.txtDB001166.Properties.NullValuePrompt = "0"
        Me.txtDB001166.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001166.Size = New System.Drawing.Size(110, 20)
        Me.txtDB001166.TabIndex = 11
        '
        'txtDB001165
        '
        Me.txtDB001165.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001165.Location = New System.Drawing.Point(507, 42)
        Me.txtDB001165.Name = "txtDB001165"
        Me.txtDB001165.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001165.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001165.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001165.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001165.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001165.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001165.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001165.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001165.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001165.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001165.Properties.MaxLength = 11
        Me.txtDB001165.Properties.NullText = "0"
        Me.txtDB001165.Properties.NullValuePrompt = "0"
        Me.txtDB001165.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001165.Size = New System.Drawing.Size(110, 20)
        Me.txtDB001165.TabIndex = 9
        '
        'txtDB001164
        '
        Me.txtDB001164.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001164.Location = New System.Drawing.Point(369, 42)
        Me.txtDB001164.Name = "txtDB001164"
        Me.txtDB001164.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001164.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001164.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001164.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001164.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001164.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001164.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001164.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001164.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001164.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001164.Properties.MaxLength = 11
        Me.txtDB001164.Properties.NullText = "0"
        Me.txtDB001164.Properties.NullValuePrompt = "0"
        Me.txtDB001164.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001164.Size = New System.Drawing.Size(132, 20)
        Me.txtDB001164.TabIndex = 7
        '
        'txtDB001163
        '
        Me.txtDB001163.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001163.Location = New System.Drawing.Point(237, 42)
        Me.txtDB001163.Name = "txtDB001163"
        Me.txtDB001163.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001163.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001163.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001163.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001163.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001163.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001163.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001163.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001163.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001163.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001163.Properties.MaxLength = 11
        Me.txtDB001163.Properties.NullText = "0"
        Me.txtDB001163.Properties.NullValuePrompt = "0"
        Me.txtDB001163.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001163.Size = New System.Drawing.Size(126, 20)
        Me.txtDB001163.TabIndex = 5
        '
        'txtDB001162
        '
        Me.txtDB001162.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001162.Location = New System.Drawing.Point(121, 42)
        Me.txtDB001162.Name = "txtDB001162"
        Me.txtDB001162.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001162.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001162.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001162.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001162.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001162.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001162.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001162.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001162.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001162.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001162.Properties.MaxLength = 11
        Me.txtDB001162.Properties.NullText = "0"
        Me.txtDB001162.Properties.NullValuePrompt = "0"
        Me.txtDB001162.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001162.Size = New System.Drawing.Size(110, 20)
        Me.txtDB001162.TabIndex = 3
        '
        'txtDB001161
        '
        Me.txtDB001161.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001161.Location = New System.Drawing.Point(5, 42)
        Me.txtDB001161.Name = "txtDB001161"
        Me.txtDB001161.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001161.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001161.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001161.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001161.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001161.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001161.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001161.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001161.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001161.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001161.Properties.MaxLength = 11
        Me.txtDB001161.Properties.NullText = "0"
        Me.txtDB001161.Properties.NullValuePrompt = "0"
        Me.txtDB001161.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001161.Size = New System.Drawing.Size(110, 20)
        Me.txtDB001161.TabIndex = 1
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(619, 23)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(113, 16)
        Me.Label45.TabIndex = 10
        Me.Label45.Text = "166-Ced.secca locaz."
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label682
        '
        Me.Label682.BackColor = System.Drawing.Color.Transparent
        Me.Label682.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label682.Location = New System.Drawing.Point(507, 23)
        Me.Label682.Name = "Label682"
        Me.Label682.Size = New System.Drawing.Size(132, 16)
        Me.Label682.TabIndex = 8
        Me.Label682.Text = "165-Imposta sostitutiva"
        Me.Label682.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(369, 23)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(132, 16)
        Me.Label55.TabIndex = 6
        Me.Label55.Text = "164-Acc.tassaz.separata"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(237, 23)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(126, 16)
        Me.Label56.TabIndex = 4
        Me.Label56.Text = "163-Saldo add.com.Irpef"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(121, 23)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(118, 16)
        Me.Label57.TabIndex = 2
        Me.Label57.Text = "162 - Add. reg. all’Irpef"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(5, 23)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(115, 16)
        Me.Label58.TabIndex = 0
        Me.Label58.Text = "161 - Saldo Irpef"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'GroupControl13
        '
        Me.GroupControl13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl13.Controls.Add(Me.Label377)
        Me.GroupControl13.Controls.Add(Me.txtDB001333)
        Me.GroupControl13.Controls.Add(Me.txtDB001332)
        Me.GroupControl13.Controls.Add(Me.txtDB001331)
        Me.GroupControl13.Controls.Add(Me.txtDB001327)
        Me.GroupControl13.Controls.Add(Me.chkDB001328)
        Me.GroupControl13.Controls.Add(Me.txtDB001326)
        Me.GroupControl13.Controls.Add(Me.txtDB001325)
        Me.GroupControl13.Controls.Add(Me.txtDB001324)
        Me.GroupControl13.Controls.Add(Me.txtDB001322)
        Me.GroupControl13.Controls.Add(Me.txtDB001321)
        Me.GroupControl13.Controls.Add(Me.txtDB001312)
        Me.GroupControl13.Controls.Add(Me.txtDB001311)
        Me.GroupControl13.Controls.Add(Me.txtDB001302)
        Me.GroupControl13.Controls.Add(Me.txtDB001301)
        Me.GroupControl13.Controls.Add(Me.chkDB001323)
        Me.GroupControl13.Controls.Add(Me.txtDB001294)
        Me.GroupControl13.Controls.Add(Me.txtDB001293)
        Me.GroupControl13.Controls.Add(Me.txtDB001292)
        Me.GroupControl13.Controls.Add(Me.txtDB001291)
        Me.GroupControl13.Controls.Add(Me.txtDB001285)
        Me.GroupControl13.Controls.Add(Me.txtDB001284)
        Me.GroupControl13.Controls.Add(Me.txtDB001283)
        Me.GroupControl13.Controls.Add(Me.txtDB001282)
        Me.GroupControl13.Controls.Add(Me.txtDB001281)
        Me.GroupControl13.Controls.Add(Me.txtDB001275)
        Me.GroupControl13.Controls.Add(Me.txtDB001274)
        Me.GroupControl13.Controls.Add(Me.txtDB001273)
        Me.GroupControl13.Controls.Add(Me.txtDB001272)
        Me.GroupControl13.Controls.Add(Me.txtDB001271)
        Me.GroupControl13.Controls.Add(Me.txtDB001264)
        Me.GroupControl13.Controls.Add(Me.txtDB001263)
        Me.GroupControl13.Controls.Add(Me.txtDB001262)
        Me.GroupControl13.Controls.Add(Me.txtDB001261)
        Me.GroupControl13.Controls.Add(Me.Label683)
        Me.GroupControl13.Controls.Add(Me.Label684)
        Me.GroupControl13.Controls.Add(Me.Label685)
        Me.GroupControl13.Controls.Add(Me.Label368)
        Me.GroupControl13.Controls.Add(Me.Label369)
        Me.GroupControl13.Controls.Add(Me.Label370)
        Me.GroupControl13.Controls.Add(Me.Label371)
        Me.GroupControl13.Controls.Add(Me.Label372)
        Me.GroupControl13.Controls.Add(Me.Label373)
        Me.GroupControl13.Controls.Add(Me.Label374)
        Me.GroupControl13.Controls.Add(Me.Label375)
        Me.GroupControl13.Controls.Add(Me.Label376)
        Me.GroupControl13.Controls.Add(Me.Label378)
        Me.GroupControl13.Controls.Add(Me.Label379)
        Me.GroupControl13.Controls.Add(Me.Label386)
        Me.GroupControl13.Controls.Add(Me.Label387)
        Me.GroupControl13.Controls.Add(Me.Label388)
        Me.GroupControl13.Controls.Add(Me.Label389)
        Me.GroupControl13.Controls.Add(Me.Label390)
        Me.GroupControl13.Controls.Add(Me.Label391)
        Me.GroupControl13.Controls.Add(Me.Label392)
        Me.GroupControl13.Controls.Add(Me.Label393)
        Me.GroupControl13.Controls.Add(Me.Label394)
        Me.GroupControl13.Controls.Add(Me.Label395)
        Me.GroupControl13.Controls.Add(Me.Label396)
        Me.GroupControl13.Controls.Add(Me.Label397)
        Me.GroupControl13.Controls.Add(Me.Label398)
        Me.GroupControl13.Controls.Add(Me.Label399)
        Me.GroupControl13.Controls.Add(Me.Label400)
        Me.GroupControl13.Controls.Add(Me.Label401)
        Me.GroupControl13.Controls.Add(Me.Label402)
        Me.GroupControl13.Controls.Add(Me.Label403)
        Me.GroupControl13.Controls.Add(Me.Label404)
        Me.GroupControl13.Controls.Add(Me.Label405)
        Me.GroupControl13.Controls.Add(Me.Label406)
        Me.GroupControl13.Controls.Add(Me.Label407)
        Me.GroupControl13.Location = New System.Drawing.Point(3, 75)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(871, 428)
        Me.GroupControl13.TabIndex = 1
        Me.GroupControl13.Text = "ASSISTENZA FISCALE 730/2023 CONIUGE"
        '
        'Label377
        '
        Me.Label377.BackColor = System.Drawing.Color.Transparent
        Me.Label377.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label377.Location = New System.Drawing.Point(467, 272)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(152, 15)
        Me.Label377.TabIndex = 48
        Me.Label377.Text = "312 - non trattenuto"
        Me.Label377.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001333
        '
        Me.txtDB001333.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001333.Location = New System.Drawing.Point(632, 402)
        Me.txtDB001333.Name = "txtDB001333"
        Me.txtDB001333.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001333.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001333.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001333.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001333.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001333.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001333.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001333.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001333.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001333.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001333.Properties.MaxLength = 11
        Me.txtDB001333.Properties.NullText = "0"
        Me.txtDB001333.Properties.NullValuePrompt = "0"
        Me.txtDB001333.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001333.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001333.TabIndex = 69
        '
        'txtDB001332
        '
        Me.txtDB001332.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001332.Location = New System.Drawing.Point(486, 402)
        Me.txtDB001332.Name = "txtDB001332"
        Me.txtDB001332.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001332.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001332.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001332.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001332.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001332.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001332.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001332.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001332.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001332.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001332.Properties.MaxLength = 11
        Me.txtDB001332.Properties.NullText = "0"
        Me.txtDB001332.Properties.NullValuePrompt = "0"
        Me.txtDB001332.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001332.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001332.TabIndex = 67
        '
        'txtDB001331
        '
        Me.txtDB001331.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001331.Location = New System.Drawing.Point(340, 402)
        Me.txtDB001331.Name = "txtDB001331"
        Me.txtDB001331.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001331.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001331.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001331.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001331.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001331.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001331.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001331.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001331.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001331.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001331.Properties.MaxLength = 11
        Me.txtDB001331.Properties.NullText = "0"
        Me.txtDB001331.Properties.NullValuePrompt = "0"
        Me.txtDB001331.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001331.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001331.TabIndex = 65
        '
        'txtDB001327
        '
        Me.txtDB001327.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001327.Location = New System.Drawing.Point(5, 402)
        Me.txtDB001327.Name = "txtDB001327"
        Me.txtDB001327.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001327.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001327.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001327.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001327.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001327.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001327.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001327.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001327.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001327.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001327.Properties.MaxLength = 11
        Me.txtDB001327.Properties.NullText = "0"
        Me.txtDB001327.Properties.NullValuePrompt = "0"
        Me.txtDB001327.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001327.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001327.TabIndex = 62
        '
        'chkDB001328
        '
        Me.chkDB001328.Location = New System.Drawing.Point(151, 402)
        Me.chkDB001328.Name = "chkDB001328"
        Me.chkDB001328.Properties.Caption = "328 - Richiesta di minor acconto"
        Me.chkDB001328.Size = New System.Drawing.Size(183, 20)
        Me.chkDB001328.TabIndex = 63
        '
        'txtDB001326
        '
        Me.txtDB001326.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001326.Location = New System.Drawing.Point(713, 346)
        Me.txtDB001326.Name = "txtDB001326"
        Me.txtDB001326.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001326.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001326.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001326.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001326.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001326.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001326.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001326.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001326.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001326.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001326.Properties.MaxLength = 11
        Me.txtDB001326.Properties.NullText = "0"
        Me.txtDB001326.Properties.NullValuePrompt = "0"
        Me.txtDB001326.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001326.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001326.TabIndex = 60
        '
        'txtDB001325
        '
        Me.txtDB001325.EditValue = ""
        Me.txtDB001325.Location = New System.Drawing.Point(643, 346)
        Me.txtDB001325.Name = "txtDB001325"
        Me.txtDB001325.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001325.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001325.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001325.Properties.MaxLength = 99
        Me.txtDB001325.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001325.Size = New System.Drawing.Size(50, 20)
        Me.txtDB001325.TabIndex = 58
        '
        'txtDB001324
        '
        Me.txtDB001324.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001324.Location = New System.Drawing.Point(486, 346)
        Me.txtDB001324.Name = "txtDB001324"
        Me.txtDB001324.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001324.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001324.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001324.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001324.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001324.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001324.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001324.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001324.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001324.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001324.Properties.MaxLength = 11
        Me.txtDB001324.Properties.NullText = "0"
        Me.txtDB001324.Properties.NullValuePrompt = "0"
        Me.txtDB001324.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001324.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001324.TabIndex = 56
        '
        'txtDB001322
        '
        Me.txtDB001322.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001322.Location = New System.Drawing.Point(151, 346)
        Me.txtDB001322.Name = "txtDB001322"
        Me.txtDB001322.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001322.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001322.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001322.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001322.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001322.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001322.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001322.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001322.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001322.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001322.Properties.MaxLength = 11
        Me.txtDB001322.Properties.NullText = "0"
        Me.txtDB001322.Properties.NullValuePrompt = "0"
        Me.txtDB001322.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001322.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001322.TabIndex = 53
        '
        'txtDB001321
        '
        Me.txtDB001321.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001321.Location = New System.Drawing.Point(5, 346)
        Me.txtDB001321.Name = "txtDB001321"
        Me.txtDB001321.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001321.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001321.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001321.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001321.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001321.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001321.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001321.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001321.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001321.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001321.Properties.MaxLength = 11
        Me.txtDB001321.Properties.NullText = "0"
        Me.txtDB001321.Properties.NullValuePrompt = "0"
        Me.txtDB001321.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001321.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001321.TabIndex = 51
        '
        'txtDB001312
        '
        Me.txtDB001312.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001312.Location = New System.Drawing.Point(470, 290)
        Me.txtDB001312.Name = "txtDB001312"
        Me.txtDB001312.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001312.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001312.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001312.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001312.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001312.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001312.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001312.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001312.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001312.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001312.Properties.MaxLength = 11
        Me.txtDB001312.Properties.NullText = "0"
        Me.txtDB001312.Properties.NullValuePrompt = "0"
        Me.txtDB001312.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001312.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001312.TabIndex = 49
        '
        'txtDB001311
        '
        Me.txtDB001311.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001311.Location = New System.Drawing.Point(317, 290)
        Me.txtDB001311.Name = "txtDB001311"
        Me.txtDB001311.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001311.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001311.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001311.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001311.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001311.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001311.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001311.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001311.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001311.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001311.Properties.MaxLength = 11
        Me.txtDB001311.Properties.NullText = "0"
        Me.txtDB001311.Properties.NullValuePrompt = "0"
        Me.txtDB001311.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001311.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001311.TabIndex = 47
        '
        'txtDB001302
        '
        Me.txtDB001302.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001302.Location = New System.Drawing.Point(162, 290)
        Me.txtDB001302.Name = "txtDB001302"
        Me.txtDB001302.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001302.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001302.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001302.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001302.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001302.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001302.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001302.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001302.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001302.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001302.Properties.MaxLength = 11
        Me.txtDB001302.Properties.NullText = "0"
        Me.txtDB001302.Properties.NullValuePrompt = "0"
        Me.txtDB001302.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001302.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001302.TabIndex = 44
        '
        'txtDB001301
        '
        Me.txtDB001301.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001301.Location = New System.Drawing.Point(8, 290)
        Me.txtDB001301.Name = "txtDB001301"
        Me.txtDB001301.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001301.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001301.Properties.CharacterCasing = CharacterCasing.Upper
    End Sub


End Class
