Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports ADODB

Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        '
        'Label26
        '
        Me.Label26.Text = "6 - Lavoro dipendente"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(628, 25)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(149, 34)
        Me.Label25.TabIndex = 8
        Me.Label25.Text = "5 - Assegni periodici corrisposti dal coniuge"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(473, 25)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(149, 34)
        Me.Label24.TabIndex = 6
        Me.Label24.Text = "4 - Altri redditi assimilati"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(318, 25)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(149, 34)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "3 - Redditi di pensione"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(160, 23)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(151, 39)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "2 - Redditi di lavoro dipendente e assimilati con contratto a tempo determinato"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(5, 23)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(162, 39)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "1 - Redditi di lavoro dipendente e assimilati con contratto a tempo indeterminato"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.cmdEliminaModuloG)
        Me.GroupControl7.Controls.Add(Me.cmdNuovoModuloG)
        Me.GroupControl7.Controls.Add(Me.udNModuliG)
        Me.GroupControl7.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(321, 55)
        Me.GroupControl7.TabIndex = 0
        Me.GroupControl7.Text = "Numero Modulo"
        '
        'cmdEliminaModuloG
        '
        Me.cmdEliminaModuloG.Location = New System.Drawing.Point(197, 26)
        Me.cmdEliminaModuloG.Name = "cmdEliminaModuloG"
        Me.cmdEliminaModuloG.Size = New System.Drawing.Size(114, 21)
        Me.cmdEliminaModuloG.TabIndex = 2
        Me.cmdEliminaModuloG.Text = "Elimina modulo"
        '
        'cmdNuovoModuloG
        '
        Me.cmdNuovoModuloG.Location = New System.Drawing.Point(77, 26)
        Me.cmdNuovoModuloG.Name = "cmdNuovoModuloG"
        Me.cmdNuovoModuloG.Size = New System.Drawing.Size(114, 21)
        Me.cmdNuovoModuloG.TabIndex = 1
        Me.cmdNuovoModuloG.Text = "Aggiungi modulo"
        '
        'udNModuliG
        '
        Me.udNModuliG.Location = New System.Drawing.Point(7, 26)
        Me.udNModuliG.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.udNModuliG.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.udNModuliG.Name = "udNModuliG"
        Me.udNModuliG.Size = New System.Drawing.Size(64, 21)
        Me.udNModuliG.TabIndex = 0
        Me.udNModuliG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.udNModuliG.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupControl8
        '
        Me.GroupControl8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl8.Controls.Add(Me.txtDB001036)
        Me.GroupControl8.Controls.Add(Me.txtDB001035)
        Me.GroupControl8.Controls.Add(Me.txtDB001034)
        Me.GroupControl8.Controls.Add(Me.txtDB001033)
        Me.GroupControl8.Controls.Add(Me.txtDB001032)
        Me.GroupControl8.Controls.Add(Me.txtDB001031)
        Me.GroupControl8.Controls.Add(Me.txtDB001030)
        Me.GroupControl8.Controls.Add(Me.txtDB001029)
        Me.GroupControl8.Controls.Add(Me.txtDB001028)
        Me.GroupControl8.Controls.Add(Me.txtDB001027)
        Me.GroupControl8.Controls.Add(Me.txtDB001026)
        Me.GroupControl8.Controls.Add(Me.txtDB001025)
        Me.GroupControl8.Controls.Add(Me.txtDB001024)
        Me.GroupControl8.Controls.Add(Me.txtDB001023)
        Me.GroupControl8.Controls.Add(Me.txtDB001022)
        Me.GroupControl8.Controls.Add(Me.txtDB001021)
        Me.GroupControl8.Controls.Add(Me.Label48)
        Me.GroupControl8.Controls.Add(Me.Label47)
        Me.GroupControl8.Controls.Add(Me.Label46)
        Me.GroupControl8.Controls.Add(Me.Label319)
        Me.GroupControl8.Controls.Add(Me.Label318)
        Me.GroupControl8.Controls.Add(Me.Label317)
        Me.GroupControl8.Controls.Add(Me.Label316)
        Me.GroupControl8.Controls.Add(Me.Label42)
        Me.GroupControl8.Controls.Add(Me.Label41)
        Me.GroupControl8.Controls.Add(Me.Label40)
        Me.GroupControl8.Controls.Add(Me.Label39)
        Me.GroupControl8.Controls.Add(Me.Label38)
        Me.GroupControl8.Controls.Add(Me.Label37)
        Me.GroupControl8.Controls.Add(Me.Label36)
        Me.GroupControl8.Controls.Add(Me.Label35)
        Me.GroupControl8.Controls.Add(Me.Label34)
        Me.GroupControl8.Controls.Add(Me.Label33)
        Me.GroupControl8.Controls.Add(Me.Label32)
        Me.GroupControl8.Location = New System.Drawing.Point(3, 224)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(871, 272)
        Me.GroupControl8.TabIndex = 2
        Me.GroupControl8.Text = "RITENUTE"
        '
        'txtDB001036
        '
        Me.txtDB001036.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001036.Location = New System.Drawing.Point(506, 241)
        Me.txtDB001036.Name = "txtDB001036"
        Me.txtDB001036.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001036.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001036.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001036.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001036.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001036.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001036.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001036.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001036.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001036.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001036.Properties.MaxLength = 11
        Me.txtDB001036.Properties.NullText = "0"
        Me.txtDB001036.Properties.NullValuePrompt = "0"
        Me.txtDB001036.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001036.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001036.TabIndex = 33
        '
        'txtDB001035
        '
        Me.txtDB001035.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001035.Location = New System.Drawing.Point(315, 241)
        Me.txtDB001035.Name = "txtDB001035"
        Me.txtDB001035.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001035.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001035.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001035.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001035.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001035.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001035.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001035.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001035.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001035.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001035.Properties.MaxLength = 11
        Me.txtDB001035.Properties.NullText = "0"
        Me.txtDB001035.Properties.NullValuePrompt = "0"
        Me.txtDB001035.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001035.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001035.TabIndex = 31
        '
        'txtDB001034
        '
        Me.txtDB001034.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001034.Location = New System.Drawing.Point(157, 241)
        Me.txtDB001034.Name = "txtDB001034"
        Me.txtDB001034.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001034.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001034.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001034.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001034.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001034.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001034.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001034.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001034.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001034.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001034.Properties.MaxLength = 11
        Me.txtDB001034.Properties.NullText = "0"
        Me.txtDB001034.Properties.NullValuePrompt = "0"
        Me.txtDB001034.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001034.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001034.TabIndex = 29
        '
        'txtDB001033
        '
        Me.txtDB001033.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001033.Location = New System.Drawing.Point(8, 241)
        Me.txtDB001033.Name = "txtDB001033"
        Me.txtDB001033.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001033.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001033.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001033.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001033.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001033.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001033.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001033.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001033.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001033.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001033.Properties.MaxLength = 11
        Me.txtDB001033.Properties.NullText = "0"
        Me.txtDB001033.Properties.NullValuePrompt = "0"
        Me.txtDB001033.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001033.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001033.TabIndex = 27
        '
        'txtDB001032
        '
        Me.txtDB001032.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001032.Location = New System.Drawing.Point(315, 180)
        Me.txtDB001032.Name = "txtDB001032"
        Me.txtDB001032.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001032.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001032.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001032.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001032.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001032.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001032.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001032.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001032.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001032.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001032.Properties.MaxLength = 11
        Me.txtDB001032.Properties.NullText = "0"
        Me.txtDB001032.Properties.NullValuePrompt = "0"
        Me.txtDB001032.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001032.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001032.TabIndex = 24
        '
        'txtDB001031
        '
        Me.txtDB001031.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001031.Location = New System.Drawing.Point(157, 180)
        Me.txtDB001031.Name = "txtDB001031"
        Me.txtDB001031.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001031.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001031.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001031.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001031.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001031.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001031.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001031.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001031.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001031.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001031.Properties.MaxLength = 11
        Me.txtDB001031.Properties.NullText = "0"
        Me.txtDB001031.Properties.NullValuePrompt = "0"
        Me.txtDB001031.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001031.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001031.TabIndex = 22
        '
        'txtDB001030
        '
        Me.txtDB001030.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001030.Location = New System.Drawing.Point(8, 180)
        Me.txtDB001030.Name = "txtDB001030"
        Me.txtDB001030.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001030.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001030.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001030.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001030.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001030.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001030.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001030.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001030.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001030.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001030.Properties.MaxLength = 11
        Me.txtDB001030.Properties.NullText = "0"
        Me.txtDB001030.Properties.NullValuePrompt = "0"
        Me.txtDB001030.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001030.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001030.TabIndex = 20
        '
        'txtDB001029
        '
        Me.txtDB001029.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001029.Location = New System.Drawing.Point(631, 120)
        Me.txtDB001029.Name = "txtDB001029"
        Me.txtDB001029.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001029.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001029.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001029.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001029.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001029.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001029.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001029.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001029.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001029.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001029.Properties.MaxLength = 11
        Me.txtDB001029.Properties.NullText = "0"
        Me.txtDB001029.Properties.NullValuePrompt = "0"
        Me.txtDB001029.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001029.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001029.TabIndex = 18
        '
        'txtDB001028
        '
        Me.txtDB001028.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001028.Location = New System.Drawing.Point(476, 120)
        Me.txtDB001028.Name = "txtDB001028"
        Me.txtDB001028.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001028.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001028.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001028.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001028.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001028.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001028.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001028.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001028.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001028.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001028.Properties.MaxLength = 11
        Me.txtDB001028.Properties.NullText = "0"
        Me.txtDB001028.Properties.NullValuePrompt = "0"
        Me.txtDB001028.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001028.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001028.TabIndex = 16
        '
        'txtDB001027
        '
        Me.txtDB001027.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001027.Location = New System.Drawing.Point(315, 120)
        Me.txtDB001027.Name = "txtDB001027"
        Me.txtDB001027.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001027.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001027.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001027.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001027.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001027.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001027.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001027.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001027.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001027.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001027.Properties.MaxLength = 11
        Me.txtDB001027.Properties.NullText = "0"
        Me.txtDB001027.Properties.NullValuePrompt = "0"
        Me.txtDB001027.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001027.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001027.TabIndex = 14
        '
        'txtDB001026
        '
        Me.txtDB001026.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001026.Location = New System.Drawing.Point(157, 120)
        Me.txtDB001026.Name = "txtDB001026"
        Me.txtDB001026.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001026.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001026.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001026.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001026.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001026.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001026.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001026.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001026.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001026.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001026.Properties.MaxLength = 11
        Me.txtDB001026.Properties.NullText = "0"
        Me.txtDB001026.Properties.NullValuePrompt = "0"
        Me.txtDB001026.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001026.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001026.TabIndex = 12
        '
        'txtDB001025
        '
        Me.txtDB001025.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001025.Location = New System.Drawing.Point(8, 120)
        Me.txtDB001025.Name = "txtDB001025"
        Me.txtDB001025.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001025.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001025.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001025.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001025.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001025.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001025.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001025.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001025.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001025.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001025.Properties.MaxLength = 11
        Me.txtDB001025.Properties.NullText = "0"
        Me.txtDB001025.Properties.NullValuePrompt = "0"
        Me.txtDB001025.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001025.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001025.TabIndex = 10
        '
        'txtDB001024
        '
        Me.txtDB001024.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001024.Location = New System.Drawing.Point(476, 60)
        Me.txtDB001024.Name = "txtDB001024"
        Me.txtDB001024.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001024.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001024.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001024.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001024.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001024.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001024.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001024.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001024.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001024.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001024.Properties.MaxLength = 11
        Me.txtDB001024.Properties.NullText = "0"
        Me.txtDB001024.Properties.NullValuePrompt = "0"
        Me.txtDB001024.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001024.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001024.TabIndex = 7
        '
        'txtDB001023
        '
        Me.txtDB001023.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001023.Location = New System.Drawing.Point(315, 60)
        Me.txtDB001023.Name = "txtDB001023"
        Me.txtDB001023.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001023.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001023.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001023.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001023.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001023.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001023.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001023.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001023.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001023.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001023.Properties.MaxLength = 11
        Me.txtDB001023.Properties.NullText = "0"
        Me.txtDB001023.Properties.NullValuePrompt = "0"
        Me.txtDB001023.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001023.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001023.TabIndex = 5
        '
        'txtDB001022
        '
        Me.txtDB001022.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001022.Location = New System.Drawing.Point(157, 60)
        Me.txtDB001022.Name = "txtDB001022"
        Me.txtDB001022.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001022.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001022.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001022.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001022.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001022.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001022.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001022.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001022.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001022.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001022.Properties.MaxLength = 11
        Me.txtDB001022.Properties.NullText = "0"
        Me.txtDB001022.Properties.NullValuePrompt = "0"
        Me.txtDB001022.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001022.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001022.TabIndex = 3
        '
        'txtDB001021
        '
        Me.txtDB001021.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001021.Location = New System.Drawing.Point(5, 60)
        Me.txtDB001021.Name = "txtDB001021"
        Me.txtDB001021.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001021.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001021.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001021.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001021.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001021.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001021.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001021.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001021.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001021.Properties.MaskSettings.Set("valueType", GetType(System.Decimal))
        Me.txtDB001021.Properties.MaxLength = 11
        Me.txtDB001021.Properties.NullText = "0"
        Me.txtDB001021.Properties.NullValuePrompt = "0"
        Me.txtDB001021.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001021.Size = New System.Drawing.Size(143, 20)
        Me.txtDB001021.TabIndex = 1
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(484, 221)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(180, 17)
        Me.Label48.TabIndex = 32
        Me.Label48.Text = "36 - su trattenute 2023 in acconto"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(315, 221)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(152, 17)
        Me.Label47.TabIndex = 30
        Me.Label47.Text = "35 - su trattenute 2023 a saldo"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(315, 143)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(152, 34)
        Me.Label46.TabIndex = 23
        Me.Label46.Text = "32 - Addizionale regionale sospesa per trattenute 2023"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label319
        '
        Me.Label319.BackColor = System.Drawing.Color.Transparent
        Me.Label319.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label319.Location = New System.Drawing.Point(628, 101)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(152, 16)
        Me.Label319.TabIndex = 17
        Me.Label319.Text = "29 - Acconto 2024"
        Me.Label319.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label318
        '
        Me.Label318.BackColor = System.Drawing.Color.Transparent
        Me.Label318.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label318.Location = New System.Drawing.Point(473, 101)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(152, 16)
        Me.Label318.TabIndex = 15
        Me.Label318.Text = "28 - Rapporti cessati 2023"
        Me.Label318.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label317
        '
        Me.Label317.BackColor = System.Drawing.Color.Transparent
        Me.Label317.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label317.Location = New System.Drawing.Point(470, 23)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(152, 34)
        Me.Label317.TabIndex = 6
        Me.Label317.Text = "24 - Addizionale regionale 2023 rapporti cessati"
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label316
        '
        Me.Label316.BackColor = System.Drawing.Color.Transparent
        Me.Label316.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label316.Location = New System.Drawing.Point(315, 23)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(146, 34)
        Me.Label316.TabIndex = 4
        Me.Label316.Text = "23 - Addizionale regionale 2022 trattenuta nel 2023"
        Me.Label316.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(5, 206)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(828, 15)
        Me.Label42.TabIndex = 25
        Me.Label42.Text = resources.GetString("Label42.Text")
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(11, 83)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(816, 18)
        Me.Label41.TabIndex = 8
        Me.Label41.Text = resources.GetString("Label41.Text")
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(160, 221)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(152, 17)
        Me.Label40.TabIndex = 28
        Me.Label40.Text = "34 - Saldo 2023"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(5, 221)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(152, 17)
        Me.Label39.TabIndex = 26
        Me.Label39.Text = "33 - Acconto 2023"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(160, 143)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(152, 34)
        Me.Label38.TabIndex = 21
        Me.Label38.Text = "31 - Addizionale regionale all’Irpef sospesa"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(5, 143)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(152, 34)
        Me.Label37.TabIndex = 19
        Me.Label37.Text = "30 - Ritenute Irpef sospese"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(318, 101)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(152, 16)
        Me.Label36.TabIndex = 13
        Me.Label36.Text = "27 - Saldo 2023"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(163, 101)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(152, 16)
        Me.Label35.TabIndex = 11
        Me.Label35.Text = "26 - Acconto 2023"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(8, 101)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(152, 16)
        Me.Label34.TabIndex = 9
        Me.Label34.Text = "25 - Saldo 2022"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(154, 23)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(143, 34)
        Me.Label33.TabIndex = 2
        Me.Label33.Text = "22 - Addizionale regionale all’Irpef"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(5, 23)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(143, 34)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "21 - Ritenute Irpef"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG2
        '
        Me.UiTabPageG2.Controls.Add(Me.GroupControl12)
        Me.UiTabPageG2.Name = "UiTabPageG2"
        Me.UiTabPageG2.Size = New System.Drawing.Size(884, 521)
        Me.UiTabPageG2.Text = "FISCALI pag.2"
        '
        'GroupControl12
        '
        Me.GroupControl12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl12.Controls.Add(Me.txtDB001153)
        Me.GroupControl12.Controls.Add(Me.txtDB001152)
        Me.GroupControl12.Controls.Add(Me.txtDB001151)
        Me.GroupControl12.Controls.Add(Me.txtDB001143)
        Me.GroupControl12.Controls.Add(Me.txtDB001142)
        Me.GroupControl12.Controls.Add(Me.txtDB001141)
        Me.GroupControl12.Controls.Add(Me.txtDB001133)
        Me.GroupControl12.Controls.Add(Me.txtDB001132)
        Me.GroupControl12.Controls.Add(Me.txtDB001131)
        Me.GroupControl12.Controls.Add(Me.txtDB001127)
        Me.GroupControl12.Controls.Add(Me.chkDB001128)
        Me.GroupControl12.Controls.Add(Me.txtDB001126)
        Me.GroupControl12.Controls.Add(Me.txtDB001125)
        Me.GroupControl12.Controls.Add(Me.txtDB001124)
        Me.GroupControl12.Controls.Add(Me.txtDB001122)
        Me.GroupControl12.Controls.Add(Me.txtDB001121)
        Me.GroupControl12.Controls.Add(Me.txtDB001112)
        Me.GroupControl12.Controls.Add(Me.txtDB001111)
        Me.GroupControl12.Controls.Add(Me.txtDB001102)
    End Sub

End Class
