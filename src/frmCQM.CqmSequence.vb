' Handles the buttons of the CQM screen that build, reorder, open and step through a resistance
' list, and that insert, delete, save, open and start an autosequence. The resistance list lives
' in lstCQMList and is copied into lstAutoCQM whenever the automatic view opens; each selection
' change there applies the chosen entry. The autosequence is kept twice: as the string array
' AutoSequence, one Chr(1)-joined step per element, and as the rows of AdvancedList1. Insert and
' delete shift both together so that element i stays paired with row i and its "Step n" label.
' Both file kinds use the .cqm extension and the shared load/save dialog on frmMain, and each
' loader checks the file's first line for its own header text.
Imports System.IO
Imports System.IO.StreamWriter
Imports System.IO.StreamReader
Imports System.IO.IOException

Partial Public Class frmCQM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens a resistance-list file, fills lstCQMList from it and switches to the automatic panel.
    ''' The file holds a fixed header line, an optional "Versions: " line, then one entry per line
    ''' until end of file.
    ''' </summary>
    Private Sub imgOpenCurveProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgOpenCurveProfile.Click

        Dim strFilename As String = ""

        frmMain.sndKeyClick.Play()


        ' The dialog is shared with the other load and save handlers, so every property is set
        ' again before each use; skipping one would carry over the last caller's value, for
        ' example SaveMode True from a save.
        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select Resistance List to Open"
        frmMain.fLoadSave.FileType = ".cqm"
        frmMain.fLoadSave.SaveMode = False
        frmMain.fLoadSave.lblPath.Text = "\Configuration"
        frmMain.fLoadSave.StartPath = "\Configuration"
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath

        frmMain.fLoadSave.UpdateFileList()

        ' Any result other than OK leaves strFilename empty, and the check below then ends the
        ' handler.
        If frmMain.fLoadSave.ShowDialog() = Windows.Forms.DialogResult.OK Then
            strFilename = frmMain.fLoadSave.FullFilename
        End If
        frmMain.fLoadSave.Hide()

        If strFilename = "" Then Exit Sub




        Try
            Using objReader As New System.IO.StreamReader(strFilename)

                Dim line As String

                line = objReader.ReadLine()
                ' A wrong header returns before Clear, so the current list is left untouched.
                If (line <> "BRIRODOR-2400 CQM List") Then
                    GalveviaMessageBox.GalveviaMsgbox("Error Reading Load List")
                    Exit Sub
                End If


                lstCQMList.Items.Clear()

                Dim str As String


                ' Files without the versions line are accepted: if the second line does not
                ' contain "Versions: " (compared case-insensitively), that line is the first entry
                ' and is kept in line. A file with only the header gives Nothing here, and the
                ' loop adds nothing.
                str = objReader.ReadLine()
                If InStr(str, "Versions: ", CompareMethod.Text) < 1 Then
                    line = str
                Else
                    line = objReader.ReadLine()
                End If


                ' In a VB string comparison a blank line equals Nothing, so blank lines are
                ' skipped without ending the loop; only the Nothing that ReadLine returns at end
                ' of file passes the Is Nothing test and stops it.
                Do
                    If line <> Nothing Then
                        lstCQMList.Items.Add((line))
                    End If
                    If line Is Nothing Then Exit Do
                    line = objReader.ReadLine()
                Loop

                ' This keeps the file name without folder or extension, e.g. "\Hard
                ' Disk\BRIRODOR-2400\Configuration\List1.cqm" gives "List1".
                lblCqmFilename.Text = Mid(strFilename, InStrRev(strFilename, "\") + 1, InStrRev(strFilename, ".") - (InStrRev(strFilename, "\") + 1))

                objReader.Close()
            End Using

        Catch ex As Exception

            ' After a read error the code still falls through and shows the automatic panel with
            ' whatever lstCQMList holds at that point.
            GalveviaMessageBox.GalveviaMsgbox("The file could not be read:")

        End Try

        pnlManualCQM.Visible = False
        pnlCQMConfig.Visible = False
        pnlAutoCqm.Visible = True
        pnlCQMMenu.Visible = False


        ' Selecting index 0 raises SelectedIndexChanged, which applies the first entry; the count
        ' check is needed because index 0 is not valid in an empty list.
        lstAutoCQM.Items.Clear()
        Dim ii As Integer

        For ii = 0 To lstCQMList.Items.Count - 1
            lstAutoCQM.Items.Add(lstCQMList.Items(ii))
        Next

        If lstAutoCQM.Items.Count > 0 Then lstAutoCQM.SelectedIndex() = 0

    End Sub

    ''' <summary>
    ''' Copies the edited list into the automatic-mode list and opens that panel, refusing with an
    ''' error sound when there are no entries, so setting index 0 below is always valid.
    ''' </summary>
    Private Sub imgStartCQM_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imgStartCQM.Click
        Dim ii As Integer

        If lstCQMList.Items.Count = 0 Then
            frmMain.sndError.Play()
            GalveviaMessageBox.GalveviaMsgbox("There are no entries in the CQM resistance list!", , "Start CQM Test")
            Exit Sub
        End If
        frmMain.sndKeyClick.Play()

        lstAutoCQM.Items.Clear()
        For ii = 0 To lstCQMList.Items.Count - 1
            lstAutoCQM.Items.Add(lstCQMList.Items(ii))
        Next

        lstAutoCQM.SelectedIndex() = 0

        pnlManualCQM.Visible = False
        pnlCQMConfig.Visible = False
        pnlAutoCqm.Visible = True
        pnlCQMMenu.Visible = False

    End Sub

    ''' <summary>
    ''' Runs both when the user picks an entry and when code sets SelectedIndex, so the step buttons
    ''' and the copy handlers apply entries through here. The counter is 1-based: index 2 of 5 items
    ''' shows "Step 3 of 5".
    ''' </summary>
    Private Sub lstAutoCQM_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lstAutoCQM.SelectedIndexChanged
        UpdateCQM(lstAutoCQM.SelectedItem.ToString())
        lblStepNum.Text = "Step " & lstAutoCQM.SelectedIndex + 1 & " of " & lstAutoCQM.Items.Count
    End Sub

    ''' <summary>
    ''' Appends a literal "Open" entry and selects it, so a later move acts on the new entry.
    ''' </summary>
    Private Sub imgAddOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAddOpen.Click
        frmMain.sndKeyClick.Play()

        lstCQMList.Items.Add("Open")
        lstCQMList.SelectedIndex = lstCQMList.Items.Count - 1

    End Sub


    ''' <summary>
    ''' Serves both move buttons, with the sender's Tag, "up" or "down", choosing the direction. The
    ''' list is copied to an array, the selected entry is swapped with its neighbour, and the list
    ''' is rebuilt and the moved entry reselected, so repeated presses keep moving the same entry.
    ''' </summary>
    Private Sub imgMoveUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMoveDown.Click, imgMoveUp.Click

        frmMain.sndKeyClick.Play()

        If lstCQMList.SelectedIndex = -1 Then
            frmMain.sndError.Play()
            GalveviaMessageBox.GalveviaMsgbox("You must select a CQM setting to move", , "Move CQM Step")
            Exit Sub
        End If

        Dim ii As Integer
        Dim tmp(lstCQMList.Items.Count - 1) As String
        Dim itmp1 As String
        Dim itmp2 As String
        Dim jj As Integer
        Dim iIndex As Integer
        Dim jIndex As Integer

        For ii = 0 To lstCQMList.Items.Count - 1
            tmp(ii) = CStr(lstCQMList.Items(ii))
        Next

        Select Case DirectCast(sender, Resco.Controls.OutlookControls.ImageButton).Tag

            Case "up"
                ' The first entry cannot move up, and below the last entry cannot move down;
                ' either case only plays the error sound.
                If lstCQMList.SelectedIndex = 0 Then
                    frmMain.sndError.Play()
                    Exit Sub
                End If

                itmp1 = lstCQMList.SelectedItem.ToString
                iIndex = lstCQMList.SelectedIndex


                ' Example: with A, B, C and B selected (index 1), tmp becomes B, A, C and the
                ' selection moves to index 0.
                tmp(iIndex) = tmp(iIndex - 1)
                tmp(iIndex - 1) = itmp1
                lstCQMList.Items.Clear()

                For ii = 0 To UBound(tmp)
                    lstCQMList.Items.Add(tmp(ii))
                Next

                lstCQMList.SelectedIndex = iIndex - 1

            Case "down"
                If lstCQMList.SelectedIndex = lstCQMList.Items.Count - 1 Then
                    frmMain.sndError.Play()
                    Exit Sub
                End If

                itmp2 = lstCQMList.SelectedItem.ToString
                jIndex = lstCQMList.SelectedIndex

                tmp(jIndex) = tmp(jIndex + 1)
                tmp(jIndex + 1) = itmp2
                lstCQMList.Items.Clear()


                For jj = 0 To UBound(tmp)
                    lstCQMList.Items.Add(tmp(jj))
                Next


                lstCQMList.SelectedIndex = jIndex + 1

        End Select

    End Sub

    ''' <summary>
    ''' Steps back one entry; setting SelectedIndex raises SelectedIndexChanged, which applies the
    ''' entry and updates the step counter.
    ''' </summary>
    Private Sub imgStepPrevious_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imgStepPrevious.Click
        If lstAutoCQM.SelectedIndex() <= 0 Then
            frmMain.sndError.Play()
            Exit Sub
        End If
        frmMain.sndKeyClick.Play()
        lstAutoCQM.SelectedIndex = lstAutoCQM.SelectedIndex - 1

    End Sub

    Private Sub imgStepNext_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imgStepNext.Click
        ' Stops at the last entry; otherwise it advances one, which applies the next entry through
        ' SelectedIndexChanged.
        If lstAutoCQM.SelectedIndex = lstAutoCQM.Items.Count - 1 Then
            frmMain.sndError.Play()
            Exit Sub
        End If
        frmMain.sndKeyClick.Play()
        lstAutoCQM.SelectedIndex = lstAutoCQM.SelectedIndex + 1

    End Sub

    Private Sub AdvancedList1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AdvancedList1.Click
        ' A single click only plays the selection sound; editing needs a double click or the edit
        ' button.
        frmMain.sndOptSelect.Play()
    End Sub

    Private Sub AdvancedList1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles AdvancedList1.DoubleClick
        ' ActiveRowIndex -1 means no row is active, so a double click there opens no editor.
        If AdvancedList1.ActiveRowIndex = -1 Then Exit Sub
        frmMain.sndKeyClick.Play()
        SetupStepEdit()
        pnlSetupCqmStep.Visible = True
    End Sub

    Private Sub imgsavesequence_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgSaveSequence.Click
        ' Writes the autosequence to a file: header line, a "Versions: ," line with the firmware,
        ' software, OS, serial-number and calibration-due labels separated by commas, the upper
        ' bound of AutoSequence, then one line per step.
        If AdvancedList1.DataRows.Count = 0 Then
            frmMain.sndError.Play()
            GalveviaMessageBox.GalveviaMsgbox("The sequence is empty, there is nothing to save!", , "Save Autosequence")
            Exit Sub
        End If

        frmMain.sndKeyClick.Play()

        Dim strFilename As String = ""
        Dim strDescription As String = ""
        Dim strFilenameShort As String = ""

        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select Directory and Enter Filename"
        frmMain.fLoadSave.FileType = ".cqm"
        frmMain.fLoadSave.SaveMode = True
        frmMain.fLoadSave.lblPath.Text = "\Configuration"
        frmMain.fLoadSave.StartPath = "\Configuration"
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath

        frmMain.fLoadSave.UpdateFileList()

        If frmMain.fLoadSave.ShowDialog() = Windows.Forms.DialogResult.OK Then
            strFilename = frmMain.fLoadSave.FullFilename
        End If
        frmMain.fLoadSave.Hide()
        ' Redraw the active form (this one).

        Me.Show()
        If strFilename = "" Then Exit Sub


        ' Answering No to the overwrite prompt leaves everything unchanged, including
        ' lblSequenceName.
        If File.Exists(strFilename) Then
            frmMain.sndQuestion.Play()
            If GalveviaMessageBox.GalveviaMsgbox("This file already Exists." & vbCrLf & "Are you sure you want to overwrite it?", MsgBoxStyle.YesNo) = vbNo Then Exit Sub
        End If
        ' This is the display name, e.g. "\Hard Disk\BRIRODOR-2400\Configuration\Run.cqm" gives "Run".
        strFilenameShort = Replace(strFilename, "\Hard Disk\BRIRODOR-2400\", "")
        strFilenameShort = Replace(strFilenameShort, "Configuration\", "")
        strFilenameShort = Replace(strFilenameShort, ".cqm", "")
        lblSequenceName.Text = strFilenameShort

        Using objWriter As New System.IO.StreamWriter(strFilename)
            objWriter.WriteLine("BRIRODOR-2400 CQM AutoSequence Program")
            objWriter.WriteLine("Versions: ," & frmMain.fToolsScreen.lblFirmware.Text & "," & frmMain.fToolsScreen.lblSoftware.Text & "," & frmMain.fToolsScreen.lblOsVersion.Text & "," & frmMain.lblSerialNumber.Text & "," & frmMain.lblCalDueDate.Text)
            ' The upper bound is written, not the count: three steps write 2. The loader resizes
            ' to that bound and reads bound + 1 lines, so the two handlers must keep this
            ' convention.
            objWriter.WriteLine(UBound(AutoSequence))
            Dim ii As Integer
            For ii = 0 To UBound(AutoSequence)
                strDescription = AutoSequence(ii)
                ' Line breaks inside a step become Chr(2) so each step stays on one file line.
                ' vbCrLf is replaced first so that a CR-LF pair becomes one Chr(2), not two. The
                ' loader turns every Chr(2) back into vbCrLf.
                strDescription = Replace(Replace(Replace(strDescription, vbCrLf, Chr(2)), vbLf, Chr(2)), vbCr, Chr(2))
                objWriter.WriteLine(strDescription)
            Next
            objWriter.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Reads an autosequence file and rebuilds both AutoSequence and the rows of AdvancedList1 from
    ''' it, one step at a time.
    ''' </summary>
    Private Sub imgLoadSequence_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imgLoadSequence.Click
        frmMain.sndKeyClick.Play()

        Dim strFilename As String = ""

        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select Autosequence File to Open"
        frmMain.fLoadSave.FileType = ".cqm"
        frmMain.fLoadSave.SaveMode = False
        frmMain.fLoadSave.lblPath.Text = "\Configuration"
        frmMain.fLoadSave.StartPath = "\Configuration"
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath

        frmMain.fLoadSave.UpdateFileList()

        If frmMain.fLoadSave.ShowDialog() = Windows.Forms.DialogResult.OK Then
            strFilename = frmMain.fLoadSave.FullFilename
        End If
        frmMain.fLoadSave.Hide()


        If strFilename = "" Then Exit Sub

        Try
            Using objReader As New System.IO.StreamReader(strFilename)
                Dim line As String = objReader.ReadLine()
                ' Exit Try skips everything up to End Try, so with a wrong header the current
                ' sequence, its rows and lblSequenceName stay as they were.
                If (line <> "BRIRODOR-2400 CQM AutoSequence Program") Then
                    GalveviaMessageBox.GalveviaMsgbox("Error Reading AutoSequence File")
                    Exit Try
                End If
                Dim NewRow As New Resco.Controls.AdvancedList.Row
                Dim nSteps As Integer = 0
                Dim strTemp As String
                strTemp = objReader.ReadLine
                ' The same tolerance as the resistance list: without a versions line, the second
                ' line is the step bound itself. A non-numeric value makes CInt throw, and the
                ' Catch below reports it.
                If InStr(strTemp, "Versions: ", CompareMethod.Text) < 1 Then
                    nSteps = CInt(strTemp)
                Else
                    nSteps = CInt(objReader.ReadLine)
                End If

                ' Replaces the old steps; a bound of 2 gives slots 0 to 2, three steps in all.
                ReDim AutoSequence(nSteps)

                AdvancedList1.DataRows.Clear()

                Dim ii As Integer
                For ii = 0 To nSteps

                    line = objReader.ReadLine()
                    ' Blank or missing lines are skipped by this test, so their slots stay Nothing
                    ' and get no row.
                    If line <> Nothing Then
                        AutoSequence(ii) = line
                        AutoSequence(ii) = Replace(AutoSequence(ii), Chr(2), vbCrLf)
                        ' For each step a new empty row is added and made active, and the step's
                        ' Chr(1)-separated fields are put in SequenceStep before
                        ' UpdateListFromSequence is called.
                        AdvancedList1.DataRows.Add(New Resco.Controls.AdvancedList.Row)
                        AdvancedList1.ActiveRowIndex = AdvancedList1.DataRows.Count - 1
                        SequenceStep = Split(AutoSequence(ii), Chr(1))

                        UpdateListFromSequence()
                        'Update the List
                    End If
                Next
                objReader.Close()
                ' No row is active after loading, so edit and delete need a new selection first.
                AdvancedList1.ActiveRowIndex = -1
            End Using
            ' The name label changes only when the read gets this far without an exception and the
            ' header matched.
            lblSequenceName.Text = Mid(strFilename, InStrRev(strFilename, "\") + 1, InStrRev(strFilename, ".") - (InStrRev(strFilename, "\") + 1))
        Catch ex As Exception

            GalveviaMessageBox.GalveviaMsgbox("The file could not be read.")

        End Try

        ' Scrolls back to the top whether or not the load succeeded.
        AdvancedList1.SetScrollPos(0, 0, 0)

    End Sub

    Private Sub imgPrintAutoSequence_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imgPrintAutoSequence.Click
        frmMain.sndKeyClick.Play()
        GalveviaMessageBox.GalveviaMsgbox("This function is not ready yet")
    End Sub

    Private Sub imgeditstep_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imgEditStep.Click
        ' Editing acts on the active row, so one must be selected.
        If AdvancedList1.ActiveRowIndex = -1 Then
            frmMain.sndError.Play()
            GalveviaMessageBox.GalveviaMsgbox("Please Select a Step To Edit")
            Exit Sub
        End If
        frmMain.sndKeyClick.Play()
        SetupStepEdit()
    End Sub

    ''' <summary>
    ''' Removes the active step. Later steps move down one slot in AutoSequence and their row labels
    ''' are renumbered before the row itself is deleted.
    ''' </summary>
    Private Sub imgDeleteStep_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imgDeleteStep.Click
        If AdvancedList1.ActiveRowIndex = -1 Then
            frmMain.sndError.Play()
            GalveviaMessageBox.GalveviaMsgbox("Please select a step to delete", , "Delete Step")
            Exit Sub
        End If

        If AdvancedList1.DataRows.Count = 0 Then
            frmMain.sndError.Play()
            GalveviaMessageBox.GalveviaMsgbox("There are no steps to delete", , "Delete Step")
            Exit Sub
        End If

        frmMain.sndKeyClick.Play()

        Dim ii As Integer
        Dim tmp() As String
        Dim lastIndex As Integer
        lastIndex = AdvancedList1.ActiveRowIndex

        If Not (AdvancedList1.ActiveRowIndex = AdvancedList1.DataRows.Count - 1) Then
            ' Example: deleting index 1 of 4 rows copies AutoSequence(2) and (3) into (1) and (2)
            ' and relabels rows 2 and 3 as "Step 2" and "Step 3", their numbers after the
            ' deletion. Deleting the last row skips this loop.
            For ii = AdvancedList1.ActiveRowIndex + 1 To AdvancedList1.DataRows.Count - 1
                tmp = AdvancedList1.DataRows(ii).StringData
                tmp(0) = "Step " & ii
                AdvancedList1.DataRows(ii).StringData = tmp
                AutoSequence(ii - 1) = AutoSequence(ii)
            Next
        End If

        ' ReDim Preserve drops the last element, which after the shift is a duplicate of the one
        ' below it; the row removed is SelectedRow.
        ReDim Preserve Me.AutoSequence(UBound(AutoSequence) - 1)
        AdvancedList1.SelectedRow.Delete()

        ' Keeps the selection at the same index, which now holds the following step, or moves it
        ' to the last row: deleting index 2 of 4 leaves 3 rows and selects index 2.
        If AdvancedList1.DataRows.Count > 0 Then
            If lastIndex < AdvancedList1.DataRows.Count - 1 Then
                AdvancedList1.ActiveRowIndex = lastIndex
            Else
                AdvancedList1.ActiveRowIndex = AdvancedList1.DataRows.Count - 1
            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens the insert choices with "beginning" preselected; "before" and "after" need an active
    ''' row, so they are disabled when there is none.
    ''' </summary>
    Private Sub imgInsertStep_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imgInsertStep.Click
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

    Private Sub imgstartautosequence_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imgStartAutoSequence.Click
        ' Starts a run: after the DUT-information dialog it resets SequenceIndex to 0, sets up the
        ' first step and shows the run panel. AutoSequenceResults gets the same bound as
        ' AutoSequence and is filled with empty strings, so result i belongs to step i.
        If AdvancedList1.DataRows.Count = 0 Then
            frmMain.sndError.Play()
            GalveviaMessageBox.GalveviaMsgbox("The sequence is empty, there is nothing to run!", , "Start Autosequence")
            Exit Sub
        End If

        frmMain.sndKeyClick.Play()
        frmMain.fDutInfo.ShowDialog()
        imgAbortSequence.TextDefault = "Abort"
        SequenceIndex = 0
        SetupSequenceStep()
        pnlRunSequence.Visible = True
        ReDim AutoSequenceResults(UBound(AutoSequence))
        Dim ii As Integer
        For ii = 0 To UBound(AutoSequenceResults)
            AutoSequenceResults(ii) = ""
        Next
        chkStepPass.Checked = False
        chkStepFail.Checked = False

    End Sub

    Private Sub imgNewSequence_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imgNewSequence.Click

        frmMain.sndQuestion.Play()

        ' Only Yes clears the rows and the name; No just plays the click sound.
        If GalveviaMessageBox.GalveviaMsgbox("The current sequence will be erased!" & vbCrLf & vbCrLf & "Are you sure?", _
                                   MsgBoxStyle.YesNo, "New Autosequence") = MsgBoxResult.Yes Then
            frmMain.sndKeyClick.Play()
            AdvancedList1.DataRows.Clear()
            ' A single empty slot that matches no row; the insert handler treats an empty list as
            ' a fresh start.
            ReDim AutoSequence(0)
            lblSequenceName.Text = ""
        Else
            frmMain.sndKeyClick.Play()
        End If


    End Sub

    Private Sub imgCqmAutoSequence_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imgCqmAutoSequence.Click
        ' Switches from the CQM menu to the autosequence panel.
        frmMain.sndKeyClick.Play()
        pnlCqmAutoSequence.Visible = True
        pnlCQMMenu.Visible = False

    End Sub

    ''' <summary>
    ''' Inserts a default step at the place chosen on the insert panel. Each branch shifts the
    ''' AutoSequence elements and row labels above the insert point up one, writes the joined
    ''' default step into the new slot, calls UpdateListFromSequence, and then SetupStepEdit opens
    ''' the editor.
    ''' </summary>
    Private Sub imgInsertOk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imgInsertOk.Click
        frmMain.sndKeyClick.Play()
        pnlInsertStep.Visible = False
        Dim TempRow As Resco.Controls.AdvancedList.Row
        Dim ii, jj, kk As Integer
        Dim arTmp() As String

        ' AutoSequence grows by one slot first. For an empty list it is reset to one slot holding
        ' the default step, so one element matches the one row about to be added.
        ReDim Preserve AutoSequence(UBound(AutoSequence) + 1)
        If AdvancedList1.DataRows.Count < 1 Then
            TempRow = DefaultRow
            ReDim AutoSequence(0)
            AutoSequence(0) = Join(DefaultSequenceStep, Chr(1))
        Else
            ' A non-empty list gets a new row that copies the last row's string data as a starting
            ' template.
            TempRow = New Resco.Controls.AdvancedList.Row(0, 1, AdvancedList1.DataRows(AdvancedList1.DataRows.Count - 1).StringData)
        End If
        ' Clone gives SequenceStep its own array, so editing the new step does not change
        ' DefaultSequenceStep.
        SequenceStep = DefaultSequenceStep.Clone()


        ' Example: rows A, B with AutoSequence grown to 0..2; inserting at 0 gives N, A, B, and
        ' the loop (ii = 2, 1) moves the elements up and relabels rows 2 and 1 as "Step 3" and
        ' "Step 2". With a previously empty list the bound is 0 and the loop is skipped.
        If optInsertBeginning.Checked Then
            AdvancedList1.DataRows.Insert(0, TempRow)
            If UBound(AutoSequence) > 0 Then
                For ii = UBound(AutoSequence) To 1 Step -1
                    AutoSequence(ii) = AutoSequence(ii - 1)
                    arTmp = AdvancedList1.DataRows(ii).StringData
                    arTmp(0) = "Step " & ii + 1
                    AdvancedList1.DataRows(ii).StringData = arTmp
                Next
            End If

            AdvancedList1.ActiveRowIndex = 0
            AdvancedList1.SelectedRow = AdvancedList1.DataRows(0)
            AutoSequence(0) = Join(DefaultSequenceStep, Chr(1))
            UpdateListFromSequence()


        ElseIf optInsertEnd.Checked Then

            ' With existing rows, the former last row is relabelled with its number and the new
            ' row is appended; its slot, index count - 1 after Add, is then set to the default
            ' step.
            If Not (AdvancedList1.DataRows.Count <= 0) Then
                AutoSequence(UBound(AutoSequence)) = AutoSequence(UBound(AutoSequence) - 1)
                arTmp = AdvancedList1.DataRows(AdvancedList1.DataRows.Count - 1).StringData
                arTmp(0) = "Step " & AdvancedList1.DataRows.Count
                AdvancedList1.DataRows(AdvancedList1.DataRows.Count - 1).StringData = arTmp
            End If
            AdvancedList1.DataRows.Add(TempRow)
            AdvancedList1.ActiveRowIndex = AdvancedList1.DataRows.Count - 1
            AdvancedList1.SelectedRow = AdvancedList1.DataRows(AdvancedList1.DataRows.Count - 1)
            AutoSequence(AdvancedList1.DataRows.Count - 1) = Join(DefaultSequenceStep, Chr(1))
            UpdateListFromSequence()

        ElseIf optInsertBefore.Checked Then
            ' The new row is inserted at the active index and the active index is then lowered by
            ' one. Elements from the top down to one above it move up, and the default step is
            ' written at that index.
            AdvancedList1.DataRows.Insert(AdvancedList1.ActiveRowIndex, TempRow)
            AdvancedList1.ActiveRowIndex = AdvancedList1.ActiveRowIndex - 1
            For jj = UBound(AutoSequence) To AdvancedList1.ActiveRowIndex + 1 Step -1
                AutoSequence(jj) = AutoSequence(jj - 1)
                arTmp = AdvancedList1.DataRows(jj).StringData
                arTmp(0) = "Step " & jj + 1
                AdvancedList1.DataRows(jj).StringData = arTmp
            Next
            AutoSequence(AdvancedList1.ActiveRowIndex) = Join(DefaultSequenceStep, Chr(1))
            UpdateListFromSequence()
        Else
            ' Example: rows A, B, C with A active; the new row goes in at 1, giving A, N, B, C.
            ' The loop (kk = 3, 2, 1) moves elements up and relabels rows as "Step 4", "Step 3",
            ' "Step 2", then element 1 is set to the default step.
            AdvancedList1.DataRows.Insert(AdvancedList1.ActiveRowIndex + 1, TempRow)
            AdvancedList1.ActiveRowIndex = AdvancedList1.ActiveRowIndex + 1
            For kk = UBound(AutoSequence) To AdvancedList1.ActiveRowIndex Step -1
                AutoSequence(kk) = AutoSequence(kk - 1)
                arTmp = AdvancedList1.DataRows(kk).StringData
                arTmp(0) = "Step " & kk + 1
                AdvancedList1.DataRows(kk).StringData = arTmp
            Next
            AutoSequence(AdvancedList1.ActiveRowIndex) = Join(DefaultSequenceStep, Chr(1))
            UpdateListFromSequence()
        End If

        ' Opens the editor for the step just inserted.
        SetupStepEdit()

    End Sub

    ''' <summary>
    ''' Hides the insert panel; AutoSequence is unchanged, because it only grows in the OK handler.
    ''' </summary>
    Private Sub imgInsertCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imgInsertCancel.Click
        frmMain.sndKeyClick.Play()
        pnlInsertStep.Visible = False

    End Sub

End Class
