' Start code: before the company list shows, opens Base on the program's database, the file CU2024.db beside the
' program (Modelli\Pagine is copied beside it), creating it from the shipped scripts the first time.
Imports System.IO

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

        ' Runs Database\CU2024.sql (the tables) and Database\Comuni.sql (the towns) statement by statement in one
        ' transaction, into a new file that takes the database's name only once complete.
        Private Sub CreaDatabase()
            Dim nuovo As String = basModulo.CartellaDtb & ".new"
            File.Delete(nuovo)
            basModulo.Base = New ADODB.Connection
            basModulo.Base.ConnectionString = "Data Source=" & nuovo
            basModulo.Base.Open()
            basModulo.Base.Execute("BEGIN")
            For Each script As String In {"CU2024.sql", "Comuni.sql"}
                For Each istruzione As String In Istruzioni(File.ReadAllText(Path.Combine(Info.DirectoryPath, "Database", script)))
                    basModulo.Base.Execute(istruzione)
                Next
            Next
            basModulo.Base.Execute("COMMIT")
            basModulo.Base.Close()
            File.Move(nuovo, basModulo.CartellaDtb)
        End Sub

        ' The statements of a script: it is cut at each semicolon outside quoted text, and lines starting with --
        ' are left out.
        Private Shared Function Istruzioni(script As String) As List(Of String)
            Dim elenco As New List(Of String)
            Dim corrente As New Text.StringBuilder()
            Dim tra As Boolean = False
            For Each riga As String In script.Split(ControlChars.Lf)
                If Not tra AndAlso riga.TrimStart().StartsWith("--") Then Continue For
                For Each c As Char In riga
                    If c = "'"c Then tra = Not tra
                    If c = ";"c AndAlso Not tra Then
                        If corrente.ToString().Trim() <> "" Then elenco.Add(corrente.ToString())
                        corrente.Clear()
                    Else
                        corrente.Append(c)
                    End If
                Next
                corrente.Append(ControlChars.Lf)
            Next
            If corrente.ToString().Trim() <> "" Then elenco.Add(corrente.ToString())
            Return elenco
        End Function
    End Class
End Namespace
