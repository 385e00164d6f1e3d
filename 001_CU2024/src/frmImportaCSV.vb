<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmImportaCSV
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' InitializeComponent must run first: every WithEvents control field below stays Nothing until
    ''' it does.
    ''' </summary>
    Public Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().

    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' InitializeComponent never assigns components, so it is Nothing here and this check keeps
        ' Dispose from throwing.
        If disposing AndAlso components IsNot Nothing Then
            ' Disposing the container also disposes every component that was added to it.
            components.Dispose()
        End If
        ' Call the base class on both paths, so the form and the controls in its Controls
        ' collection are still released.
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.chkIntestazioneSuPrimaRigaCSV = New DevExpress.XtraEditors.CheckEdit()
        Me.cmdImporta = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdGeneraFileEsempio = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.optQuadroL = New System.Windows.Forms.RadioButton()
        Me.optQuadroH = New System.Windows.Forms.RadioButton()
        Me.optQuadroGNote = New System.Windows.Forms.RadioButton()
        Me.optQuadroG = New System.Windows.Forms.RadioButton()
        Me.cmdSpecifiche = New DevExpress.XtraEditors.SimpleButton()
        Me.SaveFileDialogCSV = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialogCSV = New System.Windows.Forms.OpenFileDialog()
        Me.chkTipo = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkIntestazioneSuPrimaRigaCSV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.chkTipo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Label1)
        Me.GroupControl1.Controls.Add(Me.Label10)
        Me.GroupControl1.Controls.Add(Me.Label9)
        Me.GroupControl1.Controls.Add(Me.Label5)
        Me.GroupControl1.Controls.Add(Me.Label8)
        Me.GroupControl1.Location = New System.Drawing.Point(632, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(255, 210)
        Me.GroupControl1.TabIndex = 7
        Me.GroupControl1.Text = "Legenda"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 163)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(201, 33)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Il campo Annotazioni va compilato tra doppi apici (ex. ""Aaaa Aaaa"")"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(5, 128)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(116, 13)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "Campi Si/No: Si=X "
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(5, 78)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(245, 53)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "Stati Esteri = XXX (indicare i codici presenti ""nell'Elenco dei Paesi e Territori" & _
    " esteri""  del modello UNICO)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(5, 58)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Importi = 999999,99"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(5, 28)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(245, 26)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Date = GG/MM/AAAAA, MM/AA, MM/AAAA e GG/MM"
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.Location = New System.Drawing.Point(12, 263)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Size = New System.Drawing.Size(870, 18)
        Me.ProgressBarControl1.TabIndex = 11
        '
        'chkIntestazioneSuPrimaRigaCSV
        '
        Me.chkIntestazioneSuPrimaRigaCSV.EditValue = True
        Me.chkIntestazioneSuPrimaRigaCSV.Location = New System.Drawing.Point(684, 233)
        Me.chkIntestazioneSuPrimaRigaCSV.Name = "chkIntestazioneSuPrimaRigaCSV"
        Me.chkIntestazioneSuPrimaRigaCSV.Properties.Caption = "Escludi prima riga (Titoli dei campi)"
        Me.chkIntestazioneSuPrimaRigaCSV.Size = New System.Drawing.Size(198, 20)
        Me.chkIntestazioneSuPrimaRigaCSV.TabIndex = 9
        '
        'cmdImporta
        '
        Me.cmdImporta.Location = New System.Drawing.Point(560, 228)
        Me.cmdImporta.Name = "cmdImporta"
        Me.cmdImporta.Size = New System.Drawing.Size(118, 29)
        Me.cmdImporta.TabIndex = 10
        Me.cmdImporta.Text = "&Importa"
        '
        'cmdGeneraFileEsempio
        '
        Me.cmdGeneraFileEsempio.Location = New System.Drawing.Point(12, 228)
        Me.cmdGeneraFileEsempio.Name = "cmdGeneraFileEsempio"
        Me.cmdGeneraFileEsempio.Size = New System.Drawing.Size(146, 29)
        Me.cmdGeneraFileEsempio.TabIndex = 8
        Me.cmdGeneraFileEsempio.Text = "&Genera file di esempio"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.Label3)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 165)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(614, 57)
        Me.GroupControl2.TabIndex = 6
        Me.GroupControl2.Text = "N.B."
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(5, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(533, 31)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "I file da importare devono essere con estensione .CSV e i campi devono essere del" & _
    "imitati dal punto e virgola (;), devono poi rispettare il numero di campi previst" & _
    "o da ogni quadro. "
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.chkTipo)
        Me.GroupControl3.Controls.Add(Me.optQuadroL)
        Me.GroupControl3.Controls.Add(Me.optQuadroH)
        Me.GroupControl3.Controls.Add(Me.optQuadroGNote)
        Me.GroupControl3.Controls.Add(Me.optQuadroG)
        Me.GroupControl3.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(614, 147)
        Me.GroupControl3.TabIndex = 12
        Me.GroupControl3.Text = "Quadri da importare"
        '
        'optQuadroL
        '
        Me.optQuadroL.AutoSize = True
        Me.optQuadroL.Location = New System.Drawing.Point(5, 95)
        Me.optQuadroL.Name = "optQuadroL"
        Me.optQuadroL.Size = New System.Drawing.Size(292, 17)
        Me.optQuadroL.TabIndex = 0
        Me.optQuadroL.Text = "Certificazione redditi - Locazioni brevi  (N. Campi = 130)"
        Me.optQuadroL.UseVisualStyleBackColor = True
        '
        'optQuadroH
        '
        Me.optQuadroH.AutoSize = True
        Me.optQuadroH.Location = New System.Drawing.Point(5, 72)
        Me.optQuadroH.Name = "optQuadroH"
        Me.optQuadroH.Size = New System.Drawing.Size(389, 17)
        Me.optQuadroH.TabIndex = 0
        Me.optQuadroH.Text = "Certificazione lavoro autonomo, provvigioni e redditi diversi (N. Campi = 90)"
        Me.optQuadroH.UseVisualStyleBackColor = True
        '
        'optQuadroGNote
        '
        Me.optQuadroGNote.AutoSize = True
        Me.optQuadroGNote.Location = New System.Drawing.Point(5, 49)
        Me.optQuadroGNote.Name = "optQuadroGNote"
        Me.optQuadroGNote.Size = New System.Drawing.Size(533, 17)
        Me.optQuadroGNote.TabIndex = 0
        Me.optQuadroGNote.Text = "Solo campo Annotazioni per Certificazione lavoro dipendente, assimilati e assiste" & _
    "nza fiscale (N. Campi = 2)"
        Me.optQuadroGNote.UseVisualStyleBackColor = True
        '
        'optQuadroG
        '
        Me.optQuadroG.AutoSize = True
        Me.optQuadroG.Checked = True
        Me.optQuadroG.Location = New System.Drawing.Point(5, 26)
        Me.optQuadroG.Name = "optQuadroG"
        Me.optQuadroG.Size = New System.Drawing.Size(410, 17)
        Me.optQuadroG.TabIndex = 0
        Me.optQuadroG.TabStop = True
        Me.optQuadroG.Text = "Certificazione lavoro dipendente, assimilati e assistenza fiscale (N. Campi = 727)" & _
    ""
        Me.optQuadroG.UseVisualStyleBackColor = True
        '
        'cmdSpecifiche
        '
        Me.cmdSpecifiche.Location = New System.Drawing.Point(164, 228)
        Me.cmdSpecifiche.Name = "cmdSpecifiche"
        Me.cmdSpecifiche.Size = New System.Drawing.Size(146, 29)
        Me.cmdSpecifiche.TabIndex = 13
        Me.cmdSpecifiche.Text = "&Specifiche tecniche"
        '
        'SaveFileDialogCSV
        '
        Me.SaveFileDialogCSV.Filter = "Testo delimitato (*.csv)|*.csv"
        '
        'OpenFileDialogCSV
        '
        Me.OpenFileDialogCSV.Filter = "Testo delimitato (*.csv)|*.csv"
        '
        'chkTipo
        '
        Me.chkTipo.Enabled = False
        Me.chkTipo.Location = New System.Drawing.Point(5, 118)
        Me.chkTipo.Name = "chkTipo"
        Me.chkTipo.Properties.Caption = "Tracciato con campi Tipo,  Protocollo cert. da sostituire/annullare e Protocollo " & _
    "documento  (N. Campi da aggiungere 3)"
        Me.chkTipo.Size = New System.Drawing.Size(595, 20)
        Me.chkTipo.TabIndex = 10
        '
        'frmImportaCSV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(899, 293)
        Me.Controls.Add(Me.cmdSpecifiche)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.ProgressBarControl1)
        Me.Controls.Add(Me.chkIntestazioneSuPrimaRigaCSV)
        Me.Controls.Add(Me.cmdImporta)
        Me.Controls.Add(Me.cmdGeneraFileEsempio)
        Me.Controls.Add(Me.GroupControl2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Image = Global.CU2024.My.Resources.Resources.CU2024
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmImportaCSV"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Import percipienti da file .CSV"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIntestazioneSuPrimaRigaCSV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.chkTipo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    ''' <summary>
    ''' Declared WithEvents so that Handles clauses bind to these fields, and assigning a new
    ''' instance moves those handlers to it.
    ''' </summary>
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' Label1 says the Annotazioni field goes in double quotes; with Label10, Label9, Label5 and
    ''' Label8 it forms the legend in GroupControl1, which gives the formats for yes/no fields,
    ''' foreign state codes, amounts and dates.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' InitializeComponent sets no range or value on this progress bar.
    ''' </summary>
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    ''' <summary>
    ''' EditValue starts True, so the caption's option to skip the first CSV row of field titles is
    ''' on by default.
    ''' </summary>
    Friend WithEvents chkIntestazioneSuPrimaRigaCSV As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmdImporta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdGeneraFileEsempio As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' All four radio buttons share GroupControl3 as parent, so only one can be checked at a time;
    ''' optQuadroG starts checked, and each caption states its field count (130, 90, 2, 727).
    ''' </summary>
    Friend WithEvents optQuadroL As System.Windows.Forms.RadioButton
    Friend WithEvents optQuadroH As System.Windows.Forms.RadioButton
    Friend WithEvents optQuadroGNote As System.Windows.Forms.RadioButton
    Friend WithEvents optQuadroG As System.Windows.Forms.RadioButton
    Friend WithEvents cmdSpecifiche As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Its filter lists only *.csv files, the same filter set on OpenFileDialogCSV.
    ''' </summary>
    Friend WithEvents SaveFileDialogCSV As System.Windows.Forms.SaveFileDialog
End Class
