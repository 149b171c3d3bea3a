' Stand-in for the DotNetBar controls that frmMain uses, each built on a plain Windows Forms control.
' Text markup (<b>, <br/>) is dropped, a <br/> turned into a line break.
Namespace DevComponents.DotNetBar
    Friend Module Markup
        Public Function Plain(text As String) As String
            Return Regex.Replace(Regex.Replace(If(text, ""), "<br\s*/?>", vbLf), "<[^>]+>", "")
        End Function
    End Module

    ''' <summary>
    ''' Only stores values: no control in this stub paints from an ElementStyle, while DotNetBar
    ''' draws backgrounds, borders and corners from it.
    ''' </summary>
    Public Class ElementStyle
        Inherits Component
        Public Property [Class] As String
        Public Property CornerType As eCornerType
        Public Property Name As String
        Public Property TextColor As Color
        Public Property BackgroundImageAlpha As Byte
        Public Property BackgroundImagePosition As eStyleBackgroundImage
    End Class

    Public Class ButtonX
        Inherits Button
        Private mText As String
        Public Property ColorTable As eButtonColor
        Public Property FocusCuesEnabled As Boolean
        Public Property ImageFixedSize As Size
        Public Property ImagePosition As eImagePosition
        Public Property ImageTextSpacing As Integer
        Public Property Style As eDotNetBarStyle

        Public Shadows Property Text As String
            Get
                Return If(mText, MyBase.Text)
            End Get
            Set(value As String)
                mText = value
                MyBase.Text = Plain(value)
            End Set
        End Property

        Public Property TextColor As Color
            Get
                Return ForeColor
            End Get
            Set(value As Color)
                ForeColor = value
            End Set
        End Property

        ' a button given no colour table takes the style manager's base colour
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If ColorTable = eButtonColor.None AndAlso StyleManager.Colors IsNot Nothing Then BackColor = StyleManager.Colors.BaseColor
        End Sub
    End Class

    Public Class LabelX
        Inherits Label
        Private mText As String
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property ImageTextSpacing As Integer
        Public Property TextAlignment As StringAlignment
        Public Property TextLineAlignment As StringAlignment = StringAlignment.Center
        Public Property WordWrap As Boolean

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            ' Near, Center and Far (0, 1, 2) pick the column and the row; ContentAlignment has a bit a place, four bits a row.
            TextAlign = CType(1 << (TextAlignment + 4 * TextLineAlignment), ContentAlignment)
            MyBase.OnPaint(e)
        End Sub

        Public Shadows Property Text As String
            Get
                Return If(mText, MyBase.Text)
            End Get
            Set(value As String)
                mText = value
                MyBase.Text = Plain(value)
            End Set
        End Property
    End Class

    Public Class ColorEx
        Public Property Alpha As Byte
        Public Property Color As Color
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    Public Class ItemStyle
        Public Property Alignment As StringAlignment
        Public ReadOnly Property BackColor1 As New ColorEx
        Public ReadOnly Property BackColor2 As New ColorEx
        Public Property Border As eBorderType
        Public ReadOnly Property BorderColor As New ColorEx
        Public Property BorderDashStyle As DashStyle
        Public Property CornerDiameter As Integer
        Public Property CornerType As eCornerType
        Public ReadOnly Property ForeColor As New ColorEx
        Public Property GradientAngle As Integer
    End Class

    Public Class PanelEx
        Inherits Panel
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public ReadOnly Property Style As New ItemStyle

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            ' Paints BackColor1 as a flat fill with a square border and ignores BackColor2,
            ' GradientAngle and CornerType, which DotNetBar's PanelEx uses for gradients and
            ' rounded corners.
            If Not Style.BackColor1.Color.IsEmpty Then e.Graphics.Clear(Style.BackColor1.Color)
            If Style.Border <> eBorderType.None Then
                Using pen As New Pen(Style.BorderColor.Color) With {.DashStyle = Style.BorderDashStyle}
                    e.Graphics.DrawRectangle(pen, 0, 0, Width - 1, Height - 1)
                End Using
            End If
        End Sub
    End Class

    ''' <summary>Takes the program's style; the Metro controls paint with its colours.</summary>
    Public Class StyleManager
        Inherits Component
        Friend Shared Colors As Metro.ColorTables.MetroColorGeneratorParameters
        ''' <summary>
        ''' ManagerStyle is only stored and restyles nothing, unlike DotNetBar's StyleManager, which
        ''' applies the chosen style to the application's controls.
        ''' </summary>
        Public Property ManagerStyle As eStyle

        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters
            Get
                Return Colors
            End Get
            Set(value As Metro.ColorTables.MetroColorGeneratorParameters)
                Colors = value
            End Set
        End Property

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class StyleManagerAmbient
        Inherits Component
        Private ReadOnly settings As New Dictionary(Of Control, eAmbientSettings)

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub SetEnableAmbientSettings(control As Control, value As eAmbientSettings)
            settings(control) = value
        End Sub
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Controls
    Public Class TextBoxX
        Inherits TextBox
        Public ReadOnly Property Border As New ElementStyle
        Public Property DisabledBackColor As Color
    End Class

    Public Class ComboBoxEx
        Inherits ComboBox
        Public Property FocusCuesEnabled As Boolean
        Public Property Style As eDotNetBarStyle
    End Class

    Public Class ProgressBarX
        Inherits ProgressBar
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property FocusCuesEnabled As Boolean
        Public Shadows Property Style As eDotNetBarStyle
        ''' <summary>
        ''' TextVisible is stored but never drawn, whereas DotNetBar's ProgressBarX shows its text
        ''' on the bar.
        ''' </summary>
        Public Property TextVisible As Boolean
    End Class

    Public Class WarningBox
        Inherits Label
        Public Property OptionsText As String
        Public Property WordWrap As Boolean
    End Class

    ''' <summary>An on/off switch: a click toggles Value, and every change of Value raises ValueChanged.</summary>
    Public Class SwitchButton
        Inherits Control
        Private mValue As Boolean
        Public Event ValueChanged As EventHandler
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property FocusCuesEnabled As Boolean
        Public Property OffBackColor As Color
        Public Property OffTextColor As Color
        Public Property OnBackColor As Color
        Public Property OnTextColor As Color
        Public Property Style As eDotNetBarStyle
        Public Property SwitchBackColor As Color
        Public Property ValueObject As Object

        Public Property Value As Boolean
            Get
                Return mValue
            End Get
            Set(value As Boolean)
                If value = mValue Then Return
                mValue = value
                Invalidate()
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Value = Not Value
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim half = Width \ 2
            e.Graphics.Clear(If(Value, OnBackColor, OffBackColor))
            Using knob As New SolidBrush(SwitchBackColor)
                e.Graphics.FillRectangle(knob, If(Value, half, 0), 0, Width - half, Height)
            End Using
            ' The captions are fixed as ON and OFF here, while DotNetBar's SwitchButton takes them
            ' from its OnText and OffText properties.
            TextRenderer.DrawText(e.Graphics, If(Value, "ON", "OFF"), Font, New Rectangle(If(Value, 0, half), 0, half, Height), If(Value, OnTextColor, OffTextColor))
        End Sub
    End Class

    ''' <summary>Shows its SelectedPage alone, filling the slider.</summary>
    Public Class PageSlider
        Inherits Control
        Private mPage As PageSliderPage
        Public Property NextPageVisibleMargin As Integer
        Public Property PageSpacing As Integer

        Public Property SelectedPage As PageSliderPage
            Get
                Return mPage
            End Get
            Set(value As PageSliderPage)
                ' Pages switch at once with no sliding, and NextPageVisibleMargin and PageSpacing
                ' are ignored, unlike DotNetBar's PageSlider, which slides between pages laid side
                ' by side.
                mPage = value
                For Each page As Control In Controls
                    page.Visible = page Is value
                Next
            End Set
        End Property

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            e.Control.Dock = DockStyle.Fill
            e.Control.Visible = e.Control Is mPage
            MyBase.OnControlAdded(e)
        End Sub
    End Class

    Public Class PageSliderPage
        Inherits Panel
    End Class
End Namespace
