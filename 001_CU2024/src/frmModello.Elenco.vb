' Manages the payee list held in table D of dsD and the sections recorded under each payee's
' progressive. A double-click on a grid row copies that row into the shared Dato array and NPROG,
' QH, QG and QL through RiempiDati, then opens frmCU as a modal dialog. AggiungiRiga does the
' reverse: it writes Dato back into D, either rewriting the row of a given progressive or adding
' one with a new progressive, and then deletes and recreates the H, G1–G4 and L records for that
' progressive. EliminaRiga and EliminaQuadro delete section records module by module before
' removing one D row or clearing the whole table. Dato indexes must map to the same columns in
' AggiungiRiga and RiempiDati, or a load and save round trip moves values between fields.
Imports ZallaFenGestioneErrore.basGestioneErrore
Partial Public Class frmModello
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Controlli Elenco"
    Private Sub GridControlPercipienti_DoubleClick(sender As Object, e As EventArgs) Handles GridControlPercipienti.DoubleClick         ' Doppio click su riga in griglia
        ' GetSelectedRows returns row handles, and only the first one, Sel(0), is opened.
        Dim Sel = GridViewPercipienti.GetSelectedRows

        ' A double-click on an empty grid leaves no selected handle, so Sel(0) would fail.
        If Sel.Length = 0 Then                                  'Niente doppio click in elenco vuoto
            Exit Sub
        End If

        ' GetRow turns the grid handle into the bound DataRowView, so the values read are those of
        ' the DataTable row.
        Dim m_PrimarySelectRow As DataRowView = GridViewPercipienti.GetRow(Sel(0))
        Try
            ' If loading fails, the error is reported and the handler returns, so frmCU never
            ' opens on partly loaded data and the autosave timer is not enabled.
            RiempiDati(m_PrimarySelectRow)
        Catch ex As Exception
            GestioneERRORE(Err.Number, ex.Message, Me.Text & " - RiempiDati", False)
            Exit Sub
        End Try
        ' Enabled before the dialog opens, so autosave runs while frmCU is in use.
        TimerAutoSalvataggio.Enabled = True

        ' The "CUAperta" setting reads "Si" only while the dialog is shown; it is cleared again
        ' after the dialog closes and the form is disposed.
        SaveSetting("CU2024", "Run", "CUAperta", "Si")
        Dim CU As New frmCU
        ' Rigo gets True together with the values RiempiDati has just set, so frmCU works on the
        ' selected payee's progressive and flags.
        CU.Rigo(True, QH, QG, QL, NPROG, TipoModello)
        CU.ShowDialog()
        ' A form shown with ShowDialog is only hidden when it closes, so it is disposed explicitly
        ' here.
        CU.Dispose()
        SaveSetting("CU2024", "Run", "CUAperta", "")

    End Sub


    ''' <summary>
    ''' With aModifica True it rewrites the D row of aProgressivoInModifica and rebuilds its H, G and L sections
    ''' under aProgressivoInModifica. Otherwise it adds a new D row with a new progressive and
    ''' creates its sections.
    ''' </summary>
    Public Sub AggiungiRiga(ByVal aModifica As Boolean, ByVal aModuloH As Long, ByVal aModuloG As Long, ByVal aModuloL As Long, ByVal DaImport As Boolean, ByVal aProgressivoInModifica As Long)
        ' Every failing statement jumps to gesError, where GestioneERRORE decides whether to
        ' resume after the failing statement or to end the program.
        On Error GoTo gesError

        If aModifica Then                                   ' Modifica
            ' The payee being edited is the row of aProgressivoInModifica: frmCU may have added it
            ' itself (a new payee's first module), and the grid's selection need not be on it.
            Dim Sel() As DataRow = dsD.Tables("D").Select("PROGRESSIVO=" & aProgressivoInModifica)
            ' If no row has this progressive, the routine returns before touching any section, the
            ' anomaly label or the autosave timer.
            If Sel.Length = 0 Then Exit Sub
            Dim drv As DataRow = Sel(0)

            With drv
                ' BeginEdit and EndEdit group all the column writes, so the row's changes are
                ' committed together when EndEdit runs.
                .BeginEdit()
                ' Dato indexes do not follow column order (for example STATOESTERO is 37 and
                ' QUADROL is 35), so any new field needs the same index here, in the insert branch
                ' and in RiempiDati.
                .Item("CF") = Dato(1)
                .Item("COGNOME") = Dato(2)
                .Item("NOME") = Dato(3)
                .Item("SESSO") = Dato(4)
                .Item("DATANASCITA") = Dato(5)
                .Item("COMUNENASCITA") = Dato(6)
                .Item("PRNASCITA") = Dato(7)
                .Item("CATECORIEPARTICOLARI") = Dato(8)
                .Item("EVENTIECCEZ") = Dato(9)
                .Item("CASIDIESCLUSIONE") = Dato(10)
                .Item("STATOESTERO") = Dato(37)

                .Item("COMUNE2023") = Dato(11)
                .Item("PR2023") = Dato(12)
                .Item("CODICECOMUNE2023") = Dato(13)
                .Item("COMUNE2024") = Dato(14)
                .Item("PR2024") = Dato(15)
                .Item("CODICECOMUNE2024") = Dato(16)

                .Item("RCF") = Dato(17)
                .Item("ECF") = Dato(18)
                .Item("ELOCALITA") = Dato(19)
                .Item("EINDIRIZZO") = Dato(20)
                .Item("ECODICESTATO") = Dato(21)
                .Item("ENORESSHUMAKER") = Dato(32)

                .Item("QUADROG") = Dato(22)
                .Item("QUADROH") = Dato(23)
                .Item("QUADROL") = Dato(35)
                .Item("DatoAnomalo") = Dato(24)
                .Item("ORDINEINTERNO") = Dato(25)
                .Item("NMODULIG") = Dato(26)
                .Item("NMODULIH") = Dato(27)
                .Item("NMODULIL") = Dato(36)
                .Item("TIPOINVIO") = Dato(28)
                .Item("PROTOCOLLO_SOST_ANN") = Dato(29)

                .Item("PROTOCOLLO") = Dato(30)
                .Item("FUSIONECOMUNI2024") = Dato(33)
                .Item("FUSIONECOMUNI2023") = Dato(34)
                .Item("FLAGCONFERMA") = Dato(38)

                ' CHEK is reset to False on every save, in both the edit and the insert branch.
                .Item("CHEK") = False
                .EndEdit()
            End With


            ' A nonzero module number removes only that module, so aModuloL = 3 deletes only L
            ' module 3 of this progressive; 0 sweeps modules 1 to 100.
            If aModuloL <> 0 Then                           'Qualche quadro L, solo quel numero
                EliminaRecordL(aProgressivoInModifica, aModuloL)
            Else
                For N = 1 To 100                                'Tutti i quadri L
                    EliminaRecordL(aProgressivoInModifica, N)
                Next
            End If

            If aModuloH <> 0 Then                            'Qualche quadro H, solo quel numero
                EliminaRecordH(aProgressivoInModifica, aModuloH)
            Else
                For N = 1 To 100                                'Tutti i quadri H
                    EliminaRecordH(aProgressivoInModifica, N)
                Next
            End If

            ' The G deletion always covers all four parts G1 to G4 for the same module number, in
            ' both the single and the full sweep.
            If aModuloG <> 0 Then                           'Qualche quadro G, solo quel numero
                EliminaRecordG1(aProgressivoInModifica, aModuloG)
                EliminaRecordG2(aProgressivoInModifica, aModuloG)
                EliminaRecordG3(aProgressivoInModifica, aModuloG)
                EliminaRecordG4(aProgressivoInModifica, aModuloG)
            Else
                For N = 1 To 100                                'Tutti i quadri G1 - G2 - G3
                    EliminaRecordG1(aProgressivoInModifica, N)
                    EliminaRecordG2(aProgressivoInModifica, N)
                    EliminaRecordG3(aProgressivoInModifica, N)
                    EliminaRecordG4(aProgressivoInModifica, N)
                Next
            End If

            ' Sections were deleted above whatever the flags say, so a section whose flag is now
            ' False stays deleted and is not recreated.
            If Dato(23) Then                                    ' Se ci sono dati inserisce i record ex-novo perchè aModuloH e aModuloG si riferiscono allo Spostato
                CreaRecordH(aProgressivoInModifica, aModuloH)
            End If

            If Dato(22) Then
                CreaRecordG1(aProgressivoInModifica, aModuloG)
                CreaRecordG2(aProgressivoInModifica, aModuloG)        '21/11/2016
                CreaRecordG3(aProgressivoInModifica, aModuloG)
                CreaRecordG4(aProgressivoInModifica, aModuloG)
            End If

            If Dato(35) Then
                CreaRecordL(aProgressivoInModifica, aModuloL)       '07/06/2013
            End If

        Else                                            ' Inserimento aModifica = False

            ' The new progressive is taken before the row exists; it keys both the D row and every
            ' section created below.
            Dim NuovoProgressivo As Long = ProgressivoLibero()

            Dim mNewRow As DataRow                              'New riga su D
            mNewRow = dsD.Tables("D").NewRow
            ' The row is added to the table before it is filled, so PROGRESSIVO is written inside
            ' the BeginEdit/EndEdit block below.
            dsD.Tables("D").Rows.Add(mNewRow)

            With mNewRow
                .BeginEdit()
                .Item("PROGRESSIVO") = NuovoProgressivo
                .Item("CF") = Dato(1)
                .Item("COGNOME") = Dato(2)
                .Item("NOME") = Dato(3)
                .Item("SESSO") = Dato(4)
                .Item("DATANASCITA") = Dato(5)
                .Item("COMUNENASCITA") = Dato(6)
                .Item("PRNASCITA") = Dato(7)
                .Item("CATECORIEPARTICOLARI") = Dato(8)
                .Item("EVENTIECCEZ") = Dato(9)
                .Item("CASIDIESCLUSIONE") = Dato(10)
                .Item("STATOESTERO") = Dato(37)

                .Item("COMUNE2023") = Dato(11)
                .Item("PR2023") = Dato(12)
                .Item("CODICECOMUNE2023") = Dato(13)
                .Item("COMUNE2024") = Dato(14)
                .Item("PR2024") = Dato(15)
                .Item("CODICECOMUNE2024") = Dato(16)

                .Item("RCF") = Dato(17)
                .Item("ECF") = Dato(18)
                .Item("ELOCALITA") = Dato(19)
                .Item("EINDIRIZZO") = Dato(20)
                .Item("ECODICESTATO") = Dato(21)
                .Item("ENORESSHUMAKER") = Dato(32)

                .Item("QUADROG") = Dato(22)
                .Item("QUADROH") = Dato(23)
                .Item("QUADROL") = Dato(35)
                .Item("DatoAnomalo") = Dato(24)
                .Item("ORDINEINTERNO") = Dato(25)
                .Item("NMODULIG") = Dato(26)
                .Item("NMODULIH") = Dato(27)
                .Item("NMODULIL") = Dato(36)
                .Item("TIPOINVIO") = Dato(28)
                .Item("PROTOCOLLO_SOST_ANN") = Dato(29)
                .Item("PROTOCOLLO") = Dato(30)
                .Item("FUSIONECOMUNI2024") = Dato(33)
                .Item("FUSIONECOMUNI2023") = Dato(34)
                .Item("FLAGCONFERMA") = Dato(38)

                .Item("CHEK") = False
                .EndEdit()
            End With

            ' Sections are created under NuovoProgressivo, which ties them to the row just added.
            If Dato(23) Then        ' Aggiunge il quadro H
                CreaRecordH(NuovoProgressivo, aModuloH)
            End If

            If Dato(22) Then        ' Aggiunge il quadro G
                CreaRecordG1(NuovoProgressivo, aModuloG)
                CreaRecordG2(NuovoProgressivo, aModuloG)        '21/11/2016
                CreaRecordG3(NuovoProgressivo, aModuloG)
                CreaRecordG4(NuovoProgressivo, aModuloG)
            End If

            If Dato(35) Then        ' Aggiunge il quadro L
                CreaRecordL(NuovoProgressivo, aModuloL)       '07/06/2013
            End If
        End If
        ' When DaImport is True, the anomaly refresh and the autosave timer are skipped for this
        ' row.
        If Not DaImport Then
            AccendiLBLAnomalie()                                '24/04/2009

            TimerAutoSalvataggio.Enabled = True
        End If
        Exit Sub
gesError:
        ' A return of "N" ends the application; any other value resumes after the failing
        ' statement, so one bad column assignment leaves that column as it was and the remaining
        ' steps still run.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - AggiungiRiga", False) <> "N" Then
            Resume Next
        Else
            End
        End If
    End Sub

    ''' <summary>
    ''' Clears Dato, then loads it from the row. Null PROGRESSIVO becomes 0. The protocols, merger
    ''' fields and FLAGCONFERMA get defaults when null; other columns are copied as they are. Any
    ''' exception is passed to the caller, which leaves Dato partly filled and NPROG, QH, QG and QL
    ''' as they were.
    ''' </summary>
    Private Sub RiempiDati(ByVal Riga As DataRowView)
        Try
            Dim mProgressivo As Long = 0

            ' Dato is emptied first, so fields not read below keep the cleared values and not
            ' those of the previously opened payee.
            SvuotaDati(True, True, True, True)

            ' A row without a progressive loads as progressive 0.
            If Not IsDBNull(Riga("PROGRESSIVO")) Then mProgressivo = Riga("PROGRESSIVO")    ' Progre.

            ' These columns are copied without a DBNull check, unlike the protocol, merger and
            ' FLAGCONFERMA fields below.
            Dato(1) = Riga("CF")
            Dato(2) = Riga("COGNOME")
            Dato(3) = Riga("NOME")
            Dato(4) = Riga("SESSO")
            Dato(5) = Riga("DATANASCITA")
            Dato(6) = Riga("COMUNENASCITA")
            Dato(7) = Riga("PRNASCITA")
            Dato(8) = Riga("CATECORIEPARTICOLARI")
            Dato(9) = Riga("EVENTIECCEZ")
            Dato(10) = Riga("CASIDIESCLUSIONE")
            Dato(37) = Riga("STATOESTERO")

            Dato(11) = Riga("COMUNE2023")
            Dato(12) = Riga("PR2023")
            Dato(13) = Riga("CODICECOMUNE2023")
            Dato(14) = Riga("COMUNE2024")
            Dato(15) = Riga("PR2024")
            Dato(16) = Riga("CODICECOMUNE2024")

            Dato(17) = Riga("RCF")
            Dato(18) = Riga("ECF")
            Dato(19) = Riga("ELOCALITA")
            Dato(20) = Riga("EINDIRIZZO")
            Dato(21) = Riga("ECODICESTATO")
            Dato(32) = Riga("ENORESSHUMAKER")

            Dato(22) = Riga("QUADROG")
            Dato(23) = Riga("QUADROH")
            Dato(35) = Riga("QUADROL")
            Dato(24) = Riga("DatoAnomalo")
            Dato(25) = Riga("ORDINEINTERNO")
            Dato(26) = Riga("NMODULIG")
            Dato(27) = Riga("NMODULIH")
            Dato(36) = Riga("NMODULIL")

            Dato(28) = Riga("TIPOINVIO")      '08/01/2014
            ' Null protocol fields get fixed defaults: "0" for the substitution/cancellation
            ' protocol and "000000" for the protocol.
            If Not IsDBNull(Riga("PROTOCOLLO_SOST_ANN")) Then Dato(29) = Riga("PROTOCOLLO_SOST_ANN") Else Dato(29) = "0"
            If Not IsDBNull(Riga("PROTOCOLLO")) Then Dato(30) = Riga("PROTOCOLLO") Else Dato(30) = "000000"

            If Not IsDBNull(Riga("FUSIONECOMUNI2024")) Then Dato(33) = Riga("FUSIONECOMUNI2024") Else Dato(33) = ""
            If Not IsDBNull(Riga("FUSIONECOMUNI2023")) Then Dato(34) = Riga("FUSIONECOMUNI2023") Else Dato(34) = ""
            If Not IsDBNull(Riga("FLAGCONFERMA")) Then Dato(38) = Riga("FLAGCONFERMA") Else Dato(38) = False

            ' The shared values are set only after every column has been read, so they change only
            ' when the whole load succeeds.
            NPROG = mProgressivo
            QH = Dato(23)
            QG = Dato(22)
            QL = Dato(35)

        Catch ex As Exception
            'Rilancia al chiamante        21/06/2016
            Throw
        End Try
    End Sub

    Private Sub tabModello_SelectedPageChanged(sender As Object, e As DevExpress.XtraBars.Navigation.SelectedPageChangedEventArgs) Handles tabModello.SelectedPageChanged
        ' Only the page at index 2 enables the row commands; moving to any other page disables
        ' them.
        If tabModello.SelectedPageIndex = 2 Then AbilitaControlli(True) Else AbilitaControlli(False)
    End Sub

    Private Sub AbilitaControlli(ByVal Righe_1V_2F As Boolean)
        ' Each row action exists both as a ribbon button and as a context menu item, and both are
        ' set together so they never disagree.
        BarButtonItemRigoIns.Enabled = Righe_1V_2F
        ToolStripMenuItemNuovoRigo.Enabled = Righe_1V_2F
        BarButtonItemRigoEdit.Enabled = Righe_1V_2F
        ToolStripMenuItemModificaRigo.Enabled = Righe_1V_2F
        BarButtonItemRigoDel.Enabled = Righe_1V_2F
        ToolStripMenuItemEliminaRigo.Enabled = Righe_1V_2F
        BarButtonItemCancellaElenco.Enabled = Righe_1V_2F
    End Sub

    Private Sub EliminaQuadro()
        On Error GoTo gesError
        ' The wait cursor and the disabled form last for the whole sweep; error resumption still
        ' reaches the lines that restore them.
        Cursor.Current = Cursors.WaitCursor
        Enabled = False
        Dim mProgre As Long = 0, mModuloG As Long = 0, mModuloH As Long = 0, mModuloL As Long = 0
        Dim N As Long

        ' On an empty table the loop and the Clear are skipped, but the anomaly detail caption is
        ' still cleared.
        If dsD.Tables("D").Rows.Count > 0 Then            'TUTTA LA LIST BOX
            For K As Integer = 0 To dsD.Tables("D").Rows.Count - 1
                With dsD.Tables("D").Rows(K)
                    'Progressivo
                    If Not IsDBNull(.Item("PROGRESSIVO")) Then
                        mProgre = .Item("PROGRESSIVO")
                    Else
                        mProgre = 0                                         ' Progressivo=0
                    End If

                    'Nummodulo G
                    If Not IsDBNull(.Item("NMODULIG")) Then
                        mModuloG = .Item("NMODULIG")
                    Else
                        ' Here a null module count defaults to 1, whereas EliminaRiga uses 100 for
                        ' the same case.
                        mModuloG = 1
                    End If

                    'Nummodulo H
                    If Not IsDBNull(.Item("NMODULIH")) Then
                        mModuloH = .Item("NMODULIH")
                    Else
                        mModuloH = 1
                    End If

                    'Nummodulo L
                    If Not IsDBNull(.Item("NMODULIL")) Then
                        mModuloL = .Item("NMODULIL")
                    Else
                        mModuloL = 1
                    End If

                    ' The loops run from 1 to the stored count, so NMODULIH = 3 deletes H modules
                    ' 1, 2 and 3, and a count of 0 deletes none.
                    For N = 1 To mModuloH             'Elimina Quadro H  - 12/08/2013 prima usava modulo
                        EliminaRecordH(mProgre, N)
                    Next

                    For N = 1 To mModuloG             'Elimina Quadro G
                        EliminaRecordG1(mProgre, N)
                        EliminaRecordG2(mProgre, N)   '21/11/2016
                        EliminaRecordG3(mProgre, N)
                        EliminaRecordG4(mProgre, N)   '09/01/2018
                    Next

                    For N = 1 To mModuloL             'Elimina Quadro L
                        EliminaRecordL(mProgre, N)    '07/06/2013
                    Next
                End With
            Next
            ' The D rows are removed in one Clear after their sections, not one by one through
            ' EliminaRecordD.
            dsD.Tables("D").Clear()
        End If



        ' Dettagli anomalie        '23/04/2015
        stbPanelLeftAnamalieDettagli.Caption = ""

        Cursor.Current = Cursors.Default
        Enabled = True
        Exit Sub
gesError:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - EliminaQuadro", False) <> "N" Then
            Resume Next
        Else
            End
        End If
    End Sub

    ''' <summary>
    ''' Deletes one payee: every H, G1–G4 and L module up to the stored counts, then the D row, then
    ''' refreshes the anomaly label and restarts autosave.
    ''' </summary>
    Private Sub EliminaRiga(ByVal Riga As DataRowView)
        On Error GoTo gesError
        Dim mProgre As Long = 0, mModuloG As Long = 100, mModuloH As Long = 100, mModuloL As Long = 100
        Dim N As Long

        If Not IsDBNull(Riga("PROGRESSIVO")) Then                 'Progre.
            mProgre = Riga("PROGRESSIVO")
        Else
            mProgre = 0
        End If
        If Not IsDBNull(Riga("NMODULIG")) Then                       'Nummodulo G
            mModuloG = Riga("NMODULIG")
        Else
            ' A null count sweeps modules 1 to 100, the same range AggiungiRiga clears when it
            ' gets a module number of 0.
            mModuloG = 100
        End If
        If Not IsDBNull(Riga("NMODULIH")) Then                       'Nummodulo H
            mModuloH = Riga("NMODULIH")
        Else
            mModuloH = 100
        End If
        If Not IsDBNull(Riga("NMODULIL")) Then                       'Nummodulo L
            mModuloL = Riga("NMODULIL")
        Else
            mModuloL = 100
        End If

        For N = 1 To mModuloH             'Elimina Quadro H  - 12/08/2013 prima usava modulo
            EliminaRecordH(mProgre, N)
        Next

        For N = 1 To mModuloG                        'Modulo G
            EliminaRecordG1(mProgre, N)
            EliminaRecordG2(mProgre, N)      '21/11/2016
            EliminaRecordG3(mProgre, N)
            EliminaRecordG4(mProgre, N)      '09/01/2018
        Next

        For N = 1 To mModuloL
            EliminaRecordL(mProgre, N)       '07/06/2013
        Next

        ' The D row is removed last, after the section records that share its progressive.
        EliminaRecordD(mProgre)

        AccendiLBLAnomalie()                               '24/04/2009
        TimerAutoSalvataggio.Enabled = True                 '20/02/2013
        Exit Sub
gesError:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - EliminaRiga", False) <> "N" Then
            Resume Next
        Else
            End
        End If
    End Sub

    Private Sub txtCTCF_KeyUp(sender As Object, e As KeyEventArgs) Handles txtCTCF.KeyUp            '06/12/2018
        ' If the first character typed matches the first character of lblCF, the box is filled
        ' with the whole lblCF text; with lblCF "ABC123", typing "A" sets the text to "ABC123".
        If Mid(txtCTCF.Text, 1, 1) = Mid(lblCF.Text, 1, 1) Then txtCTCF.Text = lblCF.Text
    End Sub
    Private Sub txtCTCF_TextChanged(sender As Object, e As EventArgs) Handles txtCTCF.TextChanged
        ' Trim makes text of spaces alone count as empty, so lblCT shows "X" only when txtCTCF has
        ' visible characters.
        If Trim(txtCTCF.Text) <> "" Then lblCT.Text = "X" Else lblCT.Text = ""
    End Sub

#End Region


End Class
