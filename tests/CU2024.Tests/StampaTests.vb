' Printing the certificate PDFs through DllStampaModelloDev, as frmModello calls it, on a sample model.
Imports System.Globalization
Imports System.IO
Imports System.Threading
Imports Mono.Data.Sqlite
Imports Xunit
Imports DllStampaModelloDev

Public Class StampaTests
    Implements IDisposable

    Private ReadOnly CulturaPrima As CultureInfo = Thread.CurrentThread.CurrentCulture
    Private ReadOnly TempPrima As String = Environment.GetEnvironmentVariable("TEMP")
    Private ReadOnly Cartella As String = Path.Combine(Path.GetTempPath(), "CU2024_Stampa_" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        ' The program runs on Italian settings; the page files of SalvaFile go to %TEMP%.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("it-IT")
        Directory.CreateDirectory(Cartella)
        Environment.SetEnvironmentVariable("TEMP", Cartella)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Thread.CurrentThread.CurrentCulture = CulturaPrima
        Environment.SetEnvironmentVariable("TEMP", TempPrima)
    End Sub

    ' frmModello: Path.GetDirectoryName(CartellaDtb) & "\Modelli\Pagine\<layout>", the templates shipped beside the program's data.
    Private Shared Function CartellaModelli(layout As String) As String
        Return Path.Combine(TestDb.RepoRoot(), "001_CU2024", "src") & "\Modelli\Pagine\" & layout
    End Function

    <Fact>
    Public Sub StampaOrdinario_TuttoIlModello_PaginePerOgniPercipiente()
        Dim db As String = CreaModelloDiProva()
        Dim stampa As New clsStampaModelloOrdinario
        Assert.True(stampa.IniziaStampa(CartellaModelli("Ordinario"), "1", TestDb.ConnectionString(db), "AZ1", 0, "CF", ""))
        stampa.StampaDefinitivamente("Modello_CU", Cartella, True)

        Dim pagine() As String = TestoPdf(Path.Combine(Cartella, "Modello_CU.pdf"))
        Dim testo As String = String.Join(vbFormFeed, pagine)
        ' Front page and contact page once, then for each payee the D page and pages 4 to 13 of its module.
        Assert.Equal(2 + 2 * 11, pagine.Length)
        Assert.Contains("ALFA SRL", pagine(0))
        For Each atteso In {"RSSMRA80C05F205X", "ROSSI", "MARIO", "BNCLCU75A41H501Y", "BIANCHI", "LUCIA", "12.345,67", "23.456,78", "3.210,50"}
            Assert.Contains(atteso, testo)
        Next
        ' Sorted by CF: BIANCHI's pages come first.
        Assert.True(testo.IndexOf("BIANCHI") < testo.IndexOf("ROSSI"))
        ' The D page of each payee carries the birth date split into its boxes.
        Assert.Matches("05\s+03\s+1980", testo)

        ' Printing again under the same name keeps the first file and adds "- Copia(1)".
        stampa = New clsStampaModelloOrdinario
        Assert.True(stampa.IniziaStampa(CartellaModelli("Ordinario"), "1", TestDb.ConnectionString(db), "AZ1", 0, "CF", ""))
        stampa.StampaDefinitivamente("Modello_CU", Cartella, True)
        Assert.True(File.Exists(Path.Combine(Cartella, "Modello_CU.pdf")))
        Assert.Equal(pagine.Length, TestoPdf(Path.Combine(Cartella, "Modello_CU- Copia(1).pdf")).Length)
    End Sub

    <Fact>
    Public Sub StampaSintetico_SingolaCertificazione_SoloQuelPercipiente()
        Dim db As String = CreaModelloDiProva()
        ' Page 3 of the summary layout prints the 73 INPS fields that IniziaStampa copies from G1 and G2
        ' (slots DatiPag3): each gets its own value, so a slot printed from the wrong field shows up.
        Dim attesi As New List(Of String)
        Using cn As New SqliteConnection("Data Source=" & db)
            cn.Open()
            Dim tipi As New Dictionary(Of String, String)
            For Each tabella In {"G1", "G2"}
                Using c As New SqliteCommand("PRAGMA table_info(" & tabella & ")", cn), r = c.ExecuteReader()
                    While r.Read()
                        tipi(r.GetString(1)) = tabella & " " & r.GetString(2)
                    End While
                End Using
            Next
            For Each campo In Campi(411, 413, 415, 423, 431, 437, 440, 444, 455, 457, 462, 465, 469, 469, 471, 476, 479, 479,
                                    481, 483, 496, 501, 511, 516, 531, 536, 538, 546, 561, 564)
                Dim tabella() As String = tipi("DB001" & campo).Split(" "c)
                Dim valore As Object
                Select Case tabella(1)
                    Case "INTEGER" : valore = campo : attesi.Add(CStr(campo))
                    Case "MONEY" : valore = campo + 0.25D : attesi.Add(campo & ",25")
                    Case "BIT" : valore = True
                    Case Else : valore = If(campo = 415, "31/12/2023", "T" & campo) : attesi.Add(If(campo = 415, "2023", "T" & campo))
                End Select
                Using c As New SqliteCommand("UPDATE " & tabella(0) & " SET DB001" & campo & " = @v WHERE PROGRESSIVO = 2", cn)
                    c.Parameters.AddWithValue("@v", valore)
                    c.ExecuteNonQuery()
                End Using
            Next
        End Using

        Dim stampa As New clsStampaModelloSintetico
        ' frmModello's single print: the row's PROGRESSIVO, sorted by "CF", file named after the CF.
        Assert.True(stampa.IniziaStampa(CartellaModelli("Sintetico"), "1", TestDb.ConnectionString(db), "AZ1", 2, "CF", ""))
        stampa.StampaDefinitivamente("BNCLCU75A41H501Y", Cartella, True)

        Dim pagine() As String = TestoPdf(Path.Combine(Cartella, "BNCLCU75A41H501Y.pdf"))
        Dim testo As String = String.Join(vbFormFeed, pagine)
        ' Page 1, pages 2 to 7 of the module, then pages 10 and 11 (no H rows).
        Assert.Equal(1 + 6 + 2, pagine.Length)
        For Each atteso In {"BNCLCU75A41H501Y", "BIANCHI", "LUCIA", "ALFA SRL", "23.456,78"}
            Assert.Contains(atteso, testo)
        Next
        Assert.DoesNotContain("ROSSI", testo)
        Dim parole() As String = pagine(2).Split({" "c, vbLf(0)}, StringSplitOptions.RemoveEmptyEntries)
        ' Each value once, in reading order: the form numbers its fields row by row, left to right.
        Assert.Equal(attesi, parole.Where(Function(x) attesi.Contains(x)))
        Assert.Matches("31\s+12\s+2023", pagine(2))
        Assert.Equal(2, parole.Count(Function(x) x = "X"))
    End Sub

    ' The field numbers of the given from-to ranges.
    Private Shared Function Campi(ParamArray daA() As Integer) As IEnumerable(Of Integer)
        Dim tutti As New List(Of Integer)
        For i = 0 To daA.Length - 1 Step 2
            tutti.AddRange(Enumerable.Range(daA(i), daA(i + 1) - daA(i) + 1))
        Next
        Return tutti
    End Function

    <Theory>
    <InlineData("Ordinario", 15)>
    <InlineData("Sintetico", 11)>
    Public Sub IniziaStampa_ModelloMancante_Falso(layout As String, ultimo As Integer)
        Dim db As String = CreaModelloDiProva()
        Dim modelli As String = Path.Combine(Cartella, layout)
        Directory.CreateDirectory(modelli)
        For i = 1 To ultimo - 1
            File.Copy(Path.Combine(TestDb.RepoRoot(), "001_CU2024", "src", "Modelli", "Pagine", layout, i & ".pdf"), Path.Combine(modelli, i & ".pdf"))
        Next
        Dim esito As Boolean
        If layout = "Ordinario" Then
            esito = New clsStampaModelloOrdinario().IniziaStampa(modelli, "1", TestDb.ConnectionString(db), "AZ1", 0, "CF", "")
        Else
            esito = New clsStampaModelloSintetico().IniziaStampa(modelli, "1", TestDb.ConnectionString(db), "AZ1", 0, "CF", "")
        End If
        Assert.False(esito)
    End Sub

    ' pdftotext (poppler-utils) reads the pages back; one string per page.
    Private Shared Function TestoPdf(file As String) As String()
        Dim p As Process = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & file & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim testo As String = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Assert.Equal(0, p.ExitCode)
        Return testo.TrimEnd(ChrW(12)).Split(ChrW(12))
    End Function

    ' A company, model 1 with two payees (section D) and one G module each, saved as the program saves
    ' them: every field written, none left NULL.
    Private Shared Function CreaModelloDiProva() As String
        Dim db As String = TestDb.CreateDatabase()
        Dim Ado As New ADODB.Connection With {.ConnectionString = TestDb.ConnectionString(db)}
        Ado.Open()
        Aggiungi(Ado, "AB_AZIENDE", "CodiceAz", "AZ1", "CF", "01234567890", "Persona", False, "RS", "ALFA SRL",
                  "COMUNE", "MILANO", "PR", "MI", "CAP", "20100", "INDIRIZZO", "VIA ROMA 1", "CODICEATTIVITA", "620100")
        Aggiungi(Ado, "AB_FRONTESPIZIO", "ID", 1, "CodiceAz", "AZ1", "TIPOINVIO", "0", "NG", 2, "NH", 0, "NL", 0,
                  "DATAFIRMA", "15/03/2024", "FIRMAST", "X")
        Dim percipienti = {New Object() {1, "RSSMRA80C05F205X", "ROSSI", "MARIO", "M", "05/03/1980", 12345.67D},
                           New Object() {2, "BNCLCU75A41H501Y", "BIANCHI", "LUCIA", "F", "01/01/1975", 23456.78D}}
        For Each p In percipienti
            Aggiungi(Ado, "D", "ID", 1, "CodiceAz", "AZ1", "PROGRESSIVO", p(0), "CF", p(1), "COGNOME", p(2), "NOME", p(3),
                      "SESSO", p(4), "DATANASCITA", p(5), "COMUNENASCITA", "MILANO", "PRNASCITA", "MI", "TIPOINVIO", "0",
                      "QUADROG", True, "NMODULIG", 1)
            Aggiungi(Ado, "G1", "ID", 1, "CodiceAz", "AZ1", "PROGRESSIVO", p(0), "CF", p(1), "MODULO", 1,
                      "DB001001", p(6), "DB001021", 3210.5D)
            Aggiungi(Ado, "G2", "ID", 1, "CodiceAz", "AZ1", "PROGRESSIVO", p(0), "CF", p(1), "MODULO", 1)
            Aggiungi(Ado, "G3", "ID", 1, "CodiceAz", "AZ1", "PROGRESSIVO", p(0), "CF", p(1), "MODULO", 1)
            Aggiungi(Ado, "G4", "ID", 1, "CodiceAz", "AZ1", "PROGRESSIVO", p(0), "CF", p(1), "MODULO", 1)
        Next
        Ado.Close()
        Using cn As New SqliteConnection("Data Source=" & db)
            cn.Open()
            For Each tabella In {"AB_AZIENDE", "AB_FRONTESPIZIO", "D", "G1", "G2", "G3", "G4"}
                Dim colonne As New List(Of String())
                Using c As New SqliteCommand("PRAGMA table_info(" & tabella & ")", cn), r = c.ExecuteReader()
                    While r.Read()
                        colonne.Add({r.GetString(1), r.GetString(2)})
                    End While
                End Using
                For Each col In colonne.Where(Function(x) x(1) <> "DATETIME")
                    Using c As New SqliteCommand("UPDATE " & tabella & " SET """ & col(0) & """ = @v WHERE """ & col(0) & """ IS NULL", cn)
                        c.Parameters.AddWithValue("@v", If(col(1) = "TEXT", CObj(""), CObj(0)))
                        c.ExecuteNonQuery()
                    End Using
                Next
            Next
        End Using
        Return db
    End Function
End Class
