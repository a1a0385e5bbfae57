' Stand-in for System.Windows.Forms.DataVisualization.Charting, whose Mono build throws as soon as a
' ChartArea or Series is added: the Chart keeps its areas, series and points as they are set and
' draws the first series as a plain area chart against the axis maximums.
Imports System.Collections.ObjectModel

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum GradientStyle
        TopBottom = 3
    End Enum

    Public Enum ChartDashStyle
        NotSet = 0
    End Enum

    Public Enum SeriesChartType
        Area = 13
    End Enum

    Public Enum LineAnchorCapStyle
        None = 0
    End Enum

    <Flags()>
    Public Enum LabelAlignmentStyles
        Top = 1
    End Enum

    Public Class LabelStyle
        Public Property Enabled As Boolean = True
    End Class

    Public Class Grid
        Public Property LineWidth As Integer = 1
    End Class

    ''' <summary>An axis; a Minimum or Maximum left at NaN follows the data.</summary>
    Public Class Axis
        Public Property Minimum As Double = Double.NaN
        Public Property Maximum As Double = Double.NaN
        Public ReadOnly Property LabelStyle As New LabelStyle()
        Public ReadOnly Property MajorGrid As New Grid()
    End Class

    Public Class ChartArea3DStyle
        Public Property PointDepth As Integer = 100
    End Class

    Public Class ChartArea
        Public Property Name As String
        Public ReadOnly Property AxisX As New Axis()
        Public ReadOnly Property AxisY As New Axis()
        Public ReadOnly Property Area3DStyle As New ChartArea3DStyle()
    End Class

    Public Class SmartLabelStyle
        Public Property CalloutLineAnchorCapStyle As LineAnchorCapStyle
        Public Property CalloutLineWidth As Integer
        Public Property IsMarkerOverlappingAllowed As Boolean
        Public Property IsOverlappedHidden As Boolean
        Public Property MaxMovingDistance As Double
        Public Property MovingDirection As LabelAlignmentStyles
    End Class

    Public Class DataPoint
        Public Property YValues As Double()
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Private ReadOnly series As Series

        Friend Sub New(ByVal series As Series)
            Me.series = series
        End Sub

        Public Overloads Function Add(ByVal ParamArray yValues() As Double) As DataPoint
            Dim point As New DataPoint() With {.YValues = yValues}
            Add(point)
            Return point
        End Function

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As DataPoint)
            MyBase.InsertItem(index, item)
            series.Chart?.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            series.Chart?.Invalidate()
        End Sub
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property ChartType As SeriesChartType
        Public Property Color As Color = Color.SteelBlue
        Public Property BackGradientStyle As GradientStyle
        Public Property BorderColor As Color = Color.Navy
        Public Property BorderDashStyle As ChartDashStyle
        Public Property BorderWidth As Integer = 1
        Public Property Font As Font
        Public Property LabelToolTip As String
        Public Property YValuesPerPoint As Integer = 1
        Public ReadOnly Property SmartLabelStyle As New SmartLabelStyle()
        Public ReadOnly Property Points As DataPointCollection
        Friend Property Chart As Chart

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)

        Private ReadOnly chart As Chart

        Friend Sub New(ByVal chart As Chart)
            Me.chart = chart
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Series)
            MyBase.InsertItem(index, item)
            item.Chart = chart
            chart.Invalidate()
        End Sub
    End Class

    Public Class Chart
        Inherits Control

        Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)()
        Public ReadOnly Property Series As SeriesCollection

        Public Sub New()
            Series = New SeriesCollection(Me)
            DoubleBuffered = True
            BackColor = Color.White
        End Sub

        ''' <summary>
        ''' The library Chart draws every series by its ChartType. This stub paints only Series(0),
        ''' as a filled area in ChartAreas(0) inside fixed margins. It never reads the gradient,
        ''' dash style, grids, label styles, 3D style, smart labels or tooltips it stores.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim plot As New Rectangle(40, 10, Width - 60, Height - 30)
            If ChartAreas.Count = 0 OrElse Series.Count = 0 OrElse plot.Width <= 0 OrElse plot.Height <= 0 Then Return
            e.Graphics.DrawRectangle(Pens.Gray, plot)
            Dim points As DataPointCollection = Series(0).Points
            If points.Count = 0 Then Return

            ' Point i stands at X = Minimum + i, as the axis numbers the readings from its minimum.
            Dim area As ChartArea = ChartAreas(0)
            Dim xMin As Double = If(Double.IsNaN(area.AxisX.Minimum), 1, area.AxisX.Minimum)
            Dim xMax As Double = If(Double.IsNaN(area.AxisX.Maximum), xMin + points.Count - 1, area.AxisX.Maximum)
            Dim yMax As Double = area.AxisY.Maximum
            If Double.IsNaN(yMax) Then yMax = points.Max(Function(p) p.YValues(0))
            If yMax <= 0 Then yMax = 1
            Dim xSpan As Double = Math.Max(xMax - xMin, 1)

            Dim outline As New List(Of PointF)
            For i As Integer = 0 To points.Count - 1
                ' AxisY.Minimum is never read: the bottom of the plot is always 0, and values
                ' above yMax are drawn at the top edge. The library Chart scales to the axis range
                ' instead.
                outline.Add(New PointF(CSng(plot.Left + plot.Width * i / xSpan), CSng(plot.Bottom - plot.Height * Math.Min(points(i).YValues(0), yMax) / yMax)))
            Next
            Dim polygon As New List(Of PointF)(outline)
            polygon.Add(New PointF(outline(outline.Count - 1).X, plot.Bottom))
            polygon.Add(New PointF(outline(0).X, plot.Bottom))
            Using fill As New SolidBrush(Series(0).Color), line As New Pen(Series(0).BorderColor, Series(0).BorderWidth)
                e.Graphics.FillPolygon(fill, polygon.ToArray())
                If outline.Count > 1 Then e.Graphics.DrawLines(line, outline.ToArray())
            End Using
            TextRenderer.DrawText(e.Graphics, yMax.ToString(), Font, New Point(2, plot.Top), Color.Black)
        End Sub
    End Class

End Namespace
