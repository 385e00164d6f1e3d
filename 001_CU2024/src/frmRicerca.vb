Public Class frmRicerca

    ' The rows shown; the first column is the value handed back in RisultatoRicerca.
    Private ReadOnly Elenco As New DataTable

    ''' <summary>
    ''' Loads the list to choose from. "Modelli" lists the models of the current company of send
    ''' type Filtro ("0" the ordinary ones, any other value the non-ordinary ones, as
    ''' frmGestioneModello counts them) and hands back the chosen model's ID. Any other name is a
    ''' lookup table with CODICE and DESCRIZIONE and hands back the chosen CODICE. RisultatoRicerca
    ''' is emptied here and stays "" unless a row is confirmed.
    ''' </summary>
    Public Sub CortruisciRicerca(ByVal Tabella As String, ByVal Filtro As String)
        On Error GoTo errGestione
        RisultatoRicerca = ""

        Dim Campi(), Titoli() As String
        Dim Rs As ADODB.Recordset
        If Tabella = "Modelli" Then
            Campi = {"ID", "DATACREAZIONEMOD", "NH", "NG", "NL"}
            Titoli = {"ID", "Data creazione", "Quadri H", "Quadri G", "Quadri L"}
            Rs = ApriTabella("SELECT ID, DATACREAZIONEMOD, NH, NG, NL FROM AB_FRONTESPIZIO WHERE CodiceAz=? AND TIPOINVIO" & If(Filtro = "0", "=", "<>") & "? ORDER BY ID", CodAnaAzienda, "0")
            Me.Text = "Modelli"
        Else
            ' The table name comes from the callers' fixed names, never from input.
            Campi = {"CODICE", "DESCRIZIONE"}
            Titoli = {"Codice", "Descrizione"}
            Rs = ApriTabella("SELECT CODICE, DESCRIZIONE FROM [" & Tabella & "] ORDER BY CODICE")
        End If

        For Each Titolo As String In Titoli
            Elenco.Columns.Add(Titolo, GetType(String))
        Next

        Do While Not Rs.EOF
            Dim Valori(Campi.Length - 1) As Object
            For I As Integer = 0 To Campi.Length - 1
                Valori(I) = Rs.Fields(Campi(I)).Value & ""
            Next
            Elenco.Rows.Add(Valori)
            Rs.MoveNext()
        Loop
        Rs.Close()

        grdElenco.DataSource = Elenco
        Exit Sub

errGestione:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " CortruisciRicerca", False) <> "N" Then
            Resume Next
        End If
    End Sub

    Private Sub Scegli()
        If grdElenco.CurrentRow Is Nothing Then Exit Sub
        RisultatoRicerca = grdElenco.CurrentRow.Cells(0).Value & ""
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Scegli()
    End Sub

    Private Sub grdElenco_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdElenco.CellDoubleClick
        If e.RowIndex >= 0 Then Scegli()
    End Sub

End Class
