' Reads one submission's data from the database and hands it, page by page, to the CreaFoglio1 to
' CreaFoglio15 routines of the same class. IniziaStampa opens the connection through ApriDataBase
' and checks the templates with ControllaEsistenzaModelli. It then loads the company row and the
' header row into local string arrays and shared fields, and only after that walks the recipients.
' For each recipient row of table D it builds page 3, then one set of pages 4 to 13 per G1 module
' that has matching G2, G3 and G4 rows, then one page 14 per H row and one page 15 per L row. A
' test branch instead sends placeholder values to every page once, and every error goes to one
' handler that either resumes or closes everything and returns False.
Imports System.Windows.Forms
Imports ZallaFenGestioneErrore

Partial Public Class clsStampaModelloOrdinario

    ''' <summary>
    ''' Returns True when the run completes, or when the user chooses to resume after each error.
    ''' Returns the False from ControllaEsistenzaModelli when the template check fails, and False
    ''' when the error handler stops the run. Idc goes through CLng into every query, so it must
    ''' hold a whole number. CodiceAzienda has each single quote doubled before it enters SQL text.
    ''' Progressivo 0 means all recipients. CampoDOrdinamento names the sort column of the recipient
    ''' query. CampoOrdinamentoDaStampare, when not empty, keeps only the rows whose sort column
    ''' equals it.
    ''' </summary>
    Public Function IniziaStampa(ByVal Path As String, ByVal Idc As String, ByVal iStringaConnessioneDB As String, ByVal CodiceAzienda As String, ByVal Progressivo As Long, ByVal CampoDOrdinamento As String, ByVal CampoOrdinamentoDaStampare As String) As Boolean

        ' The result starts as True. The template check below replaces it, and only the end of the
        ' error handler sets it to False.
        IniziaStampa = True

        ' Unstructured handling covers the whole body, nested loops included. Any runtime error,
        ' for example CLng failing on a non-numeric Idc, jumps to DichErr. There the answer from
        ' GestioneERRORE decides between resuming at the next statement and shutting everything
        ' down.
        On Error GoTo DichErr
        ' Each Dim X(n) gives n + 1 slots, numbered 0 to n. Every bound is at least the highest
        ' index written below, because the fill code uses the field number as the array index. For
        ' example, Mod_CU_Quadr_ED is written up to slot 920 from field DF001920. Most of these
        ' arrays are sparse: only the index ranges named in the fill loops get data, and the other
        ' slots keep whatever the clearing call leaves in them.
        Dim ID(24) As String
        Dim Cont(9) As String
        Dim ADT(42) As String
        Dim Quadro_BenefForest(166) As String
        Dim Quadro_ECC(427) As String
        Dim Quadro_DETRV(550) As String
        Dim Mod_CU_Quadr_D2(66) As String
        Dim Mod_CU_Quadr_2_3(683) As String
        Dim Mod_CU_Quadr_RU_6_7(786) As String
        Dim Mod_CU_Quadr_RU_8(73) As String
        Dim Mod_CU_Quadr_SC_RT_RV_F2_F7(96) As String
        Dim Mod_CU_Quadr_RU_F2_F7(873) As String
        Dim Mod_CU_Quadr_ED(920) As String
        Dim Mod_CU_Quadr_Q(55) As String
        Dim Mod_CU_Quadr_R(421) As String
        Dim Mod_CU_Quadr_LC(138) As String
        ' These are seven marker arrays for page 9, each filled only at indexes 1 to 12. Each slot
        ' holds one marker derived from one character of a code value read from G2, G3 or G4.
        Dim CFFirmaInterm(12) As String
        Dim COMUNEFirmaInterm(12) As String
        Dim CTRFirmaInterm(12) As String
        Dim IndirFirmaInterm(12) As String
        Dim CAPFirmaInterm(12) As String
        Dim PRFirmaInterm(12) As String
        Dim CFUnivFirmaInterm(12) As String
        ' Both arrays hold one character per slot from index 1 to 16. CFRSDefault is the character
        ' array handed to page 2 when the CT query finds no contact row.
        Dim RCFRS(16) As String
        Dim CFRSDefault(16) As String
        ' These company values start as empty strings, and the header and recipient pages receive
        ' them that way when no AB_AZIENDE row matches.
        Dim CODRUOLOTRASMETT As String = ""
        Dim RCODICECARICA As String = ""
        Dim RCOGNOME As String = ""
        Dim RNOME As String = ""
        Dim COMUNEAZ As String = ""
        Dim PRAZ As String = ""
        Dim CAPAZ As String = ""
        Dim IND_AZ As String = ""
        Dim COD_ATTIVITA As String = ""
        Dim COD_SEDE As String = ""
        Dim DATAFIRMA As String = ""
        ' The recordsets are declared and created here, outside every loop, so the error handler
        ' can reach each one through ChiudiRecordset whatever stage failed. The code below
        ' replaces them with new instances before each query.
        Dim rsADT As New ADODB.Recordset
        Dim br As New ADODB.Recordset
        Dim br_2 As New ADODB.Recordset
        Dim br_3 As New ADODB.Recordset
        Dim br_4 As New ADODB.Recordset
        Dim RCASIPARTICOLARI As String = ""
        Dim CFZSOSTSUBEN As String = ""

        'ESTRAGGO TUTTI I CAMPI DI ANAGRAFICA ISTITUTO EROGANTI COMUNI IN TABELLA FRONTESPIZIO E DETTAGLIO

        PDFPrincipale = New DevExpress.Pdf.PdfDocumentProcessor
        ' PathModelli and IDs are shared fields filled from the arguments before anything else
        ' runs. Path also goes to the template check two lines down.
        PathModelli = Path
        IDs = Idc
        ' Every query below passes Base as its connection, so this call must come before any
        ' recordset is opened.
        Call ApriDataBase(iStringaConnessioneDB)
        ' When the template check returns False the whole body is skipped. Base is still closed at
        ' the normal exit below, and the function returns False.
        IniziaStampa = ControllaEsistenzaModelli(Path)
        If IniziaStampa Then

            ' These slots are blank on the real path; the test branch overwrites them with digits.
            For contatore = 0 To 16
                CFRSDefault(contatore) = "" '08/11/2022
            Next contatore

            ' The filter is a shared field appended to the recipient query on D. A nonzero
            ' Progressivo such as 7 limits the run to the D rows with PROGRESSIVO=7.
            If Progressivo <> 0 Then
                FiltroSingoloprogessivo = " AND PROGRESSIVO=" & Progressivo & " "
            End If

            ' The wait cursor is shown before the first query. Both the normal exit and the error
            ' handler set it back to the default.
            Cursor.Current = Cursors.WaitCursor
            frmProg = New frmProgresso
            frmProg.Show()
            'VERIFICO SSE L'AMBIENTE IN USO è DI PROVA
            Dim bAmbienteProva As Boolean
            Prova = False
            ' Test mode is offered only when one specific solution file exists on the local disk.
            ' On any other machine this check is False and the prompt never appears.
            bAmbienteProva = System.IO.File.Exists("C:\Lavori\ZallaFen\CU2024\CU2024.sln")
            If bAmbienteProva Then
                ' DefaultButton2 makes No the default, so pressing Enter goes on with the real
                ' print.
                If MsgBox("Stampa di prova?", MsgBoxStyle.Information + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "") = MsgBoxResult.Yes Then
                    Prova = True
                    ' In test mode each slot holds its own index as text, "0" to "16", instead of
                    ' a blank.
                    For contatore = 0 To 16
                        CFRSDefault(contatore) = CStr(contatore) '13/11/2022
                    Next contatore
                    ' The company and header values are set to "X" placeholders, or "XXX" for the
                    ' full company code, instead of being read from AB_AZIENDE.
                    CFAZINTERO = "XXX"
                    CFAZ(0) = "X"
                    DENOMINAZIONEAZ = "X"
                    NOMEAZ = "X"
                    TELAZ = "X"
                    EMAILAZ = "X"
                    RCFRS(0) = "X"
                    CODRUOLOTRASMETT = "X"
                    RCODICECARICA = "X"
                    RCOGNOME = "X"
                    RNOME = "X"
                    CFINTERMEDIARIO = "X"
                    COMUNEAZ = "X"
                    PRAZ = "X"
                    CAPAZ = "X"
                    IND_AZ = "X"
                    COD_ATTIVITA = "X"
                    COD_SEDE = "X"
                    RCASIPARTICOLARI = "X"

                    ' Every page array, including the shared CFAZ, goes through SvuotaCampiTest
                    ' over its full length. The last four calls start at index 1 rather than 0.
                    Call SvuotaCampiTest(ID, 0, ID.Length)
                    Call SvuotaCampiTest(CFAZ, 0, CFAZ.Length)
                    Call SvuotaCampiTest(RCFRS, 0, RCFRS.Length)
                    Call SvuotaCampiTest(Cont, 0, Cont.Length)
                    Call SvuotaCampiTest(ADT, 0, ADT.Length)
                    Call SvuotaCampiTest(Quadro_BenefForest, 0, Quadro_BenefForest.Length)
                    Call SvuotaCampiTest(Quadro_ECC, 0, Quadro_ECC.Length)
                    Call SvuotaCampiTest(Quadro_DETRV, 0, Quadro_DETRV.Length)
                    Call SvuotaCampiTest(Mod_CU_Quadr_2_3, 0, Mod_CU_Quadr_2_3.Length)
                    Call SvuotaCampiTest(Mod_CU_Quadr_RU_6_7, 0, Mod_CU_Quadr_RU_6_7.Length)
                    Call SvuotaCampiTest(Mod_CU_Quadr_D2, 0, Mod_CU_Quadr_D2.Length)
                    Call SvuotaCampiTest(Mod_CU_Quadr_RU_8, 0, Mod_CU_Quadr_RU_8.Length)
                    Call SvuotaCampiTest(CFFirmaInterm, 0, CFFirmaInterm.Length)
                    Call SvuotaCampiTest(COMUNEFirmaInterm, 0, COMUNEFirmaInterm.Length)
                    Call SvuotaCampiTest(CTRFirmaInterm, 0, CTRFirmaInterm.Length)
                    Call SvuotaCampiTest(IndirFirmaInterm, 0, IndirFirmaInterm.Length)
                    Call SvuotaCampiTest(CAPFirmaInterm, 0, CAPFirmaInterm.Length)
                    Call SvuotaCampiTest(PRFirmaInterm, 0, PRFirmaInterm.Length)
                    Call SvuotaCampiTest(CFUnivFirmaInterm, 0, CFUnivFirmaInterm.Length)
                    Call SvuotaCampiTest(Mod_CU_Quadr_SC_RT_RV_F2_F7, 0, Mod_CU_Quadr_SC_RT_RV_F2_F7.Length)
                    Call SvuotaCampiTest(Mod_CU_Quadr_RU_F2_F7, 0, Mod_CU_Quadr_RU_F2_F7.Length)
                    Call SvuotaCampiTest(Mod_CU_Quadr_ED, 1, Mod_CU_Quadr_ED.Length)
                    Call SvuotaCampiTest(Mod_CU_Quadr_Q, 1, Mod_CU_Quadr_Q.Length)
                    Call SvuotaCampiTest(Mod_CU_Quadr_LC, 1, Mod_CU_Quadr_LC.Length)
                    Call SvuotaCampiTest(Mod_CU_Quadr_R, 1, Mod_CU_Quadr_R.Length)

                    ' Each of the fifteen page routines runs exactly once with the prepared
                    ' arrays. The progressive, module and tax-code arguments are the literals "1",
                    ' "1" and "XXX", except page 4, whose module argument is "X".
                    Call CreaFoglio1(ID, CFAZ, RCFRS)
                    Call CreaFoglio2(Cont, CFAZ)
                    Call CreaFoglio3(ADT)
                    Call CreaFoglio4(Quadro_BenefForest, "1", "X", "XXX")
                    Call CreaFoglio5(Quadro_ECC, "1", "1", "XXX")
                    Call CreaFoglio6(Quadro_DETRV, "1", "1", "XXX")
                    Call CreaFoglio7(Mod_CU_Quadr_2_3, "1", "1", "XXX")
                    Call CreaFoglio8(Mod_CU_Quadr_RU_6_7, "1", "1", "XXX", Mod_CU_Quadr_D2)
                    Call CreaFoglio9(Mod_CU_Quadr_RU_8, "1", "1", "XXX", CFFirmaInterm, COMUNEFirmaInterm, CTRFirmaInterm, IndirFirmaInterm, CAPFirmaInterm, PRFirmaInterm, CFUnivFirmaInterm)
                    Call CreaFoglio10(Mod_CU_Quadr_SC_RT_RV_F2_F7, "1", "1", "XXX")
                    Call CreaFoglio11(Mod_CU_Quadr_RU_F2_F7, "1", "1", "XXX")
                    Call CreaFoglio12(Mod_CU_Quadr_ED, "1", "1", "XXX")
                    Call CreaFoglio13(Mod_CU_Quadr_Q, "1", "1", "XXX")
                    Call CreaFoglio14(Mod_CU_Quadr_LC, "1", "1", "XXX")
                    Call CreaFoglio15(Mod_CU_Quadr_R, "1", "1", "XXX")
                    ' The test run ends here without reading any data. Base is closed, the cursor
                    ' is reset, and the function keeps the True from the template check.
                    Base.Close()
                    Base = Nothing
                    Cursor.Current = Cursors.Default
                    Exit Function
                End If
            End If
            'FINE VERIFICA AMBIENTE

            '24/07/2024 MANCAVANO COGNOME E NOME TITOLARE O RAPPRESENTANTE

            rsADT = New ADODB.Recordset
            ' This reads the company row. The company code is placed between single quotes with
            ' each embedded quote doubled, so a code such as AB'C becomes 'AB''C' in the SQL text.
            ' This query and every later one open a keyset cursor with a read-only lock.
            rsADT.Open("SELECT * FROM AB_AZIENDE WHERE CodiceAz='" & Replace(CodiceAzienda, "'", "''") & "'", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            ' With no matching company, every company value below stays empty and CFAZ keeps its
            ' earlier content.
            If Not rsADT.EOF Then
                CFAZINTERO = rsADT.Fields("CF").Value '13/11/2022
                If Len(rsADT.Fields("CF").Value) > 0 Then
                    ' The company tax code is split into one character per slot, starting at index
                    ' 1; index 0 is not written here. A 16-character code fills CFAZ(1) to
                    ' CFAZ(16).
                    For contatore = 1 To Len(rsADT.Fields("CF").Value)
                        CFAZ(contatore) = Mid(rsADT.Fields("CF").Value, contatore, 1)
                    Next contatore
                End If
                ' For a person, the surname goes to DENOMINAZIONEAZ and the first name to NOMEAZ.
                ' Otherwise the business name goes to DENOMINAZIONEAZ and NOMEAZ is blanked, so
                ' later pages can use both values without checking the type again.
                If rsADT.Fields("PERSONA").Value = True Then
                    DENOMINAZIONEAZ = rsADT.Fields("COGNOME").Value '13/11/2022
                    NOMEAZ = rsADT.Fields("NOME").Value
                Else
                    DENOMINAZIONEAZ = rsADT.Fields("RS").Value
                    NOMEAZ = ""
                End If
                TELAZ = rsADT.Fields("TEL_FAX").Value
                EMAILAZ = rsADT.Fields("EMAIL").Value
                ' This uses the same one-character split as CFAZ, into RCFRS(1) onward. RCFRS has
                ' slots 0 to 16, so sixteen characters fit.
                If Len(rsADT.Fields("RCFRS").Value) > 0 Then '28/07/2023 è il codice fiscale non c'è più nel menù... va nella lista controlli. #18983
                    For contatore = 1 To Len(rsADT.Fields("RCFRS").Value)
                        RCFRS(contatore) = Mid(rsADT.Fields("RCFRS").Value, contatore, 1)
                    Next contatore
                End If
                ' The RCF column feeds CODRUOLOTRASMETT, which reaches page 1 as ID(9).
                CODRUOLOTRASMETT = rsADT.Fields("RCF").Value
                RCODICECARICA = rsADT.Fields("RCODICECARICA").Value
                RCOGNOME = rsADT.Fields("RCOGNOME").Value
                RNOME = rsADT.Fields("RNOME").Value
                CFINTERMEDIARIO = rsADT.Fields("INTCF").Value
                COMUNEAZ = rsADT.Fields("COMUNE").Value
                PRAZ = rsADT.Fields("PR").Value
                CAPAZ = rsADT.Fields("CAP").Value
                IND_AZ = rsADT.Fields("INDIRIZZO").Value
                COD_ATTIVITA = rsADT.Fields("CODICEATTIVITA").Value
                COD_SEDE = rsADT.Fields("CODICESEDE").Value
                ' Only these two company columns are tested for DBNull. When a column is null, its
                ' variable keeps its empty starting value.
                If Not IsDBNull(rsADT.Fields("RCASIPARTICOLARI").Value) Then RCASIPARTICOLARI = rsADT.Fields("RCASIPARTICOLARI").Value '05/07/2024
                If Not IsDBNull(rsADT.Fields("CFSOSTSUBENTR").Value) Then CFZSOSTSUBEN = rsADT.Fields("CFSOSTSUBENTR").Value '08/08/2024 #19196
            End If
            ' The company recordset is closed and released before the same variable is reused for
            ' the header query.
            rsADT.Close()
            rsADT = Nothing

            rsADT = New ADODB.Recordset
            ' This is the header record of the submission, matched on both ID and company code.
            ' Without it, page 1 is built from an uncleared ID array and DATAFIRMA stays empty.
            rsADT.Open("SELECT * FROM AB_FRONTESPIZIO WHERE ID=" & CLng(Idc) & "  AND CodiceAz='" & Replace(CodiceAzienda, "'", "''") & "'", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            If Not rsADT.EOF Then
                ' ID is cleared first. ID(1) and ID(2) are then set empty explicitly, because the
                ' TIPOINVIO loop below only ever sets them to "X".
                Call SvuotaCampi(ID, 0, ID.Length)
                ID(1) = "" 'Quadro C29
                ID(2) = "" 'Quadro C30
                Dim rs_Tipo As New ADODB.Recordset
                ' GROUP BY returns each distinct TIPOINVIO once across this submission's
                ' recipients. "1" marks ID(2) and "2" marks ID(1). When both kinds occur, both
                ' boxes get "X", and any other value marks neither. The comparison is made on
                ' text.
                rs_Tipo.Open("SELECT TIPOINVIO FROM D WHERE ID=" & CLng(Idc) & "  AND CodiceAz='" & Replace(CodiceAzienda, "'", "''") & "' GROUP BY TIPOINVIO", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                Do While Not rs_Tipo.EOF
                    If rs_Tipo.Fields("TIPOINVIO").Value = "1" Then
                        '01/02/2023 rsF.Fields("TIPOINVIO").Value è sempre in formato testo EBbe l'ho messo come testo
                        ID(2) = "X" 'Quadro C30
                    End If
                    If rs_Tipo.Fields("TIPOINVIO").Value = "2" Then
                        ID(1) = "X" 'Quadro C29
                    End If
                    rs_Tipo.MoveNext()
                Loop
                rs_Tipo.Close()
                ' A nonzero EVENTIECCEZIONALI is copied as text into ID(3); zero leaves the slot
                ' as cleared.
                If rsADT.Fields("EVENTIECCEZIONALI").Value <> 0 Then
                    ID(3) = rsADT.Fields("EVENTIECCEZIONALI").Value
                End If

                ' ID(4) to ID(13) repeat the company values read earlier, so the AB_AZIENDE block
                ' must run before this one. ID(11) is set empty.
                ID(4) = CFAZINTERO '13/11/2022
                ID(5) = DENOMINAZIONEAZ
                ID(6) = NOMEAZ
                ID(7) = TELAZ
                ID(8) = EMAILAZ
                ID(9) = CODRUOLOTRASMETT 'RCF
                ID(10) = RCODICECARICA
                ID(11) = ""
                ID(12) = RCOGNOME
                ID(13) = RNOME
                ' The count of forms is the sum of the three header counters, each converted with
                ' CInt. For NG=3, NH=0 and NL=2, ID(14) becomes "5".
                ID(14) = CInt(rsADT.Fields("NG").Value) + CInt(rsADT.Fields("NH").Value) + CInt(rsADT.Fields("NL").Value) 'Numero di CU
                ID(15) = rsADT.Fields("CT").Value 'Casella 3 Contrassegna Tipo
                ID(16) = ""
                ID(17) = CFINTERMEDIARIO
                ID(18) = ""
                ' TIPO_IMPEGNO is copied only when an intermediary code is present. With a blank
                ' or spaces-only INTCF, ID(18) stays empty.
                If Trim(CFINTERMEDIARIO) = "" Then

                Else
                    ID(18) = rsADT.Fields("TIPO_IMPEGNO").Value
                End If
                ID(19) = ""
                ID(20) = ""
                ID(21) = ""
                ' The commitment date is split into three slots. Day and month are padded to two
                ' digits, so day 5 and month 3 become "05" and "03", while the year is stored
                ' unpadded. An empty value, or text that IsDate rejects, leaves all three slots
                ' blank. CDate reads the text with the current culture.
                If Len(rsADT.Fields("DATAIMPEGNO").Value) > 0 Then
                    If IsDate(rsADT.Fields("DATAIMPEGNO").Value) Then
                        ID(19) = Format(CDate(rsADT.Fields("DATAIMPEGNO").Value).Day, "00")
                        ID(20) = Format(CDate(rsADT.Fields("DATAIMPEGNO").Value).Month, "00")
                        ID(21) = CDate(rsADT.Fields("DATAIMPEGNO").Value).Year
                    End If
                End If
                ' The signing date is only kept here. It is split later into ADT(40) to ADT(42)
                ' for every recipient.
                DATAFIRMA = rsADT.Fields("DATAFIRMA").Value
                ' FIRMAINT and FIRMA are shared fields that no call in this file receives as an
                ' argument. A null column gives an empty string.
                If Not IsDBNull(rsADT.Fields("FIRMASTINT").Value) Then
                    FIRMAINT = rsADT.Fields("FIRMASTINT").Value
                Else
                    FIRMAINT = ""
                End If
                If Not IsDBNull(rsADT.Fields("FIRMAST").Value) Then
                    FIRMA = rsADT.Fields("FIRMAST").Value
                Else
                    FIRMA = ""
                End If
                ' ID(22) carries the special-cases value taken from the company row.
                ID(22) = RCASIPARTICOLARI
            End If
            ' The header recordset is closed whether or not a row was found, then page 1 is
            ' produced.
            rsADT.Close()
            rsADT = Nothing
            ' Page 1 is built even when no header row exists. In that case ID has been neither
            ' cleared nor filled, because SvuotaCampi runs only inside the branch above.
            Call CreaFoglio1(ID, CFAZ, RCFRS)

            Cursor.Current = Cursors.WaitCursor
            rsADT = New ADODB.Recordset
            ' This contact row of the submission supplies page 2.
            rsADT.Open("SELECT * FROM CT WHERE ID=" & CLng(Idc) & "  AND CodiceAz='" & Replace(CodiceAzienda, "'", "''") & "'", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            If Not rsADT.EOF Then
                Call SvuotaCampi(Cont, 0, Cont.Length)
                Cont(1) = rsADT.Fields("CELLULARE").Value
                Cont(2) = rsADT.Fields("EMAIL").Value
                Cont(3) = "" 'Richiesta per l'accesso al servizio telematico gratuito
                ' A true FISCONLINE sets the box to "X"; otherwise Cont(3) stays empty from the
                ' line above.
                If rsADT.Fields("FISCONLINE").Value = True Then
                    Cont(3) = "X" '16/05/2024
                End If
                Cont(4) = rsADT.Fields("CODSEDEENTRATEL").Value
                Cont(5) = rsADT.Fields("INTCF").Value
                Cont(6) = rsADT.Fields("INTCODSEDEENTRATEL").Value
                Cont(7) = rsADT.Fields("INTCELLULARE").Value
                Cont(8) = rsADT.Fields("INTEMAIL").Value
                Call CreaFoglio2(Cont, CFAZ)
            Else
                ' Without a contact row, page 2 gets Cont as it stands and CFRSDefault in place of
                ' the company code characters. On this path every CFRSDefault slot is blank, since
                ' the test branch has already exited.
                Call CreaFoglio2(Cont, CFRSDefault)
            End If
            rsADT.Close()
            rsADT = Nothing
            ' CFSPEZZATO is a shared array. It is cleared here, and again for each recipient
            ' before CreaFoglio3 runs.
            For contatore = 1 To 16
                CFSPEZZATO(contatore) = ""
            Next contatore
            Cursor.Current = Cursors.WaitCursor
            rsADT = New ADODB.Recordset
            Dim strCampoODaStampare As String = ""
            ' The sort column name is bracket-quoted once, then reused in ORDER BY and in the
            ' optional filter; QuotaNomeCampo below does the quoting.
            Dim strCampoOrdinamento As String = QuotaNomeCampo(CampoDOrdinamento)
            ' With the value XYZ and sort column COGNOME, the filter becomes AND [COGNOME]='XYZ'.
            ' Any quote inside the value is doubled.
            If CampoOrdinamentoDaStampare <> "" Then
                strCampoODaStampare = " AND " & strCampoOrdinamento & "='" & Replace(CampoOrdinamentoDaStampare, "'", "''") & "'"
            End If
            ' This is the recipient query: rows of D for this submission and company, narrowed by
            ' the optional progressive and sort-value filters and ordered by the chosen column.
            ' The outer loop handles one recipient per row, in that order.
            rsADT.Open("SELECT * FROM D WHERE ID=" & CLng(Idc) & "  AND CodiceAz='" & Replace(CodiceAzienda, "'", "''") & "'" & FiltroSingoloprogessivo & strCampoODaStampare & " ORDER BY " & strCampoOrdinamento & "" & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            ' Each pass handles one recipient in a fixed order: page 3, then the module pages from
            ' G1 to G4, then the H pages, then the L pages. All of them are keyed by this row's
            ' PROGRESSIVO.
            Do While Not rsADT.EOF

                ' ADT is rebuilt for each recipient. Indexes 0 to 12 repeat issuer values, and
                ' indexes 13 onward come from the current D row.
                Call SvuotaCampi(ADT, 0, ADT.Length)
                ' The reference year is the literal "2023"; it is not read from any table.
                ADT(0) = "2023" 'ANNO DI RIFERIMENTO DELLA CU
                ADT(1) = CFAZINTERO '13/11/2022
                ADT(2) = DENOMINAZIONEAZ
                ADT(3) = NOMEAZ
                ADT(4) = COMUNEAZ
                ADT(5) = PRAZ
                ADT(6) = CAPAZ
                ADT(7) = IND_AZ
                ADT(8) = TELAZ
                ADT(9) = EMAILAZ
                ADT(10) = COD_ATTIVITA
                ADT(11) = COD_SEDE
                ADT(12) = CFZSOSTSUBEN
                ADT(13) = rsADT.Fields("CF").Value
                ' The array is reset before each split, so a shorter code does not keep trailing
                ' characters from the previous recipient. A 16-character code fills slots 1 to 16.
                For contatore = 1 To 16
                    CFSPEZZATO(contatore) = ""
                Next contatore
                If Len(rsADT.Fields("CF").Value) > 0 Then
                    For contatore = 1 To Len(rsADT.Fields("CF").Value)
                        CFSPEZZATO(contatore) = Mid(rsADT.Fields("CF").Value, contatore, 1)
                    Next contatore
                End If
                ADT(14) = rsADT.Fields("COGNOME").Value
                ADT(15) = rsADT.Fields("NOME").Value
                ADT(16) = rsADT.Fields("SESSO").Value
                ADT(17) = ""
                ADT(18) = ""
                ADT(19) = ""
                ' The birth date is split the same way as the commitment date. Day 9 and month 11
                ' give "09" and "11", and an empty or non-date value leaves ADT(17) to ADT(19)
                ' blank.
                If Len(rsADT.Fields("DATANASCITA").Value) > 0 Then
                    If IsDate(rsADT.Fields("DATANASCITA").Value) Then
                        ADT(17) = Format(CDate(rsADT.Fields("DATANASCITA").Value).Day, "00")
                        ADT(18) = Format(CDate(rsADT.Fields("DATANASCITA").Value).Month, "00")
                        ADT(19) = CDate(rsADT.Fields("DATANASCITA").Value).Year
                    End If
                End If
                ADT(20) = rsADT.Fields("COMUNENASCITA").Value
                ADT(21) = rsADT.Fields("PRNASCITA").Value
                ADT(22) = rsADT.Fields("CATECORIEPARTICOLARI").Value
                ADT(23) = rsADT.Fields("EVENTIECCEZ").Value
                ADT(24) = rsADT.Fields("CASIDIESCLUSIONE").Value
                '10/02/2024MANCAVA
                ADT(25) = rsADT.Fields("STATOESTERO").Value
                '#19220 MANCAVA QUI 
                ADT(26) = rsADT.Fields("COMUNE2023").Value
                ADT(27) = rsADT.Fields("PR2023").Value
                ADT(28) = rsADT.Fields("CODICECOMUNE2023").Value
                ' Only the two merger columns are tested for DBNull. When null, ADT(29) and
                ' ADT(33) keep what SvuotaCampi left in them.
                If Not IsDBNull(rsADT.Fields("FUSIONECOMUNI2023").Value) Then ADT(29) = rsADT.Fields("FUSIONECOMUNI2023").Value '05/07/2024 È CAMBIATO OGNI ANNO
                '#19220 MANCAVA 
                ADT(30) = rsADT.Fields("COMUNE2024").Value
                ADT(31) = rsADT.Fields("PR2024").Value
                ADT(32) = rsADT.Fields("CODICECOMUNE2024").Value
                If Not IsDBNull(rsADT.Fields("FUSIONECOMUNI2024").Value) Then ADT(33) = rsADT.Fields("FUSIONECOMUNI2024").Value
                '#19216 ADT(25) era numerico e ECF stringa
                ADT(34) = rsADT.Fields("RCF").Value 'COD FIS RAPP O TITOLARE
                ADT(35) = rsADT.Fields("ECF").Value
                '#19220
                ADT(36) = rsADT.Fields("ELOCALITA").Value
                ADT(37) = rsADT.Fields("EINDIRIZZO").Value
                ADT(38) = rsADT.Fields("ENORESSHUMAKER").Value
                '#19220
                ADT(39) = rsADT.Fields("ECODICESTATO").Value
                ADT(40) = ""
                ADT(41) = ""
                ADT(42) = ""
                ' The header's DATAFIRMA is split again for every recipient. If no header row was
                ' found, it is empty and the three slots stay blank.
                If Len(DATAFIRMA) > 0 Then
                    If IsDate(DATAFIRMA) Then
                        ADT(40) = Format(CDate(DATAFIRMA).Day, "00")
                        ADT(41) = Format(CDate(DATAFIRMA).Month, "00")
                        ADT(42) = CDate(DATAFIRMA).Year
                    End If
                End If
                ' Page 3 is produced once per recipient, before any module page. CFSPEZZATO has
                ' been refilled just above and is not passed here.
                Call CreaFoglio3(ADT)

                'PRIMO RECORDSET
                br = New ADODB.Recordset
                ' These are the G1 rows for this recipient, one per module, in module order. Each
                ' one drives a set of pages 4 to 13.
                br.Open("SELECT * FROM G1 WHERE ID=" & CLng(Idc) & " AND CodiceAz='" & Replace(CodiceAzienda, "'", "''") & "' AND PROGRESSIVO=" & rsADT.Fields("PROGRESSIVO").Value & " ORDER BY MODULO", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                ' Each G1 row is one module. G2, G3 and G4 are opened afresh for it and closed
                ' before MoveNext.
                Do While Not br.EOF
                    'SECONDO RECORDSET
                    br_2 = New ADODB.Recordset
                    ' G2, G3 and G4 are filtered on the same submission, company, recipient and
                    ' module. The first row of each is the one matched to the current G1 row.
                    br_2.Open("SELECT * FROM G2 WHERE ID=" & CLng(Idc) & " AND CodiceAz='" & Replace(CodiceAzienda, "'", "''") & "' AND PROGRESSIVO=" & rsADT.Fields("PROGRESSIVO").Value & " AND MODULO=" & br.Fields("MODULO").Value & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                    'TERZO RECORDSET
                    br_3 = New ADODB.Recordset
                    br_3.Open("SELECT * FROM G3 WHERE ID=" & CLng(Idc) & " AND CodiceAz='" & Replace(CodiceAzienda, "'", "''") & "' AND PROGRESSIVO=" & rsADT.Fields("PROGRESSIVO").Value & " AND MODULO=" & br.Fields("MODULO").Value & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                    'QUARTO RECORDSET
                    br_4 = New ADODB.Recordset
                    br_4.Open("SELECT * FROM G4 WHERE ID=" & CLng(Idc) & " AND CodiceAz='" & Replace(CodiceAzienda, "'", "''") & "' AND PROGRESSIVO=" & rsADT.Fields("PROGRESSIVO").Value & " AND MODULO=" & br.Fields("MODULO").Value & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

                    ' Pages 4 to 13 are built only when G2, G3 and G4 all have a row for this
                    ' module. If any is missing, nothing is printed for the module, though its
                    ' three recordsets are still closed below.
                    If br_2.EOF = False And br_3.EOF = False And br_4.EOF = False Then
                        Call SvuotaCampi(Quadro_BenefForest, 0, Quadro_BenefForest.Length)
                        ' The array index doubles as the field number. Format pads it to three
                        ' digits, so index 5 reads DB001005 and index 121 reads DB001121. Gaps
                        ' between the loops, such as 13 to 20 and 37 to 50, are not read.
                        For counter1 = 1 To 12
                            Quadro_BenefForest(counter1) = br.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        'Sezione I-1
                        For counter1 = 21 To 36
                            Quadro_BenefForest(counter1) = br.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        ' Single fields are listed one by one where the numbering skips; 53 is not
                        ' read.
                        Quadro_BenefForest(51) = br.Fields("DB001051").Value
                        Quadro_BenefForest(52) = br.Fields("DB001052").Value
                        Quadro_BenefForest(54) = br.Fields("DB001054").Value
                        Quadro_BenefForest(55) = br.Fields("DB001055").Value
                        For counter1 = 61 To 64
                            Quadro_BenefForest(counter1) = br.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        For counter1 = 71 To 75
                            Quadro_BenefForest(counter1) = br.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        For counter1 = 81 To 85
                            Quadro_BenefForest(counter1) = br.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        For counter1 = 91 To 94
                            Quadro_BenefForest(counter1) = br.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        'SEZIONE II
                        Quadro_BenefForest(101) = br.Fields("DB001101").Value
                        Quadro_BenefForest(102) = br.Fields("DB001102").Value
                        Quadro_BenefForest(111) = br.Fields("DB001111").Value
                        Quadro_BenefForest(112) = br.Fields("DB001112").Value
                        'SEZIONE III
                        'CASELLE A-H
                        For counter1 = 121 To 128
                            Quadro_BenefForest(counter1) = br.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        'Numeri anziché caselle
                        For counter1 = 131 To 133
                            Quadro_BenefForest(counter1) = br.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        'SEZIONE IV
                        Quadro_BenefForest(141) = br.Fields("DB001141").Value
                        Quadro_BenefForest(142) = br.Fields("DB001142").Value
                        Quadro_BenefForest(143) = br.Fields("DB001143").Value
                        'SEZIONE V
                        Quadro_BenefForest(151) = br.Fields("DB001151").Value
                        Quadro_BenefForest(152) = br.Fields("DB001152").Value
                        Quadro_BenefForest(153) = br.Fields("DB001153").Value
                        'SEZIONE VI
                        For counter1 = 161 To 166
                            Quadro_BenefForest(counter1) = br.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        ' Each module page receives the module's PROGRESSIVO and MODULO from G1
                        ' and the recipient's tax code from the D row.
                        Call CreaFoglio4(Quadro_BenefForest, br.Fields("PROGRESSIVO").Value, br.Fields("MODULO").Value, rsADT.Fields("CF").Value)

                        ' The ECC page follows the same index-as-field-number rule, reading from
                        ' G1: index 261 reads DB001261. Slots outside the listed ranges stay
                        ' cleared.
                        Call SvuotaCampi(Quadro_ECC, 0, Quadro_ECC.Length)
                        For counter1 = 261 To 264
                            Quadro_ECC(counter1) = br.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        For counter1 = 271 To 275
                            Quadro_ECC(counter1) = br.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        For counter1 = 281 To 285
                            Quadro_ECC(counter1) = br.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        For counter1 = 291 To 294
                            Quadro_ECC(counter1) = br.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        Quadro_ECC(301) = br.Fields("DB001301").Value
                        Quadro_ECC(302) = br.Fields("DB001302").Value
                        For counter1 = 311 To 312
                            Quadro_ECC(counter1) = br.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        For counter1 = 321 To 328
                            Quadro_ECC(counter1) = br.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        For counter1 = 331 To 333
                            Quadro_ECC(counter1) = br.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        For counter1 = 341 To 352
                            Quadro_ECC(counter1) = br.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        For counter1 = 361 To 362
                            Quadro_ECC(counter1) = br.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        Quadro_ECC(367) = br.Fields("DB001367").Value
                        ' Slot 367 and the run 369 to 385 are read, so 368 is left unread. The
                        ' later ranges skip 386 to 389 and 396.
                        For counter1 = 369 To 385
                            Quadro_ECC(counter1) = br.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        For counter1 = 390 To 395
                            Quadro_ECC(counter1) = br.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        For counter1 = 397 To 400
                            Quadro_ECC(counter1) = br.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        Quadro_ECC(403) = br.Fields("DB001403").Value
                        ' Page 5 receives this module's ECC values with the same progressive,
                        ' module and tax code as page 4.
                        Call CreaFoglio5(Quadro_ECC, br.Fields("PROGRESSIVO").Value, br.Fields("MODULO").Value, rsADT.Fields("CF").Value)

                        ' The DETRV page mixes two sources. Indexes 411 to 469 come from G1 and
                        ' indexes 470 to 526 come from G2, both with the DB001 prefix.
                        Call SvuotaCampi(Quadro_DETRV, 0, Quadro_DETRV.Length)
                        For counter1 = 411 To 413
                            Quadro_DETRV(counter1) = br.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        For counter1 = 415 To 427
                            Quadro_DETRV(counter1) = br.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        For counter1 = 431 To 444
                            Quadro_DETRV(counter1) = br.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        For counter1 = 455 To 459
                            Quadro_DETRV(counter1) = br.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        For counter1 = 461 To 469
                            Quadro_DETRV(counter1) = br.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        For counter1 = 470 To 479
                            Quadro_DETRV(counter1) = br_2.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        For counter1 = 481 To 488
                            Quadro_DETRV(counter1) = br_2.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        ' Slot 489 joins two separate columns with a dash. With A89 "12" and B89
                        ' "34" the slot holds "12-34", and with both empty it still holds "-".
                        Quadro_DETRV(489) = br_2.Fields("DB001A89").Value & "-" & br_2.Fields("DB001B89").Value
                        For counter1 = 490 To 501
                            Quadro_DETRV(counter1) = br_2.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        For counter1 = 511 To 516
                            Quadro_DETRV(counter1) = br_2.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        For counter1 = 519 To 526
                            Quadro_DETRV(counter1) = br_2.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        Call CreaFoglio6(Quadro_DETRV, br.Fields("PROGRESSIVO").Value, br.Fields("MODULO").Value, rsADT.Fields("CF").Value)

                        ' Every value on the 2_3 page comes from G2, using the same padded
                        ' index-to-field mapping.
                        Call SvuotaCampi(Mod_CU_Quadr_2_3, 0, Mod_CU_Quadr_2_3.Length)
                        For counter1 = 531 To 554
                            Mod_CU_Quadr_2_3(counter1) = br_2.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        For counter1 = 561 To 566
                            Mod_CU_Quadr_2_3(counter1) = br_2.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        For counter1 = 571 To 583
                            Mod_CU_Quadr_2_3(counter1) = br_2.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        For counter1 = 591 To 603
                            Mod_CU_Quadr_2_3(counter1) = br_2.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        For counter1 = 611 To 620
                            Mod_CU_Quadr_2_3(counter1) = br_2.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        For counter1 = 631 To 632
                            Mod_CU_Quadr_2_3(counter1) = br_2.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        For counter1 = 651 To 663
                            Mod_CU_Quadr_2_3(counter1) = br_2.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        For counter1 = 681 To 683
                            Mod_CU_Quadr_2_3(counter1) = br_2.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        Call CreaFoglio7(Mod_CU_Quadr_2_3, br.Fields("PROGRESSIVO").Value, br.Fields("MODULO").Value, rsADT.Fields("CF").Value)

                        ' Page 8 takes two arrays: RU_6_7, filled from DB001 fields, and D2, built
                        ' from the DB601 to DB609 groups that follow.
                        Call SvuotaCampi(Mod_CU_Quadr_RU_6_7, 0, Mod_CU_Quadr_RU_6_7.Length)
                        Call SvuotaCampi(Mod_CU_Quadr_D2, 0, Mod_CU_Quadr_D2.Length)
                        ' A true DB601001 is stored as the text "True"; false leaves slot 1
                        ' cleared. The 008 flags of the later groups follow the same rule.
                        If br_2.Fields("DB601001").Value = True Then
                            Mod_CU_Quadr_D2(1) = br_2.Fields("DB601001").Value
                        End If
                        Mod_CU_Quadr_D2(2) = br_2.Fields("DB601004").Value
                        Mod_CU_Quadr_D2(3) = br_2.Fields("DB601005").Value

                        ' The first code of the DB602 group picks one of two boxes: "F" marks slot
                        ' 4 and "D" marks slot 5. Any other value marks neither. Slots 6 to 10
                        ' complete this seven-slot group.
                        Select Case br_2.Fields("DB602001").Value
                            Case "F"
                                Mod_CU_Quadr_D2(4) = "X"
                            Case "D"
                                Mod_CU_Quadr_D2(5) = "X"
                        End Select
                        Mod_CU_Quadr_D2(6) = br_2.Fields("DB602004").Value
                        Mod_CU_Quadr_D2(7) = br_2.Fields("DB602005").Value
                        ' The amount slot prefers the B07 text. When that is empty, A07 is used
                        ' only if it converts to a decimal above zero. With B07 empty and A07 "0",
                        ' the slot stays cleared.
                        If Len(br_2.Fields("DB602B07").Value) > 0 Then
                            Mod_CU_Quadr_D2(8) = br_2.Fields("DB602B07").Value
                        ElseIf CDec(br_2.Fields("DB602A07").Value) > 0 Then
                            Mod_CU_Quadr_D2(8) = br_2.Fields("DB602A07").Value
                        End If
                        If br_2.Fields("DB602008").Value = True Then
                            Mod_CU_Quadr_D2(9) = br_2.Fields("DB602008").Value
                        End If
                        ' The last value of each group comes from G3 instead of G2.
                        Mod_CU_Quadr_D2(10) = br_3.Fields("DB602010").Value

                        ' Groups DB603 to DB609 each take eight slots: boxes for F, A and D, then
                        ' fields 004 and 005, the amount, the 008 flag and G3's 010. Group k
                        ' starts at slot 11 + 8 × (k − 603), so DB609 uses slots 59 to 66, the top
                        ' of the array.
                        Select Case br_2.Fields("DB603001").Value
                            Case "F"
                                Mod_CU_Quadr_D2(11) = "X"
                            Case "A"
                                Mod_CU_Quadr_D2(12) = "X"
                            Case "D"
                                Mod_CU_Quadr_D2(13) = "X"
                        End Select
                        Mod_CU_Quadr_D2(14) = br_2.Fields("DB603004").Value
                        Mod_CU_Quadr_D2(15) = br_2.Fields("DB603005").Value
                        If Len(br_2.Fields("DB603B07").Value) > 0 Then
                            Mod_CU_Quadr_D2(16) = br_2.Fields("DB603B07").Value
                        ElseIf CDec(br_2.Fields("DB603A07").Value) > 0 Then
                            Mod_CU_Quadr_D2(16) = br_2.Fields("DB603A07").Value
                        End If
                        If br_2.Fields("DB603008").Value = True Then
                            Mod_CU_Quadr_D2(17) = br_2.Fields("DB603008").Value
                        End If
                        Mod_CU_Quadr_D2(18) = br_3.Fields("DB603010").Value

                        Select Case br_2.Fields("DB604001").Value
                            Case "F"
                                Mod_CU_Quadr_D2(19) = "X"
                            Case "A"
                                Mod_CU_Quadr_D2(20) = "X"
                            Case "D"
                                Mod_CU_Quadr_D2(21) = "X"
                        End Select
                        Mod_CU_Quadr_D2(22) = br_2.Fields("DB604004").Value
                        Mod_CU_Quadr_D2(23) = br_2.Fields("DB604005").Value
                        If Len(br_2.Fields("DB604B07").Value) > 0 Then
                            Mod_CU_Quadr_D2(24) = br_2.Fields("DB604B07").Value
                        ElseIf CDec(br_2.Fields("DB604A07").Value) > 0 Then
                            Mod_CU_Quadr_D2(24) = br_2.Fields("DB604A07").Value
                        End If
                        If br_2.Fields("DB604008").Value = True Then
                            Mod_CU_Quadr_D2(25) = br_2.Fields("DB604008").Value
                        End If
                        Mod_CU_Quadr_D2(26) = br_3.Fields("DB604010").Value

                        Select Case br_2.Fields("DB605001").Value
                            Case "F"
                                Mod_CU_Quadr_D2(27) = "X"
                            Case "A"
                                Mod_CU_Quadr_D2(28) = "X"
                            Case "D"
                                Mod_CU_Quadr_D2(29) = "X"
                        End Select
                        Mod_CU_Quadr_D2(30) = br_2.Fields("DB605004").Value
                        Mod_CU_Quadr_D2(31) = br_2.Fields("DB605005").Value
                        If Len(br_2.Fields("DB605B07").Value) > 0 Then
                            Mod_CU_Quadr_D2(32) = br_2.Fields("DB605B07").Value
                        ElseIf CDec(br_2.Fields("DB605A07").Value) > 0 Then
                            Mod_CU_Quadr_D2(32) = br_2.Fields("DB605A07").Value
                        End If
                        If br_2.Fields("DB605008").Value = True Then
                            Mod_CU_Quadr_D2(33) = br_2.Fields("DB605008").Value
                        End If
                        Mod_CU_Quadr_D2(34) = br_3.Fields("DB605010").Value

                        Select Case br_2.Fields("DB606001").Value
                            Case "F"
                                Mod_CU_Quadr_D2(35) = "X"
                            Case "A"
                                Mod_CU_Quadr_D2(36) = "X"
                            Case "D"
                                Mod_CU_Quadr_D2(37) = "X"
                        End Select
                        Mod_CU_Quadr_D2(38) = br_2.Fields("DB606004").Value
                        Mod_CU_Quadr_D2(39) = br_2.Fields("DB606005").Value
                        If Len(br_2.Fields("DB606B07").Value) > 0 Then
                            Mod_CU_Quadr_D2(40) = br_2.Fields("DB606B07").Value
                        ElseIf CDec(br_2.Fields("DB606A07").Value) > 0 Then
                            Mod_CU_Quadr_D2(40) = br_2.Fields("DB606A07").Value
                        End If
                        If br_2.Fields("DB606008").Value = True Then
                            Mod_CU_Quadr_D2(41) = br_2.Fields("DB606008").Value
                        End If
                        Mod_CU_Quadr_D2(42) = br_3.Fields("DB606010").Value

                        Select Case br_2.Fields("DB607001").Value
                            Case "F"
                                Mod_CU_Quadr_D2(43) = "X"
                            Case "A"
                                Mod_CU_Quadr_D2(44) = "X"
                            Case "D"
                                Mod_CU_Quadr_D2(45) = "X"
                        End Select
                        Mod_CU_Quadr_D2(46) = br_2.Fields("DB607004").Value
                        Mod_CU_Quadr_D2(47) = br_2.Fields("DB607005").Value
                        If Len(br_2.Fields("DB607B07").Value) > 0 Then
                            Mod_CU_Quadr_D2(48) = br_2.Fields("DB607B07").Value
                        ElseIf CDec(br_2.Fields("DB607A07").Value) > 0 Then
                            Mod_CU_Quadr_D2(48) = br_2.Fields("DB607A07").Value
                        End If
                        If br_2.Fields("DB607008").Value = True Then
                            Mod_CU_Quadr_D2(49) = br_2.Fields("DB607008").Value
                        End If
                        Mod_CU_Quadr_D2(50) = br_3.Fields("DB607010").Value

                        Select Case br_2.Fields("DB608001").Value
                            Case "F"
                                Mod_CU_Quadr_D2(51) = "X"
                            Case "A"
                                Mod_CU_Quadr_D2(52) = "X"
                            Case "D"
                                Mod_CU_Quadr_D2(53) = "X"
                        End Select
                        Mod_CU_Quadr_D2(54) = br_2.Fields("DB608004").Value
                        Mod_CU_Quadr_D2(55) = br_2.Fields("DB608005").Value
                        If Len(br_2.Fields("DB608B07").Value) > 0 Then
                            Mod_CU_Quadr_D2(56) = br_2.Fields("DB608B07").Value
                        ElseIf CDec(br_2.Fields("DB608A07").Value) > 0 Then
                            Mod_CU_Quadr_D2(56) = br_2.Fields("DB608A07").Value
                        End If
                        If br_2.Fields("DB608008").Value = True Then
                            Mod_CU_Quadr_D2(57) = br_2.Fields("DB608008").Value
                        End If
                        Mod_CU_Quadr_D2(58) = br_3.Fields("DB608010").Value

                        Select Case br_2.Fields("DB609001").Value
                            Case "F"
                                Mod_CU_Quadr_D2(59) = "X"
                            Case "A"
                                Mod_CU_Quadr_D2(60) = "X"
                            Case "D"
                                Mod_CU_Quadr_D2(61) = "X"
                        End Select
                        Mod_CU_Quadr_D2(62) = br_2.Fields("DB609004").Value
                        Mod_CU_Quadr_D2(63) = br_2.Fields("DB609005").Value
                        If Len(br_2.Fields("DB609B07").Value) > 0 Then
                            Mod_CU_Quadr_D2(64) = br_2.Fields("DB609B07").Value
                        ElseIf CDec(br_2.Fields("DB609A07").Value) > 0 Then
                            Mod_CU_Quadr_D2(64) = br_2.Fields("DB609A07").Value
                        End If
                        If br_2.Fields("DB609008").Value = True Then
                            Mod_CU_Quadr_D2(65) = br_2.Fields("DB609008").Value
                        End If
                        Mod_CU_Quadr_D2(66) = br_3.Fields("DB609010").Value
                        'SEZIONE I-2
                        For counter1 = 701 To 713
                            ' RU_6_7 slots 701-713, 741-746, 761-766, 771-775 and 781-786 are read
                            ' from the G2 DB001 fields with the same number.
                            Mod_CU_Quadr_RU_6_7(counter1) = br_2.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        For counter1 = 741 To 746
                            Mod_CU_Quadr_RU_6_7(counter1) = br_2.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        For counter1 = 761 To 766
                            Mod_CU_Quadr_RU_6_7(counter1) = br_2.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        For counter1 = 771 To 775
                            Mod_CU_Quadr_RU_6_7(counter1) = br_2.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next
                        For counter1 = 781 To 786
                            Mod_CU_Quadr_RU_6_7(counter1) = br_2.Fields("DB001" & Format(counter1, "000").ToString).Value
                        Next

                        ' Page 8 receives the RU_6_7 values and the D2 box array together, with
                        ' the same module keys as the pages before it.
                        Call CreaFoglio8(Mod_CU_Quadr_RU_6_7, br.Fields("PROGRESSIVO").Value, br.Fields("MODULO").Value, rsADT.Fields("CF").Value, Mod_CU_Quadr_D2)

                        ' The page 9 array and its seven marker arrays are cleared for each
                        ' module, so markers from an earlier module do not remain.
                        Call SvuotaCampi(Mod_CU_Quadr_RU_8, 0, Mod_CU_Quadr_RU_8.Length)
                        Call SvuotaCampi(CFFirmaInterm, 0, CFFirmaInterm.Length)
                        Call SvuotaCampi(COMUNEFirmaInterm, 0, COMUNEFirmaInterm.Length)
                        Call SvuotaCampi(CTRFirmaInterm, 0, CTRFirmaInterm.Length)
                        Call SvuotaCampi(IndirFirmaInterm, 0, IndirFirmaInterm.Length)
                        Call SvuotaCampi(CAPFirmaInterm, 0, CAPFirmaInterm.Length)
                        Call SvuotaCampi(PRFirmaInterm, 0, PRFirmaInterm.Length)
                        Call SvuotaCampi(CFUnivFirmaInterm, 0, CFUnivFirmaInterm.Length)
                        'SEZIONE I
                        For counter1 = 1 To 12
                            Mod_CU_Quadr_RU_8(counter1) = br_2.Fields("DC001" & Format(counter1, "000").ToString).Value
                        Next counter1

                        ' Value 8 is trimmed and, when not blank, turned into twelve markers. Each
                        ' of its first twelve characters gives "" for "0" and "X" for anything
                        ' else, so "100000000001" marks positions 1 and 12.
                        Mod_CU_Quadr_RU_8(8) = Trim(Mod_CU_Quadr_RU_8(8))
                        If Mod_CU_Quadr_RU_8(8) <> "" Then
                            For contatore = 1 To 12
                                CFFirmaInterm(contatore) = Mid(Mod_CU_Quadr_RU_8(8), contatore, 1)
                                If CFFirmaInterm(contatore) = ("0") Then
                                    CFFirmaInterm(contatore) = ("")
                                Else
                                    CFFirmaInterm(contatore) = ("X")
                                End If
                            Next contatore
                        End If

                        'sezione 2

                        Mod_CU_Quadr_RU_8(13) = br_2.Fields("DC001A13").Value & br_2.Fields("DC001B13").Value
                        ' Slot 13 was set just above by joining DC001A13 and DC001B13 with no
                        ' separator. Slots 14 to 23 continue from G2.
                        For counter1 = 14 To 23
                            Mod_CU_Quadr_RU_8(counter1) = br_2.Fields("DC001" & Format(counter1, "000").ToString).Value
                        Next

                        'sezione 3
                        For counter1 = 24 To 52
                            Mod_CU_Quadr_RU_8(counter1) = br_3.Fields("DC001" & Format(counter1, "000").ToString).Value
                        Next
                        ' Page 9 values come from three tables: 1 to 23 from G2, 24 to 52 from G3
                        ' and 53 to 73 from G4.
                        For counter1 = 53 To 73
                            Mod_CU_Quadr_RU_8(counter1) = br_4.Fields("DC001" & Format(counter1, "000").ToString).Value
                        Next
                        ' The other six marker arrays apply the same rule to values 38, 40, 44,
                        ' 50, 60 and 70. This must run after the G3 and G4 loops above, which fill
                        ' those slots.
                        Mod_CU_Quadr_RU_8(38) = Trim(Mod_CU_Quadr_RU_8(38))
                        If Mod_CU_Quadr_RU_8(38) <> "" Then
                            For contatore = 1 To 12
                                COMUNEFirmaInterm(contatore) = Mid(Mod_CU_Quadr_RU_8(38), contatore, 1)
                                If COMUNEFirmaInterm(contatore) = ("0") Then
                                    COMUNEFirmaInterm(contatore) = ("")
                                Else
                                    COMUNEFirmaInterm(contatore) = ("X")
                                End If
                            Next contatore
                        End If
                        Mod_CU_Quadr_RU_8(40) = Trim(Mod_CU_Quadr_RU_8(40))
                        If Mod_CU_Quadr_RU_8(40) <> "" Then
                            For contatore = 1 To 12
                                CTRFirmaInterm(contatore) = Mid(Mod_CU_Quadr_RU_8(40), contatore, 1)
                                If CTRFirmaInterm(contatore) = ("0") Then
                                    CTRFirmaInterm(contatore) = ("")
                                Else
                                    CTRFirmaInterm(contatore) = ("X")
                                End If
                            Next contatore
                        End If
                        Mod_CU_Quadr_RU_8(44) = Trim(Mod_CU_Quadr_RU_8(44))
                        If Mod_CU_Quadr_RU_8(44) <> "" Then
                            For contatore = 1 To 12
                                IndirFirmaInterm(contatore) = Mid(Mod_CU_Quadr_RU_8(44), contatore, 1)
                                If IndirFirmaInterm(contatore) = ("0") Then
                                    IndirFirmaInterm(contatore) = ("")
                                Else
                                    IndirFirmaInterm(contatore) = ("X")
                                End If
                            Next contatore
                        End If
                        Mod_CU_Quadr_RU_8(50) = Trim(Mod_CU_Quadr_RU_8(50))
                        If Mod_CU_Quadr_RU_8(50) <> "" Then
                            For contatore = 1 To 12
                                CAPFirmaInterm(contatore) = Mid(Mod_CU_Quadr_RU_8(50), contatore, 1)
                                If CAPFirmaInterm(contatore) = ("0") Then
                                    CAPFirmaInterm(contatore) = ("")
                                Else
                                    CAPFirmaInterm(contatore) = ("X")
                                End If
                            Next contatore
                        End If
                        Mod_CU_Quadr_RU_8(60) = Trim(Mod_CU_Quadr_RU_8(60))
                        If Mod_CU_Quadr_RU_8(60) <> "" Then
                            For contatore = 1 To 12
                                PRFirmaInterm(contatore) = Mid(Mod_CU_Quadr_RU_8(60), contatore, 1)
                                If PRFirmaInterm(contatore) = ("0") Then
                                    PRFirmaInterm(contatore) = ("")
                                Else
                                    PRFirmaInterm(contatore) = ("X")
                                End If
                            Next contatore
                        End If
                        Mod_CU_Quadr_RU_8(70) = Trim(Mod_CU_Quadr_RU_8(70))
                        If Mod_CU_Quadr_RU_8(70) <> "" Then
                            For contatore = 1 To 12
                                CFUnivFirmaInterm(contatore) = Mid(Mod_CU_Quadr_RU_8(70), contatore, 1)
                                If CFUnivFirmaInterm(contatore) = ("0") Then
                                    CFUnivFirmaInterm(contatore) = ("")
                                Else
                                    CFUnivFirmaInterm(contatore) = ("X")
                                End If
                            Next contatore

                        End If

                        ' Page 9 receives the values and all seven marker arrays, in a fixed
                        ' argument order.
                        Call CreaFoglio9(Mod_CU_Quadr_RU_8, br.Fields("PROGRESSIVO").Value, br.Fields("MODULO").Value, rsADT.Fields("CF").Value, CFFirmaInterm, COMUNEFirmaInterm, CTRFirmaInterm, IndirFirmaInterm, CAPFirmaInterm, PRFirmaInterm, CFUnivFirmaInterm)

                        Call SvuotaCampi(Mod_CU_Quadr_SC_RT_RV_F2_F7, 0, Mod_CU_Quadr_SC_RT_RV_F2_F7.Length)
                        ' These values come from G3's DC001 fields 74 to 86 and 91 to 96; slots 87
                        ' to 90 are not read.
                        For counter1 = 74 To 86
                            Mod_CU_Quadr_SC_RT_RV_F2_F7(counter1) = br_3.Fields("DC001" & Format(counter1, "000").ToString).Value
                        Next

                        For counter1 = 91 To 96
                            Mod_CU_Quadr_SC_RT_RV_F2_F7(counter1) = br_3.Fields("DC001" & Format(counter1, "000").ToString).Value
                        Next
                        ' Page 10 uses the same module keys as the other module pages.
                        Call CreaFoglio10(Mod_CU_Quadr_SC_RT_RV_F2_F7, br.Fields("PROGRESSIVO").Value, br.Fields("MODULO").Value, rsADT.Fields("CF").Value)

                        Call SvuotaCampi(Mod_CU_Quadr_RU_F2_F7, 0, Mod_CU_Quadr_RU_F2_F7.Length)
                        ' These are DF001 fields from G3; the padded index gives DF001801 for slot
                        ' 801.
                        For counter1 = 801 To 819
                            Mod_CU_Quadr_RU_F2_F7(counter1) = br_3.Fields("DF001" & Format(counter1, "000").ToString).Value
                        Next
                        ' Slots 820-822, 835-837 and 857-859 each join a pair of A and B columns
                        ' with a dash, instead of reading a single field.
                        Mod_CU_Quadr_RU_F2_F7(820) = br_3.Fields("DF001A20").Value & "-" & br_3.Fields("DF001B20").Value
                        Mod_CU_Quadr_RU_F2_F7(821) = br_3.Fields("DF001A21").Value & "-" & br_3.Fields("DF001B21").Value
                        Mod_CU_Quadr_RU_F2_F7(822) = br_3.Fields("DF001A22").Value & "-" & br_3.Fields("DF001B22").Value
                        For counter1 = 823 To 834
                            Mod_CU_Quadr_RU_F2_F7(counter1) = br_3.Fields("DF001" & Format(counter1, "000").ToString).Value
                        Next
                        Mod_CU_Quadr_RU_F2_F7(835) = br_3.Fields("DF001A35").Value & "-" & br_3.Fields("DF001B35").Value
                        Mod_CU_Quadr_RU_F2_F7(836) = br_3.Fields("DF001A36").Value & "-" & br_3.Fields("DF001B36").Value
                        Mod_CU_Quadr_RU_F2_F7(837) = br_3.Fields("DF001A37").Value & "-" & br_3.Fields("DF001B37").Value
                        For counter1 = 838 To 853
                            Mod_CU_Quadr_RU_F2_F7(counter1) = br_3.Fields("DF001" & Format(counter1, "000").ToString).Value
                        Next
                        Mod_CU_Quadr_RU_F2_F7(854) = br_3.Fields("DF001854").Value
                        Mod_CU_Quadr_RU_F2_F7(855) = br_3.Fields("DF001855").Value
                        Mod_CU_Quadr_RU_F2_F7(856) = br_3.Fields("DF001856").Value
                        Mod_CU_Quadr_RU_F2_F7(857) = br_3.Fields("DF001A57").Value & "-" & br_3.Fields("DF001B57").Value
                        Mod_CU_Quadr_RU_F2_F7(858) = br_3.Fields("DF001A58").Value & "-" & br_3.Fields("DF001B58").Value
                        Mod_CU_Quadr_RU_F2_F7(859) = br_3.Fields("DF001A59").Value & "-" & br_3.Fields("DF001B59").Value
                        For counter1 = 860 To 873
                            Mod_CU_Quadr_RU_F2_F7(counter1) = br_3.Fields("DF001" & Format(counter1, "000").ToString).Value
                        Next
                        ' Page 11 gets the array filled from G3 just above.
                        Call CreaFoglio11(Mod_CU_Quadr_RU_F2_F7, br.Fields("PROGRESSIVO").Value, br.Fields("MODULO").Value, rsADT.Fields("CF").Value)

                        ' This clearing call starts at index 1. Slots 918 and 919 are not read
                        ' below.
                        Call SvuotaCampi(Mod_CU_Quadr_ED, 1, Mod_CU_Quadr_ED.Length)
                        Mod_CU_Quadr_ED(874) = br_3.Fields("DF001874").Value
                        Mod_CU_Quadr_ED(875) = br_3.Fields("DF001A75").Value & "-" & br_3.Fields("DF001B75").Value
                        For counter1 = 876 To 882
                            Mod_CU_Quadr_ED(counter1) = br_3.Fields("DF001" & Format(counter1, "000").ToString).Value
                        Next
                        Mod_CU_Quadr_ED(883) = br_3.Fields("DF001A83").Value & "-" & br_3.Fields("DF001B83").Value
                        For counter1 = 884 To 895
                            Mod_CU_Quadr_ED(counter1) = br_3.Fields("DF001" & Format(counter1, "000").ToString).Value
                        Next
                        Mod_CU_Quadr_ED(896) = br_3.Fields("DF001A96").Value & "-" & br_3.Fields("DF001B96").Value
                        Mod_CU_Quadr_ED(897) = br_3.Fields("DF001A97").Value & "-" & br_3.Fields("DF001B97").Value
                        For counter1 = 898 To 917
                            Mod_CU_Quadr_ED(counter1) = br_3.Fields("DF001" & Format(counter1, "000").ToString).Value
                        Next


                        Mod_CU_Quadr_ED(920) = br_3.Fields("DF001920").Value
                        ' Page 12 is built from G3's DF001 values 874 to 920.
                        Call CreaFoglio12(Mod_CU_Quadr_ED, br.Fields("PROGRESSIVO").Value, br.Fields("MODULO").Value, rsADT.Fields("CF").Value)

                        Call SvuotaCampi(Mod_CU_Quadr_Q, 0, Mod_CU_Quadr_Q.Length)
                        'CASELLA DA 1 A 53
                        Dim contatore_casella As Integer
                        ' The counter steps from 1 to 53 in step with the DN001 field numbers, so
                        ' slot 7 holds DN001007. Slots 54 and 55 are not written.
                        contatore_casella = 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001001").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001002").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001003").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001004").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001005").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001006").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001007").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001008").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001009").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001010").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001011").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001012").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001013").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001014").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001015").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001016").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001017").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001018").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001019").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001020").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001021").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001022").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001023").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001024").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001025").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001026").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001027").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001028").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001029").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001030").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001031").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001032").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001033").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001034").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001035").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001036").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001037").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001038").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001039").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001040").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001041").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001042").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001043").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001044").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001045").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001046").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001047").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001048").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001049").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001050").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001051").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001052").Value
                        contatore_casella = contatore_casella + 1
                        Mod_CU_Quadr_Q(contatore_casella) = br_3.Fields("DN001053").Value
                        contatore_casella = contatore_casella + 1


                        ' Page 13 is the last module page; the loop then moves on to the next G1
                        ' row.
                        Call CreaFoglio13(Mod_CU_Quadr_Q, br.Fields("PROGRESSIVO").Value, br.Fields("MODULO").Value, rsADT.Fields("CF").Value)
                    End If
                    ' These recordsets are closed for every module, whether or not pages were
                    ' built.
                    br_2.Close()
                    br_2 = Nothing
                    br_3.Close()
                    br_3 = Nothing
                    br_4.Close()
                    br_4 = Nothing
                    ' MoveNext is reached after the closes above, for skipped modules as well.
                    br.MoveNext()
                Loop
                br.Close()
                br = Nothing

                br = New ADODB.Recordset
                ' The H rows of the recipient are independent of G1. Each row, in module order,
                ' produces one page 14.
                br.Open("SELECT * FROM H WHERE ID=" & CLng(Idc) & " AND CodiceAz='" & Replace(CodiceAzienda, "'", "''") & "' AND PROGRESSIVO=" & rsADT.Fields("PROGRESSIVO").Value & " ORDER BY MODULO", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

                Do While Not br.EOF
                    ' The array is cleared from index 1 for each H row before the sections are
                    ' filled.
                    Call SvuotaCampi(Mod_CU_Quadr_LC, 1, Mod_CU_Quadr_LC.Length)
                    Dim i_Counter As Integer
                    ' The counter is reset at each section start, giving the filled ranges 1-22,
                    ' 29-30, 32-39, 41-42, 52-62, 71-73, 101-108 and 131-138. Slot k always reads
                    ' field AU001 followed by k padded to three digits, so slot 52 reads AU001052.
                    i_Counter = 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001001").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001002").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001003").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001004").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001005").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001006").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001007").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001008").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001009").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001010").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001011").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001012").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001013").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001014").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001015").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001016").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001017").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001018").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001019").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001020").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001021").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001022").Value
                    i_Counter = i_Counter + 1

                    'SEZIONE I
                    i_Counter = 29
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001029").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001030").Value
                    i_Counter = i_Counter + 1

                    'SEZIONE II
                    i_Counter = 32
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001032").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001033").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001034").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001035").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001036").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001037").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001038").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001039").Value
                    i_Counter = i_Counter + 1

                    'SEZIONE III
                    i_Counter = 41
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001041").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001042").Value
                    i_Counter = i_Counter + 1

                    'SEZIONE IV
                    i_Counter = 52
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001052").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001053").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001054").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001055").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001056").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001057").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001058").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001059").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001060").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001061").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001062").Value
                    i_Counter = i_Counter + 1

                    'SEZIONE V
                    i_Counter = 71
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001071").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001072").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001073").Value
                    i_Counter = i_Counter + 1

                    'SEZIONE VI
                    i_Counter = 101
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001101").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001102").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001103").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001104").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001105").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001106").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001107").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001108").Value
                    i_Counter = i_Counter + 1

                    'SEZIONE VII
                    i_Counter = 131
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001131").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001132").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001133").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001134").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001135").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001136").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001137").Value
                    i_Counter = i_Counter + 1
                    Mod_CU_Quadr_LC(i_Counter) = br.Fields("AU001138").Value
                    i_Counter = i_Counter + 1

                    ' Page 14 is keyed by the H row's own PROGRESSIVO and MODULO.
                    Call CreaFoglio14(Mod_CU_Quadr_LC, br.Fields("PROGRESSIVO").Value, br.Fields("MODULO").Value, rsADT.Fields("CF").Value)

                    br.MoveNext()
                Loop
                ' The H recordset is closed before the variable is reused for the L query.
                br.Close()
                br = Nothing

                br = New ADODB.Recordset
                ' Each L row of the recipient, in module order, produces one page 15.
                br.Open("SELECT * FROM L WHERE ID=" & CLng(Idc) & " AND CodiceAz='" & Replace(CodiceAzienda, "'", "''") & "' AND PROGRESSIVO=" & rsADT.Fields("PROGRESSIVO").Value & " ORDER BY MODULO", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)


                Do While Not br.EOF
                    Call SvuotaCampi(Mod_CU_Quadr_R, 1, Mod_CU_Quadr_R.Length)
                    ' The values form five blocks of 21, starting at 1, 101, 201, 301 and 401.
                    ' Slot 215 reads LB001215, while slots 22 to 100 and the other gaps are not
                    ' read.
                    For counter1 = 1 To 21
                        Mod_CU_Quadr_R(counter1) = br.Fields("LB001" & Format(counter1, "000").ToString).Value
                    Next
                    For counter1 = 101 To 121
                        Mod_CU_Quadr_R(counter1) = br.Fields("LB001" & Format(counter1, "000").ToString).Value
                    Next
                    For counter1 = 201 To 221
                        Mod_CU_Quadr_R(counter1) = br.Fields("LB001" & Format(counter1, "000").ToString).Value
                    Next
                    For counter1 = 301 To 321
                        Mod_CU_Quadr_R(counter1) = br.Fields("LB001" & Format(counter1, "000").ToString).Value
                    Next
                    For counter1 = 401 To 421
                        Mod_CU_Quadr_R(counter1) = br.Fields("LB001" & Format(counter1, "000").ToString).Value
                    Next
                    ' Page 15 is keyed by the L row's own PROGRESSIVO and MODULO.
                    Call CreaFoglio15(Mod_CU_Quadr_R, br.Fields("PROGRESSIVO").Value, br.Fields("MODULO").Value, rsADT.Fields("CF").Value)

                    br.MoveNext()
                Loop
                br.Close()
                br = Nothing

                ' This moves to the next recipient. The G1, H and L recordsets of the current one
                ' are already closed at this point.
                rsADT.MoveNext()
            Loop
            ' The recipient recordset is closed once every D row has been handled.
            rsADT.Close()
            rsADT = Nothing
        End If

        ' This is the normal exit, also reached when the template check fails. It closes the
        ' connection and restores the cursor.
        Base.Close()
        Base = Nothing
        Cursor.Current = Cursors.Default
        Exit Function

DichErr:

        ' When GestioneERRORE answers anything other than "N", execution resumes at the statement
        ' after the one that failed. "N" stops the run, closes the open recordsets and the
        ' connection, and IniziaStampa returns False.
        If basGestioneErrore.GestioneERRORE(Err.Number, Err.Description, "DLLStampaModello - Compare", False) <> "N" Then Resume Next
        ' Depending on where the error occurred, each recordset may be open, closed or Nothing
        ' here, so ChiudiRecordset checks before closing.
        Call ChiudiRecordset(br_4)
        Call ChiudiRecordset(br_3)
        Call ChiudiRecordset(br_2)
        Call ChiudiRecordset(br)
        Call ChiudiRecordset(rsADT)
        ' The connection gets the same check before Close, then is released.
        If Base IsNot Nothing AndAlso Base.State <> ADODB.ObjectStateEnum.adStateClosed Then Base.Close()
        Base = Nothing
        ' This is the only place where the function result becomes False after a runtime error.
        IniziaStampa = False
        Cursor.Current = Cursors.Default
    End Function

    ''' <summary>
    ''' Closes a recordset only if it exists and is not already closed, so the error handler can
    ''' call it on any local recordset.
    ''' </summary>
    Private Shared Sub ChiudiRecordset(ByVal rs As ADODB.Recordset)
        If rs IsNot Nothing AndAlso rs.State <> ADODB.ObjectStateEnum.adStateClosed Then rs.Close()
    End Sub

    ''' <summary>
    ''' Turns a column name into a bracket-quoted identifier for SQL text. Surrounding spaces are
    ''' trimmed, and an already bracketed name is unwrapped first, so COGNOME and [COGNOME] both
    ''' give [COGNOME].
    ''' </summary>
    Private Shared Function QuotaNomeCampo(ByVal NomeCampo As String) As String
        Dim Nome As String = Trim(NomeCampo)
        ' Inside a bracketed name, a doubled ]] stands for one ], so it is unescaped before the
        ' re-escaping below. For example, [A]]B] unwraps to A]B.
        If Nome.StartsWith("[") AndAlso Nome.EndsWith("]") AndAlso Nome.Length >= 2 Then
            Nome = Nome.Substring(1, Nome.Length - 2).Replace("]]", "]")
        End If
        ' Every ] is doubled and the result wrapped in brackets, so A]B becomes [A]]B]. An empty
        ' or spaces-only name yields [].
        Return "[" & Nome.Replace("]", "]]") & "]"
    End Function

End Class
