Imports System.Data.OleDb
Imports DevExpress.XtraCharts
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraScheduler
Imports ControlliTelematici
Imports ZallaFen.GestioneErrore
Imports DevExpress.XtraEditors.Calendar
Imports DevExpress.XtraEditors.Controls


Partial Public Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart37()
        txtAU001108.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtAU001108.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtAU001108.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtAU001108.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtAU001108.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtAU001108.Properties.MaxLength = 11
        txtAU001108.Properties.NullText = "0"
        txtAU001108.Properties.NullValuePrompt = "0"
        txtAU001108.Properties.UseMaskAsDisplayFormat = True
        txtAU001108.Size = New Size(140, 20)
        txtAU001108.TabIndex = 7
        '
        'txtAU001107
        '
        txtAU001107.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtAU001107.Location = New Point(408, 44)
        txtAU001107.Name = "txtAU001107"
        txtAU001107.Properties.Appearance.Options.UseTextOptions = True
        txtAU001107.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtAU001107.Properties.CharacterCasing = CharacterCasing.Upper
        txtAU001107.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtAU001107.Properties.MaskSettings.Set("mask", "n")
        txtAU001107.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtAU001107.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtAU001107.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtAU001107.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtAU001107.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtAU001107.Properties.MaxLength = 11
        txtAU001107.Properties.NullText = "0"
        txtAU001107.Properties.NullValuePrompt = "0"
        txtAU001107.Properties.UseMaskAsDisplayFormat = True
        txtAU001107.Size = New Size(140, 20)
        txtAU001107.TabIndex = 5
        '
        'txtAU001106
        '
        txtAU001106.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtAU001106.Location = New Point(225, 44)
        txtAU001106.Name = "txtAU001106"
        txtAU001106.Properties.Appearance.Options.UseTextOptions = True
        txtAU001106.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtAU001106.Properties.CharacterCasing = CharacterCasing.Upper
        txtAU001106.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtAU001106.Properties.MaskSettings.Set("mask", "n")
        txtAU001106.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtAU001106.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtAU001106.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtAU001106.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtAU001106.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtAU001106.Properties.MaxLength = 11
        txtAU001106.Properties.NullText = "0"
        txtAU001106.Properties.NullValuePrompt = "0"
        txtAU001106.Properties.UseMaskAsDisplayFormat = True
        txtAU001106.Size = New Size(140, 20)
        txtAU001106.TabIndex = 3
        '
        'txtAU001105
        '
        txtAU001105.Location = New Point(18, 42)
        txtAU001105.Name = "txtAU001105"
        txtAU001105.Properties.CharacterCasing = CharacterCasing.Upper
        txtAU001105.Properties.MaxLength = 16
        txtAU001105.Size = New Size(160, 20)
        txtAU001105.TabIndex = 1
        '
        'Label517
        '
        Label517.BackColor = Color.Transparent
        Label517.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label517.Location = New Point(563, 23)
        Label517.Name = "Label517"
        Label517.Size = New Size(170, 18)
        Label517.TabIndex = 6
        Label517.Text = "108 - Somme erogate non tassate"
        Label517.TextAlign = ContentAlignment.BottomCenter
        '
        'Label295
        '
        Label295.BackColor = Color.Transparent
        Label295.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label295.Location = New Point(386, 23)
        Label295.Name = "Label295"
        Label295.Size = New Size(170, 18)
        Label295.TabIndex = 4
        Label295.Text = "107 - Ritenute operate"
        Label295.TextAlign = ContentAlignment.BottomCenter
        '
        'Label296
        '
        Label296.BackColor = Color.Transparent
        Label296.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label296.Location = New Point(209, 23)
        Label296.Name = "Label296"
        Label296.Size = New Size(170, 18)
        Label296.TabIndex = 2
        Label296.Text = "106 - Somme erogate"
        Label296.TextAlign = ContentAlignment.BottomCenter
        '
        'Label297
        '
        Label297.Location = New Point(5, 23)
        Label297.Name = "Label297"
        Label297.Size = New Size(194, 16)
        Label297.TabIndex = 0
        Label297.Text = "105 - Codice fiscale debitore principale"
        '
        'txtAU001104
        '
        txtAU001104.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtAU001104.Location = New Point(580, 44)
        txtAU001104.Name = "txtAU001104"
        txtAU001104.Properties.Appearance.Options.UseTextOptions = True
        txtAU001104.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtAU001104.Properties.CharacterCasing = CharacterCasing.Upper
        txtAU001104.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtAU001104.Properties.MaskSettings.Set("mask", "n")
        txtAU001104.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtAU001104.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtAU001104.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtAU001104.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtAU001104.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtAU001104.Properties.MaxLength = 11
        txtAU001104.Properties.NullText = "0"
        txtAU001104.Properties.NullValuePrompt = "0"
        txtAU001104.Properties.UseMaskAsDisplayFormat = True
        txtAU001104.Size = New Size(140, 20)
        txtAU001104.TabIndex = 7
        '
        'txtAU001103
        '
        txtAU001103.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtAU001103.Location = New Point(397, 44)
        txtAU001103.Name = "txtAU001103"
        txtAU001103.Properties.Appearance.Options.UseTextOptions = True
        txtAU001103.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtAU001103.Properties.CharacterCasing = CharacterCasing.Upper
        txtAU001103.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtAU001103.Properties.MaskSettings.Set("mask", "n")
        txtAU001103.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtAU001103.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtAU001103.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtAU001103.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtAU001103.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtAU001103.Properties.MaxLength = 11
        txtAU001103.Properties.NullText = "0"
        txtAU001103.Properties.NullValuePrompt = "0"
        txtAU001103.Properties.UseMaskAsDisplayFormat = True
        txtAU001103.Size = New Size(140, 20)
        txtAU001103.TabIndex = 5
        '
        'txtAU001102
        '
        txtAU001102.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtAU001102.Location = New Point(214, 44)
        txtAU001102.Name = "txtAU001102"
        txtAU001102.Properties.Appearance.Options.UseTextOptions = True
        txtAU001102.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtAU001102.Properties.CharacterCasing = CharacterCasing.Upper
        txtAU001102.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtAU001102.Properties.MaskSettings.Set("mask", "n")
        txtAU001102.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtAU001102.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtAU001102.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtAU001102.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtAU001102.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtAU001102.Properties.MaxLength = 11
        txtAU001102.Properties.NullText = "0"
        txtAU001102.Properties.NullValuePrompt = "0"
        txtAU001102.Properties.UseMaskAsDisplayFormat = True
        txtAU001102.Size = New Size(140, 20)
        txtAU001102.TabIndex = 3
        '
        'txtAU001101
        '
        txtAU001101.Location = New Point(7, 42)
        txtAU001101.Name = "txtAU001101"
        txtAU001101.Properties.CharacterCasing = CharacterCasing.Upper
        txtAU001101.Properties.MaxLength = 16
        txtAU001101.Size = New Size(160, 20)
        txtAU001101.TabIndex = 1
        '
        'Label84
        '
        Label84.BackColor = Color.Transparent
        Label84.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label84.Location = New Point(565, 23)
        Label84.Name = "Label84"
        Label84.Size = New Size(170, 18)
        Label84.TabIndex = 6
        Label84.Text = "104 - Somme erogate non tassate"
        Label84.TextAlign = ContentAlignment.BottomCenter
        '
        'Label294
        '
        Label294.BackColor = Color.Transparent
        Label294.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label294.Location = New Point(388, 23)
        Label294.Name = "Label294"
        Label294.Size = New Size(170, 18)
        Label294.TabIndex = 4
        Label294.Text = "103 - Ritenute operate"
        Label294.TextAlign = ContentAlignment.BottomCenter
        '
        'Label293
        '
        Label293.BackColor = Color.Transparent
        Label293.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label293.Location = New Point(211, 23)
        Label293.Name = "Label293"
        Label293.Size = New Size(170, 18)
        Label293.TabIndex = 2
        Label293.Text = "102 - Somme erogate"
        Label293.TextAlign = ContentAlignment.BottomCenter
        '
        'Label292
        '
        Label292.Location = New Point(7, 23)
        Label292.Name = "Label292"
        Label292.Size = New Size(194, 16)
        Label292.TabIndex = 0
        Label292.Text = "101 - Codice fiscale debitore principale"
        '
        'GroupControl58
        '
        GroupControl58.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        GroupControl58.Controls.Add(txtAU001073)
        GroupControl58.Controls.Add(txtAU001072)
        GroupControl58.Controls.Add(txtAU001071)
        GroupControl58.Controls.Add(Label291)
        GroupControl58.Controls.Add(Label290)
        GroupControl58.Controls.Add(Label289)
        GroupControl58.Location = New Point(3, 3)
        GroupControl58.Name = "GroupControl58"
        GroupControl58.Size = New Size(878, 81)
        GroupControl58.TabIndex = 0
        GroupControl58.Text = "Casi particolari Operazioni straordinarie"
        '
        'txtAU001073
        '
        txtAU001073.Location = New Point(358, 53)
        txtAU001073.Name = "txtAU001073"
        txtAU001073.Properties.CharacterCasing = CharacterCasing.Upper
        txtAU001073.Properties.MaxLength = 16
        txtAU001073.Size = New Size(160, 20)
        txtAU001073.TabIndex = 5
        '
        'txtAU001072
        '
        txtAU001072.Location = New Point(180, 53)
        txtAU001072.Name = "txtAU001072"
        txtAU001072.Properties.CharacterCasing = CharacterCasing.Upper
        txtAU001072.Properties.MaxLength = 16
        txtAU001072.Size = New Size(160, 20)
        txtAU001072.TabIndex = 3
        '
        'txtAU001071
        '
        txtAU001071.Location = New Point(7, 53)
        txtAU001071.Name = "txtAU001071"
        txtAU001071.Properties.CharacterCasing = CharacterCasing.Upper
        txtAU001071.Properties.MaxLength = 16
        txtAU001071.Size = New Size(160, 20)
        txtAU001071.TabIndex = 1
        '
        'Label291
        '
        Label291.Location = New Point(374, 23)
        Label291.Name = "Label291"
        Label291.Size = New Size(163, 27)
        Label291.TabIndex = 4
        Label291.Text = "73 - Codice fiscale (sezione indennità di esproprio)"
        '
        'Label290
        '
        Label290.Location = New Point(191, 23)
        Label290.Name = "Label290"
        Label290.Size = New Size(163, 27)
        Label290.TabIndex = 2
        Label290.Text = "72 - Codice fiscale (sezione pignoramento presso terzi)"
        '
        'Label289
        '
        Label289.Location = New Point(7, 23)
        Label289.Name = "Label289"
        Label289.Size = New Size(178, 27)
        Label289.TabIndex = 0
        Label289.Text = "71 - Codice fiscale (sezione lavoro autonomo e redditi diversi)"
        '
        'GroupControl54
        '
        GroupControl54.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        GroupControl54.Controls.Add(txtAU001138)
        GroupControl54.Controls.Add(txtAU001137)
        GroupControl54.Controls.Add(txtAU001136)
        GroupControl54.Controls.Add(txtAU001135)
        GroupControl54.Controls.Add(txtAU001134)
        GroupControl54.Controls.Add(txtAU001133)
        GroupControl54.Controls.Add(txtAU001132)
        GroupControl54.Controls.Add(txtAU001131)
        GroupControl54.Controls.Add(Label314)
        GroupControl54.Controls.Add(Label312)
        GroupControl54.Controls.Add(Label313)
        GroupControl54.Controls.Add(Label310)
        GroupControl54.Controls.Add(Label311)
        GroupControl54.Controls.Add(Label308)
        GroupControl54.Controls.Add(Label309)
        GroupControl54.Controls.Add(Label307)
        GroupControl54.Controls.Add(Label306)
        GroupControl54.Controls.Add(Label304)
        GroupControl54.Controls.Add(Label305)
        GroupControl54.Controls.Add(Label302)
        GroupControl54.Controls.Add(Label303)
        GroupControl54.Controls.Add(Label300)
        GroupControl54.Controls.Add(Label301)
        GroupControl54.Controls.Add(Label299)
        GroupControl54.Controls.Add(Label298)
        GroupControl54.Location = New Point(3, 239)
        GroupControl54.Name = "GroupControl54"
        GroupControl54.Size = New Size(878, 205)
        GroupControl54.TabIndex = 2
        GroupControl54.Text = "Somme corrisposte a titolo di indennità di esproprio, altre indennità e interessi"
        '
        'txtAU001138
        '
        txtAU001138.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtAU001138.Location = New Point(601, 168)
        txtAU001138.Name = "txtAU001138"
        txtAU001138.Properties.Appearance.Options.UseTextOptions = True
        txtAU001138.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtAU001138.Properties.CharacterCasing = CharacterCasing.Upper
        txtAU001138.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtAU001138.Properties.MaskSettings.Set("mask", "n")
        txtAU001138.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtAU001138.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtAU001138.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtAU001138.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtAU001138.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtAU001138.Properties.MaxLength = 11
        txtAU001138.Properties.NullText = "0"
        txtAU001138.Properties.NullValuePrompt = "0"
        txtAU001138.Properties.UseMaskAsDisplayFormat = True
        txtAU001138.Size = New Size(140, 20)
        txtAU001138.TabIndex = 24
        '
        'txtAU001137
        '
        txtAU001137.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtAU001137.Location = New Point(418, 168)
        txtAU001137.Name = "txtAU001137"
        txtAU001137.Properties.Appearance.Options.UseTextOptions = True
        txtAU001137.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtAU001137.Properties.CharacterCasing = CharacterCasing.Upper
        txtAU001137.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtAU001137.Properties.MaskSettings.Set("mask", "n")
        txtAU001137.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtAU001137.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtAU001137.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtAU001137.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtAU001137.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtAU001137.Properties.MaxLength = 11
        txtAU001137.Properties.NullText = "0"
        txtAU001137.Properties.NullValuePrompt = "0"
        txtAU001137.Properties.UseMaskAsDisplayFormat = True
        txtAU001137.Size = New Size(140, 20)
        txtAU001137.TabIndex = 22
        '
        'txtAU001136
        '
        txtAU001136.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtAU001136.Location = New Point(198, 166)
        txtAU001136.Name = "txtAU001136"
        txtAU001136.Properties.Appearance.Options.UseTextOptions = True
        txtAU001136.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtAU001136.Properties.CharacterCasing = CharacterCasing.Upper
        txtAU001136.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtAU001136.Properties.MaskSettings.Set("mask", "n")
        txtAU001136.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtAU001136.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtAU001136.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtAU001136.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtAU001136.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtAU001136.Properties.MaxLength = 11
        txtAU001136.Properties.NullText = "0"
        txtAU001136.Properties.NullValuePrompt = "0"
        txtAU001136.Properties.UseMaskAsDisplayFormat = True
        txtAU001136.Size = New Size(140, 20)
        txtAU001136.TabIndex = 18
        '
        'txtAU001135
        '
        txtAU001135.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtAU001135.Location = New Point(15, 166)
        txtAU001135.Name = "txtAU001135"
        txtAU001135.Properties.Appearance.Options.UseTextOptions = True
        txtAU001135.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtAU001135.Properties.CharacterCasing = CharacterCasing.Upper
        txtAU001135.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtAU001135.Properties.MaskSettings.Set("mask", "n")
        txtAU001135.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtAU001135.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtAU001135.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtAU001135.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtAU001135.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtAU001135.Properties.MaxLength = 11
        txtAU001135.Properties.NullText = "0"
        txtAU001135.Properties.NullValuePrompt = "0"
        txtAU001135.Properties.UseMaskAsDisplayFormat = True
        txtAU001135.Size = New Size(140, 20)
        txtAU001135.TabIndex = 16
        '
        'txtAU001134
        '
        txtAU001134.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtAU001134.Location = New Point(601, 72)
        txtAU001134.Name = "txtAU001134"
        txtAU001134.Properties.Appearance.Options.UseTextOptions = True
        txtAU001134.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtAU001134.Properties.CharacterCasing = CharacterCasing.Upper
        txtAU001134.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtAU001134.Properties.MaskSettings.Set("mask", "n")
        txtAU001134.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtAU001134.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtAU001134.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtAU001134.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtAU001134.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtAU001134.Properties.MaxLength = 11
        txtAU001134.Properties.NullText = "0"
        txtAU001134.Properties.NullValuePrompt = "0"
        txtAU001134.Properties.UseMaskAsDisplayFormat = True
        txtAU001134.Size = New Size(140, 20)
        txtAU001134.TabIndex = 11
        '
        'txtAU001133
        '
        txtAU001133.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtAU001133.Location = New Point(418, 72)
        txtAU001133.Name = "txtAU001133"
        txtAU001133.Properties.Appearance.Options.UseTextOptions = True
        txtAU001133.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtAU001133.Properties.CharacterCasing = CharacterCasing.Upper
        txtAU001133.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtAU001133.Properties.MaskSettings.Set("mask", "n")
        txtAU001133.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtAU001133.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtAU001133.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtAU001133.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtAU001133.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtAU001133.Properties.MaxLength = 11
        txtAU001133.Properties.NullText = "0"
        txtAU001133.Properties.NullValuePrompt = "0"
        txtAU001133.Properties.UseMaskAsDisplayFormat = True
        txtAU001133.Size = New Size(140, 20)
        txtAU001133.TabIndex = 9
        '
        'txtAU001132
        '
        txtAU001132.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtAU001132.Location = New Point(198, 70)
        txtAU001132.Name = "txtAU001132"
        txtAU001132.Properties.Appearance.Options.UseTextOptions = True
        txtAU001132.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtAU001132.Properties.CharacterCasing = CharacterCasing.Upper
        txtAU001132.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtAU001132.Properties.MaskSettings.Set("mask", "n")
        txtAU001132.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtAU001132.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtAU001132.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtAU001132.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtAU001132.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtAU001132.Properties.MaxLength = 11
        txtAU001132.Properties.NullText = "0"
        txtAU001132.Properties.NullValuePrompt = "0"
        txtAU001132.Properties.UseMaskAsDisplayFormat = True
        txtAU001132.Size = New Size(140, 20)
        txtAU001132.TabIndex = 5
        '
        'txtAU001131
        '
        txtAU001131.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtAU001131.Location = New Point(15, 70)
        txtAU001131.Name = "txtAU001131"
        txtAU001131.Properties.Appearance.Options.UseTextOptions = True
        txtAU001131.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtAU001131.Properties.CharacterCasing = CharacterCasing.Upper
        txtAU001131.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtAU001131.Properties.MaskSettings.Set("mask", "n")
        txtAU001131.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtAU001131.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtAU001131.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtAU001131.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtAU001131.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtAU001131.Properties.MaxLength = 11
        txtAU001131.Properties.NullText = "0"
        txtAU001131.Properties.NullValuePrompt = "0"
        txtAU001131.Properties.UseMaskAsDisplayFormat = True
        txtAU001131.Size = New Size(140, 20)
        txtAU001131.TabIndex = 3
        '
        'Label314
        '
        Label314.Location = New Point(1, 93)
        Label314.Name = "Label314"
        Label314.Size = New Size(754, 24)
        Label314.TabIndex = 12
        Label314.Text = "________________________________________________________________________________" &
    "__________________________________________________________________"
        Label314.TextAlign = ContentAlignment.TopCenter
        '
        'Label312
        '
        Label312.BackColor = Color.Transparent
        Label312.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label312.Location = New Point(584, 145)
        Label312.Name = "Label312"
        Label312.Size = New Size(170, 18)
        Label312.TabIndex = 23
        Label312.Text = "138 - Ritenute operate"
        Label312.TextAlign = ContentAlignment.BottomCenter
        '
        'Label313
        '
        Label313.BackColor = Color.Transparent
        Label313.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label313.Location = New Point(407, 145)
        Label313.Name = "Label313"
        Label313.Size = New Size(170, 18)
        Label313.TabIndex = 21
        Label313.Text = "137 - Somme corrisposte"
        Label313.TextAlign = ContentAlignment.BottomCenter
        '
        'Label310
        '
        Label310.BackColor = Color.Transparent
        Label310.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label310.Location = New Point(178, 145)
        Label310.Name = "Label310"
        Label310.Size = New Size(170, 18)
        Label310.TabIndex = 17
        Label310.Text = "136 - Ritenute operate"
        Label310.TextAlign = ContentAlignment.BottomCenter
        '
        'Label311
        '
        Label311.BackColor = Color.Transparent
        Label311.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label311.Location = New Point(1, 145)
        Label311.Name = "Label311"
        Label311.Size = New Size(170, 18)
        Label311.TabIndex = 15
        Label311.Text = "135 - Somme corrisposte"
        Label311.TextAlign = ContentAlignment.BottomCenter
        '
        'Label308
        '
        Label308.BackColor = Color.Transparent
        Label308.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label308.Location = New Point(583, 51)
        Label308.Name = "Label308"
        Label308.Size = New Size(170, 18)
        Label308.TabIndex = 10
        Label308.Text = "134 - Ritenute operate"
        Label308.TextAlign = ContentAlignment.BottomCenter
        '
        'Label309
        '
        Label309.BackColor = Color.Transparent
        Label309.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label309.Location = New Point(406, 51)
        Label309.Name = "Label309"
        Label309.Size = New Size(170, 18)
        Label309.TabIndex = 8
        Label309.Text = "133 - Somme corrisposte"
        Label309.TextAlign = ContentAlignment.BottomCenter
        '
        'Label307
        '
        Label307.BackColor = Color.Transparent
        Label307.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label307.Location = New Point(178, 51)
        Label307.Name = "Label307"
        Label307.Size = New Size(170, 18)
        Label307.TabIndex = 4
        Label307.Text = "132 - Ritenute operate"
        Label307.TextAlign = ContentAlignment.BottomCenter
        '
        'Label306
        '
        Label306.BackColor = Color.Transparent
        Label306.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label306.Location = New Point(1, 51)
        Label306.Name = "Label306"
        Label306.Size = New Size(170, 18)
        Label306.TabIndex = 2
        Label306.Text = "131 - Somme corrisposte"
        Label306.TextAlign = ContentAlignment.BottomCenter
        '
        'Label304
        '
        Label304.Location = New Point(401, 131)
        Label304.Name = "Label304"
        Label304.Size = New Size(353, 14)
        Label304.TabIndex = 20
        Label304.Text = "________________________________________________________"
        Label304.TextAlign = ContentAlignment.TopCenter
        '
        'Label305
        '
        Label305.Location = New Point(415, 117)
        Label305.Name = "Label305"
        Label305.Size = New Size(314, 14)
        Label305.TabIndex = 19
        Label305.Text = "ALTRE INDENNITÀ E INTERESSI"
        Label305.TextAlign = ContentAlignment.TopCenter
        '
        'Label302
        '
        Label302.Location = New Point(-2, 131)
        Label302.Name = "Label302"
        Label302.Size = New Size(353, 14)
        Label302.TabIndex = 14
        Label302.Text = "________________________________________________________"
        Label302.TextAlign = ContentAlignment.TopCenter
        '
        'Label303
        '
        Label303.Location = New Point(12, 117)
        Label303.Name = "Label303"
        Label303.Size = New Size(314, 14)
        Label303.TabIndex = 13
        Label303.Text = "INDENNITÀ DI ESPROPRIO E RISARCIMENTO DEL DANNO"
        Label303.TextAlign = ContentAlignment.TopCenter
        '
        'Label300
        '
        Label300.Location = New Point(401, 37)
        Label300.Name = "Label300"
        Label300.Size = New Size(353, 14)
        Label300.TabIndex = 7
        Label300.Text = "________________________________________________________"
        Label300.TextAlign = ContentAlignment.TopCenter
        '
        'Label301
        '
        Label301.Location = New Point(415, 23)
        Label301.Name = "Label301"
        Label301.Size = New Size(314, 14)
        Label301.TabIndex = 6
        Label301.Text = "ALTRE INDENNITÀ E INTERESSI"
        Label301.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label299
        '
        Label299.Location = New Point(1, 37)
        Label299.Name = "Label299"
        Label299.Size = New Size(353, 14)
        Label299.TabIndex = 1
        Label299.Text = "________________________________________________________"
        Label299.TextAlign = ContentAlignment.TopCenter
        '
        'Label298
        '
        Label298.Location = New Point(12, 23)
        Label298.Name = "Label298"
        Label298.Size = New Size(314, 14)
        Label298.TabIndex = 0
        Label298.Text = "INDENNITÀ DI ESPROPRIO E RISARCIMENTO DEL DANNO"
        Label298.TextAlign = ContentAlignment.TopCenter
        '
        'tabL
        '
        tabL.Controls.Add(UiTabPageL)
        tabL.Name = "tabL"
        tabL.Size = New Size(886, 592)
        tabL.Text = "Certificazione Redditi - Locazioni Brevi"
        '
        'UiTabPageL
        '
        UiTabPageL.AppearancePage.Header.Options.UseTextOptions = True
        UiTabPageL.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        UiTabPageL.Dock = DockStyle.Fill
        UiTabPageL.Location = New Point(0, 0)
        UiTabPageL.MultiLine = DevExpress.Utils.DefaultBoolean.[True]
        UiTabPageL.Name = "UiTabPageL"
        UiTabPageL.SelectedTabPage = UiTabPageL1
        UiTabPageL.Size = New Size(886, 592)
        UiTabPageL.TabIndex = 0
        UiTabPageL.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {UiTabPageL1, UiTabPageL2})
        '
        'UiTabPageL1
        '
        UiTabPageL1.Controls.Add(GroupControl62)
        UiTabPageL1.Controls.Add(GroupControl10)
        UiTabPageL1.Controls.Add(GroupControl61)
        UiTabPageL1.Controls.Add(GroupControl55)
        UiTabPageL1.Name = "UiTabPageL1"
        UiTabPageL1.Size = New Size(884, 567)
        UiTabPageL1.Text = "Pagina 1"
        '
        'GroupControl62
        '
        GroupControl62.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        GroupControl62.Controls.Add(chkLB001221)
        GroupControl62.Controls.Add(txtLB001220)
        GroupControl62.Controls.Add(txtLB001219)
        GroupControl62.Controls.Add(txtLB001218)
        GroupControl62.Controls.Add(txtLB001217)
        GroupControl62.Controls.Add(Label729)
        GroupControl62.Controls.Add(txtLB001216)
        GroupControl62.Controls.Add(txtLB001215)
        GroupControl62.Controls.Add(txtLB001214)
        GroupControl62.Controls.Add(txtLB001213)
        GroupControl62.Controls.Add(txtLB001212)
        GroupControl62.Controls.Add(txtLB001211)
        GroupControl62.Controls.Add(txtLB001210)
        GroupControl62.Controls.Add(txtLB001209)
        GroupControl62.Controls.Add(txtLB001208)
        GroupControl62.Controls.Add(txtLB001207)
        GroupControl62.Controls.Add(txtLB001206)
        GroupControl62.Controls.Add(cmbLB001204)
        GroupControl62.Controls.Add(chkLB001203)
        GroupControl62.Controls.Add(txtLB001201)
        GroupControl62.Controls.Add(Label730)
        GroupControl62.Controls.Add(txtLB001205)
        GroupControl62.Controls.Add(Label731)
        GroupControl62.Controls.Add(chkLB001202)
        GroupControl62.Controls.Add(Label732)
        GroupControl62.Controls.Add(Label733)
        GroupControl62.Controls.Add(Label734)
        GroupControl62.Controls.Add(Label735)
        GroupControl62.Controls.Add(Label736)
        GroupControl62.Controls.Add(Label737)
        GroupControl62.Controls.Add(Label738)
        GroupControl62.Controls.Add(Label739)
        GroupControl62.Controls.Add(Label740)
        GroupControl62.Controls.Add(Label741)
        GroupControl62.Controls.Add(Label742)
        GroupControl62.Controls.Add(Label743)
        GroupControl62.Controls.Add(Label744)
        GroupControl62.Controls.Add(Label745)
        GroupControl62.Controls.Add(Label746)
        GroupControl62.GroupStyle = DevExpress.Utils.GroupStyle.Light
        GroupControl62.Location = New Point(3, 396)
        GroupControl62.Name = "GroupControl62"
        GroupControl62.Size = New Size(878, 168)
        GroupControl62.TabIndex = 3
        '
        'chkLB001221
        '
        chkLB001221.Location = New Point(580, 146)
        chkLB001221.Name = "chkLB001221"
        chkLB001221.Properties.Caption = "221 - Locatore non proprietario"
        chkLB001221.Size = New Size(240, 20)
        chkLB001221.TabIndex = 38
        '
        'txtLB001220
        '
        txtLB001220.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtLB001220.Location = New Point(414, 146)
        txtLB001220.Name = "txtLB001220"
        txtLB001220.Properties.Appearance.Options.UseTextOptions = True
        txtLB001220.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtLB001220.Properties.CharacterCasing = CharacterCasing.Upper
        txtLB001220.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtLB001220.Properties.MaskSettings.Set("mask", "n")
    End Sub

End Class
