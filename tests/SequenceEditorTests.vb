''' <summary>
''' The sequence editor (frmAutoSequence), opened with the main screen's Auto button and run through
''' its own buttons; its dialogs are answered as an operator would.
''' </summary>
Public Class SequenceEditorTests
    Implements IDisposable

    Private Const Folder As String = "/Hard Disk/BRIRODOR-2400/"
    ''' <summary>
    ''' Texts of the message boxes the watchdog had to close; every test ends by asserting this list
    ''' is empty, so a dialog no step answered fails the test instead of hanging it.
    ''' </summary>
    Private ReadOnly Unexpected As New List(Of String)
    ''' <summary>
    ''' Ticks every 250 ms, so a stray box is closed on the first tick after it has been visible for
    ''' more than 3 s, at most about one tick late.
    ''' </summary>
    Private ReadOnly Watch As New Timer With {.Interval = 250}
    ''' <summary>
    ''' Date.MaxValue marks that the box was hidden at the last tick; any other value is the time it
    ''' was first seen visible.
    ''' </summary>
    Private Seen As Date = Date.MaxValue

    Public Sub New()
        ' A message box nobody expected is noted and closed, so a failing step cannot hang the run.
        Dim box As GalveviaMessageBox = Global.MILATRO.My.MyProject.Forms.GalveviaMessageBox
        ' Three states: a hidden box resets Seen, the first visible tick stamps it, and only a box
        ' still visible past that stamp plus 3 s is noted and closed by setting DialogResult,
        ' which ends a modal ShowDialog.
        AddHandler Watch.Tick, Sub()
                                   If Not box.Visible Then Seen = Date.MaxValue : Return
                                   If Seen = Date.MaxValue Then Seen = Date.Now : Return
                                   If Date.Now > Seen.AddSeconds(3) Then
                                       Unexpected.Add(box.txtMessage.Text)
                                       box.DialogResult = DialogResult.OK
                                   End If
                               End Sub
        Watch.Start()
    End Sub

    ''' <summary>
    ''' xUnit disposes each test's instance after the test, so this resets the shared forms, panels
    ''' and runner before the next test starts from the main screen.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Watch.Stop()
        ' The editor and runner are reached through the main form's fields, so they persist
        ' between tests and must be put back here by hand.
        Dim m As frmMain = Program.Main()
        Dim s As frmAutoSequence = m.fAutoSeqScreen
        ' The panels that overlay the menu are hidden first and the menu made visible, so the next
        ' Editor call finds the editor on its menu as OpensOnItsMenuAndBackGoesInStagesToMain
        ' expects.
        s.pnlStepConfig.Visible = False
        s.pnlInsertStep.Visible = False
        s.pnlPrintMenu.Visible = False
        s.pnlMenu.Visible = True
        s.Hide()
        m.fRunSequence.pnlComplete.Visible = False
        m.fRunSequence.Hide()
        m.Show()
    End Sub

    ''' <summary>The editor as the Auto button opens it, on a new empty sequence.</summary>
    Private Shared Function NewSequence() As frmAutoSequence
        ' The Auto button leaves the editor on its menu; the New Sequence button then gives an
        ' empty step list that the tests build on.
        Dim s As frmAutoSequence = Editor()
        s.imgMenuNewSequence.PerformClick()
        Return s
    End Function

    Private Shared Function Editor() As frmAutoSequence
        Dim m As frmMain = Program.Main()
        ' Program.Pump(100) runs between the click and reading fAutoSeqScreen, and the first test
        ' asserts the editor is already visible when this returns.
        m.imgAutoSequence.PerformClick()
        Program.Pump(100)
        Return m.fAutoSeqScreen
    End Function

    ''' <summary>Insert (at the end) a step, then pick its type in the step editor.</summary>
    Private Shared Sub AddStep(ByVal s As frmAutoSequence, ByVal type As Integer)
        ' Insert followed straight by OK takes the insert panel's default position and opens the
        ' new step in the step editor.
        s.imgInsertStep.PerformClick()
        s.imgInsertOk.PerformClick()
        ' Index 0 to 3 picks instruction, RF measure, load curve or CQM; the saved step's field 0
        ' holds the same number (type 2 gives "2"), and any other index throws
        ' IndexOutOfRangeException.
        Dim types() As RadioButton = {s.optStepInstruction, s.optStepRfMeasure, s.optStepLoadCurve, s.optStepTypeCqm}
        types(type).PerformClick()
    End Sub

    Private Shared Sub EditStep(ByVal s As frmAutoSequence, ByVal index As Integer)
        ' The index is zero-based and matches AutoSequence, so EditStep(s, 1) opens the second
        ' stored step.
        s.AdvancedList1.ActiveRowIndex = index
        s.imgEditStep.PerformClick()
    End Sub

    Private Shared Function Fields(ByVal s As frmAutoSequence, ByVal index As Integer) As String()
        ' Steps are stored as one string with Chr(1) between fields; the tests expect 30 fields
        ' once a step has been through the editor or a load.
        Return Split(s.AutoSequence(index), Chr(1))
    End Function

    Private Shared Sub Answer(ByVal result As DialogResult)
        ' The handler is registered before the click that raises the box, so Answer must be called
        ' first, as the New Sequence check does.
        Program.WhenShown(Of GalveviaMessageBox)(Sub(b) b.DialogResult = result)
    End Sub

    ''' <summary>
    ''' Answers the next file dialog as the user does: picks the filter, then the file from the list
    ''' (open) or types its name (save), then OK; a dialog still open after that is cancelled.
    ''' </summary>
    Private Shared Sub PickFile(ByVal name As String, Optional ByVal filter As Integer = 0)
        ' FilterType 2 uses the PDF filter list and 4 the sequence filter list; filter is the
        ' index set in whichever of these the dialog uses.
        Program.WhenShown(Of frmLoadSave)(Sub(d)
                                              If d.FilterType = 2 Then d.cboPdfFilter.SelectedIndex = filter
                                              If d.FilterType = 4 Then d.cboSeqFilter.SelectedIndex = filter
                                              ' A save takes the name without its extension
                                              ' ("seqed_types.seq" is typed as "seqed_types"),
                                              ' while an open selects the full name in the file
                                              ' list.
                                              If d.SaveMode Then d.txtFileName.Text = Path.GetFileNameWithoutExtension(name) Else d.lstFiles.SelectedItem = name
                                              d.imgOK.PerformClick()
                                              ' When OK leaves the dialog open with no result, for
                                              ' example because the name is not in the list, it is
                                              ' cancelled so the test goes on and its assertions
                                              ' fail.
                                              If d.Visible AndAlso d.DialogResult = DialogResult.None Then d.imgCancel.PerformClick()
                                          End Sub)
    End Sub

    ''' <summary>
    ''' Paths are relative to Folder and are joined to it by plain concatenation, so they take no
    ''' leading slash.
    ''' </summary>
    Private Shared Sub Remove(ByVal path As String)
        If File.Exists(Folder & path) Then
            ' The secure test saves its file read-only and File.Delete throws on read-only files,
            ' so the attribute is cleared before deleting.
            File.SetAttributes(Folder & path, FileAttributes.Normal)
            File.Delete(Folder & path)
        End If
    End Sub

    <Fact>
    Public Sub OpensOnItsMenuAndBackGoesInStagesToMain()
        Dim s As frmAutoSequence = Editor()
        Assert.True(s.Visible)
        ' The editor fills a 320 by 240 screen and the menu and step panels both sit at the
        ' origin, overlaying each other, so only the visible flags tell which one is showing.
        Assert.Equal(New Drawing.Size(320, 240), s.Size)
        Assert.True(s.pnlMenu.Visible)
        Assert.Equal(Drawing.Point.Empty, s.pnlMenu.Location)
        Assert.Equal(Drawing.Point.Empty, s.pnlStepConfig.Location)
        Assert.False(s.pnlStepConfig.Visible Or s.pnlPrintMenu.Visible Or s.pnlMeasureMent.Visible Or s.pctRfMeasure.Visible)

        s.imgMenuNewSequence.PerformClick()
        s.imgInsertStep.PerformClick()
        ' From the insert panel the first Back returns to the step list (insert panel and menu
        ' both hidden), the second to the menu, and the third to the main form.
        s.cmdMain.PerformClick()
        Assert.False(s.pnlInsertStep.Visible)
        Assert.False(s.pnlMenu.Visible)
        s.cmdMain.PerformClick()
        Assert.True(s.pnlMenu.Visible)
        Dim m As frmMain = Program.Main()
        s.cmdMain.PerformClick()
        Assert.True(m.tmrDebounce.Enabled)
        Assert.True(m.Visible)
        Assert.Empty(Unexpected)
    End Sub

    <Fact>
    Public Sub EachStepTypeSavedAndOpenedBackKeepsItsThirtyFields()
        ' The file is removed first so the save writes a new file and the existence check proves
        ' it was this save that wrote it.
        Remove("Configuration/seqed_types.seq")
        Dim s As frmAutoSequence = NewSequence()
        For t As Integer = 0 To 3
            AddStep(s, t)
            ' Each step gets a two-line text so the round trip also covers line breaks inside a
            ' field.
            s.txtInstructions.Text = "First line" & vbCrLf & "Second line"
            s.imgEditOk.PerformClick()
        Next
        ' Clone gives a separate array, so the strings kept here are not changed by the new
        ' sequence and load that follow.
        Dim saved() As String = CType(s.AutoSequence.Clone(), String())
        Dim rows As New List(Of String)
        ' Each row's cells are joined with "|" into one string, so a whole row can be compared
        ' after the reload.
        For Each r As Resco.Controls.AdvancedList.Row In s.AdvancedList1.DataRows
            rows.Add(Join(r.StringData, "|"))
        Next
        PickFile("seqed_types.seq", 1)
        s.imgSaveSequence.PerformClick()
        Assert.True(File.Exists(Folder & "Configuration/seqed_types.seq"))

        ' The box the New Sequence button raises on a sequence with steps is answered Yes, and the
        ' list must then be empty.
        Answer(DialogResult.Yes)
        s.imgNewSequence.PerformClick()
        Assert.Equal(0, s.AdvancedList1.DataRows.Count)

        PickFile("seqed_types.seq", 0)
        s.imgLoadSequence.PerformClick()
        ' The sequence name shown is the file name without its extension.
        Assert.Equal("seqed_types", s.lblSequenceName.Text)
        Assert.Equal(4, s.AdvancedList1.DataRows.Count)
        For i As Integer = 0 To 3
            Assert.Equal(30, Fields(s, i).Length)
            ' Field 0 of each reloaded step is still its type number, 0 to 3 in the order the
            ' steps were added.
            Assert.Equal(CStr(i), Fields(s, i)(0))
            Assert.Equal(saved(i), s.AutoSequence(i))
            Assert.Equal(rows(i), Join(s.AdvancedList1.DataRows(i).StringData, "|"))
        Next
        Assert.Empty(Unexpected)
    End Sub

    <Fact>
    Public Sub AnRfStepEditedWithEverySettingKeepsThemWhenEditedAgain()
        Dim s As frmAutoSequence = NewSequence()
        AddStep(s, 1)
        s.imgStepSetup.PerformClick()
        s.imgLeakageSelect.PerformClick() : s.imgLeakage2.PerformClick()
        s.imgLoad.PerformClick() : s.optIntExt.PerformClick() : Enter(s.imgExtLoad, "50") : s.imgLoadOK.PerformClick()
        s.imgPulsed.PerformClick() : s.imgModePulsed.PerformClick()
        s.imgRange.PerformClick() : s.imgInput100.PerformClick()
        s.imgAveraging.PerformClick() : s.imgFilterSlow.PerformClick()
        s.imgDisplayMode.PerformClick() : s.imgScreen2.PerformClick()
        s.imgS2Z1.PerformClick() : s.imgMeas3.PerformClick()
        s.imgS2Z2.PerformClick() : s.imgMeas16.PerformClick()
        s.optConfigTolerance.PerformClick()
        s.cboToleranceType.SelectedIndex = 3
        Enter(s.imgBrirodorHighLimit, "250")
        Enter(s.imgBrirodorSetting, "80")
        s.imgEditBack.PerformClick()
        s.imgDutSetup.PerformClick()
        s.optTriggerMILATRO.PerformClick()
        s.cboDutSetup.SelectedIndex = 1
        s.cboDutOutput.SelectedIndex = 1
        s.cboDutMode.SelectedIndex = 2
        s.chkAutoAdvance.Checked = True
        s.imgEditOk.PerformClick()

        Dim f() As String = Fields(s, 0)
        ' Fields 0 and 3 to 10 are compared as one array so a failure shows all of them together;
        ' field 0 is "1" for an RF step and field 5 holds the external load of 50 entered above.
        Assert.Equal({"1", "3", "200", "50", "2", "1", "0", "2", "0"}, {f(0), f(3), f(4), f(5), f(6), f(7), f(8), f(9), f(10)})
        Assert.Equal("2,15,0,0,0", f(12))
        ' The high limit of 250 and the setting of 80 entered above appear in field 16, and the
        ' limit is also the row's third cell, "250 Ohms".
        Assert.Equal("8,14,80,100,2,250,10,3", f(16))
        Assert.Equal({"2,0,0,1,2", "1", "9600"}, {f(20), f(21), f(22)})
        ' The expected DUT commands come from the model chosen in cboDutSetup, not from typed
        ' text, with Chr(3) between parts.
        Assert.Equal(":FGM2" & Chr(3) & ":FGP%P" & Chr(3) & Chr(3) & Chr(3), f(23))
        Assert.Equal("1,0", f(25))
        Assert.Equal("250 Ohms", s.AdvancedList1.DataRows(0).StringData(2))

        ' Opened again (after another step changed the editor's controls) and accepted unchanged.
        Dim first As String = s.AutoSequence(0)
        ' A second RF step leaves the editor's controls on defaults, so reopening step 0 and
        ' pressing OK unchanged proves the editor reloads every setting from the stored string.
        AddStep(s, 1)
        s.imgEditOk.PerformClick()
        EditStep(s, 0)
        s.imgEditOk.PerformClick()
        Assert.Equal(first, s.AutoSequence(0))

        ' Continuous mode keeps the readings it can show and sets the pulsed-only ones back to 1.
        EditStep(s, 0)
        s.imgStepSetup.PerformClick()
        s.imgPulsed.PerformClick() : s.imgModeContinuous.PerformClick()
        s.imgEditOk.PerformClick()
        ' Field 7 goes from "1" to "0", and the second value of field 12 from 15 to 1.
        Assert.Equal({"0", "2,1,0,0,0"}, {Fields(s, 0)(7), Fields(s, 0)(12)})
        Assert.Empty(Unexpected)
    End Sub

    <Fact>
    Public Sub ALoadCurveStepWithPowerStepsAndDutCommandsKeepsThemWhenEditedAgain()
        Dim s As frmAutoSequence = NewSequence()
        AddStep(s, 2)
        s.imgStepSetup.PerformClick()
        s.optTableLoads.PerformClick()
        ' Adding 300 to the load table places it between the 50 and 750 already there, giving
        ' "50,300,750" in field 9 and the range "50-750 Ohms" in the row.
        Enter(s.imgAddLoad, "300")
        s.TabControl2.SelectedIndex = 1
        s.TabControl3.SelectedIndex = 1
        s.optStepPower.PerformClick()
        ' The 25 W step size and the 7 steps end up in fields 15 and 16.
        Enter(s.imgMultiPowerStepWatts, "25")
        Enter(s.imgMultiPowerStepNum, "7")
        s.TabControl2.SelectedIndex = 2
        s.cboInputRange.SelectedIndex = 0
        s.cboInputMode.SelectedIndex = 0
        s.cboInputFilter.SelectedIndex = 0
        s.imgEditBack.PerformClick()
        s.imgDutSetup.PerformClick()
        s.optTriggerMILATRO.PerformClick()
        s.cboDutSetup.SelectedIndex = 0
        s.cboDutFootSwitch.SelectedIndex = 2
        s.chkDutEnableRs232.Checked = True
        ' The baud rate is typed as text into the combo and is saved as typed, "19200" in field
        ' 22.
        s.cboDutBaudRate.Text = "19200"
        s.txtDutCommand.Text = "MODE 1" & vbCrLf & "POWER %P"
        s.imgEditOk.PerformClick()

        Dim f() As String = Fields(s, 0)
        Assert.Equal({"2", "1", "50,300,750", "1", "25", "7"}, {f(0), f(3), f(9), f(10), f(15), f(16)})
        Assert.Equal({"1,0,0,0,0", "2", "19200"}, {f(20), f(21), f(22)})
        ' The two typed lines are joined with Chr(2) in field 23, and Chr(3) then closes out the
        ' field's remaining parts.
        Assert.Equal("MODE 1" & Chr(2) & "POWER %P" & Chr(3) & Chr(3) & Chr(3) & Chr(3), f(23))
        Assert.Equal("0,0,0", f(24))
        Assert.Equal({"50-750 Ohms", "Load List"}, {s.AdvancedList1.DataRows(0).StringData(2), s.AdvancedList1.DataRows(0).StringData(3)})

        Dim first As String = s.AutoSequence(0)
        AddStep(s, 2)
        s.imgEditOk.PerformClick()
        EditStep(s, 0)
        s.imgEditOk.PerformClick()
        Assert.Equal(first, s.AutoSequence(0))
        Assert.Empty(Unexpected)
    End Sub

    <Fact>
    Public Sub LinesTypedAsMonosTextBoxJoinsThemAreSavedOnTheStepsOneLine()
        Remove("Configuration/seqed_lines.seq")
        Dim s As frmAutoSequence = NewSequence()
        AddStep(s, 1)
        ' vbLf alone is used as the line break, as Mono's TextBox joins lines, and the saved file
        ' must still keep the step on one line.
        s.txtInstructions.Text = "Connect" & vbLf & "the DUT"
        s.imgDutSetup.PerformClick()
        s.optTriggerMILATRO.PerformClick()
        s.cboDutSetup.SelectedIndex = 0
        s.chkDutEnableRs232.Checked = True
        s.cboDutBaudRate.Text = "9600"
        s.txtDutCommand.Text = "mode cut" & vbLf & "power 40"
        s.imgEditOk.PerformClick()
        PickFile("seqed_lines.seq", 1)
        s.imgSaveSequence.PerformClick()
        ' With the step on a single line the file has four lines; each bare vbLf written through
        ' unchanged would add one more.
        Assert.Equal(4, File.ReadAllLines(Folder & "Configuration/seqed_lines.seq").Length)

        PickFile("seqed_lines.seq", 0)
        s.imgLoadSequence.PerformClick()
        EditStep(s, 0)
        ' After the reload both texts come back with vbCrLf line breaks, whatever break was typed.
        Assert.Equal({"Connect" & vbCrLf & "the DUT", "mode cut" & vbCrLf & "power 40"}, {s.txtInstructions.Text, s.txtDutCommand.Text})
        s.imgEditCancel.PerformClick()
        Assert.Empty(Unexpected)
    End Sub

    <Fact>
    Public Sub CqmStepsManualAndAutomaticKeepTheirSetupWhenEditedAgain()
        Dim s As frmAutoSequence = NewSequence()
        ' Manual: the operator sets 75 ohms and may change it.
        AddStep(s, 3)
        s.imgStepSetup.PerformClick()
        Enter(s.imgCqm, "75")
        s.chkAllowEdit.Checked = True
        s.imgEditOk.PerformClick()
        Dim f() As String = Fields(s, 0)
        ' A manual CQM step stores the 75 ohms entered in field 3 and the Allow Edit check as "1"
        ' in field 4.
        Assert.Equal({"3", "75", "1", "0"}, {f(0), f(3), f(4), f(5)})
        Assert.Equal("75 Ohms", s.AdvancedList1.DataRows(0).StringData(2))

        ' Automatic list, with the generator's CQM read by commands set up by hand.
        AddStep(s, 3)
        s.imgStepSetup.PerformClick()
        s.optCqmAuto.PerformClick()
        s.TabControl1.SelectedIndex = 2
        Enter(s.imgCqmAutoAddLoad, "130")
        ' The loads go in as 130 then 120 but are stored sorted, "120,130" in field 13, and the
        ' row shows the first, "120 Ohms".
        Enter(s.imgCqmAutoAddLoad, "120")
        s.optCqmAutoListAlarm.Checked = True
        s.TabControl1.SelectedIndex = 3
        s.optCqmDetectMilatro.PerformClick()
        s.cboCqmDutSetup.SelectedIndex = 0
        s.cboCqmBaudRate.Text = "19200"
        s.txtCqmDutCommands.Text = "rem.status" & vbCrLf & "read"
        s.chkCqmAutoCapture.Checked = True
        s.imgEditOk.PerformClick()
        f = Fields(s, 1)
        ' Field 5 is "3" for this automatic list, against "0" for the manual step above and "2"
        ' for the automatic steps below.
        Assert.Equal({"3", "120,130", "1", "1,0,0", "19200", "0,1"}, {f(5), f(13), f(14), f(20), f(22), f(25)})
        ' Field 23 is split on Chr(3) and its first part holds the typed commands joined with
        ' Chr(2).
        Assert.Equal("rem.status" & Chr(2) & "read", Split(f(23), Chr(3))(0))
        Assert.Equal("120 Ohms", s.AdvancedList1.DataRows(1).StringData(2))

        ' Automatic steps, set up with other commands.
        AddStep(s, 3)
        s.imgStepSetup.PerformClick()
        s.optCqmAuto.PerformClick()
        s.TabControl1.SelectedIndex = 1
        Enter(s.imgCqmAutoStepStart, "110")
        s.TabControl1.SelectedIndex = 3
        s.optCqmDetectMilatro.PerformClick()
        s.cboCqmBaudRate.Text = "9600"
        s.txtCqmDutCommands.Text = "other"
        s.imgEditOk.PerformClick()
        ' The step start of 110 goes to field 7 and is also what the row shows.
        Assert.Equal({"2", "110"}, {Fields(s, 2)(5), Fields(s, 2)(7)})
        Assert.Equal("110 Ohms", s.AdvancedList1.DataRows(2).StringData(2))

        Dim second As String = s.AutoSequence(1)
        EditStep(s, 1)
        ' The third step left the editor on 9600 and "other", so reopening step 1 must bring back
        ' its own baud rate and commands, with the lines rejoined by vbCrLf.
        Assert.Equal({"19200", "rem.status" & vbCrLf & "read"}, {s.cboCqmBaudRate.Text, s.txtCqmDutCommands.Text})
        s.imgEditOk.PerformClick()
        Assert.Equal(second, s.AutoSequence(1))
        Assert.Empty(Unexpected)
    End Sub

    <Fact>
    Public Sub StepsAreInsertedCopiedAndDeletedWhereChosen()
        Dim s As frmAutoSequence = NewSequence()
        For t As Integer = 0 To 2
            AddStep(s, t)
            s.txtTitle.Text = "Title " & t
            s.imgEditOk.PerformClick()
        Next
        Dim steps() As String = CType(s.AutoSequence.Clone(), String())

        ' Copy the first step: the copy goes right after it.
        s.AdvancedList1.ActiveRowIndex = 0
        s.imgCopyStep.PerformClick()
        ' Copy preselects Insert After, and its OK inserts the copy straight away without opening
        ' the step editor.
        Assert.True(s.optInsertAfter.Checked)
        s.imgInsertOk.PerformClick()
        Assert.False(s.pnlStepConfig.Visible)
        Assert.Equal({steps(0), steps(0), steps(1), steps(2)}, s.AutoSequence)

        ' A new step before the third one opens in the editor.
        s.AdvancedList1.ActiveRowIndex = 2
        s.imgInsertStep.PerformClick()
        s.optInsertBefore.Checked = True
        ' A new step opens in the editor, and Cancel there still leaves the new blank step in the
        ' list, of type 0.
        s.imgInsertOk.PerformClick()
        Assert.True(s.pnlStepConfig.Visible)
        s.imgEditCancel.PerformClick()
        Assert.Equal(5, s.AutoSequence.Length)
        Assert.Equal({steps(1), steps(2)}, {s.AutoSequence(3), s.AutoSequence(4)})
        Assert.Equal("0", Fields(s, 2)(0))

        ' Deleting the copy and the new step gives the sequence back, numbered again.
        s.AdvancedList1.ActiveRowIndex = 1
        ' Trace: after the copy and the insert the list is s0, copy, new, s1, s2; deleting index 1
        ' removes the copy and moves the new step to 1, so the second delete at 1 leaves s0, s1,
        ' s2.
        s.imgDeleteStep.PerformClick()
        s.AdvancedList1.ActiveRowIndex = 1
        s.imgDeleteStep.PerformClick()
        Assert.Equal(steps, s.AutoSequence)
        ' Rows are read back as "Step n" plus title, so renumbering after each change can be
        ' checked.
        Dim labels As Func(Of String()) = Function() s.AdvancedList1.DataRows.Select(Function(r) r.StringData(0) & " " & r.StringData(1)).ToArray()
        Assert.Equal({"Step 1 Title 0", "Step 2 Title 1", "Step 3 Title 2"}, labels())

        ' A copy of the last step is numbered after it, and an edit of it leaves the other rows' titles.
        s.AdvancedList1.ActiveRowIndex = 2
        s.imgCopyStep.PerformClick()
        s.imgInsertOk.PerformClick()
        ' A copy of the last step takes the next number, 4, and keeps the copied title until it is
        ' edited.
        Assert.Equal({"Step 1 Title 0", "Step 2 Title 1", "Step 3 Title 2", "Step 4 Title 2"}, labels())
        EditStep(s, 3)
        s.txtTitle.Text = "Title 3"
        s.imgEditOk.PerformClick()
        Assert.Equal({"Step 1 Title 0", "Step 2 Title 1", "Step 3 Title 2", "Step 4 Title 3"}, labels())
        Assert.Empty(Unexpected)
    End Sub

    <Fact>
    Public Sub ASecureSequenceIsSavedReadOnlyAndOpensLocked()
        ' Removing clears the read-only attribute a previous run left, so the save can write the
        ' file again.
        Remove("Configuration/seqed_secure.seq")
        Dim s As frmAutoSequence = NewSequence()
        AddStep(s, 0)
        s.imgEditOk.PerformClick()
        PickFile("seqed_secure.seq", 2)
        s.imgSaveSequence.PerformClick()
        Assert.True(New FileInfo(Folder & "Configuration/seqed_secure.seq").IsReadOnly)
        ' Right after a secure save the editor hides both the edit and save buttons.
        Assert.False(s.imgEditStep.Visible Or s.imgSaveSequence.Visible)

        s.cmdMain.PerformClick()
        s.imgMenuNewSequence.PerformClick()
        ' A new sequence shows the edit button again, so the lock belongs to the sequence and not
        ' to the editor.
        Assert.True(s.imgEditStep.Visible)
        PickFile("seqed_secure.seq", 1)
        s.imgLoadSequence.PerformClick()
        Assert.Equal(1, s.AutoSequence.Length)
        ' Opened through the other filter, the file still loads locked, with every button that
        ' changes or saves the sequence hidden.
        Assert.False(s.imgEditStep.Visible Or s.imgDeleteStep.Visible Or s.imgInsertStep.Visible Or s.imgCopyStep.Visible Or s.imgSaveSequence.Visible)
        Assert.Empty(Unexpected)
    End Sub

    <Fact>
    Public Sub OpenedStepsShowTheirOwnSettingsAndOldShortStepsKeepTheirFields()
        Remove("Configuration/seqed_rows.seq")
        Dim s As frmAutoSequence = NewSequence()
        AddStep(s, 2)
        ' Steps by number make the load curve row show "20 Steps Total".
        s.optStepByNum.Checked = True
        s.imgEditOk.PerformClick()
        AddStep(s, 3)
        s.imgStepSetup.PerformClick()
        s.optCqmAuto.PerformClick()
        s.TabControl1.SelectedIndex = 1
        s.imgEditOk.PerformClick()
        ' The editor's options now differ from both steps.
        AddStep(s, 2)
        s.imgEditOk.PerformClick()
        AddStep(s, 3)
        s.imgEditOk.PerformClick()
        Dim rows As New List(Of String)
        For Each r As Resco.Controls.AdvancedList.Row In s.AdvancedList1.DataRows
            rows.Add(Join(r.StringData, "|"))
        Next
        PickFile("seqed_rows.seq", 1)
        s.imgSaveSequence.PerformClick()
        PickFile("seqed_rows.seq", 0)
        s.imgLoadSequence.PerformClick()
        Assert.Equal("20 Steps Total", s.AdvancedList1.DataRows(0).StringData(3))
        Assert.Equal("120 Ohms", s.AdvancedList1.DataRows(1).StringData(2))
        For i As Integer = 0 To 3
            Assert.Equal(rows(i), Join(s.AdvancedList1.DataRows(i).StringData, "|"))
        Next

        ' A file of the older layout: no Versions line, a step of three fields.
        File.WriteAllText(Folder & "Configuration/seqed_rows.seq", "BRIRODOR-2400 AutoSequence Program" & vbCrLf & "0" & vbCrLf & _
                          "0" & Chr(1) & "Old step" & Chr(1) & "Connect the DUT" & vbCrLf)
        PickFile("seqed_rows.seq", 0)
        s.imgLoadSequence.PerformClick()
        Dim f() As String = Fields(s, 0)
        Assert.Equal(30, f.Length)
        ' The three old fields keep their places, and field 25 is filled as "0,0".
        Assert.Equal({"Old step", "Connect the DUT", "0,0"}, {f(1), f(2), f(25)})
        Assert.Equal("Connect the DUT", s.AdvancedList1.DataRows(0).StringData(2))

        ' Older steps with a one-value trigger field open for editing: a load curve triggered by
        ' hand, edited after a step set up by model, and a CQM step with its DUT set up by hand.
        AddStep(s, 2)
        s.imgEditOk.PerformClick()
        AddStep(s, 3)
        s.imgEditOk.PerformClick()
        Dim curve() As String = Fields(s, 1), cqm() As String = Fields(s, 2)
        ' The arrays from Split are changed in place: the by-model value is joined first, then
        ' field 20 is set to the one-value forms before the other two steps are joined.
        curve(20) = "2,0,0,0,0"
        Dim byModel As String = Join(curve, Chr(1))
        curve(20) = "0"
        cqm(20) = "1"
        File.WriteAllText(Folder & "Configuration/seqed_rows.seq", "BRIRODOR-2400 AutoSequence Program" & vbCrLf & "2" & vbCrLf & _
                          byModel & vbCrLf & Join(curve, Chr(1)) & vbCrLf & Join(cqm, Chr(1)) & vbCrLf)
        PickFile("seqed_rows.seq", 0)
        s.imgLoadSequence.PerformClick()
        EditStep(s, 0)
        ' The three assertions show that the one-value trigger field still opens the matching
        ' option in the editor.
        Assert.Equal(1, s.cboDutSetup.SelectedIndex)
        s.imgEditCancel.PerformClick()
        EditStep(s, 1)
        Assert.True(s.optTriggerManual.Checked)
        s.imgEditCancel.PerformClick()
        EditStep(s, 2)
        Assert.True(s.optCqmDetectMilatro.Checked)
        s.imgEditCancel.PerformClick()
        Assert.Empty(Unexpected)
    End Sub

    <Fact>
    Public Sub ASequenceOfEveryStepTypeIsSavedAsAPdfReport()
        Remove("Configuration/seqed_report.pdf")
        Dim s As frmAutoSequence = NewSequence()
        For t As Integer = 0 To 3
            AddStep(s, t)
            s.imgEditOk.PerformClick()
        Next
        PickFile("seqed_report.pdf", 0)
        s.imgSaveSequence.PerformClick()
        ' A PDF file starts with the bytes "%PDF", so reading its first four characters shows a
        ' report was written, not a sequence file.
        Assert.Equal("%PDF", Left(File.ReadAllText(Folder & "Configuration/seqed_report.pdf"), 4))
        Assert.Empty(Unexpected)
    End Sub

    <Fact>
    Public Sub ASavedResultsFileIsReadIntoTheRunner()
        ' A results file of the older layout, without a Versions line, ending in the signature image.
        Dim first(29) As String, second(29) As String
        first(0) = "0" : first(1) = "First" : first(20) = "0,0,0,0,0" : first(25) = "0,0"
        second(0) = "0" : second(1) = "Second" : second(20) = "0,0,0,0,0" : second(25) = "0,0"
        Dim steps() As String = {Join(first, Chr(1)), Join(second, Chr(1))}
        Dim lines() As String = {"BRIRODOR-2400 AutoSequence Results", "1", "True" & Chr(1) & "note 1", "False" & Chr(1) & "note 2", _
                                 steps(0), steps(1), "ID-1", "Maker", "Model", "SN-7", "Tester"}
        Dim text As String = Join(lines, vbCrLf) & vbCrLf
        ' The last header line holds the byte offset where the image starts, and that offset
        ' counts its own digits, so it is iterated until stable: text of 100 characters gives 104,
        ' then 105, and 105 holds.
        Dim offset As Integer = text.Length + 4
        Do Until (text & offset & vbCrLf).Length = offset
            offset = (text & offset & vbCrLf).Length
        Loop
        Dim image As New MemoryStream
        Using b As New Drawing.Bitmap(8, 4)
            b.Save(image, Drawing.Imaging.ImageFormat.Png)
        End Using
        Using f As New FileStream(Folder & "Data/seqed_results.tst", FileMode.Create)
            ' ASCII encodes one byte per character, so the string length found above equals the
            ' byte offset of the PNG that follows.
            Dim head() As Byte = System.Text.Encoding.ASCII.GetBytes(text & offset & vbCrLf)
            f.Write(head, 0, head.Length)
            image.WriteTo(f)
        End Using

        ' Results are loaded from the menu without a new sequence first, and the file is written
        ' with FileMode.Create, so a leftover copy from an earlier run is overwritten.
        Dim s As frmAutoSequence = Editor()
        PickFile("seqed_results.tst")
        s.imgMenuLoadResults.PerformClick()
        Dim run As frmRunSequence = Program.Main().fRunSequence
        ' Loading results opens the runner on its complete panel, with the steps and each result
        ' line as they were written.
        Assert.True(run.Visible And run.pnlComplete.Visible)
        Assert.Equal("seqed_results", s.lblSequenceName.Text)
        Assert.Equal(steps, s.AutoSequence)
        Assert.Equal("False" & Chr(1) & "note 2", run.AutoSequenceResults(1))
        Assert.Equal("SN-7", Program.Main().fDutInfo.txtDutSerialNum.Text)
        ' The signature image is read from the recorded offset, and its 8-pixel width shows the
        ' bytes after the header were decoded as the PNG.
        Assert.Equal(8, Program.Main().fDutInfo.pctDutSignature.Image.Width)
        Assert.Empty(Unexpected)
    End Sub
End Class
