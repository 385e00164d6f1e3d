Imports Xunit

''' <summary>
''' The tax-code and comune rules of basModulo that frmCU and the company form rest on, in the cases the job tests
''' do not reach: omocodia, accents, unknown and malformed codes.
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
End Class
