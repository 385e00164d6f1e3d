''' <summary>
''' Print-order dialog. OK sets the shared StampaOrdinario, CampoDOrdinamentoStampa and
''' CampoOrdinamentoDaStampare from the chosen option, Cancel blanks CampoDOrdinamentoStampa, and
''' both then close and dispose the form. Choosing the internal-order option fills cmbRaggruppamento
''' with the distinct ORDINEINTERNO values of table D for the ID shown on frmModello, headed by
''' "Tutti" with an empty value.
''' </summary>
Public Class frmFitroStampa

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        'impostazione variabili per la stampa
        StampaOrdinario = True
        ' Cleared first so an earlier group does not carry over. If no option is checked,
        ' CampoDOrdinamentoStampa keeps its previous value.
        CampoOrdinamentoDaStampare = ""
        If optOrdineCF.Checked Then CampoDOrdinamentoStampa = "CF"
        If optOrdineCognome.Checked Then CampoDOrdinamentoStampa = "COGNOME"
        If optOrdineCI.Checked Then
            CampoDOrdinamentoStampa = "ORDINEINTERNO"
            CampoOrdinamentoDaStampare = cmbRaggruppamento.EditValue
        End If
        Me.Close()
        Me.Dispose()
    End Sub


    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        ' Cancel changes neither StampaOrdinario nor CampoOrdinamentoDaStampare.
        CampoDOrdinamentoStampa = ""
        Me.Close()
        Me.Dispose()
    End Sub


    Private Sub optOrdineCI_CheckedChanged(sender As Object, e As EventArgs) Handles optOrdineCI.CheckedChanged
        Dim TrR As ADODB.Recordset

        If optOrdineCI.Checked Then
            cmbRaggruppamento.Enabled = True
            cmbRaggruppamento.Properties.Items.Clear()
            cmbRaggruppamento.Properties.Items.Add("Tutti", "", -1)

            TrR = New ADODB.Recordset
            ' GROUP BY returns one row per ORDINEINTERNO. CLng throws if lblID holds non-numeric
            ' text.
            TrR.Open("SELECT ORDINEINTERNO FROM D WHERE ID=" & CLng(frmModello.lblID.Text) & " GROUP BY ORDINEINTERNO ORDER BY ORDINEINTERNO", basModulo.Base, 1, 1, -1)
            Do While Not TrR.EOF
                If Not IsDBNull(TrR.Fields("ORDINEINTERNO").Value) Then
                    ' NULL and blank groups are skipped, so the empty value belongs only to Tutti.
                    If Trim(TrR.Fields("ORDINEINTERNO").Value) <> "" Then
                        cmbRaggruppamento.Properties.Items.Add(TrR.Fields("ORDINEINTERNO").Value, TrR.Fields("ORDINEINTERNO").Value, -1)
                    End If
                End If
                TrR.MoveNext()
            Loop
            TrR.Close()

            ' An empty EditValue matches the Tutti entry.
            cmbRaggruppamento.EditValue = ""
        Else
            cmbRaggruppamento.Enabled = False
            cmbRaggruppamento.Properties.Items.Clear()
        End If
    End Sub
End Class
