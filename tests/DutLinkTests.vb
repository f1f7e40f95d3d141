''' <summary>
''' The generator under test on the DUT link: the generator stand-in on the far end of a socat
''' pseudo-terminal pair whose near end is "COM2" in a temporary folder, the test process's working
''' folder while the link lives. The first link lets Mono's SerialPort drive a pseudo-terminal in
''' this process (stubs/GeneratorStandIn/SerialPty.config, as mono --config does for the program).
''' </summary>
Public Class DutLink
    Implements IDisposable

    ''' <summary>
    ''' Mono's runtime entry point, found in the running process itself, that parses a config file.
    ''' Here it loads the serial-port mapping so SerialPort can open a pseudo-terminal.
    ''' </summary>
    Private Declare Ansi Sub mono_config_parse Lib "__Internal" (ByVal filename As String)
    ''' <summary>
    ''' Shared by all links, so the config is parsed once per test process, by the first link
    ''' created.
    ''' </summary>
    Private Shared SerialConfigured As Boolean

    ''' <summary>
    ''' Each link gets a fresh folder named with a new GUID, so two links do not share their COM2
    ''' and DUT names.
    ''' </summary>
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "DutLink" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' The working folder in effect before the link, which Dispose restores.
    ''' </summary>
    Private ReadOnly Previous As String = Environment.CurrentDirectory
    Private ReadOnly Socat As Process
    Private ReadOnly StandIn As Process
    ''' <summary>What the stand-in printed: "&lt; command" received, "&gt; reply" sent, "set ..." state.</summary>
    Public ReadOnly Lines As New List(Of String)

    Public Sub New(Optional ByVal version As String = "3.50.2")
        Dim bin As String = AppDomain.CurrentDomain.BaseDirectory
        If Not SerialConfigured Then mono_config_parse(Path.Combine(bin, "SerialPty.config"))
        SerialConfigured = True
        Directory.CreateDirectory(Folder)
        ' socat joins two pseudo-terminals and names them COM2 and DUT as links in Folder, which
        ' Start makes its working folder. The raw and echo=0 options pass bytes through unchanged.
        Socat = Start("socat", "pty,link=COM2,raw,echo=0,ignoreeof pty,link=DUT,raw,echo=0,ignoreeof")
        Assert.True(WaitFor(Function() File.Exists(Path.Combine(Folder, "COM2")) And File.Exists(Path.Combine(Folder, "DUT")), 30))
        StandIn = Start("mono", """" & Path.Combine(bin, "GeneratorStandIn.exe") & """ DUT " & version)
        AddHandler StandIn.OutputDataReceived, Sub(sender, e)
                                                   ' Output lines arrive on another thread. A null line
                                                   ' marks the end of output and is dropped, and the
                                                   ' lock keeps Has from reading Lines mid-add.
                                                   If e.Data Is Nothing Then Exit Sub
                                                   SyncLock Lines
                                                       Lines.Add(e.Data)
                                                   End SyncLock
                                               End Sub
        StandIn.BeginOutputReadLine()
        Assert.True(WaitFor(Function() Has("ready"), 30))
        Environment.CurrentDirectory = Folder
    End Sub

    Private Function Start(ByVal program As String, ByVal arguments As String) As Process
        Dim info As New ProcessStartInfo(program, arguments)
        info.WorkingDirectory = Folder
        ' Shell execution is turned off because redirecting the streams needs it off. Standard
        ' input carries SetState lines, and standard output feeds Lines.
        info.UseShellExecute = False
        info.RedirectStandardInput = True
        info.RedirectStandardOutput = True
        Return Process.Start(info)
    End Function

    ''' <summary>True when the stand-in printed a line starting with text.</summary>
    Public Function Has(ByVal text As String) As Boolean
        SyncLock Lines
            ' A prefix match, so Has("< :FTP") would also be true for "< :FTP40".
            Return Lines.Exists(Function(l) l.StartsWith(text))
        End SyncLock
    End Function

    ''' <summary>Sets the stand-in's state ("alarm 1", "version 3.60.1") and waits until it is set.</summary>
    Public Sub SetState(ByVal line As String)
        StandIn.StandardInput.WriteLine(line)
        Assert.True(WaitFor(Function() Has("set " & line)))
    End Sub

    ''' <summary>Runs the message loop until done is true, for at most seconds.</summary>
    Public Shared Function WaitFor(ByVal done As Func(Of Boolean), Optional ByVal seconds As Integer = 5) As Boolean
        Dim until As Date = Date.Now.AddSeconds(seconds)
        ' done is checked before each pump, so a condition that is already true returns at once
        ' without pumping.
        Do Until done()
            If Date.Now > until Then Return False
            ' Pump keeps the message loop turning between checks, so forms and serial events are
            ' handled while the test waits.
            Program.Pump(20)
        Loop
        Return True
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The working folder is restored first, so later tests resolve relative paths as before.
        Environment.CurrentDirectory = Previous
        For Each p As Process In New Process() {StandIn, Socat}
            If p IsNot Nothing AndAlso Not p.HasExited Then p.Kill()
            If p IsNot Nothing Then p.WaitForExit()
        Next
        Directory.Delete(Folder, True)
    End Sub

End Class

''' <summary>The DUT link: DutWrite, the Tools terminal and the ForceTriad PM auto-start.</summary>
Public Class DutLinkTests

    <Fact>
    Public Sub DutWriteReturnsTheGeneratorsReply()
        Dim main As frmMain = Program.Main()
        ' The port's baud rate is saved here and restored in Finally, because the test sets 115200
        ' for the link.
        Dim baud As Integer = main.comBRIRODOR.BaudRate
        Using link As New DutLink("3.80.4")
            main.comBRIRODOR.BaudRate = 115200
            main.comBRIRODOR.Open()
            Try
                ' With True, DutWrite waits and returns the reply text. Here that is the prompt
                ' alone.
                Assert.Equal("viper>", main.DutWrite("viper", True))
                ' The reply line, a CRLF, then the prompt. The version is the one the link was
                ' started with.
                Assert.Equal("3.80.4" & vbCrLf & "viper>", main.DutWrite("system.report.build", True))
                link.SetState("alarm 1")
                ' After SetState, the remote status reads 1.
                Assert.Equal("1" & vbCrLf & "viper>", main.DutWrite("read.remstatus", True))
                Assert.Contains("unrecognized command", main.DutWrite("no.such.command", True))
                ' Nothing answers quit: the wait ends with "".
                Assert.Equal("", main.DutWrite("quit", True))
                Assert.Equal("", main.DutWrite(":FTP40", False))
                Assert.True(DutLink.WaitFor(Function() link.Has("< :FTP40")))
            Finally
                main.comBRIRODOR.Close()
                main.comBRIRODOR.BaudRate = baud
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TheTerminalShowsTheGeneratorsReply()
        Dim main As frmMain = Program.Main()
        main.imgTools.PerformClick()
        Program.Pump(50)
        Dim tools As frmTools = main.fToolsScreen
        Assert.True(tools.Visible)
        Using link As New DutLink("3.60.1")
            tools.imgTerminalShow.PerformClick()
            Try
                Assert.True(main.TerminalMode)
                ' OnKeyPress is invoked by reflection, so the terminal box's own key handling runs
                ' for each character, with CR ending a command line.
                Dim onKeyPress As Reflection.MethodInfo = GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                For Each c As Char In "viper" & vbCr & "system.report.build" & vbCr
                    onKeyPress.Invoke(tools.txtTerminal, New Object() {New KeyPressEventArgs(c)})
                Next
                ' The box's text is passed as the failure message, to show what did arrive.
                Assert.True(DutLink.WaitFor(Function() tools.txtTerminal.Text.Contains("3.60.1")), tools.txtTerminal.Text)
                ' Only the prompts and the reply appear, not the typed command text.
                Assert.Equal("viper>3.60.1" & vbCrLf & "viper>", tools.txtTerminal.Text)
                ' TerminalData holds the same text as the box.
                Assert.Equal(tools.txtTerminal.Text, tools.TerminalData)
            Finally
                ' Exit and Clear run in Finally, so the port is closed and the terminal is emptied
                ' even when an assert fails.
                tools.imgTerminalExit.PerformClick()
                tools.imgTerminalClear.PerformClick()
            End Try
            Assert.False(main.comBRIRODOR.IsOpen)
        End Using
        tools.Hide()
    End Sub

    <Fact>
    Public Sub AutoStartOpensThePmSequenceOfTheVersionAnswered()
        Dim main As frmMain = Program.Main()
        Dim pm As String = "\Hard Disk\BRIRODOR-2400\Configuration\PM"
        Directory.CreateDirectory(pm)
        ' The sequence files kept beside the test binaries are copied into the program's PM
        ' folder. Files already there are left as they are.
        For Each f As String In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PM"))
            If Not File.Exists(Path.Combine(pm, Path.GetFileName(f))) Then File.Copy(f, Path.Combine(pm, Path.GetFileName(f)))
        Next
        main.imgAutoSequence.PerformClick()
        Program.Pump(50)
        Dim editor As frmAutoSequence = main.fAutoSeqScreen
        Assert.True(editor.Visible)
        Dim messages As New List(Of String)
        Using link As New DutLink("3.80.2")
            ' Each message box shown during the auto-start is recorded and confirmed. The test
            ' expects exactly one.
            Program.WhenShown(Of GalveviaMessageBox)(Sub(box)
                                                         messages.Add(box.txtMessage.Text)
                                                         box.imgOKonly.PerformClick()
                                                     End Sub)
            editor.ImgAutostartTriad.PerformClick()
            ' Checked straight after the tap, because the version query is sent before
            ' PerformClick returns.
            Assert.True(link.Has("< system.report.build"))
            Assert.True(DutLink.WaitFor(Function() link.Has("< quit")))
        End Using
        Assert.Single(messages)
        ' The answered version 3.80.2 selects the Triad_3_6 sequence.
        Assert.Equal("Triad_3_6", editor.lblSequenceName.Text)
        ' A UBound of 1 means AutoSequence holds indices 0 and 1.
        Assert.Equal(1, UBound(editor.AutoSequence))
        ' Fields in a step are joined by Chr(1). Step 0 starts with 0 and then the sequence's PM
        ' name.
        Assert.StartsWith("0" & Chr(1) & "ForceTriad 3.6x PM" & Chr(1), editor.AutoSequence(0))
        Assert.False(main.comBRIRODOR.IsOpen)
        editor.Hide()
    End Sub

End Class
