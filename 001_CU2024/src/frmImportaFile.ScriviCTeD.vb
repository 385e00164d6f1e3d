' Writes records parsed from an imported fixed-width file into two ADODB tables on the shared
' connection Base. ScriviCT adds a new CT row on every call, while ScriviD inserts or updates the
' D row keyed by ID and progressive number. Both receive the record as a ParamArray of slots in
' which characters 1 to 8 hold a field code and characters 9 to 24 hold up to 16 characters of
' value, and both scan slots 1 to 75, matching codes to columns. ScriviD also reads the form-level
' array DDato, so DDato must be filled before it is called. Runtime errors go to GestioneERRORE,
' whose answer decides between continuing and ending the program.
Imports ADODB
Imports DevExpress.XtraEditors
Imports Chilkat
Imports DevExpress.LookAndFeel.DesignService
Imports DevExpress.XtraScheduler.XtraSchedulerDebug
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Filtering.Templates
Imports DevExpress.XtraEditors.Filtering
Imports DevExpress.Utils.Extensions

Partial Public Class frmImportaFile

    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub ScriviCT(ByVal ID As Long, ByVal CodiceAz As String, ParamArray Dato() As String)

        ' Because the handler can Resume Next, a failing assignment is skipped and the rest of the
        ' row is still filled and saved.
        On Error GoTo errreally

        Dim lRs As New ADODB.Recordset
        Dim Rec As Long = 0
        ' The keyset cursor with optimistic locking makes the recordset updatable, which AddNew
        ' and Update below require.
        lRs.Open("SELECT * FROM CT WHERE ID=" & ID & "", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockOptimistic)
        If lRs.EOF = False Then
            ' Moving to the last row before reading RecordCount makes the keyset cursor report the
            ' full count.
            lRs.MoveLast()
            lRs.MoveFirst()
            Rec = lRs.RecordCount
        End If

        ' Nothing slots become "" so the Trim and Mid calls below always receive a string, for
        ' every index including 0.
        For b As Integer = LBound(Dato) To UBound(Dato)
            If IsNothing(Dato(b)) Then Dato(b) = ""
        Next b

        ' A row is added even when CT rows for this ID already exist, so repeated calls produce
        ' several CT rows with the same ID.
        lRs.AddNew()
        lRs.Fields("ID").Value = ID
        lRs.Fields("CodiceAz").Value = CodiceAz
        ' These empty-string defaults give the appending fields a string to start from and leave a
        ' column blank when no slot carries its code.
        lRs.Fields("CELLULARE").Value = ""
        lRs.Fields("EMAIL").Value = ""
        lRs.Fields("FISCONLINE").Value = False
        lRs.Fields("CODSEDEENTRATEL").Value = ""
        lRs.Fields("INTCF").Value = ""
        lRs.Fields("INTCODSEDEENTRATEL").Value = ""
        lRs.Fields("INTCELLULARE").Value = ""
        lRs.Fields("INTEMAIL").Value = ""
        lRs.Fields("FIRMASOSTITUTO").Value = True

        ' Dato must reach index 75, and slot 0 is never read. Fields that are assigned rather than
        ' appended keep the value from the last matching slot.
        For i = 1 To 75
            ' A value longer than 16 characters arrives as several slots with the same code. The
            ' pieces are joined in slot order, and every "+" is removed from each piece (for EMAIL
            ' and INTEMAIL only a leading "+" is removed).
            If Trim(Mid(Dato(i), 1, 8)) = "CT001002" Then lRs.Fields("CELLULARE").Value += Replace(Trim(Mid(Dato(i), 9, 16)), "+", "")
            ' Only the first character is checked, so a piece "+abc+def" is stored as "abc+def".
            If Trim(Mid(Dato(i), 1, 8)) = "CT001003" Then lRs.Fields("EMAIL").Value += IIf(Strings.Left(Trim(Mid(Dato(i), 9, 16)), 1) = "+", Mid(Trim(Mid(Dato(i), 9, 16)), 2), Trim(Mid(Dato(i), 9, 16)))

            ' CLng then CBool maps "0" to False and any other number to True. Non-numeric text
            ' raises an error and goes to the handler.
            If Trim(Mid(Dato(i), 1, 8)) = "CT002001" Then lRs.Fields("FISCONLINE").Value = CBool(CLng(Trim(Mid(Dato(i), 9, 16))))
            If Trim(Mid(Dato(i), 1, 8)) = "CT002002" Then lRs.Fields("CODSEDEENTRATEL").Value = Trim(Mid(Dato(i), 9, 16))

            If Trim(Mid(Dato(i), 1, 8)) = "CT003001" Then lRs.Fields("INTCF").Value = Trim(Mid(Dato(i), 9, 16))
            If Trim(Mid(Dato(i), 1, 8)) = "CT003002" Then lRs.Fields("INTCODSEDEENTRATEL").Value = Trim(Mid(Dato(i), 9, 16))
            If Trim(Mid(Dato(i), 1, 8)) = "CT003003" Then lRs.Fields("INTCELLULARE").Value += Replace(Trim(Mid(Dato(i), 9, 16)), "+", "")
            If Trim(Mid(Dato(i), 1, 8)) = "CT003004" Then lRs.Fields("INTEMAIL").Value += IIf(Strings.Left(Trim(Mid(Dato(i), 9, 16)), 1) = "+", Mid(Trim(Mid(Dato(i), 9, 16)), 2), Trim(Mid(Dato(i), 9, 16)))

        Next i

        ' Update saves the new row. A later failure inside this routine cannot undo it.
        lRs.Update()
        lRs.Close()
        Exit Sub

errReally:
        ' An answer of "N" reaches End and stops the whole program. Any other answer resumes at
        ' the statement after the one that failed.
        If ((GestioneERRORE(Err.Number, Err.Description, Me.Text & " ScriviCT", False) <> "N")) Then Resume Next
        End

    End Sub

    ''' <summary>
    ''' Inserts or updates the single D row identified by ID and progressive number, using the same
    ''' slot layout as ScriviCT.
    ''' </summary>
    Private Sub ScriviD(ByVal ID As Long, ByVal sdProgressivo As Long, ByVal CodiceAz As String, ParamArray Dato() As String)

        On Error GoTo errreally

        Dim lRs As New ADODB.Recordset
        lRs.Open("SELECT * FROM D WHERE ID=" & ID & " AND PROGRESSIVO=" & sdProgressivo & "", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockOptimistic)

        For a As Integer = LBound(Dato) To UBound(Dato)
            If IsNothing(Dato(a)) Then Dato(a) = ""
        Next a

        ' Defaults are written only for a new row. On an existing row, the appended fields extend
        ' the text already stored.
        If lRs.EOF = True Then
            lRs.AddNew()
            lRs.Fields("ID").Value = ID
            lRs.Fields("PROGRESSIVO").Value = sdProgressivo
            lRs.Fields("CodiceAz").Value = CodiceAz
            lRs.Fields("CF").Value = ""
            lRs.Fields("COGNOME").Value = ""
            lRs.Fields("NOME").Value = ""
            lRs.Fields("SESSO").Value = ""
            lRs.Fields("DATANASCITA").Value = ""
            lRs.Fields("COMUNENASCITA").Value = ""
            lRs.Fields("PRNASCITA").Value = ""
            lRs.Fields("CATECORIEPARTICOLARI").Value = ""
            lRs.Fields("EVENTIECCEZ").Value = "0"
            lRs.Fields("CASIDIESCLUSIONE").Value = ""
            lRs.Fields("STATOESTERO").Value = ""
            lRs.Fields("COMUNE2023").Value = ""
            lRs.Fields("PR2023").Value = ""
            lRs.Fields("CODICECOMUNE2023").Value = ""
            lRs.Fields("FUSIONECOMUNI2023").Value = ""
            lRs.Fields("COMUNE2024").Value = ""
            lRs.Fields("PR2024").Value = ""
            lRs.Fields("CODICECOMUNE2024").Value = ""
            lRs.Fields("FUSIONECOMUNI2024").Value = ""
            lRs.Fields("RCF").Value = ""
            lRs.Fields("ECF").Value = ""
            lRs.Fields("ELOCALITA").Value = ""
            lRs.Fields("EINDIRIZZO").Value = ""
            lRs.Fields("ENORESSHUMAKER").Value = False
            lRs.Fields("ECODICESTATO").Value = ""
        End If

        ' Appended fields strip every "+" and cut the joined text to a maximum length. For
        ' example, COGNOME "" plus "ABCDEFGHIJKLMNOP" (16) plus "QRSTUVWXYZ" gives 26 characters,
        ' and Mid(...,1,24) keeps the first 24.
        For c As Integer = 1 To 75
            If Trim(Mid(Dato(c), 1, 8)) = "DA002001" Then lRs.Fields("CF").Value = Trim(Mid(Dato(c), 9, 16))
            If Trim(Mid(Dato(c), 1, 8)) = "DA002002" Then lRs.Fields("COGNOME").Value = Mid(lRs.Fields("COGNOME").Value + Replace(Trim(Mid(Dato(c), 9, 16)), "+", ""), 1, 24)
            If Trim(Mid(Dato(c), 1, 8)) = "DA002003" Then lRs.Fields("NOME").Value = Mid(lRs.Fields("NOME").Value + Replace(Trim(Mid(Dato(c), 9, 16)), "+", ""), 1, 20)
            If Trim(Mid(Dato(c), 1, 8)) = "DA002004" Then lRs.Fields("SESSO").Value = Trim(Mid(Dato(c), 9, 16))
            If Trim(Mid(Dato(c), 1, 8)) = "DA002005" Then lRs.Fields("DATANASCITA").Value = csData(Trim(Mid(Dato(c), 9, 16)))
            If Trim(Mid(Dato(c), 1, 8)) = "DA002006" Then lRs.Fields("COMUNENASCITA").Value = Mid(lRs.Fields("COMUNENASCITA").Value + Replace(Trim(Mid(Dato(c), 9, 16)), "+", ""), 1, 35)
            If Trim(Mid(Dato(c), 1, 8)) = "DA002007" Then lRs.Fields("PRNASCITA").Value = Trim(Mid(Dato(c), 9, 16))
            If Trim(Mid(Dato(c), 1, 8)) = "DA002008" Then lRs.Fields("CATECORIEPARTICOLARI").Value = Trim(Mid(Dato(c), 9, 16))
            If Trim(Mid(Dato(c), 1, 8)) = "DA002009" Then lRs.Fields("EVENTIECCEZ").Value = Trim(Mid(Dato(c), 9, 16))
            If Trim(Mid(Dato(c), 1, 8)) = "DA002010" Then lRs.Fields("CASIDIESCLUSIONE").Value = Trim(Mid(Dato(c), 9, 16))
            If Trim(Mid(Dato(c), 1, 8)) = "DA002011" Then lRs.Fields("STATOESTERO").Value = Trim(Mid(Dato(c), 9, 16))

            If Trim(Mid(Dato(c), 1, 8)) = "DA002020" Then lRs.Fields("COMUNE2023").Value = Mid(lRs.Fields("COMUNE2023").Value + Replace(Trim(Mid(Dato(c), 9, 16)), "+", ""), 1, 35)
            If Trim(Mid(Dato(c), 1, 8)) = "DA002021" Then lRs.Fields("PR2023").Value = Trim(Mid(Dato(c), 9, 16))
            If Trim(Mid(Dato(c), 1, 8)) = "DA002022" Then lRs.Fields("CODICECOMUNE2023").Value = Trim(Mid(Dato(c), 9, 16))
            If Trim(Mid(Dato(c), 1, 8)) = "DA002023" Then lRs.Fields("FUSIONECOMUNI2023").Value = Trim(Mid(Dato(c), 9, 16))

            If Trim(Mid(Dato(c), 1, 8)) = "DA002024" Then lRs.Fields("COMUNE2024").Value = Mid(lRs.Fields("COMUNE2024").Value + Replace(Trim(Mid(Dato(c), 9, 16)), "+", ""), 1, 35)
            If Trim(Mid(Dato(c), 1, 8)) = "DA002025" Then lRs.Fields("PR2024").Value = Trim(Mid(Dato(c), 9, 16))
            If Trim(Mid(Dato(c), 1, 8)) = "DA002026" Then lRs.Fields("CODICECOMUNE2024").Value = Trim(Mid(Dato(c), 9, 16))
            If Trim(Mid(Dato(c), 1, 8)) = "DA002027" Then lRs.Fields("FUSIONECOMUNI2024").Value = Trim(Mid(Dato(c), 9, 16))

            If Trim(Mid(Dato(c), 1, 8)) = "DA002030" Then lRs.Fields("RCF").Value = Trim(Mid(Dato(c), 9, 16))

            If Trim(Mid(Dato(c), 1, 8)) = "DA002040" Then lRs.Fields("ECF").Value = Trim(Mid(Dato(c), 9, 16))
            If Trim(Mid(Dato(c), 1, 8)) = "DA002041" Then lRs.Fields("ELOCALITA").Value = Mid(lRs.Fields("ELOCALITA").Value + Replace(Trim(Mid(Dato(c), 9, 16)), "+", ""), 1, 40)
            If Trim(Mid(Dato(c), 1, 8)) = "DA002042" Then lRs.Fields("EINDIRIZZO").Value = Mid(lRs.Fields("EINDIRIZZO").Value + Replace(Trim(Mid(Dato(c), 9, 16)), "+", ""), 1, 40)
            ' The number from csLong passes through CBool, so zero stores False and any nonzero
            ' value stores True.
            If Trim(Mid(Dato(c), 1, 8)) = "DA002043" Then lRs.Fields("ENORESSHUMAKER").Value = CBool(csLong(Trim(Mid(Dato(c), 9, 16))))
            If Trim(Mid(Dato(c), 1, 8)) = "DA002044" Then lRs.Fields("ECODICESTATO").Value = Mid(lRs.Fields("ECODICESTATO").Value + Replace(Trim(Mid(Dato(c), 9, 16)), "+", ""), 1, 16)
        Next c

        ' These flags and counters are reset on every call, for new and existing rows alike.
        lRs.Fields("QUADROG").Value = False
        lRs.Fields("QUADROH").Value = False
        lRs.Fields("QUADROL").Value = False
        lRs.Fields("DatoAnomalo").Value = False
        lRs.Fields("ORDINEINTERNO").Value = ""
        lRs.Fields("NMODULIG").Value = 0
        lRs.Fields("NMODULIH").Value = 0
        lRs.Fields("NMODULIL").Value = 0

        ' Example: DDato(9) = "S" stores "1", "A" stores "2", and anything else, including an
        ' empty string, stores "0".
        If DDato(9) = "A" Then
            lRs.Fields("TIPOINVIO").Value = "2"
        ElseIf DDato(9) = "S" Then
            lRs.Fields("TIPOINVIO").Value = "1"
        Else
            lRs.Fields("TIPOINVIO").Value = "0"
        End If

        ' Protocol values are copied unchanged from DDato(6) and DDato(7), so every D row written
        ' under the same DDato receives the same values.
        lRs.Fields("PROTOCOLLO_SOST_ANN").Value = DDato(6)
        lRs.Fields("PROTOCOLLO").Value = DDato(7)

        ' Update commits either the inserted row or the edits to the existing one.
        lRs.Update()
        lRs.Close()

        Exit Sub

errReally:
        ' The error handling works the same way as in ScriviCT, with " ScriviD" added to the
        ' location text.
        If ((GestioneERRORE(Err.Number, Err.Description, Me.Text & " ScriviD", False) <> "N")) Then Resume Next
        End

    End Sub


End Class
