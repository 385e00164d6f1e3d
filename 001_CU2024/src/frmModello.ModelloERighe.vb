' Loads and manages one model (a set of rows keyed by a single ID) and its detail rows. On load it
' reads the current company (CodAnaAzienda) from AB_AZIENDE into the header labels.
' RichiamaModelloEsistente then reads AB_FRONTESPIZIO and CT for a model ID into the controls, and
' fills datasets from tables D, G1 to G4, H and L, with D bound to the grid. The ribbon and menu
' handlers stop TimerAutoSalvataggio before closing, saving or deleting. New and edited rows are
' worked on in the modal frmCU, with the registry value CUAperta set to "Si" only while that
' dialog is open.
Partial Public Class frmModello
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub frmModello_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Errors jump to errHandler, where GestioneERRORE decides whether to continue with the
        ' next statement or end the whole application.
        On Error GoTo errHandler
        tabModello.TabIndex = 0
        Dim rs As ADODB.Recordset = New ADODB.Recordset

        ' With no current company code, every label and both import buttons keep their designer
        ' state and AccendiLBLAnomalie is not called.
        If CodAnaAzienda <> "" Then
            If AziendaAbaco Then
                BarButtonItemImportDaAbaco.Enabled = True
            End If

            ' The import of percipienti is enabled only when the Connessione value under
            ' CU2024\Costanti in the VB registry settings is not blank after trimming.
            If Trim(GetSetting("CU2024", "Costanti", "Connessione", "")) <> "" Then
                BarButtonItemImportaPercipienti.Enabled = True
            End If


            Dim cmdAz As New ADODB.Command
            cmdAz.ActiveConnection = Base
            cmdAz.CommandText = "SELECT * FROM AB_AZIENDE WHERE CodiceAZ=?"
            ' The company code is passed as a 255-character adVarChar parameter rather than
            ' concatenated into the SQL text.
            cmdAz.Parameters.Append(cmdAz.CreateParameter("CodiceAZ", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, 255, CodAnaAzienda))
            rs.Open(cmdAz, , ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockReadOnly)

            If Not rs.EOF Then
                If Not IsDBNull(rs("CF").Value) Then
                    lblCF.Text = rs("CF").Value
                End If
                If Not IsDBNull(rs("Persona").Value) Then
                    ' A person's name is built as surname, a space, then first name, so COGNOME
                    ' "ROSSI" and NOME "MARIO" give "ROSSI MARIO". A null COGNOME leaves the
                    ' label's previous text in front of the space.
                    If rs("Persona").Value = True Then   'Persona fisica
                        If Not IsDBNull(rs("COGNOME").Value) Then
                            lblDenominazione.Text = rs("COGNOME").Value
                        End If
                        If Not IsDBNull(rs("NOME").Value) Then
                            lblDenominazione.Text = lblDenominazione.Text & " " & rs("NOME").Value
                        End If
                    Else
                        If Not IsDBNull(rs("RS").Value) Then
                            lblDenominazione.Text = rs("RS").Value
                        End If
                    End If
                End If
                If Not IsDBNull(rs("TEL_FAX").Value) Then
                    lblTelFax.Text = rs("TEL_FAX").Value
                End If
                If Not IsDBNull(rs("EMAIL").Value) Then
                    lblEmail.Text = rs("EMAIL").Value
                End If
                ' The left status bar panel repeats the denomination as it stands at this point,
                ' which may still be the designer text if no name field was filled.
                stbPanelLeftAna.Caption = lblDenominazione.Text

                If Not IsDBNull(rs("RCF").Value) Then
                    lblRCF.Text = rs("RCF").Value
                End If
                If Not IsDBNull(rs("RCODICECARICA").Value) Then
                    lblRCODICECARICA.Text = rs("RCODICECARICA").Value
                End If
                If Not IsDBNull(rs("RCOGNOME").Value) Then
                    ' The representative's name follows the same surname, space, first name rule
                    ' as the company denomination.
                    lblRDenominazione.Text = rs("RCOGNOME").Value
                End If
                If Not IsDBNull(rs("RNOME").Value) Then
                    lblRDenominazione.Text = lblRDenominazione.Text & " " & rs("RNOME").Value
                End If

                If Not IsDBNull(rs("RCFRS").Value) Then
                    lblRCFRS.Text = rs("RCFRS").Value
                End If

                If Not IsDBNull(rs("RCF").Value) Then
                    lblRCF.Text = rs("RCF").Value
                End If

                If Not IsDBNull(rs("INTCF").Value) Then
                    lblINTCF.Text = rs("INTCF").Value
                End If

                If Not IsDBNull(rs("RCASIPARTICOLARI").Value) Then
                    ' The flag is shown as "X" only when true. A false or null value leaves the
                    ' label unchanged.
                    If rs("RCASIPARTICOLARI").Value = True Then
                        lblRCASIPARTICOLARI.Text = "X"
                    End If
                End If
            End If
            rs.Close()

            ' Called after the header labels are filled, so whatever it evaluates sees the loaded
            ' company data.
            AccendiLBLAnomalie()
        End If

        Exit Sub
errHandler:
        ' A return of "N" resumes at the statement after the failing one, so loading continues
        ' with the remaining fields. Any other answer terminates the program with End.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " frmModello_Load", False) = "N" Then
            Resume Next
        Else
            End
        End If
    End Sub

    Public Sub RichiamaModelloEsistente(ByVal rmID As Long)
        On Error GoTo errHandler
        ' The same WHERE clause is reused for every table below, because each table stores the
        ' rows of one model under the same ID.
        Dim strCriterio As String = " WHERE ID=" & rmID & ""
        Dim rs As ADODB.Recordset = New ADODB.Recordset
        Dim rsD As ADODB.Recordset = New ADODB.Recordset


        Cursor.Current = Cursors.WaitCursor

        ' Today's date is the default creation date. It is replaced only when an AB_FRONTESPIZIO
        ' row exists and has a DATACREAZIONEMOD value.
        lblDATACREAZIONEMOD.Text = FormatDateTime(Now, vbShortDate)

        'TT
        rs.Open("SELECT * FROM AB_FRONTESPIZIO " & strCriterio & "", Base, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockReadOnly)
        If Not rs.EOF Then
            lblID.Text = rs("ID").Value
            If Not IsDBNull(rs("DATACREAZIONEMOD").Value) Then
                lblDATACREAZIONEMOD.Text = rs("DATACREAZIONEMOD").Value
            Else
                lblDATACREAZIONEMOD.Text = FormatDateTime(Now, vbShortDate)
            End If

            If Not IsDBNull(rs("DATAIMPEGNO").Value) Then
                txtDATAIMPEGNO.Text = rs("DATAIMPEGNO").Value
            End If
            If Not IsDBNull(rs("FIRMA").Value) Then
                chkFIRMA.Checked = rs("FIRMA").Value
            End If
            If Not IsDBNull(rs("DATAFIRMA").Value) Then
                txtDATAFIRMA.Text = rs("DATAFIRMA").Value
            End If
            If Not IsDBNull(rs("FIRMASTINT").Value) Then
                txtFIRMASTINT.Text = rs("FIRMASTINT").Value
            End If
            If Not IsDBNull(rs("FIRMAST").Value) Then
                txtFIRMAST.Text = rs("FIRMAST").Value
            End If
            If Not IsDBNull(rs("EVENTIECCEZIONALI").Value) Then
                lblEVENTIECCEZIONALI.Text = rs("EVENTIECCEZIONALI").Value
            End If
            ' A stored 0 for EVENTIECCEZIONALI is displayed as an empty label.
            If lblEVENTIECCEZIONALI.Text = "0" Then
                lblEVENTIECCEZIONALI.Text = ""
            End If

            ' Option 1 is the default. Only a non-null TIPO_IMPEGNO other than "1" (for example
            ' "2") selects option 2.
            optTIPO_IMPEGNO_1.Checked = True
            optTIPO_IMPEGNO_2.Checked = False
            If Not IsDBNull(rs("TIPO_IMPEGNO").Value) Then
                If rs("TIPO_IMPEGNO").Value = "1" Then
                    optTIPO_IMPEGNO_1.Checked = True
                    optTIPO_IMPEGNO_2.Checked = False
                Else
                    optTIPO_IMPEGNO_1.Checked = False
                    optTIPO_IMPEGNO_2.Checked = True
                End If
            End If

        End If
        rs.Close()

        'CT
        rs.Open("SELECT * FROM CT " & strCriterio & "", Base, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockReadOnly)
        ' The codice fiscale in the CT section comes from the company record in AB_AZIENDE, not
        ' from the CT row.
        If Not rs.EOF Then
            Dim rsA As New ADODB.Recordset
            Dim cmdAz As New ADODB.Command
            cmdAz.ActiveConnection = Base
            cmdAz.CommandText = "SELECT CF FROM AB_AZIENDE WHERE CodiceAZ=?"
            cmdAz.Parameters.Append(cmdAz.CreateParameter("CodiceAZ", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, 255, CodAnaAzienda))
            rsA.Open(cmdAz, , ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockReadOnly)
            If Not rsA.EOF Then
                If Not IsDBNull(rsA("CF").Value) Then
                    txtCTCF.Text = rsA("CF").Value
                End If
            End If
            rsA.Close()

            If Not IsDBNull(rs("CELLULARE").Value) Then
                txtCELLULARE.Text = rs("CELLULARE").Value
            End If
            If Not IsDBNull(rs("EMAIL").Value) Then
                txtEMAIL.Text = rs("EMAIL").Value
            End If
            ' FISCONLINE is assigned without a null check. A null raises an error that goes
            ' through errHandler like any other failure.
            chkFISCONLINE.Checked = rs("FISCONLINE").Value
            If Not IsDBNull(rs("CODSEDEENTRATEL").Value) Then
                txtCODSEDEENTRATEL.Text = rs("CODSEDEENTRATEL").Value
            End If

            If Not IsDBNull(rs("INTCF").Value) Then
                txtINTCF.Text = rs("INTCF").Value
            End If

            If Not IsDBNull(rs("INTCODSEDEENTRATEL").Value) Then
                txtINTCODSEDEENTRATEL.Text = rs("INTCODSEDEENTRATEL").Value
            End If
            If Not IsDBNull(rs("INTCELLULARE").Value) Then
                txtINTCELLULARE.Text = rs("INTCELLULARE").Value
            End If
            If Not IsDBNull(rs("INTEMAIL").Value) Then
                txtINTEMAIL.Text = rs("INTEMAIL").Value
            End If

            ' The CT section's own "FIRMA DEL SOSTITUTO" box, which Salva writes to FIRMASOSTITUTO.
            chkFIRMASOSTITUTO.Checked = rs("FIRMASOSTITUTO").Value
            ' Marks that a CT row exists for this model.
            lblCT.Text = "X"
        End If
        rs.Close()

        'D
        rsD.Open("SELECT * FROM D " & strCriterio & "", Base, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockReadOnly)
        ' The empty check avoids MoveLast and MoveFirst on a recordset with no rows, where both
        ' would fail.
        If Not rsD.EOF Then
            rsD.MoveLast()       'forza recount
            rsD.MoveFirst()
        End If
        ' The D rows go into table "D" of dsD, which is then the grid's data source and member.
        ' BestFitColumns sizes the columns to the loaded content.
        daD.Fill(dsD, rsD, "D")
        GridControlPercipienti.DataSource = dsD
        GridControlPercipienti.DataMember = "D"
        GridViewPercipienti.BestFitColumns()

        rs.Open("SELECT * FROM G1 " & strCriterio & "", Base, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockReadOnly)
        If Not rs.EOF Then
            rs.MoveLast()       'forza recount
            rs.MoveFirst()
            ' The G1 row count is shown only when there are rows. With none, lblNG keeps its
            ' previous text. lblNH and lblNL follow the same rule for H and L.
            lblNG.Text = rs.RecordCount
        End If
        ' G2, G3 and G4 are only counted to fill their datasets. No count label is set for them.
        daG1.Fill(dsG1, rs, "G1")

        rs.Open("SELECT * FROM G2 " & strCriterio & "", Base, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockReadOnly)
        If Not rs.EOF Then
            rs.MoveLast()       'forza recount
            rs.MoveFirst()
        End If
        daG2.Fill(dsG2, rs, "G2")

        rs.Open("SELECT * FROM G3 " & strCriterio & "", Base, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockReadOnly)
        If Not rs.EOF Then
            rs.MoveLast()       'forza recount
            rs.MoveFirst()
        End If
        daG3.Fill(dsG3, rs, "G3")

        rs.Open("SELECT * FROM G4 " & strCriterio & "", Base, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockReadOnly)
        If Not rs.EOF Then
            rs.MoveLast()       'forza recount
            rs.MoveFirst()
        End If
        daG4.Fill(dsG4, rs, "G4")

        rs.Open("SELECT * FROM H " & strCriterio & "", Base, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockReadOnly)
        If Not rs.EOF Then
            rs.MoveLast()       'forza recount
            rs.MoveFirst()
            lblNH.Text = rs.RecordCount
        End If
        daH.Fill(dsH, rs, "H")

        rs.Open("SELECT * FROM L " & strCriterio & "", Base, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockReadOnly)
        If Not rs.EOF Then
            rs.MoveLast()       'forza recount
            rs.MoveFirst()
            lblNL.Text = rs.RecordCount
        End If
        daL.Fill(dsL, rs, "L")


        ' Called after all sections are loaded, so it sees both the header and the detail data of
        ' the recalled model.
        AccendiLBLAnomalie()

        Exit Sub
errHandler:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " RichiamaModelloEsistente", False) = "N" Then
            Resume Next
        Else
            End
        End If
    End Sub

    Private Sub BarButtonItemCambiaModello_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemCambiaModello.ItemClick

        ' The autosave timer is stopped first, so it cannot fire while the form is closing.
        TimerAutoSalvataggio.Enabled = False

        ' The flag is set before Close so it can be read while the form closes. Errors raised
        ' during closing are ignored by On Error Resume Next.
        ControllaUscita = True
        On Error Resume Next
        Me.Close()
        On Error GoTo 0
    End Sub

    Private Sub BarButtonItemInviaFiile_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemInviaFiile.ItemClick
        TimerAutoSalvataggio.Enabled = False

        ' InviaFile is set before closing, in the same way as ControllaUscita in the change-model
        ' handler.
        InviaFile = True
        On Error Resume Next
        Me.Close()
        On Error GoTo 0
    End Sub

    Private Sub BarButtonItemSalva_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemSalva.ItemClick

        TimerAutoSalvataggio.Enabled = False

        ' Salva runs only when ControllaDati returns True. Otherwise nothing is written, and the
        ' autosave timer stays off.
        If ControllaDati() Then
            Call Salva()
        End If
    End Sub

    Private Sub BarButtonItemElimina_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemElimina.ItemClick
        TimerAutoSalvataggio.Enabled = False

        ' An ID of "0" means the model was never stored, so there is nothing to delete in the
        ' database. The user is still asked to confirm before the form is abandoned.
        If lblID.Text <> "0" Then
            If MsgBox("Confermi eliminazione modello corrente?", vbQuestion + vbYesNo + vbDefaultButton2, Me.Text) = vbYes Then
                ' Deletes the model's rows from all nine tables by ID, one statement each and not
                ' inside a transaction. strDELETE("SQL") supplies the DELETE prefix that the table
                ' name is appended to.
                Base.Execute(strDELETE("SQL") & "AB_FRONTESPIZIO WHERE ID=" & CLng(lblID.Text))
                Base.Execute(strDELETE("SQL") & "CT WHERE ID=" & CLng(lblID.Text))
                Base.Execute(strDELETE("SQL") & "D WHERE ID=" & CLng(lblID.Text))
                Base.Execute(strDELETE("SQL") & "G1 WHERE ID=" & CLng(lblID.Text))
                Base.Execute(strDELETE("SQL") & "G2 WHERE ID=" & CLng(lblID.Text))
                Base.Execute(strDELETE("SQL") & "G3 WHERE ID=" & CLng(lblID.Text))
                Base.Execute(strDELETE("SQL") & "G4 WHERE ID=" & CLng(lblID.Text))
                Base.Execute(strDELETE("SQL") & "H WHERE ID=" & CLng(lblID.Text))
                Base.Execute(strDELETE("SQL") & "L WHERE ID=" & CLng(lblID.Text))

                ' The flag is cleared before Close, and frmGestioneModello is shown so the user
                ' returns to model management.
                ControllaUscita = False

                frmGestioneModello.Show()
                Me.Close()
                Me.Dispose()
            End If
        Else
            If MsgBox("Confermi eliminazione modello corrente?", vbQuestion + vbYesNo + vbDefaultButton2, Me.Text) = vbYes Then
                frmGestioneModello.Show()
                ControllaUscita = False
                On Error Resume Next
                Me.Close()
                Me.Dispose()
                ' Clears any error left from closing and disposing, so it does not reach later
                ' error checks.
                Err.Number = 0
                On Error GoTo 0
            End If
        End If
    End Sub

    Private Sub GridListaView_PrintInitialize(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.PrintInitializeEventArgs) Handles GridViewPercipienti.PrintInitialize
        ' Every print of the percipienti grid is set up through ImpostaAnteprimaListe with its
        ' printing system.
        ImpostaAnteprimaListe(e.PrintingSystem, True)
    End Sub

    Private Sub BarButtonItemStampaLista_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemStampaLista.ItemClick
        Me.GridControlPercipienti.ShowRibbonPrintPreview()
    End Sub

    Private Sub BarButtonItemRigoIns_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemRigoIns.ItemClick
        Call NuovoRigo()
    End Sub

    Private Sub ToolStripMenuItemNuovoRigo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemNuovoRigo.Click
        Call NuovoRigo()
    End Sub
    Private Sub NuovoRigo()

        ' The four True flags are passed to SvuotaDati before a new row is started. Then Dato(28)
        ' is set to "1" when lblTIPOINVIO_1_2 is not empty.
        SvuotaDati(True, True, True, True)


        If lblTIPOINVIO_1_2.Text <> "" Then
            Dato(28) = "1"
        End If

        ' Autosave is switched back on for as long as a row is being edited.
        TimerAutoSalvataggio.Enabled = True

        ' CUAperta is "Si" only while the modal dialog is open. ShowDialog blocks until it closes,
        ' and the value is then cleared to an empty string.
        SaveSetting("CU2024", "Run", "CUAperta", "Si")
        Dim frm As New frmCU
        ' A new row is opened with all flags False and progressive 0. ModificaRigo instead passes
        ' True and the current QH, QG, QL and NPROG values.
        Call frm.Rigo(False, False, False, False, 0, TipoModello)
        frm.ShowDialog()
        SaveSetting("CU2024", "Run", "CUAperta", "")
    End Sub

    Private Sub BarButtonItemRigoEdit_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemRigoEdit.ItemClick
        Call ModificaRigo()
    End Sub
    Private Sub ToolStripMenuItemModificaRigo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemModificaRigo.Click
        Call ModificaRigo()
    End Sub
    Private Sub ModificaRigo()

        Dim selectedRowHandles As Int32() = GridViewPercipienti.GetSelectedRows()
        ' Does nothing when no grid row is selected. When several rows are selected, only the
        ' first handle is used.
        If selectedRowHandles.Length = 0 Then
            Exit Sub
        End If

        Dim row As DataRowView = GridViewPercipienti.GetRow(selectedRowHandles(0))

        ' If RiempiDati throws, the error is reported and the method returns before the timer is
        ' started or frmCU is opened. GestioneERRORE's answer is not used here.
        Try
            RiempiDati(row)
        Catch ex As Exception
            GestioneERRORE(Err.Number, ex.Message, Me.Text & " - RiempiDati", False)
            Exit Sub
        End Try

        TimerAutoSalvataggio.Enabled = True

        SaveSetting("CU2024", "Run", "CUAperta", "Si")
        Dim frm As New frmCU
        Call frm.Rigo(True, QH, QG, QL, NPROG, TipoModello)
        frm.ShowDialog()
        SaveSetting("CU2024", "Run", "CUAperta", "")


    End Sub

    Private Sub BarButtonItemRigoDel_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemRigoDel.ItemClick
        ' Row deletion from the ribbon goes through EliminaRigo, so any other caller of row
        ' deletion follows the same path.
        Call EliminaRigo()
    End Sub


End Class
