''' <summary>
''' Loading the form reads every company except the one coded BASE from the Abaco database, finds
''' each one's registry record in Anagrafiche by code, and adds one row per match to the AzAbaco
''' table with every flag preset to True. The create button calls Importa. Importa counts the
''' companies involved and stops when there is more than one and VersioneMultiaziendale returns
''' False. Otherwise it rereads each selected row's registry record and passes its data to
''' SalvaAB_AZIENDE. ApriDBAbaco must open BaseAbaco before any Abaco query, and each path closes
''' that connection again.
''' </summary>
Public Class frmImportAziendaAbaco

    Private Sub frmImportAziendaAbaco_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim rs As ADODB.Recordset
        Dim rsAna As ADODB.Recordset
        If ApriDBAbaco() Then
            DataSetAzAbaco.Tables("AzAbaco").Clear()
            rs = New ADODB.Recordset
            rsAna = New ADODB.Recordset
            ' Cursor type 1 and lock type 1 are the ADO keyset cursor and read-only lock.
            rs.Open("SELECT * FROM Aziende WHERE CodiceAz<>'BASE'", BaseAbaco, 1, 1)
            Do While rs.EOF = False
                ' Quotes are doubled, so a code O'B becomes O''B in the literal, and appending ""
                ' turns a Null code into an empty string. A company with no registry record gets
                ' no row.
                rsAna.Open("SELECT * FROM Anagrafiche WHERE CodiceAna='" & Replace(rs.Fields("CodiceAz").Value & "", "'", "''") & "'", BaseAbaco, 1, 1)
                If Not rsAna.EOF Then
                    Dim riga As DataRow = DataSetAzAbaco.Tables("AzAbaco").NewRow
                    ' The row joins the table before it is filled, and BeginEdit/EndEdit group the
                    ' assignments into one edit.
                    DataSetAzAbaco.Tables("AzAbaco").Rows.Add(riga)
                    riga.BeginEdit()
                    riga.Item("chk") = True
                    ' Null registry fields are stored as empty strings, so the grid and Importa
                    ' never see DBNull here.
                    If Not IsDBNull(rsAna.Fields("CodiceFiscale").Value) Then
                        riga.Item("CodiceFiscale") = rsAna.Fields("CodiceFiscale").Value
                    Else
                        riga.Item("CodiceFiscale") = ""
                    End If
                    If Not IsDBNull(rsAna.Fields("RagioneSociale").Value) Then
                        riga.Item("RagioneSociale") = rsAna.Fields("RagioneSociale").Value
                    Else
                        riga.Item("RagioneSociale") = ""
                    End If
                    If Not IsDBNull(rsAna.Fields("CodiceAna").Value) Then
                        riga.Item("CodiceAna") = rsAna.Fields("CodiceAna").Value
                    Else
                        riga.Item("CodiceAna") = ""
                    End If
                    riga.Item("Abaco") = True
                    riga.Item("Gestionale") = True
                    riga.Item("Parcellazione") = True
                    riga.EndEdit()
                End If
                ' rsAna is closed on every pass so the same object can be reopened for the next
                ' company.
                rsAna.Close()
                rs.MoveNext()
            Loop
            rs.Close()
            ' If ApriDBAbaco fails, the table is neither cleared nor filled.
            BaseAbaco.Close()
        End If
    End Sub

    Private Sub Importa()
        ' After an error, GestioneERRORE decides. Any answer but "N" resumes at the following
        ' statement. "N" closes whatever is still open and leaves the method.
        On Error GoTo L0
        Dim rsAna As ADODB.Recordset
        rsAna = New ADODB.Recordset
        If ApriDBAbaco() Then
            ' With one selected row and an empty AB_AZIENDE the count is 1, so no check runs. With
            ' one row and an existing company it is 2, so the multi-company check applies.
            If ContaAziendeDaImportare() > 1 Then
                If Not VersioneMultiaziendale() Then
                    BaseAbaco.Close()
                    Me.Cursor = Cursors.Default
                    Me.Enabled = True
                    Me.Close()
                    Exit Sub
                End If
            End If
            If DataSetAzAbaco.Tables("AzAbaco").Rows.Count > 0 Then
                For i As Integer = 0 To DataSetAzAbaco.Tables("AzAbaco").Rows.Count - 1
                    Dim riga As DataRow = DataSetAzAbaco.Tables("AzAbaco").Rows(i)

                    ' Only rows with both chk and Abaco set are imported, the same rows
                    ' ContaAziendeDaImportare counts.
                    If riga.Item("chk") Then
                        If riga.Item("Abaco") Then
                            rsAna.Open("SELECT * FROM Anagrafiche WHERE CodiceAna='" & Replace(riga.Item("CodiceAna") & "", "'", "''") & "'", BaseAbaco, 1, 1)
                            Dim Persona As Boolean = False
                            Dim RagSoc1 As String = ""
                            Dim Abb As String = ""
                            Dim RagSoc2 As String = ""
                            Dim Comune As String = ""
                            Dim Provincia As String = ""
                            Dim Cap As String = ""
                            Dim Indirizzo As String = ""
                            Dim Telefono1 As String = ""
                            Dim Email As String = ""
                            If Not IsDBNull(rsAna.Fields("Persona").Value) Then
                                Persona = rsAna.Fields("Persona").Value
                            End If

                            ' For a person, the first 60 characters go to RagSoc1 and the rest to
                            ' Abb, so a 75-character name splits into 60 and 15. A name of 60
                            ' characters or fewer leaves Abb empty. For other records, the whole
                            ' name goes to RagSoc2. All three are uppercased.
                            If Not IsDBNull(rsAna.Fields("RagioneSociale").Value) Then
                                If Persona Then
                                    RagSoc1 = UCase(Mid(rsAna.Fields("RagioneSociale").Value, 1, 60))
                                    Abb = UCase(Mid(rsAna.Fields("RagioneSociale").Value, 61, Len(rsAna.Fields("RagioneSociale").Value)))
                                Else
                                    RagSoc2 = UCase(rsAna.Fields("RagioneSociale").Value)
                                End If
                            End If
                            basModulo.CodAnaAzienda = ""
                            If Not IsDBNull(rsAna.Fields("Comune").Value) Then
                                Comune = rsAna.Fields("Comune").Value
                            End If
                            If Not IsDBNull(rsAna.Fields("Provincia").Value) Then
                                Provincia = rsAna.Fields("Provincia").Value
                            End If
                            If Not IsDBNull(rsAna.Fields("CAP").Value) Then
                                Cap = rsAna.Fields("CAP").Value
                            End If
                            If Not IsDBNull(rsAna.Fields("Indirizzo").Value) Then
                                Indirizzo = rsAna.Fields("Indirizzo").Value
                            End If
                            ' The house number follows a space, so "Via Roma" and 5 give "Via Roma
                            ' 5".
                            If Not IsDBNull(rsAna.Fields("NumeroCivico").Value) Then
                                Indirizzo &= " " & rsAna.Fields("NumeroCivico").Value
                            End If
                            If Not IsDBNull(rsAna.Fields("Telefono1").Value) Then
                                Telefono1 = rsAna.Fields("Telefono1").Value
                            End If
                            If Not IsDBNull(rsAna.Fields("Email").Value) Then
                                Email = rsAna.Fields("Email").Value
                            End If
                            ' CodiceFiscale and CodiceAna are passed straight from the record,
                            ' with no DBNull check. The remaining arguments are fixed values.
                            SalvaAB_AZIENDE(rsAna.Fields("CodiceFiscale").Value, Persona, RagSoc1, Abb, RagSoc2, Comune, _
                                            Provincia, Cap, Indirizzo, Telefono1, Email, _
                                            "", "001", "", "", "", "", "", "", False, "", True, rsAna.Fields("CodiceAna").Value)
                            rsAna.Close()
                        End If
                    End If
                Next
            End If
            BaseAbaco.Close()
        End If
        Exit Sub
L0:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " Importa", False) <> "N" Then
            Resume Next
        Else
            ' Each object is closed only if still open, because closing an already closed ADO
            ' object raises an error.
            If rsAna IsNot Nothing AndAlso rsAna.State <> ADODB.ObjectStateEnum.adStateClosed Then rsAna.Close()
            If BaseAbaco IsNot Nothing AndAlso BaseAbaco.State <> ADODB.ObjectStateEnum.adStateClosed Then BaseAbaco.Close()
        End If
    End Sub

    ''' <summary>
    ''' The count covers the rows chk and Abaco select, plus one when AB_AZIENDE already holds any
    ''' record. This query uses the Base connection, not BaseAbaco.
    ''' </summary>
    Private Function ContaAziendeDaImportare() As Integer
        Dim count As Integer = 0
        If DataSetAzAbaco.Tables("AzAbaco").Rows.Count > 0 Then
            For i As Integer = 0 To DataSetAzAbaco.Tables("AzAbaco").Rows.Count - 1
                Dim riga As DataRow = DataSetAzAbaco.Tables("AzAbaco").Rows(i)
                If riga.Item("chk") Then
                    If riga.Item("Abaco") Then
                        count += 1
                    End If
                End If
            Next
        End If
        Dim rs As New ADODB.Recordset
        ' Cursor -1, lock 1 and option 1 are the ADO defaults for unspecified cursor, read-only
        ' lock and text command.
        rs.Open("SELECT CF FROM AB_AZIENDE", Base, -1, 1, 1)
        If Not rs.EOF Then
            count += 1
        End If
        rs.Close()
        Return count
    End Function

    Private Sub cmdCreaNuova_Click(sender As Object, e As EventArgs) Handles cmdCreaNuova.Click
        ' The form closes whatever Importa's outcome. Importa may already have closed it when the
        ' multi-company check fails.
        Importa()
        Me.Close()
    End Sub

End Class
