' Stand-in for System.Windows.Forms.DataVisualization.Charting: Mono's Chart throws
' NotImplementedException, so this plain chart keeps what the program gives it and paints each
' point of each series as a bar scaled to AxisY.Maximum, with the series name and the value.
' No gradient, palette, 3D or legend is drawn.

Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' Draws a bar chart from the points added to every series: OnPaint lists all points in series
    ''' order and scales each bar to the first chart area's AxisY.Maximum. When that maximum is NaN,
    ''' it uses the largest Y value, but never less than 1. So with values 49 and 50 and no maximum
    ''' set, the 50 bar fills the plot height.
    ''' </summary>
    Public Enum GradientStyle
        None
        DiagonalRight
    End Enum

    Public Enum ChartDashStyle
        NotSet
        Solid
    End Enum

    Public Enum ChartColorPalette
        None
        Fire
    End Enum

    Public Enum LegendSeparatorStyle
        None
        Line
    End Enum

    Public Enum LegendStyle
        Column
    End Enum

    Public Class TickMark
        Public Property Interval As Double
    End Class

    Public Class Axis
        Public Property Maximum As Double = Double.NaN
        Public ReadOnly Property MajorTickMark As New TickMark
    End Class

    Public Class ChartArea
        Public Property Name As String
        Public Property BackColor As Color
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
    End Class

    Public Class Legend
        Public Property Name As String
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property HeaderSeparator As LegendSeparatorStyle
        Public Property ItemColumnSeparator As LegendSeparatorStyle
        Public Property LegendStyle As LegendStyle
        Public Property MaximumAutoSize As Single
    End Class

    Public Class DataPoint
        Public Property XValue As Object
        Public Property YValue As Double
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)
        Public Sub AddXY(xValue As Object, yValue As Object)
            Add(New DataPoint With {.XValue = xValue, .YValue = CDbl(yValue)})
        End Sub
    End Class

    Public Class Series
        Public Property Name As String
        Public ReadOnly Property Points As New DataPointCollection
        Public Property Label As String
        Public Property LabelForeColor As Color = Color.Black
        Public Property CustomProperties As String
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)
        Public Overloads Function Add(name As String) As Series
            If Me(name) IsNot Nothing Then Throw New ArgumentException("A series named " & name & " already exists.")
            Dim serie As New Series With {.Name = name}
            Add(serie)
            Return serie
        End Function
        Default Public Overloads ReadOnly Property Item(name As String) As Series
            Get
                Return Items.FirstOrDefault(Function(s) s.Name = name)
            End Get
        End Property
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize
        Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)
        Public ReadOnly Property Legends As New Collection(Of Legend)
        Public ReadOnly Property Series As New SeriesCollection
        Public Property BackSecondaryColor As Color
        Public Property BackGradientStyle As GradientStyle
        Public Property BorderColor As Color
        Public Property BorderDashStyle As ChartDashStyle
        Public Property BorderWidth As Integer
        Public Property Palette As ChartColorPalette

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim points = Series.SelectMany(Function(s) s.Points.Select(Function(p) New With {s, p})).ToList()
            If points.Count = 0 Then Return
            Dim maximum = If(ChartAreas.Count > 0, ChartAreas(0).AxisY.Maximum, Double.NaN)
            If Double.IsNaN(maximum) Then maximum = Math.Max(1, points.Max(Function(x) x.p.YValue))
            Dim slot = (Width - 10) \ points.Count
            Dim plotHeight = Height - 40
            For i = 0 To points.Count - 1
                Dim barHeight = CInt(plotHeight * Math.Min(1, points(i).p.YValue / maximum))
                Dim left = 5 + i * slot
                e.Graphics.FillRectangle(Brushes.Orange, left + 5, Height - 20 - barHeight, slot - 10, barHeight)
                Using brush As New SolidBrush(points(i).s.LabelForeColor)
                    e.Graphics.DrawString(points(i).s.Name & " : " & points(i).p.YValue, Font, brush, left, Height - 38 - barHeight)
                End Using
                e.Graphics.DrawString(CStr(points(i).p.XValue), Font, Brushes.White, left, Height - 18)
            Next
        End Sub
    End Class

End Namespace
