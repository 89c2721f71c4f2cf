' Stand-in for the Windows Forms chart control (System.Windows.Forms.DataVisualization.Charting), whose Mono
' build throws NotImplementedException as soon as a series is added. It holds the series, areas, legends and
' titles that the program's designers and code use, and draws the first series' points as plain bars.
Public Class Chart
    Inherits Control
    Implements ISupportInitialize

    Public ReadOnly Property Series As New NamedCollection(Of Series)
    Public ReadOnly Property ChartAreas As New NamedCollection(Of ChartArea)
    Public ReadOnly Property Legends As New NamedCollection(Of Legend)
    Public ReadOnly Property Titles As New NamedCollection(Of Title)
    Public Property Palette As ChartColorPalette

    Public Sub New()
        DoubleBuffered = True
        BackColor = Color.White
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
        Invalidate()
    End Sub

    ''' <summary>
    ''' The chart library draws every series by its ChartType, with axes, legends and the palette's
    ''' colours. This paints only the first series, as SteelBlue columns under the titles.
    ''' ChartAreas, Legends, Palette, ChartType, AxisX.Interval and Title.BackColor are stored but
    ''' never drawn.
    ''' </summary>
    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim top As Integer = 4
        For Each t As Title In Titles
            TextRenderer.DrawText(e.Graphics, t.Text, If(t.Font, Font), New Point(4, top), t.ForeColor)
            top += 24
        Next
        If Series.Count = 0 OrElse Series(0).Points.Count = 0 Then Return
        Dim points = Series(0).Points
        Dim max As Double = Math.Max(points.Max(Function(p) If(p.YValues.Length > 0, p.YValues(0), 0)), 1)
        Dim slot As Integer = Math.Max((Width - 8) \ points.Count, 1)
        Dim height As Integer = Me.Height - top - 24
        For i As Integer = 0 To points.Count - 1
            ' A negative value becomes a zero-height bar here, whereas the library draws such
            ' columns below the zero line.
            Dim h As Integer = CInt(Math.Max(points(i).YValues(0), 0) / max * height)
            e.Graphics.FillRectangle(Brushes.SteelBlue, 4 + i * slot + 2, top + height - h, Math.Max(slot - 4, 1), h)
            TextRenderer.DrawText(e.Graphics, points(i).AxisLabel, Font, New Point(4 + i * slot, top + height + 4), ForeColor)
        Next
    End Sub
End Class

' A collection whose items are also found by their Name.
Public Class NamedCollection(Of T As ChartElement)
    Inherits Collection(Of T)

    Default Public Overloads ReadOnly Property Item(name As String) As T
        Get
            Dim found As T = Me.FirstOrDefault(Function(x) x.Name = name)
            If found Is Nothing Then Throw New ArgumentException("A chart element with the name '" & name & "' could not be found.")
            Return found
        End Get
    End Property
End Class

Public MustInherit Class ChartElement
    Public Property Name As String
End Class

Public Class Series
    Inherits ChartElement
    Public Property ChartArea As String
    Public Property Legend As String
    Public Property YValuesPerPoint As Integer = 1
    Public Property ChartType As SeriesChartType = SeriesChartType.Column
    Public ReadOnly Property Points As New DataPointCollection
End Class

Public Class DataPointCollection
    Inherits Collection(Of DataPoint)

    Public Function AddXY(xValue As Object, ParamArray yValue As Object()) As Integer
        Dim p As New DataPoint With {.YValues = yValue.Select(Function(y) ToDouble(y)).ToArray()}
        If TypeOf xValue Is String Then
            p.AxisLabel = xValue
            p.XValue = 0
        Else
            p.XValue = ToDouble(xValue)
        End If
        Add(p)
        Return Count - 1
    End Function

    Private Shared Function ToDouble(value As Object) As Double
        If value Is Nothing OrElse IsDBNull(value) Then Return 0
        If TypeOf value Is String Then Return Double.Parse(value, NumberStyles.Any, CultureInfo.CurrentCulture)
        Return Convert.ToDouble(value, CultureInfo.CurrentCulture)
    End Function
End Class

Public Class DataPoint
    Public Property XValue As Double
    Public Property YValues As Double()
    Public Property AxisLabel As String = ""
End Class

Public Class ChartArea
    Inherits ChartElement
    Public ReadOnly Property AxisX As New Axis
End Class

Public Class Axis
    Public Property Interval As Double
End Class

Public Class Legend
    Inherits ChartElement
End Class

Public Class Title
    Inherits ChartElement
    Public Property Text As String = ""
    Public Property ForeColor As Color = Color.Black
    Public Property BackColor As Color
    Public Property Font As Font
End Class

Public Enum ChartColorPalette
    None
    Bright
    Grayscale
    Excel
    Light
    Pastel
    EarthTones
    SemiTransparent
    Berry
    Chocolate
    Fire
    SeaGreen
    BrightPastel
End Enum

' The values follow the chart library's numbering: the screens fill their chart-type lists from Point to
' Funnel or Pyramid and select by index.
Public Enum SeriesChartType
    Point
    FastPoint
    Bubble
    Line
    Spline
    StepLine
    FastLine
    Bar
    StackedBar
    StackedBar100
    Column
    StackedColumn
    StackedColumn100
    Area
    SplineArea
    StackedArea
    StackedArea100
    Pie
    Doughnut
    Stock
    Candlestick
    Range
    SplineRange
    RangeBar
    RangeColumn
    Radar
    Polar
    ErrorBar
    BoxPlot
    Renko
    ThreeLineBreak
    Kagi
    PointAndFigure
    Funnel
    Pyramid
End Enum
