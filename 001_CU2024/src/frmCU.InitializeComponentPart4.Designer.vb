Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        CType(Me.chkDC001060_11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDC001060_10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDC001060_9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDC001060_8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDC001060_7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDC001060_6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDC001060_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDC001060_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDC001060_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDC001060_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDC001060_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDC001059.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDC001056.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDC001055.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDC001054.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDC001053.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl28.SuspendLayout()
        CType(Me.txtDC001052.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDC001051.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDC001050_12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDC001050_11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDC001050_10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDC001050_9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDC001050_8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDC001050_7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDC001050_6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDC001050_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDC001050_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDC001050_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDC001050_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDC001050_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDC001049.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDC001048.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDC001047.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDC001046.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDC001045.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPageG14.SuspendLayout()
        CType(Me.GroupControl38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl38.SuspendLayout()
        CType(Me.txtDC001076.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDC001075.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDC001074.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl39, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl39.SuspendLayout()
        CType(Me.chkDC001085.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDC001086.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDC001084.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDC001083.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDC001082.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDC001081.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDC001080.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDC001079.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDC001078.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDC001077.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl40.SuspendLayout()
        CType(Me.chkDC001096.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDC001095.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDC001094.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDC001093.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDC001092.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDC001091.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPageG15.SuspendLayout()
        CType(Me.GroupControl42, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl42.SuspendLayout()
        CType(Me.txtDF001834.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001833.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001832.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001831.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001830.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001829.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001828.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001827.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001826.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001825.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001824.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001823.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001B22.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001A22.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001B21.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001A21.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001B20.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001A20.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl41.SuspendLayout()
        CType(Me.txtDF001819.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDF001818.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001817.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001816.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001815.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001814.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl29.SuspendLayout()
        CType(Me.txtDF001808.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001813.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001812.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001811.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001810.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001809.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001807.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001806.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001805.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001804.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001803.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001802.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001801.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPageG16.SuspendLayout()
        CType(Me.GroupControl43, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl43.SuspendLayout()
        CType(Me.txtDF001873.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001872.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001871.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001870.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001869.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001868.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001867.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001866.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001865.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001864.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001863.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001862.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001861.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001860.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001B59.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001A59.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001B58.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001A58.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001B57.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001A57.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001856.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDF001855.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDF001854.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl30.SuspendLayout()
        CType(Me.txtDF001853.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001852.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001847.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001845.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001850.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001851.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001849.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001848.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001846.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001844.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001840.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001843.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001842.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001841.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001839.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001838.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001B37.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001A37.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001B36.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001A36.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001B35.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001A35.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPageG17.SuspendLayout()
        CType(Me.GroupControl49, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl49.SuspendLayout()
        CType(Me.txtDF001920.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001917.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001916.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001915.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl47, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl47.SuspendLayout()
        CType(Me.GroupControl48, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl48.SuspendLayout()
        CType(Me.txtDF001914.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001913.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001912.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001911.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001910.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001909.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001908.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001907.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001906.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001905.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001904.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001903.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001902.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001901.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001900.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001899.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001898.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001B97.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001A97.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001B96.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001A96.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001894.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDF001895.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl46, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl46.SuspendLayout()
        CType(Me.txtDF001893.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001892.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl45, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl45.SuspendLayout()
        CType(Me.txtDF001891.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001890.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl44, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl44.SuspendLayout()
        CType(Me.txtDF001882.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001881.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001880.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001879.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001878.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001877.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001876.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001B75.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001A75.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001874.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl31.SuspendLayout()
        CType(Me.txtDF001888.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001887.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001886.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001885.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001884.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001B83.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDF001A83.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDF001889.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPageG18.SuspendLayout()
        CType(Me.GroupControl32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl32.SuspendLayout()
        CType(Me.txtDN001054.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001053.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001052.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001051.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001050.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001049.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001048.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001047.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001046.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001045.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001044.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001043.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001042.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001041.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001040.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001039.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001038.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001037.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001036.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001035.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001034.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001033.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001032.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001031.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001030.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001029.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001028.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001027.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001026.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001025.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001024.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001023.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001022.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001021.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001020.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001019.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001018.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001017.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001016.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001015.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001014.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001013.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001012.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001011.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001010.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001009.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001008.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001007.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001006.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001005.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001004.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001003.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001002.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDN001001.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl50, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl50.SuspendLayout()
        CType(Me.txtANNOTAZIONI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabH.SuspendLayout()
        CType(Me.UiTabPageH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPageH.SuspendLayout()
        Me.UiTabPageH1.SuspendLayout()
        CType(Me.GroupControl52, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl52.SuspendLayout()
        CType(Me.cmbAU001001.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl51, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl51.SuspendLayout()
        CType(Me.udNModuliH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.txtAU001022.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001021.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001020.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001019.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001018.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001017.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001016.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001015.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001014.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001013.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001012.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001011.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001010.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001009.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001008.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001007.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAU001006.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001005.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001004.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001002.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAU001003.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPageH2.SuspendLayout()
        CType(Me.GroupControl57, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl57.SuspendLayout()
        CType(Me.txtAU001059.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001062.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001061.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001060.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001058.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001057.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001056.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001055.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001054.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001053.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001052.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl56, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl56.SuspendLayout()
        CType(Me.txtAU001042.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001041.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl53, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl53.SuspendLayout()
        CType(Me.chkAU001036.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001035.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001034.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001039.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001038.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001037.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAU001033.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001032.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001030.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001029.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPageH3.SuspendLayout()
        CType(Me.GroupControl59, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl59.SuspendLayout()
        CType(Me.GroupControl60, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl60.SuspendLayout()
        CType(Me.txtAU001108.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001107.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001106.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001105.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001104.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001103.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001102.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001101.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl58, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl58.SuspendLayout()
        CType(Me.txtAU001073.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001072.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001071.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl54, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl54.SuspendLayout()
        CType(Me.txtAU001138.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001137.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001136.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001135.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001134.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001133.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001132.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAU001131.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabL.SuspendLayout()
        CType(Me.UiTabPageL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPageL.SuspendLayout()
        Me.UiTabPageL1.SuspendLayout()
        CType(Me.GroupControl62, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl62.SuspendLayout()
        CType(Me.chkLB001221.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001220.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001219.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001218.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001217.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001216.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001215.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001214.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001213.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001212.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001211.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001210.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001209.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001208.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001207.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001206.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLB001204.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLB001203.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001201.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001205.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLB001202.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.chkLB001121.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001120.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001119.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001118.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001117.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001116.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001115.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001114.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001113.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001112.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001111.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001110.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001109.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001108.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001107.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001106.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLB001104.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLB001103.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001101.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001105.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLB001102.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl61, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl61.SuspendLayout()
        CType(Me.udNModuliL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl55, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl55.SuspendLayout()
        CType(Me.chkLB001021.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001020.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001019.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001018.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001017.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001016.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001015.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001014.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001013.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001012.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001011.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001010.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001009.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001008.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001007.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001006.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLB001004.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLB001003.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001001.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001005.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLB001002.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPageL2.SuspendLayout()
        CType(Me.GroupControl64, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl64.SuspendLayout()
        CType(Me.chkLB001421.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001420.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001419.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001418.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001417.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001416.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001415.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001414.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001413.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001412.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001411.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001410.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001409.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001408.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001407.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001406.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLB001404.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLB001403.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001401.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001405.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLB001402.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl63, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl63.SuspendLayout()
        CType(Me.chkLB001321.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001320.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001319.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001318.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001317.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001316.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001315.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001314.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001313.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001312.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001311.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001310.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001309.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001308.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001307.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001306.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLB001304.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLB001303.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001301.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLB001305.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLB001302.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'RibbonControlCU
        '
        Me.RibbonControlCU.AllowMinimizeRibbon = False
        '
        'RibbonControlCU.ExpandCollapseItem
        '
        Me.RibbonControlCU.ExpandCollapseItem.Id = 0
        Me.RibbonControlCU.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControlCU.ExpandCollapseItem, Me.cmdOk, Me.cmdCancel, Me.BarStaticItemAzienda, Me.cmbEsercizio})
        Me.RibbonControlCU.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControlCU.MaxItemId = 14
        Me.RibbonControlCU.Name = "RibbonControlCU"
        Me.RibbonControlCU.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPageRicerca})
        Me.RibbonControlCU.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2019
        Me.RibbonControlCU.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControlCU.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControlCU.ShowMoreCommandsButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControlCU.ShowPageHeadersInFormCaption = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControlCU.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.ShowOnMultiplePages
        Me.RibbonControlCU.ShowQatLocationSelector = False
        Me.RibbonControlCU.ShowToolbarCustomizeItem = False
        Me.RibbonControlCU.Size = New System.Drawing.Size(888, 89)
        Me.RibbonControlCU.Toolbar.ShowCustomizeItem = False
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
        'BarStaticItemAzienda
        '
        Me.BarStaticItemAzienda.Caption = "Azienda"
        Me.BarStaticItemAzienda.Id = 4
        Me.BarStaticItemAzienda.Name = "BarStaticItemAzienda"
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
        '
        'RibbonPageGroupSAE
        '
        Me.RibbonPageGroupSAE.ItemLinks.Add(Me.cmdOk)
        Me.RibbonPageGroupSAE.ItemLinks.Add(Me.cmdCancel)
        Me.RibbonPageGroupSAE.Name = "RibbonPageGroupSAE"
        '
        'tabCertificazione
        '
        Me.tabCertificazione.AppearancePage.Header.Options.UseTextOptions = True
        Me.tabCertificazione.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.tabCertificazione.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabCertificazione.Location = New System.Drawing.Point(0, 89)
        Me.tabCertificazione.MultiLine = DevExpress.Utils.DefaultBoolean.[True]
        Me.tabCertificazione.Name = "tabCertificazione"
        Me.tabCertificazione.SelectedTabPage = Me.tabPercipiente
        Me.tabCertificazione.ShowTabHeader = DevExpress.Utils.DefaultBoolean.[True]
        Me.tabCertificazione.Size = New System.Drawing.Size(888, 617)
        Me.tabCertificazione.TabIndex = 0
        Me.tabCertificazione.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabPercipiente, Me.tabG, Me.tabH, Me.tabL})
        '
        'tabPercipiente
        '
        Me.tabPercipiente.Controls.Add(Me.grpTIPOINVIO)
        Me.tabPercipiente.Controls.Add(Me.GroupControl6)
        Me.tabPercipiente.Controls.Add(Me.GroupControl5)
        Me.tabPercipiente.Controls.Add(Me.GroupControl4)
        Me.tabPercipiente.Controls.Add(Me.GroupControl1)
        Me.tabPercipiente.Name = "tabPercipiente"
        Me.tabPercipiente.Size = New System.Drawing.Size(886, 592)
        Me.tabPercipiente.Text = "Percipiente"
        '
        'grpTIPOINVIO
        '
        Me.grpTIPOINVIO.Controls.Add(Me.txtPROTOCOLLO)
        Me.grpTIPOINVIO.Controls.Add(Me.Label266)
        Me.grpTIPOINVIO.Controls.Add(Me.txtPROTOCOLLO_SOST_ANN)
        Me.grpTIPOINVIO.Controls.Add(Me.Label267)
        Me.grpTIPOINVIO.Controls.Add(Me.optTipoInvio_2)
        Me.grpTIPOINVIO.Controls.Add(Me.optTipoInvio_1)
        Me.grpTIPOINVIO.Location = New System.Drawing.Point(662, 253)
        Me.grpTIPOINVIO.Name = "grpTIPOINVIO"
        Me.grpTIPOINVIO.Size = New System.Drawing.Size(213, 207)
        Me.grpTIPOINVIO.TabIndex = 3
        Me.grpTIPOINVIO.Text = "Tipo di comunicazione"
        '
        'txtPROTOCOLLO
        '
        Me.txtPROTOCOLLO.EditValue = "000000"
        Me.txtPROTOCOLLO.Location = New System.Drawing.Point(5, 126)
        Me.txtPROTOCOLLO.Name = "txtPROTOCOLLO"
        Me.txtPROTOCOLLO.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPROTOCOLLO.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtPROTOCOLLO.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPROTOCOLLO.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        Me.txtPROTOCOLLO.Properties.MaskSettings.Set("MaskManagerSignature", "ignoreMaskBlank=True")
        Me.txtPROTOCOLLO.Properties.MaskSettings.Set("mask", "000000")
        Me.txtPROTOCOLLO.Properties.MaskSettings.Set("placeholder", Global.Microsoft.VisualBasic.ChrW(48))
        Me.txtPROTOCOLLO.Properties.MaxLength = 6
        Me.txtPROTOCOLLO.Properties.UseMaskAsDisplayFormat = True
        Me.txtPROTOCOLLO.Size = New System.Drawing.Size(81, 20)
        Me.txtPROTOCOLLO.TabIndex = 5
        '
        'Label266
        '
        Me.Label266.AutoSize = True
        Me.Label266.Location = New System.Drawing.Point(5, 110)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(114, 13)
        Me.Label266.TabIndex = 4
        Me.Label266.Text = "Protocollo documento:"
        '
        'txtPROTOCOLLO_SOST_ANN
        '
        Me.txtPROTOCOLLO_SOST_ANN.EditValue = "00000000000000000"
        Me.txtPROTOCOLLO_SOST_ANN.Location = New System.Drawing.Point(5, 87)
        Me.txtPROTOCOLLO_SOST_ANN.Name = "txtPROTOCOLLO_SOST_ANN"
        Me.txtPROTOCOLLO_SOST_ANN.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPROTOCOLLO_SOST_ANN.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtPROTOCOLLO_SOST_ANN.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPROTOCOLLO_SOST_ANN.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        Me.txtPROTOCOLLO_SOST_ANN.Properties.MaskSettings.Set("MaskManagerSignature", "ignoreMaskBlank=True")
        Me.txtPROTOCOLLO_SOST_ANN.Properties.MaskSettings.Set("mask", "00000000000000000")
        Me.txtPROTOCOLLO_SOST_ANN.Properties.MaskSettings.Set("placeholder", Global.Microsoft.VisualBasic.ChrW(48))
        Me.txtPROTOCOLLO_SOST_ANN.Properties.MaxLength = 17
        Me.txtPROTOCOLLO_SOST_ANN.Properties.UseMaskAsDisplayFormat = True
        Me.txtPROTOCOLLO_SOST_ANN.Size = New System.Drawing.Size(135, 20)
        Me.txtPROTOCOLLO_SOST_ANN.TabIndex = 3
        '
        'Label267
        '
        Me.Label267.Location = New System.Drawing.Point(5, 71)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(203, 19)
        Me.Label267.TabIndex = 2
        Me.Label267.Text = "Protocollo cert. da sostituire/annullare:"
        '
        'optTipoInvio_2
        '
        Me.optTipoInvio_2.AutoSize = True
        Me.optTipoInvio_2.Location = New System.Drawing.Point(6, 49)
        Me.optTipoInvio_2.Name = "optTipoInvio_2"
        Me.optTipoInvio_2.Size = New System.Drawing.Size(165, 17)
        Me.optTipoInvio_2.TabIndex = 1
        Me.optTipoInvio_2.TabStop = True
        Me.optTipoInvio_2.Text = "Certificazioni di Annullamento"
        Me.optTipoInvio_2.UseVisualStyleBackColor = True
        '
        'optTipoInvio_1
        '
        Me.optTipoInvio_1.AutoSize = True
        Me.optTipoInvio_1.Location = New System.Drawing.Point(5, 26)
        Me.optTipoInvio_1.Name = "optTipoInvio_1"
        Me.optTipoInvio_1.Size = New System.Drawing.Size(158, 17)
        Me.optTipoInvio_1.TabIndex = 0
        Me.optTipoInvio_1.TabStop = True
        Me.optTipoInvio_1.Text = "Certificazioni di Sostituzione"
        Me.optTipoInvio_1.UseVisualStyleBackColor = True
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.chkENORESSHUMAKER)
        Me.GroupControl6.Controls.Add(Me.cmbECODICESTATO)
        Me.GroupControl6.Controls.Add(Me.txtEINDIRIZZO)
        Me.GroupControl6.Controls.Add(Me.txtELOCALITA)
        Me.GroupControl6.Controls.Add(Me.txtECF)
        Me.GroupControl6.Controls.Add(Me.Label20)
        Me.GroupControl6.Controls.Add(Me.Label19)
        Me.GroupControl6.Controls.Add(Me.Label18)
        Me.GroupControl6.Controls.Add(Me.Label17)
        Me.GroupControl6.Location = New System.Drawing.Point(3, 318)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(653, 142)
        Me.GroupControl6.TabIndex = 2
        Me.GroupControl6.Text = "RISERVATO AI PERCIPIENTI ESTERI"
        '
        'chkENORESSHUMAKER
        '
        Me.chkENORESSHUMAKER.Location = New System.Drawing.Point(11, 117)
        Me.chkENORESSHUMAKER.Name = "chkENORESSHUMAKER"
        Me.chkENORESSHUMAKER.Properties.Caption = "43 - Non residenti Schumacker"
        Me.chkENORESSHUMAKER.Size = New System.Drawing.Size(164, 20)
        Me.chkENORESSHUMAKER.TabIndex = 6
        '
        'cmbECODICESTATO
        '
        Me.cmbECODICESTATO.Location = New System.Drawing.Point(204, 117)
        Me.cmbECODICESTATO.Name = "cmbECODICESTATO"
        Me.cmbECODICESTATO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbECODICESTATO.Size = New System.Drawing.Size(153, 20)
        Me.cmbECODICESTATO.TabIndex = 8
        '
        'txtEINDIRIZZO
        '
        Me.txtEINDIRIZZO.Location = New System.Drawing.Point(8, 78)
        Me.txtEINDIRIZZO.Name = "txtEINDIRIZZO"
        Me.txtEINDIRIZZO.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtEINDIRIZZO.Properties.MaxLength = 40
        Me.txtEINDIRIZZO.Size = New System.Drawing.Size(350, 20)
        Me.txtEINDIRIZZO.TabIndex = 5
        '
        'txtELOCALITA
        '
        Me.txtELOCALITA.Location = New System.Drawing.Point(224, 39)
        Me.txtELOCALITA.Name = "txtELOCALITA"
        Me.txtELOCALITA.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtELOCALITA.Properties.MaxLength = 40
        Me.txtELOCALITA.Size = New System.Drawing.Size(400, 20)
        Me.txtELOCALITA.TabIndex = 3
        '
        'txtECF
        '
        Me.txtECF.Location = New System.Drawing.Point(8, 39)
        Me.txtECF.Name = "txtECF"
        Me.txtECF.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtECF.Properties.MaxLength = 16
        Me.txtECF.Size = New System.Drawing.Size(160, 20)
        Me.txtECF.TabIndex = 1
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(204, 101)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(124, 13)
        Me.Label20.TabIndex = 7
        Me.Label20.Text = "44 - Codice Stato estero"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(8, 62)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(120, 13)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "42 - Via e numero civico"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(221, 23)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(159, 13)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "41 - Località di residenza estera"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(8, 23)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(210, 13)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "40 - Codice di identificazione fiscale estero"
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.txtRCF)
        Me.GroupControl5.Controls.Add(Me.Label14)
    End Sub

End Class
