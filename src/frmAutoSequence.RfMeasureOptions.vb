' Event handlers of the auto-sequence form that let the user pick measurement options through
' toggle buttons, each of which opens a pop-up option panel. A chosen option is stored in
' SequenceStep and shown as the toggle's caption. Each toggle calls HideOptions first, so only one
' panel is open at a time. Each group of option buttons shares one handler, which reads the
' sender's Tag as both a caption-table index and the stored value. Load resistance and Brirodor
' limits are typed on frmMain's shared numeric pad, with the internal-plus-external load capped at
' 6400 ohms. ScreenIndex and SequenceStep(7) decide, through UpdateScreen, which measurement panel
' is visible.
Imports Resco.Controls.OutlookControls
Partial Public Class frmAutoSequence
    Inherits System.Windows.Forms.Form

#Region " Click Events "

    ''' <summary>
    ''' Opens the load panel when the toggle turns on, enabling only the resistance buttons that
    ''' match the internal, external or combined option. Turning it off rebuilds the caption from
    ''' the combined load label.
    ''' </summary>
    Private Sub imgLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgLoad.Click

        If imgLoad.Checked Then
            ' HideOptions unchecks every toggle, this one included, so the next line restores its
            ' checked state; each toggle handler follows the same pattern.
            HideOptions()
            imgLoad.Checked = True
            If optInternal.Checked Then
                imgIntLoad.Enabled = True
                imgExtLoad.Enabled = False
            ElseIf optExternal.Checked Then
                imgIntLoad.Enabled = False
                imgExtLoad.Enabled = True
            Else
                ' Neither single option is checked, so both resistances are editable and are
                ' summed into the combined load.
                imgIntLoad.Enabled = True
                imgExtLoad.Enabled = True
            End If
            frmMain.sndKeyClick.Play()
            pnlLoadConfig.Visible = True
        Else
            frmMain.sndKeyClick.Play()
            pnlLoadConfig.Visible = False
            ' For example, a combined label of 1500 gives the two-line caption "Test Load:" over
            ' "1500 Ohms".
            imgLoad.TextDefault = "Test Load:" & vbNewLine & lblCombinedLoad.Text & " Ohms"
        End If


    End Sub

    Private Sub imgaveraging_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgAveraging.Click
        'This turns the filter speed box on and off, depending on the state of imgaveraging


        frmMain.sndKeyClick.Play()
        If imgAveraging.Checked Then        ' the image (name = Averaging) is a toggle switch
            HideOptions()
            imgAveraging.Checked = True
            pnlFilterSpeed.Visible = True       'turns the button box on, if averaging button on
        Else
            pnlFilterSpeed.Visible = False      ' if button off, turns button box off.
        End If

    End Sub

    Private Sub imgFilterFast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgFilterFast.Click, imgFilterSlow.Click, imgFilterMedium.Click
        'Sets the averaging sequence and changes the image box text (image name = averaging)

        frmMain.sndOptSelect.Play()
        ' The Tag indexes AveragingText for the caption and is also the value kept in
        ' SequenceStep(10), so the button tags and that table must stay aligned.
        imgAveraging.TextDefault = AveragingText(CType(sender, ImageButton).Tag)
        SequenceStep(10) = CType(sender, ImageButton).Tag     ' Linking sender tag to the average array image tag.
        pnlFilterSpeed.Visible = False                  'removes the averaging options box
        imgAveraging.Checked = False                    ' sets the averaging button to off position.

    End Sub

    Private Sub imgrange_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgRange.Click

        frmMain.sndKeyClick.Play()  'Pressing the Range image fires this off.
        If imgRange.Checked Then    'Using the "Checked" feature in order to easily get the button state.
            HideOptions()           'Will make sure that the other panels closes.
            imgRange.Checked = True
            pnlInputRange.Visible = True        'Shows the panel
        Else
            pnlInputRange.Visible = False       'Hides the panel.
        End If

    End Sub

    ''' <summary>
    ''' Shared by the three input range buttons; the sender's Tag selects the caption from
    ''' InputRangeText and is stored in SequenceStep(8).
    ''' </summary>
    Private Sub imgInputAuto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgInputAuto.Click, imgInput1000.Click, imgInput100.Click
        'Changes settings when the other button is pressed. ALmost verbatim from the filter option.
        frmMain.sndOptSelect.Play()
        pnlInputRange.Visible = False   'Hides the input button panel.
        imgRange.Checked = False        'Sets it to off.
        Refresh()                       ' Refreshes the screen.
        imgRange.TextDefault = InputRangeText(CType(sender, ImageButton).Tag)   'Changes the button label.
        SequenceStep(8) = CType(sender, ImageButton).Tag

    End Sub

    ''' <summary>
    ''' Toggle for the measure mode panel, following the same open and close pattern as the other
    ''' option toggles.
    ''' </summary>
    Private Sub imgpulsed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgPulsed.Click
        frmMain.sndKeyClick.Play()
        If imgPulsed.Checked Then
            HideOptions()
            imgPulsed.Checked = True
            pnlInputMode.Visible = True
        Else
            pnlInputMode.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Shared by the auto, pulsed and continuous mode buttons; the Tag goes into SequenceStep(7),
    ''' which both HideNonPulsedSettings and UpdateScreen read.
    ''' </summary>
    Private Sub imgModeAuto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgModeAuto.Click, imgModePulsed.Click, imgModeContinuous.Click
        frmMain.sndOptSelect.Play()
        imgPulsed.TextDefault = MeasureText(CType(sender, ImageButton).Tag)
        SequenceStep(7) = CType(sender, ImageButton).Tag
        pnlInputMode.Visible = False 'Hides measure mode selection box.
        imgPulsed.Checked = False 'Sets the "Measure" button to off.

        ' Runs only after SequenceStep(7) has been set, because both the settings reset and the
        ' choice of all-screens panel depend on the new mode.
        HideNonPulsedSettings()


    End Sub

    ''' <summary>
    ''' In continuous mode (0), copies the stored settings of five screens into ScreenSetting,
    ''' replacing any value above 8 with 1. In every mode it then refreshes the visible measurement
    ''' panel.
    ''' </summary>
    Private Sub HideNonPulsedSettings()
        'Method to hide trig, rd1 and ps fields on each screen if pulsed is set to non-pulsed image

        Dim strParse() As String = {""}
        Dim intCtr As Integer
        Dim i As Integer


        If SequenceStep(7) = 0 Then            'Continuous mode
            'Hide non pulse settings
            intCtr = 0
            Do
                ' SequenceStep(11) to SequenceStep(15) hold the settings for screens 1 to 5 as
                ' comma-separated numbers, and every token must convert with CDbl, so an empty
                ' entry stops the loop with a conversion error.
                strParse = Split(SequenceStep(11 + intCtr), ",")                  'screen1 to 5 data arrays
                For i = 0 To UBound(strParse) Step 1
                    ' For example, a stored string "3,12,5" fills that screen's row with 3, 1 and
                    ' 5.
                    If CDbl(strParse(i)) > 8 Then strParse(i) = 1        'revert to default
                    ScreenSetting(intCtr, i) = strParse(i)
                Next

                ' The counter serves both as the ScreenSetting row and as the offset from
                ' SequenceStep(11), and the loop stops after row 4.
                intCtr += 1
            Loop Until intCtr = 5

        End If

        UpdateScreen()

    End Sub


    ''' <summary>
    ''' One handler for every help button. HelpText holds a pair for each Tag: Tag 3 passes
    ''' HelpText(7) as the message and HelpText(6) as the caption argument.
    ''' </summary>
    Private Sub imgHelp1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgHelp12.Click, imgHelp11.Click, imgHelp10.Click, imgHelp9.Click, imgHelp8.Click, _
    imgHelp7.Click, imghelp6.Click, imgHelp5.Click, imgHelp4.Click, imgHelp3.Click, imgHelpCont9.Click, _
    imgHelpCont8.Click, imgHelpCont7.Click, imgHelpCont6.Click, imgHelpCont5.Click, imgHelpCont4.Click, _
    imgHelpCont3.Click, imgHelpCont2.Click, imgHelpCont1.Click, imgHelp16.Click, imgHelp15.Click, imgHelp14.Click, imgHelp13.Click, imgHelp2.Click, imgHelp1.Click
        'Shows the help message for each button clicked

        frmMain.sndKeyClick.Play()
        Dim intIndex As Integer
        intIndex = CType(sender, ImageButton).Tag
        GalveviaMsgbox(frmMain.fPowerScreen.HelpText(2 * intIndex + 1), MsgBoxStyle.OkOnly, frmMain.fPowerScreen.HelpText(intIndex * 2))

    End Sub

    ''' <summary>
    ''' Screen buttons carry zero-based tags while ScreenIndex runs from 1 to 6, so Tag 0 selects
    ''' the one-measurement panel and Tag 5 the all-screens view.
    ''' </summary>
    Private Sub imgScreen1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgScreen1.Click, imgScreen6.Click, imgScreen5.Click, imgScreen4.Click, imgScreen3.Click, imgScreen2.Click
        frmMain.sndOptSelect.Play()
        ScreenIndex = CType(sender, ImageButton).Tag + 1
        UpdateScreen()
        pnlScreenSelect.Visible = False 'Hides screen selection box.
        imgDisplayMode.Checked = False 'Sets the display mode button to off. 
    End Sub

    ''' <summary>
    ''' Shared by the four leakage buttons and the RF measure button; the Tag indexes TestType for
    ''' the caption and is stored in SequenceStep(3). imgShowConnection_Click later matches that
    ''' caption text to pick a diagram.
    ''' </summary>
    Private Sub imgLeakage1a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgLeakage1a.Click, imgLeakage1b.Click, imgLeakage2.Click, imgLeakage3.Click, imgRFMeasure.Click
        frmMain.sndOptSelect.Play()
        imgLeakageSelect.TextDefault = TestType(CType(sender, ImageButton).Tag)
        SequenceStep(3) = CType(sender, ImageButton).Tag
        pnlLeakageMode.Visible = False 'Hides leakage selection box.
        imgLeakageSelect.Checked = False 'Sets the "Leakage" button to off.

    End Sub

    Private Sub imgLeakageSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgLeakageSelect.Click
        'Shows or hides the leakage selection box.
        frmMain.sndKeyClick.Play()
        If imgLeakageSelect.Checked Then
            HideOptions()
            imgLeakageSelect.Checked = True
            pnlLeakageMode.Visible = True
        Else
            pnlLeakageMode.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Closes every option panel and connection diagram and unchecks every toggle, so a toggle
    ''' handler that re-checks its own button leaves at most one panel open.
    ''' </summary>
    Private Sub HideOptions()
        pnlInputMode.Visible = False
        pnlFilterSpeed.Visible = False
        pnlInputRange.Visible = False
        pnlLeakageMode.Visible = False
        pnlScreenSelect.Visible = False
        pnlLoadConfig.Visible = False
        imgLoad.Checked = False
        imgLeakageSelect.Checked = False
        imgRange.Checked = False
        imgPulsed.Checked = False
        imgAveraging.Checked = False
        imgDisplayMode.Checked = False
        imgShowConnection.Checked = False
        pctLeakage1a.Visible = False
        pctLeakage1B.Visible = False
        pctLeakage2.Visible = False
        pctLeakage2NewLB.Visible = False
        pctLeakage3.Visible = False
        pctLeakage3NewLB.Visible = False
        pctRfMeasure.Visible = False
    End Sub

    ''' <summary>
    ''' Shows exactly one measurement panel for ScreenIndex 1 to 6; any other value leaves the
    ''' panels as they were.
    ''' </summary>
    Private Sub UpdateScreen()
        'Updates the screen based on the screen chosen
        Select Case ScreenIndex

            Case 1 'Select one measurement screen 
                pnlOneMeas.Visible = True
                pnlTwoMeas.Visible = False
                pnlThreeMeas.Visible = False
                pnlFourMeas.Visible = False
                pnlFiveMeas.Visible = False
                pnlAllMeas.Visible = False
                pnlAllMeasCont.Visible = False

            Case 2 'Select two measurement screen 
                pnlOneMeas.Visible = False
                pnlTwoMeas.Visible = True
                pnlThreeMeas.Visible = False
                pnlFourMeas.Visible = False
                pnlFiveMeas.Visible = False
                pnlAllMeas.Visible = False
                pnlAllMeasCont.Visible = False

            Case 3 'Select three measurement screen
                pnlOneMeas.Visible = False
                pnlTwoMeas.Visible = False
                pnlThreeMeas.Visible = True
                pnlFourMeas.Visible = False
                pnlFiveMeas.Visible = False
                pnlAllMeas.Visible = False
                pnlAllMeasCont.Visible = False

            Case 4 'Select four measurement screen 
                pnlOneMeas.Visible = False
                pnlTwoMeas.Visible = False
                pnlThreeMeas.Visible = False
                pnlFourMeas.Visible = True
                pnlFiveMeas.Visible = False
                pnlAllMeas.Visible = False
                pnlAllMeasCont.Visible = False

            Case 5 'Select five measurement screen 
                pnlOneMeas.Visible = False
                pnlTwoMeas.Visible = False
                pnlThreeMeas.Visible = False
                pnlFourMeas.Visible = False
                pnlFiveMeas.Visible = True
                pnlAllMeas.Visible = False
                pnlAllMeasCont.Visible = False


            Case 6
                pnlOneMeas.Visible = False
                pnlTwoMeas.Visible = False
                pnlThreeMeas.Visible = False
                pnlFourMeas.Visible = False
                pnlFiveMeas.Visible = False
                ' On the all-screens view, continuous mode gets its own panel and every other mode
                ' uses the standard one.
                If SequenceStep(7) = 0 Then 'print all screen (continuous mode)
                    pnlAllMeas.Visible = False
                    pnlAllMeasCont.Visible = True
                Else            'print all Screen (continuous/Pulse)
                    pnlAllMeas.Visible = True
                    pnlAllMeasCont.Visible = False
                End If
        End Select


    End Sub

    ''' <summary>
    ''' Shows the connection diagram that matches the leakage selector's caption. The literal cases
    ''' must equal the caption text taken from TestType, or no diagram appears.
    ''' </summary>
    Private Sub imgShowConnection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgShowConnection.Click
        frmMain.sndKeyClick.Play()
        If imgShowConnection.Checked Then
            HideOptions()
            imgShowConnection.Checked = True
            Select Case imgLeakageSelect.TextDefault
                Case "RF Measure"
                    pctRfMeasure.Visible = True
                Case "Leakage 1a"
                    pctLeakage1a.Visible = True
                Case "Leakage 1b"
                    pctLeakage1B.Visible = True
                Case "Leakage 2"
                    ' A nonzero frmMain.LB_Generation selects the NewLB drawing of the same test.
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
                    pctLeakage3.Visible = False

            End Select
        Else
            ' Turning the toggle off hides all seven diagrams, whichever one was shown.
            pctLeakage1a.Visible = False
            pctLeakage2.Visible = False
            pctLeakage3.Visible = False
            pctLeakage2NewLB.Visible = False
            pctLeakage3NewLB.Visible = False
            pctRfMeasure.Visible = False
            pctLeakage1B.Visible = False
        End If
    End Sub
#End Region

#Region "Paint Events "
    ''' <summary>
    ''' Shared paint handler for the pop-up panels, drawing a border inset 2 pixels on each side.
    ''' For example, a 200 by 100 panel gets a border starting at (2,2) that spans 196 by 96.
    ''' </summary>
    Private Sub pnlFilterSpeed_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlFilterSpeed.Paint, _
pnlInputRange.Paint, pnlInputMode.Paint, pnlScreenSelect.Paint, pnlMeasureMent.Paint, pnlPrintProgress.Paint, pnlConnecting.Paint, pnlLeakageMode.Paint, pnlLoadConfig.Paint

        ' Makes hard line black border around the button menu
        Dim rectBorder As Rectangle = New Rectangle(2, 2, CType(sender, Panel).Width - 4, CType(sender, Panel).Height - 4)
        ' The Using block disposes the pen after each paint.
        Using penBorder As New Pen(Color.Black, 1)
            e.Graphics.DrawRectangle(penBorder, rectBorder)
        End Using

    End Sub

    ''' <summary>
    ''' Clicking a diagram hides it and resets all option toggles, the show connection toggle
    ''' included.
    ''' </summary>
    Private Sub pctRfMeasure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctRfMeasure.Click, pctLeakage3.Click, pctLeakage2.Click, pctLeakage1B.Click, pctLeakage1a.Click, pctLeakage3NewLB.Click, pctLeakage2NewLB.Click
        frmMain.sndKeyClick.Play()
        CType(sender, PictureBox).Visible = False
        HideOptions()
    End Sub

    ''' <summary>
    ''' Reads a resistance for the clicked internal or external button from the shared numeric pad,
    ''' limited to 6400 per entry. It then recomputes the combined load and the load toggle caption.
    ''' </summary>
    Private Sub imgIntLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgIntLoad.Click, imgExtLoad.Click
        'Enters the internal or external load resistance

        frmMain.sndKeyClick.Play()
        frmMain.fNumPad.lblNumPad.Text = "Enter Load Resistance"
        frmMain.fNumPad.SettingLimit = 6400
        Focus()

        If frmMain.fNumPad.ShowDialog() = DialogResult.OK Then
            ' The entered text is stored on the button before the combined-limit check, so an
            ' over-limit entry is reduced afterwards.
            CType(sender, ImageButton).TextDefault = frmMain.fNumPad.txtNumPad.Text

            ' Keeps processing window messages while frmMain.ComoActive is set, so the calculation
            ' below starts only after the flag clears.
            While frmMain.ComoActive
                Application.DoEvents()
            End While


            If optExternal.Checked = False Then
                If optInternal.Checked Then
                    lblCombinedLoad.Text = imgIntLoad.TextDefault
                Else
                    ' For example, internal 5000 with external 2000 gives 7000. If the internal
                    ' value was the one just entered, it becomes 6400 - 2000 = 4400, keeping the
                    ' sum at 6400.
                    If CDec(imgIntLoad.TextDefault) + CDec(imgExtLoad.TextDefault) > 6400 Then
                        frmMain.sndError.Play()
                        GalveviaMsgbox("Maximum combined load is 6400 ohms", MsgBoxStyle.OkOnly, "Load Configuration")
                        If CType(sender, ImageButton).Name = imgIntLoad.Name Then
                            imgIntLoad.TextDefault = 6400 - CDbl(imgExtLoad.TextDefault)
                        Else
                            imgExtLoad.TextDefault = 6400 - CDbl(imgIntLoad.TextDefault)
                        End If
                    End If
                    lblCombinedLoad.Text = CDec(imgIntLoad.TextDefault) + CDec(imgExtLoad.TextDefault)
                End If
            Else
                lblCombinedLoad.Text = imgExtLoad.TextDefault
            End If
            imgLoad.TextDefault = "Test Load:" & vbNewLine & lblCombinedLoad.Text & " Ohms"
        End If
        ' The pad is hidden whether or not the user confirmed.
        frmMain.fNumPad.Hide()
    End Sub

    ''' <summary>
    ''' Selecting internal only makes the internal resistance the whole test load.
    ''' </summary>
    Private Sub optInternal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optInternal.CheckedChanged
        frmMain.sndOptSelect.Play()
        imgIntLoad.Enabled = True
        imgExtLoad.Enabled = False
        lblCombinedLoad.Text = CDec(imgIntLoad.TextDefault)
        imgLoad.TextDefault = "Test Load:" & vbNewLine & lblCombinedLoad.Text & " Ohms"
    End Sub

    Private Sub optExternal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optExternal.CheckedChanged
        frmMain.sndOptSelect.Play()
        imgIntLoad.Enabled = False
        imgExtLoad.Enabled = True
        lblCombinedLoad.Text = CDec(imgExtLoad.TextDefault)
        imgLoad.TextDefault = "Test Load:" & vbNewLine & lblCombinedLoad.Text & " Ohms"
    End Sub

    ''' <summary>
    ''' Switching to combined load always trims the external value on overflow; for example,
    ''' internal 6000 with external 1000 leaves external at 400.
    ''' </summary>
    Private Sub optIntExt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optIntExt.CheckedChanged
        frmMain.sndOptSelect.Play()
        imgIntLoad.Enabled = True
        imgExtLoad.Enabled = True
        If CDec(imgIntLoad.TextDefault) + CDec(imgExtLoad.TextDefault) > 6400 Then
            frmMain.sndError.Play()
            GalveviaMsgbox("Maximum combined load is 6400 ohms", MsgBoxStyle.OkOnly, "Load Configuration")
            imgExtLoad.TextDefault = 6400 - CDbl(imgIntLoad.TextDefault)
        End If
        lblCombinedLoad.Text = CDec(imgExtLoad.TextDefault) + CDec(imgIntLoad.TextDefault)
        imgLoad.TextDefault = "Test Load:" & vbNewLine & lblCombinedLoad.Text & " Ohms"
    End Sub

    ''' <summary>
    ''' Closing the load panel refreshes the caption from the combined label, whichever option
    ''' produced it.
    ''' </summary>
    Private Sub imgLoadOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgLoadOK.Click
        frmMain.sndKeyClick.Play()
        pnlLoadConfig.Visible = False
        imgLoad.Checked = False
        imgLoad.TextDefault = "Test Load:" & vbNewLine & lblCombinedLoad.Text & " Ohms"
    End Sub

    ''' <summary>
    ''' The screen option hides the tolerance limit panel that the tolerance option shows.
    ''' </summary>
    Private Sub optConfigScreen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optConfigScreen.CheckedChanged
        frmMain.sndOptSelect.Play()
        pnlLimitConfig.Visible = False
    End Sub

    Private Sub optConfigTolerance_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optConfigTolerance.CheckedChanged
        frmMain.sndOptSelect.Play()
        pnlLimitConfig.Visible = True
    End Sub



    ''' <summary>
    ''' Shared by the setting, expected value and two limit buttons. Each Tag holds a string array
    ''' with the pad prompt at index 0 and the entry limit at index 1.
    ''' </summary>
    Private Sub imgBrirodorSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBrirodorSetting.Click, imgBrirodorHighLimit.Click, imgBrirodorLowLimit.Click, imgBrirodorExpected.Click
        Dim strInfo() As String
        frmMain.sndKeyClick.Play()
        strInfo = CType(CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag, String())
        ' With tolerance type index 3, a limit of "100" becomes "9999". Because strInfo is the
        ' Tag's own array rather than a copy, the change stays in the Tag.
        If strInfo(1) = "100" And cboToleranceType.SelectedIndex = 3 Then strInfo(1) = "9999"
        frmMain.fNumPad.lblNumPad.Text = strInfo(0)
        frmMain.fNumPad.SettingLimit = strInfo(1)
        If CType(sender, ImageButton).Name = imgBrirodorSetting.Name Then
            ' The decimal point key appears only for the setting button, and only under this exact
            ' combination of trigger, setup, manufacturer, model and output selections.
            If optTriggerMILATRO.Checked And cboDutSetup.SelectedIndex = 1 And _
            cboBRIRODORMan.SelectedIndex = 0 And cboBRIRODORModel.SelectedIndex = 1 And cboDutOutput.SelectedIndex > 3 Then
                frmMain.fNumPad.imgNumPadDp.Visible = True
            End If
        End If
        Focus()
        If frmMain.fNumPad.ShowDialog = DialogResult.OK Then
            CType(sender, ImageButton).TextDefault = frmMain.fNumPad.txtNumPad.Text
        End If
        frmMain.fNumPad.Hide()
        ' Hidden again after every use, so later users of the pad do not inherit the key.
        frmMain.fNumPad.imgNumPadDp.Visible = False
        'Update text in labels for high and low screen limits
        Select Case CType(sender, ImageButton).Name
            Case imgBrirodorHighLimit.Name, imgBrirodorLowLimit.Name, imgBrirodorExpected.Name
                ' imgBrirodorExpectedUnits.Tag indexes the unit text in ToleranceArray that is shown
                ' beside both limits.
                UpdateBrirodorTolerance(CInt(imgBrirodorExpectedUnits.Tag))
        End Select

    End Sub


    ''' <summary>
    ''' Recomputes both limit labels from the expected value, with ToleranceIndex choosing the unit
    ''' text. In percent mode (index 0), each limit is expected times one plus or minus the
    ''' percentage, to one decimal, and a limit of "0" shows as disabled. Otherwise each limit is
    ''' expected plus or minus the limit, in whole units.
    ''' </summary>
    Public Sub UpdateBrirodorTolerance(ByVal ToleranceIndex As Integer)
        'updates the brirodor low and high limits

        If cboToleranceType.SelectedIndex = 0 Then 'type is %
            If imgBrirodorHighLimit.TextDefault <> "0" Then
                ' For example, expected 50 with a high limit of 10 gives 50 * 1.1 = 55.0, and a
                ' low limit of 10 gives 45.0.
                lblBrirodorHighLimit.Text = "(" & Format(CDec(imgBrirodorExpected.TextDefault) * (1 + CDec(imgBrirodorHighLimit.TextDefault) / 100), "0.0") & " " & ToleranceArray(ToleranceIndex) & ")"
            Else
                lblBrirodorHighLimit.Text = "(Disabled)"
            End If
            If imgBrirodorLowLimit.TextDefault <> "0" Then
                lblBrirodorLowLimit.Text = "(" & Format(CDec(imgBrirodorExpected.TextDefault) * (1 - CDec(imgBrirodorLowLimit.TextDefault) / 100), "0.0") & " " & ToleranceArray(ToleranceIndex) & ")"
            Else
                lblBrirodorLowLimit.Text = "(Disabled)"
            End If
        Else
            ' For example, expected 50 with high and low limits of 5 gives 55 and 45; here a zero
            ' limit shows the expected value itself.
            lblBrirodorHighLimit.Text = "(" & Format(CDec(imgBrirodorExpected.TextDefault) + CDec(imgBrirodorHighLimit.TextDefault), "0") & " " & ToleranceArray(ToleranceIndex) & ")"
            lblBrirodorLowLimit.Text = "(" & Format(CDec(imgBrirodorExpected.TextDefault) - CDec(imgBrirodorLowLimit.TextDefault), "0") & " " & ToleranceArray(ToleranceIndex) & ")"
        End If
    End Sub
#End Region

#Region " Print Menu "

    ''' <summary>
    ''' Only hides the print menu; no report is started.
    ''' </summary>
    Private Sub imgSequencePrintCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgSequencePrintCancel.Click

        'close the print menu without printing

        frmMain.sndKeyClick.Play()
        pnlPrintMenu.Visible = False

    End Sub

    Private Sub imgSequencePrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgSequencePrint.Click

        'print sequence with selected measurements only

        frmMain.sndKeyClick.Play()
        ' The two print buttons differ only in the PrintDetails value set before the report
        ' starts.
        PrintDetails = False
        PrintAutoSequenceReport()

    End Sub

    Private Sub imgSequencePrintDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgSequencePrintDetails.Click

        'print sequence with all screen details

        frmMain.sndKeyClick.Play()
        PrintDetails = True
        PrintAutoSequenceReport()

    End Sub

#End Region


End Class
