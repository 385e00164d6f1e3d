' Stand-in for DevExpress.Pdf.PdfPage, PdfPageTreeObject and PdfRectangle: a page of a PDFsharp
' document and its crop box in PDF points (origin bottom-left).
Imports Sharp = PdfSharp.Pdf

Namespace DevExpress.Pdf

    Public Class PdfPageTreeObject
        Friend ReadOnly Inner As Sharp.PdfPage

        Friend Sub New(page As Sharp.PdfPage)
            Inner = page
        End Sub

        ''' <summary>The page's /CropBox, or its /MediaBox when it has none.</summary>
        Public ReadOnly Property CropBox As PdfRectangle
            Get
                Dim r = If(Inner.Elements.ContainsKey("/CropBox"), Inner.CropBox, Inner.MediaBox)
                Return New PdfRectangle(r.X1, r.Y1)
            End Get
        End Property
    End Class

    Public Class PdfPage
        Inherits PdfPageTreeObject

        Friend Sub New(page As Sharp.PdfPage)
            MyBase.New(page)
        End Sub
    End Class

    Public Class PdfRectangle
        Public ReadOnly Property Left As Double
        Public ReadOnly Property Bottom As Double

        Friend Sub New(left As Double, bottom As Double)
            Me.Left = left
            Me.Bottom = bottom
        End Sub
    End Class

End Namespace
