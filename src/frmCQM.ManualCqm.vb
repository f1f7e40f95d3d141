' Drives a programmable load resistance from a small touch form, manually or from lists of
' resistance values. Every change reaches the instrument through UpdateCQM, which waits for other
' traffic to finish and then sends either a load value or the open-circuit command. The step
' buttons, the numeric pad and the open-circuit toggle all edit imgCqm's text and hand it to
' UpdateCQM. LastCQM keeps the value in force before "Open" replaced it, so that stepping or
' closing the circuit starts from a number again. Resistance lists are saved as text files with a
' fixed first line, an optional version line and one value per line, and the load handler checks
' for that layout.
Option Explicit On

Imports System.Windows.Forms
Imports System.IO
Imports Resco.Controls.AdvancedList

Partial Public Class frmCQM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stacks every panel at its fixed position and hides the secondary panels, so the menu panel
    ''' is what shows first. It also sends a starting load of 0 ohms, fills both lists from
    ''' DefaultSequence, and builds the nine steps of the automatic sequence.
    ''' </summary>
    Private Sub frmCQM_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        imgCqm.TextDefault = 0
        UpdateCQM(imgCqm.TextDefault)
        pnlCQMMenu.Top = 0
        pnlCQMMenu.Left = 0
        pnlCqmAutoSequence.Left = 0
        pnlCqmAutoSequence.Top = 0
        pnlCqmAutoSequence.Visible = False
        pnlSetupCqmStep.Top = 0
        pnlSetupCqmStep.Left = 0
        pnlSetupCqmStep.Visible = False
        pnlRunSequence.Top = 0
        pnlRunSequence.Left = 0
        pnlRunSequence.Visible = False

        pnlAllowUserEdit.BorderStyle = BorderStyle.None

        imgRunCqm.Top = 96
        imgRunCqm.Left = 3
        pnlManualCQM.Left = 2
        pnlManualCQM.Top = 48
        pnlCQMConfig.Left = 2
        pnlCQMConfig.Top = 48
        pnlAutoCqm.Left = 2
        pnlAutoCqm.Top = 48
        pnlInsertStep.Left = 17
        pnlInsertStep.Top = 53
        pnlInsertStep.Visible = False

        Me.Width = 320
        Me.Height = 240

        ' The lists are filled before DefaultSequence(0) is overwritten further down, so they show
        ' its earlier first entry until imgRunDefaultCurve_Click refills them.
        lstAutoCQM.Items.Clear()
        lstCQMList.Items.Clear()
        For x As Integer = 0 To UBound(DefaultSequence) Step 1
            lstAutoCQM.Items.Add(DefaultSequence(x))
            lstCQMList.Items.Add(DefaultSequence(x))
        Next
        lstCQMList.SelectedIndex = 0


        ' Each step is seven fields joined with Chr(1) so that it can be stored as one string and
        ' split back later. Field 0 is the prompt and field 1 is the resistance named in that
        ' prompt. Step 1 is the only step with a 1 in field 2, and the remaining fields are zero.
        ReDim AutoSequence(8)
        SequenceStep = New String() {"Connect the CQM terminals to the DUT and confirm that the REM indicator is green", 120, 0, 0, 0, 0, 0}
        AutoSequence(0) = Join(SequenceStep, Chr(1))

        SequenceStep = New String() {"Slowly increase the resistance and verify that the REM alarm sounds at 135 +/- 5 Ohms", 120, 1, 0, 0, 0, 0}
        AutoSequence(1) = Join(SequenceStep, Chr(1))

        SequenceStep = New String() {"Resistance set to 60 Ohms." & vbCrLf & "Verify that the REM indicator is green", 60, 0, 0, 0, 0, 0}
        AutoSequence(2) = Join(SequenceStep, Chr(1))

        SequenceStep = New String() {"Resistance set to 100 Ohms." & vbCrLf & "Verify that the REM alarm sounds", 100, 0, 0, 0, 0, 0}
        AutoSequence(3) = Join(SequenceStep, Chr(1))

        SequenceStep = New String() {"Resistance set to 30 Ohms." & vbCrLf & "Verify that the REM indicator is green", 30, 0, 0, 0, 0, 0}
        AutoSequence(4) = Join(SequenceStep, Chr(1))

        SequenceStep = New String() {"Resistance set to 10 Ohms." & vbCrLf & "Verify that the REM indicator is green", 10, 0, 0, 0, 0, 0}
        AutoSequence(5) = Join(SequenceStep, Chr(1))

        SequenceStep = New String() {"Resistance set to 3 Ohms." & vbCrLf & "Verify that the REM alarm sounds", 3, 0, 0, 0, 0, 0}
        AutoSequence(6) = Join(SequenceStep, Chr(1))

        SequenceStep = New String() {"Switch to a connector without the center pin", 3, 0, 0, 0, 0, 0}
        AutoSequence(7) = Join(SequenceStep, Chr(1))

        SequenceStep = New String() {"Resistance set to 24 Ohms." & vbCrLf & "Verify that the REM alarm sounds", 24, 0, 0, 0, 0, 0}
        AutoSequence(8) = Join(SequenceStep, Chr(1))

        AdvancedList1.DataRows.Clear()

        ' Before each call to UpdateListFromSequence, a new row is made the active row and
        ' SequenceStep is refilled from that step. The call takes no arguments, so both must be
        ' set first, in this order.
        For x As Integer = 0 To UBound(AutoSequence) Step 1
            AdvancedList1.DataRows.Add(New Row())
            AdvancedList1.ActiveRowIndex = AdvancedList1.DataRows.Count - 1
            SequenceStep = Split(AutoSequence(x), Chr(1))
            UpdateListFromSequence()
        Next
        ' Setting -1 leaves no row active once the loop has run.
        AdvancedList1.ActiveRowIndex = -1

        ' DefaultRow is built from the string data of the last row added, which is the 24 ohm
        ' step.
        DefaultRow = New Resco.Controls.AdvancedList.Row(0, 1, AdvancedList1.DataRows(AdvancedList1.DataRows.Count - 1).StringData)

        ' Field 1 of the first step is "120", so DefaultSequence(0) becomes "120".
        DefaultSequence(0) = Split(AutoSequence(0), Chr(1))(1)

        AdvancedList1.SetScrollPos(0, 0, 0)
    End Sub

    Private Sub imgZero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgZero.Click
        frmMain.sndKeyClick.Play()
        imgCqm.TextDefault = 0
        UpdateCQM(imgCqm.TextDefault)
    End Sub
    Public Sub imgPercentUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgPercentUp.Click
        frmMain.sndKeyClick.Play()
        ' While the circuit is open, imgCqm reads "Open", so the step starts from the value saved
        ' before opening.
        If imgOpenCqm.Checked Then imgCqm.TextDefault = LastCQM

        ' A percentage step is used only when it changes the value by at least 1 ohm; below that,
        ' the value moves by exactly 1. Example at 10%: 5 gives 0.5, below 1, so the value becomes
        ' 6. 50 gives 5, so the value becomes Int(55) = 55. The result is then capped at 500.
        If (imgCqm.TextDefault * (imgPercentChange.TextDefault / 100)) < 1 Then
            imgCqm.TextDefault += 1
        Else
            imgCqm.TextDefault = Int(imgCqm.TextDefault * (1 + (imgPercentChange.TextDefault / 100)))
        End If
        If CDec(imgCqm.TextDefault) > 500 Then imgCqm.TextDefault = 500
        UpdateCQM(imgCqm.TextDefault)
    End Sub
    Public Sub imgOhmsDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgOhmsDown.Click
        frmMain.sndKeyClick.Play()
        If imgOpenCqm.Checked Then imgCqm.TextDefault = LastCQM

        ' Subtracts the ohm step size and clamps the result at 0. Sending a number through
        ' UpdateCQM also clears the open-circuit state.
        imgCqm.TextDefault -= imgOhmsChange.TextDefault
        If imgCqm.TextDefault < 0 Then imgCqm.TextDefault = 0
        UpdateCQM(imgCqm.TextDefault)
    End Sub
    Public Sub imgOhmsUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgOhmsUp.Click
        frmMain.sndKeyClick.Play()
        If imgOpenCqm.Checked Then imgCqm.TextDefault = LastCQM

        ' The values are converted with CDec because the + operator on two button texts would join
        ' them as strings rather than add them.
        imgCqm.TextDefault = CDec(imgCqm.TextDefault) + CDec(imgOhmsChange.TextDefault)
        If CDec(imgCqm.TextDefault) > 500 Then imgCqm.TextDefault = 500
        UpdateCQM(imgCqm.TextDefault)
    End Sub
    Public Sub imgPercentDn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgPercentDn.Click
        frmMain.sndKeyClick.Play()
        If imgOpenCqm.Checked Then imgCqm.TextDefault = LastCQM

        ' Mirrors the percent-up rule. Example at 10%: 33 gives 3.3, so the value becomes
        ' Int(29.7) = 29. A value of 5 gives 0.5, so it becomes 4. The result never goes below 0.
        If (imgCqm.TextDefault * (imgPercentChange.TextDefault / 100)) < 1 Then
            imgCqm.TextDefault -= 1
        Else
            imgCqm.TextDefault = Int(imgCqm.TextDefault * (1 - (imgPercentChange.TextDefault / 100)))
        End If
        If CDec(imgCqm.TextDefault) < 0 Then imgCqm.TextDefault = 0
        UpdateCQM(imgCqm.TextDefault)
    End Sub

    ''' <summary>
    ''' One handler serves three buttons. The clicked button's Tag becomes the pad prompt, and the
    ''' entered text is written back to that same button. UpdateCQM always sends imgCqm's value,
    ''' though, so editing a step size resends the current load unchanged.
    ''' </summary>
    Private Sub imgCqm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgPercentChange.Click, imgCqm.Click, imgOhmsChange.Click
        frmMain.sndKeyClick.Play()

        frmMain.fNumPad.lblNumPad.Text = CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag
        frmMain.fNumPad.SettingLimit = 500
        If frmMain.fNumPad.ShowDialog() = DialogResult.OK Then
            CType(sender, Resco.Controls.OutlookControls.ImageButton).TextDefault = frmMain.fNumPad.txtNumPad.Text
            UpdateCQM(imgCqm.TextDefault)
            ' Only a directly typed resistance drops the open-circuit check. Editing a step size
            ' leaves it as it is.
            If CType(sender, Resco.Controls.OutlookControls.ImageButton).Name = "imgCqm" Then
                If imgOpenCqm.Checked = True Then imgOpenCqm.Checked = False
            End If
        End If
        frmMain.fNumPad.Hide()

    End Sub

    ''' <summary>
    ''' Waits while frmMain.ComoActive is set so this command is not sent in the middle of other
    ''' traffic. DoEvents keeps the screen responding meanwhile. The text "Open" sends the
    ''' open-circuit command; any other value is sent as the load value and resets the open-circuit
    ''' buttons of the manual and run panels.
    ''' </summary>
    Private Sub UpdateCQM(ByVal NewCQM As String)

        Do While frmMain.ComoActive
            Application.DoEvents()
        Loop

        If NewCQM <> "Open" Then
            frmMain.BrirodorWrite("conf:load:val " & NewCQM)
            imgOpenCqm.Checked = False
            imgOpenCqm.TextDefault = "Open Circuit"
            imgRunOpenCqm.Checked = False
        Else
            frmMain.BrirodorWrite("conf:copen yes")
        End If

    End Sub

    Public Sub imgOpenCqm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgOpenCqm.Click
        frmMain.sndKeyClick.Play()
        ' The button's Checked state has already toggled by the time this runs. Checking it saves
        ' the current value in LastCQM and sends "Open". Unchecking it restores and resends
        ' LastCQM.
        If imgOpenCqm.Checked = True Then
            LastCQM = imgCqm.TextDefault
            imgCqm.TextDefault = "Open"
            imgOpenCqm.TextDefault = "Close Circuit"
        Else
            imgCqm.TextDefault = LastCQM
            imgOpenCqm.TextDefault = "Open Circuit"
        End If
        ' Repaints the new button texts before UpdateCQM, which may sit in its wait loop.
        Me.Refresh()
        UpdateCQM(imgCqm.TextDefault)
    End Sub

    Private Sub imgCqmLoadList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgCqmLoadList.Click
        frmMain.sndKeyClick.Play()

        Dim Selectedfile As String = ""
        Dim sFileLine As String = ""

        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select Resistance List to Open"
        frmMain.fLoadSave.FileType = ".cqm"
        frmMain.fLoadSave.SaveMode = False
        frmMain.fLoadSave.lblPath.Text = "\Configuration"
        frmMain.fLoadSave.StartPath = "\Configuration"
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath
        frmMain.fLoadSave.UpdateFileList()
        If frmMain.fLoadSave.ShowDialog = DialogResult.OK Then
            Selectedfile = frmMain.fLoadSave.FullFilename
        End If
        frmMain.fLoadSave.Hide()
        If Selectedfile = "" Then
            Exit Sub
        End If

        ' Shows the bare file name, between the last backslash and the last dot. Example: for
        ' "\Configuration\test.cqm" the backslash is at 15 and the dot at 20, so Mid(…, 16, 4)
        ' gives "test".
        lblCQMFilename.Text = Mid(Selectedfile, _
        InStrRev(Selectedfile, "\") + 1, _
        InStrRev(Selectedfile, ".") - (InStrRev(Selectedfile, "\") + 1))

        Try
            Using srInputStream As StreamReader = New StreamReader(Selectedfile)
                sFileLine = srInputStream.ReadLine
                ' The first line must match exactly. Otherwise an error is shown and the list is
                ' left untouched, because it is cleared only after this check passes.
                If sFileLine <> "BRIRODOR-2400 CQM List" Then
                    GalveviaMessageBox.GalveviaMsgbox("Error Reading Load List", MsgBoxStyle.OkOnly, "")
                    Exit Try
                End If
                lstCQMList.Items.Clear()
                sFileLine = srInputStream.ReadLine
                ' The line after the header is skipped only if it contains "Versions: ", matched
                ' without regard to case. Older files without that line load from their second
                ' line.
                If InStr(sFileLine, "Versions: ", vbTextCompare) >= 1 Then
                    sFileLine = srInputStream.ReadLine
                End If
                Do While sFileLine IsNot Nothing
                    ' Blank lines are skipped, so the list holds only non-empty entries.
                    If sFileLine <> vbNullString Then
                        lstCQMList.Items.Add(sFileLine)
                    End If
                    sFileLine = srInputStream.ReadLine
                Loop
                srInputStream.Close()
            End Using
        Catch exc As Exception
            GalveviaMessageBox.GalveviaMsgbox("The file could not be read:", MsgBoxStyle.OkOnly, "")
        End Try

        ' Selects the first entry if anything was loaded, and also when the read failed and the
        ' old list was kept.
        If lstCQMList.Items.Count > 0 Then
            lstCQMList.SelectedIndex = 0
        End If
    End Sub

    Private Sub imgCqmSaveList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgCqmSaveList.Click
        frmMain.sndKeyClick.Play()

        Dim Selectedfile As String = ""

        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select Directory and Enter Filename"
        frmMain.fLoadSave.FileType = ".cqm"
        frmMain.fLoadSave.SaveMode = True
        frmMain.fLoadSave.lblPath.Text = "\Configuration"
        frmMain.fLoadSave.StartPath = "\Configuration"
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath
        frmMain.fLoadSave.UpdateFileList()
        If frmMain.fLoadSave.ShowDialog = DialogResult.OK Then
            Selectedfile = frmMain.fLoadSave.FullFilename
        End If
        frmMain.fLoadSave.Hide()
        ' Brings this form back after the file dialog is hidden.
        Me.Show()

        If Selectedfile = "" Then
            Exit Sub
        End If

        lblCQMFilename.Text = Mid(Selectedfile, _
        InStrRev(Selectedfile, "\") + 1, _
        InStrRev(Selectedfile, ".") - (InStrRev(Selectedfile, "\") + 1))

        ' An existing file is overwritten only after the user answers Yes.
        If File.Exists(Selectedfile) Then
            frmMain.sndQuestion.Play()
            If GalveviaMessageBox.GalveviaMsgbox("This file already Exists." & vbCrLf & _
            "Are you sure you want to overwrite it?", _
            MsgBoxStyle.YesNo, "") = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        Using outfile As StreamWriter = New StreamWriter(Selectedfile)
            outfile.WriteLine("BRIRODOR-2400 CQM List")
            ' Writes the version line that the load handler skips. Because of the literal comma
            ' after "Versions: ", the line reads "Versions: ," followed by firmware, software, OS
            ' version, serial number and calibration due date, separated by commas.
            outfile.WriteLine("Versions: " & "," & _
            frmMain.fToolsScreen.lblFirmware.Text & "," & _
            frmMain.fToolsScreen.lblSoftware.Text & "," & _
            frmMain.fToolsScreen.lblOsVersion.Text & "," & _
            frmMain.lblSerialNumber.Text & "," & _
            frmMain.lblCalDueDate.Text)

            ' One value per line, in list order, which is the order the load handler rebuilds.
            For x As Integer = 0 To lstCQMList.Items.Count - 1

                outfile.WriteLine(lstCQMList.Items.Item(x))
            Next

            outfile.Close()
        End Using 'File will close automatically when leaving "Using" structure
    End Sub

    Private Sub imgCqmClearList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgCqmClearList.Click
        frmMain.sndQuestion.Play()

        ' The Yes answer falls through to Else, and only that answer clears the list.
        If GalveviaMessageBox.GalveviaMsgbox("All Items will be deleted." & vbCrLf & _
        "Are you sure?", _
        MsgBoxStyle.YesNo, "Clear CQM List") = MsgBoxResult.No Then
        Else
            lstCQMList.Items.Clear()
        End If
    End Sub

    Private Sub imgCqmAddLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgCqmAddLoad.Click
        frmMain.sndKeyClick.Play()
        Dim LastSelectedIndex As Integer = 0
        Dim SetPt As Integer = 0

        frmMain.fNumPad.lblNumPad.Text = "Enter New CQM Resistance"
        Dim NewLoadString As String = ""
        frmMain.fNumPad.SettingLimit = 500
        If frmMain.fNumPad.ShowDialog = DialogResult.OK Then
            NewLoadString = frmMain.fNumPad.txtNumPad.Text
        End If
        frmMain.fNumPad.Hide()
        ' A cancelled pad leaves NewLoadString empty, so nothing is added. A new entry is appended
        ' at the end and selected.
        If NewLoadString <> "" Then
            lstCQMList.Items.Add(NewLoadString)
            lstCQMList.SelectedIndex = lstCQMList.Items.Count - 1
        End If
    End Sub

    Private Sub imgCqmDeleteLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgCqmDeleteLoad.Click

        ' Deleting needs a non-empty list and a selected item. Each failure gets its own error
        ' sound and message.
        If lstCQMList.Items.Count = 0 Then
            frmMain.sndError.Play()
            GalveviaMessageBox.GalveviaMsgbox("There is nothing to delete!", MsgBoxStyle.OkOnly, "Delete CQM Step")
            Exit Sub
        End If
        If lstCQMList.SelectedIndex = -1 Then
            frmMain.sndError.Play()
            GalveviaMessageBox.GalveviaMsgbox("You must select a CQM setting to delete", MsgBoxStyle.OkOnly, "Delete CQM Step")
            Exit Sub
        End If
        Dim SelectedIndex As Integer = lstCQMList.SelectedIndex
        frmMain.sndKeyClick.Play()
        lstCQMList.Items.RemoveAt(SelectedIndex)
        ' Selection stays at the same position, or moves to the new last item when the deleted one
        ' was last. Example: with 3 items, deleting index 2 leaves 2 items, and 2 > 1, so index 1
        ' is selected.
        If lstCQMList.Items.Count <> 0 Then
            If SelectedIndex > lstCQMList.Items.Count - 1 Then
                lstCQMList.SelectedIndex = lstCQMList.Items.Count - 1
            Else
                lstCQMList.SelectedIndex = SelectedIndex
            End If
        End If
    End Sub


    ''' <summary>
    ''' Each of these menu buttons shows exactly one of the three work panels and hides the menu
    ''' panel.
    ''' </summary>
    Private Sub imgManualCQM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgManualCQM.Click
        frmMain.sndKeyClick.Play()
        pnlManualCQM.Visible = True
        pnlCQMConfig.Visible = False
        pnlAutoCqm.Visible = False
        pnlCQMMenu.Visible = False
    End Sub
    Private Sub imgConfigureCurve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgConfigureCurve.Click
        frmMain.sndKeyClick.Play()
        pnlManualCQM.Visible = False
        pnlCQMConfig.Visible = True
        pnlAutoCqm.Visible = False
        pnlCQMMenu.Visible = False
    End Sub

    Private Sub imgRunDefaultCurve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgRunDefaultCurve.Click
        frmMain.sndKeyClick.Play()
        pnlManualCQM.Visible = False
        pnlCQMConfig.Visible = False
        pnlAutoCqm.Visible = True
        pnlCQMMenu.Visible = False

        ' Both lists are rebuilt from DefaultSequence, which by now holds the first step's
        ' resistance in slot 0. The first entry of the automatic list is then selected.
        lstAutoCQM.Items.Clear()
        lstCQMList.Items.Clear()
        For x As Integer = 0 To UBound(DefaultSequence) Step 1
            lstAutoCQM.Items.Add(DefaultSequence(x))
            lstCQMList.Items.Add(DefaultSequence(x))
        Next
        lstAutoCQM.SelectedIndex = 0
    End Sub
End Class
