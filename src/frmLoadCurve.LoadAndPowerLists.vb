' Event handlers for the load curve screen's lists and numeric settings. They load and save the
' step load list (.lst) and the power list (.pwr) as text files, keep the power list in ascending
' order as values are added, and check values typed on the number pad. The load and save handlers
' set up the file dialog held by frmMain, show it modally, then read or write a file laid out as a
' fixed header line, a version line and one list item per line. The version line holds the tools
' screen's version labels, the serial number and the calibration due date. The numeric handlers
' set a limit on the shared number pad, copy the accepted text into the pressed button, then
' correct start/end, step count and step size values. With Option Strict Off, these handlers
' compare and assign button text and numbers directly through implicit conversion.
Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Runtime.InteropServices

Partial Public Class frmLoadCurve
    Inherits System.Windows.Forms.Form

#Region "  Load Curve Screen  "


    ''' <summary>
    ''' Loads a step load list file into lstLoadList; the list is replaced only after the header
    ''' line matches, so choosing a wrong file leaves the current list as it was.
    ''' </summary>
    Private Sub imgLoadList_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgLoadList.MouseDown
        frmMain.sndKeyClick.Play()

        Dim ptrReturnFullpath As String = ""

        ' Clears the image button's Checked state after the press.
        CType(sender, Resco.Controls.OutlookControls.ImageButton).Checked = False

        ' The load/save dialog is a single instance on frmMain, used here for both loading and
        ' saving with different file types, so its title, file type, paths and mode are set before
        ' each show; UpdateFileList comes last so the listing reflects them.
        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select File to Load"
        frmMain.fLoadSave.FileType = ".lst"
        frmMain.fLoadSave.lblPath.Text = "\Configuration"
        frmMain.fLoadSave.StartPath = "\Configuration"
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        ' Starts browsing at the Configuration folder rather than wherever the dialog was last
        ' left.
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath
        frmMain.fLoadSave.SaveMode = False
        frmMain.fLoadSave.UpdateFileList()

        'Show the file dialog
        If frmMain.fLoadSave.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' FullFilename is read only on OK; any other result leaves the path empty and the
            ' handler exits just below.
            ptrReturnFullpath = frmMain.fLoadSave.FullFilename
        End If

        frmMain.fLoadSave.Hide()
        If ptrReturnFullpath = "" Then Exit Sub


        'Read the file in & populate the step load list
        Try
            ' The Using block closes the reader on every exit, including the Exit Sub after a bad
            ' header and any exception caught below.
            Using SR As New StreamReader(ptrReturnFullpath)
                Dim l As String
                l = SR.ReadLine()
                ' The header must match exactly, case included; power list files carry a different
                ' header, so they are rejected here.
                If l <> "BRIRODOR-2400 Load List" Then
                    'show error
                    GalveviaMsgbox("Error Reading Load List", MsgBoxStyle.OkOnly, "")
                    Exit Sub
                End If
                ' Cleared only after the header check passes, so a rejected file does not wipe the
                ' list.
                lstLoadList.Items.Clear()
                l = SR.ReadLine() 'version info
                ' The match is case-insensitive and may fall anywhere in the line. In a file
                ' without a version line, the second line is kept as the first item. If the file
                ' ends after the header, l is Nothing, InStr returns 0, and the loop below adds
                ' nothing.
                If InStr(l, "Versions: ", CompareMethod.Text) < 1 Then
                    'not a version info line
                    'add it to the load list
                    l = l
                Else 'is a versuib info line, get the next line
                    l = SR.ReadLine()
                End If


                ' Comparing a string with Nothing through <> treats Nothing as an empty string, so
                ' blank lines are skipped while reading continues to the end of the file.
                Do While l IsNot Nothing
                    'add the line to the load list
                    If l <> Nothing Then lstLoadList.Items.Add(l)
                    l = SR.ReadLine()
                Loop

                SR.Close()

                ' Leaves the first loaded item selected; a file with no items leaves no selection.
                If lstLoadList.Items.Count > 0 Then lstLoadList.SelectedIndex = 0

                ' Takes the text between the last "\" and the last "."; for example, "\Hard
                ' Disk\BRIRODOR-2400\Configuration\sweep.lst" gives "sweep".
                lblStepLoadFilename.Text = Mid(ptrReturnFullpath, _
                                              InStrRev(ptrReturnFullpath, "\") + 1, _
                                              InStrRev(ptrReturnFullpath, ".") - (InStrRev(ptrReturnFullpath, "\") + 1))

            End Using
        Catch ex As Exception
            GalveviaMsgbox("The file could not be read:", MsgBoxStyle.OkOnly, "")
        End Try
    End Sub

    ''' <summary>
    ''' Writes lstLoadList to a .lst file in the layout the load handler reads back: header, version
    ''' line, then one item per line.
    ''' </summary>
    Private Sub imgSaveList_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgSaveList.MouseUp
        frmMain.sndKeyClick.Play()

        Dim ptrReturnFullpath As String = ""

        CType(sender, Resco.Controls.OutlookControls.ImageButton).Checked = False

        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select Directory and Enter Filename"
        frmMain.fLoadSave.FileType = ".lst"
        frmMain.fLoadSave.SaveMode = True

        frmMain.fLoadSave.lblPath.Text = "\Configuration"
        frmMain.fLoadSave.StartPath = "\Configuration"
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath
        frmMain.fLoadSave.UpdateFileList()

        If frmMain.fLoadSave.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ptrReturnFullpath = frmMain.fLoadSave.FullFilename
        End If

        frmMain.fLoadSave.Hide()
        ' Brings this form back after the dialog is hidden.
        Me.Show()

        If ptrReturnFullpath = "" Then Exit Sub

        ' Overwriting needs confirmation; answering No leaves the existing file untouched because
        ' the writer has not been opened yet.
        If File.Exists(ptrReturnFullpath) Then
            frmMain.sndQuestion.Play()
            If GalveviaMsgbox("This file already Exists." & vbCrLf & "Are you sure you want to overwrite it?", MsgBoxStyle.YesNo, "") = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        Try
            ' StreamWriter creates the file, or truncates it if it already exists.
            Using SR As New StreamWriter(ptrReturnFullpath)
                'write load list lable line
                SR.WriteLine("BRIRODOR-2400 Load List")
                ' The line starts with "Versions: ," so the first comma-separated field after the
                ' label is empty; the loaders only look for "Versions: " and skip the whole line,
                ' so these fields are never read back by this screen.
                SR.WriteLine("Versions: ," & frmMain.fToolsScreen.lblFirmware.Text & "," & frmMain.fToolsScreen.lblSoftware.Text & "," & _
                             frmMain.fToolsScreen.lblOsVersion.Text & "," & frmMain.lblSerialNumber.Text & "," & frmMain.lblCalDueDate.Text)
                'iterate through the load list, writing a line for each
                Dim i As Integer
                ' Each item is written as its text, one per line, in list order.
                For i = 0 To lstLoadList.Items.Count - 1
                    SR.WriteLine(lstLoadList.Items.Item(i))
                Next

                SR.Close()
            End Using
            ' The filename label changes only after the writer has closed without an exception, so
            ' a failed write keeps the previous name. Example: a path ending in
            ' "\Configuration\run1.lst" shows "run1".
            lblStepLoadFilename.Text = Mid(ptrReturnFullpath, _
                                           InStrRev(ptrReturnFullpath, "\") + 1, _
                                           InStrRev(ptrReturnFullpath, ".") - (InStrRev(ptrReturnFullpath, "\") + 1))
        Catch ex As Exception
            GalveviaMsgbox("The file could not be written:", MsgBoxStyle.OkOnly, "")
        End Try

    End Sub

    ''' <summary>
    ''' Empties the step load list after a Yes answer; no file is touched.
    ''' </summary>
    Private Sub imgclearlist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgClearList.Click

        frmMain.sndQuestion.Play()

        If GalveviaMsgbox("All Items will be cleared." & vbCrLf & "Are you sure?", MsgBoxStyle.YesNo, "Clear Load List") = MsgBoxResult.No Then
            Exit Sub
        End If

        lstLoadList.Items.Clear()

    End Sub

    ''' <summary>
    ''' Shared by all five power value buttons; the entered text goes into whichever button raised
    ''' the event, and that button's Tag supplies the number pad prompt.
    ''' </summary>
    Private Sub imgMultiPowerStepWatts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMultiPowerStepNum.Click, _
        imgMultiPowerStepWatts.Click, imgMultiPowerEnd.Click, imgMultiPowerStart.Click, imgSinglePower.Click

        frmMain.sndKeyClick.Play()

        ' Watts allow whole values up to 500; the other unit allows values up to 6, with the
        ' decimal point key shown.
        If optPowerWatts.Checked = True Then
            frmMain.fNumPad.SettingLimit = 500
        Else
            frmMain.fNumPad.SettingLimit = 6
            frmMain.fNumPad.imgNumPadDp.Visible = True
        End If

        frmMain.fNumPad.lblNumPad.Text = CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag

        If frmMain.fNumPad.ShowDialog() = Windows.Forms.DialogResult.OK Then
            CType(sender, Resco.Controls.OutlookControls.ImageButton).TextDefault = frmMain.fNumPad.txtNumPad.Text
        End If

        frmMain.fNumPad.Hide()
        ' The decimal point key is hidden again so later uses of the number pad start without it.
        frmMain.fNumPad.imgNumPadDp.Visible = False

        ' These checks run after every entry, cancelled or not, and cover all the related fields,
        ' not only the one edited. Example: a start of 300 with an end of 200 sets the end to 301;
        ' a start of 500 has no larger allowed value, so the pair becomes 499 and 500.
        If CDec(imgMultiPowerStart.TextDefault) >= CDec(imgMultiPowerEnd.TextDefault) Then
            frmMain.sndError.Play()

            GalveviaMsgbox("The last power must be greater than the first power", MsgBoxStyle.OkOnly, "Load Curve Config")
            ' With Option Strict Off, the button text is converted to a number for this
            ' comparison.
            If imgMultiPowerStart.TextDefault <> 500 Then
                imgMultiPowerEnd.TextDefault = CDec(imgMultiPowerStart.TextDefault) + 1
            Else
                imgMultiPowerStart.TextDefault = 499
                imgMultiPowerEnd.TextDefault = 500
            End If
        End If

        ' A step count or step size of zero is replaced by 1; negative values are not checked
        ' here.
        If CDec(imgMultiPowerStepNum.TextDefault) = 0 Then
            frmMain.sndError.Play()

            GalveviaMsgbox("You must have at least one step.", MsgBoxStyle.OkOnly, "Load Curve Config")
            imgMultiPowerStepNum.TextDefault = 1
        End If

        If CDec(imgMultiPowerStepWatts.TextDefault) = 0 Then
            frmMain.sndError.Play()

            GalveviaMsgbox("Step size cannot be zero.", MsgBoxStyle.OkOnly, "Load Curve Config")
            imgMultiPowerStepWatts.TextDefault = 1
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern for the load buttons, with a limit of 6400 for load values and 1000
    ''' for the step count; the step count button is recognised by its control name.
    ''' </summary>
    Private Sub imgFirstLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgFirstLoad.Click, _
        imgLastLoad.Click, imgStepNum.Click, imgStepOhms.Click
        frmMain.sndKeyClick.Play()

        frmMain.fNumPad.SettingLimit = 6400
        If CType(sender, Resco.Controls.OutlookControls.ImageButton).Name = imgStepNum.Name Then frmMain.fNumPad.SettingLimit = 1000

        frmMain.fNumPad.lblNumPad.Text = CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag

        If frmMain.fNumPad.ShowDialog() = Windows.Forms.DialogResult.OK Then
            CType(sender, Resco.Controls.OutlookControls.ImageButton).TextDefault = frmMain.fNumPad.txtNumPad.Text
        End If

        frmMain.fNumPad.Hide()

        ' Example: a first load of 1000 with a last load of 800 sets the last load to 1001; a
        ' first load of 6400 has no larger allowed value, so the pair becomes 6399 and 6400.
        If CDec(imgFirstLoad.TextDefault) >= CDec(imgLastLoad.TextDefault) Then
            frmMain.sndError.Play()

            GalveviaMsgbox("The last load must be greater than the first load", MsgBoxStyle.OkOnly, "Load Curve Config")
            If imgFirstLoad.TextDefault <> 6400 Then
                imgLastLoad.TextDefault = CDec(imgFirstLoad.TextDefault) + 1
            Else
                imgFirstLoad.TextDefault = 6399
                imgLastLoad.TextDefault = 6400
            End If
        End If

        If CDec(imgStepNum.TextDefault) = 0 Then
            frmMain.sndError.Play()

            GalveviaMsgbox("You must have at least one step.", MsgBoxStyle.OkOnly, "Load Curve Config")
            imgStepNum.TextDefault = 1
        End If

        If CDec(imgStepOhms.TextDefault) = 0 Then
            frmMain.sndError.Play()

            GalveviaMsgbox("Step size cannot be zero.", MsgBoxStyle.OkOnly, "Load Curve Config")
            imgStepOhms.TextDefault = 1
        End If
    End Sub

    ''' <summary>
    ''' Sets both panels without reading Checked, so it does the same thing whether the option was
    ''' checked or unchecked.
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

    Private Sub optTriggerManual_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTriggerManual.CheckedChanged
        frmMain.sndOptSelect.Play()

        ' Both trigger handlers read optTriggerMILATRO, so the panel follows the analyzer trigger
        ' whichever button raised the event.
        pnlDutControl.Visible = optTriggerMILATRO.Checked
    End Sub

    Private Sub optTriggerMILATRO_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTriggerMILATRO.CheckedChanged
        frmMain.sndOptSelect.Play()

        pnlDutControl.Visible = optTriggerMILATRO.Checked
    End Sub

    ''' <summary>
    ''' Power list counterpart of the step load list loader, for .pwr files with their own header
    ''' line.
    ''' </summary>
    Private Sub imgMultiPowerOpen_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgMultiPowerOpen.MouseUp
        frmMain.sndKeyClick.Play()

        Dim ptrReturnFullpath As String = ""

        CType(sender, Resco.Controls.OutlookControls.ImageButton).Checked = False

        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select File to Load"
        frmMain.fLoadSave.FileType = ".pwr"
        frmMain.fLoadSave.lblPath.Text = "\Configuration"
        frmMain.fLoadSave.StartPath = "\Configuration"
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath
        frmMain.fLoadSave.UpdateFileList()

        'Show the file dialog
        If frmMain.fLoadSave.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ptrReturnFullpath = frmMain.fLoadSave.FullFilename
        End If

        frmMain.fLoadSave.Hide()
        If ptrReturnFullpath = "" Then Exit Sub


        'Read the file in & populate the power list
        Try
            Using SR As New StreamReader(ptrReturnFullpath)
                Dim l As String
                l = SR.ReadLine()
                If l <> "BRIRODOR-2400 Power List" Then
                    'show error
                    GalveviaMsgbox("Error Reading Load List", MsgBoxStyle.OkOnly, "")
                    Exit Sub
                End If
                ' Replaced only after the header matches, as in the step load list loader.
                lstPowerList.Items.Clear()
                l = SR.ReadLine() 'version info
                If InStr(l, "Versions: ", CompareMethod.Text) < 1 Then
                    'not a version info line
                    'add it to the power list
                    l = l
                Else 'is a versuib info line, get the next line
                    l = SR.ReadLine()
                End If


                ' Blank lines are skipped here too, because <> treats Nothing as an empty string.
                Do While l IsNot Nothing
                    'add the line to the power list
                    If l <> Nothing Then lstPowerList.Items.Add(l)
                    l = SR.ReadLine()
                Loop

                SR.Close()

                If lstPowerList.Items.Count > 0 Then lstPowerList.SelectedIndex = 0

                lblStepPowerFilename.Text = Mid(ptrReturnFullpath, _
                                              InStrRev(ptrReturnFullpath, "\") + 1, _
                                              InStrRev(ptrReturnFullpath, ".") - (InStrRev(ptrReturnFullpath, "\") + 1))

            End Using
        Catch ex As Exception
            GalveviaMsgbox("The file could not be read:", MsgBoxStyle.OkOnly, "")
        End Try
    End Sub

    ''' <summary>
    ''' Power list counterpart of the save handler; it writes the same layout under the power list
    ''' header.
    ''' </summary>
    Private Sub imgMultiPowerSave_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgMultiPowerSave.MouseUp
        frmMain.sndKeyClick.Play()

        Dim ptrReturnFullpath As String = ""

        CType(sender, Resco.Controls.OutlookControls.ImageButton).Checked = False

        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select Directory and Enter Filename"
        frmMain.fLoadSave.FileType = ".pwr"
        frmMain.fLoadSave.SaveMode = True

        frmMain.fLoadSave.lblPath.Text = "\Configuration"
        frmMain.fLoadSave.StartPath = "\Configuration"
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath
        frmMain.fLoadSave.UpdateFileList()

        If frmMain.fLoadSave.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ptrReturnFullpath = frmMain.fLoadSave.FullFilename
        End If

        frmMain.fLoadSave.Hide()
        Me.Show()

        If ptrReturnFullpath = "" Then Exit Sub

        If File.Exists(ptrReturnFullpath) Then
            frmMain.sndQuestion.Play()
            If GalveviaMsgbox("This file already Exists." & vbCrLf & "Are you sure you want to overwrite it?", MsgBoxStyle.YesNo, "") = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        Try
            Using SR As New StreamWriter(ptrReturnFullpath)
                'write power list lable line
                SR.WriteLine("BRIRODOR-2400 Power List")
                SR.WriteLine("Versions: ," & frmMain.fToolsScreen.lblFirmware.Text & "," & frmMain.fToolsScreen.lblSoftware.Text & "," & _
                             frmMain.fToolsScreen.lblOsVersion.Text & "," & frmMain.lblSerialNumber.Text & "," & frmMain.lblCalDueDate.Text)
                'iterate through the power list, writing a line for each
                Dim i As Integer
                For i = 0 To lstPowerList.Items.Count - 1
                    SR.WriteLine(lstPowerList.Items.Item(i))
                Next

                SR.Close()
            End Using
            ' The power filename label changes only after a successful write, so a failed write
            ' keeps the previous name.
            lblStepPowerFilename.Text = Mid(ptrReturnFullpath, _
                                           InStrRev(ptrReturnFullpath, "\") + 1, _
                                           InStrRev(ptrReturnFullpath, ".") - (InStrRev(ptrReturnFullpath, "\") + 1))
        Catch ex As Exception
            GalveviaMsgbox("The file could not be written:", MsgBoxStyle.OkOnly, "")
        End Try

    End Sub

    ''' <summary>
    ''' Empties the power list after a Yes answer; no file is touched.
    ''' </summary>
    Private Sub imgmultipowerclear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMultiPowerClear.Click
        frmMain.sndQuestion.Play()

        If GalveviaMsgbox("All Items will be cleared." & vbCrLf & "Are you sure?", MsgBoxStyle.YesNo, "Clear Power List") = MsgBoxResult.No Then
            Exit Sub
        End If
        lstPowerList.Items.Clear()
    End Sub

    ''' <summary>
    ''' Adds one power value at its sorted position and selects it.
    ''' </summary>
    Private Sub imgmultipoweradd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMultiPowerAdd.Click
        Dim strPowerSetting As String = ""
        Dim i As Integer

        frmMain.sndKeyClick.Play()

        frmMain.fNumPad.lblNumPad.Text = "Enter New Power Setting"


        If optPowerWatts.Checked = True Then
            frmMain.fNumPad.SettingLimit = 500
        Else
            frmMain.fNumPad.SettingLimit = 6
            frmMain.fNumPad.imgNumPadDp.Visible = True
        End If
        If frmMain.fNumPad.ShowDialog() = Windows.Forms.DialogResult.OK Then
            strPowerSetting = frmMain.fNumPad.txtNumPad.Text

        End If

        frmMain.fNumPad.Hide()
        frmMain.fNumPad.imgNumPadDp.Visible = False
        ' Cancelling the number pad leaves the text empty, so nothing is added.
        If strPowerSetting <> "" Then
            'determine where the power setting goes in the list
            If lstPowerList.Items.Count > 0 Then
                Dim j As Integer
                ' Finds the first entry larger than the new value; if there is none, i becomes the
                ' count and the value is appended. Example: with 10, 50, 100 and a new 60, the
                ' scan stops at j = 2 and inserts there; a new 200 reaches the last index and goes
                ' in at 3; a value equal to an existing one goes after it. The list stays
                ' ascending only if it already was, because loaded files keep their file order.
                For j = 0 To lstPowerList.Items.Count - 1
                    i = j
                    If CDec(strPowerSetting) < CDec(lstPowerList.Items(j)) Then
                        Exit For
                    ElseIf j = lstPowerList.Items.Count - 1 Then
                        i = lstPowerList.Items.Count
                    End If

                Next
                lstPowerList.Items.Insert(i, strPowerSetting)
                lstPowerList.SelectedIndex = i
            Else
                lstPowerList.Items.Add(strPowerSetting)
                lstPowerList.SelectedIndex = lstPowerList.Items.Count - 1 'last index
            End If
        End If

    End Sub

    ''' <summary>
    ''' Removes the selected power value; with no selection, it plays the error sound and removes
    ''' nothing.
    ''' </summary>
    Private Sub imgmultipowerdelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMultiPowerDelete.Click
        'if there's nothing selected, flag an error
        If lstPowerList.SelectedIndex = -1 Then
            frmMain.sndError.Play()
            GalveviaMsgbox("You must select a power setting to delete", MsgBoxStyle.OkOnly, "Delete Power Step")
            Exit Sub
        End If

        Dim selIndex As Integer = lstPowerList.SelectedIndex

        frmMain.sndKeyClick.Play()
        'remove it...
        lstPowerList.Items.RemoveAt(selIndex)

        'set the selected index so you can keep removing
        If lstPowerList.Items.Count = 0 Then Exit Sub
        ' Keeps the selection at the same index so repeated presses delete the following entries;
        ' removing the last item selects the new last one. Example: with four items, deleting
        ' index 3 moves the selection to 2.
        If selIndex > lstPowerList.Items.Count - 1 Then
            lstPowerList.SelectedIndex = lstPowerList.Items.Count - 1
        Else
            lstPowerList.SelectedIndex = selIndex
        End If

    End Sub

    Private Sub pnlActivate_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlActivate.Paint, _
        pnlDeactivate.Paint, pnlDutUpdate.Paint, pnlLoadCurveTriggerDelay.Paint
        ' The prompts of the run get the black border, inset 2 pixels, of the other screens' panels.
        Dim MyData As Pen, myline As New Rectangle(2, 2, CType(sender, Panel).Width - 4, CType(sender, Panel).Height - 4)
        ' The pen is disposed right after drawing because a new one is created on every paint.
        MyData = New Pen(Color.Black, 1)
        e.Graphics.DrawRectangle(MyData, myline)
        MyData.Dispose()
    End Sub

    ''' <summary>
    ''' Runs for all four options and updates both pairs each time, so each value button is enabled
    ''' exactly when its own option is checked.
    ''' </summary>
    Private Sub optStepByOhms_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optStepByNum.CheckedChanged, _
        optStepByOhms.CheckedChanged, optPowerByStep.CheckedChanged, optPowerByWatts.CheckedChanged

        frmMain.sndOptSelect.Play()

        imgStepNum.Enabled = optStepByNum.Checked
        imgStepOhms.Enabled = optStepByOhms.Checked
        imgMultiPowerStepNum.Enabled = optPowerByStep.Checked
        imgMultiPowerStepWatts.Enabled = optPowerByWatts.Checked
    End Sub

    ''' <summary>
    ''' Only plays the tab sound, for either tab control.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged, _
        TabControl2.SelectedIndexChanged

        frmMain.sndTabSelect.Play()
    End Sub

#End Region


    ''' <summary>
    ''' Sets the shared ESUready flag after the click sound; nothing else on this form changes.
    ''' </summary>
    Private Sub imgContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgContinue.Click
        frmMain.sndKeyClick.Play()

        ' SetPowerLevel clears the flag and waits for it.
        ESUready = True
    End Sub


End Class
