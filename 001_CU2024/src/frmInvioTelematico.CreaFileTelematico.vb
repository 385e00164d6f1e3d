Imports System.IO
Imports ControlliTelematici

Partial Public Class frmInvioTelematico
    Inherits DevExpress.XtraEditors.XtraForm

    ' Columns sent with their field code (code, then column name): D for record D's DA002 fields,
    ' AB_AZIENDE and AB_FRONTESPIZIO for the withholding agent's DA001 fields, CT for record B.
    ' They are the codes ScriviD, ScriviCT and frmImportaFile read back.
    Private Shared ReadOnly CampiD() As String = {"DA002001CF", "DA002002COGNOME", "DA002003NOME", "DA002004SESSO", "DA002005DATANASCITA", "DA002006COMUNENASCITA", "DA002007PRNASCITA", "DA002008CATECORIEPARTICOLARI", "DA002009EVENTIECCEZ", "DA002010CASIDIESCLUSIONE", "DA002011STATOESTERO", "DA002020COMUNE2023", "DA002021PR2023", "DA002022CODICECOMUNE2023", "DA002023FUSIONECOMUNI2023", "DA002024COMUNE2024", "DA002025PR2024", "DA002026CODICECOMUNE2024", "DA002027FUSIONECOMUNI2024", "DA002030RCF", "DA002040ECF", "DA002041ELOCALITA", "DA002042EINDIRIZZO", "DA002043ENORESSHUMAKER", "DA002044ECODICESTATO"}
    Private Shared ReadOnly CampiAzienda() As String = {"DA001003COMUNE", "DA001004PR", "DA001005CAP", "DA001006INDIRIZZO", "DA001007TEL_FAX", "DA001008EMAIL", "DA001009CODICEATTIVITA", "DA001010CODICESEDE", "DA001017CFSOSTSUBENTR"}
    Private Shared ReadOnly CampiCT() As String = {"CT001002CELLULARE", "CT001003EMAIL", "CT002001FISCONLINE", "CT002002CODSEDEENTRATEL", "CT003001INTCF", "CT003002INTCODSEDEENTRATEL", "CT003003INTCELLULARE", "CT003004INTEMAIL"}

    Private Sub cmdTelematico_Click(sender As Object, e As EventArgs) Handles cmdTelematico.Click
        If Trim(cmbCF.EditValue) = "" Then
            MsgBox("Selezionare il codice fiscale del soggetto che invia.", MsgBoxStyle.Exclamation, "Controllo")
            cmbCF.Focus()
            Exit Sub
        End If
        If DataSetListaModelli.Tables("ListaModelli").Select("CHECK=True").Length = 0 Then
            MsgBox("Selezionare almeno un modello da inviare.", MsgBoxStyle.Exclamation, "Controllo")
            Exit Sub
        End If
        If FolderBrowserDialogFileTelematico.ShowDialog() <> DialogResult.OK Then Exit Sub

        lblAttesa.Visible = True
        Cursor = Cursors.WaitCursor
        Application.DoEvents()
        CreaFileTelematico(FolderBrowserDialogFileTelematico.SelectedPath)
        Cursor = Cursors.Default
        lblAttesa.Visible = False
        MsgBox("Creazione file ultimata: " & TotInvii & " file nella cartella " & FolderBrowserDialogFileTelematico.SelectedPath, MsgBoxStyle.Information, Me.Text)
        RichiamaModelli()
    End Sub

    ''' <summary>
    ''' Writes the ticked models into Cartella as CU2024_sender_001.txt and on: record A, then for
    ''' each model its record B and its payees' D and H records, then Z. A file holds at most
    ''' LimiteRecordXFile records; a payee's records are never split, and a file that goes on
    ''' with a model starts again with its record B. The models written are marked INVIATO.
    ''' </summary>
    Private Sub CreaFileTelematico(ByVal Cartella As String)
        On Error GoTo errori

        Dim Invii As New List(Of List(Of String))
        Dim Corrente As List(Of String) = Nothing
        Dim Inviati As New List(Of Long)
        Dim Blocchi As List(Of List(Of String))
        Dim Blocco As List(Of String)
        Dim Riga As DataRow
        Dim A(8) As String, Z(5) As String

        For Each Riga In DataSetListaModelli.Tables("ListaModelli").Select("CHECK=True")
            Inviati.Add(CLng(Riga("ID")))
            Blocchi = RecordModello(CLng(Riga("ID")))
            For Each Blocco In Blocchi
                If Not IsNothing(Corrente) AndAlso Corrente.Count > 1 AndAlso NRecordScritto + Blocco.Count + 1 > LimiteRecordXFile Then Corrente = Nothing
                If IsNothing(Corrente) Then
                    Corrente = New List(Of String)
                    Invii.Add(Corrente)
                    NRecordScritto = 1
                    If Not Blocco Is Blocchi(0) Then Corrente.Add(Blocchi(0)(0)) : NRecordScritto += 1
                End If
                Corrente.AddRange(Blocco)
                NRecordScritto += Blocco.Count
            Next
        Next

        TotInvii = Invii.Count
        ProgrInvio = 0
        Do While ProgrInvio < TotInvii
            ProgrInvio += 1
            Corrente = Invii(ProgrInvio - 1)
            wNomeFile = New StreamWriter(Path.Combine(Cartella, "CU2024_" & Trim(cmbCF.EditValue) & "_" & Format(ProgrInvio, "000") & ".txt"), False, System.Text.Encoding.GetEncoding(1252))
            wNomeFile.NewLine = vbCrLf
            A(1) = "A" : A(3) = "CUR24" : A(4) = IIf(optIntermediario1.Checked, "10", "01") : A(5) = Trim(cmbCF.EditValue)
            A(7) = Format(ProgrInvio, "0000") : A(8) = Format(TotInvii, "0000")
            wNomeFile.WriteLine(Chiudi(Posizionale(frmImportaFile.LunghezzeA, A)))
            For Each Testo As String In Corrente
                wNomeFile.WriteLine(Testo)
            Next
            Z(1) = "Z" : Z(3) = Format(Conta(Corrente, "B"), "000000000") : Z(4) = Format(Conta(Corrente, "D"), "000000000") : Z(5) = Format(Conta(Corrente, "H"), "000000000")
            wNomeFile.WriteLine(Chiudi(Posizionale(frmImportaFile.LunghezzeZ, Z)))
            wNomeFile.Close()
        Loop

        For Each ID As Long In Inviati
            Comando("UPDATE AB_FRONTESPIZIO SET INVIATO=True WHERE ID=?", ID).Execute()
        Next
        Exit Sub

errori:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - CreaFileTelematico", False) <> "N" Then Resume Next
        End
    End Sub

    ''' <summary>
    ''' The records of one model, one block per payee (record D for the DA fields and each G
    ''' module, record H for each H and L module); the first block starts with record B.
    ''' </summary>
    Private Function RecordModello(ByVal ID As Long) As List(Of List(Of String))
        Dim Blocchi As New List(Of List(Of String))
        Dim Fr As ADODB.Recordset = ApriTabella("SELECT * FROM AB_FRONTESPIZIO WHERE ID=?", ID)
        Dim Az As ADODB.Recordset = ApriTabella("SELECT * FROM AB_AZIENDE WHERE CodiceAz=?", Fr.Fields("CodiceAz").Value & "")
        Dim rsD As ADODB.Recordset = ApriTabella("SELECT * FROM D WHERE ID=? ORDER BY PROGRESSIVO", ID)
        Dim Rs As ADODB.Recordset
        Dim Persona As Boolean = (Flag(Az.Fields("Persona").Value) = "1")
        Dim B(37) As String, P(9) As String
        Dim Sostituto As New List(Of String), CT As New List(Of String), Slot As List(Of String)
        Dim Moduli As SortedDictionary(Of Long, List(Of String))

        B(1) = "B" : B(2) = Az.Fields("CF").Value & "" : B(3) = "00000001"
        B(10) = IIf(Fr.Fields("TIPOINVIO").Value & "" = "1", "1", "0") : B(11) = "0"
        If Persona Then B(12) = Az.Fields("COGNOME").Value & "" : B(13) = Az.Fields("NOME").Value & "" Else B(14) = Az.Fields("RS").Value & ""
        For Each Voce As String In {"15EMAIL", "16TEL_FAX", "18RCF", "19RCODICECARICA", "20RCOGNOME", "21RNOME", "22RCFRS", "27INTCF"}
            B(Strings.Left(Voce, 2)) = Trim(Az.Fields(Mid(Voce, 3)).Value & "")
        Next
        B(17) = Format(Val(Fr.Fields("EVENTIECCEZIONALI").Value & ""), "00")
        B(23) = Format(Val(Fr.Fields("NG").Value & ""), "00000000") : B(24) = Format(Val(Fr.Fields("NH").Value & ""), "00000000")
        B(25) = Flag(Fr.Fields("CT").Value) : B(26) = Format(Val(Fr.Fields("NL").Value & ""), "00000000")
        B(28) = Fr.Fields("TIPO_IMPEGNO").Value & "" : B(29) = Replace(Fr.Fields("DATAIMPEGNO").Value & "", "/", "")
        B(30) = IIf(B(27) <> "", "1", "0") : B(31) = Flag(Fr.Fields("FIRMA").Value) : B(37) = Flag(Az.Fields("RCASIPARTICOLARI").Value)
        If B(25) = "1" Then
            Rs = ApriTabella("SELECT * FROM CT WHERE ID=?", ID)
            If Not Rs.EOF Then AggiungiColonne(CT, Rs, CampiCT)
            Rs.Close()
        End If
        Blocchi.Add(New List(Of String) From {Chiudi(Posizionale(frmImportaFile.LunghezzeB, B) & String.Join("", CT))})

        AggiungiCampo(Sostituto, "DA001001", IIf(Persona, Az.Fields("COGNOME").Value, Az.Fields("RS").Value))
        If Persona Then AggiungiCampo(Sostituto, "DA001002", Az.Fields("NOME").Value)
        AggiungiColonne(Sostituto, Az, CampiAzienda)
        AggiungiCampo(Sostituto, "DA001011", Fr.Fields("DATAFIRMA").Value)
        AggiungiCampo(Sostituto, "DA001012", Fr.Fields("FIRMA").Value)

        Do While Not rsD.EOF
            P(1) = "D" : P(2) = B(2) : P(3) = "00000001" : P(4) = rsD.Fields("CF").Value & "" : P(5) = Format(rsD.Fields("PROGRESSIVO").Value, "00000")
            P(6) = rsD.Fields("PROTOCOLLO_SOST_ANN").Value & "" : P(7) = rsD.Fields("PROTOCOLLO").Value & ""
            P(9) = Mid(" SA", Val(rsD.Fields("TIPOINVIO").Value & "") + 1, 1)
            ' The DA fields go with the first G module; each further module starts a record.
            Moduli = New SortedDictionary(Of Long, List(Of String))
            Moduli(0) = New List(Of String)(Sostituto)
            AggiungiColonne(Moduli(0), rsD, CampiD)
            For Each Tabella As String In {"G1", "G2", "G3", "G4"}
                Rs = ApriTabella("SELECT * FROM " & Tabella & " WHERE ID=? AND PROGRESSIVO=?", ID, rsD.Fields("PROGRESSIVO").Value)
                Do While Not Rs.EOF
                    If Not Moduli.ContainsKey(Rs.Fields("MODULO").Value) Then Moduli(Rs.Fields("MODULO").Value) = New List(Of String)
                    AggiungiCodici(Moduli(Rs.Fields("MODULO").Value), Rs)
                    Rs.MoveNext()
                Loop
                Rs.Close()
            Next
            Slot = Moduli(0)
            Moduli.Remove(0)
            If Moduli.Count > 0 Then Slot.AddRange(Moduli.Values.First()) : Moduli.Remove(Moduli.Keys.First())
            Blocchi.Add(New List(Of String))
            AggiungiRecord(Blocchi(Blocchi.Count - 1), P, Slot)
            For Each Slot In Moduli.Values
                AggiungiRecord(Blocchi(Blocchi.Count - 1), P, Slot)
            Next
            P(1) = "H"
            For Each Tabella As String In {"H", "L"}
                Rs = ApriTabella("SELECT * FROM " & Tabella & " WHERE ID=? AND PROGRESSIVO=? ORDER BY MODULO", ID, rsD.Fields("PROGRESSIVO").Value)
                Do While Not Rs.EOF
                    P(3) = Format(Rs.Fields("MODULO").Value, "00000000")
                    Slot = New List(Of String)
                    AggiungiCodici(Slot, Rs)
                    AggiungiRecord(Blocchi(Blocchi.Count - 1), P, Slot)
                    Rs.MoveNext()
                Loop
                Rs.Close()
            Next
            rsD.MoveNext()
        Loop
        If Blocchi.Count > 1 Then Blocchi(1).InsertRange(0, Blocchi(0)) : Blocchi.RemoveAt(0)
        rsD.Close()
        Az.Close()
        Fr.Close()
        Return Blocchi
    End Function

    ''' <summary>
    ''' Appends the records of one module: the positional fields P, then Slot in code order, 75 to
    ''' a record. P(3), the module number, goes up by one after each record.
    ''' </summary>
    Private Shared Sub AggiungiRecord(ByVal Records As List(Of String), ByVal P() As String, ByVal Slot As List(Of String))
        Dim Ordinati As List(Of String) = Slot.OrderBy(Function(s) Strings.Left(s, 8), StringComparer.Ordinal).ToList()
        Dim i As Integer = 0
        Do
            Records.Add(Chiudi(Posizionale(frmImportaFile.LunghezzeD, P) & String.Join("", Ordinati.Skip(i).Take(frmImportaFile.SlotD))))
            i += frmImportaFile.SlotD
            P(3) = Format(Val(P(3)) + 1, "00000000")
        Loop While i < Ordinati.Count
    End Sub

    ''' <summary>
    ''' Adds the 24-character slots of one field (code, then a 16-character value). An empty, zero
    ''' or False value adds none; True is "1"; numbers are right-aligned; a date, or text like
    ''' dd/mm/yyyy, is ddmmyyyy; other text is left-aligned, and past 16 characters it goes on in
    ''' further slots with the same code, each starting with "+". A cut never leaves a space at the
    ''' end of a piece, where the readers' Trim would lose it: the space starts the next piece.
    ''' </summary>
    Private Shared Sub AggiungiCampo(ByVal Slot As List(Of String), ByVal Codice As String, ByVal Valore As Object)
        Dim Testo As String, n As Integer, Segno As String = ""
        If IsDBNull(Valore) OrElse IsNothing(Valore) Then Exit Sub
        If TypeOf Valore Is Boolean Then
            If Valore Then Slot.Add(Codice & Space(15) & "1")
        ElseIf TypeOf Valore Is Date Then
            Slot.Add(Codice & Space(8) & Format(Valore, "ddMMyyyy"))
        ElseIf TypeOf Valore Is String Then
            Testo = Trim(Valore)
            If Testo Like "##/##/####" Then Testo = Replace(Testo, "/", "")
            ' Text of zeros only (a code left at "0", an empty masked field) is no value either.
            If Replace(Testo, "0", "") = "" Then Exit Sub
            Do While Testo <> ""
                n = Math.Min(16 - Len(Segno), Len(Testo))
                Do While n > 1 And n < Len(Testo) And Mid(Testo, n, 1) = " "
                    n -= 1
                Loop
                Slot.Add(Codice & Strings.Left(Segno & Strings.Left(Testo, n) & Space(16), 16))
                Testo = Mid(Testo, n + 1)
                Segno = "+"
            Loop
        ElseIf Valore <> 0 Then
            Slot.Add(Codice & Strings.Right(Space(16) & CStr(Valore), 16))
        End If
    End Sub

    ''' <summary>
    ''' The fields of Mappa (code, then column name) from the current row of Rs.
    ''' </summary>
    Private Shared Sub AggiungiColonne(ByVal Slot As List(Of String), ByVal Rs As ADODB.Recordset, ByVal Mappa() As String)
        For Each Voce As String In Mappa
            AggiungiCampo(Slot, Strings.Left(Voce, 8), Rs.Fields(Mid(Voce, 9)).Value)
        Next
    End Sub

    ''' <summary>
    ''' Every column of a G, H or L row whose name is a field code (DB001001, AU001001, ...).
    ''' </summary>
    Private Shared Sub AggiungiCodici(ByVal Slot As List(Of String), ByVal Rs As ADODB.Recordset)
        For Each F As ADODB.Field In Rs.Fields
            If Len(F.Name) = 8 AndAlso F.Name Like "[A-Z][A-Z]###*" Then AggiungiCampo(Slot, F.Name, F.Value)
        Next
    End Sub

    Private Shared Function Posizionale(ByVal Lunghezze() As Integer, ByVal Valori() As String) As String
        Dim Riga As String = ""
        For n As Integer = 1 To UBound(Lunghezze)
            Riga &= Strings.Left(Valori(n) & Space(Lunghezze(n)), Lunghezze(n))
        Next
        Return Riga
    End Function

    ''' <summary>
    ''' A record: its data padded or cut to 1897 characters, then the closing "A".
    ''' </summary>
    Private Shared Function Chiudi(ByVal Riga As String) As String
        Return Strings.Left(Riga & Space(1897), 1897) & "A"
    End Function

    Private Shared Function Conta(ByVal Righe As List(Of String), ByVal Tipo As String) As Long
        For Each Riga As String In Righe
            If Strings.Left(Riga, 1) = Tipo Then Conta += 1
        Next
    End Function

    Private Shared Function Flag(ByVal Valore As Object) As String
        If Not IsDBNull(Valore) AndAlso CBool(Valore) Then Return "1"
        Return "0"
    End Function

    Private Sub cmdStampa_Click(sender As Object, e As EventArgs) Handles cmdStampa.Click
        ' The preview raises PrintInitialize, handled below.
        GridControlListaModelli.ShowRibbonPrintPreview()
    End Sub

    Private Sub GridViewListaModelli_PrintInitialize(sender As Object, e As DevExpress.XtraGrid.Views.Base.PrintInitializeEventArgs) Handles GridViewListaModelli.PrintInitialize
        ImpostaAnteprimaListe(e.PrintingSystem, True)
    End Sub

    Private Sub cmdCambioAzienda_Click(sender As Object, e As EventArgs) Handles cmdCambioAzienda.Click
        ' FormClosing shows the company list again.
        Me.Close()
    End Sub

    Private Sub chkModelliInviati_CheckedChanged(sender As Object, e As EventArgs) Handles chkModelliInviati.CheckedChanged
        If Visible AndAlso Trim(cmbCF.EditValue) <> "" Then RichiamaModelli()
    End Sub

    Private Sub tsmiAggiornaControlliTel_Click(sender As Object, e As EventArgs) Handles tsmiAggiornaControlliTel.Click
        If New Aggiornamento().ControlliAggiornati() Then MsgBox("I controlli telematici sono già aggiornati.", MsgBoxStyle.Information, Me.Text)
    End Sub

End Class
