' Stand-in for Telerik UI for WinForms: the list controls and their items, built on ListBox and
' ComboBox.

Imports Telerik.WinControls.Enumerations
Imports Telerik.WinControls.UI.Data

Namespace Telerik.WinControls.UI.Data

    Public Class PositionChangedEventArgs
        Inherits EventArgs

        Public Sub New(position As Integer)
            Me.Position = position
        End Sub

        Public ReadOnly Property Position As Integer
    End Class

    Public Class PositionChangingCancelEventArgs
        Inherits CancelEventArgs

        Public Sub New(position As Integer)
            Me.Position = position
        End Sub

        Public ReadOnly Property Position As Integer
    End Class

End Namespace

Namespace Telerik.WinControls.UI

    ''' <summary>
    ''' One entry of a list. Changing Text changes the entry the list shows.
    ''' </summary>
    Public Class RadListDataItem
        Private itemText As String
        Friend Owner As IList

        Public Sub New()
        End Sub

        Public Sub New(text As String)
            itemText = text
        End Sub

        Public Property Text As String
            Get
                Return itemText
            End Get
            Set(value As String)
                itemText = value
                Dim index = If(Owner Is Nothing, -1, Owner.IndexOf(Me))
                ' Putting the entry back in its place makes the list draw the new text.
                If index >= 0 Then Owner(index) = Me
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return itemText
        End Function
    End Class

    Public Class RadListDataItemCollection
        Private ReadOnly list As IList
        Private ReadOnly owner As RadListControl

        Friend Sub New(owner As RadListControl, list As IList)
            Me.owner = owner
            Me.list = list
        End Sub

        Public Sub Add(text As String)
            Add(New RadListDataItem(text))
        End Sub

        Public Sub Add(item As RadListDataItem)
            item.Owner = list
            list.Add(item)
        End Sub

        ''' <summary>
        ''' Leaves the list with nothing selected, announced as a move to -1.
        ''' </summary>
        Public Sub Clear()
            list.Clear()
            owner.ShowSelection()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return list.Count
            End Get
        End Property
    End Class

    Public Class RootRadElement
        Public Property ControlBounds As Rectangle
    End Class

    ''' <summary>
    ''' A list whose SelectedIndexChanging is raised before the selection moves to another entry,
    ''' whether a click or code moves it, while SelectedItem is still the entry being left.
    ''' </summary>
    Public Class RadListControl
        Inherits ListBox
        Implements ISupportInitialize

        Public Shadows Event SelectedIndexChanging(sender As Object, e As PositionChangingCancelEventArgs)
        Public Shadows Event SelectedIndexChanged(sender As Object, e As PositionChangedEventArgs)

        Private shownIndex As Integer = -1
        Private moving As Boolean

        Public Sub New()
            IntegralHeight = False
            Items = New RadListDataItemCollection(Me, MyBase.Items)
        End Sub

        Public Shadows ReadOnly Property Items As RadListDataItemCollection

        Public Shadows ReadOnly Property SelectedItem As RadListDataItem
            Get
                Return TryCast(MyBase.SelectedItem, RadListDataItem)
            End Get
        End Property

        Public ReadOnly Property RootElement As New RootRadElement

        Public Property SortStyle As SortStyle
            Get
                Return If(Sorted, SortStyle.Ascending, SortStyle.None)
            End Get
            Set(value As SortStyle)
                ' Descending only sets Sorted, so the list sorts ascending and reads back as
                ' Ascending, unlike Telerik, which sorts it descending.
                Sorted = value <> SortStyle.None
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            If moving Then Return
            Dim target = MyBase.SelectedIndex
            If target = shownIndex Then Return
            If target >= 0 Then
                ' The list has already moved: step back to the entry being left, announce the
                ' move, then make it.
                moving = True
                MyBase.SelectedIndex = If(shownIndex < MyBase.Items.Count, shownIndex, -1)
                moving = False
                ' Cancel on these arguments is never read, so the move always goes ahead, unlike
                ' Telerik, where setting it keeps the old selection.
                RaiseEvent SelectedIndexChanging(Me, New PositionChangingCancelEventArgs(target))
                moving = True
                MyBase.SelectedIndex = target
                moving = False
            End If
            shownIndex = target
            MyBase.OnSelectedIndexChanged(e)
            RaiseEvent SelectedIndexChanged(Me, New PositionChangedEventArgs(target))
        End Sub

        ''' <summary>
        ''' Announces the entry the list now has selected, if it is not the one shown; ListBox
        ''' raises no change when its items are cleared.
        ''' </summary>
        Friend Sub ShowSelection()
            OnSelectedIndexChanged(EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadDropDownList
        Inherits ComboBox
        Implements ISupportInitialize

        Public Shadows Event SelectedIndexChanged(sender As Object, e As PositionChangedEventArgs)

        ''' <summary>
        ''' Stored only; the ComboBox drops down the same way whatever this holds, unlike Telerik,
        ''' where it turns the drop-down animation on or off.
        ''' </summary>
        Public Property DropDownAnimationEnabled As Boolean

        Public Shadows Property DropDownStyle As RadDropDownStyle
            Get
                Return If(MyBase.DropDownStyle = ComboBoxStyle.DropDownList, RadDropDownStyle.DropDownList, RadDropDownStyle.DropDown)
            End Get
            Set(value As RadDropDownStyle)
                MyBase.DropDownStyle = If(value = RadDropDownStyle.DropDownList, ComboBoxStyle.DropDownList, ComboBoxStyle.DropDown)
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            RaiseEvent SelectedIndexChanged(Me, New PositionChangedEventArgs(SelectedIndex))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ListViewDataItem
        Private state As ToggleState
        Friend Owner As Control

        Public Sub New(text As String)
            Me.Text = text
        End Sub

        Public ReadOnly Property Text As String

        Public Property CheckState As ToggleState
            Get
                Return state
            End Get
            Set(value As ToggleState)
                state = value
                Owner?.Invalidate()
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    Public Class ListViewItemEventArgs
        Inherits EventArgs

        Public Sub New(item As ListViewDataItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As ListViewDataItem
    End Class

    ''' <summary>
    ''' A list of texts, each with a check box when ShowCheckBoxes is set. Its items are
    ''' ListViewDataItem objects made from the strings of DataSource.
    ''' </summary>
    Public Class RadListView
        Inherits ListBox
        Implements ISupportInitialize

        Private Const CheckBoxWidth As Integer = 18
        Private checkBoxesShown As Boolean

        Public Event SelectedItemChanged(sender As Object, e As ListViewItemEventArgs)

        Public Sub New()
            IntegralHeight = False
            DrawMode = DrawMode.OwnerDrawFixed
        End Sub

        ''' <summary>
        ''' AllowEdit, EnableSorting and MultiSelect are only stored, so here entries cannot be
        ''' edited or sorted and only one is selected at a time, unlike Telerik.
        ''' </summary>
        Public Property AllowEdit As Boolean
        Public Property CheckOnClickMode As CheckOnClickMode
        Public Property EnableSorting As Boolean
        Public Property GroupItemSize As Size
        Public Property MultiSelect As Boolean

        Public Property ItemSize As Size
            Get
                Return New Size(Width, ItemHeight)
            End Get
            Set(value As Size)
                ItemHeight = value.Height
            End Set
        End Property

        Public Property ShowCheckBoxes As Boolean
            Get
                Return checkBoxesShown
            End Get
            Set(value As Boolean)
                checkBoxesShown = value
                Invalidate()
            End Set
        End Property

        Public Shadows Property DataSource As Object
            Get
                ' The setter never assigns the ListBox's DataSource, so this reads back Nothing,
                ' unlike Telerik, which returns the source that was set.
                Return MyBase.DataSource
            End Get
            Set(value As Object)
                MyBase.Items.Clear()
                ' A Nothing source throws here, where Telerik clears the list.
                For Each entry In DirectCast(value, IEnumerable)
                    MyBase.Items.Add(New ListViewDataItem(CStr(entry)) With {.Owner = Me})
                Next
            End Set
        End Property

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index < 0 Then Return
            Dim item = DirectCast(MyBase.Items(e.Index), ListViewDataItem)
            Dim textLeft = e.Bounds.Left + 2
            If checkBoxesShown Then
                Dim glyph = If(item.CheckState = ToggleState.On, VisualStyles.CheckBoxState.CheckedNormal, VisualStyles.CheckBoxState.UncheckedNormal)
                CheckBoxRenderer.DrawCheckBox(e.Graphics, New Point(textLeft, e.Bounds.Top + (e.Bounds.Height - 13) \ 2), glyph)
                textLeft += CheckBoxWidth
            End If
            TextRenderer.DrawText(e.Graphics, item.Text, e.Font, New Rectangle(textLeft, e.Bounds.Top, e.Bounds.Right - textLeft, e.Bounds.Height),
                                  e.ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
            e.DrawFocusRectangle()
        End Sub

        ''' <summary>
        ''' A click on an entry toggles its check (anywhere on the entry with FirstClick, else on the
        ''' box), selects it, and raises SelectedItemChanged with it.
        ''' </summary>
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            Dim index = IndexFromPoint(e.Location)
            If index >= 0 AndAlso checkBoxesShown AndAlso
                (CheckOnClickMode = CheckOnClickMode.FirstClick OrElse e.X < CheckBoxWidth) Then
                Dim item = DirectCast(MyBase.Items(index), ListViewDataItem)
                item.CheckState = If(item.CheckState = ToggleState.On, ToggleState.Off, ToggleState.On)
            End If
            MyBase.OnMouseDown(e)
            If index < 0 Then Return
            SelectedIndex = index
            RaiseEvent SelectedItemChanged(Me, New ListViewItemEventArgs(DirectCast(MyBase.Items(index), ListViewDataItem)))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
