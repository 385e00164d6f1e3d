' Importing payees from CSV files with frmImportaCSV into the open model (frmModello's default instance), on files
' built from the sample layouts the form's own "Genera file di esempio" writes; the dialogs it opens are answered
' by Dialoghi.
Imports System.Globalization
Imports System.IO
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

Public Class ImportaCSVTests
    Implements IClassFixture(Of ArchivioDiProva), IDisposable

    ''' <summary>
    ''' VB runs field initializers before the constructor body, so this captures the culture in
    ''' force before the switch to it-IT, and Dispose puts it back.
    ''' </summary>
    Private ReadOnly CulturaPrima As CultureInfo = Thread.CurrentThread.CurrentCulture
    ''' <summary>
    ''' The "N" Guid format is 32 hex digits with no dashes. The folder is unique to each test
    ''' instance, so samples and CSV files from different tests never collide. Dispose deletes it
    ''' with everything inside.
    ''' </summary>
    Private ReadOnly Cartella As String = Path.Combine(Path.GetTempPath(), "CU2024_CSV_" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' The only message a successful import leaves. A refused file gives a single "Controllo: …"
    ''' message instead, as ColonneNonConformi_FileRifiutato shows.
    ''' </summary>
    Private Const Fine As String = "Import percipienti da file .CSV: Import terminato."

    Public Sub New()
        ' The program runs on Italian settings: amounts are written 1000,50 and dates 25/03/1980.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("it-IT")
        ' Must exist before Tracciato or Csv write into it.
        Directory.CreateDirectory(Cartella)
        ' CodAnaAzienda is shared basModulo state that other test classes also set, so it is fixed
        ' again here for each test.
        basModulo.CodAnaAzienda = "AZCSV"
    End Sub

    ''' <summary>
    ''' xUnit calls this after every test, even a failed one.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Chiudi()
        Thread.CurrentThread.CurrentCulture = CulturaPrima
        ' The True argument deletes the folder recursively, so the generated samples and CSV files
        ' go with it.
        Directory.Delete(Cartella, True)
    End Sub

    ' A new frmImportaCSV with option opzione (optQuadroG, optQuadroGNote, optQuadroH, optQuadroL) chosen.
    Private Shared Function Maschera(opzione As String) As frmImportaCSV
        Maschera = New frmImportaCSV
        ' The four options are set one by one, so only the named one ends up checked; an unknown
        ' name leaves all four unchecked. Controls.Find with True also searches nested containers,
        ' and (0) throws if a name is missing from the form.
        For Each nome In {"optQuadroG", "optQuadroGNote", "optQuadroH", "optQuadroL"}
            CType(Maschera.Controls.Find(nome, True)(0), RadioButton).Checked = (nome = opzione)
        Next
    End Function

    ' The column names of the sample the form's "Genera file di esempio" writes for the option.
    Private Function Tracciato(opzione As String, Optional conTipo As Boolean = False) As String()
        ' The file name keeps the option and the chkTipo state apart, so the plain and typed
        ' samples of one layout do not overwrite each other; for example, optQuadroH with conTipo
        ' gives "optQuadroH_tipo_esempio.csv".
        Dim file As String = Path.Combine(Cartella, opzione & If(conTipo, "_tipo", "") & "_esempio.csv")
        ' ScegliFile answers the form's file dialog with this path. The Using disposes both the
        ' form and the dialog answerer, even when an assertion fails.
        Using frm As Form = Maschera(opzione), r As New Dialoghi(Dialoghi.ScegliFile(file))
            CType(frm.Controls.Find("chkTipo", True)(0), CheckBox).Checked = conTipo
            ' Calls the private Click handler directly, as pressing the button would.
            Invoca(frm, "cmdGeneraFileEsempio_Click", frm, EventArgs.Empty)
            ' Exactly one message is expected, so any extra dialog shown while the sample is
            ' written fails here.
            Assert.Equal({"Crea file: Creazione file ultimata."}, r.Messaggi)
        End Using
        ' Splitting the whole text on semicolons counts the columns of the sample's header line.
        ' The tests rely on 727 for G, 90 for H and 130 for L, with three more each when chkTipo
        ' is on.
        Return IO.File.ReadAllText(file).Split(";"c)
    End Function

    ' A CSV of the layout, with the header line when titoli is set and then one line per payee: each payee
    ' is a list of column name and value pairs, the other columns stay empty.
    Private Function Csv(nome As String, colonne() As String, titoli As Boolean, ParamArray percipienti()() As String) As String
        Dim righe As New List(Of String)
        If titoli Then righe.Add(String.Join(";", colonne))
        For Each p In percipienti
            ' The array is sized to the layout, so every line has exactly one semicolon fewer than
            ' there are columns. Entries left as Nothing become empty fields in String.Join.
            Dim valori(colonne.Length - 1) As String
            ' Pairs are read as name and value. A name that is not a column makes IndexOf return
            ' -1 and the assignment throw. A name that appears twice keeps its later value: the
            ' rule tests use this to override Anagrafica's defaults, for example turning AU001008
            ' "700" into "800".
            For i = 0 To p.Length - 1 Step 2
                valori(Array.IndexOf(colonne, p(i))) = p(i + 1)
            Next
            righe.Add(String.Join(";", valori))
        Next
        Dim file As String = Path.Combine(Cartella, nome)
        ' UTF8Encoding(True) writes a byte-order mark. Lines end with CRLF, the last one included.
        ' LettereAccentate rewrites the file in other encodings.
        IO.File.WriteAllText(file, String.Join(vbCrLf, righe) & vbCrLf, New Text.UTF8Encoding(True))
        Return file
    End Function

    ' Runs the form's Import button on file for the option and returns the messages shown.
    Private Shared Function Importa(opzione As String, file As String, Optional titoli As Boolean = True, Optional conTipo As Boolean = False) As List(Of String)
        Using frm As Form = Maschera(opzione), r As New Dialoghi(Dialoghi.ScegliFile(file))
            ' Both check boxes are set before the click, because the import reads them when it
            ' runs.
            CType(frm.Controls.Find("chkIntestazioneSuPrimaRigaCSV", True)(0), CheckBox).Checked = titoli
            CType(frm.Controls.Find("chkTipo", True)(0), CheckBox).Checked = conTipo
            Invoca(frm, "cmdImporta_Click", frm, EventArgs.Empty)
            ' The message list is taken inside the Using, before the answerer is disposed.
            Return r.Messaggi
        End Using
    End Function

    ' The status bar's anomaly count of the open model.
    Private Shared Function Anomalie() As String
        ' Reads the caption text, for example "Certificazioni con anomalie: 1".
        Return Membro(Modello, "stbPanelLeftAnamalieDettagli").Caption
    End Function

    ' A payee's personal data (columns 1 to 26 of every layout).
    Private Shared Function Anagrafica(cf As String, cognome As String, nome As String, sesso As String, nascita As String, ParamArray altro() As String) As String()
        ' The birth place and the 2023 and 2024 residence are always Roma, RM and H501. altro is
        ' appended after them, so through Csv's later-value rule it can replace any of them, such
        ' as 6COMUNENASCITA becoming "Cantù" or 20COMUNE2023 becoming blank.
        Return {"1CF", cf, "2COGNOME", cognome, "3NOME", nome, "4SESSO", sesso, "5DATANASCITA", nascita, "6COMUNENASCITA", "Roma", "7PRNASCITA", "RM",
                "20COMUNE2023", "ROMA", "21PR2023", "RM", "22CODICECOMUNE2023", "H501", "24COMUNE2024", "ROMA", "25PR2024", "RM", "26CODICECOMUNE2024", "H501"}.Concat(altro).ToArray()
    End Function

    <Fact>
    Public Sub ImportaG_DuePercipienti_DataErrataSegnalata_SalvatiERiletti()
        Dim colonne() As String = Tracciato("optQuadroG")
        Assert.Equal(727, colonne.Length)
        ' The second payee's birth date is not written with 10 characters.
        Dim file As String = Csv("G.csv", colonne, True,
            Anagrafica("bnclcu75a41h501x", "Bianchi", "Lucia", "F", "01/01/1975", "DB001001", "25000,50", "DB001021", "5100,25", "DB001011", "365",
                       "DB001010", "X", "TESTO ANNOTAZIONE", "Nota G", "ORDINE USO INTERNO", "G-1"),
            Anagrafica("VRDLGU85C55D704A", "Verdi", "Luigia", "F", "1/2/1985", "DB001001", "18000", "ORDINE USO INTERNO", "G-2"))
        ApriModello(0)
        Assert.Equal({Fine}, Importa("optQuadroG", file))

        ' Pass 1 checks the model as the import left it in memory. Pass 2 checks the same model
        ' after it has been saved and reopened by its new ID, so the same assertions prove what
        ' was written and read back.
        For passo = 1 To 2
            Dim d() As DataRow = Vive(Modello.dsD)
            ' The lower-case code of the first file line is stored in upper case.
            Assert.Equal({"BNCLCU75A41H501X", "VRDLGU85C55D704A"}, d.Select(Function(r) CStr(r("CF"))))
            Assert.Equal({"BIANCHI", "VERDI"}, d.Select(Function(r) CStr(r("COGNOME"))))
            Assert.Equal({False, True}, d.Select(Function(r) CBool(r("DatoAnomalo"))))
            ' The dash in "G-1" and "G-2" is dropped when stored.
            Assert.Equal({"G1", "G2"}, d.Select(Function(r) CStr(r("ORDINEINTERNO"))))
            Assert.True(d.All(Function(r) CBool(r("QUADROG")) And Not CBool(r("QUADROH")) And Not CBool(r("QUADROL")) And r("NMODULIG") = 1 And r("NMODULIH") = 0 And r("NMODULIL") = 0))
            Dim g1() As DataRow = Vive(Modello.dsG1)
            ' Under it-IT, "25000,50" is read as 25000.5.
            Assert.Equal({25000.5D, 18000D}, g1.Select(Function(r) CDec(r("DB001001"))))
            Assert.Equal(5100.25D, CDec(g1(0)("DB001021")))
            Assert.Equal(365, CInt(g1(0)("DB001011")))
            ' An "X" in a flag column is read as True.
            Assert.True(CBool(g1(0)("DB001010")))
            ' The TESTO ANNOTAZIONE column is stored as ANNOTAZIONI in G3.
            Assert.Equal("Nota G", Vive(Modello.dsG3)(0)("ANNOTAZIONI"))
            Assert.Equal("Certificazioni con anomalie: 1", Anomalie())
            ApriModello(SalvaModello())
        Next
    End Sub

    <Fact>
    Public Sub ImportaGNote_AggiornaLeAnnotazioniDelCodiceFiscale()
        ' The two payees are first brought in with the full G layout, so the notes file has codes
        ' to match.
        Dim colonne() As String = Tracciato("optQuadroG")
        ApriModello(0)
        Importa("optQuadroG", Csv("G.csv", colonne, True,
            Anagrafica("BNCLCU75A41H501X", "Bianchi", "Lucia", "F", "01/01/1975", "TESTO ANNOTAZIONE", "Prima"),
            Anagrafica("VRDLGU85C55D704A", "Verdi", "Luigia", "F", "15/03/1985", "TESTO ANNOTAZIONE", "Seconda")))

        Dim note() As String = Tracciato("optQuadroGNote")
        ' The notes layout has only these two columns, so each line is just a code and a text.
        Assert.Equal({"CF", "TESTO ANNOTAZIONE"}, note)
        ' A code in lower case with a dash is matched; one that matches no payee is passed over.
        Dim file As String = Csv("note.csv", note, True, {"CF", "vrdlgu85c55-d704a", "TESTO ANNOTAZIONE", """Nota; nuova"""}, {"CF", "ZZZZZZ00A01H501Z", "TESTO ANNOTAZIONE", "Nessuno"})
        Assert.Equal({Fine}, Importa("optQuadroGNote", file))
        Assert.Equal({"Prima", "Nota; nuova"}, Vive(Modello.dsG3).Select(Function(r) CStr(r("ANNOTAZIONI"))))
        Assert.Equal(2, Modello.dsD.Tables(0).Rows.Count)
    End Sub

    <Fact>
    Public Sub ImportaH_DuePercipienti_ImponibileErratoSegnalato_SalvatiERiletti()
        Dim colonne() As String = Tracciato("optQuadroH")
        Assert.Equal(90, colonne.Length)
        ' The second payee's taxable amount (AU001008) is not 2000 - 500 - 0.
        Dim file As String = Csv("H.csv", colonne, True,
            Anagrafica("RSSMRA80C05F205O", "Rossi", "Mario", "M", "05/03/1980", "AU001001", "A", "AU001002", "2023", "AU001004", "1000,00", "AU001008", "1000,00", "AU001009", "200,00", "ORDINE USO INTERNO", "H-1"),
            Anagrafica("BNCGNN90T10Z404H", "Bianco", "Giovanni", "M", "10/12/1990", "AU001001", "A", "AU001004", "2000", "AU001005", "500", "AU001008", "1800", "AU001009", "360", "AU001036", "x"))
        ApriModello(0)
        Assert.Equal({Fine}, Importa("optQuadroH", file))

        For passo = 1 To 2
            Dim d() As DataRow = Vive(Modello.dsD)
            Assert.Equal({"RSSMRA80C05F205O", "BNCGNN90T10Z404H"}, d.Select(Function(r) CStr(r("CF"))))
            Assert.Equal({False, True}, d.Select(Function(r) CBool(r("DatoAnomalo"))))
            ' Every payee ends up with exactly one H module and no G or L module.
            Assert.True(d.All(Function(r) CBool(r("QUADROH")) And Not CBool(r("QUADROG")) And r("NMODULIH") = 1 And r("NMODULIG") = 0 And r("NMODULIL") = 0))
            Dim h() As DataRow = Vive(Modello.dsH)
            ' The second payee keeps its imported 1800 even though it is flagged as anomalous, so
            ' the flag does not change the stored amounts.
            Assert.Equal({1000D, 2000D}, h.Select(Function(r) CDec(r("AU001004"))))
            Assert.Equal({1000D, 1800D}, h.Select(Function(r) CDec(r("AU001008"))))
            Assert.Equal({"A", "A"}, h.Select(Function(r) CStr(r("AU001001"))))
            ' Any non-blank value in AU001036, here "x", is stored as True.
            Assert.Equal({False, True}, h.Select(Function(r) CBool(r("AU001036"))))
            Assert.Equal(1, CInt(h(1)("MODULO")))
            ApriModello(SalvaModello())
        Next
    End Sub

    <Fact>
    Public Sub ImportaL_DuePercipienti_GiorniOltre365Segnalati_SalvatiERiletti()
        Dim colonne() As String = Tracciato("optQuadroL")
        Assert.Equal(130, colonne.Length)
        ' Builds the columns of property block n of the L layout. n=0 gives LB001001, LB001002 …,
        ' and n=1 gives LB001101, LB001105 (days), LB001108 and so on.
        Dim blocco = Function(n As Integer, giorni As String) {"LB001" & n & "01", "3000,00", "LB001" & n & "02", "X", "LB001" & n & "04", "1", "LB001" & n & "05", giorni,
                                                               "LB001" & n & "08", "H501", "LB001" & n & "10", "ROMA", "LB001" & n & "19", "3000", "LB001" & n & "20", "630"}
        ' The second payee's second property is let for 400 days.
        Dim file As String = Csv("L.csv", colonne, True,
            Anagrafica("MRNGPP70A01L219F", "Marini", "Giuseppe", "M", "01/01/1970").Concat(blocco(0, "30")).Concat(blocco(1, "60")).ToArray(),
            Anagrafica("FRRNNA82M50F839I", "Ferrari", "Anna", "F", "10/08/1982").Concat(blocco(0, "20")).Concat(blocco(1, "400")).ToArray())
        ApriModello(0)
        Assert.Equal({Fine}, Importa("optQuadroL", file))

        For passo = 1 To 2
            Dim d() As DataRow = Vive(Modello.dsD)
            Assert.Equal({"MRNGPP70A01L219F", "FRRNNA82M50F839I"}, d.Select(Function(r) CStr(r("CF"))))
            Assert.Equal({False, True}, d.Select(Function(r) CBool(r("DatoAnomalo"))))
            ' One L module and no H module.
            Assert.True(d.All(Function(r) CBool(r("QUADROL")) And Not CBool(r("QUADROH")) And r("NMODULIL") = 1 And r("NMODULIH") = 0 And r("NMODULIG") = 0))
            Dim l() As DataRow = Vive(Modello.dsL)
            ' LB001105 is the second block's days: 60 for the first payee and 400 for the second,
            ' which is stored even though the payee is flagged.
            Assert.Equal({60D, 400D}, l.Select(Function(r) CDec(r("LB001105"))))
            Assert.Equal({3000D, 3000D}, l.Select(Function(r) CDec(r("LB001001"))))
            ' LB001003 is never filled in the file, so it reads False.
            Assert.True(l.All(Function(r) CBool(r("LB001002")) And Not CBool(r("LB001003")) And CStr(r("LB001108")) = "H501"))
            ApriModello(SalvaModello())
        Next
    End Sub

    ''' <summary>
    ''' Each case writes a file in one layout and imports it with a different option, or with
    ''' chkTipo on. The message names the file's column count and then the count the option expects,
    ''' for example 727 + 3 = 730 for G with chkTipo.
    ''' </summary>
    <Theory>
    <InlineData("optQuadroG", "optQuadroH", False, "90 colonne invece che le 727")>
    <InlineData("optQuadroG", "optQuadroG", True, "727 colonne invece che le 730")>
    <InlineData("optQuadroGNote", "optQuadroL", False, "130 colonne invece che le 2")>
    <InlineData("optQuadroH", "optQuadroL", False, "130 colonne invece che le 90")>
    <InlineData("optQuadroL", "optQuadroG", False, "727 colonne invece che le 130")>
    <InlineData("optQuadroL", "optQuadroL", True, "130 colonne invece che le 133")>
    Public Sub ColonneNonConformi_FileRifiutato(opzione As String, layout As String, conTipo As Boolean, atteso As String)
        ' Only 1CF is filled. The refusal comes from the column count alone, before any row is
        ' read.
        Dim file As String = Csv("altro.csv", Tracciato(layout), True, {"1CF", "RSSMRA80C05F205O"})
        ApriModello(0)
        Assert.Equal({"Controllo: Nel file sono presenti " & atteso & " richieste. File non conforme."}, Importa(opzione, file, True, conTipo))
        ' A refused file adds no payee row at all.
        Assert.Equal(0, Modello.dsD.Tables(0).Rows.Count)
    End Sub

    <Fact>
    Public Sub ConTipo_ColonneAggiunteLette()
        Dim colonne() As String = Tracciato("optQuadroH", True)
        ' The typed sample has 90 + 3 = 93 columns.
        Assert.Equal(93, colonne.Length)
        Dim file As String = Csv("H93.csv", colonne, True,
            Anagrafica("RSSMRA80C05F205O", "Rossi", "Mario", "M", "05/03/1980", "AU001001", "A", "AU001004", "100", "AU001008", "100",
                       "TIPO 1=SOSTITUZIONE 2=ANNULLAMENTO", "1", "PROTOCOLLO CERT", "12345678901234567", "PROTOCOLLO DOC", "000123"))
        ApriModello(0)
        Assert.Equal({Fine}, Importa("optQuadroH", file, True, True))
        Dim d As DataRow = Vive(Modello.dsD)(0)
        ' The three added columns end up in D as TIPOINVIO, PROTOCOLLO_SOST_ANN and PROTOCOLLO.
        Assert.Equal({"1", "12345678901234567", "000123"}, {d("TIPOINVIO"), d("PROTOCOLLO_SOST_ANN"), d("PROTOCOLLO")})
    End Sub

    <Fact>
    Public Sub LettereAccentate_DaUtf8SenzaBomEDaWindows1252()
        Dim colonne() As String = Tracciato("optQuadroH")
        ' The same content is imported twice: once as UTF-8 without a byte-order mark, and once as
        ' Windows code page 1252.
        For Each codifica In {New Text.UTF8Encoding(False), Text.Encoding.GetEncoding(1252)}
            Dim file As String = Csv("accenti.csv", colonne, True,
                Anagrafica("FRNNCL80A01B639X", "François", "Nicolò", "M", "01/01/1980", "6COMUNENASCITA", "Cantù", "AU001001", "A", "AU001004", "100", "AU001008", "100"))
            ' ReadAllText decodes the file Csv wrote with a byte-order mark. Writing it back with
            ' the chosen encoding changes only the bytes, not the text.
            IO.File.WriteAllText(file, IO.File.ReadAllText(file), codifica)
            ApriModello(0)
            Assert.Equal({Fine}, Importa("optQuadroH", file))
            Dim d As DataRow = Vive(Modello.dsD)(0)
            ' Upper-casing keeps the accents: ç becomes Ç, ò becomes Ò and ù becomes Ù.
            Assert.Equal({"FRANÇOIS", "NICOLÒ", "CANTÙ"}, {d("COGNOME"), d("NOME"), d("COMUNENASCITA")})
        Next
    End Sub

    <Fact>
    Public Sub PrimaRigaTitoli_SoloSeSpuntata()
        Dim colonne() As String = Tracciato("optQuadroH")
        Dim rossi() As String = Anagrafica("RSSMRA80C05F205O", "Rossi", "Mario", "M", "05/03/1980", "AU001001", "A", "AU001004", "100", "AU001008", "100")
        ' Without the header line and the option off, every line is a payee.
        ApriModello(0)
        ' The third argument of Csv and of Importa are both False here, so the file has no header
        ' and the check box is off.
        Assert.Equal({Fine}, Importa("optQuadroH", Csv("senza.csv", colonne, False, rossi), False))
        Assert.Equal({"RSSMRA80C05F205O"}, Vive(Modello.dsD).Select(Function(r) CStr(r("CF"))))
        ' With the header line but the option off, the header is taken as a payee too (and is flagged).
        ApriModello(0)
        Assert.Equal({Fine}, Importa("optQuadroH", Csv("con.csv", colonne, True, rossi), False))
        Dim d() As DataRow = Vive(Modello.dsD)
        Assert.Equal({"1CF", "RSSMRA80C05F205O"}, d.Select(Function(r) CStr(r("CF"))))
        ' The header line imported as a payee has "1CF" as its tax code and is flagged, while the
        ' real payee is not.
        Assert.Equal({True, False}, d.Select(Function(r) CBool(r("DatoAnomalo"))))
    End Sub

    <Fact>
    Public Sub RegoleH_OgniErroreSegnaLaRiga()
        Dim colonne() As String = Tracciato("optQuadroH")
        Dim riga = Function(campi() As String) Anagrafica("RSSMRA80C05F205O", "Rossi", "Mario", "M", "05/03/1980",
            "AU001001", "A", "AU001004", "1.000,00", "AU001005", "200", "AU001007", "100", "AU001006", "1", "AU001008", "700", "AU001009", "140").Concat(campi).ToArray()
        Dim file As String = Csv("regole.csv", colonne, True,
            riga({}),
            riga({"1CF", "RSSMRA80C05F205A"}),
            riga({"AU001008", "800"}),
            riga({"AU001006", ""}),
            riga({"AU001012", "5"}),
            riga({"AU001001", "N", "AU001012", "5", "20COMUNE2023", ""}),
            riga({"AU001009", "600", "AU001010", "200"}),
            riga({"5DATANASCITA", "5/3/1980"}),
            riga({"3NOME", ""}),
            riga({"AU001001", ""}),
            riga({"AU001001", "G"}))
        ApriModello(0)
        Assert.Equal({Fine}, Importa("optQuadroH", file))
        Assert.Equal({False, True, True, True, True, True, True, True, True, True, True}, Vive(Modello.dsD).Select(Function(r) CBool(r("DatoAnomalo"))))
        ' An amount may be written with the thousands point.
        Assert.Equal(1000D, CDec(Vive(Modello.dsH)(0)("AU001004")))
        Assert.Equal("Certificazioni con anomalie: 10", Anomalie())
    End Sub

    <Fact>
    Public Sub RegoleL_OgniErroreSegnaLaRiga()
        Dim colonne() As String = Tracciato("optQuadroL")
        ' The base row fills only block 2 (LB0012xx) with 365 days, which passes. The next two
        ' rows show that 366 and 0 are both flagged.
        Dim riga = Function(campi() As String) Anagrafica("MRNGPP70A01L219F", "Marini", "Giuseppe", "M", "01/01/1970",
            "LB001201", "500", "LB001202", "X", "LB001205", "365", "LB001208", "H501", "LB001210", "ROMA", "LB001219", "500", "LB001220", "105").Concat(campi).ToArray()
        Dim file As String = Csv("regole.csv", colonne, True,
            riga({}),
            riga({"LB001205", "366"}),
            riga({"LB001205", "0"}),
            riga({"LB001203", "X"}),
            riga({"LB001202", ""}),
            riga({"LB001204", "1", "LB001221", "X"}),
            riga({"LB001208", ""}),
            riga({"LB001220", ""}),
            riga({"LB001201", "", "LB001205", "900"}),
            riga({"LB001001", "500", "LB001005", "900"}))
        ApriModello(0)
        Assert.Equal({Fine}, Importa("optQuadroL", file))
        ' A block with no amount (xx01) is not checked; the first block is, like the others.
        Assert.Equal({False, True, True, True, True, True, True, True, False, True}, Vive(Modello.dsD).Select(Function(r) CBool(r("DatoAnomalo"))))
    End Sub

    <Fact>
    Public Sub RegoleG_ComuneMancanteEValoriFuoriIntervallo()
        Dim colonne() As String = Tracciato("optQuadroG")
        ' Every row has DB001001 set to 1000 unless it is overridden.
        Dim riga = Function(campi() As String) Anagrafica("BNCLCU75A41H501X", "Bianchi", "Lucia", "F", "01/01/1975", "DB001001", "1000").Concat(campi).ToArray()
        Dim file As String = Csv("regole.csv", colonne, True,
            riga({"DB601005", "12", "DB602010", "10"}),
            riga({"DB601005", "13", "DB602010", "11"}),
            riga({"20COMUNE2023", ""}),
            riga({"24COMUNE2024", ""}),
            riga({"20COMUNE2023", "", "DB001001", "", "8CATECORIEPARTICOLARI", "Z"}),
            riga({"1CF", "00743110157", "3NOME", "", "5DATANASCITA", ""}))
        ApriModello(0)
        Assert.Equal({Fine}, Importa("optQuadroG", file))
        Dim d() As DataRow = Vive(Modello.dsD)
        ' Only the rows with a blank 2023 or 2024 town are flagged. The fifth row, with a blank
        ' town, a blank DB001001 and category Z, is not, and neither is the eleven-digit code
        ' without a name or birth date.
        Assert.Equal({False, False, True, True, False, False}, d.Select(Function(r) CBool(r("DatoAnomalo"))))
        ' A blank town also clears its province and code.
        Assert.Equal({"", ""}, {d(2)("PR2023"), d(2)("CODICECOMUNE2023")})
        ' Months outside 0-12 and the 010 fields outside 0-10 become 0; a blank code field is filled.
        Assert.Equal({12, 0}, Vive(Modello.dsG2).Take(2).Select(Function(r) CInt(r("DB601005"))))
        Assert.Equal({10, 0}, Vive(Modello.dsG3).Take(2).Select(Function(r) CInt(r("DB602010"))))
        ' The filled field is 16 characters long: four spaces followed by twelve zeros.
        Assert.Equal("    000000000000", Vive(Modello.dsG2)(0)("DC001008"))
    End Sub

    <Fact>
    Public Sub EsempioDaElencoAziende_SenzaImportaScriveITracciati()
        Dim file As String = Path.Combine(Cartella, "L_locazioni.csv")
        ' Set from inside the handler while the company screen is still running, then checked
        ' after the Using ends.
        Dim visibili() As Boolean = Nothing
        Using aziende As New frmInputAzienda, r As New Dialoghi
            ' The form shown gets the L option and its "Genera file di esempio" button, then is closed.
            r.Altre = Sub(f As Form)
                          ' Any form other than frmImportaCSV is taken to be the save dialog for
                          ' the sample, and is answered with the path.
                          If Not TypeOf f Is frmImportaCSV Then
                              Dialoghi.ScegliFile(file)(f)
                              Exit Sub
                          End If
                          ' When the form is reached from the company screen, its Import button
                          ' and header check box are hidden.
                          visibili = {f.Controls.Find("cmdImporta", True)(0).Visible, f.Controls.Find("chkIntestazioneSuPrimaRigaCSV", True)(0).Visible}
                          CType(f.Controls.Find("optQuadroL", True)(0), RadioButton).Checked = True
                          ' BeginInvoke posts the click and the close to the form's message queue.
                          ' They therefore run after this handler returns, once the form is
                          ' processing messages.
                          f.BeginInvoke(Sub()
                                            CType(f.Controls.Find("cmdGeneraFileEsempio", True)(0), Button).PerformClick()
                                            f.Close()
                                        End Sub)
                      End Sub
            Invoca(aziende, "cmdCSV_Click", aziende, EventArgs.Empty)
            Assert.Equal({"Crea file: Creazione file ultimata."}, r.Messaggi)
        End Using
        Assert.Equal({False, False}, visibili)
        ' 130 columns, the L layout, confirms that the chosen option reached the sample.
        Assert.Equal(130, IO.File.ReadAllText(file).Split(";"c).Length)
    End Sub
End Class
