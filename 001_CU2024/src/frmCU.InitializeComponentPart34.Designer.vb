Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart34()
        Me.txtDN001022.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001022.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001022.Properties.MaxLength = 2
        Me.txtDN001022.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001022.TabIndex = 43
        '
        'txtDN001021
        '
        Me.txtDN001021.Location = New System.Drawing.Point(5, 84)
        Me.txtDN001021.Name = "txtDN001021"
        Me.txtDN001021.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001021.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001021.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001021.Properties.MaxLength = 2
        Me.txtDN001021.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001021.TabIndex = 41
        '
        'txtDN001020
        '
        Me.txtDN001020.Location = New System.Drawing.Point(824, 42)
        Me.txtDN001020.Name = "txtDN001020"
        Me.txtDN001020.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001020.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001020.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001020.Properties.MaxLength = 2
        Me.txtDN001020.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001020.TabIndex = 39
        '
        'txtDN001019
        '
        Me.txtDN001019.Location = New System.Drawing.Point(782, 42)
        Me.txtDN001019.Name = "txtDN001019"
        Me.txtDN001019.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001019.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001019.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001019.Properties.MaxLength = 2
        Me.txtDN001019.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001019.TabIndex = 37
        '
        'txtDN001018
        '
        Me.txtDN001018.Location = New System.Drawing.Point(739, 42)
        Me.txtDN001018.Name = "txtDN001018"
        Me.txtDN001018.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001018.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001018.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001018.Properties.MaxLength = 2
        Me.txtDN001018.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001018.TabIndex = 35
        '
        'txtDN001017
        '
        Me.txtDN001017.Location = New System.Drawing.Point(697, 42)
        Me.txtDN001017.Name = "txtDN001017"
        Me.txtDN001017.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001017.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001017.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001017.Properties.MaxLength = 2
        Me.txtDN001017.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001017.TabIndex = 33
        '
        'txtDN001016
        '
        Me.txtDN001016.Location = New System.Drawing.Point(654, 42)
        Me.txtDN001016.Name = "txtDN001016"
        Me.txtDN001016.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001016.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001016.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001016.Properties.MaxLength = 2
        Me.txtDN001016.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001016.TabIndex = 31
        '
        'txtDN001015
        '
        Me.txtDN001015.Location = New System.Drawing.Point(609, 42)
        Me.txtDN001015.Name = "txtDN001015"
        Me.txtDN001015.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001015.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001015.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001015.Properties.MaxLength = 2
        Me.txtDN001015.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001015.TabIndex = 29
        '
        'txtDN001014
        '
        Me.txtDN001014.Location = New System.Drawing.Point(567, 42)
        Me.txtDN001014.Name = "txtDN001014"
        Me.txtDN001014.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001014.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001014.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001014.Properties.MaxLength = 2
        Me.txtDN001014.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001014.TabIndex = 27
        '
        'txtDN001013
        '
        Me.txtDN001013.Location = New System.Drawing.Point(524, 42)
        Me.txtDN001013.Name = "txtDN001013"
        Me.txtDN001013.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001013.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001013.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001013.Properties.MaxLength = 2
        Me.txtDN001013.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001013.TabIndex = 25
        '
        'txtDN001012
        '
        Me.txtDN001012.Location = New System.Drawing.Point(478, 42)
        Me.txtDN001012.Name = "txtDN001012"
        Me.txtDN001012.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001012.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001012.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001012.Properties.MaxLength = 2
        Me.txtDN001012.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001012.TabIndex = 23
        '
        'txtDN001011
        '
        Me.txtDN001011.Location = New System.Drawing.Point(436, 42)
        Me.txtDN001011.Name = "txtDN001011"
        Me.txtDN001011.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001011.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001011.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001011.Properties.MaxLength = 2
        Me.txtDN001011.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001011.TabIndex = 21
        '
        'txtDN001010
        '
        Me.txtDN001010.Location = New System.Drawing.Point(393, 42)
        Me.txtDN001010.Name = "txtDN001010"
        Me.txtDN001010.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001010.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001010.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001010.Properties.MaxLength = 2
        Me.txtDN001010.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001010.TabIndex = 19
        '
        'txtDN001009
        '
        Me.txtDN001009.Location = New System.Drawing.Point(348, 42)
        Me.txtDN001009.Name = "txtDN001009"
        Me.txtDN001009.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001009.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001009.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001009.Properties.MaxLength = 2
        Me.txtDN001009.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001009.TabIndex = 17
        '
        'txtDN001008
        '
        Me.txtDN001008.Location = New System.Drawing.Point(306, 42)
        Me.txtDN001008.Name = "txtDN001008"
        Me.txtDN001008.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001008.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001008.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001008.Properties.MaxLength = 2
        Me.txtDN001008.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001008.TabIndex = 15
        '
        'txtDN001007
        '
        Me.txtDN001007.Location = New System.Drawing.Point(263, 42)
        Me.txtDN001007.Name = "txtDN001007"
        Me.txtDN001007.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001007.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001007.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001007.Properties.MaxLength = 2
        Me.txtDN001007.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001007.TabIndex = 13
        '
        'txtDN001006
        '
        Me.txtDN001006.Location = New System.Drawing.Point(220, 42)
        Me.txtDN001006.Name = "txtDN001006"
        Me.txtDN001006.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001006.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001006.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001006.Properties.MaxLength = 2
        Me.txtDN001006.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001006.TabIndex = 11
        '
        'txtDN001005
        '
        Me.txtDN001005.Location = New System.Drawing.Point(178, 42)
        Me.txtDN001005.Name = "txtDN001005"
        Me.txtDN001005.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001005.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001005.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001005.Properties.MaxLength = 2
        Me.txtDN001005.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001005.TabIndex = 9
        '
        'txtDN001004
        '
        Me.txtDN001004.Location = New System.Drawing.Point(135, 42)
        Me.txtDN001004.Name = "txtDN001004"
        Me.txtDN001004.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001004.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001004.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001004.Properties.MaxLength = 2
        Me.txtDN001004.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001004.TabIndex = 7
        '
        'txtDN001003
        '
        Me.txtDN001003.Location = New System.Drawing.Point(90, 42)
        Me.txtDN001003.Name = "txtDN001003"
        Me.txtDN001003.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001003.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001003.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001003.Properties.MaxLength = 2
        Me.txtDN001003.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001003.TabIndex = 5
        '
        'txtDN001002
        '
        Me.txtDN001002.Location = New System.Drawing.Point(48, 42)
        Me.txtDN001002.Name = "txtDN001002"
        Me.txtDN001002.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001002.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001002.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001002.Properties.MaxLength = 2
        Me.txtDN001002.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001002.TabIndex = 3
        '
        'txtDN001001
        '
        Me.txtDN001001.Location = New System.Drawing.Point(5, 42)
        Me.txtDN001001.Name = "txtDN001001"
        Me.txtDN001001.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDN001001.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDN001001.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001001.Properties.MaxLength = 2
        Me.txtDN001001.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001001.TabIndex = 1
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(567, 108)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(30, 16)
        Me.Label64.TabIndex = 106
        Me.Label64.Text = "54"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label805
        '
        Me.Label805.BackColor = System.Drawing.Color.Transparent
        Me.Label805.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label805.Location = New System.Drawing.Point(524, 108)
        Me.Label805.Name = "Label805"
        Me.Label805.Size = New System.Drawing.Size(30, 16)
        Me.Label805.TabIndex = 104
        Me.Label805.Text = "53"
        Me.Label805.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label804
        '
        Me.Label804.BackColor = System.Drawing.Color.Transparent
        Me.Label804.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label804.Location = New System.Drawing.Point(481, 108)
        Me.Label804.Name = "Label804"
        Me.Label804.Size = New System.Drawing.Size(30, 16)
        Me.Label804.TabIndex = 102
        Me.Label804.Text = "52"
        Me.Label804.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label803
        '
        Me.Label803.BackColor = System.Drawing.Color.Transparent
        Me.Label803.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label803.Location = New System.Drawing.Point(438, 108)
        Me.Label803.Name = "Label803"
        Me.Label803.Size = New System.Drawing.Size(30, 16)
        Me.Label803.TabIndex = 100
        Me.Label803.Text = "51"
        Me.Label803.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label802
        '
        Me.Label802.BackColor = System.Drawing.Color.Transparent
        Me.Label802.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label802.Location = New System.Drawing.Point(395, 108)
        Me.Label802.Name = "Label802"
        Me.Label802.Size = New System.Drawing.Size(30, 16)
        Me.Label802.TabIndex = 98
        Me.Label802.Text = "50"
        Me.Label802.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label801
        '
        Me.Label801.BackColor = System.Drawing.Color.Transparent
        Me.Label801.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label801.Location = New System.Drawing.Point(352, 108)
        Me.Label801.Name = "Label801"
        Me.Label801.Size = New System.Drawing.Size(30, 16)
        Me.Label801.TabIndex = 96
        Me.Label801.Text = "49"
        Me.Label801.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label800
        '
        Me.Label800.BackColor = System.Drawing.Color.Transparent
        Me.Label800.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label800.Location = New System.Drawing.Point(309, 108)
        Me.Label800.Name = "Label800"
        Me.Label800.Size = New System.Drawing.Size(30, 16)
        Me.Label800.TabIndex = 94
        Me.Label800.Text = "48"
        Me.Label800.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label799
        '
        Me.Label799.BackColor = System.Drawing.Color.Transparent
        Me.Label799.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label799.Location = New System.Drawing.Point(266, 108)
        Me.Label799.Name = "Label799"
        Me.Label799.Size = New System.Drawing.Size(30, 16)
        Me.Label799.TabIndex = 92
        Me.Label799.Text = "47"
        Me.Label799.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label677
        '
        Me.Label677.BackColor = System.Drawing.Color.Transparent
        Me.Label677.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label677.Location = New System.Drawing.Point(223, 108)
        Me.Label677.Name = "Label677"
        Me.Label677.Size = New System.Drawing.Size(30, 16)
        Me.Label677.TabIndex = 90
        Me.Label677.Text = "46"
        Me.Label677.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label676
        '
        Me.Label676.BackColor = System.Drawing.Color.Transparent
        Me.Label676.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label676.Location = New System.Drawing.Point(180, 108)
        Me.Label676.Name = "Label676"
        Me.Label676.Size = New System.Drawing.Size(30, 16)
        Me.Label676.TabIndex = 88
        Me.Label676.Text = "45"
        Me.Label676.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label675
        '
        Me.Label675.BackColor = System.Drawing.Color.Transparent
        Me.Label675.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label675.Location = New System.Drawing.Point(137, 108)
        Me.Label675.Name = "Label675"
        Me.Label675.Size = New System.Drawing.Size(30, 16)
        Me.Label675.TabIndex = 86
        Me.Label675.Text = "44"
        Me.Label675.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label637
        '
        Me.Label637.AutoSize = True
        Me.Label637.BackColor = System.Drawing.Color.Transparent
        Me.Label637.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label637.Location = New System.Drawing.Point(217, 150)
        Me.Label637.Name = "Label637"
        Me.Label637.Size = New System.Drawing.Size(436, 13)
        Me.Label637.TabIndex = 110
        Me.Label637.Text = "Fare doppio clic sul codice compilato per riportare la sua descrizione nel campo a" & _
    "nnotazioni"
        Me.Label637.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label634
        '
        Me.Label634.BackColor = System.Drawing.Color.Transparent
        Me.Label634.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label634.Location = New System.Drawing.Point(94, 108)
        Me.Label634.Name = "Label634"
        Me.Label634.Size = New System.Drawing.Size(30, 16)
        Me.Label634.TabIndex = 84
        Me.Label634.Text = "43"
        Me.Label634.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label635
        '
        Me.Label635.BackColor = System.Drawing.Color.Transparent
        Me.Label635.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label635.Location = New System.Drawing.Point(51, 108)
        Me.Label635.Name = "Label635"
        Me.Label635.Size = New System.Drawing.Size(30, 16)
        Me.Label635.TabIndex = 82
        Me.Label635.Text = "42"
        Me.Label635.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label636
        '
        Me.Label636.BackColor = System.Drawing.Color.Transparent
        Me.Label636.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label636.Location = New System.Drawing.Point(8, 108)
        Me.Label636.Name = "Label636"
        Me.Label636.Size = New System.Drawing.Size(30, 16)
        Me.Label636.TabIndex = 80
        Me.Label636.Text = "41"
        Me.Label636.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label191
        '
        Me.Label191.BackColor = System.Drawing.Color.Transparent
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.Location = New System.Drawing.Point(823, 65)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(30, 16)
        Me.Label191.TabIndex = 78
        Me.Label191.Text = "40"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label192
        '
        Me.Label192.BackColor = System.Drawing.Color.Transparent
        Me.Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.Location = New System.Drawing.Point(782, 65)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(30, 16)
        Me.Label192.TabIndex = 76
        Me.Label192.Text = "39"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label193
        '
        Me.Label193.BackColor = System.Drawing.Color.Transparent
        Me.Label193.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.Location = New System.Drawing.Point(739, 65)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(30, 16)
        Me.Label193.TabIndex = 74
        Me.Label193.Text = "38"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label194
        '
        Me.Label194.BackColor = System.Drawing.Color.Transparent
        Me.Label194.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.Location = New System.Drawing.Point(696, 65)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(30, 16)
        Me.Label194.TabIndex = 72
        Me.Label194.Text = "37"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label195
        '
        Me.Label195.BackColor = System.Drawing.Color.Transparent
        Me.Label195.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.Location = New System.Drawing.Point(653, 65)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(30, 16)
        Me.Label195.TabIndex = 70
        Me.Label195.Text = "36"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label196
        '
        Me.Label196.BackColor = System.Drawing.Color.Transparent
        Me.Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.Location = New System.Drawing.Point(610, 65)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(30, 16)
        Me.Label196.TabIndex = 68
        Me.Label196.Text = "35"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label197
        '
        Me.Label197.BackColor = System.Drawing.Color.Transparent
        Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.Location = New System.Drawing.Point(567, 65)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(30, 16)
        Me.Label197.TabIndex = 66
        Me.Label197.Text = "34"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label198
        '
        Me.Label198.BackColor = System.Drawing.Color.Transparent
        Me.Label198.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.Location = New System.Drawing.Point(524, 65)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(30, 16)
        Me.Label198.TabIndex = 64
        Me.Label198.Text = "33"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label199
        '
        Me.Label199.BackColor = System.Drawing.Color.Transparent
        Me.Label199.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.Location = New System.Drawing.Point(481, 65)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(30, 16)
        Me.Label199.TabIndex = 62
        Me.Label199.Text = "32"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label200
        '
        Me.Label200.BackColor = System.Drawing.Color.Transparent
        Me.Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.Location = New System.Drawing.Point(438, 65)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(30, 16)
        Me.Label200.TabIndex = 60
        Me.Label200.Text = "31"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label201
        '
        Me.Label201.BackColor = System.Drawing.Color.Transparent
        Me.Label201.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.Location = New System.Drawing.Point(395, 65)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(30, 16)
        Me.Label201.TabIndex = 58
        Me.Label201.Text = "30"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label202
        '
        Me.Label202.BackColor = System.Drawing.Color.Transparent
        Me.Label202.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.Location = New System.Drawing.Point(352, 65)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(30, 16)
        Me.Label202.TabIndex = 56
        Me.Label202.Text = "29"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label203
        '
        Me.Label203.BackColor = System.Drawing.Color.Transparent
        Me.Label203.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.Location = New System.Drawing.Point(309, 65)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(30, 16)
        Me.Label203.TabIndex = 54
        Me.Label203.Text = "28"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label204
        '
        Me.Label204.BackColor = System.Drawing.Color.Transparent
        Me.Label204.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.Location = New System.Drawing.Point(266, 65)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(30, 16)
        Me.Label204.TabIndex = 52
        Me.Label204.Text = "27"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label205
        '
        Me.Label205.BackColor = System.Drawing.Color.Transparent
        Me.Label205.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.Location = New System.Drawing.Point(223, 65)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(30, 16)
        Me.Label205.TabIndex = 50
        Me.Label205.Text = "26"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label206
        '
        Me.Label206.BackColor = System.Drawing.Color.Transparent
        Me.Label206.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.Location = New System.Drawing.Point(180, 65)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(30, 16)
        Me.Label206.TabIndex = 48
        Me.Label206.Text = "25"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label207
        '
        Me.Label207.BackColor = System.Drawing.Color.Transparent
        Me.Label207.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.Location = New System.Drawing.Point(137, 65)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(30, 16)
        Me.Label207.TabIndex = 46
        Me.Label207.Text = "24"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label208
        '
        Me.Label208.BackColor = System.Drawing.Color.Transparent
        Me.Label208.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.Location = New System.Drawing.Point(94, 65)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(30, 16)
        Me.Label208.TabIndex = 44
        Me.Label208.Text = "23"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label451
        '
        Me.Label451.BackColor = System.Drawing.Color.Transparent
        Me.Label451.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label451.Location = New System.Drawing.Point(51, 65)
        Me.Label451.Name = "Label451"
        Me.Label451.Size = New System.Drawing.Size(30, 16)
        Me.Label451.TabIndex = 42
        Me.Label451.Text = "22"
        Me.Label451.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label633
        '
        Me.Label633.BackColor = System.Drawing.Color.Transparent
        Me.Label633.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label633.Location = New System.Drawing.Point(8, 65)
        Me.Label633.Name = "Label633"
        Me.Label633.Size = New System.Drawing.Size(30, 16)
        Me.Label633.TabIndex = 40
        Me.Label633.Text = "21"
        Me.Label633.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label190
        '
        Me.Label190.BackColor = System.Drawing.Color.Transparent
        Me.Label190.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.Location = New System.Drawing.Point(823, 23)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(30, 16)
        Me.Label190.TabIndex = 38
        Me.Label190.Text = "20"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label189
        '
        Me.Label189.BackColor = System.Drawing.Color.Transparent
        Me.Label189.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.Location = New System.Drawing.Point(782, 23)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(30, 16)
        Me.Label189.TabIndex = 36
        Me.Label189.Text = "19"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label183
        '
        Me.Label183.BackColor = System.Drawing.Color.Transparent
        Me.Label183.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.Location = New System.Drawing.Point(739, 23)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(30, 16)
        Me.Label183.TabIndex = 34
        Me.Label183.Text = "18"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label184
        '
        Me.Label184.BackColor = System.Drawing.Color.Transparent
        Me.Label184.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.Location = New System.Drawing.Point(696, 23)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(30, 16)
        Me.Label184.TabIndex = 32
        Me.Label184.Text = "17"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label185
        '
        Me.Label185.BackColor = System.Drawing.Color.Transparent
        Me.Label185.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.Location = New System.Drawing.Point(653, 23)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(30, 16)
        Me.Label185.TabIndex = 30
        Me.Label185.Text = "16"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label186
        '
        Me.Label186.BackColor = System.Drawing.Color.Transparent
        Me.Label186.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(610, 23)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(30, 16)
        Me.Label186.TabIndex = 28
        Me.Label186.Text = "15"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.Transparent
        Me.Label187.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.Location = New System.Drawing.Point(567, 23)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(30, 16)
        Me.Label187.TabIndex = 26
        Me.Label187.Text = "14"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label188
        '
        Me.Label188.BackColor = System.Drawing.Color.Transparent
        Me.Label188.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.Location = New System.Drawing.Point(524, 23)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(30, 16)
        Me.Label188.TabIndex = 24
        Me.Label188.Text = "13"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label177
        '
        Me.Label177.BackColor = System.Drawing.Color.Transparent
        Me.Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(481, 23)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(30, 16)
        Me.Label177.TabIndex = 22
        Me.Label177.Text = "12"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label178
        '
        Me.Label178.BackColor = System.Drawing.Color.Transparent
        Me.Label178.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.Location = New System.Drawing.Point(438, 23)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(30, 16)
        Me.Label178.TabIndex = 20
        Me.Label178.Text = "11"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label179
        '
        Me.Label179.BackColor = System.Drawing.Color.Transparent
        Me.Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.Location = New System.Drawing.Point(395, 23)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(30, 16)
        Me.Label179.TabIndex = 18
        Me.Label179.Text = "10"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label180
        '
        Me.Label180.BackColor = System.Drawing.Color.Transparent
        Me.Label180.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.Location = New System.Drawing.Point(352, 23)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(30, 16)
        Me.Label180.TabIndex = 16
        Me.Label180.Text = "9"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label181
        '
        Me.Label181.BackColor = System.Drawing.Color.Transparent
        Me.Label181.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.Location = New System.Drawing.Point(309, 23)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(30, 16)
        Me.Label181.TabIndex = 14
        Me.Label181.Text = "8"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label182
        '
        Me.Label182.BackColor = System.Drawing.Color.Transparent
        Me.Label182.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.Location = New System.Drawing.Point(266, 23)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(30, 16)
        Me.Label182.TabIndex = 12
        Me.Label182.Text = "7"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label174
        '
        Me.Label174.BackColor = System.Drawing.Color.Transparent
        Me.Label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.Location = New System.Drawing.Point(223, 23)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(30, 16)
        Me.Label174.TabIndex = 10
        Me.Label174.Text = "6"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label175
        '
        Me.Label175.BackColor = System.Drawing.Color.Transparent
        Me.Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.Location = New System.Drawing.Point(180, 23)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(30, 16)
        Me.Label175.TabIndex = 8
        Me.Label175.Text = "5"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label176
        '
        Me.Label176.BackColor = System.Drawing.Color.Transparent
        Me.Label176.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.Location = New System.Drawing.Point(137, 23)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(30, 16)
        Me.Label176.TabIndex = 6
        Me.Label176.Text = "4"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label173
        '
        Me.Label173.BackColor = System.Drawing.Color.Transparent
        Me.Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.Location = New System.Drawing.Point(94, 23)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(30, 16)
        Me.Label173.TabIndex = 4
        Me.Label173.Text = "3"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label172
        '
        Me.Label172.BackColor = System.Drawing.Color.Transparent
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.Location = New System.Drawing.Point(51, 23)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(30, 16)
        Me.Label172.TabIndex = 2
        Me.Label172.Text = "2"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label171
        '
        Me.Label171.BackColor = System.Drawing.Color.Transparent
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(8, 23)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(30, 16)
        Me.Label171.TabIndex = 0
        Me.Label171.Text = "1"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl50
        '
        Me.GroupControl50.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl50.Controls.Add(Me.txtANNOTAZIONI)
        Me.GroupControl50.Location = New System.Drawing.Point(5, 166)
        Me.GroupControl50.Name = "GroupControl50"
        Me.GroupControl50.Size = New System.Drawing.Size(855, 337)
        Me.GroupControl50.TabIndex = 112
        Me.GroupControl50.Text = "Annotazioni"
        '
        'txtANNOTAZIONI
        '
        Me.txtANNOTAZIONI.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtANNOTAZIONI.Location = New System.Drawing.Point(5, 26)
        Me.txtANNOTAZIONI.MenuManager = Me.RibbonControlCU
        Me.txtANNOTAZIONI.Name = "txtANNOTAZIONI"
        Me.txtANNOTAZIONI.Size = New System.Drawing.Size(845, 306)
        Me.txtANNOTAZIONI.TabIndex = 0
        '
        'tabH
        '
        Me.tabH.Controls.Add(Me.UiTabPageH)
        Me.tabH.Name = "tabH"
        Me.tabH.Size = New System.Drawing.Size(886, 592)
        Me.tabH.Text = "Lavoro Autonomo Provvigioni e Redditi Diversi"
        '
        'UiTabPageH
        '
        Me.UiTabPageH.AppearancePage.Header.Options.UseTextOptions = True
        Me.UiTabPageH.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.UiTabPageH.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiTabPageH.Location = New System.Drawing.Point(0, 0)
        Me.UiTabPageH.MultiLine = DevExpress.Utils.DefaultBoolean.[True]
        Me.UiTabPageH.Name = "UiTabPageH"
        Me.UiTabPageH.SelectedTabPage = Me.UiTabPageH1
        Me.UiTabPageH.Size = New System.Drawing.Size(886, 592)
        Me.UiTabPageH.TabIndex = 0
        Me.UiTabPageH.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.UiTabPageH1, Me.UiTabPageH2, Me.UiTabPageH3})
        '
        'UiTabPageH1
        '
        Me.UiTabPageH1.Controls.Add(Me.GroupControl52)
        Me.UiTabPageH1.Controls.Add(Me.GroupControl51)
        Me.UiTabPageH1.Controls.Add(Me.GroupControl9)
        Me.UiTabPageH1.Name = "UiTabPageH1"
        Me.UiTabPageH1.Size = New System.Drawing.Size(884, 567)
        Me.UiTabPageH1.Text = "Tipologia Reddituale - Dati Fiscali"
        '
        'GroupControl52
        '
        Me.GroupControl52.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl52.Controls.Add(Me.Label68)
        Me.GroupControl52.Controls.Add(Me.cmbAU001001)
        Me.GroupControl52.Location = New System.Drawing.Point(330, 3)
        Me.GroupControl52.Name = "GroupControl52"
        Me.GroupControl52.Size = New System.Drawing.Size(551, 55)
        Me.GroupControl52.TabIndex = 1
        Me.GroupControl52.Text = "TIPOLOGIA REDDITUALE"
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(5, 30)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(61, 13)
        Me.Label68.TabIndex = 0
        Me.Label68.Text = "1 - Causale"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbAU001001
        '
        Me.cmbAU001001.Location = New System.Drawing.Point(72, 27)
        Me.cmbAU001001.Name = "cmbAU001001"
        Me.cmbAU001001.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAU001001.Size = New System.Drawing.Size(472, 20)
        Me.cmbAU001001.TabIndex = 1
        '
        'GroupControl51
        '
        Me.GroupControl51.Controls.Add(Me.cmdEliminaModuloH)
        Me.GroupControl51.Controls.Add(Me.cmdNuovoModuloH)
        Me.GroupControl51.Controls.Add(Me.udNModuliH)
        Me.GroupControl51.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl51.Name = "GroupControl51"
        Me.GroupControl51.Size = New System.Drawing.Size(321, 55)
        Me.GroupControl51.TabIndex = 0
        Me.GroupControl51.Text = "Numero Modulo"
        '
        'cmdEliminaModuloH
        '
        Me.cmdEliminaModuloH.Location = New System.Drawing.Point(197, 26)
        Me.cmdEliminaModuloH.Name = "cmdEliminaModuloH"
        Me.cmdEliminaModuloH.Size = New System.Drawing.Size(114, 21)
        Me.cmdEliminaModuloH.TabIndex = 2
        Me.cmdEliminaModuloH.Text = "Elimina modulo"
        '
        'cmdNuovoModuloH
        '
        Me.cmdNuovoModuloH.Location = New System.Drawing.Point(77, 26)
        Me.cmdNuovoModuloH.Name = "cmdNuovoModuloH"
        Me.cmdNuovoModuloH.Size = New System.Drawing.Size(114, 21)
        Me.cmdNuovoModuloH.TabIndex = 1
        Me.cmdNuovoModuloH.Text = "Aggiungi modulo"
        '
        'udNModuliH
        '
        Me.udNModuliH.Location = New System.Drawing.Point(7, 26)
        Me.udNModuliH.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.udNModuliH.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.udNModuliH.Name = "udNModuliH"
        Me.udNModuliH.Size = New System.Drawing.Size(64, 21)
        Me.udNModuliH.TabIndex = 0
        Me.udNModuliH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.udNModuliH.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupControl9
        '
        Me.GroupControl9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl9.Controls.Add(Me.txtAU001022)
        Me.GroupControl9.Controls.Add(Me.txtAU001021)
        Me.GroupControl9.Controls.Add(Me.txtAU001020)
        Me.GroupControl9.Controls.Add(Me.txtAU001019)
        Me.GroupControl9.Controls.Add(Me.txtAU001018)
        Me.GroupControl9.Controls.Add(Me.txtAU001017)
        Me.GroupControl9.Controls.Add(Me.txtAU001016)
        Me.GroupControl9.Controls.Add(Me.txtAU001015)
        Me.GroupControl9.Controls.Add(Me.txtAU001014)
        Me.GroupControl9.Controls.Add(Me.txtAU001013)
        Me.GroupControl9.Controls.Add(Me.txtAU001012)
        Me.GroupControl9.Controls.Add(Me.txtAU001011)
        Me.GroupControl9.Controls.Add(Me.txtAU001010)
        Me.GroupControl9.Controls.Add(Me.txtAU001009)
        Me.GroupControl9.Controls.Add(Me.txtAU001008)
        Me.GroupControl9.Controls.Add(Me.txtAU001007)
        Me.GroupControl9.Controls.Add(Me.cmbAU001006)
        Me.GroupControl9.Controls.Add(Me.txtAU001005)
        Me.GroupControl9.Controls.Add(Me.txtAU001004)
        Me.GroupControl9.Controls.Add(Me.txtAU001002)
        Me.GroupControl9.Controls.Add(Me.chkAU001003)
        Me.GroupControl9.Controls.Add(Me.Label806)
        Me.GroupControl9.Controls.Add(Me.Label87)
        Me.GroupControl9.Controls.Add(Me.Label88)
        Me.GroupControl9.Controls.Add(Me.Label86)
        Me.GroupControl9.Controls.Add(Me.Label83)
        Me.GroupControl9.Controls.Add(Me.Label82)
        Me.GroupControl9.Controls.Add(Me.Label81)
        Me.GroupControl9.Controls.Add(Me.Label80)
        Me.GroupControl9.Controls.Add(Me.Label79)
        Me.GroupControl9.Controls.Add(Me.Label78)
        Me.GroupControl9.Controls.Add(Me.Label77)
        Me.GroupControl9.Controls.Add(Me.Label76)
        Me.GroupControl9.Controls.Add(Me.Label75)
        Me.GroupControl9.Controls.Add(Me.Label72)
        Me.GroupControl9.Controls.Add(Me.Label71)
        Me.GroupControl9.Controls.Add(Me.Label70)
        Me.GroupControl9.Controls.Add(Me.Label65)
        Me.GroupControl9.Controls.Add(Me.Label69)
        Me.GroupControl9.Controls.Add(Me.Label67)
        Me.GroupControl9.Controls.Add(Me.Label66)
        Me.GroupControl9.Location = New System.Drawing.Point(3, 64)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(878, 500)
        Me.GroupControl9.TabIndex = 2
        Me.GroupControl9.Text = "DATI FISCALI"
        '
        'txtAU001022
        '
        Me.txtAU001022.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAU001022.Location = New System.Drawing.Point(384, 355)
        Me.txtAU001022.Name = "txtAU001022"
        Me.txtAU001022.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001022.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001022.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001022.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtAU001022.Properties.MaskSettings.Set("mask", "n")
        Me.txtAU001022.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtAU001022.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtAU001022.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtAU001022.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtAU001022.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtAU001022.Properties.MaxLength = 11
        Me.txtAU001022.Properties.NullText = "0"
        Me.txtAU001022.Properties.NullValuePrompt = "0"
    End Sub
End Class
