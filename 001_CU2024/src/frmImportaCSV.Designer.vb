Partial Class frmImportaCSV
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents OpenFileDialogCSV As System.Windows.Forms.OpenFileDialog
    Friend WithEvents chkTipo As DevExpress.XtraEditors.CheckEdit
End Class
