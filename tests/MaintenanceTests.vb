''' <summary>
''' The maintenance screen, reached as the program reaches it (main > Tools > Maintenance with the
''' access code): each tab's job against the analyzer stand-in, and the exit that saves.
''' </summary>
Public Class MaintenanceTests

    Private Shared Function Board(ByVal command As String) As String
        ' Commands are plain strings. A query ends in "?" and returns the reply; a setting is the
        ' command, a space and the value (Cal:Load takes a comma instead).
        Return Program.Main().BrirodorWrite(command)
    End Function

    ''' <summary>Answers the next message box with its OK button and returns what it said.</summary>
    Private Shared Function Answer() As List(Of String)
        ' `said` is filled only when a message box appears, so the returned list stays empty until
        ' the caller's tap shows one.
        Dim said As New List(Of String)
        Program.WhenShown(Of GalveviaMessageBox)(Sub(box)
                                                     said.Add(box.txtMessage.Text)
                                                     box.imgOKonly.PerformClick()
                                                 End Sub)
        Return said
    End Function

    ''' <summary>Taps a button of the screen and lets the screen run.</summary>
    Private Shared Sub Tap(ByVal button As Object)
        button.PerformClick()
        Program.Pump(50)
    End Sub

    ''' <summary>
    ''' Writes the program's registry key out now: Mono writes it a few seconds after a change, and
    ''' the registry is shared with every other run on this machine.
    ''' </summary>
    Private Shared Sub FlushRegistry()
        ' Opened writable, because Flush needs write access to the key.
        Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\SyraLor", True)
            key.Flush()
        End Using
    End Sub

    ''' <summary>The analyzer's load when the screen was opened (in 0.1 ohm), put back on leaving.</summary>
    Private Shared LoadFound As String

    ''' <summary>Main > Tools > Maintenance with the access code, on the given tab.</summary>
    Private Shared Function Open(ByVal tab As Integer, Optional ByVal code As String = Nothing) As frmMaintenance
        Dim main As frmMain = Program.Main()
        ' Main ignores taps while its debounce runs, so the Tools tap would be lost without this
        ' wait.
        Do While main.tmrDebounce.Enabled
            Program.Pump(100)
        Loop
        ' Read before the screen can change the load, so Leave can put it back.
        LoadFound = Board("conf:load:val?")
        Tap(main.imgTools)
        ' With no code given, the stored access code is entered, so Maintenance opens; a different
        ' code is passed in to check that it is refused.
        NumPad(If(code, CStr(main.AccessCode)))
        Tap(main.fToolsScreen.imgMaintenance)
        Dim screen As frmMaintenance = main.fMaintenanceScreen
        ' The tab is selected only when the screen opened. After a refused code the screen stays
        ' hidden, and the caller checks that.
        If screen.Visible Then screen.TabControl1.SelectedIndex = tab
        Program.Pump(100)
        Return screen
    End Function

    ''' <summary>The screen's Main button (exit with save), then Tools hidden: main alone is shown.</summary>
    Private Shared Sub Leave(ByVal screen As frmMaintenance)
        screen.cmdMain.PerformClick()
        Program.Main().fToolsScreen.Hide()
        Program.Pump(50)
        ' The board reports tenths of an ohm and SetLoadValue takes ohms: "500" becomes 50.
        Program.Main().SetLoadValue(CStr(Val(LoadFound) / 10))
        ' Waits until main accepts taps again, so the next test's Open is not ignored.
        Do While Program.Main().tmrDebounce.Enabled
            Program.Pump(100)
        Loop
    End Sub

    <Fact>
    Public Sub TempTabShowsLiveReadingsAndSetsLimitsLoadAndFan()
        Dim m As frmMaintenance = Open(0)
        ' Long enough for tmrRead to have put its readings on the labels.
        Program.Pump(1200)
        Assert.True(m.tmrRead.Enabled)
        ' The reply is a comma-separated list; its first and eighth values appear on Label23 and
        ' Label30.
        Dim temps() As String = Split(Board("read:tall?"), ",")
        Assert.Equal(temps(0), m.Label23.Text)
        Assert.Equal(temps(7), m.Label30.Text)
        Assert.Equal(Board("Status?"), m.lblStatus.Text)

        ' Each limit goes to the board; a Max above Warning moves Warning above it, on the board too.
        Dim max As String = Board("syst:maxt?")
        Dim warn As Integer = CInt(Board("syst:almt?"))
        ' Set up before the tap so the warning box is answered and its text captured.
        Dim said As List(Of String) = Answer()
        ' Example: with Warning at 70, Max 75 is accepted and Warning is raised to 76, on the
        ' board and on the button.
        NumPad(CStr(warn + 5))
        Tap(m.imgMaxTemp)
        Assert.Equal("Max Temp can't be greater than Warning Temp", Assert.Single(said))
        Assert.Equal(CStr(warn + 5), Board("syst:maxt?"))
        Assert.Equal(CStr(warn + 6), Board("syst:almt?"))
        Assert.Equal(CStr(warn + 6), m.imgWarnTemp.TextDefault)

        ' Entered in ohms; the board stores tenths, so 50 reads back as 500.
        NumPad("50")
        Tap(m.imgLoad)
        Assert.Equal(500, CInt(Board("conf:load:val?")))
        Assert.Equal(Board("conf:load:actual?"), m.lblLoadActual.Text)

        ' Each tap flips the board's fan control; the first tap here turns it OFF.
        Tap(m.imgFanControl)
        Assert.Equal("OFF", Board("syst:fanc?"))
        Tap(m.imgFanControl)
        Assert.Equal("ON", Board("syst:fanc?"))
        Leave(m)
        ' Limits go back after Leave, so the exit's save does not carry the test values.
        Board("syst:maxt " & max)
        Board("syst:almt " & warn)
    End Sub

    <Fact>
    Public Sub VoltageCalibrationIsEnteredReadBackAndAutoZeroed()
        ' The three calibration values are kept so they can be written back after the test.
        Dim found() As String = {Board("cal:lz0.1?"), Board("cal:lg0.1?"), Board("cal:hg0.1?")}
        Dim m As frmMaintenance = Open(1)
        Program.Pump(700)
        Assert.True(m.tmrRead.Enabled)
        Assert.Equal(Board("Read:mv?"), m.lblmV.Text)

        NumPad("2500")
        Tap(m.imgLowGain)
        Assert.Equal("2500", Board("cal:lg0.1?"))
        Assert.Equal(2500D, m.nudCalGainLow.Value)
        NumPad("7")
        Tap(m.imgLowZero)
        Assert.Equal("7", Board("cal:lz0.1?"))

        ' Set on the board directly, so that the Read button has a value to pull onto the screen.
        Board("cal:hg0.1 3100")
        Tap(m.imgReadHighGain)
        Assert.Equal("3100", m.imgHighGain.TextDefault)

        ' Changing the range option writes the new range to the board at once: 1000 for high and
        ' 100 for low.
        m.optHighRange.Checked = True
        Assert.Equal("1000", Board("conf:input:range?"))
        m.optLowRange.Checked = True
        Assert.Equal("100", Board("conf:input:range?"))
        ' Auto zero on the low range zeroes its offset.
        Tap(m.imgAutoZero)
        Assert.Equal("0", Board("cal:lz0.1?"))
        Assert.Equal("0", m.imgLowZero.TextDefault)
        Assert.Equal(0D, m.nudCalZeroLow.Value)
        Leave(m)
        Board("cal:lz0.1 " & found(0))
        Board("cal:lg0.1 " & found(1))
        Board("cal:hg0.1 " & found(2))
    End Sub

    <Fact>
    Public Sub LoadCalibrationStepIsEnteredAtItsNominalLoad()
        ' Kept for the restore at the end, which uses the comma form of the command.
        Dim found As String = Board("Cal:Load 3?")
        Dim m As frmMaintenance = Open(2)
        ' Example: 4.06 is entered, the board load is set to 40 (tenths of an ohm), and the step
        ' is stored rounded to one decimal as 4.1.
        NumPad("4.06")
        Tap(m.imgLoad3)
        Assert.Equal(40, CInt(Board("conf:load:val?")))
        Assert.Equal(4.1, CDbl(Board("Cal:Load 3?")))
        Assert.Equal("4.1", m.imgLoad3.TextDefault)
        ' Checks that the pad's decimal key is hidden again once this decimal entry is done.
        Assert.False(Program.Main().fNumPad.imgNumPadDp.Visible)
        Leave(m)
        Board("Cal:Load 3," & found)
    End Sub

    <Fact>
    Public Sub SuppliesTabShowsTheElevenVoltages()
        Dim m As frmMaintenance = Open(3)
        Program.Pump(700)
        ' The first supply voltage in the board's comma-separated reply appears on Label53.
        Dim volts() As String = Split(Board("Read:svol?"), ",")
        Assert.Equal(volts(0), m.Label53.Text)
        ' Each supply its own voltage: +12V, +5V, +3D, +3ETX, +3DISP, Front, Bottom and Top USB.
        Assert.Equal({"12.00", "5.00", "3.30", "3.30", "3.30", "5.00", "5.00", "5.00"}, {m.Label54.Text, m.Label58.Text, m.Label60.Text, m.Label62.Text, m.Label64.Text, m.Label68.Text, m.Label70.Text, m.Label72.Text})
        Leave(m)
    End Sub

    ''' <summary>
    ''' Runs a burn-in from its start button and presses Done at its end; returns the footswitch
    ''' masks the board had, the mA it read while keyed and the mA the screen showed.
    ''' </summary>
    Private Shared Function BurnIn(ByVal start As Object, ByVal ma As Label, ByVal done As Object) As List(Of String)
        Dim seen As New List(Of String)
        ' Polls every 20. Ticks can only run while the start handler pumps messages, so `seen` is
        ' filled during the start click below.
        Dim poll As New Timer With {.Interval = 20}
        AddHandler poll.Tick, Sub()
                                  Dim foot As String = Board("syst:foot?")
                                  seen.Add("foot " & foot)
                                  ' mA is read only while a footswitch mask is nonzero, that is,
                                  ' while keyed.
                                  If foot <> "0" Then seen.Add("keyed " & Board("read:ma?"))
                                  seen.Add("shown " & ma.Text)
                                  ' The Abort button reading "Done" marks the end of the run. The
                                  ' timer is stopped before the click so no later tick clicks it
                                  ' again.
                                  If done.TextDefault = "Done" Then
                                      poll.Stop()
                                      done.PerformClick()
                                  End If
                              End Sub
        poll.Start()
        start.PerformClick()
        ' Also stops polling when the start handler returns without Done ever showing.
        poll.Stop()
        Return seen
    End Function

    ''' <summary>The burn-in showed the board's mA while keyed, and released the footswitch.</summary>
    Private Shared Sub AssertKeyedAndReleased(ByVal seen As List(Of String), ByVal mask As String)
        Assert.Contains("foot " & mask, seen)
        Dim keyed As String = seen.Find(Function(s) s.StartsWith("keyed "))
        ' Mid(keyed, 7) removes the six-character "keyed " prefix: "keyed 12.5" gives "12.5",
        ' which must be above zero and must also appear among the shown values.
        Assert.True(Val(Mid(keyed, 7)) > 0)
        Assert.Contains("shown " & Mid(keyed, 7), seen)
        ' After the run the footswitch must be released.
        Assert.Equal("0", Board("syst:foot?"))
    End Sub

    <Fact>
    Public Sub ManualBurnInKeysAndReleasesTheFootSwitch()
        Dim m As frmMaintenance = Open(4)
        ' Selecting load entry 7 writes the load to the board at once, 1000 in tenths.
        m.cboBurnInLoad.SelectedIndex = 7
        Assert.Equal(1000, CInt(Board("conf:load:val?")))
        m.cboBurnInOutput.SelectedIndex = 2
        NumPad("2")
        Tap(m.imgBurnInCycles)
        ' Set straight on the buttons, without the pad, so the run is short.
        m.imgBurnInOnTime.TextDefault = "2"
        m.imgBurnInOffTime.TextDefault = "1"
        ' Footswitch output 3 is mask 4.
        AssertKeyedAndReleased(BurnIn(m.imgBurnInStart, m.lblBurnInMa, m.imgAbortBurnIn), "4")
        ' At the end no cycles remain, the status panel is hidden and the instructions are back.
        Assert.Equal("0", m.lblCyclesRemaining.Text)
        Assert.False(m.pnlBurnInStatus.Visible)
        Assert.StartsWith("Connect Four Parallel 400 Ohm Resistors", m.lblBurnInInstructions.Text)
        Leave(m)
    End Sub

    <Fact>
    Public Sub AutoBurnInRunsOnTheSelectedPackAndManualTakesItsLoadBack()
        Dim m As frmMaintenance = Open(4)
        m.optBurnInAuto.Checked = True
        m.cboBurnInLoadAuto.SelectedIndex = 1
        ' Choosing pack 1 rewrites the auto instructions for that pack.
        Assert.StartsWith("Connect Four RP-0200-04 Resistors to the generator." & vbCrLf & vbCrLf & "Set the Generator for 300 Watts.", m.lblBurnInInstructionsAuto.Text)
        m.imgBurnInCycles.TextDefault = "1"
        m.imgBurnInOnTime.TextDefault = "2"
        AssertKeyedAndReleased(BurnIn(m.imgBurnInStartAuto, m.lblBurnInMaAuto, m.imgAbortBurnInAuto), "1")
        ' After the auto run the board load must be 500, and the abort button must read "Abort"
        ' again.
        Assert.Equal(500, CInt(Board("conf:load:val?")))
        Assert.Equal("Abort", m.imgAbortBurnInAuto.TextDefault)

        m.optBurnInManual.Checked = True
        Program.Pump(50)
        ' Switching back to manual writes the manual load to the board: the combo's ohms times 10.
        Assert.Equal(CInt(m.cboBurnInLoad.Text) * 10, CInt(Board("conf:load:val?")))
        Leave(m)
    End Sub

    <Fact>
    Public Sub RelaysWrittenAreReadBack()
        Dim m As frmMaintenance = Open(5)
        Tap(m.imgRlyClrAll)
        ' Box 1 reads back as 256 in relay word 1, and box 32 as 1 in relay word 2.
        m.CheckBox1.Checked = True
        m.CheckBox32.Checked = True
        Tap(m.imgRlyWrite)
        Assert.Equal("256", Board("syst:relay1?"))
        Assert.Equal("1", Board("syst:relay2?"))
        ' Set All only changes the screen's values (65535 in the first word); nothing is written
        ' until Write.
        Tap(m.imgRlySetAll)
        Assert.Equal(65535, m.RelayValues(0))
        ' Reading from the board replaces the Set All state with what was written last.
        Tap(m.imgRlyRead)
        Assert.True(m.CheckBox1.Checked And m.CheckBox32.Checked)
        Assert.False(m.CheckBox2.Checked Or m.CheckBox31.Checked)
        Assert.Equal({256, 1}, m.RelayValues)
        ' Relays are cleared on the board before leaving.
        Tap(m.imgRlyClrAll)
        Tap(m.imgRlyWrite)
        Leave(m)
    End Sub

    <Fact>
    Public Sub MiscTabSetsFanBacklightCalDueAndSerial()
        Dim fan As String = Board("syst:fan?")
        Dim backlight As String = Board("syst:back?")
        Dim m As frmMaintenance = Open(6)
        NumPad("40")
        Tap(m.imgFanSpeed)
        Assert.Equal("40", Board("syst:fan?"))
        ' Entering a fan speed turns fan control off on the screen.
        Assert.False(m.FanControl)
        NumPad("60")
        Tap(m.imgBackLight)
        Assert.Equal("60", Board("syst:back?"))

        Tap(m.imgCalDateToday)
        ' The due date is one year from today. The board takes it comma-separated and main shows
        ' it slash-separated.
        Dim due As Date = DateAdd(DateInterval.Year, 1, Today)
        Assert.Equal(Format(due, "M,dd,yyyy"), Board("cal:set_caldate?"))
        Assert.Equal(Format(due, "M/dd/yyyy"), Program.Main().lblCalDueDate.Text)

        Dim serial As String = Board("cal:set_serial_number?")
        NumPad("4711")
        Tap(m.imgSetSerial)
        Assert.Equal("4711", Board("cal:set_serial_number?"))
        Assert.Equal("4711", Program.Main().fToolsScreen.lblSerialNumber.Text)
        ' A cancelled entry changes nothing.
        Program.WhenShown(Of frmNumpadDialog)(Sub(pad)
                                                  pad.txtNumPad.Text = "12"
                                                  pad.imgNumPadCancel.PerformClick()
                                              End Sub)
        Tap(m.imgSetSerial)
        Assert.Equal("4711", Program.Main().fToolsScreen.lblSerialNumber.Text)
        Leave(m)
        ' Serial, fan speed and backlight are written back after Leave.
        Board("Cal:Set_serial_number " & serial)
        Board("syst:fan " & fan)
        Board("syst:back " & backlight)
    End Sub

    <Fact>
    Public Sub FootSwitchTestKeysEachOutputAndReleases()
        Dim m As frmMaintenance = Open(6)
        ' The test holds each output for a second with the screen blocked: the board is asked
        ' half-way through each second, through the running main screen (a default instance named
        ' on another thread would be another main screen).
        Dim main As frmMain = Program.Main()
        Dim seen As New List(Of String)
        ' Samples the footswitch at 500, 1500, 2500, 3500 and 4500, the middle of each second
        ' while each output is held.
        Dim watch As New Threading.Thread(Sub()
                                               For i As Integer = 0 To 4
                                                   Threading.Thread.Sleep(If(i = 0, 500, 1000))
                                                   seen.Add(main.BrirodorWrite("syst:foot?"))
                                               Next
                                           End Sub)
        watch.Start()
        ' The tap blocks until all five outputs have been keyed and released, while the watcher
        ' thread samples.
        Tap(m.imgTestFootSwitch)
        watch.Join()
        ' Each output in turn sets one bit: 1, 2, 4, 8, 16.
        Assert.Equal({"1", "2", "4", "8", "16"}, seen.ToArray)
        Assert.Equal("0", Board("syst:foot?"))
        Leave(m)
    End Sub

    <Fact>
    Public Sub AccessCodeSavedIsTheOneToolsAsksForNextTime()
        Dim main As frmMain = Program.Main()
        Dim code As Long = main.AccessCode
        ' Chooses a code that differs from the current one.
        Dim newCode As String = If(code = 2468, "1357", "2468")
        Dim m As frmMaintenance = Open(6)
        Try
            NumPad(newCode)
            Tap(m.imgAccessCode)
            Leave(m)
            Assert.Equal(CLng(newCode), main.AccessCode)
            ' The new code must also have reached the registry.
            Assert.Equal(CLng(newCode), CLng(Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\SyraLor", "AccessCode", 0)))
            ' The old code must no longer open Maintenance; that call leaves Tools showing, so it
            ' is hidden before the next Open.
            Open(6, CStr(code))
            Assert.False(m.Visible)
            main.fToolsScreen.Hide()
            m = Open(6, newCode)
            Assert.True(m.Visible)
            Assert.Equal(newCode, m.imgAccessCode.TextDefault)
            Leave(m)
        Finally
            main.fMaintenanceScreen.Hide()
            main.fToolsScreen.Hide()
            main.AccessCode = code
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\SyraLor", "AccessCode", code)
            FlushRegistry()
        End Try
    End Sub

    <Fact>
    Public Sub EnteredASecondTimeTheScreenIsInFrontAndItsExitTappedReturnsToMain()
        Leave(Open(0))
        ' Entered a second time, so the screen must come up in front of Tools.
        Dim m As frmMaintenance = Open(0)
        ' Behind Tools, the tap would reach Tools' own Main button instead.
        Program.Tap(m.cmdMain)
        Assert.False(m.Visible)
        ' After this exit Tools is still showing; it is hidden so later tests start at main.
        Assert.True(Program.Main().fToolsScreen.Visible)
        Program.Main().fToolsScreen.Hide()
    End Sub

    <Fact>
    Public Sub ExitSavesTheSettingsWithTheSavingPopupAndShowsMain()
        Dim main As frmMain = Program.Main()
        Dim m As frmMaintenance = Open(6)
        ' The flash-drive setting is flipped so the save has a change to write; the original is
        ' restored in Finally.
        Dim disabled As Boolean = main.FlashDriveDisabled
        m.chkFlashDriveDisabled.Checked = Not disabled
        Tap(m.imgFanControl)
        ' Calibration mode is turned on so the exit can be checked for turning it off.
        Board("Cal:calmode on")
        Try
            m.cmdMain.PerformClick()
            Assert.True(main.tmrDebounce.Enabled)
            Assert.True(main.Visible)
            Assert.False(m.Visible)
            Assert.False(m.tmrRead.Enabled)
            ' The saving popup's last text was the success message, and the popup has closed
            ' again.
            Assert.Equal(vbCrLf & "Save successful.", main.fMessage.lblMessage.Text)
            Assert.False(main.fMessage.Visible)
            Assert.Equal("OFF", Board("cal:calmode?"))
            ' Fan control was turned OFF above; after the exit it must be ON again.
            Assert.Equal("ON", Board("syst:fanc?"))
            Assert.Equal(Not disabled, main.FlashDriveDisabled)
            ' The registry holds the setting as the text of the Boolean, "True" or "False".
            Assert.Equal((Not disabled).ToString, Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\SyraLor", "FlashDriveDisabled", ""))
        Finally
            main.fToolsScreen.Hide()
            ' A second visit puts the flash setting back, and its exit saves it.
            m = Open(6)
            m.chkFlashDriveDisabled.Checked = disabled
            Leave(m)
            FlushRegistry()
        End Try
    End Sub

End Class
