Imports System.IO
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' The company jobs through the forms' own code, each on a new archive: the company list, new and open
''' company, save and checks of the declarant, activity-code lookup, models, delete, the CSV and Abaco
''' imports and the help links. The message boxes and dialogs the code opens are answered by Dialoghi.
''' </summary>
Public Class AziendeTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so every test gets its own archive
    ''' file: the constructor opens it and Dispose deletes it.
    ''' </summary>
    Private ReadOnly Archivio As String = TestDb.CreateDatabase()

    Public Sub New()
        TestDb.ApriBase(Archivio)
        ' basModulo keeps module-level values that outlive a test, so each test starts with this
        ' archive's folder, no company open and no Abaco company, whatever the test before it
        ' left.
        basModulo.CartellaDtb = Archivio
        basModulo.CodAnaAzienda = ""
        basModulo.AziendaAbaco = False
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The open forms are copied to a list first because disposing a form takes it out of
        ' Application.OpenForms, and that would change the collection while it is being
        ' enumerated.
        For Each Finestra As Form In Application.OpenForms.Cast(Of Form).ToList()
            Finestra.Dispose()
        Next
        ' The archive's connection is closed before its file is deleted.
        basModulo.Base.Close()
        File.Delete(Archivio)
    End Sub

    ''' <summary>Runs a button's handler of the form.</summary>
    Private Shared Sub Premi(Oggetto As Object, Gestore As String)
        ' The handler gets Nothing as its sender and EventArgs.Empty, so any handler that reads
        ' sender or e sees no control.
        Invoca(Oggetto, Gestore, Nothing, EventArgs.Empty)
    End Sub

    Private Shared Function Aperta(Of T As Form)() As T
        ' Single throws unless exactly one form of type T is open. Each call therefore also checks
        ' that the action opened one such form, no more and no fewer.
        Return Application.OpenForms.OfType(Of T).Single()
    End Function

    Private Shared Sub SalvaAzienda(CF As String, Persona As Boolean, Cognome As String, Nome As String, RS As String)
        ' CodAnaAzienda is cleared so that each call stores a new company instead of updating the
        ' open one. The codes come out in saving order: two calls give CU00001 and then CU00002.
        basModulo.CodAnaAzienda = ""
        basModulo.SalvaAB_AZIENDE(CF, Persona, Cognome, Nome, RS, "ROMA", "RM", "00100", "VIA ROMA 1", "", "", "", "001", "", "", "", "", "", "", False, "", False, "")
    End Sub

    Private Shared Function Valore(Sql As String) As String
        ' This takes the first value that Valori returns for the query, and the tests use it only
        ' for single-value queries such as COUNT(*), MAX(ID) or one column of one row.
        Return Valori(Sql)(0)
    End Function

    ''' <summary>A dialog answer for frmRicerca: the row whose first cell is Codice, then OK.</summary>
    Private Shared Function ScegliRiga(Codice As String) As Action(Of Form)
        ' The returned action gets the dialog form. First throws if no row of grdElenco starts
        ' with Codice; otherwise that row's first cell becomes current before OK_Button is
        ' pressed.
        Return Sub(f)
                   Dim Griglia As DataGridView = Membro(f, "grdElenco")
                   Griglia.CurrentCell = Griglia.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = Codice).Cells(0)
                   CType(Membro(f, "OK_Button"), Button).PerformClick()
               End Sub
    End Function

    ' The list holds AB_AZIENDE by CF; the buttons that need a company follow whether there is one.
    <Fact>
    Public Sub ElencoAziende_RigheEPulsanti()
        Dim Lista As New frmInputAzienda
        Invoca(Lista, "CaricaListaAziende")
        Dim Righe As DataTable = Membro(Lista, "DataSetAziende").Tables("Aziende")
        ' On the new archive the list is empty and the three buttons that need a company are
        ' disabled.
        Assert.Equal(0, Righe.Rows.Count)
        Assert.False(CBool(Membro(Lista, "cmdGestioneModello").Enabled))
        Assert.False(CBool(Membro(Lista, "cmdEliminaAzienda").Enabled))
        Assert.False(CBool(Membro(Lista, "cmdTelematico").Enabled))

        SalvaAzienda("RSSMRA80A01H501U", True, "ROSSI", "MARIO", "")
        SalvaAzienda("00743110157", False, "", "", "ALFA SRL")
        Invoca(Lista, "CaricaListaAziende")
        ' Each row joins its cells as CF|name|code|flag. The two rows come ordered by CF, and
        ' "00743110157" sorts before "RSSMRA…", even though the person was saved first and so got
        ' CU00001. A person's name is Cognome and Nome joined by a space, and a company's name is
        ' its RS.
        Assert.Equal({"00743110157|ALFA SRL|CU00002|False", "RSSMRA80A01H501U|ROSSI MARIO|CU00001|False"},
                     Righe.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)).ToArray())
        Assert.True(CBool(Membro(Lista, "cmdGestioneModello").Enabled))
        Assert.True(CBool(Membro(Lista, "cmdEliminaAzienda").Enabled))
        Assert.True(CBool(Membro(Lista, "cmdTelematico").Enabled))
        Lista.Dispose()
    End Sub

    ' With the single-company licence and one company stored the click does nothing; on an empty
    ' archive it opens an empty frmGestioneModello and closes the list.
    <Fact>
    Public Sub CreaNuova_BloccataDallaLicenzaConUnaAzienda()
        SalvaAzienda("RSSMRA80A01H501U", True, "ROSSI", "MARIO", "")
        Dim Lista As New frmInputAzienda
        Premi(Lista, "cmdCreaNuova_Click")
        ' One company is stored, so the refused click leaves CodAnaAzienda naming it, keeps the
        ' list open and opens no schedule.
        Assert.Equal("CU00001", basModulo.CodAnaAzienda)
        Assert.False(Lista.IsDisposed)
        Assert.Empty(Application.OpenForms.OfType(Of frmGestioneModello))

        ' The row is deleted straight from the table, so the same open list now sees an empty
        ' archive. The click then clears CodAnaAzienda, disposes the list and opens a blank
        ' frmGestioneModello.
        basModulo.Base.Execute("DELETE FROM AB_AZIENDE")
        Premi(Lista, "cmdCreaNuova_Click")
        Assert.Equal("", basModulo.CodAnaAzienda)
        Assert.True(Lista.IsDisposed)
        Assert.Equal("", CStr(Membro(Aperta(Of frmGestioneModello), "txtCF").Text))
    End Sub

    ' A double-click on a row, or "Gestione comunicazione", opens frmGestioneModello filled from AB_AZIENDE.
    <Theory>
    <InlineData("GridControlAziende_DoubleClick")>
    <InlineData("cmdGestioneModello_Click")>
    Public Sub ApriAzienda_SchedaCompilata(Gestore As String)
        SalvaAzienda("00743110157", False, "", "", "ALFA SRL")
        ' CodAnaAzienda is cleared after the save so that the CU00001 asserted below can only come
        ' from the handler taking the company from the list.
        basModulo.CodAnaAzienda = ""
        Dim Lista As New frmInputAzienda
        Lista.Show()
        Premi(Lista, Gestore)
        Assert.Equal("CU00001", basModulo.CodAnaAzienda)
        Assert.True(Lista.IsDisposed)
        Dim Scheda As frmGestioneModello = Aperta(Of frmGestioneModello)()
        Assert.Equal("00743110157", CStr(Membro(Scheda, "txtCF").Text))
        Assert.Equal("ALFA SRL", CStr(Membro(Scheda, "txtRS").Text))
        ' SalvaAzienda stored Persona False, so the schedule checks the company option. The fixed
        ' fields SalvaAzienda writes, such as ROMA, come back in their boxes.
        Assert.True(CBool(Membro(Scheda, "optPersona2").Checked))
        Assert.Equal("ROMA", CStr(Membro(Scheda, "txtCOMUNE").Text))
    End Sub

    ' "Elenco Aziende" on a new company asks, checks and inserts it, then shows the list with it; on an
    ' open company it updates the row without asking, blanking the representative without a tax code.
    <Fact>
    Public Sub SalvaDichiarante_NuovoEPoiAggiornato()
        Dim Scheda As New frmGestioneModello
        Scheda.Show()
        Membro(Scheda, "txtCF").Text = "RSSMRA80A01H501U"
        Membro(Scheda, "txtCOGNOME").Text = "ROSSI"
        Membro(Scheda, "txtNOME").Text = "MARIO"
        Membro(Scheda, "txtCOMUNE").Text = "ROMA"
        ' With no Risposta set, the save question gets an answer that lets the save go on. The
        ' single recorded message shows that these data raised no check message.
        Using R As New Dialoghi
            Premi(Scheda, "cmdCambioAzienda_Click")
            Assert.Equal({"CU2024: Salvare i dati anagrafici inseriti?"}, R.Messaggi)
        End Using
        Assert.True(Scheda.IsDisposed)
        Assert.Equal("CU00001", basModulo.CodAnaAzienda)
        Dim Righe As DataTable = Membro(Aperta(Of frmInputAzienda), "DataSetAziende").Tables("Aziende")
        Assert.Equal("ROSSI MARIO", Righe.Rows.Cast(Of DataRow).Single()("Denominazione"))

        ' The new schedule loads CU00001 because CodAnaAzienda stays set after the first save, as
        ' its Nome box shows.
        Scheda = New frmGestioneModello
        Scheda.Show()
        Assert.Equal("MARIO", CStr(Membro(Scheda, "txtNOME").Text))
        Membro(Scheda, "txtCOMUNE").Text = "MILANO"
        Membro(Scheda, "txtRCOGNOME").Text = "VERDI"
        ' No Dialoghi is active here: an update asks nothing. The count staying at 1 shows the row
        ' was updated, not added, and RCOGNOME is stored empty because no representative's tax
        ' code was given.
        Premi(Scheda, "cmdCambioAzienda_Click")
        Assert.Equal(1, CInt(Valore("SELECT COUNT(*) FROM AB_AZIENDE")))
        Assert.Equal("MILANO", Valore("SELECT COMUNE FROM AB_AZIENDE WHERE CodiceAz='CU00001'"))
        Assert.Equal("", Valore("SELECT RCOGNOME FROM AB_AZIENDE WHERE CodiceAz='CU00001'"))
    End Sub

    ' The company checks: each wrong field gives its message and stops the save; a forced code goes on to the next check.
    <Theory>
    <InlineData("", True, "ROSSI", "MARIO", "", "", "", "No", "Campo codice fiscale obbligatorio.")>
    <InlineData("RSSMRA80A01H501X", True, "ROSSI", "MARIO", "", "", "", "No", "Campo 'codice fiscale' formalmente errato. Forzatura?")>
    <InlineData("12345678904", False, "", "", "ALFA SRL", "", "", "No", "Campo 'codice fiscale' formalmente errato. Forzatura?")>
    <InlineData("12345678904", True, "", "MARIO", "", "", "", "Yes", "Campo 'codice fiscale' formalmente errato. Forzatura?|Campo cognome obbligatorio.")>
    <InlineData("RSSMRA80A01H501U", True, "ROSSI", "", "", "", "", "No", "Campo nome obbligatorio.")>
    <InlineData("12345678903", False, "", "", "", "", "", "No", "Campo Denominazione/Ragione Sociale obbligatorio.")>
    <InlineData("12345678903", False, "", "", "ALFA SRL", "1234567890", "", "No", "Campo 'codice fiscale del delegato' formalmente errato. Forzatura?")>
    <InlineData("12345678903", False, "", "", "ALFA SRL", "", "RSSMRA80A01H501X", "No", "Campo 'codice fiscale del subentrante' formalmente errato. Forzatura?")>
    Public Sub ControllaDati_Messaggi(CF As String, Persona As Boolean, Cognome As String, Nome As String, RS As String, IntCF As String, Subentrante As String, Risposta As String, Attesi As String)
        ' ControllaDati is run on a schedule that is never shown, with its controls set directly.
        Dim Scheda As New frmGestioneModello
        Membro(Scheda, "txtCF").Text = CF
        Membro(Scheda, "optPersona1").Checked = Persona
        Membro(Scheda, "optPersona2").Checked = Not Persona
        Membro(Scheda, "txtCOGNOME").Text = Cognome
        Membro(Scheda, "txtNOME").Text = Nome
        Membro(Scheda, "txtRS").Text = RS
        Membro(Scheda, "txtINTCF").Text = IntCF
        Membro(Scheda, "txtCFSOSTSUBENTR").Text = Subentrante
        Using R As New Dialoghi
            ' The first question gets Risposta, a later one No; a message box without them its OK.
            R.Risposta = Function(Testo) If(R.Messaggi.Count = 1, Risposta, "No")
            ' Every row expects False. Rows 3 and 6 differ only in the CF's last digit:
            ' 12345678904 raises the forcing question, while 12345678903 passes and stops at the
            ' missing RS, so the check digit matters. In row 4 the forcing is accepted with Yes,
            ' and the next check, the missing surname, still stops the save.
            Assert.False(CBool(Invoca(Scheda, "ControllaDati")))
            Assert.Equal(Attesi.Split("|"c).Select(Function(m) "Controllo: " & m), R.Messaggi)
        End Using
        Scheda.Dispose()
    End Sub

    ' The company checks: right data passes with no message and keeps only the chosen kind of name.
    <Fact>
    Public Sub ControllaDati_DatiGiusti()
        Dim Scheda As New frmGestioneModello
        Membro(Scheda, "txtCF").Text = "00743110157"
        Membro(Scheda, "optPersona1").Checked = False
        Membro(Scheda, "optPersona2").Checked = True
        Membro(Scheda, "txtCOGNOME").Text = "ROSSI"
        Membro(Scheda, "txtRS").Text = "ALFA SRL"
        Membro(Scheda, "txtINTCF").Text = "RSSMRA80A01H501U"
        Membro(Scheda, "txtCFSOSTSUBENTR").Text = "12345678903"
        ' The data pass even with both optional codes filled: a 16-character personal code as the
        ' delegate's and an 11-digit one as the successor's.
        Assert.True(CBool(Invoca(Scheda, "ControllaDati")))
        ' The company option is checked, so the surname typed by mistake is cleared while the RS
        ' stays.
        Assert.Equal("", CStr(Membro(Scheda, "txtCOGNOME").Text))
        Assert.Equal("ALFA SRL", CStr(Membro(Scheda, "txtRS").Text))
        Scheda.Dispose()
    End Sub

    ' The button in the activity-code field looks the code up in _CODICEATTIVITA and writes it without dots.
    <Fact>
    Public Sub CodiceAttivita_DallaRicerca()
        Dim Scheda As New frmGestioneModello
        ' ScegliRiga answers the frmRicerca lookup that the field's button opens with the row
        ' "69.10.10". The handler is called with both arguments Nothing.
        Using New Dialoghi(ScegliRiga("69.10.10"))
            Invoca(Scheda, "txtCODICEATTIVITA_ButtonClick", Nothing, Nothing)
        End Using
        ' The chosen code is written as "691010", with its dots removed.
        Assert.Equal("691010", CStr(Membro(Scheda, "txtCODICEATTIVITA").Text))
        Scheda.Dispose()
    End Sub

    ' "Modello" saves the declarant and opens frmModello: on a new ordinary model when there is none,
    ' on the model picked through frmSceltaModello and frmRicerca when there is one.
    <Fact>
    Public Sub Modello_NuovoEdEsistente()
        SalvaAzienda("00743110157", False, "", "", "ALFA SRL")
        Dim Scheda As New frmGestioneModello
        Scheda.Show()
        Membro(Scheda, "txtTEL_FAX").Text = "061234567"
        Premi(Scheda, "cmdModello_Click")
        Assert.True(Scheda.IsDisposed)
        ' The changed phone number is found in AB_AZIENDE, so "Modello" saved the declarant before
        ' opening frmModello.
        Assert.Equal("061234567", Valore("SELECT TEL_FAX FROM AB_AZIENDE"))
        Dim Modello As frmModello = Aperta(Of frmModello)()
        ' With no AB_FRONTESPIZIO row for the company, the new model is marked as TIPOINVIO 0.
        Assert.Equal("X", CStr(Membro(Modello, "lblTIPOINVIO_0").Text))
        Modello.Dispose()

        ' A frontispiece row with only CodiceAz and TIPOINVIO gives the company one model. Its ID
        ' is then read back as MAX(ID).
        basModulo.Base.Execute("INSERT INTO AB_FRONTESPIZIO (CodiceAz, TIPOINVIO) VALUES ('CU00001', '0')")
        Dim ID As String = CStr(Valore("SELECT MAX(ID) FROM AB_FRONTESPIZIO"))
        Scheda = New frmGestioneModello
        Scheda.Show()
        ' frmRicerca gets the row with that ID, and any other dialog (frmSceltaModello) just gets
        ' its OK_Button pressed.
        Using New Dialoghi(Sub(f) If TypeOf f Is frmRicerca Then ScegliRiga(ID)(f) Else CType(Membro(f, "OK_Button"), Button).PerformClick())
            Premi(Scheda, "cmdModello_Click")
        End Using
        Assert.Equal(ID, CStr(Membro(Aperta(Of frmModello), "lblID").Text))
    End Sub

    ' Deleting a company: after its prompt (No keeps everything) the company's rows go from every table of its models;
    ' another company's rows stay.
    <Fact>
    Public Sub EliminaAzienda_RigheDiOgniTabella()
        SalvaAzienda("00743110157", False, "", "", "ALFA SRL")
        ' Rows for CU00002 go into every table although no such company is stored. Only ID and
        ' CodiceAz are given, so the other columns take their defaults.
        Dim Tabelle() As String = {"AB_FRONTESPIZIO", "CT", "D", "G1", "G2", "G3", "G4", "H", "L"}
        For Each Tabella As String In Tabelle
            basModulo.Base.Execute("INSERT INTO " & Tabella & " (ID, CodiceAz) VALUES (1, 'CU00001')")
            basModulo.Base.Execute("INSERT INTO " & Tabella & " (ID, CodiceAz) VALUES (2, 'CU00002')")
        Next
        Dim Lista As New frmInputAzienda
        Lista.Show()
        Using R As New Dialoghi With {.Risposta = Function(Testo) "No"}
            Premi(Lista, "cmdEliminaAzienda_Click")
            ' The prompt names the company by its RS. After the No answer, D still holds both
            ' rows.
            Assert.Equal({"Eliminazione archivio azienda: Attenzione! Eliminando l'azienda ALFA SRL verranno eliminati anche tutti i suoi modelli. Confermi?"}, R.Messaggi)
        End Using
        Assert.Equal(2, CInt(Valore("SELECT COUNT(*) FROM D")))
        ' Without Risposta the confirmation goes through this time.
        Using New Dialoghi
            Premi(Lista, "cmdEliminaAzienda_Click")
        End Using
        For Each Tabella As String In Tabelle
            ' group_concat gives exactly "CU00002" only when one row is left and it belongs to the
            ' other company. Two such rows would read "CU00002,CU00002".
            Assert.Equal("CU00002", Valore("SELECT group_concat(CodiceAz) FROM " & Tabella))
        Next
        Assert.Equal(0, CInt(Valore("SELECT COUNT(*) FROM AB_AZIENDE")))
        ' With no company left, the delete button is disabled again.
        Assert.False(CBool(Membro(Lista, "cmdEliminaAzienda").Enabled))
    End Sub

    ' The list refuses the CSV import without the multi-company licence; the form itself rejects a file
    ' without 17 columns and stores each row of one that has them (the program's own sample header first).
    <Fact>
    Public Sub ImportaAziendeDaCSV_17Colonne()
        Using R As New Dialoghi
            Premi(New frmInputAzienda, "cmdImportaAziende_Click")
            ' The licence library refuses the multi-company check, so the list stops here with
            ' only this message.
            Assert.Equal({"Controllo Licenza: Attenzione! Funzione abilitata solo per le versioni multiaziendali,"}, R.Messaggi)
        End Using

        ' Guid's "N" format has no hyphens, which gives each run a new folder name.
        Dim Cartella As String = Path.Combine(Path.GetTempPath(), "CU2024_CSV_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Cartella)
        Dim Errato As String = Path.Combine(Cartella, "Errato.csv"), Giusto As String = Path.Combine(Cartella, "Sostituti.csv")
        ' This file has three columns, its header's three names, so the import must reject it.
        File.WriteAllText(Errato, "CodiceFiscale;Cognome;Nome" & vbCrLf & "RSSMRA80A01H501U;Rossi;Mario" & vbCrLf)
        Dim Importa As New frmImportaAziendeDaCSV
        ' The file dialog is answered with Giusto, so the sample file, with its header, is written
        ' there before the two data rows are appended.
        Using New Dialoghi(Dialoghi.ScegliFile(Giusto))
            Premi(Importa, "cmdGeneraFileEsempio_Click")
        End Using
        ' Both rows have 17 fields, which is 16 semicolons; the address's comma sits inside field
        ' 8. The first row has a surname and first name but no RS, and the second has an RS, a
        ' representative in fields 12 to 15 and a delegate in field 17.
        File.AppendAllText(Giusto, "VRDLGU85C55D704A;Verdi;Luigia;;Forlì;FC;47121;Via Emilia, 5;0543-123456;luigia.verdi@studio-verdi.it;69.20.11;;;;;;" & vbCrLf &
                                   "00743110157;Bianchi;;BETA S.p.A.;Milano;MI;20100;Corso Como 1;02123456;;62.01.00;RSSMRA80A01H501U;01;Rossi;Mario;;RSSMRA80A01H501U" & vbCrLf)
        Using R As New Dialoghi(Dialoghi.ScegliFile(Errato))
            Invoca(Importa, "ImportaSostituti")
            Assert.Equal({"Controllo: Nel file sono presenti 3 colonne invece che le 17 richieste. File non conforme."}, R.Messaggi)
        End Using
        ' After the rejection nothing has been stored.
        Assert.Equal(0, CInt(Valore("SELECT COUNT(*) FROM AB_AZIENDE")))
        Using R As New Dialoghi(Dialoghi.ScegliFile(Giusto))
            Invoca(Importa, "ImportaSostituti")
            Assert.Equal({Importa.Text & ": Import terminato."}, R.Messaggi)
        End Using
        Directory.Delete(Cartella, True)

        Dim Lista As New frmInputAzienda
        Invoca(Lista, "CaricaListaAziende")
        Dim Righe As DataTable = Membro(Lista, "DataSetAziende").Tables("Aziende")
        ' The file's rows get codes in file order (Verdi CU00001, BETA CU00002), and the list
        ' shows them ordered by CF. "BETA S.p.A." is stored as "BETA SpA", with its dots removed.
        Assert.Equal({"00743110157|BETA SpA|CU00002|False", "VRDLGU85C55D704A|Verdi Luigia|CU00001|False"},
                     Righe.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)).ToArray())
        ' Punctuation is stripped from the stored values: "Via Emilia, 5" loses its comma,
        ' "0543-123456" its hyphen and "69.20.11" its dots. CODICESEDE gets "001" although the
        ' file gives none, and the row with no RS is stored as a person.
        Assert.Equal("Forlì|47121|Via Emilia 5|0543123456|luigia.verdi@studio-verdi.it|692011|001|True", String.Join("|", {"COMUNE", "CAP", "INDIRIZZO", "TEL_FAX", "EMAIL", "CODICEATTIVITA", "CODICESEDE", "Persona"}.Select(
                     Function(c) Valore("SELECT " & c & " FROM AB_AZIENDE WHERE CodiceAz='CU00001'"))))
        ' Fields 12 to 15 become the representative's RCF, RCODICECARICA, RCOGNOME and RNOME,
        ' field 17 becomes INTCF, and the row with an RS is stored as a company.
        Assert.Equal("RSSMRA80A01H501U|01|Rossi|Mario|RSSMRA80A01H501U|False", String.Join("|", {"RCF", "RCODICECARICA", "RCOGNOME", "RNOME", "INTCF", "Persona"}.Select(
                     Function(c) Valore("SELECT " & c & " FROM AB_AZIENDE WHERE CodiceAz='CU00002'"))))
        Lista.Dispose()
    End Sub

    ' With the Abaco folder set, an empty list offers the import; the form lists the Abaco companies
    ' (not BASE), imports none when the licence would be needed for more than one, else the ticked one.
    <Fact>
    Public Sub ImportaAziendeDaAbaco()
        Dim Cartella As String = Nothing
        ' ArchivioAbaco fills in Cartella, the folder of the Abaco archive, and returns an open
        ' connection to it. Both are used below: the folder is stored in the settings and deleted
        ' at the end.
        Dim Abaco As ADODB.Connection = TestDb.ArchivioAbaco(Cartella)
        Abaco.Execute("INSERT INTO Aziende VALUES ('BASE'), ('C001'), ('C002')")
        Abaco.Execute("INSERT INTO Anagrafiche (CodiceAna, CodiceFiscale, RagioneSociale, Persona, Comune, Indirizzo, NumeroCivico) VALUES " &
                      "('BASE', '00000000000', 'Base', 0, NULL, NULL, NULL), ('C001', '01234567897', 'Rossi srl', 0, 'Milano', 'Via Dante', '3'), ('C002', 'BNCGNN90T10Z404H', 'Bianchi Giovanni', 1, 'Roma', NULL, NULL)")
        Abaco.Close()
        ' The earlier value of the setting is kept so that the Finally block can put it back.
        Dim Prima As String = GetSetting("AbacoUI", "Costanti", "CartellaProgramma", "")
        SaveSetting("AbacoUI", "Costanti", "CartellaProgramma", Cartella)
        Try
            Using R As New Dialoghi With {.Risposta = Function(Testo) "No"}
                Dim Lista As New frmInputAzienda
                Lista.Show()
                ' Showing the list on an empty archive with the Abaco folder set asks the
                ' question. Answering No still leaves the import button visible.
                Assert.Equal({"Abaco Enterprise: Vuoi importare le aziende di Abaco Enterprise?"}, R.Messaggi)
                Assert.True(CBool(Membro(Lista, "cmdImportaAbaco").Visible))
            End Using

            Dim Elencate As String() = Nothing
            ' The answer runs when the form is shown modally. It records the codes the form lists,
            ' then presses its import button with the rows as they are.
            Using New Dialoghi(Sub(f)
                                   Dim Righe As DataTable = Membro(f, "DataSetAzAbaco").Tables("AzAbaco")
                                   Elencate = Righe.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("CodiceAna"))).ToArray()
                                   Premi(f, "cmdCreaNuova_Click")
                               End Sub)
                Call New frmImportAziendaAbaco().ShowDialog()
            End Using
            ' BASE is left out of the list, and C001 and C002 keep their order.
            Assert.Equal({"C001", "C002"}, Elencate)
            ' Two companies were ticked and the single-company licence is in force, so nothing was
            ' imported.
            Assert.Equal(0, CInt(Valore("SELECT COUNT(*) FROM AB_AZIENDE")))

            Using New Dialoghi(Sub(f)
                                   ' Unticking the second row, C002, leaves only C001 ticked, so a
                                   ' single company is imported.
                                   Membro(f, "DataSetAzAbaco").Tables("AzAbaco").Rows(1)("chk") = False
                                   Premi(f, "cmdCreaNuova_Click")
                               End Sub)
                Call New frmImportAziendaAbaco().ShowDialog()
            End Using
            ' The company keeps its Abaco code C001 instead of a CU0000x code. Its name is stored
            ' in upper case ("Rossi srl" becomes "ROSSI SRL"), its street and number are joined
            ' with a space, CODICESEDE is "001" and the ABACO flag is True.
            Assert.Equal("C001|01234567897|ROSSI SRL|Milano|Via Dante 3|001|True", String.Join("|", {"CodiceAz", "CF", "RS", "COMUNE", "INDIRIZZO", "CODICESEDE", "ABACO"}.Select(
                         Function(c) Valore("SELECT " & c & " FROM AB_AZIENDE"))))
        Finally
            SaveSetting("AbacoUI", "Costanti", "CartellaProgramma", Prima)
            ' When there was no setting before, the blank just written is deleted, so no empty
            ' value is left behind.
            If Prima = "" Then DeleteSetting("AbacoUI", "Costanti", "CartellaProgramma")
            Directory.Delete(Cartella, True)
        End Try
    End Sub

    ' The instructions PDF beside the archive and the three web pages go to the desktop's opener, xdg-open.
    <Fact>
    Public Sub Aiuto_ApertiConXdgOpen()
        Dim Cartella As String = Path.Combine(Path.GetTempPath(), "CU2024_Apri_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Cartella)
        Dim Registro As String = Path.Combine(Cartella, "aperti.txt")
        ' The fake opener appends its first argument to aperti.txt, one line per call.
        File.WriteAllText(Path.Combine(Cartella, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" >> """ & Registro & """" & vbLf)
        ' The script is made executable, and chmod is waited for, before any handler can run it.
        Process.Start("chmod", "+x """ & Path.Combine(Cartella, "xdg-open") & """").WaitForExit()
        Dim PrimaPath As String = Environment.GetEnvironmentVariable("PATH")
        ' The folder is put first on PATH (with ":" as the Unix separator), so this script is
        ' found before any real xdg-open.
        Environment.SetEnvironmentVariable("PATH", Cartella & ":" & PrimaPath)
        Try
            Dim Lista As New frmInputAzienda
            For Each Gestore As String In {"cmdIstruzioni_Ministeriali_Click", "cmdHelp_Click", "cmdNoteOnLine_Click", "cmdFaq_Click"}
                ' The line count is taken before each click, so the wait below ends only when this
                ' click's line has arrived.
                Dim Righe As Integer = If(File.Exists(Registro), File.ReadAllLines(Registro).Length, 0)
                Premi(Lista, Gestore)
                Dim Limite As Date = Now.AddSeconds(10)
                ' The opener runs in its own process, so its line may be written after the handler
                ' returns. The loop polls every 50 ms and gives up after 10 seconds.
                Do While (Not File.Exists(Registro) OrElse File.ReadAllLines(Registro).Length = Righe) AndAlso Now < Limite
                    Threading.Thread.Sleep(50)
                Loop
            Next
            ' The lines follow the handlers' order. The first is the instructions PDF under
            ' Modelli/Pagine in the archive's folder, and the other three are the web pages.
            Assert.Equal({Path.Combine(Path.GetDirectoryName(Archivio), "Modelli", "Pagine", "Istruzioni_CU_2024.pdf"),
                          "https://www.zallafen.it/prodotti/cu/manuale.aspx", "https://www.zallafen.it/prodotti/cu/novitaversione.aspx",
                          "https://www.zallafen.it/prodotti/cu/faq.aspx"}, File.ReadAllLines(Registro))
            Lista.Dispose()
        Finally
            ' PATH is restored and the folder removed even when an assertion fails.
            Environment.SetEnvironmentVariable("PATH", PrimaPath)
            Directory.Delete(Cartella, True)
        End Try
    End Sub
End Class
