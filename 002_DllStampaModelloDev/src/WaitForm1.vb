' A DevExpress wait form that shows progress text: each caption or description set on it goes to
' the base class and is also copied onto ProgressPanel2, so the panel displays it.
Imports DevExpress.XtraWaitForm

Public Class WaitForm1

    Inherits WaitForm

    Public Sub New()

        InitializeComponent()
        ' AutoHeight lets the panel grow to fit a longer caption or description.
        Me.ProgressPanel2.AutoHeight = True

    End Sub

    Public Overrides Sub SetCaption(ByVal caption As String)

        MyBase.SetCaption(caption)

        Me.ProgressPanel2.Caption = caption

    End Sub

    Public Overrides Sub SetDescription(ByVal description As String)

        MyBase.SetDescription(description)

        Me.ProgressPanel2.Description = description

    End Sub

    Public Overrides Sub ProcessCommand(ByVal cmd As [Enum], ByVal arg As Object)

        MyBase.ProcessCommand(cmd, arg)

    End Sub

    Public Enum WaitFormCommand

        SomeCommandId

    End Enum

End Class
