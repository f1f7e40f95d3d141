' Saves and loads auto-sequence files and keeps the on-screen step list matched to the
' AutoSequence array, in which each step is one string of fields separated by Chr(1). Saving
' writes a header line, a versions line, the upper bound of AutoSequence and then one line per
' step with line breaks encoded as Chr(2); loading reverses this and pads short steps to 30
' fields. For each loaded step, the loader fills the shared SequenceStep array and moves the
' active row before calling UpdateListFromSequence, which reads both to set that row's template
' and text. Double-clicking a row reloads SequenceStep the same way for SetupStepEdit. Other
' handlers play feedback sounds, prepare frmMain.fRunSequence for a run, and send measurement
' picks back to the button that opened the picker through SourceControl and SourceID.
Partial Public Class frmAutoSequence
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Uses the shared fLoadSave dialog in save mode, then writes either a PDF or the sequence
    ''' text, depending on which filter the user left selected in cboPdfFilter.
    ''' </summary>
    Private Sub imgsavesequence_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgSaveSequence.Click

        ' Do nothing if there is no sequence
        If AdvancedList1.DataRows.Count = 0 Then
            frmMain.sndError.Play()
            GalveviaMsgbox("The sequence is empty, there is nothing to save!", MsgBoxStyle.OkOnly, "Save Autosequence")
            Exit Sub
        End If

        frmMain.sndKeyClick.Play()
        Dim Filename As String = ""
        Dim CfgLine As String = ""
        Dim idx As Integer
        Dim ErrorStr As String

        Me.Focus()

        ' prompt user for output file name
        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select Directory and Enter Filename"
        frmMain.fLoadSave.SaveMode = True   ' Enter In Filename Mode
        frmMain.fLoadSave.lblPath.Text = "\Configuration"
        frmMain.fLoadSave.StartPath = "\Configuration"
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath
        ' cboPdfFilter starts at index 1 (normal sequence). After the dialog closes, index 0 saves
        ' a PDF and index 2 saves a sequence marked read-only.
        frmMain.fLoadSave.FilterType = 2
        frmMain.fLoadSave.cboPdfFilter.SelectedIndex = 1
        frmMain.fLoadSave.UpdateFileList()

        ' Filename stays empty if the dialog is cancelled, which ends the handler at the check
        ' below.
        If frmMain.fLoadSave.ShowDialog() = Windows.Forms.DialogResult.OK Then Filename = frmMain.fLoadSave.FullFilename

        frmMain.fLoadSave.Hide()
        Me.Show()
        ' FilterType is reset here, right after the dialog closes, so the early exits that follow
        ' do not leave the dialog in save filter mode.
        frmMain.fLoadSave.FilterType = 0

        If Filename = "" Then Exit Sub

        ' Check for existing config file overwrite
        If System.IO.File.Exists(Filename) Then
            frmMain.sndQuestion.Play()
            If GalveviaMsgbox("This file already Exists." + Chr(13) + Chr(10) + "Are you sure you want to overwrite it?", MsgBoxStyle.YesNo, "") = MsgBoxResult.No Then Exit Sub
        End If

        ' If is the PDF Filter then save PDF File And return to main menu
        If frmMain.fLoadSave.cboPdfFilter.SelectedIndex = 0 Then
            ' The PDF branch returns before the sequence name is changed and before anything is
            ' written to the sequence file.
            lblPrintProgress.Text = "Saving PDF File."
            SavePdfFile(Filename)
            lblPrintProgress.Text = "Printing In Progress."
            Exit Sub
        End If

        ' Otherwise save the sequence and set the sequence name
        lblSequenceName.Text = Mid$(Filename, InStrRev(Filename, "\") + 1, InStrRev(Filename, ".") - (InStrRev(Filename, "\") + 1))

        ' The sequence name label has already been set from the path before this point, so it
        ' changes even if the write fails. For example, "\Configuration\Test.seq" gives "Test",
        ' the text between the last backslash and the last dot.
        Try
            ' A StreamWriter opened on a path replaces any existing file. A read-only file throws
            ' UnauthorizedAccessException, which is handled in the Catch below.
            Using f As New System.IO.StreamWriter(Filename)

                f.WriteLine("BRIRODOR-2400 AutoSequence Program")
                ' The loader looks for "Versions: " on the second line to tell this layout apart
                ' from one where the second line is the step count.
                f.WriteLine("Versions: ," + frmMain.fToolsScreen.lblFirmware.Text + "," + frmMain.fToolsScreen.lblSoftware.Text + "," & _
                            frmMain.fToolsScreen.lblOsVersion.Text + "," & frmMain.lblSerialNumber.Text & "," & _
                            frmMain.lblCalDueDate.Text & "," + Format(Today, "MM/dd/yyyy"))

                ' Writes the upper bound, not the number of steps. Three steps write 2, and the
                ' loader sizes AutoSequence to that bound and reads bound + 1 lines.
                f.WriteLine(UBound(AutoSequence))

                For idx = 0 To UBound(AutoSequence)
                    CfgLine = AutoSequence(idx)
                    ' Replace Carrage Return / Line Feed code
                    CfgLine = Replace(Replace(Replace(CfgLine, Chr(13) + Chr(10), Chr(2)), Chr(10), Chr(2)), Chr(13), Chr(2))
                    ' CR LF is replaced first so that it becomes a single Chr(2) rather than two.
                    ' Lone LF and lone CR are then replaced, so each step fits on one line. The
                    ' loader turns every Chr(2) back into CR LF.
                    f.WriteLine(CfgLine)
                Next
                f.Close()
            End Using

            ' With the read-only filter, the editing buttons are hidden and the file gets the
            ' ReadOnly attribute. Any later save to the same file then fails with
            ' UnauthorizedAccessException.
            If frmMain.fLoadSave.cboPdfFilter.SelectedIndex = 2 Then
                imgEditStep.Visible = False
                imgDeleteStep.Visible = False
                imgInsertStep.Visible = False
                imgCopyStep.Visible = False
                imgSaveSequence.Visible = False
                Dim fInfo As New System.IO.FileInfo(Filename)
                fInfo.Attributes = (fInfo.Attributes Or System.IO.FileAttributes.ReadOnly)
            Else
                imgEditStep.Visible = True
                imgDeleteStep.Visible = True
                imgInsertStep.Visible = True
                imgCopyStep.Visible = True
                imgSaveSequence.Visible = True
            End If
            frmMain.fLoadSave.FilterType = 0

        Catch ex As Exception
            ErrorStr = ex.Message

            ' Matches on the exception type as well as on the message text.
            If ErrorStr = "UnauthorizedAccessException" OrElse TypeOf ex Is UnauthorizedAccessException Then
                GalveviaMsgbox("Error saving file, cannot overwrite secure sequence files.", MsgBoxStyle.OkOnly, "Save Autosequence")
            Else
                GalveviaMsgbox("Error saving file: " + ErrorStr, MsgBoxStyle.OkOnly, "Save Autosequence")
            End If
            frmMain.fLoadSave.FilterType = 0
        End Try
    End Sub


    ''' <summary>
    ''' Handles both the toolbar button and the menu entry. It shows fLoadSave in open mode,
    ''' restricted to .seq files, then rebuilds AutoSequence and the list from the chosen file.
    ''' </summary>
    Private Sub imgLoadSequence_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgLoadSequence.Click, imgMenuOpenSequence.Click
        Dim SeqFile As String = ""
        Dim Line As String
        Dim idx As Integer
        Dim Version As Integer
        Dim item As Resco.Controls.AdvancedList.Row
        Dim CmdLine As String

        frmMain.sndKeyClick.Play()

        Me.Focus()


        ' prompt user for file name
        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select Autosequence File to Open"
        frmMain.fLoadSave.FileType = ".seq"
        frmMain.fLoadSave.SaveMode = False  ' Enter In Filename Mode
        frmMain.fLoadSave.lblPath.Text = "\Configuration"
        frmMain.fLoadSave.StartPath = "\Configuration"
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath
        frmMain.fLoadSave.FilterType = 4
        frmMain.fLoadSave.cboSeqFilter.SelectedIndex = 0
        frmMain.fLoadSave.UpdateFileList()

        If frmMain.fLoadSave.ShowDialog() = Windows.Forms.DialogResult.OK Then SeqFile = frmMain.fLoadSave.FullFilename
        frmMain.fLoadSave.Hide()
        frmMain.fLoadSave.FilterType = 0

        ' Do nothing if no file has been selected
        If SeqFile = "" Then Exit Sub

        ' display the menu select tab
        pnlMenu.Visible = False

        ' Seq filter index 1 opens the sequence view-only by hiding the editing buttons. The
        ' double-click editor also checks imgEditStep.Visible.
        If frmMain.fLoadSave.cboSeqFilter.SelectedIndex = 1 Then
            imgEditStep.Visible = False
            imgDeleteStep.Visible = False
            imgInsertStep.Visible = False
            imgCopyStep.Visible = False
            imgSaveSequence.Visible = False
        Else
            imgEditStep.Visible = True
            imgDeleteStep.Visible = True
            imgInsertStep.Visible = True
            imgCopyStep.Visible = True
            imgSaveSequence.Visible = True
        End If

        Try
            Using f As New System.IO.StreamReader(SeqFile)

                ' Test that this is an BRIRODOR-2400 AutoSequence file
                Line = f.ReadLine
                ' On a header mismatch, Exit Try leaves the Using block, which disposes the
                ' reader. The current AutoSequence and list are kept, although the button
                ' visibility above has already changed.
                If Line <> "BRIRODOR-2400 AutoSequence Program" Then
                    GalveviaMsgbox("Error Reading AutoSequence File", MsgBoxStyle.OkOnly, "")
                    Exit Try
                End If

                item = New Resco.Controls.AdvancedList.Row

                Version = 0
                Line = f.ReadLine()
                ' The comparison ignores case. Without a "Versions: " line, the second line is
                ' itself the upper bound; otherwise the upper bound is on the third line. Despite
                ' its name, Version holds that bound, and a non-numeric value makes CInt throw
                ' into the Catch.
                If InStr(Line, "Versions: ", CompareMethod.Text) < 1 Then
                    Version = CInt(Line)
                Else
                    Version = CInt(f.ReadLine)
                End If

                ' MuteSounds is set before rows are added and the active row moves. It is cleared
                ' on both the success path and the error path below.
                frmMain.MuteSounds = True

                ' ReDim drops all previous steps, and the list is cleared next so that rows and
                ' array entries start out aligned.
                ReDim AutoSequence(Version)
                ' Fixed 1.0.3.1 - Copied Sequences were not being copied to the screen
                AdvancedList1.DataRows.Clear()

                For idx = 0 To Version
                    ' Continue reading lines
                    CmdLine = f.ReadLine
                    ' In Visual Basic, a string compared with Nothing treats Nothing as empty, so
                    ' both end of file and blank lines are skipped. A skipped line leaves that
                    ' AutoSequence entry Nothing and adds no row.
                    If CmdLine <> Nothing Then
                        AutoSequence(idx) = CmdLine
                        AutoSequence(idx) = Replace(AutoSequence(idx), Chr(2), Chr(13) + Chr(10))
                        AdvancedList1.DataRows.Add(New Resco.Controls.AdvancedList.Row)
                        ' UpdateListFromSequence numbers the step from ActiveRowIndex, so the new
                        ' row is made active first.
                        AdvancedList1.ActiveRowIndex = AdvancedList1.DataRows.Count - 1

                        SequenceStep = Split(AutoSequence(idx), Chr(1))

                        ' A step with fewer than 30 fields is padded to indices 0 to 29 with empty
                        ' strings, field 25 is set to "0,0", and the step is stored back. For
                        ' example, a step with upper bound 25 gains blank fields 26 to 29, and its
                        ' own field 25 is overwritten.
                        If UBound(SequenceStep) < 29 Then
                            Dim laststep As Object '1001 fix
                            laststep = UBound(SequenceStep)
                            ReDim Preserve SequenceStep(29)
                            Dim i As Integer
                            For i = laststep + 1 To UBound(SequenceStep)
                                SequenceStep(i) = ""
                            Next i

                            SequenceStep(25) = "0,0" 'Print Titles if Loading 2400 machine's sequence file
                            AutoSequence(idx) = Join(SequenceStep, Chr(1))
                        End If

                        ' Relies on SequenceStep and ActiveRowIndex set just above.
                        UpdateListFromSequence()
                    End If
                Next

                f.Close()
                ' -1 leaves no row active. The double-click handler treats -1 as "no step".
                AdvancedList1.ActiveRowIndex = -1
            End Using

            ' Set the Sequence Name
            lblSequenceName.Text = Mid$(SeqFile, InStrRev(SeqFile, "\") + 1, InStrRev(SeqFile, ".") - (InStrRev(SeqFile, "\") + 1))

            frmMain.MuteSounds = False

        Catch ex As Exception
            frmMain.MuteSounds = False
            ' Steps read before the error stay in AutoSequence and the list.
            GalveviaMsgbox("The file could not be read:", MsgBoxStyle.OkOnly, "")

        End Try
        ' Runs after a successful load, a header mismatch or a read error, but not after a
        ' cancelled dialog.
        AdvancedList1.SetScrollPos(0, 0, 0)
    End Sub

    ''' <summary>
    ''' Builds the five display strings for one list row from SequenceStep: a step label, field 1,
    ''' and up to three columns chosen by the step type in field 0. Every known type uses
    ''' TemplateIndex 4; an unknown type leaves the templates untouched and columns 2 to 4 Nothing.
    ''' </summary>
    Public Sub UpdateListFromSequence()

        ' Set the AdvancedList for each step from the autosequence array

        Dim ptr As Integer

        Dim TmpStepArray(4) As String
        ' ActiveRowIndex 0 gives "Step 1".
        TmpStepArray(0) = "Step " + CStr(AdvancedList1.ActiveRowIndex + 1)
        TmpStepArray(1) = SequenceStep(1)

        Dim MinMax() As String
        Dim MeasMinMax() As String

        Select Case SequenceStep(0)
            Case "0"
                AdvancedList1.SelectedRow.TemplateIndex = 4
                AdvancedList1.SelectedRow.SelectedTemplateIndex = 5
                ' Text longer than 45 characters is cut to 41 characters plus " ...", which is 45
                ' characters in total.
                If Len(SequenceStep(2)) > 45 Then
                    TmpStepArray(2) = Microsoft.VisualBasic.Left(SequenceStep(2), 41) + " ..."
                Else
                    TmpStepArray(2) = SequenceStep(2)
                End If

            Case "1"
                AdvancedList1.SelectedRow.TemplateIndex = 4
                AdvancedList1.SelectedRow.SelectedTemplateIndex = 1
                TmpStepArray(2) = SequenceStep(4) + " Ohms"
                ' Field 7 indexes InputModeList. Field 8 chooses the range label: 0 gives 100mV, 1
                ' gives 1000mV, and any other number gives Auto Range.
                TmpStepArray(3) = InputModeList(CInt(SequenceStep(7)))
                If CDbl(SequenceStep(8)) = 0 Then
                    TmpStepArray(4) = "100mV Rng"
                ElseIf CDbl(SequenceStep(8)) = 1 Then
                    TmpStepArray(4) = "1000mV Rng"
                Else
                    TmpStepArray(4) = "Auto Range"
                End If

            Case "2"

                AdvancedList1.SelectedRow.TemplateIndex = 4
                AdvancedList1.SelectedRow.SelectedTemplateIndex = 3

                ' Field 3 "0" shows the range from field 4 to field 5. Otherwise field 9 holds a
                ' comma list and only its first and last entries are shown, so "10,50,200"
                ' displays "10-200 Ohms".
                If SequenceStep(3) = "0" Then

                    TmpStepArray(2) = SequenceStep(4) + "-" + SequenceStep(5) + " Ohms"

                    ' Field 6 "0" means steps of field 7 ohms, otherwise field 8 steps in total.
                    If SequenceStep(6) = "0" Then
                        TmpStepArray(3) = SequenceStep(7) + " Ohm Steps"
                    Else
                        TmpStepArray(3) = SequenceStep(8) + " Steps Total"
                    End If
                Else
                    MinMax = Split(SequenceStep(9), ",")
                    TmpStepArray(2) = MinMax(0) + "-" + MinMax(UBound(MinMax)) + " Ohms"
                    TmpStepArray(3) = "Load List"
                End If

            Case "3"
                AdvancedList1.SelectedRow.TemplateIndex = 4
                AdvancedList1.SelectedRow.SelectedTemplateIndex = 3
                TmpStepArray(2) = SequenceStep(3)

                ' Check CqmAuto Mode
                If SequenceStep(5) <> "0" Then

                    ' Field 5 is the auto mode. Mode 1 keeps field 3, mode 2 shows field 7, and
                    ' mode 3 shows the first comma entry of field 13.
                    Select Case CInt(SequenceStep(5))
                        Case 1  ' Init Mode.
                        Case 2  ' Step by Step Mode
                            TmpStepArray(2) = SequenceStep(7)
                        Case 3  ' Load List Mode
                            ' Only the first entry of the field 13 list is shown.
                            MeasMinMax = Split(SequenceStep(13), ",")
                            TmpStepArray(2) = MeasMinMax(0)
                    End Select
                End If

                ' "Open" is shown without units; any other value, such as "100", becomes "100
                ' Ohms".
                If TmpStepArray(2) <> "Open" Then
                    TmpStepArray(2) += " Ohms"
                End If

            Case Else


        End Select
        ' Writes all five strings to the row at once. Entries not set for the step type stay
        ' Nothing.
        AdvancedList1.SelectedRow.StringData = TmpStepArray
    End Sub

    ''' <summary>
    ''' Shared by many option buttons and only gives sound feedback; the checked state is read
    ''' elsewhere.
    ''' </summary>
    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optStepByOhms.CheckedChanged, RadioButton10.CheckedChanged, optStepByNum.CheckedChanged, optPowerByWatts.CheckedChanged, optPowerByStep.CheckedChanged, RadioButton9.CheckedChanged, RadioButton8.CheckedChanged, optInsertBefore.CheckedChanged, optInsertAfter.CheckedChanged, optInsertEnd.CheckedChanged, optInsertBeginning.CheckedChanged
        frmMain.sndOptSelect.Play()
    End Sub

    ''' <summary>
    ''' Every tab change plays a sound; only TabControl1 changes any state.
    ''' </summary>
    Private Sub TabChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged, TabControl2.SelectedIndexChanged, TabControl3.SelectedIndexChanged, TabControl4.SelectedIndexChanged, TabControl5.SelectedIndexChanged
        frmMain.sndTabSelect.Play()

        Select Case CType(sender, TabControl).Name

            Case TabControl1.Name

                ' Tabs 0 to 2 set AutoCqmMode to 1 to 3, while tab 3 leaves it unchanged. The
                ' tolerance toggles and panel are reset on every TabControl1 change.
                If TabControl1.SelectedIndex <> 3 Then AutoCqmMode = TabControl1.SelectedIndex + 1
                imgCqmAutoStepTolerance.Checked = False
                imgCqmAutoListTolerance.Checked = False
                pnlCqmAutoTolerance.Visible = False
            Case Else

        End Select
    End Sub

    Private Sub AdvancedList1_ActiveRowChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AdvancedList1.ActiveRowChanged
        frmMain.sndOptSelect.Play()
    End Sub

    ''' <summary>
    ''' Needs at least one row. It clears the device-under-test fields and shows that dialog
    ''' modally, ignoring its result, then disables Viper listening and resets the run form's state
    ''' before showing it.
    ''' </summary>
    Private Sub imgstartautosequence_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgStartAutoSequence.Click
        ' Must have at least one step in the autosequence
        If AdvancedList1.DataRows.Count < 1 Then
            frmMain.sndError.Play()
            GalveviaMsgbox("There is nothing to run" + Chr(13) + Chr(10) + "The current Autosequence is Empty!", MsgBoxStyle.OkOnly, "Run Autosequence")
            Exit Sub
        End If

        frmMain.sndKeyClick.Play()

        Me.Focus()

        frmMain.fDutInfo.txtDutIdNumber.Text = ""
        frmMain.fDutInfo.txtDutManuf.Text = ""
        frmMain.fDutInfo.txtDutModel.Text = ""
        frmMain.fDutInfo.txtDutSerialNum.Text = ""
        frmMain.fDutInfo.pnlDutEntry.Enabled = True
        Call frmMain.fDutInfo.ShowDialog()

        ' Don't listen to Vipers whilst running sequences
        frmMain.ViperEnabled = False
        ' Going to run the sequence, set icon shape
        frmMain.ViperIcon = False


        frmMain.fRunSequence.imgAbortSequence.TextDefault = "Abort"
        frmMain.fRunSequence.AbortTest = False
        frmMain.fRunSequence.imgSequenceDoneExit.Visible = True
        frmMain.fRunSequence.imgNextStep.Enabled = True

        ' This is the run form's own step counter, not this form's SequenceStep field array.
        frmMain.fRunSequence.SequenceStep = 0

        ' Reset the Results of the Autosequence
        ReDim frmMain.fRunSequence.AutoSequenceResults(UBound(AutoSequence))
        Dim idx As Integer
        ' One result slot per AutoSequence entry, each preset to Chr(1), the same character that
        ' separates step fields.
        For idx = 0 To UBound(frmMain.fRunSequence.AutoSequenceResults)
            frmMain.fRunSequence.AutoSequenceResults(idx) = Chr(1)
        Next

        frmMain.fRunSequence.chkStepPass.Checked = False
        frmMain.fRunSequence.chkStepFail.Checked = False

        frmMain.fRunSequence.Show()

        ' Runs before CalDueDate and TestDate are assigned below, so SetupAutoSequenceStep sees
        ' their previous values.
        frmMain.fRunSequence.SetupAutoSequenceStep()
        frmMain.fRunSequence.CalDueDate = frmMain.lblCalDueDate.Text
        frmMain.fRunSequence.TestDate = Format(Today, "M/dd/yyyy")
    End Sub

    Private Sub imgRFLoad_Click(ByVal sender As System.Object, _
      ByVal e As System.EventArgs) Handles imgRFLoad.Click


        frmMain.sndKeyClick.Play()
        ' The button's Tag becomes the keypad caption.
        frmMain.fNumPad.lblNumPad.Text = CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag

        frmMain.fNumPad.SettingLimit = 6400 'Make sure RF# is >= 6400

        Me.Focus()
        ' The button text changes only when the keypad is confirmed with OK.
        If frmMain.fNumPad.ShowDialog() = Windows.Forms.DialogResult.OK Then
            CType(sender, Resco.Controls.OutlookControls.ImageButton).TextDefault = frmMain.fNumPad.txtNumPad.Text
        End If
        frmMain.fNumPad.Hide()
    End Sub

    Private Sub cboToleranceType_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.GotFocus, ComboBox2.GotFocus, ComboBox5.GotFocus, ComboBox6.GotFocus, ComboBox7.GotFocus, ComboBox8.GotFocus, cboToleranceType.GotFocus
        frmMain.sndOptSelect.Play()
    End Sub

    Private Sub cboBRIRODORMan_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBRIRODORMan.SelectedIndexChanged

        ' Setup the Lists of Models for this Manufacturer

        frmMain.sndOptSelect.Play()
        Me.Focus()

        ' The model list is cleared and rebuilt whenever the manufacturer changes.
        cboBRIRODORModel.Items.Clear()

        ' The order of models added here must match the model indexes tested in
        ' cboBRIRODORModel_SelectedIndexChanged.
        Select Case cboBRIRODORMan.SelectedIndex
            Case 0 'Medtronic
                cboBRIRODORModel.Items.Add("Force FX")
                ' Triad is not Supported at this time

            Case 1 'ConMed
                cboBRIRODORModel.Items.Add("System 5000")
                cboBRIRODORModel.Items.Add("System 2450")
        End Select
        ' The list was just cleared, so selecting 0 raises cboBRIRODORModel_SelectedIndexChanged and
        ' rebuilds the output and mode lists.
        cboBRIRODORModel.SelectedIndex = 0

        imgStepDutBack.Focus()

    End Sub

    ''' <summary>
    ''' Fills the output and mode lists from the manufacturer and model indexes. The mode list is
    ''' the first entry of the model's output-mode array split on commas.
    ''' </summary>
    Private Sub cboBRIRODORModel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBRIRODORModel.SelectedIndexChanged
        Dim idx As Integer
        frmMain.sndOptSelect.Play()

        imgStepDutBack.Focus()
        cboDutOutput.Items.Clear()
        cboDutMode.Items.Clear()
        ' The {"0","0"} defaults stay in use when no case matches. System 2450 sets only the
        ' output list, so its mode list shows two "0" entries.
        Dim OutMode() As String = {"0", "0"}
        Dim OutputModeList() As String = {"0", "0"}

        ' Setup the Lists of Models for this Manufacturer

        Select Case cboBRIRODORMan.SelectedIndex
            Case 0 'Medtronic
                Select Case cboBRIRODORModel.SelectedIndex
                    Case 0 'Force FX
                        OutputModeList = DutForceFxOutputList
                        OutMode = Split(DutForceFxOutputMode(0), ",")

                    Case 1 ' Triad
                        OutputModeList = DutTriadOutputList
                        OutMode = Split(DutTriadOutputMode(0), ",")

                End Select

            Case 1 'ConMed
                Select Case cboBRIRODORModel.SelectedIndex
                    Case 0  'System 5000

                        OutputModeList = DutCONMEDSys5000OutputList
                        OutMode = Split(DutCONMEDSys5000OutputMode(0), ",")

                    Case 1  'System 2450

                        OutputModeList = DutCONMEDSys2450OutputList

                End Select
        End Select

        For idx = 0 To UBound(OutputModeList)
            cboDutOutput.Items.Add(OutputModeList(idx))
        Next

        For idx = 0 To UBound(OutMode)
            cboDutMode.Items.Add(OutMode(idx))
        Next

        ' Both lists always hold at least the defaults, so index 0 exists.
        cboDutOutput.SelectedIndex = 0
        cboDutMode.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Plays a sound and moves focus off the combo box.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged, ComboBox2.SelectedIndexChanged, ComboBox5.SelectedIndexChanged, ComboBox6.SelectedIndexChanged, ComboBox7.SelectedIndexChanged, ComboBox8.SelectedIndexChanged
        frmMain.sndOptSelect.Play()

        imgStepDutBack.Focus()

    End Sub

    Private Sub AdvancedList1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles AdvancedList1.DoubleClick
        ' Returns silently when no row is active, for example right after a load.
        If AdvancedList1.ActiveRowIndex = -1 Then Exit Sub

        frmMain.sndKeyClick.Play()

        ' In view-only mode the click sound plays but the editor does not open.
        If imgEditStep.Visible = False Then Exit Sub

        frmMain.MuteSounds = True

        ' Reload New Values into EditStep Screen for Selected Test Step
        SequenceStep = Split(AutoSequence(AdvancedList1.ActiveRowIndex), Chr(1))

        SetupStepEdit()
        frmMain.MuteSounds = False
    End Sub

    Private Sub imgDisplayMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgDisplayMode.Click
        frmMain.sndKeyClick.Play()

        ' Checked is set again after HideOptions runs, before the screen-select panel is shown.
        If imgDisplayMode.Checked = True Then
            HideOptions()
            imgDisplayMode.Checked = True
            pnlScreenSelect.Visible = True
        Else

            pnlScreenSelect.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Stores the clicked button and its Tag, split on commas, for imgMeas1_Click to use. A Tag of
    ''' "2,3" later addresses ScreenSetting(2, 3).
    ''' </summary>
    Private Sub imgS1Z1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgS1Z1.Click, imgS2Z1.Click, imgS2Z2.Click, imgS3Z1.Click, imgS3Z2.Click, imgS3Z3.Click, imgS4Z1.Click, imgS4Z2.Click, imgS4Z3.Click, imgS4Z4.Click, imgS5Z1.Click, imgS5Z2.Click, imgS5Z3.Click, imgS5Z4.Click, imgS5Z5.Click, imgBrirodorExpectedUnits.Click
        frmMain.sndOptSelect.Play()

        SourceControl = CType(sender, Resco.Controls.OutlookControls.ImageButton)
        SourceID = Split(CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag, ",")
        ' Field 7 compared with the number 1 chooses between the two measurement panels; Visual
        ' Basic converts the string field for the comparison.
        If SequenceStep(7) = 1 Then
            pnlMeasureMent.Visible = True
        Else
            pnlMeasureMentCont.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Copies the picked text onto the button saved in SourceControl and hides both picker panels.
    ''' </summary>
    Private Sub imgMeas1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMeas1.Click, imgMeas16.Click, imgMeas15.Click, imgMeas14.Click, imgMeas13.Click, imgMeas12.Click, imgMeas11.Click, imgMeas10.Click, imgMeas9.Click, imgMeas8.Click, imgMeas7.Click, imgMeas6.Click, imgMeas5.Click, imgMeas4.Click, imgMeas3.Click, imgMeas2.Click, imgMeasCont9.Click, imgMeasCont8.Click, imgMeasCont7.Click, imgMeasCont6.Click, imgMeasCont5.Click, imgMeasCont4.Click, imgMeasCont3.Click, imgMeasCont2.Click, imgMeasCont1.Click
        frmMain.sndOptSelect.Play()

        CType(SourceControl, Resco.Controls.OutlookControls.ImageButton).TextDefault = CType(sender, Resco.Controls.OutlookControls.ImageButton).TextDefault

        pnlMeasureMent.Visible = False
        pnlMeasureMentCont.Visible = False

        ' For the expected-units button, the picked Tag is kept on that button and passed to
        ' UpdateBrirodorTolerance. Any other source stores the picked Tag in ScreenSetting at the
        ' indices held in SourceID.
        If CType(SourceControl, Resco.Controls.OutlookControls.ImageButton).Name = imgBrirodorExpectedUnits.Name Then
            imgBrirodorExpectedUnits.Tag = CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag
            UpdateBrirodorTolerance(CInt(imgBrirodorExpectedUnits.Tag))
        Else
            ScreenSetting(CInt(SourceID(0)), CInt(SourceID(1))) = CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag
        End If
    End Sub


End Class
