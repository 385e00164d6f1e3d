' Stand-in for DevExpress.XtraBars and DevExpress.XtraBars.Ribbon, laid out with WinForms: the ribbon is a TabControl
' whose pages hold a ToolStrip of the groups' items, the status bar is a StatusStrip. Each link of a bar item is a
' ToolStripItem that follows the item's Caption, Enabled and EditValue.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars
    Public Enum BarItemLinkAlignment
        [Default]
        Right
    End Enum

    ''' <summary>
    ''' This carries no data, whereas DevExpress's ItemClickEventArgs gives the clicked Item and
    ''' Link.
    ''' </summary>
    Public Class ItemClickEventArgs
        Inherits EventArgs
    End Class

    Public Class BarItemAppearance
        Public ReadOnly Property Normal As New AppearanceObject
    End Class

    Public Class BarItem
        Inherits Component
        Private cap As String = "", enab As Boolean = True
        Protected ReadOnly Links As New List(Of ToolStripItem)
        Public Property Id As Integer
        Public Property Name As String
        Public Property Alignment As BarItemLinkAlignment
        Public ReadOnly Property ImageOptions As New ImageOptions
        Public ReadOnly Property ItemAppearance As New BarItemAppearance
        Public Property Caption As String
            Get
                Return cap
            End Get
            Set(value As String)
                cap = value
                For Each l In Links : l.Text = value : Next
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return enab
            End Get
            Set(value As Boolean)
                enab = value
                For Each l In Links : l.Enabled = value : Next
            End Set
        End Property
        Protected Overridable Function NewLink() As ToolStripItem
            Return New ToolStripLabel
        End Function
        ''' <summary>Makes a new ToolStripItem that shows this item.</summary>
        Friend Function CreateLink() As ToolStripItem
            ' Image, fore colour and alignment are read only at this point, so later changes to
            ' them don't reach links already made. DevExpress bar items redraw with their new
            ' settings.
            Dim l = NewLink()
            l.Text = cap : l.Enabled = enab : l.Image = ImageOptions.Image
            If ItemAppearance.Normal.Options.UseForeColor Then l.ForeColor = ItemAppearance.Normal.ForeColor
            If Alignment = BarItemLinkAlignment.Right Then l.Alignment = ToolStripItemAlignment.Right
            Links.Add(l)
            Return l
        End Function
    End Class

    Public Class BarButtonItem
        Inherits BarItem
        Public Event ItemClick As EventHandler(Of ItemClickEventArgs)
        ''' <summary>
        ''' This is stored but ignored: every button link shows its image above its text.
        ''' </summary>
        Public Property RibbonStyle As Ribbon.RibbonItemStyles
        Protected Overrides Function NewLink() As ToolStripItem
            Dim b As New ToolStripButton With {.TextImageRelation = TextImageRelation.ImageAboveText}
            AddHandler b.Click, Sub() RaiseEvent ItemClick(Me, New ItemClickEventArgs())
            Return b
        End Function
    End Class

    Public Class BarStaticItem
        Inherits BarItem
    End Class

    ''' <summary>An editor in a bar: a progress bar when Edit is a RepositoryItemProgressBar, else its caption.</summary>
    Public Class BarEditItem
        Inherits BarItem
        Private value As Object
        Public Property Edit As RepositoryItem
        Public Property EditWidth As Integer
        Public Property EditValue As Object
            Get
                Return value
            End Get
            Set(v As Object)
                value = v
                For Each p In Links.OfType(Of ToolStripProgressBar)()
                    Show(p)
                Next
            End Set
        End Property
        Private Sub Show(p As ToolStripProgressBar)
            Dim r = DirectCast(Edit, RepositoryItemProgressBar)
            p.Minimum = r.Minimum : p.Maximum = r.Maximum
            Dim n = If(value Is Nothing OrElse TypeOf value Is DBNull, 0, CInt(value))
            p.Value = Math.Max(r.Minimum, Math.Min(r.Maximum, n))
        End Sub
        Protected Overrides Function NewLink() As ToolStripItem
            If Not TypeOf Edit Is RepositoryItemProgressBar Then Return MyBase.NewLink()
            Dim p As New ToolStripProgressBar With {.AutoSize = False, .Width = If(EditWidth > 0, EditWidth, 100)}
            Show(p)
            Return p
        End Function
        ''' <summary>Repaints the bars that show this item now.</summary>
        Public Sub Refresh()
            For Each l In Links
                If l.Owner IsNot Nothing Then l.Owner.Refresh()
            Next
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Ribbon
    Public Enum RibbonControlStyle
        Office2019
    End Enum

    Public Enum RibbonItemStyles
        Large
    End Enum

    Public Enum ShowPageHeadersMode
        ShowOnMultiplePages
    End Enum

    Public Class RibbonForm
        Inherits XtraEditors.XtraForm
        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
    End Class

    Public Class RibbonQuickAccessToolbar
        Public Property ShowCustomizeItem As Boolean
    End Class

    ''' <summary>The ribbon: a tab per RibbonPage, docked at the top. It lays out its pages and status bar on EndInit.</summary>
    Public Class RibbonControl
        Inherits TabControl
        Implements ISupportInitialize
        Public ReadOnly Property Items As New List(Of BarItem)
        Public ReadOnly Property RepositoryItems As New List(Of RepositoryItem)
        Public ReadOnly Property ExpandCollapseItem As New BarItem
        Public ReadOnly Property SearchEditItem As New BarItem
        Public ReadOnly Property Toolbar As New RibbonQuickAccessToolbar
        Public Property MaxItemId As Integer
        Public Property RibbonStyle As RibbonControlStyle
        ''' <summary>
        ''' These Show* settings are only stored and change nothing on screen.
        ''' </summary>
        Public Property ShowApplicationButton As DefaultBoolean
        Public Property ShowDisplayOptionsMenuButton As DefaultBoolean
        Public Property ShowExpandCollapseButton As DefaultBoolean
        Public Property ShowMoreCommandsButton As DefaultBoolean
        Public Property ShowPageHeadersInFormCaption As DefaultBoolean
        Public Property ShowPageHeadersMode As ShowPageHeadersMode
        Public Property ShowQatLocationSelector As Boolean
        Public Property ShowToolbarCustomizeItem As Boolean
        Public Property AllowMinimizeRibbon As Boolean
        Public Property StatusBar As RibbonStatusBar
        Public Sub New()
            Dock = DockStyle.Top
        End Sub
        Public ReadOnly Property Pages As TabPageCollection
            Get
                Return TabPages
            End Get
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        ''' <summary>
        ''' Links are made only here, so items or groups added after EndInit never appear, while a
        ''' DevExpress ribbon shows them at any time. A second EndInit adds another ToolStrip to
        ''' each page and repeats the status items.
        ''' </summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For Each p In TabPages.OfType(Of RibbonPage)()
                p.Build()
            Next
            If StatusBar IsNot Nothing Then StatusBar.Build()
        End Sub
    End Class

    ''' <summary>A ribbon page: one ToolStrip with the items of its groups, groups parted by separators.</summary>
    Public Class RibbonPage
        Inherits TabPage
        Public ReadOnly Property Groups As New List(Of RibbonPageGroup)
        Friend Sub Build()
            Dim bar As New ToolStrip With {.Dock = DockStyle.Fill, .GripStyle = ToolStripGripStyle.Hidden, .ImageScalingSize = New Size(32, 32)}
            For Each g In Groups
                ' Group captions (Text) aren't drawn; groups show only as separators.
                If bar.Items.Count > 0 Then bar.Items.Add(New ToolStripSeparator)
                For Each i In g.ItemLinks
                    bar.Items.Add(i.CreateLink())
                Next
            Next
            Controls.Add(bar)
        End Sub
    End Class

    Public Class RibbonPageGroup
        Inherits Component
        Public Property Name As String
        Public Property Text As String
        Public ReadOnly Property ItemLinks As New List(Of BarItem)
    End Class

    Public Class RibbonStatusBar
        Inherits StatusStrip
        Public Property Ribbon As RibbonControl
        Public ReadOnly Property ItemLinks As New List(Of BarItem)
        Friend Sub Build()
            LayoutStyle = ToolStripLayoutStyle.HorizontalStackWithOverflow
            For Each i In ItemLinks
                Items.Add(i.CreateLink())
            Next
        End Sub
    End Class
End Namespace
