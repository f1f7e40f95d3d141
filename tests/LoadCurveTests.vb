''' <summary>
''' The load curve screen (frmLoadCurve) reached from the main screen: default, saved and configured
''' curves run on the analyzer stand-in, the chart's table, .crv / .ldc / .lst / .pwr files, abort and
''' close; and the curve images of the sequence reports (frmLoadCurveImage).
''' </summary>
Public Class LoadCurveTests
    Implements IClassFixture(Of LoadCurveTests.GeneratorLink)

    ''' <summary>
    ''' The DUT link (its port COM2 is opened by every curve run), one for all the tests here; its
    ''' start is tried twice, as the stand-in can be slow to come up on a busy machine.
    ''' </summary>
    Public Class GeneratorLink
        Implements IDisposable
        Public ReadOnly Link As DutLink

        Public Sub New()
            Try
                Link = New DutLink()
            Catch ex As Exception
                ' If this second start also fails, the exception leaves the fixture and every test
                ' in the class fails.
                Link = New DutLink()
            End Try
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Link.Dispose()
        End Sub
    End Class

    Private ReadOnly Link As DutLink

    Public Sub New(ByVal generator As GeneratorLink)
        ' xUnit passes the same fixture to each test's constructor, and only its link is kept.
        Link = generator.Link
    End Sub

    ' The tests' own files, in the program's style of path (MONO_IOMAP).
    Private Const Folder As String = "\Hard Disk\BRIRODOR-2400\"
    ''' <summary>
    ''' One file per kind. Each test deletes its own file before saving it and again after checking
    ''' it.
    ''' </summary>
    Private Const Crv As String = Folder & "Data\LoadCurveTests.crv"
    Private Const Ldc As String = Folder & "Configuration\LoadCurveTests.ldc"
    Private Const Lst As String = Folder & "Configuration\LoadCurveTests.lst"
    Private Const Pwr As String = Folder & "Configuration\LoadCurveTests.pwr"

    ''' <summary>Opens the Load Curve screen from the main screen.</summary>
    Private Shared Function Open() As frmLoadCurve
        Dim main As frmMain = Program.Main()
        ' The tap opens the Load Curve screen on its menu panel, and the pump lets the showing
        ' complete.
        main.imgPowerCurve.PerformClick()
        Program.Pump(50)
        Assert.True(main.fLoadCurveScreen.pnlCurveMenu.Visible)
        Return main.fLoadCurveScreen
    End Function

    ''' <summary>Back to the main screen with the screen's Main button (a view first returns to the menu).</summary>
    Private Shared Sub BackToMain(ByVal screen As frmLoadCurve)
        Dim main As frmMain = Program.Main()
        ' From a graph or configuration view, the first Main tap returns to the menu. A tap from
        ' the menu leaves the screen.
        If Not screen.pnlCurveMenu.Visible Then screen.cmdMain.PerformClick()
        Assert.True(screen.pnlCurveMenu.Visible)
        screen.cmdMain.PerformClick()
        ' The main screen's debounce timer running shows that the return reached the main screen.
        Assert.True(main.tmrDebounce.Enabled)
        screen.Hide()
    End Sub

    ''' <summary>
    ''' Enters a first and a last value (loads or powers) in the order the screen's check, first below
    ''' last, allows.
    ''' </summary>
    Private Shared Sub Range(ByVal firstButton As Resco.Controls.OutlookControls.ImageButton, ByVal lastButton As Resco.Controls.OutlookControls.ImageButton, _
                             ByVal first As String, ByVal last As String)
        ' First is set early only when it is already below the current last, then last is set,
        ' then first again. For example, from 300..400 to 500..600 the order is 600 then 500, and
        ' from 100..200 to 10..12 it is 10, 12, 10, so no entry ever meets a first not below last.
        If CDec(first) < CDec(lastButton.TextDefault) Then Enter(firstButton, first)
        Enter(lastButton, last)
        Enter(firstButton, first)
    End Sub

    ''' <summary>
    ''' Taps a button whose handler opens the file dialog, and answers it as the user: to save,
    ''' the name typed without its extension; to open, the file picked from the folder's list
    ''' (a dialog left open is cancelled).
    ''' </summary>
    Private Shared Sub Pick(ByVal tap As Action, ByVal file As String)
        ' The answer is registered before tap runs, because tap blocks while the dialog is modal.
        Program.WhenShown(Of frmLoadSave)(Sub(d)
                                              d.DialogResult = DialogResult.None
                                              If d.SaveMode Then
                                                  ' Save mode gets the bare name, "LoadCurveTests";
                                                  ' open mode gets the list entry, for example
                                                  ' "LoadCurveTests.crv".
                                                  d.txtFileName.Text = Path.GetFileNameWithoutExtension(file)
                                              Else
                                                  d.lstFiles.SelectedItem = Path.GetFileName(file)
                                              End If
                                              d.imgOK.PerformClick()
                                              ' If OK left the dialog open, for example because
                                              ' the file was not listed, Cancel closes it so tap
                                              ' returns.
                                              If d.DialogResult = DialogResult.None Then d.imgCancel.PerformClick()
                                          End Sub)
        tap()
    End Sub

    ''' <summary>
    ''' Runs a tap (that starts a curve, say) with act called every 50 ms while it runs, as the
    ''' operator would answer the run's prompts; message boxes are answered Yes/OK and their texts
    ''' returned.
    ''' </summary>
    Private Shared Function During(ByVal tap As Action, ByVal act As Action) As String
        Dim shown As String = ""
        Dim box As GalveviaMessageBox = Global.MILATRO.My.MyProject.Forms.GalveviaMessageBox
        ' A forms timer ticks on the UI thread while tap's modal loops pump messages, so act and
        ' the box check run during the run itself.
        Dim poll As New Timer With {.Interval = 50}
        AddHandler poll.Tick, Sub()
                                  If box.Visible Then
                                      shown &= box.txtMessage.Text & vbLf
                                      ' Setting DialogResult on the shown box closes it, with Yes
                                      ' where the box offers Yes and OK otherwise. Its text is
                                      ' kept, one line per box.
                                      box.DialogResult = If(box.imgYes.Visible, DialogResult.Yes, DialogResult.OK)
                                  End If
                                  ' act runs on every tick, whether or not a box was showing.
                                  act()
                              End Sub
        poll.Start()
        Try
            tap()
        Finally
            ' The timer is stopped and disposed even if tap throws, so it cannot keep ticking into
            ' later tests.
            poll.Stop()
            poll.Dispose()
        End Try
        Return shown
    End Function

    ''' <summary>The run's prompt on show: the operator's set, activate or deactivate panel, or none.</summary>
    Private Shared Function Prompt(ByVal screen As frmLoadCurve) As String
        ' The panels are checked in this order and the first visible one wins. The prefix lets
        ' callers tell a set prompt from an activate prompt, for example "set 100 W".
        If screen.pnlSetBRIRODOR.Visible Then Return "set " & screen.lblSetPower.Text
        If screen.pnlActivate.Visible Then Return "activate " & screen.lblPowerSetting.Text
        If screen.pnlDeactivate.Visible Then Return "deactivate"
        Return ""
    End Function

    ''' <summary>The analyzer's watts at a load with its generator keyed by the foot switch output.</summary>
    Private Shared Function Watts(ByVal main As frmMain, ByVal load As String) As String
        main.SetLoadValue(load)
        main.BrirodorWrite("syst:foot 1")
        Watts = Split(main.BrirodorWrite("Read:ALL?"), ",")(2)
        ' The analyzer is unkeyed after reading, so it is left as it was found.
        main.BrirodorWrite("syst:foot 0")
    End Function

    ''' <summary>The curve's table (dt) as the chart draws it.</summary>
    Private Shared Function Table(ByVal screen As frmLoadCurve) As Data.DataTable
        Return CType(screen.chtPowerCurve.DataSource, Data.DataTable)
    End Function

    Private Shared Function Column(ByVal dt As Data.DataTable, ByVal index As Integer) As String()
        Dim values(dt.Rows.Count - 1) As String
        For i As Integer = 0 To dt.Rows.Count - 1
            ' DBNull cells, points not yet measured, become "" so an aborted run's empty rows can
            ' be asserted.
            values(i) = If(IsDBNull(dt.Rows(i)(index)), "", CStr(dt.Rows(i)(index)))
        Next
        Return values
    End Function

    Private Shared Function Names(ByVal dt As Data.DataTable) As String()
        Dim values(dt.Columns.Count - 1) As String
        For i As Integer = 0 To dt.Columns.Count - 1
            values(i) = dt.Columns(i).ColumnName
        Next
        Return values
    End Function

    Private Shared Function Items(ByVal list As ListBox) As String()
        Dim values(list.Items.Count - 1) As String
        ' CopyTo returns the items in the list's order, so sorting done by the screen shows up in
        ' the asserts.
        list.Items.CopyTo(values, 0)
        Return values
    End Function

    ''' <summary>
    ''' Configures loads in ohm steps (first, last, step), one power, and the analyzer's foot switch
    ''' output 1 as the DUT trigger (no RS-232: the operator sets the power level).
    ''' </summary>
    Private Shared Sub ConfigureFootSwitchCurve(ByVal screen As frmLoadCurve, ByVal first As String, ByVal last As String, ByVal stepOhms As String, ByVal power As String)
        ' The configuration tabs: 0 holds the loads, 1 the powers (TabControl2 page 0 for a single
        ' power, page 1 for several), and 3 the trigger and DUT setup.
        screen.imgConfigureCurve.PerformClick()
        screen.TabControl1.SelectedIndex = 0
        screen.optStepLoads.Checked = True
        screen.optStepByOhms.Checked = True
        Range(screen.imgFirstLoad, screen.imgLastLoad, first, last)
        Enter(screen.imgStepOhms, stepOhms)
        screen.TabControl1.SelectedIndex = 1
        screen.TabControl2.SelectedIndex = 0
        Enter(screen.imgSinglePower, power)
        screen.TabControl1.SelectedIndex = 3
        screen.optTriggerMILATRO.Checked = True
        ' Setup index 0 with RS-232 off leaves setting the power to the operator, who is asked
        ' through the set panel.
        screen.cboDutSetup.SelectedIndex = 0
        screen.cboDutFootSwitch.SelectedIndex = 0
        screen.chkDutEnableRs232.Checked = False
    End Sub

    <Fact>
    Public Sub DefaultCurveAsksTheOperatorAndAbortStopsIt()
        Dim main As frmMain = Program.Main()
        Dim screen As frmLoadCurve = Open()
        Dim prompts As New Collections.Generic.List(Of String)
        Dim shown As String = "", readings As Integer, since As Date = Date.Now
        ' The operator keys the generator with its own pedal (the file "pedal", as the README says)
        ' when asked to activate it, and releases it when asked to; Abort after the second reading,
        ' or when a prompt stays 10 s.
        Dim messages As String = During(Sub() screen.imgRunDefaultCurve.PerformClick(),
                                        Sub()
                                            ' This check comes before the change test, so a prompt
                                            ' that never changes still reaches Abort. since
                                            ' records when the current prompt first appeared.
                                            If Prompt(screen) = shown AndAlso Date.Now > since.AddSeconds(10) Then screen.imgAbort.PerformClick()
                                            ' Only a new prompt is acted on, so every other tick
                                            ' returns here.
                                            If Prompt(screen) = shown Then Return
                                            shown = Prompt(screen)
                                            since = Date.Now
                                            If shown <> "" Then prompts.Add(shown)
                                            ' Continue confirms that the operator has set the
                                            ' power.
                                            If shown.StartsWith("set") Then screen.imgContinue.PerformClick()
                                            ' The file is written in the working folder, which
                                            ' while the link lives is the link's folder.
                                            If shown.StartsWith("activate") Then File.WriteAllText("pedal", "")
                                            If shown = "deactivate" Then
                                                File.Delete("pedal")
                                                readings += 1
                                                ' One reading is counted per deactivate prompt, and
                                                ' the run is aborted after the second.
                                                If readings = 2 Then screen.imgAbort.PerformClick()
                                            End If
                                        End Sub)
        File.Delete("pedal")
        Assert.Equal("", messages)
        Assert.Equal({"set 100 W", "activate 100 W", "deactivate", "activate 100 W", "deactivate"}, prompts.ToArray())
        Dim dt As Data.DataTable = Table(screen)
        ' The default curve has 128 loads from 50 in steps of 50, ending at 50 × 128 = 6400.
        Assert.Equal(128, dt.Rows.Count)
        Assert.Equal("50,100,150", Join(Column(dt, 0), ",").Substring(0, 10))
        Assert.Equal("6400", Column(dt, 0)(127))
        ' Each measured power equals what the analyzer reads at that load directly.
        Assert.Equal(Watts(main, "50"), Column(dt, 1)(0))
        Assert.Equal(Watts(main, "100"), Column(dt, 1)(1))
        ' Loads past the abort keep empty power cells.
        Assert.Equal("", Column(dt, 1)(2))
        ' After an abort, the Abort button reads Close and Main is shown again.
        Assert.Equal("Close", screen.imgAbort.TextDefault)
        Assert.True(screen.cmdMain.Visible)

        ' Close leaves the graph and returns to the menu.
        screen.imgAbort.PerformClick()
        Assert.True(screen.pnlCurveMenu.Visible)
        Assert.False(screen.pnlCurveGraph.Visible)
        BackToMain(screen)
    End Sub

    <Fact>
    Public Sub FootSwitchCurveTakesOnePowerPerLoadFromTheGenerator()
        Dim main As frmMain = Program.Main()
        Dim screen As frmLoadCurve = Open()
        ' Loads 100, 200 and 300 ohms with one power of 50 W.
        ConfigureFootSwitchCurve(screen, "100", "300", "100", "50")
        Dim prompts As New Collections.Generic.List(Of String)
        Dim shown As String = ""
        Dim messages As String = During(Sub() screen.imgStartTest.PerformClick(),
                                        Sub()
                                            If Prompt(screen) = shown Then Return
                                            shown = Prompt(screen)
                                            If shown <> "" Then prompts.Add(shown)
                                            If shown.StartsWith("set") Then screen.imgContinue.PerformClick()
                                        End Sub)
        Assert.Equal("", messages)
        ' Only the set prompt appears. The foot switch output keys the generator, so there are no
        ' activate or deactivate prompts.
        Assert.Equal({"set 50 W"}, prompts.ToArray())
        Dim dt As Data.DataTable = Table(screen)
        ' The power column is named after its level, "50W".
        Assert.Equal({"Load", "50W"}, Names(dt))
        Assert.Equal({"100", "200", "300"}, Column(dt, 0))
        Assert.Equal({Watts(main, "100"), Watts(main, "200"), Watts(main, "300")}, Column(dt, 1))
        ' Different loads give different readings, so the column is not a constant.
        Assert.NotEqual(Column(dt, 1)(0), Column(dt, 1)(2))
        Assert.False(screen.pnlLoadCurveTriggerDelay.Visible)

        ' View Data shows the same table in the grid, and a second tap hides it.
        Assert.False(screen.DataGrid1.Visible)
        screen.imgView.PerformClick()
        Assert.True(screen.DataGrid1.Visible)
        ' The grid is bound to the same DataTable object the chart uses.
        Assert.Same(dt, screen.DataGrid1.DataSource)
        screen.imgView.PerformClick()
        Assert.False(screen.DataGrid1.Visible)
        BackToMain(screen)
    End Sub

    <Fact>
    Public Sub ModelTriggerSetsTheGeneratorsModeAndPower()
        Dim main As frmMain = Program.Main()
        Dim screen As frmLoadCurve = Open()
        ConfigureFootSwitchCurve(screen, "100", "200", "100", "40")
        ' Setup index 1 takes the generator from the manufacturer and model lists. The output, the
        ' mode and the 40 W power reach the link as :FGM2 and :FGP40.
        screen.cboDutSetup.SelectedIndex = 1
        screen.cboBRIRODORMan.SelectedIndex = 0
        screen.cboBRIRODORModel.SelectedIndex = 0
        screen.cboDutOutput.SelectedIndex = 1
        screen.cboDutMode.SelectedIndex = 2
        Dim prompts As String = ""
        Dim messages As String = During(Sub() screen.imgStartTest.PerformClick(),
                                        Sub() prompts &= Prompt(screen))
        Assert.Equal("", messages)
        ' No operator prompts at all, because the generator is set over the link.
        Assert.Equal("", prompts)
        Assert.True(Link.Has("< :FGM2"))
        Assert.True(Link.Has("< :FGP40"))
        Dim dt As Data.DataTable = Table(screen)
        Assert.Equal({"100", "200"}, Column(dt, 0))
        Assert.Equal({Watts(main, "100"), Watts(main, "200")}, Column(dt, 1))
        BackToMain(screen)
    End Sub

    <Fact>
    Public Sub ManualSetupSendsTheUsersPowerCommandsOverRs232()
        Dim screen As frmLoadCurve = Open()
        ' Loads 100 to 101 with a step of 100 still give two points, because the last value is
        ' added.
        ConfigureFootSwitchCurve(screen, "100", "101", "100", "25")
        screen.chkDutEnableRs232.Checked = True
        screen.cboDutBaudRate.SelectedIndex = 0
        ' %P in the user's command is replaced by the power, so 25 gives :FTP25.
        screen.txtDutCommand.Text = ":FTM1" & vbCrLf & ":FTP%P"
        Dim prompts As String = ""
        Dim messages As String = During(Sub() screen.imgStartTest.PerformClick(),
                                        Sub() prompts &= Prompt(screen))
        Assert.Equal("", messages)
        Assert.Equal("", prompts)
        Assert.True(Link.Has("< :FTM1"))
        Assert.True(Link.Has("< :FTP25"))
        Assert.Equal({"100", "101"}, Column(Table(screen), 0))
        screen.chkDutEnableRs232.Checked = False
        BackToMain(screen)
    End Sub

    <Fact>
    Public Sub SavedCurveDataLoadsBackTheSameTable()
        Dim screen As frmLoadCurve = Open()
        ConfigureFootSwitchCurve(screen, "200", "400", "200", "30")
        During(Sub() screen.imgStartTest.PerformClick(),
               Sub()
                   If screen.pnlSetBRIRODOR.Visible Then screen.imgContinue.PerformClick()
               End Sub)
        ' Copied, so the values compared after reloading cannot be changed through the screen's
        ' table.
        Dim run As Data.DataTable = Table(screen).Copy()
        File.Delete(Crv)
        Pick(Sub() screen.imgSave.PerformClick(), Crv)
        Assert.True(File.Exists(Crv))
        ' Abort, which now reads Close, returns to the menu where Load File is.
        screen.imgAbort.PerformClick()

        Pick(Sub() screen.imgLoadFile.PerformClick(), Crv)
        Assert.True(screen.pnlCurveGraph.Visible)
        ' The file's name without its folder or extension.
        Assert.Equal("Filename: LoadCurveTests", screen.lblFileName.Text)
        Dim dt As Data.DataTable = Table(screen)
        Assert.Equal({"Load", "30W"}, Names(dt))
        Assert.Equal(Column(run, 0), Column(dt, 0))
        Assert.Equal(Column(run, 1), Column(dt, 1))
        Assert.Equal("Close", screen.imgAbort.TextDefault)
        screen.imgAbort.PerformClick()
        Assert.False(screen.lblFileName.Visible)
        File.Delete(Crv)
        BackToMain(screen)
    End Sub

    <Fact>
    Public Sub SavedConfigurationConfiguresAndRunsTheSameCurve()
        Dim screen As frmLoadCurve = Open()
        ConfigureFootSwitchCurve(screen, "100", "300", "100", "50")
        screen.TabControl1.SelectedIndex = 0
        screen.optTableLoads.Checked = True
        ' Clearing runs through During, so any confirmation box it shows is answered.
        During(Sub() screen.imgClearList.PerformClick(), Sub() Return)
        ' The entries are added out of order, and the reload below shows them sorted: 300 and 75
        ' come back as 75, 300, and 40 and 20 as 20, 40.
        Enter(screen.imgAddLoad, "300")
        Enter(screen.imgAddLoad, "75")
        screen.TabControl1.SelectedIndex = 1
        screen.TabControl2.SelectedIndex = 1
        screen.optListPower.Checked = True
        During(Sub() screen.imgMultiPowerClear.PerformClick(), Sub() Return)
        Enter(screen.imgMultiPowerAdd, "40")
        Enter(screen.imgMultiPowerAdd, "20")
        ' Non-default choices, saved with the configuration and expected back after the changes
        ' below.
        screen.cboDutFootSwitch.SelectedIndex = 2
        screen.cboInputRange.SelectedIndex = 0
        screen.cboInputMode.SelectedIndex = 0
        screen.cboInputFilter.SelectedIndex = 0
        File.Delete(Ldc)
        Pick(Sub() screen.imgSaveLoadConfig.PerformClick(), Ldc)
        Assert.True(File.Exists(Ldc))

        ' Another configuration, then Run Saved Load Curve with the saved one: it is configured
        ' again and runs straight away (aborted at its first power prompt here).
        screen.optStepLoads.Checked = True
        screen.TabControl2.SelectedIndex = 0
        screen.cboDutFootSwitch.SelectedIndex = 0
        screen.cboInputRange.SelectedIndex = 2
        ' Back to the menu, where Run Saved Load Curve is.
        screen.cmdMain.PerformClick()
        Dim prompts As New Collections.Generic.List(Of String)
        ' Pick answers the file dialog that the Run Saved tap opens. During runs inside that tap
        ' to catch the run's first power prompt.
        Pick(Sub() During(Sub() screen.imgOpenCurveProfile.PerformClick(),
                          Sub()
                              If screen.pnlSetBRIRODOR.Visible Then
                                  prompts.Add(screen.lblSetPower.Text)
                                  screen.imgAbort.PerformClick()
                              End If
                          End Sub), Ldc)
        ' The first prompt is the lowest listed power, 20 W.
        Assert.Equal({"20 W"}, prompts.ToArray())
        Assert.True(screen.optTableLoads.Checked)
        Assert.Equal({"75", "300"}, Items(screen.lstLoadList))
        Assert.Equal(1, screen.TabControl2.SelectedIndex)
        Assert.True(screen.optListPower.Checked)
        Assert.Equal({"20", "40"}, Items(screen.lstPowerList))
        Assert.True(screen.optTriggerMILATRO.Checked)
        Assert.Equal(2, screen.cboDutFootSwitch.SelectedIndex)
        Assert.Equal({0, 0, 0}, {screen.cboInputRange.SelectedIndex, screen.cboInputMode.SelectedIndex, screen.cboInputFilter.SelectedIndex})
        Dim dt As Data.DataTable = Table(screen)
        ' One column per power, in the list's sorted order.
        Assert.Equal({"Load", "20W", "40W"}, Names(dt))
        Assert.Equal({"75", "300"}, Column(dt, 0))
        Assert.Equal("Close", screen.imgAbort.TextDefault)
        File.Delete(Ldc)
        BackToMain(screen)
    End Sub

    <Fact>
    Public Sub ConfigurationFileWithoutItsHeaderIsRefusedAndRunsNothing()
        Dim screen As frmLoadCurve = Open()
        ConfigureFootSwitchCurve(screen, "100", "300", "100", "50")
        screen.cmdMain.PerformClick()
        ' The header of a load list rather than a configuration, followed by one value.
        File.WriteAllLines(Ldc, {"BRIRODOR-2400 Load List", "100"})
        Dim prompts As New Collections.Generic.List(Of String)
        Dim messages As String = ""
        Pick(Sub() messages = During(Sub() screen.imgOpenCurveProfile.PerformClick(),
                                     Sub()
                                         If screen.pnlSetBRIRODOR.Visible Then
                                             prompts.Add(screen.lblSetPower.Text)
                                             screen.imgAbort.PerformClick()
                                         End If
                                     End Sub), Ldc)
        ' One message box, and no run is started: no set prompt appears and the screen stays on
        ' the menu.
        Assert.Equal("Error Reading Load List" & vbLf, messages)
        Assert.Empty(prompts)
        Assert.True(screen.pnlCurveMenu.Visible)
        File.Delete(Ldc)
        BackToMain(screen)
    End Sub

    <Fact>
    Public Sub CommandLinesTypedAsMonosTextBoxJoinsThemAreSavedAndRunFromTheConfiguration()
        Dim screen As frmLoadCurve = Open()
        ConfigureFootSwitchCurve(screen, "100", "101", "100", "35")
        screen.chkDutEnableRs232.Checked = True
        screen.cboDutBaudRate.SelectedIndex = 0
        ' The lines are joined by a bare LF. After saving and reloading they come back joined by
        ' CR LF.
        screen.txtDutCommand.Text = ":FTM3" & vbLf & ":FTP%P"
        File.Delete(Ldc)
        Pick(Sub() screen.imgSaveLoadConfig.PerformClick(), Ldc)
        ' Cleared, so the reloaded text can only come from the file.
        screen.txtDutCommand.Text = ""
        screen.cmdMain.PerformClick()
        Dim messages As String = ""
        Pick(Sub() messages = During(Sub() screen.imgOpenCurveProfile.PerformClick(), Sub() Return), Ldc)
        Assert.Equal("", messages)
        Assert.Equal(":FTM3" & vbCrLf & ":FTP%P", screen.txtDutCommand.Text)
        Assert.True(Link.Has("< :FTM3"))
        ' The run sends both lines, with %P replaced by 35.
        Assert.True(Link.Has("< :FTP35"))
        Assert.Equal({"100", "101"}, Column(Table(screen), 0))
        screen.chkDutEnableRs232.Checked = False
        File.Delete(Ldc)
        BackToMain(screen)
    End Sub

    <Fact>
    Public Sub LoadAndPowerListsAreSavedAndOpened()
        Dim screen As frmLoadCurve = Open()
        screen.imgConfigureCurve.PerformClick()
        screen.optTableLoads.Checked = True
        During(Sub() screen.imgClearList.PerformClick(), Sub() Return)
        ' Added unsorted. They come back as 25, 120, 500, an ascending numeric order, whereas a
        ' text sort would put 120 first.
        Enter(screen.imgAddLoad, "500")
        Enter(screen.imgAddLoad, "25")
        Enter(screen.imgAddLoad, "120")
        File.Delete(Lst)
        Pick(Sub() screen.imgSaveList.PerformClick(), Lst)
        During(Sub() screen.imgClearList.PerformClick(), Sub() Return)
        Assert.Equal(0, screen.lstLoadList.Items.Count)
        Pick(Sub() screen.imgLoadList.PerformClick(), Lst)
        Assert.Equal({"25", "120", "500"}, Items(screen.lstLoadList))
        Assert.Equal("LoadCurveTests", screen.lblStepLoadFilename.Text)
        ' A file that is not a load list is refused, and the list and its name stay.
        Dim notAList As String = Folder & "Configuration\NotALoadList.lst"
        ' A power list header inside a .lst file.
        File.WriteAllLines(notAList, {"BRIRODOR-2400 Power List", "10"})
        Dim messages As String = ""
        Pick(Sub() messages = During(Sub() screen.imgLoadList.PerformClick(), Sub() Return), notAList)
        Assert.Equal("Error Reading Load List" & vbLf, messages)
        Assert.Equal({"25", "120", "500"}, Items(screen.lstLoadList))
        Assert.Equal("LoadCurveTests", screen.lblStepLoadFilename.Text)
        File.Delete(notAList)

        screen.optListPower.Checked = True
        During(Sub() screen.imgMultiPowerClear.PerformClick(), Sub() Return)
        Enter(screen.imgMultiPowerAdd, "80")
        Enter(screen.imgMultiPowerAdd, "15")
        File.Delete(Pwr)
        Pick(Sub() screen.imgMultiPowerSave.PerformClick(), Pwr)
        During(Sub() screen.imgMultiPowerClear.PerformClick(), Sub() Return)
        Pick(Sub() screen.imgMultiPowerOpen.PerformClick(), Pwr)
        Assert.Equal({"15", "80"}, Items(screen.lstPowerList))
        Assert.Equal("LoadCurveTests", screen.lblStepPowerFilename.Text)
        ' Delete removes the selected entry, not the first one equal to it.
        File.WriteAllLines(Pwr, {"BRIRODOR-2400 Power List", "10", "20", "10"})
        Pick(Sub() screen.imgMultiPowerOpen.PerformClick(), Pwr)
        screen.lstPowerList.SelectedIndex = 2
        screen.imgMultiPowerDelete.PerformClick()
        Assert.Equal({"10", "20"}, Items(screen.lstPowerList))
        File.Delete(Lst)
        File.Delete(Pwr)
        BackToMain(screen)
    End Sub

    <Fact>
    Public Sub SteppedLoadsAndPowerLevelsStopAtTheLastValue()
        Dim screen As frmLoadCurve = Open()
        ' Loads 100 to 350 by 100 give 100, 200, 300 and then 350, with the last value added even
        ' though it falls between steps.
        ConfigureFootSwitchCurve(screen, "100", "350", "100", "50")
        screen.TabControl1.SelectedIndex = 1
        screen.TabControl2.SelectedIndex = 1
        screen.optStepPower.Checked = True
        screen.optPowerByWatts.Checked = True
        ' Powers 20 to 45 by 10 give 20, 30, 40 and then 45 in the same way.
        Range(screen.imgMultiPowerStart, screen.imgMultiPowerEnd, "20", "45")
        Enter(screen.imgMultiPowerStepWatts, "10")
        During(Sub() screen.imgStartTest.PerformClick(),
               Sub()
                   ' The table's columns exist by the first prompt, so aborting there still leaves
                   ' names to check.
                   If screen.pnlSetBRIRODOR.Visible Then screen.imgAbort.PerformClick()
               End Sub)
        Assert.Equal({"Load", "20W", "30W", "40W", "45W"}, Names(Table(screen)))
        Assert.Equal({"100", "200", "300", "350"}, Column(Table(screen), 0))

        ' By step count: 10 to 12 W in 4 steps rounds to 1 W steps, which reach 12 W in two.
        screen.cmdMain.PerformClick()
        screen.imgConfigureCurve.PerformClick()
        screen.optPowerByStep.Checked = True
        ' The last power is still 45 here, so Range enters 10, 12, 10.
        Range(screen.imgMultiPowerStart, screen.imgMultiPowerEnd, "10", "12")
        Enter(screen.imgMultiPowerStepNum, "4")
        During(Sub() screen.imgStartTest.PerformClick(),
               Sub()
                   If screen.pnlSetBRIRODOR.Visible Then screen.imgAbort.PerformClick()
               End Sub)
        Assert.Equal({"Load", "10W", "11W", "12W"}, Names(Table(screen)))
        BackToMain(screen)
    End Sub

    <Fact>
    Public Sub CurveImagesAreSavedForEachCurveStepWithData()
        Dim main As frmMain = Program.Main()
        ' A file from an earlier run, which writing the images must remove.
        Dim image As String = Folder & "ScreenShots\LoadCurve1.bmp"
        Dim earlier As String = Folder & "ScreenShots\LoadCurve0.bmp"
        File.WriteAllText(earlier, "an earlier run's curve")
        Dim curve(29) As String
        curve(0) = "2" : curve(1) = "Cut curve" : curve(20) = "0,0,0,0,0"
        ' Fields are joined by Chr(1). Both steps get the same definition, with "2" in field 0, a
        ' name, and a comma list in field 20.
        main.fAutoSeqScreen.AutoSequence = New String() {Join(curve, Chr(1)), Join(curve, Chr(1))}
        ' The first curve step has no data, the second one the load and power table.
        main.fRunSequence.AutoSequenceResults = New String() {"False" & Chr(1) & "", _
            Join(New String() {"True", "", "Load,50W", "100,20", "200,35", "300,30"}, Chr(1))}
        File.Delete(image)
        main.fLoadCurveImage.Show()
        main.fLoadCurveImage.GetLoadCurveImages()
        main.fLoadCurveImage.Hide()
        ' Only the image numbered 1 is written, matching the index of the step with data, and the
        ' stale 0 is gone.
        Assert.False(File.Exists(earlier))
        Assert.True(File.Exists(image))
        Dim colors As New Collections.Generic.HashSet(Of Integer)
        ' Read through a MemoryStream from the file's bytes, so the bitmap does not hold the file
        ' open and it can be deleted afterwards.
        Using bmp As New Drawing.Bitmap(New MemoryStream(File.ReadAllBytes(image)))
            ' The image has the same size as the form's chart.
            Assert.Equal(main.fLoadCurveImage.chtPowerCurve.Size, bmp.Size)
            ' Every third pixel is sampled. More than two distinct colours shows that lines or
            ' text were drawn, rather than a blank or two-tone image.
            For x As Integer = 0 To bmp.Width - 1 Step 3
                For y As Integer = 0 To bmp.Height - 1 Step 3
                    colors.Add(bmp.GetPixel(x, y).ToArgb())
                Next
            Next
        End Using
        Assert.True(colors.Count > 2)
        File.Delete(image)
    End Sub

End Class
