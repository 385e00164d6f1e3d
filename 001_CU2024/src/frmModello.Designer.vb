Partial Class frmModello
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmModello))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarButtonItemCambiaModello = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemSalva = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemInviaFiile = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemStampaModello = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemElimina = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemRigoIns = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemRigoEdit = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemRigoDel = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemInfo = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemCancellaElenco = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemImportCSV = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItempgbTempo = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemStampaLista = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItemSalva = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItemStampaSingoloModello = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemImportaPercipienti = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemImportDaAbaco = New DevExpress.XtraBars.BarButtonItem()
        Me.stbPanelLeftAnamalieDettagli = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItemRichiamaD = New DevExpress.XtraBars.BarButtonItem()
        Me.stbPanelLeftAna = New DevExpress.XtraBars.BarStaticItem()
        Me.stbPanelRightTempo = New DevExpress.XtraBars.BarEditItem()
        Me.pgbTempo = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.stbPanelLeftTipo = New DevExpress.XtraBars.BarStaticItem()
        Me.RibbonPageModello = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroupModello = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroupPercipienti = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageStampe = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroupTabelle = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.tabModello = New DevExpress.XtraBars.Navigation.TabPane()
        Me.UiTabPageDati = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.grpImpegno = New DevExpress.XtraEditors.GroupControl()
        Me.optTIPO_IMPEGNO_2 = New System.Windows.Forms.RadioButton()
        Me.optTIPO_IMPEGNO_1 = New System.Windows.Forms.RadioButton()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtFIRMASTINT = New DevExpress.XtraEditors.TextEdit()
        Me.txtDATAIMPEGNO = New DevExpress.XtraEditors.TextEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblINTCF = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.grpFirmaSostituto = New DevExpress.XtraEditors.GroupControl()
        Me.txtDATAFIRMA = New DevExpress.XtraEditors.TextEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtFIRMAST = New DevExpress.XtraEditors.TextEdit()
        Me.chkFIRMA = New DevExpress.XtraEditors.CheckEdit()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.grpRiepilogo = New DevExpress.XtraEditors.GroupControl()
        Me.lblNL = New System.Windows.Forms.Label()
        Me.lblCT = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblNH = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblNG = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.grpRappresentante = New DevExpress.XtraEditors.GroupControl()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.lblRCASIPARTICOLARI = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblRCODICECARICA = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblRCFRS = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblRCF = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblRDenominazione = New System.Windows.Forms.Label()
        Me.grpSostituto = New DevExpress.XtraEditors.GroupControl()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblEmail = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblTelFax = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblCF = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblDenominazione = New System.Windows.Forms.Label()
        Me.grpTipoModello = New DevExpress.XtraEditors.GroupControl()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.lblEVENTIECCEZIONALI = New System.Windows.Forms.Label()
        Me.lblDATACREAZIONEMOD = New System.Windows.Forms.Label()
        Me.lblID = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblTIPOINVIO_1_2 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.lblTIPOINVIO_0 = New System.Windows.Forms.Label()
        Me.UiTabPageCT = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCODSEDEENTRATEL = New DevExpress.XtraEditors.TextEdit()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.chkFISCONLINE = New DevExpress.XtraEditors.CheckEdit()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.chkFIRMASOSTITUTO = New DevExpress.XtraEditors.CheckEdit()
        Me.txtINTEMAIL = New DevExpress.XtraEditors.TextEdit()
        Me.txtINTCELLULARE = New DevExpress.XtraEditors.TextEdit()
        Me.txtINTCODSEDEENTRATEL = New DevExpress.XtraEditors.TextEdit()
        Me.txtINTCF = New DevExpress.XtraEditors.TextEdit()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCELLULARE = New DevExpress.XtraEditors.TextEdit()
        Me.txtEMAIL = New DevExpress.XtraEditors.TextEdit()
        Me.txtCTCF = New DevExpress.XtraEditors.TextEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.UiTabPageD = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.GridControlPercipienti = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStripGriglia = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItemNuovoRigo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemModificaRigo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemEliminaRigo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.GridViewPercipienti = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPROGRESSIVO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodiceAz = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCOGNOME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNOME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSESSO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATANASCITA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCOMUNENASCITA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPRNASCITA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCATECORIEPARTICOLARI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEVENTIECCEZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCASIDIESCLUSIONE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTATOESTERO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCOMUNE2023 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPR2023 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCODICECOMUNE2023 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFUSIONECOMUNI2023 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCOMUNE2024 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPR2024 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCODICECOMUNE2024 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFUSIONECOMUNI2024 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRCF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colECF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colELOCALITA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEINDIRIZZO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colENORESSHUMAKER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colECODICESTATO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQUADROG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQUADROH = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQUADROL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatoAnomalo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colORDINEINTERNO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNMODULIG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNMODULIH = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNMODULIL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTIPOINVIO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPROTOCOLLO_SOST_ANN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPROTOCOLLO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCHEK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TimerAutoSalvataggio = New System.Windows.Forms.Timer(Me.components)
        Me.TimerErroreiClassi = New System.Windows.Forms.Timer(Me.components)
        Me.FolderBrowserDialogCartellaSingoliFile = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.colFLAGCONFERMA = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pgbTempo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabModello, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabModello.SuspendLayout()
        Me.UiTabPageDati.SuspendLayout()
        CType(Me.grpImpegno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpImpegno.SuspendLayout()
        CType(Me.txtFIRMASTINT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDATAIMPEGNO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpFirmaSostituto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFirmaSostituto.SuspendLayout()
        CType(Me.txtDATAFIRMA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFIRMAST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFIRMA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpRiepilogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRiepilogo.SuspendLayout()
        CType(Me.grpRappresentante, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRappresentante.SuspendLayout()
        CType(Me.grpSostituto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSostituto.SuspendLayout()
        CType(Me.grpTipoModello, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTipoModello.SuspendLayout()
        Me.UiTabPageCT.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.txtCODSEDEENTRATEL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFISCONLINE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.chkFIRMASOSTITUTO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtINTEMAIL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtINTCELLULARE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtINTCODSEDEENTRATEL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtINTCF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtCELLULARE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEMAIL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCTCF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPageD.SuspendLayout()
        CType(Me.GridControlPercipienti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStripGriglia.SuspendLayout()
        CType(Me.GridViewPercipienti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'RibbonControl
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.BarButtonItemCambiaModello, Me.BarButtonItemSalva, Me.BarButtonItemInviaFiile, Me.BarButtonItemStampaModello, Me.BarButtonItemElimina, Me.BarButtonItemRigoIns, Me.BarButtonItemRigoEdit, Me.BarButtonItemRigoDel, Me.BarButtonItemInfo, Me.BarButtonItemCancellaElenco, Me.BarButtonItemImportCSV, Me.BarEditItempgbTempo, Me.BarButtonItemStampaLista, Me.BarStaticItemSalva, Me.BarButtonItemStampaSingoloModello, Me.BarButtonItemImportaPercipienti, Me.BarButtonItemImportDaAbaco, Me.stbPanelLeftAnamalieDettagli, Me.BarButtonItemRichiamaD, Me.stbPanelLeftAna, Me.stbPanelRightTempo, Me.stbPanelLeftTipo})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 41
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPageModello, Me.RibbonPageStampe, Me.RibbonPage1, Me.RibbonPage4})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.pgbTempo})
        Me.RibbonControl.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl.ShowDisplayOptionsMenuButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl.ShowToolbarCustomizeItem = False
        Me.RibbonControl.Size = New System.Drawing.Size(1158, 158)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonControl.Toolbar.ShowCustomizeItem = False
        'BarButtonItemCambiaModello
        Me.BarButtonItemCambiaModello.Caption = "Torna alla scelta modello"
        Me.BarButtonItemCambiaModello.Id = 1
        Me.BarButtonItemCambiaModello.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItemCambiaModello.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItemCambiaModello.Name = "BarButtonItemCambiaModello"
        'BarButtonItemSalva
        Me.BarButtonItemSalva.Caption = "Salva"
        Me.BarButtonItemSalva.Id = 2
        Me.BarButtonItemSalva.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItemSalva.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItemSalva.Name = "BarButtonItemSalva"
        'BarButtonItemInviaFiile
        Me.BarButtonItemInviaFiile.Caption = "Crea file"
        Me.BarButtonItemInviaFiile.Id = 3
        Me.BarButtonItemInviaFiile.ImageOptions.Image = CType(resources.GetObject("BarButtonItemInviaFiile.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemInviaFiile.Name = "BarButtonItemInviaFiile"
        Me.BarButtonItemInviaFiile.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        'BarButtonItemStampaModello
        Me.BarButtonItemStampaModello.Caption = "Stampa modello"
        Me.BarButtonItemStampaModello.Id = 4
        Me.BarButtonItemStampaModello.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItemStampaModello.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItemStampaModello.Name = "BarButtonItemStampaModello"
        'BarButtonItemElimina
        Me.BarButtonItemElimina.Caption = "Elimina modello"
        Me.BarButtonItemElimina.Id = 5
        Me.BarButtonItemElimina.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItemElimina.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItemElimina.Name = "BarButtonItemElimina"
        'BarButtonItemRigoIns
        Me.BarButtonItemRigoIns.Caption = "Inserisci rigo"
        Me.BarButtonItemRigoIns.Enabled = False
        Me.BarButtonItemRigoIns.Id = 7
        Me.BarButtonItemRigoIns.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItemRigoIns.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItemRigoIns.Name = "BarButtonItemRigoIns"
        'BarButtonItemRigoEdit
        Me.BarButtonItemRigoEdit.Caption = "Modifica rigo"
        Me.BarButtonItemRigoEdit.Enabled = False
        Me.BarButtonItemRigoEdit.Id = 8
        Me.BarButtonItemRigoEdit.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItemRigoEdit.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItemRigoEdit.Name = "BarButtonItemRigoEdit"
        'BarButtonItemRigoDel
        Me.BarButtonItemRigoDel.Caption = "Elimina Rigo"
        Me.BarButtonItemRigoDel.Enabled = False
        Me.BarButtonItemRigoDel.Id = 9
        Me.BarButtonItemRigoDel.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItemRigoDel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItemRigoDel.Name = "BarButtonItemRigoDel"
        'BarButtonItemInfo
        Me.BarButtonItemInfo.Caption = "Informazioni su ..."
        Me.BarButtonItemInfo.Id = 22
        Me.BarButtonItemInfo.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItemInfo.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItemInfo.Name = "BarButtonItemInfo"
        'BarButtonItemCancellaElenco
        Me.BarButtonItemCancellaElenco.Caption = "Cancella elenco percipienti"
        Me.BarButtonItemCancellaElenco.Enabled = False
        Me.BarButtonItemCancellaElenco.Id = 26
        Me.BarButtonItemCancellaElenco.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItemCancellaElenco.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItemCancellaElenco.Name = "BarButtonItemCancellaElenco"
        'BarButtonItemImportCSV
        Me.BarButtonItemImportCSV.Caption = "Importa Percipienti da File CSV"
        Me.BarButtonItemImportCSV.Id = 27
        Me.BarButtonItemImportCSV.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItemImportCSV.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItemImportCSV.Name = "BarButtonItemImportCSV"
        'BarEditItempgbTempo
        Me.BarEditItempgbTempo.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarEditItempgbTempo.Edit = Nothing
        Me.BarEditItempgbTempo.EditWidth = 200
        Me.BarEditItempgbTempo.Id = 28
        Me.BarEditItempgbTempo.Name = "BarEditItempgbTempo"
        'BarButtonItemStampaLista
        Me.BarButtonItemStampaLista.Caption = "Stampa elenco percipienti"
        Me.BarButtonItemStampaLista.Id = 29
        Me.BarButtonItemStampaLista.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItemStampaLista.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItemStampaLista.Name = "BarButtonItemStampaLista"
        'BarStaticItemSalva
        Me.BarStaticItemSalva.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarStaticItemSalva.Id = 30
        Me.BarStaticItemSalva.Name = "BarStaticItemSalva"
        'BarButtonItemStampaSingoloModello
        Me.BarButtonItemStampaSingoloModello.Caption = "Stampa singole certificazioni" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "selezionate (modello sintetico)"
        Me.BarButtonItemStampaSingoloModello.Id = 31
        Me.BarButtonItemStampaSingoloModello.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItemStampaSingoloModello.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItemStampaSingoloModello.Name = "BarButtonItemStampaSingoloModello"
        'BarButtonItemImportaPercipienti
        Me.BarButtonItemImportaPercipienti.Caption = "Importa anagrafica percipienti da Mondo Abaco CU 2023"
        Me.BarButtonItemImportaPercipienti.Id = 32
        Me.BarButtonItemImportaPercipienti.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItemImportaPercipienti.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItemImportaPercipienti.Name = "BarButtonItemImportaPercipienti"
        'BarButtonItemImportDaAbaco
        Me.BarButtonItemImportDaAbaco.Caption = "Importa percipienti quadro H da Abaco Enterprise"
        Me.BarButtonItemImportDaAbaco.Id = 33
        Me.BarButtonItemImportDaAbaco.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItemImportDaAbaco.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItemImportDaAbaco.Name = "BarButtonItemImportDaAbaco"
        'stbPanelLeftAnamalieDettagli
        Me.stbPanelLeftAnamalieDettagli.Id = 34
        Me.stbPanelLeftAnamalieDettagli.ItemAppearance.Normal.ForeColor = System.Drawing.Color.Red
        Me.stbPanelLeftAnamalieDettagli.ItemAppearance.Normal.Options.UseForeColor = True
        Me.stbPanelLeftAnamalieDettagli.Name = "stbPanelLeftAnamalieDettagli"
        'BarButtonItemRichiamaD
        Me.BarButtonItemRichiamaD.Caption = "Richiama certificazione da modificare/annullare"
        Me.BarButtonItemRichiamaD.Enabled = False
        Me.BarButtonItemRichiamaD.Id = 36
        Me.BarButtonItemRichiamaD.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItemRichiamaD.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItemRichiamaD.Name = "BarButtonItemRichiamaD"
        'stbPanelLeftAna
        Me.stbPanelLeftAna.Caption = "Azienda: "
        Me.stbPanelLeftAna.Id = 37
        Me.stbPanelLeftAna.Name = "stbPanelLeftAna"
        'stbPanelRightTempo
        Me.stbPanelRightTempo.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.stbPanelRightTempo.Edit = Me.pgbTempo
        Me.stbPanelRightTempo.EditWidth = 200
        Me.stbPanelRightTempo.Id = 39
        Me.stbPanelRightTempo.Name = "stbPanelRightTempo"
        'pgbTempo
        Me.pgbTempo.Name = "pgbTempo"
        'stbPanelLeftTipo
        Me.stbPanelLeftTipo.Caption = "Tipo modello: "
        Me.stbPanelLeftTipo.Id = 40
        Me.stbPanelLeftTipo.Name = "stbPanelLeftTipo"
        'RibbonPageModello
        Me.RibbonPageModello.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroupModello, Me.RibbonPageGroupPercipienti})
        Me.RibbonPageModello.Name = "RibbonPageModello"
        Me.RibbonPageModello.Text = "Modello"
        'RibbonPageGroupModello
        Me.RibbonPageGroupModello.ItemLinks.Add(Me.BarButtonItemCambiaModello)
        Me.RibbonPageGroupModello.ItemLinks.Add(Me.BarButtonItemSalva)
        Me.RibbonPageGroupModello.ItemLinks.Add(Me.BarButtonItemInviaFiile)
        Me.RibbonPageGroupModello.ItemLinks.Add(Me.BarButtonItemElimina)
        Me.RibbonPageGroupModello.Name = "RibbonPageGroupModello"
        Me.RibbonPageGroupModello.Text = "Modello"
        'RibbonPageGroupPercipienti
        Me.RibbonPageGroupPercipienti.ItemLinks.Add(Me.BarButtonItemRigoIns)
        Me.RibbonPageGroupPercipienti.ItemLinks.Add(Me.BarButtonItemRigoEdit)
        Me.RibbonPageGroupPercipienti.ItemLinks.Add(Me.BarButtonItemRigoDel)
        Me.RibbonPageGroupPercipienti.ItemLinks.Add(Me.BarButtonItemCancellaElenco)
        Me.RibbonPageGroupPercipienti.Name = "RibbonPageGroupPercipienti"
        Me.RibbonPageGroupPercipienti.Text = "Percipienti"
        'RibbonPageStampe
        Me.RibbonPageStampe.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroupTabelle})
        Me.RibbonPageStampe.Name = "RibbonPageStampe"
        Me.RibbonPageStampe.Text = "Stampe"
        'RibbonPageGroupTabelle
        Me.RibbonPageGroupTabelle.ItemLinks.Add(Me.BarButtonItemStampaModello)
        Me.RibbonPageGroupTabelle.ItemLinks.Add(Me.BarButtonItemStampaSingoloModello)
        Me.RibbonPageGroupTabelle.ItemLinks.Add(Me.BarButtonItemStampaLista)
        Me.RibbonPageGroupTabelle.Name = "RibbonPageGroupTabelle"
        Me.RibbonPageGroupTabelle.Text = "Stampe"
        'RibbonPage1
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Utilità e importazioni"
        'RibbonPageGroup2
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItemImportCSV)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItemImportaPercipienti)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItemImportDaAbaco)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItemRichiamaD)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Percipienti"
        'RibbonPage4
        Me.RibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup4})
        Me.RibbonPage4.Name = "RibbonPage4"
        Me.RibbonPage4.Text = "?"
        'RibbonPageGroup4
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItemInfo)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "?"
        'RibbonStatusBar
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarStaticItem2)
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarEditItem1)
        Me.RibbonStatusBar.ItemLinks.Add(Me.stbPanelLeftAna)
        Me.RibbonStatusBar.ItemLinks.Add(Me.stbPanelLeftTipo)
        Me.RibbonStatusBar.ItemLinks.Add(Me.stbPanelLeftAnamalieDettagli)
        Me.RibbonStatusBar.ItemLinks.Add(Me.stbPanelRightTempo)
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 682)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1158, 24)
        'BarStaticItem2
        Me.BarStaticItem2.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarStaticItem2.Id = 30
        Me.BarStaticItem2.Name = "BarStaticItem2"
        'BarEditItem1
        Me.BarEditItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarEditItem1.Edit = Nothing
        Me.BarEditItem1.EditWidth = 200
        Me.BarEditItem1.Id = 28
        Me.BarEditItem1.Name = "BarEditItem1"
        'tabModello
        Me.tabModello.Controls.Add(Me.UiTabPageDati)
        Me.tabModello.Controls.Add(Me.UiTabPageCT)
        Me.tabModello.Controls.Add(Me.UiTabPageD)
        Me.tabModello.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabModello.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.tabModello.Location = New System.Drawing.Point(0, 158)
        Me.tabModello.Name = "tabModello"
        Me.tabModello.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.UiTabPageDati, Me.UiTabPageCT, Me.UiTabPageD})
        Me.tabModello.RegularSize = New System.Drawing.Size(1158, 524)
        Me.tabModello.SelectedPage = Me.UiTabPageDati
        Me.tabModello.Size = New System.Drawing.Size(1158, 524)
        Me.tabModello.TabIndex = 2
        Me.tabModello.Text = "TabPane1"
        'UiTabPageDati
        Me.UiTabPageDati.Caption = "Dati generali e anagrafici modello"
        Me.UiTabPageDati.Controls.Add(Me.grpImpegno)
        Me.UiTabPageDati.Controls.Add(Me.grpFirmaSostituto)
        Me.UiTabPageDati.Controls.Add(Me.grpRiepilogo)
        Me.UiTabPageDati.Controls.Add(Me.grpRappresentante)
        Me.UiTabPageDati.Controls.Add(Me.grpSostituto)
        Me.UiTabPageDati.Controls.Add(Me.grpTipoModello)
        Me.UiTabPageDati.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.UiTabPageDati.Name = "UiTabPageDati"
        Me.UiTabPageDati.Size = New System.Drawing.Size(1158, 491)
        'grpImpegno
        Me.grpImpegno.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpImpegno.Controls.Add(Me.optTIPO_IMPEGNO_2)
        Me.grpImpegno.Controls.Add(Me.optTIPO_IMPEGNO_1)
        Me.grpImpegno.Controls.Add(Me.Label28)
        Me.grpImpegno.Controls.Add(Me.txtFIRMASTINT)
        Me.grpImpegno.Controls.Add(Me.txtDATAIMPEGNO)
        Me.grpImpegno.Controls.Add(Me.Label4)
        Me.grpImpegno.Controls.Add(Me.lblINTCF)
        Me.grpImpegno.Controls.Add(Me.Label30)
        Me.grpImpegno.Location = New System.Drawing.Point(12, 399)
        Me.grpImpegno.Name = "grpImpegno"
        Me.grpImpegno.Size = New System.Drawing.Size(1134, 78)
        Me.grpImpegno.TabIndex = 3
        Me.grpImpegno.Text = "IMPEGNO ALLA PRESENTAZIONE TELEMATICA"
        'optTIPO_IMPEGNO_2
        Me.optTIPO_IMPEGNO_2.AutoSize = True
        Me.optTIPO_IMPEGNO_2.Location = New System.Drawing.Point(804, 53)
        Me.optTIPO_IMPEGNO_2.Name = "optTIPO_IMPEGNO_2"
        Me.optTIPO_IMPEGNO_2.Size = New System.Drawing.Size(229, 17)
        Me.optTIPO_IMPEGNO_2.TabIndex = 33
        Me.optTIPO_IMPEGNO_2.Text = "(2) Com. predisposta da chi effettua l'invio"
        Me.optTIPO_IMPEGNO_2.UseVisualStyleBackColor = True
        'optTIPO_IMPEGNO_1
        Me.optTIPO_IMPEGNO_1.AutoSize = True
        Me.optTIPO_IMPEGNO_1.Checked = True
        Me.optTIPO_IMPEGNO_1.Location = New System.Drawing.Point(545, 53)
        Me.optTIPO_IMPEGNO_1.Name = "optTIPO_IMPEGNO_1"
        Me.optTIPO_IMPEGNO_1.Size = New System.Drawing.Size(253, 17)
        Me.optTIPO_IMPEGNO_1.TabIndex = 32
        Me.optTIPO_IMPEGNO_1.TabStop = True
        Me.optTIPO_IMPEGNO_1.Text = "(1) Comunicazione predisposta dal contribuente"
        Me.optTIPO_IMPEGNO_1.UseVisualStyleBackColor = True
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(5, 55)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(218, 13)
        Me.Label28.TabIndex = 29
        Me.Label28.Text = "Firma in stampa dell'intermediario (facoltativo)"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtFIRMASTINT
        Me.txtFIRMASTINT.Location = New System.Drawing.Point(229, 52)
        Me.txtFIRMASTINT.Name = "txtFIRMASTINT"
        Me.txtFIRMASTINT.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFIRMASTINT.Properties.MaxLength = 30
        Me.txtFIRMASTINT.Size = New System.Drawing.Size(310, 20)
        Me.txtFIRMASTINT.TabIndex = 30
        'txtDATAIMPEGNO
        Me.txtDATAIMPEGNO.EditValue = ""
        Me.txtDATAIMPEGNO.Location = New System.Drawing.Point(437, 26)
        Me.txtDATAIMPEGNO.Name = "txtDATAIMPEGNO"
        Me.txtDATAIMPEGNO.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDATAIMPEGNO.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDATAIMPEGNO.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        Me.txtDATAIMPEGNO.Properties.MaskSettings.Set("mask", "00/00/0000")
        Me.txtDATAIMPEGNO.Properties.MaxLength = 10
        Me.txtDATAIMPEGNO.Size = New System.Drawing.Size(92, 20)
        Me.txtDATAIMPEGNO.TabIndex = 28
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(340, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 13)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "Data dell'impegno"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblINTCF
        Me.lblINTCF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblINTCF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblINTCF.Location = New System.Drawing.Point(174, 25)
        Me.lblINTCF.Name = "lblINTCF"
        Me.lblINTCF.Size = New System.Drawing.Size(160, 20)
        Me.lblINTCF.TabIndex = 26
        Me.lblINTCF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label30
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(5, 29)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(159, 13)
        Me.Label30.TabIndex = 25
        Me.Label30.Text = "Codice fiscale dell'intermediario:"
        'grpFirmaSostituto
        Me.grpFirmaSostituto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpFirmaSostituto.Controls.Add(Me.txtDATAFIRMA)
        Me.grpFirmaSostituto.Controls.Add(Me.Label7)
        Me.grpFirmaSostituto.Controls.Add(Me.txtFIRMAST)
        Me.grpFirmaSostituto.Controls.Add(Me.chkFIRMA)
        Me.grpFirmaSostituto.Controls.Add(Me.Label29)
        Me.grpFirmaSostituto.Location = New System.Drawing.Point(12, 338)
        Me.grpFirmaSostituto.Name = "grpFirmaSostituto"
        Me.grpFirmaSostituto.Size = New System.Drawing.Size(1134, 55)
        Me.grpFirmaSostituto.TabIndex = 3
        Me.grpFirmaSostituto.Text = "FIRMA DEL SOSTITUTO"
        'txtDATAFIRMA
        Me.txtDATAFIRMA.EditValue = ""
        Me.txtDATAFIRMA.Location = New System.Drawing.Point(704, 26)
        Me.txtDATAFIRMA.Name = "txtDATAFIRMA"
        Me.txtDATAFIRMA.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDATAFIRMA.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDATAFIRMA.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        Me.txtDATAFIRMA.Properties.MaskSettings.Set("mask", "00/00/0000")
        Me.txtDATAFIRMA.Properties.MaxLength = 10
        Me.txtDATAFIRMA.Size = New System.Drawing.Size(92, 20)
        Me.txtDATAFIRMA.TabIndex = 26
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(618, 29)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 13)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "Data della firma"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtFIRMAST
        Me.txtFIRMAST.Location = New System.Drawing.Point(302, 26)
        Me.txtFIRMAST.Name = "txtFIRMAST"
        Me.txtFIRMAST.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFIRMAST.Properties.MaxLength = 30
        Me.txtFIRMAST.Size = New System.Drawing.Size(310, 20)
        Me.txtFIRMAST.TabIndex = 5
        'chkFIRMA
        Me.chkFIRMA.EditValue = True
        Me.chkFIRMA.Location = New System.Drawing.Point(217, 26)
        Me.chkFIRMA.Name = "chkFIRMA"
        Me.chkFIRMA.Properties.Caption = "Firmato"
        Me.chkFIRMA.Size = New System.Drawing.Size(79, 20)
        Me.chkFIRMA.TabIndex = 4
        'Label29
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(5, 29)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(210, 13)
        Me.Label29.TabIndex = 3
        Me.Label29.Text = "Firma in stampa del dichiarante (facoltativo)"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'grpRiepilogo
        Me.grpRiepilogo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpRiepilogo.Controls.Add(Me.lblNL)
        Me.grpRiepilogo.Controls.Add(Me.lblCT)
        Me.grpRiepilogo.Controls.Add(Me.Label33)
        Me.grpRiepilogo.Controls.Add(Me.Label20)
        Me.grpRiepilogo.Controls.Add(Me.lblNH)
        Me.grpRiepilogo.Controls.Add(Me.Label18)
        Me.grpRiepilogo.Controls.Add(Me.lblNG)
        Me.grpRiepilogo.Controls.Add(Me.Label17)
        Me.grpRiepilogo.Location = New System.Drawing.Point(12, 280)
        Me.grpRiepilogo.Name = "grpRiepilogo"
        Me.grpRiepilogo.Size = New System.Drawing.Size(1134, 52)
        Me.grpRiepilogo.TabIndex = 2
        Me.grpRiepilogo.Text = "RIEPILOGO MODELLO"
        'lblNL
        Me.lblNL.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblNL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNL.Location = New System.Drawing.Point(670, 26)
        Me.lblNL.Name = "lblNL"
        Me.lblNL.Size = New System.Drawing.Size(58, 20)
        Me.lblNL.TabIndex = 23
        Me.lblNL.Text = "0"
        Me.lblNL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lblCT
        Me.lblCT.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblCT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCT.Location = New System.Drawing.Point(798, 26)
        Me.lblCT.Name = "lblCT"
        Me.lblCT.Size = New System.Drawing.Size(45, 20)
        Me.lblCT.TabIndex = 21
        Me.lblCT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label33
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(521, 30)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(147, 13)
        Me.Label33.TabIndex = 22
        Me.Label33.Text = "N. cert. redditi locazioni brevi"
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(734, 30)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(59, 13)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "Quadro CT"
        'lblNH
        Me.lblNH.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblNH.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNH.Location = New System.Drawing.Point(457, 26)
        Me.lblNH.Name = "lblNH"
        Me.lblNH.Size = New System.Drawing.Size(58, 20)
        Me.lblNH.TabIndex = 19
        Me.lblNH.Text = "0"
        Me.lblNH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(264, 30)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(192, 13)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = "N. cert. lavoro autonomo e provvigioni"
        'lblNG
        Me.lblNG.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblNG.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNG.Location = New System.Drawing.Point(200, 26)
        Me.lblNG.Name = "lblNG"
        Me.lblNG.Size = New System.Drawing.Size(58, 20)
        Me.lblNG.TabIndex = 17
        Me.lblNG.Text = "0"
        Me.lblNG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(5, 30)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(194, 13)
        Me.Label17.TabIndex = 16
        Me.Label17.Text = "N. cert. lavoro dipendente ed assimilati"
        'grpRappresentante
        Me.grpRappresentante.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpRappresentante.Controls.Add(Me.Label32)
        Me.grpRappresentante.Controls.Add(Me.lblRCASIPARTICOLARI)
        Me.grpRappresentante.Controls.Add(Me.Label6)
        Me.grpRappresentante.Controls.Add(Me.lblRCODICECARICA)
        Me.grpRappresentante.Controls.Add(Me.Label8)
        Me.grpRappresentante.Controls.Add(Me.lblRCFRS)
        Me.grpRappresentante.Controls.Add(Me.Label11)
        Me.grpRappresentante.Controls.Add(Me.lblRCF)
        Me.grpRappresentante.Controls.Add(Me.Label13)
        Me.grpRappresentante.Controls.Add(Me.lblRDenominazione)
        Me.grpRappresentante.Location = New System.Drawing.Point(12, 172)
        Me.grpRappresentante.Name = "grpRappresentante"
        Me.grpRappresentante.Size = New System.Drawing.Size(1134, 102)
        Me.grpRappresentante.TabIndex = 1
        Me.grpRappresentante.Text = "DATI RELATIVI AL RAPPRESENTANTE FIRMATARIO DELLA COMUNICAZIONE"
        'Label32
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(380, 77)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(77, 13)
        Me.Label32.TabIndex = 25
        Me.Label32.Text = "Casi particolari"
        'lblRCASIPARTICOLARI
        Me.lblRCASIPARTICOLARI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblRCASIPARTICOLARI.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRCASIPARTICOLARI.Location = New System.Drawing.Point(472, 73)
        Me.lblRCASIPARTICOLARI.Name = "lblRCASIPARTICOLARI"
        Me.lblRCASIPARTICOLARI.Size = New System.Drawing.Size(20, 20)
        Me.lblRCASIPARTICOLARI.TabIndex = 24
        Me.lblRCASIPARTICOLARI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(255, 30)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 13)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "Codice carica"
        'lblRCODICECARICA
        Me.lblRCODICECARICA.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblRCODICECARICA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRCODICECARICA.Location = New System.Drawing.Point(333, 26)
        Me.lblRCODICECARICA.Name = "lblRCODICECARICA"
        Me.lblRCODICECARICA.Size = New System.Drawing.Size(30, 20)
        Me.lblRCODICECARICA.TabIndex = 22
        Me.lblRCODICECARICA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(9, 77)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(199, 13)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Codice fiscale società o ente dichiarante"
        'lblRCFRS
        Me.lblRCFRS.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblRCFRS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRCFRS.Location = New System.Drawing.Point(214, 73)
        Me.lblRCFRS.Name = "lblRCFRS"
        Me.lblRCFRS.Size = New System.Drawing.Size(160, 20)
        Me.lblRCFRS.TabIndex = 20
        Me.lblRCFRS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(9, 30)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(76, 13)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "Codice fiscale:"
        'lblRCF
        Me.lblRCF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblRCF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRCF.Location = New System.Drawing.Point(89, 26)
        Me.lblRCF.Name = "lblRCF"
        Me.lblRCF.Size = New System.Drawing.Size(160, 20)
        Me.lblRCF.TabIndex = 18
        Me.lblRCF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(9, 54)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(91, 13)
        Me.Label13.TabIndex = 17
        Me.Label13.Text = "Cognome e Nome"
        'lblRDenominazione
        Me.lblRDenominazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblRDenominazione.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRDenominazione.Location = New System.Drawing.Point(106, 50)
        Me.lblRDenominazione.Name = "lblRDenominazione"
        Me.lblRDenominazione.Size = New System.Drawing.Size(600, 20)
        Me.lblRDenominazione.TabIndex = 16
        Me.lblRDenominazione.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'grpSostituto
        Me.grpSostituto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpSostituto.Controls.Add(Me.Label3)
        Me.grpSostituto.Controls.Add(Me.lblEmail)
        Me.grpSostituto.Controls.Add(Me.Label2)
        Me.grpSostituto.Controls.Add(Me.lblTelFax)
        Me.grpSostituto.Controls.Add(Me.Label5)
        Me.grpSostituto.Controls.Add(Me.lblCF)
        Me.grpSostituto.Controls.Add(Me.Label10)
        Me.grpSostituto.Controls.Add(Me.lblDenominazione)
        Me.grpSostituto.Location = New System.Drawing.Point(12, 61)
        Me.grpSostituto.Name = "grpSostituto"
        Me.grpSostituto.Size = New System.Drawing.Size(1134, 105)
        Me.grpSostituto.TabIndex = 1
        Me.grpSostituto.Text = "DATI RELATIVI AL SOSTITUTO"
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(433, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(142, 13)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Indirizzo di posta elettronica"
        'lblEmail
        Me.lblEmail.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblEmail.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEmail.Location = New System.Drawing.Point(581, 79)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(440, 20)
        Me.lblEmail.TabIndex = 20
        Me.lblEmail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Telefono, fax"
        'lblTelFax
        Me.lblTelFax.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTelFax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTelFax.Location = New System.Drawing.Point(87, 79)
        Me.lblTelFax.Name = "lblTelFax"
        Me.lblTelFax.Size = New System.Drawing.Size(340, 20)
        Me.lblTelFax.TabIndex = 18
        Me.lblTelFax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(9, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 13)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Codice fiscale:"
        'lblCF
        Me.lblCF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblCF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCF.Location = New System.Drawing.Point(89, 26)
        Me.lblCF.Name = "lblCF"
        Me.lblCF.Size = New System.Drawing.Size(160, 20)
        Me.lblCF.TabIndex = 16
        Me.lblCF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(9, 55)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(257, 13)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "Cognome e Nome o Denominazione/Ragione sociale:"
        'lblDenominazione
        Me.lblDenominazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblDenominazione.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDenominazione.Location = New System.Drawing.Point(272, 51)
        Me.lblDenominazione.Name = "lblDenominazione"
        Me.lblDenominazione.Size = New System.Drawing.Size(600, 20)
        Me.lblDenominazione.TabIndex = 14
        Me.lblDenominazione.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'grpTipoModello
        Me.grpTipoModello.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpTipoModello.Controls.Add(Me.Label31)
        Me.grpTipoModello.Controls.Add(Me.lblEVENTIECCEZIONALI)
        Me.grpTipoModello.Controls.Add(Me.lblDATACREAZIONEMOD)
        Me.grpTipoModello.Controls.Add(Me.lblID)
        Me.grpTipoModello.Controls.Add(Me.Label1)
        Me.grpTipoModello.Controls.Add(Me.lblTIPOINVIO_1_2)
        Me.grpTipoModello.Controls.Add(Me.Label35)
        Me.grpTipoModello.Controls.Add(Me.lblTIPOINVIO_0)
        Me.grpTipoModello.Location = New System.Drawing.Point(12, 3)
        Me.grpTipoModello.Name = "grpTipoModello"
        Me.grpTipoModello.Size = New System.Drawing.Size(1134, 52)
        Me.grpTipoModello.TabIndex = 0
        Me.grpTipoModello.Text = "TIPO CERTIFICAZIONI - Anno di riferimento 2023"
        'Label31
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(292, 30)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(91, 13)
        Me.Label31.TabIndex = 20
        Me.Label31.Text = "Eventi eccezionali"
        'lblEVENTIECCEZIONALI
        Me.lblEVENTIECCEZIONALI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblEVENTIECCEZIONALI.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEVENTIECCEZIONALI.Location = New System.Drawing.Point(391, 26)
        Me.lblEVENTIECCEZIONALI.Name = "lblEVENTIECCEZIONALI"
        Me.lblEVENTIECCEZIONALI.Size = New System.Drawing.Size(20, 20)
        Me.lblEVENTIECCEZIONALI.TabIndex = 19
        Me.lblEVENTIECCEZIONALI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lblDATACREAZIONEMOD
        Me.lblDATACREAZIONEMOD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblDATACREAZIONEMOD.Location = New System.Drawing.Point(780, 28)
        Me.lblDATACREAZIONEMOD.Name = "lblDATACREAZIONEMOD"
        Me.lblDATACREAZIONEMOD.Size = New System.Drawing.Size(67, 18)
        Me.lblDATACREAZIONEMOD.TabIndex = 18
        Me.lblDATACREAZIONEMOD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDATACREAZIONEMOD.Visible = False
        'lblID
        Me.lblID.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblID.Location = New System.Drawing.Point(853, 28)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(67, 18)
        Me.lblID.TabIndex = 15
        Me.lblID.Text = "0"
        Me.lblID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblID.Visible = False
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(107, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(127, 13)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Sostitutive/Annullamento"
        'lblTIPOINVIO_1_2
        Me.lblTIPOINVIO_1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTIPOINVIO_1_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTIPOINVIO_1_2.Location = New System.Drawing.Point(238, 26)
        Me.lblTIPOINVIO_1_2.Name = "lblTIPOINVIO_1_2"
        Me.lblTIPOINVIO_1_2.Size = New System.Drawing.Size(20, 20)
        Me.lblTIPOINVIO_1_2.TabIndex = 16
        Me.lblTIPOINVIO_1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label35
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(6, 29)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(51, 13)
        Me.Label35.TabIndex = 14
        Me.Label35.Text = "Ordinarie"
        'lblTIPOINVIO_0
        Me.lblTIPOINVIO_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTIPOINVIO_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTIPOINVIO_0.Location = New System.Drawing.Point(59, 25)
        Me.lblTIPOINVIO_0.Name = "lblTIPOINVIO_0"
        Me.lblTIPOINVIO_0.Size = New System.Drawing.Size(20, 20)
        Me.lblTIPOINVIO_0.TabIndex = 13
        Me.lblTIPOINVIO_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'UiTabPageCT
        Me.UiTabPageCT.Caption = "Quadro CT"
        Me.UiTabPageCT.Controls.Add(Me.GroupControl3)
        Me.UiTabPageCT.Controls.Add(Me.GroupControl2)
        Me.UiTabPageCT.Controls.Add(Me.GroupControl1)
        Me.UiTabPageCT.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.UiTabPageCT.Name = "UiTabPageCT"
        Me.UiTabPageCT.Size = New System.Drawing.Size(1158, 491)
        Me.UiTabPageCT.ToolTip = "QUADRO CT - COMUNICAZIONE PER LA RICEZIONE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IN VIA TELEMATICA DEI DATI RELATI" &
    "VI AI MOD. 730-4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RESI DISPONIBILI DALL’AGENZIA DELLE ENTRATE"
        'GroupControl3
        Me.GroupControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.txtCODSEDEENTRATEL)
        Me.GroupControl3.Controls.Add(Me.Label19)
        Me.GroupControl3.Controls.Add(Me.Label16)
        Me.GroupControl3.Controls.Add(Me.chkFISCONLINE)
        Me.GroupControl3.Controls.Add(Me.Label15)
        Me.GroupControl3.Location = New System.Drawing.Point(12, 79)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(1134, 100)
        Me.GroupControl3.TabIndex = 1
        Me.GroupControl3.Text = "SEZIONE A (Richiesta che i dati relativi ai mod. 730-4 siano resi disponibili dire" &
    "ttamente all'indirizzo telematico del sostituto)"
        'txtCODSEDEENTRATEL
        Me.txtCODSEDEENTRATEL.Location = New System.Drawing.Point(635, 67)
        Me.txtCODSEDEENTRATEL.Name = "txtCODSEDEENTRATEL"
        Me.txtCODSEDEENTRATEL.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCODSEDEENTRATEL.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtCODSEDEENTRATEL.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCODSEDEENTRATEL.Properties.MaxLength = 3
        Me.txtCODSEDEENTRATEL.Size = New System.Drawing.Size(40, 20)
        Me.txtCODSEDEENTRATEL.TabIndex = 4
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(523, 70)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(106, 13)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "Codice sede Entratel"
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(304, 70)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(213, 13)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "UTENTI ABILITATI AL SERVIZIO ENTRATEL"
        'chkFISCONLINE
        Me.chkFISCONLINE.Location = New System.Drawing.Point(8, 67)
        Me.chkFISCONLINE.Name = "chkFISCONLINE"
        Me.chkFISCONLINE.Properties.Caption = "UTENTI ABILITATI AL SERVIZIO FISCONLINE"
        Me.chkFISCONLINE.Size = New System.Drawing.Size(256, 20)
        Me.chkFISCONLINE.TabIndex = 1
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(5, 23)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(696, 26)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = resources.GetString("Label15.Text")
        'GroupControl2
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.chkFIRMASOSTITUTO)
        Me.GroupControl2.Controls.Add(Me.txtINTEMAIL)
        Me.GroupControl2.Controls.Add(Me.txtINTCELLULARE)
        Me.GroupControl2.Controls.Add(Me.txtINTCODSEDEENTRATEL)
        Me.GroupControl2.Controls.Add(Me.txtINTCF)
        Me.GroupControl2.Controls.Add(Me.Label27)
        Me.GroupControl2.Controls.Add(Me.Label25)
        Me.GroupControl2.Controls.Add(Me.Label26)
        Me.GroupControl2.Controls.Add(Me.Label24)
        Me.GroupControl2.Controls.Add(Me.Label22)
        Me.GroupControl2.Controls.Add(Me.Label23)
        Me.GroupControl2.Controls.Add(Me.Label21)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 185)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(1134, 230)
        Me.GroupControl2.TabIndex = 2
        Me.GroupControl2.Text = "SEZIONE B (Richiesta che i dati relativi ai mod. 730-4 siano resi disponibili pres" &
    "so l'indirizzo telematico dell'intermediario incaricato)"
        'chkFIRMASOSTITUTO
        Me.chkFIRMASOSTITUTO.Location = New System.Drawing.Point(8, 192)
        Me.chkFIRMASOSTITUTO.Name = "chkFIRMASOSTITUTO"
        Me.chkFIRMASOSTITUTO.Properties.Caption = "FIRMA DEL SOSTITUTO"
        Me.chkFIRMASOSTITUTO.Size = New System.Drawing.Size(256, 20)
        Me.chkFIRMASOSTITUTO.TabIndex = 11
        'txtINTEMAIL
        Me.txtINTEMAIL.Location = New System.Drawing.Point(259, 129)
        Me.txtINTEMAIL.Name = "txtINTEMAIL"
        Me.txtINTEMAIL.Properties.MaxLength = 100
        Me.txtINTEMAIL.Size = New System.Drawing.Size(779, 20)
        Me.txtINTEMAIL.TabIndex = 9
        'txtINTCELLULARE
        Me.txtINTCELLULARE.Location = New System.Drawing.Point(8, 129)
        Me.txtINTCELLULARE.Name = "txtINTCELLULARE"
        Me.txtINTCELLULARE.Properties.MaxLength = 16
        Me.txtINTCELLULARE.Size = New System.Drawing.Size(160, 20)
        Me.txtINTCELLULARE.TabIndex = 7
        'txtINTCODSEDEENTRATEL
        Me.txtINTCODSEDEENTRATEL.Location = New System.Drawing.Point(498, 83)
        Me.txtINTCODSEDEENTRATEL.Name = "txtINTCODSEDEENTRATEL"
        Me.txtINTCODSEDEENTRATEL.Properties.Appearance.Options.UseTextOptions = True
        Me.txtINTCODSEDEENTRATEL.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtINTCODSEDEENTRATEL.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtINTCODSEDEENTRATEL.Properties.MaxLength = 3
        Me.txtINTCODSEDEENTRATEL.Size = New System.Drawing.Size(40, 20)
        Me.txtINTCODSEDEENTRATEL.TabIndex = 5
        'txtINTCF
        Me.txtINTCF.Location = New System.Drawing.Point(279, 83)
        Me.txtINTCF.Name = "txtINTCF"
        Me.txtINTCF.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtINTCF.Properties.MaxLength = 16
        Me.txtINTCF.Size = New System.Drawing.Size(170, 20)
        Me.txtINTCF.TabIndex = 3
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(5, 152)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(693, 26)
        Me.Label27.TabIndex = 10
        Me.Label27.Text = "alla ricezione dei dati relativi ai modelli 730-4, dei propri dipendenti/pensiona" &
    "ti/titolari di taluni redditi assimilati a quello di lavoro dipendente, resi" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "disponibili dall’Agenzia delle Entrate."
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(256, 113)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(290, 13)
        Me.Label25.TabIndex = 8
        Me.Label25.Text = "4 - Indirizzo di posta elettronica dell’intermediario incaricato"
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(5, 113)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(245, 13)
        Me.Label26.TabIndex = 6
        Me.Label26.Text = "3 - Numero di cellulare dell’intermediario incaricato"
        'Label24
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(269, 66)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(220, 13)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "1 - Codice fiscale dell’intermediario incaricato"
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(5, 86)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(268, 13)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "Il sottoscritto sostituto d’imposta delega l’intermediario"
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(495, 66)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(254, 13)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "2 - Codice sede Entratel dell’intermediario incaricato"
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(5, 23)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(708, 26)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = resources.GetString("Label21.Text")
        'GroupControl1
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.txtCELLULARE)
        Me.GroupControl1.Controls.Add(Me.txtEMAIL)
        Me.GroupControl1.Controls.Add(Me.txtCTCF)
        Me.GroupControl1.Controls.Add(Me.Label12)
        Me.GroupControl1.Controls.Add(Me.Label14)
        Me.GroupControl1.Controls.Add(Me.Label9)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 3)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1134, 70)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "DATI DEL SOSTITUTO D'IMPOSTA RICHIEDENTE"
        'txtCELLULARE
        Me.txtCELLULARE.Location = New System.Drawing.Point(184, 39)
        Me.txtCELLULARE.Name = "txtCELLULARE"
        Me.txtCELLULARE.Properties.MaxLength = 16
        Me.txtCELLULARE.Size = New System.Drawing.Size(160, 20)
        Me.txtCELLULARE.TabIndex = 3
        'txtEMAIL
        Me.txtEMAIL.Location = New System.Drawing.Point(350, 39)
        Me.txtEMAIL.Name = "txtEMAIL"
        Me.txtEMAIL.Properties.MaxLength = 100
        Me.txtEMAIL.Size = New System.Drawing.Size(779, 20)
        Me.txtEMAIL.TabIndex = 5
        'txtCTCF
        Me.txtCTCF.Location = New System.Drawing.Point(8, 39)
        Me.txtCTCF.Name = "txtCTCF"
        Me.txtCTCF.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCTCF.Properties.MaxLength = 16
        Me.txtCTCF.Size = New System.Drawing.Size(170, 20)
        Me.txtCTCF.TabIndex = 1
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(5, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(74, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Codice Fiscale"
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(350, 23)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(142, 13)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Indirizzo di posta elettronica"
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(184, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(97, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Numero di cellulare"
        'UiTabPageD
        Me.UiTabPageD.Caption = "Percipienti"
        Me.UiTabPageD.Controls.Add(Me.GridControlPercipienti)
        Me.UiTabPageD.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.UiTabPageD.Name = "UiTabPageD"
        Me.UiTabPageD.Size = New System.Drawing.Size(1158, 491)
        Me.UiTabPageD.ToolTip = "CERTIFICAZIONE DI CUI ALL’ART. 4, COMMI 6-ter e 6-quater," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DEL D.P.R. 22 LUGLIO 1998" &
    ", n. 322, RELATIVA ALL’ANNO 2023" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        'GridControlPercipienti
        Me.GridControlPercipienti.ContextMenuStrip = Me.ContextMenuStripGriglia
        Me.GridControlPercipienti.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlPercipienti.Location = New System.Drawing.Point(0, 0)
        Me.GridControlPercipienti.MainView = Me.GridViewPercipienti
        Me.GridControlPercipienti.Name = "GridControlPercipienti"
        Me.GridControlPercipienti.Size = New System.Drawing.Size(1158, 491)
        Me.GridControlPercipienti.TabIndex = 8
        Me.GridControlPercipienti.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewPercipienti})
        'ContextMenuStripGriglia
        Me.ContextMenuStripGriglia.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemNuovoRigo, Me.ToolStripMenuItemModificaRigo, Me.ToolStripMenuItemEliminaRigo, Me.ToolStripSeparator1})
        Me.ContextMenuStripGriglia.Name = "ContextMenuStripGriglia"
        Me.ContextMenuStripGriglia.Size = New System.Drawing.Size(146, 76)
        'ToolStripMenuItemNuovoRigo
        Me.ToolStripMenuItemNuovoRigo.Name = "ToolStripMenuItemNuovoRigo"
        Me.ToolStripMenuItemNuovoRigo.Size = New System.Drawing.Size(145, 22)
        Me.ToolStripMenuItemNuovoRigo.Text = "&Nuovo rigo"
        'ToolStripMenuItemModificaRigo
        Me.ToolStripMenuItemModificaRigo.Name = "ToolStripMenuItemModificaRigo"
        Me.ToolStripMenuItemModificaRigo.Size = New System.Drawing.Size(145, 22)
        Me.ToolStripMenuItemModificaRigo.Text = "&Modifica rigo"
        'ToolStripMenuItemEliminaRigo
        Me.ToolStripMenuItemEliminaRigo.Name = "ToolStripMenuItemEliminaRigo"
        Me.ToolStripMenuItemEliminaRigo.Size = New System.Drawing.Size(145, 22)
        Me.ToolStripMenuItemEliminaRigo.Text = "&Elimina rigo"
        'ToolStripSeparator1
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(142, 6)
        'GridViewPercipienti
        Me.GridViewPercipienti.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colPROGRESSIVO, Me.colCodiceAz, Me.colCF, Me.colCOGNOME, Me.colNOME, Me.colSESSO, Me.colDATANASCITA, Me.colCOMUNENASCITA, Me.colPRNASCITA, Me.colCATECORIEPARTICOLARI, Me.colEVENTIECCEZ, Me.colCASIDIESCLUSIONE, Me.colSTATOESTERO, Me.colCOMUNE2023, Me.colPR2023, Me.colCODICECOMUNE2023, Me.colFUSIONECOMUNI2023, Me.colCOMUNE2024, Me.colPR2024, Me.colCODICECOMUNE2024, Me.colFUSIONECOMUNI2024, Me.colRCF, Me.colECF, Me.colELOCALITA, Me.colEINDIRIZZO, Me.colENORESSHUMAKER, Me.colECODICESTATO, Me.colQUADROG, Me.colQUADROH, Me.colQUADROL, Me.colDatoAnomalo, Me.colORDINEINTERNO, Me.colNMODULIG, Me.colNMODULIH, Me.colNMODULIL, Me.colTIPOINVIO, Me.colPROTOCOLLO_SOST_ANN, Me.colPROTOCOLLO, Me.colCHEK, Me.colFLAGCONFERMA})
        Me.GridViewPercipienti.GridControl = Me.GridControlPercipienti
        Me.GridViewPercipienti.Name = "GridViewPercipienti"
        Me.GridViewPercipienti.OptionsBehavior.Editable = False
        Me.GridViewPercipienti.OptionsFind.AlwaysVisible = True
        Me.GridViewPercipienti.OptionsFind.FindMode = DevExpress.XtraEditors.FindMode.Always
        Me.GridViewPercipienti.OptionsFind.FindNullPrompt = ""
        Me.GridViewPercipienti.OptionsSelection.MultiSelect = True
        Me.GridViewPercipienti.OptionsView.BestFitMode = DevExpress.XtraGrid.Views.Grid.GridBestFitMode.Full
        'colID
        Me.colID.Caption = "ID"
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        'colPROGRESSIVO
        Me.colPROGRESSIVO.Caption = "PR."
        Me.colPROGRESSIVO.FieldName = "PROGRESSIVO"
        Me.colPROGRESSIVO.Name = "colPROGRESSIVO"
        Me.colPROGRESSIVO.Width = 54
        'colCodiceAz
        Me.colCodiceAz.Caption = "CodiceAz"
        Me.colCodiceAz.FieldName = "CodiceAz"
        Me.colCodiceAz.Name = "colCodiceAz"
        'colCF
        Me.colCF.Caption = "Codice fiscale"
        Me.colCF.FieldName = "CF"
        Me.colCF.Name = "colCF"
        Me.colCF.Visible = True
        Me.colCF.VisibleIndex = 0
        Me.colCF.Width = 88
        'colCOGNOME
        Me.colCOGNOME.Caption = "Cognome o Denominazione"
        Me.colCOGNOME.FieldName = "COGNOME"
        Me.colCOGNOME.Name = "colCOGNOME"
        Me.colCOGNOME.Visible = True
        Me.colCOGNOME.VisibleIndex = 1
        Me.colCOGNOME.Width = 127
        'colNOME
        Me.colNOME.Caption = "Nome"
        Me.colNOME.FieldName = "NOME"
        Me.colNOME.Name = "colNOME"
        Me.colNOME.Visible = True
        Me.colNOME.VisibleIndex = 2
        Me.colNOME.Width = 82
        'colSESSO
        Me.colSESSO.FieldName = "SESSO"
        Me.colSESSO.Name = "colSESSO"
        'colDATANASCITA
        Me.colDATANASCITA.FieldName = "DATANASCITA"
        Me.colDATANASCITA.Name = "colDATANASCITA"
        'colCOMUNENASCITA
        Me.colCOMUNENASCITA.FieldName = "COMUNENASCITA"
        Me.colCOMUNENASCITA.Name = "colCOMUNENASCITA"
        'colPRNASCITA
        Me.colPRNASCITA.FieldName = "PRNASCITA"
        Me.colPRNASCITA.Name = "colPRNASCITA"
        'colCATECORIEPARTICOLARI
        Me.colCATECORIEPARTICOLARI.FieldName = "CATECORIEPARTICOLARI"
        Me.colCATECORIEPARTICOLARI.Name = "colCATECORIEPARTICOLARI"
        'colEVENTIECCEZ
        Me.colEVENTIECCEZ.FieldName = "EVENTIECCEZ"
        Me.colEVENTIECCEZ.Name = "colEVENTIECCEZ"
        'colCASIDIESCLUSIONE
        Me.colCASIDIESCLUSIONE.FieldName = "CASIDIESCLUSIONE"
        Me.colCASIDIESCLUSIONE.Name = "colCASIDIESCLUSIONE"
        'colSTATOESTERO
        Me.colSTATOESTERO.FieldName = "STATOESTERO"
        Me.colSTATOESTERO.Name = "colSTATOESTERO"
        'colCOMUNE2023
        Me.colCOMUNE2023.FieldName = "COMUNE2023"
        Me.colCOMUNE2023.Name = "colCOMUNE2023"
        'colPR2023
        Me.colPR2023.FieldName = "PR2023"
        Me.colPR2023.Name = "colPR2023"
        'colCODICECOMUNE2023
        Me.colCODICECOMUNE2023.FieldName = "CODICECOMUNE2023"
        Me.colCODICECOMUNE2023.Name = "colCODICECOMUNE2023"
        'colFUSIONECOMUNI2023
        Me.colFUSIONECOMUNI2023.FieldName = "FUSIONECOMUNI2023"
        Me.colFUSIONECOMUNI2023.Name = "colFUSIONECOMUNI2023"
        'colCOMUNE2024
        Me.colCOMUNE2024.FieldName = "COMUNE2024"
        Me.colCOMUNE2024.Name = "colCOMUNE2024"
        'colPR2024
        Me.colPR2024.FieldName = "PR2024"
        Me.colPR2024.Name = "colPR2024"
        'colCODICECOMUNE2024
        Me.colCODICECOMUNE2024.FieldName = "CODICECOMUNE2024"
        Me.colCODICECOMUNE2024.Name = "colCODICECOMUNE2024"
        'colFUSIONECOMUNI2024
        Me.colFUSIONECOMUNI2024.FieldName = "FUSIONECOMUNI2024"
        Me.colFUSIONECOMUNI2024.Name = "colFUSIONECOMUNI2024"
        'colRCF
        Me.colRCF.FieldName = "RCF"
        Me.colRCF.Name = "colRCF"
        'colECF
        Me.colECF.FieldName = "ECF"
        Me.colECF.Name = "colECF"
        'colELOCALITA
        Me.colELOCALITA.FieldName = "ELOCALITA"
        Me.colELOCALITA.Name = "colELOCALITA"
        'colEINDIRIZZO
        Me.colEINDIRIZZO.FieldName = "EINDIRIZZO"
        Me.colEINDIRIZZO.Name = "colEINDIRIZZO"
        'colENORESSHUMAKER
        Me.colENORESSHUMAKER.FieldName = "ENORESSHUMAKER"
        Me.colENORESSHUMAKER.Name = "colENORESSHUMAKER"
        'colECODICESTATO
        Me.colECODICESTATO.Caption = "ECODICESTATO"
        Me.colECODICESTATO.FieldName = "ECODICESTATO"
        Me.colECODICESTATO.Name = "colECODICESTATO"
        'colQUADROG
        Me.colQUADROG.FieldName = "QUADROG"
        Me.colQUADROG.Name = "colQUADROG"
        Me.colQUADROG.Width = 25
        'colQUADROH
        Me.colQUADROH.FieldName = "QUADROH"
        Me.colQUADROH.Name = "colQUADROH"
        Me.colQUADROH.Width = 25
        'colQUADROL
        Me.colQUADROL.FieldName = "QUADROL"
        Me.colQUADROL.Name = "colQUADROL"
        Me.colQUADROL.Width = 126
        'colDatoAnomalo
        Me.colDatoAnomalo.FieldName = "DatoAnomalo"
        Me.colDatoAnomalo.Name = "colDatoAnomalo"
        Me.colDatoAnomalo.Visible = True
        Me.colDatoAnomalo.VisibleIndex = 7
        Me.colDatoAnomalo.Width = 70
        'colORDINEINTERNO
        Me.colORDINEINTERNO.Caption = "Raggrupp."
        Me.colORDINEINTERNO.FieldName = "ORDINEINTERNO"
        Me.colORDINEINTERNO.Name = "colORDINEINTERNO"
        Me.colORDINEINTERNO.Visible = True
        Me.colORDINEINTERNO.VisibleIndex = 6
        Me.colORDINEINTERNO.Width = 105
        'colNMODULIG
        Me.colNMODULIG.Caption = "N. Mod. Dipend. (G)"
        Me.colNMODULIG.FieldName = "NMODULIG"
        Me.colNMODULIG.Name = "colNMODULIG"
        Me.colNMODULIG.Visible = True
        Me.colNMODULIG.VisibleIndex = 4
        Me.colNMODULIG.Width = 104
        'colNMODULIH
        Me.colNMODULIH.Caption = "N. Mod. Lav.Aut. (H)"
        Me.colNMODULIH.FieldName = "NMODULIH"
        Me.colNMODULIH.Name = "colNMODULIH"
        Me.colNMODULIH.Visible = True
        Me.colNMODULIH.VisibleIndex = 3
        Me.colNMODULIH.Width = 110
        'colNMODULIL
        Me.colNMODULIL.Caption = "N. Mod. Loc.Brevi (L)"
        Me.colNMODULIL.FieldName = "NMODULIL"
        Me.colNMODULIL.Name = "colNMODULIL"
        Me.colNMODULIL.Visible = True
        Me.colNMODULIL.VisibleIndex = 5
        Me.colNMODULIL.Width = 111
        'colTIPOINVIO
        Me.colTIPOINVIO.FieldName = "TIPOINVIO"
        Me.colTIPOINVIO.Name = "colTIPOINVIO"
        'colPROTOCOLLO_SOST_ANN
        Me.colPROTOCOLLO_SOST_ANN.FieldName = "PROTOCOLLO_SOST_ANN"
        Me.colPROTOCOLLO_SOST_ANN.Name = "colPROTOCOLLO_SOST_ANN"
        'colPROTOCOLLO
        Me.colPROTOCOLLO.Caption = "PROTOCOLLO"
        Me.colPROTOCOLLO.FieldName = "PROTOCOLLO"
        Me.colPROTOCOLLO.Name = "colPROTOCOLLO"
        'colCHEK
        Me.colCHEK.FieldName = "CHEK"
        Me.colCHEK.Name = "colCHEK"
        'TimerAutoSalvataggio
        Me.TimerAutoSalvataggio.Interval = 60000
        'TimerErroreiClassi
        Me.TimerErroreiClassi.Interval = 1000
        'FolderBrowserDialogCartellaSingoliFile
        Me.FolderBrowserDialogCartellaSingoliFile.Description = "Seleziona la cartella di destinazione"
        'colFLAGCONFERMA
        Me.colFLAGCONFERMA.FieldName = "FLAGCONFERMA"
        Me.colFLAGCONFERMA.Name = "colFLAGCONFERMA"
        'frmModello
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1158, 706)
        Me.Controls.Add(Me.tabModello)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.IconOptions.Image = My.Resources.Resources.CU2024
        Me.Name = "frmModello"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Certificazione Unica 2024"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pgbTempo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabModello, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabModello.ResumeLayout(False)
        Me.UiTabPageDati.ResumeLayout(False)
        CType(Me.grpImpegno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpImpegno.ResumeLayout(False)
        Me.grpImpegno.PerformLayout()
        CType(Me.txtFIRMASTINT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDATAIMPEGNO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpFirmaSostituto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFirmaSostituto.ResumeLayout(False)
        Me.grpFirmaSostituto.PerformLayout()
        CType(Me.txtDATAFIRMA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFIRMAST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFIRMA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpRiepilogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRiepilogo.ResumeLayout(False)
        Me.grpRiepilogo.PerformLayout()
        CType(Me.grpRappresentante, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRappresentante.ResumeLayout(False)
        Me.grpRappresentante.PerformLayout()
        CType(Me.grpSostituto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSostituto.ResumeLayout(False)
        Me.grpSostituto.PerformLayout()
        CType(Me.grpTipoModello, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpTipoModello.ResumeLayout(False)
        Me.grpTipoModello.PerformLayout()
        Me.UiTabPageCT.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.txtCODSEDEENTRATEL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFISCONLINE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.chkFIRMASOSTITUTO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtINTEMAIL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtINTCELLULARE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtINTCODSEDEENTRATEL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtINTCF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtCELLULARE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEMAIL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCTCF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPageD.ResumeLayout(False)
        CType(Me.GridControlPercipienti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStripGriglia.ResumeLayout(False)
        CType(Me.GridViewPercipienti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
