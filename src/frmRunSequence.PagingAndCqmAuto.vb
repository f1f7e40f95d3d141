' Prints a paged test report and runs the automatic CQM step of a run sequence. CheckPageBreak and
' ResizeString compare the shared yOffset with the printable page height and call PrintNewPage,
' which ends the printer page, starts a new one, rebuilds PrintGraphics and draws a header. The
' CQM handler gets an alarm state from the operator or from GetRemState, sweeps CqmLoads when the
' step calls for it, and grades the step against the limits in CurrentStep. It stores the joined
' result in AutoSequenceResults at SequenceStep and can advance to the next step. tmrAutoCapture
' starts the capture, curve or CQM handler according to the step type in CurrentStep(0).
Imports System.Threading
Imports Resco.Controls.OutlookControls

Partial Public Class frmRunSequence
    Inherits System.Windows.Forms.Form

    'Printing variables

    Private Sub CheckPageBreak(Optional ByVal CurrentStep As Integer = 0, Optional ByVal BottomMargin As Single = 0.5)
        ' A break happens once yOffset passes the page height less BottomMargin inches scaled by
        ' cxyInch; with cxyInch 600 and the default 0.5, the limit is cyPhysPage - 300.
        If yOffset > cyPhysPage - BottomMargin * cxyInch Then
            PrintNewPage(True, CurrentStep)
        End If
    End Sub

    Private Sub PrintNewPage(Optional ByVal ContinueStep As Boolean = False, Optional ByVal CurrentStepNumber As Integer = 0)
        Dim fntPrintFont As Font
        Dim PrintFont As Single = 0
        Dim txBrush As SolidBrush
        Dim Text As String
        Dim sfFormatLeft As StringFormat

        ' The old Graphics is disposed before the page is ended, and a new one is made only after
        ' StartPage, so later drawing lands on the new page.
        If PrintGraphics IsNot Nothing Then PrintGraphics.Dispose()
        GalveviaUsbPrint.Drawing.Printing.EndPage(hdcPrinter)
        GalveviaUsbPrint.Drawing.Printing.StartPage(hdcPrinter)
        ' The counter is raised before the header is drawn, so the header shows the number of the
        ' page being started, and yOffset goes back to the top offset cyOff.
        PageNumber += 1
        yOffset = cyOff
        PrintGraphics = Graphics.FromHdc(hdcPrinter)


        ' Font size scales with printer resolution: with cxyInch 600 this gives 10 * 600 / 95,
        ' about 63.2; the heading below uses 12 in place of 10.
        PrintFont = (10 * cxyInch) / 95
        fntPrintFont = New Font("Arial", PrintFont, FontStyle.Bold)
        txBrush = New SolidBrush(Color.Black)
        Text = ""
        sfFormatLeft = New StringFormat
        ' Far alignment makes the page number end at the x position given, so it sits
        ' right-aligned at cxPhysPage - 2 * cxOff.
        sfFormatLeft.Alignment = StringAlignment.Far


        Text = "Autosequence: "
        PrintGraphics.DrawString(Text, fntPrintFont, txBrush, cxOff, yOffset)
        fntPrintFont.Dispose()
        fntPrintFont = New Font("Arial", PrintFont, FontStyle.Regular)
        Text = frmMain.fAutoSeqScreen.lblSequenceName.Text
        ' The sequence name goes on the same line as its bold label, 1.06 inches to the right of
        ' it.
        PrintGraphics.DrawString(Text, fntPrintFont, txBrush, cxOff + 1.06 * cxyInch, yOffset)
        fntPrintFont.Dispose()
        fntPrintFont = New Font("Arial", PrintFont, FontStyle.Bold)
        Text = "Page " & PageNumber
        PrintGraphics.DrawString(Text, fntPrintFont, txBrush, cxPhysPage - cxOff * 2, yOffset, sfFormatLeft)
        yOffset = yOffset + PrintFont * 1.5


        PrintFont = (12 * cxyInch) / 95

        ' This second advance uses the larger heading size, which leaves a gap between the title
        ' line and the details heading.
        yOffset = yOffset + PrintFont * 1.5

        fntPrintFont.Dispose()
        fntPrintFont = New Font("Arial", PrintFont, FontStyle.Bold)
        Text = "Test Details:"
        ' CurrentStepNumber is zero-based, so index 2 prints "Step 3 Continued".
        If ContinueStep = True Then Text = Text & " Step " & CurrentStepNumber + 1 & " Continued"
        PrintGraphics.DrawString(Text, fntPrintFont, txBrush, cxOff, yOffset)

        yOffset = yOffset + PrintFont * 1.5
        ' The rule is framed by gaps of 0.75 * 0.75 = 0.5625 of the heading size above and below.
        yOffset = yOffset + PrintFont * 0.75 * 0.75
        Dim pnLine As New Pen(Color.Black, 1 * cxyInch / 95)
        PrintGraphics.DrawLine(pnLine, cxOff, yOffset, cxPhysPage - 2 * cxOff, yOffset)
        yOffset = yOffset + PrintFont * 0.75 * 0.75
        pnLine.Dispose()
        fntPrintFont.Dispose()
        txBrush.Dispose()
        sfFormatLeft.Dispose()


    End Sub


    Private Function ResizeString(ByVal InputString As String, ByVal MaxWidth As Integer, ByVal PrintFont As Font, Optional ByVal Xlocation As Integer = 0, Optional ByVal StepNumber As Integer = 0) As String
        Dim Index As Integer
        Dim OutputString As String
        Dim StringArray() As String
        Dim WorkingString As String
        Dim TempSize As SizeF
        Dim Answer As Boolean

        ' A space goes in front of each line break, so Split leaves the break at the start of the
        ' next word and the measured text still contains it.
        InputString = Replace(InputString, vbCrLf, " " & vbCrLf)
        OutputString = ""
        WorkingString = ""
        StringArray = Split(InputString, " ")
        Answer = False

        ' Words are added one at a time: WorkingString is the text so far plus the next word, and
        ' it is measured for both page height and line width.
        For Index = 0 To UBound(StringArray)
            WorkingString = WorkingString & StringArray(Index) & " "

            TempSize = PrintGraphics.MeasureString(WorkingString, PrintFont)

            ' When the text would run past the 0.5-inch bottom margin, what has gathered so far is
            ' drawn on this page, a continued page is started and gathering begins again. The
            ' returned string therefore holds only the text after the last page break.
            If (TempSize.Height + yOffset) > (cyPhysPage - 0.5 * cxyInch) Then
                PrintGraphics.DrawString(OutputString, PrintFont, New SolidBrush(Color.Black), Xlocation, yOffset)
                PrintNewPage(True, StepNumber)
                OutputString = ""
                WorkingString = ""
                ' The empty string is measured again so the width test below starts from a fresh
                ' line.
                TempSize = PrintGraphics.MeasureString(WorkingString, PrintFont)
            End If

            ' A word that pushes the width past MaxWidth - cxOff starts a new line; otherwise it
            ' is added to the current line.
            If TempSize.Width > (MaxWidth - cxOff) Then
                OutputString = OutputString & vbCrLf & StringArray(Index) & " "
            Else
                OutputString = OutputString & StringArray(Index) & " "
            End If

            ' WorkingString takes the wrapped text, so the next word is measured with the breaks
            ' already chosen.
            WorkingString = OutputString
        Next Index

        ResizeString = OutputString

    End Function


    Private Sub imgSequenceNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgSequenceNext.Click
        frmMain.sndKeyClick.Play()
        pnlComplete.Visible = False
        frmMain.fDutInfo.txtDutIdNumber.Text = ""
        frmMain.fDutInfo.txtDutManuf.Text = ""
        frmMain.fDutInfo.txtDutModel.Text = ""
        frmMain.fDutInfo.txtDutSerialNum.Text = ""
        frmMain.fDutInfo.pnlDutEntry.Enabled = True
        frmMain.fDutInfo.ShowDialog()
        imgAbortSequence.TextDefault = "Abort"
        AbortTest = False
        frmMain.ViperIcon = False
        frmMain.ViperEnabled = False
        imgNextStep.Enabled = True
        SequenceStep = 0
        ' ReDim without Preserve drops earlier results and gives one slot per sequence entry. Each
        ' slot is set to the ChrW(1) separator, which splits into two empty fields.
        ReDim AutoSequenceResults(UBound(frmMain.fAutoSeqScreen.AutoSequence))
        For I As Integer = 0 To UBound(AutoSequenceResults)
            AutoSequenceResults(I) = ChrW(1)
        Next
        chkStepPass.Checked = False
        chkStepFail.Checked = False
        SetupAutoSequenceStep()
    End Sub


    Private Sub imgSequenceDoneExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgSequenceDoneExit.Click
        frmMain.sndKeyClick.Play()
        pnlComplete.Visible = False
    End Sub

    Private Sub imgSequenceMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgSequenceMenu.Click
        frmMain.sndKeyClick.Play()
        frmMain.fAutoSeqScreen.pnlMenu.Visible = True
        frmMain.fAutoSeqScreen.pnlStepConfig.Visible = False
        frmMain.ViperEnabled = False
        frmMain.ViperMode = False
        ' The form is hidden rather than closed, so its fields remain when it is shown again.
        Me.Hide()
        frmMain.fAutoSeqScreen.Show()
        pnlComplete.Visible = False
    End Sub

    Private Sub imgIntLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgExtLoad.Click, imgIntLoad.Click
        ' When StepOptions(0) is "0", load edits are refused with the error sound.
        If StepOptions(0) = "0" Then
            frmMain.sndError.Play()
        Else
            frmMain.sndKeyClick.Play()
            frmMain.fNumPad.lblNumPad.Text = "Enter Load Resistance"
            frmMain.fNumPad.SettingLimit = 6400
            ' Readings stop while the keypad is open and start again after it closes, whether or
            ' not OK was pressed.
            tmrRead.Enabled = False            'Disable Reading.
            If frmMain.fNumPad.ShowDialog() = DialogResult.OK Then


                ' One handler serves both load buttons, so the entered value goes to whichever
                ' button was clicked.
                DirectCast(sender, ImageButton).TextDefault = frmMain.fNumPad.txtNumPad.Text

                ' The 6400-ohm cap applies only in combined mode, and the edited value is clamped;
                ' for example, external 4000 with 3000 entered as internal gives internal 2400.
                If (optIntExt.Checked = True And CDec(imgIntLoad.TextDefault) + CDec(imgExtLoad.TextDefault) > 6400) Then
                    frmMain.sndError.Play()
                    GalveviaMessageBox.GalveviaMsgbox("Maximum combined load is 6400 ohms", MsgBoxStyle.OkOnly, "Load Configuration")
                    If DirectCast(sender, ImageButton).Name = imgIntLoad.Name Then
                        imgIntLoad.TextDefault = 6400 - CDbl(imgExtLoad.TextDefault)
                    Else
                        imgExtLoad.TextDefault = 6400 - CDbl(imgIntLoad.TextDefault)

                    End If

                End If

            End If
            frmMain.fNumPad.Hide()
            tmrRead.Enabled = True

            ' The value and configuration are applied even after a cancelled entry.
            UpdateLoadValue()
            UpdateLoadConfig()

        End If
    End Sub


    Private Sub optInternal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optIntExt.CheckedChanged, optExternal.CheckedChanged, optInternal.CheckedChanged
        frmMain.sndOptSelect.Play()

        UpdateLoadValue()

    End Sub

    Private Sub imgLoadOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgLoadOK.Click
        frmMain.sndKeyClick.Play()
        pnlLoadConfig.Visible = False
        imgLoad.Checked = False

        If StepOptions(0) = "1" Then
            frmMain.sndKeyClick.Play()
            pnlLoadConfig.Visible = False
            imgLoad.Checked = False
            ' Messages keep being pumped until frmMain.ComoActive clears, and only then is the
            ' load configuration sent.
            While frmMain.ComoActive
                Application.DoEvents()
            End While
            UpdateLoadConfig()
        End If
    End Sub

    Private Sub tmrAutoCapture_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrAutoCapture.Tick
        ' The timer is turned off first so it acts as a one-shot and cannot tick again while the
        ' loop below pumps messages.
        tmrAutoCapture.Enabled = False
        While tmrDebounce.Enabled
            Application.DoEvents()
        End While
        Select Case CurrentStep(0)
            Case 1
                imgCapture_Click(sender, e)
            Case 2
                imgStartCurve_Click(sender, e)
            Case 3
                imgCqmAutoTestStart_Click(sender, e)
        End Select
    End Sub

    Private Sub imgCqmAutoTestStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgCqmAutoTestStart.Click

        frmMain.sndKeyClick.Play()

        ' The button caption also holds state: the first press changes it to the rerun text, and
        ' pressing it again clears the pass and fail marks and rewinds.
        If imgCqmAutoTestStart.TextDefault = "Rerun Auto CQM Test" Then
            chkStepPass.Checked = False
            chkStepFail.Checked = False
            Me.Update()
            If SequenceStep = 0 Then 'This is the first test
                frmMain.BrirodorWrite("conf:copen yes")
                Thread.Sleep(500)
                frmMain.BrirodorWrite("conf:copen no")
                Thread.Sleep(500)
            Else
                Dim AutoSequenceTestResult() As String = New String() {""}
                ' This walks back from the current step, splitting each entry on ChrW(1). The
                ' first entry that is not type 3, or has an empty or zero field 5, makes the step
                ' after it current and restarts through tmrAutoCapture. Results of the steps
                ' passed over are reset. For example, at step 2 with steps 1 and 2 both qualifying
                ' CQM steps and step 0 of type 1, the run restarts at step 1.
                For I As Integer = SequenceStep To 0 Step -1
                    AutoSequenceTestResult = Split(frmMain.fAutoSeqScreen.AutoSequence(I), ChrW(1))
                    If CDbl(AutoSequenceTestResult(0)) <> 3 Then
                        SequenceStep = I + 1
                        SetupAutoSequenceStep()
                        imgCqmAutoTestStart.TextDefault = "Run Auto CQM Test"
                        tmrAutoCapture.Enabled = True
                        Exit Sub
                    End If
                    If AutoSequenceTestResult(5) = "" OrElse CDbl(AutoSequenceTestResult(5)) = 0 Then
                        SequenceStep = I + 1
                        SetupAutoSequenceStep()
                        imgCqmAutoTestStart.TextDefault = "Run Auto CQM Test"
                        tmrAutoCapture.Enabled = True
                        Exit Sub
                    End If
                    AutoSequenceResults(I) = ChrW(1)
                Next

            End If
        Else
            imgCqmAutoTestStart.TextDefault = "Rerun Auto CQM Test"
        End If
        Dim CqmAlarm As Boolean = False
        Dim RemAlarm As String = ""
        ' The result fields are the pass flag, the step notes and the last load applied, later
        ' joined with ChrW(1).
        Dim TestResult() As String = New String() {"", txtStepNotes.Text, ""}
        Dim loadindex As Integer
        CqmStop = False
        ' CurrentStep(5) value 1 takes a single pickup or dropout reading, and any other value
        ' sweeps the load list.
        Select Case CurrentStep(5)
            Case 1  ' Pickup/Dropout test
                'We're not going to run a CT2 here, because the DUT should
                'Already be showing an alarm
                If TriggerConfig(0) = 0 Then

                    If GalveviaMessageBox.GalveviaMsgbox("Is the DUT showing a CQM alarm condition?", vbYesNo, "CQM Test") = MsgBoxResult.Yes Then
                        CqmAlarm = True
                        RemAlarm = "True"
                    Else
                        CqmAlarm = False
                        RemAlarm = "False"
                    End If

                Else    'We now have the ability to capture DUT alarms remotely
                    ' The remote query waits one second, pumping messages, before it reads the
                    ' DUT.
                    Application.DoEvents()
                    Thread.Sleep(1000)
                    Application.DoEvents()
                    GetRemState(RemAlarm)


                End If
                'Ok, now sort things out
                If CurrentStep(6) = 0 And RemAlarm = "True" Then
                    'This is the pickup phase, in 0-based the higher load is 0
                    TestResult(0) = "False"
                ElseIf CurrentStep(6) = 0 And RemAlarm = "False" Then
                    ' Phase 0 passes when no alarm is present and phase 1 passes when one is; any
                    ' other combination, "No Response" included, fails.
                    TestResult(0) = "True"
                ElseIf CurrentStep(6) = 1 And RemAlarm = "False" Then
                    'We are doing the dropout test, 1-based
                    'The lower value is 1
                    TestResult(0) = "False"
                ElseIf CurrentStep(6) = 1 And RemAlarm = "True" Then
                    TestResult(0) = "True"
                Else
                    'If you don't know what to do, then the results were probably bad
                    TestResult(0) = "False"
                End If

            Case Else   'Not pickup-dropout test, doing a manual sweep.
                ' The start button is hidden during the sweep so it cannot be pressed again while
                ' messages are pumped.
                imgCqmAutoTestStart.Visible = False
                For loadindex = 0 To UBound(CqmLoads)
                    imgCqmAuto.TextDefault = CqmLoads(loadindex)
                    TestResult(2) = CqmLoads(loadindex)

                    UpdateCQM(imgCqmAuto.TextDefault)
                    Application.DoEvents()
                    Thread.Sleep(500)
                    Application.DoEvents()
                    ' CqmStop is checked before and after the query, because the stop button and
                    ' GetRemState can both set it during the loop.
                    If CqmStop Then Exit For
                    GetRemState(RemAlarm)
                    If CqmStop Then Exit For
                    ' Field 12 (sweep) or 14 (list) = 1 stops at the first load that raises the
                    ' alarm, and 0 stops at the first load that clears it.
                    If (RemAlarm = "True") And (CurrentStep(If(CurrentStep(5) = "2", 12, 14)) = 1) Then
                        Exit For
                    ElseIf RemAlarm = "False" And CurrentStep(If(CurrentStep(5) = "2", 12, 14)) = 0 Then
                        Exit For
                    End If
                Next
                'Ok, now we have whether or not we're at the desired level of acquisition.
                If CDec(imgCqmAuto.TextDefault) < CDec(CurrentStep(16)) Or CDec(imgCqmAuto.TextDefault) > CDec(CurrentStep(17)) Then
                    TestResult(0) = "False"
                Else
                    TestResult(0) = "True"
                End If

                imgCqmAutoTestStart.Visible = True
        End Select
        If TestResult(0) = "False" Then
            chkStepFail.Checked = True
            chkStepPass.Checked = False
        ElseIf TestResult(0) = "True" Then
            chkStepPass.Checked = True
            chkStepFail.Checked = False
        End If

        'Add result code to array
        AutoSequenceResults(SequenceStep) = Join(TestResult, ChrW(1))

        ' On a pass with StepOption(0) equal to 1, the form is redrawn, paused for a second and
        ' left to finish debouncing before it moves to the next step.
        If chkStepPass.Checked = True And StepOption(0) = 1 Then
            Me.Refresh()
            Thread.Sleep(1000)
            While tmrDebounce.Enabled
                Application.DoEvents()
            End While
            imgNextStep_Click(sender, e)
        End If

    End Sub

    Private Sub imgCqmAutoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgCqmAutoStop.Click
        frmMain.sndKeyClick.Play()
        ' The flag is seen only when the sweep reaches its next check, after the load already
        ' being applied.
        CqmStop = True
    End Sub

#Region "Remote Detector Test State Acquisition"

    ''' <summary>
    ''' Determines the state of the remote detector test
    ''' </summary>
    ''' <param name="RemAlarm">Text Variable to store remote detector Alarm State</param>
    Private Sub GetRemState(ByRef RemAlarm As String)
        Dim AlarmText As String
        ' The reply is checked for DutCommand(2) first, so a reply containing both markers counts
        ' as an alarm.
        If TriggerConfig(0) <> 0 Then

            AlarmText = CStr(frmMain.DutWrite(DutCommand(1), True))
            If InStr(AlarmText, DutCommand(2)) Then
                RemAlarm = "True"
            ElseIf InStr(AlarmText, DutCommand(3)) Then
                RemAlarm = "False"
            Else
                If Not frmWarning.Visible Then GalveviaMessageBox.GalveviaMsgbox("Unrecognized Response from DUT:" & vbCrLf & vbCrLf & AlarmText, MsgBoxStyle.OkOnly, "Read Rem State")
                ' Stopping here ends a sweep, and the "No Response" state fails a pickup or
                ' dropout test.
                CqmStop = True
                RemAlarm = "No Response"
            End If
        Else
            ' With remote capture off, RemAlarm is left as it was after a pause. A sweep then
            ' starts from "" and never meets an exit condition, so it runs through every load.
            Thread.Sleep(500)
            Application.DoEvents()
        End If
    End Sub

#End Region

End Class
