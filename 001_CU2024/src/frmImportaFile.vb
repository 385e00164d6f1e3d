<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmImportaFile
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' VB bounds are inclusive: BDato holds 38 fields (indices 0 to 37) and DDato holds 27 (0 to
    ''' 26).
    ''' </summary>
    Dim BDato(37) As String 'variabile per lettura file
    Dim DDato(26) As String
    Private IDcom As Long = 0
    Private RATipoFornitore As String = "", RACFFornitore As String = ""
    Private TipoInvio As String = "0"
    Private IDcomAziendaPresente As Long = 0

    ''' <summary>
    ''' InitializeComponent must run first: it creates every control, and assigning each WithEvents
    ''' field is what attaches handlers such as cmdImporta_Click.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Designer components are released only on an explicit Dispose call; when disposing is
        ' False, managed objects are left alone, and the base form still cleans up its own
        ' resources afterwards.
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
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdImporta = New DevExpress.XtraEditors.SimpleButton
        Me.lblAttesa = New System.Windows.Forms.Label
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LinkLabel1)
        Me.GroupControl1.Controls.Add(Me.Label1)
        Me.GroupControl1.Controls.Add(Me.cmdImporta)
        Me.GroupControl1.Controls.Add(Me.lblAttesa)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(354, 187)
        Me.GroupControl1.TabIndex = 8
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(46, 90)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(263, 13)
        Me.LinkLabel1.TabIndex = 14
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Clicca qui per maggiori informazioni su import da Excel"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(5, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(333, 67)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "N.B." & vbCrLf & "La procedura per importare un file CSV (Excel) si trova all'interno del modello. Creare prima l'azienda, entrare nel modello e accedere al menù ""Percipienti - Importa percipienti da file CSV"""
        '
        'cmdImporta
        '
        Me.cmdImporta.Location = New System.Drawing.Point(11, 145)
        Me.cmdImporta.Name = "cmdImporta"
        Me.cmdImporta.Size = New System.Drawing.Size(330, 29)
        Me.cmdImporta.TabIndex = 8
        Me.cmdImporta.Text = "Importa modello da file telematico "
        '
        'lblAttesa
        '
        Me.lblAttesa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttesa.Location = New System.Drawing.Point(5, 119)
        Me.lblAttesa.Name = "lblAttesa"
        Me.lblAttesa.Size = New System.Drawing.Size(336, 23)
        Me.lblAttesa.TabIndex = 12
        Me.lblAttesa.Text = "Importazione in corso. Attentere..."
        Me.lblAttesa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAttesa.Visible = False
        '
        'frmImportaFile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(377, 204)
        Me.Controls.Add(Me.GroupControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Image = Global.CU2024.My.Resources.Resources.CU2024
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmImportaFile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Importa modello da file telematico "
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdImporta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblAttesa As System.Windows.Forms.Label
    ''' <summary>
    ''' The dialog is created here but never added to a Controls collection, so it appears only when
    ''' code shows it.
    ''' </summary>
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog

#Region "Comando Importa"
    ''' <summary>
    ''' The handler runs on the UI thread and calls Importa synchronously, so the form does not
    ''' respond until Importa returns.
    ''' </summary>
    Private Sub cmdImporta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImporta.Click
        ' Only the No answer stops here. DefaultButton2 makes No the default, so pressing Enter
        ' cancels an import that would append certifications to an existing company.
        If MsgBox("Attenzione! Se la comunicazione contiene un'azienda già presente, le certificazioni presenti verranno accodate a quelle esistenti. Continuo l'importazione?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, Me.Text) = MsgBoxResult.No Then
            ' Leaving here skips Importa, so lblAttesa stays hidden and nothing is imported.
            Exit Sub
        End If
        ' Reached only after the user has confirmed the append warning.
        Importa()
    End Sub
#End Region
End Class
