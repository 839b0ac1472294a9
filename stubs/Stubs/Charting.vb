' Stand-in for System.Windows.Forms.DataVisualization.Charting, whose Chart fails under Mono
' (ChartAreas.Add throws NotImplementedException): only the members JALDERA uses. The chart
' draws each enabled series as lines inside its area's axis minimum and maximum.

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum DateTimeIntervalType
        Auto
        Number
    End Enum

    Public Enum StartFromZero
        Auto
        Yes
        No
    End Enum

    Public Enum AxisEnabled
        Auto
        [True]
        [False]
    End Enum

    Public Enum SeriesChartType
        Line
        FastLine
    End Enum

    Public Class ChartElement
        Public Property Name As String
    End Class

    Public Class NamedCollection(Of T As ChartElement)
        Inherits Collection(Of T)

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As T
            Get
                For Each element As T In Me
                    If element.Name = name Then Return element
                Next
                Throw New ArgumentException("No chart element named " & name)
            End Get
        End Property
    End Class

    Public Class ElementPosition
        Public Property Auto As Boolean = True
        Public Property X As Single
        Public Property Y As Single
        Public Property Width As Single = 100
        Public Property Height As Single = 100

        ''' <summary>
        ''' Setting X, Y, Width or Height leaves Auto unchanged in this stub, while the library's
        ''' ElementPosition turns Auto off when any of them is set, so a fixed place here also needs
        ''' Auto set to False.
        ''' </summary>
        Friend Function Place(ByVal outer As RectangleF) As RectangleF
            If Auto Then Return outer
            Return New RectangleF(outer.X + outer.Width * X / 100, outer.Y + outer.Height * Y / 100,
                                  outer.Width * Width / 100, outer.Height * Height / 100)
        End Function
    End Class

    Public Class TickMark
        Public Property Enabled As Boolean = True
    End Class

    Public Class AxisScaleBreakStyle
        Public Property StartFromZero As StartFromZero
    End Class

    Public Class Axis
        Public Property IntervalType As DateTimeIntervalType
        Public Property MajorTickMark As New TickMark
        Public Property Minimum As Double = Double.NaN
        Public Property Maximum As Double = Double.NaN
        Public Property ScaleBreakStyle As New AxisScaleBreakStyle
        Public Property Title As String
        Public Property Enabled As AxisEnabled
    End Class

    Public Class ChartArea
        Inherits ChartElement
        Public Property AxisX As New Axis
        Public Property AxisX2 As New Axis
        Public Property AxisY As New Axis
        Public Property AxisY2 As New Axis
        Public Property Position As New ElementPosition
        Public Property InnerPlotPosition As New ElementPosition
    End Class

    Public Class Legend
        Inherits ChartElement
        Public Property Position As New ElementPosition
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Public Function AddXY(ByVal xValue As Double, ByVal yValue As Double) As Integer
            Add(New DataPoint With {.XValue = xValue, .YValues = {yValue}})
            Return Count - 1
        End Function
    End Class

    Public Class Series
        Inherits ChartElement
        Public Property ChartArea As String
        Public Property ChartType As SeriesChartType
        Public Property Color As Color
        Public Property Enabled As Boolean = True
        Public Property Legend As String
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class Chart
        Inherits Control
        Implements Global.System.ComponentModel.ISupportInitialize
        Public ReadOnly Property ChartAreas As New NamedCollection(Of ChartArea)
        Public ReadOnly Property Legends As New NamedCollection(Of Legend)
        Public ReadOnly Property Series As New NamedCollection(Of Series)

        Public Sub New()
            BackColor = Color.White
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Sub BeginInit() Implements Global.System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements Global.System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' Only the plot frame, the series lines and the legend entries are drawn here. ChartType,
        ''' axis titles, tick marks, labels, grid lines and the X2 and Y2 axes are ignored, unlike
        ''' the library's Chart.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim whole As RectangleF = ClientRectangle
            For Each area As ChartArea In ChartAreas
                Dim plot As RectangleF = area.InnerPlotPosition.Place(area.Position.Place(whole))
                e.Graphics.DrawRectangle(Pens.Black, plot.X, plot.Y, plot.Width, plot.Height)
                Dim areaSeries = Series.Where(Function(s) s.Enabled AndAlso s.ChartArea = area.Name).ToList()
                Dim xMin As Double = Limit(area.AxisX.Minimum, areaSeries, Function(p) p.XValue, False)
                Dim xMax As Double = Limit(area.AxisX.Maximum, areaSeries, Function(p) p.XValue, True)
                Dim yMin As Double = Limit(area.AxisY.Minimum, areaSeries, Function(p) p.YValues(0), False)
                Dim yMax As Double = Limit(area.AxisY.Maximum, areaSeries, Function(p) p.YValues(0), True)
                If xMax <= xMin OrElse yMax <= yMin Then Continue For
                Dim state = e.Graphics.Save()
                e.Graphics.SetClip(plot)
                For Each s As Series In areaSeries
                    Dim line = s.Points.Select(Function(p) New PointF(
                        CSng(plot.Left + (p.XValue - xMin) / (xMax - xMin) * plot.Width),
                        CSng(plot.Bottom - (p.YValues(0) - yMin) / (yMax - yMin) * plot.Height))).ToArray()
                    If line.Length > 1 Then
                        Using pen As New Pen(s.Color, 2)
                            e.Graphics.DrawLines(pen, line)
                        End Using
                    End If
                Next
                e.Graphics.Restore(state)
            Next
            For Each legend As Legend In Legends
                Dim box As RectangleF = legend.Position.Place(whole)
                Dim y As Single = box.Y
                For Each s As Series In Series.Where(Function(x) x.Enabled AndAlso x.Legend = legend.Name)
                    Using brush As New SolidBrush(s.Color)
                        e.Graphics.FillRectangle(brush, box.X, y + 4, 12, 6)
                    End Using
                    e.Graphics.DrawString(s.Name, Font, Brushes.Black, box.X + 16, y)
                    y += Font.Height
                Next
            Next
        End Sub

        ''' <summary>The axis limit when it is set, else the smallest or largest value shown.</summary>
        Private Shared Function Limit(ByVal axisValue As Double, ByVal shown As List(Of Series),
                                      ByVal value As Func(Of DataPoint, Double), ByVal largest As Boolean) As Double
            If Not Double.IsNaN(axisValue) Then Return axisValue
            Dim values = shown.SelectMany(Function(s) s.Points).Select(value).ToList()
            If values.Count = 0 Then Return 0
            Return If(largest, values.Max(), values.Min())
        End Function
    End Class

End Namespace
