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
        ''' <summary>
        ''' SecondaryAxis, MarkerStyle and each axis's CrossingValue are only stored in this stub;
        ''' the one axis line drawn inside the plot is at Y zero.
        ''' </summary>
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

        Private mDataSource As Object

        ''' <summary>
        ''' ChartType is never read and BarChart and CandleStickChart are never drawn: OnPaint
        ''' always draws LineChart's axes and series as lines or points, whereas the library draws
        ''' the chosen chart type.
        ''' </summary>
        Public ReadOnly Property BarChart As New XYChart
        Public Property BorderStyle As BorderStyle
        Public ReadOnly Property CandleStickChart As New XYChart
        Public Property ChartType As ChartType
        Public Property GradientBackColor As GradientColor
        Public ReadOnly Property LineChart As New XYChart
        Public Shadows Property Margin As New MarginPadding(0, 0, 0, 0)
        Public ReadOnly Property Series As New SeriesCollection

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
        End Sub

        ''' <summary>The DataTable drawn; it is read again at every paint.</summary>
        Public Property DataSource As Object
            Get
                Return mDataSource
            End Get
            Set(ByVal value As Object)
                mDataSource = value
                Invalidate()
            End Set
        End Property

        ''' <summary>The cell as a number; Nothing for DBNull or text that is no number.</summary>
        Private Shared Function CellValue(ByVal v As Object) As Double?
            Dim d As Double
            If v Is Nothing OrElse IsDBNull(v) Then Return Nothing
            If Double.TryParse(CStr(v), Globalization.NumberStyles.Float, Globalization.CultureInfo.CurrentCulture, d) Then Return d
            Return Nothing
        End Function

        ''' <summary>The axis range and step: as set, or from the data for the automatic computations.</summary>
        Private Shared Sub AxisRange(ByVal a As Axis, ByVal values As List(Of Double), ByRef min As Double, ByRef max As Double, ByRef unit As Double)
            Dim auto As Boolean = a.AxisComputation = AxisComputation.Automatic OrElse a.AxisComputation = AxisComputation.AutomaticValueAndUnit OrElse a.AxisComputation = AxisComputation.WithDecadeSteps
            min = a.Minimum : max = a.Maximum : unit = a.Unit
            If auto AndAlso values.Count > 0 Then min = Math.Min(0, values.Min()) : max = Math.Max(0, values.Max())
            If auto OrElse a.AxisComputation = AxisComputation.AutomaticUnit Then unit = 0
            If max <= min Then max = min + 1
            ' A step of about a fifth of the range (1, 2 or 5 times a power of ten) where none is set.
            If unit <= 0 OrElse (max - min) / unit > 50 Then
                Dim raw As Double = (max - min) / 5
                Dim decade As Double = Math.Pow(10, Math.Floor(Math.Log10(raw)))
                unit = decade * If(raw / decade <= 1, 1, If(raw / decade <= 2, 2, If(raw / decade <= 5, 5, 10)))
                If auto Then min = Math.Floor(min / unit) * unit : max = Math.Ceiling(max / unit) * unit
            End If
        End Sub

        ''' <summary>
        ''' Draws the chart from the DataTable in DataSource: the X column is the series named
        ''' LineChart.XSeriesName, every other series is drawn against it (line, dotted or points, in
        ''' its colour); the main (X) and primary (Y) axes come from their settings.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            Dim whole As New Rectangle(0, 0, Width, Height)
            If GradientBackColor IsNot Nothing Then
                Dim mode As Drawing2D.LinearGradientMode = If(GradientBackColor.Direction = FillDirection.Vertical, Drawing2D.LinearGradientMode.Vertical, Drawing2D.LinearGradientMode.Horizontal)
                Using b As New Drawing2D.LinearGradientBrush(whole, GradientBackColor.StartColor, GradientBackColor.EndColor, mode)
                    g.FillRectangle(b, whole)
                End Using
            Else
                g.Clear(BackColor)
            End If
            If BorderStyle <> BorderStyle.None Then g.DrawRectangle(Pens.Black, 0, 0, Width - 1, Height - 1)
            Dim plot As New Rectangle(Margin.Left, Margin.Top, Width - Margin.Left - Margin.Right, Height - Margin.Top - Margin.Bottom)
            If plot.Width <= 0 OrElse plot.Height <= 0 Then Return

            ' The points of each series, X from the X column; rows with DBNull in either are skipped.
            Dim table As DataTable = TryCast(DataSource, DataTable)
            Dim xColumn As String = LineChart.XSeriesName
            For Each s As SeriesByColumn In Series
                If s.Name = LineChart.XSeriesName AndAlso s.ColumnName <> "" Then xColumn = s.ColumnName
            Next
            Dim drawn As New List(Of SeriesByColumn)
            Dim points As New List(Of List(Of PointF))
            Dim xs As New List(Of Double), ys As New List(Of Double)
            If table IsNot Nothing AndAlso table.Columns.Contains(xColumn) Then
                For Each s As SeriesByColumn In Series
                    If s.Name = LineChart.XSeriesName OrElse s.ColumnName = xColumn OrElse Not table.Columns.Contains(s.ColumnName) Then Continue For
                    Dim list As New List(Of PointF)
                    For Each row As DataRow In table.Rows
                        If row.RowState = DataRowState.Deleted Then Continue For
                        Dim x As Double? = CellValue(row(xColumn)), y As Double? = CellValue(row(s.ColumnName))
                        If x Is Nothing OrElse y Is Nothing Then Continue For
                        list.Add(New PointF(CSng(x.Value), CSng(y.Value)))
                        xs.Add(x.Value) : ys.Add(y.Value)
                    Next
                    drawn.Add(s) : points.Add(list)
                Next
            End If

            Dim xMin, xMax, xUnit, yMin, yMax, yUnit As Double
            AxisRange(LineChart.MainAxis, xs, xMin, xMax, xUnit)
            AxisRange(LineChart.PrimaryAxis, ys, yMin, yMax, yUnit)
            Dim toX As Func(Of Double, Single) = Function(v) CSng(plot.Left + (v - xMin) / (xMax - xMin) * plot.Width)
            Dim toY As Func(Of Double, Single) = Function(v) CSng(plot.Bottom - (v - yMin) / (yMax - yMin) * plot.Height)

            ' Grid and labels at every Unit step of each axis.
            Dim xFont As Font = If(LineChart.MainAxis.Font, Font), yFont As Font = If(LineChart.PrimaryAxis.Font, Font)
            Using grid As New Pen(Color.Gray), text As New SolidBrush(ForeColor)
                grid.DashStyle = Drawing2D.DashStyle.Dot
                Dim v As Double = Math.Ceiling(yMin / yUnit - 0.000001) * yUnit
                While v <= yMax + yUnit * 0.000001
                    g.DrawLine(grid, plot.Left, toY(v), plot.Right, toY(v))
                    If LineChart.PrimaryAxis.ShowLabels Then
                        Dim label As String = String.Format(If(LineChart.PrimaryAxis.FormatString, "{0}"), Math.Round(v, 6))
                        Dim sz As SizeF = g.MeasureString(label, yFont)
                        g.DrawString(label, yFont, text, plot.Left - sz.Width - 1, toY(v) - sz.Height / 2)
                    End If
                    v += yUnit
                End While
                v = Math.Ceiling(xMin / xUnit - 0.000001) * xUnit
                While v <= xMax + xUnit * 0.000001
                    g.DrawLine(grid, toX(v), plot.Top, toX(v), plot.Bottom)
                    If LineChart.MainAxis.ShowLabels Then
                        Dim label As String = String.Format(If(LineChart.MainAxis.FormatString, "{0}"), Math.Round(v, 6))
                        Dim sz As SizeF = g.MeasureString(label, xFont)
                        g.DrawString(label, xFont, text, toX(v) - sz.Width / 2, plot.Bottom + 1)
                    End If
                    v += xUnit
                End While
            End Using
            g.DrawRectangle(Pens.Black, plot)
            If yMin < 0 AndAlso yMax > 0 Then g.DrawLine(Pens.Black, plot.Left, toY(0), plot.Right, toY(0))

            ' The series, clipped to the plot area.
            g.SetClip(plot)
            For i As Integer = 0 To drawn.Count - 1
                Dim pts As PointF() = points(i).Select(Function(p) New PointF(toX(p.X), Math.Max(-100000.0F, Math.Min(100000.0F, toY(p.Y))))).ToArray()
                Using pen As New Pen(drawn(i).Color), brush As New SolidBrush(drawn(i).Color)
                    If drawn(i).DisplayType = SeriesDisplay.Dotted Then pen.DashStyle = Drawing2D.DashStyle.Dot
                    If drawn(i).DisplayType <> SeriesDisplay.Point AndAlso pts.Length > 1 Then g.DrawLines(pen, pts)
                    If drawn(i).DisplayType = SeriesDisplay.Point OrElse drawn(i).DisplayType = SeriesDisplay.MarkerLine Then
                        For Each p As PointF In pts
                            g.FillRectangle(brush, p.X - 2, p.Y - 2, 4, 4)
                        Next
                    End If
                End Using
            Next
            g.ResetClip()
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
