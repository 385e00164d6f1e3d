Imports System.IO
Imports System.Text.RegularExpressions
Imports Xunit

''' <summary>
''' A new CU2024 archive in a temporary file, made from the shipped Database/CU2024.sql and
''' Database/Comuni.sql, opened as basModulo.Base.
''' </summary>
Public Class ArchivioDiProva
    Implements IDisposable
    Private ReadOnly Archivio As String = Path.GetTempFileName()

    Public Sub New()
        basModulo.Base = New ADODB.Connection With {.ConnectionString = "Data Source=" & Archivio}
        basModulo.Base.Open()
        Dim Cartella As String = Path.GetDirectoryName(GetType(ArchivioDiProva).Assembly.Location)
        Do Until Directory.Exists(Path.Combine(Cartella, "001_CU2024"))
            Cartella = Path.GetDirectoryName(Cartella)
        Loop
        For Each Nome As String In {"CU2024.sql", "Comuni.sql"}
            Dim Testo As String = File.ReadAllText(Path.Combine(Cartella, "001_CU2024", "src", "Database", Nome))
            For Each Istruzione As String In Regex.Split(Testo, ";[ \t\r]*$", RegexOptions.Multiline)
                If Istruzione.Trim() <> "" Then basModulo.Base.Execute(Istruzione)
            Next
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        basModulo.Base.Close()
        File.Delete(Archivio)
    End Sub
End Class

Public Class BasModuloTests
    Implements IClassFixture(Of ArchivioDiProva)

    <Fact>
    Public Sub CodiceFiscale_ControlloCarattereEOmocodia()
        Assert.True(basModulo.CheckCodFiscale("RSSMRA80A01H501U"))
        Assert.True(basModulo.CheckCodFiscale(" rssmra80a01h501u "))
        ' Wrong control letter, then a digit where a letter goes.
        Assert.False(basModulo.CheckCodFiscale("RSSMRA80A01H501X"))
        Assert.False(basModulo.CheckCodFiscale("RSSMRA8AA01H501U"))
        Assert.False(basModulo.CheckCodFiscale("RSSMRA80A01H501"))
        ' Omocodia: 7, 0 and 4 of D704 written T, L and Q, with its own control letter.
        Assert.True(basModulo.CheckCodFiscale("VRDLGU85C55DTLQF"))
        Assert.False(basModulo.CheckCodFiscale("VRDLGU85C55DTLQA"))
        ' A body's tax code has 11 digits and the VAT check digit.
        Assert.True(basModulo.CheckCodFiscale("00743110157"))
        Assert.False(basModulo.CheckCodFiscale("00743110158"))
    End Sub

    <Fact>
    Public Sub PartitaIVA_CifraDiControllo()
        Assert.True(basModulo.CheckPartitaIVA("00743110157", "IT"))
        Assert.True(basModulo.CheckPartitaIVA("12345678903", "IT"))
        Assert.False(basModulo.CheckPartitaIVA("12345678904", "IT"))
        Assert.False(basModulo.CheckPartitaIVA("1234567890", "IT"))
        Assert.False(basModulo.CheckPartitaIVA("1234567890A", "IT"))
    End Sub

    <Fact>
    Public Sub DatiDiNascita_DalCodiceFiscale()
        ' A woman (day 55 = 15) born in Forlì (D704), also with omocodia.
        For Each CF As String In {"VRDLGU85C55D704A", "VRDLGU85C55DTLQF"}
            Assert.Equal("15/03/1985", basModulo.DataNascitaDaCodiceFicale(CF))
            Assert.Equal("F", basModulo.SessoDaCodiceFiscale(CF))
            Assert.Equal("FORLI'", basModulo.ComuneNascitaDaCodiceFiscale(CF))
        Next
        Assert.Equal("01/01/1980", basModulo.DataNascitaDaCodiceFicale("RSSMRA80A01H501U"))
        Assert.Equal("M", basModulo.SessoDaCodiceFiscale("RSSMRA80A01H501U"))
        Assert.Equal("ROMA", basModulo.ComuneNascitaDaCodiceFiscale("RSSMRA80A01H501U"))
        ' Born abroad: Z404 is the United States.
        Assert.Equal("STATI UNITI D'AMERICA", basModulo.ComuneNascitaDaCodiceFiscale("BNCGNN90T10Z404H"))
        Assert.Equal("STATI UNITI D'AMERICA", basModulo.ComuneNascitaDaCodiceFiscale("BNCGNN90T10Z4LQP"))
        Assert.Equal("10/12/1990", basModulo.DataNascitaDaCodiceFicale("BNCGNN90T10Z404H"))
        Assert.Equal("", basModulo.DataNascitaDaCodiceFicale("RSSMRA80B31H501U"))
        Assert.Equal("", basModulo.ComuneNascitaDaCodiceFiscale("RSSMRA80A01"))
    End Sub

    <Fact>
    Public Sub Comuni_ProvinciaECodice()
        Assert.Equal("FC", basModulo.ProvinciaDaComune("FORLI'"))
        Assert.Equal("FC", basModulo.ProvinciaDaComune("Forlì"))
        Assert.Equal("D704", basModulo.CodiceComuneDaComune("forlì"))
        Assert.Equal("RM", basModulo.ProvinciaDaComune("ROMA"))
        Assert.Equal("F205", basModulo.CodiceComuneDaComune("Milano"))
        Assert.Equal("", basModulo.ProvinciaDaComune("ATLANTIDE"))
    End Sub

    <Fact>
    Public Sub DQ_DataPerIlServer()
        Assert.Equal("#01/31/2023#", basModulo.DQ(New Date(2023, 1, 31), "MM/dd/yyyy", "ACCESS"))
        Assert.Equal("'01/31/2023'", basModulo.DQ(New Date(2023, 1, 31), "MM/dd/yyyy", "SQL"))
    End Sub

    <Fact>
    Public Sub StrDELETE_SecondoIlServer()
        Dim Prima As String = GetSetting("CU2024", "Costanti", "TipoServer", "")
        Try
            SaveSetting("CU2024", "Costanti", "TipoServer", "ACCESS")
            Assert.Equal("DELETE * FROM ", basModulo.strDELETE("SQL"))
            SaveSetting("CU2024", "Costanti", "TipoServer", "SQLITE")
            Assert.Equal("DELETE FROM ", basModulo.strDELETE("SQL"))
            SaveSetting("CU2024", "Costanti", "TipoServer", "SQL")
            Assert.Equal("DELETE FROM ", basModulo.strDELETE("SQL"))
        Finally
            SaveSetting("CU2024", "Costanti", "TipoServer", Prima)
            If Prima = "" Then DeleteSetting("CU2024", "Costanti", "TipoServer")
        End Try
    End Sub

    <Fact>
    Public Sub Licenza_RifiutataDemoMonoaziendale()
        Assert.True(basModulo.VersioneDemo())
        Assert.False(basModulo.VersioneMultiaziendale())
    End Sub

    <Fact>
    Public Sub SalvaAB_AZIENDE_NuovaAggiornataEAbaco()
        basModulo.CodAnaAzienda = ""
        basModulo.SalvaAB_AZIENDE("00743110157", False, "", "", "ALFA SRL", "ROMA", "RM", "00100", "VIA ROMA 1", "", "", "", "001", "", "", "", "", "", "", False, "", False, "")
        Assert.Equal("CU00001", basModulo.CodAnaAzienda)
        ' Another company gets the next code; saving it again while open updates it.
        basModulo.CodAnaAzienda = ""
        basModulo.SalvaAB_AZIENDE("RSSMRA80A01H501U", True, "ROSSI", "MARIO", "", "ROMA", "RM", "00100", "", "", "", "", "001", "", "", "", "", "", "", True, "", False, "")
        Assert.Equal("CU00002", basModulo.CodAnaAzienda)
        basModulo.SalvaAB_AZIENDE("RSSMRA80A01H501U", True, "ROSSI", "MARIO", "", "MILANO", "MI", "20100", "", "", "", "", "001", "", "", "", "", "", "", False, "", False, "")
        Assert.Equal("CU00002", basModulo.CodAnaAzienda)
        ' An import of a company already there (same tax code) updates it.
        basModulo.CodAnaAzienda = ""
        basModulo.SalvaAB_AZIENDE("00743110157", False, "", "", "ALFA SPA", "ROMA", "RM", "00100", "VIA ROMA 1", "", "", "", "001", "", "", "", "", "", "", False, "", False, "")
        Assert.Equal("CU00001", basModulo.CodAnaAzienda)
        ' An Abaco company keeps its Abaco code.
        basModulo.CodAnaAzienda = ""
        basModulo.SalvaAB_AZIENDE("12345678903", False, "", "", "BETA SRL", "", "", "", "", "", "", "", "001", "", "", "", "", "", "", False, "", True, "AZ7")
        Assert.Equal("AZ7", basModulo.CodAnaAzienda)

        Dim rs As New ADODB.Recordset
        rs.Open("SELECT * FROM AB_AZIENDE ORDER BY CodiceAz", basModulo.Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        Assert.Equal(3, rs.RecordCount)
        Assert.Equal("AZ7", rs.Fields("CodiceAz").Value)
        Assert.True(rs.Fields("ABACO").Value)
        rs.MoveNext()
        Assert.Equal("ALFA SPA", rs.Fields("RS").Value)
        rs.MoveNext()
        Assert.Equal("MILANO", rs.Fields("COMUNE").Value)
        Assert.True(rs.Fields("Persona").Value)
        Assert.False(rs.Fields("RCASIPARTICOLARI").Value)
        rs.Close()
    End Sub
End Class
