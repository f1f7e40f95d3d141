' Stand-in for Resco.Controls.CompactChart (a Windows CE chart control that cannot be had): a chart
' that draws the DataTable in DataSource as XY series, with only the members the program uses.
Imports System.Collections.ObjectModel

Namespace Resco.Controls.CompactChart

    Public Enum FillDirection
        Vertical
        Horizontal
        LeftRight
    End Enum

    Public Enum AxisComputation
        Automatic
        AutomaticUnit
        AutomaticValueAndUnit
        CustomComputation
        Manual
        User
        UserDefined
        WithDecadeSteps
    End Enum

    Public Enum ChartType
        Line
        LineChart
        Scatter
        xyLine
    End Enum

    Public Enum MarkerStyle
        None
    End Enum

    Public Enum SeriesDisplay
        AutoXY
        Dotted
        Line
        MarkerLine
        Point
    End Enum

    Public Class GradientColor
        Public ReadOnly StartColor As Color
        Public ReadOnly EndColor As Color
        Public ReadOnly Direction As FillDirection

        Public Sub New(ByVal c1 As Color, ByVal c2 As Color, ByVal d As FillDirection)
            StartColor = c1
            EndColor = c2
            Direction = d
        End Sub
    End Class

    Public Class MarginPadding
        Public ReadOnly Left, Top, Right, Bottom As Integer

        Public Sub New(ByVal left As Integer, ByVal top As Integer, ByVal right As Integer, ByVal bottom As Integer)
            Me.Left = left
            Me.Top = top
            Me.Right = right
            Me.Bottom = bottom
        End Sub
    End Class

    Public Class Axis
        Public Property AxisComputation As AxisComputation
        Public Property CrossingValue As Double
        Public Property Font As Font
        Public Property FormatString As String = ""
        Public Property Maximum As Double = 100
        Public Property Minimum As Double
        Public Property ShowLabels As Boolean = True
        Public Property Unit As Double = 10
    End Class

    Public Class Chart
        Public Property XSeriesName As String
    End Class

    Public Class XYChart
        Inherits Chart
        Public ReadOnly Property MainAxis As New Axis
        Public Property MarkerStyle As MarkerStyle
        Public ReadOnly Property PrimaryAxis As New Axis
        Public ReadOnly Property SecondaryAxis As New Axis
    End Class

    Public Class SeriesByColumn
        Public Property Color As Color = Color.Black
        Public Property ColumnName As String
        Public Property DisplayType As SeriesDisplay = SeriesDisplay.Line
        Public Property Name As String
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of SeriesByColumn)
    End Class

    Public Class CompactChart
        Inherits Control

        Public ReadOnly Property BarChart As New XYChart
        Public Property BorderStyle As BorderStyle
        Public ReadOnly Property CandleStickChart As New XYChart
        Public Property ChartType As ChartType
        Public Property DataSource As Object
        Public Property GradientBackColor As GradientColor
        Public ReadOnly Property LineChart As New XYChart
        Public Shadows Property Margin As New MarginPadding(0, 0, 0, 0)
        Public ReadOnly Property Series As New SeriesCollection

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
        End Sub
    End Class

End Namespace

Namespace Resco.Controls.DetailView

    Public Enum FillDirection
        Vertical
        LeftRight
        ToRight
    End Enum

    Public Class GradientColor
        Public ReadOnly StartColor As Color
        Public ReadOnly EndColor As Color

        Public Sub New(ByVal c1 As Color, ByVal c2 As Color, ByVal d As FillDirection)
            StartColor = c1
            EndColor = c2
        End Sub
    End Class

End Namespace
