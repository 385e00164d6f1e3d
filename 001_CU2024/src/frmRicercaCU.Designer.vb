<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmRicercaCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public Sub New()
        InitializeComponent()
    End Sub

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRicercaCU))
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.RibbonControlRicerca = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.cmdOk = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdCancel = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemStampa = New DevExpress.XtraBars.BarButtonItem()
        Me.cmbEsercizio = New DevExpress.XtraBars.BarEditItem()
        Me.RibbonPageRicerca = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroupSAE = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GridControlRicerca = New DevExpress.XtraGrid.GridControl()
        Me.DataSetModelli = New System.Data.DataSet()
        Me.DataTableModelli = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.GridViewRicerca = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCHEK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPROGRESSIVO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCOGNOME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNOME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colORDINEINTERNO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNMODULIG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNMODULIH = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNMODULIL = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControlRicerca, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlRicerca, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetModelli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTableModelli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewRicerca, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 503)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControlRicerca
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(870, 24)
        '
        'RibbonControlRicerca
        '
        Me.RibbonControlRicerca.AllowMinimizeRibbon = False
        Me.RibbonControlRicerca.ExpandCollapseItem.Id = 0
        Me.RibbonControlRicerca.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControlRicerca.ExpandCollapseItem, Me.RibbonControlRicerca.SearchEditItem, Me.cmdOk, Me.cmdCancel, Me.BarButtonItemStampa, Me.cmbEsercizio})
        Me.RibbonControlRicerca.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControlRicerca.MaxItemId = 14
        Me.RibbonControlRicerca.Name = "RibbonControlRicerca"
        Me.RibbonControlRicerca.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPageRicerca})
        Me.RibbonControlRicerca.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2019
        Me.RibbonControlRicerca.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControlRicerca.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControlRicerca.ShowPageHeadersInFormCaption = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControlRicerca.Size = New System.Drawing.Size(870, 89)
        Me.RibbonControlRicerca.StatusBar = Me.RibbonStatusBar1
        '
        'cmdOk
        '
        Me.cmdOk.Caption = "OK"
        Me.cmdOk.Id = 1
        Me.cmdOk.ImageOptions.SvgImage = CType(resources.GetObject("cmdOk.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdOk.Name = "cmdOk"
        '
        'cmdCancel
        '
        Me.cmdCancel.Caption = "Annulla"
        Me.cmdCancel.Id = 2
        Me.cmdCancel.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancel.Name = "cmdCancel"
        '
        'BarButtonItemStampa
        '
        Me.BarButtonItemStampa.Caption = "Stampa elenco"
        Me.BarButtonItemStampa.Id = 5
        Me.BarButtonItemStampa.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItemStampa.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItemStampa.Name = "BarButtonItemStampa"
        '
        'cmbEsercizio
        '
        Me.cmbEsercizio.Caption = "Esercizio"
        Me.cmbEsercizio.Edit = Nothing
        Me.cmbEsercizio.EditWidth = 80
        Me.cmbEsercizio.Id = 7
        Me.cmbEsercizio.Name = "cmbEsercizio"
        '
        'RibbonPageRicerca
        '
        Me.RibbonPageRicerca.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroupSAE})
        Me.RibbonPageRicerca.Name = "RibbonPageRicerca"
        Me.RibbonPageRicerca.Text = "Ricerca"
        '
        'RibbonPageGroupSAE
        '
        Me.RibbonPageGroupSAE.ItemLinks.Add(Me.cmdOk)
        Me.RibbonPageGroupSAE.ItemLinks.Add(Me.cmdCancel)
        Me.RibbonPageGroupSAE.ItemLinks.Add(Me.BarButtonItemStampa)
        Me.RibbonPageGroupSAE.Name = "RibbonPageGroupSAE"
        '
        'GridControlRicerca
        '
        Me.GridControlRicerca.DataMember = "Modelli"
        Me.GridControlRicerca.DataSource = Me.DataSetModelli
        Me.GridControlRicerca.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlRicerca.Location = New System.Drawing.Point(0, 89)
        Me.GridControlRicerca.MainView = Me.GridViewRicerca
        Me.GridControlRicerca.MenuManager = Me.RibbonControlRicerca
        Me.GridControlRicerca.Name = "GridControlRicerca"
        Me.GridControlRicerca.Size = New System.Drawing.Size(870, 414)
        Me.GridControlRicerca.TabIndex = 8
        Me.GridControlRicerca.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewRicerca})
        '
        'DataSetModelli
        '
        Me.DataSetModelli.DataSetName = "NewDataSet"
        Me.DataSetModelli.Tables.AddRange(New System.Data.DataTable() {Me.DataTableModelli})
        '
        'DataTableModelli
        '
        Me.DataTableModelli.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10})
        Me.DataTableModelli.TableName = "Modelli"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "CHEK"
        Me.DataColumn1.DataType = GetType(Boolean)
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "ID"
        Me.DataColumn2.DataType = GetType(Integer)
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "PROGRESSIVO"
        Me.DataColumn3.DataType = GetType(Integer)
        '
        'DataColumn4
        '
        Me.DataColumn4.Caption = "Codice fiscale"
        Me.DataColumn4.ColumnName = "CF"
        '
        'DataColumn5
        '
        Me.DataColumn5.Caption = "Cognome o Denominazione"
        Me.DataColumn5.ColumnName = "COGNOME"
        '
        'DataColumn6
        '
        Me.DataColumn6.Caption = "Nome"
        Me.DataColumn6.ColumnName = "NOME"
        '
        'DataColumn7
        '
        Me.DataColumn7.Caption = "Raggrupp."
        Me.DataColumn7.ColumnName = "ORDINEINTERNO"
        '
        'DataColumn8
        '
        Me.DataColumn8.Caption = "N. Mod. Dipend. (G)"
        Me.DataColumn8.ColumnName = "NMODULIG"
        Me.DataColumn8.DataType = GetType(Integer)
        '
        'DataColumn9
        '
        Me.DataColumn9.Caption = "N. Mod. Lav.Aut. (H)"
        Me.DataColumn9.ColumnName = "NMODULIH"
        Me.DataColumn9.DataType = GetType(Integer)
        '
        'DataColumn10
        '
        Me.DataColumn10.Caption = "N. Mod. Loc. Brevi (L)"
        Me.DataColumn10.ColumnName = "NMODULIL"
        Me.DataColumn10.DataType = GetType(Integer)
        '
        'GridViewRicerca
        '
        Me.GridViewRicerca.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCHEK, Me.colID, Me.colPROGRESSIVO, Me.colCF, Me.colCOGNOME, Me.colNOME, Me.colORDINEINTERNO, Me.colNMODULIG, Me.colNMODULIH, Me.colNMODULIL})
        Me.GridViewRicerca.GridControl = Me.GridControlRicerca
        Me.GridViewRicerca.Name = "GridViewRicerca"
        Me.GridViewRicerca.OptionsBehavior.Editable = False
        Me.GridViewRicerca.OptionsFind.AlwaysVisible = True
        Me.GridViewRicerca.OptionsFind.FindMode = DevExpress.XtraEditors.FindMode.Always
        Me.GridViewRicerca.OptionsFind.FindNullPrompt = ""
        Me.GridViewRicerca.OptionsSelection.CheckBoxSelectorField = "CHEK"
        Me.GridViewRicerca.OptionsSelection.MultiSelect = True
        Me.GridViewRicerca.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GridViewRicerca.OptionsView.BestFitMode = DevExpress.XtraGrid.Views.Grid.GridBestFitMode.Full
        '
        'colCHEK
        '
        Me.colCHEK.FieldName = "CHEK"
        Me.colCHEK.Name = "colCHEK"
        '
        'colID
        '
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        '
        'colPROGRESSIVO
        '
        Me.colPROGRESSIVO.FieldName = "PROGRESSIVO"
        Me.colPROGRESSIVO.Name = "colPROGRESSIVO"
        '
        'colCF
        '
        Me.colCF.FieldName = "CF"
        Me.colCF.Name = "colCF"
        Me.colCF.Visible = True
        Me.colCF.VisibleIndex = 1
        Me.colCF.Width = 121
        '
        'colCOGNOME
        '
        Me.colCOGNOME.FieldName = "COGNOME"
        Me.colCOGNOME.Name = "colCOGNOME"
        Me.colCOGNOME.Visible = True
        Me.colCOGNOME.VisibleIndex = 2
        Me.colCOGNOME.Width = 166
        '
        'colNOME
        '
        Me.colNOME.FieldName = "NOME"
        Me.colNOME.Name = "colNOME"
        Me.colNOME.Visible = True
        Me.colNOME.VisibleIndex = 3
        Me.colNOME.Width = 111
        '
        'colORDINEINTERNO
        '
        Me.colORDINEINTERNO.FieldName = "ORDINEINTERNO"
        Me.colORDINEINTERNO.Name = "colORDINEINTERNO"
        Me.colORDINEINTERNO.Visible = True
        Me.colORDINEINTERNO.VisibleIndex = 7
        Me.colORDINEINTERNO.Width = 120
        '
        'colNMODULIG
        '
        Me.colNMODULIG.FieldName = "NMODULIG"
        Me.colNMODULIG.Name = "colNMODULIG"
        Me.colNMODULIG.Visible = True
        Me.colNMODULIG.VisibleIndex = 4
        Me.colNMODULIG.Width = 111
        '
        'colNMODULIH
        '
        Me.colNMODULIH.FieldName = "NMODULIH"
        Me.colNMODULIH.Name = "colNMODULIH"
        Me.colNMODULIH.Visible = True
        Me.colNMODULIH.VisibleIndex = 5
        Me.colNMODULIH.Width = 111
        '
        'colNMODULIL
        '
        Me.colNMODULIL.FieldName = "NMODULIL"
        Me.colNMODULIL.Name = "colNMODULIL"
        Me.colNMODULIL.Visible = True
        Me.colNMODULIL.VisibleIndex = 6
        Me.colNMODULIL.Width = 111
        '
        'frmRicercaCU
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(870, 527)
        Me.Controls.Add(Me.GridControlRicerca)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControlRicerca)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmRicercaCU.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.Name = "frmRicercaCU"
        Me.Ribbon = Me.RibbonControlRicerca
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "Scelta cerificazioni da annullare/modificare"
        CType(Me.RibbonControlRicerca, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlRicerca, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetModelli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTableModelli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewRicerca, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents RibbonControlRicerca As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents cmdOk As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemStampa As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmbEsercizio As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RibbonPageRicerca As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroupSAE As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GridControlRicerca As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewRicerca As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DataSetModelli As System.Data.DataSet
    Friend WithEvents DataTableModelli As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents colCHEK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPROGRESSIVO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOGNOME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNOME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colORDINEINTERNO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNMODULIG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNMODULIH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNMODULIL As DevExpress.XtraGrid.Columns.GridColumn
End Class
