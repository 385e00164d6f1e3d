' Stand-in for ControlliTelematici, the Revenue Agency's control software for telematic files,
' reduced to the update check that CU2024 calls. Neither the control modules nor their update
' server can be had here, so there is never a newer release to install.
Namespace ControlliTelematici

    Public Class Aggiornamento

        ''' <summary>
        ''' True when the installed control modules are the latest release: with no update server
        ''' to offer a newer one, they always are.
        ''' </summary>
        Public Function ControlliAggiornati() As Boolean
            Return True
        End Function

    End Class

End Namespace
