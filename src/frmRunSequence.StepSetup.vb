' Configures the run-sequence form for the autosequence step at SequenceStep. It splits that
' step's record and any saved results into fields, resets the navigation buttons and panels, and
' then branches on field 0: operator instruction, RF measurement, power curve or CQM test. Each
' measuring branch fills its panel from numbered fields, sends meter setup strings through
' frmMain.BrirodorWrite, and may send the step's first DUT command block through frmMain.DutWrite,
' depending on the comma-separated trigger settings in field 20. A step that already has saved
' results restores them instead of starting live reading or autocapture. The results are left in
' shared form fields such as CurrentStep, TriggerConfig, DutCommand, StepOption, ScreenSetting and
' the tolerance and CQM values, so SequenceStep and the sequence arrays must be set before the
' call.
Imports System.IO.Ports
Imports System.Threading
Imports Microsoft.Win32
Imports System.Runtime.InteropServices

Partial Public Class frmRunSequence
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the form for one step; it is called once per step, and everything it needs comes
    ''' from the sequence arrays at SequenceStep.
    ''' </summary>
    Public Sub SetupAutoSequenceStep()
        Dim Tokens() As String
        Dim i, j, k As Integer
        Dim Commands() As String
        Dim SetupData() As String
        Dim OptionData() As String
        Dim HiVal, LoVal As Integer
        Dim IncVal As Integer
        Dim NumSteps As Integer


        'store the Autosequence Step Information

        HideOptions()
        ' Fields are found by position after splitting on Chr(1): 0 is the step type, 1 the title,
        ' 2 the instructions, 20 the trigger settings, 22 the baud rate, 23 the DUT command
        ' blocks, and 24 and 25 the options.
        CurrentStep = Split(frmMain.fAutoSeqScreen.AutoSequence(SequenceStep), Chr(1))
        ' The read timer is stopped while the form is reconfigured; only an RF measurement step
        ' with no saved result turns it back on.
        tmrRead.Enabled = False


        imgCapture.Visible = False

        ' Step 0 enables only Next. The last step only relabels Abort. Any step in between enables
        ' Next and Previous and relabels Abort. A one-step sequence takes the step-0 branch.
        If SequenceStep = 0 Then
            imgNextStep.Enabled = True
        ElseIf SequenceStep = UBound(frmMain.fAutoSeqScreen.AutoSequence) Then
            imgAbortSequence.TextDefault = "Abort"
        Else
            imgNextStep.Enabled = True
            imgPrevious.Enabled = True
            imgAbortSequence.TextDefault = "Abort"
        End If

        'make sure the buttons are not checked
        imgNextStep.Checked = False
        ' Every step panel is hidden here so that only the branch below decides which one shows.
        imgPrevious.Checked = False

        imgPrevious.Visible = True
        pnlInstruction.Visible = False
        pnlRFPower.Visible = False
        pnlCurveGraph.Visible = False
        pnlStepCQM.Visible = False
        optStepShowMeter.Enabled = True
        optStepShowText.Visible = True
        optStepShowMeter.Visible = True
        ' The saved results use the same Chr(1) layout. Field 0 stays empty until the step has
        ' been captured, and each branch tests it. Field 1 holds the operator notes, and fields 2
        ' and up hold captured values.
        SetupData = Split(AutoSequenceResults(SequenceStep), Chr(1))
        'update the operator notes

        txtStepNotes.Text = SetupData(1)

        'set any baud rate changes
        If CDbl(CurrentStep(22)) = 0 Then
        Else
            ' A zero in field 22 leaves the DUT port's baud rate as it is. Field 22 also gates
            ' mode-1 DUT sending in the RF measurement branch.
            frmMain.comBRIRODOR.BaudRate = CInt(CurrentStep(22))
        End If

        'get the step options
        StepOption = Split(CurrentStep(25), ",")
        ' Padding guarantees that StepOption(1), the autocapture flag, exists even when field 25
        ' holds one value. Any entries past index 1 are dropped.
        ReDim Preserve StepOption(1)

        ' ViperMode is cleared for every step. It is set again only when a trigger mode applies
        ' and trigger fields 1 and 2 are 0 and 1.
        frmMain.ViperMode = False

        'setup the autosequence

        Select Case CurrentStep(0)
            'operator Instruction

            Case "0"
                ' An instruction step shows only text, so the meter view option is disabled and
                ' the text view is selected.
                pnlInstruction.Visible = True

                lblTitle.Text = CurrentStep(1)
                txtInstruction.Text = CurrentStep(2)

                lblStepInfo.Text = "Autosequence Step " & SequenceStep + 1 & "/" & UBound(frmMain.fAutoSeqScreen.AutoSequence) + 1 & " Operator Instruction"
                optStepShowMeter.Enabled = False
                optStepShowText.Checked = True

                ' Unlike the measuring steps, this step does not pad TriggerConfig.
                TriggerConfig = Split(CurrentStep(20), ",")

                ' Pending messages are processed so that the newly shown panel is drawn before the
                ' script is sent.
                Application.DoEvents()
                SendViperScript()

            Case "1"
                pctLeakage1a.Visible = False
                pctLeakage2.Visible = False
                pctLeakage3.Visible = False
                pctLeakage2NewLB.Visible = False
                pctLeakage3NewLB.Visible = False
                pctRfMeasure.Visible = False
                pctLeakage1B.Visible = False
                imgShowConnection.Checked = False
                ' TestType turns the test code in field 3 into the name shown in the step header.
                lblStepInfo.Text = "Autosequence Step " & SequenceStep + 1 & "/" & UBound(frmMain.fAutoSeqScreen.AutoSequence) + 1 & " " & TestType(CurrentStep(3))

                pnlRFPower.Visible = True
                ' The configuring panel stays up until the end of the method hides it.
                pnlConfiguring.Visible = True
                Me.Refresh()
                'update the title and start instructions
                lblStepRfMeasureTitle.Text = CurrentStep(1)
                txtStepRfMeasureInstructions.Text = CurrentStep(2)
                imgCapture.Visible = True

                Application.DoEvents()

                SendViperScript()

                'load the TriggerConfig array
                TriggerConfig = Split(CurrentStep(20), ",")


                ' Records with fewer than five trigger entries are padded so that indexes 1 and 2
                ' can be read. VB converts the string entries when they are compared with the
                ' integers below.
                If UBound(TriggerConfig) < 4 Then
                    ReDim Preserve TriggerConfig(4) 'VIPER FIX
                End If

                'get the DUTCommand array

                DutCommand = Split(CurrentStep(23), Chr(3))

                'get the screen index 
                Tokens = Split(CurrentStep(16), ",")

                ' Mode 2 sends the first DUT block with DutWrite(..., True), unless field 1
                ' selects the DORLERIA generator. Mode 1 sends it with False and only when field 22
                ' is nonzero.
                If TriggerConfig(0) = 2 Then
                    ' Mode 2 with field 1 = 0 and field 2 = 1 turns on ViperMode for this step.
                    If TriggerConfig(1) = 0 And TriggerConfig(2) = 1 Then
                        frmMain.ViperMode = True
                    End If

                    ' Field 23 is split on Chr(3) into command blocks, and only block 0 is used
                    ' here. An empty block sends nothing.
                    If DutCommand(0) = "" Then
                    Else

                        If TriggerConfig(1) = 1 Then
                            ConfigureCONMEDGenerator()

                        Else
                            'dorleria is not to be triggered, parse through dut commands and execute them
                            Commands = Split(DutCommand(0), vbCrLf)
                            ' The DUT port is opened first if it is closed, so the writes in this
                            ' loop do not hit a closed port.
                            If frmMain.comBRIRODOR.IsOpen = False Then
                                frmMain.comBRIRODOR.Open()
                            End If
                            For i = 0 To UBound(Commands)
                                frmMain.DutWrite(Commands(i), True)
                            Next i
                        End If
                    End If
                ElseIf TriggerConfig(0) = 1 Then
                    If CDbl(CurrentStep(22)) = 0 Then
                    Else
                        'pass out the rf on commands

                        If DutCommand(0) = "" Then
                        Else
                            ' In mode 1, block 0 may encode its line breaks as Chr(2). Each line's
                            ' "%P" is replaced with entry 2 of field 16; for example, "SET %P"
                            ' with entry 2 = "40" is sent as "SET 40".
                            DutCommand(0) = Replace(DutCommand(0), Chr(2), vbCrLf)
                            Commands = Split(DutCommand(0), vbCrLf)
                            For i = 0 To UBound(Commands)
                                frmMain.DutWrite(Replace(Commands(i), "%P", Tokens(2)), False)
                            Next i
                        End If
                    End If
                End If

                'set up the MILATRO with r/s data
                frmMain.BrirodorWrite("conf:mode:" & LeakageCommand(CurrentStep(3)))

                ' After the meter is put into the leakage mode for test code field 3, the buttons
                ' mirror the test, the internal load (field 4) and the external load (field 5).
                imgLeakageSelect.TextDefault = TestDisp(CurrentStep(3))
                imgIntLoad.TextDefault = CurrentStep(4)
                imgExtLoad.TextDefault = CurrentStep(5)

                ' Field 6 picks the load source: 0 is internal, 1 is external, and any other value
                ' is both.
                Select Case CDbl(CurrentStep(6))
                    Case 0
                        optInternal.Checked = True
                    Case 1
                        optExternal.Checked = True
                    Case Else
                        optIntExt.Checked = True
                End Select

                ' This must run before the next line, which reads the combined load it writes into
                ' lblCombinedLoad.
                UpdateLoadValue()


                imgLoad.TextDefault = "Test Load:" & Chr(13) & Chr(10) & lblCombinedLoad.Text & " Ohms"
                ' Fields 7, 8 and 10 index the text tables for measure mode, input range and
                ' averaging.
                imgPulsed.TextDefault = MeasureText(CInt(CurrentStep(7)))

                imgRange.TextDefault = InputRangeText(CInt(CurrentStep(8)))
                imgAveraging.TextDefault = AveragingText(CInt(CurrentStep(10)))

                Me.Refresh()
                ' UpdateMeasureMode runs after the labels are set and the form is repainted.
                UpdateMeasureMode()

                'now set up the screens.
                'get the screen index, (skip if current setting is requested)

                Commands = New String() {}
                ' Row i of ScreenSetting comes from field 11 + i, so rows 0 to 4 use fields 11 to
                ' 15. Each of those fields must hold at least five comma-separated integers, or
                ' Commands(j) goes out of range.
                For i = 0 To UBound(ScreenSetting)
                    Commands = Split(CurrentStep(i + 11), ",")
                    For j = 0 To 4
                        ScreenSetting(i, j) = CInt(Commands(j))
                    Next
                Next i

                ' Screen n shows n zones, so only the first n entries of row n - 1 are used. Each
                ' entry indexes ReadingArray for the zone's caption.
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

                ' Field 9 chooses which configured screen is shown first.
                ScreenIndex = CInt(CurrentStep(9))
                UpdateScreen()
                ' When there is no saved result, live reading starts, and autocapture also starts
                ' if StepOption(1) is 1. If the instruction text is empty, meter view is forced
                ' regardless of the option.
                If SetupData(0) = "" Then

                    tmrRead.Enabled = True
                    imgCapture.TextDefault = "Capture"
                    If CDbl(StepOption(1)) = 1 Then
                        optStepShowMeter.Checked = True
                        'start the autocapture
                        tmrAutoCapture.Enabled = True
                    Else
                        optStepShowText.Checked = True
                    End If

                    If txtStepRfMeasureInstructions.Text = "" Then
                        optStepShowMeter.Checked = True
                    End If
                Else
                    optStepShowMeter.Checked = True

                    imgCapture.TextDefault = "New Capture"
                    ' The saved values from field 2 onward are copied into DataBlock; for example,
                    ' six fields give DataBlock(0 To 3). ShowData runs after each value is stored.
                    ReDim DataBlock(UBound(SetupData) - 2)
                    For k = 2 To UBound(SetupData)
                        DataBlock(k - 2) = CDec(SetupData(k))
                        ShowData()
                    Next
                End If

                'check for legacy settings

                If UBound(Tokens) < 7 Then
                    ' Field 16 records with fewer than eight entries are padded, and entry 7 is
                    ' set to 0 so that they take the percentage branch below.
                    ReDim Preserve Tokens(7)
                    Tokens(7) = 0
                End If

                ' Entry 7 = 3 means absolute limits: the nominal value in entry 3 plus entry 5 and
                ' minus entry 6. Any other value means percentages; for example, nominal 50 with
                ' 10% high and 4% low gives 55 and 48. Only the exact string "0" disables a
                ' percentage limit.
                If CDbl(Tokens(7)) = 3 Then
                    ToleranceHigh = CStr(CDec(Tokens(3)) + CDec(Tokens(5)))
                    ToleranceLow = CStr(CDec(Tokens(3)) - CDec(Tokens(6)))
                Else
                    'Update the tolerance values
                    If Not Tokens(5) = "0" Then
                        ToleranceHigh = CStr(CDec(Tokens(3)) * (1 + (CDec(Tokens(5)) / 100)))
                    Else
                        ToleranceHigh = "Disabled"
                    End If

                    If Not Tokens(6) = "0" Then
                        ToleranceLow = CStr(CDec(Tokens(3)) * (1 - (CDec(Tokens(6)) / 100)))
                    Else
                        ToleranceLow = "Disabled"
                    End If
                End If

                ' StepOptions, which is separate from StepOption, comes from field 24. A field
                ' with a single entry is replaced entirely by {"0", "0"}, so that single value is
                ' discarded.
                StepOptions = Split(CurrentStep(24), ",")

                If UBound(StepOptions) = 0 Then
                    StepOptions = {"0", "0"}
                End If
                'end of test step
                'Start of RF power curve Step
            Case "2"

                ' A power-curve step shows the chart panel, and its fields 1 and 2 give the title
                ' and the instructions.
                lblStepInfo.Text = "Autosequence Step " & SequenceStep + 1 & "/" & UBound(frmMain.fAutoSeqScreen.AutoSequence) + 1 & " Power Curve Test"

                pnlCurveGraph.Visible = True
                pnlConfiguring.Visible = True
                'update the title and start instructions
                lblStepLoadCurveTitle.Text = CurrentStep(1)
                txtStepLoadCurveInstructions.Text = CurrentStep(2)
                ' With no saved curve, the start panel is shown and the chart is cleared, and
                ' autocapture follows StepOption(1). With a saved curve, the chart is reloaded
                ' from the sequence and the view toggle appears.
                If SetupData(0) = "" Then
                    pnlStartCurve.Visible = True
                    chtPowerCurve.DataSource = Nothing

                    imgView.Visible = False
                    txtResponse.Visible = True
                    imgView.Checked = False
                    DataGrid1.Visible = False
                    imgRerunCurve.Visible = False
                    If CDbl(StepOption(1)) = 1 Then
                        optStepShowMeter.Checked = True
                        'start the autocapture
                        tmrAutoCapture.Enabled = True
                    Else
                        optStepShowText.Checked = True
                    End If

                    If txtStepLoadCurveInstructions.Text = "" Then
                        optStepShowMeter.Checked = True
                    End If
                Else

                    optStepShowMeter.Checked = True
                    pnlStartCurve.Visible = False
                    txtResponse.Visible = False
                    imgView.Visible = True
                    imgView.Checked = False

                    'load the data into the chart
                    LoadChartFromSequence(SequenceStep)

                    'unload the datagrid

                    DataGrid1.Visible = False

                End If

                ' The panel is repainted and pending messages are processed before the script is
                ' sent.
                Me.Refresh()
                Application.DoEvents()

                SendViperScript()

                ' DutString keeps the whole of field 23, with every Chr(3) block, while DutCommand
                ' below is split into blocks.
                DutString = CurrentStep(23)

                'setup the BRIRODOR to monitor forward power

                frmMain.BrirodorWrite("conf:mode:power")
                ' The meter is fixed to power mode with a load value of 200 for the whole curve,
                ' whatever the step's load fields say.
                frmMain.BrirodorWrite("conf:load:value 200")
                'make certain that the buttons are not pressed
                imgNextStep.Checked = False
                imgPrevious.Checked = False
                OptionData = Split(CurrentStep(24), ",")

                ' Field 24 is padded to three entries, and only entries created by the padding get
                ' defaults: input range 2, measure mode 0 and averaging 1. For example, "3"
                ' becomes {"3", "0", "1"}.
                If UBound(OptionData) < 2 Then
                    ReDim Preserve OptionData(2)
                    If OptionData(0) Is Nothing Then OptionData(0) = 2
                    If OptionData(1) Is Nothing Then OptionData(1) = 0
                    If OptionData(2) Is Nothing Then OptionData(2) = 1

                End If

                ' The three meter settings are sent in this order: range, mode, then averaging.
                frmMain.BrirodorWrite(InputRangeCmd(OptionData(0)))  'auto send
                frmMain.BrirodorWrite(MeasureModeCmd(OptionData(1))) 'average power
                frmMain.BrirodorWrite(AveragingCmd(OptionData(2))) '32 readings

                'load the TriggerConfig array
                TriggerConfig = Split(CurrentStep(20), ",")


                If UBound(TriggerConfig) < 4 Then
                    ReDim Preserve TriggerConfig(4) 'VIPER FIX
                End If

                'get the DUTCommand array

                DutCommand = Split(CurrentStep(23), Chr(3))


                ' In this step only trigger mode 2 sends the first DUT block; mode 1 sends
                ' nothing.
                If TriggerConfig(0) = 2 Then
                    If TriggerConfig(1) = 0 And TriggerConfig(2) = 1 Then
                        frmMain.ViperMode = True
                    End If
                    'pass the First DutCommand Array
                    If DutCommand(0) = "" Then
                    Else

                        ' Field 1 = 1 hands the step to the DORLERIA setup instead of sending the
                        ' raw commands.
                        If TriggerConfig(1) = 1 Then
                            ' Field 1 = 1 hands setup to the generator configuration routine, so
                            ' the raw block is not sent.
                            ConfigureCONMEDGenerator()

                        Else
                            'dorleria is not to be triggered, parse through dut commands and execute them
                            Commands = Split(DutCommand(0), vbCrLf)
                            For i = 0 To UBound(Commands)
                                frmMain.DutWrite(Commands(i), True)
                            Next i
                        End If
                    End If

                End If

                '------------------------- End of Power Test Step

                'Start of Cqm Test Step
            Case "3"
                ' A CQM step always uses the meter view, so the text and meter toggles are hidden.
                lblStepInfo.Text = "Autosequence Step " & SequenceStep + 1 & "/" & UBound(frmMain.fAutoSeqScreen.AutoSequence) + 1 & " CQM Test"
                pnlStepCQM.Visible = True
                optStepShowMeter.Visible = False
                optStepShowText.Visible = False
                optStepShowMeter.Checked = True
                'update the CQM step instructions
                lblRunCqmTitle.Text = CurrentStep(1)
                txtRunCqmInstructions.Text = CurrentStep(2)

                'reconfigure that allow user edit to selected state
                If CDec(CurrentStep(4)) = 1 Then
                    ' Field 4 = 1 lets the operator edit the CQM setting during the step.
                    pnlAllowUserEdit.Visible = True
                Else
                    pnlAllowUserEdit.Visible = False
                End If

                Application.DoEvents()
                SendViperScript()
                ' Field 5 chooses the CQM run: 0 is a manual single value from field 3, 1 is an
                ' automatic single value, 2 is a sweep, and 3 is a list taken from field 13.
                If CDbl(CurrentStep(5)) = 0 Then
                    pnlCqmAutoRun.Visible = False
                    imgCqm.TextDefault = CurrentStep(3)
                    UpdateCQM(imgCqm.TextDefault)
                Else
                    ' reset the autcomatic test by changing the  start button, showing the stop button, and setting the initial attenuator
                    'value and calculating the increment to use

                    pnlCqmAutoRun.Visible = True
                    imgCqmAutoTestStart.Visible = True
                    'check to see if we can rerun the test
                    If SetupData(0) = "" Then
                        imgCqmAutoTestStart.TextDefault = "Run Auto CQM Test"
                        'fix up the rerun button
                    Else

                        imgCqmAutoTestStart.TextDefault = "Rerun Auto CQM Test"
                    End If
                    'now setup the cqm values based on the selected test type
                    Select Case CurrentStep(5)
                        Case "1"
                            'single CQM value
                            imgCqmAuto.TextDefault = CurrentStep(3)
                            UpdateCQM(imgCqmAuto.TextDefault)

                        Case "2"
                            'sweep.  setup the CQM Array
                            'first get the increment value in attenuator steps
                            If CDbl(CurrentStep(9)) = 0 Then
                                ' When field 9 = 0, field 10 gives the step size, and it is signed
                                ' so that the sweep moves from HiVal toward LoVal.
                                HiVal = CInt(CurrentStep(7))
                                LoVal = CInt(CurrentStep(8))
                                If LoVal > HiVal Then
                                    IncVal = CInt(CurrentStep(10))
                                Else
                                    IncVal = CInt(-CurrentStep(10))
                                End If
                                ' For example, Hi 10, Lo 50 and step 15 give 40/15 = 2.67, which
                                ' rounds up to 3 steps.
                                NumSteps = Math.Ceiling((LoVal - HiVal) / IncVal)
                            Else
                                ' When field 9 is nonzero, field 11 gives the step count and the
                                ' size is the range divided by the count, rounded by CInt. For
                                ' example, Hi 10, Lo 50 and count 4 give IncVal 10 and NumSteps 4.
                                HiVal = CInt(CurrentStep(7))
                                LoVal = CInt(CurrentStep(8))
                                IncVal = CInt((LoVal - HiVal) / CDbl(CurrentStep(11)))
                                NumSteps = Math.Abs(CInt(CurrentStep(11)))
                            End If
                            imgCqmAuto.TextDefault = CStr(HiVal)
                            Call UpdateCQM(imgCqmAuto.TextDefault)
                            ' CqmLoads holds NumSteps + 1 settings starting at HiVal, and any
                            ' value past LoVal is clamped to it. For example, Hi 10, Lo 50 and
                            ' step 15 give 10, 25, 40 and 55, which becomes 50.
                            ReDim CqmLoads(NumSteps)
                            For k = 0 To NumSteps
                                CqmLoads(k) = Format$(HiVal + (k * IncVal), "0")
                                If IncVal > 0 Then
                                    If CDbl(CqmLoads(k)) > LoVal Then
                                        CqmLoads(k) = CStr(LoVal)
                                    End If
                                Else
                                    If CDbl(CqmLoads(k)) < LoVal Then
                                        CqmLoads(k) = CStr(LoVal)
                                    End If
                                End If
                            Next k

                        Case "3"
                            'array of settings is sent starting at the first setting, attenuator 1

                            CqmLoads = Split(CurrentStep(13), ",")

                            ' In list mode the first value in the list is shown and applied before
                            ' the run starts.
                            imgCqmAuto.TextDefault = CqmLoads(0)
                            Call UpdateCQM(imgCqmAuto.TextDefault)

                    End Select


                End If

                'Update the trigger functions and send the DUT command
                frmMain.BrirodorWrite("conf:mode:cqm")

                'load the TriggerConfig array
                TriggerConfig = Split(CurrentStep(20), ",")


                ' Padding to three entries lets trigger fields 1 and 2 be read on short records.
                If UBound(TriggerConfig) < 2 Then
                    ReDim Preserve TriggerConfig(2)
                End If

                'get the DUTCommand array

                DutCommand = Split(CurrentStep(23), Chr(3))


                ' Any nonzero trigger mode sends the DUT block directly and hides the manual stop.
                ' There is no DORLERIA branch for CQM.
                If TriggerConfig(0) <> 0 Then
                    ' Any nonzero mode hides the manual stop button.
                    lblCqmAutoStop.Visible = False
                    imgCqmAutoStop.Visible = False
                    If TriggerConfig(1) = 0 And TriggerConfig(2) = 1 Then
                        frmMain.ViperMode = True
                    End If
                    'pass the First DutCommand Array
                    If DutCommand(0) = "" Then
                    Else


                        'dorleria is not to be triggered, parse through dut commands and execute them
                        Commands = Split(DutCommand(0), vbCrLf)
                        For i = 0 To UBound(Commands)
                            frmMain.DutWrite(Commands(i), True)
                        Next i

                    End If
                Else


                    ' In trigger mode 0 the operator ends the run. The prompt depends on field 12
                    ' for a sweep or field 14 for a list: 0 means stop when CQM is normal, and
                    ' anything else means stop when it alarms. For other values of field 5 the
                    ' label text is left as it was.
                    lblCqmAutoStop.Visible = True
                    imgCqmAutoStop.Visible = True
                    Select Case CurrentStep(5)
                        Case "2"
                            If CDbl(CurrentStep(12)) = 0 Then
                                lblCqmAutoStop.Text = "Press stop when CQM is normal"
                            Else
                                lblCqmAutoStop.Text = "Press stop when CQM alarms"
                            End If
                        Case "3"
                            If CDbl(CurrentStep(14)) = 0 Then
                                lblCqmAutoStop.Text = "Press stop when CQM is normal"
                            Else
                                lblCqmAutoStop.Text = "Press stop when CQM alarms"
                            End If
                    End Select
                End If


                'process the autocapture tmr setting
                If CDbl(StepOption(1)) = 1 And SetupData(0) = "" Then
                    ' Autocapture starts only when StepOption(1) is 1 and no saved result exists.
                    tmrAutoCapture.Enabled = True
                End If

                pnlStepCQM.Refresh()
        End Select

        ' The notes header copies whichever step header the branch set. An unrecognised step type
        ' leaves the previous step's text in place.
        lblNotesInfo.Text = lblStepInfo.Text
        'update the notes screen
        pnlNotes.Visible = False
        ' The configuring panel is hidden last, after every branch has finished its setup.
        pnlConfiguring.Visible = False

    End Sub

End Class
