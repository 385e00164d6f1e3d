' Declares the controls and private state of frmModello, a DevExpress ribbon form. The form is
' made of a ribbon with button groups, a tab pane of grouped editors and labels, grid columns, a
' status bar with a progress editor, two timers, folder and file dialogs, and a grid context menu.
' Each control field is Friend WithEvents, so handlers in other parts of this partial class can
' bind to it with Handles clauses. The three private fields at the end hold form state shared
' across those parts.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting.Native
Imports CU2024.Global
Imports DevExpress.XtraBars
Imports Chilkat
Imports DevExpress.Utils

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmModello
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The ribbon hosts the pages, groups and bar items declared below. Because the field is
    ''' WithEvents, assigning a new instance moves any Handles-bound handlers to that new instance
    ''' automatically.
    ''' </summary>
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents BarButtonItemCambiaModello As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemSalva As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Handles clauses name fields exactly as written. Renaming any of these button fields means
    ''' updating every handler that refers to it.
    ''' </summary>
    Friend WithEvents BarButtonItemInviaFiile As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemStampaModello As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemElimina As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemRigoIns As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemRigoEdit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemRigoDel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemInfo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemCancellaElenco As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemImportCSV As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A BarEditItem shows its value through the repository item assigned to its Edit property,
    ''' such as the progress bar settings in pgbTempo below.
    ''' </summary>
    Friend WithEvents BarEditItempgbTempo As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BarButtonItemStampaLista As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItemSalva As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RibbonPageModello As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroupModello As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroupPercipienti As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageStampe As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroupTabelle As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BarButtonItemStampaSingoloModello As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemImportaPercipienti As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemImportDaAbaco As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' The tab pane switches between TabNavigationPage children. Controls on a page that is not
    ''' selected still exist and keep their values.
    ''' </summary>
    Friend WithEvents tabModello As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents UiTabPageDati As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents grpImpegno As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' WinForms radio buttons with AutoCheck on that share a parent container are mutually
    ''' exclusive. Checking one clears the other, so at most one impegno type is selected.
    ''' </summary>
    Friend WithEvents optTIPO_IMPEGNO_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optTIPO_IMPEGNO_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtFIRMASTINT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDATAIMPEGNO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblINTCF As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents grpFirmaSostituto As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtDATAFIRMA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtFIRMAST As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' CheckEdit exposes Checked and EditValue. Code reading the signature flag should use one of
    ''' these consistently.
    ''' </summary>
    Friend WithEvents chkFIRMA As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents grpRiepilogo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblNL As System.Windows.Forms.Label
    Friend WithEvents lblCT As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lblNH As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblNG As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents grpRappresentante As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' A GridColumn shows data only when its FieldName matches a field of the grid's bound source.
    ''' Renaming a source field therefore means updating the matching column, or the column shows
    ''' empty cells.
    ''' </summary>
    Friend WithEvents colCOMUNE2024 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPR2024 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCODICECOMUNE2024 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRCF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colECF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colELOCALITA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEINDIRIZZO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQUADROG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQUADROH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatoAnomalo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colORDINEINTERNO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNMODULIG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNMODULIH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTIPOINVIO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPROTOCOLLO_SOST_ANN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colENORESSHUMAKER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFUSIONECOMUNI2024 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFUSIONECOMUNI2023 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQUADROL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNMODULIL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTATOESTERO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCHEK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItemRichiamaD As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents stbPanelLeftAna As DevExpress.XtraBars.BarStaticItem
    ''' <summary>
    ''' System.Windows.Forms.Timer raises Tick on the UI thread and only while Enabled. Handlers can
    ''' touch controls directly, but a slow handler blocks the form until it returns.
    ''' </summary>
    Friend WithEvents TimerAutoSalvataggio As System.Windows.Forms.Timer
    Friend WithEvents TimerErroreiClassi As System.Windows.Forms.Timer
    ''' <summary>
    ''' ShowDialog returns a DialogResult. SelectedPath and FileName are meaningful only after it
    ''' returns OK.
    ''' </summary>
    Friend WithEvents FolderBrowserDialogCartellaSingoliFile As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' The context menu items are plain ToolStripMenuItems. The separator is only a visual divider
    ''' and raises no command of its own.
    ''' </summary>
    Friend WithEvents ContextMenuStripGriglia As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItemNuovoRigo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemModificaRigo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemEliminaRigo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodiceAz As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colECODICESTATO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents stbPanelRightTempo As DevExpress.XtraBars.BarEditItem
    ''' <summary>
    ''' A RepositoryItemProgressBar is an editor settings object, not a visible control. Every
    ''' BarEditItem that references it shares its settings, so changing Minimum or Maximum affects
    ''' all of them.
    ''' </summary>
    Friend WithEvents pgbTempo As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents colPROTOCOLLO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents stbPanelLeftTipo As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents colFLAGCONFERMA As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' A String field starts as Nothing. Code that reads it before any assignment must allow for
    ''' Nothing, not just an empty string.
    ''' </summary>
    Private TipoModello As String

    ''' <summary>
    ''' The single As clause makes all three fields Boolean, and each starts as False.
    ''' </summary>
    Private QH, QG, QL As Boolean

    ''' <summary>
    ''' NPROG is a Long, so it starts at zero and holds 64-bit values.
    ''' </summary>
    Private NPROG As Long
End Class
