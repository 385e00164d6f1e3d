' Stand-in for DevExpress.Pdf.PdfGraphics: collects text drawn in 96-dpi units from the page's
' top-left and writes it onto a page's foreground with PDFsharp (fonts from Debian's DejaVu set).
Imports System.Collections.Generic
Imports System.IO
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts

Namespace DevExpress.Pdf

    Public Class PdfGraphics
        Implements IDisposable
        Private ReadOnly Texts As New List(Of Tuple(Of String, Font, Color, PointF))

        Shared Sub New()
            If GlobalFontSettings.FontResolver Is Nothing Then GlobalFontSettings.FontResolver = New DejaVuFontResolver()
        End Sub

        Public Sub DrawString(text As String, font As Font, brush As SolidBrush, location As PointF)
            Texts.Add(Tuple.Create(text, font, brush.Color, location))
        End Sub

        Public Sub AddToPageForeground(page As PdfPage)
            Using g = XGraphics.FromPdfPage(page.Inner, XGraphicsPdfPageOptions.Append)
                For Each t In Texts
                    If String.IsNullOrEmpty(t.Item1) Then Continue For
                    Dim f As New XFont(t.Item2.OriginalFontName, t.Item2.SizeInPoints, CType(CInt(t.Item2.Style) And 3, XFontStyleEx))
                    Dim b As New XSolidBrush(XColor.FromArgb(t.Item3.A, t.Item3.R, t.Item3.G, t.Item3.B))
                    g.DrawString(t.Item1, f, b, t.Item4.X * 72 / 96, t.Item4.Y * 72 / 96, XStringFormats.TopLeft)
                Next
            End Using
            Texts.Clear()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Texts.Clear()
        End Sub
    End Class

    ''' <summary>Every family resolves to DejaVu Sans Mono (the code prints in Lucida Console, a fixed-pitch face).</summary>
    Friend Class DejaVuFontResolver
        Implements IFontResolver

        Public Function ResolveTypeface(familyName As String, bold As Boolean, italic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
            Return New FontResolverInfo(If(bold, "DejaVuSansMono-Bold", "DejaVuSansMono"))
        End Function

        Public Function GetFont(faceName As String) As Byte() Implements IFontResolver.GetFont
            Return File.ReadAllBytes("/usr/share/fonts/truetype/dejavu/" & faceName & ".ttf")
        End Function
    End Class

End Namespace
