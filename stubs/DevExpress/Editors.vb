' Stand-in for the DevExpress editors (DevExpress.XtraEditors and its Repository/Controls namespaces), built on
' WinForms controls: TextEdit is a TextBox, CheckEdit a CheckBox, SimpleButton a Button, GroupControl a GroupBox,
' ProgressBarControl a ProgressBar. Each editor's Properties is a RepositoryItem that passes its settings on.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    Public Enum FindMode
        Always
    End Enum

    Public Class TextEdit
        Inherits TextBox
        Public Event EditValueChanged As EventHandler
        Private ReadOnly props As RepositoryItemTextEdit

        Public Sub New()
            Me.New(New RepositoryItemTextEdit)
        End Sub
        Protected Sub New(p As RepositoryItemTextEdit)
            props = p
            p.OwnerEdit = Me
        End Sub
        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return props
            End Get
        End Property
        ''' <summary>The edited value; here the text itself (numbers are written with the current culture).</summary>
        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = Convert.ToString(value)
            End Set
        End Property
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class MemoEdit
        Inherits TextEdit
        Public Property MenuManager As Object
        Public Sub New()
            Multiline = True
            AcceptsReturn = True
            ScrollBars = ScrollBars.Vertical
        End Sub
    End Class

    ''' <summary>A TextEdit with buttons on its right side; clicking one raises ButtonClick.</summary>
    Public Class ButtonEdit
        Inherits TextEdit
        Public Event ButtonClick As EventHandler(Of ButtonPressedEventArgs)
        Public Sub New()
            MyBase.New(New RepositoryItemButtonEdit)
        End Sub
        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            ' Buttons are made once, when the control is created, from the list as it stands then.
            ' Buttons added later never show.
            For Each eb In Properties.Buttons
                Dim b As New Button With {.Dock = DockStyle.Right, .Width = 22, .Cursor = Cursors.Default, .FlatStyle = FlatStyle.Flat,
                    .Padding = Padding.Empty, .Font = New Font(Font.FontFamily, 6.0F), .BackColor = SystemColors.Control,
                    .Text = If(eb.Kind = ButtonPredefines.Combo, "v", If(eb.Kind = ButtonPredefines.Delete, "x", "..."))}
                AddHandler b.Click, Sub() RaiseEvent ButtonClick(Me, New ButtonPressedEventArgs())
                Controls.Add(b)
            Next
        End Sub
    End Class

    Public Class CheckEdit
        Inherits CheckBox
        Public Sub New()
            Properties = New RepositoryItemCheckEdit With {.OwnerEdit = Me}
        End Sub
        Public ReadOnly Property Properties As RepositoryItemCheckEdit
        Public Property EditValue As Object
            Get
                Return Checked
            End Get
            Set(value As Object)
                Checked = CBool(value)
            End Set
        End Property
    End Class

    Public Class SimpleButton
        Inherits Button
        ''' <summary>
        ''' Image and Appearance are only stored: the button shows its Text with no image, unlike a
        ''' DevExpress SimpleButton.
        ''' </summary>
        Public ReadOnly Property ImageOptions As New ImageOptions
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property ShowFocusRectangle As DefaultBoolean
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize
        Public Property GroupStyle As GroupStyle
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ProgressBarControl
        Inherits ProgressBar
        Public ReadOnly Property Properties As New RepositoryItemProgressBar
        ''' <summary>The position, kept within the Properties' Minimum..Maximum, which it takes on.</summary>
        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(v As Object)
                ' Minimum and Maximum are copied from Properties only when EditValue is set.
                ' Changing Properties alone leaves the bar's range as it was.
                Minimum = Properties.Minimum : Maximum = Properties.Maximum
                Value = Math.Max(Minimum, Math.Min(Maximum, CInt(v)))
            End Set
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum ButtonPredefines
        Ellipsis
        Combo
        Delete
    End Enum

    Public Class EditorButton
        Public Property Kind As ButtonPredefines
        Public Sub New()
        End Sub
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
    End Class

    ''' <summary>
    ''' This carries nothing, whereas DevExpress's ButtonPressedEventArgs says which Button was
    ''' pressed. Here, handlers of a ButtonEdit with several buttons can't tell them apart.
    ''' </summary>
    Public Class ButtonPressedEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>An entry of a value/description combo: shows Description, stands for Value.</summary>
    Public Class ImageComboBoxItem
        Public ReadOnly Property Description As String
        Public ReadOnly Property Value As Object
        Public Sub New(description As String, value As Object)
            Me.Description = description : Me.Value = value
        End Sub
        Public Overrides Function ToString() As String
            Return Description
        End Function
    End Class

    ''' <summary>The items of a combo editor, kept in the list of the combo box itself.</summary>
    Public Class ImageComboBoxItemCollection
        Private ReadOnly combo As ComboBox
        Friend Sub New(combo As ComboBox)
            Me.combo = combo
        End Sub
        Public Sub Add(description As String, value As Object, Optional imageIndex As Integer = -1)
            combo.Items.Add(New ImageComboBoxItem(description, value))
        End Sub
        Public Sub Clear()
            combo.Items.Clear()
        End Sub
        Public ReadOnly Property Count As Integer
            Get
                Return combo.Items.Count
            End Get
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    ''' <summary>Settings of an editor (its Properties), or of an editor shown in a bar.</summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize
        Friend OwnerEdit As Control
        Public Property Name As String
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Private maxLen As Integer, casing As CharacterCasing
        ''' <summary>
        ''' NullText and NullValuePrompt are stored but never shown in an empty box, unlike in
        ''' DevExpress.
        ''' </summary>
        Public Property NullText As String
        Public Property NullValuePrompt As String
        Public Property UseMaskAsDisplayFormat As Boolean
        Public ReadOnly Property Appearance As New AppearanceObject
        ''' <summary>
        ''' The mask settings are only kept; no mask is applied to typing or display.
        ''' </summary>
        Public ReadOnly Property MaskSettings As New Data.Mask.Internal.MaskSettings(Of Mask.MaskType)
        ''' <summary>Longest text the user may type (0 = no limit).</summary>
        Public Property MaxLength As Integer
            Get
                Return maxLen
            End Get
            Set(value As Integer)
                maxLen = value
                Dim t = TryCast(OwnerEdit, TextBox)
                If t IsNot Nothing Then t.MaxLength = If(value > 0, value, 32767)
            End Set
        End Property
        Public Property CharacterCasing As CharacterCasing
            Get
                Return casing
            End Get
            Set(value As CharacterCasing)
                casing = value
                Dim t = TryCast(OwnerEdit, TextBox)
                If t IsNot Nothing Then t.CharacterCasing = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Public ReadOnly Property Buttons As New List(Of EditorButton)
    End Class

    Public Class RepositoryItemImageComboBox
        Inherits RepositoryItemButtonEdit
        Public ReadOnly Property Items As ImageComboBoxItemCollection
        Public Sub New(combo As ComboBox)
            Items = New ImageComboBoxItemCollection(combo)
        End Sub
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Public Property Caption As String
            Get
                ' This needs an OwnerEdit. A RepositoryItemCheckEdit made on its own has none, so
                ' this throws NullReferenceException, where DevExpress just keeps the caption.
                Return OwnerEdit.Text
            End Get
            Set(value As String)
                OwnerEdit.Text = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem
        Public Property Minimum As Integer
        Public Property Maximum As Integer = 100
    End Class
End Namespace

Namespace DevExpress.XtraScheduler.UI
    ''' <summary>
    ''' A value/description combo: Properties.Items.Add(description, value). EditValue is the value of the chosen item;
    ''' setting EditValue, or Text to a value or a description, selects the matching item; SelectedIndex = -1 clears.
    ''' </summary>
    Public Class ResourcesComboBoxControl
        Inherits ComboBox
        Private editVal As Object, syncing As Boolean
        Public ReadOnly Property Properties As RepositoryItemImageComboBox
        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            Properties = New RepositoryItemImageComboBox(Me)
        End Sub

        Private Function ItemAt(i As Integer) As ImageComboBoxItem
            Return DirectCast(Items(i), ImageComboBoxItem)
        End Function
        Private Function IndexOf(v As Object, byDescription As Boolean) As Integer
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return -1
            Dim s = Convert.ToString(v)
            For i = 0 To Items.Count - 1
                If Convert.ToString(If(byDescription, ItemAt(i).Description, ItemAt(i).Value)) = s Then Return i
            Next
            Return -1
        End Function
        Private Sub Choose(index As Integer, value As Object)
            syncing = True
            Try
                MyBase.SelectedIndex = index
            Finally
                syncing = False
            End Try
            editVal = value
        End Sub

        Public Property EditValue As Object
            Get
                Return editVal
            End Get
            Set(value As Object)
                Choose(IndexOf(value, False), value)
            End Set
        End Property
        Public Overrides Property SelectedIndex As Integer
            Get
                Return MyBase.SelectedIndex
            End Get
            Set(value As Integer)
                Choose(value, If(value >= 0, ItemAt(value).Value, Nothing))
            End Set
        End Property
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                If syncing Then MyBase.Text = value : Return
                Dim i = IndexOf(value, False)
                If i < 0 Then i = IndexOf(value, True)
                Choose(i, If(i >= 0, ItemAt(i).Value, If(value = "", Nothing, value)))
            End Set
        End Property
        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            If Not syncing AndAlso MyBase.SelectedIndex >= 0 Then editVal = ItemAt(MyBase.SelectedIndex).Value
            MyBase.OnSelectedIndexChanged(e)
        End Sub
    End Class
End Namespace
