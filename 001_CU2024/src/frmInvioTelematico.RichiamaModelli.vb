' Fills the ListaModelli table with models for the sender tax code chosen in cmbCF, built from
' each AB_FRONTESPIZIO record joined to its AB_AZIENDE company. The sender role options decide
' whether that code is matched against the intermediary column or the company's own tax code, and
' chkModelliInviati decides whether models already sent are included. Each record becomes one
' unchecked row with an ID, a name, a send type and a date. The button click starts the load only
' while the form is visible, and changing the role option refills the tax code combo.
Imports CU2024.basFunzioni
Imports CU2024.Functions

Imports DevExpress.XtraEditors

Partial Public Class frmInvioTelematico

    Inherits DevExpress.XtraEditors.XtraForm

#Region " Codice generato da Progettazione Windows Form "


#End Region

    Private Sub RichiamaModelli()

        ' Any runtime error jumps to the handler at the end of this method.
        On Error GoTo errRichiamaModelli

        Dim Rs As New ADODB.Recordset
        Dim rsRow As DataRow

        ' The list is cleared before the tax code check, so an empty selection leaves an empty
        ' list.
        DataSetListaModelli.Tables("ListaModelli").Clear()

        If Trim(cmbCF.EditValue) = "" Then
            MsgBox("Selezionare il codice fiscale del soggetto che invia.", MsgBoxStyle.Exclamation, "Controllo")
            cmbCF.Focus()
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor

        Dim sTemp As String

        sTemp = ""
        ' When the box is unchecked, models already sent (INVIATO not 0) are filtered out; when it
        ' is checked, every model is listed.
        If chkModelliInviati.Checked = False Then
            sTemp = " AND AB_FRONTESPIZIO.INVIATO=0"
        End If

        ' Single quotes are doubled so the code fits inside the SQL literal, e.g. O'X becomes
        ' O''X.
        Dim sCF As String = Replace(CStr(cmbCF.EditValue), "'", "''")

        ' The first option matches the intermediary tax code column INTCF; otherwise the company's
        ' own CF is matched.
        If optIntermediario1.Checked = True Then
            Rs.Open("SELECT AB_AZIENDE.*, AB_FRONTESPIZIO.* FROM AB_AZIENDE INNER JOIN " _
               & "AB_FRONTESPIZIO ON AB_AZIENDE.CodiceAz = AB_FRONTESPIZIO.CodiceAz WHERE " _
                    & "AB_AZIENDE.INTCF='" & sCF & "'" & sTemp & " ORDER BY AB_FRONTESPIZIO.CodiceAz", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        Else
            Rs.Open("SELECT AB_AZIENDE.*, AB_FRONTESPIZIO.* FROM AB_AZIENDE INNER JOIN " _
               & "AB_FRONTESPIZIO ON AB_AZIENDE.CodiceAz = AB_FRONTESPIZIO.CodiceAz WHERE " _
                    & "AB_AZIENDE.CF='" & sCF & "'" & sTemp & " ORDER BY AB_FRONTESPIZIO.CodiceAz", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        End If

        Do While Rs.EOF = False
            rsRow = DataSetListaModelli.Tables("ListaModelli").NewRow()
            ' The row is added to the table first and then filled between BeginEdit and EndEdit.
            DataSetListaModelli.Tables("ListaModelli").Rows.Add(rsRow)

            rsRow.BeginEdit()
            rsRow("CHECK") = False
            If Not IsDBNull(Rs.Fields("ID").Value) Then
                rsRow("ID") = CStr(Rs.Fields("ID").Value)
            Else
                ' A record without an ID is listed with ID "0".
                rsRow("ID") = "0"
            End If

            If Not IsDBNull(Rs.Fields("CF").Value) Then
                rsRow("CF") = Rs.Fields("CF").Value
            Else
                rsRow("CF") = ""
            End If

            ' People are named "surname name", e.g. ROSSI and MARIO give "ROSSI MARIO"; with no
            ' name, Trim leaves just "ROSSI". Companies use RS.
            If CBool(Rs.Fields("Persona").Value) Then

                If Not IsDBNull(Rs.Fields("COGNOME").Value) Then
                    rsRow("Denominazione") = Rs.Fields("COGNOME").Value
                Else
                    rsRow("Denominazione") = ""
                End If
                If Not IsDBNull(Rs.Fields("NOME").Value) Then
                    rsRow("Denominazione") = Trim(rsRow("Denominazione") & " " & Rs.Fields("NOME").Value)
                End If
            Else
                If Not IsDBNull(Rs.Fields("RS").Value) Then
                    rsRow("Denominazione") = Rs.Fields("RS").Value
                Else
                    rsRow("Denominazione") = ""
                End If
            End If

            If Not IsDBNull(Rs.Fields("TIPOINVIO").Value) Then
                rsRow("TM") = Rs.Fields("TIPOINVIO").Value
            Else
                rsRow("TM") = "0"
            End If

            Dim sTipoInvio As String
            sTipoInvio = ""
            ' Only TM "0" counts as an ordinary send; any other value is labelled as a
            ' substitutive or cancelling send.
            If rsRow("TM") = "0" Then
                sTipoInvio = "Invio ordinario"
            Else
                sTipoInvio = "Invio sostitutivo/annullamento"
            End If
            rsRow("Tipomodello") = sTipoInvio

            If Not IsDBNull(Rs.Fields("RCF").Value) Then
                rsRow("CF_LegaleRappr") = Rs.Fields("RCF").Value
            Else
                rsRow("CF_LegaleRappr") = ""
            End If
            ' RCFRS is used when RCF is null or empty.
            If rsRow("CF_LegaleRappr") = "" Then
                If Not IsDBNull(Rs.Fields("RCFRS").Value) Then
                    rsRow("CF_LegaleRappr") = Rs.Fields("RCFRS").Value
                Else
                    rsRow("CF_LegaleRappr") = ""
                End If
            End If

            If Not IsDBNull(Rs.Fields("DATAFIRMA").Value) Then
                rsRow("Datacreazione") = Rs.Fields("DATAFIRMA").Value
            Else
                rsRow("Datacreazione") = ""
            End If

            ' A valid DATACREAZIONEMOD replaces the DATAFIRMA value, formatted as a short date;
            ' otherwise the DATAFIRMA value stays.
            If Not IsDBNull(Rs.Fields("DATACREAZIONEMOD").Value) Then
                If IsDate(Rs.Fields("DATACREAZIONEMOD").Value) Then
                    rsRow("Datacreazione") = FormatDateTime(Rs.Fields("DATACREAZIONEMOD").Value, DateFormat.ShortDate)
                End If
            End If

            rsRow.EndEdit()
            Rs.MoveNext()
        Loop

        Rs.Close()

        Cursor.Current = Cursors.Default

        Enabled = True
        Exit Sub

errRichiamaModelli:
        ' Unless GestioneErrore returns "N", execution resumes at the statement after the one that
        ' failed; on "N", End stops the whole application.
        If GestioneErrore(Err.Number, Err.Description, Text & " - RichiamaModelli", False) <> "N" Then Resume Next
        End

    End Sub


    Private Sub cmdRichiamaModelli_Click(sender As Object,
                                         e As EventArgs) Handles cmdRichiamaModelli.Click
        ' The load runs only while the form is shown.
        If Not Visible Then
            Exit Sub
        End If
        RichiamaModelli()
    End Sub

    Private Sub optIntermediario_Click(sender As Object,
                                       e As EventArgs) Handles optIntermediario2.CheckedChanged,
                                       optIntermediario1.CheckedChanged
        ' The sender role decides which tax codes the combo offers. Only a change the user makes
        ' counts: Load sets the option itself and then fills the combo. The option is the active
        ' control already when the keyboard checks it (before it has the focus) and when it is clicked.
        If CType(sender, RadioButton).Checked AndAlso ActiveControl Is sender Then CompilaComboCF()
    End Sub

End Class ' Frm_InvioTelematico
