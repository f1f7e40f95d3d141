Partial Public Class frmLoadCurve
    Inherits System.Windows.Forms.Form

    Private Sub imgStartTest_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgStartTest.MouseDown
        'The following code starts the curve test
        Dim i As Integer
        Dim j As Integer
        Dim s() As String = {""}
        Dim PowerStart As Integer
        Dim PowerEnd As Integer
        Dim PowerStep As Integer
        Dim PowerNum As Integer
        ' One element by default, used for a single power level. The multi-power branches resize
        ' it.
        Dim Pm0(0) As Decimal
        Dim PowerMultiSteps As Boolean
        Dim CurveStart As Integer
        Dim CurveEnd As Integer
        Dim CurveStep As Integer
        Dim CurvePoints As Integer
        Dim drCurrent As DataRow


        PowerMultiSteps = False
        frmMain.sndKeyClick.Play()
        SaveLoadConfig()

        ' A stored baud rate of 0 leaves the port at its current rate.
        If LoadCurveConfig(22) <> 0 Then frmMain.comBRIRODOR.BaudRate = LoadCurveConfig(22)
        If frmMain.comBRIRODOR.IsOpen = False Then frmMain.comBRIRODOR.Open()

        ' LoadCurveConfig(24) holds the input range, measure mode and averaging indexes, separated
        ' by commas. Fields missing from the saved string default to 0 for measure mode and 1 for
        ' averaging.
        s = Split(LoadCurveConfig(24), ",")
        If UBound(s) < 2 Then
            ReDim Preserve s(2)
            If s(0) Is Nothing Then s(0) = 2
            If s(1) Is Nothing Then s(1) = 0
            If s(2) Is Nothing Then s(2) = 1
        End If
        frmMain.BrirodorWrite(InputRangeCmd(s(0)))
        frmMain.BrirodorWrite(MeasureModeCmd(s(1)))
        frmMain.BrirodorWrite(AveragingCmd(s(2)))
' Removes every chart series past index 1 and loops until only two remain. Series(1) is then
' renamed for the first power level, and series for any further levels are added fresh for each
' run.
reset_chart:
        If chtPowerCurve.Series.Count > 2 Then
            chtPowerCurve.Series.Remove(chtPowerCurve.Series(2))
            GoTo reset_chart
        End If

' Columns 0 (load) and 1 (first power level) are kept. Power columns from the previous run are
' stripped so they can be rebuilt from the current settings.
reset_table:
        If dt.Columns.Count > 2 Then
            dt.Columns.Remove(dt.Columns(2))
            GoTo reset_table
        End If
        ' The table mode needs two loads because the axis minimum, maximum and unit come from the
        ' first and last entries. With a single load the unit would be 0.
        If optTableLoads.Checked And lstLoadList.Items.Count < 2 Then
            frmMain.sndError.Play()
            GalveviaMessageBox.GalveviaMsgbox("The load curve is setup for table based loads, there must be at least two loads." + vbCrLf + vbCrLf + "Enter more load settings in the load table.", MsgBoxStyle.OkOnly, "Start Load Curve")
            GoTo abort1
        End If

        'Setup User Confirmable Power Levels

        If TabControl2.SelectedIndex = 1 Then
            If (lstPowerList.Items.Count = 0) And optListPower.Checked Then
                frmMain.sndError.Play()
                GalveviaMessageBox.GalveviaMsgbox("The load curve is setup for power list mode, but the list is empty." + vbCrLf + vbCrLf + "Enter some DUT power settings in the power list.", MsgBoxStyle.OkOnly, "Start Load Curve")
                GoTo abort1
            End If
            PowerMultiSteps = True

            If optListPower.Checked Then
                ReDim Pm0(lstPowerList.Items.Count - 1)
                ' Column 1 and Series(1) take the first power level's name so the chart series
                ' stays bound to that column.
                dt.Columns(1).ColumnName = lstPowerList.Items(0) & "W"
                CType(Me.chtPowerCurve.Series(1), Resco.Controls.CompactChart.SeriesByColumn).ColumnName = lstPowerList.Items(0) & "W"
                For i = 0 To UBound(Pm0)
                    Pm0(i) = lstPowerList.Items(i)
                    If i > 0 Then
                        dt.Columns.Add(Pm0(i) & "W", System.Type.GetType("System.String"))
                        ' Only the first 20 power levels are plotted (Series(1) plus 19 added
                        ' series). The table still gets a column for every level.
                        If i < 20 Then
                            Dim NewSeries As New Resco.Controls.CompactChart.SeriesByColumn
                            NewSeries.Color = System.Drawing.Color.Red
                            NewSeries.DisplayType = Resco.Controls.CompactChart.SeriesDisplay.Line
                            NewSeries.ColumnName = Pm0(i) & "W"
                            chtPowerCurve.Series.Add(NewSeries)
                        End If
                    End If
                Next
            Else
                If optPowerByWatts.Checked Then
                    PowerStart = imgMultiPowerStart.TextDefault
                    PowerEnd = imgMultiPowerEnd.TextDefault
                    PowerStep = imgMultiPowerStepWatts.TextDefault
                    ' PowerNum is a count of steps, so Pm0 holds PowerNum + 1 levels. For example,
                    ' 10 to 50 W in 10 W steps gives 4 steps and the levels 10, 20, 30, 40 and 50.
                    PowerNum = Math.Ceiling((PowerEnd - PowerStart) / PowerStep)
                Else
                    PowerStart = imgMultiPowerStart.TextDefault
                    PowerEnd = imgMultiPowerEnd.TextDefault
                    PowerNum = imgMultiPowerStepNum.TextDefault
                    ' The quotient is stored in an Integer, so the step is rounded to whole watts
                    ' with a minimum of 1 W. For example, 10 to 50 W with 4 steps gives 10 W.
                    PowerStep = (CDec(PowerEnd) - CDec(PowerStart)) / CDec(PowerNum)
                    If PowerStep < 1 Then PowerStep = 1
                End If
                ' Levels stop at PowerEnd as the loads stop at CurveEnd: the steps are rounded, so
                ' the last level is clamped to PowerEnd and no level is repeated (each is a column).
                ReDim Pm0(Math.Min(PowerNum, Math.Ceiling((PowerEnd - PowerStart) / PowerStep)))
                dt.Columns(1).ColumnName = PowerStart & "W"
                CType(Me.chtPowerCurve.Series(1), Resco.Controls.CompactChart.SeriesByColumn).ColumnName = PowerStart & "W"
                For i = 0 To UBound(Pm0)
                    Pm0(i) = Math.Min(PowerStart + (i * PowerStep), PowerEnd)
                    If i > 0 Then
                        dt.Columns.Add(Pm0(i) & "W", System.Type.GetType("System.String"))
                        If i < 20 Then
                            Dim NewSeries As New Resco.Controls.CompactChart.SeriesByColumn
                            NewSeries.Color = System.Drawing.Color.Red
                            NewSeries.DisplayType = Resco.Controls.CompactChart.SeriesDisplay.Line
                            NewSeries.ColumnName = Pm0(i) & "W"
                            chtPowerCurve.Series.Add(NewSeries)
                        End If
                    End If
                Next
            End If
        Else
            dt.Columns(1).ColumnName = imgSinglePower.TextDefault & "W"
            CType(Me.chtPowerCurve.Series(1), Resco.Controls.CompactChart.SeriesByColumn).ColumnName = imgSinglePower.TextDefault & "W"
        End If

        If AbortTest Then
            Exit Sub
        End If
        imgAbort.TextDefault = "Abort Test"

        cmdMain.Visible = False
        imgSave.Visible = False
        imgView.Visible = False
        imgView.Checked = False
        txtResponse.Visible = True
        DataGrid1.Visible = False
        ' Clear removes only the rows. The power columns built above stay in place.
        dt.Clear()
        chtPowerCurve.LineChart.MainAxis.FormatString = "{0}"
        chtPowerCurve.LineChart.PrimaryAxis.FormatString = "{0}"

        DataGrid1.Visible = False
        txtResponse.Text = ""
        AbortTest = False
        pnlCurveGraph.Visible = True
        pnlCurveConfig.Visible = False
        pnlCurveMenu.Visible = False
        'Send Command Script to the DUT 
        'or send configuration information to CONMED generator
        If TriggerConfig(0) = 2 Then
            'send configuration information to CONMED generator
            If TriggerConfig(1) = 0 And TriggerConfig(2) = 1 Then
                frmMain.fRunSequence.SendViperScript(LoadCurveConfig(20), pnlDutUpdate, pgbConfigureDUT)
            End If

            ' LoadCurveConfig(22) was already applied to comBRIRODOR above, so setting 19200 here does
            ' not change the port rate for this run.
            If TriggerConfig(1) = 1 Then
                LoadCurveConfig(21) = cboDutOutput.SelectedIndex
                LoadCurveConfig(22) = 19200

                Select Case TriggerConfig(2)
                    Case 0
                        'on;spd=4hz
                        BuildCONMEDCommand()
                    Case 1
                        'on;hvdc=150v  
                        BuildCONMEDCommand()
                End Select


            End If
            If DutCommand(0) <> "" Then
                If TriggerConfig(1) = 1 Then
                    'Send stored configuration for CONMED generator
                    ConfigureCONMEDGenerator()
                Else
                    'Split the command into to lines based on a presence of delimiter - \r\n (CrLf)
                    s = Split(DutCommand(0), vbCrLf)
                    For j = 0 To UBound(s)
                        frmMain.DutWrite(s(j), True)
                    Next
                End If
            End If
        End If

        ' In single-power mode the power level is set once here. In multi-power mode it is set
        ' again for each reading inside the loop.
        If PowerMultiSteps = False Then
            'Set presence of just single power step for the single load and display power level in the "X" axis label
            SetPowerLevel(imgSinglePower.TextDefault)
        End If


        If AbortTest = True Then
            GoTo abort1
        End If

        Me.Refresh()

        If optStepLoads.Checked = True Then
            'Format and run the test sequence using the load step parameters
            'Create new table for output data
            If optStepByOhms.Checked = True Then
                'Setup the start, end and step
                CurveStart = imgFirstLoad.TextDefault
                CurveEnd = imgLastLoad.TextDefault
                CurveStep = imgStepOhms.TextDefault
                CurvePoints = Math.Ceiling((CurveEnd - CurveStart) / CurveStep)
            Else
                CurveStart = imgFirstLoad.TextDefault
                CurveEnd = imgLastLoad.TextDefault
                ' Same rule as the power steps: the step is rounded to whole ohms with a 1 ohm
                ' minimum, and CurvePoints is the requested step count.
                CurveStep = (CDec(imgLastLoad.TextDefault) - CDec(imgFirstLoad.TextDefault)) / CDec(imgStepNum.TextDefault)
                If CurveStep < 1 Then CurveStep = 1 'minimum step 1 ohm
                CurvePoints = CInt(imgStepNum.TextDefault)
            End If
            Dim Load As Integer = CurveStart
            For i = 1 To CurvePoints + 1
                drCurrent = dt.NewRow()
                ' Row loads are clamped to CurveEnd because CurvePoints is rounded up. For example,
                ' 100 to 350 ohms in 100-ohm steps gives 3, so the loads are 100, 200, 300 and
                ' 400, and 400 becomes 350.
                drCurrent(0) = CurveStart + ((i - 1) * CurveStep)
                If drCurrent(0) > CurveEnd Then
                    drCurrent(0) = CurveEnd
                End If
                dt.Rows.Add(drCurrent)
            Next
            chtPowerCurve.DataSource = dt
            chtPowerCurve.LineChart.MainAxis.Minimum = CurveStart
            chtPowerCurve.LineChart.MainAxis.Maximum = CurveEnd

            chtPowerCurve.LineChart.PrimaryAxis.AxisComputation = Resco.Controls.CompactChart.AxisComputation.Automatic

            ' The load axis is divided into about five units. For example, a range of 0 to 500
            ' ohms gives a unit of 100.
            chtPowerCurve.LineChart.MainAxis.Unit = (CurveEnd - CurveStart) / 5

            chtPowerCurve.LineChart.PrimaryAxis.CrossingValue = 0
            chtPowerCurve.LineChart.MainAxis.CrossingValue = 0
            chtPowerCurve.LineChart.MainAxis.FormatString = "{0}"
            chtPowerCurve.LineChart.PrimaryAxis.FormatString = "{0}"
            Me.Refresh()

            Dim RowCount As Integer = 0
            For i = 0 To CurvePoints
                frmMain.SetLoadValue(Format(Load, "0"))
                If PowerMultiSteps Then
                    'Run Multi Power level Cycle test
                    For j = 0 To UBound(Pm0)
                        SetPowerLevel(Pm0(j))
                        ' Column j + 1 holds power level j because column 0 holds the load.
                        dt.Rows(RowCount)(j + 1) = GetPowerMeasurement(Pm0(j), Format(Load, "0"))
                        Me.Refresh()
                        If j < UBound(Pm0) Then
                            ' The wait pumps messages so that an Abort click is handled during the
                            ' settle delay. Masking with Integer.MaxValue keeps the tick values
                            ' non-negative, and the difference, masked the same way, carries across
                            ' a wrap.
                            Dim Now As Integer = System.Environment.TickCount And Integer.MaxValue
                            Do While (((System.Environment.TickCount And Integer.MaxValue) - Now) And Integer.MaxValue) < ReadingDelay
                                System.Windows.Forms.Application.DoEvents()
                                If AbortTest Then
                                    GoTo abort1
                                End If
                            Loop
                        End If
                        If AbortTest Then
                            GoTo abort1
                        End If
                    Next
                Else
                    'Run Single Power level cycle test
                    dt.Rows(RowCount)(1) = GetPowerMeasurement(imgSinglePower.TextDefault, Format(Load, "0"))
                    Me.Refresh()
                    If AbortTest Then Exit For
                End If
                ' Load is advanced and clamped the same way as the row values, so the load set on
                ' the analyzer matches the load shown in column 0 of the row.
                Load = Load + CurveStep
                If Load > CurveEnd Then
                    Load = CurveEnd
                End If
                RowCount = RowCount + 1
                If Load <= CurveEnd Then
                    Dim Now As Integer = System.Environment.TickCount And Integer.MaxValue
                    Do While (((System.Environment.TickCount And Integer.MaxValue) - Now) And Integer.MaxValue) < ReadingDelay
                        System.Windows.Forms.Application.DoEvents()
                        If AbortTest Then
                            GoTo abort1
                        End If
                    Loop
                End If
                If AbortTest Then Exit For
            Next

        Else
            'Run the test sequence From the Load Table
            For i = 0 To lstLoadList.Items.Count - 1
                drCurrent = dt.NewRow()
                drCurrent(0) = lstLoadList.Items(i)
                dt.Rows.Add(drCurrent)
            Next

            chtPowerCurve.DataSource = dt
            ' The axis range comes from the first and last list entries, not from the smallest and
            ' largest loads.
            chtPowerCurve.LineChart.MainAxis.Minimum = CDec(lstLoadList.Items(0))
            chtPowerCurve.LineChart.MainAxis.Maximum = CDec(lstLoadList.Items(lstLoadList.Items.Count - 1))

            chtPowerCurve.LineChart.PrimaryAxis.AxisComputation = Resco.Controls.CompactChart.AxisComputation.Automatic

            chtPowerCurve.LineChart.MainAxis.Unit = (CDec(lstLoadList.Items(lstLoadList.Items.Count - 1)) - CDec(lstLoadList.Items(0))) / 5

            chtPowerCurve.LineChart.PrimaryAxis.CrossingValue = 0
            chtPowerCurve.LineChart.MainAxis.CrossingValue = 0
            chtPowerCurve.LineChart.MainAxis.FormatString = "{0}"
            chtPowerCurve.LineChart.PrimaryAxis.FormatString = "{0}"
            Me.Refresh()

            For i = 0 To (lstLoadList.Items.Count - 1)
                frmMain.SetLoadValue(Format(CDec(lstLoadList.Items(i)), "0"))
                If PowerMultiSteps = True Then
                    'Run Multi Power level Cycle test
                    For j = 0 To UBound(Pm0)
                        SetPowerLevel(Pm0(j))
                        dt.Rows(i)(j + 1) = GetPowerMeasurement(Pm0(j), Format(CDec(lstLoadList.Items(i)), "0"))
                        Me.Refresh()
                        If AbortTest Then
                            GoTo abort1
                        End If
                        If j <> UBound(Pm0) Then
                            Dim Now As Integer = System.Environment.TickCount And Integer.MaxValue
                            Do While (((System.Environment.TickCount And Integer.MaxValue) - Now) And Integer.MaxValue) < ReadingDelay
                                System.Windows.Forms.Application.DoEvents()
                                If AbortTest Then
                                    GoTo abort1
                                End If
                            Loop
                        End If
                        If AbortTest Then
                            GoTo abort1
                        End If
                    Next
                Else
                    'Run Single Power level cycle test
                    dt.Rows(i)(1) = GetPowerMeasurement(imgSinglePower.TextDefault, Format(CDec(lstLoadList.Items(i)), "0"))
                    Me.Refresh()
                    If AbortTest Then Exit For
                End If
                If i <> lstLoadList.Items.Count - 1 Then
                    Dim Now As Integer = System.Environment.TickCount And Integer.MaxValue
                    Do While (((System.Environment.TickCount And Integer.MaxValue) - Now) And Integer.MaxValue) < ReadingDelay
                        System.Windows.Forms.Application.DoEvents()
                        If AbortTest Then
                            GoTo abort1
                        End If
                    Loop
                End If
                If AbortTest Then Exit For
            Next
        End If
' This label is reached after normal completion, after a failed list check and after an abort, so
' the footswitch command and the DUT reset script run on every path.
abort1:
        pnlLoadCurveTriggerDelay.Visible = False

        'Reset selected DUT to power up condition

        frmMain.BrirodorWrite("syst:foot 0")
        If TriggerConfig(0) = 2 Then
            If DutCommand(4) <> "" Then
                'Split the command into lines based on the Chr(2) delimiter
                s = Split(DutCommand(4), Chr(2))
                For j = 0 To UBound(s)
                    'Decide on presence of the command "quit" to wait or skip for a response
                    If InStr(s(j), "quit") <> 0 Then
                        'Pass "quit" command without a wait
                        frmMain.DutWrite(s(j), False)
                    Else
                        frmMain.DutWrite(s(j), True)
                    End If
                Next
            End If
        End If

        txtResponse.Text = txtResponse.Text & "Load Curve Test Complete!"
        txtResponse.Focus()
        txtResponse.SelectionStart = Len(txtResponse.Text)
        txtResponse.ScrollToCaret()
        imgSave.Visible = True
        imgView.Visible = True
        txtResponse.Visible = False
        ' Each column is 51 pixels wide plus 23 for the row header. Above 9 rows, 25 more pixels
        ' are added for the vertical scroll bar. For example, 3 columns and 12 rows give 201
        ' pixels, so Left is 119.
        If dt.Rows.Count > 9 Then
            DataGrid1.Width = 51 * dt.Columns.Count + 48
        Else
            DataGrid1.Width = 51 * dt.Columns.Count + 23
        End If
        ' The grid is capped at 295 pixels and right-aligned within a 320-pixel width.
        If DataGrid1.Width > 295 Then DataGrid1.Width = 295
        DataGrid1.Left = 320 - DataGrid1.Width
        DataGrid1.DataSource = dt
        DataGrid1.Visible = False
        imgView.Checked = False

        cmdMain.Visible = True
        AbortTest = False
        imgAbort.TextDefault = "Close"
        Me.Refresh()
    End Sub


    ''' <summary>
    ''' Brings the DUT to the power level of the next readings: a known model gets its power
    ''' command (DutCommand(1); a CONMED generator its binary frame), a manual setup with RS-232 the
    ''' user's commands (DutCommand(0)). Otherwise the operator sets the generator and taps
    ''' Continue on pnlSetBRIRODOR.
    ''' </summary>
    Private Sub SetPowerLevel(ByVal power As String)
        If TriggerConfig(0) = 2 And TriggerConfig(1) = 1 Then
            SetCONMEDPowerLevel(power)
        ElseIf TriggerConfig(0) = 2 Then
            SendDutCommand(DutCommand(1), power)
        ElseIf TriggerConfig(0) = 1 And LoadCurveConfig(22) <> 0 Then
            SendDutCommand(DutCommand(0), power)
        Else
            lblSetPower.Text = power & " W"
            ESUready = False
            pnlSetBRIRODOR.Visible = True
            pnlSetBRIRODOR.BringToFront()
            Do Until ESUready Or AbortTest
                WaitReading(50)
            Loop
            pnlSetBRIRODOR.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Takes one reading of the curve, the analyzer's watts while the DUT is keyed, and logs it in
    ''' txtResponse. The operator keys the generator (pnlActivate) and releases it after the reading
    ''' (pnlDeactivate); otherwise the analyzer's foot switch output keys it (a ForceTriad its rf
    ''' on/off commands), and pnlLoadCurveTriggerDelay shows the pause before the next trigger.
    ''' </summary>
    Private Function GetPowerMeasurement(ByVal power As String, ByVal load As String) As String
        Dim Reading As String
        Dim Triad As Boolean = (TriggerConfig(0) = 2 And TriggerConfig(1) = 0 And TriggerConfig(2) = 1)
        If AbortTest Then Return ""
        pnlLoadCurveTriggerDelay.Visible = False
        If TriggerConfig(0) = 0 Then
            lblPowerSetting.Text = power & " W"
            pnlActivate.Visible = True
            pnlActivate.BringToFront()
            WaitForPower(True)
            WaitReading(1000)
            Reading = Split(frmMain.BrirodorWrite("Read:ALL?"), ",")(2)
            pnlActivate.Visible = False
            pnlDeactivate.Visible = True
            pnlDeactivate.BringToFront()
            WaitForPower(False)
            pnlDeactivate.Visible = False
        Else
            If Triad Then
                SendDutCommand(DutCommand(2), power)
            Else
                frmMain.BrirodorWrite("syst:foot " & 2 ^ LoadCurveConfig(21))
            End If
            WaitReading(1000)
            Reading = Split(frmMain.BrirodorWrite("Read:ALL?"), ",")(2)
            If Triad Then
                SendDutCommand(DutCommand(3), power)
            Else
                frmMain.BrirodorWrite("syst:foot 0")
            End If
            lblLoadCurveTriggerDelay.Text = ReadingDelay / 1000 & " Seconds"
            pnlLoadCurveTriggerDelay.Visible = True
            pnlLoadCurveTriggerDelay.BringToFront()
        End If
        ' The chart is drawn again with the reading once it is in the table: the form's Refresh does
        ' not repaint the chart inside pnlCurveGraph on Mono.
        chtPowerCurve.Invalidate()
        txtResponse.Text = txtResponse.Text & load & " Ohm, " & power & " W: " & Reading & " W" & vbCrLf
        txtResponse.SelectionStart = Len(txtResponse.Text)
        txtResponse.ScrollToCaret()
        Return Reading
    End Function

    ''' <summary>
    ''' Sends a DUT command through frmMain.DutWrite, one line per Chr(2)-separated part, with %P
    ''' replaced by the power.
    ''' </summary>
    Private Sub SendDutCommand(ByVal Command As String, ByVal power As String)
        Dim s() As String = Split(Replace(Command, "%P", power), Chr(2))
        Dim j As Integer
        For j = 0 To UBound(s)
            If s(j) <> "" Then frmMain.DutWrite(s(j), True)
        Next
    End Sub

    ''' <summary>
    ''' Waits until the analyzer sees the output applied (True) or removed (False), or the test is
    ''' aborted. Readings of at most 2.5 (field 0) and 25 mA (field 1) mean no power applied.
    ''' </summary>
    Private Sub WaitForPower(ByVal Applied As Boolean)
        Dim DataBlock() As String
        Do Until AbortTest
            DataBlock = Split(frmMain.BrirodorWrite("Read:ALL?"), ",")
            If (CDec(DataBlock(0)) > 2.5 Or CDec(DataBlock(1)) > 25) = Applied Then Exit Do
            WaitReading(250)
        Loop
    End Sub

    ''' <summary>Pumps messages for the given milliseconds, so that Abort is handled, or until the test is aborted.</summary>
    Private Sub WaitReading(ByVal Delay As Integer)
        Dim Now As Integer = System.Environment.TickCount And Integer.MaxValue
        Do While (((System.Environment.TickCount And Integer.MaxValue) - Now) And Integer.MaxValue) < Delay And Not AbortTest
            System.Windows.Forms.Application.DoEvents()
            System.Threading.Thread.Sleep(10)
        Loop
    End Sub

End Class
