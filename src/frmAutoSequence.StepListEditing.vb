Imports Resco.Controls.AdvancedList

Partial Public Class frmAutoSequence
    Inherits System.Windows.Forms.Form

    Private Sub optTriggerMILATRO_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTriggerMILATRO.CheckedChanged
        Call frmMain.sndOptSelect.Play()

        'Depending on whether the trigger is the BRIRODOR-2400 or the Dutline, the DUT control parameters will or will not appear
        pnlDutControl.Visible = optTriggerMILATRO.Checked

        If optTriggerMILATRO.Checked Then
            If cboDutSetup.SelectedIndex = 1 Then           'If the DUT stimulus is a pulse, sweep voltage control is disabled
                cboBrirodorMode.Enabled = False
                cboBrirodorType.Enabled = False
                ' The DUT output display is only refreshed when pulse mode locks the sweep
                ' controls.
                Call UpdateDUToutputDisplay()
            Else
                cboBrirodorMode.Enabled = True
                cboBrirodorType.Enabled = True
            End If
        Else                                                'When trigger is not the BRIRODOR-2400, sweep voltage control is enabled
            cboBrirodorMode.Enabled = True
            cboBrirodorType.Enabled = True
        End If
    End Sub

    Private Sub imgNewSequence_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgNewSequence.Click
        Call frmMain.sndQuestion.Play()                             'Play the question sound

        If GalveviaMsgbox("The current sequence will be erased!" & vbNewLine & vbNewLine & _
                "Are you sure?", MsgBoxStyle.YesNo, "New Autosequence") = MsgBoxResult.Yes Then
            Call frmMain.sndKeyClick.Play()                         'Play the key click sound

            AdvancedList1.DataRows.Clear()                          'Clear the list of all existing autosequence steps
            ' This leaves a single empty slot that matches no row. The insert handler treats an
            ' empty list as a fresh start.
            ReDim AutoSequence(0)                                   'Erase the entire autosequence
            lblSequenceName.Text = ""                               'Erase the name of the sequence

            imgEditStep.Visible = True                              'Enable editing the autosequence
            imgDeleteStep.Visible = True
            imgInsertStep.Visible = True
            imgCopyStep.Visible = True
            imgSaveSequence.Visible = True
        Else
            Call frmMain.sndKeyClick.Play()                         'Play the key click sound
        End If
    End Sub

    Private Sub imgDeleteStep_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgDeleteStep.Click
        If AdvancedList1.ActiveRowIndex = -1 Then               'A step has to be selected before deleting it
            Call frmMain.sndError.Play()                            'Play the error sound
            GalveviaMsgbox("Please select a step to delete", MsgBoxStyle.OkOnly, "Delete Step")
            Exit Sub
        ElseIf AdvancedList1.DataRows.Count = 0 Then            'There has to be steps to delete
            Call frmMain.sndError.Play()                            'Play the error sound
            GalveviaMsgbox("There are no steps to delete", MsgBoxStyle.OkOnly, "Delete Step")
            Exit Sub
        End If

        Call frmMain.sndKeyClick.Play()                         'Play the key click sound

        Dim i As Integer                                        'Counter
        Dim TempCol() As String                                 'Array with the sell text
        Dim PrevActiveRowIndex As Integer                       'Stores the value of ActiveRowIndex

        'Save ActiveRowIndex before it is modified in the code below
        PrevActiveRowIndex = AdvancedList1.ActiveRowIndex

        'The sequence steps are renumbered
        If AdvancedList1.ActiveRowIndex <> (AdvancedList1.DataRows.Count - 1) Then      'If the last step is the one deleted,
            For i = (AdvancedList1.ActiveRowIndex + 1) To (AdvancedList1.DataRows.Count - 1)    'renumbering is not necessary

                TempCol = AdvancedList1.DataRows(i).StringData      'Get the current text strings in the step
                TempCol(0) = "Step " & CStr(i)                      'Renumbers the step
                AdvancedList1.DataRows(i).StringData = TempCol      'Rewrites the data with the new number
                AutoSequence(i - 1) = AutoSequence(i)
            Next
        End If

        'The autosequence is reordered
        ReDim Preserve AutoSequence(UBound(AutoSequence) - 1)

        'Finally, the step is deleted from the displayed autosequence;
        'NOTE: DO NOT use: AdvancedList1.DataRows.Remove(AdvancedList1.SelectedRow)
        'The step is not really deleted and it eats memory.
        AdvancedList1.SelectedRow.Delete()                      'Delete the step

        'Set AdvancedList1.ActiveRowIndex properly
        If AdvancedList1.DataRows.Count > 0 Then        'If there are steps left then
            ' The selection keeps its index, or moves to the new last row when the deleted step
            ' was at the end or beyond the rows that remain.
            If PrevActiveRowIndex < (AdvancedList1.DataRows.Count - 1) Then
                AdvancedList1.ActiveRowIndex = PrevActiveRowIndex
            Else
                AdvancedList1.ActiveRowIndex = (AdvancedList1.DataRows.Count - 1)
            End If
        End If
    End Sub

    Private Sub imgInsertStep_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgInsertStep.Click
        Call frmMain.sndKeyClick.Play()                         'Play the key click sound

        CopyStep = False                                        'Assume that a blank step is to be inserted

        optInsertEnd.Checked = True                             'The insert location defaults to EOS

        pnlInsertStep.Visible = True                            'Display the location options for inserting a step

        ' Before and After need a selected row as their anchor, so only Beginning and End are
        ' offered without one.
        If AdvancedList1.ActiveRowIndex = -1 Then
            optInsertBefore.Enabled = False                     'Insert Before/After selections do not apply when
            optInsertAfter.Enabled = False                      'there is no step selected in the list
        Else
            optInsertBefore.Enabled = True
            optInsertAfter.Enabled = True
        End If
    End Sub

    Private Sub imgCopyStep_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgCopyStep.Click
        'The step selected has to exists
        If AdvancedList1.ActiveRowIndex = -1 Then
            Call frmMain.sndError.Play()                        'Play the error sound

            GalveviaMsgbox("Please select a step to copy", MsgBoxStyle.OkOnly, "Copy Step")
            Exit Sub
        ElseIf AdvancedList1.DataRows.Count = 0 Then
            Call frmMain.sndError.Play()                        'Play the error sound
            GalveviaMsgbox("There are no steps to copy", MsgBoxStyle.OkOnly, "Copy Step")
            Exit Sub
        End If

        Call frmMain.sndKeyClick.Play()                         'Play the key click sound

        CopyStep = True                                         'A step is to be copied

        ' A copy defaults to placing the duplicate right after the step it came from.
        optInsertAfter.Checked = True
        pnlInsertStep.Visible = True
        optInsertBefore.Enabled = True
        optInsertAfter.Enabled = True

    End Sub

    Private Sub imgInsertCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgInsertCancel.Click
        Call frmMain.sndKeyClick.Play()                         'Play the key click sound
        pnlInsertStep.Visible = False
    End Sub

    ''' <summary>
    ''' AutoSequence is grown before any branch runs so that every shift loop below has one free
    ''' slot at the top to move entries into.
    ''' </summary>
    Private Sub imgInsertOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgInsertOk.Click
        'This routine sets the values in the autosequence
        'to those of the default or the ones from the selected step.
        'Then, it calls the edit routine to allow the user to enter
        'the desired setup for the selected step.

        Call frmMain.sndKeyClick.Play()             'Play the key click sound

        pnlInsertStep.Visible = False               'Do not display the insert location options anymore

        Dim i As Integer                            'Counter
        Dim tempRow As Row                          'Stores the row structure with the default autosequence values

        'Reallocate memory for the autosequence arrays to allow the insertion of one element
        ReDim Preserve AutoSequence(UBound(AutoSequence) + 1)

        'At this point, AdvancedList1.ActiveRowIndex has to contain the value of the step where the insertion is desired
        If AdvancedList1.DataRows.Count < 1 Then    'If the list is empty, use the default values
            tempRow = DefaultRow
            ReDim AutoSequence(0)
            AutoSequence(0) = DefaultSequence(0)
        Else
            ' The new row starts with the text of the last row; the step text is rebuilt
            ' afterwards by UpdateListFromSequence.
            tempRow = New Row(0, 1, AdvancedList1.DataRows(AdvancedList1.DataRows.Count - 1).StringData)
        End If

        'The autosequence is reordered
        If optInsertBeginning.Checked Then          'If inserting at the beginning
            AdvancedList1.DataRows.Insert(0, tempRow)                   'Add the blank row
            If UBound(AutoSequence) > 0 Then                            'If there is more than one step
                ' This runs from the top down so no entry is overwritten before it has been moved.
                ' Row i now holds the step that was at i-1, so its label is i+1.
                For i = UBound(AutoSequence) To 1 Step -1               'renumber the step and move the
                    AutoSequence(i) = AutoSequence(i - 1)               'original items 1 element down
                    Dim TempCol() As String                             'Array with the sell text
                    TempCol = AdvancedList1.DataRows(i).StringData      'Get the current text strings in the step
                    TempCol(0) = "Step " & CStr(i + 1)                  'Renumbers the step
                    AdvancedList1.DataRows(i).StringData = TempCol      'Rewrites the data with the new number
                Next i
            End If
            If Not CopyStep Then                                        'If not copying a step,
                AutoSequence(0) = DefaultSequence(0)                    'insert the defaults
            Else                                                        'Otherwise,
                ' ActiveRowIndex still points at the old selection here, because it is only moved
                ' to 0 on the next line.
                AutoSequence(0) = AutoSequence(AdvancedList1.ActiveRowIndex)    'copy the step
            End If
            AdvancedList1.ActiveRowIndex = 0                                    'Highlight the new step
            AdvancedList1.SelectedRow = AdvancedList1.DataRows(0)

        ElseIf optInsertEnd.Checked Then            'If inserting at the end
            If AdvancedList1.DataRows.Count > 0 Then                            'If there is a step to change number, then
                ' The previous last entry is duplicated into the new top slot. That slot is then
                ' overwritten below with the defaults or with a copy.
                AutoSequence(UBound(AutoSequence)) = _
                        AutoSequence(UBound(AutoSequence) - 1)                  'renumber the previous step and insert the new options at the end
                Dim TempCol() As String                                         'Array with the current string values
                TempCol = AdvancedList1.DataRows(AdvancedList1.DataRows.Count - 1).StringData
                ' The row that was last is labelled with the count before the new row is added,
                ' which is its 1-based position.
                TempCol(0) = "Step " & AdvancedList1.DataRows.Count              'Renumbers the previous step
                AdvancedList1.DataRows(AdvancedList1.DataRows.Count - 1).StringData = TempCol
            End If
            AdvancedList1.DataRows.Add(tempRow)                         'Add the blank row
            If Not CopyStep Then                                        'If not copying a step,
                AutoSequence(AdvancedList1.DataRows.Count - 1) = DefaultSequence(0)     'insert the defaults
            Else                                                        'Otherwise,
                ' This is read before ActiveRowIndex moves to the new row, so the step that was
                ' selected is the one duplicated.
                AutoSequence(UBound(AutoSequence)) = AutoSequence(AdvancedList1.ActiveRowIndex)    'copy the step
            End If
            AdvancedList1.ActiveRowIndex = AdvancedList1.DataRows.Count - 1     'Highlight the new step
            AdvancedList1.SelectedRow = AdvancedList1.DataRows(AdvancedList1.DataRows.Count - 1)

        ElseIf optInsertBefore.Checked Then         'Inserting in the middle of the autosequence
            AdvancedList1.DataRows.Insert(AdvancedList1.ActiveRowIndex, tempRow)    'Add the blank row
            AdvancedList1.ActiveRowIndex -= 1
            For i = UBound(AutoSequence) To (AdvancedList1.ActiveRowIndex + 1) Step -1  'renumber the step and move the
                AutoSequence(i) = AutoSequence(i - 1)                               'original items 1 element down
                Dim TempCol() As String                                 'Array with the sell text
                TempCol = AdvancedList1.DataRows(i).StringData      'Get the current text strings in the step
                TempCol(0) = "Step " & CStr(i + 1)                  'Renumbers the step
                AdvancedList1.DataRows(i).StringData = TempCol      'Rewrites the data with the new number
            Next i
            If Not CopyStep Then                                    'If not copying
                AutoSequence(AdvancedList1.ActiveRowIndex) = DefaultSequence(0)     'insert the defaults
            End If

        Else                                        'Insertion is after the highlighted step
            AdvancedList1.DataRows.Insert(AdvancedList1.ActiveRowIndex + 1, tempRow)    'Add the blank row
            AdvancedList1.ActiveRowIndex += 1
            ' Moving from the top down to the new index leaves that index holding a duplicate of
            ' the selected step. That duplicate is the copy, so only the non-copy case overwrites
            ' it.
            For i = UBound(AutoSequence) To (AdvancedList1.ActiveRowIndex) Step -1      'renumber the step and move the
                AutoSequence(i) = AutoSequence(i - 1)                                   'original items 1 element down
                Dim TempCol() As String                                 'Array with the sell text
                TempCol = AdvancedList1.DataRows(i).StringData          'Get the current text strings in the step
                TempCol(0) = "Step " & CStr(i + 1)                      'Renumbers the step
                AdvancedList1.DataRows(i).StringData = TempCol          'Rewrites the data with the new number
            Next i
            If Not CopyStep Then                                        'If not copying
                AutoSequence(AdvancedList1.ActiveRowIndex) = DefaultSequence(0)     'insert the defaults
            End If
        End If

        'Convert the new autosequence data to programming codes and display
        SequenceStep = Split(AutoSequence(AdvancedList1.ActiveRowIndex), Chr(1))    'Convert the string into an array
        Call UpdateListFromSequence()        'Update the autosequence list

        If Not CopyStep Then                'The step editing routine is not called during a copy
            Call SetupStepEdit()            'Allow the user to begin editing the step selected
        End If
    End Sub

End Class
