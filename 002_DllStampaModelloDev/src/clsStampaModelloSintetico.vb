' Holds the state of a synthetic-model print job and checks that a template folder contains the
' eleven numbered PDF files 1.pdf to 11.pdf. The templates are tested in order, and the first
' missing one stops the check.
Imports ADODB

Partial Public Class clsStampaModelloSintetico

    ''' <summary>
    ''' A new PdfDocumentProcessor is created with each instance of the class.
    ''' </summary>
    Dim PDFPrincipale As New DevExpress.Pdf.PdfDocumentProcessor

    Dim IDs As String = ""
    ''' <summary>
    ''' Read once, when the instance is built; it is Nothing if TEMP is not set.
    ''' </summary>
    Dim StrTmp As String = Environment.GetEnvironmentVariable("TEMP")
    Dim PathModelli As String = ""

    'Dichiaro array delle configurazioni
    Dim CFAZ(16) As String
    ''' <summary>
    ''' Like CFAZ, this array has an upper bound of 16, so it holds 17 elements, indexed 0 to 16.
    ''' </summary>
    Dim CFSPEZZATO(16) As String
    'Dichiaro configurazione cumulativa del I livello
    Dim CFAZINTERO As String
    Dim DENOMINAZIONEAZ As String
    Dim NOMEAZ As String
    Dim TELAZ As String
    Dim EMAILAZ As String
    'Dichiaro configurazione cumulativa del II livello
    Dim CFINTERMEDIARIO As String

    Dim FiltroSingoloprogessivo As String
    Dim Pagine As Long

    Dim frmProg As New frmProgresso
    ''' <summary>
    ''' In VB.NET both names take the As clause, so both are String.
    ''' </summary>
    Dim FIRMA, FIRMAINT As String

    Dim Prova As Boolean = False


    ''' <summary>
    ''' Returns True only when every template from 1.pdf to 11.pdf exists under Pathm. File.Exists
    ''' also gives False for a bad path or a denied read, so those cases count as missing.
    ''' </summary>
    Private Function ControllaEsistenzaModelli(ByVal Pathm As String) As Boolean

        ControllaEsistenzaModelli = System.IO.File.Exists(Pathm & "\1.pdf")
        ' Exits early, so the function's value stays False and later files are not checked.
        If Not ControllaEsistenzaModelli Then Exit Function

        ControllaEsistenzaModelli = System.IO.File.Exists(Pathm & "\2.pdf")
        If Not ControllaEsistenzaModelli Then Exit Function

        ControllaEsistenzaModelli = System.IO.File.Exists(Pathm & "\3.pdf")
        If Not ControllaEsistenzaModelli Then Exit Function

        ControllaEsistenzaModelli = System.IO.File.Exists(Pathm & "\4.pdf")
        If Not ControllaEsistenzaModelli Then Exit Function

        ControllaEsistenzaModelli = System.IO.File.Exists(Pathm & "\5.pdf")
        If Not ControllaEsistenzaModelli Then Exit Function

        ControllaEsistenzaModelli = System.IO.File.Exists(Pathm & "\6.pdf")
        If Not ControllaEsistenzaModelli Then Exit Function

        ControllaEsistenzaModelli = System.IO.File.Exists(Pathm & "\7.pdf")
        If Not ControllaEsistenzaModelli Then Exit Function

        ControllaEsistenzaModelli = System.IO.File.Exists(Pathm & "\8.pdf")
        If Not ControllaEsistenzaModelli Then Exit Function

        ControllaEsistenzaModelli = System.IO.File.Exists(Pathm & "\9.pdf")
        If Not ControllaEsistenzaModelli Then Exit Function

        ControllaEsistenzaModelli = System.IO.File.Exists(Pathm & "\10.pdf")
        If Not ControllaEsistenzaModelli Then Exit Function

        ControllaEsistenzaModelli = System.IO.File.Exists(Pathm & "\11.pdf")
        ' After the last check, its result is the return value: True only if all eleven files were
        ' found.
        If Not ControllaEsistenzaModelli Then Exit Function


    End Function

End Class
