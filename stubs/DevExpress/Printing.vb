' Stand-in for DevExpress.XtraPrinting as used by the grid's print preview: the PrintingSystemBase handed to
' GridView.PrintInitialize holds the page setup; GridPrintDocument lays the grid's rows out as a table on pages, which
' the preview window shows (drawn on bitmaps, so no printer is needed to look at them) and its Print button prints.
Imports System.Drawing.Printing

Namespace DevExpress.XtraPrinting
    Public Class XtraPageSettings
        Public Property Landscape As Boolean
    End Class

    ''' <summary>Page setup of a list print, filled in by the PrintInitialize handlers.</summary>
    Public Class PrintingSystemBase
        Public ReadOnly Property PageSettings As New XtraPageSettings
    End Class

    ''' <summary>Prints the visible columns and the rows of a DataGridView as a table, over as many pages as needed.</summary>
    Friend Class GridPrintDocument
        Inherits PrintDocument
        Private ReadOnly grid As DataGridView
        Private ReadOnly ps As PrintingSystemBase
        Private row As Integer, page As Integer

        Public Sub New(grid As DataGridView, ps As PrintingSystemBase)
            Me.grid = grid
            Me.ps = ps
        End Sub

        ''' <summary>The pages drawn on A4 bitmaps at 100 dpi, with margins of 0.4 inch.</summary>
        Public Function RenderPages() As List(Of Bitmap)
            Dim pages As New List(Of Bitmap)
            Dim sz = If(ps.PageSettings.Landscape, New Size(1169, 827), New Size(827, 1169))
            row = 0 : page = 0
            Do
                Dim bmp As New Bitmap(sz.Width, sz.Height)
                bmp.SetResolution(100, 100)
                Using g = Graphics.FromImage(bmp)
                    g.Clear(Color.White)
                    DrawPage(g, New Rectangle(40, 40, sz.Width - 80, sz.Height - 80))
                End Using
                pages.Add(bmp)
            Loop While row < grid.Rows.Count
            Return pages
        End Function

        Protected Overrides Sub OnBeginPrint(e As PrintEventArgs)
            MyBase.OnBeginPrint(e)
            row = 0 : page = 0
        End Sub

        Protected Overrides Sub OnQueryPageSettings(e As QueryPageSettingsEventArgs)
            MyBase.OnQueryPageSettings(e)
            e.PageSettings.Landscape = ps.PageSettings.Landscape
            e.PageSettings.Margins = New Margins(40, 40, 40, 40)
        End Sub

        Protected Overrides Sub OnPrintPage(e As PrintPageEventArgs)
            MyBase.OnPrintPage(e)
            DrawPage(e.Graphics, e.MarginBounds)
            e.HasMorePages = row < grid.Rows.Count
        End Sub

        Private Sub DrawPage(g As Graphics, area As Rectangle)
            Dim cols = grid.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList()
            Dim total = Math.Max(1, cols.Sum(Function(c) c.Width))
            Dim scale = Math.Min(1.0F, CSng(area.Width / total))
            Using f As New Font("Arial", 8.0F * Math.Max(scale, 0.6F)), bold As New Font(f, FontStyle.Bold)
                Dim h = CInt(g.MeasureString("Ag", f).Height) + 4
                Dim y = area.Top
                PrintRow(g, cols, scale, area.Left, y, h, bold, Function(c) c.HeaderText)
                y += h
                While row < grid.Rows.Count AndAlso y + h <= area.Bottom
                    Dim r = grid.Rows(row)
                    PrintRow(g, cols, scale, area.Left, y, h, f, Function(c) Shown(r.Cells(c.Index).FormattedValue))
                    y += h : row += 1
                End While
                page += 1
                g.DrawString(page.ToString(), f, Brushes.Black, area.Right - 30, area.Bottom + 4)
            End Using
        End Sub

        Private Shared Function Shown(v As Object) As String
            If TypeOf v Is Boolean Then Return If(CBool(v), "X", "")
            If TypeOf v Is CheckState Then Return If(CType(v, CheckState) = CheckState.Checked, "X", "")
            Return Convert.ToString(v)
        End Function

        Private Shared Sub PrintRow(g As Graphics, cols As List(Of DataGridViewColumn), scale As Single, x As Integer, y As Integer,
                                    h As Integer, f As Font, text As Func(Of DataGridViewColumn, String))
            For Each c In cols
                Dim w = CInt(c.Width * scale)
                Dim cell As New Rectangle(x, y, w, h)
                g.DrawRectangle(Pens.Gray, cell)
                cell.Inflate(-2, -2)
                g.DrawString(text(c), f, Brushes.Black, cell, New StringFormat With {.Trimming = StringTrimming.EllipsisCharacter, .FormatFlags = StringFormatFlags.NoWrap})
                x += w
            Next
        End Sub
    End Class

    ''' <summary>Shows the pages one under the other, with a button that sends them to a printer.</summary>
    Friend Class PrintPreviewForm
        Inherits Form
        Public Sub New(doc As GridPrintDocument)
            Text = "Anteprima di stampa"
            Size = New Size(960, 720)
            StartPosition = FormStartPosition.CenterScreen
            Dim pages As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown,
                .WrapContents = False, .BackColor = Color.Gray}
            For Each bmp In doc.RenderPages()
                pages.Controls.Add(New PictureBox With {.Image = bmp, .Size = bmp.Size, .Margin = New Padding(20)})
            Next
            Dim bar As New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden}
            bar.Items.Add("Stampa...", Nothing, Sub()
                                                     Using dlg As New PrintDialog With {.Document = doc}
                                                         If dlg.ShowDialog(Me) = DialogResult.OK Then doc.Print()
                                                     End Using
                                                 End Sub)
            bar.Items.Add("Chiudi", Nothing, Sub() Close())
            Controls.Add(pages)
            Controls.Add(bar)
        End Sub
    End Class
End Namespace
