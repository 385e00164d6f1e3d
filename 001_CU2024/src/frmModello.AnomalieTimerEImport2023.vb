Partial Public Class frmModello
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' The next free payee number of the open model: one more than the highest PROGRESSIVO among
    ''' the live rows of D, so 1 for an empty list. Rows marked deleted are passed over, like Salva
    ''' does, and their sections are deleted with them.
    ''' </summary>
    Public Function ProgressivoLibero() As Long
        Dim Massimo As Long = 0
        For Each R As DataRow In dsD.Tables("D").Rows
            If R.RowState <> DataRowState.Deleted AndAlso Not IsDBNull(R("PROGRESSIVO")) AndAlso R("PROGRESSIVO") > Massimo Then Massimo = R("PROGRESSIVO")
        Next
        Return Massimo + 1
    End Function

    ''' <summary>
    ''' Lights the red status item with the number of live payees marked DatoAnomalo, or clears it
    ''' when there are none.
    ''' </summary>
    Public Sub AccendiLBLAnomalie()
        Dim Anomali As Integer = 0
        For Each R As DataRow In dsD.Tables("D").Rows
            If R.RowState <> DataRowState.Deleted AndAlso Not IsDBNull(R("DatoAnomalo")) AndAlso CBool(R("DatoAnomalo")) Then Anomali += 1
        Next
        stbPanelLeftAnamalieDettagli.Caption = If(Anomali > 0, "Certificazioni con anomalie: " & Anomali, "")
    End Sub

    ''' <summary>
    ''' Adds to the open model the payees of the company's ordinary model in last year's archive,
    ''' the database whose connection string is the setting CU2024\Costanti\Connessione (same
    ''' schema). Only their personal and residence data are taken: each becomes a new D row with
    ''' no section, through AggiungiRiga. The database is written at the next save.
    ''' </summary>
    Private Sub ImportD_DaCU2023()
        On Error GoTo errHandler
        Dim Cn As New ADODB.Connection
        Dim Cmd As New ADODB.Command
        Dim Rs As New ADODB.Recordset
        Dim Anno2023 As New DataSet

        Cursor.Current = Cursors.WaitCursor
        tabModello.SelectedPage = UiTabPageD

        Cn.ConnectionString = GetSetting("CU2024", "Costanti", "Connessione", "")
        Cn.Open()
        Cmd.ActiveConnection = Cn
        Cmd.CommandText = "SELECT * FROM D WHERE ID IN (SELECT ID FROM AB_FRONTESPIZIO WHERE CodiceAz=? AND TIPOINVIO='0') ORDER BY ID, PROGRESSIVO"
        Cmd.Parameters.Append(Cmd.CreateParameter("CodiceAZ", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, 255, CodAnaAzienda))
        Rs.Open(Cmd, , ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockReadOnly)
        Call New OleDbDataAdapter().Fill(Anno2023, Rs, "D")
        Cn.Close()

        For Each Riga As DataRowView In Anno2023.Tables("D").DefaultView
            ' The row's data as RiempiDati loads a payee of the list; no section comes over: the
            ' certification is filled in this year.
            RiempiDati(Riga)
            Dato(22) = False : Dato(23) = False : Dato(35) = False : Dato(24) = False
            Dato(26) = 0 : Dato(27) = 0 : Dato(36) = 0
            ' As NuovoRigo does, a replacement or cancellation model gets send type "1".
            Dato(28) = If(lblTIPOINVIO_1_2.Text <> "", "1", "0")
            Dato(29) = "0" : Dato(30) = "000000" : Dato(38) = False
            AggiungiRiga(False, 0, 0, 0, True, 0)
        Next

        AccendiLBLAnomalie()
        Cursor.Current = Cursors.Default
        MsgBox("Percipienti importati: " & Anno2023.Tables("D").Rows.Count & ".", MsgBoxStyle.Information, Me.Text)
        Exit Sub

errHandler:
        Cursor.Current = Cursors.Default
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - ImportD_DaCU2023", False) <> "N" Then Resume Next
    End Sub

    ''' <summary>
    ''' Saves the H section just filled from Abaco (the field globals and Dato) under payee
    ''' Progressivo as module Riga. The first module (Aggiungi False) adds the payee's D row through
    ''' AggiungiRiga, which numbers it ProgressivoLibero(), the number the caller has just taken; a
    ''' further module (True) only raises the row's H module count.
    ''' </summary>
    Private Sub SalvaH_Da_Abaco(ByVal Progressivo As Long, ByVal Riga As Integer, ByVal Aggiungi As Boolean)
        On Error GoTo errHandler

        If Not Aggiungi Then
            AggiungiRiga(False, Riga, 0, 0, True, Progressivo)
            Exit Sub
        End If
        For Each R As DataRow In dsD.Tables("D").Select("PROGRESSIVO=" & Progressivo)
            R("NMODULIH") = Riga
        Next
        CreaRecordH(Progressivo, Riga)
        Exit Sub

errHandler:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - SalvaH_Da_Abaco", False) <> "N" Then Resume Next
    End Sub

    ''' <summary>
    ''' Shows the anomalous payees (DatoAnomalo, those AccendiLBLAnomalie counts in the red status
    ''' item) in red.
    ''' </summary>
    Private Sub GridViewPercipienti_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles GridViewPercipienti.RowStyle
        If e.RowHandle < 0 Then Exit Sub
        Dim Riga As DataRowView = GridViewPercipienti.GetRow(e.RowHandle)
        If Riga IsNot Nothing AndAlso Not IsDBNull(Riga("DatoAnomalo")) AndAlso CBool(Riga("DatoAnomalo")) Then e.Appearance.ForeColor = Color.Red
    End Sub

    ''' <summary>
    ''' A minute after a change, saves the model as "Salva" does; not while frmCU is open on one of
    ''' its payees (CUAperta) nor while the form is disabled (a save, a print or a clear running),
    ''' when it tries again at the next tick.
    ''' </summary>
    Private Sub TimerAutoSalvataggio_Tick(sender As Object, e As EventArgs) Handles TimerAutoSalvataggio.Tick
        If GetSetting("CU2024", "Run", "CUAperta", "") = "Si" OrElse Not Enabled Then Exit Sub
        TimerAutoSalvataggio.Enabled = False
        If ControllaDati() Then Salva()
    End Sub

    ''' <summary>
    ''' While the print library runs: once its error handling has set CU2024\Run\ChiudiXErrore to
    ''' "SI" (the report answered "N"), clears the flag and ends the program, as the handlers here
    ''' do after an "N".
    ''' </summary>
    Private Sub TimerErroreiClassi_Tick(sender As Object, e As EventArgs) Handles TimerErroreiClassi.Tick
        If GetSetting("CU2024", "Run", "ChiudiXErrore", "") <> "SI" Then Exit Sub
        TimerErroreiClassi.Enabled = False
        SaveSetting("CU2024", "Run", "ChiudiXErrore", "")
        End
    End Sub

End Class
