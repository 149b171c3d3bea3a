' Stand-in for the DevComponents AdvTree control: a ListView in details view that shows each node's
' cells under the columns, and tells which node is selected.
Namespace DevComponents.AdvTree
    Public Class AdvTree
        Inherits ListView
        Implements ISupportInitialize
        Public Event AfterNodeSelect As EventHandler
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property ColumnStyleNormal As ElementStyle
        Public Property ExpandButtonType As eExpandButtonType
        Public Property ExpandWidth As Integer
        Public Property LicenseKey As String
        Public Property NodeStyle As ElementStyle
        Public Property PathSeparator As String
        Public Property SelectionFocusAware As Boolean
        Public ReadOnly Property Styles As New List(Of ElementStyle)
        Public ReadOnly Property Nodes As NodeCollection

        Public Sub New()
            Nodes = New NodeCollection(Me)
            View = View.Details
            FullRowSelect = True
            MultiSelect = False
            HideSelection = False
        End Sub

        Public Property SelectedNode As Node
            Get
                Return If(SelectedItems.Count = 0, Nothing, CType(SelectedItems(0).Tag, Node))
            End Get
            Set(value As Node)
                SelectedItems.Clear()
                If value IsNot Nothing Then value.Item.Selected = True
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            RaiseEvent AfterNodeSelect(Me, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            BeginUpdate()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            EndUpdate()
        End Sub
    End Class

    Public Class NodeCollection
        Inherits Collection(Of Node)
        Private ReadOnly tree As AdvTree

        Public Sub New(tree As AdvTree)
            Me.tree = tree
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, node As Node)
            MyBase.InsertItem(index, node)
            ' The row's texts are copied from Cells only here, at insertion, unlike DotNetBar's
            ' AdvTree, which shows later changes to a node's cells.
            node.Item = New ListViewItem(node.Cells.Select(Function(cell) cell.Text).ToArray()) With {.Tag = node}
            tree.Items.Insert(index, node.Item)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            tree.Items.Clear()
        End Sub
    End Class

    ''' <summary>A row: its first cell holds the node's text; add the other cells before the node joins a tree.</summary>
    Public Class Node
        Friend Item As ListViewItem
        Public ReadOnly Property Cells As New List(Of Cell)
        Public Property Tag As Object

        Public Sub New(text As String)
            Cells.Add(New Cell(text))
        End Sub
    End Class

    Public Class Cell
        Public Property Text As String

        Public Sub New(text As String)
            Me.Text = text
        End Sub
    End Class

    Public Class ColumnWidth
        Private ReadOnly column As ColumnHeader
        Private mRelative As Integer

        Friend Sub New(column As ColumnHeader)
            Me.column = column
        End Sub

        ''' <summary>The column's width in percent of the tree's width.</summary>
        Public Property Relative As Integer
            Get
                Return mRelative
            End Get
            Set(value As Integer)
                mRelative = value
                ' The width is set once, from the tree's current width, and only if the column
                ' already belongs to a ListView; unlike AdvTree, later resizes do not rescale it.
                If column.ListView IsNot Nothing Then column.SetWidth(column.ListView.ClientSize.Width * value \ 100)
            End Set
        End Property
    End Class

    Public Class ColumnHeader
        Inherits System.Windows.Forms.ColumnHeader
        Public Shadows ReadOnly Property Width As ColumnWidth

        Public Sub New()
            Width = New ColumnWidth(Me)
        End Sub

        Friend Sub SetWidth(value As Integer)
            MyBase.Width = value
        End Sub
    End Class
End Namespace
