Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart40()
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
Me.txtLB001320.Size = New System.Drawing.Size(140, 20)
Me.txtLB001320.TabIndex = 66
'
'txtLB001319
'
Me.txtLB001319.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
Me.txtLB001319.Location = New System.Drawing.Point(143, 162)
Me.txtLB001319.Name = "txtLB001319"
Me.txtLB001319.Properties.Appearance.Options.UseTextOptions = True
Me.txtLB001319.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
Me.txtLB001319.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
Me.txtLB001319.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
Me.txtLB001319.Properties.MaskSettings.Set("mask", "n")
Me.txtLB001319.Properties.MaskSettings.Set("hideInsignificantZeros", False)
Me.txtLB001319.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
Me.txtLB001319.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
Me.txtLB001319.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
Me.txtLB001319.Properties.MaskSettings.Set("valueType", GetType(Decimal))
Me.txtLB001319.Properties.MaxLength = 11
Me.txtLB001319.Properties.NullText = "0"
Me.txtLB001319.Properties.NullValuePrompt = "0"
Me.txtLB001319.Properties.UseMaskAsDisplayFormat = True
Me.txtLB001319.Size = New System.Drawing.Size(140, 20)
Me.txtLB001319.TabIndex = 65
'
'txtLB001318
'
Me.txtLB001318.Location = New System.Drawing.Point(406, 136)
Me.txtLB001318.Name = "txtLB001318"
Me.txtLB001318.Properties.Appearance.Options.UseTextOptions = True
Me.txtLB001318.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
Me.txtLB001318.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
Me.txtLB001318.Properties.MaxLength = 4
Me.txtLB001318.Size = New System.Drawing.Size(40, 20)
Me.txtLB001318.TabIndex = 64
'
'txtLB001317
'
Me.txtLB001317.Location = New System.Drawing.Point(324, 136)
Me.txtLB001317.Name = "txtLB001317"
Me.txtLB001317.Properties.Appearance.Options.UseTextOptions = True
Me.txtLB001317.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
Me.txtLB001317.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
Me.txtLB001317.Properties.MaxLength = 4
Me.txtLB001317.Size = New System.Drawing.Size(40, 20)
Me.txtLB001317.TabIndex = 63
'
'Label747
'
Me.Label747.AutoSize = True
Me.Label747.Location = New System.Drawing.Point(310, 139)
Me.Label747.Name = "Label747"
Me.Label747.Size = New System.Drawing.Size(11, 13)
Me.Label747.TabIndex = 62
Me.Label747.Text = "/"
'
'txtLB001316
'
Me.txtLB001316.Location = New System.Drawing.Point(256, 136)
Me.txtLB001316.Name = "txtLB001316"
Me.txtLB001316.Properties.Appearance.Options.UseTextOptions = True
Me.txtLB001316.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
Me.txtLB001316.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
Me.txtLB001316.Properties.MaxLength = 5
Me.txtLB001316.Size = New System.Drawing.Size(50, 20)
Me.txtLB001316.TabIndex = 61
'
'txtLB001315
'
Me.txtLB001315.Location = New System.Drawing.Point(165, 136)
Me.txtLB001315.Name = "txtLB001315"
Me.txtLB001315.Properties.Appearance.Options.UseTextOptions = True
Me.txtLB001315.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
Me.txtLB001315.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
Me.txtLB001315.Properties.MaxLength = 4
Me.txtLB001315.Size = New System.Drawing.Size(40, 20)
Me.txtLB001315.TabIndex = 60
'
'txtLB001314
'
Me.txtLB001314.Location = New System.Drawing.Point(63, 136)
Me.txtLB001314.Name = "txtLB001314"
Me.txtLB001314.Properties.Appearance.Options.UseTextOptions = True
Me.txtLB001314.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
Me.txtLB001314.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
Me.txtLB001314.Properties.MaxLength = 3
Me.txtLB001314.Size = New System.Drawing.Size(30, 20)
Me.txtLB001314.TabIndex = 59
'
'txtLB001313
'
Me.txtLB001313.Location = New System.Drawing.Point(733, 97)
Me.txtLB001313.Name = "txtLB001313"
Me.txtLB001313.Properties.Appearance.Options.UseTextOptions = True
Me.txtLB001313.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
Me.txtLB001313.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
Me.txtLB001313.Properties.MaxLength = 16
Me.txtLB001313.Size = New System.Drawing.Size(60, 20)
Me.txtLB001313.TabIndex = 58
'
'txtLB001312
'
Me.txtLB001312.Location = New System.Drawing.Point(656, 97)
Me.txtLB001312.Name = "txtLB001312"
Me.txtLB001312.Properties.Appearance.Options.UseTextOptions = True
Me.txtLB001312.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
Me.txtLB001312.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
Me.txtLB001312.Properties.MaxLength = 16
Me.txtLB001312.Size = New System.Drawing.Size(60, 20)
Me.txtLB001312.TabIndex = 57
'
'txtLB001311
'
Me.txtLB001311.Location = New System.Drawing.Point(587, 97)
Me.txtLB001311.Name = "txtLB001311"
Me.txtLB001311.Properties.Appearance.Options.UseTextOptions = True
Me.txtLB001311.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
Me.txtLB001311.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
Me.txtLB001311.Properties.MaxLength = 16
Me.txtLB001311.Size = New System.Drawing.Size(60, 20)
Me.txtLB001311.TabIndex = 56
'
'txtLB001310
'
Me.txtLB001310.Location = New System.Drawing.Point(181, 97)
Me.txtLB001310.Name = "txtLB001310"
Me.txtLB001310.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
Me.txtLB001310.Properties.MaxLength = 16
Me.txtLB001310.Size = New System.Drawing.Size(393, 20)
Me.txtLB001310.TabIndex = 55
'
'txtLB001309
'
Me.txtLB001309.Location = New System.Drawing.Point(7, 97)
Me.txtLB001309.Name = "txtLB001309"
Me.txtLB001309.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
Me.txtLB001309.Properties.MaxLength = 16
Me.txtLB001309.Size = New System.Drawing.Size(152, 20)
Me.txtLB001309.TabIndex = 54
'
'txtLB001308
'
Me.txtLB001308.Location = New System.Drawing.Point(765, 59)
Me.txtLB001308.Name = "txtLB001308"
Me.txtLB001308.Properties.Appearance.Options.UseTextOptions = True
Me.txtLB001308.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
Me.txtLB001308.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
Me.txtLB001308.Properties.MaxLength = 4
Me.txtLB001308.Size = New System.Drawing.Size(55, 20)
Me.txtLB001308.TabIndex = 53
'
'txtLB001307
'
Me.txtLB001307.Location = New System.Drawing.Point(607, 58)
Me.txtLB001307.Name = "txtLB001307"
Me.txtLB001307.Properties.Appearance.Options.UseTextOptions = True
Me.txtLB001307.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
Me.txtLB001307.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
Me.txtLB001307.Properties.MaxLength = 2
Me.txtLB001307.Size = New System.Drawing.Size(35, 20)
Me.txtLB001307.TabIndex = 52
'
'txtLB001306
'
Me.txtLB001306.Location = New System.Drawing.Point(85, 59)
Me.txtLB001306.Name = "txtLB001306"
Me.txtLB001306.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
Me.txtLB001306.Properties.MaxLength = 16
Me.txtLB001306.Size = New System.Drawing.Size(400, 20)
Me.txtLB001306.TabIndex = 51
'
'cmbLB001304
'
Me.cmbLB001304.Location = New System.Drawing.Point(601, 32)
Me.cmbLB001304.Name = "cmbLB001304"
Me.cmbLB001304.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
Me.cmbLB001304.Size = New System.Drawing.Size(67, 20)
Me.cmbLB001304.TabIndex = 25
'
'chkLB001303
'
Me.chkLB001303.Location = New System.Drawing.Point(357, 32)
Me.chkLB001303.Name = "chkLB001303"
Me.chkLB001303.Properties.Caption = "303 - Unità immobiliare parziale"
Me.chkLB001303.Size = New System.Drawing.Size(175, 20)
Me.chkLB001303.TabIndex = 50
'
'txtLB001301
'
Me.txtLB001301.EditValue = "0"
Me.txtLB001301.Location = New System.Drawing.Point(145, 32)
Me.txtLB001301.Name = "txtLB001301"
Me.txtLB001301.Properties.Appearance.Options.UseTextOptions = True
Me.txtLB001301.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
Me.txtLB001301.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
Me.txtLB001301.Properties.MaxLength = 99
Me.txtLB001301.Properties.NullText = "0"
Me.txtLB001301.Properties.NullValuePrompt = "0"
Me.txtLB001301.Properties.UseMaskAsDisplayFormat = True
Me.txtLB001301.Size = New System.Drawing.Size(38, 20)
Me.txtLB001301.TabIndex = 49
'
'Label748
'
Me.Label748.AutoSize = True
Me.Label748.Location = New System.Drawing.Point(385, 120)
Me.Label748.Name = "Label748"
Me.Label748.Size = New System.Drawing.Size(87, 13)
Me.Label748.TabIndex = 48
Me.Label748.Text = "318 - Subalterno"
'
'txtLB001305
'
Me.txtLB001305.EditValue = "0"
Me.txtLB001305.Location = New System.Drawing.Point(839, 32)
Me.txtLB001305.Name = "txtLB001305"
Me.txtLB001305.Properties.Appearance.Options.UseTextOptions = True
Me.txtLB001305.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
Me.txtLB001305.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
Me.txtLB001305.Properties.MaxLength = 6
Me.txtLB001305.Properties.NullText = "0"
Me.txtLB001305.Properties.NullValuePrompt = "0"
Me.txtLB001305.Properties.UseMaskAsDisplayFormat = True
Me.txtLB001305.Size = New System.Drawing.Size(32, 20)
Me.txtLB001305.TabIndex = 23
'
'Label749
'
Me.Label749.AutoSize = True
Me.Label749.Location = New System.Drawing.Point(258, 120)
Me.Label749.Name = "Label749"
Me.Label749.Size = New System.Drawing.Size(106, 13)
Me.Label749.TabIndex = 47
Me.Label749.Text = "316 - Particella - 317"
'
'chkLB001302
'
Me.chkLB001302.Location = New System.Drawing.Point(189, 32)
Me.chkLB001302.Name = "chkLB001302"
Me.chkLB001302.Properties.Caption = "302 - Unità immobiliare intera"
Me.chkLB001302.Size = New System.Drawing.Size(162, 20)
Me.chkLB001302.TabIndex = 24
'
'Label750
'
Me.Label750.AutoSize = True
Me.Label750.Location = New System.Drawing.Point(162, 120)
Me.Label750.Name = "Label750"
Me.Label750.Size = New System.Drawing.Size(63, 13)
Me.Label750.TabIndex = 46
Me.Label750.Text = "315 - Foglio"
'
'Label751
'
Me.Label751.AutoSize = True
Me.Label751.Location = New System.Drawing.Point(10, 120)
Me.Label751.Name = "Label751"
Me.Label751.Size = New System.Drawing.Size(147, 13)
Me.Label751.TabIndex = 44
Me.Label751.Text = "314 - Sez. Urb./Comune Cat."
'
'Label752
'
Me.Label752.AutoSize = True
Me.Label752.Location = New System.Drawing.Point(538, 35)
Me.Label752.Name = "Label752"
Me.Label752.Size = New System.Drawing.Size(57, 13)
Me.Label752.TabIndex = 33
Me.Label752.Text = "304- Anno"
'
'Label753
'
Me.Label753.AutoSize = True
Me.Label753.BackColor = System.Drawing.Color.Transparent
Me.Label753.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label753.Location = New System.Drawing.Point(301, 166)
Me.Label753.Name = "Label753"
Me.Label753.Size = New System.Drawing.Size(113, 13)
Me.Label753.TabIndex = 45
Me.Label753.Text = "320 - Ritenuta operata"
'
'Label754
'
Me.Label754.AutoSize = True
Me.Label754.BackColor = System.Drawing.Color.Transparent
Me.Label754.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label754.Location = New System.Drawing.Point(14, 165)
Me.Label754.Name = "Label754"
Me.Label754.Size = New System.Drawing.Size(129, 13)
Me.Label754.TabIndex = 43
Me.Label754.Text = "319 - Importo corrispettivo"
Me.Label754.TextAlign = System.Drawing.ContentAlignment.BottomCenter
'
'Label755
'
Me.Label755.AutoSize = True
Me.Label755.Location = New System.Drawing.Point(730, 81)
Me.Label755.Name = "Label755"
Me.Label755.Size = New System.Drawing.Size(71, 13)
Me.Label755.TabIndex = 42
Me.Label755.Text = "313 - Interno"
'
'Label756
'
Me.Label756.AutoSize = True
Me.Label756.Location = New System.Drawing.Point(660, 81)
Me.Label756.Name = "Label756"
Me.Label756.Size = New System.Drawing.Size(60, 13)
Me.Label756.TabIndex = 41
Me.Label756.Text = "312 - Scala"
'
'Label757
'
Me.Label757.AutoSize = True
Me.Label757.Location = New System.Drawing.Point(584, 81)
Me.Label757.Name = "Label757"
Me.Label757.Size = New System.Drawing.Size(75, 13)
Me.Label757.TabIndex = 40
Me.Label757.Text = "311 - N. civico"
'
'Label758
'
Me.Label758.AutoSize = True
Me.Label758.Location = New System.Drawing.Point(178, 81)
Me.Label758.Name = "Label758"
Me.Label758.Size = New System.Drawing.Size(75, 13)
Me.Label758.TabIndex = 39
Me.Label758.Text = "310 - Indirizzo"
'
'Label759
'
Me.Label759.AutoSize = True
Me.Label759.Location = New System.Drawing.Point(5, 81)
Me.Label759.Name = "Label759"
Me.Label759.Size = New System.Drawing.Size(166, 13)
Me.Label759.TabIndex = 38
Me.Label759.Text = "309 - Tipologia (via, piazza, ecc.)"
'
'Label760
'
Me.Label760.AutoSize = True
Me.Label760.Location = New System.Drawing.Point(650, 62)
Me.Label760.Name = "Label760"
Me.Label760.Size = New System.Drawing.Size(109, 13)
Me.Label760.TabIndex = 37
Me.Label760.Text = "308 - Codice Comune"
'
'Label761
'
Me.Label761.AutoSize = True
Me.Label761.Location = New System.Drawing.Point(491, 62)
Me.Label761.Name = "Label761"
Me.Label761.Size = New System.Drawing.Size(110, 13)
Me.Label761.TabIndex = 36
Me.Label761.Text = "307 - Provincia (sigla)"
'
'Label762
'
Me.Label762.AutoSize = True
Me.Label762.Location = New System.Drawing.Point(5, 62)
Me.Label762.Name = "Label762"
Me.Label762.Size = New System.Drawing.Size(74, 13)
Me.Label762.TabIndex = 34
Me.Label762.Text = "306 - Comune"
'
'Label770
'
Me.Label770.BackColor = System.Drawing.Color.Transparent
Me.Label770.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label770.Location = New System.Drawing.Point(674, 37)
Me.Label770.Name = "Label770"
Me.Label770.Size = New System.Drawing.Size(159, 12)
Me.Label770.TabIndex = 35
Me.Label770.Text = "305 - Durata del contratto anno rif."
Me.Label770.TextAlign = System.Drawing.ContentAlignment.BottomCenter
'
'Label771
'
Me.Label771.AutoSize = True
Me.Label771.BackColor = System.Drawing.Color.Transparent
Me.Label771.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label771.Location = New System.Drawing.Point(5, 35)
Me.Label771.Name = "Label771"
Me.Label771.Size = New System.Drawing.Size(134, 13)
Me.Label771.TabIndex = 32
Me.Label771.Text = "301 - N. contratti locazione"
Me.Label771.TextAlign = System.Drawing.ContentAlignment.BottomCenter
'
'frmCU
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.ClientSize = New System.Drawing.Size(888, 706)
Me.ControlBox = False
Me.Controls.Add(Me.tabCertificazione)
Me.Controls.Add(Me.RibbonControlCU)
Me.IconOptions.SvgImage = CType(resources.GetObject("frmCU.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
Me.Name = "frmCU"
Me.Ribbon = Me.RibbonControlCU
Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
Me.Text = "Certificazione Unica 2024"
CType(Me.RibbonControlCU, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.tabCertificazione, System.ComponentModel.ISupportInitialize).EndInit()
Me.tabCertificazione.ResumeLayout(False)
Me.tabPercipiente.ResumeLayout(False)
CType(Me.grpTIPOINVIO, System.ComponentModel.ISupportInitialize).EndInit()
Me.grpTIPOINVIO.ResumeLayout(False)
Me.grpTIPOINVIO.PerformLayout()
CType(Me.txtPROTOCOLLO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtPROTOCOLLO_SOST_ANN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupControl6.ResumeLayout(False)
Me.GroupControl6.PerformLayout()
CType(Me.chkENORESSHUMAKER.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cmbECODICESTATO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtEINDIRIZZO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtELOCALITA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtECF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupControl5.ResumeLayout(False)
Me.GroupControl5.PerformLayout()
CType(Me.txtRCF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupControl4.ResumeLayout(False)
CType(Me.chkFLAGCONFERMA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.chkQuadroL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.chkQuadroH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.chkQuadroG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtORDINEINTERNO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupControl1.ResumeLayout(False)
Me.GroupControl1.PerformLayout()
CType(Me.txtSTATOESTERO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupControl3.ResumeLayout(False)
Me.GroupControl3.PerformLayout()
CType(Me.txtFUSIONECOMUNI2024.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtCODICECOMUNE2024.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtPR2024.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtCOMUNE2024.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupControl2.ResumeLayout(False)
Me.GroupControl2.PerformLayout()
CType(Me.txtFUSIONECOMUNI2023.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtCODICECOMUNE2023.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtPR2023.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtCOMUNE2023.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cmbCASIDIESCLUSIONE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cmbEVENTIECCEZ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cmbCATECORIEPARTICOLARI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtPRNASCITA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtCOMUNENASCITA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cmbSESSO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDATANASCITA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtNOME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtCOGNOME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtCF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
Me.tabG.ResumeLayout(False)
CType(Me.UiTabPageG, System.ComponentModel.ISupportInitialize).EndInit()
Me.UiTabPageG.ResumeLayout(False)
Me.UiTabPageG1.ResumeLayout(False)
CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupControl11.ResumeLayout(False)
CType(Me.cmbDB001011.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001009.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001008.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001007.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001006.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001012.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001005.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001004.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001003.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001002.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001001.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.chkDB001010.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupControl7.ResumeLayout(False)
CType(Me.udNModuliG, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupControl8.ResumeLayout(False)
CType(Me.txtDB001036.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001035.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001034.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001033.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001032.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001031.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001030.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001029.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001028.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001027.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001026.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001025.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001024.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001023.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001022.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001021.Properties, System.ComponentModel.ISupportInitialize).EndInit()
Me.UiTabPageG2.ResumeLayout(False)
CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupControl12.ResumeLayout(False)
CType(Me.txtDB001153.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001152.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001151.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001143.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001142.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001141.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001133.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001132.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001131.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001127.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.chkDB001128.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001126.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001125.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001124.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001122.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001121.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001112.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001111.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001102.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001101.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001094.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001093.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001092.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001091.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001085.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001084.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001083.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001082.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001081.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001075.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001074.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001073.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001072.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001071.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001064.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001063.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001062.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001061.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001055.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001054.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.chkDB001123.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.chkDB001052.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cmbDB001051.Properties, System.ComponentModel.ISupportInitialize).EndInit()
Me.UiTabPageG3.ResumeLayout(False)
CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupControl14.ResumeLayout(False)
CType(Me.txtDB001166.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001165.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001164.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001163.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001162.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001161.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupControl13.ResumeLayout(False)
CType(Me.txtDB001333.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001332.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001331.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001327.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.chkDB001328.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001326.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001325.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001324.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001322.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001321.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001312.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001311.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001302.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001301.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.chkDB001323.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001294.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001293.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001292.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001291.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001285.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001284.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001283.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001282.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001281.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001275.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001274.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001273.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001272.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001271.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001264.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001263.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001262.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001261.Properties, System.ComponentModel.ISupportInitialize).EndInit()
Me.UiTabPageG4.ResumeLayout(False)
CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupControl16.ResumeLayout(False)
Me.GroupControl16.PerformLayout()
CType(Me.txtDB001403.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001400.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001399.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001398.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cmbDB001397.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001395.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001394.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001393.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001392.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001391.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cmbDB001390.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001385.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001384.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001383.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001382.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001381.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001380.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001379.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001378.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cmbDB001377.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001376.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001375.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001374.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001373.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001372.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001371.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001370.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001369.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001367.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001362.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001361.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupControl15.ResumeLayout(False)
CType(Me.txtDB001352.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cmbDB001351.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001350.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cmbDB001349.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001348.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cmbDB001347.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001346.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cmbDB001345.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001344.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cmbDB001343.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001342.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cmbDB001341.Properties, System.ComponentModel.ISupportInitialize).EndInit()
Me.UiTabPageG5.ResumeLayout(False)
CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupControl18.ResumeLayout(False)
Me.GroupControl18.PerformLayout()
CType(Me.txtDB001418.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001427.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001426.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001425.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001424.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001423.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001422.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001421.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001420.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001419.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001417.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001416.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001415.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001413.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001412.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cmbDB001411.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupControl17.ResumeLayout(False)
Me.GroupControl17.PerformLayout()
CType(Me.chkDB001444.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001443.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001442.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001441.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001440.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001439.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001438.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001437.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cmbDB001436.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001435.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cmbDB001434.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001433.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cmbDB001432.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001431.Properties, System.ComponentModel.ISupportInitialize).EndInit()
Me.UiTabPageG6.ResumeLayout(False)
CType(Me.GroupControl20, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupControl20.ResumeLayout(False)
CType(Me.txtDB001479.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001478.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001477.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.chkDB001472.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001466.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cmbDB001473.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cmbDB001464.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cmbDB001462.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001461.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001458.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001476.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001475.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001474.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001471.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001470.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001469.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001468.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001467.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001465.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001463.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001459.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001457.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001456.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001455.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupControl19.ResumeLayout(False)
Me.GroupControl19.PerformLayout()
CType(Me.txtDB001495.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001494.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001493.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001492.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001B89.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001A89.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cmbDB001486.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cmbDB001484.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001501.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001500.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001499.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001498.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001497.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001496.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001491.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001490.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001488.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001487.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001485.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001483.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001482.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001481.Properties, System.ComponentModel.ISupportInitialize).EndInit()
Me.UiTabPageG7.ResumeLayout(False)
CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupControl22.ResumeLayout(False)
Me.GroupControl22.PerformLayout()
CType(Me.txtDB001566.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001565.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001564.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001563.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001562.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001561.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001554.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001552.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cmbDB001553.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cmbDB001551.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001550.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001549.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001548.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001547.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001546.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001545.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001544.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001543.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001542.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001541.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001540.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cmbDB001537.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001536.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001539.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001538.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001535.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001534.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001533.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001532.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001531.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupControl21.ResumeLayout(False)
Me.GroupControl21.PerformLayout()
CType(Me.txtDB001526.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001525.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001519.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001524.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001523.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001522.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001521.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001520.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001516.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001515.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001514.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001513.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001512.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001511.Properties, System.ComponentModel.ISupportInitialize).EndInit()
Me.UiTabPageG8.ResumeLayout(False)
CType(Me.GroupControl24, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupControl24.ResumeLayout(False)
CType(Me.txtDB001632.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001631.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.GroupControl23, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupControl23.ResumeLayout(False)
Me.GroupControl23.PerformLayout()
CType(Me.txtDB001603.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001583.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001602.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001582.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001613.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cmbDB001614.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001620.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001619.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001618.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001617.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001616.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001615.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001612.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001611.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001601.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001600.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001599.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001598.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001597.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001596.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001595.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001594.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001593.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001592.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cmbDB001591.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001581.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001580.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001579.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001578.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001577.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001576.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001575.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001574.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001573.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001572.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cmbDB001571.Properties, System.ComponentModel.ISupportInitialize).EndInit()
Me.UiTabPageG9.ResumeLayout(False)
CType(Me.GroupControl67, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupControl67.ResumeLayout(False)
Me.GroupControl67.PerformLayout()
CType(Me.txtDB001663.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001662.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001658.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001661.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001660.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001659.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001657.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001656.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.GroupControl66, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupControl66.ResumeLayout(False)
CType(Me.txtDB001655.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001654.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001653.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001652.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDB001651.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.GroupControl65, System.ComponentModel.ISupportInitialize).EndInit()

End Sub

End Class
