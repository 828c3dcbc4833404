' Stand-in for Telerik UI for WinForms: the grid, built on DataGridView.

Namespace Telerik.WinControls.UI

    Public Class RadGridView
        Inherits DataGridView

        Public Sub New()
            MasterTemplate = New GridViewTemplate(Me)
        End Sub

        Public ReadOnly Property MasterTemplate As GridViewTemplate
        ''' <summary>
        ''' Stored without effect: no group panel is shown, whereas Telerik's grid draws one above
        ''' the rows while this is True.
        ''' </summary>
        Public Property ShowGroupPanel As Boolean
        Public Property TitleText As String
    End Class

    ''' <summary>
    ''' The grid's column and row settings, applied to the DataGridView that holds it.
    ''' </summary>
    Public Class GridViewTemplate
        Implements ISupportInitialize

        Private ReadOnly grid As DataGridView

        Friend Sub New(grid As DataGridView)
            Me.grid = grid
        End Sub

        Public ReadOnly Property Columns As DataGridViewColumnCollection
            Get
                Return grid.Columns
            End Get
        End Property

        ''' <summary>
        ''' Both kept without effect on the DataGridView; Telerik would use them to allow grouping
        ''' by drag and to pick the view.
        ''' </summary>
        Public Property AllowDragToGroup As Boolean
        Public Property ViewDefinition As TableViewDefinition

        Public Property AllowAddNewRow As Boolean
            Get
                Return grid.AllowUserToAddRows
            End Get
            Set(value As Boolean)
                grid.AllowUserToAddRows = value
            End Set
        End Property

        Public Property AllowColumnReorder As Boolean
            Get
                Return grid.AllowUserToOrderColumns
            End Get
            Set(value As Boolean)
                grid.AllowUserToOrderColumns = value
            End Set
        End Property

        Public Property AllowDeleteRow As Boolean
            Get
                Return grid.AllowUserToDeleteRows
            End Get
            Set(value As Boolean)
                grid.AllowUserToDeleteRows = value
            End Set
        End Property

        Public Property AllowEditRow As Boolean
            Get
                Return Not grid.ReadOnly
            End Get
            Set(value As Boolean)
                grid.ReadOnly = Not value
            End Set
        End Property

        Public Property AllowRowResize As Boolean
            Get
                Return grid.AllowUserToResizeRows
            End Get
            Set(value As Boolean)
                grid.AllowUserToResizeRows = value
            End Set
        End Property

        Public Property EnableAlternatingRowColor As Boolean
            Get
                Return grid.AlternatingRowsDefaultCellStyle.BackColor <> Color.Empty
            End Get
            Set(value As Boolean)
                grid.AlternatingRowsDefaultCellStyle.BackColor = If(value, SystemColors.ControlLight, Color.Empty)
            End Set
        End Property

        Public Property ShowRowHeaderColumn As Boolean
            Get
                Return grid.RowHeadersVisible
            End Get
            Set(value As Boolean)
                grid.RowHeadersVisible = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class TableViewDefinition
    End Class

    Public Class GridViewDataColumn
        Inherits DataGridViewTextBoxColumn

        ''' <summary>
        ''' Kept but never applied, so a column can widen past it, unlike Telerik's, which stops at
        ''' MaxWidth.
        ''' </summary>
        Public Property MaxWidth As Integer
        Public Property VisibleInColumnChooser As Boolean

        Public Property IsVisible As Boolean
            Get
                Return Visible
            End Get
            Set(value As Boolean)
                Visible = value
            End Set
        End Property

        Public Property MinWidth As Integer
            Get
                Return MinimumWidth
            End Get
            Set(value As Integer)
                MinimumWidth = value
            End Set
        End Property

        Public Property TextAlignment As ContentAlignment
            Get
                Return CType(DefaultCellStyle.Alignment, ContentAlignment)
            End Get
            Set(value As ContentAlignment)
                ' Both enumerations give each alignment the same number.
                DefaultCellStyle.Alignment = CType(value, DataGridViewContentAlignment)
            End Set
        End Property
    End Class

    Public Class GridViewTextBoxColumn
        Inherits GridViewDataColumn
    End Class

End Namespace
