Imports System.IO

Partial Public Class frmImportaFile
    Inherits DevExpress.XtraEditors.XtraForm

    ' Record layout of the telematic file, shared with frmInvioTelematico, which writes what this
    ' form reads. Every record holds its data in positions 1 to 1897, "A" in 1898 and CR LF in 1899
    ' and 1900. Each array gives the lengths of one record type's positional fields, field n at
    ' index n (index 0 is unused), so field n starts right after the fields before it. BDato(n)
    ' holds field n of record B, DDato(n) field n of record D.
    ' A: type, filler, supply code "CUR24", supplier type ("01" the taxpayer, "10" an
    ' intermediary), supplier's tax code, filler, number of this file, number of files sent.
    Friend Shared ReadOnly LunghezzeA() As Integer = {0, 1, 14, 5, 2, 16, 483, 4, 4}
    ' B: type, tax code, module number, user's space, filler, user's space, software producer's tax
    ' code, confirmation flag, filler, replacement (10) and cancellation (11) flags, surname (12),
    ' first name (13), company name (14), e-mail (15), telephone or fax (16), exceptional events
    ' (17), representative's tax code (18), office code (19), surname (20) and first name (21),
    ' tax code of the representing company (22), modules of sections G (23) and H (24), CT section
    ' present (25), modules of section L (26), intermediary's tax code (27), commitment type (28)
    ' and date (29), intermediary's signature (30), signature (31), unused (32 to 36), special
    ' cases (37). The CT section follows in 24-character slots (SlotCT of them).
    Friend Shared ReadOnly LunghezzeB() As Integer = {0, 1, 16, 8, 3, 25, 20, 16, 1, 1, 1, 1, 24, 20, 60, 100, 12, 2, 16, 2, 24, 20, 16, 8, 8, 1, 8, 16, 1, 8, 1, 1, 1, 1, 1, 1, 1, 1}
    ' D and H: type, withholding agent's tax code, module number, payee's tax code, certificate
    ' number (D.PROGRESSIVO), protocol of the send to replace or cancel, document protocol, filler,
    ' operation ("S" replace, "A" cancel, blank ordinary). 75 slots follow from position 90. In
    ' record D, slots DA001001 to DA001017 (the withholding agent) go to DDato(10) to DDato(26).
    Friend Shared ReadOnly LunghezzeD() As Integer = {0, 1, 16, 8, 16, 5, 17, 6, 19, 1}
    ' Z: type, filler, number of records B, D and H.
    Friend Shared ReadOnly LunghezzeZ() As Integer = {0, 1, 14, 9, 9, 9}
    Private Const SlotCT As Integer = 60
    Friend Const SlotD As Integer = 75

    ''' <summary>
    ''' Position of field n; with n one past the last field, the first position after them.
    ''' </summary>
    Private Shared Function InizioCampo(ByVal Lunghezze() As Integer, ByVal n As Integer) As Integer
        Dim Inizio As Integer = 1
        For i As Integer = 1 To n - 1
            Inizio += Lunghezze(i)
        Next
        Return Inizio
    End Function

    Private Shared Function Campo(ByVal Riga As String, ByVal Lunghezze() As Integer, ByVal n As Integer) As String
        Return Trim(Mid(Riga, InizioCampo(Lunghezze, n), Lunghezze(n)))
    End Function

    ''' <summary>
    ''' Quanti slots from position Inizio as Dato(1) to Dato(Quanti) of the 76 elements that
    ''' ScriviCT, ScriviD, ScriviG, ScriviH and ScriviL read.
    ''' </summary>
    Private Function Slot(ByVal Riga As String, ByVal Inizio As Integer, ByVal Quanti As Integer) As String()
        Dim Dato(SlotD) As String
        For i As Integer = 1 To Quanti
            Dato(i) = Mid(Riga, Inizio + (i - 1) * 24, 24)
        Next
        Return Dato
    End Function

    Private Sub Importa()
        If OpenFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        lblAttesa.Visible = True
        Cursor = Cursors.WaitCursor
        Application.DoEvents()
        ImportaFile(OpenFileDialog.FileName)
        Cursor = Cursors.Default
        lblAttesa.Visible = False
        MsgBox("Importazione terminata.", MsgBoxStyle.Information, Me.Text)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reads the file record by record. Each B record starts a model: its company and frontespizio
    ''' are written at its first D record (SalvaAzienda_Frontespizio needs DDato), with the CT
    ''' section when field 25 is set; D records go to ScriviD and ScriviG, H records to ScriviH or, with LB
    ''' codes, to ScriviL. When the company already has a model of the same kind, the model read is
    ''' merged into it (FondiDichiarazioni) at the next B, at Z or at the end of the file.
    ''' </summary>
    Private Sub ImportaFile(ByVal NomeFile As String)
        On Error GoTo Errore

        Dim Leggi As New StreamReader(NomeFile, System.Text.Encoding.GetEncoding(1252))
        Dim Riga As String, RigaB As String = ""
        Dim Dato() As String
        Dim DaSalvare As Boolean = False
        Dim n As Integer, k As Integer
        Dim ProgressivoG As Long = -1, ModuloG As Long, UltimoCodiceG As String = ""

        IDcomAziendaPresente = 0
        Do
            Riga = Leggi.ReadLine()
            If IsNothing(Riga) OrElse Strings.Left(Riga, 1) = "B" OrElse Strings.Left(Riga, 1) = "Z" Then
                If DaSalvare Then SalvaModello(RigaB)
                If IDcomAziendaPresente <> 0 Then FondiDichiarazioni()
                IDcomAziendaPresente = 0
                DaSalvare = False
            End If
            If IsNothing(Riga) Then Exit Do

            Select Case Strings.Left(Riga, 1)
                Case "A"
                    RATipoFornitore = Campo(Riga, LunghezzeA, 4)
                    RACFFornitore = Campo(Riga, LunghezzeA, 5)
                Case "B"
                    RigaB = Riga
                    For n = 1 To 37
                        BDato(n) = Campo(Riga, LunghezzeB, n)
                    Next
                    CercaAzienda()
                    ReDim DDato(26)
                    DaSalvare = True
                Case "D"
                    ReDim DDato(26)
                    For n = 1 To 9
                        DDato(n) = Campo(Riga, LunghezzeD, n)
                    Next
                    Dato = Slot(Riga, InizioCampo(LunghezzeD, 10), SlotD)
                    For n = 1 To SlotD
                        ' Pieces of one value are joined as the Scrivi routines do.
                        k = Val(Mid(Dato(n), 6, 3))
                        If Strings.Left(Dato(n), 5) = "DA001" AndAlso k >= 1 AndAlso k <= 17 Then DDato(9 + k) &= Replace(Trim(Mid(Dato(n), 9, 16)), "+", "")
                    Next
                    If DaSalvare Then SalvaModello(RigaB)
                    DaSalvare = False
                    ScriviD(IDcom, csLong(DDato(5)), CodAnaAzienda, Dato)
                    ' A payee's first D record holds its G module 1; a record that goes on in code
                    ' order from a full one continues its module, any other starts the next.
                    If csLong(DDato(5)) <> ProgressivoG Then ProgressivoG = csLong(DDato(5)) : ModuloG = 0 : UltimoCodiceG = ""
                    If UltimoCodiceG = "" OrElse UltimoCodiceG > Trim(Mid(Dato(1), 1, 8)) Then ModuloG += 1
                    UltimoCodiceG = Trim(Mid(Dato(SlotD), 1, 8))
                    ScriviG(IDcom, ProgressivoG, ModuloG, CodAnaAzienda, DDato(4), Dato)
                Case "H"
                    If DaSalvare Then SalvaModello(RigaB)
                    DaSalvare = False
                    Dato = Slot(Riga, InizioCampo(LunghezzeD, 10), SlotD)
                    If Strings.Left(Dato(1), 2) = "LB" Then
                        ScriviL(IDcom, csLong(Campo(Riga, LunghezzeD, 5)), csLong(Campo(Riga, LunghezzeD, 3)), CodAnaAzienda, Campo(Riga, LunghezzeD, 4), Dato)
                    Else
                        ScriviH(IDcom, csLong(Campo(Riga, LunghezzeD, 5)), csLong(Campo(Riga, LunghezzeD, 3)), CodAnaAzienda, Campo(Riga, LunghezzeD, 4), Dato)
                    End If
            End Select
        Loop
        Leggi.Close()
        Exit Sub

Errore:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " Importa", False) <> "N" Then Resume Next
        End
    End Sub

    ''' <summary>
    ''' Writes the G slots of one D record into the payee's G1, G2, G3 and G4 rows of module
    ''' sgModulo, adding a row where a table gets its first value: the code is the column's name,
    ''' and the value is read as the column's type. Then flags the D row as ScriviH does.
    ''' </summary>
    Private Sub ScriviG(ByVal ID As Long, ByVal sgProgressivo As Long, ByVal sgModulo As Long, ByVal CodiceAz As String, ByVal CFPercipiente As String, ParamArray Dato() As String)
        On Error GoTo errReally

        Dim Valore As String, Scritto As Boolean = False
        For Each Tabella As String In {"G1", "G2", "G3", "G4"}
            Dim rsG As New ADODB.Recordset
            rsG.Open("SELECT * FROM " & Tabella & " WHERE ID=" & ID & " AND PROGRESSIVO=" & sgProgressivo & " AND MODULO=" & sgModulo & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)
            For i As Integer = 1 To SlotD
                For Each F As ADODB.Field In rsG.Fields
                    If F.Name = Trim(Mid(Dato(i), 1, 8)) Then
                        If rsG.EOF Then
                            rsG.AddNew()
                            rsG.Fields("ID").Value = ID
                            rsG.Fields("PROGRESSIVO").Value = sgProgressivo
                            rsG.Fields("CodiceAz").Value = CodiceAz
                            rsG.Fields("CF").Value = CFPercipiente
                            rsG.Fields("MODULO").Value = sgModulo
                        End If
                        Valore = Trim(Mid(Dato(i), 9, 16))
                        Select Case F.Type
                            Case ADODB.DataTypeEnum.adCurrency : F.Value = csDbl(Valore)
                            Case ADODB.DataTypeEnum.adBoolean : F.Value = CBool(csLong(Valore))
                            Case ADODB.DataTypeEnum.adInteger : F.Value = csLong(Valore)
                            Case Else
                                ' Dates were written without slashes; pieces of a text are joined.
                                If Valore Like "########" AndAlso IsDate(csData(Valore)) Then Valore = csData(Valore)
                                F.Value = F.Value & Replace(Valore, "+", "")
                        End Select
                        Scritto = True
                    End If
                Next
            Next
            If Not rsG.EOF Then rsG.Update()
            rsG.Close()
        Next

        If Scritto Then
            Dim rsT As New ADODB.Recordset
            rsT.Open("SELECT * FROM D WHERE ID=" & ID & " AND PROGRESSIVO=" & sgProgressivo & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)
            If Not rsT.EOF Then
                rsT.Fields("QUADROG").Value = True
                rsT.Fields("NMODULIG").Value = sgModulo
                rsT.Update()
            End If
            rsT.Close()
        End If
        Exit Sub

errReally:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " ScriviG", False) <> "N" Then Resume Next
        End
    End Sub

    Private Sub SalvaModello(ByVal RigaB As String)
        SalvaAzienda_Frontespizio()
        If BDato(25) = "1" Then ScriviCT(IDcom, CodAnaAzienda, Slot(RigaB, InizioCampo(LunghezzeB, 38), SlotCT))
    End Sub

    ''' <summary>
    ''' Record B names a company already in the database: SalvaAB_AZIENDE finds it by its tax code
    ''' (CodAnaAzienda empty), and its model of the same kind, if any, becomes
    ''' IDcomAziendaPresente.
    ''' </summary>
    Private Sub CercaAzienda()
        Dim Rs As ADODB.Recordset = ApriTabella("SELECT AB_FRONTESPIZIO.ID, AB_FRONTESPIZIO.TIPOINVIO FROM AB_AZIENDE INNER JOIN AB_FRONTESPIZIO ON AB_AZIENDE.CodiceAz = AB_FRONTESPIZIO.CodiceAz WHERE AB_AZIENDE.CF=? AND AB_AZIENDE.ABACO=0 ORDER BY AB_FRONTESPIZIO.ID", BDato(2))
        CodAnaAzienda = ""
        TipoInvio = "0"
        IDcomAziendaPresente = 0
        Do While Not Rs.EOF And IDcomAziendaPresente = 0
            If Rs.Fields("TIPOINVIO").Value & "" = IIf(BDato(10) = "1" Or BDato(11) = "1", "1", "0") Then IDcomAziendaPresente = Rs.Fields("ID").Value
            Rs.MoveNext()
        Loop
        Rs.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The specification of the CSV (Excel) files, as in frmImportaCSV.
        ApriLink(Path.GetDirectoryName(CartellaDtb) & "\Modelli\Pagine\Specifiche_CU_2024.pdf")
    End Sub

End Class
