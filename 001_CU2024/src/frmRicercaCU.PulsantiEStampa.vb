' Ribbon handlers for the search form, for closing it and printing its grid. The print button
' opens the grid's ribbon print preview, which raises PrintInitialize, and that handler passes the
' printing system to ImpostaAnteprimaListe with True before the preview is built.
Imports System.Windows.Forms
Imports ADODB

Partial Class frmRicercaCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub cmdCancel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdCancel.ItemClick
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub GridListaView_PrintInitialize(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.PrintInitializeEventArgs) Handles GridViewRicerca.PrintInitialize
        ImpostaAnteprimaListe(e.PrintingSystem, True)
    End Sub

    Private Sub BarButtonItemStampa_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemStampa.ItemClick
        GridControlRicerca.ShowRibbonPrintPreview()
    End Sub
End Class
