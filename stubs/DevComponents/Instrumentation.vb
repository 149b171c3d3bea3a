' Stand-in for the DevComponents Instrumentation gauge: draws its frame, its texts and its linear scales
' (sections, tick marks, custom labels and pointers at their Value). Locations and sizes are fractions of the control.
Namespace DevComponents.Instrumentation
    Public Class GradientFillColor
        Public Property BorderColor As Color
        Public Property BorderWidth As Integer
        Public Property Color1 As Color
        Public Property Color2 As Color
        Public Property GradientAngle As Integer
        Public Property GradientFillType As GradientFillType
    End Class

    Public Class GaugeFrame
        Public Property AddGlassEffect As Boolean
        Public Property BackColor As New GradientFillColor
        Public Property BackSigmaFocus As Single
        Public Property FrameColor As New GradientFillColor
        Public Property InnerBevel As Single
        Public Property OuterBevel As Single
        Public Property RoundRectangleArc As Single
        Public Property Style As GaugeFrameStyle
    End Class

    Public Class GaugeLayout
        Public Property Angle As Single
        Public Property FillColor As New GradientFillColor
        Public Property Font As Font
        Public Property Length As Single
        Public Property Placement As DisplayPlacement
        Public Property ScaleOffset As Single
        Public Property Style As GaugeMarkerStyle
        Public Property Width As Single
    End Class

    Public Class GaugeTickMark
        Public ReadOnly Property Layout As New GaugeLayout
        Public Property Visible As Boolean = True
    End Class

    Public Class GaugePin
        Public Property EndOffset As Single
        Public Property Name As String
        Public Property Visible As Boolean
    End Class

    ''' <summary>A part of the gauge; a change to it redraws the gauge that holds it.</summary>
    Public Class GaugeItem
        Friend Owner As Object
        Public Property Name As String

        Protected Sub Redraw()
            If TypeOf Owner Is GaugeItem Then CType(Owner, GaugeItem).Redraw()
            If TypeOf Owner Is Control Then CType(Owner, Control).Invalidate()
        End Sub
    End Class

    Public Class GaugeText
        Inherits GaugeItem
        Public Property Angle As Single
        Public ReadOnly Property BackColor As New GradientFillColor
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property Location As PointF
        Public Property Size As SizeF
        Public Property Text As String
    End Class

    Public Class GaugeSection
        Inherits GaugeItem
        Public Property StartValue As Double
        Public Property EndValue As Double
        Public ReadOnly Property FillColor As New GradientFillColor
    End Class

    Public Class GaugeCustomLabel
        Inherits GaugeItem
        Public ReadOnly Property Layout As New GaugeLayout
        Public Property Text As String
        Public ReadOnly Property TickMark As New GaugeTickMark
        Public Property Value As Double
    End Class

    Public Class GaugePointer
        Inherits GaugeItem
        Private mValue As Double
        Public Property BulbSize As Single
        Public Property BulbStyle As BulbStyle
        Public ReadOnly Property CapFillColor As New GradientFillColor
        Public Property CapStyle As NeedlePointerCapStyle
        Public Property DampeningSweepTime As Double
        Public ReadOnly Property FillColor As New GradientFillColor
        Public Property Length As Single
        Public Property MarkerStyle As GaugeMarkerStyle
        Public Property NeedleStyle As NeedlePointerStyle
        Public Property Placement As DisplayPlacement
        Public Property ScaleOffset As Single
        Public ReadOnly Property ThermoBackColor As New GradientFillColor
        Public Property Width As Single

        Public Property Value As Double
            Get
                Return mValue
            End Get
            Set(value As Double)
                ' The value applies at once and DampeningSweepTime is ignored, while the
                ' DevComponents gauge sweeps the pointer toward a new value over that time.
                mValue = value
                Redraw()
            End Set
        End Property
    End Class

    ''' <summary>A scale from 0 to 100, drawn vertically (0 at the bottom) or horizontally.</summary>
    Public Class GaugeLinearScale
        Inherits GaugeItem
        Public Property BorderColor As Color
        Public Property BorderWidth As Integer
        Public ReadOnly Property CustomLabels As New ItemCollection(Of GaugeCustomLabel)(Sub(item) item.Owner = Me)
        Public ReadOnly Property Labels As New GaugeTickMark
        Public Property Location As PointF
        Public ReadOnly Property MajorTickMarks As New GaugeTickMark
        Public ReadOnly Property MaxPin As New GaugePin
        Public ReadOnly Property MinorTickMarks As New GaugeTickMark
        Public ReadOnly Property MinPin As New GaugePin
        Public Property Orientation As Orientation
        Public ReadOnly Property Pointers As New ItemCollection(Of GaugePointer)(Sub(item) item.Owner = Me)
        Public ReadOnly Property Sections As New ItemCollection(Of GaugeSection)(Sub(item) item.Owner = Me)
        Public Property Size As SizeF
        Public Property Width As Single

        Friend Sub Draw(g As Graphics, area As Size)
            Dim vertical = Orientation = Orientation.Vertical
            Dim length = If(vertical, Size.Height * area.Height, Size.Width * area.Width)
            Dim thick = Width * If(vertical, Size.Width * area.Width, Size.Height * area.Height)
            Dim center As New PointF(Location.X * area.Width, Location.Y * area.Height)
            ' bar(from, to): the band of the scale between two values, as a rectangle
            Dim bar = Function(from As Double, upTo As Double) As RectangleF
                          Dim a = CSng(length * from / 100), b = CSng(length * upTo / 100)
                          If vertical Then Return New RectangleF(center.X - thick / 2, center.Y + length / 2 - b, thick, b - a)
                          Return New RectangleF(center.X - length / 2 + a, center.Y - thick / 2, b - a, thick)
                      End Function
            For Each section In Sections
                ' Sections fill with Color1 alone; the gradient settings of GradientFillColor are
                ' ignored, unlike in the DevComponents gauge.
                Using brush As New SolidBrush(section.FillColor.Color1)
                    g.FillRectangle(brush, bar(section.StartValue, section.EndValue))
                End Using
            Next
            Dim whole = bar(0, 100)
            Using pen As New Pen(BorderColor, Math.Max(1, BorderWidth))
                g.DrawRectangle(pen, whole.X, whole.Y, whole.Width, whole.Height)
                ' Ticks are fixed at every 10, with no minor ticks or numeric labels, whatever
                ' MajorTickMarks, MinorTickMarks and Labels hold; the DevComponents gauge draws
                ' them from those settings.
                For value = 0 To 100 Step 10
                    Dim mark = bar(value, value)
                    If vertical Then g.DrawLine(pen, mark.Left - 6, mark.Top, mark.Left, mark.Top) Else g.DrawLine(pen, mark.Left, mark.Bottom, mark.Left, mark.Bottom + 6)
                Next
            End Using
            For Each label In CustomLabels
                Dim spot = bar(label.Value, label.Value)
                GaugeControl.DrawText(g, label.Text, If(label.Layout.Font, SystemFonts.DefaultFont), Color.Black, New PointF(spot.X + spot.Width / 2, spot.Y + spot.Height / 2), label.Layout.Angle)
            Next
            For Each pointer In Pointers
                Dim spot = bar(pointer.Value, pointer.Value)
                ' Every pointer is drawn as the same small triangle beside the scale; MarkerStyle,
                ' NeedleStyle, Length, Width and Placement are ignored.
                Dim tip = If(vertical, New PointF(whole.Right + 2, spot.Top), New PointF(spot.Left, whole.Bottom + 2))
                Dim arrow = If(vertical, {tip, New PointF(tip.X + 12, tip.Y - 7), New PointF(tip.X + 12, tip.Y + 7)},
                                         {tip, New PointF(tip.X - 7, tip.Y + 12), New PointF(tip.X + 7, tip.Y + 12)})
                Using brush As New SolidBrush(pointer.FillColor.Color1), pen As New Pen(pointer.FillColor.BorderColor)
                    g.FillPolygon(brush, arrow)
                    g.DrawPolygon(pen, arrow)
                End Using
            Next
        End Sub
    End Class

    Public Class GaugeControl
        Inherits Control
        Implements ISupportInitialize
        Public ReadOnly Property Frame As New GaugeFrame
        Public ReadOnly Property GaugeItems As ItemCollection(Of GaugeItem)
        Public ReadOnly Property LinearScales As ItemCollection(Of GaugeLinearScale)
        Public Property LicenseKey As String

        Public Sub New()
            GaugeItems = New ItemCollection(Of GaugeItem)(Sub(item) item.Owner = Me)
            LinearScales = New ItemCollection(Of GaugeLinearScale)(Sub(item) item.Owner = Me)
            DoubleBuffered = True
        End Sub

        Friend Shared Sub DrawText(g As Graphics, text As String, font As Font, color As Color, center As PointF, angle As Single)
            Dim state = g.Save()
            g.TranslateTransform(center.X, center.Y)
            g.RotateTransform(angle)
            Using brush As New SolidBrush(color), format As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                g.DrawString(text, font, brush, 0, 0, format)
            End Using
            g.Restore(state)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim area = ClientRectangle
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            ' The frame is a plain gradient rectangle; Frame.Style, the bevels, RoundRectangleArc
            ' and AddGlassEffect are ignored, unlike in the DevComponents gauge.
            Using back As New LinearGradientBrush(area, Frame.BackColor.Color1, Frame.BackColor.Color2, Frame.BackColor.GradientAngle), border As New Pen(Frame.FrameColor.BorderColor)
                e.Graphics.FillRectangle(back, area)
                e.Graphics.DrawRectangle(border, 0, 0, Width - 1, Height - 1)
            End Using
            For Each item In GaugeItems.OfType(Of GaugeText)()
                ' A text's BackColor and Size are ignored; only its centre point, font, colour and
                ' angle are used.
                DrawText(e.Graphics, item.Text, If(item.Font, Font), item.ForeColor, New PointF(item.Location.X * Width, item.Location.Y * Height), item.Angle)
            Next
            For Each linear In LinearScales
                linear.Draw(e.Graphics, Size)
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub
    End Class
End Namespace
