' Holds per-instance state for a partial class that works with PDF documents and checks that a
' template folder holds fifteen numbered PDF files. Creating an instance also creates a PDF
' processor and a progress form, and reads the TEMP path. The other string fields start empty or
' unset.
Imports ADODB
Imports System.IO
Imports System.IO.File
Imports DevExpress.Pdf
Imports DevExpress.Pdf.ContentGeneration
Imports DevExpress.Utils.Zip
Imports DevExpress.XtraEditors
Partial Public Class clsStampaModelloOrdinario
    Dim PDFPrincipale As New PdfDocumentProcessor
    Dim IDs As String = ""
    ''' <summary>
    ''' This is read once per instance. If TEMP is not set the value is Nothing, so any path built
    ''' from it would lack a folder.
    ''' </summary>
    Dim StrTmp As String = Environment.GetEnvironmentVariable("TEMP")
    Dim PathModelli As String = ""
    ''' <summary>
    ''' A VB upper bound of 16 gives 17 elements, with indices 0 to 16.
    ''' </summary>
    Dim CFAZ(16) As String
    Dim CFSPEZZATO(16) As String
    Dim CFAZINTERO As String
    Dim DENOMINAZIONEAZ As String
    Dim NOMEAZ As String
    Dim TELAZ As String
    Dim EMAILAZ As String
    Dim CFINTERMEDIARIO As String
    Dim FiltroSingoloprogessivo As String
    Dim Pagine As Long
    Dim frmProg As New frmProgresso
    Dim FIRMA As String
    Dim FIRMAINT As String
    Dim Prova As Boolean = False
    ''' <summary>
    ''' Returns True only when the files 1.pdf through 15.pdf all exist directly in Pathm. A
    ''' backslash is placed before each name, so "C:\m" checks "C:\m\1.pdf". File.Exists also gives
    ''' False for an invalid or inaccessible path.
    ''' </summary>
    Private Function ControllaEsistenzaModelli(ByVal Pathm As String) As Boolean
        ControllaEsistenzaModelli = File.Exists(Pathm & "\1.pdf")
        ' Each check overwrites the result and exits at the first missing file, so later files are
        ' not probed. For example, a missing 3.pdf returns False after three checks.
        If ControllaEsistenzaModelli = False Then Exit Function
        ControllaEsistenzaModelli = File.Exists(Pathm & "\2.pdf")
        If ControllaEsistenzaModelli = False Then Exit Function
        ControllaEsistenzaModelli = File.Exists(Pathm & "\3.pdf")
        If ControllaEsistenzaModelli = False Then Exit Function
        ControllaEsistenzaModelli = File.Exists(Pathm & "\4.pdf")
        If ControllaEsistenzaModelli = False Then Exit Function
        ControllaEsistenzaModelli = File.Exists(Pathm & "\5.pdf")
        If ControllaEsistenzaModelli = False Then Exit Function
        ControllaEsistenzaModelli = File.Exists(Pathm & "\6.pdf")
        If ControllaEsistenzaModelli = False Then Exit Function
        ControllaEsistenzaModelli = File.Exists(Pathm & "\7.pdf")
        If ControllaEsistenzaModelli = False Then Exit Function
        ControllaEsistenzaModelli = File.Exists(Pathm & "\8.pdf")
        If ControllaEsistenzaModelli = False Then Exit Function
        ControllaEsistenzaModelli = File.Exists(Pathm & "\9.pdf")
        If ControllaEsistenzaModelli = False Then Exit Function
        ControllaEsistenzaModelli = File.Exists(Pathm & "\10.pdf")
        If ControllaEsistenzaModelli = False Then Exit Function
        ControllaEsistenzaModelli = File.Exists(Pathm & "\11.pdf")
        If ControllaEsistenzaModelli = False Then Exit Function
        ControllaEsistenzaModelli = File.Exists(Pathm & "\12.pdf")
        If ControllaEsistenzaModelli = False Then Exit Function
        ControllaEsistenzaModelli = File.Exists(Pathm & "\13.pdf")
        If ControllaEsistenzaModelli = False Then Exit Function
        ControllaEsistenzaModelli = File.Exists(Pathm & "\14.pdf")
        If ControllaEsistenzaModelli = False Then Exit Function
        ' The result of this last check becomes the return value, so True here means all fifteen
        ' files were found.
        ControllaEsistenzaModelli = File.Exists(Pathm & "\15.pdf")
    End Function
End Class
