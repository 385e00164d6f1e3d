<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportAziendaAbaco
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImportAziendaAbaco))
        Me.DataSetAzAbaco = New System.Data.DataSet()
        Me.DataTable1 = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.GridControlAzAbaco = New DevExpress.XtraGrid.GridControl()
        Me.GridViewAzAbaco = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCodiceFiscale = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRagioneSociale = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodiceAna = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAbaco = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGestionale = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParcellazione = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdCreaNuova = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.DataSetAzAbaco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlAzAbaco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewAzAbaco, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataSetAzAbaco
        '
        Me.DataSetAzAbaco.DataSetName = "NewDataSet"
        Me.DataSetAzAbaco.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7})
        Me.DataTable1.TableName = "AzAbaco"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "chk"
        Me.DataColumn1.DataType = GetType(Boolean)
        '
        'DataColumn2
        '
        Me.DataColumn2.Caption = "Codice Fiscale"
        Me.DataColumn2.ColumnName = "CodiceFiscale"
        '
        'DataColumn3
        '
        Me.DataColumn3.Caption = "Dennominazione"
        Me.DataColumn3.ColumnName = "RagioneSociale"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "CodiceAna"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "Abaco"
        Me.DataColumn5.DataType = GetType(Boolean)
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "Gestionale"
        Me.DataColumn6.DataType = GetType(Boolean)
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "Parcellazione"
        Me.DataColumn7.DataType = GetType(Boolean)
        '
        'GridControlAzAbaco
        '
        Me.GridControlAzAbaco.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControlAzAbaco.DataMember = "AzAbaco"
        Me.GridControlAzAbaco.DataSource = Me.DataSetAzAbaco
        Me.GridControlAzAbaco.Location = New System.Drawing.Point(12, 12)
        Me.GridControlAzAbaco.MainView = Me.GridViewAzAbaco
        Me.GridControlAzAbaco.Name = "GridControlAzAbaco"
        Me.GridControlAzAbaco.Size = New System.Drawing.Size(620, 239)
        Me.GridControlAzAbaco.TabIndex = 1
        Me.GridControlAzAbaco.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewAzAbaco})
        '
        'GridViewAzAbaco
        '
        Me.GridViewAzAbaco.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCodiceFiscale, Me.colRagioneSociale, Me.colCodiceAna, Me.colAbaco, Me.colGestionale, Me.colParcellazione})
        Me.GridViewAzAbaco.GridControl = Me.GridControlAzAbaco
        Me.GridViewAzAbaco.Name = "GridViewAzAbaco"
        Me.GridViewAzAbaco.OptionsBehavior.Editable = False
        Me.GridViewAzAbaco.OptionsSelection.CheckBoxSelectorField = "chk"
        Me.GridViewAzAbaco.OptionsSelection.MultiSelect = True
        Me.GridViewAzAbaco.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GridViewAzAbaco.OptionsView.ShowGroupPanel = False
        '
        'colCodiceFiscale
        '
        Me.colCodiceFiscale.FieldName = "CodiceFiscale"
        Me.colCodiceFiscale.Name = "colCodiceFiscale"
        Me.colCodiceFiscale.Visible = True
        Me.colCodiceFiscale.VisibleIndex = 1
        Me.colCodiceFiscale.Width = 165
        '
        'colRagioneSociale
        '
        Me.colRagioneSociale.FieldName = "RagioneSociale"
        Me.colRagioneSociale.Name = "colRagioneSociale"
        Me.colRagioneSociale.Visible = True
        Me.colRagioneSociale.VisibleIndex = 2
        Me.colRagioneSociale.Width = 686
        '
        'colCodiceAna
        '
        Me.colCodiceAna.FieldName = "CodiceAna"
        Me.colCodiceAna.Name = "colCodiceAna"
        '
        'colAbaco
        '
        Me.colAbaco.FieldName = "Abaco"
        Me.colAbaco.Name = "colAbaco"
        '
        'colGestionale
        '
        Me.colGestionale.FieldName = "Gestionale"
        Me.colGestionale.Name = "colGestionale"
        '
        'colParcellazione
        '
        Me.colParcellazione.FieldName = "Parcellazione"
        Me.colParcellazione.Name = "colParcellazione"
        '
        'cmdCreaNuova
        '
        Me.cmdCreaNuova.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCreaNuova.Location = New System.Drawing.Point(12, 257)
        Me.cmdCreaNuova.Name = "cmdCreaNuova"
        Me.cmdCreaNuova.Size = New System.Drawing.Size(174, 28)
        Me.cmdCreaNuova.TabIndex = 2
        Me.cmdCreaNuova.Text = "Importa aziende selezionate"
        '
        'frmImportAziendaAbaco
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(644, 297)
        Me.Controls.Add(Me.cmdCreaNuova)
        Me.Controls.Add(Me.GridControlAzAbaco)
        Me.IconOptions.Image = CType(resources.GetObject("frmImportAziendaAbaco.IconOptions.Image"), System.Drawing.Image)
        Me.Name = "frmImportAziendaAbaco"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Importa Azienda da Abaco Enterprise"
        CType(Me.DataSetAzAbaco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlAzAbaco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewAzAbaco, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DataSetAzAbaco As DataSet
    Friend WithEvents DataTable1 As DataTable
    Friend WithEvents DataColumn1 As DataColumn
    Friend WithEvents DataColumn2 As DataColumn
    Friend WithEvents DataColumn3 As DataColumn
    Friend WithEvents DataColumn4 As DataColumn
    Friend WithEvents DataColumn5 As DataColumn
    Friend WithEvents DataColumn6 As DataColumn
    Friend WithEvents DataColumn7 As DataColumn
    Friend WithEvents GridControlAzAbaco As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewAzAbaco As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCodiceFiscale As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRagioneSociale As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodiceAna As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAbaco As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGestionale As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParcellazione As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdCreaNuova As DevExpress.XtraEditors.SimpleButton
End Class
