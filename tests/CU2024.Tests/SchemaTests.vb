' Smoke test of the shipped schema through the ADODB stand-in (to be replaced by tests through the program's code).
Imports Xunit

Public Class SchemaTests
    <Fact>
    Public Sub CompanyAndModelRowsRoundTrip()
        Dim dbFile As String = TestDb.CreateDatabase()
        Dim cn As New ADODB.Connection
        cn.ConnectionString = TestDb.ConnectionString(dbFile)
        cn.Open()
        Dim rs As New ADODB.Recordset
        rs.Open("SELECT * FROM AB_AZIENDE", cn, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)
        rs.AddNew()
        rs("CodiceAz").Value = "AZ1"
        rs("CF").Value = "RSSMRA80A01H501U"
        rs("Persona").Value = True
        rs("COGNOME").Value = "ROSSI"
        rs.Update()
        rs.Close()

        rs.Open("SELECT * FROM [AB_FRONTESPIZIO]", cn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
        rs.AddNew()
        rs("CodiceAZ").Value = "AZ1"
        rs("TIPOINVIO").Value = "0"
        rs("NG").Value = "2"
        rs("DATACREAZIONEMOD").Value = New Date(2024, 3, 1)
        rs.Update()
        Dim id As Object = rs("ID").Value
        rs.Close()
        Assert.IsType(Of Integer)(id)

        rs.Open("SELECT AB_AZIENDE.*, AB_FRONTESPIZIO.* FROM AB_AZIENDE INNER JOIN AB_FRONTESPIZIO ON AB_AZIENDE.CodiceAz = AB_FRONTESPIZIO.CodiceAz WHERE AB_FRONTESPIZIO.ID=" & id, cn, 1, 1)
        Assert.False(rs.EOF)
        Assert.Equal("RSSMRA80A01H501U", rs("CF").Value)
        Assert.Equal(True, rs("Persona").Value)
        Assert.Equal(2, rs("NG").Value)
        Assert.Equal(False, rs("INVIATO").Value)
        Assert.Equal(New Date(2024, 3, 1), rs("DATACREAZIONEMOD").Value)
        Assert.True(IsDBNull(rs("DATAFIRMA").Value))
        rs.Close()
        cn.Close()
        IO.File.Delete(dbFile)
    End Sub
End Class
