' Stand-in for the SoftwareFX ChartFX chart control, which is not to be had here. It keeps only the
' members the program calls and draws its visible series as lines or bars from its values.
Namespace SoftwareFX.ChartFX

    Public Enum Gallery
        Lines
        Bar
    End Enum
    Public Enum AxesStyle
        None
        Simple
    End Enum
    Public Enum AxisPosition
        Near
        Far
    End Enum
    Public Enum TickMark
        None
        Outside
    End Enum
    Public Enum BorderEffect
        None
        Raised
    End Enum
    Public Enum ToolAlignment
        Near
        Far
    End Enum
    <Flags()> Public Enum Docked
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
        InsideWalls = 16
    End Enum
    Public Enum ToolBorder
        None
        Etched
    End Enum
    Public Enum MarkerShape
        None
        Rect
    End Enum
    Public Enum LabelAlign
        Near
        Far
    End Enum
    Public Enum SmoothFlags
        None
        All
    End Enum
    Public Enum Shadow
        One
        Two
    End Enum

    Public Class SeriesAttributes
        Public Property Color As Color = Color.White
        Public Property LineWidth As Short = 1
        Public Property Visible As Boolean = True
        Public Property Legend As String = ""
    End Class

    Public Class Axis
        Public Property Gridlines As Boolean
        Public Property MinorGridlines As Boolean
        Public Property MinorTickMark As TickMark
        Public Property Max As Double = 100
        Public Property Min As Double
        Public Property Position As AxisPosition
        Public Property Visible As Boolean = True
    End Class

    Public Class DataEditor
        Public Property BackColor As Color
        Public Property BackColorData As Color
        Public Property BackColorDataAlternate As Color
        Public Property BackColorHeader As Color
        Public Property HorizontalGridColor As Color
    End Class

    Public Class LegendBox
        Public Property Alignment As ToolAlignment
        Public Property BackColor As Color
        Public Property Docked As Docked
        Public Property TextColor As Color
        Public Property ToolBorder As ToolBorder
        Public Property AutoSize As Boolean = True
        Public Property Height As Integer
        Public Property Width As Integer
    End Class

    ''' <summary>Series(i) never fails: a missing attribute set is made on first use.</summary>
    Public Class SeriesCollection
        Private ReadOnly items As New List(Of SeriesAttributes)
        Public Sub AddRange(ByVal attributes() As SeriesAttributes)
            items.AddRange(attributes)
        End Sub
        Default Public ReadOnly Property Item(ByVal index As Integer) As SeriesAttributes
            Get
                While items.Count <= index
                    items.Add(New SeriesAttributes)
                End While
                Return items(index)
            End Get
        End Property
    End Class

    Public Class Chart
        Inherits Control

        Private data As New List(Of Double())
        Private _nValues As Integer = 10
        Public ReadOnly Property Series As New SeriesCollection
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
        Public ReadOnly Property DataEditorObj As New DataEditor
        Public ReadOnly Property LegendBoxObj As New LegendBox
        Public ReadOnly Property SerLegBoxObj As New LegendBox
        Public Property Gallery As Gallery
        Public Property InsideColor As Color = Color.Black
        Public Property AllowEdit As Boolean
        Public Property AngleX As Integer
        Public Property AngleY As Integer
        Public Property AutoScroll As Boolean
        Public Property AxesStyle As AxesStyle
        Public Property Border As Boolean
        Public Property BorderColor As Color
        Public Property BorderEffect As BorderEffect
        Public Property TopGap As Integer
        Public Property BottomGap As Integer
        Public Property LeftGap As Integer
        Public Property RightGap As Integer
        Public Property ContextMenus As Boolean
        Public Property MarkerShape As MarkerShape
        Public Property PersonalizedName As String
        Public Property PointLabelAlign As LabelAlign
        Public Property SerLegBox As Boolean
        Public Property ShowTips As Boolean
        Public Property SmoothFlags As SmoothFlags
        Public Property View3DLight As Shadow
        Public Property Volume As Short
        Public Property WallWidth As Integer

        Public Sub New()
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property NSeries As Integer
            Get
                Return data.Count
            End Get
            Set(ByVal value As Integer)
                While data.Count < value
                    data.Add(New Double(_nValues - 1) {})
                End While
                If data.Count > value Then data.RemoveRange(value, data.Count - value)
            End Set
        End Property

        Public Property NValues As Integer
            Get
                Return _nValues
            End Get
            Set(ByVal value As Integer)
                _nValues = value
                For i As Integer = 0 To data.Count - 1
                    Dim row As Double() = data(i)
                    ReDim Preserve row(value - 1)
                    data(i) = row
                Next
            End Set
        End Property

        ''' <summary>
        ''' A point outside 0 to NValues - 1 reads as 0 and is not stored; writing to a series past
        ''' NSeries adds the series.
        ''' </summary>
        Public Property Value(ByVal series As Integer, ByVal point As Integer) As Double
            Get
                If series < 0 OrElse series >= data.Count OrElse point < 0 OrElse point >= _nValues Then Return 0
                Return data(series)(point)
            End Get
            Set(ByVal v As Double)
                If series < 0 OrElse point < 0 OrElse point >= _nValues Then Exit Property
                If series >= data.Count Then NSeries = series + 1
                data(series)(point) = v
            End Set
        End Property

        ''' <summary>
        ''' Only the gaps, InsideColor, Gallery, AxisY.Min and Max, and each series' color, width,
        ''' visibility and legend affect this drawing. Axes, gridlines, borders, the 3D angles and
        ''' the legend boxes are stored but never drawn, whereas the ChartFX control draws them.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            Dim area As New Rectangle(LeftGap, TopGap, Width - LeftGap - RightGap - 1, Height - TopGap - BottomGap - 1)
            Using back As New SolidBrush(InsideColor)
                g.FillRectangle(back, area)
            End Using
            If area.Width < 2 OrElse area.Height < 2 OrElse _nValues < 1 Then Exit Sub
            Dim span As Double = If(AxisY.Max = AxisY.Min, 1, AxisY.Max - AxisY.Min)
            Dim visible As New List(Of Integer)
            For s As Integer = 0 To data.Count - 1
                If Series(s).Visible Then visible.Add(s)
            Next
            Dim pitch As Single = CSng(area.Width / Math.Max(1, _nValues - If(Gallery = Gallery.Bar, 0, 1)))
            For n As Integer = 0 To visible.Count - 1
                Dim s As Integer = visible(n)
                Dim pts(_nValues - 1) As PointF
                For p As Integer = 0 To _nValues - 1
                    Dim f As Double = Math.Max(0, Math.Min(1, (data(s)(p) - AxisY.Min) / span))
                    pts(p) = New PointF(area.Left + p * pitch, CSng(area.Bottom - f * area.Height))
                Next
                If Gallery = Gallery.Bar Then
                    Dim w As Single = Math.Max(1, pitch / visible.Count)
                    Using b As New SolidBrush(Series(s).Color)
                        For p As Integer = 0 To _nValues - 1
                            g.FillRectangle(b, pts(p).X + n * w, pts(p).Y, w, area.Bottom - pts(p).Y)
                        Next
                    End Using
                ElseIf _nValues > 1 Then
                    Using pen As New Pen(Series(s).Color, Math.Max(1, CInt(Series(s).LineWidth)))
                        g.DrawLines(pen, pts)
                    End Using
                End If
                If SerLegBox AndAlso Series(s).Legend <> "" Then
                    Using b As New SolidBrush(Series(s).Color)
                        g.DrawString(Series(s).Legend, Font, b, area.Right - 90, area.Top + n * Font.Height)
                    End Using
                End If
            Next
        End Sub
    End Class
End Namespace
