' Stand-in for the ADO COM library (ADODB): Connection, working on a SQLite file through Mono.Data.Sqlite.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace ADODB
    Public Class Connection
        Public Property ConnectionString As String
        Public Property ConnectionTimeout As Integer
        Public Property CommandTimeout As Integer
        Public Property CursorLocation As CursorLocationEnum
        Friend Db As SqliteConnection

        ' Only the Data Source key counts (Provider= and the rest are ignored); backslashes become the
        ' platform's separator, since the native library does not go through MONO_IOMAP.
        Public Sub Open()
            Dim file As String = Nothing
            For Each part As String In ConnectionString.Split(";"c)
                Dim kv() As String = part.Split("="c)
                If kv.Length > 1 AndAlso String.Compare(kv(0).Trim(), "Data Source", True) = 0 Then
                    file = part.Substring(part.IndexOf("="c) + 1).Trim().Trim(""""c)
                End If
            Next
            If file Is Nothing Then Throw New ArgumentException("Data Source missing from the connection string")
            file = file.Replace("\"c, IO.Path.DirectorySeparatorChar)
            Db = New SqliteConnection("Data Source=" & file)
            Db.Open()
        End Sub

        Public ReadOnly Property State As ObjectStateEnum
            Get
                Return If(Db Is Nothing, ObjectStateEnum.adStateClosed, ObjectStateEnum.adStateOpen)
            End Get
        End Property

        Public Sub Close()
            Db.Close()
            Db = Nothing
        End Sub

        Public Sub Execute(CommandText As String)
            Using c As SqliteCommand = NewCommand(CommandText)
                c.ExecuteNonQuery()
            End Using
        End Sub

        Friend Function NewCommand(sql As String) As SqliteCommand
            Dim c As SqliteCommand = Db.CreateCommand()
            c.CommandText = Translate(sql)
            Return c
        End Function

        ' Jet SQL to SQLite: [name] -> "name", #MM/dd/yyyy# -> 'yyyy-MM-dd HH:mm:ss', DELETE * FROM -> DELETE FROM.
        ' Text inside '...' is left alone; ?, True and False are understood by SQLite as they are.
        Friend Shared Function Translate(sql As String) As String
            Dim sb As New Text.StringBuilder()
            Dim i As Integer = 0
            While i < sql.Length
                Dim ch As Char = sql(i)
                If ch = "'"c Then
                    Dim j As Integer = sql.IndexOf("'"c, i + 1)
                    If j < 0 Then j = sql.Length - 1
                    sb.Append(sql, i, j - i + 1)
                    i = j
                ElseIf ch = "["c Then
                    Dim j As Integer = sql.IndexOf("]"c, i + 1)
                    sb.Append(""""c).Append(sql, i + 1, j - i - 1).Append(""""c)
                    i = j
                ElseIf ch = "#"c Then
                    Dim j As Integer = sql.IndexOf("#"c, i + 1)
                    Dim d As Date = Date.Parse(sql.Substring(i + 1, j - i - 1), Globalization.CultureInfo.InvariantCulture)
                    sb.Append("'").Append(d.ToString("yyyy-MM-dd HH:mm:ss")).Append("'")
                    i = j
                Else
                    sb.Append(ch)
                End If
                i += 1
            End While
            Return Regex.Replace(sb.ToString(), "^\s*DELETE\s+\*\s+FROM\b", "DELETE FROM", RegexOptions.IgnoreCase)
        End Function
    End Class

    Public Class ConnectionClass
        Inherits Connection
    End Class
End Namespace
