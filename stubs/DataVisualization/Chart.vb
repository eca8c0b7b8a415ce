' STAND-IN, not the real library: Mono's System.Windows.Forms.DataVisualization throws
' NotImplementedException from Chart.BeginInit, EndInit, Points.AddXY and Points.Clear, and no
' registry serves another build of it. This small replacement has only the members that Form3
' and Form1 use: a chart keeps each series' points and draws them as a smooth curve over a
' plain frame, with the series' name as its legend.
Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' Draws every series in one gray frame, scaled to the range of all points taken together, with
    ''' a coloured line and the series name as its legend. Adding a series to Series links its
    ''' Points to the chart, so each point added or cleared later repaints it.
    ''' </summary>
    Public Enum ChartDashStyle
        NotSet = 0
    End Enum

    Public Enum SeriesChartType
        Spline = 0
    End Enum

    Public Class Grid
        Public Property LineDashStyle As ChartDashStyle
    End Class

    Public Class Axis
        Public Property IsLabelAutoFit As Boolean = True
        Public Property LabelAutoFitMaxFontSize As Integer
        Public Property LabelAutoFitMinFontSize As Integer
        Public ReadOnly Property MajorGrid As New Grid()
    End Class

    Public Class Cursor
        Public Property IsUserEnabled As Boolean
    End Class

    Public Class ChartArea
        Public Property Name As String
        Public ReadOnly Property AxisX As New Axis()
        Public ReadOnly Property AxisY As New Axis()
        Public ReadOnly Property CursorX As New Cursor()
        Public ReadOnly Property CursorY As New Cursor()
    End Class

    Public Class Legend
        Public Property Name As String
        Public Property AutoFitMinFontSize As Integer
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
    End Class

    ''' <summary>A series' points; a change redraws the chart that shows the series.</summary>
    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)
        Friend Chart As Chart

        ''' <summary>Adds a point; the values may be numbers or text that holds a number.</summary>
        Public Function AddXY(xValue As Object, ParamArray yValue As Object()) As Integer
            Add(New DataPoint With {.XValue = Convert.ToDouble(xValue), .YValues = Array.ConvertAll(yValue, Function(v) Convert.ToDouble(v))})
            Return Count - 1
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            MyBase.InsertItem(index, item)
            If Chart IsNot Nothing Then Chart.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If Chart IsNot Nothing Then Chart.Invalidate()
        End Sub
    End Class

    Public Class Series
        Public Property Name As String
        Public Property BorderWidth As Integer = 1
        Public Property ChartArea As String
        Public Property ChartType As SeriesChartType
        Public Property Legend As String
        Public ReadOnly Property Points As New DataPointCollection()
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)
        Private ReadOnly _chart As Chart

        Friend Sub New(chart As Chart)
            _chart = chart
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Series)
            MyBase.InsertItem(index, item)
            item.Points.Chart = _chart
            _chart.Invalidate()
        End Sub
    End Class

    Public Class Chart
        Inherits Control
        Implements Global.System.ComponentModel.ISupportInitialize

        Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)()
        Public ReadOnly Property Legends As New Collection(Of Legend)()
        Public ReadOnly Property Series As SeriesCollection

        Public Sub New()
            Series = New SeriesCollection(Me)
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
        End Sub

        Public Sub BeginInit() Implements Global.System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements Global.System.ComponentModel.ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            Dim plot As New Rectangle(40, 10, Math.Max(Width - 150, 10), Math.Max(Height - 30, 10))
            Dim points = Series.SelectMany(Function(s) s.Points).ToList()
            Dim xMin = If(points.Count > 0, points.Min(Function(p) p.XValue), 0)
            Dim xMax = If(points.Count > 0, points.Max(Function(p) p.XValue), 1)
            Dim yMin = Math.Min(0, If(points.Count > 0, points.Min(Function(p) p.YValues(0)), 0))
            Dim yMax = If(points.Count > 0, points.Max(Function(p) p.YValues(0)), 1)
            If xMax <= xMin Then xMax = xMin + 1
            If yMax <= yMin Then yMax = yMin + 1
            g.DrawRectangle(Pens.Gray, plot)
            g.DrawString(yMax.ToString("0.##"), Font, Brushes.Black, 2, plot.Top)
            g.DrawString(yMin.ToString("0.##"), Font, Brushes.Black, 2, plot.Bottom - Font.Height)
            Dim colours = {Color.SteelBlue, Color.OrangeRed, Color.SeaGreen}
            For i = 0 To Series.Count - 1
                Dim s = Series(i)
                ' Only each point's first Y value is plotted here, and ChartType and the axis,
                ' grid, cursor and Legends settings are never read, unlike the library, which
                ' draws according to them.
                Dim at = s.Points.Select(Function(p) New PointF(CSng(plot.Left + (p.XValue - xMin) / (xMax - xMin) * plot.Width), CSng(plot.Bottom - (p.YValues(0) - yMin) / (yMax - yMin) * plot.Height))).ToArray()
                Using pen As New Pen(colours(i Mod colours.Length), s.BorderWidth)
                    If at.Length > 1 Then g.DrawCurve(pen, at)
                    g.DrawLine(pen, plot.Right + 10, 18 + 16 * i, plot.Right + 30, 18 + 16 * i)
                End Using
                g.DrawString(s.Name, Font, Brushes.Black, plot.Right + 34, 11 + 16 * i)
            Next
        End Sub
    End Class

End Namespace
