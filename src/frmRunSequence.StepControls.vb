Partial Public Class frmRunSequence
    Inherits System.Windows.Forms.Form

#Region "UI CODE" '****************************************************

    ''' <summary>
    ''' Returns the screen to its base state: the load panel and every connection picture hidden,
    ''' and all option buttons unchecked. Nothing is toggled, so calling it twice leaves the same
    ''' result.
    ''' </summary>
    Private Sub HideOptions()
        'Even if the panels are not visible we need to set the image buttons false 
        'so they will activate when their button is pressed.

        pnlLoadConfig.Visible = False
        imgLoad.Checked = False
        imgLeakageSelect.Checked = False
        imgRange.Checked = False
        imgPulsed.Checked = False
        imgAveraging.Checked = False
        imgDisplayMode.Checked = False
        imgShowConnection.Checked = False

        ' Both the original and the NewLB leakage pictures are hidden, so whichever set was last
        ' shown is cleared.
        pctLeakage1a.Visible = False
        pctLeakage1B.Visible = False
        pctLeakage2.Visible = False
        pctLeakage2NewLB.Visible = False
        pctLeakage3.Visible = False
        pctLeakage3NewLB.Visible = False
        pctRfMeasure.Visible = False

    End Sub

#End Region

    ''' <summary>
    ''' Shows the completion panel: lblSequenceResults tells whether every step passed (field 0 of a
    ''' result is "True" for a pass, as the reports read it). The run is over, so leaving it no
    ''' longer asks (imgAbortSequence reads "Exit", as the CQM screen's last step does).
    ''' </summary>
    Public Sub ShowTestResults()
        tmrRead.Enabled = False
        tmrAutoCapture.Enabled = False
        HideOptions()
        lblSequenceResults.Text = "Autosequence Passed"
        For Each StepResult As String In AutoSequenceResults
            If Split(StepResult, Chr(1))(0) <> "True" Then lblSequenceResults.Text = "Autosequence Failed"
        Next
        imgAbortSequence.TextDefault = "Exit"
        pnlComplete.Visible = True
        pnlComplete.BringToFront()
    End Sub

    ''' <summary>
    ''' The reading of a capture: the keyed output is given ReadingDelay to settle, every field is
    ''' read once (Read:ALL?, 16 fields) and the analyzer's foot switch output is released.
    ''' </summary>
    Private Function GetRfMeasurement() As String()
        WaitReading(ReadingDelay)
        While frmMain.ComoActive : Application.DoEvents() : End While
        GetRfMeasurement = Split(frmMain.BrirodorWrite("Read:ALL?"), ",")
        frmMain.BrirodorWrite("syst:foot 0")
    End Function

    ''' <summary>
    ''' Runs the step's load curve as the load curve screen runs its own, from the step's fields:
    ''' loads from field 4 to 5 by ohms (7) or a number of steps (8), or the list of field 9
    ''' (field 3 = 1); one power (field 11), powers from 12 to 13 by watts (15) or a number of steps
    ''' (16), or the list of field 17 (field 10 = 0, 1, 2). For each load SetLoadValue, for each
    ''' power SetPowerLevel and GetPowerMeasurement, ReadingDelay apart, drawn on chtPowerCurve. The
    ''' readings become the step's result (field 2 the column names, then a row "load,watts..." per
    ''' load) for the operator to pass or fail. Abort, Next and Previous stop it (AbortTest).
    ''' </summary>
    Private Sub imgStartCurve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgStartCurve.Click, imgRerunCurve.Click
        Dim Loads(), Powers() As String
        Dim CurveStep As Integer = SequenceStep
        Dim i, j As Integer
        If LoadCurveRunning Then Exit Sub
        frmMain.sndKeyClick.Play()
        HideOptions()
        Loads = CurvePoints(CurrentStep(3) = "1", CurrentStep(9), CurrentStep(4), CurrentStep(5), CurrentStep(6) = "1", CurrentStep(7), CurrentStep(8))
        If CurrentStep(10) = "0" Then
            Powers = New String() {CurrentStep(11)}
        Else
            Powers = CurvePoints(CurrentStep(10) = "2", CurrentStep(17), CurrentStep(12), CurrentStep(13), CurrentStep(14) = "1", CurrentStep(15), CurrentStep(16))
        End If
        ' The result starts with the loads alone, so LoadChartFromSequence lays out the chart and
        ' the table whose power columns the readings fill.
        Dim Result As New List(Of String)(New String() {"", txtStepNotes.Text, "Load," & Join(Powers, "W,") & "W"})
        Result.AddRange(Loads)
        AutoSequenceResults(CurveStep) = Join(Result.ToArray(), Chr(1))
        LoadChartFromSequence(CurveStep)
        chkStepPass.Checked = False
        chkStepFail.Checked = False
        pnlStartCurve.Visible = False
        imgRerunCurve.Visible = False
        imgView.Visible = False
        optStepShowMeter.Checked = True
        txtResponse.Text = ""
        txtResponse.Visible = True
        AbortTest = False
        LoadCurveRunning = True
        Me.Refresh()

        ' With one power the DUT is set once; with more, before each reading.
        If UBound(Powers) = 0 Then SetPowerLevel(Powers(0))
        For i = 0 To UBound(Loads)
            If AbortTest Then Exit For
            frmMain.SetLoadValue(Format(CDec(Loads(i)), "0"))
            For j = 0 To UBound(Powers)
                If UBound(Powers) > 0 Then SetPowerLevel(Powers(j))
                If AbortTest Then Exit For
                dt.Rows(i)(j + 1) = GetPowerMeasurement(Powers(j), Loads(i))
                ' The chart is drawn again with the reading (the form's Refresh does not reach it on Mono).
                chtPowerCurve.Invalidate()
                Me.Refresh()
                If i < UBound(Loads) Or j < UBound(Powers) Then WaitReading(ReadingDelay)
            Next
        Next
        frmMain.BrirodorWrite("syst:foot 0")
        pnlLoadCurveTriggerDelay.Visible = False
        LoadCurveRunning = False
        ' An abort has already set up the screen again (or another step): the readings are dropped.
        If AbortTest Then Exit Sub
        For i = 0 To UBound(Loads)
            Result(i + 3) = String.Join(",", dt.Rows(i).ItemArray)
        Next
        AutoSequenceResults(CurveStep) = Join(Result.ToArray(), Chr(1))
        LoadChartFromSequence(CurveStep)
        txtResponse.Visible = False
        imgView.Visible = True
    End Sub

    ''' <summary>
    ''' The loads or powers of a curve step: the comma list of Values, or First to Last by StepSize
    ''' or in Count steps (the step rounded to whole units, at least 1), clamped to Last with none
    ''' repeated.
    ''' </summary>
    Private Function CurvePoints(ByVal IsList As Boolean, ByVal Values As String, ByVal First As String, ByVal Last As String, ByVal ByCount As Boolean, ByVal StepSize As String, ByVal Count As String) As String()
        If IsList Then Return Split(Values, ",")
        If ByCount Then
            StepSize = Math.Max(1, CInt((CDec(Last) - CDec(First)) / CDec(Count)))
        Else
            Count = Math.Ceiling((CDec(Last) - CDec(First)) / CDec(StepSize))
        End If
        Dim Points(Math.Min(CInt(Count), Math.Ceiling((CDec(Last) - CDec(First)) / CDec(StepSize)))) As String
        For i As Integer = 0 To UBound(Points)
            Points(i) = Math.Min(CDec(First) + i * CDec(StepSize), CDec(Last))
        Next
        Return Points
    End Function

    ''' <summary>
    ''' Brings the DUT to a power level of the curve: a CONMED generator gets its frame, a known
    ''' model its power command (DutCommand(1)), a manual setup with RS-232 (field 22) the user's
    ''' commands (DutCommand(0)), %P standing for the power. Otherwise the operator sets the
    ''' generator and taps Continue on pnlSetBRIRODOR.
    ''' </summary>
    Private Sub SetPowerLevel(ByVal power As String)
        If TriggerConfig(0) = 2 And TriggerConfig(1) = 1 Then
            SetCONMEDPowerLevel(power)
        ElseIf TriggerConfig(0) = 2 Then
            SendDutCommand(DutCommand(1), power)
        ElseIf TriggerConfig(0) = 1 And CDbl(CurrentStep(22)) <> 0 Then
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
    ''' One reading of the curve, the analyzer's watts while the DUT is keyed, logged in
    ''' txtResponse. With the operator as trigger pnlActivate asks to key the generator and
    ''' pnlDeactivate to release it, each until the analyzer sees it; otherwise the analyzer's
    ''' foot switch output (field 21) keys it, or a ForceTriad its rf on/off commands
    ''' (DutCommand(2)/(3)), and pnlLoadCurveTriggerDelay shows the pause to the next trigger.
    ''' </summary>
    Private Function GetPowerMeasurement(ByVal power As String, ByVal load As String) As String
        Dim Triad As Boolean = (TriggerConfig(0) = 2 And TriggerConfig(1) = 0 And TriggerConfig(2) = 1)
        pnlLoadCurveTriggerDelay.Visible = False
        If TriggerConfig(0) = 0 Then
            lblPowerSetting.Text = power & " W"
            pnlActivate.Visible = True
            pnlActivate.BringToFront()
            WaitForPower(True)
        ElseIf Triad Then
            SendDutCommand(DutCommand(2), power)
        Else
            frmMain.BrirodorWrite("syst:foot " & 2 ^ CDbl(CurrentStep(21)))
        End If
        WaitReading(1000)
        GetPowerMeasurement = Split(frmMain.BrirodorWrite("Read:ALL?"), ",")(2)
        If TriggerConfig(0) = 0 Then
            pnlActivate.Visible = False
            pnlDeactivate.Visible = True
            pnlDeactivate.BringToFront()
            WaitForPower(False)
            pnlDeactivate.Visible = False
        Else
            If Triad Then SendDutCommand(DutCommand(3), power) Else frmMain.BrirodorWrite("syst:foot 0")
            lblLoadCurveTriggerDelay.Text = ReadingDelay / 1000 & " Seconds"
            pnlLoadCurveTriggerDelay.Visible = True
            pnlLoadCurveTriggerDelay.BringToFront()
        End If
        txtResponse.AppendText(load & " Ohms, " & power & " W: " & GetPowerMeasurement & " W" & vbCrLf)
    End Function

    ''' <summary>
    ''' Sends a stored DUT command, one DutWrite per line (CR LF or Chr(2) between lines), with %P
    ''' replaced by the power.
    ''' </summary>
    Private Sub SendDutCommand(ByVal Command As String, ByVal power As String)
        Dim Commands() As String = Split(Replace(Replace(Command, Chr(2), vbCrLf), "%P", power), vbCrLf)
        For i As Integer = 0 To UBound(Commands)
            If Commands(i) <> "" Then frmMain.DutWrite(Commands(i), True)
        Next
    End Sub

    ''' <summary>
    ''' Waits until the analyzer sees the output applied (True) or removed (False), or the curve is
    ''' aborted. Readings of at most 2.5 (field 0) and 25 mA (field 1) mean no power applied.
    ''' </summary>
    Private Sub WaitForPower(ByVal Applied As Boolean)
        Dim Reading() As String
        Do Until AbortTest
            Reading = Split(frmMain.BrirodorWrite("Read:ALL?"), ",")
            If (CDec(Reading(0)) > 2.5 Or CDec(Reading(1)) > 25) = Applied Then Exit Do
            WaitReading(250)
        Loop
    End Sub

    ''' <summary>Pumps messages for Delay ms, so that Abort is taken, or until the step is aborted.</summary>
    Private Sub WaitReading(ByVal Delay As Integer)
        Dim Start As Integer = System.Environment.TickCount And Integer.MaxValue
        Do While (((System.Environment.TickCount And Integer.MaxValue) - Start) And Integer.MaxValue) < Delay And Not AbortTest
            Application.DoEvents()
            System.Threading.Thread.Sleep(10)
        Loop
    End Sub

    Private Sub imgContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgContinue.Click
        frmMain.sndKeyClick.Play()
        ' SetPowerLevel clears the flag and waits for it.
        ESUready = True
    End Sub

    Private Sub imgView_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgView.MouseDown
        frmMain.sndKeyClick.Play()
        ' Each tap shows or hides the curve's table; the button stays down while it shows.
        DataGrid1.Visible = Not DataGrid1.Visible
        imgView.Checked = DataGrid1.Visible
        DataGrid1.BringToFront()
    End Sub

    Private Sub DataGrid1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGrid1.DoubleClick
        'hide the datagrid
        frmMain.sndKeyClick.Play()
        DataGrid1.Visible = False
        imgView.Checked = False
    End Sub

    ''' <summary>
    ''' The readings of an RF step's capture are graded by its limits; the operator may pass or
    ''' fail it only when the step allows it (field 24, option 1). Pass and Fail exclude each other.
    ''' </summary>
    Private Sub chkStepPass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkStepPass.Click, chkStepFail.Click
        Dim Choice As Resco.Controls.OutlookControls.ImageButton = CType(sender, Resco.Controls.OutlookControls.ImageButton)
        If CurrentStep(0) = "1" And StepOptions(1) <> "1" Then
            frmMain.sndError.Play()
            Choice.Checked = Not Choice.Checked
            Exit Sub
        End If
        frmMain.sndKeyClick.Play()
        If Choice.Checked Then
            chkStepPass.Checked = (Choice Is chkStepPass)
            chkStepFail.Checked = (Choice Is chkStepFail)
        End If
    End Sub

    Private Sub imgAttach_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAttach.Click
        frmMain.sndKeyClick.Play()
        HideOptions()
        pnlNotes.Visible = True
        pnlNotes.BringToFront()
        txtStepNotes.Focus()
    End Sub

    ''' <summary>The notes are field 1 of the step's result, saved and printed with it.</summary>
    Private Sub imgNotesDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgNotesDone.Click
        frmMain.sndKeyClick.Play()
        Dim StepResults() As String = Split(AutoSequenceResults(SequenceStep), Chr(1))
        StepResults(1) = txtStepNotes.Text
        AutoSequenceResults(SequenceStep) = Join(StepResults, Chr(1))
        pnlNotes.Visible = False
    End Sub

    Private Sub imgNotesClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgNotesClear.Click
        frmMain.sndKeyClick.Play()
        txtStepNotes.Text = ""
    End Sub

    ''' <summary>
    ''' Show Text lays the step's instructions over its meter (RF step) or curve (load curve step);
    ''' Show Meter takes them away.
    ''' </summary>
    Private Sub optStepShowMeter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optStepShowMeter.CheckedChanged, optStepShowText.CheckedChanged
        frmMain.sndOptSelect.Play()
        pnlStepRfMeasureInstructions.Visible = optStepShowText.Checked
        pnlStepLoadCurveInstructions.Visible = optStepShowText.Checked
        pnlStepRfMeasureInstructions.BringToFront()
        pnlStepLoadCurveInstructions.BringToFront()
    End Sub

    Private Sub imgLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgLoad.Click
        frmMain.sndKeyClick.Play()
        ' A second tap closes the load panel; imgLoadOK applies what was changed.
        Dim Showing As Boolean = pnlLoadConfig.Visible
        HideOptions()
        If Showing Then Exit Sub
        imgLoad.Checked = True
        pnlLoadConfig.Visible = True
        pnlLoadConfig.BringToFront()
    End Sub

    ''' <summary>
    ''' Leakage test, averaging, range, input mode and screen are the step's own settings: a tap
    ''' only closes what is open and sounds an error, as a fixed load does.
    ''' </summary>
    Private Sub imgAveraging_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAveraging.Click, imgRange.Click, imgPulsed.Click, imgDisplayMode.Click, imgLeakageSelect.Click
        HideOptions()
        frmMain.sndError.Play()
    End Sub

    ''' <summary>
    ''' Shows how to connect the DUT for the step's test (field 3: 0 RF measurement, 1 to 4 the
    ''' leakage tests of TestDisp); a tap on the picture or the button again hides it.
    ''' </summary>
    Private Sub imgShowConnection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgShowConnection.Click
        frmMain.sndKeyClick.Play()
        Dim Showing As Boolean = imgShowConnection.Checked
        HideOptions()
        If Showing Then Exit Sub
        imgShowConnection.Checked = True
        Dim Pictures() As PictureBox = {pctRfMeasure, pctLeakage1a, pctLeakage1B, pctLeakage2, pctLeakage3}
        If frmMain.LB_Generation <> 0 Then Pictures = New PictureBox() {pctRfMeasure, pctLeakage1a, pctLeakage1B, pctLeakage2NewLB, pctLeakage3NewLB}
        Pictures(CInt(CurrentStep(3))).Visible = True
        Pictures(CInt(CurrentStep(3))).BringToFront()
    End Sub

    Private Sub pctRfMeasure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctRfMeasure.Click, pctLeakage1a.Click, pctLeakage1B.Click, pctLeakage2.Click, pctLeakage2NewLB.Click, pctLeakage3.Click, pctLeakage3NewLB.Click
        frmMain.sndKeyClick.Play()
        HideOptions()
    End Sub

    Private Sub imgOpenCqm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgOpenCqm.Click
        frmMain.sndKeyClick.Play()
        ' LastCQM keeps the load while "Open" is shown, so closing the circuit restores it.
        If imgOpenCqm.Checked = True Then
            LastCQM = imgCqm.TextDefault
            imgCqm.TextDefault = "Open"
            imgOpenCqm.TextDefault = "Close Circuit"
        Else
            imgCqm.TextDefault = LastCQM
            imgOpenCqm.TextDefault = "Open Circuit"
        End If
        Me.Refresh()
        UpdateCQM(imgCqm.TextDefault)
    End Sub

    Private Sub pnlActivate_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlActivate.Paint, pnlConfiguring.Paint, pnlCurveGraph.Paint, pnlDeactivate.Paint, pnlDutUpdate.Paint, pnlLoadConfig.Paint, pnlLoadCurveTriggerDelay.Paint, pnlMeasureMent.Paint, pnlPrintProgress.Paint, pnlRFPower.Paint, pnlStartCurve.Paint, pnlStepCQM.Paint
        ' The black border, inset 2 pixels, of the other screens' panels.
        Dim MyData As Pen, myline As New Rectangle(2, 2, CType(sender, Panel).Width - 4, CType(sender, Panel).Height - 4)
        MyData = New Pen(Color.Black, 1)
        e.Graphics.DrawRectangle(MyData, myline)
        MyData.Dispose()
    End Sub

    ''' <summary>
    ''' The load the step's buttons make: internal, external, or both in series (the runner's twin
    ''' of the measure screen's, on its own load panel; loads the step fixes are not stored).
    ''' </summary>
    Private Sub UpdateLoadValue()
        imgIntLoad.Enabled = Not optExternal.Checked
        imgExtLoad.Enabled = Not optInternal.Checked
        If optInternal.Checked = True Then
            lblCombinedLoad.Text = CDec(imgIntLoad.TextDefault)
        ElseIf optExternal.Checked = True Then
            lblCombinedLoad.Text = CDec(imgExtLoad.TextDefault)
        Else
            lblCombinedLoad.Text = CDec(imgExtLoad.TextDefault) + CDec(imgIntLoad.TextDefault)
        End If
    End Sub

    Private Sub UpdateLoadConfig()
        frmPower.UpdateLoadConfig(imgLoad, lblCombinedLoad, imgIntLoad, imgExtLoad, optInternal, optExternal)
    End Sub

    ''' <summary>
    ''' Sends the step's measure settings (averaging field 10, input range field 8, input mode
    ''' field 7), as the measure screen sends its stored ones, then its load.
    ''' </summary>
    Private Sub UpdateMeasureMode()
        While frmMain.ComoActive = True : Application.DoEvents() : End While
        ' Pulsed input has no range choice, so the range button is hidden.
        imgRange.Visible = (CDbl(CurrentStep(7)) <> 1)
        frmMain.BrirodorWrite(AveragingCmd(CInt(CurrentStep(10))))
        frmMain.BrirodorWrite(InputRangeCmd(CInt(CurrentStep(8))))
        frmMain.BrirodorWrite(MeasureModeCmd(CInt(CurrentStep(7))))
        UpdateLoadConfig()
    End Sub

End Class
