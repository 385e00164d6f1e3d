' Event handlers on frmCU that cover the taxpayer fields, the G, H and L sections and the H and L
' module pages. Leaving txtCF fills in birth data and sex. The section checkboxes turn tab pages
' on and off, and some master checkboxes clear and lock their twelve dependent boxes. Adding an H
' or L module checks the form with ControllaDati, saves it with Salva, then rebuilds that module's
' records through frmModello and grows the page counter. Deleting a module removes its records,
' renumbers the rest and shrinks the counter. The code shares the Dato array, ProgressivoCU and
' Modifica with the rest of the class.
Imports DevExpress.XtraEditors
Imports Chilkat
Imports DevExpress.XtraScheduler.Commands
Imports System.Windows.Forms
Imports CU2024.CopiaIncolla.Serializzazione
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting.BarCode
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors.Controls

Partial Public Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Runs only when the trimmed txtCF text is exactly 16 characters long; at any other length
    ''' nothing is changed.
    ''' </summary>
    Private Sub txtCF_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCF.LostFocus
        On Error GoTo errHandler

        If Len(Trim(txtCF.Text)) = 16 Then
            ' Birth place and province are filled in only when empty, so values the user typed are
            ' kept. The province is looked up only inside this branch, from the place just
            ' derived.
            If Trim(txtCOMUNENASCITA.Text) = "" Then
                txtCOMUNENASCITA.Text = ComuneNascitaDaCodiceFiscale(txtCF.Text)
                If Trim(txtPRNASCITA.Text) = "" Then txtPRNASCITA.Text = ProvinciaDaComune(txtCOMUNENASCITA.Text)
            End If
            ' The date is filled only when empty, but the sex on the next line is always
            ' overwritten from txtCF.
            If Trim(txtDATANASCITA.Text) = "" Then txtDATANASCITA.Text = DataNascitaDaCodiceFicale(txtCF.Text)
            cmbSESSO.EditValue = SessoDaCodiceFiscale(txtCF.Text)
        End If
        Exit Sub

errHandler:

        ' Restores the cursor and re-enables the form before GestioneERRORE runs, so the form
        ' stays usable.
        Cursor.Current = Cursors.Default
        Me.Enabled = True

        ' Any reply other than "N" resumes at the statement after the one that failed. On "N", End
        ' stops the whole application.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " txt01DettCF_TextChanged", False) <> "N" Then Resume Next
        End

    End Sub


    ''' <summary>
    ''' Each section checkbox turns its tab page and its jump button on or off together. The L and H
    ''' handlers below work the same way.
    ''' </summary>
    Private Sub chkQuadroG_CheckedChanged(sender As Object, e As EventArgs) Handles chkQuadroG.CheckedChanged
        tabG.PageEnabled = chkQuadroG.Checked
        cmdQuadroG.Enabled = chkQuadroG.Checked
    End Sub
    Private Sub chkQuadroH_CheckedChanged(sender As Object, e As EventArgs) Handles chkQuadroH.CheckedChanged
        tabH.PageEnabled = chkQuadroH.Checked
        cmdQuadroH.Enabled = chkQuadroH.Checked
    End Sub
    Private Sub chkQuadroL_CheckedChanged(sender As Object, e As EventArgs) Handles chkQuadroL.CheckedChanged
        tabL.PageEnabled = chkQuadroL.Checked
        cmdQuadroL.Enabled = chkQuadroL.Checked
    End Sub
    ''' <summary>
    ''' When chkDC001007 is checked, the twelve chkDC001008 boxes are cleared and then disabled.
    ''' Unchecking it re-enables them but does not bring back the earlier ticks.
    ''' </summary>
    Private Sub chkDC001007_CheckedChanged(sender As Object, e As EventArgs) Handles chkDC001007.CheckedChanged
        If chkDC001007.Checked Then
            chkDC001008_1.Checked = False
            chkDC001008_2.Checked = False
            chkDC001008_3.Checked = False
            chkDC001008_4.Checked = False
            chkDC001008_5.Checked = False
            chkDC001008_6.Checked = False
            chkDC001008_7.Checked = False
            chkDC001008_8.Checked = False
            chkDC001008_9.Checked = False
            chkDC001008_10.Checked = False
            chkDC001008_11.Checked = False
            chkDC001008_12.Checked = False
        End If

        ' Enabled is set on every change, checked or not. This keeps the twelve boxes in step with
        ' the master box in both directions.
        chkDC001008_1.Enabled = Not chkDC001007.Checked
        chkDC001008_2.Enabled = Not chkDC001007.Checked
        chkDC001008_3.Enabled = Not chkDC001007.Checked
        chkDC001008_4.Enabled = Not chkDC001007.Checked
        chkDC001008_5.Enabled = Not chkDC001007.Checked
        chkDC001008_6.Enabled = Not chkDC001007.Checked
        chkDC001008_7.Enabled = Not chkDC001007.Checked
        chkDC001008_8.Enabled = Not chkDC001007.Checked
        chkDC001008_9.Enabled = Not chkDC001007.Checked
        chkDC001008_10.Enabled = Not chkDC001007.Checked
        chkDC001008_11.Enabled = Not chkDC001007.Checked
        chkDC001008_12.Enabled = Not chkDC001007.Checked
    End Sub

    ''' <summary>
    ''' Same rule as chkDC001007: checking chkDC001049 clears and locks chkDC001050_1 to _12.
    ''' </summary>
    Private Sub chkDC001049_CheckedChanged(sender As Object, e As EventArgs) Handles chkDC001049.CheckedChanged
        If chkDC001049.Checked Then
            chkDC001050_1.Checked = False
            chkDC001050_2.Checked = False
            chkDC001050_3.Checked = False
            chkDC001050_4.Checked = False
            chkDC001050_5.Checked = False
            chkDC001050_6.Checked = False
            chkDC001050_7.Checked = False
            chkDC001050_8.Checked = False
            chkDC001050_9.Checked = False
            chkDC001050_10.Checked = False
            chkDC001050_11.Checked = False
            chkDC001050_12.Checked = False
        End If

        chkDC001050_1.Enabled = Not chkDC001049.Checked
        chkDC001050_2.Enabled = Not chkDC001049.Checked
        chkDC001050_3.Enabled = Not chkDC001049.Checked
        chkDC001050_4.Enabled = Not chkDC001049.Checked
        chkDC001050_5.Enabled = Not chkDC001049.Checked
        chkDC001050_6.Enabled = Not chkDC001049.Checked
        chkDC001050_7.Enabled = Not chkDC001049.Checked
        chkDC001050_8.Enabled = Not chkDC001049.Checked
        chkDC001050_9.Enabled = Not chkDC001049.Checked
        chkDC001050_10.Enabled = Not chkDC001049.Checked
        chkDC001050_11.Enabled = Not chkDC001049.Checked
        chkDC001050_12.Enabled = Not chkDC001049.Checked
    End Sub

    ''' <summary>
    ''' Same rule again: checking chkDC001037 clears and locks chkDC001038_1 to _12.
    ''' </summary>
    Private Sub chkDC001037_CheckedChanged(sender As Object, e As EventArgs) Handles chkDC001037.CheckedChanged
        If chkDC001037.Checked Then
            chkDC001038_1.Checked = False
            chkDC001038_2.Checked = False
            chkDC001038_3.Checked = False
            chkDC001038_4.Checked = False
            chkDC001038_5.Checked = False
            chkDC001038_6.Checked = False
            chkDC001038_7.Checked = False
            chkDC001038_8.Checked = False
            chkDC001038_9.Checked = False
            chkDC001038_10.Checked = False
            chkDC001038_11.Checked = False
            chkDC001038_12.Checked = False
        End If

        chkDC001038_1.Enabled = Not chkDC001037.Checked
        chkDC001038_2.Enabled = Not chkDC001037.Checked
        chkDC001038_3.Enabled = Not chkDC001037.Checked
        chkDC001038_4.Enabled = Not chkDC001037.Checked
        chkDC001038_5.Enabled = Not chkDC001037.Checked
        chkDC001038_6.Enabled = Not chkDC001037.Checked
        chkDC001038_7.Enabled = Not chkDC001037.Checked
        chkDC001038_8.Enabled = Not chkDC001037.Checked
        chkDC001038_9.Enabled = Not chkDC001037.Checked
        chkDC001038_10.Enabled = Not chkDC001037.Checked
        chkDC001038_11.Enabled = Not chkDC001037.Checked
        chkDC001038_12.Enabled = Not chkDC001037.Checked
    End Sub

    Private Sub cmdCancel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdCancel.ItemClick
        ' The default button is No, so pressing Enter keeps the edits. Answering No leaves the
        ' form untouched.
        If MsgBox("Annullare le modifiche in corso?", CType(vbQuestion + vbYesNo + vbDefaultButton2, MsgBoxStyle), "Annulla") = vbNo Then Exit Sub

        ' Dato(0) is blanked before the form closes and is disposed. No other element of Dato is
        ' changed here.
        Dato(0) = ""
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Besides selecting the section tab, it resets the inner tab control to its first page every
    ''' time. The H and L buttons below do the same.
    ''' </summary>
    Private Sub cmdQuadroG_Click(sender As Object, e As EventArgs) Handles cmdQuadroG.Click
        tabCertificazione.SelectedTabPage = tabG

        UiTabPageG.SelectedTabPage = UiTabPageG1
    End Sub
    Private Sub cmdQuadroH_Click(sender As Object, e As EventArgs) Handles cmdQuadroH.Click
        tabCertificazione.SelectedTabPage = tabH
        UiTabPageH.SelectedTabPage = UiTabPageH1
    End Sub
    Private Sub cmdQuadroL_Click(sender As Object, e As EventArgs) Handles cmdQuadroL.Click
        tabCertificazione.SelectedTabPage = tabL
        UiTabPageL.SelectedTabPage = UiTabPageL1
    End Sub
    ''' <summary>
    ''' Runs on KeyUp in any of the three source boxes, so the total follows each keystroke.
    ''' Example: 1000 - 200 - 50 gives 750, shown with two decimals in the current culture's format.
    ''' </summary>
    Private Sub txtAU00100457_KeyUp(sender As Object, e As KeyEventArgs) Handles txtAU001007.KeyUp, txtAU001005.KeyUp, txtAU001004.KeyUp
        txtAU001008.Text = FormatNumber(CDecVS(txtAU001004.Text) - CDecVS(txtAU001005.Text) - CDecVS(txtAU001007.Text), 2)
    End Sub
    ''' <summary>
    ''' Removes the L records for the current page number of udNModuliL and then recreates them with
    ''' CreaRecordL. When the certification has no number yet (ProgressivoCU = 0), a header row is
    ''' created in table D first.
    ''' </summary>
    Private Sub SalvaL()
        On Error GoTo errHandler

        frmModello.EliminaRecordL(ProgressivoCU, udNModuliL.Value)

        If ProgressivoCU = 0 Then
            ' Takes a number from frmModello.ProgressivoLibero and keeps it in ProgressivoCU.
            ' Later saves then see a non-zero value and skip this header creation.
            ProgressivoCU = frmModello.ProgressivoLibero()

            ' The row is added to table D before its fields are set. BeginEdit and EndEdit group
            ' the assignments into one edit of that row.
            Dim riga As DataRow = frmModello.dsD.Tables("D").NewRow
            frmModello.dsD.Tables("D").Rows.Add(riga)
            With riga
                .BeginEdit()
                .Item("PROGRESSIVO") = ProgressivoCU
                ' Header fields come from the shared Dato array. The indices do not follow column
                ' order: for example, STATOESTERO reads Dato(37) and ENORESSHUMAKER reads
                ' Dato(32).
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

                .EndEdit()
            End With

            ' Marks the form as modified once a new header row has been added.
            Modifica = True
        End If

        ' Must run after the block above, so that ProgressivoCU is already non-zero when the L
        ' records are created.
        frmModello.CreaRecordL(ProgressivoCU, udNModuliL.Value)

        Exit Sub

errHandler:
        Cursor.Current = Cursors.Default

        ' Unlike the click handlers, there is no End after this check. An "N" reply just leaves
        ' the routine, and the caller carries on.
        If GestioneERRORE(Err.Number, Err.Description, "SalvaL", False) <> "N" Then Resume Next

    End Sub

    ''' <summary>
    ''' Same sequence as SalvaL, but it removes and recreates the H records of the current
    ''' udNModuliH page.
    ''' </summary>
    Private Sub SalvaH()
        On Error GoTo errHandler

        ' The delete comes first, so saving the same page twice replaces its H records instead of
        ' duplicating them.
        frmModello.EliminaRecordH(ProgressivoCU, udNModuliH.Value)

        If ProgressivoCU = 0 Then
            ProgressivoCU = frmModello.ProgressivoLibero()

            Dim riga As DataRow = frmModello.dsD.Tables("D").NewRow
            frmModello.dsD.Tables("D").Rows.Add(riga)
            With riga
                .BeginEdit()
                .Item("PROGRESSIVO") = ProgressivoCU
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

                .EndEdit()
            End With

            Modifica = True
        End If

        ' Runs after any header creation above, so the H records carry the allocated
        ' ProgressivoCU.
        frmModello.CreaRecordH(ProgressivoCU, udNModuliH.Value)

        Exit Sub

errHandler:
        Cursor.Current = Cursors.Default

        If GestioneERRORE(Err.Number, Err.Description, "SalvaH", False) <> "N" Then Resume Next

    End Sub


    Private Sub cmdNuovoModuloH_Click(sender As Object, e As EventArgs) Handles cmdNuovoModuloH.Click
        ' The page limit is read from the spinner's Maximum. Once it reaches 100, no more H
        ' modules can be added.
        If udNModuliH.Maximum = 100 Then
            MsgBox("Raggiunto numero massimo di moduli gestibili.", vbExclamation, "Controllo")
            Exit Sub
        End If

        ' Nothing is saved if ControllaDati fails. After that, Salva must run before SalvaH, which
        ' writes the page on screen under the current ProgressivoCU.
        If Not ControllaDati() Then Exit Sub

        Salva()

        SalvaH()

        Modifica = True

        ' Adds a page and moves the spinner onto it. For example, Maximum 3 becomes 4 and the
        ' spinner shows page 4.
        udNModuliH.Maximum = udNModuliH.Maximum + 1
        udNModuliH.Text = udNModuliH.Maximum
    End Sub

    ''' <summary>
    ''' Deletes the H records of the page on screen, renumbers the remaining pages and shrinks the
    ''' spinner range.
    ''' </summary>
    Private Sub cmdEliminaModuloH_Click(sender As Object, e As EventArgs) Handles cmdEliminaModuloH.Click
        On Error GoTo errHandler

        frmModello.EliminaRecordH(ProgressivoCU, udNModuliH.Value)

        Dim bs As New BindingSource

        ' The BindingSource looks at table H in frmModello.dsH, filtered to this certification and
        ' sorted by MODULO. Its positions therefore give the page order used for renumbering.
        bs.DataSource = frmModello.dsH
        bs.DataMember = "H"
        bs.Filter = "PROGRESSIVO =" & ProgressivoCU & ""
        bs.Sort = "MODULO"

        Dim riga As DataRowView

        ' MODULO is renumbered 1..n in page order; pages 1, 2, 3 with 2 deleted become 1 and 2.
        For i = 0 To bs.Count - 1
            riga = bs(i)
            riga.BeginEdit()
            riga("MODULO") = i + 1
            riga.EndEdit()
        Next

        ' Maximum never drops below 1. Deleting the only page leaves the spinner at page 1 with no
        ' H records behind it.
        If udNModuliH.Maximum > 1 Then
            udNModuliH.Maximum = udNModuliH.Maximum - 1
            udNModuliH.Text = udNModuliH.Maximum
        Else
            udNModuliH.Maximum = 1
            udNModuliH.Text = 1
        End If

        ' The ValueChanged handler is called directly with Nothing for both arguments, so that
        ' handler must not depend on sender or e.
        udNModuliH_ValueChanged(Nothing, Nothing)

        Exit Sub


errHandler:

        ' An "N" reply from GestioneERRORE ends the application. Any other reply resumes at the
        ' next statement.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - cmdEliminaModuloH_Click", False) <> "N" Then Resume Next
        End

    End Sub


    ''' <summary>
    ''' Same flow as cmdNuovoModuloH_Click, but for L modules: a limit of 100, ControllaDati, then
    ''' Salva followed by SalvaL.
    ''' </summary>
    Private Sub cmdNuovoModuloL_Click(sender As Object, e As EventArgs) Handles cmdNuovoModuloL.Click
        If udNModuliL.Maximum = 100 Then
            MsgBox("Raggiunto numero massimo di moduli gestibili.", vbExclamation, "Controllo")
            Exit Sub
        End If

        If Not ControllaDati() Then Exit Sub

        Salva()

        SalvaL()

        Modifica = True

        ' The spinner grows by one and shows the new last page, as in the H case.
        udNModuliL.Maximum = udNModuliL.Maximum + 1
        udNModuliL.Text = udNModuliL.Maximum
    End Sub

    ''' <summary>
    ''' Mirrors cmdEliminaModuloH_Click, working on frmModello.dsL, table L and the udNModuliL
    ''' spinner.
    ''' </summary>
    Private Sub cmdEliminaModuloL_Click(sender As Object, e As EventArgs) Handles cmdEliminaModuloL.Click
        On Error GoTo errHandler

        frmModello.EliminaRecordL(ProgressivoCU, udNModuliL.Value)

        Dim bs As New BindingSource

        ' The view is filtered to the current ProgressivoCU and sorted by MODULO, so only this
        ' certification's L pages are renumbered.
        bs.DataSource = frmModello.dsL
        bs.DataMember = "L"
        bs.Filter = "PROGRESSIVO =" & ProgressivoCU & ""
        bs.Sort = "MODULO"

        Dim riga As DataRowView

        ' Same renumbering as for H: MODULO becomes 1..n in sorted order, leaving no gap where the
        ' page was deleted.
        For i = 0 To bs.Count - 1
            riga = bs(i)
            riga.BeginEdit()
            riga("MODULO") = i + 1
            riga.EndEdit()
        Next

        ' As for H, the count is floored at 1, so the L spinner always points to a valid page.
        If udNModuliL.Maximum > 1 Then
            udNModuliL.Maximum = udNModuliL.Maximum - 1
            udNModuliL.Text = udNModuliL.Maximum
        Else
            udNModuliL.Maximum = 1
            udNModuliL.Text = 1
        End If

        ' Called with Nothing arguments, so udNModuliL_ValueChanged must not use sender or e.
        udNModuliL_ValueChanged(Nothing, Nothing)

        Exit Sub

errHandler:

        ' As in the H handler, an "N" reply ends the application and any other reply resumes at
        ' the next statement.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - cmdEliminaModuloL_Click", False) <> "N" Then Resume Next
        End

    End Sub


End Class
