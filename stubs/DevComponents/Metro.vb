' Stand-in for the DotNetBar Metro form, its shell (the caption, which shows TitleText) and its colour types.
Namespace DevComponents.DotNetBar.Metro
    ''' <summary>
    ''' MetroAppForm is a plain Windows Forms form whose Sizable only switches between a sizable and
    ''' a fixed single border, and whose BorderColor and BorderThickness are stored without being
    ''' drawn. MetroShell is a centred Label whose TitleText and CaptionFont are just its Text and
    ''' Font.
    ''' </summary>
    Public Class MetroAppForm
        Inherits Form
        Public Property BorderColor As BorderColors
        Public Property BorderThickness As Thickness

        Public Property Sizable As Boolean
            Get
                Return FormBorderStyle = FormBorderStyle.Sizable
            End Get
            Set(value As Boolean)
                FormBorderStyle = If(value, FormBorderStyle.Sizable, FormBorderStyle.FixedSingle)
            End Set
        End Property
    End Class

    Public Class BorderColors
        Public ReadOnly Colors As Color()

        Public Sub New(left As Color, top As Color, right As Color, bottom As Color)
            Colors = {left, top, right, bottom}
        End Sub
    End Class

    Public Class Thickness
        Public ReadOnly Widths As Double()

        Public Sub New(left As Double, top As Double, right As Double, bottom As Double)
            Widths = {left, top, right, bottom}
        End Sub
    End Class

    Public Class ShellSystemText
        Public Property MaximizeRibbonText As String
        Public Property MinimizeRibbonText As String
        Public Property QatAddItemText As String
        Public Property QatCustomizeMenuLabel As String
        Public Property QatCustomizeText As String
        Public Property QatDialogAddButton As String
        Public Property QatDialogCancelButton As String
        Public Property QatDialogCaption As String
        Public Property QatDialogCategoriesLabel As String
        Public Property QatDialogOkButton As String
        Public Property QatDialogPlacementCheckbox As String
        Public Property QatDialogRemoveButton As String
        Public Property QatPlaceAboveRibbonText As String
        Public Property QatPlaceBelowRibbonText As String
        Public Property QatRemoveItemText As String
    End Class

    ''' <summary>The caption strip: shows TitleText in CaptionFont.</summary>
    Public Class MetroShell
        Inherits Label
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property CanCustomize As Boolean
        Public Property CaptionVisible As Boolean
        Public Property HelpButtonText As String
        Public Property HelpButtonVisible As Boolean
        Public Property KeyTipsFont As Font
        Public Property SettingsButtonVisible As Boolean
        Public ReadOnly Property SystemText As New ShellSystemText
        Public Property TabStripFont As Font

        Public Sub New()
            TextAlign = ContentAlignment.MiddleCenter
        End Sub

        Public Property CaptionFont As Font
            Get
                Return Font
            End Get
            Set(value As Font)
                Font = value
            End Set
        End Property

        Public Property TitleText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Metro.ColorTables
    Public Class MetroColorGeneratorParameters
        Public ReadOnly CanvasColor As Color
        Public ReadOnly BaseColor As Color

        Public Sub New(canvasColor As Color, baseColor As Color)
            Me.CanvasColor = canvasColor
            Me.BaseColor = baseColor
        End Sub
    End Class
End Namespace
