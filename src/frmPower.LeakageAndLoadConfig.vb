' Handles the measure screen's option panels: loading a saved waveform file into the graph,
' choosing the screen layout, leakage mode and test load, and showing connection pictures, lamp
' test and help. The array MeasureSettings is the shared state. UpdateMeasureMode fills it from
' frmMain.SystemSetup, pushes it into the controls and sends the matching commands, and the click
' handlers later write user choices back into it. Load changes always run UpdateLoadValue first,
' which recomputes lblCombinedLoad, and then UpdateLoadConfig, which copies that label into
' imgLoad and sends the load commands. Before sending commands, handlers spin on
' frmMain.ComoActive with DoEvents so a new command does not overlap an exchange already in
' progress.
Imports System.IO

Partial Public Class frmPower
    Inherits System.Windows.Forms.Form

    Public Sub LoadDataFromFile(ByVal FileName As String)
        LoadFilename = FileName
        ' Takes the text between the last backslash and the last dot, so "C:\data\run1.txt" gives
        ' start 9 and length 13 - 9 = 4, showing "run1". This runs before the file is opened, so
        ' the label changes even if the read then fails.
        lblFileName.Text = "Filename: " & Mid$(LoadFilename, InStrRev(LoadFilename, "\") + 1, InStrRev(LoadFilename, ".") - (InStrRev(LoadFilename, "\") + 1))
        lblFileName.Visible = True

        ' Any exception from opening or reading shows a generic message and leaves the graph
        ' settings untouched.
        Try
            Using trFile As New StreamReader(LoadFilename)
                Dim filewritedLine As String = trFile.ReadLine       ' Read Version Line
                ' The first line must match the header exactly; Exit Sub inside the Using block
                ' still disposes the reader.
                If filewritedLine <> "BRIRODOR-2400 RF Waveform Data" Then ' Throw dialog is not the correct file format
                    GalveviaMsgbox("Error Reading File")
                    Exit Sub
                End If

                Dim filewritedVer As String = trFile.ReadLine       ' Read Version Line
                ' The search is case-insensitive, and a result below 1 means not found. In that
                ' case the second line is already the data line; otherwise the data line is the
                ' third.
                If InStr(filewritedVer, "Versions: ", CompareMethod.Text) < 1 Then ' In case it is the old file version without version info. 
                    filewritedLine = filewritedVer
                Else
                    filewritedLine = trFile.ReadLine
                End If

                ' Only this single line is consumed, and it is stored as read.
                Range1000 = filewritedLine
                FileDataSource = True                       ' Adjusts UpdateGraph for a file loaded
                ' The chart is resized before UpdateGraph so the redraw uses the file-load layout.
                CompactChart1.Height = 141                  ' Update Graph for file loads  
                CompactChart1.Top = 48
                UpdateGraph()
            End Using
        Catch excpt As Exception
            GalveviaMsgbox("The file could not be read:")
        End Try
    End Sub

    'The user can configure the E-box for various screen layouts specified in4
    'the array ScreenSetting.  After the ScreenSetting is configured, the
    'measure mode is updated to the selected screen layout.
    Private Sub imgScreen1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgScreen1.Click, imgScreen2.Click, imgScreen3.Click, imgScreen4.Click, imgScreen5.Click, imgScreen6.Click
        frmMain.sndOptSelect.Play()
        ' Tag is zero-based and ScreenIndex one-based, so the first button (Tag 0) selects layout
        ' 1. MeasureSettings(6) keeps the choice, and UpdateMeasureMode later restores ScreenIndex
        ' from it.
        ScreenIndex = CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag + 1
        MeasureSettings(6) = ScreenIndex
        UpdateScreen()
        pnlScreenSelect.Visible = False
        imgDisplayMode.Checked = False
    End Sub

    'The following routine configures the E-box for various leakage settings
    'and measurement modes by specifying the complete or abbreviated command
    'script to be sent to the generator.
    Private Sub imgLeakage1a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgLeakage1a.Click, imgLeakage1b.Click, imgLeakage2.Click, imgLeakage3.Click
        frmMain.sndOptSelect.Play()
        While frmMain.ComoActive = True : Application.DoEvents() : End While
        ' The mode command is sent only while MuteSounds is down; the label and MeasureSettings(0)
        ' below are updated either way.
        If frmMain.MuteSounds = False Then
            ' The same Tag indexes LeakageCommand, LeakageText and MeasureSettings(0), so these
            ' three arrays must stay aligned. The text set on the next line is what
            ' imgShowConnection_Click matches to choose a connection picture.
            frmMain.BrirodorWrite("conf:mode " & LeakageCommand(CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag))
        End If
        imgLeakageSelect.TextDefault = LeakageText(CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag)
        MeasureSettings(0) = CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag
        pnlLeakageMode.Visible = False
        imgLeakageSelect.Checked = False
        ' Set Optional External and Internal/External Load Switch Not Enabled 
        ' for measurement mode = 2 side plate leakage
        If MeasureSettings(0) = 2 Then
            ' MuteSounds is raised only while optInternal is checked from code, and lowered right
            ' after. Setting Checked fires optInternal_CheckedChanged (when it was not checked
            ' yet), which resends the load configuration.
            frmMain.MuteSounds = True
            optInternal.Checked = True
            frmMain.MuteSounds = False
            ' These two options stay disabled until another leakage mode or UpdateMeasureMode
            ' enables them again.
            optExternal.Enabled = False
            optIntExt.Enabled = False
        Else
            optExternal.Enabled = True
            optIntExt.Enabled = True
        End If
    End Sub

    Private Sub imgLeakageSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgLeakageSelect.Click
        frmMain.sndKeyClick.Play()
        If imgLeakageSelect.Checked = True Then
            ' A mode change needs a numeric reading of 2.5 or less. A reading such as "3.1", or
            ' non-numeric text, plays the error sound and keeps the current mode.
            If IsNumeric(DataBlock(0)) = False Then
                frmMain.sndError.Play()
                GalveviaMsgbox("Can't Change Modes When Power Is Applied!", MsgBoxStyle.OkOnly, "Change Measurement Mode")
                Exit Sub
            End If
            If CDec(DataBlock(0)) > 2.5 Then
                frmMain.sndError.Play()
                GalveviaMsgbox("Can't Change Modes When Power Is Applied!", MsgBoxStyle.OkOnly, "Change Measurement Mode")
                Exit Sub
            End If
            ' HideOptions clears every toggle, including this one, so it is re-checked right
            ' after.
            HideOptions()
            imgLeakageSelect.Checked = True
            pnlLeakageMode.Visible = True
        Else
            pnlLeakageMode.Visible = False
        End If
    End Sub

    Private Sub pnlFilterSpeed_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlFilterSpeed.Paint, pnlInputRange.Paint, pnlInputMode.Paint, pnlMeasureMent.Paint, pnlScreenSelect.Paint, pnlLeakageMode.Paint, pnlLoadConfig.Paint, pnlMeasureMentCont.Paint, pnlFootSwitchConfig.Paint, pnlConfiguring.Paint, pnlMeasureDutType.Paint
        ' Shared by all option panels: it draws a 1-pixel black border inset by 2 pixels, so a
        ' 200x100 panel gets a 196x96 rectangle at (2,2). The pen is created and disposed on each
        ' paint.
        Dim MyData As Pen, myline As New Rectangle(2, 2, CType(sender, Panel).Width - 4, CType(sender, Panel).Height - 4)
        MyData = New Pen(Color.Black, 1)
        e.Graphics.DrawRectangle(MyData, myline)
        MyData.Dispose()
    End Sub

    'Load Configuration controls to adjust internal and external loads,
    'and select between using internal, external, or internal and external
    'in parellel as the test loads by configuring the E-box to the load change
    'command script on the generator under test.
    Private Sub imgIntLoad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgIntLoad.Click, imgExtLoad.Click
        ' Shared by the internal and external load buttons. The button's Tag is the
        ' MeasureSettings index that receives the entry: index 1 holds the internal load and index
        ' 2 the external load.
        frmMain.sndKeyClick.Play()
        frmMain.fNumPad.lblNumPad.Text = "Enter Load Resistance"
        frmMain.fNumPad.SettingLimit = 6400
        ' The read timer is paused while the modal number pad is open and restarted after it
        ' closes.
        Me.tmrRead.Enabled = False
        If frmMain.fNumPad.ShowDialog() = Windows.Forms.DialogResult.OK Then
            CType(sender, Resco.Controls.OutlookControls.ImageButton).TextDefault = frmMain.fNumPad.txtNumPad.Text
            MeasureSettings(CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag) = frmMain.fNumPad.txtNumPad.Text
            ' In internal-and-external mode the sum may not exceed 6400 ohms, and the value just
            ' entered is the one reduced. For example, with external at 4000, entering 3000 for
            ' internal gives 7000, so internal becomes 6400 - 4000 = 2400.
            If optIntExt.Checked And CDec(imgIntLoad.TextDefault) + CDec(imgExtLoad.TextDefault) > 6400 Then
                frmMain.sndError.Play()
                GalveviaMsgbox("Maximum combined load is 6400 ohms", MsgBoxStyle.OkOnly, "Load Configuration")
                If CType(sender, Resco.Controls.OutlookControls.ImageButton).Name = imgIntLoad.Name Then
                    imgIntLoad.TextDefault = 6400 - imgExtLoad.TextDefault
                    MeasureSettings(1) = imgIntLoad.TextDefault
                Else
                    imgExtLoad.TextDefault = 6400 - imgIntLoad.TextDefault
                    MeasureSettings(2) = imgExtLoad.TextDefault
                End If
            End If

        End If
        frmMain.fNumPad.Hide()
        Me.tmrRead.Enabled = True
        ' Outside internal-and-external mode the panel closes after one entry. In that mode it
        ' stays open so both loads can be entered.
        If optIntExt.Checked = False Then
            pnlLoadConfig.Visible = False
            imgLoad.Checked = False
            Me.Refresh()
        End If
        ' UpdateLoadValue must run first, because UpdateLoadConfig copies lblCombinedLoad into
        ' imgLoad.
        UpdateLoadValue()
        UpdateLoadConfig()
    End Sub

    Private Sub optInternal_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optInternal.CheckedChanged, optExternal.CheckedChanged, optIntExt.CheckedChanged
        ' CheckedChanged fires for the button being unchecked as well as the one being checked, so
        ' only the newly checked button does the work.
        If CType(sender, RadioButton).Checked = True Then
            frmMain.sndOptSelect.Play()
            ' The load commands go out before MeasureSettings(3) is updated. The values 0, 1 and 2
            ' set below are the ones UpdateMeasureMode's Select Case maps back to the buttons.
            UpdateLoadValue()
            UpdateLoadConfig()
            If optInternal.Checked = True Then
                MeasureSettings(3) = 0
            ElseIf optExternal.Checked = True Then
                MeasureSettings(3) = 1
            Else
                MeasureSettings(3) = 2
            End If
        End If
    End Sub

    Private Sub imgLoadOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgLoadOK.Click
        frmMain.sndKeyClick.Play()
        pnlLoadConfig.Visible = False
        imgLoad.Checked = False
        ' Closing the panel resends the current load configuration to the analyzer.
        While frmMain.ComoActive = True : Application.DoEvents() : End While
        UpdateLoadConfig()
    End Sub
    ' =========================================================================
    ' Function: UpdateMeasureMode
    ' Purpose: Display Measure Mode Screen Selected.
    ' =========================================================================
    Public Sub UpdateMeasureMode()
        While frmMain.ComoActive = True : Application.DoEvents() : End While 'Wait until communication comes to an end
        Dim TmpArray() As String
        Dim LineArray() As String
        Dim ScreenLineArray() As String
        Dim i As Integer
        Dim k As Integer
        Dim s As Integer
        Dim j As Integer
        ' The visibility of lblRfMeasure tells RF mode apart from leakage mode.
        If lblRfMeasure.Visible = True Then                          ' Configure for RF Measure Mode
            ' In RF mode MeasureSettings(i) comes from SystemSetup(i + 5) starting at index 1, so
            ' the leakage mode in index 0 is kept. In leakage mode the copy starts at index 0 with
            ' offset 14. For example, the external load MeasureSettings(2) comes from
            ' SystemSetup(7) or SystemSetup(16), the same slots UpdateLoadValue writes back to.
            For i = 1 To UBound(MeasureSettings)                        'Set Measure Mode parameters to latest settings
                MeasureSettings(i) = frmMain.SystemSetup(i + 5)
            Next i
            imgDisplayMode.Visible = True               ' make screen select visible
            optExternal.Enabled = True
            optIntExt.Enabled = True
            ' 18 + 5 is SystemSetup(23), the DUT output type (1 = ground referenced).
            If frmMain.SystemSetup(18 + 5) = 1 Then
                imgDutGndReferenced.Checked = True
                imgDutIsolated.Checked = False
            Else
                imgDutIsolated.Checked = True
                imgDutGndReferenced.Checked = False
            End If
        Else                                                       ' Configure for Leakage Test Mode
            For k = 0 To UBound(MeasureSettings)                        'Set Measure Mode parameters to latest settings
                MeasureSettings(k) = frmMain.SystemSetup(k + 14)
            Next k
            ' Side plate leakage (mode 2) forces internal load.
            If CDbl(MeasureSettings(0)) = 2 Then                               ' For Side Plate Leakage, external screen switch = 0, load config = int
                MeasureSettings(3) = 0
                optExternal.Enabled = False
                optIntExt.Enabled = False
            Else
                optExternal.Enabled = True
                optIntExt.Enabled = True
            End If
        End If
        ' MeasureSettings 7, 5 and 4 index the averaging, input range and measure-mode text
        ' arrays, and the same indexes pick the commands sent below.
        imgAveraging.TextDefault = AveragingText(CInt(MeasureSettings(7)))
        imgRange.TextDefault = InputRangeText(CInt(MeasureSettings(5)))
        imgPulsed.TextDefault = MeasureText(CInt(MeasureSettings(4)))
        ' Measure mode 1 hides the input range button.
        If CDbl(MeasureSettings(4)) = 1 Then
            imgRange.Visible = False
        Else
            imgRange.Visible = True
        End If
        imgIntLoad.TextDefault = MeasureSettings(1)
        imgExtLoad.TextDefault = MeasureSettings(2)
        ' Any value other than 1 or 2 selects internal. Checking a button that was not already
        ' checked fires optInternal_CheckedChanged, which resends the load configuration.
        Select Case MeasureSettings(3)
            Case 1
                optExternal.Checked = True
            Case 2
                optIntExt.Checked = True
            Case Else
                optInternal.Checked = True
        End Select
        ' MeasureSettings(8) holds screen layouts split by "*", with fields split by spaces. "a
        ' b*c d" fills ScreenSetting(0,0)="a", (0,1)="b", (1,0)="c" and (1,1)="d", so
        ' ScreenSetting must be large enough for every layout and field.
        LineArray = Split(MeasureSettings(8), "*")
        ReDim ScreenLineArray(0)
        ScreenLineArray(0) = ""
        For s = 0 To UBound(LineArray)
            ScreenLineArray = Split(LineArray(s), " ")
            For j = 0 To UBound(ScreenLineArray)
                ScreenSetting(s, j) = ScreenLineArray(j)
            Next j
        Next s
        ScreenIndex = MeasureSettings(6)
        UpdateLoadValue()
        UpdateScreen()
        Me.Refresh() 'force refresh to avoid possible, randomly seen, artifact on screen
        ' The averaging, range and measure-mode commands are sent after the controls are updated,
        ' so the device matches the displayed settings.
        frmMain.BrirodorWrite(AveragingCmd(MeasureSettings(7)))      'write out whatever the settings were...
        frmMain.BrirodorWrite(InputRangeCmd(MeasureSettings(5)))
        frmMain.BrirodorWrite(MeasureModeCmd(MeasureSettings(4)))
        ' SystemSetup(24) holds "selection,duration" for the foot switch, so "2,1" selects index 2
        ' and duration 1. Text without a comma splits to a single element and falls back to 0,0.
        TmpArray = Split(frmMain.SystemSetup(24), ",")
        If UBound(TmpArray) = 0 Then
            ReDim TmpArray(1)
            TmpArray(0) = 0
            TmpArray(1) = 0
        End If
        cboFootSwitchSelect.SelectedIndex = TmpArray(0)
        cboFootSwitchDuration.SelectedIndex = TmpArray(1)
        ' The load is sent last, after the other settings.
        UpdateLoadConfig()

    End Sub
    ' =========================================================================
    ' Function: UpdateLoadValue
    ' Purpose: Display active load value configuration.
    ' =========================================================================
    Public Sub UpdateLoadValue()
        ' The combined label is the internal load, the external load, or their sum, depending on
        ' which option is checked.
        If optInternal.Checked = True Then
            imgIntLoad.Enabled = True
            imgExtLoad.Enabled = False

            lblCombinedLoad.Text = CDec(imgIntLoad.TextDefault)

        ElseIf optExternal.Checked = True Then
            imgIntLoad.Enabled = False
            imgExtLoad.Enabled = True
            lblCombinedLoad.Text = CDec(imgExtLoad.TextDefault)
        Else
            imgIntLoad.Enabled = True
            imgExtLoad.Enabled = True
            ' When the sum is too high here, the external load is always the one reduced. Internal
            ' 5000 with external 2000 sets external to 1400, and the label shows 6400.
            If CDec(imgIntLoad.TextDefault) + CDec(imgExtLoad.TextDefault) > 6400 Then
                frmMain.sndError.Play()
                GalveviaMsgbox("Maximum combined load is 6400 ohms", MsgBoxStyle.OkOnly, "Load Configuration")
                imgExtLoad.TextDefault = 6400 - imgIntLoad.TextDefault
                MeasureSettings(2) = imgExtLoad.TextDefault
                ' The clamped value is written back to the SystemSetup slot that UpdateMeasureMode
                ' reads it from: 7 for SystemMode 1 and 16 for SystemMode 2. Other modes write
                ' nothing back.
                If frmMain.SystemMode = 1 Then
                    frmMain.SystemSetup(7) = MeasureSettings(2)
                ElseIf frmMain.SystemMode = 2 Then
                    frmMain.SystemSetup(16) = MeasureSettings(2)
                End If
            End If
            lblCombinedLoad.Text = CDec(imgExtLoad.TextDefault) + CDec(imgIntLoad.TextDefault)
        End If
    End Sub

    Public Sub UpdateLoadConfig()
        ' Passes this form's own controls to the shared overload.
        UpdateLoadConfig(imgLoad, lblCombinedLoad, imgIntLoad, imgExtLoad, optInternal, optExternal)
    End Sub

    ''' <summary>
    ''' Shows the load on imgLoad and sends it to the analyzer: the measure screen's and the
    ''' sequence runner's load panels (the same controls) share it.
    ''' </summary>
    Friend Shared Sub UpdateLoadConfig(ByVal imgLoad As Resco.Controls.OutlookControls.ImageButton, ByVal lblCombinedLoad As Label, ByVal imgIntLoad As Resco.Controls.OutlookControls.ImageButton, ByVal imgExtLoad As Resco.Controls.OutlookControls.ImageButton, ByVal optInternal As RadioButton, ByVal optExternal As RadioButton)
        While frmMain.ComoActive = True : Application.DoEvents() : End While  'Race condition avoidance
        ' The only difference between the two labels is the "(Z)" marker when load impedance mode
        ' is on.
        If frmMain.LoadImpedanceMode = False Then
            imgLoad.TextDefault = "Test Load:" & Chr(13) & Chr(10) & lblCombinedLoad.Text & " Ohms"
        Else
            imgLoad.TextDefault = "Test Load(Z):" & Chr(13) & Chr(10) & lblCombinedLoad.Text & " Ohms"
        End If
        ' The internal load goes through frmMain.SetLoadValue, while the external value is sent
        ' directly whatever the load mode.
        frmMain.SetLoadValue(imgIntLoad.TextDefault)
        frmMain.BrirodorWrite("conf:load:ext " & imgExtLoad.TextDefault)  'set ext load value visible on BRIRODOR display. After reset load needs to be configured
        ' If neither the internal nor the external option is checked, the combined "int/ext" mode
        ' is sent.
        If optInternal.Checked = True Then
            frmMain.BrirodorWrite("conf:load:mode int")
        ElseIf optExternal.Checked = True Then
            frmMain.BrirodorWrite("conf:load:mode ext")
        Else
            frmMain.BrirodorWrite("conf:load:mode int/ext")
        End If
    End Sub
    ' =========================================================================
    ' Function: HideOptions
    ' Purpose: Hides all option controls.
    ' =========================================================================
    Private Sub HideOptions()
        ' Callers run this before opening their own panel so only one option panel shows at a
        ' time. It also hides the connection pictures and the graph panel.
        pnlInputMode.Visible = False
        pnlFilterSpeed.Visible = False
        pnlInputRange.Visible = False
        pnlLeakageMode.Visible = False
        pnlMeasureMent.Visible = False
        pnlMeasureMentCont.Visible = False
        pnlScreenSelect.Visible = False
        pnlLoadConfig.Visible = False
        pnlFootSwitchConfig.Visible = False
        pnlMeasureDutType.Visible = False
        imgLoad.Checked = False
        imgLeakageSelect.Checked = False
        imgRange.Checked = False
        imgPulsed.Checked = False
        imgAveraging.Checked = False
        imgDisplayMode.Checked = False
        imgShowConnection.Checked = False
        imgFootSwitchConfigure.Checked = False
        lblRfMeasure.Checked = False

        pctLeakage1a.Visible = False
        pctLeakage1B.Visible = False
        pctLeakage2.Visible = False
        pctLeakage2NewLB.Visible = False
        pctLeakage3.Visible = False
        pctLeakage3NewLB.Visible = False
        pctRfMeasure.Visible = False
        pnlGraph.Visible = False
        lblRfMeasureGnd.Visible = False

    End Sub
    Private Sub pnlUpdateProgress_Paint(ByVal sender As Object, _
                                        ByVal e As System.Windows.Forms.PaintEventArgs) _
                                                    Handles pnlUpdateProgress.Paint
        ' Same border as the shared option panel painter, but drawn with a 2-pixel pen.
        Dim MyData As Pen, myline As New Rectangle(2, 2, CType(sender, Panel).Width - 4, CType(sender, Panel).Height - 4)
        MyData = New Pen(Color.Black, 2)
        e.Graphics.DrawRectangle(MyData, myline)
        MyData.Dispose()
    End Sub

    '   Handle Lamp Test At This End. It seems the generator can not do it.
    Private Sub imgLampTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgLampTest.Click
        frmMain.sndKeyClick.Play()
        ' The read timer stays off while the lamp test commands are sent in order: power mode,
        ' lamp init, internal load mode, then load value 0. It is restarted at the end so readings
        ' resume in lamp test mode with the current reset to 0.
        HideOptions()
        tmrRead.Enabled = False
        LampTestMode = True
        pnlLampTest.Visible = True
        lblLampTestCurrent.Text = 0
        LastTissueCurrent = 0
        lblLampTestInstructions.Text = "Connect the Lamp Load as shown below and key the generator."
        chtTissueResponse.Visible = False                               ' Turn off displayed graph
        lblXaxisLabel.Visible = False
        While frmMain.ComoActive = True : Application.DoEvents() : End While
        frmMain.BrirodorWrite("conf:mode:power")
        frmMain.BrirodorWrite("init:lamp")
        frmMain.BrirodorWrite("conf:load:mode int")
        frmMain.BrirodorWrite("conf:load:val 0")
        tmrRead.Enabled = True          ' Start it up
    End Sub


    Private Sub imgHelp1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgHelp1.Click, imgHelp2.Click, imgHelp3.Click, imgHelp4.Click, imgHelp5.Click, imghelp6.Click, imgHelp7.Click, imgHelp8.Click, imgHelp9.Click, imgHelp10.Click, imgHelp11.Click, imgHelp12.Click, imgHelp13.Click, imgHelp14.Click, imgHelp15.Click, imgHelp16.Click, imgHelpCont1.Click, imgHelpCont2.Click, imgHelpCont3.Click, imgHelpCont4.Click, imgHelpCont5.Click, imgHelpCont6.Click, imgHelpCont7.Click, imgHelpCont8.Click, imgHelpCont9.Click

        frmMain.sndKeyClick.Play()
        Dim TmpIndex As Integer
        ' Each help button's Tag k selects a title HelpText(2k) and a body HelpText(2k + 1); Tag
        ' 3, for example, shows HelpText(7) titled HelpText(6).
        TmpIndex = CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag
        GalveviaMsgbox(HelpText(2 * TmpIndex + 1), MsgBoxStyle.OkOnly, HelpText(TmpIndex * 2))

    End Sub

    Private Sub imgDisplayMode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgDisplayMode.Click
        frmMain.sndKeyClick.Play()
        ' Same toggle pattern as the leakage selector: opening clears the other panels and
        ' re-checks this button.
        If imgDisplayMode.Checked = True Then
            HideOptions()
            imgDisplayMode.Checked = True
            pnlScreenSelect.Visible = True
        Else
            pnlScreenSelect.Visible = False
        End If
    End Sub

    'Toggle Panel to show RF/ leakage connections
    Private Sub imgShowConnection_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgShowConnection.Click
        frmMain.sndKeyClick.Play()
        If imgShowConnection.Checked = True Then
            HideOptions()
            imgShowConnection.Checked = True
            If lblRfMeasure.Visible = True Then ' Show connections for RF Measure
                ' A ground-referenced DUT reuses the pctLeakage1a picture, while an isolated DUT
                ' shows pctRfMeasure.
                If imgDutIsolated.Checked = True Then
                    lblRfMeasureGnd.Text = "RF Measurement (Isolated DUT)"
                    pctRfMeasure.Visible = True
                Else
                    lblRfMeasureGnd.Text = "RF Measurement (Ground Referenced DUT)"
                    pctLeakage1a.Visible = True
                End If
                lblRfMeasureGnd.Visible = True                  ' Label connection picture.
                lblRfMeasureGnd.BringToFront()
            Else                                                ' Show connection for Leakage measurements 
                ' The picture is chosen from the text set by imgLeakage1a_Click. For Leakage 2 and
                ' 3, a nonzero frmMain.LB_Generation selects the NewLB picture.
                Select Case imgLeakageSelect.TextDefault
                    Case "Leakage 1a"
                        pctLeakage1a.Visible = True
                    Case "Leakage 1b"
                        pctLeakage1B.Visible = True
                    Case "Leakage 2"
                        If frmMain.LB_Generation <> 0 Then
                            pctLeakage2NewLB.Visible = True
                        Else
                            pctLeakage2.Visible = True
                        End If
                    Case "Leakage 3"
                        If frmMain.LB_Generation <> 0 Then
                            pctLeakage3NewLB.Visible = True
                        Else
                            pctLeakage3.Visible = True
                        End If
                    Case Else
                        pctLeakage1a.Visible = False
                        pctLeakage2.Visible = False
                        pctLeakage2NewLB.Visible = False
                        pctLeakage3.Visible = False
                        pctLeakage3NewLB.Visible = False

                End Select

            End If
        Else
            ' Unchecking hides every picture and also clears every other option toggle.
            HideOptions()
        End If
    End Sub

    Private Sub cboLoadMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLoadMode.SelectedIndexChanged
        frmMain.sndKeyClick.Play()
        ' Focus is moved back to the form after a selection.
        Me.Focus()
    End Sub

    'User control menu button Tissue Response Graph
    Private Sub imgGraphTissueResponse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgGraphTissueResponse.Click
        frmMain.sndKeyClick.Play()
        ' The graph is rebuilt on each click.
        UpdateTissueResponseGraph()
    End Sub

End Class
