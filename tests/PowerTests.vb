''' <summary>The measure and leakage screen (frmPower), run from the main screen against the analyzer stand-in.</summary>
Public Class PowerTests

    ''' <summary>Opens the screen as the main screen does: "Measure" (RF) or the leakage button.</summary>
    Private Shared Function Open(ByVal rf As Boolean) As frmPower
        Dim main As frmMain = Program.Main()
        Program.Pump(600)
        If main.SystemSetup Is Nothing Then main.SystemSetup = {"7", "150", "15", "4", "20", "0", "200", "0", "0", "0", "2", "1", "1", "0", "0", "200", "0", "0", "0", "2", "1", "1", "0", "0", "0", "0", "0", "0", "0", "0", "0"}
        Dim p As frmPower = main.fPowerScreen
        p.Show()
        main.SystemMode = If(rf, 1, 2)
        p.lblRfMeasure.Visible = rf
        p.imgLeakageSelect.Visible = Not rf
        p.UpdateMeasureMode()
        p.tmrRead.Enabled = True
        main.MuteSounds = False
        Program.Pump(1200)
        Return p
    End Function

    ''' <summary>Taps "Main" and lets the screen go; the main screen is shown again.</summary>
    Private Shared Sub BackToMain(ByVal p As frmPower)
        Program.Pump(600)
        p.cmdMain.PerformClick()
        Program.Pump(300)
        Assert.False(p.Visible)
    End Sub

    ''' <summary>Answers the next message box with its OK button and hands back its title and text.</summary>
    Private Shared Function AnswerMessage() As String()
        Dim seen As String() = {"", ""}
        Program.WhenShown(Of GalveviaMessageBox)(Sub(m)
                                                      seen = {m.Text, m.txtMessage.Text}
                                                      m.imgOKonly.PerformClick()
                                                  End Sub)
        Return seen
    End Function

    <Fact>
    Public Sub HelpShowsTheReadingsTextAndReadingsGoOn()
        Dim p As frmPower = Open(True)
        Dim seen As String() = Nothing
        Program.WhenShown(Of GalveviaMessageBox)(Sub(m)
                                                      seen = {m.Text, m.txtMessage.Text}
                                                      m.imgOKonly.PerformClick()
                                                  End Sub)
        p.imgHelpCont3.PerformClick()
        Assert.Equal({"Watts RMS Description", "Watts RMS"}, seen)
        Program.Pump(300)
        Assert.True(p.tmrRead.Enabled)
        BackToMain(p)
    End Sub

    <Fact>
    Public Sub TestSetupShowsTheConnectionPictureOfTheMode()
        Dim p As frmPower = Open(True)
        p.imgShowConnection.PerformClick()
        Assert.True(p.pctRfMeasure.Visible)
        p.imgShowConnection.PerformClick()
        Assert.False(p.pctRfMeasure.Visible)
        BackToMain(p)
        p = Open(False)
        p.imgLeakageSelect.PerformClick()
        p.imgLeakage3.PerformClick()
        p.imgShowConnection.PerformClick()
        Assert.True(p.pctLeakage3.Visible OrElse p.pctLeakage3NewLB.Visible)
        p.imgShowConnection.PerformClick()
        p.imgLeakageSelect.PerformClick()
        p.imgLeakage1a.PerformClick()
        BackToMain(p)
    End Sub

    <Fact>
    Public Sub DutTypeAndFootSwitchSettingsAreKeptApart()
        Dim p As frmPower = Open(True)
        p.lblRfMeasure.PerformClick()
        Assert.True(p.pnlMeasureDutType.Visible)
        p.imgOutputGndReferenced.PerformClick()
        Assert.True(p.imgDutGndReferenced.Checked)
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
        p.imgFootSwitchConfigure.PerformClick()
        p.cboFootSwitchSelect.SelectedIndex = 0
        p.cboFootSwitchDuration.SelectedIndex = 0
        p.imgFootSwitchConfigure.PerformClick()
        BackToMain(p)
    End Sub

End Class
