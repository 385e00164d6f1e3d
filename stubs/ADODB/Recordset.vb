' Stand-in for the ADO COM library (ADODB): Recordset. Open loads all rows into memory; Update writes the
' current row back with a parameterised INSERT/UPDATE keyed by the SQLite rowid (only for SELECT * FROM <table>).
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace ADODB
    Public Class Recordset
        Private conn As Connection
        Private table As String
        Friend Names As List(Of String)
        Friend Types As List(Of Type)
        Private rows As List(Of Object())
        Private rowIds As List(Of Long)
        Private pos As Integer
        Private editing, adding As Boolean
        Private dirty() As Boolean
        Private _fields As Fields

        ''' <summary>
        ''' CursorType, LockType and Options are ignored. Any recordset opened on SELECT * FROM one
        ''' table can be scrolled and updated here, while ADO's defaults (a forward-only, read-only
        ''' cursor) would refuse Update.
        ''' </summary>
        Public Sub Open(Source As Object, Optional ActiveConnection As Connection = Nothing, Optional CursorType As Integer = -1, Optional LockType As Integer = -1, Optional Options As Integer = -1)
            If rows IsNot Nothing Then Throw New InvalidOperationException("Operation is not allowed when the object is open.")
            Dim cmdSource As Command = TryCast(Source, Command)
            Dim sql As String = If(cmdSource Is Nothing, CStr(Source), cmdSource.CommandText)
            conn = If(cmdSource Is Nothing, ActiveConnection, cmdSource.ActiveConnection)
            Dim m As Match = Regex.Match(sql, "^\s*SELECT\s+\*\s+FROM\s+(\[[^\]]+\]|\w+)(?!.*\bJOIN\b)", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            table = If(m.Success, m.Groups(1).Value.Trim("["c, "]"c), Nothing)
            If table IsNot Nothing Then sql = "SELECT rowid AS __rowid, " & sql.Substring(sql.IndexOf("*"c))
            Dim first As Integer = If(table Is Nothing, 0, 1)
            Using cmd As SqliteCommand = If(cmdSource Is Nothing, conn.NewCommand(sql), cmdSource.MakeCommand(sql))
                Using r As SqliteDataReader = cmd.ExecuteReader()
                    Names = New List(Of String)
                    Types = New List(Of Type)
                    For i As Integer = first To r.FieldCount - 1
                        Names.Add(r.GetName(i))
                        Types.Add(ClrType(r.GetDataTypeName(i)))
                    Next
                    rows = New List(Of Object())
                    rowIds = New List(Of Long)
                    While r.Read()
                        Dim v(Names.Count - 1) As Object
                        For i As Integer = 0 To Names.Count - 1
                            v(i) = ToType(r.GetValue(i + first), Types(i))
                        Next
                        rows.Add(v)
                        If first = 1 Then rowIds.Add(r.GetInt64(0))
                    End While
                End Using
            End Using
            _fields = New Fields(Me)
            pos = 0
            editing = False
        End Sub

        Public Sub Close()
            rows = Nothing
            _fields = Nothing
        End Sub

        Public ReadOnly Property State As ObjectStateEnum
            Get
                Return If(rows Is Nothing, ObjectStateEnum.adStateClosed, ObjectStateEnum.adStateOpen)
            End Get
        End Property

        Public ReadOnly Property Fields As Fields
            Get
                Return _fields
            End Get
        End Property

        Default Public ReadOnly Property Item(Index As Object) As Field
            Get
                Return _fields(Index)
            End Get
        End Property

        ''' <summary>
        ''' On a closed recordset rows is Nothing, so this throws NullReferenceException, whereas
        ''' ADO raises its own "object is closed" error.
        ''' </summary>
        Public ReadOnly Property EOF As Boolean
            Get
                Return pos >= rows.Count
            End Get
        End Property

        ''' <summary>
        ''' This is always the number of rows held, including ones added with AddNew. ADO gives -1
        ''' here for a forward-only cursor.
        ''' </summary>
        Public ReadOnly Property RecordCount As Integer
            Get
                Return rows.Count
            End Get
        End Property

        ''' <summary>
        ''' On an empty recordset this, like MoveLast, just leaves pos at 0 with EOF True. ADO
        ''' raises an error for either call.
        ''' </summary>
        Public Sub MoveFirst()
            Move(0)
        End Sub

        Public Sub MoveNext()
            If EOF Then Throw New InvalidOperationException("Either BOF or EOF is True, or the current record has been deleted.")
            Move(pos + 1)
        End Sub

        Public Sub MoveLast()
            Move(rows.Count - 1)
        End Sub

        ' As in ADO, leaving a row that is being edited saves it first.
        Private Sub Move(n As Integer)
            If editing Then Update()
            pos = Math.Max(n, 0)
        End Sub

        Public Sub AddNew()
            If editing Then Update()
            Dim v(Names.Count - 1) As Object
            For i As Integer = 0 To v.Length - 1
                v(i) = DBNull.Value
            Next
            rows.Add(v)
            rowIds.Add(0)
            pos = rows.Count - 1
            BeginEdit()
            adding = True
        End Sub

        Private Sub BeginEdit()
            editing = True
            adding = False
            ReDim dirty(Names.Count - 1)
        End Sub

        Public Sub Update()
            If Not editing Then Return
            If table Is Nothing Then Throw New InvalidOperationException("The recordset cannot be updated.")
            Dim cols As New List(Of String)
            Using c As SqliteCommand = conn.Db.CreateCommand()
                For i As Integer = 0 To Names.Count - 1
                    If dirty(i) Then
                        cols.Add("""" & Names(i) & """")
                        c.Parameters.Add(New SqliteParameter With {.Value = ToStorage(rows(pos)(i))})
                    End If
                Next
                If adding Then
                    c.CommandText = If(cols.Count = 0, "INSERT INTO """ & table & """ DEFAULT VALUES",
                        "INSERT INTO """ & table & """ (" & String.Join(",", cols) & ") VALUES (" & String.Join(",", cols.ConvertAll(Function(x) "?")) & ")")
                    c.ExecuteNonQuery()
                    c.CommandText = "SELECT last_insert_rowid()"
                    rowIds(pos) = CLng(c.ExecuteScalar())
                ElseIf cols.Count > 0 Then
                    c.CommandText = "UPDATE """ & table & """ SET " & String.Join(",", cols.ConvertAll(Function(x) x & "=?")) & " WHERE rowid=" & rowIds(pos)
                    c.ExecuteNonQuery()
                End If
            End Using
            editing = False
            If adding Then ReadBack()
            adding = False
        End Sub

        ' After an insert the row is read again, so the autonumber ID and column defaults are visible.
        Private Sub ReadBack()
            Using c As SqliteCommand = conn.NewCommand("SELECT * FROM [" & table & "] WHERE rowid=" & rowIds(pos))
                Using r As SqliteDataReader = c.ExecuteReader()
                    r.Read()
                    For i As Integer = 0 To Names.Count - 1
                        rows(pos)(i) = ToType(r.GetValue(i), Types(i))
                    Next
                End Using
            End Using
        End Sub

        Friend Function GetValue(i As Integer) As Object
            If EOF Then Throw New InvalidOperationException("Either BOF or EOF is True, or the current record has been deleted.")
            Return rows(pos)(i)
        End Function

        Friend Sub SetValue(i As Integer, value As Object)
            If EOF Then Throw New InvalidOperationException("Either BOF or EOF is True, or the current record has been deleted.")
            If Not editing Then BeginEdit()
            rows(pos)(i) = ToType(value, Types(i))
            dirty(i) = True
        End Sub

        ' The CLR type of a column, from the declared types the schemas use (an expression column has none).
        Friend Shared Function ClrType(decl As String) As Type
            Select Case UCase(decl)
                Case "" : Return Nothing
                Case "BIT" : Return GetType(Boolean)
                Case "MONEY" : Return GetType(Decimal)
                Case "DATETIME" : Return GetType(Date)
                Case "INTEGER" : Return GetType(Integer)
                Case Else : Return GetType(String)
            End Select
        End Function

        ' Converts a value to the column's type as ADO does (VB conversion rules); Nothing/DBNull -> DBNull.
        Friend Shared Function ToType(v As Object, t As Type) As Object
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
            If TypeOf v Is Field Then v = DirectCast(v, Field).Value
            If t Is Nothing OrElse v.GetType() Is t Then Return v
            Select Case Type.GetTypeCode(t)
                Case TypeCode.Boolean : Return CBool(v)
                Case TypeCode.Int32 : Return CInt(v)
                Case TypeCode.Decimal : Return CDec(v)
                Case TypeCode.DateTime : Return CDate(v)
                Case Else : Return CStr(v)
            End Select
        End Function

        ' The value as stored in SQLite: Booleans as 1/0, dates as ISO text, decimals as REAL.
        Friend Shared Function ToStorage(v As Object) As Object
            If TypeOf v Is Field Then v = DirectCast(v, Field).Value
            If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
            If TypeOf v Is Date Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss")
            If TypeOf v Is Decimal Then Return CDbl(v)
            If v Is Nothing Then Return DBNull.Value
            Return v
        End Function
    End Class
End Namespace
