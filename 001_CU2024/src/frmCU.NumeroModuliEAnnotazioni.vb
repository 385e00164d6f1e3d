' Handles the module-count spinners, the send-type option, the annotation-code boxes, the
' annotation lookup and form closing for the CU form, plus text-to-number helpers. Each spinner
' handler runs the same three steps in order. It clears with SvuotaCampiGHL, stores with
' RiempiDatiHGL for the current ProgressivoCU, then redisplays with RiempiCampiGHL.
' Double-clicking any code box looks up its code in _TCANNOTAZIONI and appends the description to
' txtANNOTAZIONI. Selecting the second send type unchecks and locks the G, H and L checkboxes.
Imports DevExpress.XtraEditors

Partial Public Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' SvuotaCampiGHL takes its flags in G, H, L order but RiempiDatiHGL takes pairs in H, G, L
    ''' order, so here G is the first flag of one and the second pair (True, udNModuliG.Value) of
    ''' the other.
    ''' </summary>
    Private Sub udNModuliG_ValueChanged(sender As Object, e As EventArgs) Handles udNModuliG.ValueChanged
        SvuotaCampiGHL(True, False, False)

        ' Inserimento nei "campi" del numero dei moduli.
        RiempiDatiHGL(ProgressivoCU, False, 0, True, udNModuliG.Value, False, 0)

        ' Visualizzazione del numero dei moduli.
        RiempiCampiGHL()
    End Sub

    ''' <summary>
    ''' Same sequence as the G handler, with H as the second flag of SvuotaCampiGHL and the first
    ''' pair of RiempiDatiHGL.
    ''' </summary>
    Private Sub udNModuliH_ValueChanged(sender As Object, e As EventArgs) Handles udNModuliH.ValueChanged
        SvuotaCampiGHL(False, True, False)

        ' Inserimento nei "campi" del numero dei moduli.
        RiempiDatiHGL(ProgressivoCU, True, udNModuliH.Value, False, 0, False, 0)

        ' Visualizzazione del numero dei moduli.
        RiempiCampiGHL()
    End Sub

    ''' <summary>
    ''' L is last in both calls, so its flag and count come at the end.
    ''' </summary>
    Private Sub udNModuliL_ValueChanged(sender As Object, e As EventArgs) Handles udNModuliL.ValueChanged
        SvuotaCampiGHL(False, False, True)

        ' Inserimento nei "campi" del numero dei moduli.
        RiempiDatiHGL(ProgressivoCU, False, 0, False, 0, True, udNModuliL.Value)

        ' Visualizzazione del numero dei moduli.
        RiempiCampiGHL()
    End Sub

    Private Sub optTipoInvio_2_CheckedChanged(sender As Object, e As EventArgs) Handles optTipoInvio_2.CheckedChanged
        ' The checkbox handlers are called directly because CheckedChanged fires only on a real
        ' change, so their logic still runs when a box was already unchecked. They receive Nothing
        ' for sender and e.
        If optTipoInvio_2.Checked Then
            chkQuadroG.Checked = False
            chkQuadroG.Enabled = False
            chkQuadroG_CheckedChanged(Nothing, Nothing)

            chkQuadroH.Checked = False
            chkQuadroH.Enabled = False
            chkQuadroH_CheckedChanged(Nothing, Nothing)

            chkQuadroL.Checked = False
            chkQuadroL.Enabled = False
            chkQuadroL_CheckedChanged(Nothing, Nothing)
        Else
            ' Re-enabling keeps each box's Checked state as it was, and the handler is rerun with
            ' the box enabled again.
            chkQuadroG.Enabled = True
            chkQuadroG_CheckedChanged(Nothing, Nothing)

            chkQuadroH.Enabled = True
            chkQuadroH_CheckedChanged(Nothing, Nothing)

            chkQuadroL.Enabled = True
            chkQuadroL_CheckedChanged(Nothing, Nothing)
        End If
    End Sub

    Private Sub txtDN0010XX_DoubleClick(sender As Object, e As EventArgs) Handles txtDN001054.DoubleClick, txtDN001053.DoubleClick, txtDN001052.DoubleClick, txtDN001051.DoubleClick, txtDN001050.DoubleClick, txtDN001049.DoubleClick, txtDN001048.DoubleClick, txtDN001047.DoubleClick, txtDN001046.DoubleClick, txtDN001045.DoubleClick, txtDN001044.DoubleClick, txtDN001043.DoubleClick, txtDN001042.DoubleClick, txtDN001041.DoubleClick, txtDN001040.DoubleClick, txtDN001039.DoubleClick, txtDN001038.DoubleClick, txtDN001037.DoubleClick, txtDN001036.DoubleClick, txtDN001035.DoubleClick, txtDN001034.DoubleClick, txtDN001033.DoubleClick, txtDN001032.DoubleClick, txtDN001031.DoubleClick, txtDN001030.DoubleClick, txtDN001029.DoubleClick, txtDN001028.DoubleClick, txtDN001027.DoubleClick, txtDN001026.DoubleClick, txtDN001025.DoubleClick, txtDN001024.DoubleClick, txtDN001023.DoubleClick, txtDN001022.DoubleClick, txtDN001021.DoubleClick, txtDN001020.DoubleClick, txtDN001019.DoubleClick, txtDN001018.DoubleClick, txtDN001017.DoubleClick, txtDN001016.DoubleClick, txtDN001015.DoubleClick, txtDN001014.DoubleClick, txtDN001013.DoubleClick, txtDN001012.DoubleClick, txtDN001011.DoubleClick, txtDN001010.DoubleClick, txtDN001009.DoubleClick, txtDN001008.DoubleClick, txtDN001007.DoubleClick, txtDN001006.DoubleClick, txtDN001005.DoubleClick, txtDN001004.DoubleClick, txtDN001003.DoubleClick, txtDN001002.DoubleClick, txtDN001001.DoubleClick
        On Error GoTo ERR_txtDN0010XX_DoubleClick

        Dim txtCODICE As TextEdit = sender
        Dim TrCO As ADODB.Recordset

        ' Blank or all-space text skips the lookup entirely.
        If Trim(txtCODICE.Text) <> "" Then
            TrCO = New ADODB.Recordset
            ' Single quotes in the code are doubled, so a value like O'B stays inside the SQL
            ' string literal.
            TrCO.Open("SELECT DESCRIZIONE FROM _TCANNOTAZIONI WHERE CODICE='" & Replace(txtCODICE.Text, "'", "''") & "'", basModulo.Base, 3, 1, -1)
            If TrCO.EOF = False Then
                If Not IsDBNull(TrCO.Fields("DESCRIZIONE").Value) Then
                    ' Each hit is prefixed by a newline, so on an empty annotations box the first
                    ' description lands on the second line. A NULL description adds nothing.
                    txtANNOTAZIONI.Text = txtANNOTAZIONI.Text & Environment.NewLine & TrCO.Fields("DESCRIZIONE").Value
                End If
            Else
                MsgBox("Codice assente in Tabella C annotazioni", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Exclamation, "Controllo")
                ' Focus goes back to the double-clicked box so the code can be corrected.
                txtCODICE.Focus()
            End If
            TrCO.Close()
        End If

        Exit Sub
ERR_txtDN0010XX_DoubleClick:
        Cursor.Current = Cursors.Default
        ' Unless GestioneERRORE returns "N", Resume Next continues at the statement after the one
        ' that failed. With "N" the sub ends.
        If GestioneERRORE(Err.Number, Err.Description, "txtDN0010XX_DoubleClick", False) <> "N" Then
            Resume Next
        End If
    End Sub

    Private Sub cmdHelpAnnotazioni_Click(sender As Object, e As EventArgs) Handles cmdHelpAnnotazioni.Click
        Dim FrmRicercaAnnotazioneCU As New frmRicerca

        FrmRicercaAnnotazioneCU.CortruisciRicerca("_TCANNOTAZIONI", "")
        FrmRicercaAnnotazioneCU.ShowDialog()
        ' ShowDialog blocks until the search form closes, so Dispose runs only after the user is
        ' done with it.
        FrmRicercaAnnotazioneCU.Dispose()
    End Sub

    ''' <summary>
    ''' Runs on every close reason and stores an empty string rather than deleting the setting.
    ''' </summary>
    Private Sub frmCU_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Al momento della chiusura della CU svuoto la variabile con la CU aperta.
        SaveSetting("CU2024", "Run", "CUAperta", "")
    End Sub

    ' Torna un valore 'Decimal' dato un testo.
    Private Function CDecVS(ByVal StringaNumero As String) As Decimal
        ' Blank or non-numeric text yields 0 instead of an exception, so "abc" gives 0. IsNumeric
        ' and CDec both follow the current culture's separators.
        If StringaNumero = "" Then StringaNumero = "0"
        If Not IsNumeric(StringaNumero) Then StringaNumero = "0"
        CDecVS = CDec(StringaNumero)
    End Function

    ' Torna un valore 'Integer' dato un testo.
    Private Function CIntVS(ByVal StringaNumero As String) As Integer
        If StringaNumero = "" Then StringaNumero = "0"
        If Not IsNumeric(StringaNumero) Then StringaNumero = "0"
        ' CInt rounds half to even, so "2.5" gives 2 and "3.5" gives 4. Numeric text outside the
        ' Integer range passes IsNumeric and then throws OverflowException.
        CIntVS = CInt(StringaNumero)
    End Function

    ' Torna un valore 'Double' dato un testo.
    Private Function CDblVS(ByVal StringaNumero As String) As Double
        If StringaNumero = "" Then StringaNumero = "0"
        If Not IsNumeric(StringaNumero) Then StringaNumero = "0"
        ' Same zero fallback as CDecVS, but the result is a binary Double.
        CDblVS = CDbl(StringaNumero)
    End Function

    Private Sub txtCF_EditValueChanged(sender As Object, e As EventArgs) Handles txtCF.EditValueChanged

    End Sub

End Class
