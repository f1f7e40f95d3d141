''' <summary>The main screen: start-up, navigation to every screen and back, About, faults, clock, script choice.</summary>
Public Class MainTests

    ''' <summary>Taps a main-screen button and lets the screens it opens load and paint.</summary>
    Private Shared Sub Tap(ByVal button As Object)
        ' `button` is typed Object, so PerformClick is bound late and any control that has that
        ' method can be passed in.
        button.PerformClick()
        Program.Pump(50)
    End Sub

    ''' <summary>
    ''' Taps a screen's Main button until main is back (a screen first closes its open panels,
    ''' one tap each, and ignores taps for a while after).
    ''' </summary>
    Private Shared Sub TapMain(ByVal main As frmMain, ByVal button As Object)
        ' Each pass makes one tap. A tap either closes one open panel or brings main back. If
        ' three taps are not enough, the loop simply ends and the caller's asserts fail.
        For i As Integer = 1 To 3
            Tap(button)
            ' A running debounce timer on main is the sign that main is back. Stopping here keeps
            ' a further tap from landing, and lets AfterReturn still find the timer running.
            If main.tmrDebounce.Enabled Then Exit Sub
            ' Waits out the period in which the screen ignores taps after closing a panel; a tap
            ' made sooner would be lost.
            Program.Pump(600)
        Next
    End Sub

    ''' <summary>Lets the debounce of a screen's return run out, so main takes taps again.</summary>
    Private Shared Sub AfterReturn(ByVal main As frmMain)
        Assert.True(main.Visible)
        ' The debounce must still be running here and must have stopped within the 600 pumped
        ' below. Any tap made before that point is dropped.
        Assert.True(main.tmrDebounce.Enabled)
        Program.Pump(600)
        Assert.False(main.tmrDebounce.Enabled)
    End Sub

    <Fact>
    Public Sub StartUpLoadsTheStoredProfile()
        ' These are the values start-up must load into SystemSetup. Two of them reach the Tools
        ' screen: index 1 shows as "151", and index 4 ("21") shows as "21.0" with one decimal
        ' added.
        Dim setup() As String = {"7", "151", "16", "5", "21", "0", "200", "0", "0", "0", "2", "1", "1", "0", "0", "200", "0", "0", "0", "2", "1", "1", "0", "0", "0", "0", "0", "0", "0", "0", "0"}
        ' Profile file layout: a header line, a versions line, a count line, then one value per
        ' line, each ending in CRLF.
        File.WriteAllText("\Hard Disk\BRIRODOR-2400\Configuration\StartProfile.pfl",
                          "BRIRODOR-2400 User Profile" & vbCrLf & "Versions: ,1,2,3,4,5" & vbCrLf & "30" & vbCrLf & Join(setup, vbCrLf) & vbCrLf)
        ' Keeps the current profile name so it can be put back; GetValue gives Nothing when the
        ' value is absent.
        Dim stored As Object = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\SyraLor", "Profile", Nothing)
        Dim main As frmMain = Global.MILATRO.My.MyProject.Forms.frmMain
        ' Closes the running main screen so that Program.Main has to build a new one, which reads
        ' the profile during start-up.
        main.Close()
        Program.Pump(100)
        Try
            ' The registry holds the profile by name without its extension, matching the file
            ' written above.
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\SyraLor", "Profile", "StartProfile")
            main = Program.Main()
        Finally
            ' Restored in Finally so that a failed start-up does not leave later runs loading this
            ' test profile. An absent value comes back as an empty string.
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\SyraLor", "Profile", If(stored, ""))
        End Try
        Assert.Equal(setup, main.SystemSetup)
        Assert.Equal("151", main.fToolsScreen.imgAvgSlow.TextDefault)
        Assert.Equal("21.0", main.fToolsScreen.imgAvgWindow.TextDefault)
        Assert.Equal("StartProfile", main.fToolsScreen.txtProfileName.Text)
        ' A profile that was just loaded must not count as having unsaved changes.
        Assert.False(main.fToolsScreen.SaveNeeded)
        main.fToolsScreen.imgProfileDefault_Click(Nothing, EventArgs.Empty)
        ' Written again after the default-profile click, so the value ends as it was found before
        ' the test.
        Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\SyraLor", "Profile", If(stored, ""))
        File.Delete("\Hard Disk\BRIRODOR-2400\Configuration\StartProfile.pfl")
    End Sub

    <Fact>
    Public Sub MeasureAndLeakageOpenThePowerScreenInTheirModes()
        ' Program.Main returns the main screen that the tests share.
        Dim main As frmMain = Program.Main()
        Tap(main.cmdShowPower)
        Assert.True(main.fPowerScreen.Visible)
        ' SystemMode 1 opens the power screen for measuring, 2 opens it for leakage, and 0 is back
        ' at main.
        Assert.Equal(1, main.SystemMode)
        Assert.True(main.fPowerScreen.lblRfMeasure.Visible)
        Assert.False(main.fPowerScreen.imgLeakageSelect.Visible)
        Assert.True(main.fPowerScreen.tmrRead.Enabled)
        TapMain(main, main.fPowerScreen.cmdMain)
        Assert.False(main.fPowerScreen.Visible)
        Assert.Equal(0, main.SystemMode)
        AfterReturn(main)

        Tap(main.imgLeakage)
        Assert.True(main.fPowerScreen.Visible)
        Assert.Equal(2, main.SystemMode)
        Assert.False(main.fPowerScreen.lblRfMeasure.Visible)
        Assert.True(main.fPowerScreen.imgLeakageSelect.Visible)
        ' The leakage button shows the LeakageText entry chosen by setup index 14.
        Assert.Equal(main.fPowerScreen.LeakageText(CInt(main.SystemSetup(14))), main.fPowerScreen.imgLeakageSelect.TextDefault)
        TapMain(main, main.fPowerScreen.cmdMain)
        Assert.False(main.fPowerScreen.Visible)
        AfterReturn(main)
    End Sub

    <Fact>
    Public Sub CqmSequenceAndToolsOpenAndReturn()
        Dim main As frmMain = Program.Main()
        Tap(main.imgCqm)
        Assert.True(main.fCqmScreen.Visible)
        TapMain(main, main.fCqmScreen.cmdMain)
        AfterReturn(main)
        ' Hidden here so that only main is showing when the next screen opens.
        main.fCqmScreen.Hide()

        Tap(main.imgAutoSequence)
        Assert.True(main.fAutoSeqScreen.Visible)
        TapMain(main, main.fAutoSeqScreen.cmdMain)
        AfterReturn(main)
        main.fAutoSeqScreen.Hide()

        ' Tools' Main button and the Load Curve screen have tests of their own (ToolsTests,
        ' LoadCurveTests): only the opening of Tools is checked here.
        Tap(main.imgTools)
        Assert.True(main.fToolsScreen.Visible)
        main.fToolsScreen.Hide()
    End Sub

    <Fact>
    Public Sub TapsRightAfterAReturnAreIgnored()
        Dim main As frmMain = Program.Main()
        Tap(main.cmdShowPower)
        TapMain(main, main.fPowerScreen.cmdMain)
        ' This tap falls inside the debounce that TapMain's return started, so the power screen
        ' must stay closed.
        Tap(main.cmdShowPower)
        Assert.False(main.fPowerScreen.Visible)
        AfterReturn(main)
        ' Once AfterReturn has let the debounce run out, the same tap opens the screen again.
        Tap(main.cmdShowPower)
        Assert.True(main.fPowerScreen.Visible)
        TapMain(main, main.fPowerScreen.cmdMain)
        AfterReturn(main)
    End Sub

    <Fact>
    Public Sub AboutPanelOpensAndCloses()
        Dim main As frmMain = Program.Main()
        Tap(main.imgAbout)
        Assert.True(main.pnlAbout.Visible)
        Tap(main.imgBack)
        Assert.False(main.pnlAbout.Visible)
    End Sub

    <Fact>
    Public Sub FaultsPanelListsFaultsAndResetDropsTheClearedOnes()
        Dim main As frmMain = Program.Main()
        ' AlmMessage and AlmStatus are parallel arrays: the same index in each describes one
        ' fault.
        main.AlmMessage = {"Over temperature", "Fan stopped"}
        main.AlmStatus = {"Active", "Cleared"}
        Tap(main.imgWarning)
        Assert.True(main.pnlErrors.Visible)
        Assert.Equal(2, main.lstErrors.DataRows.Count)
        ' Reset drops the faults whose status is "Cleared". "Fan stopped" goes, "Over temperature"
        ' (Active) stays, and the list is rebuilt as one row of message and status.
        Tap(main.imgWarningReset)
        Assert.Equal({"Over temperature"}, main.AlmMessage)
        Assert.Equal(1, main.lstErrors.DataRows.Count)
        Assert.Equal({"Over temperature", "Active"}, main.lstErrors.DataRows(0).StringData)
        Tap(main.imgHideErrors)
        Assert.False(main.pnlErrors.Visible)
        ' Emptied so later tests start with no faults shown.
        main.AlmMessage = {}
        main.AlmStatus = {}
    End Sub

    <Fact>
    Public Sub ClockShowsTheProgramsTime()
        Dim main As frmMain = Program.Main()
        OpenNETCF.WindowsCE.DateTimeHelper.LocalTime = #1/2/2031 3:04:00 PM#
        ' A short interval makes the clock tick within the 200 pumped next. The interval and the
        ' clock are then put back before the labels are checked.
        main.tmrSysTime.Interval = 50
        Program.Pump(200)
        main.tmrSysTime.Interval = 10000
        OpenNETCF.WindowsCE.DateTimeHelper.LocalTime = Date.Now
        ' The time label has no leading zero on the hour; the date label is month/day/year with
        ' two-digit month and day.
        Assert.Equal("3:04 PM", main.lblTime.Text)
        Assert.Equal("01/02/2031", main.lblDate.Text)
    End Sub

    <Fact>
    Public Sub ScriptChoiceSetsTheScriptFile()
        Dim main As frmMain = Program.Main()
        ' The button is hidden normally; it is shown only for this test and hidden again at the
        ' end.
        main.cmdSetupScript.Visible = True
        main.cmdSetupScript.PerformClick()
        Assert.True(main.pnlScriptSetup.Visible)
        ' Sets up an answer for the next load/save dialog: it supplies a full path and OK, so
        ' Browse returns with no user input.
        Program.WhenShown(Of frmLoadSave)(Sub(d)
                                               d.FullFilename = "\Hard Disk\BRIRODOR-2400\Configuration\ScriptChoice.txt"
                                               d.DialogResult = DialogResult.OK
                                           End Sub)
        Tap(main.imgScriptBrowse)
        ' The text box holds only the file name, without the folder path.
        Assert.Equal("ScriptChoice.txt", main.txtScriptFileName.Text)
        Tap(main.imgScriptOK)
        Assert.Equal("ScriptChoice.txt", main.ScriptFilename)
        Assert.False(main.pnlScriptSetup.Visible)
        ' Clearing the script file keeps it from affecting later tests.
        main.ScriptFilename = ""
        main.cmdSetupScript.Visible = False
    End Sub

End Class
