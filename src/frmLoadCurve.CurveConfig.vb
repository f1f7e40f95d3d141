Imports System.IO
Partial Public Class frmLoadCurve
    Inherits System.Windows.Forms.Form
#Region "Local Variables"
#End Region
    Private Sub UpdateLoadConfig()
        'update screen from configuration
        Dim List() As String, PwrTemp() As String
        Dim i As Integer, j As Integer
        Try
            'open with a main tab selection
            TabControl2.SelectedIndex = 0

            'set the load curve type
            If LoadCurveConfig(3) = "0" Then
                optStepLoads.Checked = True
            Else
                optTableLoads.Checked = True
            End If
            'save the first load parameter
            imgFirstLoad.TextDefault = LoadCurveConfig(4)
            'save the last load parameter
            imgLastLoad.TextDefault = LoadCurveConfig(5)
            'set up the step size parameter
            If LoadCurveConfig(6) = "0" Then
                optStepByOhms.Checked = True
            Else
                optStepByNum.Checked = True
            End If
            'save the load step parameter
            imgStepOhms.TextDefault = LoadCurveConfig(7)
            imgStepNum.TextDefault = LoadCurveConfig(8)
            'save the load value list items
            lstLoadList.Items.Clear()
            List = Split(LoadCurveConfig(9), ",")
            For i = 0 To UBound(List)
                lstLoadList.Items.Add(List(i))
            Next
            ' Selecting index 0 throws on an empty list. Split of an empty field still yields one
            ' empty item, so a saved empty list comes back as a single blank entry.
            lstLoadList.SelectedIndex = 0
            'set the power curve tab
            If LoadCurveConfig(10) = "0" Then
                TabControl2.SelectedIndex = 0 'single level
            Else
                ' Field 10 is 0 for single, 1 for stepped and 2 for list levels, and any nonzero
                ' value opens the multi-level tab.
                TabControl2.SelectedIndex = 1 'multi-level
            End If
            'set up the single power level
            imgSinglePower.TextDefault = LoadCurveConfig(11)
            'set up the step or list parameter
            If LoadCurveConfig(10) = "1" Then
                optStepPower.Checked = True
            Else
                ' A field 10 of 0 also lands here, so the list option is checked behind the
                ' single-level tab.
                optListPower.Checked = True
            End If
            'set up the power level parameters
            imgMultiPowerStart.TextDefault = LoadCurveConfig(12)
            imgMultiPowerEnd.TextDefault = LoadCurveConfig(13)
            'set up the step size parameter
            If LoadCurveConfig(14) = "0" Then
                optPowerByWatts.Checked = True
            Else
                optPowerByStep.Checked = True
            End If
            'save the load step parameter
            imgMultiPowerStepWatts.TextDefault = LoadCurveConfig(15)
            imgMultiPowerStepNum.TextDefault = LoadCurveConfig(16)
            'save the load value list items
            lstPowerList.Items.Clear()
            List = Split(LoadCurveConfig(17), ",")
            For j = 0 To UBound(List)
                lstPowerList.Items.Add(List(j))
            Next
            lstPowerList.SelectedIndex = 0
            'setup the manual/generator select parameters
            cboBRIRODORMan.SelectedIndex = LoadCurveConfig(18)
            cboBRIRODORModel.SelectedIndex = LoadCurveConfig(19)

            'manual/generator trigger parameters
            TriggerConfig = Split(LoadCurveConfig(20), ",")
            If TriggerConfig(0) = "0" Then
                optTriggerManual.Checked = True
            Else
                optTriggerMILATRO.Checked = True
                ' TriggerConfig(0) holds 1 for the manual DUT setup and 2 for a known generator,
                ' so the combo index is that value minus 1.
                cboDutSetup.SelectedIndex = CInt(CDec(TriggerConfig(0)) - 1)
                'Test for old configuration file
                If TriggerConfig(0) = 2 Then
                    ' An older file holds only the trigger type in field 20. It is widened to five
                    ' zeroed entries so the lookups below and the save routine find mfg, model,
                    ' output and mode.
                    If UBound(TriggerConfig) = 0 Then
                        'This is an old configuration file.
                        'don't expand all parameters but set mfg, model, output and mode to 0
                        ReDim Preserve TriggerConfig(4)
                        TriggerConfig(1) = 0 'Mfg
                        TriggerConfig(2) = 0 'Model
                        TriggerConfig(3) = 0 'Output
                        TriggerConfig(4) = 0 'mode
                        GalveviaMessageBox.GalveviaMsgbox("This is an old configuration file." & vbCrLf & "You need to check the DUT config panel.", MsgBoxStyle.OkOnly, "Open Load Curve Profile")
                    End If
                    'set mfg from BRIRODOR tag
                    cboBRIRODORMan.SelectedIndex = TriggerConfig(1)
                    'set model from BRIRODOR tag
                    cboBRIRODORModel.SelectedIndex = TriggerConfig(2)
                    'set output from BRIRODOR tag
                    cboDutOutput.SelectedIndex = TriggerConfig(3)
                    'set mode from BRIRODOR tag
                    cboDutMode.SelectedIndex = TriggerConfig(4)
                    'set power amps flag from BRIRODOR/output tags
                    If TriggerConfig(1) = 0 And TriggerConfig(2) = 1 And TriggerConfig(3) >= 4 Then
                        ' Manufacturer 0 and model 1 with output 4 or above reads current. These
                        ' are the same outputs the save routine drives with the configure.debug
                        ' commands.
                        optPowerAmps.Checked = True
                    Else
                        optPowerWatts.Checked = True
                    End If 'debug output
                End If 'old debug config file
            End If 'not manual
            'now set the laser setup parameters
            If cboDutSetup.SelectedIndex = 0 Then
                ' Field 21 holds the foot switch index. Field 22 is 0 when RS232 is off and
                ' otherwise holds the baud rate text.
                cboDutFootSwitch.SelectedIndex = LoadCurveConfig(21)
                If LoadCurveConfig(22) = 0 Then
                    chkDutEnableRs232.Checked = False
                    txtDutCommand.Text = ""
                Else
                    chkDutEnableRs232.Checked = True
                    cboDutBaudRate.Text = LoadCurveConfig(22)
                    ' Field 23 holds up to five commands separated by Chr(3). The first is the
                    ' user's text with each line break stored as Chr(2).
                    DutCommand = Split(LoadCurveConfig(23), Chr(3))
                    txtDutCommand.Text = Replace(DutCommand(0), Chr(2), vbCrLf)
                End If
            ElseIf TriggerConfig(0) <> "0" Then
                'set brirodor from parameters
                'set mfg from BRIRODOR tag
                cboBRIRODORMan.SelectedIndex = TriggerConfig(1)
                'set model from BRIRODOR tag
                cboBRIRODORModel.SelectedIndex = TriggerConfig(2)
                'set output from BRIRODOR tag
                cboDutOutput.SelectedIndex = TriggerConfig(3)
                'set mode from BRIRODOR tag
                cboDutMode.SelectedIndex = TriggerConfig(4)
            End If


            'fix bad signature if manual and set range mode low
            If LoadCurveConfig(24) = "0" Then LoadCurveConfig(24) = "2,0,1"
            'setup the input settings
            PwrTemp = Split(LoadCurveConfig(24), ",")
            ' Field 24 holds the range, mode and filter indexes separated by commas. A value of 0
            ' is first replaced with range 2, mode 0, filter 1.
            cboInputRange.SelectedIndex = PwrTemp(0)
            cboInputMode.SelectedIndex = PwrTemp(1)
            cboInputFilter.SelectedIndex = PwrTemp(2)
        Catch ex As Exception
            ' Any bad or missing field ends here, leaving the controls set so far and the rest as
            ' they were.
            frmMain.sndError.Play()
            GalveviaMessageBox.GalveviaMsgbox("Error in load curve configuration.", MsgBoxStyle.OkOnly, "Load Curve")
        End Try
    End Sub
#Region "Button Handlers"
    Private Sub SaveLoadConfig()
        Dim i As Integer, j As Integer, strList() As String, PwrList() As String
        'get config parameters
        'get version and title
        LoadCurveConfig(0) = "2" 'comppatibility version
        LoadCurveConfig(1) = "Load Curve" 'type title
        LoadCurveConfig(2) = "" 'unit of measure
        'get main tab selection
        'set the load curve type
        If optStepLoads.Checked Then
            LoadCurveConfig(3) = "0"
        Else
            LoadCurveConfig(3) = "1"
        End If
        'save the first load parameter
        LoadCurveConfig(4) = imgFirstLoad.TextDefault
        'save the last load parameter
        LoadCurveConfig(5) = imgLastLoad.TextDefault
        'set up the step size parameter
        If optStepByOhms.Checked Then
            LoadCurveConfig(6) = "0"
        Else
            LoadCurveConfig(6) = "1"
        End If
        'save the load step parameter
        LoadCurveConfig(7) = imgStepOhms.TextDefault
        LoadCurveConfig(8) = imgStepNum.TextDefault
        'save the load value list items
        ReDim strList(lstLoadList.Items.Count - 1)
        For i = 0 To lstLoadList.Items.Count - 1
            strList(i) = lstLoadList.Items.Item(i)
        Next
        LoadCurveConfig(9) = Join(strList, ",")
        'set the power curve tabcontrol
        If TabControl2.SelectedIndex = 0 Then
            ' Field 10 is 0 whenever the single-level tab is showing, whatever power option is
            ' checked.
            LoadCurveConfig(10) = "0" 'single level
        ElseIf optStepPower.Checked Then
            LoadCurveConfig(10) = "1" 'stepped leveles
        Else
            LoadCurveConfig(10) = "2" 'list levels
        End If
        'save the single power level
        LoadCurveConfig(11) = imgSinglePower.TextDefault
        'set up the power level parameters
        LoadCurveConfig(12) = imgMultiPowerStart.TextDefault
        LoadCurveConfig(13) = imgMultiPowerEnd.TextDefault
        'set up the step size parameter
        If optPowerByWatts.Checked Then
            LoadCurveConfig(14) = "0"
        Else
            LoadCurveConfig(14) = "1"
        End If
        'save the load step parameter
        LoadCurveConfig(15) = imgMultiPowerStepWatts.TextDefault
        LoadCurveConfig(16) = imgMultiPowerStepNum.TextDefault
        'save the load value list items
        ReDim strList(lstPowerList.Items.Count - 1)
        For j = 0 To lstPowerList.Items.Count - 1
            strList(j) = lstPowerList.Items.Item(j)
        Next
        LoadCurveConfig(17) = Join(strList, ",")
        'setup the manual/generator select parameters
        LoadCurveConfig(18) = cboBRIRODORMan.SelectedIndex
        LoadCurveConfig(19) = cboBRIRODORModel.SelectedIndex
        'trigger configuration LoadCurveConfig(20)
        If optTriggerManual.Checked Then
            ' The manual trigger still writes five entries, so field 20 always splits into indexes
            ' 0 to 4.
            TriggerConfig = New String() {"0", "0", "0", "0", "0"}
        Else
            If cboDutSetup.SelectedIndex = 0 Then
                TriggerConfig = New String() {"1", "0", "0", "0", "0"}
                LoadCurveConfig(21) = cboDutFootSwitch.SelectedIndex
                If chkDutEnableRs232.Checked Then
                    LoadCurveConfig(22) = cboDutBaudRate.Text
                    ' Line breaks are stored as Chr(2) so the text fits the Chr(3)-separated field
                    ' 23 on one file line.
                    DutCommand = New String() {Replace(Replace(Replace(txtDutCommand.Text, vbCrLf, Chr(2)), vbLf, Chr(2)), vbCr, Chr(2)), "", "", "", ""}
                Else
                    LoadCurveConfig(22) = "0"
                    LoadCurveConfig(23) = ""
                End If 'enable rs232
            Else
                'debug setup
                TriggerConfig = New String() {"2", cboBRIRODORMan.SelectedIndex, cboBRIRODORModel.SelectedIndex, cboDutOutput.SelectedIndex, cboDutMode.SelectedIndex}
                ' Manufacturer 0 with model 0 selects the ForceFx command tables at 9600 baud.
                If TriggerConfig(1) = 0 And TriggerConfig(2) = 0 Then
                    LoadCurveConfig(21) = cboDutOutput.SelectedIndex
                    LoadCurveConfig(22) = 9600
                    ' The ForceFx mode table is laid out as three modes per output, so output 2
                    ' with mode 1 picks entry 7.
                    DutCommand(0) = DutForceFxModeString(TriggerConfig(3) * 3 + TriggerConfig(4))
                    DutCommand(1) = DutForceFxPowerString(TriggerConfig(3))
                    DutCommand(2) = ""
                    DutCommand(3) = ""
                    DutCommand(4) = ""
                End If
                ' Manufacturer 0 with model 1 selects the Triad tables on COM1 at 115200 baud.
                If TriggerConfig(1) = 0 And TriggerConfig(2) = 1 Then
                    Dim strConfig() As String
                    LoadCurveConfig(21) = 0 'serial Com1
                    LoadCurveConfig(22) = 115200 'triad BAUD rate
                    ' The Triad power config entry for the output is a comma list with one command
                    ' per mode, picked by the mode index below.
                    strConfig = Split(DutTriadPowerConfig(TriggerConfig(3)), ",") 'selects the Triad power/mode panel
                    ' Outputs below 4 use the plain rf on/off commands. Chr(2) splits a command
                    ' into lines, as in the user command text.
                    If TriggerConfig(3) < 4 Then
                        ' NOTE: this does not detect if the Tiger has an internal generator; assumes that if, e.g., 25W CO2, then it has internal generator
                        DutCommand(0) = DutTriadPortConfig(TriggerConfig(3))
                        DutCommand(1) = strConfig(TriggerConfig(4))
                        DutCommand(2) = "configure.rfon" & Chr(2) & "10000"
                        DutCommand(3) = "configure.rfoff"
                        DutCommand(4) = "quit"
                    Else
                        ' Outputs 4 and up use the debug commands, the same outputs the load
                        ' routine marks as current.
                        DutCommand(0) = DutTriadPortConfig(TriggerConfig(3))
                        DutCommand(1) = strConfig(TriggerConfig(4))
                        DutCommand(2) = "configure.debug.rfon"
                        DutCommand(3) = "configure.debug.rfoff"
                        DutCommand(4) = "configure.debug.exit" & Chr(2) & "quit"
                    End If
                End If 'Triad
            End If
        End If
        LoadCurveConfig(20) = Join(TriggerConfig, ",")
        ' DutCommand is joined for every trigger type, so field 23 takes the command array as it
        ' stands after the branches above.
        LoadCurveConfig(23) = Join(DutCommand, Chr(3))
        'setup the input settings
        PwrList = New String() {"2", "0", "2"}
        PwrList(0) = cboInputRange.SelectedIndex
        PwrList(1) = cboInputMode.SelectedIndex
        PwrList(2) = cboInputFilter.SelectedIndex
        LoadCurveConfig(24) = Join(PwrList, ",")
    End Sub 'SaveLoadConfig

    Private Sub imgRunDefaultCurve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgRunDefaultCurve.Click
        frmMain.sndKeyClick.Play()
        ' The serial port is opened before the test starts if it is not already open.
        If Not frmMain.comBRIRODOR.IsOpen Then frmMain.comBRIRODOR.Open()
        Dim i As Integer
        ' DefaultLoadCurve needs at least as many entries as LoadCurveConfig.
        For i = 0 To UBound(LoadCurveConfig)
            LoadCurveConfig(i) = DefaultLoadCurve(i)
        Next
        UpdateLoadConfig()
        imgStartTest_MouseDown(sender, e)
    End Sub 'Run default load curve

    Private Sub imgConfigureCurve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgConfigureCurve.Click
        frmMain.sndKeyClick.Play()
        pnlCurveConfig.Visible = True
        pnlCurveMenu.Visible = False
    End Sub 'Configure load curve


    Private Sub imgOpenCurveProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgOpenCurveProfile.Click
        frmMain.sndKeyClick.Play()
        If Not frmMain.comBRIRODOR.IsOpen Then frmMain.comBRIRODOR.Open()
        Dim Filename As String = ""
        Dim UseLoadCurveVersion As Boolean
        Dim VersionLine As String, Fileline As String
        Dim i As Integer
        ' Clears the toggle state the button took on from the click.
        CType(sender, Resco.Controls.OutlookControls.ImageButton).Checked = False
        'Get Filename from Filedialog
        '-----------------------------------------
        'Set form attributes
        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select File to Load"
        'this screen return a filetype of *.ldc, the file names are not limited to a finer tune search.
        frmMain.fLoadSave.FileType = ".ldc"
        frmMain.fLoadSave.lblPath.Text = "\Configuration"
        frmMain.fLoadSave.StartPath = "\Configuration"
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath
        frmMain.fLoadSave.UpdateFileList() 'load file contents
        If frmMain.fLoadSave.ShowDialog() = DialogResult.OK Then
            Filename = frmMain.fLoadSave.FullFilename
        End If
        ' The shared load/save dialog is only hidden, so it can be shown again.
        frmMain.fLoadSave.Hide() 'this window should hide only

        If Filename = "" Then Return
        Try
            Using objStreamreader As New StreamReader(Filename)
                'Read the first line 
                Fileline = objStreamreader.ReadLine()
                If Fileline <> "BRIRODOR-2400 Load Curve Configuration" Then
                    GalveviaMessageBox.GalveviaMsgbox("Error Reading Load List", MsgBoxStyle.OkOnly, "")
                    Return
                Else
                    VersionLine = objStreamreader.ReadLine()
                    ' True means the older layout, and it stays True when the file has no version
                    ' line.
                    UseLoadCurveVersion = True
                    'used for loading older files
                    Dim FileReadVersion() As String = New String() {""}
                    Dim FileReadLCVersion() As String = New String() {""}
                    If InStr(VersionLine, "Versions: ", CompareMethod.Text) >= 1 Then
                        FileReadVersion = Split(VersionLine, ",")
                        ' Split on commas gives "Versions: " first, then the firmware and software
                        ' labels written by the save routine. When the firmware field contains
                        ' "7378", the software field is used for the version check instead.
                        If InStr(FileReadVersion(1), "7378") Then
                            FileReadLCVersion = Split(FileReadVersion(2), ".")
                        Else
                            FileReadLCVersion = Split(FileReadVersion(1), ".")
                        End If
                        ' The version field is split on dots, and its third and fourth parts
                        ' decide the layout. For example x.x.1.28 or x.x.2.0 is the current
                        ' layout, while x.x.1.27 or lower is the older layout that has no lines
                        ' for fields 1 and 2.
                        If CDbl(FileReadLCVersion(2)) > 1 Or (CDbl(FileReadLCVersion(2)) = 1 And CDbl(FileReadLCVersion(3)) > 27) Then
                            UseLoadCurveVersion = False
                        End If
                        'go get next file item
                        Fileline = objStreamreader.ReadLine()
                    Else
                        ' Without a version line, the second line is already field 0 and the file
                        ' is read as the older layout.
                        Fileline = VersionLine
                    End If
                    'copy version number to start of configuration
                    If Fileline <> Nothing Then LoadCurveConfig(0) = Fileline
                    'get rest of configuration
                    For i = 1 To UBound(LoadCurveConfig)
                        'check if old version
                        If i = 1 And UseLoadCurveVersion = True Then
                            'new load curve length
                            i = i + 2
                        End If
                        ' For the older layout, i jumped from 1 to 3 above, so fields 1 and 2 keep
                        ' their current values and the file's lines fill fields 3 onward.
                        Fileline = objStreamreader.ReadLine()
                        ' ReadLine gives Nothing at end of file, and VB compares Nothing equal to
                        ' an empty string. A missing line and a blank line both keep the existing
                        ' field value.
                        If Fileline <> Nothing Then LoadCurveConfig(i) = Fileline
                    Next i
                    ' After the file is closed, older files derive trigger field 20 as 1 minus
                    ' field 22, so 0 gives 1 and 1 gives 0. A non-numeric field 22 throws and ends
                    ' in the read error message.
                    objStreamreader.Close()
                    'check if this an old version, if so update power/mode/range setting
                    If UseLoadCurveVersion = True Then LoadCurveConfig(20) = 1 - LoadCurveConfig(22)
                End If 'check for program header

            End Using 'streamreader file is closed
        Catch ex As Exception
            ' A failed read returns before the screen is refreshed or a test is started, but
            ' fields read before the failure stay in LoadCurveConfig.
            GalveviaMessageBox.GalveviaMsgbox("The file could not be read:", MsgBoxStyle.OkOnly, "")
            Return
        End Try
        UpdateLoadConfig()
        ' Loading a profile starts the test straight away, as the default curve button does.
        imgStartTest_MouseDown(sender, e)
    End Sub 'Open existing profile

    Private Sub imgSaveLoadConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgSaveLoadConfig.Click
        frmMain.sndKeyClick.Play()
        'save the configuration
        SaveLoadConfig()
        Dim i As Integer
        Dim Filename As String = ""

        'Get Filename from Filedialog
        '-----------------------------------------
        'Set form attributes
        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select Directory and Enter Filename"
        'this screen return a filetype of *.ldc, the file names are not limited to a finer tune search.
        frmMain.fLoadSave.FileType = ".ldc"
        frmMain.fLoadSave.SaveMode = True
        frmMain.fLoadSave.lblPath.Text = "\Configuration"
        frmMain.fLoadSave.StartPath = "\Configuration"
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath
        frmMain.fLoadSave.UpdateFileList() 'load file contents
        If frmMain.fLoadSave.ShowDialog() = DialogResult.OK Then
            Filename = frmMain.fLoadSave.FullFilename
        End If
        frmMain.fLoadSave.Hide()
        Me.Show() 'this screen should show again only

        If Filename = "" Then Return
        If System.IO.File.Exists(Filename) Then
            frmMain.sndQuestion.Play()
            If GalveviaMessageBox.GalveviaMsgbox("This file already Exists." & vbCrLf & "Are you sure you want to overwrite it?", MsgBoxStyle.YesNo, "") = MsgBoxResult.No Then
                Return
            End If
        End If


        'save the file to the profile directory
        Using objSr As New StreamWriter(Filename)
            'Writes line 1 (BRIRODOR-2400 Load Curve Configuration) to the stream
            objSr.WriteLine("BRIRODOR-2400 Load Curve Configuration")
            ' The second line records firmware, software, OS version, serial number and cal due
            ' date. The open routine reads the firmware or software field to choose the layout.
            objSr.WriteLine("Versions: ," & frmMain.fToolsScreen.lblFirmware.Text & "," & frmMain.fToolsScreen.lblSoftware.Text & "," & frmMain.fToolsScreen.lblOsVersion.Text & "," & frmMain.lblSerialNumber.Text & "," & frmMain.lblCalDueDate.Text)
            'continue writing each program line to the file
            For i = 0 To UBound(LoadCurveConfig)
                objSr.WriteLine(LoadCurveConfig(i))
            Next i
            objSr.Close()
        End Using
    End Sub 'Save config file

    Private Sub DataGrid1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGrid1.DoubleClick
        'hide the datagrid
        frmMain.sndKeyClick.Play()
        DataGrid1.Visible = False
        imgView.Checked = False
    End Sub 'close datagrid

    Private Sub imgHelpRs232_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgHelpRs232.Click
        frmMain.sndKeyClick.Play()
        ' Vertical scroll bars are enabled only for this long message and turned off again, since
        ' the message box is shared.
        GalveviaMessageBox.txtMessage.ScrollBars = ScrollBars.Vertical
        GalveviaMessageBox.GalveviaMsgbox("These are strings used to set the power/mode on the DUT." & vbCrLf & "Put each command on a separate line." & vbCrLf & "Use %P to represent the power value to be sent." & vbCrLf & "For example, :FTP%P would actually send :FTP100 if the power setting were 100 Watts.", MsgBoxStyle.OkOnly, "Power Set Command")
        GalveviaMessageBox.txtMessage.ScrollBars = ScrollBars.None
    End Sub 'Help with RS232

    Private Sub chkDutEnableRs232_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDutEnableRs232.CheckStateChanged
        frmMain.sndOptSelect.Play()
        lblDutBaudRate.Visible = chkDutEnableRs232.Checked
        lblDutCommand.Visible = chkDutEnableRs232.Checked
        cboDutBaudRate.Visible = chkDutEnableRs232.Checked
        txtDutCommand.Visible = chkDutEnableRs232.Checked
        imgHelpRs232.Visible = chkDutEnableRs232.Checked
        cmdMain.Focus()
    End Sub 'Enable RS232 Checkbox

    ''' <summary>
    ''' One handler serves several combo boxes. It only plays the sound and moves focus.
    ''' </summary>
    Private Sub cboDutMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDutBaudRate.SelectedIndexChanged, cboDutMode.SelectedIndexChanged, cboInputRange.SelectedIndexChanged, cboInputMode.SelectedIndexChanged, cboInputFilter.SelectedIndexChanged, cboDutFootSwitch.SelectedIndexChanged
        frmMain.sndOptSelect.Play()
        cmdMain.Focus()
    End Sub 'general event for various combo boxes

    Private Sub cboDutSetup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDutSetup.SelectedIndexChanged
        frmMain.sndOptSelect.Play()
        ' Index 0 shows the manual foot switch and RS232 panel; any other index shows the
        ' generator model panel.
        If cboDutSetup.SelectedIndex = 0 Then
            pnlDutSetupManual.Visible = True
            pnlDutSetupModel.Visible = False
        Else
            pnlDutSetupManual.Visible = False
            pnlDutSetupModel.Visible = True
        End If
        cmdMain.Focus()
    End Sub

    Private Sub imgDutSetupHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgDutSetupHelp.Click
        frmMain.sndKeyClick.Play()
        GalveviaMessageBox.GalveviaMsgbox("The 2400 knows how to control some BRIRODOR generators." & vbCrLf & "Other generators can be triggered by the 2400 but must be configured manually.", MsgBoxStyle.OkOnly, "DUT Setup")
    End Sub

    Private Sub imgInputAuto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgInputAuto.Click, imgInput100.Click, imgInput1000.Click
        frmMain.sndKeyClick.Play()
        ' These three buttons act as one group: all are cleared and only the clicked one is
        ' checked.
        imgInputAuto.Checked = False
        imgInput1000.Checked = False
        imgInput100.Checked = False
        CType(sender, Resco.Controls.OutlookControls.ImageButton).Checked = True
    End Sub

    Private Sub imgModePulsed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgModePulsed.Click, imgModeContinuous.Click
        frmMain.sndKeyClick.Play()
        ' Both mode buttons are cleared so only the clicked one stays checked.
        imgModeContinuous.Checked = False
        imgModePulsed.Checked = False
        CType(sender, Resco.Controls.OutlookControls.ImageButton).Checked = True
    End Sub

    Private Sub imgFilterFast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgFilterFast.Click, imgFilterMedium.Click, imgFilterSlow.Click
        frmMain.sndKeyClick.Play()
        ' The three filter buttons are cleared so only the clicked one stays checked.
        imgFilterFast.Checked = False
        imgFilterMedium.Checked = False
        imgFilterSlow.Checked = False
        CType(sender, Resco.Controls.OutlookControls.ImageButton).Checked = True
    End Sub
#End Region

    Private Sub optPowerWatts_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPowerWatts.CheckedChanged
        frmMain.sndOptSelect.Play()
    End Sub

    Private Sub optPowerAmps_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPowerAmps.CheckedChanged
        frmMain.sndOptSelect.Play()
    End Sub

End Class
