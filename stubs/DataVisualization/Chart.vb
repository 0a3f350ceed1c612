' A stand-in for the .NET Framework chart control (System.Windows.Forms.DataVisualization.Charting),
' whose Mono build throws NotImplementedException. It holds only the members that Persuasivo calls:
' it keeps the points, draws Point, Line, Spline and Bar series and a legend, and hit-tests points.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Globalization

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Point
        Line
        Spline
        Bar
        Doughnut
        BoxPlot
    End Enum

    Public Enum ChartDashStyle
        NotSet
        Dash
    End Enum

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As New List(Of ChartArea)
        Public ReadOnly Property Legends As New List(Of Legend)
        Public ReadOnly Property Series As SeriesCollection
        Public ReadOnly Property BorderSkin As New BorderSkin
        Public Property BorderlineColor As Color
        Public Property BorderlineWidth As Integer
        Public Property BackImageTransparentColor As Color

        Public Sub New()
            Series = New SeriesCollection(Me)
            DoubleBuffered = True
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' The series and index of the point drawn under (x, y), topmost series first; Nothing and -1
        ''' where there is none.
        ''' </summary>
        Public Function HitTest(x As Integer, y As Integer) As HitTestResult
            Dim map = Mapping()
            For i = Series.Count - 1 To 0 Step -1
                If Series(i).ChartType = SeriesChartType.Point Then
                    For k = Series(i).Points.Count - 1 To 0 Step -1
                        Dim p As PointF = map(Series(i).Points(k))
                        ' Only markers of Point series are hit here, within half the marker size
                        ' plus two pixels of their centre; the .NET chart also reports hits on
                        ' lines, bars, the legend and other elements.
                        If Math.Abs(p.X - x) <= Series(i).MarkerSize / 2 + 2 And Math.Abs(p.Y - y) <= Series(i).MarkerSize / 2 + 2 Then
                            Return New HitTestResult With {.PointIndex = k, .Series = Series(i)}
                        End If
                    Next
                End If
            Next
            Return New HitTestResult With {.PointIndex = -1}
        End Function

        Private Function Legended() As List(Of Series)
            Return Series.Where(Function(s) Legends.Any(Function(l) l.Name = s.Legend)).ToList()
        End Function

        Private Function PlotArea() As RectangleF
            Dim area As RectangleF = ClientRectangle
            area.Inflate(-12, -12)
            If Legended().Count > 0 Then area.Width -= 140
            Return area
        End Function

        ' Axis Minimum and Maximum where they are set, the data's range otherwise.
        Private Shared Sub Span(axis As Axis, values As List(Of Double), ByRef low As Double, ByRef high As Double)
            low = If(Double.IsNaN(axis.Minimum), If(values.Count > 0, values.Min(), 0), axis.Minimum)
            high = If(Double.IsNaN(axis.Maximum), If(values.Count > 0, values.Max(), 1), axis.Maximum)
            If high <= low Then high = low + 1
        End Sub

        ' Value to pixel, the same for drawing and HitTest.
        Private Function Mapping() As Func(Of DataPoint, PointF)
            Dim area = PlotArea()
            Dim all = Series.SelectMany(Function(s) s.Points).ToList()
            Dim x0, x1, y0, y1 As Double
            ' Every series is scaled on the first chart area's axes whatever its ChartArea names,
            ' and an unset range is the exact data minimum and maximum; the .NET chart plots a
            ' series in the area it names and widens an automatic range out to whole intervals.
            Span(ChartAreas(0).AxisX, all.Select(Function(p) p.XValue).ToList(), x0, x1)
            Span(ChartAreas(0).AxisY, all.Select(Function(p) p.YValues(0)).ToList(), y0, y1)
            Return Function(p) New PointF(CSng(area.Left + (p.XValue - x0) / (x1 - x0) * area.Width),
                                          CSng(area.Bottom - (p.YValues(0) - y0) / (y1 - y0) * area.Height))
        End Function

        Private Shared Function ColourOf(s As Series) As Color
            Return If(s.Color.IsEmpty, Color.SteelBlue, s.Color)
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim area = PlotArea()
            Dim map = Mapping()
            g.DrawRectangle(Pens.Gray, area.X, area.Y, area.Width, area.Height)
            ' Values outside the axis range are cut at the plot area's edge.
            g.SetClip(area)

            Dim bars = Series.Where(Function(s) s.ChartType = SeriesChartType.Bar).ToList()
            ' Bar lengths are scaled to the largest bar value, at least 1, ignoring the Y axis
            ' Minimum and Maximum that the .NET chart applies to bars.
            Dim barMax = Math.Max(1, bars.SelectMany(Function(s) s.Points).Select(Function(p) p.YValues(0)).DefaultIfEmpty(0).Max())
            For Each s In Series
                Dim colour = ColourOf(s)
                ' Doughnut and BoxPlot series draw nothing in this stub, though the .NET chart
                ' draws both.
                Select Case s.ChartType
                    Case SeriesChartType.Point
                        For Each p In s.Points
                            Dim c = map(p)
                            Using brush As New SolidBrush(If(p.Color.IsEmpty, colour, p.Color))
                                g.FillEllipse(brush, c.X - s.MarkerSize / 2.0F, c.Y - s.MarkerSize / 2.0F, s.MarkerSize, s.MarkerSize)
                            End Using
                        Next
                    ' A Spline is drawn as straight segments here, where the .NET chart draws a
                    ' smooth curve through the points.
                    Case SeriesChartType.Line, SeriesChartType.Spline
                        If s.Points.Count > 1 Then
                            Using pen As New Pen(colour, Math.Max(1, s.BorderWidth))
                                If s.BorderDashStyle = ChartDashStyle.Dash Then pen.DashStyle = DashStyle.Dash
                                g.DrawLines(pen, s.Points.Select(map).ToArray())
                            End Using
                        End If
                    Case SeriesChartType.Bar
                        ' Horizontal bars from zero, one band a series.
                        Dim band = area.Height / bars.Count
                        For Each p In s.Points
                            Using brush As New SolidBrush(If(p.Color.IsEmpty, colour, p.Color))
                                g.FillRectangle(brush, area.Left, area.Top + bars.IndexOf(s) * band + band * 0.2F, CSng(p.YValues(0) / barMax * area.Width), band * 0.6F)
                            End Using
                        Next
                End Select
            Next

            g.ResetClip()
            Dim row = 0
            For Each s In Legended()
                Dim top = area.Top + row * 20
                Using brush As New SolidBrush(ColourOf(s))
                    g.FillRectangle(brush, area.Right + 10, top + 3, 12, 12)
                End Using
                g.DrawString(If(s.LegendText = "", s.Name, s.LegendText), Font, Brushes.Black, area.Right + 26, top)
                row += 1
            Next
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)

        Private ReadOnly owner As Chart

        Friend Sub New(chart As Chart)
            owner = chart
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As Series
            Get
                ' A name that no series has throws InvalidOperationException from First in this
                ' stub; the .NET collection throws ArgumentException.
                Return Me.First(Function(s) s.Name = name)
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As Series)
            item.Chart = owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class Series
        Public Property Name As String = ""
        Public Property ChartArea As String = ""
        Public Property ChartType As SeriesChartType = SeriesChartType.Point
        Public Property Legend As String = ""
        Public Property LegendText As String = ""
        Public Property Color As Color
        Public Property BorderWidth As Integer = 1
        Public Property BorderDashStyle As ChartDashStyle
        Public Property MarkerBorderWidth As Integer
        Public Property MarkerColor As Color
        Public Property MarkerSize As Integer = 5
        Public Property YValuesPerPoint As Integer = 1
        Public ReadOnly Property Points As DataPointCollection
        Friend Property Chart As Chart

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Private ReadOnly owner As Series

        Friend Sub New(series As Series)
            owner = series
        End Sub

        Public Function AddXY(xValue As Object, yValue As Object) As Integer
            Add(New DataPoint With {.XValue = Convert.ToDouble(xValue), .YValues = {Convert.ToDouble(yValue)}})
            Return Count - 1
        End Function

        Public Function AddY(yValue As Object) As Integer
            Return AddXY(Count + 1, yValue)
        End Function

        Public Sub InsertY(index As Integer, yValue As Object)
            Insert(index, New DataPoint With {.XValue = index + 1, .YValues = {Convert.ToDouble(yValue)}})
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            MyBase.InsertItem(index, item)
            owner.Chart?.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            owner.Chart?.Invalidate()
        End Sub
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double() = {0}
        Public Property Color As Color
        Public Property LegendText As String = ""

        Public Sub New()
        End Sub

        ''' <summary>
        ''' The Y values come as one string, separated by commas.
        ''' </summary>
        Public Sub New(xValue As Double, yValues As String)
            Me.XValue = xValue
            Me.YValues = yValues.Split(","c).Select(Function(v) Double.Parse(v, CultureInfo.InvariantCulture)).ToArray()
        End Sub
    End Class

    Public Class ChartArea
        Public Property Name As String = ""
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
    End Class

    Public Class Axis
        Public Property Minimum As Double = Double.NaN
        Public Property Maximum As Double = Double.NaN
        Public ReadOnly Property MajorGrid As New Grid
    End Class

    Public Class Grid
        ''' <summary>
        ''' No grid lines are drawn whatever Enabled holds, while the .NET chart draws the major
        ''' grid by default.
        ''' </summary>
        Public Property Enabled As Boolean = True
    End Class

    Public Class Legend
        Public Property Name As String = ""
    End Class

    Public Class BorderSkin
        Public Property BackColor As Color
        Public Property BackSecondaryColor As Color
        Public Property BorderWidth As Integer
    End Class

    Public Class HitTestResult
        Public Property PointIndex As Integer
        Public Property Series As Series
    End Class

End Namespace
