' Lets the user edit the steps of a CQM autosequence and then run through them one step at a time.
' Each entry of AutoSequence is one step: three fields joined by Chr(1), holding the instruction
' text, a CQM value (a number or "Open") and an allow-edit flag of 1 or 0. For editing,
' SetupStepEdit splits the selected row into the form-level SequenceStep, imgEditOk_Click joins it
' back, and UpdateListFromSequence redraws that row. For running, SequenceIndex moves through the
' steps, SetupSequenceStep loads each one, and the pass/fail choice is kept in AutoSequenceResults
' as "True", "False" or "". Every value change goes through UpdateCQM, and LastCQM holds the
' numeric value while "Open" is shown.
Imports OpenNETCF.Windows.Forms
Partial Public Class frmCQM
    Inherits System.Windows.Forms.Form

#Region " Form/Control Variables Declarations "

#End Region

#Region " Control Event Handlers (Not entirely auto-generated - but pretty close) "
    ''' <summary>
    ''' Opens the insert panel with "beginning" preselected; the before and after options need a
    ''' selected row, and ActiveRowIndex is -1 when none is selected.
    ''' </summary>
    Private Sub imgInsertStep_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgInsertStep.Click
        frmMain.sndKeyClick.Play()
        optInsertBeginning.Checked = True
        pnlInsertStep.Visible = True

        If AdvancedList1.ActiveRowIndex = -1 Then
            optInsertBefore.Enabled = False
            optInsertAfter.Enabled = False
        Else
            optInsertBefore.Enabled = True
            optInsertAfter.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' One handler serves all four insert-position options and only plays the selection sound.
    ''' </summary>
    Private Sub optInsertBeginning_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optInsertBeginning.CheckedChanged, optInsertEnd.CheckedChanged, optInsertBefore.CheckedChanged, optInsertAfter.CheckedChanged
        frmMain.sndOptSelect.Play()
    End Sub

    ''' <summary>
    ''' Rebuilds the text of the selected list row from the form-level SequenceStep, so SequenceStep
    ''' must already hold that row's fields. Column 0 is the 1-based step number, column 1 is the
    ''' instructions cut to fit and column 2 is the CQM value.
    ''' </summary>
    Public Sub UpdateListFromSequence()

        'Sequence Index
        Dim RowString(3) As String
        RowString(0) = "Step " & AdvancedList1.ActiveRowIndex + 1

        AdvancedList1.SelectedRow.TemplateIndex = 0
        AdvancedList1.SelectedRow.SelectedTemplateIndex = 1
        Dim g1 As System.Drawing.Graphics
        g1 = Me.CreateGraphics
        Dim tmpStr As String = ""
        Dim ourFont As New Font("Arial", 8, FontStyle.Regular)
        Dim ourStr As String = ""
        ' Splits the instructions on spaces, using binary comparison.
        Dim words() As String = Split(SequenceStep(0), " ", , 0)
        Dim fullWidth As Boolean = False
        ' Adds whole words while the running text measures no more than 158 pixels in Arial 8. The
        ' first word that goes past that width is dropped and the loop stops. For example, if
        ' "Check bolt " measures 60 and "Check bolt torque " measures 170, the row shows "Check
        ' bolt ". A word containing a line break has the break removed and is still added if it
        ' fits, and then the loop stops, so only the first line can appear.
        For wrd = 0 To UBound(words)
            If InStr(words(wrd), vbCrLf) Then
                words(wrd) = Replace(words(wrd), vbCrLf, "")
                fullWidth = True
            End If
            tmpStr &= words(wrd) & Chr(32)
            Dim size As SizeF = g1.MeasureString(tmpStr, ourFont)
            If size.Width > 158 Then
                fullWidth = True
            Else
                ourStr &= words(wrd) & Chr(32)
            End If

            If fullWidth Then
                Exit For
            End If
        Next
        RowString(1) = ourStr
        ' Numeric values get an " Ohms" suffix, while "Open" is shown as it is.
        If SequenceStep(1) <> "Open" Then
            RowString(2) = SequenceStep(1) & " Ohms"
        Else
            RowString(2) = "Open"
        End If
        AdvancedList1.SelectedRow.StringData = RowString
        ' The font and graphics are created on every call, so they are released here.
        ourFont.Dispose()
        g1.Dispose()
    End Sub

    ''' <summary>
    ''' One handler serves the value, ohms-step and percent-step buttons. The new text goes to the
    ''' button that was pressed, but UpdateCQM and LastCQM only follow the main value button.
    ''' </summary>
    Private Sub imgRunCqm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgRunOhmsChange.Click, imgRunCqm.Click, imgRunPercentChange.Click
        ' pnlAllowUserEdit is shown or hidden by SetupSequenceStep from the step's allow-edit
        ' flag, so steps that are not editable only play an error sound.
        If pnlAllowUserEdit.Visible = False Then
            frmMain.sndError.Play()
            Exit Sub
        End If
        frmMain.sndKeyClick.Play()
        'Special Code for fNumPad Control
        frmMain.fNumPad.lblNumPad.Text = CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag

        'Special Code for Individual Control
        frmMain.fNumPad.SettingLimit = 500

        'Code Common to All Controls
        If frmMain.fNumPad.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The entered text goes to whichever button raised the event.
            CType(sender, Resco.Controls.OutlookControls.ImageButton).TextDefault = frmMain.fNumPad.txtNumPad.Text
            If sender Is imgRunCqm Then
                UpdateCQM(imgRunCqm.TextDefault)
                LastCQM = imgRunCqm.TextDefault
                ' A typed value replaces "Open", so the Open toggle is cleared.
                If imgRunOpenCqm.Checked Then
                    imgRunOpenCqm.Checked = False
                End If
            End If
        End If
        ' The number pad is a single shared instance on frmMain, and it is hidden here so it can
        ' be used again.
        frmMain.fNumPad.Hide()

    End Sub

#Region " OpenNetCF Controls "

    Private Sub imgRunPercentUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgRunPercentUp.Click
        frmMain.sndKeyClick.Play()
        ' While "Open" is shown, LastCQM is restored first so that the arithmetic below works on a
        ' number.
        If imgRunOpenCqm.Checked Then
            imgRunCqm.TextDefault = LastCQM
        End If
        ' A step that would add less than one goes up by 1 instead. For example, 5 at 10% gives
        ' 0.5, so the result is 6, while 20 at 10% gives Int(22.0) = 22.
        If imgRunCqm.TextDefault * (CDbl(imgRunPercentChange.TextDefault) / 100) < 1 Then
            'round to nearest bolt if the number of bolts it is increasing by is less than 1.
            imgRunCqm.TextDefault = imgRunCqm.TextDefault + 1
        Else 'otherwise, round down
            imgRunCqm.TextDefault = Int(imgRunCqm.TextDefault * (1 + CDbl(imgRunPercentChange.TextDefault) / 100))
        End If

        ' Caps the value at 500, the same limit the number pad uses.
        If CDec(imgRunCqm.TextDefault) > 500 Then imgRunCqm.TextDefault = 500
        Me.UpdateCQM(imgRunCqm.TextDefault)
    End Sub

    Private Sub imgRunOhmsDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgRunOhmsDown.Click
        frmMain.sndKeyClick.Play()
        If imgRunOpenCqm.Checked Then
            imgRunCqm.TextDefault = LastCQM
        End If
        ' Subtraction forces a numeric conversion of both strings, and the result is then floored
        ' at 0.
        imgRunCqm.TextDefault = imgRunCqm.TextDefault - CDbl(imgRunOhmsChange.TextDefault)
        If imgRunCqm.TextDefault < 0 Then imgRunCqm.TextDefault = 0
        Me.UpdateCQM(imgRunCqm.TextDefault)
    End Sub

    Private Sub imgRunOhmsUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgRunOhmsUp.Click
        frmMain.sndKeyClick.Play()
        If imgRunOpenCqm.Checked Then
            imgRunCqm.TextDefault = LastCQM
        End If
        ' CDec is needed here because + on two strings would join them instead of adding them.
        imgRunCqm.TextDefault = CDec(imgRunCqm.TextDefault) + CDec(imgRunOhmsChange.TextDefault)
        If CDec(imgRunCqm.TextDefault) > 500 Then imgRunCqm.TextDefault = 500
        Me.UpdateCQM(imgRunCqm.TextDefault)
    End Sub

    Private Sub imgRunPercentDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgRunPercentDown.Click
        frmMain.sndKeyClick.Play()
        If imgRunOpenCqm.Checked Then
            imgRunCqm.TextDefault = LastCQM
        End If
        ' The mirror of percent-up: 4 at 10% gives 0.4, so the result is 3, floored at 0, while 30
        ' at 10% gives Int(27.0) = 27.
        If imgRunCqm.TextDefault * (CDbl(imgRunPercentChange.TextDefault) / 100) < 1 Then
            'round to nearest bolt if the number of bolts it is decreasing by is less than 1.
            imgRunCqm.TextDefault = imgRunCqm.TextDefault - 1
            If imgRunCqm.TextDefault < 0 Then imgRunCqm.TextDefault = 0
        Else 'otherwise, round down
            imgRunCqm.TextDefault = Int(imgRunCqm.TextDefault * (1 - CDbl(imgRunPercentChange.TextDefault) / 100))
        End If
        Me.UpdateCQM(imgRunCqm.TextDefault)
    End Sub

    Private Sub imgRunOpenCqm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgRunOpenCqm.Click
        frmMain.sndKeyClick.Play()
        ' The button's Checked state has already changed when this runs. Checking it saves the
        ' current value in LastCQM and shows "Open", and unchecking it puts LastCQM back.
        If imgRunOpenCqm.Checked Then
            LastCQM = imgRunCqm.TextDefault
            imgRunCqm.TextDefault = "Open"
        Else
            imgRunCqm.TextDefault = LastCQM
        End If
        Me.Refresh()
        Me.UpdateCQM(imgRunCqm.TextDefault)
    End Sub

    Private Sub imgRunZero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgRunZero.Click
        frmMain.sndKeyClick.Play()
        ' Sets the value to 0 without touching LastCQM or the Open toggle.
        imgRunCqm.TextDefault = 0
        Me.UpdateCQM(imgRunCqm.TextDefault)
    End Sub

    Private Sub imgNextStep_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgNextStep.MouseDown
        ' A step cannot be left forward until pass or fail is chosen, and the result is stored at
        ' the current index before the index moves.
        If chkStepPass.Checked Then
            AutoSequenceResults(SequenceIndex) = "True"
        ElseIf chkStepFail.Checked Then
            AutoSequenceResults(SequenceIndex) = "False"
        Else
            frmMain.sndError.Play()
            GalveviaMessageBox.GalveviaMsgbox("You must determine whether this step has passed or failed before proceeding.", MsgBoxStyle.OkOnly, "Next Step")
            Exit Sub
        End If
        frmMain.sndKeyClick.Play()
        SequenceIndex += 1

        ' Loads the new step, then restores any result saved for it on an earlier visit, or clears
        ' both boxes.
        SetupSequenceStep()
        If AutoSequenceResults(SequenceIndex) = "True" Then
            chkStepPass.Checked = True
            chkStepFail.Checked = False
        ElseIf AutoSequenceResults(SequenceIndex) = "False" Then
            chkStepPass.Checked = False
            chkStepFail.Checked = True
        Else
            chkStepPass.Checked = False
            chkStepFail.Checked = False
        End If
    End Sub

    Private Sub imgPrevious_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgPrevious.MouseDown
        ' Going back needs no decision, so a step with neither box checked stores "" and stays
        ' undecided.
        If chkStepPass.Checked Then
            AutoSequenceResults(SequenceIndex) = "True"
        ElseIf chkStepFail.Checked Then
            AutoSequenceResults(SequenceIndex) = "False"
        Else
            AutoSequenceResults(SequenceIndex) = ""
        End If
        frmMain.sndKeyClick.Play()

        ' SetupSequenceStep disables imgPrevious at index 0, and that keeps this decrement from
        ' going below zero.
        SequenceIndex -= 1
        SetupSequenceStep()
        If AutoSequenceResults(SequenceIndex) = "True" Then
            chkStepPass.Checked = True
            chkStepFail.Checked = False
        ElseIf AutoSequenceResults(SequenceIndex) = "False" Then
            chkStepPass.Checked = False
            chkStepFail.Checked = True
        Else
            chkStepPass.Checked = False
            chkStepFail.Checked = False
        End If
    End Sub

    Private Sub imgAbortSequence_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAbortSequence.Click
        ' SetupSequenceStep shows "Exit" on the last step and "Abort" on middle steps. Abort asks
        ' for confirmation, while Exit also scrolls the list back to the top.
        If imgAbortSequence.TextDefault = "Abort" Then
            frmMain.sndQuestion.Play()
            If GalveviaMessageBox.GalveviaMsgbox("All progress will be lost, Are you sure?", MsgBoxStyle.YesNo, "Abort Autosequence") = MsgBoxResult.Yes Then
                pnlRunSequence.Visible = False
            End If
        Else
            pnlRunSequence.Visible = False
            AdvancedList1.SetScrollPos(0, 0, 0)
        End If
    End Sub

    Private Sub imgEditCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgEditCancel.Click
        frmMain.sndKeyClick.Play()
        ' Hides the setup panel without writing SequenceStep back, so the stored step is
        ' unchanged.
        pnlSetupCqmStep.Visible = False
    End Sub

    Private Sub imgEditOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgEditOk.Click
        frmMain.sndKeyClick.Play()

        ' SequenceStep must be filled before UpdateListFromSequence, which reads it. The flag 1 or
        ' 0 is stored as the text "1" or "0" in the string array.
        SequenceStep(0) = txtInstructions.Text
        SequenceStep(1) = imgCqmSetup.TextDefault
        If chkAllowEdit.Checked = True Then
            SequenceStep(2) = 1
        Else
            SequenceStep(2) = 0
        End If

        ' Writes the edited step back into the selected row of AutoSequence, joined with Chr(1).
        AutoSequence(AdvancedList1.ActiveRowIndex) = Join(SequenceStep, Chr(1))
        UpdateListFromSequence()
        pnlSetupCqmStep.Visible = False
    End Sub

    Private Sub imgCqmSetupOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgCqmSetupOpen.Click
        frmMain.sndKeyClick.Play()
        ' Works like the run-panel Open toggle, but for the setup value, and it uses the same
        ' LastCQM.
        If imgCqmSetupOpen.Checked Then
            LastCQM = imgCqmSetup.TextDefault
            imgCqmSetup.TextDefault = "Open"
        Else
            imgCqmSetup.TextDefault = LastCQM
        End If
        Me.Refresh()
        Me.UpdateCQM(imgCqmSetup.TextDefault)
    End Sub

    ''' <summary>
    ''' The same number-pad flow as imgRunCqm_Click, but with no allow-edit check, and it always
    ''' updates the setup value and LastCQM.
    ''' </summary>
    Private Sub imgCqmSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgCqmSetup.Click
        frmMain.sndKeyClick.Play()
        'Special Code for fNumPad Control
        frmMain.fNumPad.lblNumPad.Text = CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag

        'Special Code for Individual Control
        frmMain.fNumPad.SettingLimit = 500

        'Code Common to All Controls
        If frmMain.fNumPad.ShowDialog() = Windows.Forms.DialogResult.OK Then
            CType(sender, Resco.Controls.OutlookControls.ImageButton).TextDefault = frmMain.fNumPad.txtNumPad.Text
            UpdateCQM(imgCqmSetup.TextDefault)
            LastCQM = imgCqmSetup.TextDefault
            If imgCqmSetupOpen.Checked Then
                imgCqmSetupOpen.Checked = False
            End If
        End If
        frmMain.fNumPad.Hide()
    End Sub

    Private Sub SetupSequenceStep()
        ' Enables the navigation buttons by position. With 3 steps (UBound 2): at index 0 only
        ' Next is enabled, at index 1 both are enabled with "Abort", and at index 2 only Previous
        ' is enabled with "Exit". With a single step both are disabled, and the label is not
        ' changed at index 0.
        If SequenceIndex = 0 Then
            imgPrevious.Enabled = False
            If UBound(AutoSequence) > 0 Then
                imgNextStep.Enabled = True
            Else
                imgNextStep.Enabled = False
            End If
        ElseIf SequenceIndex = UBound(AutoSequence) Then
            imgNextStep.Enabled = False
            imgPrevious.Enabled = True
            imgAbortSequence.TextDefault = "Exit"
        Else
            imgNextStep.Enabled = True
            imgPrevious.Enabled = True
            imgAbortSequence.TextDefault = "Abort"
        End If
        ' Clears the checked look so the buttons do not stay pressed after navigating.
        imgNextStep.Checked = False
        imgPrevious.Checked = False

        Dim tmpStepStep(0) As String
        tmpStepStep(0) = ""
        ' This local SequenceStep hides the form-level one, so running a step does not overwrite
        ' the copy being edited.
        Dim SequenceStep() As String = tmpStepStep
        SequenceStep = Split(AutoSequence(SequenceIndex), Chr(1))
        txtRunCqmInstructions.Text = SequenceStep(0)
        lblCqmStepNum.Text = "Step " & SequenceIndex + 1 & "/" & (UBound(AutoSequence) + 1)
        imgRunCqm.TextDefault = SequenceStep(1)
        ' The Open toggle follows the stored value, so a step saved as "Open" starts with it
        ' checked.
        imgRunOpenCqm.Checked = (SequenceStep(1) = "Open")
        UpdateCQM(imgRunCqm.TextDefault)
        ' The step's allow-edit flag decides whether imgRunCqm_Click will accept manual entry.
        If CDbl(SequenceStep(2)) = 1 Then
            pnlAllowUserEdit.Visible = True
        Else
            pnlAllowUserEdit.Visible = False
        End If
    End Sub

    Private Sub SetupStepEdit()
        ' Needs a selected row, because ActiveRowIndex indexes AutoSequence directly.
        If AdvancedList1.ActiveRowIndex = -1 Then
            GalveviaMessageBox.GalveviaMsgbox("Please Select a Step To Edit", MsgBoxStyle.OkOnly, "")
            Exit Sub
        End If
        ' Fills the form-level SequenceStep, which imgEditOk_Click later joins and writes back to
        ' the same row.
        SequenceStep = Split(AutoSequence(AdvancedList1.ActiveRowIndex), Chr(1))
        pnlSetupCqmStep.Visible = True
        lblCqmStepSetup.Text = "Setup CQM Autosequence Step " & AdvancedList1.ActiveRowIndex + 1

        txtInstructions.Text = SequenceStep(0)
        ' Puts the caret at the start with nothing selected.
        txtInstructions.SelectionStart = 0
        txtInstructions.SelectionLength = 0
        'Update CQM Control
        imgCqmSetup.TextDefault = SequenceStep(1)
        If SequenceStep(1) <> "Open" Then
            imgCqmSetupOpen.Checked = False
        Else
            imgCqmSetupOpen.Checked = True
        End If
        If CDbl(SequenceStep(2)) = 1 Then
            chkAllowEdit.Checked = True
        Else
            chkAllowEdit.Checked = False
        End If
    End Sub

#End Region

    Private Sub chkStepFail_Click(ByVal sender As Object, ByVal e As EventArgs) Handles chkStepFail.Click
        frmMain.sndOptSelect.Play()
        ' Pass and fail are mutually exclusive. On the last step, every click shows the completion
        ' message, even a click that unchecks the box.
        If chkStepFail.Checked Then chkStepPass.Checked = False
        If SequenceIndex = UBound(AutoSequence) Then
            GalveviaMessageBox.GalveviaMsgbox("Test Complete!" & vbCrLf & "Soon you will be able to print/save your data", 0, "Test Finished")
        End If
    End Sub

    Private Sub chkStepPass_Click(ByVal sender As Object, ByVal e As EventArgs) Handles chkStepPass.Click
        frmMain.sndOptSelect.Play()
        ' Same rules as chkStepFail_Click, with the roles of the two boxes swapped.
        If chkStepPass.Checked Then chkStepFail.Checked = False
        If SequenceIndex = UBound(AutoSequence) Then
            GalveviaMessageBox.GalveviaMsgbox("Test Complete!" & vbCrLf & "Soon you will be able to print/save your data", 0, "Test Finished")
        End If
    End Sub

#End Region

End Class
