' Produces the printed model for one declaration. It first checks that the PDF templates exist. It
' then reads the company header and the frontispiece from the database, and walks each recipient
' row of table D in the requested order. For every recipient it fills string arrays indexed by
' form field number and passes them to CreaFoglio1 to CreaFoglio11: page 1 comes from D, pages 2
' to 7 from each G1 module joined with G2, G3 and G4, and further pages from H and L. Class fields
' such as Base, CFAZ, CFSPEZZATO and PDFPrincipale are shared with those builders, so ApriDataBase
' must run before any query. A test mode fills placeholders and calls each builder once.
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Runtime.InteropServices.ComTypes
Imports DevExpress.Docs
Imports DevExpress.Pdf
Imports DevExpress.Utils.Text

Partial Public Class clsStampaModelloSintetico
    ''' <summary>
    ''' Returns True when the templates are found and the run ends normally, or when the error
    ''' handler chooses to go on. Idc selects the declaration, Progressivo limits the run to one
    ''' recipient unless it is 0, and CampoDOrdinamento must name a column of table D because it
    ''' drives ORDER BY.
    ''' </summary>
    Public Function IniziaStampa(Path As String, Idc As String, iStringaConnessioneDB As String,
                                 CodiceAzienda As String, Progressivo As Long,
                                 CampoDOrdinamento As String, CampoOrdinamentoDaStampare As String) As Boolean
        ' Starts True. The template check then overwrites it, and apart from that check only the
        ' error handler sets it to False.
        IniziaStampa = True


        ' Every runtime error jumps to Errore, including the one raised on purpose for an invalid
        ' sort column.
        On Error GoTo Errore


        ' Each array is indexed by field number, so its upper bound is the highest field written.
        ' For example, foglio6(920) exists so that DF001920 can land in slot 920. VB bounds are
        ' inclusive, so foglio2(392) has 393 slots, 0 to 392.
        Dim foglio1(44) As String
        Dim foglio2(392) As String
        Dim foglio3(564) As String
        Dim foglio4(786) As String
        Dim foglio5(73) As String
        Dim foglio6(920) As String
        Dim foglio7(83) As String
        Dim foglio8(12) As String
        Dim foglio9(12) As String
        Dim foglio10(12) As String
        Dim foglio11(12) As String
        Dim foglio12(12) As String
        Dim foglio13(12) As String
        Dim foglio14(12) As String
        Dim foglio15(421) As String
        Dim foglio16(138) As String
        Dim foglio17(16) As String
        Dim foglio18(16) As String

        ' These locals hold company data read once. Both the test path and the real path fill
        ' them, and the real path copies several of them into foglio1 for every recipient.
        Dim RCF_DB_F As String = ""
        Dim RCodiceCarica_DB_F As String = ""
        Dim RCognome_DB_F As String = ""
        Dim RNome_DB_F As String = ""
        Dim COMUNE_DB_F As String = ""
        Dim PR_DB_F As String = ""
        Dim CAP_DB_F As String = ""
        Dim INDIRIZZO_DB_F As String = ""
        Dim CodiceAttività_DB_F As String = ""
        Dim CodiceSede_DB_F As String = ""
        Dim Cf_sost_subentr_DB_F As String = ""
        ' Holds the frontispiece signature date. It is split into day, month and year on each
        ' recipient's page 1.
        Dim Data As String = ""
        ' RS is reused for the company, then the frontispiece, then the D rows. G1 is reused for
        ' tables G1, H and L in turn.
        Dim RS As New ADODB.Recordset
        Dim G1 As New ADODB.Recordset
        Dim G2 As New ADODB.Recordset
        Dim G3 As New ADODB.Recordset
        Dim G4 As New ADODB.Recordset
        ' Records whether the current recipient had at least one H row. That decides whether
        ' CreaFoglio10 and CreaFoglio11 run.
        Dim bFoglio14 As Boolean = False

        ' A new PDF processor is created on each call and kept in a class field for the page
        ' builders to use.
        PDFPrincipale = New DevExpress.Pdf.PdfDocumentProcessor

        ' Stored in class fields so the other methods of the class can read the template folder
        ' and the identifier.
        PathModelli = Path
        IDs = Idc

        ' Opens the shared connection Base. Every query below, and EsisteCampoInD, depends on it,
        ' so it must come before them.
        ApriDataBase(iStringaConnessioneDB)

        ' The template check decides the result. When it is False, nothing is printed and control
        ' goes straight to closing Base.
        IniziaStampa = ControllaEsistenzaModelli(Path)

        If IniziaStampa = False Then
        Else
            Dim X As Integer

            For X = 0 To 16
                foglio18(X) = ""
            Next

            ' For example, Progressivo 15 gives " AND PROGRESSIVO=15 ", which is appended to the D
            ' query so only that recipient is printed. With 0 the filter is not assigned here and
            ' keeps its current value.
            If Progressivo <> 0 Then
                FiltroSingoloprogessivo = " AND PROGRESSIVO=" & Progressivo & " "
            End If

            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            frmProg = New frmProgresso
            frmProg.Show()
            ' Prova is a class field that is True only after the user chooses the test print
            ' below.
            Prova = False
            Dim esiste As Boolean
            ' The test-print prompt appears only when that specific file exists on the local disk.
            ' Otherwise the run goes straight to real printing.
            esiste = File.Exists("C:\Lavori\ZallaFen\CU2024\CU2024.sln")
            If esiste Then
                If MsgBox("Stampa di prova?", MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Information + MsgBoxStyle.YesNo, "") = MsgBoxResult.Yes Then
                    ' In test mode, every header value becomes a placeholder and SvuotaCampiTest
                    ' fills the arrays. Each CreaFoglio method is then called once with
                    ' progressive "1", module "1" and CF "XXX", and the database is never queried.
                    Prova = True
                    For X = 0 To 16
                        foglio18(X) = CStr(X)
                    Next X
                    CFAZINTERO = "XXX"
                    CFAZ(0) = "X"
                    DENOMINAZIONEAZ = "X"
                    NOMEAZ = "X"
                    TELAZ = "X"
                    EMAILAZ = "X"
                    foglio17(0) = "X"
                    RCF_DB_F = "X"
                    RCodiceCarica_DB_F = "X"
                    RCognome_DB_F = "X"
                    RNome_DB_F = "X"
                    CFINTERMEDIARIO = "X"
                    COMUNE_DB_F = "X"
                    PR_DB_F = "X"
                    CAP_DB_F = "X"
                    INDIRIZZO_DB_F = "X"
                    CodiceAttività_DB_F = "X"
                    CodiceSede_DB_F = "X"
                    Cf_sost_subentr_DB_F = "X"

                    SvuotaCampiTest(foglio1, 0, foglio1.Length)
                    SvuotaCampiTest(foglio2, 0, foglio2.Length)
                    SvuotaCampiTest(foglio3, 0, foglio3.Length)
                    SvuotaCampiTest(foglio4, 0, foglio4.Length)
                    SvuotaCampiTest(foglio5, 0, foglio5.Length)
                    SvuotaCampiTest(foglio6, 0, foglio6.Length)
                    ' foglio16 and foglio15 are filled from index 1, as in the real path where
                    ' foglio15 is cleared from slot 1.
                    SvuotaCampiTest(foglio16, 1, foglio16.Length)
                    SvuotaCampiTest(foglio15, 1, foglio15.Length)
                    SvuotaCampiTest(foglio7, 0, foglio7.Length)
                    SvuotaCampiTest(foglio8, 0, foglio8.Length)
                    SvuotaCampiTest(foglio9, 0, foglio9.Length)
                    SvuotaCampiTest(foglio10, 0, foglio10.Length)
                    SvuotaCampiTest(foglio11, 0, foglio11.Length)
                    SvuotaCampiTest(foglio12, 0, foglio12.Length)
                    SvuotaCampiTest(foglio13, 0, foglio13.Length)
                    SvuotaCampiTest(foglio14, 0, foglio14.Length)
                    CreaFoglio1(foglio1)
                    CreaFoglio2(foglio2, "1", "1", "XXX")
                    CreaFoglio3(foglio3, "1", "1", "XXX")
                    CreaFoglio4(foglio4, "1", "1", "XXX", foglio7)
                    CreaFoglio5(foglio5, "1", "1", "XXX", foglio8, foglio9, foglio10, foglio11, foglio12, foglio13, foglio14)
                    CreaFoglio6(foglio6, "1", "1", "XXX")
                    CreaFoglio7("annotazioni", "1", "1", "XXX")
                    CreaFoglio8(foglio16, "1", "1", "XXX")
                    CreaFoglio9(foglio15, "1", "1", "XXX")
                    CreaFoglio10(foglio1)
                    CreaFoglio11(CFSPEZZATO)
                    SvuotaCampiTest(foglio15, 1, foglio15.Length)
                    ' Leaves here with IniziaStampa still True and no recipient read.
                    Exit Function
                End If
            End If

            ' Val keeps only the leading number, so only numeric text is concatenated into the
            ' queries: "42" stays "42" and "abc" becomes "0".
            Idc = CStr(Val(Idc))
            ' Doubling single quotes lets these values sit inside single-quoted SQL literals. For
            ' example, A'B becomes A''B.
            CodiceAzienda = Replace(CodiceAzienda, "'", "''")
            CampoOrdinamentoDaStampare = Replace(CampoOrdinamentoDaStampare, "'", "''")

            RS = New ADODB.Recordset
            ' The ADO arguments 1, 1 are a keyset cursor with read-only locking. Every query in
            ' this method uses the same pair.
            RS.Open("SELECT * FROM AB_AZIENDE WHERE CodiceAz='" & CodiceAzienda & "'", Base, 1, 1)
            ' When the company is missing, the header locals keep their empty initial values and
            ' RS is still closed below.
            If RS.EOF = False Then
                CFAZINTERO = RS.Fields("CF").Value
                If Len(RS.Fields("CF").Value) > 0 Then
                    Dim TOT As Integer
                    Dim k As Integer
                    TOT = Len(RS.Fields("CF").Value)
                    ' Splits the tax code one character per slot, starting at 1 because Mid is
                    ' 1-based. For example, "AB1" gives CFAZ(1)="A", CFAZ(2)="B" and CFAZ(3)="1".
                    For k = 1 To TOT
                        CFAZ(k) = Mid(RS.Fields("CF").Value, k, 1)
                    Next k
                End If
                ' PERSONA selects the layout. A natural person uses surname plus first name;
                ' otherwise the RS column is the denomination and the first name is blank.
                If RS.Fields("PERSONA").Value = True Then
                    DENOMINAZIONEAZ = RS.Fields("COGNOME").Value
                    NOMEAZ = RS.Fields("NOME").Value
                Else
                    DENOMINAZIONEAZ = RS.Fields("RS").Value
                    NOMEAZ = ""
                End If


                TELAZ = RS.Fields("TEL_FAX").Value
                EMAILAZ = RS.Fields("EMAIL").Value
                If Len(RS.Fields("RCFRS").Value) > 0 Then
                    Dim TOT1 As Integer
                    Dim k As Integer
                    TOT1 = Len(RS.Fields("RCFRS").Value)
                    ' Splits RCFRS into foglio17 one character per slot, from index 1, in the same
                    ' way.
                    For k = 1 To TOT1
                        foglio17(k) = Mid(RS.Fields("RCFRS").Value, k, 1)
                    Next k
                End If
                RCF_DB_F = RS.Fields("RCF").Value
                RCodiceCarica_DB_F = RS.Fields("RCODICECARICA").Value
                RCognome_DB_F = RS.Fields("RCOGNOME").Value
                RNome_DB_F = RS.Fields("RNOME").Value
                CFINTERMEDIARIO = RS.Fields("INTCF").Value
                COMUNE_DB_F = RS.Fields("COMUNE").Value
                PR_DB_F = RS.Fields("PR").Value
                CAP_DB_F = RS.Fields("CAP").Value
                INDIRIZZO_DB_F = RS.Fields("INDIRIZZO").Value
                CodiceAttività_DB_F = RS.Fields("CODICEATTIVITA").Value
                CodiceSede_DB_F = RS.Fields("CODICESEDE").Value
                Cf_sost_subentr_DB_F = RS.Fields("CFSOSTSUBENTR").Value
            End If
            RS.Close()

            RS = Nothing
            RS = New ADODB.Recordset
            ' The frontispiece row for this declaration and company supplies the signature date
            ' and FIRMAST. A null FIRMAST becomes an empty FIRMA.
            RS.Open("SELECT * FROM AB_FRONTESPIZIO WHERE ID=" & Idc & "  AND CodiceAz='" & CodiceAzienda & "'", Base, 1, 1)

            If RS.EOF = False Then
                Data = RS.Fields("DATAFIRMA").Value
                If IsDBNull(RS.Fields("FIRMAST").Value) = False Then
                    FIRMA = RS.Fields("FIRMAST").Value
                Else
                    FIRMA = ""
                End If
            End If
            RS.Close()
            RS = Nothing

            Dim k1 As Integer
            ' CFSPEZZATO slots 1 to 16 are cleared here, and again for every recipient before
            ' being refilled.
            For k1 = 1 To 16
                CFSPEZZATO(k1) = ""
            Next k1


            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            RS = New ADODB.Recordset
            Dim StringaAggiuntivaDb As String = ""
            ' Optional extra filter that keeps only the D rows whose sort column equals the
            ' requested value. For example, column X with value "A" adds " AND X='A'".
            If CampoOrdinamentoDaStampare <> "" Then
                StringaAggiuntivaDb = " AND " & CampoDOrdinamento & "='" & CampoOrdinamentoDaStampare & "'"
            End If

            ' The column name cannot be passed as a quoted value, so it is checked against the
            ' real columns of D before going into WHERE and ORDER BY. An empty or unknown name
            ' raises error 5, which is handled at Errore.
            If EsisteCampoInD(CampoDOrdinamento) Then
                RS.Open("SELECT * FROM D WHERE ID=" & Idc & "  AND CodiceAz='" & CodiceAzienda & "'" & FiltroSingoloprogessivo & StringaAggiuntivaDb &
                " ORDER BY " & CampoDOrdinamento & "", Base, 1, 1)
            Else
                Err.Raise(5, "DLLStampaModello - InizioStampa", "Campo di ordinamento non valido: " & CampoDOrdinamento)
            End If

            ' One pass per recipient in sort order. Each pass emits page 1, then the module pages,
            ' then the H and L pages, before MoveNext.
            While RS.EOF = False
                ' Clearing first stops values from the previous recipient from surviving. This
                ' matters most for slots 27 and 31, which are written only when their fields are
                ' not null.
                SvuotaCampi(foglio1, 0, foglio1.Length)

                ' Slot 0 is fixed text, and slots 1 to 11 are the company header, identical for
                ' every recipient.
                foglio1(0) = "2023"
                foglio1(1) = CFAZINTERO
                foglio1(2) = DENOMINAZIONEAZ
                foglio1(3) = NOMEAZ
                foglio1(4) = COMUNE_DB_F
                foglio1(5) = PR_DB_F
                foglio1(6) = CAP_DB_F
                foglio1(7) = INDIRIZZO_DB_F
                foglio1(8) = TELAZ
                foglio1(9) = EMAILAZ
                foglio1(10) = CodiceAttività_DB_F
                foglio1(11) = CodiceSede_DB_F
                foglio1(12) = RS.Fields("CF").Value
                ' CFSPEZZATO is rebuilt from this recipient's CF. CreaFoglio11 uses it later when
                ' the recipient has no H rows.
                For k1 = 1 To 16
                    CFSPEZZATO(k1) = ""
                Next k1
                If (Len(RS.Fields("CF").Value)) > 0 Then
                    Dim TOT As Integer
                    Dim k As Integer
                    TOT = (Len(RS.Fields("CF").Value))
                    For k = 1 To TOT
                        CFSPEZZATO(k) = Mid(RS.Fields("CF").Value, k, 1)
                    Next k
                End If
                foglio1(13) = RS.Fields("COGNOME").Value
                foglio1(14) = RS.Fields("NOME").Value
                foglio1(15) = RS.Fields("SESSO").Value
                foglio1(16) = ""
                foglio1(17) = ""
                foglio1(18) = ""
                ' The birth date is split only when it is present and parses as a date. For
                ' example, 7 March 1985 gives "07", "03" and "1985", since "00" pads to two
                ' digits. Otherwise slots 16 to 18 stay empty.
                If (Len(RS.Fields("DATANASCITA").Value)) > 0 Then
                    If IsDate(RS.Fields("DATANASCITA").Value) Then
                        foglio1(16) = Format(CDate(RS.Fields("DATANASCITA").Value).Day, "00")
                        foglio1(17) = Format(CDate(RS.Fields("DATANASCITA").Value).Month, "00")
                        foglio1(18) = CDate(RS.Fields("DATANASCITA").Value).Year
                    End If
                End If
                foglio1(19) = RS.Fields("COMUNENASCITA").Value
                foglio1(20) = RS.Fields("PRNASCITA").Value
                foglio1(21) = RS.Fields("CATECORIEPARTICOLARI").Value
                foglio1(22) = RS.Fields("EVENTIECCEZ").Value
                foglio1(23) = RS.Fields("CASIDIESCLUSIONE").Value
                foglio1(24) = RS.Fields("COMUNE2023").Value
                foglio1(25) = RS.Fields("PR2023").Value
                foglio1(26) = RS.Fields("CODICECOMUNE2023").Value
                ' Fusion values are copied only when not null, so a null leaves the slot as
                ' cleared above.
                If IsDBNull(RS.Fields("FUSIONECOMUNI2023").Value) = False Then
                    foglio1(27) = RS.Fields("FUSIONECOMUNI2023").Value
                End If
                foglio1(28) = RS.Fields("COMUNE2024").Value
                foglio1(29) = RS.Fields("PR2024").Value
                foglio1(30) = RS.Fields("CODICECOMUNE2024").Value
                If IsDBNull(RS.Fields("FUSIONECOMUNI2024").Value) = False Then
                    foglio1(31) = RS.Fields("FUSIONECOMUNI2024").Value
                End If
                foglio1(32) = RS.Fields("RCF").Value
                foglio1(33) = RS.Fields("ECF").Value
                foglio1(34) = RS.Fields("ELOCALITA").Value
                foglio1(35) = RS.Fields("EINDIRIZZO").Value
                foglio1(36) = RS.Fields("ENORESSHUMAKER").Value
                foglio1(37) = RS.Fields("ECODICESTATO").Value
                foglio1(38) = ""
                foglio1(39) = ""
                foglio1(40) = ""
                ' The frontispiece signature date is split the same way into slots 38 to 40,
                ' identical for every recipient.
                If Len(Data) > 0 Then
                    If IsDate(Data) Then
                        foglio1(38) = Format(CDate(Data).Day, "00")
                        foglio1(39) = Format(CDate(Data).Month, "00")
                        foglio1(40) = CDate(Data).Year
                    End If
                End If
                foglio1(41) = RS.Fields("STATOESTERO").Value
                ' Page 1 is produced once per recipient, before any of its module pages.
                CreaFoglio1(foglio1)

                G1 = New ADODB.Recordset
                ' The modules for this recipient, joined on its PROGRESSIVO and processed in
                ' MODULO order.
                G1.Open("SELECT * FROM G1 WHERE ID=" & Idc & " AND CodiceAz='" & CodiceAzienda & "' AND PROGRESSIVO=" & RS.Fields("PROGRESSIVO").Value &
                " ORDER BY MODULO", Base, 1, 1)
                While G1.EOF = False
                    G2 = New ADODB.Recordset
                    ' G2, G3 and G4 are reopened for each module with the same keys plus MODULO,
                    ' so each holds the rows for exactly that module.
                    G2.Open("SELECT * FROM G2 WHERE ID=" & Idc & " And CodiceAz='" & CodiceAzienda & "' AND PROGRESSIVO=" & RS.Fields("PROGRESSIVO").Value & " AND MODULO=" & G1.Fields("MODULO").Value & "", Base, 1, 1)
                    G3 = New ADODB.Recordset
                    G3.Open("SELECT * FROM G3 WHERE ID=" & Idc & " And CodiceAz='" & CodiceAzienda & "' AND PROGRESSIVO=" & RS.Fields("PROGRESSIVO").Value & " AND MODULO=" & G1.Fields("MODULO").Value & "", Base, 1, 1)
                    G4 = New ADODB.Recordset
                    G4.Open("SELECT * FROM G4 WHERE ID=" & Idc & " And CodiceAz='" & CodiceAzienda & "' AND PROGRESSIVO=" & RS.Fields("PROGRESSIVO").Value & " AND MODULO=" & G1.Fields("MODULO").Value & "", Base, 1, 1)
                    ' All three tables must have a row for the module. Otherwise it produces no
                    ' pages, but the recordsets are still closed and G1 still advances.
                    If G2.EOF = False And G3.EOF = False And G4.EOF = False Then
                        ' Only selected slots are written below, and foglio7 to foglio14 only
                        ' under conditions, so all of them are cleared for each module.
                        SvuotaCampi(foglio2, 0, foglio2.Length)
                        SvuotaCampi(foglio7, 0, foglio7.Length)
                        SvuotaCampi(foglio8, 0, foglio8.Length)
                        SvuotaCampi(foglio9, 0, foglio9.Length)
                        SvuotaCampi(foglio10, 0, foglio10.Length)
                        SvuotaCampi(foglio11, 0, foglio11.Length)
                        SvuotaCampi(foglio12, 0, foglio12.Length)
                        SvuotaCampi(foglio13, 0, foglio13.Length)
                        SvuotaCampi(foglio14, 0, foglio14.Length)
                        For k1 = 1 To 12
                            ' Field names are built from the slot index: k1=7 formats as "007",
                            ' giving "DB001007". The same rule, slot number equal to the field
                            ' suffix, holds for every loop below.
                            foglio2(k1) = G1.Fields("DB001" & Format(k1, "000").ToString()).Value
                        Next
                        foglio2(21) = G1.Fields("DB001021").Value
                        foglio2(22) = G1.Fields("DB001022").Value
                        foglio2(26) = G1.Fields("DB001026").Value
                        foglio2(27) = G1.Fields("DB001027").Value
                        For k1 = 29 To 31
                            foglio2(k1) = G1.Fields("DB001" & Format(k1, "000").ToString()).Value
                        Next
                        foglio2(33) = G1.Fields("DB001033").Value
                        foglio2(34) = G1.Fields("DB001034").Value
                        foglio2(54) = G1.Fields("DB001054").Value
                        foglio2(55) = G1.Fields("DB001055").Value
                        foglio2(63) = G1.Fields("DB001063").Value
                        foglio2(64) = G1.Fields("DB001064").Value
                        foglio2(73) = G1.Fields("DB001073").Value
                        foglio2(74) = G1.Fields("DB001074").Value
                        foglio2(83) = G1.Fields("DB001083").Value
                        foglio2(84) = G1.Fields("DB001084").Value
                        foglio2(93) = G1.Fields("DB001093").Value
                        foglio2(94) = G1.Fields("DB001094").Value
                        foglio2(121) = G1.Fields("DB001121").Value
                        foglio2(122) = G1.Fields("DB001122").Value
                        foglio2(124) = G1.Fields("DB001124").Value
                        foglio2(126) = G1.Fields("DB001126").Value
                        foglio2(127) = G1.Fields("DB001127").Value
                        For k1 = 131 To 133
                            foglio2(k1) = G1.Fields("DB001" & Format(k1, "000").ToString()).Value
                        Next
                        foglio2(263) = G1.Fields("DB001263").Value
                        foglio2(264) = G1.Fields("DB001264").Value
                        foglio2(273) = G1.Fields("DB001273").Value
                        foglio2(274) = G1.Fields("DB001274").Value
                        foglio2(283) = G1.Fields("DB001283").Value
                        foglio2(284) = G1.Fields("DB001284").Value
                        foglio2(293) = G1.Fields("DB001293").Value
                        foglio2(294) = G1.Fields("DB001294").Value
                        foglio2(321) = G1.Fields("DB001321").Value
                        foglio2(322) = G1.Fields("DB001322").Value
                        foglio2(324) = G1.Fields("DB001324").Value
                        foglio2(326) = G1.Fields("DB001326").Value
                        foglio2(327) = G1.Fields("DB001327").Value
                        foglio2(331) = G1.Fields("DB001331").Value
                        foglio2(332) = G1.Fields("DB001332").Value
                        foglio2(333) = G1.Fields("DB001333").Value
                        For k1 = 341 To 352
                            foglio2(k1) = G1.Fields("DB001" & Format(k1, "000").ToString()).Value
                        Next
                        For k1 = 361 To 362
                            foglio2(k1) = G1.Fields("DB001" & Format(k1, "000").ToString()).Value
                        Next
                        foglio2(367) = G1.Fields("DB001367").Value
                        For k1 = 369 To 385
                            foglio2(k1) = G1.Fields("DB001" & Format(k1, "000").ToString()).Value
                        Next
                        For k1 = 390 To 392
                            foglio2(k1) = G1.Fields("DB001" & Format(k1, "000").ToString()).Value
                        Next
                        ' Each module page receives the module's progressive and number from G1
                        ' and the recipient's CF from RS.
                        CreaFoglio2(foglio2, G1.Fields("PROGRESSIVO").Value, G1.Fields("MODULO").Value, RS.Fields("CF").Value)

                        SvuotaCampi(foglio3, 0, foglio3.Length)

                        ' Page 3 mixes sources: slots 411 to 469 come from G1 and slots 471 to 564
                        ' from G2.
                        For k1 = 411 To 413
                            foglio3(k1) = G1.Fields("DB001" & Format(k1, "000").ToString()).Value
                        Next
                        For k1 = 415 To 423
                            foglio3(k1) = G1.Fields("DB001" & Format(k1, "000").ToString()).Value
                        Next
                        For k1 = 431 To 437
                            foglio3(k1) = G1.Fields("DB001" & Format(k1, "000").ToString()).Value
                        Next
                        For k1 = 440 To 444
                            foglio3(k1) = G1.Fields("DB001" & Format(k1, "000").ToString()).Value
                        Next
                        For k1 = 455 To 457
                            foglio3(k1) = G1.Fields("DB001" & Format(k1, "000").ToString()).Value
                        Next
                        For k1 = 462 To 465
                            foglio3(k1) = G1.Fields("DB001" & Format(k1, "000").ToString()).Value
                        Next
                        foglio3(469) = G1.Fields("DB001469").Value
                        For k1 = 471 To 476
                            foglio3(k1) = G2.Fields("DB001" & Format(k1, "000").ToString()).Value
                        Next
                        foglio3(479) = G2.Fields("DB001479").Value
                        foglio3(481) = G2.Fields("DB001481").Value
                        foglio3(482) = G2.Fields("DB001482").Value
                        foglio3(483) = G2.Fields("DB001483").Value
                        For k1 = 496 To 501
                            foglio3(k1) = G2.Fields("DB001" & Format(k1, "000").ToString()).Value
                        Next
                        For k1 = 511 To 516
                            foglio3(k1) = G2.Fields("DB001" & Format(k1, "000").ToString()).Value
                        Next
                        For k1 = 531 To 536
                            foglio3(k1) = G2.Fields("DB001" & Format(k1, "000").ToString()).Value
                        Next
                        For k1 = 538 To 546
                            foglio3(k1) = G2.Fields("DB001" & Format(k1, "000").ToString()).Value
                        Next
                        For k1 = 561 To 564
                            foglio3(k1) = G2.Fields("DB001" & Format(k1, "000").ToString()).Value
                        Next

                        CreaFoglio3(foglio3, G1.Fields("PROGRESSIVO").Value, G1.Fields("MODULO").Value, RS.Fields("CF").Value)

                        SvuotaCampi(foglio4, 0, foglio4.Length)
                        ' Page 4 fields come from G2. The repeating rows 601 to 609 go into
                        ' foglio7 instead.
                        For k1 = 571 To 583 'RIGO C1
                            foglio4(k1) = G2.Fields("DB001" & Format(k1, "000").ToString()).Value
                        Next
                        For k1 = 591 To 603 'RIGO C2
                            foglio4(k1) = G2.Fields("DB001" & Format(k1, "000").ToString()).Value
                        Next
                        foglio4(611) = G2.Fields("DB001611").Value
                        foglio4(612) = G2.Fields("DB001612").Value
                        foglio4(631) = G2.Fields("DB001631").Value
                        foglio4(632) = G2.Fields("DB001632").Value
                        For k1 = 651 To 657
                            foglio4(k1) = G2.Fields("DB001" & Format(k1, "000").ToString()).Value
                        Next
                        ' Boolean flags are copied only when True, so a False or empty value
                        ' leaves the slot as cleared.
                        If G2.Fields("DB601001").Value = True Then
                            foglio7(1) = G2.Fields("DB601001").Value
                        End If

                        ' foglio7 packs rows 601 to 609 in fixed groups. Row 601 uses slots 1 to
                        ' 3, row 602 slots 4 to 10, and each later row 8 slots: 603 uses 11 to 18,
                        ' and so on up to 609 at 59 to 66.
                        foglio7(2) = G2.Fields("DB601004").Value
                        foglio7(3) = G2.Fields("DB601005").Value

                        ' The type code marks exactly one slot with "X". Row 602 accepts only F
                        ' and D; any other code leaves both slots blank.
                        Select Case G2.Fields("DB602001").Value
                            Case Is = "F"
                                foglio7(4) = "X"
                            Case Is = "D"
                                foglio7(5) = "X"
                        End Select
                        foglio7(6) = G2.Fields("DB602004").Value
                        foglio7(7) = G2.Fields("DB602005").Value
                        ' The text field B07 wins when it is not empty. Otherwise A07 is used if
                        ' its decimal value is above 0, for example 12.5 gives 12.5. If neither
                        ' applies, slot 8 stays blank.
                        If Len(G2.Fields("DB602B07").Value) > 0 Then
                            foglio7(8) = G2.Fields("DB602B07").Value
                        ElseIf CDec(G2.Fields("DB602A07").Value) > 0 Then
                            foglio7(8) = G2.Fields("DB602A07").Value
                        End If

                        If G2.Fields("DB602008").Value = True Then
                            foglio7(9) = G2.Fields("DB602008").Value
                        End If
                        ' Slot 10 comes from G3, not G2. The 010 field of every row 602 to 609
                        ' follows this pattern.
                        foglio7(10) = G3.Fields("DB602010").Value


                        ' From row 603 onward the code also accepts "A", so each row has three
                        ' slots. For example, row 605 with "F" marks slot 27.
                        Select Case G2.Fields("DB603001").Value
                            Case Is = "F"
                                foglio7(11) = "X"
                            Case Is = "A"
                                foglio7(12) = "X"
                            Case Is = "D"
                                foglio7(13) = "X"
                        End Select

                        foglio7(14) = G2.Fields("DB603004").Value
                        foglio7(15) = G2.Fields("DB603005").Value
                        If Len(G2.Fields("DB603B07").Value) > 0 Then
                            foglio7(16) = G2.Fields("DB603B07").Value
                        ElseIf CDec(G2.Fields("DB603A07").Value) > 0 Then
                            foglio7(16) = G2.Fields("DB603A07").Value
                        End If

                        If G2.Fields("DB603008").Value = True Then
                            foglio7(17) = G2.Fields("DB603008").Value
                        End If
                        foglio7(18) = G3.Fields("DB603010").Value


                        Select Case G2.Fields("DB604001").Value
                            Case Is = "F"
                                foglio7(19) = "X"
                            Case Is = "A"
                                foglio7(20) = "X"
                            Case Is = "D"
                                foglio7(21) = "X"
                        End Select

                        foglio7(22) = G2.Fields("DB604004").Value
                        foglio7(23) = G2.Fields("DB604005").Value
                        If Len(G2.Fields("DB604B07").Value) > 0 Then
                            foglio7(24) = G2.Fields("DB604B07").Value
                        ElseIf CDec(G2.Fields("DB604A07").Value) > 0 Then
                            foglio7(24) = G2.Fields("DB604A07").Value
                        End If

                        If G2.Fields("DB604008").Value = True Then
                            foglio7(25) = G2.Fields("DB604008").Value
                        End If
                        foglio7(26) = G3.Fields("DB604010").Value


                        Select Case G2.Fields("DB605001").Value
                            Case Is = "F"
                                foglio7(27) = "X"
                            Case Is = "A"
                                foglio7(28) = "X"
                            Case Is = "D"
                                foglio7(29) = "X"
                        End Select

                        foglio7(30) = G2.Fields("DB605004").Value
                        foglio7(31) = G2.Fields("DB605005").Value
                        If Len(G2.Fields("DB605B07").Value) > 0 Then
                            foglio7(32) = G2.Fields("DB605B07").Value
                        ElseIf CDec(G2.Fields("DB605A07").Value) > 0 Then
                            foglio7(32) = G2.Fields("DB605A07").Value
                        End If

                        If G2.Fields("DB605008").Value = True Then
                            foglio7(33) = G2.Fields("DB605008").Value
                        End If
                        foglio7(34) = G3.Fields("DB605010").Value


                        Select Case G2.Fields("DB606001").Value
                            Case Is = "F"
                                foglio7(35) = "X"
                            Case Is = "A"
                                foglio7(36) = "X"
                            Case Is = "D"
                                foglio7(37) = "X"
                        End Select

                        foglio7(38) = G2.Fields("DB606004").Value
                        foglio7(39) = G2.Fields("DB606005").Value
                        If Len(G2.Fields("DB606B07").Value) > 0 Then
                            foglio7(40) = G2.Fields("DB606B07").Value
                        ElseIf CDec(G2.Fields("DB606A07").Value) > 0 Then
                            foglio7(40) = G2.Fields("DB606A07").Value
                        End If

                        If G2.Fields("DB606008").Value = True Then
                            foglio7(41) = G2.Fields("DB606008").Value
                        End If
                        foglio7(42) = G3.Fields("DB606010").Value

                        Select Case G2.Fields("DB607001").Value
                            Case Is = "F"
                                foglio7(43) = "X"
                            Case Is = "A"
                                foglio7(44) = "X"
                            Case Is = "D"
                                foglio7(45) = "X"
                        End Select

                        foglio7(46) = G2.Fields("DB607004").Value
                        foglio7(47) = G2.Fields("DB607005").Value
                        If Len(G2.Fields("DB607B07").Value) > 0 Then
                            foglio7(48) = G2.Fields("DB607B07").Value
                        ElseIf CDec(G2.Fields("DB607A07").Value) > 0 Then
                            foglio7(48) = G2.Fields("DB607A07").Value
                        End If

                        If G2.Fields("DB607008").Value = True Then
                            foglio7(49) = G2.Fields("DB607008").Value
                        End If
                        foglio7(50) = G3.Fields("DB607010").Value


                        Select Case G2.Fields("DB608001").Value
                            Case Is = "F"
                                foglio7(51) = "X"
                            Case Is = "A"
                                foglio7(52) = "X"
                            Case Is = "D"
                                foglio7(53) = "X"
                        End Select

                        foglio7(54) = G2.Fields("DB608004").Value
                        foglio7(55) = G2.Fields("DB608005").Value
                        If Len(G2.Fields("DB608B07").Value) > 0 Then
                            foglio7(56) = G2.Fields("DB608B07").Value
                        ElseIf CDec(G2.Fields("DB608A07").Value) > 0 Then
                            foglio7(56) = G2.Fields("DB608A07").Value
                        End If

                        If G2.Fields("DB608008").Value = True Then
                            foglio7(57) = G2.Fields("DB608008").Value
                        End If
                        foglio7(58) = G3.Fields("DB608010").Value

                        Select Case G2.Fields("DB609001").Value
                            Case Is = "F"
                                foglio7(59) = "X"
                            Case Is = "A"
                                foglio7(60) = "X"
                            Case Is = "D"
                                foglio7(61) = "X"
                        End Select
                        foglio7(62) = G2.Fields("DB609004").Value
                        foglio7(63) = G2.Fields("DB609005").Value
                        If Len(G2.Fields("DB609B07").Value) > 0 Then
                            foglio7(64) = G2.Fields("DB609B07").Value
                        ElseIf CDec(G2.Fields("DB609A07").Value) > 0 Then
                            foglio7(64) = G2.Fields("DB609A07").Value
                        End If

                        If G2.Fields("DB609008").Value = True Then
                            foglio7(65) = G2.Fields("DB609008").Value
                        End If
                        foglio7(66) = G3.Fields("DB609010").Value

                        ' The remaining page-4 fields are filled only after foglio7 is complete.
                        For k1 = 701 To 706
                            foglio4(k1) = G2.Fields("DB001" & Format(k1, "000").ToString()).Value
                        Next
                        For k1 = 761 To 766
                            foglio4(k1) = G2.Fields("DB001" & Format(k1, "000").ToString()).Value
                        Next
                        For k1 = 771 To 775
                            foglio4(k1) = G2.Fields("DB001" & Format(k1, "000").ToString()).Value
                        Next

                        For k1 = 781 To 786
                            foglio4(k1) = G2.Fields("DB001" & Format(k1, "000").ToString()).Value
                        Next

                        ' CreaFoglio4 receives foglio4 and foglio7 together, which is why foglio7
                        ' has to be fully built first.
                        CreaFoglio4(foglio4, G1.Fields("PROGRESSIVO").Value, G1.Fields("MODULO").Value, RS.Fields("CF").Value, foglio7)
                        SvuotaCampi(foglio5, 0, foglio5.Length)
                        ' Page 5 draws fields 1 to 23 from G2, 24 to 52 from G3 and 53 to 73 from
                        ' G4.
                        For k1 = 1 To 12
                            foglio5(k1) = G2.Fields("DC001" & Format(k1, "000").ToString()).Value
                        Next

                        ' Slot 13 joins two fields as text, A13 followed by B13.
                        foglio5(13) = G2.Fields("DC001A13").Value & G2.Fields("DC001B13").Value
                        For k1 = 14 To 23
                            foglio5(k1) = G2.Fields("DC001" & Format(k1, "000").ToString()).Value
                        Next
                        For k1 = 24 To 52
                            foglio5(k1) = G3.Fields("DC001" & Format(k1, "000").ToString()).Value
                        Next

                        For k1 = 53 To 73
                            foglio5(k1) = G4.Fields("DC001" & Format(k1, "000").ToString()).Value
                        Next

                        ' Turns a trimmed flag string into 12 check marks in foglio8. Each of
                        ' characters 1 to 12 becomes "" when it is "0" and "X" otherwise, so
                        ' "110000000001" marks positions 1, 2 and 12. An empty string leaves
                        ' foglio8 cleared.
                        foglio5(8) = Trim(foglio5(8))
                        If foglio5(8) <> "" Then
                            For k1 = 1 To 12

                                foglio8(k1) = Mid(foglio5(8), k1, 1)
                                If foglio8(k1) = "0" Then
                                    foglio8(k1) = ""
                                Else
                                    foglio8(k1) = "X"
                                End If
                            Next

                        End If
                        ' The same conversion applies to field 38 into foglio9, 40 into foglio10,
                        ' 44 into foglio11, 50 into foglio12, 60 into foglio13 and 70 into
                        ' foglio14.
                        foglio5(38) = Trim(foglio5(38))
                        If foglio5(38) <> "" Then
                            For k1 = 1 To 12
                                foglio9(k1) = Mid(foglio5(38), k1, 1)
                                If foglio9(k1) = "0" Then
                                    foglio9(k1) = ""
                                Else
                                    foglio9(k1) = "X"
                                End If
                            Next

                        End If
                        foglio5(40) = Trim(foglio5(40))
                        If foglio5(40) <> "" Then
                            For k1 = 1 To 12
                                foglio10(k1) = Mid(foglio5(40), k1, 1)
                                If foglio10(k1) = "0" Then
                                    foglio10(k1) = ""
                                Else
                                    foglio10(k1) = "X"
                                End If
                            Next

                        End If

                        foglio5(44) = Trim(foglio5(44))
                        If foglio5(44) <> "" Then
                            For k1 = 1 To 12
                                foglio11(k1) = Mid(foglio5(44), k1, 1)
                                If foglio11(k1) = "0" Then
                                    foglio11(k1) = ""
                                Else
                                    foglio11(k1) = "X"
                                End If
                            Next
                        End If
                        foglio5(50) = Trim(foglio5(50))
                        If foglio5(50) <> "" Then
                            For k1 = 1 To 12
                                foglio12(k1) = Mid(foglio5(50), k1, 1)
                                If foglio12(k1) = "0" Then
                                    foglio12(k1) = ""
                                Else
                                    foglio12(k1) = "X"
                                End If
                            Next
                        End If

                        foglio5(60) = Trim(foglio5(60))
                        If foglio5(60) <> "" Then
                            For k1 = 1 To 12
                                foglio13(k1) = Mid(foglio5(60), k1, 1)
                                If foglio13(k1) = "0" Then
                                    foglio13(k1) = ""
                                Else
                                    foglio13(k1) = "X"
                                End If
                            Next
                        End If
                        foglio5(70) = Trim(foglio5(70))
                        If foglio5(70) <> "" Then
                            For k1 = 1 To 12
                                foglio14(k1) = Mid(foglio5(70), k1, 1)
                                If foglio14(k1) = "0" Then
                                    foglio14(k1) = ""
                                Else
                                    foglio14(k1) = "X"
                                End If
                            Next
                        End If
                        ' foglio5 still holds the trimmed flag strings, and the seven 12-slot
                        ' arrays travel with it.
                        CreaFoglio5(foglio5, G1.Fields("PROGRESSIVO").Value, G1.Fields("MODULO").Value, RS.Fields("CF").Value, foglio8, foglio9, foglio10, foglio11, foglio12, foglio13, foglio14)

                        ' Page 6 is filled from G3 only: DC001 fields 74 to 86 and 91 to 96, then
                        ' DF001 fields 801 to 813 and 920.
                        SvuotaCampi(foglio6, 0, foglio6.Length)
                        For k1 = 74 To 86
                            foglio6(k1) = G3.Fields("DC001" & Format(k1, "000").ToString()).Value
                        Next

                        For k1 = 91 To 96
                            foglio6(k1) = G3.Fields("DC001" & Format(k1, "000").ToString()).Value
                        Next

                        For k1 = 801 To 813
                            foglio6(k1) = G3.Fields("DF001" & Format(k1, "000").ToString()).Value
                        Next
                        foglio6(920) = G3.Fields("DF001920").Value
                        CreaFoglio6(foglio6, G1.Fields("PROGRESSIVO").Value, G1.Fields("MODULO").Value, RS.Fields("CF").Value)
                        ' A null annotation becomes "", so CreaFoglio7 always receives text.
                        Dim daAn As Object = ""
                        If IsDBNull(G3.Fields("ANNOTAZIONI").Value) = False Then
                            daAn = G3.Fields("ANNOTAZIONI").Value
                        Else
                            daAn = ""
                        End If
                        CreaFoglio7(daAn, G1.Fields("PROGRESSIVO").Value, G1.Fields("MODULO").Value, RS.Fields("CF").Value)
                    End If
                    ' Closes the module's G2, G3 and G4 before the next module reopens them.
                    G2.Close()
                    G3.Close()
                    G4.Close()
                    G1.MoveNext()
                End While
                G1.Close()
                G1 = Nothing

                ' Reset for each recipient, so that only this recipient's H rows count.
                bFoglio14 = False
                G1 = New ADODB.Recordset
                ' Each H row for this recipient becomes one CreaFoglio8 page, in MODULO order.
                G1.Open("SELECT * FROM H WHERE ID=" & Idc & " AND CodiceAz='" & CodiceAzienda & "' AND PROGRESSIVO=" & RS.Fields("PROGRESSIVO").Value &
                " ORDER BY MODULO", Base, 1, 1)
                While G1.EOF = False
                    bFoglio14 = True
                    SvuotaCampi(foglio16, 0, foglio16.Length)
                    ' k1 walks the slots in order and is reset at each gap, so the slot always
                    ' equals the AU001 suffix. The filled ranges are 1 to 22, 29 to 30, 32 to 39,
                    ' 41 to 42, 52 to 62, 71 to 73, 101 to 108 and 131 to 138.
                    k1 = 1
                    foglio16(k1) = G1.Fields("AU001001").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001002").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001003").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001004").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001005").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001006").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001007").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001008").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001009").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001010").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001011").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001012").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001013").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001014").Value
                    k1 = k1 + 1

                    foglio16(k1) = G1.Fields("AU001015").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001016").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001017").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001018").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001019").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001020").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001021").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001022").Value
                    k1 = k1 + 1

                    ' The jump leaves slots 23 to 28 unwritten, so they keep the value from the
                    ' SvuotaCampi call above.
                    k1 = 29
                    foglio16(k1) = G1.Fields("AU001029").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001030").Value
                    k1 = k1 + 1

                    k1 = 32
                    foglio16(k1) = G1.Fields("AU001032").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001033").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001034").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001035").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001036").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001037").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001038").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001039").Value
                    k1 = k1 + 1
                    k1 = 41
                    foglio16(k1) = G1.Fields("AU001041").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001042").Value
                    k1 = k1 + 1
                    k1 = 52
                    foglio16(k1) = G1.Fields("AU001052").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001053").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001054").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001055").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001056").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001057").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001058").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001059").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001060").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001061").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001062").Value
                    k1 = k1 + 1
                    k1 = 71
                    foglio16(k1) = G1.Fields("AU001071").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001072").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001073").Value
                    k1 = k1 + 1
                    k1 = 101
                    foglio16(k1) = G1.Fields("AU001101").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001102").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001103").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001104").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001105").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001106").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001107").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001108").Value
                    k1 = k1 + 1
                    k1 = 131
                    foglio16(k1) = G1.Fields("AU001131").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001132").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001133").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001134").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001135").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001136").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001137").Value
                    k1 = k1 + 1
                    foglio16(k1) = G1.Fields("AU001138").Value
                    k1 = k1 + 1
                    CreaFoglio8(foglio16, G1.Fields("PROGRESSIVO").Value, G1.Fields("MODULO").Value, RS.Fields("CF").Value)
                    G1.MoveNext()
                End While
                G1.Close()
                G1 = Nothing
                ' When the recipient has no H row, CreaFoglio10 and CreaFoglio11 run instead. They
                ' rely on foglio1 and CFSPEZZATO still holding this recipient's data.
                If bFoglio14 = False Then
                    CreaFoglio10(foglio1)
                    CreaFoglio11(CFSPEZZATO)
                End If


                'foglio15
                G1 = New ADODB.Recordset
                ' Each L row for this recipient becomes one CreaFoglio9 page, in MODULO order.
                G1.Open("SELECT * FROM L WHERE ID=" & Idc & " AND CodiceAz='" & CodiceAzienda & "' AND PROGRESSIVO=" & RS.Fields("PROGRESSIVO").Value &
                " ORDER BY MODULO", Base, 1, 1)
                While G1.EOF = False
                    ' Cleared from index 1 for every L row, matching the slots read below.
                    SvuotaCampi(foglio15, 1, foglio15.Length)
                    For k1 = 1 To 21
                        ' In every block of a hundred, suffixes 14 to 18 are skipped. For example,
                        ' block 200 reads 201 to 213 and 219 to 221, and the skipped slots stay as
                        ' cleared.
                        If k1 = 14 Or k1 = 15 Or k1 = 16 Or k1 = 17 Or k1 = 18 Then
                        Else
                            foglio15(k1) = G1.Fields("LB001" & Format(k1, "000").ToString()).Value
                        End If
                    Next

                    'testi campi 101-121
                    For k1 = 101 To 121
                        If k1 = 114 Or k1 = 115 Or k1 = 116 Or k1 = 117 Or k1 = 118 Then
                        Else
                            foglio15(k1) = G1.Fields("LB001" & Format(k1, "000").ToString()).Value
                        End If
                    Next
                    'testi campi 201-221
                    For k1 = 201 To 221
                        If k1 = 214 Or k1 = 215 Or k1 = 216 Or k1 = 217 Or k1 = 218 Then
                        Else
                            foglio15(k1) = G1.Fields("LB001" & Format(k1, "000").ToString()).Value
                        End If
                    Next
                    'testi campi 301-321
                    For k1 = 301 To 321
                        If k1 = 314 Or k1 = 315 Or k1 = 316 Or k1 = 317 Or k1 = 318 Then
                        Else
                            foglio15(k1) = G1.Fields("LB001" & Format(k1, "000").ToString()).Value
                        End If
                    Next
                    'testi campi 401-421
                    For k1 = 401 To 421
                        If k1 = 414 Or k1 = 415 Or k1 = 416 Or k1 = 417 Or k1 = 418 Then
                        Else
                            foglio15(k1) = G1.Fields("LB001" & Format(k1, "000").ToString()).Value
                        End If
                    Next
                    ' Page built from this L row's keys and the recipient's CF.
                    CreaFoglio9(foglio15, G1.Fields("PROGRESSIVO").Value, G1.Fields("MODULO").Value, RS.Fields("CF").Value)

                    G1.MoveNext()
                End While
                G1.Close()
                G1 = Nothing
                ' Moves to the next recipient only after all of its H and L pages are produced.
                RS.MoveNext()
            End While
            RS.Close()
            RS = Nothing
        End If
        ' Reached both after printing and when the templates were missing, so the connection is
        ' released on both paths.
        Base.Close()
        Base = Nothing
        System.Windows.Forms.Cursor.Current = Cursors.Default
        ' Stops normal flow before the Errore label, so the handler runs only after an error.
        Exit Function
Errore:
        ' If GestioneERRORE answers "N", the print stops: the connection is closed, the cursor is
        ' reset and the function returns False. Any other answer resumes after the failing
        ' statement.
        If GestioneERRORE(Err.Number, Err.Description, "DLLStampaModello - InizioStampa", False) <> "N" Then

            Resume Next
        End If
        ' Checks for Nothing and for a closed state first, so the handler also works when the
        ' connection never opened or was already closed.
        If Base IsNot Nothing AndAlso Base.State <> ADODB.ObjectStateEnum.adStateClosed Then
            Base.Close()
        End If
        Base = Nothing
        ' Tells the caller that the run was stopped by an error.
        IniziaStampa = False
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Function

    ''' <summary>
    ''' Returns True when NomeCampo matches a column of table D, ignoring case. A null or empty name
    ''' returns False without querying.
    ''' </summary>
    Private Function EsisteCampoInD(NomeCampo As String) As Boolean
        EsisteCampoInD = False
        If String.IsNullOrEmpty(NomeCampo) Then Exit Function
        Dim Campi As New ADODB.Recordset
        ' The always-false condition returns no rows but still exposes the full field list of D.
        Campi.Open("SELECT * FROM D WHERE 1=0", Base, 1, 1)
        For Each Campo As ADODB.Field In Campi.Fields
            ' The True argument makes the comparison case-insensitive, so "progressivo" matches a
            ' column named PROGRESSIVO.
            If String.Compare(Campo.Name, NomeCampo, True) = 0 Then
                EsisteCampoInD = True
                Exit For
            End If
        Next
        Campi.Close()
    End Function
End Class
