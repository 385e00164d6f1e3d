' Partial part of a ribbon form that holds the constructor, disposal logic and public paired OleDb
' adapters and datasets (D, G1 to G4, H, L) for other code to fill and read.
Imports System.ComponentModel
Imports System.Data.OleDb

Partial Public Class frmModello
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer

    Dim ControllaUscita As Boolean = True, InviaFile As Boolean = False, ControlloFormaleScrittoLog As Boolean = False
    ''' <summary>
    ''' Each adapter pairs with the dataset declared after it; both are created empty with the form,
    ''' with no command set.
    ''' </summary>
    Public daD As New OleDbDataAdapter
    Public dsD As New DataSet
    Public daG1 As New OleDbDataAdapter
    Public dsG1 As New DataSet
    Public daG2 As New OleDbDataAdapter
    Public dsG2 As New DataSet
    Public daG3 As New OleDbDataAdapter
    Public dsG3 As New DataSet
    Public daG4 As New OleDbDataAdapter
    Public dsG4 As New DataSet
    Public daH As New OleDbDataAdapter
    Public dsH As New DataSet
    Public daL As New OleDbDataAdapter
    Public dsL As New DataSet

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Owned components are released only on an explicit Dispose call, since a finalizer call
        ' passes False.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form's cleanup runs in both cases.
        MyBase.Dispose(disposing)
    End Sub

End Class
