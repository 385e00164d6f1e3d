' Start code: before the company list shows, opens Base on the program's database, the file CU2024.db beside the
' program (Modelli\Pagine is copied beside it), creating it from the shipped scripts the first time.
Imports System.IO
Imports System.Text.RegularExpressions

Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            basModulo.CartellaDtb = Path.Combine(Info.DirectoryPath, "CU2024.db")
            If Not File.Exists(basModulo.CartellaDtb) Then CreaDatabase()
            basModulo.StringaConnessioneDB = "Data Source=" & basModulo.CartellaDtb
            basModulo.Base = New ADODB.Connection
            basModulo.Base.ConnectionString = basModulo.StringaConnessioneDB
            basModulo.Base.Open()
            ' Run flags left set by a run that did not end normally.
            SaveSetting("CU2024", "Run", "CUAperta", "")
            SaveSetting("CU2024", "Run", "ChiudiXErrore", "")
        End Sub

        ' Runs Database\CU2024.sql (the tables) and Database\Comuni.sql (the towns) statement by statement (each ends
        ' with ";" at a line end) in one transaction, into a new file that takes the database's name only once complete.
        Private Sub CreaDatabase()
            Dim nuovo As String = basModulo.CartellaDtb & ".new"
            File.Delete(nuovo)
            basModulo.Base = New ADODB.Connection
            basModulo.Base.ConnectionString = "Data Source=" & nuovo
            basModulo.Base.Open()
            basModulo.Base.Execute("BEGIN")
            For Each script As String In {"CU2024.sql", "Comuni.sql"}
                For Each istruzione As String In Regex.Split(File.ReadAllText(Path.Combine(Info.DirectoryPath, "Database", script)), ";[ \t\r]*$", RegexOptions.Multiline)
                    If istruzione.Trim() <> "" Then basModulo.Base.Execute(istruzione)
                Next
            Next
            basModulo.Base.Execute("COMMIT")
            basModulo.Base.Close()
            File.Move(nuovo, basModulo.CartellaDtb)
        End Sub
    End Class
End Namespace
