' Stand-in for DevExpress.XtraTab (XtraTabControl/XtraTabPage) and DevExpress.XtraBars.Navigation (TabPane,
' TabNavigationPage), built on the WinForms TabControl/TabPage.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraTab
    Public Class AppearancePage
        ''' <summary>
        ''' Kept as a value only; the header appearance is never applied to the tab headers, unlike
        ''' DevExpress.
        ''' </summary>
        Public ReadOnly Property Header As New AppearanceObject
    End Class

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize
        Public ReadOnly Property AppearancePage As New AppearancePage
        ''' <summary>
        ''' Stored but never read, so the headers stay visible when it is False, unlike DevExpress,
        ''' where False hides them.
        ''' </summary>
        Public Property ShowTabHeader As DefaultBoolean
        Public Shadows Property MultiLine As DefaultBoolean
            Get
                Return If(MyBase.Multiline, DefaultBoolean.True, DefaultBoolean.False)
            End Get
            Set(value As DefaultBoolean)
                MyBase.Multiline = (value = DefaultBoolean.True)
            End Set
        End Property
        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property
        ''' <summary>A page whose PageEnabled is False cannot be chosen by the user.</summary>
        Protected Overrides Sub OnSelecting(e As TabControlCancelEventArgs)
            Dim p = TryCast(e.TabPage, XtraTabPage)
            If p IsNot Nothing AndAlso Not p.PageEnabled Then e.Cancel = True
            MyBase.OnSelecting(e)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XtraTabPage
        Inherits TabPage
        Private pageOn As Boolean = True
        ''' <summary>False greys the page's controls and keeps the user from choosing the page.</summary>
        Public Property PageEnabled As Boolean
            Get
                Return pageOn
            End Get
            Set(value As Boolean)
                pageOn = value
                Enabled = value
            End Set
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraBars.Navigation
    Public Class NavigationPageBase
        Inherits TabPage
        Public Property Caption As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property
        ''' <summary>
        ''' Maps to TabPage.ToolTipText, which WinForms shows only when the owning TabControl has
        ''' ShowToolTips set, and TabPane here never sets it.
        ''' </summary>
        Public Property ToolTip As String
            Get
                Return ToolTipText
            End Get
            Set(value As String)
                ToolTipText = value
            End Set
        End Property
    End Class

    Public Class TabNavigationPage
        Inherits NavigationPageBase
    End Class

    Public Class SelectedPageChangedEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>The pages of a TabPane: adding a page already in the pane does nothing.</summary>
    Public Class NavigationPageCollection
        Private ReadOnly pane As TabPane
        Friend Sub New(pane As TabPane)
            Me.pane = pane
        End Sub
        Public Sub AddRange(pages As NavigationPageBase())
            For Each p In pages
                If Not pane.TabPages.Contains(p) Then pane.TabPages.Add(p)
            Next
        End Sub
    End Class

    ''' <summary>Tabbed pages; SelectedPageChanged is raised when the page changes (not while initializing).</summary>
    Public Class TabPane
        Inherits TabControl
        Implements ISupportInitialize
        Private initializing As Boolean
        Public Event SelectedPageChanged As EventHandler(Of SelectedPageChangedEventArgs)
        Public ReadOnly Property Pages As NavigationPageCollection
        Public Property RegularSize As Size
        Public Sub New()
            Pages = New NavigationPageCollection(Me)
        End Sub
        Public Property SelectedPage As NavigationPageBase
            Get
                Return TryCast(SelectedTab, NavigationPageBase)
            End Get
            Set(value As NavigationPageBase)
                SelectedTab = value
            End Set
        End Property
        Public ReadOnly Property SelectedPageIndex As Integer
            Get
                Return SelectedIndex
            End Get
        End Property
        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If Not initializing Then RaiseEvent SelectedPageChanged(Me, New SelectedPageChangedEventArgs())
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initializing = False
        End Sub
    End Class
End Namespace
