Imports Xunit

''' <summary>
''' The rules of basModulo that the jobs rest on: tax code and VAT number, in the cases the job tests do not reach
''' (omocodia, accents, unknown and malformed codes), the server's date literal and DELETE prefix, and the refused
''' licence keeping the demo, single-company version.
''' </summary>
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
    Public Sub DatiDiNascitaEComuni_OmocodiaAccentiESconosciuti()
        ' A woman (day 55 = 15) born in Forlì (D704), written with omocodia.
        Assert.Equal("15/03/1985", basModulo.DataNascitaDaCodiceFicale("VRDLGU85C55DTLQF"))
        Assert.Equal("F", basModulo.SessoDaCodiceFiscale("VRDLGU85C55DTLQF"))
        Assert.Equal("FORLI'", basModulo.ComuneNascitaDaCodiceFiscale("VRDLGU85C55DTLQF"))
        Assert.Equal("STATI UNITI D'AMERICA", basModulo.ComuneNascitaDaCodiceFiscale("BNCGNN90T10Z4LQP"))
        ' No 31 February; too short a code.
        Assert.Equal("", basModulo.DataNascitaDaCodiceFicale("RSSMRA80B31H501U"))
        Assert.Equal("", basModulo.ComuneNascitaDaCodiceFiscale("RSSMRA80A01"))
        Assert.Equal("FC", basModulo.ProvinciaDaComune("Forlì"))
        Assert.Equal("D704", basModulo.CodiceComuneDaComune("forlì"))
        Assert.Equal("", basModulo.ProvinciaDaComune("ATLANTIDE"))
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
End Class
