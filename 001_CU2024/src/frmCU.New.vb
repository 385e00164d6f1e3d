' Builds the form with a wait cursor shown while its controls are created, and keeps flags and
' values that are visible across the assembly and start at False, "0" and zero.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraScheduler.Commands

Imports System.Data.OleDb

Imports System.Math
Imports DevExpress.Utils.Frames
Imports System.Runtime
Imports ADODB

Partial Public Class frmCU

    Friend DatoAnomaloDettagli As Boolean = False

    Friend TipoModello As String = "0"

    Friend CreaModuloH2 As Boolean = False

    Friend DiiferenzaH4H7 As Decimal = 0

    Public Sub New()
        ' The default cursor is restored only after InitializeComponent returns.
        Cursor.Current = Cursors.WaitCursor
        InitializeComponent()
        Cursor.Current = Cursors.Default
    End Sub

    Friend Modifica As Boolean = False

End Class
