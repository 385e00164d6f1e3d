' Stand-in for DevExpress.Pdf.PdfDocumentProcessor and PdfDocument (DevExpress Office File API):
' loads, appends and saves PDF files through PDFsharp.
Imports System.Collections.Generic
Imports System.IO
Imports Sharp = PdfSharp.Pdf

Namespace DevExpress.Pdf

    Public Class PdfDocumentProcessor
        Implements IDisposable
        Private Doc As Sharp.PdfDocument
        Private Wrapper As PdfDocument

        Public ReadOnly Property Document As PdfDocument
            Get
                Return Wrapper
            End Get
        End Property

        Public Sub LoadDocument(path As String)
            Doc = Sharp.IO.PdfReader.Open(New MemoryStream(File.ReadAllBytes(path)), Sharp.IO.PdfDocumentOpenMode.Modify)
            Wrapper = New PdfDocument(Doc)
        End Sub

        ''' <summary>Appends every page of the file; a processor with no document starts a new one.</summary>
        Public Sub AppendDocument(path As String)
            Dim source = Sharp.IO.PdfReader.Open(New MemoryStream(File.ReadAllBytes(path)), Sharp.IO.PdfDocumentOpenMode.Import)
            If Doc Is Nothing Then Doc = New Sharp.PdfDocument()
            For Each p As Sharp.PdfPage In source.Pages
                Doc.AddPage(p)
            Next
            ' Unlike DevExpress, where the loaded PdfDocument itself gains the appended pages,
            ' this stub builds a new wrapper whose page list is copied now, so a Document read
            ' before the append keeps its old pages.
            Wrapper = New PdfDocument(Doc)
        End Sub

        Public Function CreateGraphics() As PdfGraphics
            Return New PdfGraphics()
        End Function

        Public Sub SaveDocument(path As String)
            Doc.Save(path)
        End Sub

        Public Sub CloseDocument()
            Doc = Nothing
            Wrapper = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            CloseDocument()
        End Sub
    End Class

    Public Class PdfDocument
        Private ReadOnly PageList As New List(Of PdfPage)

        Friend Sub New(doc As Sharp.PdfDocument)
            For Each p As Sharp.PdfPage In doc.Pages
                PageList.Add(New PdfPage(p))
            Next
        End Sub

        Public ReadOnly Property Pages As IList(Of PdfPage)
            Get
                Return PageList
            End Get
        End Property
    End Class

End Namespace
