' The model editor (frmModello, its default instance as the program uses it) and the payee editor frmCU: load,
' save, payees, deletes, the grid's row colours, the two timers, list print, recall of earlier certificates, the
' Abaco and last-year imports, the print path and leaving the model. Dialogs are answered by Dialoghi.
Imports System.Drawing
Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' xUnit creates a new instance for each test, so the constructor and Dispose run around every
''' test. The ArchivioDiProva fixture is shared by the whole class.
''' </summary>
Public Class ModelloTests
    Implements IClassFixture(Of ArchivioDiProva), IDisposable

    ''' <summary>
    ''' The declarant's tax code. Saving requires the CT requester code (txtCTCF) to be this same
    ''' code, as Salva_DataFirmaOCTErrati shows.
    ''' </summary>
    Private Const CFAzienda As String = "RSSMRA80A01H501U"
    ''' <summary>
    ''' Field initializers run before the constructor body, so this holds the culture from before
    ''' the switch to it-IT.
    ''' </summary>
    Private ReadOnly CulturaPrima As CultureInfo = Thread.CurrentThread.CurrentCulture

    Public Sub New()
        ' The program runs on Italian settings.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("it-IT")
        ' The declarant, saved (or found again) as the company screen saves it.
        basModulo.CodAnaAzienda = ""
        basModulo.SalvaAB_AZIENDE(CFAzienda, True, "ROSSI", "MARIO", "", "ROMA", "RM", "00100", "VIA ROMA 1", "", "", "", "001", "", "", "", "", "", "", False, "", False, "")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Runs after every test, even a failed one, then puts the earlier culture back.
        Chiudi()
        Thread.CurrentThread.CurrentCulture = CulturaPrima
    End Sub

    ' ---- helpers ----

    ' Adds a payee to the open model as frmCU's OK does: Dato and the section fields, then AggiungiRiga.
    Private Shared Sub Percipiente(CF As String, Cognome As String, Optional H As Decimal = 0, Optional G As Decimal = 0, Optional Anomalo As Boolean = False)
        ' Dato and the section fields are shared module state, so each call first clears them and
        ' then fills only the fields the tests read back.
        basModulo.SvuotaDati(True, True, True, True)
        basModulo.Dato(1) = CF : basModulo.Dato(2) = Cognome : basModulo.Dato(3) = "NOME" : basModulo.Dato(4) = "M"
        basModulo.Dato(28) = "0" : basModulo.Dato(29) = "0" : basModulo.Dato(30) = "000000"
        ' Dato(24) becomes the row's DatoAnomalo.
        basModulo.Dato(24) = Anomalo
        basModulo.Dato(23) = H <> 0 : basModulo.Dato(27) = If(H <> 0, 1, 0)
        basModulo.Dato(22) = G <> 0 : basModulo.Dato(26) = If(G <> 0, 1, 0)
        ' AU001004 and AU001008 both get the amount, so the taxable sum equals the amount paid.
        basModulo.AU001001 = "A" : basModulo.AU001006 = "0" : basModulo.AU001004 = H : basModulo.AU001008 = H
        basModulo.DB001001 = G
        ' The H and G module counts are passed from Dato(27) and Dato(26).
        Modello.AggiungiRiga(False, basModulo.Dato(27), basModulo.Dato(26), 0, False, 0)
    End Sub

    ' ---- jobs ----

    ' The payee numbering: one more than the highest PROGRESSIVO among the live rows of D.
    <Fact>
    Public Sub ProgressivoLibero_UnoOltreIlPiuAltoDelleRigheVive()
        Dim m As New frmModello
        ' A bare table with only PROGRESSIVO is enough for ProgressivoLibero.
        Dim t As DataTable = m.dsD.Tables.Add("D")
        t.Columns.Add("PROGRESSIVO", GetType(Long))
        ' With no rows the result is 1.
        Assert.Equal(1L, m.ProgressivoLibero())
        For Each p In {3L, 7L}
            t.Rows.Add(p)
        Next
        t.Rows.Add(DBNull.Value)
        t.AcceptChanges()
        ' Rows 3, 7 and a null give 7 + 1 = 8, so the null is skipped.
        Assert.Equal(8L, m.ProgressivoLibero())
        t.Rows(1).Delete()
        ' After the 7 is deleted, the live rows hold only 3, so the result is 4: deleted rows do
        ' not count.
        Assert.Equal(4L, m.ProgressivoLibero())
        m.Dispose()
    End Sub

    ' Load, save and delete of a payee: the save deletes the model's rows by ID and writes the live ones
    ' again, so saving twice does not double them and another model's rows are left alone.
    <Fact>
    Public Sub Salva_RiscriveLeRigheDelModelloPerID_ERichiamaLeRilegge()
        ApriModello(0)
        Percipiente("BNCLCU75M10F205P", "ALTRO", H:=100)
        ' A second model saved first, used later to show that saving and deleting in another model
        ' leave it alone.
        Dim Altro As Long = SalvaModello()

        Dim m As frmModello = ApriModello(0)
        Percipiente("VRDLGU85C55D704A", "VERDI", H:=1000)
        Percipiente("BNCGNN90T10Z404H", "BIANCHI", G:=30000, Anomalo:=True)
        Membro(m, "chkFIRMA").Checked = True
        Membro(m, "txtDATAFIRMA").Text = "28/02/2024"
        Membro(m, "txtCTCF").Text = CFAzienda
        Membro(m, "txtCELLULARE").Text = "3331234567"
        Membro(m, "chkFIRMASOSTITUTO").Checked = True
        Dim ID As Long = SalvaModello()
        ' Each new model gets its own ID.
        Assert.NotEqual(Altro, ID)

        m = ApriModello(ID)
        Assert.Equal({"VERDI", "BIANCHI"}, Vive(m.dsD).Select(Function(r) CStr(r("COGNOME"))))
        Assert.Equal(1000D, CDec(Vive(m.dsH).Single()("AU001004")))
        Assert.Equal(30000D, CDec(Vive(m.dsG1).Single()("DB001001")))
        ' The one G payee has exactly one G4 row.
        Assert.Single(Vive(m.dsG4))
        ' Shows "1" with one H payee in the model.
        Assert.Equal("1", Membro(m, "lblNH").Text)
        Assert.Equal("X", Membro(m, "lblCT").Text)
        Assert.Equal("3331234567", Membro(m, "txtCELLULARE").Text)
        Assert.True(Membro(m, "chkFIRMA").Checked)
        Assert.True(Membro(m, "chkFIRMASOSTITUTO").Checked)
        Assert.Equal("Certificazioni con anomalie: 1", Membro(m, "stbPanelLeftAnamalieDettagli").Caption)
        ' The grid shows both payees after the reload.
        Assert.Equal(2, Membro(m, "GridControlPercipienti").Rows.Count)

        ' VERDI goes with its H module; two saves leave one row each.
        Invoca(m, "EliminaRiga", m.dsD.Tables("D").DefaultView(0))
        SalvaModello()
        ' Saving a second time must not duplicate the rows, because each save first deletes the
        ' model's rows by ID.
        SalvaModello()
        Assert.Equal({"BIANCHI"}, Valori("SELECT COGNOME FROM D WHERE ID=" & ID))
        Assert.Empty(Valori("SELECT ID FROM H WHERE ID=" & ID))
        ' BIANCHI's G3 row is still there, once.
        Assert.Single(Valori("SELECT ID FROM G3 WHERE ID=" & ID))
        Assert.Equal({"ALTRO"}, Valori("SELECT COGNOME FROM D WHERE ID=" & Altro))
        Assert.Single(Valori("SELECT ID FROM H WHERE ID=" & Altro))
    End Sub

    ' "Salva" checks the dates and section CT first.
    <Fact>
    Public Sub Salva_DataFirmaOCTErrati_MessaggioENienteSalvato()
        Dim m As frmModello = ApriModello(0)
        Dim Prima As Integer = Valori("SELECT ID FROM AB_FRONTESPIZIO").Count
        Membro(m, "chkFIRMA").Checked = True
        ' 31 February is not a real date, so the first save stops with the date message.
        Membro(m, "txtDATAFIRMA").Text = "31/02/2024"
        Using d As New Dialoghi
            Invoca(m, "BarButtonItemSalva_ItemClick", m, Nothing)
            Membro(m, "txtDATAFIRMA").Text = "28/02/2024"
            ' With FISCONLINE ticked, the CT requester must be the declarant. A different code
            ' gives the second message.
            Membro(m, "chkFISCONLINE").Checked = True
            Membro(m, "txtCTCF").Text = "BNCLCU75M10F205P"
            Invoca(m, "BarButtonItemSalva_ItemClick", m, Nothing)
            Assert.Equal({"Controllo: Data firma sostituto non valida.", "Controllo: Il codice fiscale del sostituto richiedente non è uguale al dichiarante."}, d.Messaggi)
            Assert.Equal(Prima, Valori("SELECT ID FROM AB_FRONTESPIZIO").Count)
            Membro(m, "txtCTCF").Text = CFAzienda
            Invoca(m, "BarButtonItemSalva_ItemClick", m, Nothing)
            ' No third message appears, so the third attempt passed its checks and saved.
            Assert.Equal(2, d.Messaggi.Count)
        End Using
        ' FISCONLINE is stored under the new ID that lblID shows, as the text "True".
        Assert.Equal({"True"}, Valori("SELECT FISCONLINE FROM CT WHERE ID=" & Membro(m, "lblID").Text))
    End Sub

    ' frmCU: leaving the tax code fills sex, birth date and place (comune with its province, or foreign
    ' state); leaving a comune fills its province and code; a Tabella C code adds its text, an unknown one is refused.
    <Fact>
    Public Sub FrmCU_CodiceFiscaleEComuneCompilanoICampi()
        ApriModello(0)
        ' Day 55 means a woman born on the 15th (55 - 40). D704 is a comune with province FC. Z404
        ' is a foreign state, so its province stays blank.
        For Each Caso As String() In New String()() {New String() {"VRDLGU85C55D704A", "F", "15/03/1985", "FORLI'", "FC"},
                                                     New String() {"BNCGNN90T10Z404H", "M", "10/12/1990", "STATI UNITI D'AMERICA", ""}}
            Using cu As New frmCU
                cu.Rigo(False, False, False, False, 0, "0")
                Membro(cu, "txtCF").Text = Caso(0)
                Invoca(cu, "txtCF_LostFocus", cu, EventArgs.Empty)
                Assert.Equal(Caso(1), Membro(cu, "cmbSESSO").EditValue)
                Assert.Equal(Caso(2), Membro(cu, "txtDATANASCITA").Text)
                Assert.Equal(Caso(3), Membro(cu, "txtCOMUNENASCITA").Text)
                Assert.Equal(Caso(4), Membro(cu, "txtPRNASCITA").Text)
            End Using
        Next
        Using cu As New frmCU, d As New Dialoghi
            cu.Rigo(False, False, False, False, 0, "0")
            Membro(cu, "txtCOMUNE2024").Text = "Milano"
            ' The text box itself is passed as the sender, which tells the handler which comune
            ' field to complete.
            Invoca(cu, "txtComune_LostFocus", Membro(cu, "txtCOMUNE2024"), EventArgs.Empty)
            Assert.Equal("MI", Membro(cu, "txtPR2024").Text)
            Assert.Equal("F205", Membro(cu, "txtCODICECOMUNE2024").Text)
            Membro(cu, "txtDN001001").Text = "AD"
            Invoca(cu, "txtDN0010XX_DoubleClick", Membro(cu, "txtDN001001"), EventArgs.Empty)
            ' The code's text is appended after a line break.
            Assert.Equal(Environment.NewLine & "Reddito prodotto all'estero: Stato estero (…), reddito (…).", Membro(cu, "txtANNOTAZIONI").Text)
            Membro(cu, "txtDN001002").Text = "ZZ"
            Invoca(cu, "txtDN0010XX_DoubleClick", Membro(cu, "txtDN001002"), EventArgs.Empty)
            Assert.Equal({"Controllo: Codice assente in Tabella C annotazioni"}, d.Messaggi)
            ' The unknown code "ZZ" leaves the annotation text as it was.
            Assert.Equal(Environment.NewLine & "Reddito prodotto all'estero: Stato estero (…), reddito (…).", Membro(cu, "txtANNOTAZIONI").Text)
        End Using
    End Sub

    ' A new payee in frmCU with two H modules, added while another payee is selected; the wrong tax
    ' code is first refused ("No"), then accepted, which marks the payee anomalous.
    <Fact>
    Public Sub FrmCU_NuovoPercipienteConDueModuliH_EntraNelModello()
        Dim m As frmModello = ApriModello(0)
        Percipiente("VRDLGU85C55D704A", "VERDI", H:=1000)
        Membro(m, "GridControlPercipienti").Rows(0).Selected = True
        basModulo.SvuotaDati(True, True, True, True)
        Using cu As New frmCU, d As New Dialoghi
            cu.Rigo(False, False, False, False, 0, "0")
            cu.Show()
            Membro(cu, "txtCF").Text = "RSSMRA80A01H501X"
            Invoca(cu, "txtCF_LostFocus", cu, EventArgs.Empty)
            Membro(cu, "txtCOGNOME").Text = "ROSSI"
            Membro(cu, "txtNOME").Text = "MARIO"
            Membro(cu, "txtCOMUNE2024").Text = "ROMA"
            Membro(cu, "txtPR2024").Text = "RM"
            Membro(cu, "txtCODICECOMUNE2024").Text = "H501"
            Membro(cu, "chkQuadroH").Checked = True
            Membro(cu, "cmbAU001001").EditValue = "A"
            Membro(cu, "txtAU001004").Text = "2000"
            Membro(cu, "txtAU001008").Text = "2000"
            Membro(cu, "txtAU001009").Text = "400"
            ' The answer "No" to the question about the wrong code keeps frmCU from adding the
            ' payee.
            d.Risposta = Function(Testo) "No"
            Invoca(cu, "cmdOk_ItemClick", cu, Nothing)
            Assert.Equal({"Controllo: Campo 1 - Codice fiscale formalmente errato. Continuare?"}, d.Messaggi)
            Assert.Single(Vive(m.dsD))
            ' From here on every question is answered "Yes", so the second OK accepts the wrong
            ' code and marks the payee anomalous.
            d.Risposta = Function(Testo) "Yes"
            Invoca(cu, "cmdNuovoModuloH_Click", cu, EventArgs.Empty)
            Assert.Equal(2D, Membro(cu, "udNModuliH").Value)
            Membro(cu, "cmbAU001001").EditValue = "A"
            Membro(cu, "txtAU001004").Text = "500"
            Membro(cu, "txtAU001008").Text = "500"
            Membro(cu, "txtAU001009").Text = "100"
            Invoca(cu, "cmdOk_ItemClick", cu, Nothing)
        End Using
        Dim Righe() As DataRow = Vive(m.dsD)
        Assert.Equal({"VERDI", "ROSSI"}, Righe.Select(Function(r) CStr(r("COGNOME"))))
        Assert.Equal(2, CInt(Righe(1)("NMODULIH")))
        Assert.True(CBool(Righe(1)("DatoAnomalo")))
        Assert.Equal(1, CInt(Righe(0)("NMODULIH")))
        Assert.Equal({1000D, 2000D, 500D}, Vive(m.dsH).Select(Function(r) CDec(r("AU001004"))))
        Assert.Equal({1, 1, 2}, Vive(m.dsH).Select(Function(r) CInt(r("MODULO"))))
    End Sub

    ' frmCU's G pages: page 1 saved again goes to the end of G1; deleting page 2 then drops its G1-G4
    ' rows and renumbers the other pages in page order.
    <Fact>
    Public Sub FrmCU_EliminaModuloG_RinumeraInOrdineDiPagina()
        Dim m As frmModello = ApriModello(0)
        Percipiente("VRDLGU85C55D704A", "VERDI", G:=100)
        Using cu As New frmCU, d As New Dialoghi
            d.Risposta = Function(Testo) "Yes"
            cu.Rigo(True, False, True, False, 1, "0")
            cu.Show()
            Dim Pagina As NumericUpDown = Membro(cu, "udNModuliG")
            ' Pages 2 and 3 are added, then page 1 is shown and saved again by "Nuovo modulo".
            For Each Importo As String In {"200", "300"}
                Invoca(cu, "cmdNuovoModuloG_Click", cu, EventArgs.Empty)
                Pagina.Value = Pagina.Maximum
                Membro(cu, "txtDB001001").Text = Importo
            Next
            Invoca(cu, "cmdNuovoModuloG_Click", cu, EventArgs.Empty)
            Pagina.Value = 1
            Invoca(cu, "cmdNuovoModuloG_Click", cu, EventArgs.Empty)
            Pagina.Value = 2
            ' Page 2 (200) is deleted. Pages 1 and 3 become 1 and 2 in page order, even though
            ' page 1 was written last to G1.
            Invoca(cu, "cmdEliminaModuloG_Click", cu, EventArgs.Empty)
        End Using
        Assert.Equal({"1:100", "2:300"}, Vive(m.dsG1).Select(Function(r) r("MODULO") & ":" & CDec(r("DB001001"))))
        For Each ds In {m.dsG3, m.dsG4}
            Assert.Equal({"1", "2"}, Vive(ds).Select(Function(r) CStr(r("MODULO"))))
        Next
    End Sub

    ' Clearing the list and deleting the model: every table of the model, G3 and G4 too, loses its rows.
    <Fact>
    Public Sub CancellaElencoEdEliminaModello()
        Dim m As frmModello = ApriModello(0)
        Percipiente("VRDLGU85C55D704A", "VERDI", H:=1000)
        Percipiente("BNCGNN90T10Z404H", "BIANCHI", G:=30000)
        Dim ID As Long = SalvaModello()
        ' Empties the model's tables in memory only; the saved rows go when the model itself is
        ' deleted below.
        Invoca(m, "EliminaQuadro")
        For Each ds In {m.dsD, m.dsH, m.dsG1, m.dsG2, m.dsG3, m.dsG4}
            Assert.Empty(Vive(ds))
        Next
        Using d As New Dialoghi
            Invoca(m, "BarButtonItemElimina_ItemClick", m, Nothing)
            Assert.Equal({"Certificazione Unica 2024: Confermi eliminazione modello corrente?"}, d.Messaggi)
        End Using
        ' Every table of the model loses the rows of the deleted ID, L included.
        For Each Tabella In {"AB_FRONTESPIZIO", "CT", "D", "G1", "G2", "G3", "G4", "H", "L"}
            Assert.Empty(Valori("SELECT ID FROM " & Tabella & " WHERE ID=" & ID))
        Next
        ' After the delete, the model choice form is shown again.
        Assert.True(Application.OpenForms.OfType(Of frmGestioneModello).Any(Function(f) f.Visible))
    End Sub

    ' GridViewPercipienti.RowStyle: the anomalous payees' rows are red.
    <Fact>
    Public Sub RigheAnomaleInRosso()
        Dim m As frmModello = ApriModello(0)
        Percipiente("VRDLGU85C55D704A", "VERDI", H:=1000)
        Percipiente("BNCGNN90T10Z404H", "BIANCHI", H:=1000, Anomalo:=True)
        Dim Colori As New List(Of Color)
        For Riga As Integer = 0 To 1
            ' The event arguments are built for each row handle and passed to the handler, which
            ' sets their ForeColor.
            Dim e As New DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs(Riga)
            Invoca(m, "GridViewPercipienti_RowStyle", Membro(m, "GridViewPercipienti"), e)
            Colori.Add(e.Appearance.ForeColor)
        Next
        ' A payee that is not anomalous keeps the default colour, Color.Empty.
        Assert.Equal({Color.Empty, Color.Red}, Colori)
    End Sub

    ' TimerAutoSalvataggio: a tick saves as "Salva" does, but not while frmCU is open or the form is disabled.
    <Fact>
    Public Sub AutoSalvataggio_NonConFrmCUAperta()
        Dim m As frmModello = ApriModello(0)
        ' A valid signature date lets the save triggered by the tick pass its checks.
        Membro(m, "txtDATAFIRMA").Text = "28/02/2024"
        Percipiente("VRDLGU85C55D704A", "VERDI", H:=1000)
        Dim Orologio As Windows.Forms.Timer = Membro(m, "TimerAutoSalvataggio")
        Assert.True(Orologio.Enabled)
        Try
            ' With CUAperta set to "Si", the tick does not save.
            SaveSetting("CU2024", "Run", "CUAperta", "Si")
            Invoca(m, "TimerAutoSalvataggio_Tick", Orologio, EventArgs.Empty)
            SaveSetting("CU2024", "Run", "CUAperta", "")
            m.Enabled = False
            Invoca(m, "TimerAutoSalvataggio_Tick", Orologio, EventArgs.Empty)
            ' lblID is still "0" after the first two ticks, so neither of them saved.
            Assert.Equal("0", Membro(m, "lblID").Text)
            m.Enabled = True
            Invoca(m, "TimerAutoSalvataggio_Tick", Orologio, EventArgs.Empty)
        Finally
            ' Cleared again even if an assertion fails, so other tests do not see frmCU as open.
            SaveSetting("CU2024", "Run", "CUAperta", "")
        End Try
        ' After the tick that saved, the timer is off.
        Assert.False(Orologio.Enabled)
        Assert.Equal({"VERDI"}, Valori("SELECT COGNOME FROM D WHERE ID=" & Membro(m, "lblID").Text))
    End Sub

    ' TimerErroreiClassi: once the print library's error handling has set ChiudiXErrore to "SI", a tick clears
    ' it and ends the program. The ending is watched from outside: this test runs itself again in a child
    ' runner, which must stop at the tick (exit code 0, no summary), not go on to the failure after it.
    <Fact>
    Public Sub ErroreNellaLibreriaDiStampa_TerminaIlProgramma()
        Dim m As New frmModello
        ' Only the child run reaches this branch. If the tick returns instead of ending the
        ' process, Assert.Fail makes the child print a failure.
        If Environment.GetEnvironmentVariable("CU2024_FIGLIO") = "1" Then
            SaveSetting("CU2024", "Run", "ChiudiXErrore", "SI")
            Invoca(m, "TimerErroreiClassi_Tick", m, EventArgs.Empty)
            Assert.Fail("Il programma non è terminato.")
        End If
        SaveSetting("CU2024", "Run", "ChiudiXErrore", "")
        ' In the parent the setting is empty, so the tick must return and leave the run going.
        Invoca(m, "TimerErroreiClassi_Tick", m, EventArgs.Empty)
        m.Dispose()

        Dim Test As MethodBase = MethodBase.GetCurrentMethod()
        ' Reruns this test method alone with mono and the runner that started this process.
        ' -noappdomain keeps the test in the runner's own process, so ending the program ends that
        ' process.
        Dim Avvio As New ProcessStartInfo("mono", String.Format("""{0}"" ""{1}"" -noappdomain -method ""{2}.{3}""",
            Assembly.GetEntryAssembly().Location, GetType(ModelloTests).Assembly.Location, GetType(ModelloTests).FullName, Test.Name)) With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        Avvio.EnvironmentVariables("CU2024_FIGLIO") = "1"
        Using p As Process = Process.Start(Avvio)
            ' Standard output is read to the end before WaitForExit, so a full pipe buffer cannot
            ' stall the child.
            Dim Uscita As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Assert.Equal(0, p.ExitCode)
            Assert.Contains("Starting:", Uscita)
            ' "Starting:" without "Finished:" shows the child stopped partway through its run, and
            ' the exit code of 0 shows it was not a failure.
            Assert.DoesNotContain("Finished:", Uscita)
        End Using
        ' Under mono, SaveSetting keeps values in this registry file. The missing ">SI<" shows the
        ' tick cleared ChiudiXErrore before ending.
        Assert.DoesNotContain(">SI<", File.ReadAllText(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile),
            ".mono/registry/CurrentUser/software/vb and vba program settings/cu2024/run/values.xml")))
    End Sub

    ' "Stampa elenco percipienti" shows a landscape preview of the rows.
    <Fact>
    Public Sub StampaLista_AnteprimaOrizzontale()
        Dim m As frmModello = ApriModello(0)
        Percipiente("VRDLGU85C55D704A", "VERDI", H:=1000)
        Dim Pagine As New List(Of Size)
        Using d As New Dialoghi
            d.Altre = Sub(f)
                          If f.Text <> "Anteprima di stampa" Then Exit Sub
                          ' Each preview page is a PictureBox, so the image sizes count the pages
                          ' and show their orientation.
                          Pagine.AddRange(Dialoghi.Controlli(f).OfType(Of PictureBox)().Select(Function(p) p.Image.Size))
                          f.Close()
                      End Sub
            Invoca(m, "BarButtonItemStampaLista_ItemClick", m, Nothing)
        End Using
        Assert.Single(Pagine)
        ' A page wider than it is tall is landscape.
        Assert.True(Pagine(0).Width > Pagine(0).Height)
    End Sub

    ' The ticked payees of the ordinary models come into a replacement model as type "1", anomalous,
    ' with their modules; the list prints too.
    <Fact>
    Public Sub RichiamaCertificazioni_CopianeIlTipo1Anomalo()
        ApriModello(0)
        Percipiente("GLLMRC82D15G273P", "GALLO", G:=25000)
        Percipiente("NREPLA70A41L219V", "NERI", H:=700)
        SalvaModello()
        ' The "1" argument opens a new model of replacement type, the target of the recall.
        Dim m As frmModello = ApriModello(0, "1")
        Using r As New frmRicercaCU, d As New Dialoghi
            r.Show()
            Dim Elenco As DataTable = Membro(r, "DataSetModelli").Tables("Modelli")
            ' The archive is shared by the class's tests, so GALLO may appear in more than one
            ' saved model. Last() takes a single one of them.
            Dim Gallo As DataRow = Elenco.Select("COGNOME='GALLO'").Last()
            Gallo("CHEK") = True
            Dim Pagine As Integer = 0
            d.Altre = Sub(f)
                          If f.Text = "Anteprima di stampa" Then Pagine += 1 : f.Close()
                      End Sub
            Invoca(r, "BarButtonItemStampa_ItemClick", r, Nothing)
            Assert.Equal(1, Pagine)
            Invoca(r, "cmdOk_ItemClick", r, Nothing)
        End Using
        Dim Copia As DataRow = Vive(m.dsD).Single()
        Assert.Equal("GALLO", Copia("COGNOME"))
        Assert.Equal("1", Copia("TIPOINVIO"))
        Assert.True(CBool(Copia("DatoAnomalo")))
        Assert.Equal(25000D, CDec(Vive(m.dsG1).Single()("DB001001")))
    End Sub

    ' Section H from the accounting archive: the 2023 'R' movements that have their 'G' twin, per payee;
    ' two codes of sums not subject to withholding give two modules. Without the archive, a message.
    <Fact>
    Public Sub ImportaQuadroHDaAbaco_ModuliPerPercipiente()
        Dim Cartella As String = Nothing
        Dim Abaco As ADODB.Connection = TestDb.ArchivioAbaco(Cartella)
        Aggiungi(Abaco, "Anagrafiche", "CodiceAna", "F1", "CodiceFiscale", "BNCLCU75M10F205P", "RagioneSociale", "BIANCO", "Nome", "LUCA", "Persona", True)
        Aggiungi(Abaco, "Anagrafiche", "CodiceAna", "F2", "CodiceFiscale", "NREPLA70A41L219V", "RagioneSociale", "NERI", "Nome", "PAOLA", "Persona", True)
        ' Each entry holds the payee, invoice, year, amount paid, non-subject code and non-subject
        ' amount. F1's 2022 invoice (777) is outside 2023 and must not count. F2 has code 5 for
        ' 300 and, through the forfettari fields, code 7 for 700.
        For Each Mov In {({"F1", "1", 2023, 1000D, "", 0D}), ({"F1", "2", 2022, 777D, "", 0D}), ({"F2", "3", 2023, 3000D, "5", 300D})}
            For Each Azione In {"R", "G"}
                ' The withholding is one fifth of the amount paid: 200 for 1000 and 600 for 3000.
                Aggiungi(Abaco, "MovRA", "CODICEAZ", basModulo.CodAnaAzienda, "CodiceAna", Mov(0), "TipoTributo", "A", "DataOperazione", New Date(CInt(Mov(2)), 6, 15),
                         "AzioneSuRitenuta", Azione, "NumeroFattura", Mov(1), "DataFattura", New Date(CInt(Mov(2)), 6, 1), "TotaleCorrisposto", Mov(3),
                         "TipoSommaNonSoggetta", Mov(4), "SommaNonSoggetta", Mov(5), "TipoSommaNonSoggettaForfettari", If(Mov(0) = "F2", "7", ""),
                         "SommaNonSoggettaForfettari", If(Mov(0) = "F2", 700D, 0D), "Imponibile", Mov(3), "ImportoRitenuta", CDec(Mov(3)) / 5)
            Next
        Next
        ' An 'R' movement without its 'G' twin does not count.
        Aggiungi(Abaco, "MovRA", "CODICEAZ", basModulo.CodAnaAzienda, "CodiceAna", "F1", "TipoTributo", "A", "DataOperazione", New Date(2023, 9, 1), "AzioneSuRitenuta", "R",
                 "NumeroFattura", "9", "DataFattura", New Date(2023, 9, 1), "TotaleCorrisposto", 50D)
        Abaco.Close()

        Dim Prima As String = GetSetting("AbacoUI", "Costanti", "CartellaProgramma", "")
        Dim m As frmModello = ApriModello(0)
        Try
            Using d As New Dialoghi
                ' A folder that does not exist gives the "not found" message, and nothing is
                ' imported.
                SaveSetting("AbacoUI", "Costanti", "CartellaProgramma", Path.Combine(Cartella, "manca"))
                Invoca(m, "ImportQuadroH_Da_Abaco")
                Assert.Equal({"Controllo archivio Abaco Enterprise: Non è stato trovato l'archivio di Abaco Enterprise oppure non è più in linea."}, d.Messaggi)
                SaveSetting("AbacoUI", "Costanti", "CartellaProgramma", Cartella)
                Invoca(m, "ImportQuadroH_Da_Abaco")
                ' The second run, on the real archive, shows no further message.
                Assert.Single(d.Messaggi)
            End Using
        Finally
            SaveSetting("AbacoUI", "Costanti", "CartellaProgramma", Prima)
        End Try
        Assert.Equal({"BIANCO", "NERI"}, Vive(m.dsD).Select(Function(r) CStr(r("COGNOME"))))
        Assert.Equal({1, 2}, Vive(m.dsD).Select(Function(r) CInt(r("NMODULIH"))))
        Dim H() As DataRow = Vive(m.dsH)
        ' F1 gets one module (1000). F2 gets two: the first with 3000 and code 5 for 300, the
        ' second with 0 paid and code 7 for 700.
        Assert.Equal({1000D, 3000D, 0D}, H.Select(Function(r) CDec(r("AU001004"))))
        Assert.Equal({"0", "5", "7"}, H.Select(Function(r) CStr(r("AU001006"))))
        Assert.Equal({0D, 300D, 700D}, H.Select(Function(r) CDec(r("AU001007"))))
    End Sub

    ' The payees of the company's ordinary model in last year's archive (setting Connessione) are added.
    <Fact>
    Public Sub ImportaAnagraficheDalCU2023()
        Dim Archivio As String = TestDb.CreateDatabase()
        Dim Cn As New ADODB.Connection With {.ConnectionString = TestDb.ConnectionString(Archivio)}
        Cn.Open()
        ' Model 5 is the company's ordinary model, 6 belongs to another company, and 7 is the
        ' company's but of type "1". Only model 5's payee, GALLO5, should come in.
        For Each Modello2023 In {({5, basModulo.CodAnaAzienda, "0"}), ({6, "ALTRA", "0"}), ({7, basModulo.CodAnaAzienda, "1"})}
            Aggiungi(Cn, "AB_FRONTESPIZIO", "ID", Modello2023(0), "CodiceAz", Modello2023(1), "TIPOINVIO", Modello2023(2))
            Aggiungi(Cn, "D", "ID", Modello2023(0), "CodiceAz", Modello2023(1), "PROGRESSIVO", 1, "CF", "GLLMRC82D15G273P", "COGNOME", "GALLO" & Modello2023(0),
                     "NOME", "MARCO", "COMUNE2024", "PALERMO", "PR2024", "PA", "CODICECOMUNE2024", "G273", "ENORESSHUMAKER", False)
        Next
        Cn.Close()
        Dim Prima As String = GetSetting("CU2024", "Costanti", "Connessione", "")
        Dim m As frmModello = ApriModello(0)
        Try
            ' Points the Connessione setting at last year's archive for the import. The Finally
            ' puts the old value back.
            SaveSetting("CU2024", "Costanti", "Connessione", TestDb.ConnectionString(Archivio))
            Using d As New Dialoghi
                Invoca(m, "ImportD_DaCU2023")
                Assert.Equal({"Certificazione Unica 2024: Percipienti importati: 1."}, d.Messaggi)
            End Using
        Finally
            SaveSetting("CU2024", "Costanti", "Connessione", Prima)
        End Try
        Dim Riga As DataRow = Vive(m.dsD).Single()
        Assert.Equal("GALLO5", Riga("COGNOME"))
        Assert.Equal("G273", Riga("CODICECOMUNE2024"))
    End Sub

    ' Both prints check and save the model, then stop at VersioneDemo (the licence refuses). What
    ' follows is tried as frmModello.StampeEImport does it: the filter dialog, then the print library on the saved model.
    <Fact>
    Public Sub Stampe_SiFermanoAllaLicenza_DopoControlliESalvataggio()
        Dim m As frmModello = ApriModello(0)
        ' A blank signature date with the signature ticked stops the print at the checks.
        Membro(m, "txtDATAFIRMA").Text = ""
        Percipiente("VRDLGU85C55D704A", "VERDI", H:=1000)
        Membro(m, "GridControlPercipienti").Rows(0).Selected = True
        Using d As New Dialoghi
            d.Altre = Sub(f) d.Messaggi.Add("Form: " & f.Text)
            Invoca(m, "BarButtonItemStampaModello_ItemClick", m, Nothing)
            Assert.Equal({"Controllo: Data firma sostituto obbligatoria in presenza della firma."}, d.Messaggi)
            Membro(m, "txtDATAFIRMA").Text = "28/02/2024"
            Invoca(m, "BarButtonItemStampaModello_ItemClick", m, Nothing)
            Invoca(m, "BarButtonItemStampaSingoloModello_ItemClick", m, Nothing)
            Assert.Single(d.Messaggi)
        End Using
        Dim ID As String = Membro(m, "lblID").Text
        ' The print saved the model first, even though it then stopped at the licence.
        Assert.Equal({"VERDI"}, Valori("SELECT COGNOME FROM D WHERE ID=" & ID))

        ' With a blank sort field, confirming the filter dialog sets the sort field to CF and
        ' selects the ordinary print.
        basModulo.CampoDOrdinamentoStampa = ""
        Using d As New Dialoghi
            d.Altre = Sub(f)
                          If TypeOf f Is frmFitroStampa Then CType(Membro(f, "OK_Button"), Button).PerformClick()
                      End Sub
            Using Filtro As New frmFitroStampa
                Filtro.ShowDialog()
            End Using
        End Using
        Assert.Equal("CF", basModulo.CampoDOrdinamentoStampa)
        Assert.True(basModulo.StampaOrdinario)

        Dim Desktop As String = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        Dim Pdf As String = Path.Combine(Desktop, "Modello_CU_2024.pdf")
        Dim Esisteva As Boolean = File.Exists(Pdf)
        ' An existing PDF is not overwritten, so the name expected becomes "Modello_CU_2024-
        ' Copia(1).pdf".
        If Esisteva Then Pdf = Path.Combine(Desktop, "Modello_CU_2024- Copia(1).pdf")
        basModulo.CartellaDtb = Path.Combine(TestDb.RepoRoot(), "001_CU2024", "src", "CU2024.db")
        basModulo.StringaConnessioneDB = basModulo.Base.ConnectionString
        Dim TempPrima As String = Environment.GetEnvironmentVariable("TEMP")
        ' TEMP is pointed at the process temp path for the print library; the Finally restores it.
        Environment.SetEnvironmentVariable("TEMP", Path.GetTempPath())
        Try
            Using d As New Dialoghi
                Dim Stampa As New DllStampaModelloDev.clsStampaModelloOrdinario
                ' The page templates are found under the database folder, joined with a backslash.
                Assert.True(Stampa.IniziaStampa(Path.GetDirectoryName(basModulo.CartellaDtb) & "\Modelli\Pagine\Ordinario", ID, basModulo.StringaConnessioneDB, basModulo.CodAnaAzienda, 0, basModulo.CampoDOrdinamentoStampa, basModulo.CampoOrdinamentoDaStampare))
                Stampa.StampaDefinitivamente("", "", False)
                Assert.StartsWith("Creazione file ultimata: Il file PDF è stato salvato nella cartella ", d.Messaggi.Single())
                Assert.EndsWith(Path.GetFileName(Pdf) & ".", d.Messaggi.Single())
            End Using
            Assert.True(File.Exists(Pdf))
        Finally
            Environment.SetEnvironmentVariable("TEMP", TempPrima)
            ' The PDF is removed even if an assertion failed.
            If File.Exists(Pdf) Then File.Delete(Pdf)
        End Try
    End Sub

    ' The About box; "Torna alla scelta modello" asks to save and goes back to the model choice;
    ' "Crea file" goes on to the telematic file.
    <Fact>
    Public Sub InformazioniETornaAllaSceltaOCreaFile()
        Dim m As frmModello = ApriModello(0)
        Invoca(m, "BarButtonItemInfo_ItemClick", m, Nothing)
        Dim About As frmAbout = Application.OpenForms.OfType(Of frmAbout).Single()
        Assert.StartsWith("Versione ", CStr(Membro(About, "lblVersione").Text))
        About.Close()

        Membro(m, "txtDATAFIRMA").Text = "28/02/2024"
        Percipiente("VRDLGU85C55D704A", "VERDI", H:=1000)
        Using d As New Dialoghi
            ' Asks whether to save the changes; the answer given saves them before leaving.
            Invoca(m, "BarButtonItemCambiaModello_ItemClick", m, Nothing)
            Assert.Equal({"Certificazione Unica 2024: Salvo le modifiche?"}, d.Messaggi)
        End Using
        Assert.True(m.IsDisposed)
        Assert.True(Application.OpenForms.OfType(Of frmGestioneModello).Any(Function(f) f.Visible))
        ' The latest frontispiece ID is the model just saved, and it holds VERDI.
        Assert.Single(Valori("SELECT ID FROM D WHERE COGNOME='VERDI' AND ID=(SELECT MAX(ID) FROM AB_FRONTESPIZIO)"))

        m = ApriModello(0)
        Using d As New Dialoghi
            ' The question asked on the way to the telematic file is answered "No". The model
            ' still closes, and the telematic file form opens.
            d.Risposta = Function(Testo) "No"
            Invoca(m, "BarButtonItemInviaFiile_ItemClick", m, Nothing)
        End Using
        Assert.True(m.IsDisposed)
        Assert.True(Application.OpenForms.OfType(Of frmInvioTelematico).Any(Function(f) f.Visible))
    End Sub
End Class
