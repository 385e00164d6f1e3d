' Stand-in for the licence libraries SKeyLicenzaCU2024, SKeyLicenze and RegistrazioneCU2024. No protection
' key, registration or licence can be had here, so every check refuses: the program runs as the demo,
' single-company version.

Namespace SKeyLicenze
    ''' <summary>Reads the licence key of a program from the protection device.</summary>
    Public Class clsSKey
        ''' <summary>The key stored for Programma: "" because no device is attached.</summary>
        Public Shared Function LeggiChiave(ByVal Programma As String) As String
            Return ""
        End Function
    End Class
End Namespace

Namespace RegistrazioneCU2024
    ''' <summary>The registration of this copy of the program.</summary>
    Public Module modRegistrazione
        ''' <summary>The registration code of Programma: "" because this copy is not registered.</summary>
        Public Function CodiceRegistrazione(ByVal Programma As String) As String
            Return ""
        End Function
    End Module
End Namespace

Namespace SKeyLicenzaCU2024.SKeyLicenzaCU2024
    ''' <summary>Checks a CU2024 licence key against the copy's registration code.</summary>
    Public Class clsControlloLicenza
        Public Sub New(ByVal Chiave As String, ByVal Registrazione As String)
        End Sub

        ''' <summary>Whether the licence is valid: never, nothing passes here.</summary>
        Public Function LicenzaValida() As Boolean
            Return False
        End Function

        ''' <summary>Whether the licence covers more than one company: never.</summary>
        Public Function Multiaziendale() As Boolean
            Return False
        End Function
    End Class
End Namespace
