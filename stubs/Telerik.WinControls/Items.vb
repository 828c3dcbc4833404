' Stand-in for Telerik UI for WinForms: menu and command bar items, each shown by the
' ToolStripItem it holds.

Namespace Telerik.WinControls

    Public Class RadItem
        Friend ReadOnly StripItem As ToolStripItem

        ''' <summary>
        ''' Stored only; the text is always drawn by the ToolStripItem whatever this holds, unlike
        ''' Telerik, where it chooses how the text is rendered.
        ''' </summary>
        Public Event Click As EventHandler

        Protected Sub New(stripItem As ToolStripItem)
            Me.StripItem = stripItem
            AddHandler stripItem.Click, Sub(sender, e) RaiseEvent Click(Me, e)
        End Sub

        Public Property Name As String
            Get
                Return StripItem.Name
            End Get
            Set(value As String)
                StripItem.Name = value
            End Set
        End Property

        Public Property Text As String
            Get
                Return StripItem.Text
            End Get
            Set(value As String)
                StripItem.Text = value
            End Set
        End Property

        Public Property TextAlignment As ContentAlignment
            Get
                Return StripItem.TextAlign
            End Get
            Set(value As ContentAlignment)
                StripItem.TextAlign = value
            End Set
        End Property

        Public Property UseCompatibleTextRendering As Boolean
    End Class

    ''' <summary>
    ''' Items added here are shown at once in the tool strip, menu or drop-down behind it.
    ''' </summary>
    Public Class RadItemCollection
        Private ReadOnly target As ToolStripItemCollection

        Friend Sub New(target As ToolStripItemCollection)
            Me.target = target
        End Sub

        Public Sub AddRange(ParamArray items As RadItem())
            For Each item In items
                target.Add(item.StripItem)
            Next
        End Sub
    End Class

End Namespace

Namespace Telerik.WinControls.UI

    Public Class RadMenu
        Inherits MenuStrip
        Implements ISupportInitialize

        Public Sub New()
            Items = New RadItemCollection(MyBase.Items)
        End Sub

        Public Shadows ReadOnly Property Items As RadItemCollection

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadMenuItem
        Inherits RadItem

        Public Sub New()
            MyBase.New(New ToolStripMenuItem())
            Items = New RadItemCollection(DirectCast(StripItem, ToolStripMenuItem).DropDownItems)
        End Sub

        Public ReadOnly Property Items As RadItemCollection
    End Class

    Public Class RadMenuSeparatorItem
        Inherits RadItem

        Public Sub New()
            MyBase.New(New ToolStripSeparator())
        End Sub
    End Class

    Public Class RadCommandBarBaseItem
        Inherits RadItem

        Protected Sub New(stripItem As ToolStripItem)
            MyBase.New(stripItem)
        End Sub

        Public Property DisplayName As String
        ''' <summary>
        ''' VisibleInOverflowMenu is only stored here, while in Telerik it decides whether the item
        ''' is listed in the overflow menu.
        ''' </summary>
        Public Property VisibleInOverflowMenu As Boolean

        Public Property VisibleInStrip As Boolean
            Get
                Return StripItem.Available
            End Get
            Set(value As Boolean)
                StripItem.Available = value
            End Set
        End Property
    End Class

    Public Class CommandBarButton
        Inherits RadCommandBarBaseItem

        Public Sub New()
            MyBase.New(New ToolStripButton() With {.DisplayStyle = ToolStripItemDisplayStyle.Image})
        End Sub

        ''' <summary>
        ''' Like the real button, it shows only its image unless DrawText is set.
        ''' </summary>
        Public Property DrawText As Boolean
            Get
                Return StripItem.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
            End Get
            Set(value As Boolean)
                StripItem.DisplayStyle = If(value, ToolStripItemDisplayStyle.ImageAndText, ToolStripItemDisplayStyle.Image)
            End Set
        End Property

        ''' <summary>
        ''' The four border colours are only stored and never drawn, unlike Telerik, which paints
        ''' the button's border with them.
        ''' </summary>
        Public Property BorderColor As Color
        Public Property BorderColor2 As Color
        Public Property BorderColor3 As Color
        Public Property BorderColor4 As Color

        Public Property Image As Image
            Get
                Return StripItem.Image
            End Get
            Set(value As Image)
                StripItem.Image = value
            End Set
        End Property

        Public Property ToolTipText As String
            Get
                Return StripItem.ToolTipText
            End Get
            Set(value As String)
                StripItem.ToolTipText = value
            End Set
        End Property
    End Class

    Public Class CommandBarSeparator
        Inherits RadCommandBarBaseItem

        Public Sub New()
            MyBase.New(New ToolStripSeparator())
        End Sub
    End Class

    Public Class RadCommandBarOverflowButton
        Private ReadOnly strip As ToolStrip

        Friend Sub New(strip As ToolStrip)
            Me.strip = strip
        End Sub

        Public Property Visibility As ElementVisibility
            Get
                Return If(strip.CanOverflow, ElementVisibility.Visible, ElementVisibility.Collapsed)
            End Get
            Set(value As ElementVisibility)
                strip.CanOverflow = value = ElementVisibility.Visible
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One tool strip of a command bar row.
    ''' </summary>
    Public Class CommandBarStripElement
        Friend ReadOnly Strip As New ToolStrip() With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden}

        Public Sub New()
            Items = New RadItemCollection(Strip.Items)
            OverflowButton = New RadCommandBarOverflowButton(Strip)
        End Sub

        Public ReadOnly Property Items As RadItemCollection
        Public ReadOnly Property OverflowButton As RadCommandBarOverflowButton
        Public Property DisplayName As String

        Public Property Name As String
            Get
                Return Strip.Name
            End Get
            Set(value As String)
                Strip.Name = value
            End Set
        End Property

        Public Property EnableDragging As Boolean
            Get
                Return Strip.GripStyle = ToolStripGripStyle.Visible
            End Get
            Set(value As Boolean)
                Strip.GripStyle = If(value, ToolStripGripStyle.Visible, ToolStripGripStyle.Hidden)
            End Set
        End Property
    End Class

    Public Class CommandBarRowElement
        Public Property MinSize As Size
        Public Property Name As String
        Public ReadOnly Property Strips As New List(Of CommandBarStripElement)
    End Class

    ''' <summary>
    ''' Shows the tool strips of its rows once the designer's EndInit has run.
    ''' </summary>
    Public Class RadCommandBar
        Inherits Panel
        Implements ISupportInitialize

        Public ReadOnly Property Rows As New List(Of CommandBarRowElement)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>
        ''' Only strips already in Rows when EndInit runs are shown, and rows or strips added later
        ''' never appear, unlike Telerik, where they show as soon as they are added.
        ''' </summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For Each row In Rows
                For Each stripElement In row.Strips
                    Controls.Add(stripElement.Strip)
                Next
            Next
        End Sub
    End Class

End Namespace
