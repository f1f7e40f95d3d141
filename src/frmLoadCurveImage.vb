' Turns stored load-curve results into chart images on disk. The load handler creates the two base
' columns of the shared table dt. GetLoadCurveImages then walks the sequence, and for each type-2
' step it rebuilds dt and the chart series, binds them, forces a repaint and copies the chart's
' screen pixels into LoadCurve<step>.bmp. Because the image comes from the screen, the form must
' be shown, and any exception ends the whole run with a message box.
Imports Resco.Controls.CompactChart
Imports System.Runtime.InteropServices.Marshal


Partial Public Class frmLoadCurveImage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by all steps: the first two columns are kept and renamed, while extra columns are
    ''' dropped and rebuilt per step.
    ''' </summary>
    Dim dt As New DataTable("PowerCurve")
    Dim CurrentStep(29) As String

    ''' <summary>
    ''' Must run before GetLoadCurveImages, which renames these two columns.
    ''' </summary>
    Private Sub frmLoadCurveImage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Create the load axis
        dt.Columns.Add("Load", Type.GetType("System.String"))
        dt.Columns.Add("Power", Type.GetType("System.String"))

    End Sub


    ''' <summary>
    ''' AutoSequence needs at least as many entries as AutoSequenceResults. A result splits on
    ''' Chr(1): field 2 holds comma-separated column names, and fields 3 onward are data rows in
    ''' that column order.
    ''' </summary>
    Public Sub GetLoadCurveImages()
        Dim StepCount As Integer
        Dim bmp As Bitmap
        Dim LoadValues() As String
        Dim TempValues() As String
        Dim dc As Graphics
        Dim RetLoadData() As String
        Dim Count0 As Integer
        Dim GraphCalcSeries As Resco.Controls.CompactChart.SeriesByColumn
        Dim Count1 As Integer
        Dim NewRow As DataRow
        Dim Count2 As Integer

        Try

            For StepCount = 0 To UBound(frmMain.fRunSequence.AutoSequenceResults)
                CurrentStep = Split(frmMain.fAutoSeqScreen.AutoSequence(StepCount), Chr(1))
                ' Only steps whose first field is 2 are drawn, and files for other steps are left
                ' untouched.
                If CurrentStep(0) = 2 Then
                    RetLoadData = Split(frmMain.fRunSequence.AutoSequenceResults(StepCount), Chr(1))
                    ' A step without key loads gets no image, and one left by an earlier run is removed.
                    If UBound(RetLoadData) < 3 Then IO.File.Delete("\Hard Disk\BRIRODOR-2400\ScreenShots\LoadCurve" & StepCount & ".bmp") : Continue For
                    LoadValues = Split(RetLoadData(2), ",")

                    ' Remove all series except the initial two series
                    Do Until chtPowerCurve.Series.Count <= 2
                        chtPowerCurve.Series.Remove(chtPowerCurve.Series(2))
                    Loop
                    ' Remove all columns except the load axis and Power reading
                    Do Until dt.Columns.Count <= 2
                        dt.Columns.Remove(dt.Columns(2))
                    Loop
                    ' The first two names rename the load and power columns and their series, and
                    ' each further name adds a red point series bound to a new column.
                    For Count0 = 0 To UBound(LoadValues)
                        If Count0 < 2 Then
                            dt.Columns(Count0).ColumnName = LoadValues(Count0)
                            DirectCast(chtPowerCurve.Series(Count0), Resco.Controls.CompactChart.SeriesByColumn). _
                                       ColumnName = LoadValues(Count0)
                        Else
                            ' Add a Series for each power level data series 
                            GraphCalcSeries = New Resco.Controls.CompactChart.SeriesByColumn
                            GraphCalcSeries.Color = Color.Red
                            GraphCalcSeries.DisplayType = Resco.Controls.CompactChart.SeriesDisplay.Point
                            dt.Columns.Add(LoadValues(Count0), Type.GetType("System.String"))
                            GraphCalcSeries.ColumnName = LoadValues(Count0)
                            chtPowerCurve.Series.Add(GraphCalcSeries)
                        End If
                    Next
                    ' Only the columns were rebuilt above, so rows from the previous step are
                    ' cleared here.
                    dt.Clear()
                    chtPowerCurve.LineChart.MainAxis.FormatString = "{0}"
                    chtPowerCurve.LineChart.PrimaryAxis.FormatString = "{0}"

                    For Count1 = 3 To UBound(RetLoadData)
                        NewRow = dt.NewRow
                        TempValues = Split(RetLoadData(Count1), ",")
                        For Count2 = 0 To UBound(TempValues)
                            ' CDec throws on a non-numeric value, and so does a row with more
                            ' values than columns; either one ends the whole run.
                            NewRow(Count2) = CDec(TempValues(Count2))
                        Next
                        dt.Rows.Add(NewRow)
                    Next
                    chtPowerCurve.DataSource = dt
                    ' The earlier UBound check ensures at least one row. The axis spans the first
                    ' to the last load, so rows are expected in load order, and the span is cut
                    ' into five units, e.g. loads 10 to 510 give a unit of 100.
                    chtPowerCurve.LineChart.MainAxis.Minimum = dt.Rows(0).Item(0)
                    chtPowerCurve.LineChart.MainAxis.Maximum = dt.Rows(dt.Rows.Count - 1).Item(0)
                    chtPowerCurve.LineChart.PrimaryAxis.AxisComputation = Resco.Controls.CompactChart.AxisComputation.AutomaticValueAndUnit

                    chtPowerCurve.LineChart.MainAxis.Unit = (chtPowerCurve.LineChart.MainAxis.Maximum - _
                                                             chtPowerCurve.LineChart.MainAxis.Minimum) / 5
                    chtPowerCurve.LineChart.PrimaryAxis.CrossingValue = 0
                    chtPowerCurve.LineChart.MainAxis.CrossingValue = 0

                    ' Width is 51 pixels per column plus 48 above 9 rows, else 23, capped at 295
                    ' and right-aligned at x = 320, e.g. 3 columns and 12 rows give 201.
                    If dt.Rows.Count > 9 Then
                        DataGrid1.Width = (dt.Columns.Count * 51) + 48
                    Else
                        DataGrid1.Width = (dt.Columns.Count * 51) + 23
                    End If
                    If DataGrid1.Width > 295 Then DataGrid1.Width = 295
                    DataGrid1.Top = 0
                    DataGrid1.Left = 320 - DataGrid1.Width
                    DataGrid1.DataSource = dt
                    DataGrid1.Visible = False
                    ' The chart must be painted, and the form just shown on the screen, before its
                    ' pixels are copied from the screen.
                    Me.Refresh()
                    Application.DoEvents()

                    ' Pixels are taken from the chart's screen position, so anything covering it
                    ' appears in the image, and FileMode.Create overwrites the step's earlier
                    ' file.
                    bmp = New Bitmap(chtPowerCurve.Width, chtPowerCurve.Height)
                    dc = Graphics.FromImage(bmp)
                    dc.CopyFromScreen(chtPowerCurve.PointToScreen(Point.Empty), Point.Empty, bmp.Size)
                    Using fs As New IO.FileStream("\Hard Disk\BRIRODOR-2400\ScreenShots\LoadCurve" & StepCount & ".bmp", IO.FileMode.Create)
                        bmp.Save(fs, System.Drawing.Imaging.ImageFormat.Bmp)
                    End Using
                    bmp.Dispose()
                    dc.Dispose()
                End If
            Next

        Catch ex As Exception
            GalveviaMsgbox("The following error has occurred" & vbCrLf & ex.ToString, MsgBoxStyle.OkOnly, "Load Curve Graph")
        End Try

    End Sub


    Private Sub DataGrid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
End Class
