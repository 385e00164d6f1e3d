' Shows a DevExpress wait form while this form stays hidden, from the moment it loads until it
' closes.
Imports DevExpress.XtraSplashScreen

Public Class frmProgresso

    Sub New()
        InitializeComponent()
        Me.Refresh()
    End Sub


    Private Sub frmProgresso_Load(sender As Object, e As EventArgs) Handles Me.Load
        SplashScreenManager1.ShowWaitForm()
        ' Hiding the form itself leaves only the wait form on screen.
        Me.Visible = False
    End Sub


    Private Sub frmProgresso_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Closes the wait form opened in Load.
        SplashScreenManager1.CloseWaitForm()
    End Sub
End Class
