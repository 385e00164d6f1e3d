' Lets the user pick a tax code for a telematic send and loads the list of models for it. On load
' it reads the per-file record limit from the stored settings and, if AB_FRONTESPIZIO has any row,
' fills a combo. The combo holds either intermediary codes or the codes of companies without an
' intermediary, depending on which option button is checked. When only one real code is found it
' is selected and RichiamaModelli runs, but only while the form is visible. Closing the form shows
' frmInputAzienda again, and each method passes errors to GestioneERRORE, resuming unless it
' answers "N", which ends the program.
Partial Public Class frmInvioTelematico
    Inherits DevExpress.XtraEditors.XtraForm

    Private TotInvii As Long = 0
    Private ProgrInvio As Long = 0
    Private NRecordScritto As Long = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmInvioTelematico_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        frmInputAzienda.Show()

    End Sub
    Private Sub frmInvioTelematico_Load(sender As Object, e As EventArgs) Handles Me.Load

        On Error GoTo errori

        Dim Rec As New ADODB.Recordset
        Dim RsPF As New ADODB.Recordset

        ' With no stored value, 40000 is used and also saved, so later loads read it back in the
        ' else branch.
        If GetSetting("CU2024", "Costanti", "LimiteRecordXFile", "") = "" Then
            LimiteRecordXFile = 40000
            SaveSetting("CU2024", "Costanti", "LimiteRecordXFile", "40000")
        Else
            LimiteRecordXFile = GetSetting("CU2024", "Costanti", "LimiteRecordXFile", "")
        End If

        ' Used only as an existence check: with no rows, the combo is never filled.
        RsPF.Open("SELECT ID FROM AB_FRONTESPIZIO", Base, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)
        If Not RsPF.EOF Then

            Rec.Open("SELECT INTCF FROM AB_AZIENDE WHERE INTCF<>'' GROUP BY INTCF ORDER BY INTCF", Base, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)
            ' No company has an intermediary code, so the second option is checked before filling,
            ' and CompilaComboCF then lists companies by their own CF.
            If Rec.EOF Then
                optIntermediario2.Checked = True
            End If
            Rec.Close()
            CompilaComboCF()

            If Trim(cmbCF.EditValue) <> "" Then
                If Me.Visible = True Then
                    RichiamaModelli()
                End If
            End If
        End If
        RsPF.Close()
        Exit Sub

errori:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - frmInvioTelematico_Load", False) <> "N" Then
            Resume Next
        End If
        End

    End Sub
    Private Sub CompilaComboCF()

        On Error GoTo errori

        Dim REC As New ADODB.Recordset

        cmbCF.Properties.Items.Clear()
        ' This blank item is why the count test below compares with 2: two items means exactly one
        ' real code.
        cmbCF.Properties.Items.Add("", "")

        If optIntermediario1.Checked = True Then
            REC.Open("SELECT INTCF FROM AB_AZIENDE WHERE INTCF<>'' GROUP BY INTCF ORDER BY INTCF", Base, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)
            While REC.EOF = False
                ' The display text pairs the code with its name, while the item value is the bare
                ' code that EditValue returns.
                cmbCF.Properties.Items.Add(REC.Fields("INTCF").Value & " - " & DenominazioneDaCF(REC.Fields("INTCF").Value, True), REC.Fields("INTCF").Value)
                REC.MoveNext()
            End While
            REC.Close()
        Else
            ' Grouping by CF keeps a code listed once even if several company rows share it.
            REC.Open("SELECT CF FROM AB_AZIENDE WHERE INTCF='' GROUP BY CF ORDER BY CF", Base, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)
            While REC.EOF = False
                cmbCF.Properties.Items.Add(REC.Fields("CF").Value & " - " & DenominazioneDaCF(REC.Fields("CF").Value, False), REC.Fields("CF").Value)
                REC.MoveNext()
            End While
            REC.Close()
        End If

        If Me.Visible = True Then
            DataSetListaModelli.Tables("ListaModelli").Clear()
        End If

        ' Example: one intermediary code gives blank plus one item, Count 2, so index 1 is
        ' selected; zero or several codes leave the combo blank for the user.
        If cmbCF.Properties.Items.Count = 2 Then
            cmbCF.SelectedIndex = 1
            If Trim(cmbCF.EditValue) <> "" Then
                If Me.Visible = True Then
                    RichiamaModelli()
                End If
            End If
        Else
            cmbCF.EditValue = ""
        End If
        Exit Sub

errori:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - CompilaComboCF", False) <> "N" Then
            Resume Next
        End If
        End

    End Sub

    Private Function DenominazioneDaCF(CF As String, INTERMEDIARIO As Boolean) As Object

        On Error GoTo errori

        ' Stays an empty string when no company row matches or the name fields are null.
        DenominazioneDaCF = ""

        If INTERMEDIARIO = True Then
            DenominazioneDaCF = "** Intermediario **"
        Else

            Dim RsAZ As New ADODB.Recordset

            ' Doubling apostrophes keeps a CF containing a quote from breaking the SQL literal.
            RsAZ.Open("SELECT * FROM AB_AZIENDE WHERE CF='" & Replace(CF, "'", "''") & "'", Base, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)
            If RsAZ.EOF = False Then
                ' Persons are named as COGNOME, a space, then NOME; if COGNOME is null the result
                ' begins with that space.
                If RsAZ.Fields("Persona").Value Then
                    If IsDBNull(RsAZ.Fields("COGNOME").Value) = False Then DenominazioneDaCF = RsAZ.Fields("COGNOME").Value
                    If IsDBNull(RsAZ.Fields("NOME").Value) = False Then DenominazioneDaCF = DenominazioneDaCF & " " & RsAZ.Fields("NOME").Value
                Else
                    If IsDBNull(RsAZ.Fields("RS").Value) = False Then DenominazioneDaCF = RsAZ.Fields("RS").Value
                End If
            End If
            RsAZ.Close()

        End If

        Exit Function

errori:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - DenominazioneDaCF", False) <> "N" Then
            Resume Next
        End If
        End

    End Function

End Class
