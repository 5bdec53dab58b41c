' Stand-in for the KineticaRT dial gauge control, which is not to be had here. It keeps only the
' members the program's designers and code call, draws its scale from Scale.Minimum to
' Scale.Maximum and the needle at Needle.Value.
Namespace KineticaRT.Controls

    Public Enum BorderStyles
        None
        Groove
        Layered
    End Enum
    Public Enum FillStyles
        None
        Sector
        DialToFill
    End Enum
    Public Enum Shapes
        Round
        Parallelogram
        RoundedSquare
    End Enum

    Public Class DialScale
        Public Property Color As Color = Color.White
        Public Property LineWidth As Double = 1
        Public Property Minimum As Double
        Public Property Maximum As Double = 100
        Public Property Position As Double = 0.85
        Public Property SweepAngle As Double = 270
        Public Property ZeroAngle As Double = 225
        Public Property AntiClockwise As Boolean
        Public Property AutoAdjust As Boolean = True
        Public Property LabelAfter As Integer = 1
        Public Property MajorMarksRepeat As Double
        Public Property MajorMarksStart As Double
        Public Property DecimalPlaces As Integer
    End Class

    Public Class DialNeedle
        Friend Owner As Control
        Private _value As Double
        Public Property Color As Color = Color.Red
        Public Property FillColor As Color
        Public Property FillEnabled As Boolean
        Public Property FillStart As Double
        Public Property FillFinish As Double
        Public Property FillStyle As FillStyles
        Public Property Length As Double = 0.9
        Public Property Width As Double = 0.1
        Public Property Minimum As Double
        Public Property Maximum As Double = 100
        Public Property DefaultValue As Double
        Public Property AutoReturn As Boolean
        Public Property UpdateOnDrag As Boolean
        Public Property Source As String
        Public Property Destination As String

        Public Property Value As Double
            Get
                Return _value
            End Get
            Set(ByVal v As Double)
                _value = v
                If Owner IsNot Nothing Then Owner.Invalidate()
            End Set
        End Property
    End Class

    Public Class Dial
        Inherits Control

        Private _needle As New DialNeedle
        Public Shadows ReadOnly Property Scale As New DialScale
        Public Property BorderColor As Color
        Public Property BorderStyle As BorderStyles
        Public Property BorderWidth As Double
        Public Property CornerRadius As Integer
        Public Property Shape As Shapes
        Public Property TextPosition As Double
        Public Property UseSourceFormat As Boolean

        Public Sub New()
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw, True)
            _needle.Owner = Me
        End Sub

        Public Property Needle As DialNeedle
            Get
                Return _needle
            End Get
            Set(ByVal value As DialNeedle)
                _needle = value
                _needle.Owner = Me
                Invalidate()
            End Set
        End Property

        ''' <summary>Angle in degrees, clockwise from three o'clock, of a value on the scale.</summary>
        Private Function AngleOf(ByVal v As Double) As Double
            Dim span As Double = If(Scale.Maximum = Scale.Minimum, 1, Scale.Maximum - Scale.Minimum)
            Dim f As Double = Math.Max(0, Math.Min(1, (v - Scale.Minimum) / span))
            Return Scale.ZeroAngle + If(Scale.AntiClockwise, -1, 1) * f * Scale.SweepAngle
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            g.Clear(BackColor)
            Dim cx As Single = Width / 2.0F, cy As Single = Height / 2.0F
            Dim r As Single = CSng(Math.Min(cx, cy) * Scale.Position)
            If r < 2 Then Exit Sub
            Using pen As New Pen(BorderColor, CSng(Math.Max(1, BorderWidth / 3)))
                Dim outer As Single = CSng(r / Scale.Position - 2)
                g.DrawEllipse(pen, cx - outer, cy - outer, 2 * outer, 2 * outer)
            End Using
            Dim sweep As Double = AngleOf(Scale.Maximum) - AngleOf(Scale.Minimum)
            Using pen As New Pen(Scale.Color, CSng(Math.Max(1, Scale.LineWidth)))
                g.DrawArc(pen, cx - r, cy - r, 2 * r, 2 * r, CSng(AngleOf(Scale.Minimum)), CSng(sweep))
            End Using
            Dim markStep As Double = If(Scale.MajorMarksRepeat > 0, Scale.MajorMarksRepeat, (Scale.Maximum - Scale.Minimum) / 8)
            Dim first As Double = If(Scale.MajorMarksStart > Scale.Minimum, Scale.MajorMarksStart, Scale.Minimum)
            Using pen As New Pen(Scale.Color), brush As New SolidBrush(ForeColor)
                If markStep > 0 Then
                    For n As Integer = 0 To CInt(Math.Floor((Scale.Maximum - first) / markStep + 0.000001))
                        Dim v As Double = first + n * markStep
                        Dim a As Double = AngleOf(v) * Math.PI / 180
                        g.DrawLine(pen, CSng(cx + r * Math.Cos(a)), CSng(cy + r * Math.Sin(a)), CSng(cx + r * 0.85 * Math.Cos(a)), CSng(cy + r * 0.85 * Math.Sin(a)))
                        Dim label As String = v.ToString("F" & Scale.DecimalPlaces)
                        Dim size As SizeF = g.MeasureString(label, Font)
                        g.DrawString(label, Font, brush, CSng(cx + r * 0.68 * Math.Cos(a) - size.Width / 2), CSng(cy + r * 0.68 * Math.Sin(a) - size.Height / 2))
                    Next
                End If
            End Using
            Dim na As Double = AngleOf(_needle.Value) * Math.PI / 180
            Using pen As New Pen(_needle.Color, 3)
                g.DrawLine(pen, cx, cy, CSng(cx + r * _needle.Length * Math.Cos(na)), CSng(cy + r * _needle.Length * Math.Sin(na)))
            End Using
        End Sub
    End Class
End Namespace
