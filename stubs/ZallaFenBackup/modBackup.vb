' Stand-in for ZallaFenBackup, the maker's backup tool. Run from the Redis folder beside a program as
' "ZallaFenBackup.exe <Programma> BACKUP|RIPRISTINO": BACKUP copies <Programma>.db from the program's
' folder to a timestamped file in its Backup folder; RIPRISTINO, once confirmed, copies the newest one back.
Imports System.IO

Module modBackup
    Sub Main(ByVal Argomenti() As String)
        ' The program starts it as "<its folder>\Redis\ZallaFenBackup.exe": on Mono the backslashes stay in the
        ' path, so they are turned into the platform's separator before taking the folder above.
        Dim Redis As String = Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location.Replace("\"c, Path.DirectorySeparatorChar))
        Dim Cartella As String = Path.GetDirectoryName(Redis)
        Dim Database As String = Path.Combine(Cartella, Argomenti(0) & ".db")
        Dim CartellaBackup As String = Path.Combine(Cartella, "Backup")
        Try
            If UCase(Argomenti(1)) = "BACKUP" Then
                Directory.CreateDirectory(CartellaBackup)
                Dim Copia As String = Path.Combine(CartellaBackup, Argomenti(0) & "_" & Now.ToString("yyyyMMdd_HHmmss") & ".db")
                File.Copy(Database, Copia, True)
                MsgBox("Salvataggio eseguito in " & Copia, MsgBoxStyle.Information, "ZallaFenBackup")
            ElseIf UCase(Argomenti(1)) = "RIPRISTINO" Then
                Dim Copie() As String = If(Directory.Exists(CartellaBackup), Directory.GetFiles(CartellaBackup, Argomenti(0) & "_*.db"), New String() {})
                If Copie.Length = 0 Then
                    MsgBox("Nessun salvataggio in " & CartellaBackup, MsgBoxStyle.Exclamation, "ZallaFenBackup")
                    Return
                End If
                Array.Sort(Copie)
                Dim Ultima As String = Copie(Copie.Length - 1)
                If MsgBox("Ripristinare " & Path.GetFileName(Ultima) & " su " & Database & "?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "ZallaFenBackup") = MsgBoxResult.Yes Then
                    File.Copy(Ultima, Database, True)
                    MsgBox("Ripristino eseguito.", MsgBoxStyle.Information, "ZallaFenBackup")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ZallaFenBackup")
        End Try
    End Sub
End Module
