''' <summary>The Tools screens (frmTools, frmNetInfo, frmTransferFiles, frmDateTime), reached from the main screen's Tools button.</summary>
Public Class ToolsTests

    ''' <summary>The running program's main screen.</summary>
    Private Shared ReadOnly Property Milatro As frmMain
        Get
            Return Program.Main()
        End Get
    End Property

    ''' <summary>Taps Tools on the main screen, once the main screen takes taps again.</summary>
    Private Shared Function OpenTools() As frmTools
        Dim m As frmMain = Program.Main()
        Dim until As Date = Date.Now.AddSeconds(5)
        While m.tmrDebounce.Enabled AndAlso Date.Now < until
            Program.Pump(50)
        End While
        m.imgTools.PerformClick()
        Program.Pump(200)
        Return m.fToolsScreen
    End Function

    ''' <summary>Taps the Tools screen's Main button until the main screen is back.</summary>
    Private Shared Sub BackToMain()
        For i As Integer = 1 To 5
            If Not Milatro.fToolsScreen.Visible Then Exit For
            Milatro.fToolsScreen.imgMain.PerformClick()
            Program.Pump(50)
        Next
    End Sub

    ''' <summary>Answers the next message box with the button named ("imgOKonly", "imgYes", "imgNo"...), keeping its text.</summary>
    Private Shared Function Answer(ByVal button As String) As Func(Of String)
        Dim text As String = Nothing
        Program.WhenShown(Of GalveviaMessageBox)(Sub(b)
                                                      text = b.txtMessage.Text
                                                      CType(b.Controls.Find(button, True)(0), Resco.Controls.OutlookControls.ImageButton).PerformClick()
                                                  End Sub)
        Return Function() text
    End Function

    <Fact>
    Public Sub PageButtonsSwitchBetweenTheTwoPagesOfTools()
        Dim t As frmTools = OpenTools()
        Assert.True(t.Visible)
        Assert.True(t.pnlTools0.Visible)
        t.imgPageNext.PerformClick()
        Assert.True(t.pnlTools1.Visible)
        Assert.False(t.pnlTools0.Visible)
        t.imgPagePrev.PerformClick()
        Assert.True(t.pnlTools0.Visible)
        BackToMain()
    End Sub

    <Fact>
    Public Sub MainButtonClosesTheOpenPanelThenReturnsToMain()
        Dim t As frmTools = OpenTools()
        t.imgRevLog.PerformClick()
        t.imgSystemFirmware.PerformClick()
        Assert.False(Milatro.tmrSysTime.Enabled)
        t.imgMain.PerformClick()
        Assert.False(t.pnlFirmwareVersion.Visible)
        Assert.True(Milatro.tmrSysTime.Enabled)
        Assert.True(t.Visible)
        t.imgRevLogExit.PerformClick()
        t.imgMain.PerformClick()
        Program.Pump(50)
        Assert.False(t.Visible)
        Assert.True(Milatro.Visible)
    End Sub

    <Fact>
    Public Sub NetworkingShowsThisMachinesAdapterAndStoresStaticSettings()
        Dim nic As Net.NetworkInformation.NetworkInterface = Array.Find(Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces(), Function(n) n.NetworkInterfaceType <> Net.NetworkInformation.NetworkInterfaceType.Loopback AndAlso n.Supports(Net.NetworkInformation.NetworkInterfaceComponent.IPv4))
        Dim ip As Net.IPAddress = Array.Find(nic.GetIPProperties().UnicastAddresses.ToArray(), Function(a) a.Address.AddressFamily = Net.Sockets.AddressFamily.InterNetwork).Address
        Dim t As frmTools = OpenTools()
        t.imgNetInfo.PerformClick()
        Dim screen As frmNetInfo = Milatro.fNetInfo
        Assert.True(screen.Visible)
        Assert.Equal(BitConverter.ToString(nic.GetPhysicalAddress().GetAddressBytes()), screen.lblMacAddress.Text)
        Assert.Equal(ip.ToString(), screen.txtIpAddress.Text)

        screen.cboDhcp.SelectedIndex = 0
        Assert.True(screen.txtIpAddress.Enabled)
        screen.txtIpAddress.Text = "10.1.2.3"
        Dim message As Func(Of String) = Answer("imgOKonly")
        screen.imgUpdateCfg.PerformClick()
        Dim key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Comm\" & nic.Name & "\Parms\TCPIP", True)
        Assert.Contains("power is cycled", message())
        Assert.Equal(0, key.GetValue("EnableDHCP"))
        Assert.Equal("10.1.2.3", CType(key.GetValue("IpAddress"), String())(0))
        Assert.False(screen.Visible)
        key.SetValue("EnableDHCP", 1)
        BackToMain()
    End Sub

    <Fact>
    Public Sub TransferFilesCopiesToTheFlashDriveAndBack()
        Dim name As String = "tools12_" & Guid.NewGuid().ToString("N") & ".tst"
        IO.Directory.CreateDirectory("\Hard Disk2\Data")
        IO.File.WriteAllText("\Hard Disk\BRIRODOR-2400\Data\" & name, "measured")
        Dim t As frmTools = OpenTools()
        t.imgOpenFile.PerformClick()
        Dim f As frmTransferFiles = Milatro.fTransferFiles
        Assert.True(f.Visible)
        f.cboFolder.SelectedItem = "Data"
        f.lstFiles.SetSelected(f.lstFiles.Items.IndexOf(name), True)
        f.imgCopy.PerformClick()
        Assert.Equal("measured", IO.File.ReadAllText("\Hard Disk2\Data\" & name))

        IO.File.Delete("\Hard Disk\BRIRODOR-2400\Data\" & name)
        f.optFromFlash.PerformClick()
        f.lstFiles.SetSelected(f.lstFiles.Items.IndexOf(name), True)
        f.imgCopy.PerformClick()
        Assert.Equal("measured", IO.File.ReadAllText("\Hard Disk\BRIRODOR-2400\Data\" & name))

        f.imgExit.PerformClick()
        Assert.False(f.Visible)
        IO.File.Delete("\Hard Disk2\Data\" & name)
        IO.File.Delete("\Hard Disk\BRIRODOR-2400\Data\" & name)
        BackToMain()
    End Sub

    <Fact>
    Public Sub TransferFilesKeepsAnExistingFileWhenOverwriteIsRefused()
        Dim name As String = "tools12_" & Guid.NewGuid().ToString("N") & ".tst"
        IO.Directory.CreateDirectory("\Hard Disk2\Data")
        IO.File.WriteAllText("\Hard Disk\BRIRODOR-2400\Data\" & name, "new")
        IO.File.WriteAllText("\Hard Disk2\Data\" & name, "old")
        Dim t As frmTools = OpenTools()
        t.imgOpenFile.PerformClick()
        Dim f As frmTransferFiles = Milatro.fTransferFiles
        f.optToFlash.PerformClick()
        f.cboFolder.SelectedItem = "Data"
        f.lstFiles.SetSelected(f.lstFiles.Items.IndexOf(name), True)
        Dim question As Func(Of String) = Answer("imgNo")
        f.imgCopy.PerformClick()
        Assert.Contains("already exists", question())
        Assert.Equal("old", IO.File.ReadAllText("\Hard Disk2\Data\" & name))
        f.imgExit.PerformClick()
        IO.File.Delete("\Hard Disk2\Data\" & name)
        IO.File.Delete("\Hard Disk\BRIRODOR-2400\Data\" & name)
        BackToMain()
    End Sub

    <Fact>
    Public Sub TransferFilesIsNotOfferedWhileFlashDriveAccessIsDisabled()
        IO.Directory.CreateDirectory("\Hard Disk2")
        Dim t As frmTools = OpenTools()
        Milatro.FlashDriveDisabled = True
        Try
            Dim message As Func(Of String) = Answer("imgOKonly")
            t.imgOpenFile.PerformClick()
            Assert.Contains("not available", message())
            Assert.False(Milatro.fTransferFiles.Visible)
        Finally
            Milatro.FlashDriveDisabled = False
        End Try
        BackToMain()
    End Sub

    <Fact>
    Public Sub SetDateShowsOnMainWithoutChangingThisMachinesClock()
        Dim zone As OpenNETCF.WindowsCE.TimeZoneInformation = Nothing
        OpenNETCF.WindowsCE.DateTimeHelper.GetTimeZoneInformation(zone)
        Dim t As frmTools = OpenTools()
        t.imgSetTime.PerformClick()
        Dim d As frmDateTime = Milatro.fDateTime
        Assert.True(d.Visible)
        Assert.Equal(zone.DisplayName, d.cboTimeZones.Text)
        Try
            d.tchSetDate.Value = New Date(2031, 5, 17)
            d.cboTimeZones.SelectedItem = "(UTC+09:00) Asia/Tokyo"
            Dim message As Func(Of String) = Answer("imgOKonly")
            d.imgInsertOk.PerformClick()
            Assert.Contains("cycle power", message())
            Assert.False(d.Visible)
            BackToMain()
            Program.Pump(1500)
            Assert.Equal(New Date(2031, 5, 17), OpenNETCF.WindowsCE.DateTimeHelper.LocalTime.Date)
            Assert.Contains("2031", Milatro.lblDate.Text)
            Assert.NotEqual(2031, Date.Now.Year)
            Dim now As OpenNETCF.WindowsCE.TimeZoneInformation = Nothing
            OpenNETCF.WindowsCE.DateTimeHelper.GetTimeZoneInformation(now)
            Assert.Equal("Asia/Tokyo", now.StandardName)
        Finally
            OpenNETCF.WindowsCE.DateTimeHelper.SetTimeZoneInformation(zone)
            OpenNETCF.WindowsCE.DateTimeHelper.LocalTime = Date.Now
        End Try
    End Sub

    <Fact>
    Public Sub RevisionLogShowsEachSectionOnItsTab()
        Dim t As frmTools = OpenTools()
        t.imgRevLog.PerformClick()
        Assert.True(t.pnlRevisionLog.Visible)
        Dim log As String = Global.MILATRO.My.Resources.Resource1.Revisions
        Dim firmware As String = Split(Split(log, "[Firmware]" & vbCrLf)(1), "[Software]")(0)
        Assert.Equal(firmware, t.txtRevFirmware.Text)
        Assert.NotEqual("", t.txtRevSoftware.Text)
        Assert.NotEqual("", t.txtRevOS.Text)
        Assert.DoesNotContain("[Software]", t.txtRevFirmware.Text & t.txtRevSoftware.Text & t.txtRevOS.Text)
        t.imgRevLogExit.PerformClick()
        BackToMain()
    End Sub

    <Fact>
    Public Sub CursorButtonShowsThenHidesTheCursor()
        Dim t As frmTools = OpenTools()
        Dim was As Boolean = Milatro.CursorVisible
        t.imgCursor.PerformClick()
        Assert.NotEqual(was, Milatro.CursorVisible)
        Assert.Contains(If(Milatro.CursorVisible, "Hide", "Show"), t.imgCursor.TextDefault)
        t.imgCursor.PerformClick()
        Assert.Equal(was, Milatro.CursorVisible)
        BackToMain()
    End Sub

End Class
