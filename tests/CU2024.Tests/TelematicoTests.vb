Imports System.IO
Imports Xunit

''' <summary>
''' The telematic file: written by frmInvioTelematico from a model with two payees (the first with
''' two G modules and an H module, the second with an L module), read back by frmImportaFile.
''' </summary>
Public Class TelematicoTests
    Private Const CFSostituto As String = "01234567897"
    Private Const CFPercipiente1 As String = "VRDLGU85C15F205Z"
    Private Const CFPercipiente2 As String = "BNCLRA90D45L219K"

    Private Shared Function Righe(Sql As String) As List(Of Dictionary(Of String, Object))
        Dim Rs As New ADODB.Recordset, Elenco As New List(Of Dictionary(Of String, Object))
        Rs.Open(Sql, basModulo.Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        Do While Not Rs.EOF
            Dim Riga As New Dictionary(Of String, Object)
            For Each F As ADODB.Field In Rs.Fields
                Riga(F.Name) = F.Value
            Next
            Elenco.Add(Riga)
            Rs.MoveNext()
        Loop
        Rs.Close()
        Return Elenco
    End Function

    ''' <summary>
    ''' A database with the model, written to a new folder by the form with LimiteRecordXFile set
    ''' to Limite; gives the files written, in order. The database stays open as Base.
    ''' </summary>
    Private Shared Function ScriviFile(Limite As Integer) As String()
        ApriBase(CreateDatabase())
        Aggiungi(basModulo.Base, "AB_AZIENDE", "CodiceAz", "CU00001", "CF", CFSostituto, "Persona", False, "RS", "ALFA SERVIZI SRL", "COMUNE", "MILANO", "PR", "MI", "CAP", "20121",
                 "INDIRIZZO", "VIA GIUSEPPE MAZZINI 10", "TEL_FAX", "0212345678", "EMAIL", "amministrazione@alfaservizi.it", "CODICEATTIVITA", "620100", "CODICESEDE", "001",
                 "RCF", "RSSMRA80A01H501U", "RCODICECARICA", "1", "RCOGNOME", "ROSSI", "RNOME", "MARIO", "RCFRS", "", "INTCF", "BNCGNN70A01F205X", "RCASIPARTICOLARI", False, "CFSOSTSUBENTR", "", "ABACO", False)
        Aggiungi(basModulo.Base, "AB_FRONTESPIZIO", "CodiceAz", "CU00001", "TIPOINVIO", "0", "NG", 2, "NH", 1, "NL", 1, "CT", True, "TIPO_IMPEGNO", "1", "DATAIMPEGNO", "15/03/2024", "IMPEGNO", True,
                 "INVIATO", False, "PROTOCOLLO_SOST_ANN", "0", "PROTOCOLLO", "000000", "DATAFIRMA", "14/03/2024", "FIRMA", True, "FIRMASTINT", "", "FIRMAST", "", "EVENTIECCEZIONALI", 0, "DATACREAZIONEMOD", Date.Today)
        Dim ID As Long = Righe("SELECT ID FROM AB_FRONTESPIZIO")(0)("ID")
        Aggiungi(basModulo.Base, "CT", "ID", ID, "CodiceAz", "CU00001", "CELLULARE", "3331234567", "EMAIL", "ricezione+730@alfaservizi.it", "FISCONLINE", True, "CODSEDEENTRATEL", "",
                 "INTCF", "", "INTCODSEDEENTRATEL", "", "INTCELLULARE", "", "INTEMAIL", "studio+cu@alfaservizi.it", "FIRMASOSTITUTO", True)
        Aggiungi(basModulo.Base, "D", "ID", ID, "CodiceAz", "CU00001", "PROGRESSIVO", 1, "CF", CFPercipiente1, "COGNOME", "VERDI", "NOME", "LUIGI", "SESSO", "M", "DATANASCITA", "15/03/1985",
                 "COMUNENASCITA", "SAN GIOVANNI IN PERSICETO", "PRNASCITA", "BO", "EVENTIECCEZ", "0", "COMUNE2024", "MILANO", "PR2024", "MI", "CODICECOMUNE2024", "F205",
                 "QUADROG", True, "QUADROH", True, "NMODULIG", 2, "NMODULIH", 1, "NMODULIL", 0, "TIPOINVIO", "0")
        Aggiungi(basModulo.Base, "D", "ID", ID, "CodiceAz", "CU00001", "PROGRESSIVO", 2, "CF", CFPercipiente2, "COGNOME", "BIANCHI", "NOME", "LAURA", "SESSO", "F", "DATANASCITA", "05/04/1990",
                 "COMUNENASCITA", "TORINO", "PRNASCITA", "TO", "EVENTIECCEZ", "0", "COMUNE2023", "TORINO", "PR2023", "TO", "CODICECOMUNE2023", "L219",
                 "QUADROL", True, "NMODULIG", 0, "NMODULIH", 0, "NMODULIL", 1, "TIPOINVIO", "0")
        Aggiungi(basModulo.Base, "G1", "ID", ID, "CodiceAz", "CU00001", "PROGRESSIVO", 1, "CF", CFPercipiente1, "MODULO", 1, "DB001001", 25000.5D, "DB001008", "01/02/2024", "DB001010", True, "DB001011", 365)
        Aggiungi(basModulo.Base, "G2", "ID", ID, "CodiceAz", "CU00001", "PROGRESSIVO", 1, "CF", CFPercipiente1, "MODULO", 1, "DB001470", 1200.25D, "DB001472", True, "DB001473", "AB12", "DB001651", 310.5D)
        Aggiungi(basModulo.Base, "G3", "ID", ID, "CodiceAz", "CU00001", "PROGRESSIVO", 1, "CF", CFPercipiente1, "MODULO", 1, "DC001078", "REDDITI ESENTI DA PENSIONE ESTERA", "DN001001", "AA")
        Aggiungi(basModulo.Base, "G4", "ID", ID, "CodiceAz", "CU00001", "PROGRESSIVO", 1, "CF", CFPercipiente1, "MODULO", 1, "DC001053", 80.4D, "DC001059", True)
        ' The second G module has 100 amounts set, more than one record holds.
        Aggiungi(basModulo.Base, "G1", "ID", ID, "CodiceAz", "CU00001", "PROGRESSIVO", 1, "CF", CFPercipiente1, "MODULO", 2)
        Dim G1 As New ADODB.Recordset
        G1.Open("SELECT * FROM G1 WHERE MODULO=2", basModulo.Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)
        For Each F As ADODB.Field In G1.Fields.Cast(Of ADODB.Field)().Where(Function(c) TypeOf c.Value Is Decimal).Take(100)
            F.Value = 7
        Next
        G1.Update()
        G1.Close()
        Aggiungi(basModulo.Base, "H", "ID", ID, "CodiceAz", "CU00001", "PROGRESSIVO", 1, "CF", CFPercipiente1, "MODULO", 1, "AU001001", "STUDIO ALFA", "AU001002", "01234567897", "AU001003", True,
                 "AU001004", 2, "AU001010", 1250, "AU001012", 250.75D)
        Aggiungi(basModulo.Base, "L", "ID", ID, "CodiceAz", "CU00001", "PROGRESSIVO", 2, "CF", CFPercipiente2, "MODULO", 1, "LB001001", 1500, "LB001002", True, "LB001004", 3,
                 "LB001006", "VIA GIUSEPPE GARIBALDI 123", "LB001007", "TORINO", "LB001008", "TO")

        Dim Precedente As String = GetSetting("CU2024", "Costanti", "LimiteRecordXFile", "")
        Dim Cartella As String = Path.Combine(Path.GetTempPath(), "CU2024_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Cartella)
        SaveSetting("CU2024", "Costanti", "LimiteRecordXFile", CStr(Limite))
        Dim Form As New frmInvioTelematico
        Try
            Form.Show()
            Windows.Forms.Application.DoEvents()
            Dim Lista As DataTable = CType(Membro(Form, "DataSetListaModelli"), DataSet).Tables("ListaModelli")
            Assert.Equal(1, Lista.Rows.Count)
            Lista.Rows(0)("CHECK") = True
            Invoca(Form, "CreaFileTelematico", Cartella)
        Finally
            Form.Dispose()
            SaveSetting("CU2024", "Costanti", "LimiteRecordXFile", If(Precedente = "", "40000", Precedente))
        End Try
        Return Directory.GetFiles(Cartella).OrderBy(Function(f) f).ToArray()
    End Function

    ''' <summary>Records of a file, split at CR LF.</summary>
    Private Shared Function Record(File As String) As String()
        Dim Testo As String = IO.File.ReadAllText(File, Text.Encoding.GetEncoding(1252))
        Assert.EndsWith(vbCrLf, Testo)
        Return Testo.Substring(0, Testo.Length - 2).Split({vbCrLf}, StringSplitOptions.None)
    End Function

    ''' <summary>The slots (code and value) of a D or H record, from position 90.</summary>
    Private Shared Function Slot(Riga As String) As List(Of String)
        Dim Elenco As New List(Of String)
        For i As Integer = 89 To 89 + 74 * 24 Step 24
            If Riga.Substring(i, 8).Trim() <> "" Then Elenco.Add(Riga.Substring(i, 24))
        Next
        Return Elenco
    End Function

    ''' <summary>A value as both databases give it: empty for NULL and for a zero or False.</summary>
    Private Shared Function Valore(v As Object) As String
        If IsDBNull(v) OrElse (Not TypeOf v Is String AndAlso CDbl(v) = 0) Then Return ""
        If TypeOf v Is String Then Return CStr(v)
        Return CStr(CDbl(v))
    End Function

    Private Shared Sub Confronta(Attese As Dictionary(Of String, Object), Lette As Dictionary(Of String, Object), ParamArray Escluse() As String)
        For Each Colonna As String In Attese.Keys
            If Not Escluse.Contains(Colonna) Then Assert.True(Valore(Attese(Colonna)) = Valore(Lette(Colonna)), Colonna & ": " & Valore(Attese(Colonna)) & " <> " & Valore(Lette(Colonna)))
        Next
    End Sub

    <Fact>
    Public Sub CreaFile_RecordDiLunghezzaFissaEValoriInSlot()
        Dim Files() As String = ScriviFile(40000)
        Assert.Single(Files)
        Assert.Equal(0L, New FileInfo(Files(0)).Length Mod 1900)
        Dim Rec() As String = Record(Files(0))
        For Each Riga As String In Rec
            Assert.Equal(1898, Riga.Length)
            Assert.Equal("A"c, Riga(1897))
        Next
        ' A, B, then payee 1 (D for the DA fields with G module 1, then G module 2 over two
        ' records, H), payee 2 (D, H for the L module), Z.
        Assert.Equal("ABDDDHDHZ", String.Concat(Rec.Select(Function(r) r(0))))
        Assert.Equal("CUR24" & "10" & "BNCGNN70A01F205X", Rec(0).Substring(15, 23))
        Assert.Equal("00010001", Rec(0).Substring(521, 8))
        Assert.Equal(CFSostituto, Rec(1).Substring(1, 16).Trim())
        Assert.Equal({CFPercipiente1, CFPercipiente1, CFPercipiente1, CFPercipiente1, CFPercipiente2, CFPercipiente2}, Rec.Skip(2).Take(6).Select(Function(r) r.Substring(25, 16)))
        Assert.Equal({"00000001", "00000002", "00000003"}, Rec.Skip(2).Take(3).Select(Function(r) r.Substring(17, 8)))
        Assert.Equal("000000001000000004000000002", Rec(8).Substring(15, 27))
        ' The models sent are marked INVIATO.
        Assert.True(CBool(Righe("SELECT INVIATO FROM AB_FRONTESPIZIO")(0)("INVIATO")))
        Dim D1 As List(Of String) = Slot(Rec(2))
        ' A text past 16 characters goes on with "+", the space at the cut starting the next piece.
        Assert.Equal({"DA002006SAN GIOVANNI IN ", "DA002006+ PERSICETO      "}.Select(Function(s) s.Substring(0, 24)), D1.Where(Function(s) s.StartsWith("DA002006")))
        ' Dates without slashes, numbers right-aligned, True as 1; zeros, False and empty text are left out.
        Assert.Contains("DA00200515031985        ", D1)
        Assert.Contains("DB001001" & CStr(25000.5D).PadLeft(16), D1)
        Assert.Contains("DB001010" & "1".PadLeft(16), D1)
        Assert.Contains("DA001001ALFA SERVIZI SRL", D1)
        Assert.DoesNotContain(D1, Function(s) s.StartsWith("DB001002") OrElse s.StartsWith("DA002030") OrElse s.StartsWith("DA002043"))
        ' So is text of zeros only: EVENTIECCEZ is "0".
        Assert.DoesNotContain(D1, Function(s) s.StartsWith("DA002009"))
        ' Codes in ascending order, at most 75 to a record: G module 2 fills one D record and goes on in the next.
        Assert.Equal(D1.OrderBy(Function(s) s.Substring(0, 8), StringComparer.Ordinal), D1)
        Assert.Equal(75, Slot(Rec(3)).Count)
        Assert.True(Slot(Rec(4)).Count > 0)
        Assert.True(Slot(Rec(4)).All(Function(s) s.StartsWith("DB") OrElse s.StartsWith("DC") OrElse s.StartsWith("DF") OrElse s.StartsWith("DN")))
        ' The CT section in record B.
        Assert.Contains("CT002001" & "1".PadLeft(16), Enumerable.Range(0, 60).Select(Function(i) Rec(1).Substring(447 + i * 24, 24)))
        basModulo.Base.Close()
    End Sub

    <Fact>
    Public Sub ImportaFile_RestituisceAziendaModelloEPercipienti()
        Dim Files() As String = ScriviFile(40000)
        Dim AzSorgente = Righe("SELECT * FROM AB_AZIENDE")(0), FrSorgente = Righe("SELECT * FROM AB_FRONTESPIZIO")(0)
        Dim CTSorgente = Righe("SELECT * FROM CT")(0), DSorgente = Righe("SELECT * FROM D ORDER BY PROGRESSIVO")
        Dim HSorgente = Righe("SELECT * FROM H"), LSorgente = Righe("SELECT * FROM L")
        Dim GSorgente = {"G1", "G2", "G3", "G4"}.Select(Function(t) Righe("SELECT * FROM " & t & " ORDER BY PROGRESSIVO, MODULO")).ToList()
        basModulo.Base.Close()

        ApriBase(CreateDatabase())
        Dim Form As New frmImportaFile
        Invoca(Form, "ImportaFile", Files(0))
        Form.Dispose()

        Confronta(AzSorgente, Righe("SELECT * FROM AB_AZIENDE").Single())
        Dim Fr = Righe("SELECT * FROM AB_FRONTESPIZIO").Single()
        For Each Colonna As String In {"TIPOINVIO", "NG", "NH", "NL", "CT", "TIPO_IMPEGNO", "DATAIMPEGNO", "DATAFIRMA", "FIRMA", "EVENTIECCEZIONALI"}
            Assert.Equal(Valore(FrSorgente(Colonna)), Valore(Fr(Colonna)))
        Next
        Confronta(CTSorgente, Righe("SELECT * FROM CT").Single(), "ID")
        Dim D = Righe("SELECT * FROM D ORDER BY PROGRESSIVO")
        Assert.Equal(2, D.Count)
        For i As Integer = 0 To 1
            Assert.Equal(Fr("ID"), D(i)("ID"))
            Confronta(DSorgente(i), D(i), "ID")
        Next
        ' Every G row, module 2 from the two records it fills.
        For t As Integer = 0 To 3
            Dim G = Righe("SELECT * FROM G" & (t + 1) & " ORDER BY PROGRESSIVO, MODULO")
            Assert.Equal(GSorgente(t).Count, G.Count)
            For i As Integer = 0 To G.Count - 1
                Confronta(GSorgente(t)(i), G(i), "ID")
            Next
        Next
        Confronta(HSorgente.Single(), Righe("SELECT * FROM H").Single(), "ID")
        Confronta(LSorgente.Single(), Righe("SELECT * FROM L").Single(), "ID")

        ' The same file again is merged into that model, each payee under a new progressive.
        Form = New frmImportaFile
        Invoca(Form, "ImportaFile", Files(0))
        Form.Dispose()
        Confronta(GSorgente(1).Single(), Righe("SELECT * FROM G2 ORDER BY PROGRESSIVO").Last(), "ID", "PROGRESSIVO")
        basModulo.Base.Close()
    End Sub

    <Fact>
    Public Sub SceltaContribuente_RiempieMittentiEModelli()
        ApriBase(CreateDatabase())
        Aggiungi(basModulo.Base, "AB_AZIENDE", "CodiceAz", "CU00001", "CF", CFSostituto, "Persona", False, "RS", "ALFA SERVIZI SRL", "INTCF", "BNCGNN70A01F205X")
        Aggiungi(basModulo.Base, "AB_AZIENDE", "CodiceAz", "CU00002", "CF", "12345678903", "Persona", False, "RS", "BETA SNC", "INTCF", "")
        For Each Codice As String In {"CU00001", "CU00002"}
            Aggiungi(basModulo.Base, "AB_FRONTESPIZIO", "CodiceAz", Codice, "TIPOINVIO", "0", "INVIATO", False, "DATACREAZIONEMOD", Date.Today)
        Next
        Dim Form As New frmInvioTelematico
        Try
            Form.Show()
            Windows.Forms.Application.DoEvents()
            Dim Lista As DataTable = CType(Membro(Form, "DataSetListaModelli"), DataSet).Tables("ListaModelli")
            Assert.Equal(CFSostituto, Lista.Rows.Cast(Of DataRow).Single()("CF"))
            ' Choosing "Contribuente" (the option becomes the active control as it is clicked) lists
            ' the companies that send their own file; the only one is chosen and its model listed.
            Dim Contribuente As Windows.Forms.RadioButton = Membro(Form, "optIntermediario2")
            Form.ActiveControl = Contribuente
            Contribuente.Checked = True
            Assert.Equal("12345678903", CStr(Membro(Form, "cmbCF").EditValue))
            Assert.Equal("12345678903", Lista.Rows.Cast(Of DataRow).Single()("CF"))
        Finally
            Form.Dispose()
            basModulo.Base.Close()
        End Try
    End Sub

    <Fact>
    Public Sub CreaFile_OltreIlLimiteUnSecondoFileCheSiImportaNelloStessoModello()
        Dim Files() As String = ScriviFile(4)
        Dim DSorgente = Righe("SELECT * FROM D ORDER BY PROGRESSIVO")
        basModulo.Base.Close()
        Assert.Equal(2, Files.Length)
        ' Each file has its own A, B and Z; the first payee's records are not split.
        Assert.Equal("ABDDDHZ", String.Concat(Record(Files(0)).Select(Function(r) r(0))))
        Assert.Equal("ABDHZ", String.Concat(Record(Files(1)).Select(Function(r) r(0))))
        Assert.Equal("00010002", Record(Files(0))(0).Substring(521, 8))
        Assert.Equal("00020002", Record(Files(1))(0).Substring(521, 8))

        ' The second file finds the company and its model and is merged into it.
        ApriBase(CreateDatabase())
        For Each File As String In Files
            Dim Form As New frmImportaFile
            Invoca(Form, "ImportaFile", File)
            Form.Dispose()
        Next
        Dim Fr = Righe("SELECT * FROM AB_FRONTESPIZIO").Single()
        ' Rows of the model only: the merged copy's D rows stay behind under its old ID.
        Dim D = Righe("SELECT * FROM D ORDER BY PROGRESSIVO").Where(Function(r) r("ID") = Fr("ID")).ToList()
        Assert.Equal(2, D.Count)
        For i As Integer = 0 To 1
            Confronta(DSorgente(i), D(i), "ID")
        Next
        Assert.Single(Righe("SELECT * FROM H").Where(Function(r) r("ID") = Fr("ID")))
        Assert.Single(Righe("SELECT * FROM L").Where(Function(r) r("ID") = Fr("ID")))
        basModulo.Base.Close()
    End Sub
End Class
