''' <summary>
''' Reports an error and returns "Y" or "N". Error number -2147467259 only shows a message that the
''' data server is offline and returns "N". Any other number is passed to GestioneErroreRest_Y_N of
''' the external error-handling class. The text sent holds the program name, the release read from
''' the CU2024 settings (default 1.0.0), the source and the error. An "N" reply is returned and also
''' stores ChiudiXErrore = SI in the CU2024 Run settings, and any other reply gives "Y". An
''' exception shows a generic message and leaves "N".
''' </summary>
Public Module basGestioneErrore
    Public Function GestioneERRORE(ByVal Numero As Int32, ByVal Descrizione As String, ByVal Dadove As String, Optional ByVal SenzaMessaggio As Boolean = False) As String

        Dim Ritorno As String = "N"
        Dim PercorsoDllMyErrore As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\ZallaFen\CU2024\"

        Try
            If Numero = -2147467259 Then
                MsgBox("Attenzione il server dati non è più in linea. Il programma verrà chiuso. (" & Dadove & " " & Descrizione & ").", MsgBoxStyle.Exclamation, "Errore di rete o disco")
                Ritorno = "N"
            Else
                Dim Mio As New ZallaFenGestioneErrore.clsZallaFenGestioneErrore
                Dim RestUN As String = Mio.GestioneErroreRest_Y_N("Programma: " & "CU2024" & " " & Chr(13) & _
                                        "Rel.: " & GetSetting("CU2024", "Costanti", "Rel", "1.0.0") & Chr(13) & _
                                        "GestioneErrore: " & Dadove & Chr(13) & _
                                        "Errore: " & Numero & ", " & Descrizione & "")

                If RestUN = "N" Then
                    Ritorno = "N"
                    SaveSetting("CU2024", "Run", "ChiudiXErrore", "SI")
                Else
                    Ritorno = "Y"
                End If
            End If
        Catch
            MsgBox("Errore imprevisto.", MsgBoxStyle.Critical, "Controllo:")
        End Try

        Return Ritorno
    End Function

End Module
