' Stand-in for DevExpress.XtraGrid (GridControl, GridView, GridColumn), built on the WinForms DataGridView:
' the GridControl is a read-only, row-selecting DataGridView bound to DataSource/DataMember; its GridView lists the
' columns to show and a check column (OptionsSelection.CheckBoxSelectorField) whose ticks are written to the table;
' RowStyle handlers colour its rows.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid
    Public Class GridControl
        Inherits DataGridView
        Public Property MainView As BaseView
        Public Property MenuManager As Object
        Public ReadOnly Property ViewCollection As New List(Of BaseView)

        Public Sub New()
            [ReadOnly] = True
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            RowHeadersVisible = False
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
            BackgroundColor = SystemColors.Window
        End Sub

        ''' <summary>Shows the columns of the view: its visible GridColumns in VisibleIndex order, after its check column.</summary>
        Friend Sub ApplyView(view As GridView)
            MultiSelect = view.OptionsSelection.MultiSelect
            If view.Columns.Count = 0 Then Return
            AutoGenerateColumns = False
            Columns.Clear()
            Dim check = view.OptionsSelection.CheckBoxSelectorField
            If view.OptionsSelection.MultiSelectMode = GridMultiSelectMode.CheckBoxRowSelect AndAlso check <> "" Then
                Columns.Add(New DataGridViewCheckBoxColumn With {.DataPropertyName = check, .Name = check, .HeaderText = "", .Width = 30})
            End If
            For Each c In view.Columns.Where(Function(x) x.Visible).OrderBy(Function(x) x.VisibleIndex)
                Dim col As New DataGridViewTextBoxColumn With {.DataPropertyName = c.FieldName, .Name = c.Name,
                    .HeaderText = If(String.IsNullOrEmpty(c.Caption), c.FieldName, c.Caption)}
                If c.Width > 0 Then col.Width = c.Width
                Columns.Add(col)
            Next
        End Sub

        ''' <summary>Raised once the mouse message is over, so that a handler may close and dispose the form.</summary>
        Public Shadows Event DoubleClick As EventHandler
        Protected Overrides Sub OnDoubleClick(e As EventArgs)
            MyBase.OnDoubleClick(e)
            BeginInvoke(New Action(Sub() RaiseEvent DoubleClick(Me, e)))
        End Sub

        ''' <summary>A click on the check column flips the Boolean in the bound row.</summary>
        Protected Overrides Sub OnCellContentClick(e As DataGridViewCellEventArgs)
            MyBase.OnCellContentClick(e)
            If e.RowIndex < 0 OrElse Not TypeOf Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn Then Return
            Dim drv = TryCast(Rows(e.RowIndex).DataBoundItem, DataRowView)
            If drv Is Nothing Then Return
            Dim field = Columns(e.ColumnIndex).DataPropertyName
            Dim v = drv.Row(field)
            drv.Row(field) = Not (TypeOf v Is Boolean AndAlso CBool(v))
        End Sub

        ''' <summary>Raises the view's PrintInitialize, then shows a print preview of the rows as the grid shows them.</summary>
        Public Sub ShowRibbonPrintPreview()
            Dim ps As New XtraPrinting.PrintingSystemBase
            Dim view = TryCast(MainView, GridView)
            If view IsNot Nothing Then view.OnPrintInitialize(ps)
            Using doc As New XtraPrinting.GridPrintDocument(Me, ps), dlg As New XtraPrinting.PrintPreviewForm(doc)
                dlg.ShowDialog(FindForm())
            End Using
        End Sub

        ''' <summary>Each cell of a data row takes the colours its view's RowStyle handlers give the row.</summary>
        Protected Overrides Sub OnCellFormatting(e As DataGridViewCellFormattingEventArgs)
            MyBase.OnCellFormatting(e)
            Dim view = TryCast(MainView, GridView)
            If view Is Nothing OrElse e.RowIndex < 0 Then Return
            Dim a = view.OnRowStyle(e.RowIndex)
            If a.BackColor <> Color.Empty Then e.CellStyle.BackColor = a.BackColor
            If a.ForeColor <> Color.Empty Then e.CellStyle.ForeColor = a.ForeColor
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Columns
    Public Class GridColumn
        Inherits Component
        Public Property Name As String
        Public Property Caption As String
        Public Property FieldName As String
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer = -1
        Public Property Width As Integer
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    Public Class BaseView
        Inherits Component
        Public Property Name As String
    End Class

    Public Class PrintInitializeEventArgs
        Inherits EventArgs
        Public ReadOnly Property PrintingSystem As XtraPrinting.PrintingSystemBase
        Public Sub New(ps As XtraPrinting.PrintingSystemBase)
            PrintingSystem = ps
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    ''' <summary>The row being drawn and the appearance a RowStyle handler sets for it.</summary>
    Public Class RowStyleEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Sub New(rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub
    End Class

    Public Enum GridMultiSelectMode
        RowSelect
        CheckBoxRowSelect
    End Enum

    Public Enum GridBestFitMode
        Full
    End Enum

    Public Class OptionsBehavior
        Public Property Editable As Boolean = True
    End Class

    Public Class OptionsFind
        Public Property AlwaysVisible As Boolean
        Public Property FindMode As XtraEditors.FindMode
        Public Property FindNullPrompt As String
        Public Property ShowFindButton As Boolean = True
    End Class

    Public Class OptionsSelection
        Public Property CheckBoxSelectorField As String = ""
        Public Property MultiSelect As Boolean
        Public Property MultiSelectMode As GridMultiSelectMode
    End Class

    Public Class OptionsView
        Public Property BestFitMode As GridBestFitMode
        Public Property ColumnHeaderAutoHeight As DefaultBoolean
        Public Property ShowGroupPanel As Boolean = True
    End Class

    ''' <summary>The view of a GridControl: its columns and options; row handles are the grid's row indexes.</summary>
    Public Class GridView
        Inherits BaseView
        Implements ISupportInitialize
        Public Event PrintInitialize As EventHandler(Of PrintInitializeEventArgs)
        Public Property GridControl As GridControl
        Public ReadOnly Property Columns As New List(Of GridColumn)
        Public ReadOnly Property OptionsBehavior As New OptionsBehavior
        Public ReadOnly Property OptionsFind As New OptionsFind
        Public ReadOnly Property OptionsSelection As New OptionsSelection
        Public ReadOnly Property OptionsView As New OptionsView

        ''' <summary>The selected rows; without multiple selection, the focused row (the first one until another is clicked).</summary>
        Public Function GetSelectedRows() As Integer()
            If GridControl Is Nothing Then Return New Integer() {}
            If Not OptionsSelection.MultiSelect AndAlso GridControl.SelectedRows.Count = 0 AndAlso GridControl.Rows.Count > 0 Then
                Return New Integer() {If(GridControl.CurrentRow Is Nothing, 0, GridControl.CurrentRow.Index)}
            End If
            Return GridControl.SelectedRows.Cast(Of DataGridViewRow)().Select(Function(r) r.Index).OrderBy(Function(i) i).ToArray()
        End Function
        ''' <summary>The bound object of the row (a DataRowView for a DataTable), or Nothing.</summary>
        Public Function GetRow(rowHandle As Integer) As Object
            If GridControl Is Nothing OrElse rowHandle < 0 OrElse rowHandle >= GridControl.Rows.Count Then Return Nothing
            Return GridControl.Rows(rowHandle).DataBoundItem
        End Function
        Public Sub BestFitColumns()
            GridControl?.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
        End Sub
        Friend Sub OnPrintInitialize(ps As XtraPrinting.PrintingSystemBase)
            RaiseEvent PrintInitialize(Me, New PrintInitializeEventArgs(ps))
        End Sub
        Public Event RowStyle As EventHandler(Of RowStyleEventArgs)
        Friend Function OnRowStyle(rowHandle As Integer) As AppearanceObject
            Dim e As New RowStyleEventArgs(rowHandle)
            RaiseEvent RowStyle(Me, e)
            Return e.Appearance
        End Function
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            GridControl?.ApplyView(Me)
        End Sub
    End Class
End Namespace
