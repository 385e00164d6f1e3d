' Sets the form's type labels, recall button and status caption from the model type, and on
' closing offers to save, then opens the send or management form and disposes itself.
Imports ADODB
Imports DevExpress.XtraEditors

Partial Public Class frmModello
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Variabili"
#End Region


#Region "Funzioni"
    Public Sub CreaColonne(cTipoModello As String, cEVENTIECCEZIONALI As Integer)
        TipoModello = cTipoModello
        ' Only the exact string "0" means ordinary certificates; any other value enables the
        ' recall button.
        If TipoModello = "0" Then
            lblTIPOINVIO_0.Text = "X"
            BarButtonItemRichiamaD.Enabled = False
            stbPanelLeftTipo.Caption = "Tipo certificazioni ordinarie"
        Else
            lblTIPOINVIO_1_2.Text = "X"
            BarButtonItemRichiamaD.Enabled = True
            stbPanelLeftTipo.Caption = "Tipo certificazioni Sostitutive/Annullamento"
        End If
        ' Zero or negative counts leave the label blank, while a count of 3 is shown as "3".
        If cEVENTIECCEZIONALI > 0 Then lblEVENTIECCEZIONALI.Text = cEVENTIECCEZIONALI Else lblEVENTIECCEZIONALI.Text = ""
    End Sub
#End Region

#Region "Close"
    Private Sub frmModello_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If ControllaUscita = True Then
            ' The styles add up to 2+1=3, the YesNoCancel button set, which is why there are three
            ' cases.
            Select Case MsgBox("Salvo le modifiche?", MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.OkCancel + MsgBoxStyle.Question, Text)
                Case MsgBoxResult.Yes
                    ' Failed validation cancels the closing without saving.
                    If ControllaDati() Then
                        Salva()
                        If InviaFile Then
                            frmInvioTelematico.Show()
                        Else
                            frmGestioneModello.Show()
                        End If
                        ' Errors raised while disposing are ignored.
                        On Error Resume Next
                        Me.Dispose()
                        On Error GoTo 0
                    Else
                        e.Cancel = True
                    End If
                Case MsgBoxResult.Cancel
                    e.Cancel = True
                ' Choosing No discards the edits but navigates the same way as after saving.
                Case Else 'No
                    If InviaFile Then
                        frmInvioTelematico.Show()
                    Else
                        frmGestioneModello.Show()
                    End If
                    On Error Resume Next
                    Me.Dispose()
                    On Error GoTo 0
            End Select
        End If
    End Sub

#End Region

End Class
