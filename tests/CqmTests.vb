''' <summary>
''' The CQM screen reached from the main screen's CQM button: manual test, the CQM AutoSequence
''' editor, its .cqm files and its run, and the way back to the menu and to main.
''' </summary>
Public Class CqmTests

    ' The tests' own sequence file, in the program's style of path (MONO_IOMAP).
    Private Const CqmFile As String = "\Hard Disk\BRIRODOR-2400\Configuration\cqmtests.cqm"

    ''' <summary>
    ''' Each click is followed by a pump, so the next step sees what the click did, including any
    ''' dialog it opened.
    ''' </summary>
    Private Shared Sub Tap(ByVal button As Object)
        button.PerformClick()
        Program.Pump(20)
    End Sub

    ' The analyzer stand-in's load before a test, put back after it.
    Private Shared LoadBefore, OpenBefore As String

    ''' <summary>Opens the CQM screen with the main screen's CQM button, once main takes taps again.</summary>
    Private Shared Function OpenScreen() As frmCQM
        Dim main As frmMain = Program.Main()
        ' Leave returns to main with tmrDebounce running. Until it stops, main ignores a tap, so
        ' the CQM button would do nothing.
        Do While main.tmrDebounce.Enabled
            Program.Pump(100)
        Loop
        ' These values are kept in shared fields so that Leave can restore them whichever test
        ' opened the screen.
        LoadBefore = main.BrirodorWrite("conf:load:val?")
        OpenBefore = main.BrirodorWrite("conf:copen?")
        Tap(main.imgCqm)
        Assert.True(main.fCqmScreen.Visible)
        Return main.fCqmScreen
    End Function

    ''' <summary>Back to the CQM menu and on to main, leaving the screen hidden.</summary>
    Private Shared Sub Leave(ByVal cqm As frmCQM)
        Dim main As frmMain = Program.Main()
        ' From a sub-panel, the first cmdMain returns to the CQM menu and the second goes on to
        ' main. On the menu, one tap is enough.
        If Not cqm.pnlCQMMenu.Visible Then Tap(cqm.cmdMain)
        Assert.True(cqm.pnlCQMMenu.Visible)
        Tap(cqm.cmdMain)
        ' SystemMode 0 and a running debounce show that main has taken over again.
        Assert.Equal(0, main.SystemMode)
        Assert.True(main.tmrDebounce.Enabled)
        Program.Pump(600)
        cqm.Hide()
        ' The saved load is in tenths (as read), while the write takes ohms, hence the division by
        ' 10.
        main.BrirodorWrite("conf:load:val " & Val(LoadBefore) / 10)
        main.BrirodorWrite("conf:copen " & OpenBefore)
    End Sub

    ''' <summary>Answers the number pad the next tap opens by keying value and Enter.</summary>
    Private Shared Sub Pad(ByVal value As String)
        ' The handler is registered for the next frmNumpadDialog shown, so Pad must be called
        ' before the tap that opens the pad, as in Pad("200") : Tap(cqm.imgCqm).
        Program.WhenShown(Of frmNumpadDialog)(Sub(p)
                                                  ' Clear goes first, so the digits are not appended
                                                  ' to a value left in the pad.
                                                  Tap(p.imgNumPadClear)
                                                  Dim keys() As Object = {p.imgNumPad0, p.imgNumPad1, p.imgNumPad2, p.imgNumPad3, p.imgNumPad4, _
                                                                          p.imgNumPad5, p.imgNumPad6, p.imgNumPad7, p.imgNumPad8, p.imgNumPad9}
                                                  For Each c As Char In value
                                                      ' Val of a digit character indexes its key: "5" taps
                                                      ' imgNumPad5. A value may contain only digits.
                                                      Tap(keys(Val(c)))
                                                  Next
                                                  Tap(p.imgNumPadEnter)
                                              End Sub)
    End Sub

    ''' <summary>Answers the message box the next tap opens with one of its buttons; returns its text.</summary>
    Private Shared Function Box(ByVal button As Func(Of GalveviaMessageBox, Object)) As Func(Of String)
        ' The message text is captured when the box appears. The returned function reads it after
        ' the tap, and calling it before the box shows gives Nothing.
        Dim text As String = Nothing
        Program.WhenShown(Of GalveviaMessageBox)(Sub(b)
                                                     text = b.txtMessage.Text
                                                     Tap(button(b))
                                                 End Sub)
        Return Function() text
    End Function

    ''' <summary>The load the analyzer stand-in holds, in ohms.</summary>
    Private Shared Function Load() As Double
        ' "1890" tenths reads as 189 ohms.
        Return Val(Program.Main().BrirodorWrite("conf:load:val?")) / 10
    End Function

    Private Shared Function IsOpen() As Boolean
        ' conf:copen? answers "YES" while the circuit is open.
        Return Program.Main().BrirodorWrite("conf:copen?") = "YES"
    End Function

    ''' <summary>The steps as "instructions=ohms=allow-edit" and the list rows as "label|text|value".</summary>
    Private Shared Function Steps(ByVal cqm As frmCQM) As String
        Dim s As String = ""
        For Each st As String In cqm.AutoSequence
            ' Each AutoSequence entry holds instructions, ohms and the allow-edit flag separated
            ' by Chr(1). The flag is stored as 0 or 1, and an open-circuit step stores "Open" as
            ' its ohms.
            Dim f() As String = Split(st, Chr(1))
            s &= f(0) & "=" & f(1) & "=" & f(2) & ";"
        Next
        Return s
    End Function

    Private Shared Function Rows(ByVal cqm As frmCQM) As String
        Dim s As String = ""
        ' Each list row has three string columns: the step label, the instructions and the load
        ' text.
        For Each r As Resco.Controls.AdvancedList.Row In cqm.AdvancedList1.DataRows
            s &= r.StringData(0) & "|" & r.StringData(1) & "|" & r.StringData(2) & ";"
        Next
        Return s
    End Function

    ''' <summary>Opens the AutoSequence editor from the menu and starts a new, empty sequence.</summary>
    Private Shared Function NewSequence() As frmCQM
        Dim cqm As frmCQM = OpenScreen()
        Tap(cqm.imgCqmAutoSequence)
        Assert.True(cqm.pnlCqmAutoSequence.Visible)
        ' New asks before discarding the current sequence, so the answer Yes is registered before
        ' the tap.
        Box(Function(b) b.imgYes)
        Tap(cqm.imgNewSequence)
        Assert.Equal(0, cqm.AdvancedList1.DataRows.Count)
        Return cqm
    End Function

    ''' <summary>Adds a step where the insert panel's option says and fills it in the step editor.</summary>
    Private Shared Sub AddStep(ByVal cqm As frmCQM, ByVal where As RadioButton, ByVal text As String, ByVal ohms As String, ByVal allowEdit As Boolean)
        Tap(cqm.imgInsertStep)
        where.PerformClick()
        Assert.True(where.Checked)
        ' OK on the insert panel adds the step at the chosen place and opens the step editor for
        ' it.
        Tap(cqm.imgInsertOk)
        Assert.True(cqm.pnlSetupCqmStep.Visible)
        cqm.txtInstructions.Text = text
        ' "Open" chooses the open-circuit button instead of a keyed value.
        If ohms = "Open" Then
            Tap(cqm.imgCqmSetupOpen)
        Else
            ' The pad answer is registered first, because tapping imgCqmSetup opens the pad.
            Pad(ohms)
            Tap(cqm.imgCqmSetup)
        End If
        cqm.chkAllowEdit.Checked = allowEdit
        Tap(cqm.imgEditOk)
        Assert.False(cqm.pnlSetupCqmStep.Visible)
    End Sub

    ''' <summary>A new three-step sequence (the second lets the user change the load), started.</summary>
    Private Shared Function StartRun() As frmCQM
        Dim cqm As frmCQM = NewSequence()
        AddStep(cqm, cqm.optInsertEnd, "Set the REM to green", "120", False)
        AddStep(cqm, cqm.optInsertEnd, "Raise the load until the alarm", "130", True)
        AddStep(cqm, cqm.optInsertEnd, "Open the circuit", "Open", False)
        ' Starting a run shows frmDutInfo first, and Done is its answer.
        Program.WhenShown(Of frmDutInfo)(Sub(d) Tap(d.imgDone))
        Tap(cqm.imgStartAutoSequence)
        Assert.True(cqm.pnlRunSequence.Visible)
        Return cqm
    End Function

    ' The file dialog: a name typed on the keypad for a save, a file picked from the list to open.
    Private Shared Sub SaveAs(ByVal d As frmLoadSave, ByVal name As String)
        Program.WhenShown(Of frmKeypadDialog)(Sub(k)
                                                  k.txtKeyPad.Text = name
                                                  Tap(k.imgNumPadEnter)
                                              End Sub)
        ' The file-name box is tapped through Program.Tap, not through Tap's PerformClick, and the
        ' keypad it opens is answered with the name.
        Program.Tap(d.txtFileName)
        Tap(d.imgOK)
    End Sub

    Private Shared Sub OpenFile(ByVal d As frmLoadSave, ByVal name As String)
        ' The item is chosen by its text, which includes the .cqm extension, unlike the name typed
        ' when saving.
        d.lstFiles.SelectedItem = name
        Tap(d.imgOK)
    End Sub

    <Fact>
    Public Sub ManualTestSetsTheAnalyzerLoad()
        Dim cqm As frmCQM = OpenScreen()
        Tap(cqm.imgManualCQM)
        Assert.True(cqm.pnlManualCQM.Visible)
        Pad("200") : Tap(cqm.imgCqm)
        Assert.Equal(200, Load())
        ' The ohms step becomes 10: Up gives 200+10 = 210, and two Downs give 190.
        Pad("10") : Tap(cqm.imgOhmsChange)
        Tap(cqm.imgOhmsUp)
        Assert.Equal(210, Load())
        Tap(cqm.imgOhmsDown) : Tap(cqm.imgOhmsDown)
        Assert.Equal(190, Load())
        ' A 5% step from 190 gives 199.5, read back as 199 because the half ohm is dropped. Down
        ' then gives 199*0.95 = 189.05, read as 189.
        Pad("5") : Tap(cqm.imgPercentChange)
        Tap(cqm.imgPercentUp)
        Assert.Equal(199, Load())
        Tap(cqm.imgPercentDn)
        Assert.Equal(189, Load())
        ' While open, imgCqm shows "Open" and the button offers "Close Circuit". Closing brings
        ' back the 189 ohms that were held before.
        Tap(cqm.imgOpenCqm)
        Assert.True(IsOpen())
        Assert.Equal("Open", cqm.imgCqm.TextDefault)
        Assert.Equal("Close Circuit", cqm.imgOpenCqm.TextDefault)
        Tap(cqm.imgOpenCqm)
        Assert.Equal(189, Load())
        Assert.Equal("Open Circuit", cqm.imgOpenCqm.TextDefault)
        Tap(cqm.imgZero)
        Assert.Equal(0, Load())
        Leave(cqm)
    End Sub

    <Fact>
    Public Sub EditorAddsEditsAndDeletesSteps()
        Dim cqm As frmCQM = NewSequence()
        Assert.Equal("", cqm.lblSequenceName.Text)
        AddStep(cqm, cqm.optInsertEnd, "B", "60", False)
        AddStep(cqm, cqm.optInsertBeginning, "A", "30", False)
        ' ActiveRowIndex picks the row that Before and After refer to. The list grows [B], then
        ' [A,B]. Row 1 is B, so C goes before it: [A,C,B]. Row 0 is A, so D goes after it:
        ' [A,D,C,B].
        cqm.AdvancedList1.ActiveRowIndex = 1
        AddStep(cqm, cqm.optInsertBefore, "C", "Open", False)
        cqm.AdvancedList1.ActiveRowIndex = 0
        AddStep(cqm, cqm.optInsertAfter, "D", "500", True)
        Assert.Equal("A=30=0;D=500=1;C=Open=0;B=60=0;", Steps(cqm))

        ' A step added and left unedited shows the default step, not the text of the step before.
        Tap(cqm.imgInsertStep)
        cqm.optInsertEnd.PerformClick()
        Tap(cqm.imgInsertOk)
        ' A step cancelled in the editor stays in the list with empty text, 120 ohms and
        ' allow-edit set, as the later Steps string "=120=1" shows.
        Tap(cqm.imgEditCancel)
        ' A row shows "Step n", the instructions followed by a space, and either "n Ohms" or
        ' "Open".
        Assert.Equal("Step 1|A |30 Ohms;Step 2|D |500 Ohms;Step 3|C |Open;Step 4|B |60 Ohms;Step 5| |120 Ohms;", Rows(cqm))

        ' Row 2 is C, an open-circuit step. The editor opens with its text and with the Open
        ' button checked, and keying 45 ohms clears that check.
        cqm.AdvancedList1.ActiveRowIndex = 2
        Tap(cqm.imgEditStep)
        Assert.Equal("C", cqm.txtInstructions.Text)
        Assert.True(cqm.imgCqmSetupOpen.Checked)
        cqm.txtInstructions.Text = "C2"
        Pad("45") : Tap(cqm.imgCqmSetup)
        Assert.False(cqm.imgCqmSetupOpen.Checked)
        Tap(cqm.imgEditOk)

        ' Row 1 is D. Deleting it renumbers the remaining steps from 1.
        cqm.AdvancedList1.ActiveRowIndex = 1
        Tap(cqm.imgDeleteStep)
        Assert.Equal("A=30=0;C2=45=0;B=60=0;=120=1;", Steps(cqm))
        Assert.Equal("Step 1|A |30 Ohms;Step 2|C2 |45 Ohms;Step 3|B |60 Ohms;Step 4| |120 Ohms;", Rows(cqm))
        Leave(cqm)
    End Sub

    <Fact>
    Public Sub SavedCqmOpensBackToTheSameSteps()
        ' Any file from an earlier run is removed first, so the save cannot meet an existing file.
        File.Delete(CqmFile)
        Dim cqm As frmCQM = NewSequence()
        ' The line feed inside the instructions comes back after the load as CR LF, as the
        ' comparison below expects.
        AddStep(cqm, cqm.optInsertEnd, "Connect the DUT to the analyzer's return electrode input" & vbLf & "REM green", "120", True)
        AddStep(cqm, cqm.optInsertEnd, "Open it", "Open", False)
        Dim saved As String = Steps(cqm), shown As String = Rows(cqm)
        Program.WhenShown(Of frmLoadSave)(Sub(d) SaveAs(d, "cqmtests"))
        Tap(cqm.imgSaveSequence)
        ' These two steps, one of whose instructions hold a line break, must give a file of five
        ' lines.
        Assert.Equal(5, File.ReadAllLines(CqmFile).Length)
        ' The sequence label shows the saved name without its extension.
        Assert.Equal("cqmtests", cqm.lblSequenceName.Text)

        Box(Function(b) b.imgYes)
        Tap(cqm.imgNewSequence)
        Program.WhenShown(Of frmLoadSave)(Sub(d) OpenFile(d, "cqmtests.cqm"))
        Tap(cqm.imgLoadSequence)
        Assert.Equal(Replace(saved, vbLf, vbCrLf), Steps(cqm))
        Assert.Equal(shown, Rows(cqm))
        Assert.Equal("cqmtests", cqm.lblSequenceName.Text)
        File.Delete(CqmFile)
        Leave(cqm)
    End Sub

    <Fact>
    Public Sub RunRecordsPassOrFailPerStep()
        Dim cqm As frmCQM = StartRun()
        Assert.Equal("Step 1/3", cqm.lblCqmStepNum.Text)
        Assert.Equal("Set the REM to green", cqm.txtRunCqmInstructions.Text)
        ' Starting applies step 1 at once: 120 ohms with the circuit closed. The allow-edit panel
        ' stays hidden because this step does not allow editing.
        Assert.Equal(120, Load())
        Assert.False(IsOpen())
        Assert.False(cqm.pnlAllowUserEdit.Visible)

        ' Next needs a verdict.
        Dim said As Func(Of String) = Box(Function(b) b.imgOKonly)
        Tap(cqm.imgNextStep)
        Assert.Contains("passed or failed", said())
        Assert.Equal("Step 1/3", cqm.lblCqmStepNum.Text)

        Tap(cqm.chkStepPass)
        Tap(cqm.imgNextStep)
        Assert.Equal("Step 2/3", cqm.lblCqmStepNum.Text)
        Assert.Equal(130, Load())
        Assert.True(cqm.pnlAllowUserEdit.Visible)
        ' Step 2 allows editing, so its panel shows, and Up moves the load from 130 to 131.
        Tap(cqm.imgRunOhmsUp)
        Assert.Equal(131, Load())
        Tap(cqm.chkStepFail)
        Tap(cqm.imgNextStep)
        Assert.Equal("Step 3/3", cqm.lblCqmStepNum.Text)
        ' Step 3 is an open-circuit step. On the last step the abort button reads "Exit".
        Assert.True(IsOpen())
        Assert.Equal("Exit", cqm.imgAbortSequence.TextDefault)
        said = Box(Function(b) b.imgOKonly)
        ' Ticking Pass on the last step finishes the run and announces it at once, with no Next.
        Tap(cqm.chkStepPass)
        Assert.Contains("Test Complete!", said())

        ' Previous brings back each step's recorded verdict: Fail for step 2 and Pass for step 1.
        Tap(cqm.imgPrevious)
        Assert.Equal("Step 2/3", cqm.lblCqmStepNum.Text)
        Assert.True(cqm.chkStepFail.Checked)
        Assert.False(cqm.chkStepPass.Checked)
        Tap(cqm.imgPrevious)
        Assert.True(cqm.chkStepPass.Checked)
        Assert.False(cqm.chkStepFail.Checked)
        ' Going forward again keeps step 3's Pass.
        Tap(cqm.imgNextStep)
        Tap(cqm.imgNextStep)
        Assert.True(cqm.chkStepPass.Checked)

        ' Exit on the last step needs no confirmation, so no box answer is registered, unlike the
        ' abort on a middle step below.
        Tap(cqm.imgAbortSequence)
        Assert.False(cqm.pnlRunSequence.Visible)
        Assert.True(cqm.pnlCqmAutoSequence.Visible)
        Leave(cqm)
    End Sub

    <Fact>
    Public Sub AbortAsksFirstOnAMiddleStep()
        Dim cqm As frmCQM = StartRun()
        ' No keeps the run going. Only Yes ends it.
        Box(Function(b) b.imgNo)
        Tap(cqm.imgAbortSequence)
        Assert.True(cqm.pnlRunSequence.Visible)
        Box(Function(b) b.imgYes)
        Tap(cqm.imgAbortSequence)
        Assert.False(cqm.pnlRunSequence.Visible)
        Leave(cqm)
    End Sub

    <Fact>
    Public Sub RunPanelOpensTheCircuitAgainAfterAStep()
        Dim cqm As frmCQM = StartRun()
        Tap(cqm.chkStepPass)
        Tap(cqm.imgNextStep)
        ' Each adjustment button must close the open circuit again, so the circuit is reopened
        ' after each one before the next button is tried.
        Tap(cqm.imgRunOpenCqm)
        Assert.Equal("Open", cqm.imgRunCqm.TextDefault)
        For Each b As Object In New Object() {cqm.imgRunOhmsUp, cqm.imgRunOhmsDown, cqm.imgRunPercentUp, cqm.imgRunPercentDown, cqm.imgRunZero}
            Tap(b)
            Assert.NotEqual("Open", cqm.imgRunCqm.TextDefault)
            Tap(cqm.imgRunOpenCqm)
            Assert.Equal("Open", cqm.imgRunCqm.TextDefault)
        Next
        ' A new ohms step leaves Open as it is, and Up then steps from the number before Open.
        Pad("5") : Tap(cqm.imgRunOhmsChange)
        Assert.Equal("Open", cqm.imgRunCqm.TextDefault)
        Assert.True(cqm.imgRunOpenCqm.Checked)
        Tap(cqm.imgRunOhmsUp)
        Assert.Equal(5, Load())
        Box(Function(b) b.imgYes)
        Tap(cqm.imgAbortSequence)
        Leave(cqm)
    End Sub

    <Fact>
    Public Sub NewLeavesNothingToRun()
        Dim cqm As frmCQM = StartRun()
        Box(Function(b) b.imgYes)
        Tap(cqm.imgAbortSequence)
        Box(Function(b) b.imgYes)
        Tap(cqm.imgNewSequence)
        ' After New, AutoSequence holds one Nothing element rather than being empty, and Start
        ' must still report an empty sequence.
        Assert.Equal(New String() {Nothing}, cqm.AutoSequence)
        Dim said As Func(Of String) = Box(Function(b) b.imgOKonly)
        Tap(cqm.imgStartAutoSequence)
        Assert.Contains("empty", said())
        Assert.False(cqm.pnlRunSequence.Visible)
        Leave(cqm)
    End Sub

    <Fact>
    Public Sub EveryPanelReturnsToTheMenu()
        Dim cqm As frmCQM = OpenScreen()
        Tap(cqm.imgRunDefaultCurve)
        Tap(cqm.cmdMain)
        Assert.True(cqm.pnlCQMMenu.Visible)
        Assert.False(cqm.pnlAutoCqm.Visible)
        Tap(cqm.imgManualCQM)
        Tap(cqm.cmdMain)
        Assert.True(cqm.pnlCQMMenu.Visible)
        Assert.False(cqm.pnlManualCQM.Visible)
        Tap(cqm.imgCqmAutoSequence)
        ' cmdMain from the insert panel goes straight to the menu and hides both the insert panel
        ' and the editor beneath it.
        Tap(cqm.imgInsertStep)
        Tap(cqm.cmdMain)
        Assert.True(cqm.pnlCQMMenu.Visible)
        Assert.False(cqm.pnlCqmAutoSequence.Visible)
        Assert.False(cqm.pnlInsertStep.Visible)
        Leave(cqm)
    End Sub

    <Fact>
    Public Sub AResistanceListOfAnotherKindIsNotRun()
        Dim cqm As frmCQM = OpenScreen()
        ' The header names a load list, not a CQM list. Opening it must show "Error Reading Load
        ' List" and stay on the menu.
        File.WriteAllLines(CqmFile, New String() {"BRIRODOR-2400 Load List", "50"})
        Program.WhenShown(Of frmLoadSave)(Sub(d) OpenFile(d, "cqmtests.cqm"))
        Dim said As Func(Of String) = Box(Function(b) b.imgOKonly)
        Tap(cqm.imgOpenCurveProfile)
        Assert.Equal("Error Reading Load List", said())
        Assert.False(cqm.pnlAutoCqm.Visible)
        Assert.True(cqm.pnlCQMMenu.Visible)
        File.Delete(CqmFile)
        Leave(cqm)
    End Sub

    <Fact>
    Public Sub AnEmptyResistanceListOpensAndItsStepsStayPut()
        Dim cqm As frmCQM = OpenScreen()
        ' A file with only the header has no entries: the panel still opens, and Previous or Next
        ' leave nothing selected (-1).
        File.WriteAllLines(CqmFile, New String() {"BRIRODOR-2400 CQM List"})
        Program.WhenShown(Of frmLoadSave)(Sub(d) OpenFile(d, "cqmtests.cqm"))
        Tap(cqm.imgOpenCurveProfile)
        Assert.True(cqm.pnlAutoCqm.Visible)
        Tap(cqm.imgStepPrevious)
        Tap(cqm.imgStepNext)
        Assert.Equal(-1, cqm.lstAutoCQM.SelectedIndex)
        File.Delete(CqmFile)
        Leave(cqm)
    End Sub

End Class
