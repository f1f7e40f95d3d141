' Edits a calibration offset table and runs burn-in cycles on a maintenance form. The table lives
' in dtCalibration, which is bound to DataGrid1. It is filled from the analyzer's "cal:offset n?"
' replies or from a .cal file, edited through txtOffsetValue laid over the current cell, and sent
' back or saved from the grid's cell values. Burn-in switches a footswitch output on and off for a
' set number of cycles, timed with masked tick counts while Application.DoEvents keeps the form
' responsive, and stops when the Abort button sets the shared AbortBurnIn flag. Manual and auto
' modes share one run loop and differ only in their status controls and in how the load value is
' sent.
Imports System.IO
Partial Public Class frmMaintenance
    Inherits System.Windows.Forms.Form

    Private Sub imgOffsetRead_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgOffsetRead.Click

        Dim AllData() As String
        Dim TempData() As String = {""}
        Dim NewRow As DataRow
        Dim i As Integer
        Dim j As Integer

        frmMain.sndKeyClick.Play()

        AllData = TempData
        ' Clearing first means a repeated read replaces the table rather than appending ten more
        ' rows to it.
        dtCalibration.Clear()
        Me.DataGrid1.DataSource = dtCalibration
        For j = 1 To 10
            ' Each reply is split on commas into one row. It must give at least eleven fields,
            ' since fields 2 to 10 are reformatted, and no more fields than dtCalibration has
            ' columns, or the ItemArray assignment fails.
            AllData = Split(frmMain.BrirodorWrite("cal:offset " & j & "?"), ",")
            'convert numbers from num.numnum to num.0
            For i = 2 To 10 Step 2
                ' For example, a field "12.34" becomes "12.3". A non-numeric field makes CDec
                ' throw, and this method does not catch it.
                AllData(i) = Format(CDec(AllData(i)), "0.0")
            Next i
            NewRow = dtCalibration.NewRow()
            NewRow.ItemArray = AllData
            dtCalibration.Rows.Add(NewRow)
            Me.DataGrid1.Refresh()
        Next j
        ' Selecting cell (0,0) and overlaying txtOffsetValue on it puts the editor on the first
        ' value at once, using the same steps DataGrid1_CurrentCellChanged takes for later moves.
        Me.DataGrid1.CurrentCell = New DataGridCell(0, 0)
        lblOffsetName.Text = "Cal Point " & Me.DataGrid1.CurrentRowIndex + 1 & " " & dtCalibration.Columns(Me.DataGrid1.CurrentCell.ColumnNumber).ColumnName
        txtOffsetValue.Text = Me.DataGrid1(Me.DataGrid1.CurrentCell.RowNumber, Me.DataGrid1.CurrentCell.ColumnNumber)
        txtOffsetValue.Bounds = Me.DataGrid1.GetCellBounds(Me.DataGrid1.CurrentCell.RowNumber, Me.DataGrid1.CurrentCell.ColumnNumber)
        txtOffsetValue.Visible = True
        txtOffsetValue.SelectAll()
        txtOffsetValue.Focus()


    End Sub

    Private Sub imgOffsetWrite_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgOffsetWrite.Click

        Dim AllData() As String
        Dim TempData() As String = {""}
        Dim i As Integer
        Dim j As Integer

        If dtCalibration.Rows.Count = 0 Then
            frmMain.sndError.Play()
            Call GalveviaMsgbox("The cal table is empty, there is nothing to write", MsgBoxStyle.OkOnly, "Write Caltable to HC12")
            Exit Sub
        End If
        frmMain.sndKeyClick.Play()

        AllData = TempData
        ' AllData is sized to the column count so each row sends one field per column, joined
        ' after the point number; with three columns the command looks like "cal:offset 3,a,b,c".
        ReDim AllData(dtCalibration.Columns.Count - 1)
        ' Up to 10 grid rows are read, never more than the table holds. The empty check
        ' above only guards against zero.
        For j = 1 To Math.Min(10, dtCalibration.Rows.Count)
            For i = 0 To UBound(AllData)
                ' Cells are read through the same grid indexer that txtOffsetValue's commits write
                ' to, and grid row j-1 is sent as point j.
                AllData(i) = Me.DataGrid1(j - 1, i)
            Next i
            Call frmMain.BrirodorWrite("cal:offset " & j & "," & Join(AllData, ","))
        Next j
        ' This is set only after all rows have been sent.
        SaveCal = True

    End Sub

    Private Sub imgOffsetOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgOffsetOpen.Click

        Dim CalFilename As String = ""

        Dim LineIn As String
        Dim AllData() As String
        Dim TempData() As String = {""}
        Dim NewRow As DataRow
        Dim i As Integer

        frmMain.sndKeyClick.Play()

        ' The shared file dialog on frmMain is set up for .cal files under the Calibration folder
        ' each time it is shown. Only a result of 1 (DialogResult.OK) gives CalFilename a value,
        ' so cancelling leaves it empty and the method returns.
        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select Calibration File to Open"
        frmMain.fLoadSave.FileType = ".cal"
        frmMain.fLoadSave.SaveMode = False
        frmMain.fLoadSave.lblPath.Text = "\Calibration"
        frmMain.fLoadSave.StartPath = "\Calibration"
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath
        frmMain.fLoadSave.UpdateFileList()
        If frmMain.fLoadSave.ShowDialog = 1 Then
            CalFilename = frmMain.fLoadSave.FullFilename
        End If
        frmMain.fLoadSave.Hide()

        If CalFilename = "" Then
            Exit Sub
        End If

        Try
            Using FileContents As New StreamReader(CalFilename)
                AllData = TempData
                LineIn = FileContents.ReadLine()

                ' The first line must match the header that imgOffsetSave_Click writes. On a
                ' mismatch the GoTo leaves the Using block, which still disposes the reader, and
                ' the table is left untouched because it is cleared only after this check.
                If LineIn <> "BRIRODOR-2400 Calibration Table" Then
                    Call GalveviaMsgbox("Error Reading Cal Table", MsgBoxStyle.OkOnly, "")
                    GoTo CalError
                End If

                dtCalibration.Clear()
                Me.DataGrid1.DataSource = dtCalibration

                LineIn = FileContents.ReadLine()
                ' The Versions line written on save is optional here. The check is
                ' case-insensitive and matches anywhere in the line; when the line is absent, the
                ' line just read is treated as the first data row.
                If InStr(LineIn, "Versions: ", vbTextCompare) > 0 Then
                    LineIn = FileContents.ReadLine()
                End If

                Do Until LineIn Is Nothing
                    ' Comparing with Nothing treats an empty string as equal, so blank lines are
                    ' skipped, while the Is Nothing test above ends the loop at end of file.
                    If LineIn <> Nothing Then
                        ' Rows are parsed exactly like the analyzer's replies in
                        ' imgOffsetRead_Click. Here the row count is not limited to ten, although
                        ' writing and saving send only the first ten rows.
                        AllData = Split(LineIn, ",")
                        'convert numbers from num.numnum to num.0
                        For i = 2 To 10 Step 2
                            AllData(i) = Format(CDec(AllData(i)), "0.0")
                        Next i
                        NewRow = dtCalibration.NewRow()
                        NewRow.ItemArray = AllData
                        dtCalibration.Rows.Add(NewRow)
                        Me.DataGrid1.Refresh()
                    End If
                    LineIn = FileContents.ReadLine
                Loop
                FileContents.Close()

                Me.DataGrid1.CurrentCell() = New DataGridCell(0, 0)
                lblOffsetName.Text = "Cal Point " & Me.DataGrid1.CurrentRowIndex + 1 & " " & dtCalibration.Columns(Me.DataGrid1.CurrentCell.ColumnNumber).ColumnName
                txtOffsetValue.Text = Me.DataGrid1(Me.DataGrid1.CurrentCell.RowNumber, Me.DataGrid1.CurrentCell.ColumnNumber)
                txtOffsetValue.Bounds = Me.DataGrid1.GetCellBounds(Me.DataGrid1.CurrentCell.RowNumber, Me.DataGrid1.CurrentCell.ColumnNumber)
                txtOffsetValue.Visible = True
                txtOffsetValue.SelectAll()
                txtOffsetValue.Focus()
            End Using

        Catch FileException As Exception
            ' Any failure inside the Try lands here, including a bad number in CDec or a row with
            ' too few fields. Rows added before the failure stay in the table.
            Call GalveviaMsgbox("The file could not be read:", MsgBoxStyle.OkOnly, "")
        End Try

CalError:

    End Sub

    Private Sub imgOffsetSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgOffsetSave.Click

        Dim CalFilename As String = ""
        Dim AllData() As String
        Dim TempData() As String
        Dim i As Integer
        Dim j As Integer

        If dtCalibration.Rows.Count = 0 Then
            frmMain.sndError.Play()
            Call GalveviaMsgbox("The cal table is empty, there is nothing to save", MsgBoxStyle.OkOnly, "Save Caltable to File")
            Exit Sub
        End If

        frmMain.sndKeyClick.Play()

        ' The dialog is configured as for opening but with SaveMode on. Me.Show brings this form
        ' back after the dialog is hidden.
        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select Calibration File to Open"
        frmMain.fLoadSave.FileType = ".cal"
        frmMain.fLoadSave.SaveMode = True
        frmMain.fLoadSave.lblPath.Text = "\Calibration"
        frmMain.fLoadSave.StartPath = "\Calibration"
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath
        frmMain.fLoadSave.UpdateFileList()
        If frmMain.fLoadSave.ShowDialog = 1 Then
            CalFilename = frmMain.fLoadSave.FullFilename
        End If
        frmMain.fLoadSave.Hide()
        Me.Show()

        If CalFilename = "" Then
            Exit Sub
        End If

        ' A StreamWriter given only a path replaces an existing file, so overwriting is confirmed
        ' first. Answering No returns before anything is written.
        If File.Exists(CalFilename) Then
            frmMain.sndQuestion.Play()
            If GalveviaMsgbox("This file already Exists." & vbCrLf & "Are you sure you want to overwrite it?", MsgBoxStyle.YesNo, "") = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        Using FileContents As New StreamWriter(CalFilename)

            FileContents.WriteLine("BRIRODOR-2400 Calibration Table")

            ' The second line records the version and serial labels and the cal due date.
            ' imgOffsetOpen_Click skips this line by its "Versions: " prefix.
            FileContents.WriteLine("Versions: ," & frmMain.fToolsScreen.lblFirmware.Text & "," & frmMain.fToolsScreen.lblSoftware.Text & "," & frmMain.fToolsScreen.lblOsVersion.Text & "," & frmMain.lblSerialNumber.Text & "," & frmMain.lblCalDueDate.Text)

            TempData = {""}
            AllData = TempData
            ReDim AllData(dtCalibration.Columns.Count - 1)
            ' As in imgOffsetWrite_Click, at most ten rows are written, one comma-joined line per
            ' row in column order, which is the layout imgOffsetOpen_Click reads back.
            For j = 1 To Math.Min(10, dtCalibration.Rows.Count)
                For i = 0 To UBound(AllData)
                    AllData(i) = Me.DataGrid1(j - 1, i)
                Next i
                FileContents.WriteLine(Join(AllData, ","))
            Next j

            FileContents.Close()
        End Using

    End Sub

    Private Sub DataGrid1_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGrid1.CurrentCellChanged

        frmMain.sndKeyClick.Play()

        If Me.DataGrid1.CurrentRowIndex < 0 Then  ' or not ready
            Exit Sub
        End If

        ' The label names the point by its 1-based row and the column heading. The text box is
        ' moved onto the cell's bounds with its text selected, so typing replaces the shown value,
        ' and Enter, Tab or a grid click writes it back.
        lblOffsetName.Text = "Cal Point " & Me.DataGrid1.CurrentRowIndex + 1 & " " & dtCalibration.Columns(Me.DataGrid1.CurrentCell.ColumnNumber).ColumnName
        txtOffsetValue.Text = Me.DataGrid1(Me.DataGrid1.CurrentCell.RowNumber, Me.DataGrid1.CurrentCell.ColumnNumber)
        txtOffsetValue.Bounds = Me.DataGrid1.GetCellBounds(Me.DataGrid1.CurrentCell.RowNumber, Me.DataGrid1.CurrentCell.ColumnNumber)
        txtOffsetValue.Visible = True
        txtOffsetValue.SelectAll()
        txtOffsetValue.Focus()

    End Sub

    Private Sub imgOffsetAccept_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        frmMain.sndKeyClick.Play()

        ' Writes the text box value into the current cell and hides the editor, as the Enter key
        ' does in txtOffsetValue_KeyPress.
        Me.DataGrid1(Me.DataGrid1.CurrentCell.RowNumber, Me.DataGrid1.CurrentCell.ColumnNumber) = txtOffsetValue.Text
        txtOffsetValue.Visible = False

    End Sub

    Private Sub txtOffsetValue_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtOffsetValue.KeyPress

        If e.KeyChar = Chr(13) Then
            'enter key accepts current value and closes text box
            frmMain.sndKeyClick.Play()
            Me.DataGrid1(Me.DataGrid1.CurrentCell.RowNumber, Me.DataGrid1.CurrentCell.ColumnNumber) = txtOffsetValue.Text
            txtOffsetValue.Visible = False
            ' Setting e.Handled stops the key from reaching the text box as a character.
            e.Handled = True
        ElseIf e.KeyChar = Chr(9) Then
            'tab key accepts value then moves to next cell in rows then columns, then closes text box
            e.Handled = True

            ' Tab writes the value first, then moves. Setting CurrentCell raises
            ' CurrentCellChanged, which reloads and repositions txtOffsetValue on the new cell.
            ' For example, in the last column of row index 2 (Cal Point 3), Tab goes to row index
            ' 3, column 0; in the last cell of the last row the editor is hidden instead.
            Me.DataGrid1(Me.DataGrid1.CurrentCell.RowNumber, Me.DataGrid1.CurrentCell.ColumnNumber) = txtOffsetValue.Text
            If Me.DataGrid1.CurrentCell.ColumnNumber < Me.dtCalibration.Columns.Count - 1 Then
                Me.DataGrid1.CurrentCell = New DataGridCell(Me.DataGrid1.CurrentCell.RowNumber, Me.DataGrid1.CurrentCell.ColumnNumber + 1)
            Else
                If Me.DataGrid1.CurrentCell.RowNumber < Me.dtCalibration.Rows.Count - 1 Then
                    Me.DataGrid1.CurrentCell = New DataGridCell(Me.DataGrid1.CurrentCell.RowNumber + 1, 0)
                Else
                    Me.txtOffsetValue.Visible = False
                End If
            End If

        End If

    End Sub

    Private Sub DataGrid1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGrid1.MouseDown

        ' With no current row there is no cell to write into, so the click is ignored.
        If Me.DataGrid1.CurrentRowIndex = -1 Then
            Exit Sub
        End If

        ' A grid click commits the pending text to the current cell and hides the editor. If the
        ' click moves the current cell, CurrentCellChanged shows the editor again over the new
        ' cell.
        Me.DataGrid1(Me.DataGrid1.CurrentCell.RowNumber, Me.DataGrid1.CurrentCell.ColumnNumber) = txtOffsetValue.Text
        txtOffsetValue.Visible = False

    End Sub

    Private Sub cboBurnInLoad_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboBurnInLoad.SelectedIndexChanged

        ' LoadSetup and PowerSetup are indexed by SelectedIndex, so each must hold an entry for
        ' every item in cboBurnInLoad.
        Me.lblBurnInInstructions.Text = "Connect " & LoadSetup(Me.cboBurnInLoad.SelectedIndex) & " to the generator." & vbCrLf & vbCrLf & "Set the Generator for " & PowerSetup(Me.cboBurnInLoad.SelectedIndex) & " Watts." & vbCrLf & vbCrLf & "Then press Start Burn-In."
        ' The command waits while frmMain.ComoActive is true, pumping events so the form keeps
        ' responding. The combo text itself is sent as the load value.
        While frmMain.ComoActive
            Application.DoEvents()
        End While
        Call frmMain.BrirodorWrite("conf:load:value " & Me.cboBurnInLoad.Text)

    End Sub

    Private Sub cboBurnInLoadAuto_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboBurnInLoadAuto.SelectedIndexChanged

        ' LoadSetupAuto and PowerSetupAuto are indexed by the combo's SelectedIndex as well. The
        ' load goes to the analyzer when the auto burn-in starts.
        Me.lblBurnInInstructionsAuto.Text = "Connect " & LoadSetupAuto(Me.cboBurnInLoadAuto.SelectedIndex) & " to the generator." & vbCrLf & vbCrLf & "Set the Generator for " & PowerSetupAuto(Me.cboBurnInLoadAuto.SelectedIndex) & " Watts." & vbCrLf & vbCrLf & "Then press Start Burn-In."

    End Sub

    Private Sub imgBurnInStartAuto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgBurnInStartAuto.Click

        Dim Ohms As Integer

        ' An RP-nnnn pack is nnnn ohms; four of them in parallel make a quarter of that.
        Ohms = CInt(Mid(Me.cboBurnInLoadAuto.Text, 4, 4))
        ' Mid takes characters 4 to 7 of the combo text, so "RP-1000" gives 1000, and a Four pack
        ' sends 250. A quotient that is not whole is rounded on assignment to the Integer.
        If LoadSetupAuto(Me.cboBurnInLoadAuto.SelectedIndex).StartsWith("Four") Then Ohms = Ohms / 4
        While frmMain.ComoActive
            Application.DoEvents()
        End While
        ' The analyzer is sent the load only after the same ComoActive wait used by the manual
        ' combo.
        Call frmMain.BrirodorWrite("conf:load:value " & Ohms)

        ' The cycles are those of the manual burn-in: its footswitch output, on and off times and
        ' cycle count.
        imgBurnInStart_Click(sender, e)

    End Sub

    Private Sub imgBurnInStart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgBurnInStart.Click

        Dim iStartTicks As Integer = 0
        Dim iCurrentTicks As Integer = 0
        Dim sTimeRemaining As String = ""
        Dim iReadTicks As Integer = 0
        Dim i As Integer
        ' The auto burn-in (imgBurnInStartAuto_Click) runs the same cycles on its own panel.
        Dim Auto As Boolean = sender Is imgBurnInStartAuto
        ' The status controls are picked once from the sender, so the rest of the method drives
        ' whichever panel belongs to the button pressed. imgBurnInStartAuto_Click passes its own
        ' sender on for this purpose.
        Dim pnlStatus As Panel = If(Auto, pnlBurnInStatusAuto, pnlBurnInStatus)
        Dim lblCycles As Label = If(Auto, lblCyclesRemainingAuto, lblCyclesRemaining)
        Dim lblInstructions As Label = If(Auto, lblBurnInInstructionsAuto, lblBurnInInstructions)
        Dim lblTime As Label = If(Auto, lblTimeRemainingAuto, lblTimeRemaining)
        Dim lblMa As Label = If(Auto, lblBurnInMaAuto, lblBurnInMa)
        Dim lblWatts As Label = If(Auto, lblBurnInWattsAuto, lblBurnInWatts)
        Dim imgAbort As Resco.Controls.OutlookControls.ImageButton = If(Auto, imgAbortBurnInAuto, imgAbortBurnIn)

        frmMain.sndKeyClick.Play()
        ' Mono keeps the mouse captured by the tapped button until its Click returns, and this one
        ' runs the whole burn-in: released, so that the Abort button takes the next tap.
        CType(sender, Control).Capture = False

        ' Clearing the flag first discards an Abort or Done press left over from an earlier run.
        AbortBurnIn = False
        pnlStatus.Visible = True

        lblCycles.Text = Me.imgBurnInCycles.TextDefault
        lblInstructions.Text = "TEST IN PROGRESS." & vbCrLf & vbCrLf & "Press Abort to Cancel Test."
        ' The total counts one off period fewer than the number of cycles, since the last on
        ' period has no off period after it. With 10 s on, 5 s off and 3 cycles: 10*3 + 5*2 = 40
        ' s, shown as "0:40". The button texts are strings converted implicitly for the
        ' arithmetic.
        sTimeRemaining = ((Me.imgBurnInOnTime.TextDefault * Me.imgBurnInCycles.TextDefault) + (Me.imgBurnInOffTime.TextDefault * (Me.imgBurnInCycles.TextDefault - 1)))
        lblTime.Text = ConvertToHms(sTimeRemaining)
        Me.Refresh()

        For i = 1 To CInt(Me.imgBurnInCycles.TextDefault)
            ' Footswitch output n is bit n-1 of the mask, as in the footswitch test.
            Call frmMain.BrirodorWrite("syst:foot " & CStr(2 ^ Me.cboBurnInOutput.SelectedIndex))
            ' Masking off the sign bit keeps tick values non-negative, so elapsed time is the
            ' subtraction of two positive counts, masked the same way to carry across a wrap.
            iStartTicks = Environment.TickCount And (Int32.MaxValue)
            iCurrentTicks = iStartTicks
            ' The on time is in seconds and is compared in milliseconds. Each pass pumps events so
            ' Abort can set AbortBurnIn, and the run then jumps straight to the shutdown steps.
            Do While ((iCurrentTicks - iStartTicks) And Int32.MaxValue) < Me.imgBurnInOnTime.TextDefault * 1000
                Application.DoEvents()
                If AbortBurnIn = True Then GoTo AbortBurnInHere
                ' During the on phase of cycle i, the remaining time is the on time of this and
                ' later cycles plus the off time after it and later ones, less the whole seconds
                ' elapsed (rounded to nearest by CInt). With 10/5/3, four seconds into cycle 1
                ' this gives 10*3 + 5*2 - 4 = 36.
                sTimeRemaining = (Me.imgBurnInOnTime.TextDefault * (Me.imgBurnInCycles.TextDefault - (i - 1))) + (Me.imgBurnInOffTime.TextDefault * (Me.imgBurnInCycles.TextDefault - 1 - (i - 1)) - CInt(((iCurrentTicks - iStartTicks) And Int32.MaxValue) / 1000))
                lblTime.Text = ConvertToHms(sTimeRemaining)
                ' A reading is taken once a second.
                If ((iCurrentTicks - iReadTicks) And Int32.MaxValue) >= 1000 Then 'one second passed
                    ' Because iReadTicks starts at 0, the first check compares against the raw
                    ' tick count and normally takes a reading at once. After that, readings keep
                    ' their one-second spacing across both the on and off phases.
                    iReadTicks = iCurrentTicks
                    lblMa.Text = frmMain.BrirodorWrite("read:ma?")
                    lblWatts.Text = frmMain.BrirodorWrite("read:wa?")
                End If
                iCurrentTicks = Environment.TickCount And (Int32.MaxValue)
            Loop
            ' The output is switched off at the end of each on phase. After the last cycle, Exit
            ' For skips the off wait, which matches the total computed above.
            Call frmMain.BrirodorWrite("syst:foot 0")
            If i = Me.imgBurnInCycles.TextDefault Then Exit For
            iStartTicks = Environment.TickCount And (Int32.MaxValue)
            iCurrentTicks = iStartTicks
            Do While ((iCurrentTicks - iStartTicks) And Int32.MaxValue) < Me.imgBurnInOffTime.TextDefault * 1000
                Application.DoEvents()
                If AbortBurnIn = True Then GoTo AbortBurnInHere
                ' In the off phase this cycle's on time is already spent, so the on term drops by
                ' one cycle. With 10/5/3, two seconds into the off phase after cycle 1 this gives
                ' 10*2 + 5*2 - 2 = 28.
                sTimeRemaining = (Me.imgBurnInOnTime.TextDefault * (Me.imgBurnInCycles.TextDefault - (i - 1) - 1)) + (Me.imgBurnInOffTime.TextDefault * (Me.imgBurnInCycles.TextDefault - 1 - (i - 1)) - CInt(((iCurrentTicks - iStartTicks) And Int32.MaxValue) / 1000))
                lblTime.Text = ConvertToHms(sTimeRemaining)
                If ((iCurrentTicks - iReadTicks) And Int32.MaxValue) >= 1000 Then 'one second passed
                    iReadTicks = iCurrentTicks
                    lblMa.Text = frmMain.BrirodorWrite("read:ma?")
                    lblWatts.Text = frmMain.BrirodorWrite("read:wa?")
                End If
                iCurrentTicks = Environment.TickCount And (Int32.MaxValue)
            Loop

            ' The count shown drops after each full on/off cycle. The last cycle's update comes
            ' from the 0 set after the loop.
            lblCycles.Text = Me.imgBurnInCycles.TextDefault - i

        Next i

        lblCycles.Text = 0
        ' The same button now reads Done. Pressing it runs imgAbortBurnIn_Click, which sets
        ' AbortBurnIn and ends the chime loop below.
        imgAbort.TextDefault = "Done"
        lblInstructions.Text = "BURN-IN COMPLETE." & vbCrLf & vbCrLf & "Press Done to end test."
        Me.Refresh()

        ' The chime repeats every two seconds, with events pumped in between, until that press;
        ' nothing else ends this loop.
        Do Until AbortBurnIn = True
            Call frmMain.sndBurnInComplete.Play()
            iStartTicks = Environment.TickCount And (Int32.MaxValue)
            iCurrentTicks = Environment.TickCount And (Int32.MaxValue)
            Do While ((iCurrentTicks - iStartTicks) And Int32.MaxValue) < 2000
                Application.DoEvents()
                iCurrentTicks = Environment.TickCount And (Int32.MaxValue)
            Loop
        Loop
        ' The caption is restored so the next run shows Abort again.
        imgAbort.TextDefault = "Abort"

AbortBurnInHere:
        ' Every exit passes through here, including a jump from the middle of an on phase, so the
        ' footswitch output is cleared whether the run finished or was aborted.
        Call frmMain.BrirodorWrite("syst:foot 0")

        pnlStatus.Visible = False
        If Auto Then
            ' For auto mode, the instructions are rebuilt by the auto combo's handler, which sends
            ' nothing to the analyzer. For manual mode, the text is rebuilt directly rather than
            ' by calling cboBurnInLoad_SelectedIndexChanged, so the load command is not resent.
            cboBurnInLoadAuto_SelectedIndexChanged(sender, e)
        Else
            Me.lblBurnInInstructions.Text = "Connect " & LoadSetup(Me.cboBurnInLoad.SelectedIndex) & " to the generator." & vbCrLf & vbCrLf & "Set the Generator for " & PowerSetup(Me.cboBurnInLoad.SelectedIndex) & " Watts." & vbCrLf & vbCrLf & "Then press Start Burn-In."
        End If

    End Sub
    Private Function ConvertToHms(ByVal SecondsIn As String) As String

        Dim SecondsThis As Long
        Dim HoursOut As Long = 0
        Dim MinutesOut As Long = 0
        Dim SecondsOut As Long = 0
        ConvertToHms = "0:00"
        ' SecondsIn arrives as a string of whole seconds, and CLng throws on a non-numeric string.
        ' Int floors each quotient: 3725 gives hours 1, minutes 62 - 60 = 2 and seconds 5, shown
        ' as "1:02:05"; 125 gives "2:05", with no hours field.
        SecondsThis = CLng(SecondsIn)

        HoursOut = Int(SecondsThis / 3600)
        MinutesOut = Int(SecondsThis / 60) - (HoursOut * 60)
        SecondsOut = Int(SecondsThis Mod 60)
        If SecondsOut = 60 Then
            MinutesOut = MinutesOut + 1
            SecondsOut = 0
        End If

        If MinutesOut = 60 Then
            MinutesOut = 0
            HoursOut = HoursOut + 1
        End If

        ' Hours appear only when non-zero, and minutes are zero-padded only in that case.
        If HoursOut <> 0 Then
            ConvertToHms = Format(HoursOut, "0") & ":" & Format(MinutesOut, "00") & ":" & Format(SecondsOut, "00")
        Else
            ConvertToHms = Format(MinutesOut, "0") & ":" & Format(SecondsOut, "00")
        End If

    End Function

    Private Sub imgBurnInOnTime_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgBurnInOnTime.Click, imgBurnInOffTime.Click, imgBurnInCycles.Click

        frmMain.sndKeyClick.Play()
        ' One handler serves the on time, off time and cycle buttons. The pressed button's Tag
        ' captions the number pad, and an accepted entry is rounded to a whole number ("12.6"
        ' becomes "13") and stored as the button text that imgBurnInStart_Click reads.
        frmMain.fNumPad.lblNumPad.Text = CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag
        frmMain.fNumPad.SettingLimit = 200
        If frmMain.fNumPad.ShowDialog = DialogResult.OK Then
            CType(sender, Resco.Controls.OutlookControls.ImageButton).TextDefault = Format(CDec(frmMain.fNumPad.txtNumPad.Text), "0")
        End If
        frmMain.fNumPad.Hide()

    End Sub

    Private Sub imgAbortBurnIn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgAbortBurnIn.Click, imgAbortBurnInAuto.Click

        frmMain.sndKeyClick.Play()
        ' The flag is only polled. The burn-in loops see it on their next DoEvents pass, and the
        ' output is then switched off at AbortBurnInHere.
        AbortBurnIn = True
    End Sub

    Private Sub imgTestFootSwitch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgTestFootSwitch.Click

        Dim i As Integer
        frmMain.sndKeyClick.Play()
        ' Outputs 1, 2, 4, 8 and 16 are set one at a time for a second each, about five seconds in
        ' all. Thread.Sleep blocks the form meanwhile, and the final 0 turns the outputs off.
        For i = 0 To 4
            Call frmMain.BrirodorWrite("syst:foot " & 2 ^ i)
            Threading.Thread.Sleep(1000)
        Next
        frmMain.BrirodorWrite("syst:foot 0")

    End Sub

    Private Sub optBurnInManual_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optBurnInAuto.CheckedChanged, optBurnInManual.CheckedChanged

        ' Each panel follows its own option, and handling both options' CheckedChanged keeps the
        ' panels in step whichever one is clicked. Focusing the manual panel raises
        ' pnlBurnInManual_GotFocus, which resends the manual load.
        Me.pnlBurnInAuto.Visible = Me.optBurnInAuto.Checked
        Me.pnlBurnInManual.Visible = Me.optBurnInManual.Checked
        If Me.optBurnInManual.Checked Then Me.pnlBurnInManual.Focus()

    End Sub

    Private Sub pnlBurnInManual_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlBurnInManual.GotFocus

        ' Back on the manual panel its load goes to the analyzer again, in place of an auto
        ' burn-in's load.
        cboBurnInLoad_SelectedIndexChanged(sender, e)

    End Sub
    Private Sub optBurnInAuto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles optBurnInAuto.Click, optBurnInManual.Click

        ' The sound plays on either option's click; the panel switching is done in
        ' optBurnInManual_CheckedChanged.
        frmMain.sndOptSelect.Play()

    End Sub
End Class
