' Builds a load-curve chart and table from one stored sequence step, moves the user forward and
' back through the steps of an automatic sequence, and adjusts a load value sent through frmMain.
' AutoSequenceResults holds one Chr(1)-delimited record per step, and element 0 of each record
' holds the step's pass/fail verdict as the text of True or False. SequenceStep indexes that array
' and the matching entry of frmMain.fAutoSeqScreen.AutoSequence, whose split fields are kept in
' CurrentStep. Each navigation handler writes the checkbox verdict into the current record before
' moving, then restores the checkboxes from the new record and starts tmrDebounce so that repeated
' clicks are ignored until its Tick fires. The CQM buttons compute a new value in
' imgCqm.TextDefault and pass it to UpdateCQM, which sends it once frmMain.ComoActive is clear.
Option Strict Off
Option Explicit On 

Imports Resco.Controls.CompactChart

Partial Public Class frmRunSequence
    Inherits System.Windows.Forms.Form


#Region "Curves"

    ''' <summary>
    ''' Expects the step record as fields split on Chr(1): field 2 is a comma-separated list of
    ''' column labels, and fields 3 onward are one comma-separated data row each. A record with
    ''' fewer than four fields leaves the chart unchanged, so at least one data row always exists
    ''' past this check.
    ''' </summary>
    Private Sub LoadChartFromSequence(ByVal StepToShow As Int32)
        Dim StepResults() As String
        Dim ColumnLabels() As String
        Dim RowValues() As String
        Dim NumXRows As Int32
        Dim NumYrows As Int32
        Dim ChartRow As DataRow
        Dim i, y As Int32

        StepResults = Split(AutoSequenceResults(StepToShow), Chr(1))
        If UBound(StepResults) < 3 Then Exit Sub
        ColumnLabels = Split(StepResults(2), ",")
        ' The first two series and the first two table columns are reused and renamed below, and
        ' everything after them is removed, so the chart never keeps columns from a previously
        ' shown step.
        While chtPowerCurve.Series.Count > 2
            chtPowerCurve.Series.Remove(chtPowerCurve.Series.Item(2))
        End While
        While dt.Columns.Count > 2
            dt.Columns.Remove(dt.Columns.Item(2))
        End While

        ' Labels "A,B,C,D" rename columns 0 and 1 to A and B, then add columns C and D, each with
        ' its own red line series bound by column name.
        For i = 0 To UBound(ColumnLabels)
            If i < 2 Then
                dt.Columns.Item(i).ColumnName = ColumnLabels(i)
                CType(chtPowerCurve.Series.Item(i), SeriesByColumn).ColumnName = ColumnLabels(i)
            Else
                Dim sbc As New SeriesByColumn
                sbc.Color = Color.Red
                sbc.DisplayType = SeriesDisplay.Line
                dt.Columns.Add(ColumnLabels(i), System.Type.GetType("System.String"))
                sbc.ColumnName = ColumnLabels(i)
                chtPowerCurve.Series.Add(sbc)
            End If
        Next i

        ' Rows from the previous step are cleared only after the columns are rebuilt; the reshaped
        ' columns are kept.
        dt.Clear()

        chtPowerCurve.LineChart.MainAxis.FormatString = "{0}"
        chtPowerCurve.LineChart.PrimaryAxis.FormatString = "{0}"

        NumXRows = UBound(StepResults)
        For i = 3 To NumXRows
            ChartRow = dt.NewRow()
            RowValues = Split(StepResults(i), ",")
            NumYrows = UBound(RowValues)
            For y = 0 To NumYrows
                ' Each value is converted with CDec, so a field that is not numeric throws out of
                ' this method.
                ChartRow(y) = CDec(RowValues(y))
            Next
            dt.Rows.Add(ChartRow)
        Next

        chtPowerCurve.DataSource = dt
        ' The X axis runs from column 0 of the first row to column 0 of the last row, so the rows
        ' are expected in ascending X order; with X from 0 to 100 the unit below is 100 / 5 = 20,
        ' giving five divisions.
        chtPowerCurve.LineChart.MainAxis.Minimum = dt.Rows(0).Item(0)
        chtPowerCurve.LineChart.MainAxis.Maximum = dt.Rows(dt.Rows.Count - 1).Item(0)
        chtPowerCurve.LineChart.PrimaryAxis.AxisComputation = AxisComputation.Automatic
        chtPowerCurve.LineChart.MainAxis.Unit = (chtPowerCurve.LineChart.MainAxis.Maximum - chtPowerCurve.LineChart.MainAxis.Minimum) / 5
        chtPowerCurve.LineChart.PrimaryAxis.CrossingValue = 0
        chtPowerCurve.LineChart.MainAxis.CrossingValue = 0
        ' The grid width is 51 pixels per column plus 23, or plus 48 when there are more than 9
        ' rows. Three columns and 12 rows give 153 + 48 = 201, capped at 295, and the grid is
        ' right-aligned to x = 320, so Left = 119.
        If dt.Rows.Count > 9 Then
            DataGrid1.Width = (51 * dt.Columns.Count) + 48
        Else
            DataGrid1.Width = (51 * dt.Columns.Count) + 23
        End If
        If DataGrid1.Width > 295 Then DataGrid1.Width = 295
        DataGrid1.Top = 0
        DataGrid1.Left = 320 - DataGrid1.Width
        DataGrid1.DataSource = dt
        ' The table starts hidden with the view toggle cleared, so the chart is what shows first.
        DataGrid1.Visible = False
        imgView.Checked = False
        imgRerunCurve.Visible = True

    End Sub

#End Region
#Region "Declarations"
    Private Sub imgNextStep_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgNextStep.MouseDown

    End Sub

#End Region

#Region "Step Navigation"
    ''' <summary>
    ''' Moves to the next step only after the current step has a verdict; on the last step it shows
    ''' the results instead of advancing. Any exception hides pnlDutUpdate and is reported in a
    ''' message box.
    ''' </summary>
    Private Sub imgNextStep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgNextStep.Click
        Dim SpecialBarcode As Boolean
        Dim StepResults() As String
        Dim TempString() As String
        Dim i As Int32

        HideOptions()

        Try
            'abort the load curve running
            If LoadCurveRunning Then
                frmMain.sndQuestion.Play()
                If GalveviaMessageBox.GalveviaMsgbox("This will abort the Load Curve, are you sure?", MsgBoxStyle.YesNo, "Abort Load Curve") = MsgBoxResult.No Then
                    imgNextStep.Checked = False
                    imgStartCurve.Checked = False
                    Exit Sub
                Else
                    imgNextStep.Checked = False
                    imgStartCurve.Checked = False
                    AbortTest = True
                    LoadCurveRunning = False
                End If
            End If

            ' A click while the debounce timer is running does nothing beyond releasing the
            ' button.
            If tmrDebounce.Enabled Then
                imgNextStep.Checked = False
                Exit Sub
            End If
            StepResults = Split(AutoSequenceResults(SequenceStep), Chr(1))
            'record step results
            If chkStepPass.Checked = True Then
                StepResults(0) = CStr(True)
                AutoSequenceResults(SequenceStep) = Join(StepResults, Chr(1))
            ElseIf chkStepFail.Checked Then
                StepResults(0) = CStr(False)
                AutoSequenceResults(SequenceStep) = Join(StepResults, Chr(1))
            Else
                frmMain.sndError.Play()
                GalveviaMessageBox.GalveviaMsgbox("You must determine whether this step has passed or failed before proceeding.", MsgBoxStyle.OkOnly, "Next Step")
                Exit Sub
            End If

            ESUready = False
            DutConfigSent = False
            'lets determine if this is the end of the sequence
            SpecialBarcode = False
            ' The flag comes from the step being left, before CurrentStep is replaced. It is
            ' compared below with the new step so that "configure.debug.exit" is sent only when
            ' moving from a step whose field 23 contains "debug.ligpower" to one whose field 23
            ' does not.
            If InStr(CurrentStep(23), "debug.ligpower") > 0 Then
                SpecialBarcode = True
            End If
            frmMain.sndKeyClick.Play()
            ' On the last step, after the results are shown, the lines of DutCommand(4) may be
            ' sent, one DutWrite per line, when TriggerConfig holds 2, 0 and 1 in its first three
            ' entries. A line containing "quit" is written with False as the second argument, and
            ' every other line with True. This path returns without starting the debounce timer.
            If SequenceStep = UBound(AutoSequenceResults) Then
                ShowTestResults()
                'should the user put it into a none radiating trigger state after test end?
                If CDbl(TriggerConfig(0)) = 2 Then
                    If CDbl(TriggerConfig(1)) = 0 And CDbl(TriggerConfig(2)) = 1 Then
                        If DutCommand(4) <> "" Then
                            TempString = Split(DutCommand(4), vbCrLf)
                            For i = 0 To UBound(TempString)
                                If InStr(TempString(i), "quit") <> 0 Then
                                    frmMain.DutWrite(TempString(i), False)
                                Else
                                    frmMain.DutWrite(TempString(i), True)
                                End If
                            Next
                        End If
                    End If
                End If
                Refresh()
                Exit Sub
            Else
                'determine information for next step
                'Sequence
                SequenceStep = SequenceStep + 1
                ' LookForViperend runs after SequenceStep is advanced but before CurrentStep is
                ' reloaded from it.
                If frmMain.ViperMode Then
                    LookForViperend()
                End If
                CurrentStep = Split(frmMain.fAutoSeqScreen.AutoSequence(SequenceStep), Chr(1))
                If InStr(CurrentStep(23), "debug.ligpower") < 1 And SpecialBarcode Then
                    frmMain.DutWrite("configure.debug.exit", True)
                End If
                SetupAutoSequenceStep()
                StepResults = Split(AutoSequenceResults(SequenceStep), Chr(1))
            End If

            ' The verdict of the new step is shown again, so returning to a step already decided
            ' keeps its pass or fail tick; an empty verdict clears both boxes.
            If StepResults(0) = CStr(True) Then
                chkStepPass.Checked = True
                chkStepFail.Checked = False
            ElseIf StepResults(0) = CStr(False) Then
                chkStepPass.Checked = False
                chkStepFail.Checked = True
            Else
                chkStepPass.Checked = False
                chkStepFail.Checked = False
            End If
            tmrDebounce.Enabled = True
        Catch ex As Exception
            pnlDutUpdate.Visible = False
            GalveviaMessageBox.GalveviaMsgbox("The following Error has occurred:" & vbCrLf & ex.ToString, MsgBoxStyle.OkOnly, "Next Autosequence Step")
        End Try
    End Sub

    ''' <summary>
    ''' Works like imgNextStep_Click in reverse, but recording a verdict is optional here, and this
    ''' handler has no exception handler. On step 0 it opens the fDutInfo dialog instead of moving
    ''' and does not start the debounce timer.
    ''' </summary>
    Private Sub imgPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgPrevious.Click
        Dim SpecialBarcode As Boolean
        Dim StepResults() As String

        frmMain.sndKeyClick.Play()
        HideOptions()

        'abort the load curve running
        If LoadCurveRunning Then
            frmMain.sndQuestion.Play()
            If GalveviaMessageBox.GalveviaMsgbox("This will abort the Load Curve, are you sure?", MsgBoxStyle.YesNo, "Abort Load Curve") = MsgBoxResult.No Then
                imgPrevious.Checked = False
                imgStartCurve.Checked = False
                Exit Sub
            Else
                imgPrevious.Checked = False
                imgStartCurve.Checked = False
                AbortTest = True
                LoadCurveRunning = False
            End If
        End If

        If tmrDebounce.Enabled Then
            imgPrevious.Checked = False
            Exit Sub
        End If
        StepResults = Split(AutoSequenceResults(SequenceStep), Chr(1))
        'record step results
        If chkStepPass.Checked = True Then
            StepResults(0) = CStr(True)
            AutoSequenceResults(SequenceStep) = Join(StepResults, Chr(1))
        ElseIf chkStepFail.Checked Then
            StepResults(0) = CStr(False)
            AutoSequenceResults(SequenceStep) = Join(StepResults, Chr(1))
        End If

        ESUready = False
        DutConfigSent = False
        If SequenceStep = 0 Then
            frmMain.fDutInfo.ShowDialog()
        Else
            SpecialBarcode = False
            If InStr(CurrentStep(23), "debug.ligpower") > 0 Then
                SpecialBarcode = True
            End If
            SequenceStep = SequenceStep - 1
            CurrentStep = Split(frmMain.fAutoSeqScreen.AutoSequence(SequenceStep), Chr(1))
            If InStr(CurrentStep(23), "debug.ligpower") < 1 And SpecialBarcode Then
                frmMain.DutWrite("configure.debug.exit", True)
            End If
            SetupAutoSequenceStep()
            StepResults = Split(AutoSequenceResults(SequenceStep), Chr(1))

            ' Next is enabled when the restored step already has a verdict. When it has none, the
            ' Enabled state is left as it was.
            If StepResults(0) = CStr(True) Then
                chkStepPass.Checked = True
                chkStepFail.Checked = False
                imgNextStep.Enabled = True
            ElseIf StepResults(0) = CStr(False) Then
                chkStepPass.Checked = False
                chkStepFail.Checked = True
                imgNextStep.Enabled = True
            Else
                chkStepPass.Checked = False
                chkStepFail.Checked = False
            End If
            tmrDebounce.Enabled = True
        End If
    End Sub

    Private Sub imgPrevious_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgPrevious.MouseDown

    End Sub

    ''' <summary>
    ''' Disabling the timer inside its own Tick makes each debounce a single interval that is
    ''' started again by the next navigation.
    ''' </summary>
    Private Sub tmrDebounce_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrDebounce.Tick
        tmrDebounce.Enabled = False
    End Sub
#End Region

#Region "CQM Controls"

    'Zero button
    Private Sub imgZero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgZero.Click
        frmMain.sndKeyClick.Play()
        ' LastCQM is not updated here, so leaving the open state later restores the load shown
        ' when the circuit was opened.
        imgCqm.TextDefault = 0
        UpdateCQM(imgCqm.TextDefault)
    End Sub

    ''' <summary>
    ''' When the load is "Open", the value saved in LastCQM is restored first, so the percentage
    ''' applies to that value. A step smaller than one unit becomes +1: 50 at 1% gives 50 × 0.01 =
    ''' 0.5, so the result is 51. Otherwise the value is scaled and truncated: 155 at 10% gives
    ''' Int(170.5) = 170.
    ''' </summary>
    Private Sub imgPercentUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgPercentUp.Click

        frmMain.sndKeyClick.Play()
        If imgCqm.TextDefault = "Open" Then
            imgOpenCqm.Checked = False
            imgOpenCqm.TextDefault = "Open Circuit"
            imgCqm.TextDefault = LastCQM
        End If
        If CDbl(imgCqm.TextDefault) * (CDbl(imgPercentChange.TextDefault) / 100) < 1 Then
            imgCqm.TextDefault = CDbl(imgCqm.TextDefault) + 1
        Else
            imgCqm.TextDefault = Int(CDbl(imgCqm.TextDefault) * (1 + CDbl(imgPercentChange.TextDefault) / 100))
        End If

        UpdateCQM(imgCqm.TextDefault)
    End Sub

    Private Sub imgOhmsDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgOhmsDown.Click
        frmMain.sndKeyClick.Play()
        If imgCqm.TextDefault = "Open" Then
            imgOpenCqm.Checked = False
            imgOpenCqm.TextDefault = "Open Circuit"
            imgCqm.TextDefault = LastCQM
        End If

        ' The value never goes below 0: 3 minus a step of 5 becomes 0.
        imgCqm.TextDefault = CDbl(imgCqm.TextDefault) - CDbl(imgOhmsChange.TextDefault)
        If CDbl(imgCqm.TextDefault) < 0 Then
            imgCqm.TextDefault = 0
        End If

        UpdateCQM(imgCqm.TextDefault)
    End Sub

    Private Sub imgOhmsUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgOhmsUp.Click
        frmMain.sndKeyClick.Play()
        If imgCqm.TextDefault = "Open" Then
            imgOpenCqm.Checked = False
            imgOpenCqm.TextDefault = "Open Circuit"
            imgCqm.TextDefault = LastCQM
        End If

        ' Unlike the decrease, this has no upper limit.
        imgCqm.TextDefault = CDec(imgCqm.TextDefault) + CDec(imgOhmsChange.TextDefault)
        UpdateCQM(imgCqm.TextDefault)
    End Sub

    Private Sub imgRunPercentDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgRunPercentDown.Click
        frmMain.sndKeyClick.Play()
        If imgCqm.TextDefault = "Open" Then
            imgOpenCqm.Checked = False
            imgOpenCqm.TextDefault = "Open Circuit"
            imgCqm.TextDefault = LastCQM
        End If
        ' This mirrors imgPercentUp_Click: 50 at 1% becomes 49, and 155 at 10% becomes Int(139.5)
        ' = 139. Both branches are clamped at 0, which also covers a percentage above 100.
        If CDbl(imgCqm.TextDefault) * (CDbl(imgPercentChange.TextDefault) / 100) < 1 Then
            imgCqm.TextDefault = CDbl(imgCqm.TextDefault) - 1
            If CDbl(imgCqm.TextDefault) < 0 Then
                imgCqm.TextDefault = 0
            End If
        Else
            imgCqm.TextDefault = Int(CDbl(imgCqm.TextDefault) * (1 - CDbl(imgPercentChange.TextDefault) / 100))
        End If
        If CDbl(imgCqm.TextDefault) < 0 Then imgCqm.TextDefault = 0
        UpdateCQM(imgCqm.TextDefault)
    End Sub

    
    ''' <summary>
    ''' One handler serves the load button and the two step-size buttons, and each button's Tag
    ''' supplies the keypad label. Editing needs pnlAllowUserEdit to be visible; otherwise only the
    ''' error sound plays.
    ''' </summary>
    Private Sub imgCqm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgCqm.Click, imgOhmsChange.Click, imgPercentChange.Click

        If pnlAllowUserEdit.Visible = False Then
            frmMain.sndError.Play()
            Exit Sub
        End If
        frmMain.sndKeyClick.Play()
        frmMain.fNumPad.lblNumPad.Text = CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag
        frmMain.fNumPad.SettingLimit = 500
        If frmMain.fNumPad.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The keypad text is written to whichever button was clicked, but the load value is
            ' sent either way, so changing a step size also resends the current load.
            CType(sender, Resco.Controls.OutlookControls.ImageButton).TextDefault = frmMain.fNumPad.txtNumPad.Text
            UpdateCQM(imgCqm.TextDefault)
            ' LastCQM changes here and when the circuit is opened. It is the value restored when
            ' the load leaves the "Open" state.
            If sender Is imgCqm Then
                LastCQM = imgCqm.TextDefault
                If imgOpenCqm.Checked = True Then imgOpenCqm.Checked = False
            End If
        End If
        frmMain.fNumPad.Hide()
    End Sub

    Private Sub UpdateCQM(ByVal NewCQM As String)
        Dim strWriteCQM As String

        ' Waits for frmMain.ComoActive to clear before writing. DoEvents keeps the form processing
        ' events during the wait, so other handlers can run before this write is sent.
        Do While frmMain.ComoActive
            Application.DoEvents()
        Loop
        ' Any value except "Open" is sent as "conf:load:val" followed by the value, and the
        ' open-circuit button is reset. "Open" sends only the open command and leaves that button
        ' as it is.
        If Not NewCQM = "Open" Then
            strWriteCQM = "conf:load:val " & NewCQM
            frmMain.BrirodorWrite(strWriteCQM)
            imgOpenCqm.Checked = False
            imgOpenCqm.TextDefault = "Open Circuit"
        Else
            frmMain.BrirodorWrite("conf:copen yes")
        End If


    End Sub

#End Region

End Class
