Partial Public Class frmPower
    Inherits System.Windows.Forms.Form

    Private d As Integer

    ''' <summary>
    ''' Reads the tissue-response buffer from the analyzer, decodes it into TissueResponse, and
    ''' redraws chtTissueResponse with scaled axes.
    ''' </summary>
    Private Sub UpdateTissueResponseGraph()

        Dim intMaxBuffer As Integer, intBufferLength As Short
        Dim lngBufferLength As Long
        Dim strReply As String
        Dim intIndex As Integer
        Dim strBufferLength As String

        intMaxBuffer = 0
        lngBufferLength = 0

        intBufferLength = 100
        ' This waits until frmMain.ComoActive is false before querying the analyzer. DoEvents lets
        ' other handlers, including clicks on this form, run meanwhile.
        While (frmMain.ComoActive)
            System.Windows.Forms.Application.DoEvents()
        End While

        strBufferLength = frmMain.BrirodorWrite("read:tbuflength?")

        ' A non-numeric length leaves the table and chart as they were.
        If Not (IsNumeric(strBufferLength)) Then
            Exit Sub
        End If

        ' The length reply is a sample count, and doubling it gives bytes, so "150" gives 300.
        ' intBufferLength is a Short, so a count above 16383 overflows here.
        intBufferLength = strBufferLength * 2
        Dim Buffer(intBufferLength - 1) As Byte
        ' ReadBuffer must return at least intBufferLength characters, each one byte in the ANSI
        ' code page (1252, as Chr and Asc use it), because the loop below reads Buffer up to index
        ' intBufferLength - 1.
        strReply = frmMain.ReadBuffer("read:tbuff?", intBufferLength, True)
        Buffer = System.Text.Encoding.GetEncoding(1252).GetBytes(strReply)


        ReDim TissueResponse(intBufferLength / 2 - 1)

        For intIndex = 0 To UBound(TissueResponse)
            ' Each sample is two bytes, high byte first, so bytes 1 and 44 give 1 * 256 + 44 =
            ' 300.
            TissueResponse(intIndex) = (CLng(Buffer(intIndex * 2)) * 256) + CLng(Buffer(intIndex * 2 + 1))
        Next intIndex

        'the code below builds the table and graph for showing what
        'the reponse curve is for the "standard" load test

        dt.Clear()

        CType(chtTissueResponse.LineChart, Resco.Controls.CompactChart.XYChart).MainAxis.FormatString = "{0}"

        ' The label text is converted implicitly, so non-numeric text throws here.
        Dim dblScale As Double = lblLampTestCurrent.Text

        'scale = maxlampcal + 10% or minimum of 200 mA.

        dblScale = dblScale * 1.1
        ' CInt rounds Ceiling(x) / 20 to the nearest whole number, not upward, so the scale can
        ' fall below 110 %. For 150 mA: 165, 8.25 rounds to 8, scale 160, then raised to 200
        ' below. For 250 mA: 275, 13.75 rounds to 14, scale 280.
        dblScale = CInt(System.Math.Ceiling(dblScale) / 20) * 20

        If dblScale < 200 Then
            dblScale = 200
        End If

        CType(chtTissueResponse.LineChart, Resco.Controls.CompactChart.XYChart).PrimaryAxis.AxisComputation = Resco.Controls.CompactChart.AxisComputation.Manual
        CType(chtTissueResponse.LineChart, Resco.Controls.CompactChart.XYChart).PrimaryAxis.Maximum = dblScale
        CType(chtTissueResponse.LineChart, Resco.Controls.CompactChart.XYChart).PrimaryAxis.Minimum = 0
        ' This gives four grid divisions: a 280 scale ticks every 70.
        CType(chtTissueResponse.LineChart, Resco.Controls.CompactChart.XYChart).PrimaryAxis.Unit = dblScale / 4
        CType(chtTissueResponse.LineChart, Resco.Controls.CompactChart.XYChart).PrimaryAxis.FormatString = "{0}"

        ' The leading (0, 0) row starts the curve at the origin. dt must already exist with two
        ' columns.
        dt.Rows.Add(0, 0)

        Dim row As DataRow

        For intIndex = 0 To UBound(TissueResponse)
            row = dt.NewRow()
            ' Samples are spaced 0.1 apart on the x axis, the first at 0.1.
            row(0) = (intIndex + 1) * 0.1
            row(1) = TissueResponse(intIndex)
            dt.Rows.Add(row)
        Next intIndex

        chtTissueResponse.DataSource = dt

        CType(chtTissueResponse.LineChart, Resco.Controls.CompactChart.XYChart).MainAxis.Minimum = 0
        ' intBufferLength counts bytes, two per sample, so dividing by 20 equals samples times
        ' 0.1, the x of the last point; 300 bytes give 150 samples and a maximum of 15.
        CType(chtTissueResponse.LineChart, Resco.Controls.CompactChart.XYChart).MainAxis.Maximum = System.Math.Ceiling(intBufferLength / 20)

        CType(chtTissueResponse.LineChart, Resco.Controls.CompactChart.XYChart).MainAxis.AxisComputation = Resco.Controls.CompactChart.AxisComputation.Manual

        ' These thresholds are in bytes: up to 70 samples (x up to 7) ticks every 0.5, up to 160
        ' samples (x up to 16) every 1, and beyond that every 2.
        If intBufferLength <= 140 Then
            CType(chtTissueResponse.LineChart, Resco.Controls.CompactChart.XYChart).MainAxis.Unit = 0.5
        ElseIf intBufferLength <= 320 Then
            CType(chtTissueResponse.LineChart, Resco.Controls.CompactChart.XYChart).MainAxis.Unit = 1
        Else
            CType(chtTissueResponse.LineChart, Resco.Controls.CompactChart.XYChart).MainAxis.Unit = 2
        End If

        chtTissueResponse.Visible = True
        lblXaxisLabel.Visible = True

        Refresh()
    End Sub

    Private Sub imgFootSwitchConfigure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgFootSwitchConfigure.Click

        frmMain.sndKeyClick.Play()

        If imgFootSwitchConfigure.Checked Then
            HideOptions()
            imgFootSwitchConfigure.Checked = True
            pnlFootSwitchConfig.Visible = True
        Else
            pnlFootSwitchConfig.Visible = False
            ' The setting is stored as "select index,duration index", e.g. "2,1", and whatever
            ' reads SystemSetup(24) depends on this order.
            Dim strItem() As String = {CStr(cboFootSwitchSelect.SelectedIndex), CStr(cboFootSwitchDuration.SelectedIndex)}
            frmMain.SystemSetup(24) = Join(strItem, ",")
        End If

    End Sub

    Private Sub imgFootSwitchTrigger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgFootSwitchTrigger.Click


        ' Clicks during the key delay are ignored. The click has already toggled Checked, so it is
        ' reset to whether the foot switch timer is running.
        If tmrKeyDelay.Enabled Then
            imgFootSwitchTrigger.Checked = tmrFootSwitchDeactivate.Enabled
            Exit Sub
        End If

        frmMain.sndKeyClick.Play()

        HideOptions()

        If imgFootSwitchTrigger.Checked Then

            While (frmMain.ComoActive)
                System.Windows.Forms.Application.DoEvents()
            End While

            ' The value is one bit per selected switch: index 0 sends 1, index 1 sends 2, index 2
            ' sends 4.
            frmMain.BrirodorWrite("syst:foot " & CStr(2 ^ (cboFootSwitchSelect.SelectedIndex)))
            ' Durations go in 5 s steps: index 0 gives 5000 ms, index 2 gives 15000 ms.
            tmrFootSwitchDeactivate.Interval = (cboFootSwitchDuration.SelectedIndex + 1) * 5 * 1000

            tmrFootSwitchDeactivate.Enabled = True

        Else
            tmrFootSwitchDeactivate.Enabled = False
            ' The timer is stopped first so no later tick releases the switch again or clears the
            ' buttons.
            frmMain.BrirodorWrite("syst:foot 0")
        End If

        ' tmrKeyDelay is shared with imgTissueFootSwitch, so both buttons ignore clicks until it
        ' ticks once.
        tmrKeyDelay.Enabled = True

    End Sub

    Private Sub tmrFootSwitchDeactivate_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrFootSwitchDeactivate.Tick
        ' This is one-shot. It clears both foot switch buttons because either one may have started
        ' it.
        tmrFootSwitchDeactivate.Enabled = False
        frmMain.BrirodorWrite("syst:foot 0")
        imgFootSwitchTrigger.Checked = False
        imgTissueFootSwitch.Checked = False
    End Sub

    Private Sub imgTissueFootSwitch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgTissueFootSwitch.Click

        If tmrKeyDelay.Enabled Then
            imgTissueFootSwitch.Checked = tmrFootSwitchDeactivate.Enabled
            Exit Sub
        End If

        frmMain.sndKeyClick.Play()

        If imgTissueFootSwitch.Checked Then

            While (frmMain.ComoActive)
                System.Windows.Forms.Application.DoEvents()
            End While

            frmMain.BrirodorWrite("syst:foot 8")
            ' 100000 / 5 = 20000 ms, a fixed 20 s hold.
            tmrFootSwitchDeactivate.Interval = 100000 / 5
            tmrFootSwitchDeactivate.Enabled = True

        Else
            tmrFootSwitchDeactivate.Enabled = False
            frmMain.BrirodorWrite("syst:foot 0")
        End If

        tmrKeyDelay.Enabled = True

    End Sub

    Private Sub tmrKeyDelay_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrKeyDelay.Tick
        tmrKeyDelay.Enabled = False
    End Sub

    ''' <summary>
    ''' A non-numeric DataBlock(0), or a DataBlock(1) above 25, refuses the change. A DataBlock with
    ''' fewer than 15 entries skips both checks and allows it. DataBlock must be assigned before any
    ''' click, since UBound on Nothing throws, and CDec throws on a non-numeric DataBlock(1).
    ''' </summary>
    Private Sub imgDutIsolated_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgDutIsolated.Click

        'do not allow this to change generator type when power is applied.
        '               first check that power is not applied
        '               second check if generator type changed while output power is
        'applied, if generator set to pulsed, inform operator that type can't be changed
        'when power applied - turn power off

        'Is power currently applied?
        If (UBound(DataBlock) >= 14) Then

            'power applied?
            If Not IsNumeric(DataBlock(0)) Then

                'power is applied. Don't allow change of type.
                frmMain.sndError.Play()
                imgLoad.Checked = False

                GalveviaMessageBox.GalveviaMsgbox("Can't Change Generator Type When Power Is Applied!", MsgBoxStyle.OkOnly, "Change Generator Type")
                imgPulsed.Checked = False

                Exit Sub

            Else

                'no power currently applied, is bias increase setting greater than 25 %?
                If CDec(DataBlock(1)) > 25 Then
                    'Yes, don't change type

                    'power is applied. Don't allow change of type.
                    frmMain.sndError.Play()
                    imgLoad.Checked = False

                    GalveviaMessageBox.GalveviaMsgbox("Can't Change Generator Type When Power Is Applied!", MsgBoxStyle.OkOnly, "Change Generator Type")
                    imgPulsed.Checked = False

                    Exit Sub

                End If

            End If

        End If

        'either no power applied, or power applied with bias increase <= 25 %, so allow change for setting.

        If Not imgDutGndReferenced.Checked Then
            'dut already set as isolated, don't send command to BRIRODOR?
            imgDutIsolated.Checked = True
            ' The click has already cleared this button, so checking it again keeps one of the
            ' pair selected without resending the mode command.
            imgDutIsolated.Refresh()
            Exit Sub
        End If

        frmMain.sndOptSelect.Play()

        imgDutGndReferenced.Checked = False
        imgDutGndReferenced.Refresh()
        imgDutIsolated.Checked = True
        imgDutIsolated.Refresh()

        ' This is sent only when the selection actually moves from ground referenced.
        frmMain.BrirodorWrite("conf:mode:power")

    End Sub

    ''' <summary>
    ''' This uses the same guard as imgDutIsolated_Click, then makes the mirror-image switch,
    ''' sending "conf:mode:leak1a".
    ''' </summary>
    Private Sub imgDutGndReferenced_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgDutGndReferenced.Click

        'test if generator type change is ok - do not change power is applied or bias increase > 25%
        'do not allow this to change generator type when power is applied.
        '               first check that power is not applied
        '               second check if generator type changed while output power is
        'applied, if generator set to pulsed, inform operator that type can't be changed
        'when power applied - turn power off

        'Is power currently applied?
        If (UBound(DataBlock) >= 14) Then

            'power applied?
            If Not IsNumeric(DataBlock(0)) Then

                'power is applied. Don't allow change of type.
                frmMain.sndError.Play()
                imgLoad.Checked = False

                GalveviaMessageBox.GalveviaMsgbox("Can't Change Generator Type When Power Is Applied!", MsgBoxStyle.OkOnly, "Change Generator Type")
                imgPulsed.Checked = False

                Exit Sub

            Else

                'no power currently applied, is bias increase setting greater than 25 %?
                If CDec(DataBlock(1)) > 25 Then
                    'Yes, don't change type

                    'power is applied. Don't allow change of type.
                    frmMain.sndError.Play()
                    imgLoad.Checked = False

                    GalveviaMessageBox.GalveviaMsgbox("Can't Change Generator Type When Power Is Applied!", MsgBoxStyle.OkOnly, "Change Generator Type")
                    imgPulsed.Checked = False

                    Exit Sub

                End If

            End If

        End If


        If Not imgDutIsolated.Checked Then
            'dut already set as GndReferenced, don't send command to BRIRODOR
            imgDutGndReferenced.Checked = True
            imgDutGndReferenced.Refresh()
            Exit Sub
        End If

        frmMain.sndOptSelect.Play()

        imgDutIsolated.Checked = False
        imgDutIsolated.Refresh()
        imgDutGndReferenced.Checked = True
        imgDutGndReferenced.Refresh()

        frmMain.BrirodorWrite("conf:mode:leak1a")

    End Sub

    Private Sub imgHelpDutType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgHelpDutType.Click
        frmMain.sndKeyClick.Play()
        ' The message box is shared, so the vertical scroll bar is on only for this long text and
        ' turned off again after the call returns.
        GalveviaMessageBox.txtMessage.ScrollBars = ScrollBars.Vertical
        GalveviaMessageBox.GalveviaMsgbox("Most generators have an output that is isolated from ground.  For " & _
                                "these generators and generators that use both an active and return electrode," & _
                                " select Isolated RF Output." & vbCrLf & vbCrLf & _
                                "When testing generators without a return electrode, such as Hyfrecators, select" & _
                                " Ground Referenced Output.", MsgBoxStyle.OkOnly, "Output Type Descriptions")
        GalveviaMessageBox.txtMessage.ScrollBars = ScrollBars.None
    End Sub

    Private Sub lblRfMeasure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRfMeasure.Click

        ' This plays before the guard, so a refused change sounds the click and then the error,
        ' and the panel stays as it was.
        frmMain.sndKeyClick.Play()

        '======================================================================================
        'no change in dut type measurement when power is applied.
        '               first check that power is not applied
        '               second check if generator type changed while output power is
        'applied, if generator set to pulsed, inform operator that type can't be changed
        'when power applied - turn power off

        'Is power currently applied?
        If (UBound(DataBlock) >= 14) Then

            'power applied?
            If Not IsNumeric(DataBlock(0)) Then

                'power is applied. Don't allow change of type.
                frmMain.sndError.Play()
                imgLoad.Checked = False

                GalveviaMessageBox.GalveviaMsgbox("Can't Change Generator Type When Power Is Applied!", MsgBoxStyle.OkOnly, "Change Generator Type")
                imgPulsed.Checked = False

                Exit Sub

            Else

                'no power currently applied, is bias increase setting greater than 25 %?
                If CDec(DataBlock(1)) > 25 Then
                    'Yes, don't change type

                    'power is applied. Don't allow change of type.
                    frmMain.sndError.Play()
                    imgLoad.Checked = False

                    GalveviaMessageBox.GalveviaMsgbox("Can't Change Generator Type When Power Is Applied!", MsgBoxStyle.OkOnly, "Change Generator Type")
                    imgPulsed.Checked = False

                    Exit Sub

                End If

            End If

        End If


        If lblRfMeasure.Checked Then
            HideOptions()
            ' It is set again after HideOptions so this button shows checked while its panel is
            ' open.
            lblRfMeasure.Checked = True
            pnlMeasureDutType.Visible = True
        Else
            pnlMeasureDutType.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' This goes through imgDutIsolated_Click so the same power guard applies; sender is this
    ''' button, not imgDutIsolated.
    ''' </summary>
    Private Sub imgOutputIsolated_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgOutputIsolated.Click

        frmMain.sndKeyClick.Play()
        HideOptions()
        imgDutIsolated_Click(sender, e)

    End Sub

    Private Sub imgOutputGndReferenced_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgOutputGndReferenced.Click

        frmMain.sndKeyClick.Play()
        HideOptions()
        imgDutGndReferenced_Click(sender, e)

    End Sub

End Class
