' Stand-in for ZallaFenAggiornamento, the client of the maker's update site. The site can't be reached
' from here, so it reports no newer release: the latest release is the one already installed.

Namespace ZallaFenAggiornamento
    ''' <summary>Asks the update site about a program's releases.</summary>
    Public Class clsAggiornamento
        ''' <summary>The latest release of Programma on the site, given the one installed.</summary>
        Public Function UltimaRelease(ByVal Programma As String, ByVal ReleaseInstallata As String) As String
            Return ReleaseInstallata
        End Function
    End Class
End Namespace
