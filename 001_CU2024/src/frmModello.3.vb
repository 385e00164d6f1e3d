Partial Public Class frmModello
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

End Class
