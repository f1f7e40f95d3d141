' Drives the power screen of the instrument's front end: it switches which reading panel is shown,
' lets the user choose the measurement shown in each zone, and sends averaging, range, input-mode
' and hold settings to the unit through frmMain.BrirodorWrite. It also shows the graph panel and
' saves waveform data to file or loads it back. Each command sent to the unit is first made to
' wait until frmMain.ComoActive clears. Zone choices live in the ScreenSetting grid and are
' mirrored as a text string in MeasureSettings(8), which HideNonPulsedSettings parses back into
' the grid and then redraws with UpdateScreen.
Imports System.IO
Imports Resco.Controls.OutlookControls
Partial Public Class frmPower
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows only the panel matching ScreenIndex 1 to 6; any other value leaves panel visibility as
    ''' it was. Screen n has n zones, and zone k on screen n takes its caption from
    ''' ReadingArray(ScreenSetting(n-1, k-1)), so ScreenSetting(2, 1) feeds the second zone of
    ''' screen 3.
    ''' </summary>
    Public Sub UpdateScreen()
        Select Case ScreenIndex
            Case 1
                Panel1.Visible = True
                Panel2.Visible = False
                Panel3.Visible = False
                Panel4.Visible = False
                Panel5.Visible = False
                Panel6.Visible = False
                panel6Cont.Visible = False
            Case 2
                Panel1.Visible = False
                Panel2.Visible = True
                Panel3.Visible = False
                Panel4.Visible = False
                Panel5.Visible = False
                Panel6.Visible = False
                panel6Cont.Visible = False
            Case 3
                Panel1.Visible = False
                Panel2.Visible = False
                Panel3.Visible = True
                Panel4.Visible = False
                Panel5.Visible = False
                Panel6.Visible = False
                panel6Cont.Visible = False
            Case 4
                Panel1.Visible = False
                Panel2.Visible = False
                Panel3.Visible = False
                Panel4.Visible = True
                Panel5.Visible = False
                Panel6.Visible = False
                panel6Cont.Visible = False
            Case 5
                Panel1.Visible = False
                Panel2.Visible = False
                Panel3.Visible = False
                Panel4.Visible = False
                Panel5.Visible = True
                Panel6.Visible = False
                panel6Cont.Visible = False
            Case 6
                Panel1.Visible = False
                Panel2.Visible = False
                Panel3.Visible = False
                Panel4.Visible = False
                Panel5.Visible = False
                ' Screen 6 comes in two layouts, and the mode in MeasureSettings(4) picks between
                ' them: 0 shows panel6Cont and any other value shows Panel6.
                If MeasureSettings(4) = 0 Then
                    panel6Cont.Visible = True
                    Panel6.Visible = False
                Else
                    Panel6.Visible = True
                    panel6Cont.Visible = False
                End If
        End Select
        imgS1Z1.TextDefault = ReadingArray(ScreenSetting(0, 0))
        imgS2Z1.TextDefault = ReadingArray(ScreenSetting(1, 0))
        imgS2Z2.TextDefault = ReadingArray(ScreenSetting(1, 1))
        imgS3Z1.TextDefault = ReadingArray(ScreenSetting(2, 0))
        imgS3Z2.TextDefault = ReadingArray(ScreenSetting(2, 1))
        imgS3Z3.TextDefault = ReadingArray(ScreenSetting(2, 2))
        imgS4Z1.TextDefault = ReadingArray(ScreenSetting(3, 0))
        imgS4Z2.TextDefault = ReadingArray(ScreenSetting(3, 1))
        imgS4Z3.TextDefault = ReadingArray(ScreenSetting(3, 2))
        imgS4Z4.TextDefault = ReadingArray(ScreenSetting(3, 3))
        imgS5Z1.TextDefault = ReadingArray(ScreenSetting(4, 0))
        imgS5Z2.TextDefault = ReadingArray(ScreenSetting(4, 1))
        imgS5Z3.TextDefault = ReadingArray(ScreenSetting(4, 2))
        imgS5Z4.TextDefault = ReadingArray(ScreenSetting(4, 3))
        imgS5Z5.TextDefault = ReadingArray(ScreenSetting(4, 4))
    End Sub

    ''' <summary>
    ''' Both hold buttons share this handler so their checked states always agree. While tmrKeyDelay
    ''' is running, a press only puts both buttons back to HoldMode and sends nothing, which ignores
    ''' repeated presses.
    ''' </summary>
    Private Sub imgHold_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgHold.Click, imgGraphHold.Click
        If tmrKeyDelay.Enabled Then
            imgHold.Checked = HoldMode
            imgGraphHold.Checked = HoldMode
        Else
            frmMain.sndKeyClick.Play()
            ' Pumps messages until the unit's port is free so this command does not interleave
            ' with a transfer already in progress.
            Do While frmMain.ComoActive : Application.DoEvents() : Loop
            HoldMode = Not HoldMode
            If HoldMode Then
                frmMain.BrirodorWrite("Conf:hold ON")
                imgHold.Checked = True
                imgGraphHold.Checked = True
                ' While held, the controls that would reconfigure the measurement are disabled,
                ' and they are enabled again when hold is released.
                imgAveraging.Enabled = False
                imgRange.Enabled = False
                imgPulsed.Enabled = False
                imgLampTest.Enabled = False
                imgLeakageSelect.Enabled = False
                lblRfMeasure.Enabled = False
                imgDutGndReferenced.Enabled = False
                imgDutIsolated.Enabled = False
            Else
                frmMain.BrirodorWrite("Conf:hold OFF")
                imgHold.Checked = False
                imgGraphHold.Checked = False
                imgAveraging.Enabled = True
                imgRange.Enabled = True
                imgPulsed.Enabled = True
                imgLampTest.Enabled = True
                imgLeakageSelect.Enabled = True
                lblRfMeasure.Enabled = True
                imgDutGndReferenced.Enabled = True
                imgDutIsolated.Enabled = True
            End If
            ' Starts the debounce window that the tmrKeyDelay check above tests.
            tmrKeyDelay.Enabled = True
        End If
    End Sub

    Private Sub imggraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgGraph.Click
        frmMain.sndKeyClick.Play()
        HideOptions()
        pnlGraph.Visible = True
        ' Reads once straight away, then sets the read timer to one second while the graph is
        ' open.
        ReadData()
        tmrRead.Interval = 1000
    End Sub

    ''' <summary>
    ''' Puts the chart back at its live position and size (Top 32, Height 157) and clears
    ''' FileDataSource, so the chart shows live readings instead of a loaded file. The read timer is
    ''' re-enabled at 500 ms.
    ''' </summary>
    Private Sub imgclosegraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgCloseGraph.Click
        frmMain.sndKeyClick.Play()
        pnlGraph.Visible = False
        tmrRead.Enabled = True
        lblFileName.Visible = False
        FileDataSource = False
        CompactChart1.Top = 32
        CompactChart1.Height = 157
        ReadData()
        tmrRead.Interval = 500
        tmrKeyDelay.Enabled = True
    End Sub

#Region "Measurement Selection"
    ''' <summary>
    ''' imgMeas16 is also listed in the handles of imgMeas1_Click, so a click on it runs both
    ''' handlers.
    ''' </summary>
    Private Sub imgMeasCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMeas16.Click
        frmMain.sndOptSelect.Play()
        pnlMeasureMent.Visible = False
    End Sub

    ''' <summary>
    ''' Remembers which zone was pressed. Its Tag holds "row,col" into ScreenSetting, so Tag "2,1"
    ''' gives SourceID {"2","1"}, which imgMeas1_Click then uses as the grid index. Mode 1 offers
    ''' the full measurement list and any other mode offers the shorter continuous list.
    ''' </summary>
    Private Sub imgS1Z1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgS1Z1.Click, imgS2Z1.Click, imgS2Z2.Click, imgS3Z3.Click, imgS3Z2.Click, imgS3Z1.Click, imgS5Z1.Click, imgS4Z4.Click, imgS4Z3.Click, imgS4Z2.Click, imgS4Z1.Click, imgS5Z3.Click, imgS5Z4.Click, imgS5Z5.Click, imgS5Z2.Click
        frmMain.sndOptSelect.Play()
        SourceControl = CType(sender, ImageButton)
        SourceID = Split(CType(sender, ImageButton).Tag, ",")
        If MeasureSettings(4) = 1 Then
            pnlMeasureMent.Visible = True
        Else
            pnlMeasureMentCont.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Applies the chosen measurement to the zone saved by imgS1Z1_Click, so that handler must have
    ''' run first. The zone takes the chosen caption and ScreenSetting takes the chosen Tag.
    ''' </summary>
    Private Sub imgMeas1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMeas16.Click, imgMeas15.Click, imgMeas14.Click, imgMeas13.Click, imgMeas12.Click, imgMeas11.Click, imgMeas10.Click, imgMeas9.Click, imgMeas8.Click, imgMeas7.Click, imgMeas6.Click, imgMeas5.Click, imgMeas4.Click, imgMeas3.Click, imgMeas2.Click, imgMeas1.Click, imgMeasCont1.Click, imgMeasCont2.Click, imgMeasCont3.Click, imgMeasCont4.Click, imgMeasCont5.Click, imgMeasCont6.Click, imgMeasCont7.Click, imgMeasCont8.Click, imgMeasCont9.Click
        frmMain.sndOptSelect.Play()
        CType(SourceControl, ImageButton).TextDefault = CType(sender, ImageButton).TextDefault
        ScreenSetting(SourceID(0), SourceID(1)) = CType(sender, ImageButton).Tag
        pnlMeasureMent.Visible = False
        pnlMeasureMentCont.Visible = False
        ' Turns the 5x5 grid into text: each row is joined with spaces and the rows are joined
        ' with "*". Rows {3,5,0,0,0} and {1,2,0,0,0} give "3 5 0 0 0*1 2 0 0 0*..." in
        ' MeasureSettings(8), which HideNonPulsedSettings splits back the same way.
        Dim J(4), I(4) As String
        Dim A, B As Integer
        For A = 0 To 4
            For B = 0 To 4
                I(B) = ScreenSetting(A, B)
            Next
            J(A) = Join(I, " ")
        Next
        MeasureSettings(8) = Join(J, "*")
    End Sub
#End Region

#Region "Status Ribbon"

    ''' <summary>
    ''' The button's checked state decides the action. Checked opens the load panel after the checks
    ''' below. Unchecked closes the panel and applies the choice through UpdateLoadConfig.
    ''' </summary>
    Private Sub imgLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgLoad.Click
        'populate forms variables for current settings prior to showing config form
        If imgLoad.Checked Then

            HideOptions()
            imgLoad.Checked = True
            'if we have a setting enable that else enable both
            If optInternal.Checked Then
                imgIntLoad.Enabled = True
                imgExtLoad.Enabled = False
            ElseIf optExternal.Checked Then
                imgIntLoad.Enabled = False
                imgExtLoad.Enabled = True
            Else
                imgIntLoad.Enabled = True
                imgExtLoad.Enabled = True
            End If
            ' When a full reading block (at least 15 fields) is present, the panel stays closed if
            ' the first field is not numeric or is above 2.5. A reading of 3.1 is refused, and 2.5
            ' is allowed.
            If UBound(DataBlock) >= 14 Then
                If Not IsNumeric(DataBlock(0)) Then
                    frmMain.sndError.Play()
                    imgLoad.Checked = False
                    GalveviaMsgbox("Can't Change Load When Power Is Applied!", MsgBoxStyle.OkOnly, "Change Load Resistance")
                    Exit Sub
                ElseIf (CDec(DataBlock(0)) > 2.5) Then
                    frmMain.sndError.Play()
                    imgLoad.Checked = False
                    GalveviaMsgbox("Can't Change Load When Power Is Applied!", MsgBoxStyle.OkOnly, "Change Load Resistance")
                    Exit Sub
                End If
            End If
            frmMain.sndKeyClick.Play()
            pnlLoadConfig.Visible = True 'show the load config screen

        Else
            frmMain.sndKeyClick.Play()
            pnlLoadConfig.Visible = False
            UpdateLoadConfig()
        End If
    End Sub

#Region "Leakage Function"
    ''' <summary>
    ''' Sends the leakage mode command that LeakageCommand gives for index MeasureSettings(0), but
    ''' only when frmMain.MuteSounds is false. Focus then returns to the form.
    ''' </summary>
    Private Sub cboLeakageTest_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmMain.sndKeyClick.Play()
        Do While frmMain.ComoActive : Application.DoEvents() : Loop
        If Not frmMain.MuteSounds Then frmMain.BrirodorWrite("conf:mode:" & LeakageCommand(MeasureSettings(0)))
        Me.Focus()
    End Sub
#End Region
    Private Sub imgaveraging_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAveraging.Click
        frmMain.sndKeyClick.Play()
        ' Checking the button closes the other option panels through HideOptions, then sets the
        ' button checked again and opens the filter-speed panel. Unchecking only closes that
        ' panel.
        If imgAveraging.Checked Then
            HideOptions()
            imgAveraging.Checked = True
            pnlFilterSpeed.Visible = True 'show the options for the control
        Else
            pnlFilterSpeed.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The pressed button's Tag is one index into both AveragingText (caption) and AveragingCmd
    ''' (unit command), and MeasureSettings(7) stores it so the two tables stay in step.
    ''' </summary>
    Private Sub imgFilterFast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgFilterFast.Click, imgFilterMedium.Click, imgFilterSlow.Click
        frmMain.sndOptSelect.Play()
        imgAveraging.TextDefault = AveragingText(CType(sender, ImageButton).Tag)
        pnlFilterSpeed.Visible = False
        imgAveraging.Checked = False
        Do While frmMain.ComoActive : Application.DoEvents() : Loop
        frmMain.BrirodorWrite(AveragingCmd(CType(sender, ImageButton).Tag))
        MeasureSettings(7) = CType(sender, ImageButton).Tag
    End Sub

    Private Sub imgrange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgRange.Click
        frmMain.sndKeyClick.Play()
        If imgRange.Checked Then
            HideOptions()
            imgRange.Checked = True
            pnlInputRange.Visible = True 'show the options for the control
        Else
            pnlInputRange.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the filter buttons: the Tag indexes InputRangeText and InputRangeCmd and is
    ''' stored in MeasureSettings(5). Refresh repaints the closed panel before the wait for the
    ''' port.
    ''' </summary>
    Private Sub imgInputAuto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgInputAuto.Click, imgInput1000.Click, imgInput100.Click
        frmMain.sndOptSelect.Play()
        pnlInputRange.Visible = False
        imgRange.Checked = False
        Me.Refresh()
        imgRange.TextDefault = InputRangeText(CType(sender, ImageButton).Tag)
        Do While frmMain.ComoActive : Application.DoEvents() : Loop
        frmMain.BrirodorWrite(InputRangeCmd(CType(sender, ImageButton).Tag))
        MeasureSettings(5) = CType(sender, ImageButton).Tag
    End Sub

    Private Sub imgpulsed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgPulsed.Click
        frmMain.sndKeyClick.Play()
        If imgPulsed.Checked Then
            ' With a full reading block, the input mode is refused when the first field is not
            ' numeric or the second field is above 25. Both refusals also clear imgLoad and
            ' imgPulsed.
            If UBound(DataBlock) >= 14 Then
                If Not IsNumeric(DataBlock(0)) Then
                    frmMain.sndError.Play()
                    imgLoad.Checked = False
                    GalveviaMsgbox("Can't Change Input Mode When Power Is Applied!", MsgBoxStyle.OkOnly, "Change Input Mode")
                    imgPulsed.Checked = False
                    Exit Sub
                ElseIf CDec(DataBlock(1)) > 25 Then
                    frmMain.sndError.Play()
                    imgLoad.Checked = False
                    GalveviaMsgbox("Can't Change Input Mode When Power Is Applied!", MsgBoxStyle.OkOnly, "Change Input Mode")
                    imgPulsed.Checked = False
                    Exit Sub
                End If
            End If
            HideOptions()
            imgPulsed.Checked = True
            pnlInputMode.Visible = True 'show the options for the control
        Else
            pnlInputMode.Visible = False
        End If
    End Sub

#Region "Pulsed Mode"
    ''' <summary>
    ''' The caption and panel are updated on every selection, but when the Tag equals the current
    ''' mode the handler returns before any command is sent or the grid is reloaded.
    ''' </summary>
    Private Sub imgModeAuto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgModeAuto.Click, imgModePulsed.Click, imgModeContinuous.Click
        frmMain.sndOptSelect.Play()
        ' PreviousMode takes the current range from MeasureSettings(5) before the mode changes.
        ' Leaving pulsed mode (Tag "1") writes PreviousMode back as the range and re-sends its
        ' range command to the unit.
        PreviousMode = MeasureSettings(5)
        imgPulsed.TextDefault = MeasureText(CType(sender, ImageButton).Tag)
        pnlInputMode.Visible = False
        imgPulsed.Checked = False
        If MeasureSettings(4) = CType(sender, ImageButton).Tag Then Exit Sub
        Do While frmMain.ComoActive : Application.DoEvents() : Loop
        frmMain.BrirodorWrite(MeasureModeCmd(CType(sender, ImageButton).Tag))
        MeasureSettings(4) = CType(sender, ImageButton).Tag
        If (CType(sender, ImageButton).Tag = "1") Then 'pulsed mode
            PreviousMode = MeasureSettings(5) 'get Range for later restoration
        Else
            MeasureSettings(5) = PreviousMode 'Previous Setting for Range
            imgRange.TextDefault = InputRangeText(PreviousMode)
            'Set Range Settings to Previous Setting
            frmMain.BrirodorWrite(InputRangeCmd(PreviousMode))
        End If
        ' Reloads the zone grid and redraws so the panels match the new mode.
        HideNonPulsedSettings()
    End Sub

    ''' <summary>
    ''' In mode 0, the range button is shown and ScreenSetting is rebuilt from the "*"- and
    ''' space-separated string in MeasureSettings(8). Any value above 8 becomes 1, so row "3 12 0 0
    ''' 0" loads as 3,1,0,0,0. In other modes, the range button is hidden and the grid is left
    ''' unchanged. UpdateScreen runs in both cases.
    ''' </summary>
    Public Sub HideNonPulsedSettings()
        Dim Tabs() As String
        Dim A, B As Integer
        If MeasureSettings(4) = 0 Then
            imgRange.Visible = True
            Tabs = Split(MeasureSettings(8), "*")
            Dim Row() As String = {""}
            For A = 0 To UBound(Tabs)
                Row = Split(Tabs(A), " ")
                For B = 0 To UBound(Row)
                    If Row(B) > 8 Then Row(B) = 1
                    ScreenSetting(A, B) = Row(B)
                Next
            Next
        Else
            imgRange.Visible = False
        End If
        UpdateScreen()
    End Sub
#End Region
    ''' <summary>
    ''' Hides the loaded file's name and reads fresh data.
    ''' </summary>
    Private Sub imgUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgUpdate.Click
        frmMain.sndKeyClick.Play()
        lblFileName.Visible = False
        ReadData()
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmMain.sndTabSelect.Play()
    End Sub
#End Region

#Region "Save and Load Data"

#Region "Graph X Data Scroll Control"
    ''' <summary>
    ''' SkipNum runs from 0 to 7, and the zoom buttons are disabled at each end. GraphScrollMax =
    ''' 32768 - (128 - SkipNum) * 256, so SkipNum 1 gives 256, SkipNum 7 gives 1792 and SkipNum 0
    ''' gives 0. ReadingOffset keeps the scroll bar's fraction of its range, so a bar at half its
    ''' Maximum with SkipNum 7 gives an offset of 896.
    ''' </summary>
    Private Sub imgxzoomin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgXZoomIn.Click
        frmMain.sndKeyClick.Play()
        SkipNum += 1
        hscGraphScrollX.Enabled = True
        imgXZoomOut.Enabled = True
        If SkipNum = 7 Then imgXZoomIn.Enabled = False
        GraphScrollMax = 32768 - (128 - SkipNum) * 256
        ReadingOffset = (hscGraphScrollX.Value / hscGraphScrollX.Maximum) * GraphScrollMax
        ' The chart is redrawn here only when it shows file data.
        If FileDataSource Then UpdateGraph()
    End Sub

    Private Sub imgxzoomout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgXZoomOut.Click
        frmMain.sndKeyClick.Play()
        SkipNum -= 1
        imgXZoomIn.Enabled = True
        ' At SkipNum 0, scrolling is disabled and the bar goes back to 0, so the offset below
        ' works out to 0.
        If SkipNum = 0 Then imgXZoomOut.Enabled = False : hscGraphScrollX.Enabled = False : hscGraphScrollX.Value = 0
        GraphScrollMax = 32768 - (128 - SkipNum) * 256
        ReadingOffset = (hscGraphScrollX.Value / hscGraphScrollX.Maximum) * GraphScrollMax
        If FileDataSource Then UpdateGraph()
    End Sub

    ''' <summary>
    ''' Sets a fixed X axis that starts at the scroll value and ends at NumSamples / SkipNum, so the
    ''' end point depends on the current zoom.
    ''' </summary>
    Private Sub scrXaxisStart_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles scrXaxisStart.ValueChanged
        frmMain.sndKeyClick.Play()
        CompactChart1.LineChart.MainAxis.Minimum = scrXaxisStart.Value
        CompactChart1.LineChart.MainAxis.Maximum = NumSamples / SkipNum
        CompactChart1.LineChart.MainAxis.AxisComputation = Resco.Controls.CompactChart.AxisComputation.CustomComputation
        CompactChart1.Refresh()
    End Sub
#End Region

    ''' <summary>
    ''' Stops periodic reads and, unless hold is already on, holds the unit so the waveform stays
    ''' the same while its 128 sections are read. Every exit path below turns hold off again only if
    ''' it was not on before and re-enables the timer.
    ''' </summary>
    Private Sub imgGraphSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgGraphSave.Click
        tmrRead.Enabled = False
        If Not HoldMode Then frmMain.BrirodorWrite("Conf:hold ON")
        frmMain.sndKeyClick.Play()
        Dim Filename As String = ""
        ' Sets the shared load/save dialog to save mode under \Data. Afterwards its path fields
        ' are set to the Configuration folder.
        frmMain.fLoadSave.lblPath.Text = "\Data"
        frmMain.fLoadSave.StartPath = "\Data"
        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select Directory and Enter Filename"
        frmMain.fLoadSave.FileType = ".dat"
        frmMain.fLoadSave.SaveMode = True
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath
        frmMain.fLoadSave.UpdateFileList()
        If frmMain.fLoadSave.ShowDialog = DialogResult.OK Then Filename = frmMain.fLoadSave.FullFilename
        frmMain.fLoadSave.Hide()
        Me.Show()
        frmMain.fLoadSave.lblPath.Text = "\Configuration"
        frmMain.fLoadSave.FilePath = "\Hard Disk\BRIRODOR-2400\Configuration\"
        ' An empty name means the dialog was not confirmed, so nothing is written.
        If Filename = "" Then
            If Not HoldMode Then frmMain.BrirodorWrite("Conf:hold OFF")
            tmrRead.Enabled = True
            Exit Sub
        End If
        If File.Exists(Filename) Then
            frmMain.sndQuestion.Play()
            If GalveviaMsgbox("This file already Exists." & vbCrLf & _
                  "Are you sure you want to overwrite it?", MsgBoxStyle.YesNo, "") = MsgBoxResult.No Then
                If Not HoldMode Then frmMain.BrirodorWrite("Conf:hold OFF")
                tmrRead.Enabled = True
                Exit Sub
            End If
        End If
        pnlUpdateProgress.Visible = True
        pgbUpdateStatus.Value = 0
        Me.Refresh()

        ' The file layout is a title line, a versions line, the Range1000 flag, then one reading
        ' per line. The flag is read from the unit, as ReadData does, since a loaded file leaves its
        ' own flag in Range1000.
        Range1000 = (InStr(frmMain.BrirodorWrite("Read:marms?"), ".") = 0)
        ' The file is a title line and a comma-separated versions line, followed by the range flag
        ' and one reading per line.
        Using Writer As StreamWriter = New StreamWriter(Filename)
            Writer.WriteLine("BRIRODOR-2400 RF Waveform Data")
            Writer.WriteLine("Versions: ," & frmMain.fToolsScreen.lblFirmware.Text & "," & frmMain.fToolsScreen.lblSoftware.Text & "," & frmMain.fToolsScreen.lblOsVersion.Text & "," & frmMain.lblSerialNumber.Text & "," & frmMain.lblCalDueDate.Text)
            Writer.WriteLine(Range1000)
            Dim Reading As Double = 0
            For I As Integer = 0 To 127
                pgbUpdateStatus.Value = I
                ReturnedData = frmMain.ReadBuffer("Read:section " & (I * 256) + 1 & ",1?", NumSamples * 2, True)
                If Len(ReturnedData) >= NumSamples * 2 Then 'check to see if waveform available for update
                    For J As Integer = 0 To 255
                        ' Each sample is two bytes, high byte first. Values above 8191 are treated
                        ' as negative, so bytes 255 and 246 give 65526, which becomes -10. When
                        ' not in the 1000 range, the value is divided by 10, so 250 is saved as
                        ' 25.
                        Reading = Asc(Mid$(ReturnedData, (J * 2) + 1, 1)) * 256 + Asc(Mid$(ReturnedData, (J * 2) + 2, 1))
                        If Reading > 8191 Then Reading = -(65536 - Reading)
                        If Range1000 = False Then Reading = Reading / 10
                        Writer.WriteLine(Reading)
                    Next
                End If
            Next
            Writer.Close()
            pnlUpdateProgress.Visible = False
        End Using
        If Not HoldMode Then frmMain.BrirodorWrite("Conf:hold OFF")

        tmrRead.Enabled = True
    End Sub


    ''' <summary>
    ''' Shows the shared dialog in load mode for .dat files under \Data.
    ''' </summary>
    Private Sub imgGraphLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgGraphLoad.Click
        frmMain.sndKeyClick.Play()
        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select File to Load"
        frmMain.fLoadSave.lblPath.Text = "\Data"
        frmMain.fLoadSave.StartPath = "\Data"
        frmMain.fLoadSave.FileType = ".dat"
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath
        frmMain.fLoadSave.UpdateFileList()
        ' Only an OK result replaces LoadFilename. Otherwise it keeps the value it already held,
        ' and LoadDataFromFile runs whenever that value is not empty.
        If frmMain.fLoadSave.ShowDialog() = DialogResult.OK Then LoadFilename = frmMain.fLoadSave.FullFilename
        frmMain.fLoadSave.Hide()

        If LoadFilename = "" Then
        Else
            LoadDataFromFile(LoadFilename)
        End If
    End Sub

#End Region

End Class
