''' <summary>
''' Stand-in for the chart control of System.Windows.Forms.DataVisualization, whose Mono version
''' throws NotImplementedException in Chart.BeginInit. It has only the members the forms use. It
''' draws each series as a line in its colour, X on a log scale where the axis is logarithmic, Y
''' fitted to the points, and leaves out points that are not finite. Members that only hold a
''' setting keep it and do nothing else.
''' </summary>
Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Enum LightStyle
        None
        Simplistic
        Realistic
    End Enum

    Public Enum Docking
        Top
        Right
        Bottom
        Left
    End Enum

    Public Enum LegendTableStyle
        Auto
        Wide
        Tall
    End Enum

    Public Enum ChartColorPalette
        None
        Bright
    End Enum

    ''' <summary>
    ''' The real enum has many more chart types and draws Spline as a curve; here OnPaint joins
    ''' every series with straight lines whatever its ChartType.
    ''' </summary>
    Public Enum SeriesChartType
        Line
        Spline
    End Enum

    Public Class Chart
        Inherits Control
        Implements Global.System.ComponentModel.ISupportInitialize

        Public ReadOnly Property ChartAreas As New List(Of ChartArea)
        Public ReadOnly Property Legends As New List(Of Legend)
        Public ReadOnly Property Series As SeriesCollection
        Public Property Palette As ChartColorPalette

        Public Sub New()
            Series = New SeriesCollection(Me)
            DoubleBuffered = True
            BackColor = Color.White
        End Sub

        Public Sub BeginInit() Implements Global.System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements Global.System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim axis As Axis = If(ChartAreas.Count > 0, ChartAreas(0).AxisX, New Axis)
            Dim scale As Func(Of Double, Double) = Function(x) If(axis.IsLogarithmic, Math.Log10(x), x)
            Dim finite As Func(Of Double, Boolean) = Function(v) Not Double.IsNaN(v) AndAlso Not Double.IsInfinity(v)
            Dim xmin, xmax As Double
            Dim ymin As Double = Double.MaxValue, ymax As Double = Double.MinValue
            Dim datamin As Double = Double.MaxValue, datamax As Double = Double.MinValue
            For Each s As Series In Series
                For Each p As DataPoint In s.Points
                    If finite(p.YValues(0)) AndAlso finite(scale(p.XValue)) Then
                        ymin = Math.Min(ymin, p.YValues(0))
                        ymax = Math.Max(ymax, p.YValues(0))
                        datamin = Math.Min(datamin, p.XValue)
                        datamax = Math.Max(datamax, p.XValue)
                    End If
                Next
            Next
            ' With no finite point in any series, nothing is drawn here, not even the frame,
            ' whereas the real chart still draws its empty chart area.
            If ymin > ymax Then Exit Sub
            If ymax = ymin Then
                ymax += 1
                ymin -= 1
            End If
            xmin = scale(If(Double.IsNaN(axis.Minimum), datamin, axis.Minimum))
            xmax = scale(If(Double.IsNaN(axis.Maximum), datamax, axis.Maximum))
            If xmax <= xmin Then xmax = xmin + 1
            Dim area As Rectangle = ClientRectangle
            area.Inflate(-8, -8)
            e.Graphics.DrawRectangle(Pens.Black, area)
            For Each s As Series In Series
                Dim line As New List(Of PointF)
                For Each p As DataPoint In s.Points
                    If finite(p.YValues(0)) AndAlso finite(scale(p.XValue)) Then
                        line.Add(New PointF(CSng(area.Left + (scale(p.XValue) - xmin) / (xmax - xmin) * area.Width),
                                            CSng(area.Bottom - (p.YValues(0) - ymin) / (ymax - ymin) * area.Height)))
                    End If
                Next
                If line.Count > 1 Then
                    ' A series without a colour is drawn black here; the real chart gives it one
                    ' from Palette.
                    Using pen As New Pen(If(s.Color.IsEmpty, Color.Black, s.Color))
                        e.Graphics.DrawLines(pen, line.ToArray())
                    End Using
                End If
            Next
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits Global.System.Collections.ObjectModel.Collection(Of Series)
        Private ReadOnly owner As Chart

        Public Sub New(ByVal chart As Chart)
            owner = chart
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Series)
            item.Points.Owner = owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class ChartArea
        Public Property Name As String
        Public ReadOnly Property Area3DStyle As New ChartArea3DStyle
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property CursorX As New Cursor
        Public ReadOnly Property CursorY As New Cursor
    End Class

    Public Class ChartArea3DStyle
        Public Property LightStyle As LightStyle
        Public Property PointDepth As Integer
    End Class

    Public Class Axis
        Public Property IsLogarithmic As Boolean
        Public Property IsStartedFromZero As Boolean
        Public Property Minimum As Double = Double.NaN
        Public Property Maximum As Double = Double.NaN
        Public ReadOnly Property MajorTickMark As New Grid
        Public ReadOnly Property MinorGrid As New Grid
    End Class

    Public Class Grid
        Public Property Enabled As Boolean
        Public Property Interval As Double
        Public Property LineColor As Color
    End Class

    Public Class Cursor
        Public Property IsUserEnabled As Boolean
        Public Property IsUserSelectionEnabled As Boolean
    End Class

    ''' <summary>
    ''' This stub draws no legend, so these settings and the series names never show, unlike the
    ''' real chart.
    ''' </summary>
    Public Class Legend
        Public Property Name As String
        Public Property Title As String
        Public Property Alignment As StringAlignment
        Public Property DockedToChartArea As String
        Public Property Docking As Docking
        Public Property IsDockedInsideChartArea As Boolean
        Public Property TableStyle As LegendTableStyle
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property Legend As String
        Public Property ChartType As SeriesChartType
        Public Property Color As Color
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
    End Class

    Public Class DataPointCollection
        Inherits List(Of DataPoint)
        Friend Owner As Chart

        Public Sub AddXY(ByVal x As Double, ByVal y As Double)
            Add(New DataPoint With {.XValue = x, .YValues = {y}})
        End Sub

        ''' <summary>
        ''' Every caller clears a series before refilling it, so the chart is redrawn from here.
        ''' </summary>
        Public Shadows Sub Clear()
            MyBase.Clear()
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub
    End Class

End Namespace
