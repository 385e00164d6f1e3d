<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportaAziendeDaCSV
    Inherits DevExpress.XtraEditors.XtraForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.chkIntestazioneSuPrimaRigaCSV = New DevExpress.XtraEditors.CheckEdit()
        Me.cmdImporta = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdGeneraFileEsempio = New DevExpress.XtraEditors.SimpleButton()
        Me.SaveFileDialogCSV = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialogCSV = New System.Windows.Forms.OpenFileDialog()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkIntestazioneSuPrimaRigaCSV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Label3)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(484, 82)
        Me.GroupControl1.TabIndex = 9
        Me.GroupControl1.Text = "N.B."
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(5, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(474, 57)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "I file da importare devono essere con estensione .CSV e i campi devono essere del" &
    "imitati dal punto e virgola (;), devono poi rispettare il numero di campi previst" &
    "o da ogni quadro. "
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.Location = New System.Drawing.Point(12, 135)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Size = New System.Drawing.Size(484, 18)
        Me.ProgressBarControl1.TabIndex = 13
        '
        'chkIntestazioneSuPrimaRigaCSV
        '
        Me.chkIntestazioneSuPrimaRigaCSV.EditValue = True
        Me.chkIntestazioneSuPrimaRigaCSV.Location = New System.Drawing.Point(174, 105)
        Me.chkIntestazioneSuPrimaRigaCSV.Name = "chkIntestazioneSuPrimaRigaCSV"
        Me.chkIntestazioneSuPrimaRigaCSV.Properties.Caption = "Escludi prima riga (Titoli dei campi)"
        Me.chkIntestazioneSuPrimaRigaCSV.Size = New System.Drawing.Size(198, 20)
        Me.chkIntestazioneSuPrimaRigaCSV.TabIndex = 11
        '
        'cmdImporta
        '
        Me.cmdImporta.Location = New System.Drawing.Point(378, 100)
        Me.cmdImporta.Name = "cmdImporta"
        Me.cmdImporta.Size = New System.Drawing.Size(118, 29)
        Me.cmdImporta.TabIndex = 12
        Me.cmdImporta.Text = "&Importa"
        '
        'cmdGeneraFileEsempio
        '
        Me.cmdGeneraFileEsempio.Location = New System.Drawing.Point(12, 100)
        Me.cmdGeneraFileEsempio.Name = "cmdGeneraFileEsempio"
        Me.cmdGeneraFileEsempio.Size = New System.Drawing.Size(146, 29)
        Me.cmdGeneraFileEsempio.TabIndex = 10
        Me.cmdGeneraFileEsempio.Text = "&Genera file di esempio"
        '
        'SaveFileDialogCSV
        '
        Me.SaveFileDialogCSV.Filter = "Testo delimitato (*.csv)|*.csv"
        '
        'OpenFileDialogCSV
        '
        Me.OpenFileDialogCSV.Filter = "Testo delimitato (*.csv)|*.csv"
        '
        'frmImportaAziendeDaCSV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(511, 170)
        Me.Controls.Add(Me.ProgressBarControl1)
        Me.Controls.Add(Me.chkIntestazioneSuPrimaRigaCSV)
        Me.Controls.Add(Me.cmdImporta)
        Me.Controls.Add(Me.cmdGeneraFileEsempio)
        Me.Controls.Add(Me.GroupControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Image = My.Resources.Resources.CU2024
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmImportaAziendeDaCSV"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Importa aziende da file CSV"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIntestazioneSuPrimaRigaCSV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label3 As Label
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents chkIntestazioneSuPrimaRigaCSV As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmdImporta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdGeneraFileEsempio As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SaveFileDialogCSV As SaveFileDialog
    Friend WithEvents OpenFileDialogCSV As OpenFileDialog
End Class
