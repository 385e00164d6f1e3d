''' <summary>
''' Shows the application's assembly version in a label when the form loads; the OK button closes
''' the dialog.
''' </summary>
Public Class frmAbout

    Private Sub frmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblVersione.Text = "Versione " & My.Application.Info.Version.ToString()
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

End Class
