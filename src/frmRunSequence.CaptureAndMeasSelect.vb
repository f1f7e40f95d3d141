' Handles one step of a run sequence: which measurement panel shows, help prompts, assigning a
' measurement to a display slot, capturing and judging a reading, and aborting. A capture stops
' the live read timer, may send device commands, sets the foot through BrirodorWrite, reads
' DataBlock and stores a pass or fail record in AutoSequenceResults. The handlers share the
' CurrentStep, TriggerConfig and DutCommand arrays and the DutConfigSent and AbortTest flags. A
' slot button must be pressed before a measurement button, because the slot click fills
' SourceControl and SourceID, which the measurement click reads.
Imports System.Threading

Partial Public Class frmRunSequence
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Stopping tmrRead pauses live reads whenever the form loses focus or is deactivated.
    ''' </summary>
    Private Sub frmRunSequence_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus, Me.Deactivate
        tmrRead.Enabled = False
    End Sub

#End Region

    ''' <summary>
    ''' Shows the one panel for ScreenIndex 1 to 6; any other value leaves every panel as it was.
    ''' </summary>
    Private Sub UpdateScreen()
        Select Case ScreenIndex
            Case 1
                pnlOneMeas.Visible = True
                pnlTwoMeas.Visible = False
                pnlThreeMeas.Visible = False
                pnlFourMeas.Visible = False
                pnlFiveMeas.Visible = False
                pnlAllMeasCont.Visible = False
                pnlAllMeas.Visible = False
            Case 2
                pnlOneMeas.Visible = False
                pnlTwoMeas.Visible = True
                pnlThreeMeas.Visible = False
                pnlFourMeas.Visible = False
                pnlFiveMeas.Visible = False
                pnlAllMeas.Visible = False
                pnlAllMeasCont.Visible = False
            Case 3
                pnlOneMeas.Visible = False
                pnlTwoMeas.Visible = False
                pnlThreeMeas.Visible = True
                pnlFourMeas.Visible = False
                pnlFiveMeas.Visible = False
                pnlAllMeas.Visible = False
                pnlAllMeasCont.Visible = False
            Case 4
                pnlOneMeas.Visible = False
                pnlTwoMeas.Visible = False
                pnlThreeMeas.Visible = False
                pnlFourMeas.Visible = True
                pnlFiveMeas.Visible = False
                pnlAllMeasCont.Visible = False
                pnlAllMeas.Visible = False
            Case 5
                pnlOneMeas.Visible = False
                pnlTwoMeas.Visible = False
                pnlThreeMeas.Visible = False
                pnlFourMeas.Visible = False
                pnlFiveMeas.Visible = True
                pnlAllMeas.Visible = False
                pnlAllMeasCont.Visible = False
            Case 6
                pnlOneMeas.Visible = False
                pnlTwoMeas.Visible = False
                pnlThreeMeas.Visible = False
                pnlFourMeas.Visible = False
                pnlFiveMeas.Visible = False
                pnlAllMeas.Visible = True
                ' On screen 6, a CurrentStep(7) of 0 selects the continuous panel and any other
                ' value selects the standard one, so the assignment just above is always
                ' overridden.
                If CurrentStep(7) = 0 Then
                    pnlAllMeas.Visible = False
                    pnlAllMeasCont.Visible = True
                Else
                    pnlAllMeas.Visible = True
                    pnlAllMeasCont.Visible = False
                End If
        End Select
    End Sub

    Private Sub imgHelp1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgHelp1.Click, imgHelp2.Click, imgHelp3.Click, imgHelp4.Click, imgHelp5.Click, imghelp6.Click, imgHelp7.Click, imgHelp8.Click, imgHelp9.Click, imgHelp10.Click, imgHelp11.Click, imgHelp12.Click, imgHelp13.Click, imgHelp14.Click, imgHelp15.Click, imgHelp16.Click, imgHelpCont1.Click, imgHelpCont2.Click, imgHelpCont3.Click, imgHelpCont4.Click, imgHelpCont5.Click, imgHelpCont6.Click, imgHelpCont7.Click, imgHelpCont8.Click, imgHelpCont9.Click
        frmMain.sndKeyClick.Play()
        Dim ButtonNum As Integer
        ' The button Tag n picks a pair of HelpText entries: HelpText(2n) is the box title and
        ' HelpText(2n+1) is the measurement name, so Tag 3 reads entries 6 and 7.
        ButtonNum = CType(CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag, Integer)
        GalveviaMsgbox("Help is coming soon for the" & ControlChars.CrLf & HelpText((ButtonNum * 2) + 1) & " measurement..." & ControlChars.CrLf & ControlChars.CrLf & "Maybe in the next rev", MsgBoxStyle.OkOnly, HelpText(ButtonNum * 2))
    End Sub

    Private Sub imgCapture_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imgCapture.Click
        ' HideOptions runs even when the press is then ignored, because the debounce check comes
        ' after it.
        HideOptions()
        ' While tmrDebounce is enabled, further presses are dropped; enabling it below opens that
        ' window.
        If tmrDebounce.Enabled Then Exit Sub
        frmMain.sndKeyClick.Play()
        tmrDebounce.Enabled = True
        ' Any caption other than "Capture" goes to NewCapture, which clears this step's result.
        If imgCapture.TextDefault <> "Capture" Then GoTo NewCapture
        imgCapture.TextDefault = "New Capture"
        tmrRead.Enabled = False
        ' With CurrentStep(20) at zero or below, nothing is sent or measured and the DataBlock
        ' already held is stored as the result.
        If Not (CurrentStep(20) > 0) Then GoTo StoreResult
SendDutConfig:
        ' CurrentStep(22) gates the device configuration; DutConfigSent lets a later New Capture
        ' skip straight to StartMeasurement.
        If CurrentStep(22) > 0 Then
            DutConfigSent = True
            ' CurrentStep(16) is comma separated: item 2 is the frequency, 3 a limit, 4 an index
            ' into DataBlock and 7 the tolerance type.
            Dim DutSettings() As String = Split(CurrentStep(16), ",")
            ' DutCommand is grown to index 4 so the later reads of DutCommand(2) and DutCommand(4)
            ' stay in range.
            If UBound(DutCommand, 1) < 4 Then ReDim Preserve DutCommand(4)
            Dim Commands() As String = Split(DutCommand(1), vbCrLf)
            Dim strFrequency As String = DutSettings(2)
            ' When the first command contains "ligpower", the frequency becomes value times 10
            ' minus 1, clamped to 0 through 55: "2.4" gives 23 and "6" gives 59, clamped to 55.
            If InStr(Commands(0), "ligpower") Then
                strFrequency = (strFrequency * 10) - 1
                If strFrequency > 55 Then strFrequency = 55
                If strFrequency < 0 Then strFrequency = 0
            End If
            ' A TriggerConfig(1) of 1 skips sending the configuration commands but still measures.
            If TriggerConfig(1) = 1 Then GoTo StartMeasurement
            Dim intLoop As Integer
            For intLoop = 0 To UBound(Commands, 1)
                If Commands(intLoop) <> "" Then
                    ' In ViperMode the first line goes out with a False flag and the rest with
                    ' True; otherwise every line uses True. Each "%P" is replaced by the
                    ' frequency.
                    If frmMain.ViperMode = False Then
                        frmMain.DutWrite(Replace(Commands(intLoop), "%P", strFrequency), True)
                    Else
                        If intLoop = 0 Then
                            frmMain.DutWrite(Replace(Commands(intLoop), "%P", strFrequency), False)
                        Else
                            frmMain.DutWrite(Replace(Commands(intLoop), "%P", strFrequency), True)
                        End If
                    End If
                    ' The 100 ms pause happens only when there is more than one command line;
                    ' DoEvents keeps the form responsive meanwhile.
                    If UBound(Commands, 1) > 0 Then Thread.Sleep(100)
                    System.Windows.Forms.Application.DoEvents()
                End If
            Next
        End If
StartMeasurement:
        AbortTest = False
        Dim strFoot As String = "0"
        ' The foot value is 2 raised to CurrentStep(21), so 3 sends "syst:foot 8". Only the
        ' TriggerConfig pattern 2, 0, 1 sends the DutCommand(2) lines instead, and any other
        ' pattern falls to the final branch, which also sets the foot.
        If TriggerConfig(0) = 1 Or (TriggerConfig(0) = 2 And TriggerConfig(1) = 1) Then
            strFoot = 2 ^ CurrentStep(21)
            frmMain.BrirodorWrite("syst:foot " & strFoot)
        ElseIf TriggerConfig(0) = 2 And TriggerConfig(1) = 0 And TriggerConfig(2) = 1 Then
            Dim Commands() As String = Split(DutCommand(2), vbCrLf)
            Dim intLoop As Integer
            For intLoop = 0 To UBound(Commands, 1)
                If frmMain.ViperMode = False Then
                    frmMain.DutWrite(Commands(intLoop), True)
                Else
                    If intLoop = 0 Then
                        frmMain.DutWrite(Commands(intLoop), False)
                    Else
                        frmMain.DutWrite(Commands(intLoop), True)
                    End If
                End If
                If UBound(Commands, 1) > 0 Then Thread.Sleep(100)
            Next
        Else
            strFoot = 2 ^ CurrentStep(21)
            frmMain.BrirodorWrite("syst:foot " & strFoot)
        End If
        ' ShowData redraws the panels from the DataBlock just read.
        DataBlock = GetRfMeasurement()
        ShowData()
StoreResult:
        Dim MySequenceStep(UBound(DataBlock) + 2) As String
        MySequenceStep(0) = "True"
        MySequenceStep(1) = txtStepNotes.Text
        Dim intData As Integer
        For intData = 0 To UBound(DataBlock)
            MySequenceStep(intData + 2) = DataBlock(intData)
        Next
        Dim Frequency() As String = Split(CurrentStep(16), ",")
        ' A legacy seven-item field gets tolerance type 0 as its eighth, as setup and reports pad it.
        If UBound(Frequency) < 7 Then ReDim Preserve Frequency(7) : Frequency(7) = 0
        ' A reading that is not numeric is judged as 9999, so it fails a type 1 limit below 9999.
        Dim decMeasurement As Decimal = 9999
        If IsNumeric(DataBlock(Frequency(4))) Then decMeasurement = CDec(DataBlock(Frequency(4)))
        imgNextStep.Enabled = True
        ' Types 0 and 3 check ToleranceHigh and ToleranceLow unless a limit is "Disabled". Type 1
        ' fails above Frequency(3) and type 2 fails below it, so type 1 with limit 10 and a
        ' reading of 12 fails.
        Select Case Frequency(7)
            Case 0, 3
                If ToleranceHigh <> "Disabled" Then
                    If decMeasurement > ToleranceHigh Then MySequenceStep(0) = "False"
                End If
                If ToleranceLow <> "Disabled" Then
                    If decMeasurement < ToleranceLow Then MySequenceStep(0) = "False"
                End If
            Case 1
                If decMeasurement > Frequency(3) Then MySequenceStep(0) = "False"
            Case 2
                If decMeasurement < Frequency(3) Then MySequenceStep(0) = "False"
        End Select
        ' The two check boxes are kept mutually exclusive, matching the stored flag.
        If MySequenceStep(0) = "False" Then
            chkStepFail.Checked = True
            chkStepPass.Checked = False
        Else
            chkStepPass.Checked = True
            chkStepFail.Checked = False
        End If
        AutoSequenceResults(SequenceStep) = Join(MySequenceStep, Chr(1))
        ' AbortTest, set by the abort handler, keeps the step from advancing on its own.
        If AbortTest = True Then Exit Sub
        ' When StepOption(0) is 1 and the step passed, the result stays on screen for a second.
        ' The loop then waits for the debounce window to end, and the code moves to the next step
        ' as if Next were pressed.
        If chkStepPass.Checked = True And StepOption(0) = 1 Then
            Me.Refresh()
            Thread.Sleep(1000)
            While tmrDebounce.Enabled
                Application.DoEvents()
            End While
            imgNextStep_Click(sender, e)
        End If
        Exit Sub
NewCapture:
        ' A single Chr(1) marks this step's result as empty.
        AutoSequenceResults(SequenceStep) = Chr(1)
        chkStepFail.Checked = False
        chkStepPass.Checked = False
        Me.Refresh()
        ' With CurrentStep(20) positive, the reading is retaken at once and the caption stays "New
        ' Capture"; the configuration is sent only if it has not been sent yet. Otherwise the
        ' caption reverts and live reads restart.
        If CurrentStep(20) > 0 Then
            If DutConfigSent = True Then GoTo StartMeasurement
            GoTo SendDutConfig
        End If
        imgCapture.TextDefault = "Capture"
        tmrRead.Enabled = True
    End Sub

    ''' <summary>
    ''' Hides the standard measurement picker without changing any slot.
    ''' </summary>
    Private Sub imgMeasCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmMain.sndOptSelect.Play()
        pnlMeasureMent.Visible = False
    End Sub

    Private Sub imgS1Z1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgS1Z1.Click, imgS2Z1.Click, imgS2Z2.Click, imgS3Z1.Click, imgS3Z2.Click, imgS3Z3.Click, imgS4Z1.Click, imgS4Z2.Click, imgS4Z3.Click, imgS4Z4.Click, imgS5Z1.Click, imgS5Z2.Click, imgS5Z3.Click, imgS5Z4.Click, imgS5Z5.Click
        frmMain.sndOptSelect.Play()
        SourceControl = CType(sender, Resco.Controls.OutlookControls.ImageButton)
        ' The slot Tag holds "screen,slot", for example "3,2", and imgMeas1_Click later uses it to
        ' index ScreenSetting.
        SourceID = Split(CType(DirectCast(sender, Control).Tag, String), ",")
        ' A CurrentStep(7) of exactly 1 opens the standard picker; any other value opens the
        ' continuous one.
        If CurrentStep(7) = 1 Then
            pnlMeasureMent.Visible = True
            pnlMeasureMent.BringToFront()
        Else
            pnlMeasureMentCont.Visible = True
            pnlMeasureMentCont.BringToFront()
        End If
    End Sub

    Private Sub imgMeas1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMeas1.Click, imgMeas2.Click, imgMeas3.Click, imgMeas4.Click, imgMeas5.Click, imgMeas6.Click, imgMeas7.Click, imgMeas8.Click, imgMeas9.Click, imgMeas10.Click, imgMeas11.Click, imgMeas12.Click, imgMeas13.Click, imgMeas14.Click, imgMeas15.Click, imgMeas16.Click, imgMeasCont1.Click, imgMeasCont2.Click, imgMeasCont3.Click, imgMeasCont4.Click, imgMeasCont5.Click, imgMeasCont6.Click, imgMeasCont7.Click, imgMeasCont8.Click, imgMeasCont9.Click
        frmMain.sndOptSelect.Play()
        ' The chosen measurement's caption is copied onto the slot button picked earlier, and its
        ' Tag becomes the slot's setting.
        CType(SourceControl, Resco.Controls.OutlookControls.ImageButton).TextDefault = CType(sender, Resco.Controls.OutlookControls.ImageButton).TextDefault
        ScreenSetting(CType(SourceID(0), Integer), CType(SourceID(1), Integer)) = CType(DirectCast(sender, Control).Tag, Integer)
        pnlMeasureMent.Visible = False
        pnlMeasureMentCont.Visible = False
        ShowData()
    End Sub

    Private Sub imgAbortSequence_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imgAbortSequence.Click
        ' During a load curve the foot is set to 0 before the prompt, so it stays off even if the
        ' user answers No.
        If LoadCurveRunning = True Then
            frmMain.sndQuestion.Play()
            frmMain.BrirodorWrite("syst:foot 0")
            If GalveviaMsgbox("This will abort the Load Curve, are you sure?", MsgBoxStyle.YesNo, "Abort Load Curve") = MsgBoxResult.No Then Exit Sub
            AbortTest = True
            ' After a confirmed load curve abort, the step is set up again and the form stays
            ' open.
            Call SetupAutoSequenceStep()
            tmrAutoCapture.Enabled = False
            Exit Sub
        End If
        ' Abort Sequence
        If imgAbortSequence.TextDefault = "Abort" Then
            frmMain.sndQuestion.Play()
            If GalveviaMsgbox("All progress will be lost, Are you sure?", MsgBoxStyle.YesNo, "Abort Autosequence") = MsgBoxResult.Yes Then
                tmrRead.Enabled = False
                Me.Hide()
                frmMain.fAutoSeqScreen.Show()
                ESUready = False
                AbortTest = True
                ' With ViperEnabled, two fixed commands are sent; otherwise the DutCommand(4)
                ' lines are sent, but only for TriggerConfig 2, 0, 1.
                If frmMain.ViperEnabled = True Then
                    frmMain.DutWrite("configure.rem.enable", False)
                    frmMain.DutWrite("quit", False)
                Else
                    If TriggerConfig(0) = 2 Then
                        If TriggerConfig(1) = 0 And TriggerConfig(2) = 1 Then
                            If DutCommand(4) <> "" Then
                                Dim Commands() As String = Split(DutCommand(4), vbCrLf)
                                Dim intLoop As Integer
                                For intLoop = 0 To UBound(Commands)
                                    If InStr(Commands(intLoop), "quit") Then
                                        ' Can't disable reception without a framing error because BRIRODOR turns off before 1st ctrl+c
                                        frmMain.DutWrite(Commands(intLoop), False)
                                    Else
                                        frmMain.DutWrite(Commands(intLoop), True)
                                    End If
                                Next
                            End If
                        End If
                    End If
                End If
                ' Both Viper flags are cleared once the sequence is abandoned.
                frmMain.ViperEnabled = False
                frmMain.ViperMode = False
            End If
        Else
            frmMain.sndKeyClick.Play()
            tmrRead.Enabled = False
            Me.Hide()
            frmMain.fAutoSeqScreen.Show()
            ' The sequence list is scrolled back to the top on return.
            frmMain.fAutoSeqScreen.AdvancedList1.SetScrollPos(0, 0, 0)
            If TriggerConfig(0) = 2 Then
                If TriggerConfig(1) = 0 And TriggerConfig(2) = 1 Then
                    If DutCommand(4) <> "" Then
                        Dim Commands() As String = Split(DutCommand(4), vbCrLf)
                        Dim intLoop As Integer
                        For intLoop = 0 To UBound(Commands)
                            If InStr(Commands(intLoop), "quit") Then
                                ' Can't disable reception without a framing error because BRIRODOR turns off before 1st ctrl+c
                                frmMain.DutWrite(Commands(intLoop), False)
                            Else
                                frmMain.DutWrite(Commands(intLoop), True)
                            End If
                        Next
                    End If
                End If
            End If
            frmMain.ViperEnabled = False
            ' ViperIcon is set True and then False only when ViperMode was on.
            If frmMain.ViperMode = True Then
                frmMain.ViperIcon = True
                frmMain.ViperIcon = False
            End If
            frmMain.ViperMode = False
        End If
        ' The auto capture timer is also stopped when the user declines the "Abort" prompt,
        ' because that path falls through to here.
        tmrAutoCapture.Enabled = False
    End Sub
End Class
