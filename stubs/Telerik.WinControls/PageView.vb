' Stand-in for Telerik UI for WinForms: the page view, drawn only in its backstage look, a list of
' the page titles on the left and the chosen page beside it.

Namespace Telerik.WinControls.UI

    Public Class RadPageView
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly pageList As New ListBox() With {.Dock = DockStyle.Left, .Width = 170, .IntegralHeight = False}
        Private ReadOnly content As New Panel() With {.Dock = DockStyle.Fill}

        Public Sub New()
            Controls.Add(content)
            Controls.Add(pageList)
            ViewElement = New RadPageViewBackstageElement(pageList)
            AddHandler content.ControlAdded, AddressOf PageAdded
            AddHandler pageList.SelectedIndexChanged, Sub() DirectCast(pageList.SelectedItem, Control).BringToFront()
        End Sub

        ''' <summary>
        ''' Adding a page here lists its title and shows the first page added.
        ''' </summary>
        Public ReadOnly Property Pages As ControlCollection
            Get
                Return content.Controls
            End Get
        End Property

        Public ReadOnly Property ViewElement As RadPageViewBackstageElement

        Private Sub PageAdded(sender As Object, e As ControlEventArgs)
            e.Control.Dock = DockStyle.Fill
            pageList.Items.Add(e.Control)
            If pageList.SelectedIndex < 0 Then pageList.SelectedIndex = 0
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadPageViewPage
        Inherits Panel

        Public Sub New()
            AutoScroll = True
        End Sub

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    Public Class RadPageViewBackstageElement
        Friend Sub New(itemLayout As Control)
            ItemContainer = New RadPageViewItemContainer(itemLayout)
        End Sub

        Public ReadOnly Property ItemContainer As RadPageViewItemContainer
    End Class

    Public Class RadPageViewItemContainer
        Friend Sub New(itemLayout As Control)
            Me.ItemLayout = itemLayout
        End Sub

        ''' <summary>
        ''' The control that lays out the page titles.
        ''' </summary>
        Public ReadOnly Property ItemLayout As Control
    End Class

End Namespace
