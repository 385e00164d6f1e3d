' Stand-in for ZallaFenGestioneErrore.clsZallaFenGestioneErrore, the client of the maker's
' error-report server (which can't be had): the report goes to standard error instead.
Namespace ZallaFenGestioneErrore

    Public Class clsZallaFenGestioneErrore

        ''' <summary>Writes the report to standard error and answers "N" (not confirmed by the server).</summary>
        Public Function GestioneErroreRest_Y_N(messaggio As String) As String
            Console.Error.WriteLine(messaggio)
            Return "N"
        End Function

    End Class

End Namespace
