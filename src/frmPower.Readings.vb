' Drives a readings screen for a generator, from its one-time layout to its exit. Load stacks all
' panels at fixed positions, captions the zone buttons from ReadingArray through ScreenSetting,
' and adds the columns of the shared dt table. tmrRead then calls ReadData on each tick. ReadData
' either watches the tissue-test current, or splits a comma-separated reply into DataBlock and
' shows the fields chosen by ScreenIndex, or fetches a sample buffer that UpdateGraph decodes,
' scales and binds to the chart through dt. cmdMain_Click refuses to leave while DataBlock(0)
' shows power, and otherwise saves the screen settings into frmMain.SystemSetup before showing
' frmMain again.
Imports MILATRO.GalveviaMessageBox
Partial Public Class frmPower
    Inherits System.Windows.Forms.Form

    Private Sub frmPower_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        frmMain.MuteSounds = True

        ' Starting at screen 1 means the first poll fills only the single-zone screen.
        ScreenIndex = 1

        ' Screen n has n zones, and zone z of screen n takes its field number from
        ' ScreenSetting(n-1, z-1). ReadData indexes DataBlock with the same entries, so each
        ' caption names the value shown beside it.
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

        ' The load-mode list always opens on its first item.
        cboLoadMode.Text = cboLoadMode.Items(0)

        ' The form is fixed at 320x240. The centring of pnlUpdateProgress and pnlConfiguring below
        ' reads these sizes, so they must be set first; for example, a 200-wide panel gets Left
        ' (320-200)/2 = 60.
        Me.Width = 320
        Me.Height = 240

        ' Every content panel shares the same origin under the 35-pixel top strip, and only Panel1
        ' starts visible. Moving between screens works by toggling Visible, not by moving panels.
        Panel1.Left = 0 : Panel1.Top = 35
        Panel2.Left = 0 : Panel2.Top = 35 : Panel2.Visible = False
        Panel3.Left = 0 : Panel3.Top = 35 : Panel3.Visible = False
        Panel4.Left = 0 : Panel4.Top = 35 : Panel4.Visible = False
        Panel5.Left = 0 : Panel5.Top = 35 : Panel5.Visible = False
        Panel6.Left = 0 : Panel6.Top = 35 : Panel6.Visible = False
        panel6Cont.Left = 0 : panel6Cont.Top = 35 : panel6Cont.Visible = False

        pnlMeasureMent.Left = 0 : pnlMeasureMent.Top = 0 : pnlMeasureMent.Visible = False
        pnlMeasureMentCont.Left = 0 : pnlMeasureMentCont.Top = 0 : pnlMeasureMentCont.Visible = False
        pnlGraph.Top = 0 : pnlGraph.Left = 0 : pnlGraph.Visible = False

        HoldMode = False

        pnlFilterSpeed.Visible = False : pnlFilterSpeed.Top = 45 : pnlFilterSpeed.Left = 133
        pnlInputRange.Visible = False : pnlInputRange.Top = 79 : pnlInputRange.Left = 133
        pnlInputMode.Visible = False : pnlInputMode.Top = 113 : pnlInputMode.Left = 133
        pnlScreenSelect.Visible = False : pnlScreenSelect.Top = 0 : pnlScreenSelect.Left = 133

        pnlLoadConfig.Left = 2 : pnlLoadConfig.Top = 105 : pnlLoadConfig.Visible = False
        pnlLampTest.Top = 0 : pnlLampTest.Left = 0 : pnlLampTest.Visible = False
        pnlFootSwitchConfig.Location = New Point(46, 54)
        pnlLeakageMode.Location = New Point(89, 35)

        ' lblRfMeasure sits exactly over imgLeakageSelect. On exit, its visibility decides which
        ' SystemSetup layout receives the measure settings.
        lblRfMeasure.Left = imgLeakageSelect.Left : lblRfMeasure.Top = imgLeakageSelect.Top

        pnlLeakageMode.Visible = False

        pnlLeakageMode.Left = 83 : pnlLeakageMode.Top = 45
        ' All leakage and RF diagrams are stacked at the same spot and hidden, ready for whichever
        ' one is selected.
        pctLeakage1a.Top = 37 : pctLeakage1a.Left = 1 : pctLeakage1a.Visible = False
        pctLeakage1B.Top = 37 : pctLeakage1B.Left = 1 : pctLeakage1B.Visible = False
        pctLeakage2.Top = 37 : pctLeakage2.Left = 1 : pctLeakage2.Visible = False
        pctLeakage2NewLB.Top = 37 : pctLeakage2NewLB.Left = 1 : pctLeakage2NewLB.Visible = False
        pctLeakage3.Top = 37 : pctLeakage3.Left = 1 : pctLeakage3.Visible = False
        pctLeakage3NewLB.Top = 37 : pctLeakage3NewLB.Left = 1 : pctLeakage3NewLB.Visible = False
        pctRfMeasure.Top = 37 : pctRfMeasure.Left = 1 : pctRfMeasure.Visible = False
        lblRfMeasureGnd.Top = 37 : lblRfMeasureGnd.Left = 1 : lblRfMeasureGnd.Visible = False

        ' The tissue-response chart overlays PictureBox1, so showing it hides that picture.
        chtTissueResponse.Top = PictureBox1.Top : chtTissueResponse.Left = PictureBox1.Left : chtTissueResponse.Visible = False

        pnlUpdateProgress.Top = (Me.Height - pnlUpdateProgress.Height) / 2
        pnlUpdateProgress.Left = (Me.Width - pnlUpdateProgress.Width) / 2
        pnlUpdateProgress.Visible = False

        pnlConfiguring.Left = (Me.Width - pnlConfiguring.Width) / 2
        pnlConfiguring.Top = (Me.Height - pnlConfiguring.Height) / 2

        ' Both columns are strings. The tissue chart and the waveform graph both fill this one
        ' table, so the columns are added only here; adding them again would fail on the duplicate
        ' names.
        dt.Columns.Add("Reading", Type.GetType("System.String"))
        dt.Columns.Add("mV", Type.GetType("System.String"))

        imgDisplayMode.TextDefault = "  Display" & vbNewLine & "Parameters"
        imgGraph.TextDefault = "Show" & vbNewLine & "Graph"
        imgLampTest.TextDefault = "Tissue" & vbNewLine & "Test"
        ' The load caption takes lblCombinedLoad's text as it is at load time, with a "(Z)" tag in
        ' impedance mode.
        If frmMain.LoadImpedanceMode = False Then
            imgLoad.TextDefault = "Test Load:" & vbNewLine & lblCombinedLoad.Text & " Ohms"
        Else
            imgLoad.TextDefault = "Test Load(Z):" & vbNewLine & lblCombinedLoad.Text & " Ohms"
        End If

        imgFootSwitchConfigure.TextDefault = "Configure" & vbNewLine & "Footswitch"
        imgDutIsolated.Checked = True

    End Sub

    ''' <summary>
    ''' Each call takes exactly one of three paths: tissue test, readings, or RF waveform. Every
    ''' exception is swallowed, so a malformed reply just leaves the previous display in place.
    ''' </summary>
    Sub ReadData() 'reads generator and shows it on screen
        Dim good As Integer = 0, error_count As Integer = 0, tick As Integer

        Try

            ' The tissue test is tracked by comparing this tick's "read:lampc?" current with
            ' LastTissueCurrent from the previous tick. For example, a change from 0 to 1.2 marks
            ' the test complete, which stops the foot switch and draws the graph. A change from
            ' 1.2 to 0 marks a new test, which clears dt and seeds it with the point (0,0).
            If pnlLampTest.Visible Then

                lblLampTestCurrent.Text = frmMain.BrirodorWrite("read:lampc?")

                If LastTissueCurrent = 0 And CDec(lblLampTestCurrent.Text) <> 0 Then
                    lblLampTestInstructions.Text = "Tissue Response test complete." & vbNewLine & "Re-key generator to run another test."
                    tmrFootSwitchDeactivate.Enabled = False
                    frmMain.BrirodorWrite("syst:foot 0")
                    imgFootSwitchTrigger.Checked = False
                    imgTissueFootSwitch.Checked = False
                    UpdateTissueResponseGraph()

                End If

                If LastTissueCurrent <> 0 And Decimal.Compare(CDec(lblLampTestCurrent.Text), 0) = 0 Then
                    lblLampTestInstructions.Text = "Tissue Response test initiated." & vbNewLine & "Please wait."
                    dt.Clear()
                    dt.Rows.Add(0, 0)
                    chtTissueResponse.DataSource = dt

                End If

                ' The value is saved only after both checks, so each tick compares against the
                ' previous tick and not against itself.
                LastTissueCurrent = lblLampTestCurrent.Text

                ' Leaving here keeps the readings and graph paths from ever running during the
                ' tissue test.
                Exit Sub
            End If

            If pnlGraph.Visible = False Then
                ' This waits for frmMain to finish any command in progress, and DoEvents keeps the
                ' UI responsive meanwhile. The same wait comes before every command sent from this
                ' form.
                While frmMain.ComoActive
                    Application.DoEvents()
                End While

                'read generator
                ReturnedData = frmMain.BrirodorWrite("Read:ALL?")

                'split data from generator string to DataBlock array
                DataBlock = Split(ReturnedData, ",")

                ' Screen 6 reads DataBlock(0) through DataBlock(15), so at least 16 fields are
                ' needed. A reply of "1,2,3" has UBound 2 and leaves every label unchanged.
                If UBound(DataBlock) < 15 Then
                    'data insufficient
                    Exit Sub
                End If

                ' ScreenIndex equals the number of zones shown. Cases 1-5 read row ScreenIndex-1
                ' of ScreenSetting, while case 6 shows the first 16 fields in order and copies the
                ' first nine to the continuous panel.
                Select Case ScreenIndex
                    Case 1
                        lblS1Z1.Text = DataBlock(ScreenSetting(0, 0))

                    Case 2
                        lblS2Z1.Text = DataBlock(ScreenSetting(1, 0))
                        lblS2Z2.Text = DataBlock(ScreenSetting(1, 1))

                    Case 3
                        lblS3Z1.Text = DataBlock(ScreenSetting(2, 0))
                        lblS3Z2.Text = DataBlock(ScreenSetting(2, 1))
                        lblS3Z3.Text = DataBlock(ScreenSetting(2, 2))

                    Case 4
                        lblS4Z1.Text = DataBlock(ScreenSetting(3, 0))
                        lblS4Z2.Text = DataBlock(ScreenSetting(3, 1))
                        lblS4Z3.Text = DataBlock(ScreenSetting(3, 2))
                        lblS4Z4.Text = DataBlock(ScreenSetting(3, 3))

                    Case 5
                        lblS5Z1.Text = DataBlock(ScreenSetting(4, 0))
                        lblS5Z2.Text = DataBlock(ScreenSetting(4, 1))
                        lblS5Z3.Text = DataBlock(ScreenSetting(4, 2))
                        lblS5Z4.Text = DataBlock(ScreenSetting(4, 3))
                        lblS5Z5.Text = DataBlock(ScreenSetting(4, 4))

                    Case 6
                        lblS6Z1.Text = DataBlock(0)
                        lblS6Z2.Text = DataBlock(1)
                        lblS6Z3.Text = DataBlock(2)
                        lblS6Z4.Text = DataBlock(3)
                        lblS6Z5.Text = DataBlock(4)
                        lblS6Z6.Text = DataBlock(5)
                        lblS6Z7.Text = DataBlock(6)
                        lblS6Z8.Text = DataBlock(7)
                        lblS6Z9.Text = DataBlock(8)
                        lblS6Z10.Text = DataBlock(9)
                        lblS6Z11.Text = DataBlock(10)
                        lblS6Z12.Text = DataBlock(11)
                        lblS6Z13.Text = DataBlock(12)
                        lblS6Z14.Text = DataBlock(13)
                        lblS6Z15.Text = DataBlock(14)
                        lblS6Z16.Text = DataBlock(15)

                        'copy values to continuous screen
                        lblS6Z1Cont.Text = DataBlock(0)
                        lblS6Z2Cont.Text = DataBlock(1)
                        lblS6Z3Cont.Text = DataBlock(2)
                        lblS6Z4Cont.Text = DataBlock(3)
                        lblS6Z5Cont.Text = DataBlock(4)
                        lblS6Z6Cont.Text = DataBlock(5)
                        lblS6Z7Cont.Text = DataBlock(6)
                        lblS6Z8Cont.Text = DataBlock(7)
                        lblS6Z9Cont.Text = DataBlock(8)

                End Select

                Me.Refresh()

            Else 'we need to read the RF waveform data

                ' Only live data is fetched here; file data is redrawn from the scrollbar handler.
                If FileDataSource = False Then
                    ' TickCount is in milliseconds. Masking with Int32.MaxValue keeps both ends
                    ' non-negative, and masking the difference keeps the elapsed time correct
                    ' across a wrap. For example, a start of 2147483600 and a masked end of 50
                    ' give (50-2147483600) And MaxValue = 98.
                    tick = Environment.TickCount And Int32.MaxValue
                    Range1000 = True
                    ReturnedData = frmMain.BrirodorWrite("Read:marms?")

                    ' A decimal point in the "Read:marms?" reply clears Range1000. UpdateGraph
                    ' then divides every sample by 10 and uses a scale floor of 40 instead of 200.
                    If InStr(ReturnedData, ".") <> 0 Then Range1000 = False

                    ' This asks for NumSamples samples starting at ReadingOffset+1 with a stride
                    ' of 2^(7-SkipNum); for example, SkipNum 5 gives a stride of 4. The reply
                    ' holds two bytes per sample.
                    ReturnedData = frmMain.ReadBuffer("Read:section " & ReadingOffset + 1 & "," & 2 ^ (7 - SkipNum) & "?", NumSamples * 2, True)

                    ' A short reply skips the redraw, so the previous graph stays on screen.
                    If Len(ReturnedData) < NumSamples Then 'Data didn't come back properly
                        Exit Sub
                    End If

                    UpdateGraph()
                    txtGraphTime.Text = ((Environment.TickCount And Int32.MaxValue) - tick) And Int32.MaxValue
                End If

            End If

        Catch ex As Exception
            'incompletedata
        End Try

    End Sub

    ''' <summary>
    ''' Data holds NumSamples points, and mrftype keeps its value between calls because it is
    ''' Static.
    ''' </summary>
    Private Sub UpdateGraph()
        Dim Data((NumSamples) - 1) As Double
        Dim tmrf As Double = 0.0
        Dim RfTypes() As Double = {100, 200, 400, 800, 1000, 2000, 4000, 8000, 10000}
        Dim i As Integer
        Dim num As Integer
        Static mrftype As Integer = 0

        If FileDataSource = False Then 'real-time data
            For i = 0 To UBound(Data)
                ' Each sample is two characters, high byte first, read as an unsigned 16-bit
                ' number and then folded to signed. For example, bytes 255 and 246 give 65526,
                ' which becomes -10, or -1 when Range1000 is False.
                Data(i) = Asc(Mid(ReturnedData, i * 2 + 1, 1)) * 256 + Asc(Mid(ReturnedData, i * 2 + 2, 1))
                If Data(i) > 32767 Then Data(i) = -(65536 - Data(i))
                If Range1000 = False Then Data(i) = Data(i) / 10

                If Math.Abs(Data(i)) > tmrf Then tmrf = Math.Abs(Data(i))
            Next
        Else 'file data; protected region!!
            ' A wrong header line shows a message and skips all reading, so Data stays all zeros.
            ' The "Versions: " line is optional; when it is missing, the second line is taken as
            ' the Range1000 flag and converted to Boolean.
            Try
                Using StrReader As New IO.StreamReader(LoadFilename)
                    Dim Line As String = StrReader.ReadLine
                    If Line <> "BRIRODOR-2400 RF Waveform Data" Then
                        GalveviaMsgbox("Error Reading File")
                        Exit Try
                    End If

                    Dim Versions As String = StrReader.ReadLine
                    If InStr(Versions, "Versions: ", vbTextCompare) < 1 Then
                        Line = Versions
                    Else
                        Line = StrReader.ReadLine
                    End If

                    Range1000 = Line

                    ' Reading ReadingOffset+1 lines makes sample 0 the same one the live
                    ' "Read:section" request starts at. Each later sample then skips 2^(7-SkipNum)
                    ' lines, which matches the live stride.
                    For tick As Integer = 0 To ReadingOffset
                        Line = StrReader.ReadLine
                    Next
                    Data(0) = CDbl(Line)
                    tmrf = Math.Abs(Data(0))

                    For i = 1 To NumSamples - 1
                        For tick As Integer = 1 To 2 ^ (7 - SkipNum)
                            Line = StrReader.ReadLine
                        Next
                        Data(i) = CDbl(Line)
                        If Math.Abs(Data(i)) > tmrf Then tmrf = Math.Abs(Data(i))
                    Next
                    StrReader.Close()
                End Using
            Catch ex As Exception
                ' If reading or conversion fails part-way, the samples read so far are kept and
                ' the rest stay zero.
                GalveviaMsgbox("The file could not be read:")
            End Try

        End If

        dt.Clear()

        CompactChart1.LineChart.MainAxis.FormatString = "{0}"

        ' With mrftype 0, the peak rounds up to the first RfTypes entry above it, capped at 10000.
        ' For example, 350 becomes 400 and 12000 becomes 10000. Otherwise, a peak below 90% of
        ' RfTypes(mrftype-1) uses that entry, and any larger peak uses RfTypes(mrftype).
        Select Case mrftype
            Case 0
                For i = 0 To UBound(RfTypes)
                    If tmrf < RfTypes(i) Or i = UBound(RfTypes) Then
                        tmrf = RfTypes(i)
                        Exit For
                    End If
                Next

            Case Else
                If tmrf < RfTypes(mrftype - 1) * 0.9 Then 'stepping up; allow for maximum before step-up
                    tmrf = RfTypes(mrftype - 1)

                Else 'stepping down; allow for overflow at scale change
                    tmrf = RfTypes(mrftype)
                End If

        End Select

        ' here we need to set the highscale of the graph
        If Range1000 Then
            ' These floors keep small signals from filling the graph. For example, a peak of 30 in
            ' the 1000 range rounds to 100 and is then raised to 200.
            If tmrf < 200 Then tmrf = 200
        Else
            If tmrf < 40 Then tmrf = 40
        End If

        ' The vertical axis is symmetric at ±tmrf with a grid line every quarter of the range. For
        ' example, 400 gives -400 to 400 with a step of 100.
        CompactChart1.LineChart.PrimaryAxis.AxisComputation = Resco.Controls.CompactChart.AxisComputation.UserDefined
        CompactChart1.LineChart.PrimaryAxis.Maximum = tmrf
        CompactChart1.LineChart.PrimaryAxis.Minimum = tmrf * -1
        CompactChart1.LineChart.PrimaryAxis.Unit = tmrf / 4
        CompactChart1.LineChart.PrimaryAxis.FormatString = "{0}"

        ' Rows are numbered from 1, so the horizontal position is the sample number, plotted
        ' against a fixed 0-256 axis.
        For num = 1 To UBound(Data) + 1
            Dim dtrow As DataRow = dt.NewRow()
            dtrow.Item(0) = num
            dtrow.Item(1) = Data(num - 1)
            dt.Rows.Add(dtrow)
        Next

        CompactChart1.DataSource = dt
        CompactChart1.LineChart.MainAxis.Minimum = 0.0
        CompactChart1.LineChart.MainAxis.Maximum = 256.0
        CompactChart1.LineChart.MainAxis.AxisComputation = Resco.Controls.CompactChart.AxisComputation.UserDefined
        CompactChart1.LineChart.MainAxis.Unit = NumSamples
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Each tick polls the generator once through ReadData.
    ''' </summary>
    Private Sub tmrRead_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrRead.Tick
        ReadData()
    End Sub 'update timer

    ''' <summary>
    ''' This maps the scrollbar position onto 0..GraphScrollMax in proportion. For example, Value 50
    ''' of Maximum 100 with GraphScrollMax 1000 gives 500. Live mode uses the new offset on its next
    ''' tick, while file mode redraws at once.
    ''' </summary>
    Private Sub hscGraphScrollX_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles hscGraphScrollX.ValueChanged
        ReadingOffset = (hscGraphScrollX.Value / hscGraphScrollX.Maximum) * GraphScrollMax
        If FileDataSource Then UpdateGraph()
    End Sub

    Private Sub cmdMain_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMain.Click

        ' tmrKeyDelay works as a debounce: clicks are ignored while it runs, and leaving the
        ' tissue test starts it.
        If tmrKeyDelay.Enabled Then Exit Sub

        HideOptions()

        frmMain.sndKeyClick.Play()

        ' During the tissue test, this button only ends the test. It pauses polling while it
        ' aborts the test, restores the original load, and selects power mode or leak1a mode
        ' according to imgDutIsolated.
        If pnlLampTest.Visible Then

            pnlLampTest.Visible = False
            chtTissueResponse.Visible = False

            While frmMain.ComoActive
                Application.DoEvents()
            End While

            tmrRead.Enabled = False

            LampTestMode = False
            frmMain.BrirodorWrite("abort:lamptest")

            UpdateLoadConfig() 'set phantom data to original load 

            If imgDutIsolated.Checked Then frmMain.BrirodorWrite("conf:mode:power") Else frmMain.BrirodorWrite("conf:mode:leak1a")

            tmrRead.Enabled = True

            tmrKeyDelay.Enabled = True

            Exit Sub

        Else

            frmMain.MuteSounds = True

            ' Hold is released and a fresh reading is taken, so the power check below sees current
            ' data and not frozen values.
            If imgHold.Checked Then
                imgHold.Checked = False

                tmrRead.Enabled = False

                HoldMode = False

                Me.Refresh()

                While frmMain.ComoActive
                    Application.DoEvents()
                End While

                frmMain.BrirodorWrite("Conf:hold OFF")

                ReadData()
            End If

            ' The check needs at least 15 fields in DataBlock. A first field that is not numeric,
            ' or is above 2.5, blocks leaving; for example, "3.0" blocks and "2.5" allows.
            If UBound(DataBlock) >= 14 Then
                If Not IsNumeric(DataBlock(0)) Then
                    frmMain.MuteSounds = False
                    frmMain.sndError.Play()
                    imgLoad.Checked = False
                    GalveviaMsgbox("Can't Exit When Power Is Applied!", , "Return to Main Screen")
                    tmrRead.Enabled = True
                    Exit Sub
                ElseIf CDec(DataBlock(0)) > 2.5 Then
                    frmMain.MuteSounds = False
                    frmMain.sndError.Play()
                    imgLoad.Checked = False
                    GalveviaMsgbox("Can't Exit When Power Is Applied!", , "Return to Main Screen")
                    tmrRead.Enabled = True
                    Exit Sub
                End If
            End If


            ' ScreenSetting is saved as text: each row's five entries are joined by spaces and the
            ' rows by "*". For example, a row of 3,0,0,0,0 becomes "3 0 0 0 0".
            Dim s1(), s2() As String, b As Integer, c As Integer

            Me.Focus()

            ReDim s1(4), s2(4)

            'build up the screen settings first
            For b = 0 To 4
                For c = 0 To 4
                    s2(c) = ScreenSetting(b, c)
                Next
                s1(b) = Join(s2, " ")
            Next
            MeasureSettings(8) = Join(s1, "*")
            MeasureSettings(6) = ScreenIndex

            ' The input mode is stored as 0 for internal, 1 for external, and 2 for any other
            ' choice.
            If optInternal.Checked Then
                MeasureSettings(3) = 0
            ElseIf optExternal.Checked Then
                MeasureSettings(3) = 1
            Else
                MeasureSettings(3) = 2
            End If

            Dim y As Integer

            'Need to replace settings from space 7-11 (currently would be RFMeasure)
            If lblRfMeasure.Visible Then
                'if RF measure set, restore RFMS settings
                For y = 1 To UBound(MeasureSettings)
                    ' In RF-measure mode, MeasureSettings(1) onward go to SystemSetup(6) onward,
                    ' index 0 is skipped, and SystemSetup(23) records whether the device is
                    ' ground-referenced.
                    frmMain.SystemSetup(y + 5) = MeasureSettings(y)
                Next

                If imgDutGndReferenced.Checked Then
                    frmMain.SystemSetup(23) = 1

                Else
                    frmMain.SystemSetup(23) = 0

                End If

                'Else RFMS not set, so measure settings are already ok
            Else

                ' Otherwise the whole array, starting at index 0, is copied into SystemSetup(14)
                ' onward.
                For y = 0 To UBound(MeasureSettings)
                    frmMain.SystemSetup(y + 14) = MeasureSettings(y)
                Next

            End If


            ' Before handing control back, the foot switch is turned off and polling is stopped
            ' with its interval reset to 500 ms. frmMain is then shown with its debounce timer
            ' running.
            tmrFootSwitchDeactivate.Enabled = False
            frmMain.BrirodorWrite("syst:foot 0")
            imgFootSwitchTrigger.Checked = False
            frmMain.SystemMode = frmMain.Mode.Main
            tmrRead.Enabled = False
            tmrRead.Interval = 500
            Me.Hide()

            frmMain.MuteSounds = False

            frmMain.tmrDebounce.Enabled = True
            frmMain.Show()
        End If

    End Sub

    Private Sub imgMore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        frmMain.sndKeyClick.Play()
        ' This moves one screen forward, and UpdateScreen applies the new index.
        ScreenIndex += 1
        UpdateScreen()

    End Sub

    Private Sub imgless_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        frmMain.sndKeyClick.Play()
        ' This moves one screen back, and UpdateScreen applies the new index.
        ScreenIndex -= 1
        UpdateScreen()

    End Sub


End Class
