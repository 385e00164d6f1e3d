' Test helper: a fresh SQLite database made from the program's schema, 001_CU2024/src/Database/CU2024.sql.
Imports System.IO
Imports System.Text.RegularExpressions

Module TestDb
    ' The checkout's root: the first folder above the test assembly that holds CU2024.sln.
    Function RepoRoot() As String
        Dim d As New DirectoryInfo(Path.GetDirectoryName(GetType(TestDb).Assembly.Location))
        Do Until File.Exists(Path.Combine(d.FullName, "CU2024.sln"))
            d = d.Parent
        Loop
        Return d.FullName
    End Function

    ' Creates a new database file in the temp folder, runs the schema's statements through the ADODB
    ' stand-in one by one (they end with ";" at a line end) and returns the file's path.
    Function CreateDatabase() As String
        Dim dbFile As String = Path.Combine(Path.GetTempPath(), "CU2024_" & Guid.NewGuid().ToString("N") & ".db")
        Dim sql As String = File.ReadAllText(Path.Combine(RepoRoot(), "001_CU2024", "src", "Database", "CU2024.sql"))
        Dim cn As New ADODB.Connection
        cn.ConnectionString = ConnectionString(dbFile)
        cn.Open()
        For Each statement As String In Regex.Split(sql, ";[ \t]*\r?$", RegexOptions.Multiline)
            If statement.Trim() <> "" Then cn.Execute(statement)
        Next
        cn.Close()
        Return dbFile
    End Function

    Function ConnectionString(dbFile As String) As String
        Return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dbFile
    End Function
End Module
