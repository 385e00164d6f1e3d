Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents txtDN001032 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDN001031 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDN001030 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDN001029 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDN001028 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDN001027 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDN001026 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDN001025 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDN001024 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDN001023 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDN001022 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDN001021 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDN001020 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDN001019 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDN001018 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDN001017 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDN001016 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDN001015 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDN001014 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDN001013 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDN001012 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDN001011 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDN001010 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDN001009 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDN001008 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDN001007 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDN001006 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDN001005 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDN001004 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDN001003 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDN001002 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDN001001 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label64 As Label
    Friend WithEvents Label805 As Label
    Friend WithEvents Label804 As Label
    Friend WithEvents Label803 As Label
    Friend WithEvents Label802 As Label
    Friend WithEvents Label801 As Label
    Friend WithEvents Label800 As Label
    Friend WithEvents Label799 As Label
    Friend WithEvents Label677 As Label
    Friend WithEvents Label676 As Label
    Friend WithEvents Label675 As Label
    Friend WithEvents Label637 As Label
    Friend WithEvents Label634 As Label
    Friend WithEvents Label635 As Label
    Friend WithEvents Label636 As Label
    Friend WithEvents Label191 As Label
    Friend WithEvents Label192 As Label

End Class
