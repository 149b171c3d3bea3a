' Stand-in for the DotNetBar items (LabelItem, StepItem) and the containers that show them
' (MetroStatusBar, ProgressSteps): each item is shown by a label of its own, whose click the item raises.
Namespace DevComponents.DotNetBar
    ''' <summary>
    ''' Each item here is backed by a Label of its own: the item's Text, Visible, Cursor, Font,
    ''' ForeColor and right padding read and write that label, and a click on the label is raised as
    ''' the item's Click. ItemContainer hands every item added to Items, by Add or AddRange, to its
    ''' own controls, so MetroStatusBar and ProgressSteps show their items as child labels in one
    ''' unwrapped row, unlike DotNetBar, where items are components that their container paints
    ''' itself.
    ''' </summary>
    Public Class BaseItem
        Inherits Component
        Friend ReadOnly View As New Label With {.AutoSize = True, .BackColor = Color.Transparent, .TextAlign = ContentAlignment.MiddleCenter}
        Private mVisible As Boolean = True
        Public Event Click As EventHandler
        Public Property Name As String
        Public Property CanCustomize As Boolean
        Public Property ItemAlignment As eItemAlignment
        Public Property TextAlignment As StringAlignment

        Public Sub New()
            AddHandler View.Click, Sub(sender, e) RaiseClick()
        End Sub

        Public Sub RaiseClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        Public Property Text As String
            Get
                Return View.Text
            End Get
            Set(value As String)
                View.Text = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(value As Boolean)
                mVisible = value
                View.Visible = value
            End Set
        End Property

        Public Property Cursor As Cursor
            Get
                Return View.Cursor
            End Get
            Set(value As Cursor)
                View.Cursor = value
            End Set
        End Property

        Public Property Font As Font
            Get
                Return View.Font
            End Get
            Set(value As Font)
                View.Font = value
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return View.ForeColor
            End Get
            Set(value As Color)
                View.ForeColor = value
            End Set
        End Property

        Public Property PaddingRight As Integer
            Get
                Return View.Padding.Right
            End Get
            Set(value As Integer)
                View.Padding = New Padding(0, 0, value, 0)
            End Set
        End Property
    End Class

    Public Class LabelItem
        Inherits BaseItem
    End Class

    ''' <summary>A step of ProgressSteps: Value runs from 0 to 100, and a finished step takes its progress colour.</summary>
    Public Class StepItem
        Inherits BaseItem
        Private mValue As Integer
        Public Property ProgressColors As Color()
        Public Property Stretch As Boolean
        Public Property SymbolColor As Color
        Public Property SymbolSize As Single

        Public Property TextColor As Color
            Get
                Return ForeColor
            End Get
            Set(value As Color)
                ForeColor = value
            End Set
        End Property

        Public Property Value As Integer
            Get
                Return mValue
            End Get
            Set(value As Integer)
                mValue = value
                View.BackColor = If(value >= 100 AndAlso ProgressColors?.Length > 0, ProgressColors(0), Color.Empty)
            End Set
        End Property
    End Class

    ''' <summary>A list of parts that hands each part added to its holder.</summary>
    Public Class ItemCollection(Of T)
        Inherits Collection(Of T)
        Private ReadOnly added As Action(Of T)

        Friend Sub New(added As Action(Of T))
            Me.added = added
        End Sub

        Public Sub AddRange(items As T())
            For Each entry In items
                Add(entry)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            added(item)
        End Sub
    End Class

    ''' <summary>A row of items, each shown by its label.</summary>
    Public Class ItemContainer
        Inherits FlowLayoutPanel
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property ContainerControlProcessDialogKey As Boolean
        Public Property LicenseKey As String
        Public ReadOnly Property Items As ItemCollection(Of BaseItem)

        Public Sub New()
            Items = New ItemCollection(Of BaseItem)(Sub(item) Controls.Add(item.View))
            WrapContents = False
        End Sub
    End Class

    Public Class ProgressSteps
        Inherits ItemContainer
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Metro
    Public Class MetroStatusBar
        Inherits ItemContainer
        Public Property DragDropSupport As Boolean
        Public Property ResizeHandleVisible As Boolean

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            If StyleManager.Colors IsNot Nothing Then e.Graphics.Clear(StyleManager.Colors.BaseColor)
        End Sub
    End Class
End Namespace
