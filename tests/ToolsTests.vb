''' <summary>The Tools screens (frmTools, frmNetInfo, frmTransferFiles, frmDateTime), reached from the main screen's Tools button.</summary>
Public Class ToolsTests

    ''' <summary>The running program's main screen.</summary>
    Private Shared ReadOnly Property Milatro As frmMain
        Get
            ' Every helper and test reaches the main screen through this property, so panels,
            ' settings and forms that one test leaves behind are seen by the next. That is why
            ' each test ends with BackToMain and restores what it changed.
            Return Program.Main()
        End Get
    End Property

    ''' <summary>Taps Tools on the main screen.</summary>
    Private Shared Function OpenTools() As frmTools
        ' Clicks Tools, then lets queued work run through Program.Pump before reading
        ' fToolsScreen, so the Tools form has had the chance to show.
        Dim m As frmMain = Program.Main()
        m.imgTools.PerformClick()
        Program.Pump(200)
        Return m.fToolsScreen
    End Function

    ''' <summary>Taps the Tools screen's Main button until the main screen is back.</summary>
    Private Shared Sub BackToMain()
        ' Allows up to five clicks, because one Main click may only close a panel open on the
        ' Tools screen. It stops as soon as the screen is hidden. If the screen is still visible
        ' after five clicks, the loop simply ends and the next test starts from there.
        For i As Integer = 1 To 5
            If Not Milatro.fToolsScreen.Visible Then Exit For
            Milatro.fToolsScreen.imgMain.PerformClick()
            Program.Pump(50)
        Next
    End Sub

    ''' <summary>Answers the next message boxes in turn with the buttons named ("imgOKonly", "imgYes", "imgNo"...), keeping their texts.</summary>
    Private Shared Function Answer(ByVal ParamArray buttons() As String) As List(Of String)
        ' The list is returned empty and filled later by the timer, so callers read it only after
        ' the click that shows the boxes has returned.
        Dim texts As New List(Of String)
        Dim last As String = Nothing
        ' After ten seconds polling stops even if fewer boxes than buttons have been seen; reading
        ' a missing entry then throws in the caller.
        Dim until As Date = Date.Now.AddSeconds(10)
        ' A Forms timer ticks on the UI thread, so it keeps firing inside the modal loop of a
        ' message box. That is why Answer must be called before the click that opens the box: the
        ' click does not return until the box is answered.
        Dim poll As New Timer With {.Interval = 50}
        AddHandler poll.Tick, Sub()
                                  For Each f As Form In Application.OpenForms
                                      Dim b As GalveviaMessageBox = TryCast(f, GalveviaMessageBox)
                                      ' A box still showing the title and text just answered is that box, closing.
                                      If b Is Nothing OrElse Not b.Visible OrElse b.Text & b.txtMessage.Text = last Then Continue For
                                      ' Remembering title plus text stops a box that is still
                                      ' closing from being counted and clicked a second time on
                                      ' the next tick.
                                      last = b.Text & b.txtMessage.Text
                                      texts.Add(b.txtMessage.Text)
                                      ' Polling stops as soon as the last expected box is found,
                                      ' still before its button is clicked, so no timer is left
                                      ' running afterward.
                                      If texts.Count = buttons.Length Then poll.Stop()
                                      ' Button i answers the i-th box seen: for ("imgOKonly",
                                      ' "imgCancel") the first box gets OK and the second gets
                                      ' Cancel. Find searches all child controls, and index 0
                                      ' throws if no control has that name.
                                      CType(b.Controls.Find(buttons(texts.Count - 1), True)(0), Resco.Controls.OutlookControls.ImageButton).PerformClick()
                                      Exit For
                                  Next
                                  If Date.Now > until Then poll.Stop()
                              End Sub
        poll.Start()
        Return texts
    End Function

    ''' <summary>An S-record: type, count, the bytes given (address and data), checksum.</summary>
    Private Shared Function SRecord(ByVal type As Char, ByVal bytes() As Byte) As String
        ' The count byte covers everything after it: the given bytes plus the checksum. For
        ' example, {&H10, 0, 1, 2, 3, 4} gives a count of 7. CByte throws for more than 254 bytes.
        Dim all As New List(Of Byte) From {CByte(bytes.Length + 1)}
        all.AddRange(bytes)
        ' The checksum is the one's complement of the low byte of the sum over count and bytes.
        ' For an S9 with {0, 0}, the count is 3 and the sum is 3; (Not 3) And &HFF is &HFC, giving
        ' "S9030000FC".
        Dim sum As Integer = 0
        For Each b As Byte In all
            sum += b
        Next
        all.Add(CByte((Not sum) And &HFF))
        ' BitConverter.ToString writes upper-case hex pairs joined by dashes, and the dashes are
        ' removed, so each byte becomes exactly two characters.
        Return "S" & type & BitConverter.ToString(all.ToArray()).Replace("-", "")
    End Function

    ''' <summary>A firmware image whose S0 header names the version it reports once flashed.</summary>
    Private Shared Sub WriteFirmware(ByVal file As String, ByVal version As String)
        ' The S0 record starts with a two-byte zero address. The rest of its data is the version
        ' text in ASCII, which the tests expect the board to report once the file is flashed.
        Dim header As New List(Of Byte) From {0, 0}
        header.AddRange(Text.Encoding.ASCII.GetBytes(version))
        ' The S1 records carry data 1–4 at address &H1000 and 5–8 at &H1004; the S9 record with
        ' address 0 ends the file.
        IO.File.WriteAllLines(file, {SRecord("0"c, header.ToArray()), SRecord("1"c, {&H10, 0, 1, 2, 3, 4}), SRecord("1"c, {&H10, 4, 5, 6, 7, 8}), SRecord("9"c, {0, 0})})
    End Sub

    ''' <summary>Flashes the board back to version (the tests share one board).</summary>
    Private Shared Sub FlashBack(ByVal version As String)
        ' A fixed file name in Updates; the file is written, flashed and deleted right away, so
        ' UpdateFlash must be finished with it by the time it returns.
        Dim file As String = "\Hard Disk\BRIRODOR-2400\Updates\tools12_back.s19"
        WriteFirmware(file, version)
        Milatro.fToolsScreen.UpdateFlash(file)
        IO.File.Delete(file)
    End Sub

    ''' <summary>An FTP server on this machine (Debian's python3-pyftpdlib, anonymous), reached through MILATRO_FTP_SERVER.</summary>
    Private Class LocalFtpServer
        Implements IDisposable

        ''' <summary>
        ''' A fresh temporary folder for each server; it becomes the FTP root and is deleted with
        ''' all its contents on Dispose.
        ''' </summary>
        Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "Ftp" & Guid.NewGuid().ToString("N"))
        Private ReadOnly Server As Process

        Public Sub New()
            Directory.CreateDirectory(Folder)
            ' Listening on port 0 lets the system choose a free loopback port; the port is read
            ' and the listener stopped so the server can bind it.
            Dim free As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
            free.Start()
            Dim port As Integer = CType(free.LocalEndpoint, Net.IPEndPoint).Port
            free.Stop()
            Dim info As New ProcessStartInfo("/usr/bin/python3", "-m pyftpdlib -i 127.0.0.1 -p " & port & " -d """ & Folder & """")
            info.UseShellExecute = False
            ' Standard error is redirected and read asynchronously by a handler that discards each
            ' line, so the server's log output keeps being drained instead of filling the pipe.
            info.RedirectStandardError = True
            Server = Process.Start(info)
            AddHandler Server.ErrorDataReceived, Sub(sender, e)
                                                 End Sub
            Server.BeginErrorReadLine()
            Environment.SetEnvironmentVariable("MILATRO_FTP_SERVER", "127.0.0.1:" & port)
            ' Ready means a TCP connection succeeds. A refused connection raises SocketException
            ' and counts as not ready, and how long it keeps retrying is up to DutLink.WaitFor.
            Assert.True(DutLink.WaitFor(Function()
                                            Try
                                                Using c As New Net.Sockets.TcpClient("127.0.0.1", port)
                                                    Return True
                                                End Using
                                            Catch ex As Net.Sockets.SocketException
                                                Return False
                                            End Try
                                        End Function))
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Environment.SetEnvironmentVariable("MILATRO_FTP_SERVER", Nothing)
            ' Kills the server only if it is still running, then waits for it to exit so the
            ' process is gone before its root folder is deleted.
            If Not Server.HasExited Then Server.Kill()
            Server.WaitForExit()
            Directory.Delete(Folder, True)
        End Sub
    End Class

    <Fact>
    Public Sub PageButtonsSwitchBetweenTheTwoPagesOfTools()
        Dim t As frmTools = OpenTools()
        Assert.True(t.Visible)
        ' The page last shown stays shown: start from the first one.
        t.imgPagePrev.PerformClick()
        Assert.True(t.pnlTools0.Visible)
        ' Next must hide page 0 while it shows page 1, so both states are checked.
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
        ' The firmware panel is opened on top of the revision log, and the system clock timer is
        ' expected to be off while a panel is open.
        t.imgRevLog.PerformClick()
        t.imgSystemFirmware.PerformClick()
        Assert.False(Milatro.tmrSysTime.Enabled)
        ' The first Main click only closes the topmost panel and restarts the clock timer; the
        ' Tools screen itself stays up.
        t.imgMain.PerformClick()
        Assert.False(t.pnlFirmwareVersion.Visible)
        Assert.True(Milatro.tmrSysTime.Enabled)
        Assert.True(t.Visible)
        ' With the revision log closed as well, Main now hides Tools. Pump lets the hide and the
        ' main screen's return run before they are checked.
        t.imgRevLogExit.PerformClick()
        t.imgMain.PerformClick()
        Program.Pump(50)
        Assert.False(t.Visible)
        Assert.True(Milatro.Visible)
    End Sub

    <Fact>
    Public Sub NetworkingShowsThisMachinesAdapterAndStoresStaticSettings()
        ' Takes the first adapter that is not loopback and supports IPv4, and its first IPv4
        ' unicast address. Without such an adapter, nic is Nothing and the next line throws.
        Dim nic As Net.NetworkInformation.NetworkInterface = Array.Find(Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces(), Function(n) n.NetworkInterfaceType <> Net.NetworkInformation.NetworkInterfaceType.Loopback AndAlso n.Supports(Net.NetworkInformation.NetworkInterfaceComponent.IPv4))
        Dim ip As Net.IPAddress = Array.Find(nic.GetIPProperties().UnicastAddresses.ToArray(), Function(a) a.Address.AddressFamily = Net.Sockets.AddressFamily.InterNetwork).Address
        Dim t As frmTools = OpenTools()
        t.imgNetInfo.PerformClick()
        Dim screen As frmNetInfo = Milatro.fNetInfo
        Assert.True(screen.Visible)
        ' The expected MAC text is the address bytes as upper-case hex pairs joined by dashes.
        Assert.Equal(BitConverter.ToString(nic.GetPhysicalAddress().GetAddressBytes()), screen.lblMacAddress.Text)
        Assert.Equal(ip.ToString(), screen.txtIpAddress.Text)
        Dim gateway As Net.NetworkInformation.GatewayIPAddressInformation = Array.Find(nic.GetIPProperties().GatewayAddresses.ToArray(), Function(g) g.Address.AddressFamily = Net.Sockets.AddressFamily.InterNetwork)
        ' With no IPv4 gateway on the adapter, the screen is expected to show 0.0.0.0.
        Assert.Equal(If(gateway Is Nothing, "0.0.0.0", gateway.Address.ToString()), screen.txtGateWay.Text)

        ' Index 0 is the static choice, which must enable the address box.
        screen.cboDhcp.SelectedIndex = 0
        Assert.True(screen.txtIpAddress.Enabled)
        ' Each NumPad call comes before the tap that opens the keypad, and the value given is what
        ' that box ends up holding, as checked below.
        NumPad("10.1.2.3")
        Program.Tap(screen.txtIpAddress)
        NumPad("255.255.0.0")
        Program.Tap(screen.txtSubnetMask)
        Assert.Equal("10.1.2.3", screen.txtIpAddress.Text)
        ' Answer is set up before the click because the confirmation box is modal.
        Dim message As List(Of String) = Answer("imgOKonly")
        screen.imgUpdateCfg.PerformClick()
        ' The stored settings are read back under Comm\<adapter name>\Parms\TCPIP. IpAddress and
        ' SubNetMask are multi-string values, so their first entry is compared.
        Dim key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Comm\" & nic.Name & "\Parms\TCPIP", True)
        Assert.Contains("power is cycled", message(0))
        Assert.Equal(0, key.GetValue("EnableDHCP"))
        Assert.Equal("10.1.2.3", CType(key.GetValue("IpAddress"), String())(0))
        Assert.Equal("255.255.0.0", CType(key.GetValue("SubNetMask"), String())(0))
        Assert.False(screen.Visible)
        ' Only EnableDHCP is put back; the stored static address and mask remain in the key.
        key.SetValue("EnableDHCP", 1)
        BackToMain()
    End Sub

    <Fact>
    Public Sub TransferFilesCopiesToTheFlashDriveAndBack()
        ' A unique name keeps this file apart from anything else in the shared Data folders.
        Dim name As String = "tools12_" & Guid.NewGuid().ToString("N") & ".tst"
        ' The flash drive's Data folder is created in case it is missing; CreateDirectory does
        ' nothing if it already exists.
        IO.Directory.CreateDirectory("\Hard Disk2\Data")
        IO.File.WriteAllText("\Hard Disk\BRIRODOR-2400\Data\" & name, "measured")
        Dim t As frmTools = OpenTools()
        t.imgOpenFile.PerformClick()
        Dim f As frmTransferFiles = Milatro.fTransferFiles
        Assert.True(f.Visible)
        f.cboFolder.SelectedItem = "Data"
        ' IndexOf returns -1 if the file is not listed, and SetSelected then throws.
        f.lstFiles.SetSelected(f.lstFiles.Items.IndexOf(name), True)
        f.imgCopy.PerformClick()
        Assert.Equal("measured", IO.File.ReadAllText("\Hard Disk2\Data\" & name))

        ' The unit's copy is deleted first, so only the copy back from the flash drive can make it
        ' reappear with the same text.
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
        ' To-flash is chosen explicitly because the previous test left the direction set to
        ' from-flash.
        f.optToFlash.PerformClick()
        f.cboFolder.SelectedItem = "Data"
        f.lstFiles.SetSelected(f.lstFiles.Items.IndexOf(name), True)
        ' Answering No refuses the overwrite, so the flash drive's "old" text must survive.
        Dim question As List(Of String) = Answer("imgNo")
        f.imgCopy.PerformClick()
        Assert.Contains("already exists", question(0))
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
        ' Set after Tools opens and cleared in Finally, so a failed assertion cannot leave flash
        ' drive access disabled for later tests.
        Milatro.FlashDriveDisabled = True
        Try
            Dim message As List(Of String) = Answer("imgOKonly")
            t.imgOpenFile.PerformClick()
            Assert.Contains("not available", message(0))
            Assert.False(Milatro.fTransferFiles.Visible)
        Finally
            Milatro.FlashDriveDisabled = False
        End Try
        BackToMain()
    End Sub

    <Fact>
    Public Sub SetDateShowsOnMainWithoutChangingThisMachinesClock()
        ' The current time zone is saved so Finally can restore it.
        Dim zone As OpenNETCF.WindowsCE.TimeZoneInformation = Nothing
        OpenNETCF.WindowsCE.DateTimeHelper.GetTimeZoneInformation(zone)
        Dim t As frmTools = OpenTools()
        t.imgSetTime.PerformClick()
        Dim d As frmDateTime = Milatro.fDateTime
        Assert.True(d.Visible)
        ' On opening, the combo must show the display name of this machine's current zone.
        Assert.Equal(zone.DisplayName, d.cboTimeZones.Text)
        Try
            d.tchSetDate.Value = New Date(2031, 5, 17)
            d.cboTimeZones.SelectedItem = "(UTC+09:00) Asia/Tokyo"
            Dim message As List(Of String) = Answer("imgOKonly")
            ' The OK box is answered by Answer, and closing it is expected to hide the date
            ' screen.
            d.imgInsertOk.PerformClick()
            Assert.Contains("cycle power", message(0))
            Assert.False(d.Visible)
            BackToMain()
            ' Pump gives the main screen's clock timer time to tick and redraw lblDate.
            Program.Pump(1500)
            ' The device local time read through DateTimeHelper must move to the chosen date,
            ' while Date.Now must still report a different year; that is how the test tells the
            ' program's clock apart from this machine's.
            Assert.Equal(New Date(2031, 5, 17), OpenNETCF.WindowsCE.DateTimeHelper.LocalTime.Date)
            Assert.Contains("2031", Milatro.lblDate.Text)
            Assert.NotEqual(2031, Date.Now.Year)
            Dim now As OpenNETCF.WindowsCE.TimeZoneInformation = Nothing
            OpenNETCF.WindowsCE.DateTimeHelper.GetTimeZoneInformation(now)
            Assert.Equal("Asia/Tokyo", now.StandardName)
        Finally
            OpenNETCF.WindowsCE.DateTimeHelper.SetTimeZoneInformation(zone)
            ' The zone is restored first, then the device local time is reset from Date.Now.
            OpenNETCF.WindowsCE.DateTimeHelper.LocalTime = Date.Now
        End Try
    End Sub

    <Fact>
    Public Sub RevisionLogShowsEachSectionOnItsTab()
        Dim t As frmTools = OpenTools()
        t.imgRevLog.PerformClick()
        Assert.True(t.pnlRevisionLog.Visible)
        Dim log As String = Global.MILATRO.My.Resources.Resource1.Revisions
        ' Takes the text between the "[Firmware]" line and "[Software]" in the embedded Revisions
        ' resource; Split(...)(1) throws if the marker is absent. The firmware tab must show
        ' exactly that text.
        Dim firmware As String = Split(Split(log, "[Firmware]" & vbCrLf)(1), "[Software]")(0)
        Assert.Equal(firmware, t.txtRevFirmware.Text)
        Assert.NotEqual("", t.txtRevSoftware.Text)
        Assert.NotEqual("", t.txtRevOS.Text)
        ' No tab may contain the next section's marker, which shows the sections were cut apart.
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
        ' The button names the next action: "Hide" while the cursor shows, "Show" while it is
        ' hidden.
        Assert.Contains(If(Milatro.CursorVisible, "Hide", "Show"), t.imgCursor.TextDefault)
        ' A second click must bring the cursor back to how it was before the test.
        t.imgCursor.PerformClick()
        Assert.Equal(was, Milatro.CursorVisible)
        BackToMain()
    End Sub

    <Fact>
    Public Sub SystemSetupSendsAveragingToTheAnalyzerAndKeepsVolumeAndStartupScreen()
        Dim t As frmTools = OpenTools()
        ' Clone copies the array, so edits to SystemSetup do not reach the saved copy. Finally
        ' assigns the copy back, and ApplyProfile applies it again.
        Dim before() As String = CType(Milatro.SystemSetup.Clone(), String())
        t.imgMeasConfig.PerformClick()
        Assert.True(t.pnlSetupDisplay.Visible)
        Try
            NumPad("120")
            t.imgAvgSlow.PerformClick()
            ' Per these asserts, slot 1 holds slow averaging, slot 3 fast averaging and slot 5 the
            ' startup screen. A query passed to BrirodorWrite returns the analyzer's answer.
            Assert.Equal("120", Milatro.SystemSetup(1))
            Assert.Equal("120", Milatro.BrirodorWrite("syst:aver:slow?"))
            NumPad("9")
            t.imgAvgFast.PerformClick()
            Assert.Equal("9", Milatro.SystemSetup(3))
            Assert.Equal("9", Milatro.BrirodorWrite("syst:aver:fast?"))
            t.nudVolume.Value = 4
            Assert.Equal(286331153L * 6, Sound.Volume)
            t.cboStartupScreen.SelectedIndex = 3
            Assert.Equal("3", Milatro.SystemSetup(5))

            Dim title As String = Nothing
            ' WhenShown runs the handler when a message box appears. It records the title and
            ' clicks OK, so the help click can return.
            Program.WhenShown(Of GalveviaMessageBox)(Sub(b)
                                                          title = b.Text
                                                          b.imgOKonly.PerformClick()
                                                      End Sub)
            t.imgHelpSlow.PerformClick()
            Assert.Equal("Slow Filter Setting", title)

            ' Leaving with unsaved changes asks first; answering No must still close the setup
            ' panel.
            Dim question As List(Of String) = Answer("imgNo")
            t.cmdMain.PerformClick()
            Assert.Contains("have not been saved", question(0))
            Assert.False(t.pnlSetupDisplay.Visible)
        Finally
            Milatro.SystemSetup = before
            t.ApplyProfile()
        End Try
        BackToMain()
    End Sub

    <Fact>
    Public Sub DefaultProfileSendsEachAveragingToItsOwnSetting()
        Dim t As frmTools = OpenTools()
        Dim before() As String = CType(Milatro.SystemSetup.Clone(), String())
        ' Profile is saved because Default is expected to change it. GetValue gives Nothing if the
        ' key is missing, and If(profile, "") then writes an empty string.
        Dim profile As Object = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\SyraLor", "Profile", "")
        t.imgMeasConfig.PerformClick()
        Try
            t.imgProfileDefault.PerformClick()
            ' Each averaging setting gets a different default (150, 15, 4, 20.0), so a value sent
            ' to the wrong command would show up here.
            Assert.Equal("150", Milatro.BrirodorWrite("syst:aver:slow?"))
            Assert.Equal("15", Milatro.BrirodorWrite("syst:aver:medium?"))
            Assert.Equal("4", Milatro.BrirodorWrite("syst:aver:fast?"))
            Assert.Equal("20.0", Milatro.BrirodorWrite("syst:aver:window?"))
            Assert.Equal("150", t.imgAvgSlow.TextDefault)
            Assert.Equal("4", t.imgAvgFast.TextDefault)
        Finally
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\SyraLor", "Profile", If(profile, ""))
            Milatro.SystemSetup = before
            t.ApplyProfile()
        End Try
        t.cmdMain.PerformClick()
        BackToMain()
    End Sub

    <Fact>
    Public Sub SystemVersionShowsWhatTheBoardAndTheProgramReport()
        Dim t As frmTools = OpenTools()
        t.imgSystemFirmware.PerformClick()
        Assert.True(t.pnlFirmwareVersion.Visible)
        Assert.Equal(Milatro.BrirodorWrite("syst:ver?"), t.lblFirmware.Text)
        ' The expected software text is Version.ToString() of the program assembly, which gives
        ' all four parts.
        Assert.Equal(GetType(frmMain).Assembly.GetName().Version.ToString(), t.lblSoftware.Text)
        Assert.Equal("6.0.0", t.lblOsVersion.Text)
        BackToMain()
    End Sub

    <Fact>
    Public Sub FtpUpdateDownloadsNewerFirmwareAndFlashesIt()
        Dim t As frmTools = OpenTools()
        t.imgSystemFirmware.PerformClick()
        Dim original As String = t.lblFirmware.Text
        ' The offered version differs from the running one only by a suffix, so a successful flash
        ' shows as a changed syst:ver? answer.
        Dim version As String = original & "-ftp"
        ' The file name starts with the running version text and adds a unique part.
        Dim name As String = original & "_" & Guid.NewGuid().ToString("N") & ".s19"
        Using server As New LocalFtpServer()
            ' The folder path the update is served from, created under the server root.
            Dim folder As String = Path.Combine(server.Folder, "Flash_Programming/Flash_Programs/Customer_Folder/BRIRODOR-2400")
            Directory.CreateDirectory(folder)
            WriteFirmware(Path.Combine(folder, name), version)
            t.imgFirmwareUpdate.PerformClick()
            Assert.True(t.pnlUpdate.Visible)
            ' The connection check reaches the server: network, internet and server "yes", and the Update button.
            Dim found As Func(Of String, String) = Function(box) t.Controls.Find(box, True)(0).Text
            Assert.Equal({"yes", "yes", "yes"}, {found("txtNetworkConnected"), found("txtInternetReachable"), found("txtRemoteServerReachable")})
            Tap(t.imgUpdate)
            Assert.True(t.pnlFtpUpdate.Visible)
            ' Only firmware is on the server, so only the firmware choice may be ticked.
            Assert.True(t.chkFirmware.Checked)
            Assert.False(t.chkSoftware.Checked Or t.chkOs.Checked)
            Try
                t.imgFtpDoUpdate.PerformClick()
                ' The flash must leave a copy of the server file with identical text in Updates
                ' and a copy in Backup; both are deleted in Finally.
                Assert.Equal(File.ReadAllText(Path.Combine(folder, name)), File.ReadAllText("\Hard Disk\BRIRODOR-2400\Updates\" & name))
                Assert.True(File.Exists("\Hard Disk\BRIRODOR-2400\Backup\" & name))
                Assert.Equal(version, Milatro.BrirodorWrite("syst:ver?"))
                Assert.Equal(version, t.lblFirmware.Text)
                Assert.False(t.pnlUpdate.Visible Or t.pnlFtpUpdate.Visible)
            Finally
                ' FlashBack runs while the server still exists and before the cleanup, so later
                ' tests find the board reporting the original version.
                FlashBack(original)
                File.Delete("\Hard Disk\BRIRODOR-2400\Updates\" & name)
                File.Delete("\Hard Disk\BRIRODOR-2400\Backup\" & name)
            End Try
        End Using
        BackToMain()
    End Sub

    <Fact>
    Public Sub FtpUpdateOffersFirmwareWithMoreDigitsInAPart()
        Dim t As frmTools = OpenTools()
        t.imgSystemFirmware.PerformClick()
        ' The running version's last part (30) becomes one with more digits (100): later by value, though earlier as text.
        Dim parts() As String = Split(t.lblFirmware.Text, ".")
        ' As a worked case, a last part of "7" becomes "10" and "30" becomes "100": "1" followed
        ' by one zero per digit.
        parts(UBound(parts)) = "1" & New String("0"c, Len(parts(UBound(parts))))
        Dim version As String = Join(parts, ".")
        Using server As New LocalFtpServer()
            Dim folder As String = Path.Combine(server.Folder, "Flash_Programming/Flash_Programs/Customer_Folder/BRIRODOR-2400")
            Directory.CreateDirectory(folder)
            WriteFirmware(Path.Combine(folder, version & ".s19"), version)
            t.imgFirmwareUpdate.PerformClick()
            Tap(t.imgUpdate)
            Assert.True(t.pnlFtpUpdate.Visible)
            Assert.True(t.chkFirmware.Checked)
            ' The checkbox text must name the higher version, showing it was picked even though it
            ' sorts lower as text.
            Assert.Equal("Update Firmware to " & version, t.chkFirmware.Text)
            ' Cancel leaves without flashing, so no FlashBack is needed.
            t.imgFtpCancelUpdate.PerformClick()
        End Using
        BackToMain()
    End Sub

    <Fact>
    Public Sub FtpUpdateFindsNothingNewerThanTheRunningVersions()
        Dim t As frmTools = OpenTools()
        t.imgSystemFirmware.PerformClick()
        Using server As New LocalFtpServer()
            Dim folder As String = Path.Combine(server.Folder, "Flash_Programming/Flash_Programs/Customer_Folder/BRIRODOR-2400")
            Directory.CreateDirectory(folder)
            ' Only a software file and an OS image are on the server, and neither is newer than
            ' what is running. There is no firmware file.
            File.WriteAllText(Path.Combine(folder, "BRIRODOR-2400_0-9-0-0.exe"), "older")
            File.WriteAllText(Path.Combine(folder, "NK_6-0-0.bin"), "same")
            t.imgFirmwareUpdate.PerformClick()
            ' The check is expected to end in a "No Updates" box, with the FTP panel left hidden.
            Dim message As List(Of String) = Answer("imgOKonly")
            t.imgUpdate.PerformClick()
            Assert.Contains("No Updates", message(0))
            Assert.False(t.pnlFtpUpdate.Visible)
        End Using
        BackToMain()
    End Sub

    <Fact>
    Public Sub RestorePreviousVersionFlashesTheChosenFirmwareBackup()
        Dim t As frmTools = OpenTools()
        t.imgSystemFirmware.PerformClick()
        Dim original As String = t.lblFirmware.Text
        Dim name As String = "7378_tools12_" & Guid.NewGuid().ToString("N") & ".s19"
        ' Written straight into Backup so that it shows up in the restore list.
        WriteFirmware("\Hard Disk\BRIRODOR-2400\Backup\" & name, original & "-restored")
        Try
            t.imgShowRestore.PerformClick()
            Assert.True(t.pnlRestore.Visible)
            Dim row As Integer = -1
            ' Looks for the file name in the first column of each row; if it is missing, row stays
            ' -1 and the next assert fails.
            For i As Integer = 0 To t.alFirmware.DataRows.Count - 1
                If t.alFirmware.DataRows(i).StringData(0) = name Then row = i
            Next
            Assert.NotEqual(-1, row)
            ' The row chosen here is the one Restore flashes.
            t.alFirmware.ActiveRowIndex = row
            t.imgRestore.PerformClick()
            Assert.Equal(original & "-restored", t.lblFirmware.Text)
            Assert.False(t.pnlRestore.Visible)
        Finally
            FlashBack(original)
            File.Delete("\Hard Disk\BRIRODOR-2400\Backup\" & name)
        End Try
        BackToMain()
    End Sub

    <Fact>
    Public Sub MaintenanceOpensOnlyWithTheAccessCode()
        Dim t As frmTools = OpenTools()
        t.imgPageNext.PerformClick()
        ' A code one above the real one must be refused first; the real code is then entered and
        ' must open the screen.
        NumPad(CStr(Milatro.AccessCode + 1))
        t.imgMaintenance.PerformClick()
        Assert.False(Milatro.fMaintenanceScreen.Visible)
        NumPad(CStr(Milatro.AccessCode))
        t.imgMaintenance.PerformClick()
        Assert.True(Milatro.fMaintenanceScreen.Visible)
        ' The screen is hidden rather than closed, and the next test takes the same
        ' fMaintenanceScreen reference.
        Milatro.fMaintenanceScreen.Hide()
        BackToMain()
    End Sub

    <Fact>
    Public Sub MaintenanceReopenedOnItsRelaysTabReadsTheRelays()
        Dim t As frmTools = OpenTools()
        Dim m As frmMaintenance = Milatro.fMaintenanceScreen
        NumPad(CStr(Milatro.AccessCode))
        t.imgMaintenance.PerformClick()
        ' Tab 5 is left selected and the screen hidden, so the reopen lands on that tab, where the
        ' relays must be read back.
        m.TabControl1.SelectedIndex = 5
        m.Hide()
        ' Writes 2304 (256 + 2048). The reopened tab must show CheckBox1 and CheckBox3 checked and
        ' CheckBox2 clear.
        Milatro.BrirodorWrite("syst:relay1 " & (256 + 2048))
        Try
            NumPad(CStr(Milatro.AccessCode))
            t.imgMaintenance.PerformClick()
            Assert.True(m.CheckBox1.Checked)
            Assert.False(m.CheckBox2.Checked)
            Assert.True(m.CheckBox3.Checked)
        Finally
            ' Clears the relays and returns to tab 0, so later openings start from a clean state.
            Milatro.BrirodorWrite("syst:relay1 0")
            m.TabControl1.SelectedIndex = 0
            m.Hide()
        End Try
        BackToMain()
    End Sub

    <Fact>
    Public Sub TerminalSetsTheLoadReadsTheCurrentAndAppliesSerialSettings()
        Using link As New DutLink()
            Dim t As frmTools = OpenTools()
            t.imgTerminalShow.PerformClick()
            Try
                Assert.True(t.pnlTerminal.Visible)
                ' The load button shows a tenth of the analyzer's conf:load:val? answer. Entering
                ' 50 must therefore send 500.
                Assert.Equal(CStr(Val(t.imgTerminalLoad.TextDefault) * 10), Milatro.BrirodorWrite("conf:load:val?"))
                NumPad("50")
                t.imgTerminalLoad.PerformClick()
                Assert.Equal("500", Milatro.BrirodorWrite("conf:load:val?"))
                Dim current As Control = t.Controls.Find("lblTerminalMeasurement", True)(0)
                ' Clearing the label first means the wait only succeeds once the terminal writes a
                ' fresh reading equal to read:ma?.
                current.Text = ""
                Assert.True(DutLink.WaitFor(Function() current.Text = Milatro.BrirodorWrite("read:ma?")))

                t.imgTerminalSetup.PerformClick()
                t.cboTerminalBaudRate.Text = "19200"
                ' Per the assert below, index 0 is 7 data bits; index 1 is put back in Finally.
                t.cboTerminalDataBits.SelectedIndex = 0
                t.imgTerminalSetupOK.PerformClick()
                Assert.True(Milatro.comBRIRODOR.IsOpen)
                Assert.Equal(19200, Milatro.comBRIRODOR.BaudRate)
                Assert.Equal(7, Milatro.comBRIRODOR.DataBits)
            Finally
                t.imgTerminalSetup.PerformClick()
                t.cboTerminalBaudRate.Text = "9600"
                t.cboTerminalDataBits.SelectedIndex = 1
                t.imgTerminalSetupOK.PerformClick()
                t.imgTerminalExit.PerformClick()
            End Try
            ' Leaving the terminal must close the serial port and end terminal mode.
            Assert.False(Milatro.comBRIRODOR.IsOpen)
            Assert.False(Milatro.TerminalMode)
        End Using
        BackToMain()
    End Sub

    ''' <summary>Types name on the keypad of the save dialog's name box, then OK.</summary>
    Private Shared Sub SaveAs(ByVal d As frmLoadSave, ByVal name As String)
        ' The keypad handler is registered before the tap that opens the keypad. It enters the
        ' name and presses Enter, then OK saves.
        Program.WhenShown(Of frmKeypadDialog)(Sub(k)
                                                  k.txtKeyPad.Text = name
                                                  k.imgNumPadEnter.PerformClick()
                                              End Sub)
        Program.Tap(d.txtFileName)
        d.imgOK.PerformClick()
    End Sub

    ''' <summary>Picks name in the file dialog's list, then OK.</summary>
    Private Shared Sub OpenFile(ByVal d As frmLoadSave, ByVal name As String)
        d.lstFiles.SelectedItem = name
        d.imgOK.PerformClick()
    End Sub

    <Fact>
    Public Sub SavedProfileLoadsBackIntoSystemSetupAndReachesTheAnalyzer()
        Dim t As frmTools = OpenTools()
        Dim before() As String = CType(Milatro.SystemSetup.Clone(), String())
        Dim profile As Object = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\SyraLor", "Profile", "")
        Dim name As String = "tools12_" & Guid.NewGuid().ToString("N")
        Dim file As String = "\Hard Disk\BRIRODOR-2400\Configuration\" & name & ".pfl"
        t.imgMeasConfig.PerformClick()
        Try
            ' Medium averaging is set to 33, which differs from its default of 15, so a loaded
            ' value can be told apart from a reset one.
            NumPad("33")
            t.imgAvgMedium.PerformClick()
            ' The dialog is modal, so WhenShown fills it in once it appears during the Save click.
            Program.WhenShown(Of frmLoadSave)(Sub(d) SaveAs(d, name))
            t.imgProfileSave.PerformClick()
            Assert.True(IO.File.Exists(file))
            Assert.Equal(name, t.txtProfileName.Text)

            ' Default first puts medium back to 15, so only Load can bring back 33.
            t.imgProfileDefault.PerformClick()
            Assert.Equal("15", Milatro.BrirodorWrite("syst:aver:medium?"))
            Program.WhenShown(Of frmLoadSave)(Sub(d) OpenFile(d, name & ".pfl"))
            t.imgProfileLoad.PerformClick()
            Assert.Equal("33", Milatro.SystemSetup(2))
            Assert.Equal("33", t.imgAvgMedium.TextDefault)
            Assert.Equal("33", Milatro.BrirodorWrite("syst:aver:medium?"))
            ' Loading must record the profile name, without the .pfl extension, as the Profile
            ' registry value.
            Assert.Equal(name, Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\SyraLor", "Profile", ""))
        Finally
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\SyraLor", "Profile", If(profile, ""))
            Milatro.SystemSetup = before
            t.ApplyProfile()
            IO.File.Delete(file)
        End Try
        t.cmdMain.PerformClick()
        BackToMain()
    End Sub

    <Fact>
    Public Sub UpdateSystemFlashesAFirmwareFileThroughTheBootloader()
        Dim t As frmTools = OpenTools()
        t.imgSystemFirmware.PerformClick()
        Dim original As String = t.lblFirmware.Text
        Dim name As String = "7378_tools12_" & Guid.NewGuid().ToString("N")
        ' The backup the flash is expected to create: the file's base name, "_Backup_", and
        ' today's date as CStr writes it, with slashes turned into dashes.
        Dim backup As String = "\Hard Disk\BRIRODOR-2400\Backup\" & name & "_Backup_" & Replace(CStr(Date.Today), "/", "-") & ".s19"
        WriteFirmware("\Hard Disk\BRIRODOR-2400\Updates\" & name & ".s19", original & "-flash")
        t.imgFirmwareUpdate.PerformClick()
        Assert.True(t.pnlUpdate.Visible)
        Try
            ' The browse button's file dialog picks the file, and picking it starts the flash
            ' through the bootloader.
            Program.WhenShown(Of frmLoadSave)(Sub(d) OpenFile(d, name & ".s19"))
            t.imgBrowseFirmware.PerformClick()
            Assert.Equal(original & "-flash", Milatro.BrirodorWrite("syst:ver?"))
            Assert.Equal(original & "-flash", t.lblFirmware.Text)
            Assert.True(IO.File.Exists(backup))
            Assert.False(t.pnlUpdate.Visible)
        Finally
            FlashBack(original)
            IO.File.Delete("\Hard Disk\BRIRODOR-2400\Updates\" & name & ".s19")
            IO.File.Delete(backup)
        End Try
        BackToMain()
    End Sub

    <Fact>
    Public Sub UpdateSystemFromAnOsFileThatCannotBeCopiedTellsWhy()
        Dim t As frmTools = OpenTools()
        t.imgSystemFirmware.PerformClick()
        Dim name As String = "NK_tools12_" & Guid.NewGuid().ToString("N") & ".bin"
        IO.File.WriteAllText("\Hard Disk\BRIRODOR-2400\Updates\" & name, "image")
        t.imgFirmwareUpdate.PerformClick()
        Try
            ' This host cannot copy the image (README): the box gives the reason and the progress panel goes.
            Program.WhenShown(Of frmLoadSave)(Sub(d) OpenFile(d, name))
            ' Set up before the browse click, since the error box is modal.
            Dim boxes As List(Of String) = Answer("imgOKonly")
            t.imgBrowseOs.PerformClick()
            ' The box text is expected to start with this fixed lead and a line break, with the
            ' reason following.
            Assert.StartsWith("The file could not be read:" & vbCrLf, boxes(0))
            Assert.False(t.pnlUpdateProgress.Visible)
        Finally
            IO.File.Delete("\Hard Disk\BRIRODOR-2400\Updates\" & name)
        End Try
        BackToMain()
    End Sub

    <Fact>
    Public Sub RenameIsStoredByOkWithoutReboot()
        ' The current name is saved, or a default if the value is absent, so that Finally can
        ' write it back.
        Dim old As Object = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\Ident", "Name", "MILATRO")
        Dim t As frmTools = OpenTools()
        t.imgNetInfo.PerformClick()
        Dim screen As frmNetInfo = Milatro.fNetInfo
        Try
            Program.WhenShown(Of frmKeypadDialog)(Sub(k)
                                                      k.txtKeyPad.Text = "Bench 7"
                                                      k.imgNumPadEnter.PerformClick()
                                                  End Sub)
            ' Two boxes come in order: the first (OK) about spaces, the second (Cancel) about
            ' rebooting, which keeps the new name without a reboot.
            Dim boxes As List(Of String) = Answer("imgOKonly", "imgCancel")
            Program.Tap(screen.txtNetName)
            Assert.Contains("Spaces", boxes(0))
            Assert.Contains("reboot", boxes(1))
            ' The space is removed: "Bench 7" becomes "Bench7".
            Assert.Equal("Bench7", screen.txtNetName.Text)
            ' Only the box needs answering here, so the returned list is ignored.
            Answer("imgOKonly")
            screen.imgUpdateCfg.PerformClick()
            Assert.Equal("Bench7", Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\Ident", "Name", ""))
        Finally
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Ident", "Name", old)
            screen.Hide()
        End Try
        BackToMain()
    End Sub

    <Fact>
    Public Sub CeHostProgramsEndInAMessageAndToolsStillReturnsToMain()
        Dim t As frmTools = OpenTools()
        t.imgCalTouch.PerformClick()
        Assert.True(t.pnlCalibrateOptions.Visible)
        t.optTouchCal7.Checked = True
        ' One OK box is expected from the touch calibration run and one from the web button; on
        ' this host each text must contain "Error".
        Dim boxes As List(Of String) = Answer("imgOKonly", "imgOKonly")
        t.imgTouchCalStart.PerformClick()
        ' The chosen option must be stored as CalType 7 in the registry.
        Assert.Equal(7, Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Hampshire\CurrentVersion\CalType", "CalType", 0))
        t.imgPageNext.PerformClick()
        t.imgShowWeb.PerformClick()
        Assert.Equal(2, boxes.Count)
        Assert.All(boxes, Sub(b) Assert.Contains("Error", b))
        BackToMain()
        Assert.False(t.Visible)
        Assert.True(Milatro.Visible)
    End Sub

End Class
