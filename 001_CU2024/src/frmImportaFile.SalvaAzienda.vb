' Turns fixed-format text fields into typed values and writes an imported model's front page.
' SalvaAzienda_Frontespizio saves the company through SalvaAB_AZIENDE, then adds an
' AB_FRONTESPIZIO row and keeps its new ID in IDcom. EliminaModelloImportato deletes one ID's rows
' from H, G1, G2, G3, L and AB_FRONTESPIZIO. Both routines pass errors to GestioneERRORE: on "N"
' they resume at the next statement, otherwise the program ends.
Imports ADODB
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors
Imports ControlliTelematici
Imports RegistrazioneCU2024

Partial Public Class frmImportaFile
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns "X" only for exactly "1"; any other input gives an empty string.
    ''' </summary>
    Private Function csX(ByVal val As String) As String
        Dim rtn As String = ""

        If val = "1" Then rtn = "X"

        Return rtn
    End Function

    ''' <summary>
    ''' Blank or non-numeric text becomes 0 before conversion, so "12a" gives 0 and "0042" gives 42.
    ''' </summary>
    Private Function csLong(ByVal val As String) As Long
        Dim rtn As Long = 0

        If Trim(val) = "" Then val = "0"
        If Not IsNumeric(val) Then val = "0"
        rtn = CLng(val)
        Return rtn
    End Function

    Private Function csDbl(ByVal val As String) As Double
        Dim rtn As Double = 0

        If Trim(val) = "" Then val = "0"
        If Not IsNumeric(val) Then val = "0"
        rtn = CDbl(val)
        Return rtn
    End Function

    ''' <summary>
    ''' Only the exact "00000000" or non-numeric text becomes empty. Slashes are inserted by length:
    ''' "12345678" gives "12/34/5678", "1234" gives "12/34" and "123456" gives "12/3456". Other
    ''' lengths pass unchanged. Each reformat changes the length, so no later check matches again.
    ''' </summary>
    Private Function csData(ByVal val As String) As String
        Dim rtn As String = ""

        If Trim(val) = "00000000" Then val = ""
        If Not IsNumeric(val) Then val = ""
        If Len(val) = 8 Then val = Mid(val, 1, 2) & "/" & Mid(val, 3, 2) & "/" & Mid(val, 5, 4)
        If Len(val) = 4 Then val = Mid(val, 1, 2) & "/" & Mid(val, 3, 2)
        If Len(val) = 6 Then val = Mid(val, 1, 2) & "/" & Mid(val, 3, 4)

        rtn = val

        Return rtn
    End Function

    ''' <summary>
    ''' Every table is filtered by the same ID. Because errors resume at the next statement, the
    ''' remaining deletes still run after one fails.
    ''' </summary>
    Private Sub EliminaModelloImportato(ByVal IDimportato As Long)
        On Error GoTo Errore

        Base.Execute(strDELETE("SQL") & "H WHERE ID=" & IDimportato)

        Base.Execute(strDELETE("SQL") & "G1 WHERE ID=" & IDimportato)
        Base.Execute(strDELETE("SQL") & "G2 WHERE ID=" & IDimportato)
        Base.Execute(strDELETE("SQL") & "G3 WHERE ID=" & IDimportato)
        Base.Execute(strDELETE("SQL") & "L WHERE ID=" & IDimportato)
        Base.Execute(strDELETE("SQL") & "AB_FRONTESPIZIO WHERE ID=" & IDimportato)

        Exit Sub
Errore:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " EliminaModelloAnnualeEsistente", False) = "N" Then
            Resume Next
        End If
        End
    End Sub

    Private Sub SalvaAzienda_Frontespizio()
        On Error GoTo Errore

        ' Either flag set to "1" forces TipoInvio to "1"; otherwise the value it already held is
        ' kept.
        If BDato(10) = "1" Then TipoInvio = "1"
        If BDato(11) = "1" Then TipoInvio = "1"

        Dim DF As Boolean = True
        If BDato(12) = "" Then DF = False
        SalvaAB_AZIENDE(BDato(2),
                        DF,
                        BDato(12), BDato(13), BDato(14),
                        DDato(12), DDato(13), DDato(14), DDato(15),
                        BDato(16),
                        BDato(15),
                        DDato(18), DDato(19),
                        BDato(18), BDato(19), BDato(20), BDato(21), BDato(22),
                        BDato(27), BDato(37), DDato(26), False, "")


        Dim Rec As New ADODB.Recordset
        ' A keyset cursor with optimistic locking allows AddNew and reading the generated ID after
        ' Update.
        Rec.Open("SELECT * FROM AB_FRONTESPIZIO", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockOptimistic)
        Rec.AddNew()
        Rec.Fields("CodiceAz").Value = CodAnaAzienda
        Rec.Fields("TIPOINVIO").Value = TipoInvio
        Rec.Fields("NG").Value = csLong(BDato(23))
        Rec.Fields("NH").Value = csLong(BDato(24))
        Rec.Fields("NL").Value = csLong(BDato(26))
        ' Any nonzero number gives True; blank or non-numeric text gives False.
        Rec.Fields("CT").Value = (csLong(BDato(25)) <> 0)
        Rec.Fields("TIPO_IMPEGNO").Value = BDato(28)
        Rec.Fields("DATAIMPEGNO").Value = csData(BDato(29))
        If BDato(28) = "2" Then
            Rec.Fields("IMPEGNO").Value = True
        Else
            Rec.Fields("IMPEGNO").Value = False
        End If
        Rec.Fields("INVIATO").Value = False

        ' Protocols are stored only when they read as a nonzero number, so "000" or text stores an
        ' empty string.
        If csLong(DDato(6)) <> 0 Then
            Rec.Fields("PROTOCOLLO_SOST_ANN").Value = DDato(6)
        Else
            Rec.Fields("PROTOCOLLO_SOST_ANN").Value = ""
        End If

        If csLong(DDato(7)) <> 0 Then
            Rec.Fields("PROTOCOLLO").Value = DDato(7)
        Else
            Rec.Fields("PROTOCOLLO").Value = ""
        End If
        Rec.Fields("DATAFIRMA").Value = csData(DDato(20))
        Rec.Fields("FIRMA").Value = (csLong(DDato(21)) <> 0)

        Rec.Fields("FIRMASTINT").Value = ""
        Rec.Fields("FIRMAST").Value = ""

        Rec.Fields("EVENTIECCEZIONALI").Value = 0
        ' Stays 0 unless the field is numeric.
        If IsNumeric(BDato(17)) Then Rec.Fields("EVENTIECCEZIONALI").Value = CInt(BDato(17))

        Rec.Fields("DATACREAZIONEMOD").Value = FormatDateTime(Now, DateFormat.ShortDate)

        Rec.Update()
        ' The ID is read after Update, once the database has assigned it.
        IDcom = Rec.Fields("ID").Value
        Rec.Close()

        Exit Sub
Errore:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " SalvaAzienda_Frontespizio", False) = "N" Then
            Resume Next
        End If
        End
    End Sub

End Class
