' Adds and removes rows in the form's per-section DataSets. CreaRecordG4 appends a G4 row keyed by
' the form's ID, a progressive number and a module number, and fills the remaining columns from
' values held in basModulo. Each EliminaRecord method deletes one matching row from its own table.
' It filters a BindingSource over that table by PROGRESSIVO (and MODULO, except for D); the H, L
' and G1 variants also lower a count label. Every method routes errors to
' basGestioneErrore.GestioneERRORE, whose answer decides between resuming and ending the program.
Imports System.ComponentModel
Imports ADODB
Imports DevExpress.XtraScheduler.iCalendar.Components
Imports DevExpress.XtraScheduler
Imports System.Data.SqlClient

Partial Public Class frmModello
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public Sub CreaRecordG4(ByVal crG4Progressivo As Long, ByVal crG4Modulo As Long)
        On Error GoTo Errore
        Dim row As DataRow
        ' The row is added to the table before its fields are set, so it is already part of G4
        ' while being filled; BeginEdit holds back column-change validation until EndEdit.
        row = dsG4.Tables("G4").NewRow
        dsG4.Tables("G4").Rows.Add(row)
        row.BeginEdit()

        ' The ID comes from the label text; non-numeric text raises a conversion error, and with
        ' Resume Next the column is skipped and filling carries on.
        row("ID") = CType(lblID.Text, Long)
        row("PROGRESSIVO") = crG4Progressivo
        row("CodiceAz") = basModulo.CodAnaAzienda
        row("CF") = basModulo.Dato(1)
        row("MODULO") = crG4Modulo

        ' The 21 columns DC001053 to DC001073 are copied one-to-one from same-named basModulo
        ' values.
        row("DC001053") = basModulo.DC001053
        row("DC001054") = basModulo.DC001054
        row("DC001055") = basModulo.DC001055
        row("DC001056") = basModulo.DC001056
        row("DC001057") = basModulo.DC001057
        row("DC001058") = basModulo.DC001058
        row("DC001059") = basModulo.DC001059
        row("DC001060") = basModulo.DC001060
        row("DC001061") = basModulo.DC001061
        row("DC001062") = basModulo.DC001062
        row("DC001063") = basModulo.DC001063
        row("DC001064") = basModulo.DC001064
        row("DC001065") = basModulo.DC001065
        row("DC001066") = basModulo.DC001066
        row("DC001067") = basModulo.DC001067
        row("DC001068") = basModulo.DC001068
        row("DC001069") = basModulo.DC001069
        row("DC001070") = basModulo.DC001070
        row("DC001071") = basModulo.DC001071
        row("DC001072") = basModulo.DC001072
        row("DC001073") = basModulo.DC001073

        ' EndEdit commits the buffered values in one step and runs the deferred validation.
        row.EndEdit()

        Exit Sub
Errore:
        ' When the handler answers "N", Resume Next continues after the failing statement, so the
        ' row stays in the table with that column left at its default. Any other answer runs End,
        ' which stops the whole application.
        If basGestioneErrore.GestioneERRORE(Err.Number, Err.Description, Me.Text & " - CreaRecordG4", False) = "N" Then
            Resume Next
        Else
            End
        End If
    End Sub

    Public Sub EliminaRecordH(ByVal erhProgressivo As Long, ByVal erhModulo As Long)
        On Error GoTo Errore

        Dim bind As New BindingSource
        bind.DataSource = dsH
        bind.DataMember = "H"
        ' With erhProgressivo = 3 and erhModulo = 1 the filter reads "PROGRESSIVO =3 AND
        ' MODULO=1"; both values are numeric, so no quoting is needed.
        bind.Filter = "PROGRESSIVO =" & erhProgressivo & " AND MODULO=" & erhModulo & ""

        ' Because of the Exit For below, at most one row is removed per call, the first in view
        ' order. If nothing matches, Count is 0 and the loop body never runs.
        For npos As Integer = 0 To bind.Count - 1
            Dim b As DataRowView = CType(bind(npos), DataRowView)
            ' Rows already flagged as deleted are passed over, so a repeated call moves on to the
            ' next live match.
            If b.Row.RowState = DataRowState.Deleted Then Continue For
            ' Deleting through the view removes a row still in the Added state outright; any other
            ' row is only flagged Deleted until changes are accepted.
            b.Delete()
            ' The counter drops only when a row was actually deleted; for example, a label showing
            ' 5 becomes 4.
            lblNH.Text = CInt(lblNH.Text) - 1
            Exit For
        Next

        Exit Sub
Errore:
        If basGestioneErrore.GestioneERRORE(Err.Number, Err.Description, Me.Text & " - EliminaRecordH", False) = "N" Then
            Resume Next
        Else
            End
        End If
    End Sub
    Public Sub EliminaRecordD(ByVal erhProgressivo As Long)
        On Error GoTo Errore

        Dim bind As New BindingSource
        bind.DataSource = dsD
        bind.DataMember = "D"
        ' D rows are matched on PROGRESSIVO alone, so the first live row with that progressive is
        ' removed whatever its module.
        bind.Filter = "PROGRESSIVO =" & erhProgressivo & ""

        For npos As Integer = 0 To bind.Count - 1
            Dim b As DataRowView = CType(bind(npos), DataRowView)
            If b.Row.RowState = DataRowState.Deleted Then Continue For
            b.Delete()
            Exit For
        Next

        Exit Sub
Errore:
        If basGestioneErrore.GestioneERRORE(Err.Number, Err.Description, Me.Text & " - EliminaRecordD", False) = "N" Then
            Resume Next
        Else
            End
        End If
    End Sub

    Public Sub EliminaRecordL(ByVal erhProgressivo As Long, ByVal erhModulo As Long)
        On Error GoTo Errore

        Dim bind As New BindingSource
        bind.DataSource = dsL
        bind.DataMember = "L"
        bind.Filter = "PROGRESSIVO =" & erhProgressivo & " AND MODULO=" & erhModulo & ""

        For npos As Integer = 0 To bind.Count - 1
            Dim b As DataRowView = CType(bind(npos), DataRowView)
            If b.Row.RowState = DataRowState.Deleted Then Continue For
            b.Delete()
            ' Keeps lblNL in step with the L rows, just as lblNH tracks H.
            lblNL.Text = CInt(lblNL.Text) - 1
            Exit For
        Next

        Exit Sub
Errore:
        If basGestioneErrore.GestioneERRORE(Err.Number, Err.Description, Me.Text & " - EliminaRecordH", False) = "N" Then
            Resume Next
        Else
            End
        End If
    End Sub

    Public Sub EliminaRecordG1(ByVal erg1Progressivo As Long, ByVal erg1Modulo As Long)
        On Error GoTo Errore

        Dim bind As New BindingSource
        bind.DataSource = dsG1
        bind.DataMember = "G1"
        bind.Filter = "PROGRESSIVO =" & erg1Progressivo & " AND MODULO=" & erg1Modulo & ""

        For npos As Integer = 0 To bind.Count - 1
            Dim b As DataRowView = CType(bind(npos), DataRowView)
            If b.Row.RowState = DataRowState.Deleted Then Continue For
            b.Delete()
            ' Keeps lblNG in step with the G1 rows; the G2, G3 and G4 deletions below update no
            ' counter.
            lblNG.Text = CInt(lblNG.Text) - 1
            Exit For
        Next

        Exit Sub
Errore:
        If basGestioneErrore.GestioneERRORE(Err.Number, Err.Description, Me.Text & " - EliminaRecordG1", False) = "N" Then
            Resume Next
        Else
            End
        End If
    End Sub

    Public Sub EliminaRecordG2(ByVal erg2Progressivo As Long, ByVal erg2Modulo As Long)
        On Error GoTo Errore

        Dim bind As New BindingSource
        bind.DataSource = dsG2
        bind.DataMember = "G2"
        bind.Filter = "PROGRESSIVO =" & erg2Progressivo & " AND MODULO=" & erg2Modulo & ""

        For npos As Integer = 0 To bind.Count - 1
            Dim b As DataRowView = CType(bind(npos), DataRowView)
            If b.Row.RowState = DataRowState.Deleted Then Continue For
            b.Delete()
            Exit For
        Next

        Exit Sub
Errore:
        If basGestioneErrore.GestioneERRORE(Err.Number, Err.Description, Me.Text & " - EliminaRecordG2", False) = "N" Then
            Resume Next
        Else
            End
        End If
    End Sub

    Public Sub EliminaRecordG3(ByVal erg3Progressivo As Long, ByVal erg3Modulo As Long)
        On Error GoTo Errore

        Dim bind As New BindingSource
        bind.DataSource = dsG3
        bind.DataMember = "G3"
        bind.Filter = "PROGRESSIVO =" & erg3Progressivo & " AND MODULO=" & erg3Modulo & ""

        For npos As Integer = 0 To bind.Count - 1
            Dim b As DataRowView = CType(bind(npos), DataRowView)
            If b.Row.RowState = DataRowState.Deleted Then Continue For
            b.Delete()
            Exit For
        Next

        Exit Sub
Errore:
        If basGestioneErrore.GestioneERRORE(Err.Number, Err.Description, Me.Text & " - EliminaRecordG3", False) = "N" Then
            Resume Next
        Else
            End
        End If
    End Sub

    Public Sub EliminaRecordG4(ByVal erg4Progressivo As Long, ByVal erg4Modulo As Long)
        On Error GoTo Errore

        Dim bind As New BindingSource
        bind.DataSource = dsG4
        bind.DataMember = "G4"
        ' This is the counterpart of CreaRecordG4 and removes one row matching the same
        ' PROGRESSIVO and MODULO pair.
        bind.Filter = "PROGRESSIVO =" & erg4Progressivo & " AND MODULO=" & erg4Modulo & ""

        For npos As Integer = 0 To bind.Count - 1
            Dim b As DataRowView = CType(bind(npos), DataRowView)
            If b.Row.RowState = DataRowState.Deleted Then Continue For
            b.Delete()
            Exit For
        Next

        Exit Sub
Errore:
        If basGestioneErrore.GestioneERRORE(Err.Number, Err.Description, Me.Text & " - EliminaRecordG4", False) = "N" Then
            Resume Next
        Else
            End
        End If
    End Sub
End Class
