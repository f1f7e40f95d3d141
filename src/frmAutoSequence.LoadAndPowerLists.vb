' Manages the load-resistance and power lists on the auto-sequence form, along with the fields
' that describe stepped load and power curves. Values come in through the shared number pad and
' are inserted into the lists in sorted position. Lists can be cleared, have entries deleted with
' the selection moved to a neighbour, and be saved or loaded through the shared file dialog as
' .lst (load) or .pwr (power) text files. Each file has a fixed header line, then a
' comma-separated versions line built from labels on the main and tools screens, then one value
' per line. Loaders reject a wrong header, skip the versions line when present and read the other
' non-empty lines.
Imports System.IO

Partial Public Class frmAutoSequence
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the selected sequence step for editing, or plays the error sound and shows a message
    ''' if no row is selected.
    ''' </summary>
    Private Sub imgeditstep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgEditStep.Click

        If AdvancedList1.ActiveRowIndex = -1 Then
            frmMain.sndError.Play()
            GalveviaMsgbox("Please Select a Step To Edit", vbOKOnly, "")
            Return
        End If
        frmMain.sndKeyClick.Play()
        ' MuteSounds is raised only around SetupStepEdit and lowered as soon as it returns.
        frmMain.MuteSounds = True
        ' Each AutoSequence entry holds one step's fields joined by Chr(1), and the grid's active
        ' row index is used directly as the array index, so SequenceStep receives the fields of
        ' the highlighted step for SetupStepEdit to read.
        SequenceStep = Split(AutoSequence(AdvancedList1.ActiveRowIndex), Chr(1))
        SetupStepEdit()
        frmMain.MuteSounds = False

    End Sub

    ''' <summary>
    ''' Shows the per-step loads panel and hides the table loads panel; optTableLoads_CheckedChanged
    ''' does the reverse.
    ''' </summary>
    Private Sub optStepLoads_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optStepLoads.CheckedChanged

        frmMain.sndOptSelect.Play()
        pnlTableLoads.Visible = False
        pnlStepLoads.Visible = True

    End Sub

    Private Sub optTableLoads_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTableLoads.CheckedChanged

        frmMain.sndOptSelect.Play()
        pnlTableLoads.Visible = True
        pnlStepLoads.Visible = False

    End Sub

    Private Sub imgclearlist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgClearList.Click


        frmMain.sndQuestion.Play()

        If GalveviaMsgbox("All Items will be cleared." + Chr(13) + Chr(10) + _
        "Are you sure?", vbYesNo, "Clear Load List") = vbNo Then

            Exit Sub

        End If

        lstLoadList.Items.Clear()

    End Sub

    ''' <summary>
    ''' Writes the load list to a .lst file chosen in the shared load/save dialog, asking before
    ''' overwriting an existing file.
    ''' </summary>
    Private Sub imgSaveList_MouseDown(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles imgSaveList.MouseDown

        Dim nPoint As Integer
        Dim szFilename As String
        szFilename = ""

        frmMain.sndKeyClick.Play()
        CType(sender, Resco.Controls.OutlookControls.ImageButton).Checked = False

        ' The shared dialog object keeps its settings between uses, so every field is set again
        ' here for save mode and .lst files, starting in \Configuration; UpdateFileList runs last
        ' so the listing matches these settings.
        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select Directory and Enter Filename"
        frmMain.fLoadSave.FileType = ".lst"
        frmMain.fLoadSave.SaveMode = True
        frmMain.fLoadSave.lblPath.Text = "\Configuration"
        frmMain.fLoadSave.StartPath = "\Configuration"
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath
        frmMain.fLoadSave.UpdateFileList()

        ' szFilename stays empty for any dialog result other than OK, and the empty check below
        ' ends the handler in that case.
        If frmMain.fLoadSave.ShowDialog() = DialogResult.OK Then szFilename = frmMain.fLoadSave.FullFilename
        frmMain.fLoadSave.Hide()
        Me.Show()

        If szFilename = "" Then Exit Sub
        If File.Exists(szFilename) Then
            frmMain.sndQuestion.Play()
            If GalveviaMsgbox("This file already Exists." + Chr(13) + Chr(10) + _
            "Are you sure you want to overwrite it?", _
            MsgBoxStyle.YesNo, "") = MsgBoxResult.No Then Exit Sub
        End If

        Using swFile As StreamWriter = New StreamWriter(szFilename)
            swFile.WriteLine("BRIRODOR-2400 Load List")
            ' The line starts with "Versions: ," so the loaders' case-insensitive search for
            ' "Versions: " finds it and skips it; the fields after it are firmware, software, OS
            ' version, serial number and calibration due date, separated by commas.
            swFile.WriteLine("Versions: ," + _
                             frmMain.fToolsScreen.lblFirmware.Text + "," + _
                             frmMain.fToolsScreen.lblSoftware.Text + "," + _
                              frmMain.fToolsScreen.lblOsVersion.Text + "," + _
                             frmMain.lblSerialNumber.Text + "," + _
                             frmMain.lblCalDueDate.Text)
            For nPoint = 0 To lstLoadList.Items.Count - 1
                ' Each item is written on its own line in list order, which is the layout
                ' imgLoadList_MouseDown reads back after the two header lines.
                swFile.WriteLine(lstLoadList.Items(nPoint))
            Next
            swFile.Close()
        End Using

        Exit Sub

    End Sub

    ''' <summary>
    ''' Reads a .lst file chosen in the shared dialog into lstLoadList and shows the file's base
    ''' name in lblStepLoadFilename.
    ''' </summary>
    Private Sub imgLoadList_MouseDown(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles imgLoadList.MouseDown

        frmMain.sndKeyClick.Play()

        Dim szFilename As String
        szFilename = ""
        CType(sender, Resco.Controls.OutlookControls.ImageButton).Checked = False

        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select Load List to Open"
        frmMain.fLoadSave.FileType = ".lst"
        frmMain.fLoadSave.SaveMode = False
        frmMain.fLoadSave.lblPath.Text = "\Configuration"
        frmMain.fLoadSave.StartPath = "\Configuration"
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath
        frmMain.fLoadSave.UpdateFileList()

        If frmMain.fLoadSave.ShowDialog() = DialogResult.OK Then szFilename = frmMain.fLoadSave.FullFilename
        frmMain.fLoadSave.Hide()
        If szFilename = "" Then Exit Sub

        ' Takes the text between the last backslash and the last dot; for "\Configuration\abc.lst"
        ' the last "\" is at 15 and "." at 19, so Mid starts at 16 with length 19-15-1 = 3, giving
        ' "abc".
        lblStepLoadFilename.Text = Mid(szFilename, InStrRev(szFilename, "\") + 1, (InStrRev(szFilename, ".") - InStrRev(szFilename, "\") - 1))

        Try
            Using sr As New StreamReader(szFilename)

                Dim line As String

                line = sr.ReadLine()

                ' A wrong first line stops the load before the list is cleared, so the current
                ' list is kept.
                If line <> "BRIRODOR-2400 Load List" Then
                    GalveviaMsgbox("Error Reading Load List", vbOKOnly, "")
                    Exit Try
                End If

                lstLoadList.Items.Clear()

                line = sr.ReadLine()
                ' When the second line is not a versions line, control jumps into the loop so that
                ' line is added as data instead of being lost. A file with only the header gives
                ' Nothing here, InStr returns 0, the jump adds nothing and the loop ends at once.
                If InStr(line, "Versions: ", CompareMethod.Text) < 1 Then GoTo WriteFirstLine
                Do

                    line = sr.ReadLine()

' In Visual Basic, comparing a string with <> Nothing treats Nothing as an empty string, so blank
' lines and the end-of-stream Nothing are both left out of the list.
WriteFirstLine:     If line <> Nothing Then lstLoadList.Items.Add(line)

                Loop Until line Is Nothing

                sr.Close()
                ' Selects the first entry after a successful load so the delete button has a
                ' target.
                If lstLoadList.Items.Count > 0 Then lstLoadList.SelectedIndex = 0
            End Using
        Catch Exp As Exception
            ' Let the user know what went wrong.
            GalveviaMsgbox("The file could not be read:", vbOKOnly, "")
        End Try

        Exit Sub


    End Sub

    ''' <summary>
    ''' Prompts for a resistance of up to 6400 and inserts it into lstLoadList at its sorted
    ''' position, then selects it.
    ''' </summary>
    Private Sub imgAddLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAddLoad.Click


        frmMain.sndKeyClick.Play()

        frmMain.fNumPad.lblNumPad.Text = "Enter New Load Resistance"
        Dim i As Integer
        Dim szLoad As String = ""
        Dim nInsert As Integer
        frmMain.fNumPad.SettingLimit = 6400
        Me.Focus()
        ' szLoad stays empty when the number pad is cancelled, and nothing is added in that case.
        If frmMain.fNumPad.ShowDialog() = DialogResult.OK Then szLoad = frmMain.fNumPad.txtNumPad.Text
        frmMain.fNumPad.Hide()

        If szLoad <> "" Then
            If lstLoadList.Items.Count > 0 Then
                ' nInsert becomes the first index whose value is greater than the new one, or
                ' Count if none is greater. With 10, 20, 30 in the list, 25 stops at i=2 and is
                ' inserted before 30, while 40 reaches the last item and gets nInsert=3. An equal
                ' value goes after its existing equals.
                For i = 0 To lstLoadList.Items.Count - 1
                    nInsert = i
                    If CDec(szLoad) < CDec(lstLoadList.Items(i)) Then Exit For
                    If i = lstLoadList.Items.Count - 1 Then nInsert = lstLoadList.Items.Count
                Next
                lstLoadList.Items.Insert(nInsert, szLoad)
                lstLoadList.SelectedIndex = nInsert
            Else
                lstLoadList.Items.Add(szLoad)
                lstLoadList.SelectedIndex = lstLoadList.Items.Count - 1
            End If
        End If

    End Sub

    ''' <summary>
    ''' Removes the selected load and moves the selection to the item now at the same index, or to
    ''' the new last item when the removed one was last.
    ''' </summary>
    Private Sub imgDeleteLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgDeleteLoad.Click

        If lstLoadList.SelectedIndex = -1 Then
            frmMain.sndError.Play()
            GalveviaMsgbox("You must select a load to delete", vbOKOnly, "Delete Load")
            Exit Sub
        End If

        Dim nLoad As Integer = lstLoadList.SelectedIndex
        frmMain.sndKeyClick.Play()
        lstLoadList.Items.RemoveAt(nLoad)

        If lstLoadList.Items.Count = 0 Then Exit Sub

        ' With three items, deleting index 2 leaves a count of 2; since 2 > 1, index 1 is selected
        ' instead. An empty list is left with no selection.
        If nLoad > lstLoadList.Items.Count - 1 Then
            lstLoadList.SelectedIndex = lstLoadList.Items.Count - 1
        Else
            lstLoadList.SelectedIndex = nLoad
        End If

    End Sub

    ''' <summary>
    ''' Shared by the single-power and multi-power curve buttons. Each button's Tag becomes the
    ''' number pad prompt with a limit of 500, and the result is written back into that button's
    ''' TextDefault. The checks below run after every edit, including a cancelled one, and correct
    ''' the start/end order, the step count and the step size.
    ''' </summary>
    Private Sub imgMultiPowerStepWatts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgSinglePower.Click, imgMultiPowerStepWatts.Click, imgMultiPowerStepNum.Click, imgMultiPowerStart.Click, imgMultiPowerEnd.Click
        frmMain.sndKeyClick.Play()
        frmMain.fNumPad.SettingLimit = 500
        frmMain.fNumPad.lblNumPad.Text = CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag
        If frmMain.fNumPad.ShowDialog() = DialogResult.OK _
           Then CType(sender, Resco.Controls.OutlookControls.ImageButton).TextDefault = frmMain.fNumPad.txtNumPad.Text
        frmMain.fNumPad.Hide()

        'Check that the first power is at least one less than the last power
        If CDec(imgMultiPowerStart.TextDefault) >= CDec(imgMultiPowerEnd.TextDefault) Then
            frmMain.sndError.Play()
            GalveviaMsgbox("The last power must be greater than the first power", vbOKOnly, "Load Curve Config")
            ' If the start is below 500, the end is moved to start + 1 (start 200 and end 150 give
            ' end 201). A start of 500 has no room above it, so the pair becomes 499 and 500.
            If imgMultiPowerStart.TextDefault <> 500 Then
                imgMultiPowerEnd.TextDefault = CStr(CDec(imgMultiPowerStart.TextDefault) + 1D)
            Else
                imgMultiPowerStart.TextDefault = 499
                imgMultiPowerEnd.TextDefault = 500
            End If

        End If

        ' A step count of zero is replaced by 1, and a zero step size is likewise set to 1 below.
        If CDec(imgMultiPowerStepNum.TextDefault) = 0 Then
            frmMain.sndError.Play()
            GalveviaMsgbox("You must have at least one step.", vbOKOnly, "Load Curve Config")
            imgMultiPowerStepNum.TextDefault = "1"
        End If

        If CDec(imgMultiPowerStepWatts.TextDefault) = 0 Then
            frmMain.sndError.Play()
            GalveviaMsgbox("Step size cannot be zero.", vbOKOnly, "Load Curve Config")
            imgMultiPowerStepWatts.TextDefault = "1"
        End If

    End Sub

    ''' <summary>
    ''' Handles the load-curve buttons the same way as the power-curve handler. Values are limited
    ''' to 6400, except the step count, which is limited to 1000. The first/last order, the step
    ''' count and the step size in ohms are checked after each edit.
    ''' </summary>
    Private Sub imgFirstLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgStepOhms.Click, imgStepNum.Click, imgLastLoad.Click, imgFirstLoad.Click
        frmMain.sndKeyClick.Play()
        frmMain.fNumPad.lblNumPad.Text = CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag
        frmMain.fNumPad.SettingLimit = 6400
        ' The sender is compared by control Name to choose the lower limit for the step count
        ' button.
        If CType(sender, Resco.Controls.OutlookControls.ImageButton).Name = imgStepNum.Name Then frmMain.fNumPad.SettingLimit = 1000
        Me.Focus()
        If frmMain.fNumPad.ShowDialog() = DialogResult.OK _
          Then CType(sender, Resco.Controls.OutlookControls.ImageButton).TextDefault = frmMain.fNumPad.txtNumPad.Text
        frmMain.fNumPad.Hide()

        'Check that the first load is at least one less than the last load
        If CDec(imgFirstLoad.TextDefault) >= CDec(imgLastLoad.TextDefault) Then
            frmMain.sndError.Play()
            GalveviaMsgbox("The last load must be greater than the first load", vbOKOnly, "Load Curve Config")
            ' If the first load is below 6400, the last load becomes first + 1 (first 500 and last
            ' 300 give last 501). At 6400 there is no room above, so the pair becomes 6399 and
            ' 6400.
            If imgFirstLoad.TextDefault <> 6400 Then
                imgLastLoad.TextDefault = CStr(CDec(imgFirstLoad.TextDefault) + 1D)
            Else
                imgFirstLoad.TextDefault = 6399
                imgLastLoad.TextDefault = 6400
            End If

        End If

        If CDec(imgStepNum.TextDefault) = 0 Then
            frmMain.sndError.Play()
            GalveviaMsgbox("You must have at least one step.", vbOKOnly, "Load Curve Config")
            imgStepNum.TextDefault = "1"
        End If

        If CDec(imgStepOhms.TextDefault) = 0 Then
            frmMain.sndError.Play()
            GalveviaMsgbox("Step size cannot be zero.", vbOKOnly, "Load Curve Config")
            imgStepOhms.TextDefault = "1"
        End If

    End Sub

    ''' <summary>
    ''' Shows the stepped power panel and hides the power list panel; optListPower_CheckedChanged
    ''' does the reverse.
    ''' </summary>
    Private Sub optStepPower_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optStepPower.CheckedChanged


        frmMain.sndOptSelect.Play()

        pnlMultiPowerSteps.Visible = True
        pnlMultiPowerList.Visible = False

    End Sub

    Private Sub optListPower_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optListPower.CheckedChanged


        frmMain.sndOptSelect.Play()

        pnlMultiPowerSteps.Visible = False
        pnlMultiPowerList.Visible = True

    End Sub

    ''' <summary>
    ''' Reads a .pwr file into lstPowerList and shows its base name, using the same header check,
    ''' versions-line skip and blank-line filtering as the load list loader.
    ''' </summary>
    Private Sub imgMultiPowerOpen_MouseDown(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles imgMultiPowerOpen.MouseDown

        frmMain.sndKeyClick.Play()

        Dim szFilename As String
        szFilename = ""
        CType(sender, Resco.Controls.OutlookControls.ImageButton).Checked = False

        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select Power List to Open"
        frmMain.fLoadSave.FileType = ".pwr"
        frmMain.fLoadSave.SaveMode = False
        frmMain.fLoadSave.lblPath.Text = "\Configuration"
        frmMain.fLoadSave.StartPath = "\Configuration"
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath
        frmMain.fLoadSave.UpdateFileList()

        If frmMain.fLoadSave.ShowDialog() = DialogResult.OK Then szFilename = frmMain.fLoadSave.FullFilename
        frmMain.fLoadSave.Hide()
        If szFilename = "" Then Exit Sub

        lblStepPowerFilename.Text = Mid(szFilename, InStrRev(szFilename, "\") + 1, (InStrRev(szFilename, ".") - InStrRev(szFilename, "\") - 1))

        Try
            Using sr As New StreamReader(szFilename)

                Dim line As String

                line = sr.ReadLine()

                ' Only the power list header is accepted, and on a mismatch the existing power
                ' list is left untouched.
                If line <> "BRIRODOR-2400 Power List" Then
                    GalveviaMsgbox("Error Reading Load List", vbOKOnly, "")
                    Exit Try
                End If

                lstPowerList.Items.Clear()

                line = sr.ReadLine()
                ' A second line without "Versions: " is kept as the first power value through the
                ' jump into the loop.
                If InStr(line, "Versions: ", CompareMethod.Text) < 1 Then GoTo WriteFirstLine
                Do

                    line = sr.ReadLine()

WriteFirstLine:     If line <> Nothing Then lstPowerList.Items.Add(line)

                Loop Until line Is Nothing

                sr.Close()
                If lstPowerList.Items.Count > 0 Then lstPowerList.SelectedIndex = 0
            End Using
        Catch Exp As Exception
            ' Let the user know what went wrong.
            GalveviaMsgbox("The file could not be read:", vbOKOnly, "")
        End Try

        Exit Sub

    End Sub

    ''' <summary>
    ''' Saves lstPowerList as a .pwr file with the power list header and the same versions line as
    ''' the load list file, one value per line.
    ''' </summary>
    Private Sub imgMultiPowerSave_MouseDown(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles imgMultiPowerSave.MouseDown

        frmMain.sndKeyClick.Play()

        Dim nPoint As Integer
        Dim szFilename As String
        szFilename = ""

        CType(sender, Resco.Controls.OutlookControls.ImageButton).Checked = False

        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select Directory and Enter Filename"
        frmMain.fLoadSave.FileType = ".pwr"
        frmMain.fLoadSave.SaveMode = True
        frmMain.fLoadSave.lblPath.Text = "\Configuration"
        frmMain.fLoadSave.StartPath = "\Configuration"
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath
        frmMain.fLoadSave.UpdateFileList()

        If frmMain.fLoadSave.ShowDialog() = DialogResult.OK Then szFilename = frmMain.fLoadSave.FullFilename
        frmMain.fLoadSave.Hide()
        Me.Show()

        If szFilename = "" Then Exit Sub
        If File.Exists(szFilename) Then
            frmMain.sndQuestion.Play()
            If GalveviaMsgbox("This file already Exists." + Chr(13) + Chr(10) + _
            "Are you sure you want to overwrite it?", _
            MsgBoxStyle.YesNo, "") = MsgBoxResult.No Then Exit Sub
        End If

        ' The header written here must match exactly what imgMultiPowerOpen_MouseDown checks for,
        ' or the saved file cannot be reopened.
        Using swFile As StreamWriter = New StreamWriter(szFilename)
            swFile.WriteLine("BRIRODOR-2400 Power List")
            swFile.WriteLine("Versions: ," + _
                             frmMain.fToolsScreen.lblFirmware.Text + "," + _
                             frmMain.fToolsScreen.lblSoftware.Text + "," + _
                             frmMain.fToolsScreen.lblOsVersion.Text + "," + _
                             frmMain.lblSerialNumber.Text + "," + _
                             frmMain.lblCalDueDate.Text)
            For nPoint = 0 To lstPowerList.Items.Count - 1
                swFile.WriteLine(lstPowerList.Items(nPoint))
            Next
            swFile.Close()
        End Using

        Exit Sub

    End Sub

    ''' <summary>
    ''' Clears the power list only after the user answers Yes.
    ''' </summary>
    Private Sub imgMultiPowerClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMultiPowerClear.Click

        frmMain.sndQuestion.Play()
        If GalveviaMsgbox("All Items will be cleared." + Chr(13) + Chr(10) + _
        "Are you sure?", vbYesNo, "Clear Power List") = vbNo Then

            Exit Sub

        End If

        lstPowerList.Items.Clear()

    End Sub

    ''' <summary>
    ''' Prompts for a power of up to 500 and inserts it at its sorted position in lstPowerList,
    ''' using the same first-greater-index scan as imgAddLoad_Click.
    ''' </summary>
    Private Sub imgMultiPowerAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMultiPowerAdd.Click

        frmMain.sndKeyClick.Play()

        frmMain.fNumPad.lblNumPad.Text = "Enter New Power Setting"
        Dim i As Integer
        Dim szLoad As String = ""
        Dim nInsert As Integer
        frmMain.fNumPad.SettingLimit = 500
        Me.Focus()
        If frmMain.fNumPad.ShowDialog() = DialogResult.OK Then szLoad = frmMain.fNumPad.txtNumPad.Text
        frmMain.fNumPad.Hide()

        If szLoad <> "" Then
            If lstPowerList.Items.Count > 0 Then
                ' With 50, 100, 150 in the list, 120 stops at i=2 and goes before 150; 200 passes
                ' the last item and is appended at index 3.
                For i = 0 To lstPowerList.Items.Count - 1
                    nInsert = i
                    If CDec(szLoad) < CDec(lstPowerList.Items(i)) Then Exit For
                    If i = lstPowerList.Items.Count - 1 Then nInsert = lstPowerList.Items.Count
                Next
                lstPowerList.Items.Insert(nInsert, szLoad)
                lstPowerList.SelectedIndex = nInsert
            Else
                lstPowerList.Items.Add(szLoad)
                lstPowerList.SelectedIndex = lstPowerList.Items.Count - 1
            End If
        End If


    End Sub

    ''' <summary>
    ''' Removes the selected power and reselects the same index, or the new last index if the
    ''' removed item was last; 1 of 2 items deleted leaves index 0 selected.
    ''' </summary>
    Private Sub imgMultiPowerDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMultiPowerDelete.Click

        If lstPowerList.SelectedIndex = -1 Then
            frmMain.sndError.Play()
            GalveviaMsgbox("You must select a power setting to delete", vbOKOnly, "Delete Power Step")
            Exit Sub
        End If

        Dim nLoad As Integer = lstPowerList.SelectedIndex
        frmMain.sndKeyClick.Play()
        lstPowerList.Items.RemoveAt(nLoad)

        If lstPowerList.Items.Count = 0 Then Exit Sub

        If nLoad > lstPowerList.Items.Count - 1 Then
            lstPowerList.SelectedIndex = lstPowerList.Items.Count - 1
        Else
            lstPowerList.SelectedIndex = nLoad
        End If


    End Sub

    ''' <summary>
    ''' Runs whenever the manual option's checked state changes and reads the other trigger option's
    ''' state rather than its own.
    ''' </summary>
    Private Sub optTriggerManual_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTriggerManual.CheckedChanged

        frmMain.sndOptSelect.Play()

        ' The DUT control panel is shown only while the BRIRODOR-2400 trigger option is checked.
        pnlDutControl.Visible = optTriggerMILATRO.Checked


    End Sub

End Class
