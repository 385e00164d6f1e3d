' Fills the option lists of the frmCU editors with fixed label and code pairs, plus two country
' lists read from the _PAESI_INTERNAZIONALI table through Base. RiempiCombo is the only routine
' here and works through the controls in a fixed sequence. For each control it clears the list,
' usually adds an empty choice, then adds the allowed codes, so calling it again rebuilds the
' lists instead of appending to them. Groups of controls that share one list are filled by loops
' that point a local control variable at each member in turn. Any runtime error goes to a single
' handler that restores the default cursor and lets GestioneERRORE decide whether to carry on with
' the next statement.
Imports ADODB
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports System.Windows.Forms
Imports ZallaFenGestioneErrore.basGestioneErrore
Imports System.Data.OleDb

Partial Public Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Builds every list from constants and one table query and never reads values back from the
    ''' controls. The empty choice that opens most lists stores either "" or "0" depending on the
    ''' control, so code that puts a saved value back into a control has to use the same form as
    ''' that control's list.
    ''' </summary>
    Private Sub RiempiCombo()
        ' Any runtime error in the body jumps to ERR_RiempiCombo. From there execution can resume
        ' at the statement after the failing one, so one failing list does not stop the lists that
        ' follow unless the handler answers "N".
        On Error GoTo ERR_RiempiCombo

        ' Clear comes before each group of Add calls, so a second call to RiempiCombo leaves one
        ' copy of each entry rather than two. In every Add the first argument is the text shown in
        ' the list and the second is the code kept as the entry's value.
        cmbCASIDIESCLUSIONE.Properties.Items.Clear()
        ' The empty choice of this list stores the empty string, the same as cmbSESSO and the
        ' other lists whose codes are letters.
        cmbCASIDIESCLUSIONE.Properties.Items.Add("", "")
        cmbCASIDIESCLUSIONE.Properties.Items.Add("1", "1")
        cmbCASIDIESCLUSIONE.Properties.Items.Add("2", "2")

        cmbEVENTIECCEZ.Properties.Items.Clear()
        ' Unlike the list just above, the empty choice here stores "0" rather than "". An unset
        ' value for this control is therefore the text 0, and the only real codes are 1 and 99.
        cmbEVENTIECCEZ.Properties.Items.Add("", "0")
        cmbEVENTIECCEZ.Properties.Items.Add("1", "1")
        cmbEVENTIECCEZ.Properties.Items.Add("99", "99")

        ' The empty string is the unset value here, followed by the two one-letter codes M and F.
        cmbSESSO.Properties.Items.Clear()
        cmbSESSO.Properties.Items.Add("", "")
        cmbSESSO.Properties.Items.Add("M", "M")
        cmbSESSO.Properties.Items.Add("F", "F")

        ' Each label starts with its code, then " - " and a description, while the stored value is
        ' the bare code. For example, the first real entry shows "A - Pensionati" and stores "A".
        ' Codes here are one or two characters long (A, T1, Z4), so code reading the value must
        ' not assume a single letter.
        cmbCATECORIEPARTICOLARI.Properties.Items.Clear()
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("", "")
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("A - Pensionati", "A")
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("B - Pensionati da casellario pensionistico", "B")
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("C - Insegnanti universitari, compresi docenti, incaricati, ricercatori e assimilati", "C")
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("D - Insegnanti e presidi di scuola media", "D")
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("E - Insegnanti e direttori di scuola elementare e materna", "E")
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("F - Graduati e truppa", "F")
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("G - Sottufficiali", "G")
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("H - Ufficiali", "H")
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("K - Magistrati", "K")
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("L - Dipendenti all'estero", "L")
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("M - Soci delle cooperative di produzione e lavoro, delle cooperative di servizi, delle cooperative agricole e di prima trasformazione dei prodotti agricoli e delle cooperative della piccola pesca (art. 50,comma 1, lett. a, -1), del Tuir, -1)", "M")
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("N - Percipienti indennità  e compensi erogati per incarichi svolti in qualitÃ  di dipendente (art. 50, comma 1, lett. B, -1), del Tuir, -1)", "N")
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("P - Beneficiari di borse di studio o di assegno, premio o sussidio per fini di studio o di addestramento professionale, non legati da rapporti di lavoro dipendente nei confronti del soggetto erogante (art. 50, comma 1, lett. c, -1) del Tuir, -1)", "P")
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("Q - Ministri del culto (art. 50, comma 1, lett. d, -1), del Tuir, -1)", "Q")
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("R - Medici che svolgono attività  libero - professionale intramuraria (art. 50, comma 1, lett. E, -1), del Tuir, -1)", "R")
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("S - Percipienti indennità , gettoni di presenza e altri compensi corrisposti dallo Stato, dalle Regioni, dalle Province e dai Comuni per l'esercizio di pubbliche funzioni, membri delle Commissioni tributarie", "S")
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("T - Percipienti indennità , comunque denominate, erogate per le cariche elettive di cui all'art. 114 della Costituzione (indennità  per i consiglieri regionali, provinciali e comunali, -1) e alla L. 27 dicembre 1985, n. 816", "T")
        ' T1 to T4 follow T as separate values, so a test on the first character alone would treat
        ' them all as T.
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("T1 - Indennità  a parlamentare o a giudice costituzionale", "T1")
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("T2 - Assegno vitalizio diretto o di reversibilità  a parlamentare o a giudice costituzionale", "T2")
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("T3 - Indennità  o assegno vitalizio a parlamentare cessato dal mandato in corso d'anno", "T3")
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("T4 - Corte Costituzionale categoria ad esaurimento", "T4")
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("U - Percipienti rendite vitalizie e rendite a tempo determinato, costituite a titolo oneroso (art. 50, comma 1, lett. h, -1), del Tuir, -1)", "U")
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("V - Percipienti prestazioni comunque erogate in forma di trattamento periodico delle forme pensionistiche complementari, ai sensi del D.Lgs. 21 aprile 1993, n. 124 (art. 50, comma 1, lett. h-bis, -1), del Tuir, -1)", "V")
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("W - Percipienti assegni periodici, comunque denominati, alla cui produzione non concorrono né capitale né lavoro (art. 50, comma 1, lett. i, -1), del Tuir, -1)", "W")
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("Y - Lavoratori impegnati in lavori socialmente utili (art. 50, comma 1, lett. I, -1), del Tuir, -1)", "Y")
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("Z - Eredi", "Z")
        ' The Z-group codes Z, Z2, Z3 and Z4 are also distinct values that share a first letter.
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("Z2 - Ex coniuge (in caso di procedure di pignoramento presso terzi, -1)", "Z2")
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("Z3 - Soci di cooperative artigine di cui legge n. 208 del 2005", "Z3")
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("Z4 - Dipendenti di ditta appaltatrice indipendente", "Z4")

        ' The two country lists get only their empty entry here. The rows read from the table
        ' below are appended after it, so the empty choice stays first in both lists.
        cmbECODICESTATO.Properties.Items.Clear()
        cmbECODICESTATO.Properties.Items.Add("", "")

        cmbDB001377.Properties.Items.Clear()
        cmbDB001377.Properties.Items.Add("", "")
        ' One recordset feeds both country lists in a single pass over the table, so the two lists
        ' end up with the same entries in the same order.
        Dim rs As Recordset = New Recordset
        ' ORDER BY DESCRIZIONE sets the order in which countries appear. The two numeric arguments
        ' are ADODB's adOpenKeyset cursor type and adLockReadOnly lock type, and the rows are only
        ' read. Base supplies the connection, and a failure to open lands in the error handler.
        rs.Open("SELECT * FROM [_PAESI_INTERNAZIONALI] ORDER BY DESCRIZIONE", Base, 1, 1)
        Do While Not rs.EOF
            ' The label joins DESCRIZIONE with CODICE in parentheses, with no space between them,
            ' while only CODICE is stored. A row with DESCRIZIONE "ABC" and CODICE "123" shows as
            ' "ABC(123)" and stores "123". The same label and value go to both controls.
            cmbECODICESTATO.Properties.Items.Add(rs.Fields("DESCRIZIONE").Value & "(" & rs.Fields("CODICE").Value & ")", rs.Fields("CODICE").Value)
            cmbDB001377.Properties.Items.Add(rs.Fields("DESCRIZIONE").Value & "(" & rs.Fields("CODICE").Value & ")", rs.Fields("CODICE").Value)
            ' MoveNext moves toward EOF. Without it the loop would keep adding the first row and
            ' never end.
            rs.MoveNext()
        Loop
        ' The recordset is closed once both lists are filled and is not used again in this
        ' routine.
        rs.Close()

        ' From here on, the lists whose codes are purely numeric store "0" for the empty choice
        ' (the number 0 in two cases further down). The lists whose codes contain letters store ""
        ' instead.
        cmbDB001011.Properties.Items.Clear()
        cmbDB001011.Properties.Items.Add("", "0")
        cmbDB001011.Properties.Items.Add("1", "1")
        cmbDB001011.Properties.Items.Add("2", "2")
        cmbDB001011.Properties.Items.Add("3", "3")
        cmbDB001011.Properties.Items.Add("4", "4")

        ' cmbDB001397, cmbDB001390, cmbDB001614, cmbDB001591 and cmbDB001571 each get the same
        ' three entries: the empty "0", then 1 and 2. Each is filled separately, so a change to
        ' one is not copied to the others.
        cmbDB001397.Properties.Items.Clear()
        cmbDB001397.Properties.Items.Add("", "0")
        cmbDB001397.Properties.Items.Add("1", "1")
        cmbDB001397.Properties.Items.Add("2", "2")

        cmbDB001390.Properties.Items.Clear()
        cmbDB001390.Properties.Items.Add("", "0")
        cmbDB001390.Properties.Items.Add("1", "1")
        cmbDB001390.Properties.Items.Add("2", "2")

        ' cmbDB001464 and cmbDB001553 carry the same values 21 to 25. Each list is written out on
        ' its own, so both must be edited to keep them alike.
        cmbDB001464.Properties.Items.Clear()
        cmbDB001464.Properties.Items.Add("", "0")
        cmbDB001464.Properties.Items.Add("21", "21")
        cmbDB001464.Properties.Items.Add("22", "22")
        cmbDB001464.Properties.Items.Add("23", "23")
        cmbDB001464.Properties.Items.Add("24", "24")
        cmbDB001464.Properties.Items.Add("25", "25")

        ' cmbDB001462 and cmbDB001551 share the set 2, 4, 6, 8, 9, 13, 14. Values outside it, such
        ' as 3 or 10, have no entry, so a stored value of that kind matches no item.
        cmbDB001462.Properties.Items.Clear()
        cmbDB001462.Properties.Items.Add("", "0")
        cmbDB001462.Properties.Items.Add("2", "2")
        cmbDB001462.Properties.Items.Add("4", "4")
        cmbDB001462.Properties.Items.Add("6", "6")
        cmbDB001462.Properties.Items.Add("8", "8")
        cmbDB001462.Properties.Items.Add("9", "9")
        cmbDB001462.Properties.Items.Add("13", "13")
        cmbDB001462.Properties.Items.Add("14", "14")

        ' Letter codes A and B, with "" as the unset value.
        cmbDB001473.Properties.Items.Clear()
        cmbDB001473.Properties.Items.Add("", "")
        cmbDB001473.Properties.Items.Add("A", "A")
        cmbDB001473.Properties.Items.Add("B", "B")

        cmbDB001486.Properties.Items.Clear()
        cmbDB001486.Properties.Items.Add("", "")
        cmbDB001486.Properties.Items.Add("A", "A")
        cmbDB001486.Properties.Items.Add("B", "B")
        cmbDB001486.Properties.Items.Add("C", "C")
        cmbDB001486.Properties.Items.Add("D", "D")
        cmbDB001486.Properties.Items.Add("I", "I")
        cmbDB001486.Properties.Items.Add("M", "M")

        ' The codes start at 2, and there is no entry for 1.
        cmbDB001484.Properties.Items.Clear()
        cmbDB001484.Properties.Items.Add("", "0")
        cmbDB001484.Properties.Items.Add("2", "2")
        cmbDB001484.Properties.Items.Add("3", "3")
        cmbDB001484.Properties.Items.Add("4", "4")
        cmbDB001484.Properties.Items.Add("5", "5")

        ' Same entries as cmbDB001464 above, 21 to 25 after the empty "0".
        cmbDB001553.Properties.Items.Clear()
        cmbDB001553.Properties.Items.Add("", "0")
        cmbDB001553.Properties.Items.Add("21", "21")
        cmbDB001553.Properties.Items.Add("22", "22")
        cmbDB001553.Properties.Items.Add("23", "23")
        cmbDB001553.Properties.Items.Add("24", "24")
        cmbDB001553.Properties.Items.Add("25", "25")

        ' Same set as cmbDB001462, written out again for this control.
        cmbDB001551.Properties.Items.Clear()
        cmbDB001551.Properties.Items.Add("", "0")
        cmbDB001551.Properties.Items.Add("2", "2")
        cmbDB001551.Properties.Items.Add("4", "4")
        cmbDB001551.Properties.Items.Add("6", "6")
        cmbDB001551.Properties.Items.Add("8", "8")
        cmbDB001551.Properties.Items.Add("9", "9")
        cmbDB001551.Properties.Items.Add("13", "13")
        cmbDB001551.Properties.Items.Add("14", "14")

        cmbDB001614.Properties.Items.Clear()
        cmbDB001614.Properties.Items.Add("", "0")
        cmbDB001614.Properties.Items.Add("1", "1")
        cmbDB001614.Properties.Items.Add("2", "2")

        cmbDB001591.Properties.Items.Clear()
        cmbDB001591.Properties.Items.Add("", "0")
        cmbDB001591.Properties.Items.Add("1", "1")
        cmbDB001591.Properties.Items.Add("2", "2")

        cmbDB001571.Properties.Items.Clear()
        cmbDB001571.Properties.Items.Add("", "0")
        cmbDB001571.Properties.Items.Add("1", "1")
        cmbDB001571.Properties.Items.Add("2", "2")


        ' cmbDB001745, cmbDB001743 and cmbDB001741 are filled with the same list: the empty "0",
        ' then 1 to 7.
        cmbDB001745.Properties.Items.Clear()
        cmbDB001745.Properties.Items.Add("", "0")
        cmbDB001745.Properties.Items.Add("1", "1")
        cmbDB001745.Properties.Items.Add("2", "2")
        cmbDB001745.Properties.Items.Add("3", "3")
        cmbDB001745.Properties.Items.Add("4", "4")
        cmbDB001745.Properties.Items.Add("5", "5")
        cmbDB001745.Properties.Items.Add("6", "6")
        cmbDB001745.Properties.Items.Add("7", "7")

        cmbDB001743.Properties.Items.Clear()
        cmbDB001743.Properties.Items.Add("", "0")
        cmbDB001743.Properties.Items.Add("1", "1")
        cmbDB001743.Properties.Items.Add("2", "2")
        cmbDB001743.Properties.Items.Add("3", "3")
        cmbDB001743.Properties.Items.Add("4", "4")
        cmbDB001743.Properties.Items.Add("5", "5")
        cmbDB001743.Properties.Items.Add("6", "6")
        cmbDB001743.Properties.Items.Add("7", "7")

        cmbDB001741.Properties.Items.Clear()
        cmbDB001741.Properties.Items.Add("", "0")
        cmbDB001741.Properties.Items.Add("1", "1")
        cmbDB001741.Properties.Items.Add("2", "2")
        cmbDB001741.Properties.Items.Add("3", "3")
        cmbDB001741.Properties.Items.Add("4", "4")
        cmbDB001741.Properties.Items.Add("5", "5")
        cmbDB001741.Properties.Items.Add("6", "6")
        cmbDB001741.Properties.Items.Add("7", "7")

        ' cmbDB001710 and cmbDB001703 each offer one real code, 3, besides the empty "0".
        cmbDB001710.Properties.Items.Clear()
        cmbDB001710.Properties.Items.Add("", "0")
        cmbDB001710.Properties.Items.Add("3", "3")

        cmbDB001709.Properties.Items.Clear()
        ' The empty choice here is the Integer 0, not the String "0" used by the neighbouring
        ' lists. The value kept for this entry is therefore of a different type from the other
        ' entries of the same list. cmbDB001702 below is built the same way.
        cmbDB001709.Properties.Items.Add("", 0)
        ' The remaining codes 12, 13, 15, 30 and 33 are text, as in the other lists.
        cmbDB001709.Properties.Items.Add("12", "12")
        cmbDB001709.Properties.Items.Add("13", "13")
        cmbDB001709.Properties.Items.Add("15", "15")
        cmbDB001709.Properties.Items.Add("30", "30")
        cmbDB001709.Properties.Items.Add("33", "33")

        cmbDB001703.Properties.Items.Clear()
        cmbDB001703.Properties.Items.Add("", "0")
        cmbDB001703.Properties.Items.Add("3", "3")

        cmbDB001702.Properties.Items.Clear()
        cmbDB001702.Properties.Items.Add("", 0)
        cmbDB001702.Properties.Items.Add("12", "12")
        cmbDB001702.Properties.Items.Add("13", "13")
        cmbDB001702.Properties.Items.Add("15", "15")
        cmbDB001702.Properties.Items.Add("30", "30")
        cmbDB001702.Properties.Items.Add("33", "33")

        ' Entries appear in the order they are added, not sorted, so 1E sits between 1A and 1B.
        ' The two-digit codes keep their leading zero (02, 03, ...) because they are stored as
        ' text, and M1 comes last.
        cmbDC001051.Properties.Items.Clear()
        cmbDC001051.Properties.Items.Add("", "")
        cmbDC001051.Properties.Items.Add("1A", "1A")
        cmbDC001051.Properties.Items.Add("1E", "1E")
        cmbDC001051.Properties.Items.Add("1B", "1B")
        cmbDC001051.Properties.Items.Add("1C", "1C")
        cmbDC001051.Properties.Items.Add("1D", "1D")
        cmbDC001051.Properties.Items.Add("02", "02")
        cmbDC001051.Properties.Items.Add("03", "03")
        cmbDC001051.Properties.Items.Add("04", "04")
        cmbDC001051.Properties.Items.Add("05", "05")
        cmbDC001051.Properties.Items.Add("06", "06")
        cmbDC001051.Properties.Items.Add("07", "07")
        cmbDC001051.Properties.Items.Add("09", "09")
        cmbDC001051.Properties.Items.Add("11", "11")
        cmbDC001051.Properties.Items.Add("14", "14")
        cmbDC001051.Properties.Items.Add("17", "17")
        cmbDC001051.Properties.Items.Add("18", "18")
        cmbDC001051.Properties.Items.Add("19", "19")
        cmbDC001051.Properties.Items.Add("20", "20")
        cmbDC001051.Properties.Items.Add("M1", "M1")

        ' cmbDC001061 and cmbDC001062 carry the same codes D1 to D7 after the empty "".
        cmbDC001061.Properties.Items.Clear()
        cmbDC001061.Properties.Items.Add("", "")
        cmbDC001061.Properties.Items.Add("D1", "D1")
        cmbDC001061.Properties.Items.Add("D2", "D2")
        cmbDC001061.Properties.Items.Add("D3", "D3")
        cmbDC001061.Properties.Items.Add("D4", "D4")
        cmbDC001061.Properties.Items.Add("D5", "D5")
        cmbDC001061.Properties.Items.Add("D6", "D6")
        cmbDC001061.Properties.Items.Add("D7", "D7")

        cmbDC001062.Properties.Items.Clear()
        cmbDC001062.Properties.Items.Add("", "")
        cmbDC001062.Properties.Items.Add("D1", "D1")
        cmbDC001062.Properties.Items.Add("D2", "D2")
        cmbDC001062.Properties.Items.Add("D3", "D3")
        cmbDC001062.Properties.Items.Add("D4", "D4")
        cmbDC001062.Properties.Items.Add("D5", "D5")
        cmbDC001062.Properties.Items.Add("D6", "D6")
        cmbDC001062.Properties.Items.Add("D7", "D7")

        cmbDC001072.Properties.Items.Clear()
        cmbDC001072.Properties.Items.Add("", "")
        ' A single real code, M1, besides the empty choice.
        cmbDC001072.Properties.Items.Add("M1", "M1")

        ' Letter codes from B to Z with gaps, and no A entry.
        cmbDC001091.Properties.Items.Clear()
        cmbDC001091.Properties.Items.Add("", "")
        cmbDC001091.Properties.Items.Add("B", "B")
        cmbDC001091.Properties.Items.Add("C", "C")
        cmbDC001091.Properties.Items.Add("D", "D")
        cmbDC001091.Properties.Items.Add("E", "E")
        cmbDC001091.Properties.Items.Add("F", "F")
        cmbDC001091.Properties.Items.Add("G", "G")
        cmbDC001091.Properties.Items.Add("H", "H")
        cmbDC001091.Properties.Items.Add("L", "L")
        cmbDC001091.Properties.Items.Add("M", "M")
        cmbDC001091.Properties.Items.Add("N", "N")
        cmbDC001091.Properties.Items.Add("P", "P")
        cmbDC001091.Properties.Items.Add("Q", "Q")
        cmbDC001091.Properties.Items.Add("Z", "Z")


        ' Each of the five year lists (cmbLB001204, cmbLB001104, cmbLB001004, cmbLB001304,
        ' cmbLB001404) accepts only 2022, 2023 or 2024 besides the empty "0". The range is written
        ' out separately in each list, so a year outside it matches no item in any of them.
        cmbLB001204.Properties.Items.Clear()
        cmbLB001204.Properties.Items.Add("", "0")
        cmbLB001204.Properties.Items.Add("2022", "2022")
        cmbLB001204.Properties.Items.Add("2023", "2023")
        cmbLB001204.Properties.Items.Add("2024", "2024")

        cmbLB001104.Properties.Items.Clear()
        cmbLB001104.Properties.Items.Add("", "0")
        cmbLB001104.Properties.Items.Add("2022", "2022")
        cmbLB001104.Properties.Items.Add("2023", "2023")
        cmbLB001104.Properties.Items.Add("2024", "2024")

        cmbLB001004.Properties.Items.Clear()
        cmbLB001004.Properties.Items.Add("", "0")
        cmbLB001004.Properties.Items.Add("2022", "2022")
        cmbLB001004.Properties.Items.Add("2023", "2023")
        cmbLB001004.Properties.Items.Add("2024", "2024")

        cmbLB001304.Properties.Items.Clear()
        cmbLB001304.Properties.Items.Add("", "0")
        cmbLB001304.Properties.Items.Add("2022", "2022")
        cmbLB001304.Properties.Items.Add("2023", "2023")
        cmbLB001304.Properties.Items.Add("2024", "2024")

        cmbLB001404.Properties.Items.Clear()
        cmbLB001404.Properties.Items.Add("", "0")
        cmbLB001404.Properties.Items.Add("2022", "2022")
        cmbLB001404.Properties.Items.Add("2023", "2023")
        cmbLB001404.Properties.Items.Add("2024", "2024")

        ' The label is the letter, " - " and a description, and the value is the letter alone, as
        ' in cmbCATECORIEPARTICOLARI.
        cmbDB001051.Properties.Items.Clear()
        cmbDB001051.Properties.Items.Add("", "")
        cmbDB001051.Properties.Items.Add("A - cessazione del rapporto di lavoro", "A")
        cmbDB001051.Properties.Items.Add("B - aspettativa senza retribuzione", "B")
        cmbDB001051.Properties.Items.Add("C - decesso", "C")
        cmbDB001051.Properties.Items.Add("D - retribuzione insufficiente", "D")
        cmbDB001051.Properties.Items.Add("E - rimborso non effettuato in tutto o in parte per incapienza del monte ritenute", "E")
        cmbDB001051.Properties.Items.Add("F - passaggio di dipendenti senza interruzione del rapporto di lavoro", "F")

        ' COMB starts on cmbDB001341 only so that it refers to a control before the loop. The
        ' Select Case then assigns each of the six controls in turn, and the same list body runs
        ' for each. Because of this declaration, the six controls have to be compatible with
        ' ResourcesComboBoxControl.
        Dim COMB As DevExpress.XtraScheduler.UI.ResourcesComboBoxControl = cmbDB001341
        ' There is one pass per control: pass 1 fills cmbDB001341 and pass 6 fills cmbDB001351,
        ' with the control names stepping by 2 between passes.
        For i As Integer = 1 To 6
            Select Case i
                Case 1
                    COMB = cmbDB001341
                Case 2
                    COMB = cmbDB001343
                Case 3
                    COMB = cmbDB001345
                Case 4
                    COMB = cmbDB001347
                Case 5
                    COMB = cmbDB001349
                Case 6
                    COMB = cmbDB001351
            End Select
            ' Each pass clears the control it has just selected, so the six lists end up identical
            ' and a repeated call does not duplicate entries.
            COMB.Properties.Items.Clear()
            COMB.Properties.Items.Add("", "0")
            ' Labels start with the code, and the value is that number as text, so "14 Spese
            ' funebri" stores "14". The codes are not contiguous: 19, 23, 34, 37, 41, 42 and
            ' others between 48 and 99 have no entry.
            COMB.Properties.Items.Add("1 Spese sanitarie", "1")
            COMB.Properties.Items.Add("2 Spese sanitarie per familiari non a carico", "2")
            COMB.Properties.Items.Add("3 Spese sanitarie per persona con disabilità di promozione sociale", "3")
            COMB.Properties.Items.Add("4 Spese per veicoli per persona con disabilità", "4")
            COMB.Properties.Items.Add("5 Spese per l’acquisto di cani guida", "5")
            COMB.Properties.Items.Add("6 Totale spese sanitarie per le quali è stata richiesta la rateizzazione nella precedente dichiarazione", "6")
            COMB.Properties.Items.Add("7 Interessi per mutui ipotecari per acquisto abitazione principale", "7")
            COMB.Properties.Items.Add("8 Interessi per mutui ipotecari per acquisto altri immobili", "8")
            COMB.Properties.Items.Add("9 Interessi per mutui contratti nel 1997 per recupero edilizio", "9")
            COMB.Properties.Items.Add("10 Interessi per mutui ipotecari per costruzione abitazione principale", "10")
            COMB.Properties.Items.Add("11 Interessi per prestiti o mutui agrari", "11")
            ' Apart from their leading numbers, codes 12 and 13 have the same label text, as do
            ' codes 46 and 48. Only the number tells those entries apart in the list.
            COMB.Properties.Items.Add("12 Spese per istruzione ... (vedi istruzioni)", "12")
            COMB.Properties.Items.Add("13 Spese per istruzione ... (vedi istruzioni)", "13")
            COMB.Properties.Items.Add("14 Spese funebri", "14")
            COMB.Properties.Items.Add("15 Spese per addetti all’assistenza personale", "15")
            COMB.Properties.Items.Add("16 Spese per attività sportive per ragazzi (palestre, piscine ed altre strutture sportive, -1)", "16")
            COMB.Properties.Items.Add("17 Spese per intermediazione immobiliare", "17")
            COMB.Properties.Items.Add("18 Spese per canoni di locazione sostenute da studenti universitari fuori sede", "18")
            COMB.Properties.Items.Add("20 Erogazioni liberali a favore delle popolazioni colpite da calamità pubbliche o eventi straordinari", "20")
            COMB.Properties.Items.Add("21 Erogazioni liberali alle società ed associazioni sportive dilettantistiche", "21")
            COMB.Properties.Items.Add("22 Contributi associativi alle società di mutuo soccorso", "22")
            COMB.Properties.Items.Add("24 Erogazioni liberali a favore della società di cultura Biennale di Venezia", "24")
            COMB.Properties.Items.Add("25 Spese relative a beni soggetti a regime vincolistico", "25")
            COMB.Properties.Items.Add("26 Erogazioni liberali per attività culturali ed artistiche", "26")
            COMB.Properties.Items.Add("27 Erogazioni liberali a favore di enti operanti nello spettacolo", "27")
            COMB.Properties.Items.Add("28 Erogazioni liberali a favore di fondazioni operanti nel settore musicale", "28")
            COMB.Properties.Items.Add("29 Spese veterinarie", "29")
            COMB.Properties.Items.Add("30 Spese sostenute per servizi di interpretariato dai soggetti riconosciuti sordomuti", "30")
            COMB.Properties.Items.Add("31 Erogazioni liberali a favore degli istituti scolastici di ogni ordine e grado", "31")
            COMB.Properties.Items.Add("32 Spese relative ai contributi versati per il riscatto degli anni di laurea dei familiari a carico", "32")
            COMB.Properties.Items.Add("33 Spese per asili nido", "33")
            COMB.Properties.Items.Add("35 Erogazioni liberali al fondo per l’ammortamento di titoli di Stato", "35")
            COMB.Properties.Items.Add("36 Premi per assicurazioni sulla vita e contro gli infortuni", "36")
            COMB.Properties.Items.Add("38 Premi relativi alle assicurazioni finalizzata alla tutela delle persone con disabilità grava", "38")
            COMB.Properties.Items.Add("39 Premi per assicurazioni per rischio di non autosufficienza", "39")
            COMB.Properties.Items.Add("40 Spese sostenute per l’acquisto degli abbonamenti ai servizi di trasporto pubblico locale, regionale e interregionale", "40")
            COMB.Properties.Items.Add("43 Premi relativi alle assicurazioni aventi per oggetto il rischio di eventi calamitosi", "43")
            COMB.Properties.Items.Add("44 Spese mediche sostenute in favore dei minori o di maggiorenni con Disturbo Specifico dell’Apprendimento (DSA, -1)", "44")
            COMB.Properties.Items.Add("45 Spese di iscrizione annuale e abbonamento di ragazzi a conservatori di musica, altra formazione artistica, musicale...", "45")
            COMB.Properties.Items.Add("46 Interessi per mutui ipotecari ... (vedi istruzioni)", "46")
            COMB.Properties.Items.Add("47 Interessi per prestiti o mutui agrari stipulati da 1 gennaio 2022", "47")
            COMB.Properties.Items.Add("48 Interessi per mutui ipotecari ... (vedi istruzioni)", "48")
            COMB.Properties.Items.Add("61 Erogazioni liberali a favore delle ONLUS", "61")
            COMB.Properties.Items.Add("62 Erogazioni liberali a favore dei partiti politici", "62")
            COMB.Properties.Items.Add("71 Erogazioni liberali in denaro o in natura a favore delle ONLUS E APS", "71")
            COMB.Properties.Items.Add("72 Erogazioni liberali in denaro o in natura finalizzate a finanziare gli interventi di contenimento e gestione dell'emergenza Covid 19", "72")
            COMB.Properties.Items.Add("76 Erogazioni liberali in denaro o in natura a favore delle organizzazioni di volontariato (OV, -1)", "76")
            COMB.Properties.Items.Add("81 Premi relativi alle assicurazioni aventi per oggetto il rischio di eventi calamitosi", "81")
            COMB.Properties.Items.Add("99 Altri oneri detraibili", "99")
        Next


        ' cmbDB001411 is filled directly, outside the loops, with the empty "0" and the codes 1 to
        ' 3.
        cmbDB001411.Properties.Items.Clear()
        cmbDB001411.Properties.Items.Add("", "0")
        cmbDB001411.Properties.Items.Add("1 - per i soggetti per i quali è prevista la ded. dei contr. vers. per un imp. non sup. a e.5164,57", "1")
        cmbDB001411.Properties.Items.Add("2 - per i soggetti iscr. a forme pens. per le quali è stato accertato lo squilibrio finanziario ed approvato il piano di riequilibrio da parte del Ministero del Lavoro e delle Politiche Sociali", "2")
        cmbDB001411.Properties.Items.Add("3 - per i lavoratori di prima occupazione successiva alla data di entrata in vigore del D.Lgs. n. 252 del 5 dicembre 2005", "3")

        ' COMB is reused for a second group of three controls: cmbDB001432, cmbDB001434 and
        ' cmbDB001436. After the first loop it still points at cmbDB001351, but pass 1 reassigns
        ' it before anything is cleared or added.
        For i As Integer = 1 To 3
            Select Case i
                Case 1
                    COMB = cmbDB001432
                Case 2
                    COMB = cmbDB001434
                Case 3
                    COMB = cmbDB001436
            End Select
            ' Each of the three lists is rebuilt from empty, so all three end with the same
            ' entries.
            COMB.Properties.Items.Clear()
            COMB.Properties.Items.Add("", "0")
            ' The codes in this list are 1 to 7, 9, 10 and 21, with no entry for 8.
            COMB.Properties.Items.Add("1 Contributi previdenziali e assistenziali versati in ottemperanza a disposizioni di legge, nonché i contributi volontari versati alla gestione della forma pensionistica obbligatoria di appartenenza", "1")
            COMB.Properties.Items.Add("2 Assegni periodici corrisposti al coniuge", "2")
            COMB.Properties.Items.Add("3 Contributi per gli addetti domestici e familiari", "3")
            COMB.Properties.Items.Add("4 Erogazioni liberali a favore di istituzioni religiose", "4")
            COMB.Properties.Items.Add("5 Spese mediche e di assistenza specifica per persone con disabilità", "5")
            COMB.Properties.Items.Add("6 Contributi versati ai fondi integrativi al Servizio sanitario nazionale", "6")
            COMB.Properties.Items.Add("7 Contributi, donazioni e le oblazioni erogate alle organizzazioni non governative (ONG, -1) riconosciute idonee, che operano nel campo della cooperazione con i Paesi in via di sviluppo", "7")
            COMB.Properties.Items.Add("9 Erogazioni liberali in denaro a favore di enti universitari, di ricerca pubblica e di quelli vigilati nonché degli enti parco regionali e nazionali", "9")
            COMB.Properties.Items.Add("10 Somme che in precedenti periodi d’imposta sono state assoggettate a tassazione, anche separata, e che nel 2019 sono state restituite al soggetto erogatore", "10")
            ' Six consecutive entries, each with a different label, all store "21". Once one of
            ' them is chosen, the stored value alone does not tell which of the six labels was
            ' selected.
            COMB.Properties.Items.Add("21 Assegni periodici corrisposti in forza di testamento o donazione modale e nella misura in cui risultano da provvedimenti dell’autorità giudiziaria, gli assegni alimentari corrisposti ai familiari indicati nell’art. 433 del c.c.", "21")
            COMB.Properties.Items.Add("21 Canoni, livelli, censi e altri oneri gravanti sui redditi degli immobili che concorrono a formare il reddito complessivo, compresi i contributi ai consorzi obbligatori per legge o in dipendenza di provvedimenti della Pubblica Amministrazione", "21")
            COMB.Properties.Items.Add("21 Indennità per perdita dell’avviamento corrisposte per disposizione di legge al conduttore in caso di cessazione della locazione di immobili urbani adibiti per usi diversi da quello di abitazione", "21")
            COMB.Properties.Items.Add("21 Erogazioni liberali per oneri difensivi dei soggetti che fruiscono del patrocinio a spese dello Stato", "21")
            COMB.Properties.Items.Add("21 Somme corrisposte ai dipendenti chiamati ad adempiere funzioni presso gli uffici elettorali in ottemperanza alla legge", "21")
            COMB.Properties.Items.Add("21 Il 50% delle spese sostenute dai genitori adottivi per l’espletamento della procedure di adozione di minori stranieri", "21")
        Next

        ' The codes skip 7 and 10, and 11 is the last entry.
        cmbDB001537.Properties.Items.Clear()
        cmbDB001537.Properties.Items.Add("", "0")
        cmbDB001537.Properties.Items.Add("1 Operazioni straordinarie con passaggio di dipendenti senza interruzione del rapporto di lavoro con estinzione del precedente sostituto", "1")
        cmbDB001537.Properties.Items.Add("2 Successioni con prosecuzione dell’attività da parte dell’erede", "2")
        cmbDB001537.Properties.Items.Add("3 Indennità erogate dall’INAIL", "3")
        cmbDB001537.Properties.Items.Add("4 Indennità erogate dall’INPS", "4")
        cmbDB001537.Properties.Items.Add("5 Redditi corrisposti da altri soggetti e comunicati dall’erogante al sostituto d’imposta (ad esempio, compensi in natura, -1)", "5")
        cmbDB001537.Properties.Items.Add("6 Redditi corrisposti da altri soggetti e dei quali il dipendente ha chiesto di tenere conto nelle operazioni di conguaglio", "6")
        cmbDB001537.Properties.Items.Add("8 Compensi non aventi carattere fisso e continuativo conguagliati a seguito di comunicazione affettuata in base a quanto stabilito dal comma 2 articolo 29 del D.P.R. n. 600/1973", "8")
        cmbDB001537.Properties.Items.Add("9 Operazioni straordinarie con passaggio di dipendenti senza interruzione del rapporto di lavoro senza estinzione del precedente sostituto", "9")
        cmbDB001537.Properties.Items.Add("11 Altro", "11")

        ' Each label holds the letter code followed by a description, and only the single letter
        ' is stored. The letters run from A to N, with no J and no K.
        cmbDC001080.Properties.Items.Clear()
        cmbDC001080.Properties.Items.Add("", "")
        cmbDC001080.Properties.Items.Add("A ENPAB Biologo specialista ambulatoriale", "A")
        cmbDC001080.Properties.Items.Add("B ENPAM Medico specialista ambulatoriale", "B")
        cmbDC001080.Properties.Items.Add("C ENPAM Medico della Medicina dei Servizi a tempo indeterminato", "C")
        cmbDC001080.Properties.Items.Add("D ENPAM Medico dell’Emergenza territoriale a tempo indeterminato", "D")
        cmbDC001080.Properties.Items.Add("E ENPAM Medico della Continuità assistenziale a tempo indeterminato", "E")
        cmbDC001080.Properties.Items.Add("F ENPAM Transitato alla dipendenza – gestione ambulatoriali", "F")
        cmbDC001080.Properties.Items.Add("G ENPAM Transitato alla dipendenza – gestione medicina generale", "G")
        cmbDC001080.Properties.Items.Add("H ENPAP Psicologo specialista ambulatoriale", "H")
        cmbDC001080.Properties.Items.Add("I ENPAPI Infermieri iscritti alla Gestione Separata ENPAPI", "I")
        cmbDC001080.Properties.Items.Add("L ENPAV Veterinario specialista ambulatoriale", "L")
        cmbDC001080.Properties.Items.Add("M INPGI Giornalista lavoro dipendente", "M")
        cmbDC001080.Properties.Items.Add("N INPGI Giornalista lavoro parasubordinato", "N")

        ' The codes mix single letters with letter-digit pairs (L1, M1, M2, N1 to N3, O1, V1, V2)
        ' and end with ZO. Most labels separate code and text with an en dash, but V2 uses a
        ' hyphen, so the code should be taken from the stored value rather than split out of the
        ' label.
        cmbAU001001.Properties.Items.Clear()
        cmbAU001001.Properties.Items.Add("", "")
        cmbAU001001.Properties.Items.Add("A – prestazioni di lavoro autonomo rientranti nell’esercizio di arte o professione abituale;", "A")
        cmbAU001001.Properties.Items.Add("B – utilizzazione economica, da parte dell’autore o dell’inventore, di opere dell’ingegno, di brevetti industriali e di processi, formule o informazioni relativi ad esperienze acquisite in campo industriale, commerciale o scientifico;", "B")
        cmbAU001001.Properties.Items.Add("C – utili derivanti da contratti di associazione in partecipazione e da contratti di cointeressenza, quando l’apporto è costituito esclusivamente dalla prestazione di lavoro;", "C")
        cmbAU001001.Properties.Items.Add("D – utili spettanti ai soci promotori ed ai soci fondatori delle società di capitali;", "D")
        cmbAU001001.Properties.Items.Add("E – levata di protesti cambiari da parte dei segretari comunali;", "E")
        cmbAU001001.Properties.Items.Add("F – indennità corrisposte ai giudici onorari di pace e ai vice procuratori onorari;", "F")
        cmbAU001001.Properties.Items.Add("G – indennità corrisposte per la cessazione di attività sportiva professionale;", "G")
        cmbAU001001.Properties.Items.Add("H – indennità corrisposte per la cessazione dei rapporti di agenzia delle persone fisiche e delle società di persone con esclusione delle somme maturate entro il 31 dicembre 2003, già imputate per competenza e tassate come reddito d’impresa;", "H")
        cmbAU001001.Properties.Items.Add("I – indennità corrisposte per la cessazione da funzioni notarili;", "I")
        cmbAU001001.Properties.Items.Add("J – compensi corrisposti ai raccoglitori occasionali di tartufi non identificati ai fini dell’imposta sul valore aggiunto, in relazione alla cessione di tartufi;", "J")
        cmbAU001001.Properties.Items.Add("K – assegni di servizio civile di cui all’art.16 del D.lgs. n. 40 del 6 marzo 2019;", "K")
        cmbAU001001.Properties.Items.Add("L – redditi derivanti dall’utilizzazione economica di opere dell’ingegno, di brevetti industriali e di processi, formule e informazioni relativi a esperienze acquisite in campo industriale, commerciale o scientifico, che sono percepiti dagli aventi causa a titolo gratuito (ad es. eredi e legatari dell’autore e inventore, -1);", "L")
        cmbAU001001.Properties.Items.Add("L1 – redditi derivanti dall’utilizzazione economica di opere dell’ingegno, di brevetti industriali e di processi, formule e informazioni relativi a esperienze acquisite in campo industriale, commerciale o scientifico, che sono percepiti da soggetti che abbiano acquistato a titolo oneroso i diritti alla loro utilizzazione;", "L1")
        cmbAU001001.Properties.Items.Add("M – prestazioni di lavoro autonomo non esercitate abitualmente;", "M")
        cmbAU001001.Properties.Items.Add("M1 – redditi derivanti dall’assunzione di obblighi di fare, di non fare o permettere;", "M1")
        cmbAU001001.Properties.Items.Add("M2 – prestazioni di lavoro autonomo non esercitate abitualmente per le quali sussiste l’obbligo di iscrizione alla Gestione Separata ENPAPI;", "M2")
        cmbAU001001.Properties.Items.Add("N – indennità di trasferta, rimborso forfetario di spese, premi e compensi erogati:", "N")
        cmbAU001001.Properties.Items.Add("N1 – indennità di trasferta, rimborso forfetario di spese, premi e compensi erogati fino al 30 giugno 2023", "N1")
        cmbAU001001.Properties.Items.Add("N2 – redditi derivanti da prestazioni sportive oggetto di contratto diverso da quello di lavoro subordinato o da quello di collaborazione coordinata e continuativa...", "N2")
        cmbAU001001.Properties.Items.Add("N3 – redditi derivanti da prestazioni sportive oggetto di contratto diverso da quello di lavoro subordinato o da quello di collaborazione coordinata e continuativa che prevedono particolari soglie di esenzione...", "N3")
        cmbAU001001.Properties.Items.Add("O – prestazioni di lavoro autonomo non esercitate abitualmente, per le quali non sussiste l’obbligo di iscrizione alla gestione separata (Circ. INPS n. 104/2001, -1);", "O")
        cmbAU001001.Properties.Items.Add("O1 – redditi derivanti dall’assunzione di obblighi di fare, di non fare o permettere, per le quali non sussiste l’obbligo di iscrizione alla gestione separata (Circ. INPS n. 104/2001, -1);", "O1")
        cmbAU001001.Properties.Items.Add("P – compensi corrisposti a soggetti non residenti;", "P")
        cmbAU001001.Properties.Items.Add("Q – provvigioni corrisposte ad agente o rappresentante di commercio monomandatario;", "Q")
        cmbAU001001.Properties.Items.Add("R – provvigioni corrisposte ad agente o rappresentante di commercio plurimandatario;", "R")
        cmbAU001001.Properties.Items.Add("S – provvigioni corrisposte a commissionario;", "S")
        cmbAU001001.Properties.Items.Add("T – provvigioni corrisposte a mediatore;", "T")
        cmbAU001001.Properties.Items.Add("U – provvigioni corrisposte a procacciatore di affari;", "U")
        cmbAU001001.Properties.Items.Add("V – provvigioni corrisposte a incaricato per le vendite a domicilio;", "V")
        cmbAU001001.Properties.Items.Add("V1 – redditi derivanti da attività commerciali non esercitate abitualmente (ad esempio, provvigioni corrisposte per prestazioni occasionali ad agente o rappresentante di commercio, mediatore, procacciatore d’affari o incaricato per le vendite a domicilio, -1);", "V1")
        cmbAU001001.Properties.Items.Add("V2 - redditi derivanti dalle prestazioni non esercitate abitualmente rese dagli incaricati alla vendita diretta a domicilio;", "V2")
        cmbAU001001.Properties.Items.Add("W – corrispettivi erogati nel 2019 per prestazioni relative a contratti d’appalto;", "W")
        cmbAU001001.Properties.Items.Add("X – canoni corrisposti nel 2004 da società o enti residenti;", "X")
        cmbAU001001.Properties.Items.Add("Y – canoni corrisposti dal 1° gennaio 2005 al 26 luglio 2005 da società o enti residenti;", "Y")
        cmbAU001001.Properties.Items.Add("ZO – titolo diverso dai precedenti.", "ZO")

        ' This list has no empty entry. Its first item already stores "0" and carries a label, so
        ' every choice here shows descriptive text.
        cmbAU001006.Properties.Items.Clear()
        cmbAU001006.Properties.Items.Add("0 - Redditi soggetti a ritenuta", "0")
        cmbAU001006.Properties.Items.Add("2 - somme che non hanno concorso a formare il reddito imponibile (90% dell’ammontare erogato, -1), relativo ai compensi percepiti dai docenti e dai ricercatori in base a quanto stabilito dal ...", "2")
        cmbAU001006.Properties.Items.Add("4 - somme corrisposte che non hanno concorso a formare il reddito imponibile (50% dell’ammontare erogato, -1), relative ai compensi percepiti dai lavoratori impatriati rientrati in Italia dall’estero ...", "4")
        cmbAU001006.Properties.Items.Add("6 - somme corrisposte che non hanno concorso a formare il reddito imponibile (70% dell’ammontare erogato, -1), relative ai compensi percepiti dai lavoratori impatriati, in base a quanto stabilito ...", "6")
        cmbAU001006.Properties.Items.Add("8 - somme corrisposte che non hanno concorso a formare il reddito imponibile (90% dell'ammontare erogato, -1), relative ai compensi percepiti dai lavoratori impatriati, in base a quanto stabilito ...", "8")
        cmbAU001006.Properties.Items.Add("9 - somme corrisposte che non hanno concorso a formare il reddito imponibile (50% dell'ammontare erogato, -1), relative ai compensi percepiti dai lavoratori impatriati che hanno trasferito la residenza ...", "9")
        cmbAU001006.Properties.Items.Add("13 - somme che non hanno concorso a formare il reddito imponibile (50% dell'ammontare erogato, -1), relative ai compensi percepiti dai lavoratori impatriati rientrati prima del 30 aprile 2019 che hanno ...", "13")
        cmbAU001006.Properties.Items.Add("14 - somme che non hanno concorso a formare il reddito imponibile (90% dell'ammontare erogato, -1), relative ai compensi percepiti dai lavoratori impatriati rientrati prima del 30 aprile 2019 che hanno ...", "14")
        cmbAU001006.Properties.Items.Add("15 - somme che non hanno concorso a formare il reddito imponibile (90% dell'ammontare erogato, -1), relative ai compensi percepiti dai lavoratori impatriati rientrati prima del 30 aprile 2020 che hanno ...", "15")
        ' Codes jump from 15 to 20, and 20 to 24 follow one after another.
        cmbAU001006.Properties.Items.Add("20 - nel caso di redditi esentati in tutto o in parte da imposizione in Italia in quanto il percipiente risiede in uno Stato estero con cui è in vigore una convenzione per evitare le doppie imposizioni in materia di imposte dirette;", "20")
        cmbAU001006.Properties.Items.Add("21 - erogazione di altri redditi non soggetti a ritenuta", "21")
        cmbAU001006.Properties.Items.Add("22 - erogazione di redditi esenti ovvero di somme che non costituiscono reddito", "22")
        cmbAU001006.Properties.Items.Add("23 - Assegni di servizio civile universale di cui all'art. 16 del D.lgs. n. 40 del 2017 per i quali la norma ha previsto la loro esenzione", "23")
        cmbAU001006.Properties.Items.Add("24 - compensi, non assoggettati a ritenuta d'acconto, corrisposti ai soggetti in regime forfetario di cui all’articolo 1, della L. 190/2014.", "24")

        ' Letter codes from P to Z with gaps, and the unset value stored as "".
        cmbAU001033.Properties.Items.Clear()
        cmbAU001033.Properties.Items.Add("", "")
        cmbAU001033.Properties.Items.Add("P - ENPAM Pediatra di libera scelta", "P")
        cmbAU001033.Properties.Items.Add("Q - ENPAM Medico specialista esterno", "Q")
        cmbAU001033.Properties.Items.Add("S - ENPAM Medico della continuità assistenziale a tempo determinato", "S")
        cmbAU001033.Properties.Items.Add("T - ENPAM Medico fiscale INPS", "T")
        cmbAU001033.Properties.Items.Add("U - ENPAM Medico operante presso struttura accreditata SSN ", "U")
        cmbAU001033.Properties.Items.Add("V - ENPAPI Infermieri prestatori d’opera occasionali", "V")
        cmbAU001033.Properties.Items.Add("Z - INPS Gestione ex Enpals", "Z")

        ' COMBODB602 starts on cmbDB602001, and the loop reassigns it to one of eight controls per
        ' pass: cmbDB602001 on pass 1 through cmbDB609001 on pass 8.
        Dim COMBODB602 As DevExpress.XtraScheduler.UI.ResourcesComboBoxControl = cmbDB602001
        For i As Integer = 1 To 8
            Select Case i
                Case 1
                    COMBODB602 = cmbDB602001
                Case 2
                    COMBODB602 = cmbDB603001
                Case 3
                    COMBODB602 = cmbDB604001
                Case 4
                    COMBODB602 = cmbDB605001
                Case 5
                    COMBODB602 = cmbDB606001
                Case 6
                    COMBODB602 = cmbDB607001
                Case 7
                    COMBODB602 = cmbDB608001
                Case 8
                    COMBODB602 = cmbDB609001
            End Select
            ' Clearing first keeps the list at its defined entries when RiempiCombo runs again.
            COMBODB602.Properties.Items.Clear()
            COMBODB602.Properties.Items.Add("", "")
            ' F and D go into every one of the eight lists, in that order, after the empty "".
            COMBODB602.Properties.Items.Add("F", "F")
            COMBODB602.Properties.Items.Add("D", "D")
            ' Only passes 2 to 8 add the A code. So cmbDB602001 offers just the empty entry, F and
            ' D, while the other seven lists also offer A.
            If i > 1 Then COMBODB602.Properties.Items.Add("A", "A")
        Next i

        ' Exit Sub keeps the normal path from running into the error handler below.
        Exit Sub
ERR_RiempiCombo:
        ' The handler first puts the pointer back to the default cursor, whatever it was set to
        ' when the error occurred.
        Cursor.Current = Cursors.Default
        ' GestioneERRORE receives the error number, its description and the routine name. Any
        ' answer other than "N" resumes at the statement after the failing one, so the later lists
        ' are still filled. With "N" the routine ends here, and lists after the failure keep
        ' whatever items they had before the call.
        If GestioneERRORE(Err.Number, Err.Description, "RiempiCombo", True) <> "N" Then
            Resume Next
        End If
    End Sub

End Class
