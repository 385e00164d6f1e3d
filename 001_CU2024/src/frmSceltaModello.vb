' Dialog that lets the user pick between two model options and reports the pick through the shared
' ModelloNuovo flag. SceltaModello should run before the dialog is shown: it preselects
' optModello1 when AB_FRONTESPIZIO has no row for the current company and the given send type, and
' optModello2 when one exists. OK writes the flag and returns DialogResult.OK, while Cancel leaves
' the flag untouched.
Imports ADODB

Imports ZallaFenGestioneErrore.basGestioneErrore


Public Class frmSceltaModello

#Region "Funzioni"
    Sub SceltaModello(ByVal TipoModello As String)
        On Error GoTo errGestione

        Dim Rs As New Recordset

        ' Single quotes are doubled so that a value such as O'Neil stays inside its SQL literal.
        Rs.Open("SELECT * FROM [AB_FRONTESPIZIO] WHERE CodiceAz='" & Replace(CodAnaAzienda, "'", "''") & "' AND TIPOINVIO='" & Replace(TipoModello, "'", "''") & "'", Base, 3, 3)


        If Rs.EOF = True Then
            Me.optModello1.Checked = True
            Me.optModello2.Checked = False
        Else
            Me.optModello2.Checked = True
            Me.optModello1.Checked = False
        End If


        If Not Rs Is Nothing AndAlso Rs.State <> ObjectStateEnum.adStateClosed Then Rs.Close()
        Exit Sub

errGestione:
        ' Unless the handler answers "N", execution resumes at the statement after the one that
        ' failed.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " SceltaModello", False) <> "N" Then
            Resume Next
        End If
        If Not Rs Is Nothing AndAlso Rs.State <> ObjectStateEnum.adStateClosed Then Rs.Close()
        Exit Sub

    End Sub
#End Region

#Region "Pulsanti"
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        If Me.optModello1.Checked = True Then
            ModelloNuovo = True
        Else
            ModelloNuovo = False
        End If

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

End Class
