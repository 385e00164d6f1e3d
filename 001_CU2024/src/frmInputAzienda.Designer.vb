<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInputAzienda
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInputAzienda))
        Me.DataSetAziende = New System.Data.DataSet()
        Me.DataTableAziende = New System.Data.DataTable()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.GridControlAziende = New DevExpress.XtraGrid.GridControl()
        Me.GridViewAziende = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDenominazione = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodiceAz = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colABACO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.lblRipristino = New System.Windows.Forms.LinkLabel()
        Me.lblSalvataggio = New System.Windows.Forms.LinkLabel()
        Me.cmbImporta = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdIstruzioni_Ministeriali = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdAnnulla = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdHelp = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdTelematico = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdEliminaAzienda = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdCreaNuova = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdGestioneModello = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdImportaAziende = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdNoteOnLine = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdImportaAbaco = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdCSV = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdFaq = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.DataSetAziende, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTableAziende, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlAziende, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewAziende, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataSetAziende
        '
        Me.DataSetAziende.DataSetName = "NewDataSet"
        Me.DataSetAziende.Tables.AddRange(New System.Data.DataTable() {Me.DataTableAziende})
        '
        'DataTableAziende
        '
        Me.DataTableAziende.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2, Me.DataColumn5, Me.DataColumn3, Me.DataColumn4})
        Me.DataTableAziende.TableName = "Aziende"
        '
        'DataColumn2
        '
        Me.DataColumn2.Caption = "Codice Fiscale"
        Me.DataColumn2.ColumnName = "CF"
        '
        'DataColumn5
        '
        Me.DataColumn5.Caption = "Azienda"
        Me.DataColumn5.ColumnName = "Denominazione"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "CodiceAz"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "ABACO"
        Me.DataColumn4.DataType = GetType(Boolean)
        '
        'GridControlAziende
        '
        Me.GridControlAziende.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControlAziende.DataMember = "Aziende"
        Me.GridControlAziende.DataSource = Me.DataSetAziende
        Me.GridControlAziende.Location = New System.Drawing.Point(5, 26)
        Me.GridControlAziende.MainView = Me.GridViewAziende
        Me.GridControlAziende.Name = "GridControlAziende"
        Me.GridControlAziende.Size = New System.Drawing.Size(844, 290)
        Me.GridControlAziende.TabIndex = 0
        Me.GridControlAziende.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewAziende})
        '
        'GridViewAziende
        '
        Me.GridViewAziende.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCF, Me.colDenominazione, Me.colCodiceAz, Me.colABACO})
        Me.GridViewAziende.GridControl = Me.GridControlAziende
        Me.GridViewAziende.Name = "GridViewAziende"
        Me.GridViewAziende.OptionsBehavior.Editable = False
        Me.GridViewAziende.OptionsView.ShowGroupPanel = False
        '
        'colCF
        '
        Me.colCF.FieldName = "CF"
        Me.colCF.Name = "colCF"
        Me.colCF.Visible = True
        Me.colCF.VisibleIndex = 0
        Me.colCF.Width = 164
        '
        'colDenominazione
        '
        Me.colDenominazione.FieldName = "Denominazione"
        Me.colDenominazione.Name = "colDenominazione"
        Me.colDenominazione.Visible = True
        Me.colDenominazione.VisibleIndex = 1
        Me.colDenominazione.Width = 762
        '
        'colCodiceAz
        '
        Me.colCodiceAz.FieldName = "CodiceAz"
        Me.colCodiceAz.Name = "colCodiceAz"
        '
        'colABACO
        '
        Me.colABACO.FieldName = "ABACO"
        Me.colABACO.Name = "colABACO"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.GridControlAziende)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(854, 321)
        Me.GroupControl1.TabIndex = 3
        Me.GroupControl1.Text = "Selezione Azienda Dichiarante"
        '
        'lblRipristino
        '
        Me.lblRipristino.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRipristino.AutoSize = True
        Me.lblRipristino.Location = New System.Drawing.Point(815, 410)
        Me.lblRipristino.Name = "lblRipristino"
        Me.lblRipristino.Size = New System.Drawing.Size(51, 13)
        Me.lblRipristino.TabIndex = 28
        Me.lblRipristino.TabStop = True
        Me.lblRipristino.Text = "Ripristino"
        '
        'lblSalvataggio
        '
        Me.lblSalvataggio.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSalvataggio.AutoSize = True
        Me.lblSalvataggio.Location = New System.Drawing.Point(746, 410)
        Me.lblSalvataggio.Name = "lblSalvataggio"
        Me.lblSalvataggio.Size = New System.Drawing.Size(63, 13)
        Me.lblSalvataggio.TabIndex = 27
        Me.lblSalvataggio.TabStop = True
        Me.lblSalvataggio.Text = "Salvataggio"
        '
        'cmbImporta
        '
        Me.cmbImporta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmbImporta.ImageOptions.SvgImage = CType(resources.GetObject("cmbImporta.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmbImporta.Location = New System.Drawing.Point(194, 393)
        Me.cmbImporta.Name = "cmbImporta"
        Me.cmbImporta.Size = New System.Drawing.Size(176, 48)
        Me.cmbImporta.TabIndex = 26
        Me.cmbImporta.Text = "Importa modello da" & vbCrLf & "File Telematico "
        '
        'cmdIstruzioni_Ministeriali
        '
        Me.cmdIstruzioni_Ministeriali.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdIstruzioni_Ministeriali.ImageOptions.Image = CType(resources.GetObject("cmdIstruzioni_Ministeriali.ImageOptions.Image"), System.Drawing.Image)
        Me.cmdIstruzioni_Ministeriali.Location = New System.Drawing.Point(376, 447)
        Me.cmdIstruzioni_Ministeriali.Name = "cmdIstruzioni_Ministeriali"
        Me.cmdIstruzioni_Ministeriali.Size = New System.Drawing.Size(176, 48)
        Me.cmdIstruzioni_Ministeriali.TabIndex = 25
        Me.cmdIstruzioni_Ministeriali.Text = "&Istruzioni Ministeriali"
        '
        'cmdAnnulla
        '
        Me.cmdAnnulla.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAnnulla.ImageOptions.SvgImage = CType(resources.GetObject("cmdAnnulla.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdAnnulla.Location = New System.Drawing.Point(750, 447)
        Me.cmdAnnulla.Name = "cmdAnnulla"
        Me.cmdAnnulla.Size = New System.Drawing.Size(116, 48)
        Me.cmdAnnulla.TabIndex = 24
        Me.cmdAnnulla.Text = "&Esci"
        '
        'cmdHelp
        '
        Me.cmdHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdHelp.ImageOptions.SvgImage = CType(resources.GetObject("cmdHelp.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdHelp.Location = New System.Drawing.Point(558, 339)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.Size = New System.Drawing.Size(176, 48)
        Me.cmdHelp.TabIndex = 23
        Me.cmdHelp.Text = "Help in linea"
        '
        'cmdTelematico
        '
        Me.cmdTelematico.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdTelematico.ImageOptions.Image = CType(resources.GetObject("cmdTelematico.ImageOptions.Image"), System.Drawing.Image)
        Me.cmdTelematico.Location = New System.Drawing.Point(194, 339)
        Me.cmdTelematico.Name = "cmdTelematico"
        Me.cmdTelematico.Size = New System.Drawing.Size(176, 48)
        Me.cmdTelematico.TabIndex = 22
        Me.cmdTelematico.Text = "Crea File Telematico"
        '
        'cmdEliminaAzienda
        '
        Me.cmdEliminaAzienda.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdEliminaAzienda.ImageOptions.SvgImage = CType(resources.GetObject("cmdEliminaAzienda.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdEliminaAzienda.Location = New System.Drawing.Point(12, 447)
        Me.cmdEliminaAzienda.Name = "cmdEliminaAzienda"
        Me.cmdEliminaAzienda.Size = New System.Drawing.Size(176, 48)
        Me.cmdEliminaAzienda.TabIndex = 19
        Me.cmdEliminaAzienda.Text = "&Elimina Azienda"
        '
        'cmdCreaNuova
        '
        Me.cmdCreaNuova.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCreaNuova.ImageOptions.SvgImage = CType(resources.GetObject("cmdCreaNuova.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCreaNuova.Location = New System.Drawing.Point(12, 393)
        Me.cmdCreaNuova.Name = "cmdCreaNuova"
        Me.cmdCreaNuova.Size = New System.Drawing.Size(176, 48)
        Me.cmdCreaNuova.TabIndex = 20
        Me.cmdCreaNuova.Text = "&Crea Nuova" & vbCrLf & "Azienda"
        '
        'cmdGestioneModello
        '
        Me.cmdGestioneModello.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdGestioneModello.ImageOptions.SvgImage = CType(resources.GetObject("cmdGestioneModello.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdGestioneModello.Location = New System.Drawing.Point(12, 339)
        Me.cmdGestioneModello.Name = "cmdGestioneModello"
        Me.cmdGestioneModello.Size = New System.Drawing.Size(176, 48)
        Me.cmdGestioneModello.TabIndex = 21
        Me.cmdGestioneModello.Text = "&Gestione comunicazione"
        '
        'cmdImportaAziende
        '
        Me.cmdImportaAziende.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdImportaAziende.ImageOptions.SvgImage = CType(resources.GetObject("cmdImportaAziende.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdImportaAziende.Location = New System.Drawing.Point(194, 447)
        Me.cmdImportaAziende.Name = "cmdImportaAziende"
        Me.cmdImportaAziende.Size = New System.Drawing.Size(176, 48)
        Me.cmdImportaAziende.TabIndex = 29
        Me.cmdImportaAziende.Text = "Importa aziende da" & vbCrLf & "file CSV"
        '
        'cmdNoteOnLine
        '
        Me.cmdNoteOnLine.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdNoteOnLine.ImageOptions.SvgImage = CType(resources.GetObject("cmdNoteOnLine.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdNoteOnLine.Location = New System.Drawing.Point(558, 447)
        Me.cmdNoteOnLine.Name = "cmdNoteOnLine"
        Me.cmdNoteOnLine.Size = New System.Drawing.Size(176, 48)
        Me.cmdNoteOnLine.TabIndex = 30
        Me.cmdNoteOnLine.Text = "Note di rilasco"
        '
        'cmdImportaAbaco
        '
        Me.cmdImportaAbaco.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdImportaAbaco.ImageOptions.SvgImage = CType(resources.GetObject("cmdImportaAbaco.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdImportaAbaco.Location = New System.Drawing.Point(376, 339)
        Me.cmdImportaAbaco.Name = "cmdImportaAbaco"
        Me.cmdImportaAbaco.Size = New System.Drawing.Size(176, 48)
        Me.cmdImportaAbaco.TabIndex = 31
        Me.cmdImportaAbaco.Text = "Importa aziende da" & vbCrLf & "Abaco Enterprise"
        '
        'cmdCSV
        '
        Me.cmdCSV.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCSV.ImageOptions.SvgImage = CType(resources.GetObject("cmdCSV.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCSV.Location = New System.Drawing.Point(376, 393)
        Me.cmdCSV.Name = "cmdCSV"
        Me.cmdCSV.Size = New System.Drawing.Size(176, 48)
        Me.cmdCSV.TabIndex = 32
        Me.cmdCSV.Text = "Esempio file Excel da" & vbCrLf & " importare"
        '
        'cmdFaq
        '
        Me.cmdFaq.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdFaq.ImageOptions.SvgImage = CType(resources.GetObject("cmdFaq.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdFaq.Location = New System.Drawing.Point(558, 393)
        Me.cmdFaq.Name = "cmdFaq"
        Me.cmdFaq.Size = New System.Drawing.Size(176, 48)
        Me.cmdFaq.TabIndex = 33
        Me.cmdFaq.Text = "Faq"
        '
        'frmInputAzienda
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(878, 507)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdFaq)
        Me.Controls.Add(Me.cmdCSV)
        Me.Controls.Add(Me.cmdImportaAbaco)
        Me.Controls.Add(Me.cmdNoteOnLine)
        Me.Controls.Add(Me.cmdImportaAziende)
        Me.Controls.Add(Me.lblRipristino)
        Me.Controls.Add(Me.lblSalvataggio)
        Me.Controls.Add(Me.cmbImporta)
        Me.Controls.Add(Me.cmdIstruzioni_Ministeriali)
        Me.Controls.Add(Me.cmdAnnulla)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.cmdTelematico)
        Me.Controls.Add(Me.cmdEliminaAzienda)
        Me.Controls.Add(Me.cmdCreaNuova)
        Me.Controls.Add(Me.cmdGestioneModello)
        Me.Controls.Add(Me.GroupControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Image = My.Resources.Resources.CU2024
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInputAzienda"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Certificazione Unica 2024"
        CType(Me.DataSetAziende, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTableAziende, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlAziende, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewAziende, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataSetAziende As System.Data.DataSet
    Friend WithEvents DataTableAziende As System.Data.DataTable
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents GridControlAziende As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewAziende As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCodiceAz As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colABACO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblRipristino As System.Windows.Forms.LinkLabel
    Friend WithEvents lblSalvataggio As System.Windows.Forms.LinkLabel
    Friend WithEvents cmbImporta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdIstruzioni_Ministeriali As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAnnulla As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdHelp As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdTelematico As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdEliminaAzienda As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCreaNuova As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdGestioneModello As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdImportaAziende As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdNoteOnLine As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdImportaAbaco As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCSV As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colCF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDenominazione As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdFaq As DevExpress.XtraEditors.SimpleButton
End Class
