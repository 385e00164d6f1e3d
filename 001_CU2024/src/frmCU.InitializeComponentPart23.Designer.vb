Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart23()
        txtDB001742.TabIndex = 3
        'cmbDB001741
        '
        cmbDB001741.Location = New System.Drawing.Point(13, 39)
        cmbDB001741.Name = "cmbDB001741"
        cmbDB001741.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbDB001741.Size = New System.Drawing.Size(53, 20)
        cmbDB001741.TabIndex = 1
        '
        'Label768
        '
        Label768.AutoSize = True
        Label768.Location = New System.Drawing.Point(434, 23)
        Label768.Name = "Label768"
        Label768.Size = New System.Drawing.Size(67, 13)
        Label768.TabIndex = 8
        Label768.Text = "745 - Codice"
        '
        'Label769
        '
        Label769.AutoSize = True
        Label769.Location = New System.Drawing.Point(532, 23)
        Label769.Name = "Label769"
        Label769.Size = New System.Drawing.Size(73, 13)
        Label769.TabIndex = 10
        Label769.Text = "746 - Importo"
        '
        'Label766
        '
        Label766.AutoSize = True
        Label766.Location = New System.Drawing.Point(222, 23)
        Label766.Name = "Label766"
        Label766.Size = New System.Drawing.Size(67, 13)
        Label766.TabIndex = 4
        Label766.Text = "743 - Codice"
        '
        'Label767
        '
        Label767.AutoSize = True
        Label767.Location = New System.Drawing.Point(320, 23)
        Label767.Name = "Label767"
        Label767.Size = New System.Drawing.Size(73, 13)
        Label767.TabIndex = 6
        Label767.Text = "744 - Importo"
        '
        'Label764
        '
        Label764.AutoSize = True
        Label764.Location = New System.Drawing.Point(10, 23)
        Label764.Name = "Label764"
        Label764.Size = New System.Drawing.Size(67, 13)
        Label764.TabIndex = 0
        Label764.Text = "741 - Codice"
        '
        'Label765
        '
        Label765.AutoSize = True
        Label765.Location = New System.Drawing.Point(108, 23)
        Label765.Name = "Label765"
        Label765.Size = New System.Drawing.Size(73, 13)
        Label765.TabIndex = 2
        Label765.Text = "742 - Importo"
        '
        'GroupControl35
        '
        GroupControl35.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupControl35.Controls.Add(txtDB001775)
        GroupControl35.Controls.Add(txtDB001774)
        GroupControl35.Controls.Add(txtDB001773)
        GroupControl35.Controls.Add(txtDB001772)
        GroupControl35.Controls.Add(txtDB001771)
        GroupControl35.Controls.Add(Label791)
        GroupControl35.Controls.Add(Label792)
        GroupControl35.Controls.Add(Label794)
        GroupControl35.Controls.Add(Label795)
        GroupControl35.Controls.Add(Label796)
        GroupControl35.Location = New System.Drawing.Point(3, 180)
        GroupControl35.Name = "GroupControl35"
        GroupControl35.Size = New System.Drawing.Size(879, 103)
        GroupControl35.TabIndex = 2
        GroupControl35.Text = "REDDITI DEI PUNTI DA 1 A 5 AL NETTO DEI COMPENSI DI CAMPIONE D'ITALIA"
        '
        'txtDB001775
        '
        txtDB001775.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDB001775.Location = New System.Drawing.Point(559, 69)
        txtDB001775.Name = "txtDB001775"
        txtDB001775.Properties.Appearance.Options.UseTextOptions = True
        txtDB001775.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001775.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001775.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001775.Properties.MaskSettings.Set("mask", "n")
        txtDB001775.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001775.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001775.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001775.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001775.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001775.Properties.MaxLength = 11
        txtDB001775.Properties.NullText = "0"
        txtDB001775.Properties.NullValuePrompt = "0"
        txtDB001775.Properties.UseMaskAsDisplayFormat = True
        txtDB001775.Size = New System.Drawing.Size(100, 20)
        txtDB001775.TabIndex = 9
        '
        'txtDB001774
        '
        txtDB001774.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDB001774.Location = New System.Drawing.Point(453, 69)
        txtDB001774.Name = "txtDB001774"
        txtDB001774.Properties.Appearance.Options.UseTextOptions = True
        txtDB001774.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001774.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001774.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001774.Properties.MaskSettings.Set("mask", "n")
        txtDB001774.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001774.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001774.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001774.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001774.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001774.Properties.MaxLength = 11
        txtDB001774.Properties.NullText = "0"
        txtDB001774.Properties.NullValuePrompt = "0"
        txtDB001774.Properties.UseMaskAsDisplayFormat = True
        txtDB001774.Size = New System.Drawing.Size(100, 20)
        txtDB001774.TabIndex = 7
        '
        'txtDB001773
        '
        txtDB001773.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDB001773.Location = New System.Drawing.Point(335, 69)
        txtDB001773.Name = "txtDB001773"
        txtDB001773.Properties.Appearance.Options.UseTextOptions = True
        txtDB001773.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001773.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001773.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001773.Properties.MaskSettings.Set("mask", "n")
        txtDB001773.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001773.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001773.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001773.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001773.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001773.Properties.MaxLength = 11
        txtDB001773.Properties.NullText = "0"
        txtDB001773.Properties.NullValuePrompt = "0"
        txtDB001773.Properties.UseMaskAsDisplayFormat = True
        txtDB001773.Size = New System.Drawing.Size(100, 20)
        txtDB001773.TabIndex = 5
        '
        'txtDB001772
        '
        txtDB001772.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDB001772.Location = New System.Drawing.Point(206, 69)
        txtDB001772.Name = "txtDB001772"
        txtDB001772.Properties.Appearance.Options.UseTextOptions = True
        txtDB001772.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001772.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001772.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001772.Properties.MaskSettings.Set("mask", "n")
        txtDB001772.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001772.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001772.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001772.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001772.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001772.Properties.MaxLength = 11
        txtDB001772.Properties.NullText = "0"
        txtDB001772.Properties.NullValuePrompt = "0"
        txtDB001772.Properties.UseMaskAsDisplayFormat = True
        txtDB001772.Size = New System.Drawing.Size(100, 20)
        txtDB001772.TabIndex = 3
        '
        'txtDB001771
        '
        txtDB001771.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDB001771.Location = New System.Drawing.Point(33, 69)
        txtDB001771.Name = "txtDB001771"
        txtDB001771.Properties.Appearance.Options.UseTextOptions = True
        txtDB001771.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001771.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001771.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001771.Properties.MaskSettings.Set("mask", "n")
        txtDB001771.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001771.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001771.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001771.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001771.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001771.Properties.MaxLength = 11
        txtDB001771.Properties.NullText = "0"
        txtDB001771.Properties.NullValuePrompt = "0"
        txtDB001771.Properties.UseMaskAsDisplayFormat = True
        txtDB001771.Size = New System.Drawing.Size(100, 20)
        txtDB001771.TabIndex = 1
        '
        'Label791
        '
        Label791.BackColor = System.Drawing.Color.Transparent
        Label791.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label791.Location = New System.Drawing.Point(561, 23)
        Label791.Name = "Label791"
        Label791.Size = New System.Drawing.Size(100, 43)
        Label791.TabIndex = 8
        Label791.Text = "775 - Assegni periodici corrisposti dal coniuge"
        Label791.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label792
        '
        Label792.BackColor = System.Drawing.Color.Transparent
        Label792.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label792.Location = New System.Drawing.Point(455, 23)
        Label792.Name = "Label792"
        Label792.Size = New System.Drawing.Size(100, 43)
        Label792.TabIndex = 6
        Label792.Text = "774 - Altri redditi assimilati"
        Label792.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label794
        '
        Label794.BackColor = System.Drawing.Color.Transparent
        Label794.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label794.Location = New System.Drawing.Point(347, 23)
        Label794.Name = "Label794"
        Label794.Size = New System.Drawing.Size(100, 43)
        Label794.TabIndex = 4
        Label794.Text = "773 - Redditi di Pensione"
        Label794.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label795
        '
        Label795.BackColor = System.Drawing.Color.Transparent
        Label795.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label795.Location = New System.Drawing.Point(176, 23)
        Label795.Name = "Label795"
        Label795.Size = New System.Drawing.Size(165, 43)
        Label795.TabIndex = 2
        Label795.Text = "772 - Redditi di lavoro dipendente e assimilati con contratto a tempo determinato"
        Label795.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label796
        '
        Label796.BackColor = System.Drawing.Color.Transparent
        Label796.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label796.Location = New System.Drawing.Point(5, 23)
        Label796.Name = "Label796"
        Label796.Size = New System.Drawing.Size(165, 43)
        Label796.TabIndex = 0
        Label796.Text = "771 - Redditi di lavoro dipendente e assimilati con contratto a tempo indeterminato"
        Label796.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl26
        '
        GroupControl26.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupControl26.Controls.Add(txtDB001766)
        GroupControl26.Controls.Add(txtDB001765)
        GroupControl26.Controls.Add(txtDB001764)
        GroupControl26.Controls.Add(txtDB001763)
        GroupControl26.Controls.Add(txtDB001762)
        GroupControl26.Controls.Add(txtDB001761)
        GroupControl26.Controls.Add(Label790)
        GroupControl26.Controls.Add(Label789)
        GroupControl26.Controls.Add(Label788)
        GroupControl26.Controls.Add(Label787)
        GroupControl26.Controls.Add(Label785)
        GroupControl26.Controls.Add(Label786)
        GroupControl26.Location = New System.Drawing.Point(3, 75)
        GroupControl26.Name = "GroupControl26"
        GroupControl26.Size = New System.Drawing.Size(879, 99)
        GroupControl26.TabIndex = 1
        GroupControl26.Text = "COMPENSO LORDO CAMPIONE D'ITALIA"
        '
        'txtDB001766
        '
        txtDB001766.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDB001766.Location = New System.Drawing.Point(668, 69)
        txtDB001766.Name = "txtDB001766"
        txtDB001766.Properties.Appearance.Options.UseTextOptions = True
        txtDB001766.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001766.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001766.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001766.Properties.MaskSettings.Set("mask", "n")
        txtDB001766.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001766.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001766.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001766.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001766.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001766.Properties.MaxLength = 11
        txtDB001766.Properties.NullText = "0"
        txtDB001766.Properties.NullValuePrompt = "0"
        txtDB001766.Properties.UseMaskAsDisplayFormat = True
        txtDB001766.Size = New System.Drawing.Size(100, 20)
        txtDB001766.TabIndex = 11
        '
        'txtDB001765
        '
        txtDB001765.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDB001765.Location = New System.Drawing.Point(562, 69)
        txtDB001765.Name = "txtDB001765"
        txtDB001765.Properties.Appearance.Options.UseTextOptions = True
        txtDB001765.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001765.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001765.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001765.Properties.MaskSettings.Set("mask", "n")
        txtDB001765.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001765.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001765.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001765.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001765.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001765.Properties.MaxLength = 11
        txtDB001765.Properties.NullText = "0"
        txtDB001765.Properties.NullValuePrompt = "0"
        txtDB001765.Properties.UseMaskAsDisplayFormat = True
        txtDB001765.Size = New System.Drawing.Size(100, 20)
        txtDB001765.TabIndex = 9
        '
        'txtDB001764
        '
        txtDB001764.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDB001764.Location = New System.Drawing.Point(453, 69)
        txtDB001764.Name = "txtDB001764"
        txtDB001764.Properties.Appearance.Options.UseTextOptions = True
        txtDB001764.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001764.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001764.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001764.Properties.MaskSettings.Set("mask", "n")
        txtDB001764.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001764.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001764.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001764.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001764.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001764.Properties.MaxLength = 11
        txtDB001764.Properties.NullText = "0"
        txtDB001764.Properties.NullValuePrompt = "0"
        txtDB001764.Properties.UseMaskAsDisplayFormat = True
        txtDB001764.Size = New System.Drawing.Size(100, 20)
        txtDB001764.TabIndex = 7
        '
        'txtDB001763
        '
        txtDB001763.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDB001763.Location = New System.Drawing.Point(335, 69)
        txtDB001763.Name = "txtDB001763"
        txtDB001763.Properties.Appearance.Options.UseTextOptions = True
        txtDB001763.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001763.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001763.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001763.Properties.MaskSettings.Set("mask", "n")
        txtDB001763.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001763.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001763.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001763.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001763.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001763.Properties.MaxLength = 11
        txtDB001763.Properties.NullText = "0"
        txtDB001763.Properties.NullValuePrompt = "0"
        txtDB001763.Properties.UseMaskAsDisplayFormat = True
        txtDB001763.Size = New System.Drawing.Size(100, 20)
        txtDB001763.TabIndex = 5
        '
        'txtDB001762
        '
        txtDB001762.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDB001762.Location = New System.Drawing.Point(206, 69)
        txtDB001762.Name = "txtDB001762"
        txtDB001762.Properties.Appearance.Options.UseTextOptions = True
        txtDB001762.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001762.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001762.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001762.Properties.MaskSettings.Set("mask", "n")
        txtDB001762.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001762.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001762.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001762.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001762.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001762.Properties.MaxLength = 11
        txtDB001762.Properties.NullText = "0"
        txtDB001762.Properties.NullValuePrompt = "0"
        txtDB001762.Properties.UseMaskAsDisplayFormat = True
        txtDB001762.Size = New System.Drawing.Size(100, 20)
        txtDB001762.TabIndex = 3
        '
        'txtDB001761
        '
        txtDB001761.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDB001761.Location = New System.Drawing.Point(33, 69)
        txtDB001761.Name = "txtDB001761"
        txtDB001761.Properties.Appearance.Options.UseTextOptions = True
        txtDB001761.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001761.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001761.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001761.Properties.MaskSettings.Set("mask", "n")
        txtDB001761.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001761.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001761.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001761.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001761.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001761.Properties.MaxLength = 11
        txtDB001761.Properties.NullText = "0"
        txtDB001761.Properties.NullValuePrompt = "0"
        txtDB001761.Properties.UseMaskAsDisplayFormat = True
        txtDB001761.Size = New System.Drawing.Size(100, 20)
        txtDB001761.TabIndex = 1
        '
        'Label790
        '
        Label790.BackColor = System.Drawing.Color.Transparent
        Label790.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label790.Location = New System.Drawing.Point(665, 23)
        Label790.Name = "Label790"
        Label790.Size = New System.Drawing.Size(100, 43)
        Label790.TabIndex = 10
        Label790.Text = "766 - Assegni periodici corrisposti dal coniuge"
        Label790.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label789
        '
        Label789.BackColor = System.Drawing.Color.Transparent
        Label789.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label789.Location = New System.Drawing.Point(559, 23)
        Label789.Name = "Label789"
        Label789.Size = New System.Drawing.Size(100, 43)
        Label789.TabIndex = 8
        Label789.Text = "765 - Altri redditi assimilati"
        Label789.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label788
        '
        Label788.BackColor = System.Drawing.Color.Transparent
        Label788.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label788.Location = New System.Drawing.Point(453, 23)
        Label788.Name = "Label788"
        Label788.Size = New System.Drawing.Size(100, 43)
        Label788.TabIndex = 6
        Label788.Text = "764 - Pensione orfani"
        Label788.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label787
        '
        Label787.BackColor = System.Drawing.Color.Transparent
        Label787.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label787.Location = New System.Drawing.Point(347, 23)
        Label787.Name = "Label787"
        Label787.Size = New System.Drawing.Size(100, 43)
        Label787.TabIndex = 4
        Label787.Text = "763 - Redditi di Pensione"
        Label787.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label785
        '
        Label785.BackColor = System.Drawing.Color.Transparent
        Label785.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label785.Location = New System.Drawing.Point(176, 23)
        Label785.Name = "Label785"
        Label785.Size = New System.Drawing.Size(165, 43)
        Label785.TabIndex = 2
        Label785.Text = "762 - Redditi di lavoro dipendente e assimilati con contratto a tempo determinato"
        Label785.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label786
        '
        Label786.BackColor = System.Drawing.Color.Transparent
        Label786.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label786.Location = New System.Drawing.Point(5, 23)
        Label786.Name = "Label786"
        Label786.Size = New System.Drawing.Size(165, 43)
        Label786.TabIndex = 0
        Label786.Text = "761 - Redditi di lavoro dipendente e assimilati con contratto a tempo indeterminato"
        Label786.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG12
        '
        UiTabPageG12.Controls.Add(GroupControl37)
        UiTabPageG12.Controls.Add(GroupControl36)
        UiTabPageG12.Controls.Add(GroupControl27)
        UiTabPageG12.Name = "UiTabPageG12"
        UiTabPageG12.Size = New System.Drawing.Size(884, 521)
        UiTabPageG12.Text = "PREVIDENZIALI ED ASSISTENZIALI pag.12"
        '
        'GroupControl37
        '
        GroupControl37.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupControl37.Controls.Add(txtDC001042)
        GroupControl37.Controls.Add(txtDC001041)
        GroupControl37.Controls.Add(txtDC001043)
        GroupControl37.Controls.Add(txtDC001039)
        GroupControl37.Controls.Add(chkDC001044_12)
        GroupControl37.Controls.Add(chkDC001044_11)
        GroupControl37.Controls.Add(chkDC001044_10)
        GroupControl37.Controls.Add(chkDC001044_9)
        GroupControl37.Controls.Add(chkDC001044_8)
        GroupControl37.Controls.Add(chkDC001044_7)
        GroupControl37.Controls.Add(chkDC001044_6)
        GroupControl37.Controls.Add(chkDC001044_5)
        GroupControl37.Controls.Add(chkDC001044_4)
        GroupControl37.Controls.Add(chkDC001044_3)
        GroupControl37.Controls.Add(chkDC001044_2)
        GroupControl37.Controls.Add(chkDC001044_1)
        GroupControl37.Controls.Add(chkDC001040_12)
        GroupControl37.Controls.Add(chkDC001040_11)
        GroupControl37.Controls.Add(chkDC001040_10)
        GroupControl37.Controls.Add(chkDC001040_9)
        GroupControl37.Controls.Add(chkDC001040_8)
        GroupControl37.Controls.Add(chkDC001040_7)
        GroupControl37.Controls.Add(chkDC001040_6)
        GroupControl37.Controls.Add(chkDC001040_5)
        GroupControl37.Controls.Add(chkDC001040_4)
        GroupControl37.Controls.Add(chkDC001040_3)
        GroupControl37.Controls.Add(chkDC001040_2)
        GroupControl37.Controls.Add(chkDC001040_1)
        GroupControl37.Controls.Add(chkDC001038_12)
        GroupControl37.Controls.Add(chkDC001038_11)
        GroupControl37.Controls.Add(chkDC001038_10)
        GroupControl37.Controls.Add(chkDC001038_9)
        GroupControl37.Controls.Add(chkDC001038_8)
        GroupControl37.Controls.Add(chkDC001038_7)
        GroupControl37.Controls.Add(chkDC001038_6)
        GroupControl37.Controls.Add(chkDC001038_5)
        GroupControl37.Controls.Add(chkDC001038_4)
        GroupControl37.Controls.Add(chkDC001038_3)
        GroupControl37.Controls.Add(chkDC001038_2)
        GroupControl37.Controls.Add(chkDC001038_1)
        GroupControl37.Controls.Add(chkDC001037)
        GroupControl37.Controls.Add(Label244)
        GroupControl37.Controls.Add(Label245)
        GroupControl37.Controls.Add(txtDC001036)
        GroupControl37.Controls.Add(txtDC001035)
        GroupControl37.Controls.Add(txtDC001034)
        GroupControl37.Controls.Add(txtDC001033)
        GroupControl37.Controls.Add(txtDC001032)
        GroupControl37.Controls.Add(txtDC001031)
        GroupControl37.Controls.Add(txtDC001030)
        GroupControl37.Controls.Add(txtDC001029)
        GroupControl37.Controls.Add(txtDC001028)
        GroupControl37.Controls.Add(txtDC001027)
        GroupControl37.Controls.Add(txtDC001026)
        GroupControl37.Controls.Add(txtDC001025)
        GroupControl37.Controls.Add(txtDC001024)
        GroupControl37.Controls.Add(txtDC001023)
        GroupControl37.Controls.Add(txtDC001022)
        GroupControl37.Controls.Add(txtDC001021)
        GroupControl37.Controls.Add(txtDC001020)
        GroupControl37.Controls.Add(txtDC001019)
        GroupControl37.Controls.Add(txtDC001018)
        GroupControl37.Controls.Add(txtDC001017)
        GroupControl37.Controls.Add(txtDC001016)
        GroupControl37.Controls.Add(txtDC001015)
        GroupControl37.Controls.Add(txtDC001014)
        GroupControl37.Controls.Add(txtDC001B13)
        GroupControl37.Controls.Add(txtDC001A13)
        GroupControl37.Controls.Add(txtDC001012)
        GroupControl37.Controls.Add(txtDC001011)
        GroupControl37.Controls.Add(txtDC001010)
        GroupControl37.Controls.Add(txtDC001009)
        GroupControl37.Controls.Add(Label829)
        GroupControl37.Controls.Add(Label828)
        GroupControl37.Controls.Add(Label698)
        GroupControl37.Controls.Add(Label699)
        GroupControl37.Controls.Add(Label673)
        GroupControl37.Controls.Add(Label671)
        GroupControl37.Controls.Add(Label670)
        GroupControl37.Controls.Add(Label669)
        GroupControl37.Controls.Add(Label668)
        GroupControl37.Controls.Add(Label667)
        GroupControl37.Controls.Add(Label253)
        GroupControl37.Controls.Add(Label666)
        GroupControl37.Controls.Add(Label254)
        GroupControl37.Controls.Add(Label665)
        GroupControl37.Controls.Add(Label255)
        GroupControl37.Controls.Add(Label664)
        GroupControl37.Controls.Add(Label256)
        GroupControl37.Controls.Add(Label663)
        GroupControl37.Controls.Add(Label257)
        GroupControl37.Controls.Add(Label252)
        GroupControl37.Controls.Add(Label251)
        GroupControl37.Controls.Add(Label250)
        GroupControl37.Controls.Add(Label249)
        GroupControl37.Controls.Add(Label248)
        GroupControl37.Controls.Add(Label247)
        GroupControl37.Controls.Add(Label240)
        GroupControl37.Controls.Add(Label241)
        GroupControl37.Controls.Add(Label242)
        GroupControl37.Controls.Add(Label243)
        GroupControl37.Controls.Add(Label672)
        GroupControl37.Controls.Add(Label246)
        GroupControl37.Location = New System.Drawing.Point(3, 146)
        GroupControl37.Name = "GroupControl37"
        GroupControl37.Size = New System.Drawing.Size(878, 372)
        GroupControl37.TabIndex = 14
        GroupControl37.Text = "INPS - SEZIONE 2 INPS LAVORATORI SUBORDINATI GESTIONE DIPENDENTI PUBBLICI"
        '
        'txtDC001042
        '
        txtDC001042.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDC001042.Location = New System.Drawing.Point(28, 352)
        txtDC001042.Name = "txtDC001042"
        txtDC001042.Properties.Appearance.Options.UseTextOptions = True
        txtDC001042.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001042.Properties.CharacterCasing = CharacterCasing.Upper
        txtDC001042.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDC001042.Properties.MaskSettings.Set("mask", "n")
        txtDC001042.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDC001042.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDC001042.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDC001042.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDC001042.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDC001042.Properties.MaxLength = 11
        txtDC001042.Properties.NullText = "0"
        txtDC001042.Properties.NullValuePrompt = "0"
        txtDC001042.Properties.UseMaskAsDisplayFormat = True
        txtDC001042.Size = New System.Drawing.Size(100, 20)
        txtDC001042.TabIndex = 193
        '
        'txtDC001041
        '
        txtDC001041.Location = New System.Drawing.Point(501, 310)
        txtDC001041.Name = "txtDC001041"
        txtDC001041.Properties.CharacterCasing = CharacterCasing.Upper
        txtDC001041.Properties.MaxLength = 16
        txtDC001041.Size = New System.Drawing.Size(160, 20)
        txtDC001041.TabIndex = 192
        '
        'txtDC001043
        '
        txtDC001043.Location = New System.Drawing.Point(159, 352)
        txtDC001043.Name = "txtDC001043"
        txtDC001043.Properties.CharacterCasing = CharacterCasing.Upper
        txtDC001043.Properties.MaxLength = 16
        txtDC001043.Size = New System.Drawing.Size(160, 20)
        txtDC001043.TabIndex = 191
        '
        'txtDC001039
        '
        txtDC001039.Location = New System.Drawing.Point(562, 268)
        txtDC001039.Name = "txtDC001039"
        txtDC001039.Properties.CharacterCasing = CharacterCasing.Upper
        txtDC001039.Properties.MaxLength = 16
        txtDC001039.Size = New System.Drawing.Size(160, 20)
        txtDC001039.TabIndex = 190
        '
        'chkDC001044_12
        '
        chkDC001044_12.Location = New System.Drawing.Point(757, 352)
        chkDC001044_12.Name = "chkDC001044_12"
        chkDC001044_12.Properties.Caption = "D"
        chkDC001044_12.Size = New System.Drawing.Size(34, 20)
        chkDC001044_12.TabIndex = 189
        '
        'chkDC001044_11
        '
        chkDC001044_11.Location = New System.Drawing.Point(717, 352)
        chkDC001044_11.Name = "chkDC001044_11"
        chkDC001044_11.Properties.Caption = "N"
        chkDC001044_11.Size = New System.Drawing.Size(34, 20)
        chkDC001044_11.TabIndex = 188
        '
        'chkDC001044_10
        '
        chkDC001044_10.Location = New System.Drawing.Point(677, 352)
        chkDC001044_10.Name = "chkDC001044_10"
        chkDC001044_10.Properties.Caption = "O"
        chkDC001044_10.Size = New System.Drawing.Size(34, 20)
        chkDC001044_10.TabIndex = 187
        '
        'chkDC001044_9
        '
        chkDC001044_9.Location = New System.Drawing.Point(637, 352)
        chkDC001044_9.Name = "chkDC001044_9"
        chkDC001044_9.Properties.Caption = "S"
        chkDC001044_9.Size = New System.Drawing.Size(34, 20)
        chkDC001044_9.TabIndex = 186
        '
        'chkDC001044_8
        '
        chkDC001044_8.Location = New System.Drawing.Point(597, 352)
        chkDC001044_8.Name = "chkDC001044_8"
        chkDC001044_8.Properties.Caption = "A"
        chkDC001044_8.Size = New System.Drawing.Size(34, 20)
        chkDC001044_8.TabIndex = 185
        '
        'chkDC001044_7
        '
        chkDC001044_7.Location = New System.Drawing.Point(557, 352)
        chkDC001044_7.Name = "chkDC001044_7"
        chkDC001044_7.Properties.Caption = "L"
        chkDC001044_7.Size = New System.Drawing.Size(34, 20)
        chkDC001044_7.TabIndex = 184
        '
        'chkDC001044_6
        '
        chkDC001044_6.Location = New System.Drawing.Point(517, 352)
        chkDC001044_6.Name = "chkDC001044_6"
        chkDC001044_6.Properties.Caption = "G"
        chkDC001044_6.Size = New System.Drawing.Size(34, 20)
        chkDC001044_6.TabIndex = 183
        '
        'chkDC001044_5
        '
        chkDC001044_5.Location = New System.Drawing.Point(477, 352)
        chkDC001044_5.Name = "chkDC001044_5"
        chkDC001044_5.Properties.Caption = "M"
        chkDC001044_5.Size = New System.Drawing.Size(34, 20)
        chkDC001044_5.TabIndex = 182
        '
        'chkDC001044_4
        '
        chkDC001044_4.Location = New System.Drawing.Point(437, 352)
        chkDC001044_4.Name = "chkDC001044_4"
        chkDC001044_4.Properties.Caption = "A"
        chkDC001044_4.Size = New System.Drawing.Size(34, 20)
        chkDC001044_4.TabIndex = 181
        '
        'chkDC001044_3
        '
        chkDC001044_3.Location = New System.Drawing.Point(397, 352)
        chkDC001044_3.Name = "chkDC001044_3"
        chkDC001044_3.Properties.Caption = "M"
        chkDC001044_3.Size = New System.Drawing.Size(34, 20)
        chkDC001044_3.TabIndex = 180
        '
        'chkDC001044_2
        '
        chkDC001044_2.Location = New System.Drawing.Point(365, 352)
        chkDC001044_2.Name = "chkDC001044_2"
        chkDC001044_2.Properties.Caption = "F"
        chkDC001044_2.Size = New System.Drawing.Size(34, 20)
        chkDC001044_2.TabIndex = 179
        '
        'chkDC001044_1
        '
        chkDC001044_1.Location = New System.Drawing.Point(325, 352)
        chkDC001044_1.Name = "chkDC001044_1"
        chkDC001044_1.Properties.Caption = "G"
    End Sub

End Class
