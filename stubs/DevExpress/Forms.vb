' Stand-in for the DevExpress form classes (XtraForm, WaitForm, ProgressPanel, SplashScreenManager), built on WinForms.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors
    Public Class XtraForm
        Inherits Form
        Public ReadOnly Property IconOptions As New ImageOptions
    End Class
End Namespace

Namespace DevExpress.XtraWaitForm
    ''' <summary>Base of a wait window: a small borderless top-most form.</summary>
    Public Class WaitForm
        Inherits XtraEditors.XtraForm
        Public Sub New()
            FormBorderStyle = FormBorderStyle.None
            ShowInTaskbar = False
            TopMost = True
        End Sub
        Public Overridable Sub SetCaption(caption As String)
        End Sub
        Public Overridable Sub SetDescription(description As String)
        End Sub
        Public Overridable Sub ProcessCommand(cmd As [Enum], arg As Object)
        End Sub
    End Class

    ''' <summary>Panel that shows a caption (bold) over a description.</summary>
    Public Class ProgressPanel
        Inherits Control
        Private cap As String = "", desc As String = ""
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property AutoHeight As Boolean
        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub
        Public Property Caption As String
            Get
                Return cap
            End Get
            Set(value As String)
                cap = value : Invalidate() : Update()
            End Set
        End Property
        Public Property Description As String
            Get
                Return desc
            End Get
            Set(value As String)
                desc = value : Invalidate() : Update()
            End Set
        End Property
        ''' <summary>
        ''' Draws only the two texts, with no animated wait indicator as in the DevExpress panel;
        ''' Appearance is never read.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using b As New Font(Font, FontStyle.Bold), brush As New SolidBrush(ForeColor)
                Dim h = CInt(e.Graphics.MeasureString("Ag", b).Height)
                e.Graphics.DrawString(cap, b, brush, 4, 2)
                e.Graphics.DrawString(desc, Font, brush, 4, 4 + h)
                If AutoHeight AndAlso Height < 2 * h + 10 Then Height = 2 * h + 10
            End Using
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraSplashScreen
    ''' <summary>Shows and closes a wait form of the given type.</summary>
    Public Class SplashScreenManager
        Inherits Component
        Private ReadOnly waitType As Type
        Private form As Form
        Public Property ClosingDelay As Integer
        ''' <summary>
        ''' Ignores parentForm and both fade flags, and ClosingDelay is never read, so the form
        ''' appears and closes at once on the calling thread, unlike DevExpress, which runs the wait
        ''' form on a thread of its own.
        ''' </summary>
        Public Sub New(parentForm As Form, waitFormType As Type, useFadeIn As Boolean, useFadeOut As Boolean)
            waitType = waitFormType
        End Sub
        Public Sub ShowWaitForm()
            If form IsNot Nothing Then Return
            form = DirectCast(Activator.CreateInstance(waitType), Form)
            form.StartPosition = FormStartPosition.CenterScreen
            form.Show()
            form.Refresh()
        End Sub
        Public Sub CloseWaitForm()
            If form Is Nothing Then Return
            form.Close()
            form.Dispose()
            form = Nothing
        End Sub
    End Class
End Namespace
