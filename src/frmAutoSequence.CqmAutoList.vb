' Lets the user edit the numeric settings of an automatic load sequence and build, load, save and
' edit a list of load resistances, plus pick how the device under test is configured and open the
' print menu. Numeric values come from the main form's shared number pad dialog, and file names
' come from its shared load/save dialog. Each handler sets that dialog's properties, shows it,
' reads its result and hides it again. Load lists are plain text files: a fixed header line, a
' versions line, then one load value per line.
Partial Public Class frmAutoSequence
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by all seven setting buttons; each button's Tag holds the prompt shown on the pad,
    ''' and an OK result is written back into the clicked button's text. Cancelling leaves the text
    ''' as it was.
    ''' </summary>
    Private Sub imgCqmAutoStepStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgCqmAutoStepStart.Click, imgCqmAutoStepStop.Click, imgCqmAutoLimitLow.Click, imgCqmAutoLimitHigh.Click, imgCqmAutoStepNum.Click, imgCqmAutoStepOhms.Click, imgCqmAutoTrip.Click
        frmMain.sndKeyClick.Play()
        frmMain.fNumPad.lblNumPad.Text = CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag
        frmMain.fNumPad.SettingLimit = 500
        Me.Focus()
        If frmMain.fNumPad.ShowDialog = Windows.Forms.DialogResult.OK Then
            CType(sender, Resco.Controls.OutlookControls.ImageButton).TextDefault = frmMain.fNumPad.txtNumPad.Text
        End If
        frmMain.fNumPad.Hide()
        ' Both checks run after every edit, whichever button was clicked. For example, entering 0
        ' steps brings up the error and resets the count to "1". CDec throws if a button's text is
        ' not numeric.
        If CDec(imgCqmAutoStepNum.TextDefault) = 0 Then
            frmMain.sndError.Play()
            GalveviaMessageBox.GalveviaMsgbox("You must have at least one step.", MsgBoxStyle.OkOnly, "Load Curve Config")
            imgCqmAutoStepNum.TextDefault = "1"
        End If
        If CDec(imgCqmAutoStepOhms.TextDefault) = 0 Then
            frmMain.sndError.Play()
            GalveviaMessageBox.GalveviaMsgbox("Step size cannot be zero.", MsgBoxStyle.OkOnly, "Load Curve Config")
            imgCqmAutoStepOhms.TextDefault = "1"
        End If

    End Sub


    ''' <summary>
    ''' Replaces the list contents with the loads read from a chosen ".lst" file, then selects the
    ''' first entry.
    ''' </summary>
    Private Sub imgCqmAutoOpenList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgCqmAutoOpenList.Click
        frmMain.sndKeyClick.Play()
        Dim strFilename As String = ""
        Dim strInput As String


        CType(sender, Resco.Controls.OutlookControls.ImageButton).Checked = False
        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select CQM Load List to Open"

        frmMain.fLoadSave.FileType = ".lst"
        frmMain.fLoadSave.SaveMode = False
        frmMain.fLoadSave.lblPath.Text = "\Configuration"
        frmMain.fLoadSave.StartPath = "\Configuration"
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath

        frmMain.fLoadSave.UpdateFileList()
        If frmMain.fLoadSave.ShowDialog = Windows.Forms.DialogResult.OK Then
            strFilename = frmMain.fLoadSave.FullFilename
        End If
        frmMain.fLoadSave.Hide()

        ' An empty name means the dialog was cancelled, so nothing is read or changed.
        If strFilename = "" Then Exit Sub

        ' Takes the name between the last backslash and the last dot, so "\Hard
        ' Disk\BRIRODOR-2400\Configuration\loads.lst" shows "loads". This label is set before the
        ' header is checked, so it changes even when reading fails.
        lblCqmStepListFilename.Text = Mid(strFilename, InStrRev(strFilename, "\") + 1, InStrRev(strFilename, ".") - (InStrRev(strFilename, "\") + 1))

        Try
            Using stmFile As New System.IO.StreamReader(strFilename)
                strInput = stmFile.ReadLine()
                ' A wrong first line leaves the current list untouched, because the list is
                ' cleared only after the header matches. Leaving through Exit Sub still disposes
                ' the reader through the Using block.
                If strInput <> "BRIRODOR-2400 Load List" Then
                    GalveviaMessageBox.GalveviaMsgbox("Error Reading Load List", MsgBoxStyle.OkOnly, "")
                    Exit Sub
                End If
                lstCqmAutoList.Items.Clear()
                strInput = stmFile.ReadLine()
                ' Files saved by this form carry a "Versions: " line, which is skipped. Files
                ' without one are read from their second line onward, so that line counts as the
                ' first load.
                If InStr(strInput, "Versions: ", CompareMethod.Text) < 1 Then
                    'old version.
                Else
                    strInput = stmFile.ReadLine()
                End If
                Do
                    ' In Visual Basic a string compared with Nothing equals the empty string, so
                    ' blank lines are skipped while every non-empty line becomes an item.
                    If strInput <> Nothing Then
                        lstCqmAutoList.Items.Add(strInput)
                    End If
                    strInput = stmFile.ReadLine()
                Loop Until strInput Is Nothing
                stmFile.Close()

                If lstCqmAutoList.Items.Count > 0 Then lstCqmAutoList.SelectedIndex = 0
            End Using

        Catch ex As Exception
            ' Any exception while opening or reading lands here, including a missing file or
            ' access denied.
            GalveviaMessageBox.GalveviaMsgbox("The file could not be read:", MsgBoxStyle.OkOnly, "")
        End Try
    End Sub

    ''' <summary>
    ''' Writes the list in exactly the layout the open handler expects: the header line, then the
    ''' versions line, then one item per line in list order.
    ''' </summary>
    Private Sub imgCqmAutoSaveList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgCqmAutoSaveList.Click
        Dim strFilename As String = ""
        Dim intCounter As Integer

        frmMain.sndKeyClick.Play()

        CType(sender, Resco.Controls.OutlookControls.ImageButton).Checked = False
        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select Directory and Enter Filename"

        frmMain.fLoadSave.FileType = ".lst"
        frmMain.fLoadSave.SaveMode = True
        frmMain.fLoadSave.lblPath.Text = "\Configuration"
        frmMain.fLoadSave.StartPath = "\Configuration"
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath

        frmMain.fLoadSave.UpdateFileList()
        If frmMain.fLoadSave.ShowDialog = Windows.Forms.DialogResult.OK Then
            strFilename = frmMain.fLoadSave.FullFilename
        End If
        frmMain.fLoadSave.Hide()
        Me.Show()


        If strFilename = "" Then Exit Sub

        ' Asks before overwriting; answering No leaves the existing file untouched.
        If System.IO.File.Exists(strFilename) Then
            'warn before overwriting the file
            frmMain.sndQuestion.Play()
            If GalveviaMessageBox.GalveviaMsgbox("This file already Exists." & ControlChars.NewLine & _
                            "Are you sure you want to overwrite it?", MsgBoxStyle.YesNo, "") = vbNo Then Exit Sub
        End If



        Using sw As New System.IO.StreamWriter(strFilename)
            sw.WriteLine("BRIRODOR-2400 Load List")
            ' The leading "Versions: " text is what the open handler looks for to recognise and
            ' skip this line. The fields after it are joined with commas and read from the main
            ' and tools forms.
            sw.WriteLine("Versions: ," & frmMain.fToolsScreen.lblFirmware.Text & "," & frmMain.fToolsScreen.lblSoftware.Text & "," & frmMain.fToolsScreen.lblOsVersion.Text & "," & frmMain.lblSerialNumber.Text & "," & frmMain.lblCalDueDate.Text)
            For intCounter = 0 To lstCqmAutoList.Items.Count - 1
                sw.WriteLine(lstCqmAutoList.Items(intCounter))
            Next intCounter
            sw.Close()
        End Using
    End Sub


    Private Sub imgCqmAutoClearList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgCqmAutoClearList.Click
        frmMain.sndQuestion.Play()
        If GalveviaMessageBox.GalveviaMsgbox("All Items will be cleared." & ControlChars.NewLine & "Are you sure?", MsgBoxStyle.YesNo, "Clear Load List") = vbNo Then Exit Sub
        lstCqmAutoList.Items.Clear()
    End Sub

    ''' <summary>
    ''' Inserts a new load so that it sits before the first existing item that is strictly larger,
    ''' which keeps the list ascending as long as it was already ascending.
    ''' </summary>
    Private Sub imgCqmAutoAddLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgCqmAutoAddLoad.Click
        Dim intCounter As Integer
        Dim intListLocation As Integer
        Dim strNewTimeOrLoad As String = ""
        frmMain.sndKeyClick.Play()
        frmMain.fNumPad.lblNumPad.Text = "Enter New CQM Load Resistance"
        frmMain.fNumPad.SettingLimit = 500
        Me.Focus()
        If frmMain.fNumPad.ShowDialog = Windows.Forms.DialogResult.OK Then
            strNewTimeOrLoad = frmMain.fNumPad.txtNumPad.Text
        End If
        frmMain.fNumPad.Hide()

        ' A cancelled pad leaves the text empty, so nothing is added.
        If strNewTimeOrLoad = "" Then Exit Sub

        If lstCqmAutoList.Items.Count > 0 Then
            ' Trace with items 10, 20, 30: entering 25 stops at index 2 (25 < 30) and is inserted
            ' there. Entering 40 never stops, and on the last pass the location becomes 3, so it
            ' is appended. Entering 20 goes after the existing 20, since equal values do not stop
            ' the loop.
            For intCounter = 0 To lstCqmAutoList.Items.Count - 1
                intListLocation = intCounter
                ' Every existing item must be numeric; CDec throws on text such as a stray line
                ' read from a file.
                If CDec(strNewTimeOrLoad) < CDec(lstCqmAutoList.Items(intCounter)) Then Exit For
                If intCounter = lstCqmAutoList.Items.Count - 1 Then intListLocation = lstCqmAutoList.Items.Count
            Next
            lstCqmAutoList.Items.Insert(intListLocation, strNewTimeOrLoad)
            lstCqmAutoList.SelectedIndex = intListLocation
        Else
            lstCqmAutoList.Items.Add(strNewTimeOrLoad)
            lstCqmAutoList.SelectedIndex = lstCqmAutoList.Items.Count - 1
        End If


    End Sub

    ''' <summary>
    ''' Deletes the selected load and keeps a selection on the same position where possible.
    ''' </summary>
    Private Sub imgCqmAutoDeleteLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgCqmAutoDeleteLoad.Click
        Dim intDeleteToo As Integer
        If lstCqmAutoList.SelectedIndex = -1 Then
            frmMain.sndError.Play()
            GalveviaMessageBox.GalveviaMsgbox("You must select a load to delete", MsgBoxStyle.OkOnly, "Delete CQM Load")
            Exit Sub
        End If
        intDeleteToo = lstCqmAutoList.SelectedIndex
        frmMain.sndKeyClick.Play()
        lstCqmAutoList.Items.RemoveAt(intDeleteToo)

        ' Removing the last item moves the selection back by one. For example, deleting index 2 of
        ' three items selects index 1. An emptied list is left with no selection.
        If lstCqmAutoList.Items.Count <> 0 Then
            If intDeleteToo > lstCqmAutoList.Items.Count - 1 Then
                lstCqmAutoList.SelectedIndex = lstCqmAutoList.Items.Count - 1
            Else
                lstCqmAutoList.SelectedIndex = intDeleteToo
            End If
        End If
    End Sub

    ''' <summary>
    ''' Both tolerance buttons open the same panel; it stays open until its OK button hides it.
    ''' </summary>
    Private Sub imgCqmAutoStepTolerance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgCqmAutoStepTolerance.Click, imgCqmAutoListTolerance.Click
        frmMain.sndKeyClick.Play()
        pnlCqmAutoTolerance.Visible = True

    End Sub

    Private Sub imgCqmAutoToleranceOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgCqmAutoToleranceOK.Click
        frmMain.sndKeyClick.Play()
        pnlCqmAutoTolerance.Visible = False
    End Sub


    '''''''''''''''''''''' DUT configuration

    Private Sub optCqmDetectOperator_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCqmDetectOperator.CheckedChanged
        frmMain.sndOptSelect.Play()
        ' This uses the BRIRODOR-2400 option's state rather than the sender's, so the control panel
        ' shows only while that option is checked.
        pnlCqmDutControl.Visible = optCqmDetectMilatro.Checked
    End Sub

    Private Sub cboCqmDutSetup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCqmDutSetup.SelectedIndexChanged
        frmMain.sndOptSelect.Play()
        ' Index 0 selects manual setup; every other choice shows the model panel instead.
        If cboCqmDutSetup.SelectedIndex = 0 Then
            pnlCqmDutManual.Visible = True
            pnlCqmDutModel.Visible = False
        Else
            pnlCqmDutManual.Visible = False
            pnlCqmDutModel.Visible = True
        End If
        Me.Focus()
    End Sub

    Private Sub cboCqmBrirodorMan_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCqmBrirodorMan.SelectedIndexChanged
        frmMain.sndOptSelect.Play()
        Me.Focus()
        ' The model list is rebuilt on each change of manufacturer. Only the first manufacturer
        ' gets an entry, so any other choice leaves the model box empty.
        cboCqmBrirodorModel.Items.Clear()
        If cboCqmBrirodorMan.SelectedIndex = 0 Then
            cboCqmBrirodorModel.Items.Add("Force Fx")
        End If

        Me.Focus()

    End Sub

    Private Sub cboCqmBrirodorModel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCqmBrirodorModel.SelectedIndexChanged
        frmMain.sndOptSelect.Play()
        Me.Focus()

    End Sub


    Private Sub imgHelpCqmSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgHelpCqmSetup.Click
        frmMain.sndKeyClick.Play()
        GalveviaMessageBox.GalveviaMsgbox("The 2400 knows how to read the CQM status for some BRIRODOR generators." & ControlChars.NewLine & "Other generators can be monitored by the 2400 but must be configured manually.", MsgBoxStyle.OkOnly, "DUT Setup")
    End Sub

    'Print Start
    Private Sub imgPrintAutoSequence_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgPrintAutoSequence.Click
        ' The print menu panel is only shown when the sequence grid holds at least one row.
        If AdvancedList1.DataRows.Count < 1 Then
            frmMain.sndError.Play()
            GalveviaMessageBox.GalveviaMsgbox("There is nothing to Print" & ControlChars.NewLine & "The current Autosequence is Empty!", MsgBoxStyle.OkOnly, "Print Autosequence")
            Exit Sub
        End If

        Me.pnlPrintMenu.Visible = True
    End Sub

End Class
