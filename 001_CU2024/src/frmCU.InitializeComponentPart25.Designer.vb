Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart25()
        Me.txtDC001015.Size = New System.Drawing.Size(24, 20)
        Me.txtDC001015.TabIndex = 129
        Me.txtDC001014.EditValue = "0"
        Me.txtDC001014.Location = New System.Drawing.Point(621, 50)
        Me.txtDC001014.Name = "txtDC001014"
        CType(Me.txtDC001014.Properties.Appearance, DevExpress.Utils.AppearanceObject).Options.UseTextOptions = True
        CType(Me.txtDC001014.Properties.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDC001014.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001014.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "d")
        CType(Me.txtDC001014.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001014.Properties.MaxLength = 10
        Me.txtDC001014.Properties.NullText = "0"
        Me.txtDC001014.Properties.NullValuePrompt = "0"
        Me.txtDC001014.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001014.Size = New System.Drawing.Size(24, 20)
        Me.txtDC001014.TabIndex = 128
        Me.txtDC001B13.EditValue = "0"
        Me.txtDC001B13.Location = New System.Drawing.Point(590, 50)
        Me.txtDC001B13.Name = "txtDC001B13"
        CType(Me.txtDC001B13.Properties.Appearance, DevExpress.Utils.AppearanceObject).Options.UseTextOptions = True
        CType(Me.txtDC001B13.Properties.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDC001B13.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001B13.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "d")
        CType(Me.txtDC001B13.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001B13.Properties.MaxLength = 10
        Me.txtDC001B13.Properties.NullText = "0"
        Me.txtDC001B13.Properties.NullValuePrompt = "0"
        Me.txtDC001B13.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001B13.Size = New System.Drawing.Size(24, 20)
        Me.txtDC001B13.TabIndex = 127
        Me.txtDC001A13.EditValue = "0"
        Me.txtDC001A13.Location = New System.Drawing.Point(567, 50)
        Me.txtDC001A13.Name = "txtDC001A13"
        CType(Me.txtDC001A13.Properties.Appearance, DevExpress.Utils.AppearanceObject).Options.UseTextOptions = True
        CType(Me.txtDC001A13.Properties.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDC001A13.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001A13.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "d")
        CType(Me.txtDC001A13.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001A13.Properties.MaxLength = 10
        Me.txtDC001A13.Properties.NullText = "0"
        Me.txtDC001A13.Properties.NullValuePrompt = "0"
        Me.txtDC001A13.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001A13.Size = New System.Drawing.Size(24, 20)
        Me.txtDC001A13.TabIndex = 126
        Me.txtDC001012.EditValue = "0"
        Me.txtDC001012.Location = New System.Drawing.Point(527, 50)
        Me.txtDC001012.Name = "txtDC001012"
        CType(Me.txtDC001012.Properties.Appearance, DevExpress.Utils.AppearanceObject).Options.UseTextOptions = True
        CType(Me.txtDC001012.Properties.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDC001012.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001012.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "d")
        CType(Me.txtDC001012.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001012.Properties.MaxLength = 10
        Me.txtDC001012.Properties.NullText = "0"
        Me.txtDC001012.Properties.NullValuePrompt = "0"
        Me.txtDC001012.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001012.Size = New System.Drawing.Size(24, 20)
        Me.txtDC001012.TabIndex = 125
        Me.txtDC001011.Location = New System.Drawing.Point(343, 50)
        Me.txtDC001011.Name = "txtDC001011"
        Me.txtDC001011.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001011.Properties.MaxLength = 16
        Me.txtDC001011.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001011.TabIndex = 124
        Me.txtDC001010.Location = New System.Drawing.Point(175, 50)
        Me.txtDC001010.Name = "txtDC001010"
        Me.txtDC001010.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001010.Properties.MaxLength = 16
        Me.txtDC001010.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001010.TabIndex = 123
        Me.txtDC001009.Location = New System.Drawing.Point(5, 50)
        Me.txtDC001009.Name = "txtDC001009"
        Me.txtDC001009.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001009.Properties.MaxLength = 16
        Me.txtDC001009.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001009.TabIndex = 122
        Me.Label829.BackColor = System.Drawing.Color.Transparent
        Me.Label829.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label829.Location = New System.Drawing.Point(594, 194)
        Me.Label829.Name = "Label829"
        Me.Label829.Size = New System.Drawing.Size(260, 14)
        Me.Label829.TabIndex = 114
        Me.Label829.Text = "36 -Contributi ENAM tratt. a car. del lav."
        Me.Label829.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label828.BackColor = System.Drawing.Color.Transparent
        Me.Label828.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label828.Location = New System.Drawing.Point(402, 194)
        Me.Label828.Name = "Label828"
        Me.Label828.Size = New System.Drawing.Size(158, 14)
        Me.Label828.TabIndex = 113
        Me.Label828.Text = "35 -Contributi ENAM dovuti"
        Me.Label828.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label698.AutoSize = True
        Me.Label698.Location = New System.Drawing.Point(167, 336)
        Me.Label698.Name = "Label698"
        Me.Label698.Size = New System.Drawing.Size(147, 13)
        Me.Label698.TabIndex = 120
        Me.Label698.Text = "43 - Cod.fiscale per denuncia"
        Me.Label699.BackColor = System.Drawing.Color.Transparent
        Me.Label699.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label699.Location = New System.Drawing.Point(333, 333)
        Me.Label699.Name = "Label699"
        Me.Label699.Size = New System.Drawing.Size(404, 16)
        Me.Label699.TabIndex = 121
        Me.Label699.Text = "44 - Periodi retributivi per denuncia"
        Me.Label699.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label673.BackColor = System.Drawing.Color.Transparent
        Me.Label673.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label673.Location = New System.Drawing.Point(3, 336)
        Me.Label673.Name = "Label673"
        Me.Label673.Size = New System.Drawing.Size(158, 13)
        Me.Label673.TabIndex = 119
        Me.Label673.Text = "42 - Imponibile conguaglio"
        Me.Label673.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label671.AutoSize = True
        Me.Label671.Location = New System.Drawing.Point(502, 294)
        Me.Label671.Name = "Label671"
        Me.Label671.Size = New System.Drawing.Size(148, 13)
        Me.Label671.TabIndex = 118
        Me.Label671.Text = "41 - Codice fiscale conguaglio"
        Me.Label670.AutoSize = True
        Me.Label670.Location = New System.Drawing.Point(563, 252)
        Me.Label670.Name = "Label670"
        Me.Label670.Size = New System.Drawing.Size(174, 13)
        Me.Label670.TabIndex = 116
        Me.Label670.Text = "39 - Cod.fiscale soggetto denuncia"
        Me.Label669.BackColor = System.Drawing.Color.Transparent
        Me.Label669.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label669.Location = New System.Drawing.Point(238, 194)
        Me.Label669.Name = "Label669"
        Me.Label669.Size = New System.Drawing.Size(158, 14)
        Me.Label669.TabIndex = 112
        Me.Label669.Text = "34 -Imponibile ENAM"
        Me.Label669.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label668.BackColor = System.Drawing.Color.Transparent
        Me.Label668.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label668.Location = New System.Drawing.Point(2, 194)
        Me.Label668.Name = "Label668"
        Me.Label668.Size = New System.Drawing.Size(224, 14)
        Me.Label668.TabIndex = 111
        Me.Label668.Text = "33  - Contributi ENPDEP a car. del lav. tratt."
        Me.Label668.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label667.BackColor = System.Drawing.Color.Transparent
        Me.Label667.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label667.Location = New System.Drawing.Point(709, 155)
        Me.Label667.Name = "Label667"
        Me.Label667.Size = New System.Drawing.Size(158, 14)
        Me.Label667.TabIndex = 110
        Me.Label667.Text = "32 - Contributi ENPDEP dovuti"
        Me.Label667.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label253.BackColor = System.Drawing.Color.Transparent
        Me.Label253.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label253.Location = New System.Drawing.Point(652, 114)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(158, 15)
        Me.Label253.TabIndex = 105
        Me.Label253.Text = "27 - Contr. TFR ult. elementi"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label666.BackColor = System.Drawing.Color.Transparent
        Me.Label666.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label666.Location = New System.Drawing.Point(581, 155)
        Me.Label666.Name = "Label666"
        Me.Label666.Size = New System.Drawing.Size(122, 14)
        Me.Label666.TabIndex = 109
        Me.Label666.Text = "31 - Imponibile ENPDEP"
        Me.Label666.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label254.BackColor = System.Drawing.Color.Transparent
        Me.Label254.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label254.Location = New System.Drawing.Point(497, 114)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(152, 15)
        Me.Label254.TabIndex = 104
        Me.Label254.Text = "26 - Impon. TFR ult. elementi"
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label665.BackColor = System.Drawing.Color.Transparent
        Me.Label665.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label665.Location = New System.Drawing.Point(376, 155)
        Me.Label665.Name = "Label665"
        Me.Label665.Size = New System.Drawing.Size(199, 14)
        Me.Label665.TabIndex = 108
        Me.Label665.Text = "30 - Contr. Gest. cred. trat. a car. del lav."
        Me.Label665.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label255.BackColor = System.Drawing.Color.Transparent
        Me.Label255.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label255.Location = New System.Drawing.Point(342, 114)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(152, 15)
        Me.Label255.TabIndex = 103
        Me.Label255.Text = "25 - Contr. TFR dovuti"
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label664.BackColor = System.Drawing.Color.Transparent
        Me.Label664.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label664.Location = New System.Drawing.Point(168, 155)
        Me.Label664.Name = "Label664"
        Me.Label664.Size = New System.Drawing.Size(202, 14)
        Me.Label664.TabIndex = 107
        Me.Label664.Text = "29 - Contributo Gestione Credito dovuti"
        Me.Label664.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label256.BackColor = System.Drawing.Color.Transparent
        Me.Label256.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.Location = New System.Drawing.Point(168, 114)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(152, 15)
        Me.Label256.TabIndex = 102
        Me.Label256.Text = "24 - Imponibile TFR"
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label663.BackColor = System.Drawing.Color.Transparent
        Me.Label663.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label663.Location = New System.Drawing.Point(3, 155)
        Me.Label663.Name = "Label663"
        Me.Label663.Size = New System.Drawing.Size(163, 14)
        Me.Label663.TabIndex = 106
        Me.Label663.Text = "28 - Imponibile Gestione Credito"
        Me.Label663.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label257.BackColor = System.Drawing.Color.Transparent
        Me.Label257.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label257.Location = New System.Drawing.Point(3, 114)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(162, 15)
        Me.Label257.TabIndex = 101
        Me.Label257.Text = "23 - Contr. TFS a carico lav.tratt."
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label252.BackColor = System.Drawing.Color.Transparent
        Me.Label252.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.Location = New System.Drawing.Point(652, 73)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(152, 15)
        Me.Label252.TabIndex = 100
        Me.Label252.Text = "22 - Contributi TFS"
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label251.BackColor = System.Drawing.Color.Transparent
        Me.Label251.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.Location = New System.Drawing.Point(754, 34)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(71, 14)
        Me.Label251.TabIndex = 95
        Me.Label251.Text = "17 - Anno rif."
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label250.Location = New System.Drawing.Point(514, 23)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(239, 24)
        Me.Label250.TabIndex = 94
        Me.Label250.Text = "Gest. Pens. - Prev. - Cred. - Enpdep  - Enam" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      12             13          14   " & _
            "          15           16"
        Me.Label249.AutoSize = True
        Me.Label249.Location = New System.Drawing.Point(354, 34)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(112, 13)
        Me.Label249.TabIndex = 93
        Me.Label249.Text = "11 - NoiPa dichiarante"
        Me.Label248.AutoSize = True
        Me.Label248.Location = New System.Drawing.Point(186, 34)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(126, 13)
        Me.Label248.TabIndex = 92
        Me.Label248.Text = "10 - Progressivo Azienda"
        Me.Label247.AutoSize = True
        Me.Label247.Location = New System.Drawing.Point(6, 34)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(160, 13)
        Me.Label247.TabIndex = 91
        Me.Label247.Text = "9 - Codice fiscale Amm./Azienda"
        Me.Label240.BackColor = System.Drawing.Color.Transparent
        Me.Label240.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.Location = New System.Drawing.Point(497, 73)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(152, 15)
        Me.Label240.TabIndex = 99
        Me.Label240.Text = "21 - Imponibili TFS"
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label241.BackColor = System.Drawing.Color.Transparent
        Me.Label241.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.Location = New System.Drawing.Point(330, 73)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(170, 15)
        Me.Label241.TabIndex = 98
        Me.Label241.Text = "20 - Contr.pens. a carico lav. tratt."
        Me.Label241.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label242.BackColor = System.Drawing.Color.Transparent
        Me.Label242.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.Location = New System.Drawing.Point(168, 73)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(152, 15)
        Me.Label242.TabIndex = 97
        Me.Label242.Text = "19 - Contr.  pensionistici dovuti"
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label243.BackColor = System.Drawing.Color.Transparent
        Me.Label243.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.Location = New System.Drawing.Point(3, 73)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(152, 15)
        Me.Label243.TabIndex = 96
        Me.Label243.Text = "18 - Imp. pensionistico"
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label672.BackColor = System.Drawing.Color.Transparent
        Me.Label672.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label672.Location = New System.Drawing.Point(12, 291)
        Me.Label672.Name = "Label672"
        Me.Label672.Size = New System.Drawing.Size(404, 16)
        Me.Label672.TabIndex = 117
        Me.Label672.Text = "40 - Periodi retributivi soggetto denuncia"
        Me.Label672.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label246.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label246.Location = New System.Drawing.Point(7, 236)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(505, 13)
        Me.Label246.TabIndex = 115
        Me.Label246.Text = "                         MESI PER I QUALI È STATA PRESENTATA LA DENUNCIA Uniemen" & _
            "s                         "
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.GroupControl36.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl36.Controls.Add(Me.chkDC001008_12)
        Me.GroupControl36.Controls.Add(Me.chkDC001008_11)
        Me.GroupControl36.Controls.Add(Me.chkDC001008_10)
        Me.GroupControl36.Controls.Add(Me.chkDC001008_9)
        Me.GroupControl36.Controls.Add(Me.chkDC001008_8)
        Me.GroupControl36.Controls.Add(Me.chkDC001008_7)
        Me.GroupControl36.Controls.Add(Me.chkDC001008_6)
        Me.GroupControl36.Controls.Add(Me.chkDC001008_5)
        Me.GroupControl36.Controls.Add(Me.chkDC001008_4)
        Me.GroupControl36.Controls.Add(Me.chkDC001008_3)
        Me.GroupControl36.Controls.Add(Me.chkDC001008_2)
        Me.GroupControl36.Controls.Add(Me.chkDC001008_1)
        Me.GroupControl36.Controls.Add(Me.chkDC001007)
        Me.GroupControl36.Controls.Add(Me.Label226)
        Me.GroupControl36.Controls.Add(Me.Label225)
        Me.GroupControl36.Controls.Add(Me.Label224)
        Me.GroupControl36.Location = New System.Drawing.Point(3, 67)
        Me.GroupControl36.Name = "GroupControl36"
        Me.GroupControl36.Size = New System.Drawing.Size(878, 78)
        Me.GroupControl36.TabIndex = 13
        Me.GroupControl36.Text = "INPS - SEZIONE 1 LAVORATORI SUBORDINATI"
        Me.chkDC001008_12.Location = New System.Drawing.Point(837, 55)
        Me.chkDC001008_12.Name = "chkDC001008_12"
        Me.chkDC001008_12.Properties.Caption = "D"
        Me.chkDC001008_12.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_12.TabIndex = 39
        Me.chkDC001008_11.Location = New System.Drawing.Point(797, 55)
        Me.chkDC001008_11.Name = "chkDC001008_11"
        Me.chkDC001008_11.Properties.Caption = "N"
        Me.chkDC001008_11.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_11.TabIndex = 38
        Me.chkDC001008_10.Location = New System.Drawing.Point(757, 55)
        Me.chkDC001008_10.Name = "chkDC001008_10"
        Me.chkDC001008_10.Properties.Caption = "O"
        Me.chkDC001008_10.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_10.TabIndex = 37
        Me.chkDC001008_9.Location = New System.Drawing.Point(717, 55)
        Me.chkDC001008_9.Name = "chkDC001008_9"
        Me.chkDC001008_9.Properties.Caption = "S"
        Me.chkDC001008_9.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_9.TabIndex = 36
        Me.chkDC001008_8.Location = New System.Drawing.Point(677, 55)
        Me.chkDC001008_8.Name = "chkDC001008_8"
        Me.chkDC001008_8.Properties.Caption = "A"
        Me.chkDC001008_8.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_8.TabIndex = 35
        Me.chkDC001008_7.Location = New System.Drawing.Point(637, 55)
        Me.chkDC001008_7.Name = "chkDC001008_7"
        Me.chkDC001008_7.Properties.Caption = "L"
        Me.chkDC001008_7.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_7.TabIndex = 34
        Me.chkDC001008_6.Location = New System.Drawing.Point(597, 55)
        Me.chkDC001008_6.Name = "chkDC001008_6"
        Me.chkDC001008_6.Properties.Caption = "G"
        Me.chkDC001008_6.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_6.TabIndex = 33
        Me.chkDC001008_5.Location = New System.Drawing.Point(557, 55)
        Me.chkDC001008_5.Name = "chkDC001008_5"
        Me.chkDC001008_5.Properties.Caption = "M"
        Me.chkDC001008_5.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_5.TabIndex = 32
        Me.chkDC001008_4.Location = New System.Drawing.Point(517, 55)
        Me.chkDC001008_4.Name = "chkDC001008_4"
        Me.chkDC001008_4.Properties.Caption = "A"
        Me.chkDC001008_4.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_4.TabIndex = 31
        Me.chkDC001008_3.Location = New System.Drawing.Point(477, 55)
        Me.chkDC001008_3.Name = "chkDC001008_3"
        Me.chkDC001008_3.Properties.Caption = "M"
        Me.chkDC001008_3.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_3.TabIndex = 30
        Me.chkDC001008_2.Location = New System.Drawing.Point(445, 55)
        Me.chkDC001008_2.Name = "chkDC001008_2"
        Me.chkDC001008_2.Properties.Caption = "F"
        Me.chkDC001008_2.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_2.TabIndex = 29
        Me.chkDC001008_1.Location = New System.Drawing.Point(405, 55)
        Me.chkDC001008_1.Name = "chkDC001008_1"
        Me.chkDC001008_1.Properties.Caption = "G"
        Me.chkDC001008_1.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_1.TabIndex = 28
        Me.chkDC001007.Location = New System.Drawing.Point(343, 55)
        Me.chkDC001007.Name = "chkDC001007"
        Me.chkDC001007.Properties.Caption = ""
        Me.chkDC001007.Size = New System.Drawing.Size(23, 20)
        Me.chkDC001007.TabIndex = 27
        Me.Label226.BackColor = System.Drawing.Color.Transparent
        Me.Label226.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.Location = New System.Drawing.Point(326, 36)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(51, 16)
        Me.Label226.TabIndex = 5
        Me.Label226.Text = "7 - Tutti"
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label225.BackColor = System.Drawing.Color.Transparent
        Me.Label225.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.Location = New System.Drawing.Point(563, 36)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(152, 16)
        Me.Label225.TabIndex = 6
        Me.Label225.Text = "8 - Tutti con l’esclusione di"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label224.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.Location = New System.Drawing.Point(326, 23)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(545, 13)
        Me.Label224.TabIndex = 4
        Me.Label224.Text = "                                        MESI PER I QUALI È STATA PRESENTATA LA DE" & _
            "NUNCIA Uniemens                                        "
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.GroupControl27.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl27.Controls.Add(Me.txtDC001006)
        Me.GroupControl27.Controls.Add(Me.txtDC001005)
        Me.GroupControl27.Controls.Add(Me.txtDC001004)
        Me.GroupControl27.Controls.Add(Me.txtDC001001)
        Me.GroupControl27.Controls.Add(Me.chkDC001003)
        Me.GroupControl27.Controls.Add(Me.chkDC001002)
        Me.GroupControl27.Controls.Add(Me.Label223)
        Me.GroupControl27.Controls.Add(Me.Label222)
        Me.GroupControl27.Controls.Add(Me.Label221)
        Me.GroupControl27.Controls.Add(Me.Label220)
        Me.GroupControl27.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl27.Name = "GroupControl27"
        Me.GroupControl27.Size = New System.Drawing.Size(878, 63)
        Me.GroupControl27.TabIndex = 12
        Me.txtDC001006.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001006.Location = New System.Drawing.Point(682, 40)
        Me.txtDC001006.Name = "txtDC001006"
        CType(Me.txtDC001006.Properties.Appearance, DevExpress.Utils.AppearanceObject).Options.UseTextOptions = True
        CType(Me.txtDC001006.Properties.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001006.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001006.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDC001006.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDC001006.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDC001006.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDC001006.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDC001006.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDC001006.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDC001006.Properties.MaxLength = 11
        Me.txtDC001006.Properties.NullText = "0"
        Me.txtDC001006.Properties.NullValuePrompt = "0"
        Me.txtDC001006.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001006.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001006.TabIndex = 31
        Me.txtDC001005.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001005.Location = New System.Drawing.Point(486, 41)
        Me.txtDC001005.Name = "txtDC001005"
        CType(Me.txtDC001005.Properties.Appearance, DevExpress.Utils.AppearanceObject).Options.UseTextOptions = True
        CType(Me.txtDC001005.Properties.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001005.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001005.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDC001005.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDC001005.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDC001005.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDC001005.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDC001005.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDC001005.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDC001005.Properties.MaxLength = 11
        Me.txtDC001005.Properties.NullText = "0"
        Me.txtDC001005.Properties.NullValuePrompt = "0"
        Me.txtDC001005.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001005.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001005.TabIndex = 30
        Me.txtDC001004.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001004.Location = New System.Drawing.Point(321, 40)
        Me.txtDC001004.Name = "txtDC001004"
        CType(Me.txtDC001004.Properties.Appearance, DevExpress.Utils.AppearanceObject).Options.UseTextOptions = True
        CType(Me.txtDC001004.Properties.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001004.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001004.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDC001004.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDC001004.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDC001004.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDC001004.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDC001004.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDC001004.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDC001004.Properties.MaxLength = 11
        Me.txtDC001004.Properties.NullText = "0"
        Me.txtDC001004.Properties.NullValuePrompt = "0"
        Me.txtDC001004.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001004.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001004.TabIndex = 29
        Me.txtDC001001.EditValue = "0000000000"
        Me.txtDC001001.Location = New System.Drawing.Point(7, 41)
        Me.txtDC001001.Name = "txtDC001001"
        CType(Me.txtDC001001.Properties.Appearance, DevExpress.Utils.AppearanceObject).Options.UseTextOptions = True
        CType(Me.txtDC001001.Properties.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDC001001.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001001.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        CType(Me.txtDC001001.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "ignoreMaskBlank=True")
        CType(Me.txtDC001001.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "0000000000")
        CType(Me.txtDC001001.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("placeholder", Global.Microsoft.VisualBasic.ChrW(48))
        Me.txtDC001001.Properties.MaxLength = 10
        Me.txtDC001001.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001001.Size = New System.Drawing.Size(114, 20)
        Me.txtDC001001.TabIndex = 28
        Me.chkDC001003.Location = New System.Drawing.Point(204, 41)
        Me.chkDC001003.Name = "chkDC001003"
        Me.chkDC001003.Properties.Caption = "3 - Altro"
        Me.chkDC001003.Size = New System.Drawing.Size(71, 20)
        Me.chkDC001003.TabIndex = 27
        Me.chkDC001002.Location = New System.Drawing.Point(127, 41)
        Me.chkDC001002.Name = "chkDC001002"
        Me.chkDC001002.Properties.Caption = "2 - INPS"
        Me.chkDC001002.Size = New System.Drawing.Size(71, 20)
        Me.chkDC001002.TabIndex = 26
        Me.Label223.BackColor = System.Drawing.Color.Transparent
        Me.Label223.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.Location = New System.Drawing.Point(610, 23)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(229, 15)
        Me.Label223.TabIndex = 12
        Me.Label223.Text = "6 - Contributi a carico del lavoratore trattenuti  "
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label222.BackColor = System.Drawing.Color.Transparent
        Me.Label222.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.Location = New System.Drawing.Point(452, 23)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(152, 15)
        Me.Label222.TabIndex = 11
        Me.Label222.Text = "5 - Imponibile ai fini IVS"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label221.BackColor = System.Drawing.Color.Transparent
        Me.Label221.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.Location = New System.Drawing.Point(297, 23)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(152, 15)
        Me.Label221.TabIndex = 10
        Me.Label221.Text = "4 - Imponibile previdenziale"
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label220.BackColor = System.Drawing.Color.Transparent
        Me.Label220.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.Location = New System.Drawing.Point(5, 23)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(124, 15)
        Me.Label220.TabIndex = 9
        Me.Label220.Text = "1 -Matricola azienda"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.UiTabPageG13.Controls.Add(Me.GroupControl70)
        Me.UiTabPageG13.Controls.Add(Me.GroupControl69)
        Me.UiTabPageG13.Controls.Add(Me.GroupControl28)
        Me.UiTabPageG13.Name = "UiTabPageG13"
        Me.UiTabPageG13.Size = New System.Drawing.Size(884, 521)
        Me.UiTabPageG13.Text = "PREVIDENZIALI ED ASSICURATIVI INAIL pag.13"
        Me.GroupControl70.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl70.Controls.Add(Me.txtDC001073)
        Me.GroupControl70.Controls.Add(Me.Label870)
        Me.GroupControl70.Controls.Add(Me.chkDC001071)
        Me.GroupControl70.Controls.Add(Me.txtDC001068)
        Me.GroupControl70.Controls.Add(Me.Label871)
        Me.GroupControl70.Controls.Add(Me.txtDC001067)
        Me.GroupControl70.Controls.Add(Me.Label872)
        Me.GroupControl70.Controls.Add(Me.cmbDC001072)
        Me.GroupControl70.Controls.Add(Me.chkDC001070_12)
        Me.GroupControl70.Controls.Add(Me.chkDC001070_11)
        Me.GroupControl70.Controls.Add(Me.chkDC001070_10)
        Me.GroupControl70.Controls.Add(Me.chkDC001070_9)
        Me.GroupControl70.Controls.Add(Me.chkDC001070_8)
        Me.GroupControl70.Controls.Add(Me.chkDC001070_7)
        Me.GroupControl70.Controls.Add(Me.chkDC001070_6)
        Me.GroupControl70.Controls.Add(Me.chkDC001070_5)
        Me.GroupControl70.Controls.Add(Me.chkDC001070_4)
        Me.GroupControl70.Controls.Add(Me.chkDC001070_3)
        Me.GroupControl70.Controls.Add(Me.chkDC001070_2)
        Me.GroupControl70.Controls.Add(Me.chkDC001070_1)
        Me.GroupControl70.Controls.Add(Me.chkDC001069)
        Me.GroupControl70.Controls.Add(Me.txtDC001066)
        Me.GroupControl70.Controls.Add(Me.txtDC001065)
        Me.GroupControl70.Controls.Add(Me.txtDC001064)
        Me.GroupControl70.Controls.Add(Me.txtDC001063)
        Me.GroupControl70.Controls.Add(Me.Label873)
        Me.GroupControl70.Controls.Add(Me.Label874)
        Me.GroupControl70.Controls.Add(Me.Label875)
        Me.GroupControl70.Controls.Add(Me.Label876)
        Me.GroupControl70.Controls.Add(Me.Label877)
        Me.GroupControl70.Controls.Add(Me.Label878)
        Me.GroupControl70.Controls.Add(Me.Label879)
        Me.GroupControl70.Controls.Add(Me.Label880)
        Me.GroupControl70.Location = New System.Drawing.Point(3, 289)
        Me.GroupControl70.Name = "GroupControl70"
        Me.GroupControl70.Size = New System.Drawing.Size(878, 176)
        Me.GroupControl70.TabIndex = 2
        Me.GroupControl70.Text = "SEZIONE 3-TERI INPS GESTIONE SEPARATA MAGISTRATI ONORARI CONFERMATI NON ESCLUSIVI" & _
            "STI"
        Me.txtDC001073.Location = New System.Drawing.Point(6, 147)
        Me.txtDC001073.Name = "txtDC001073"
        Me.txtDC001073.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001073.Properties.MaxLength = 16
        Me.txtDC001073.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001073.TabIndex = 32
        Me.Label870.AutoSize = True
        Me.Label870.Location = New System.Drawing.Point(8, 131)
        Me.Label870.Name = "Label870"
        Me.Label870.Size = New System.Drawing.Size(220, 13)
        Me.Label870.TabIndex = 31
        Me.Label870.Text = "73 - Codice fiscale Amministrazione versante"
        Me.chkDC001071.Location = New System.Drawing.Point(566, 108)
        Me.chkDC001071.Name = "chkDC001071"
        Me.chkDC001071.Properties.Caption = "71 - Iscritto Cassa Forense"
        Me.chkDC001071.Size = New System.Drawing.Size(150, 20)
        Me.chkDC001071.TabIndex = 28
        Me.txtDC001068.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001068.Location = New System.Drawing.Point(631, 53)
        Me.txtDC001068.Name = "txtDC001068"
        CType(Me.txtDC001068.Properties.Appearance, DevExpress.Utils.AppearanceObject).Options.UseTextOptions = True
        CType(Me.txtDC001068.Properties.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001068.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001068.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDC001068.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDC001068.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDC001068.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDC001068.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDC001068.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDC001068.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDC001068.Properties.MaxLength = 11
        Me.txtDC001068.Properties.NullText = "0"
        Me.txtDC001068.Properties.NullValuePrompt = "0"
        Me.txtDC001068.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001068.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001068.TabIndex = 11
        Me.Label871.BackColor = System.Drawing.Color.Transparent
        Me.Label871.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label871.Location = New System.Drawing.Point(628, 23)
        Me.Label871.Name = "Label871"
        Me.Label871.Size = New System.Drawing.Size(103, 27)
        Me.Label871.TabIndex = 10
        Me.Label871.Text = "68 - Contributi versati"
        Me.Label871.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDC001067.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001067.Location = New System.Drawing.Point(509, 53)
        Me.txtDC001067.Name = "txtDC001067"
        CType(Me.txtDC001067.Properties.Appearance, DevExpress.Utils.AppearanceObject).Options.UseTextOptions = True
        CType(Me.txtDC001067.Properties.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001067.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001067.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDC001067.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDC001067.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDC001067.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDC001067.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDC001067.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDC001067.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDC001067.Properties.MaxLength = 11
        Me.txtDC001067.Properties.NullText = "0"
        Me.txtDC001067.Properties.NullValuePrompt = "0"
        Me.txtDC001067.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001067.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001067.TabIndex = 9
        Me.Label872.BackColor = System.Drawing.Color.Transparent
        Me.Label872.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label872.Location = New System.Drawing.Point(506, 23)
        Me.Label872.Name = "Label872"
        Me.Label872.Size = New System.Drawing.Size(116, 27)
        Me.Label872.TabIndex = 8
        Me.Label872.Text = "67 - Contributi a carico del magistrato onorario"
        Me.Label872.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmbDC001072.Location = New System.Drawing.Point(722, 108)
        Me.cmbDC001072.Name = "cmbDC001072"
        Me.cmbDC001072.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDC001072.Size = New System.Drawing.Size(61, 20)
        Me.cmbDC001072.TabIndex = 30
        Me.chkDC001070_12.Location = New System.Drawing.Point(512, 108)
        Me.chkDC001070_12.Name = "chkDC001070_12"
        Me.chkDC001070_12.Properties.Caption = "D"
        Me.chkDC001070_12.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001070_12.TabIndex = 27
        Me.chkDC001070_11.Location = New System.Drawing.Point(472, 108)
        Me.chkDC001070_11.Name = "chkDC001070_11"
        Me.chkDC001070_11.Properties.Caption = "N"
        Me.chkDC001070_11.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001070_11.TabIndex = 26
        Me.chkDC001070_10.Location = New System.Drawing.Point(432, 108)
        Me.chkDC001070_10.Name = "chkDC001070_10"
        Me.chkDC001070_10.Properties.Caption = "O"
        Me.chkDC001070_10.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001070_10.TabIndex = 25
        Me.chkDC001070_9.Location = New System.Drawing.Point(392, 108)
        Me.chkDC001070_9.Name = "chkDC001070_9"
        Me.chkDC001070_9.Properties.Caption = "S"
        Me.chkDC001070_9.Size = New System.Drawing.Size(34, 20)
    End Sub
End Class
