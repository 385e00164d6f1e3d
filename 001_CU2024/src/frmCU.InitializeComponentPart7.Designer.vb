Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'GroupControl12
        '
        Me.GroupControl12.Controls.Add(Me.txtDB001101)
        Me.GroupControl12.Controls.Add(Me.txtDB001094)
        Me.GroupControl12.Controls.Add(Me.txtDB001093)
        Me.GroupControl12.Controls.Add(Me.txtDB001092)
        Me.GroupControl12.Controls.Add(Me.txtDB001091)
        Me.GroupControl12.Controls.Add(Me.txtDB001085)
        Me.GroupControl12.Controls.Add(Me.txtDB001084)
        Me.GroupControl12.Controls.Add(Me.txtDB001083)
        Me.GroupControl12.Controls.Add(Me.txtDB001082)
        Me.GroupControl12.Controls.Add(Me.txtDB001081)
        Me.GroupControl12.Controls.Add(Me.txtDB001075)
        Me.GroupControl12.Controls.Add(Me.txtDB001074)
        Me.GroupControl12.Controls.Add(Me.txtDB001073)
        Me.GroupControl12.Controls.Add(Me.txtDB001072)
        Me.GroupControl12.Controls.Add(Me.txtDB001071)
        Me.GroupControl12.Controls.Add(Me.txtDB001064)
        Me.GroupControl12.Controls.Add(Me.txtDB001063)
        Me.GroupControl12.Controls.Add(Me.txtDB001062)
        Me.GroupControl12.Controls.Add(Me.txtDB001061)
        Me.GroupControl12.Controls.Add(Me.txtDB001055)
        Me.GroupControl12.Controls.Add(Me.txtDB001054)
        Me.GroupControl12.Controls.Add(Me.chkDB001123)
        Me.GroupControl12.Controls.Add(Me.chkDB001052)
        Me.GroupControl12.Controls.Add(Me.cmbDB001051)
        Me.GroupControl12.Controls.Add(Me.Label356)
        Me.GroupControl12.Controls.Add(Me.Label357)
        Me.GroupControl12.Controls.Add(Me.Label358)
        Me.GroupControl12.Controls.Add(Me.Label359)
        Me.GroupControl12.Controls.Add(Me.Label355)
        Me.GroupControl12.Controls.Add(Me.Label352)
        Me.GroupControl12.Controls.Add(Me.Label353)
        Me.GroupControl12.Controls.Add(Me.Label354)
        Me.GroupControl12.Controls.Add(Me.Label351)
        Me.GroupControl12.Controls.Add(Me.Label350)
        Me.GroupControl12.Controls.Add(Me.Label349)
        Me.GroupControl12.Controls.Add(Me.Label348)
        Me.GroupControl12.Controls.Add(Me.Label702)
        Me.GroupControl12.Controls.Add(Me.Label701)
        Me.GroupControl12.Controls.Add(Me.Label347)
        Me.GroupControl12.Controls.Add(Me.Label346)
        Me.GroupControl12.Controls.Add(Me.Label345)
        Me.GroupControl12.Controls.Add(Me.Label344)
        Me.GroupControl12.Controls.Add(Me.Label343)
        Me.GroupControl12.Controls.Add(Me.Label341)
        Me.GroupControl12.Controls.Add(Me.Label342)
        Me.GroupControl12.Controls.Add(Me.Label340)
        Me.GroupControl12.Controls.Add(Me.Label681)
        Me.GroupControl12.Controls.Add(Me.Label680)
        Me.GroupControl12.Controls.Add(Me.Label679)
        Me.GroupControl12.Controls.Add(Me.Label329)
        Me.GroupControl12.Controls.Add(Me.Label330)
        Me.GroupControl12.Controls.Add(Me.Label331)
        Me.GroupControl12.Controls.Add(Me.Label332)
        Me.GroupControl12.Controls.Add(Me.Label333)
        Me.GroupControl12.Controls.Add(Me.Label323)
        Me.GroupControl12.Controls.Add(Me.Label324)
        Me.GroupControl12.Controls.Add(Me.Label325)
        Me.GroupControl12.Controls.Add(Me.Label326)
        Me.GroupControl12.Controls.Add(Me.Label327)
        Me.GroupControl12.Controls.Add(Me.Label328)
        Me.GroupControl12.Controls.Add(Me.Label322)
        Me.GroupControl12.Controls.Add(Me.Label51)
        Me.GroupControl12.Controls.Add(Me.Label52)
        Me.GroupControl12.Controls.Add(Me.Label53)
        Me.GroupControl12.Controls.Add(Me.Label320)
        Me.GroupControl12.Controls.Add(Me.Label321)
        Me.GroupControl12.Controls.Add(Me.Label50)
        Me.GroupControl12.Controls.Add(Me.Label59)
        Me.GroupControl12.Controls.Add(Me.Label60)
        Me.GroupControl12.Controls.Add(Me.Label61)
        Me.GroupControl12.Controls.Add(Me.Label62)
        Me.GroupControl12.Controls.Add(Me.Label49)
        Me.GroupControl12.Location = New System.Drawing.Point(2, 3)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(872, 519)
        Me.GroupControl12.TabIndex = 0
        Me.GroupControl12.Text = "ASSISTENZA FISCALE 730/2023 DICHIARANTE"
        '
        'txtDB001153
        '
        Me.txtDB001153.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001153.Location = New System.Drawing.Point(720, 496)
        Me.txtDB001153.Name = "txtDB001153"
        Me.txtDB001153.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001153.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001153.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001153.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001153.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001153.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001153.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001153.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001153.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001153.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001153.Properties.MaxLength = 11
        Me.txtDB001153.Properties.NullText = "0"
        Me.txtDB001153.Properties.NullValuePrompt = "0"
        Me.txtDB001153.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001153.Size = New System.Drawing.Size(116, 20)
        Me.txtDB001153.TabIndex = 90
        '
        'txtDB001152
        '
        Me.txtDB001152.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001152.Location = New System.Drawing.Point(588, 496)
        Me.txtDB001152.Name = "txtDB001152"
        Me.txtDB001152.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001152.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001152.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001152.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001152.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001152.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001152.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001152.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001152.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001152.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001152.Properties.MaxLength = 11
        Me.txtDB001152.Properties.NullText = "0"
        Me.txtDB001152.Properties.NullValuePrompt = "0"
        Me.txtDB001152.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001152.Size = New System.Drawing.Size(116, 20)
        Me.txtDB001152.TabIndex = 88
        '
        'txtDB001151
        '
        Me.txtDB001151.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001151.Location = New System.Drawing.Point(451, 496)
        Me.txtDB001151.Name = "txtDB001151"
        Me.txtDB001151.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001151.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001151.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001151.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001151.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001151.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001151.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001151.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001151.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001151.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001151.Properties.MaxLength = 11
        Me.txtDB001151.Properties.NullText = "0"
        Me.txtDB001151.Properties.NullValuePrompt = "0"
        Me.txtDB001151.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001151.Size = New System.Drawing.Size(116, 20)
        Me.txtDB001151.TabIndex = 86
        '
        'txtDB001143
        '
        Me.txtDB001143.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001143.Location = New System.Drawing.Point(276, 496)
        Me.txtDB001143.Name = "txtDB001143"
        Me.txtDB001143.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001143.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001143.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001143.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001143.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001143.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001143.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001143.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001143.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001143.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001143.Properties.MaxLength = 11
        Me.txtDB001143.Properties.NullText = "0"
        Me.txtDB001143.Properties.NullValuePrompt = "0"
        Me.txtDB001143.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001143.Size = New System.Drawing.Size(116, 20)
        Me.txtDB001143.TabIndex = 83
        '
        'txtDB001142
        '
        Me.txtDB001142.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001142.Location = New System.Drawing.Point(144, 496)
        Me.txtDB001142.Name = "txtDB001142"
        Me.txtDB001142.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001142.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001142.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001142.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001142.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001142.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001142.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001142.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001142.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001142.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001142.Properties.MaxLength = 11
        Me.txtDB001142.Properties.NullText = "0"
        Me.txtDB001142.Properties.NullValuePrompt = "0"
        Me.txtDB001142.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001142.Size = New System.Drawing.Size(116, 20)
        Me.txtDB001142.TabIndex = 81
        '
        'txtDB001141
        '
        Me.txtDB001141.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001141.Location = New System.Drawing.Point(7, 496)
        Me.txtDB001141.Name = "txtDB001141"
        Me.txtDB001141.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001141.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001141.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001141.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001141.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001141.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001141.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001141.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001141.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001141.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001141.Properties.MaxLength = 11
        Me.txtDB001141.Properties.NullText = "0"
        Me.txtDB001141.Properties.NullValuePrompt = "0"
        Me.txtDB001141.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001141.Size = New System.Drawing.Size(116, 20)
        Me.txtDB001141.TabIndex = 79
        '
        'txtDB001133
        '
        Me.txtDB001133.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001133.Location = New System.Drawing.Point(621, 436)
        Me.txtDB001133.Name = "txtDB001133"
        Me.txtDB001133.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001133.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001133.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001133.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001133.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001133.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001133.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001133.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001133.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001133.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001133.Properties.MaxLength = 11
        Me.txtDB001133.Properties.NullText = "0"
        Me.txtDB001133.Properties.NullValuePrompt = "0"
        Me.txtDB001133.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001133.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001133.TabIndex = 76
        '
        'txtDB001132
        '
        Me.txtDB001132.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001132.Location = New System.Drawing.Point(475, 436)
        Me.txtDB001132.Name = "txtDB001132"
        Me.txtDB001132.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001132.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001132.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001132.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001132.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001132.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001132.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001132.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001132.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001132.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001132.Properties.MaxLength = 11
        Me.txtDB001132.Properties.NullText = "0"
        Me.txtDB001132.Properties.NullValuePrompt = "0"
        Me.txtDB001132.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001132.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001132.TabIndex = 74
        '
        'txtDB001131
        '
        Me.txtDB001131.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001131.Location = New System.Drawing.Point(329, 437)
        Me.txtDB001131.Name = "txtDB001131"
        Me.txtDB001131.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001131.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001131.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001131.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001131.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001131.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001131.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001131.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001131.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001131.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001131.Properties.MaxLength = 11
        Me.txtDB001131.Properties.NullText = "0"
        Me.txtDB001131.Properties.NullValuePrompt = "0"
        Me.txtDB001131.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001131.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001131.TabIndex = 72
        '
        'txtDB001127
        '
        Me.txtDB001127.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001127.Location = New System.Drawing.Point(7, 437)
        Me.txtDB001127.Name = "txtDB001127"
        Me.txtDB001127.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001127.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001127.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001127.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001127.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001127.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001127.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001127.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001127.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001127.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001127.Properties.MaxLength = 11
        Me.txtDB001127.Properties.NullText = "0"
        Me.txtDB001127.Properties.NullValuePrompt = "0"
        Me.txtDB001127.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001127.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001127.TabIndex = 69
        '
        'chkDB001128
        '
        Me.chkDB001128.Location = New System.Drawing.Point(162, 414)
        Me.chkDB001128.Name = "chkDB001128"
        Me.chkDB001128.Properties.Caption = "128 - Richiesta di minor acconto"
        Me.chkDB001128.Size = New System.Drawing.Size(183, 20)
        Me.chkDB001128.TabIndex = 70
        '
        'txtDB001126
        '
        Me.txtDB001126.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001126.Location = New System.Drawing.Point(712, 383)
        Me.txtDB001126.Name = "txtDB001126"
        Me.txtDB001126.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001126.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001126.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001126.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001126.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001126.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001126.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001126.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001126.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001126.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001126.Properties.MaxLength = 11
        Me.txtDB001126.Properties.NullText = "0"
        Me.txtDB001126.Properties.NullValuePrompt = "0"
        Me.txtDB001126.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001126.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001126.TabIndex = 67
        '
        'txtDB001125
        '
        Me.txtDB001125.EditValue = ""
        Me.txtDB001125.Location = New System.Drawing.Point(639, 381)
        Me.txtDB001125.Name = "txtDB001125"
        Me.txtDB001125.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001125.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001125.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001125.Properties.MaxLength = 99
        Me.txtDB001125.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001125.Size = New System.Drawing.Size(50, 20)
        Me.txtDB001125.TabIndex = 65
        '
        'txtDB001124
        '
        Me.txtDB001124.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001124.Location = New System.Drawing.Point(487, 381)
        Me.txtDB001124.Name = "txtDB001124"
        Me.txtDB001124.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001124.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001124.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001124.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001124.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001124.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001124.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001124.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001124.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001124.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001124.Properties.MaxLength = 11
        Me.txtDB001124.Properties.NullText = "0"
        Me.txtDB001124.Properties.NullValuePrompt = "0"
        Me.txtDB001124.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001124.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001124.TabIndex = 63
        '
        'txtDB001122
        '
        Me.txtDB001122.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001122.Location = New System.Drawing.Point(162, 383)
        Me.txtDB001122.Name = "txtDB001122"
        Me.txtDB001122.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001122.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001122.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001122.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001122.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001122.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001122.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001122.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001122.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001122.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001122.Properties.MaxLength = 11
        Me.txtDB001122.Properties.NullText = "0"
        Me.txtDB001122.Properties.NullValuePrompt = "0"
        Me.txtDB001122.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001122.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001122.TabIndex = 60
        '
        'txtDB001121
        '
        Me.txtDB001121.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001121.Location = New System.Drawing.Point(5, 381)
        Me.txtDB001121.Name = "txtDB001121"
        Me.txtDB001121.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001121.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001121.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001121.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001121.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001121.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001121.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001121.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001121.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001121.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001121.Properties.MaxLength = 11
        Me.txtDB001121.Properties.NullText = "0"
        Me.txtDB001121.Properties.NullValuePrompt = "0"
        Me.txtDB001121.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001121.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001121.TabIndex = 58
        '
        'txtDB001112
        '
        Me.txtDB001112.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001112.Location = New System.Drawing.Point(470, 325)
        Me.txtDB001112.Name = "txtDB001112"
        Me.txtDB001112.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001112.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001112.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001112.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001112.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001112.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001112.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001112.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001112.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001112.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001112.Properties.MaxLength = 11
        Me.txtDB001112.Properties.NullText = "0"
        Me.txtDB001112.Properties.NullValuePrompt = "0"
        Me.txtDB001112.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001112.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001112.TabIndex = 56
        '
        'txtDB001111
        '
        Me.txtDB001111.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001111.Location = New System.Drawing.Point(317, 325)
        Me.txtDB001111.Name = "txtDB001111"
        Me.txtDB001111.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001111.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001111.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001111.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001111.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001111.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001111.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001111.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001111.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001111.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001111.Properties.MaxLength = 11
        Me.txtDB001111.Properties.NullText = "0"
        Me.txtDB001111.Properties.NullValuePrompt = "0"
        Me.txtDB001111.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001111.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001111.TabIndex = 54
        '
        'txtDB001102
        '
        Me.txtDB001102.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001102.Location = New System.Drawing.Point(162, 325)
        Me.txtDB001102.Name = "txtDB001102"
        Me.txtDB001102.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001102.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001102.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001102.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001102.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001102.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001102.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001102.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001102.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001102.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001102.Properties.MaxLength = 11
        Me.txtDB001102.Properties.NullText = "0"
        Me.txtDB001102.Properties.NullValuePrompt = "0"
        Me.txtDB001102.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001102.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001102.TabIndex = 51
        '
        'txtDB001101
        '
        Me.txtDB001101.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001101.Location = New System.Drawing.Point(5, 323)
        Me.txtDB001101.Name = "txtDB001101"
        Me.txtDB001101.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001101.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001101.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001101.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001101.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001101.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001101.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001101.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001101.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001101.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001101.Properties.MaxLength = 11
        Me.txtDB001101.Properties.NullText = "0"
        Me.txtDB001101.Properties.NullValuePrompt = "0"
        Me.txtDB001101.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001101.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001101.TabIndex = 49
        '
        'txtDB001094
        '
        Me.txtDB001094.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001094.Location = New System.Drawing.Point(470, 265)
        Me.txtDB001094.Name = "txtDB001094"
        Me.txtDB001094.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001094.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001094.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001094.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001094.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001094.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001094.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001094.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001094.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001094.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001094.Properties.MaxLength = 11
        Me.txtDB001094.Properties.NullText = "0"
        Me.txtDB001094.Properties.NullValuePrompt = "0"
        Me.txtDB001094.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001094.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001094.TabIndex = 46
        '
        'txtDB001093
        '
        Me.txtDB001093.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001093.Location = New System.Drawing.Point(317, 265)
        Me.txtDB001093.Name = "txtDB001093"
        Me.txtDB001093.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001093.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001093.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001093.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001093.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001093.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001093.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001093.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001093.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001093.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001093.Properties.MaxLength = 11
        Me.txtDB001093.Properties.NullText = "0"
        Me.txtDB001093.Properties.NullValuePrompt = "0"
        Me.txtDB001093.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001093.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001093.TabIndex = 44
        '
        'txtDB001092
        '
        Me.txtDB001092.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001092.Location = New System.Drawing.Point(162, 265)
        Me.txtDB001092.Name = "txtDB001092"
        Me.txtDB001092.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001092.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001092.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001092.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001092.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001092.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001092.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001092.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001092.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001092.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001092.Properties.MaxLength = 11
        Me.txtDB001092.Properties.NullText = "0"
        Me.txtDB001092.Properties.NullValuePrompt = "0"
        Me.txtDB001092.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001092.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001092.TabIndex = 42
        '
        'txtDB001091
        '
        Me.txtDB001091.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001091.Location = New System.Drawing.Point(5, 263)
        Me.txtDB001091.Name = "txtDB001091"
    End Sub
End Class
