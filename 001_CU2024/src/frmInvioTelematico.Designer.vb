Imports System.IO

Partial Class frmInvioTelematico
    Inherits DevExpress.XtraEditors.XtraForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInvioTelematico))
        Me.FolderBrowserDialogFileTelematico = New System.Windows.Forms.FolderBrowserDialog()
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiAggiornaControlliTel = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataSetListaModelli = New System.Data.DataSet()
        Me.DataTableListaModelli = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.cmdRichiamaModelli = New DevExpress.XtraEditors.SimpleButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.optIntermediario2 = New System.Windows.Forms.RadioButton()
        Me.optIntermediario1 = New System.Windows.Forms.RadioButton()
        Me.chkModelliInviati = New DevExpress.XtraEditors.CheckEdit()
        Me.cmbCF = New DevExpress.XtraScheduler.UI.ResourcesComboBoxControl()
        Me.GridControlListaModelli = New DevExpress.XtraGrid.GridControl()
        Me.GridViewListaModelli = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDenominazione = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipomodello = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatacreazione = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCF_LegaleRappr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdStampa = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdCambioAzienda = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdTelematico = New DevExpress.XtraEditors.SimpleButton()
        Me.lblAttesa = New System.Windows.Forms.Label()
        Me.MenuStrip.SuspendLayout()
        CType(Me.DataSetListaModelli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTableListaModelli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkModelliInviati.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlListaModelli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewListaModelli, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FolderBrowserDialogFileTelematico
        '
        Me.FolderBrowserDialogFileTelematico.Description = "Cartella destinazione file telematico"
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(883, 24)
        Me.MenuStrip.TabIndex = 21
        Me.MenuStrip.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiAggiornaControlliTel})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(37, 20)
        Me.ToolStripMenuItem1.Text = "File"
        '
        'tsmiAggiornaControlliTel
        '
        Me.tsmiAggiornaControlliTel.Name = "tsmiAggiornaControlliTel"
        Me.tsmiAggiornaControlliTel.Size = New System.Drawing.Size(225, 22)
        Me.tsmiAggiornaControlliTel.Text = "Aggiorna controlli telematici"
        '
        'DataSetListaModelli
        '
        Me.DataSetListaModelli.DataSetName = "DataSetListaModelli"
        Me.DataSetListaModelli.Tables.AddRange(New System.Data.DataTable() {Me.DataTableListaModelli})
        '
        'DataTableListaModelli
        '
        Me.DataTableListaModelli.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn4, Me.DataColumn5, Me.DataColumn9, Me.DataColumn10, Me.DataColumn3, Me.DataColumn6})
        Me.DataTableListaModelli.TableName = "ListaModelli"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "CHECK"
        Me.DataColumn1.DataType = GetType(Boolean)
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "ID"
        Me.DataColumn2.DataType = GetType(Integer)
        '
        'DataColumn4
        '
        Me.DataColumn4.Caption = "Codice fiscale"
        Me.DataColumn4.ColumnName = "CF"
        '
        'DataColumn5
        '
        Me.DataColumn5.Caption = "Denominazione"
        Me.DataColumn5.ColumnName = "Denominazione"
        '
        'DataColumn9
        '
        Me.DataColumn9.Caption = "Tipo Modello"
        Me.DataColumn9.ColumnName = "Tipomodello"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "TM"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "CF_LegaleRappr"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "Datacreazione"
        '
        'cmdRichiamaModelli
        '
        Me.cmdRichiamaModelli.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdRichiamaModelli.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdRichiamaModelli.Appearance.Options.UseFont = True
        Me.cmdRichiamaModelli.ImageOptions.SvgImage = CType(resources.GetObject("cmdRichiamaModelli.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdRichiamaModelli.Location = New System.Drawing.Point(728, 29)
        Me.cmdRichiamaModelli.Name = "cmdRichiamaModelli"
        Me.cmdRichiamaModelli.Size = New System.Drawing.Size(143, 37)
        Me.cmdRichiamaModelli.TabIndex = 25
        Me.cmdRichiamaModelli.Text = "Aggiorna elenco"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(198, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(167, 13)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "Codice fiscale soggetto che invia:"
        '
        'optIntermediario2
        '
        Me.optIntermediario2.AutoSize = True
        Me.optIntermediario2.Location = New System.Drawing.Point(107, 39)
        Me.optIntermediario2.Name = "optIntermediario2"
        Me.optIntermediario2.Size = New System.Drawing.Size(88, 17)
        Me.optIntermediario2.TabIndex = 23
        Me.optIntermediario2.Text = "Contribuente"
        Me.optIntermediario2.UseVisualStyleBackColor = True
        '
        'optIntermediario1
        '
        Me.optIntermediario1.AutoSize = True
        Me.optIntermediario1.Checked = True
        Me.optIntermediario1.Location = New System.Drawing.Point(12, 39)
        Me.optIntermediario1.Name = "optIntermediario1"
        Me.optIntermediario1.Size = New System.Drawing.Size(89, 17)
        Me.optIntermediario1.TabIndex = 22
        Me.optIntermediario1.TabStop = True
        Me.optIntermediario1.Text = "Intermediario"
        Me.optIntermediario1.UseVisualStyleBackColor = True
        '
        'chkModelliInviati
        '
        Me.chkModelliInviati.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkModelliInviati.Location = New System.Drawing.Point(535, 40)
        Me.chkModelliInviati.Name = "chkModelliInviati"
        Me.chkModelliInviati.Properties.Caption = "Elenca anche odellii inviate"
        Me.chkModelliInviati.Size = New System.Drawing.Size(187, 20)
        Me.chkModelliInviati.TabIndex = 26
        '
        'cmbCF
        '
        Me.cmbCF.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbCF.Location = New System.Drawing.Point(201, 40)
        Me.cmbCF.Name = "cmbCF"
        Me.cmbCF.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCF.Size = New System.Drawing.Size(328, 20)
        Me.cmbCF.TabIndex = 28
        '
        'GridControlListaModelli
        '
        Me.GridControlListaModelli.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControlListaModelli.DataMember = "ListaModelli"
        Me.GridControlListaModelli.DataSource = Me.DataSetListaModelli
        Me.GridControlListaModelli.Location = New System.Drawing.Point(12, 72)
        Me.GridControlListaModelli.MainView = Me.GridViewListaModelli
        Me.GridControlListaModelli.Name = "GridControlListaModelli"
        Me.GridControlListaModelli.Size = New System.Drawing.Size(859, 361)
        Me.GridControlListaModelli.TabIndex = 29
        Me.GridControlListaModelli.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewListaModelli})
        '
        'GridViewListaModelli
        '
        Me.GridViewListaModelli.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCF, Me.colDenominazione, Me.colTipomodello, Me.colDatacreazione, Me.colCF_LegaleRappr, Me.colID, Me.colTM})
        Me.GridViewListaModelli.GridControl = Me.GridControlListaModelli
        Me.GridViewListaModelli.Name = "GridViewListaModelli"
        Me.GridViewListaModelli.OptionsBehavior.Editable = False
        Me.GridViewListaModelli.OptionsFind.ShowFindButton = False
        Me.GridViewListaModelli.OptionsSelection.CheckBoxSelectorField = "CHECK"
        Me.GridViewListaModelli.OptionsSelection.MultiSelect = True
        Me.GridViewListaModelli.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GridViewListaModelli.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridViewListaModelli.OptionsView.ShowGroupPanel = False
        '
        'colCF
        '
        Me.colCF.FieldName = "CF"
        Me.colCF.Name = "colCF"
        Me.colCF.Visible = True
        Me.colCF.VisibleIndex = 1
        Me.colCF.Width = 171
        '
        'colDenominazione
        '
        Me.colDenominazione.FieldName = "Denominazione"
        Me.colDenominazione.Name = "colDenominazione"
        Me.colDenominazione.Visible = True
        Me.colDenominazione.VisibleIndex = 2
        Me.colDenominazione.Width = 420
        '
        'colTipomodello
        '
        Me.colTipomodello.FieldName = "Tipomodello"
        Me.colTipomodello.Name = "colTipomodello"
        Me.colTipomodello.Visible = True
        Me.colTipomodello.VisibleIndex = 3
        Me.colTipomodello.Width = 111
        '
        'colDatacreazione
        '
        Me.colDatacreazione.Caption = "Data creazione"
        Me.colDatacreazione.FieldName = "Datacreazione"
        Me.colDatacreazione.Name = "colDatacreazione"
        Me.colDatacreazione.Visible = True
        Me.colDatacreazione.VisibleIndex = 4
        Me.colDatacreazione.Width = 149
        '
        'colCF_LegaleRappr
        '
        Me.colCF_LegaleRappr.FieldName = "CF_LegaleRappr"
        Me.colCF_LegaleRappr.Name = "colCF_LegaleRappr"
        '
        'colID
        '
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        '
        'colTM
        '
        Me.colTM.FieldName = "TM"
        Me.colTM.Name = "colTM"
        '
        'cmdStampa
        '
        Me.cmdStampa.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdStampa.ImageOptions.SvgImage = CType(resources.GetObject("cmdStampa.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdStampa.Location = New System.Drawing.Point(196, 439)
        Me.cmdStampa.Name = "cmdStampa"
        Me.cmdStampa.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.cmdStampa.Size = New System.Drawing.Size(176, 48)
        Me.cmdStampa.TabIndex = 31
        Me.cmdStampa.Text = "Stampa elenco"
        '
        'cmdCambioAzienda
        '
        Me.cmdCambioAzienda.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCambioAzienda.ImageOptions.SvgImage = CType(resources.GetObject("cmdCambioAzienda.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCambioAzienda.Location = New System.Drawing.Point(12, 439)
        Me.cmdCambioAzienda.Name = "cmdCambioAzienda"
        Me.cmdCambioAzienda.Size = New System.Drawing.Size(176, 48)
        Me.cmdCambioAzienda.TabIndex = 30
        Me.cmdCambioAzienda.Text = "Elenco Aziende"
        '
        'cmdTelematico
        '
        Me.cmdTelematico.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdTelematico.ImageOptions.Image = CType(resources.GetObject("cmdTelematico.ImageOptions.Image"), System.Drawing.Image)
        Me.cmdTelematico.Location = New System.Drawing.Point(695, 439)
        Me.cmdTelematico.Name = "cmdTelematico"
        Me.cmdTelematico.Size = New System.Drawing.Size(176, 48)
        Me.cmdTelematico.TabIndex = 32
        Me.cmdTelematico.Text = "Crea File Telematico"
        '
        'lblAttesa
        '
        Me.lblAttesa.AutoSize = True
        Me.lblAttesa.Location = New System.Drawing.Point(378, 456)
        Me.lblAttesa.Name = "lblAttesa"
        Me.lblAttesa.Size = New System.Drawing.Size(180, 13)
        Me.lblAttesa.TabIndex = 33
        Me.lblAttesa.Text = "Creazione file in corso. Attendere..."
        Me.lblAttesa.Visible = False
        '
        'frmInvioTelematico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(883, 499)
        Me.Controls.Add(Me.lblAttesa)
        Me.Controls.Add(Me.cmdStampa)
        Me.Controls.Add(Me.cmdCambioAzienda)
        Me.Controls.Add(Me.cmdTelematico)
        Me.Controls.Add(Me.GridControlListaModelli)
        Me.Controls.Add(Me.cmbCF)
        Me.Controls.Add(Me.chkModelliInviati)
        Me.Controls.Add(Me.cmdRichiamaModelli)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.optIntermediario2)
        Me.Controls.Add(Me.optIntermediario1)
        Me.Controls.Add(Me.MenuStrip)
        Me.IconOptions.Image = Global.CU2024.My.Resources.Resources.CU2024
        Me.Name = "frmInvioTelematico"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Invio telematico"
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        CType(Me.DataSetListaModelli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTableListaModelli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkModelliInviati.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlListaModelli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewListaModelli, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents FolderBrowserDialogFileTelematico As FolderBrowserDialog
    Friend WithEvents MenuStrip As MenuStrip
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents tsmiAggiornaControlliTel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataSetListaModelli As System.Data.DataSet
    Friend WithEvents DataTableListaModelli As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents cmdRichiamaModelli As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents optIntermediario2 As System.Windows.Forms.RadioButton
    Friend WithEvents optIntermediario1 As System.Windows.Forms.RadioButton
    Friend WithEvents chkModelliInviati As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmbCF As DevExpress.XtraScheduler.UI.ResourcesComboBoxControl
    Friend WithEvents GridControlListaModelli As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewListaModelli As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDenominazione As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipomodello As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatacreazione As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCF_LegaleRappr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdStampa As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCambioAzienda As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdTelematico As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblAttesa As System.Windows.Forms.Label

    Private wNomeFile As StreamWriter

    'Variabili che rappresentano le informazioni sul file telematico
    Private LimiteRecordXFile As Long

End Class
