''' <summary>The measure and leakage screen (frmPower), run from the main screen against the analyzer stand-in.</summary>
Public Class PowerTests

    ''' <summary>Opens the screen as the main screen does: "Measure" (RF) or the leakage button.</summary>
    Private Shared Function Open(ByVal rf As Boolean) As frmPower
        ' The first pump lets the main screen settle before its button is pressed. The second pump
        ' gives frmPower time to come up and take its first readings, so the Visible check runs on
        ' a screen that has already appeared.
        Dim main As frmMain = Program.Main()
        Program.Pump(600)
        ' Both buttons lead to the same main.fPowerScreen. Tests pass True for the RF measure
        ' entry and False for the leakage entry, and later expect the board mode (POWER or LEAK…)
        ' that each entry sets.
        If rf Then main.cmdShowPower.PerformClick() Else main.imgLeakage.PerformClick()
        Program.Pump(1200)
        Assert.True(main.fPowerScreen.Visible)
        Return main.fPowerScreen
    End Function

    ''' <summary>Taps "Main" once the key delay is over: the screen goes and main is shown.</summary>
    Private Shared Sub BackToMain(ByVal p As frmPower)
        ' After the click, both forms are checked. If frmPower refuses to close, the test fails
        ' here instead of leaving the screen open for the next test.
        Program.Pump(600)
        p.cmdMain.PerformClick()
        Program.Pump(100)
        Assert.False(p.Visible)
        Assert.True(Global.MILATRO.My.MyProject.Forms.frmMain.Visible)
    End Sub

    ''' <summary>Taps a button after the screen's key delay, then lets a reading or two come in.</summary>
    Private Shared Sub Tap(ByVal button As Resco.Controls.OutlookControls.ImageButton, Optional ByVal wait As Integer = 1200)
        ' The 600 ms before the click covers the screen's key delay. Callers shorten the wait, to
        ' 600 for hold or 100 before opening the graph, or lengthen it, to 4000 for the tissue
        ' test, to match how long the reading or capture takes.
        Program.Pump(600)
        button.PerformClick()
        Program.Pump(wait)
    End Sub

    Private Shared Function Board(ByVal cmd As String) As String
        ' Sends one command string to the board through the main form and returns its reply as
        ' text. Queries ending in "?" are compared as strings (for example "2" from syst:foot?),
        ' while set commands such as "conf:disp:aver slow" ignore the reply.
        Return Program.Main().BrirodorWrite(cmd)
    End Function

    ''' <summary>Answers the next message box with OK; the box's title and text are handed back in seen.</summary>
    Private Shared Sub AnswerMessage(ByVal seen As List(Of String))
        ' The handler is registered before the tap that raises the box. Because seen receives the
        ' title first and the message second, callers read seen(1) for the message.
        Program.WhenShown(Of GalveviaMessageBox)(Sub(m)
                                                      seen.Add(m.Text)
                                                      seen.Add(m.txtMessage.Text)
                                                      m.imgOKonly.PerformClick()
                                                  End Sub)
    End Sub

    ''' <summary>Chooses a screen layout (1..6) through "Display Parameters".</summary>
    Private Shared Sub ShowScreen(ByVal p As frmPower, ByVal n As Integer)
        ' The chooser's buttons are found by name, imgScreen1 to imgScreen6, inside
        ' pnlScreenSelect. A number with no such button makes Controls return Nothing, and the
        ' click then throws.
        p.imgDisplayMode.PerformClick()
        Assert.True(p.pnlScreenSelect.Visible)
        CType(p.pnlScreenSelect.Controls("imgScreen" & n), Resco.Controls.OutlookControls.ImageButton).PerformClick()
    End Sub

    ''' <summary>
    ''' Layout 2 has two fields. Each field button opens the measurement chooser, and the choice
    ''' becomes the field's caption: imgMeasCont3 gives "Watts RMS" and imgMeasCont4 gives "mV
    ''' Peak".
    ''' </summary>
    <Fact>
    Public Sub FootSwitchTriggerShowsTheReadingsOfTheChosenSlots()
        Dim p As frmPower = Open(True)
        ShowScreen(p, 2)
        Assert.True(p.Panel2.Visible)
        p.imgS2Z1.PerformClick()
        Assert.True(p.pnlMeasureMentCont.Visible)
        p.imgMeasCont3.PerformClick()
        p.imgS2Z2.PerformClick()
        p.imgMeasCont4.PerformClick()
        Assert.Equal("Watts RMS", p.imgS2Z1.TextDefault)
        Assert.Equal("mV Peak", p.imgS2Z2.TextDefault)
        ' The configure button toggles the foot switch panel. The first press opens it, the combo
        ' is set while it is open, and the second press applies and closes it.
        p.imgFootSwitchConfigure.PerformClick()
        p.cboFootSwitchSelect.SelectedIndex = 1
        p.imgFootSwitchConfigure.PerformClick()

        Tap(p.imgFootSwitchTrigger)
        ' With select index 1 the keyed foot switch reads "2" from syst:foot?. A second Tap
        ' releases it, and the board reads "0".
        Assert.Equal("2", Board("syst:foot?"))
        ' Read:ALL? answers with a comma list. The Watts RMS field matches element 2 and the mV
        ' Peak field element 3, so the labels are compared with the reply text, not as numbers.
        Dim reading() As String = Split(Board("Read:ALL?"), ",")
        Assert.True(Val(p.lblS2Z1.Text) > 0)
        Assert.Equal(reading(2), p.lblS2Z1.Text)
        Assert.Equal(reading(3), p.lblS2Z2.Text)
        Tap(p.imgFootSwitchTrigger)
        Assert.Equal("0", Board("syst:foot?"))

        ' The field choices, the foot switch selection and layout 1 are put back before leaving,
        ' because the screen keeps its settings for the next Open.
        p.imgS2Z1.PerformClick()
        p.imgMeasCont2.PerformClick()
        p.imgS2Z2.PerformClick()
        p.imgMeasCont3.PerformClick()
        p.imgFootSwitchConfigure.PerformClick()
        p.cboFootSwitchSelect.SelectedIndex = 0
        p.imgFootSwitchConfigure.PerformClick()
        ShowScreen(p, 1)
        BackToMain(p)
    End Sub

    <Fact>
    Public Sub ThreeReadingsScreenDrawsItsValuesWhileKeyed()
        Dim p As frmPower = Open(True)
        ShowScreen(p, 3)
        Assert.True(p.Panel3.Visible)
        Tap(p.imgFootSwitchTrigger)
        ' Each of the three labels must hold a positive value and must have been painted, not just
        ' given text. The label name is passed as the assertion message.
        For Each value As Label In {p.lblS3Z1, p.lblS3Z2, p.lblS3Z3}
            Assert.True(Val(value.Text) > 0, value.Name)
            Assert.True(Program.Drawn(value), value.Name)
        Next
        Tap(p.imgFootSwitchTrigger)
        ShowScreen(p, 1)
        BackToMain(p)
    End Sub

    ''' <summary>
    ''' Keying the foot switch counts as applied power. "Main" then raises a message and the screen
    ''' stays. Once the switch is released, the exit goes through, SystemMode returns to 0 and the
    ''' switch reads "0".
    ''' </summary>
    <Fact>
    Public Sub BackToMainIsRefusedWhilePowerIsApplied()
        Dim p As frmPower = Open(True)
        Tap(p.imgFootSwitchTrigger)
        Dim seen As New List(Of String)
        AnswerMessage(seen)
        p.cmdMain.PerformClick()
        Assert.Equal("Can't Exit When Power Is Applied!", seen(1))
        Assert.True(p.Visible)
        Tap(p.imgFootSwitchTrigger)
        BackToMain(p)
        Assert.Equal(0, Program.Main().SystemMode)
        Assert.Equal("0", Board("syst:foot?"))
    End Sub

    <Fact>
    Public Sub AllReadingsScreensShowEveryFieldOfTheirInputMode()
        ' Layout 6 has a continuous panel, panel6Cont, whose fields 1..9 match Read:ALL? elements
        ' 0..8. It also has a pulsed panel, Panel6, with 16 fields, where field n shows element
        ' n-1: for example lblS6Z10 shows element 9 and lblS6Z16 shows element 15.
        Dim p As frmPower = Open(True)
        ShowScreen(p, 6)
        Assert.True(p.panel6Cont.Visible)
        Tap(p.imgFootSwitchTrigger)
        Dim reading() As String = Split(Board("Read:ALL?"), ",")
        Assert.Equal(reading(0), p.lblS6Z1Cont.Text)
        Assert.Equal(reading(8), p.lblS6Z9Cont.Text)
        Tap(p.imgFootSwitchTrigger)

        p.imgPulsed.PerformClick()
        Assert.True(p.pnlInputMode.Visible)
        p.imgModePulsed.PerformClick()
        Assert.Equal("PULSED", Board("conf:input:mode?"))
        Assert.True(p.Panel6.Visible)
        ' In pulsed mode the range button is hidden. Switching back to continuous below shows it
        ' again, along with the continuous panel.
        Assert.False(p.imgRange.Visible)
        Tap(p.imgFootSwitchTrigger)
        reading = Split(Board("Read:ALL?"), ",")
        Assert.Equal(reading(9), p.lblS6Z10.Text)
        Assert.Equal(reading(15), p.lblS6Z16.Text)
        For i As Integer = 1 To 16
            ' The labels are looked up by name, lblS6Z1 to lblS6Z16, so all sixteen fields must
            ' exist in Panel6 and must have been drawn.
            Assert.True(Program.Drawn(p.Panel6.Controls("lblS6Z" & i)), "lblS6Z" & i)
        Next
        Tap(p.imgFootSwitchTrigger)

        p.imgPulsed.PerformClick()
        p.imgModeContinuous.PerformClick()
        Assert.Equal("CONT", Board("conf:input:mode?"))
        Assert.True(p.imgRange.Visible)
        Assert.True(p.panel6Cont.Visible)
        ShowScreen(p, 1)
        BackToMain(p)
    End Sub

    <Fact>
    Public Sub HelpShowsTheReadingsTextAndReadingsGoOn()
        ' The help button of measurement 3 raises a box titled "Watts RMS Description" whose
        ' message is "Watts RMS". Afterwards the read timer must still run and lblS1Z1 must move
        ' off "0.0" while keyed.
        Dim p As frmPower = Open(True)
        Dim seen As New List(Of String)
        AnswerMessage(seen)
        p.imgHelpCont3.PerformClick()
        Assert.Equal({"Watts RMS Description", "Watts RMS"}, seen.ToArray())
        Tap(p.imgFootSwitchTrigger)
        Assert.True(p.tmrRead.Enabled)
        Assert.NotEqual("0.0", p.lblS1Z1.Text)
        Tap(p.imgFootSwitchTrigger)
        BackToMain(p)
    End Sub

    <Fact>
    Public Sub AveragingAndRangeAreSentAndKeptForTheNextVisit()
        ' Averaging and range go to the board at once. The board is then changed directly, behind
        ' the screen. On the next Open the screen sends its kept values again, so the board reads
        ' FAST and 100 once more.
        Dim p As frmPower = Open(True)
        p.imgAveraging.PerformClick()
        p.imgFilterFast.PerformClick()
        p.imgRange.PerformClick()
        p.imgInput100.PerformClick()
        Assert.Equal("FAST", Board("conf:disp:aver?"))
        Assert.Equal("100", Board("conf:input:range?"))
        BackToMain(p)
        Board("conf:disp:aver slow")
        Board("conf:input:range auto")

        p = Open(True)
        ' The button captions come from the form's AveragingText and InputRangeText arrays, at the
        ' indices that the FAST and 100 choices map to.
        Assert.Equal(p.AveragingText(2), p.imgAveraging.TextDefault)
        Assert.Equal(p.InputRangeText(0), p.imgRange.TextDefault)
        Assert.Equal("FAST", Board("conf:disp:aver?"))
        Assert.Equal("100", Board("conf:input:range?"))
        p.imgAveraging.PerformClick()
        p.imgFilterMedium.PerformClick()
        p.imgRange.PerformClick()
        ' Medium and Auto are restored at the end so later tests start from them.
        p.imgInputAuto.PerformClick()
        BackToMain(p)
    End Sub

    <Fact>
    Public Sub LeakageChoiceSendsItsModeCommand()
        ' Leakage 2 sends LEAK2 and disables the external option. Leakage 1a sends LEAK1A and
        ' enables it again. The chosen caption survives closing and reopening the screen.
        Dim p As frmPower = Open(False)
        p.imgLeakageSelect.PerformClick()
        Assert.True(p.pnlLeakageMode.Visible)
        p.imgLeakage2.PerformClick()
        Assert.Equal("LEAK2", Board("conf:mode?"))
        Assert.Equal("Leakage 2", p.imgLeakageSelect.TextDefault)
        Assert.False(p.optExternal.Enabled)
        BackToMain(p)

        p = Open(False)
        Assert.Equal("Leakage 2", p.imgLeakageSelect.TextDefault)
        p.imgLeakageSelect.PerformClick()
        p.imgLeakage1a.PerformClick()
        Assert.Equal("LEAK1A", Board("conf:mode?"))
        Assert.True(p.optExternal.Enabled)
        BackToMain(p)
    End Sub

    <Fact>
    Public Sub EnteringTheScreenSetsTheModeItShows()
        ' After the board is set to power directly, reopening through the leakage button sends
        ' LEAK2 again, the screen's last choice. Opening through Measure with an isolated DUT
        ' sends POWER.
        Dim p As frmPower = Open(False)
        p.imgLeakageSelect.PerformClick()
        p.imgLeakage2.PerformClick()
        BackToMain(p)
        Board("conf:mode:power")
        p = Open(False)
        Assert.Equal("LEAK2", Board("conf:mode?"))
        p.imgLeakageSelect.PerformClick()
        p.imgLeakage1a.PerformClick()
        BackToMain(p)

        p = Open(True)
        Assert.True(p.imgDutIsolated.Checked)
        Assert.Equal("POWER", Board("conf:mode?"))
        BackToMain(p)
    End Sub

    <Fact>
    Public Sub DutTypeAndFootSwitchSettingsAreKeptApart()
        ' Choosing a ground-referenced DUT puts the board in LEAK1A, even though the screen was
        ' opened through Measure; isolated gives POWER. The foot switch select and duration
        ' indices are both kept across a reopen and are reset to 0 at the end.
        Dim p As frmPower = Open(True)
        p.lblRfMeasure.PerformClick()
        Assert.True(p.pnlMeasureDutType.Visible)
        p.imgOutputGndReferenced.PerformClick()
        Assert.True(p.imgDutGndReferenced.Checked)
        Assert.Equal("LEAK1A", Board("conf:mode?"))
        p.imgFootSwitchConfigure.PerformClick()
        p.cboFootSwitchSelect.SelectedIndex = 2
        p.cboFootSwitchDuration.SelectedIndex = 1
        p.imgFootSwitchConfigure.PerformClick()
        BackToMain(p)

        p = Open(True)
        Assert.True(p.imgDutGndReferenced.Checked)
        Assert.Equal(2, p.cboFootSwitchSelect.SelectedIndex)
        Assert.Equal(1, p.cboFootSwitchDuration.SelectedIndex)
        p.imgOutputIsolated.PerformClick()
        Assert.Equal("POWER", Board("conf:mode?"))
        p.imgFootSwitchConfigure.PerformClick()
        p.cboFootSwitchSelect.SelectedIndex = 0
        p.cboFootSwitchDuration.SelectedIndex = 0
        p.imgFootSwitchConfigure.PerformClick()
        BackToMain(p)
    End Sub

    ''' <summary>Taps a load button and types ohms on the numeric pad it opens.</summary>
    Private Shared Sub EnterLoad(ByVal button As Resco.Controls.OutlookControls.ImageButton, ByVal ohms As String)
        ' The dialog handler is registered before the click that opens the pad. The pad is
        ' cleared, then each character taps imgNumPad plus that character, searched through all
        ' child controls. A character with no such button leaves Find empty, and the (0) index
        ' throws.
        Program.WhenShown(Of frmNumpadDialog)(Sub(d)
                                                  d.imgNumPadClear.PerformClick()
                                                  For Each digit As Char In ohms
                                                      CType(d.Controls.Find("imgNumPad" & digit, True)(0), Resco.Controls.OutlookControls.ImageButton).PerformClick()
                                                  Next
                                                  d.imgNumPadEnter.PerformClick()
                                              End Sub)
        button.PerformClick()
    End Sub

    <Fact>
    Public Sub TestLoadIsSetOnTheBoard()
        ' The board receives ten times the ohms typed: "500" is sent as "5000" and "200" as
        ' "2000". The load button's caption carries the plain ohms.
        Dim p As frmPower = Open(True)
        p.imgLoad.PerformClick()
        Assert.True(p.pnlLoadConfig.Visible)
        EnterLoad(p.imgIntLoad, "500")
        Assert.Equal("5000", Board("conf:load:val?"))
        Assert.Equal("INT", Board("conf:load:mode?"))
        Assert.Contains("500 Ohms", p.imgLoad.TextDefault)
        p.imgLoad.PerformClick()
        EnterLoad(p.imgIntLoad, "200")
        Assert.Equal("2000", Board("conf:load:val?"))
        BackToMain(p)
    End Sub

    <Fact>
    Public Sub CombinedLoadIsHeldTo6400Ohms()
        ' With 2000 ohms external, typing 5000 internal would exceed 6400. The box is raised and
        ' the internal load is cut to 6400 - 2000 = 4400. That value reaches the board scaled as
        ' 44000, while the external value is sent unscaled as "2000".
        Dim p As frmPower = Open(True)
        p.imgLoad.PerformClick()
        p.optIntExt.Checked = True
        EnterLoad(p.imgExtLoad, "2000")
        Dim seen As New List(Of String)
        AnswerMessage(seen)
        EnterLoad(p.imgIntLoad, "5000")
        Assert.Equal("Maximum combined load is 6400 ohms", seen(1))
        Assert.Equal("4400", p.imgIntLoad.TextDefault)
        Assert.Equal("44000", Board("conf:load:val?"))
        Assert.Equal("2000", Board("conf:load:ext?"))
        Assert.Equal("INT/EXT", Board("conf:load:mode?"))
        ' Internal 200, external 0 and the internal-only option are restored. OK then sends INT.
        EnterLoad(p.imgIntLoad, "200")
        EnterLoad(p.imgExtLoad, "0")
        p.optInternal.Checked = True
        p.imgLoadOK.PerformClick()
        Assert.Equal("INT", Board("conf:load:mode?"))
        BackToMain(p)
    End Sub

    <Fact>
    Public Sub HoldKeepsTheReadingsOfItsMoment()
        ' Hold is switched on before power is applied, and it disables averaging. The held reading
        ' stays at 0 while keyed. Releasing hold shows a live value above 0 on the next reading.
        Dim p As frmPower = Open(True)
        Tap(p.imgHold, 600)
        Assert.Equal("ON", Board("conf:hold?"))
        Assert.False(p.imgAveraging.Enabled)
        Tap(p.imgFootSwitchTrigger)
        Assert.Equal(0, Val(p.lblS1Z1.Text))
        Tap(p.imgHold)
        Assert.Equal("OFF", Board("conf:hold?"))
        Assert.True(p.imgAveraging.Enabled)
        Assert.True(Val(p.lblS1Z1.Text) > 0)
        Tap(p.imgFootSwitchTrigger)
        BackToMain(p)
    End Sub

    <Fact>
    Public Sub TestSetupShowsTheConnectionPictureOfTheMode()
        Dim p As frmPower = Open(True)
        ' The same button toggles the RF connection picture on and off.
        p.imgShowConnection.PerformClick()
        Assert.True(p.pctRfMeasure.Visible)
        p.imgShowConnection.PerformClick()
        Assert.False(p.pctRfMeasure.Visible)
        BackToMain(p)

        p = Open(False)
        p.imgLeakageSelect.PerformClick()
        p.imgLeakage3.PerformClick()
        p.imgShowConnection.PerformClick()
        ' For Leakage 3, one of two pictures may be the one shown, so either being visible passes.
        Assert.True(p.pctLeakage3.Visible OrElse p.pctLeakage3NewLB.Visible)
        p.imgShowConnection.PerformClick()
        p.imgLeakageSelect.PerformClick()
        p.imgLeakage1a.PerformClick()
        BackToMain(p)
    End Sub

    ''' <summary>The samples Read:section gives, as the graph scales them (0.1 units on the low range).</summary>
    Private Shared Function Section(ByVal first As Integer, ByVal stride As Integer) As Double()
        ' The low range is recognised by a "." in the Read:marms? reply. The same test is used
        ' inverted for unitRange further down.
        Dim low As Boolean = InStr(Board("Read:marms?"), ".") <> 0
        ' The 512 bytes hold 256 samples of two bytes each, high byte first. With stride 128 they
        ' span 256 × 128 = 32768 samples, the same count as the sample lines in the saved file.
        Dim bytes As String = Program.Main().ReadBuffer("Read:section " & first & "," & stride & "?", 512, True)
        Dim samples(255) As Double
        For i As Integer = 0 To 255
            samples(i) = Asc(Mid(bytes, i * 2 + 1, 1)) * 256 + Asc(Mid(bytes, i * 2 + 2, 1))
            ' Values above 32767 are folded to negatives. For example, bytes 255 and 254 give
            ' 65534, which becomes -2. On the low range that sample becomes -0.2.
            If samples(i) > 32767 Then samples(i) -= 65536
            If low Then samples(i) /= 10
        Next
        Return samples
    End Function

    ''' <summary>The mV column of the graph's table, row by row.</summary>
    Private Shared Function Graph(ByVal p As frmPower) As Double()
        Dim table As DataTable = p.CompactChart1.DataSource
        ' Each row's mV is converted to Double so the result compares with Section element by
        ' element.
        Return table.Rows.Cast(Of DataRow).Select(Function(r) CDbl(r("mV"))).ToArray()
    End Function

    <Fact>
    Public Sub WaveformGraphZoomsAndScrollsThroughTheCapture()
        ' Foot switch duration index 2 is set before a short keyed capture. The graph opens fully
        ' zoomed out, which is why zoom-out is disabled, and shows Section(1, 128).
        Dim p As frmPower = Open(True)
        p.imgFootSwitchConfigure.PerformClick()
        p.cboFootSwitchDuration.SelectedIndex = 2
        p.imgFootSwitchConfigure.PerformClick()
        Tap(p.imgFootSwitchTrigger, 100)
        p.imgGraph.PerformClick()
        Program.Pump(1200)
        Assert.True(p.pnlGraph.Visible)
        Assert.False(p.imgXZoomOut.Enabled)
        Assert.Equal(Section(1, 128), Graph(p))
        Assert.True(Graph(p).Max() > 0)

        ' Each zoom-in halves the stride. Seven steps take it from 128 to 1, since 2^7 = 128,
        ' after which zoom-in is disabled.
        For i As Integer = 1 To 7
            p.imgXZoomIn.PerformClick()
        Next
        Assert.False(p.imgXZoomIn.Enabled)
        Program.Pump(1200)
        Assert.Equal(Section(1, 1), Graph(p))
        ' Scrolled to the end at stride 1, the window starts at sample 1793, so its 256 samples
        ' end at 2048.
        p.hscGraphScrollX.Value = p.hscGraphScrollX.Maximum
        Program.Pump(1200)
        Assert.Equal(Section(1793, 1), Graph(p))
        For i As Integer = 1 To 7
            p.imgXZoomOut.PerformClick()
        Next
        ' Zooming all the way out again puts the scroll bar back to 0.
        Assert.Equal(0, p.hscGraphScrollX.Value)

        p.imgCloseGraph.PerformClick()
        Tap(p.imgFootSwitchTrigger)
        p.imgFootSwitchConfigure.PerformClick()
        p.cboFootSwitchDuration.SelectedIndex = 0
        p.imgFootSwitchConfigure.PerformClick()
        BackToMain(p)
    End Sub

    ''' <summary>Answers the next file dialog: the name is typed (save) or picked from the list (open).</summary>
    Private Shared Sub FileDialogAnswers(ByVal name As String, ByVal save As Boolean)
        Program.WhenShown(Of frmLoadSave)(Sub(d)
                                              ' When saving, the name is typed without an
                                              ' extension and the file appears as name.dat. When
                                              ' opening, the list item must equal the listed text,
                                              ' extension included.
                                              If save Then d.txtFileName.Text = name Else d.lstFiles.SelectedItem = name
                                              d.imgOK.PerformClick()
                                          End Sub)
    End Sub

    <Fact>
    Public Sub SavedWaveformLoadsBackToTheSameSamples()
        ' The file is removed first so the line count below reads this run's file.
        Dim file As String = "\Hard Disk\BRIRODOR-2400\Data\savedwave.dat"
        If IO.File.Exists(file) Then IO.File.Delete(file)
        Dim p As frmPower = Open(True)
        Tap(p.imgFootSwitchTrigger, 100)
        p.imgGraph.PerformClick()
        Program.Pump(1200)
        Dim live() As Double = Graph(p)
        Assert.True(live.Max() > 0)

        FileDialogAnswers("savedwave", True)
        p.imgGraphSave.PerformClick()
        Assert.Equal(3 + 32768, IO.File.ReadAllLines(file).Length)
        Assert.Equal("OFF", Board("conf:hold?"))
        ' The foot switch lets go after its 5 s: the live graph goes flat.
        Do While p.imgFootSwitchTrigger.Checked
            Program.Pump(100)
        Loop
        Program.Pump(1200)
        ' Once the switch is released, the live graph is all zero. Loading the file must then
        ' bring back exactly the samples seen before saving, and the file name label is shown.
        Assert.Equal(0, Graph(p).Max())
        FileDialogAnswers("savedwave.dat", False)
        p.imgGraphLoad.PerformClick()
        Assert.Equal(live, Graph(p))
        Assert.True(p.lblFileName.Visible)

        ' A waveform of the other range is loaded, then the capture is saved with the unit's range.
        Dim unitRange As String = CStr(InStr(Board("Read:marms?"), ".") = 0)
        Dim lines() As String = IO.File.ReadAllLines(file)
        lines(2) = CStr(Not CBool(unitRange))
        IO.File.WriteAllLines(file, lines)
        FileDialogAnswers("savedwave.dat", False)
        p.imgGraphLoad.PerformClick()
        FileDialogAnswers("savedwave2", True)
        p.imgGraphSave.PerformClick()
        Assert.Equal(unitRange, IO.File.ReadAllLines(file.Replace("wave.", "wave2."))(2))
        IO.File.Delete(file.Replace("wave.", "wave2."))

        p.imgCloseGraph.PerformClick()
        BackToMain(p)
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub TissueResponseTestDrawsTheLampCurrent()
        Dim p As frmPower = Open(True)
        p.imgLampTest.PerformClick()
        Assert.True(p.pnlLampTest.Visible)
        ' The lamp test switch releases itself within the 4000 ms wait. The chart's table then
        ' holds one row more than read:tbuflength? reports.
        Tap(p.imgTissueFootSwitch, 4000)
        Assert.False(p.imgTissueFootSwitch.Checked)
        Assert.True(p.chtTissueResponse.Visible)
        Dim table As DataTable = p.chtTissueResponse.DataSource
        Dim count As Integer = CInt(Board("read:tbuflength?"))
        Assert.Equal(count + 1, table.Rows.Count)
        ' The chart's highest mV value must equal the read:lampc? reply, and the label must show
        ' that reply text unchanged.
        Assert.Equal(CDbl(Board("read:lampc?")), table.Rows.Cast(Of DataRow).Max(Function(r) CDbl(r("mV"))))
        Assert.Equal(Board("read:lampc?"), p.lblLampTestCurrent.Text)

        ' "Main" while the lamp test panel is open closes only the panel and returns the board to
        ' POWER. The screen stays open, so BackToMain is still needed.
        Tap(p.cmdMain, 100)
        Assert.False(p.pnlLampTest.Visible)
        Assert.Equal("POWER", Board("conf:mode?"))
        BackToMain(p)
    End Sub

End Class
