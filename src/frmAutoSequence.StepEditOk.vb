Option Explicit On

Imports Resco.AdvancedList
Imports System.Windows.Forms

Partial Public Class frmAutoSequence
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the edited step back into AutoSequence. Load curve inputs are checked first, and
    ''' nothing is hidden or stored if a check fails.
    ''' </summary>
    Private Sub imgEditOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgEditOk.Click

        ' User has clicked on the OK button to accept the new settings for the sequence step.
        ' First, validate the new settings and return an error message if there's a problem.
        frmMain.sndKeyClick.Play()
        ' Field 0 holds the step type. Only load curve steps (type 2) need their lists checked
        ' before saving.
        If SequenceStep(0) = 2 Then
            ' A table-based curve needs a start and an end load. The descriptor below also reads
            ' the first and last list items.
            If optTableLoads.Checked = True And lstLoadList.Items.Count < 2 Then
                ' Load table is empty.
                frmMain.sndError.Play()
                GalveviaMessageBox.GalveviaMsgbox("The load curve is setup for table based loads, there must be at least two loads." & vbCrLf & vbCrLf & "Enter more load settings in the load table.", vbOKOnly, "Start Load Curve")
                Exit Sub
            End If
 
            ' The empty power list only matters when the variable-power tab is selected and list
            ' mode is chosen.
            If TabControl3.SelectedIndex = 1 And optListPower.Checked = True And lstPowerList.Items.Count = 0 Then
                ' Power generator is set to use a power list but the list is empty.
                frmMain.sndError.Play()
                GalveviaMessageBox.GalveviaMsgbox("The load curve is setup for power list mode, but the list is empty." & vbCrLf & vbCrLf & "Enter some DUT power settings in the power list.", vbOKOnly, "Start Load Curve")
                Exit Sub
            End If
        End If

        ' We can hide the options panels and button strip now.
        HideOptions()

        ' Five descriptor strings, one per text field in the list templates. Fields a step type
        ' does not set stay Nothing.
        Dim NewDescriptor(4) As String

        ' Update the configuration screen text fields.
        NewDescriptor(0) = "Step " & CStr(AdvancedList1.ActiveRowIndex + 1)
        NewDescriptor(1) = txtTitle.Text
        SequenceStep(1) = txtTitle.Text
        SequenceStep(2) = txtInstructions.Text

        ' Hide the edit panels before acceptance check to let user see all the changes.
        pnlStepRfMeasure.Visible = False
        ' The panels are hidden before the list row is updated, so the edited row is visible.
        pnlStepLoadCurve.Visible = False
        pnlStepCqm.Visible = False

        ' Grab the settings for auto advance/capture and update the sequence step.
        Dim CaptureArray(1), i As String
        Dim PowerArray() As String
        Dim LoadArray() As String
        Dim InputArray() As String
        Dim j, k As Integer

        CaptureArray(0) = "0"
        CaptureArray(1) = "0"

        If chkAutoAdvance.Checked = True Then CaptureArray(0) = "1"
        If chkAutoCapture.Checked = True Then CaptureArray(1) = "1"

        ' Stored as "advance,capture" flags, e.g. "1,0" for auto advance without auto capture.
        SequenceStep(25) = Join(CaptureArray, ",")

        ' Update the AdvancedList step descriptor text and configure the AdvancedList display based on the
        ' setp type.  Each AdvancedList display setting refers to Templates created for this list.
        ' Setup the controls to reflect the current step parameters.  
        Select Case SequenceStep(0)
            Case "0"
                ' Step type is a Chart Banner step.
                ' If text is longer than 45 characters, shorten it to 45 and add "..."
                If Len(SequenceStep(2)) > 45 Then
                    ' 41 characters plus " ..." makes exactly 45. For example, a 60-character
                    ' instruction is shown as its first 41 characters and " ...".
                    NewDescriptor(2) = Microsoft.VisualBasic.Left(SequenceStep(2), 41) & " ..."
                Else
                    NewDescriptor(2) = SequenceStep(2)
                End If
                ' TemplateIndex 4 is shared by every step type. SelectedTemplateIndex differs by
                ' type: 5 for banner, 1 for RF, 3 for load curve and CQM.
                AdvancedList1.SelectedRow.TemplateIndex = 4
                AdvancedList1.SelectedRow.SelectedTemplateIndex = 5
            Case "1"
                ' Type is an RF Measurement step.
                AdvancedList1.SelectedRow.TemplateIndex = 4
                AdvancedList1.SelectedRow.SelectedTemplateIndex = 1
                SequenceStep(4) = imgIntLoad.TextDefault
                SequenceStep(5) = imgExtLoad.TextDefault
                If optInternal.Checked = True Then
                    SequenceStep(6) = "0"
                ElseIf optExternal.Checked = True Then
                    SequenceStep(6) = "1"
                Else
                    SequenceStep(6) = "2"
                End If
                ' Descriptor fields 3 and 4 show the pulse mode and measurement range.
                NewDescriptor(2) = lblCombinedLoad.Text & " Ohms"
                ' Fields 7 and 8 are read here as already stored for the step. This handler does
                ' not set them for an RF step.
                If SequenceStep(7) = 0 Then
                    NewDescriptor(3) = "Continuous"
                Else
                    NewDescriptor(3) = "Pulsed"
                End If
                If SequenceStep(8) = 0 Then
                    NewDescriptor(4) = "100mV Rng"
                ElseIf SequenceStep(8) = 1 Then
                    NewDescriptor(4) = "1000mV Rng"
                Else
                    NewDescriptor(4) = "Auto Range"
                End If

                ' Grab the screen settings and place into SequenceStep array.
                SequenceStep(9) = CStr(ScreenIndex)
                ' Each screen-setting row becomes five comma-separated values stored at index 11 +
                ' row. Field 16 is written after this loop, so rows must stop at index 4 or row 5
                ' would be overwritten.
                For j = 0 To UBound(ScreenSetting)
                    i = ""
                    For k = 0 To 4
                        i = i & CStr(ScreenSetting(j, k)) & ","
                    Next k
                    ' Drops the trailing comma left by the loop, e.g. "1,2,3,4,5," becomes
                    ' "1,2,3,4,5".
                    i = Microsoft.VisualBasic.Left(i, Len(i) - 1)
                    SequenceStep(j + 11) = i
                Next j

                ' Grab the BRIRODOR configuration and place into the SequenceStep array.
                Dim BRIRODORTemp As String
                BRIRODORTemp = ""

                ' BRIRODOR fields are stored in a fixed order: mode, type, setting, expected, units
                ' tag, high limit, low limit and tolerance type. Readers depend on this order.
                BRIRODORTemp = CStr(cboBrirodorMode.SelectedIndex) & "," & _
                CStr(cboBrirodorType.SelectedIndex) & _
                "," & imgBrirodorSetting.TextDefault & _
                "," & imgBrirodorExpected.TextDefault & _
                "," & imgBrirodorExpectedUnits.Tag & _
                "," & imgBrirodorHighLimit.TextDefault & _
                "," & imgBrirodorLowLimit.TextDefault & _
                "," & cboToleranceType.SelectedIndex

                SequenceStep(16) = BRIRODORTemp

                ' Grab the BRIRODOR manufacturer and model number.
                SequenceStep(18) = CStr(cboBRIRODORMan.SelectedIndex)
                SequenceStep(19) = CStr(cboBRIRODORModel.SelectedIndex)

                ' Grab the DUT configuration and place into the SequenceStep array.
                ' Manual Trigger config = 0.
                ' AutoSeq DUT irtx trigger = 1.
                ' CONMED trigger = 2.
                If optTriggerManual.Checked = True Then
                    ' The trigger config always has five fields: trigger type, manufacturer,
                    ' model, output and mode. Manual and IR triggers leave the last four at 0.
                    TriggerConfig = New String() {"0", "0", "0", "0", "0"}
                ElseIf cboDutSetup.SelectedIndex = 0 Then
                    TriggerConfig = New String() {"1", "0", "0", "0", "0"}
                    SequenceStep(21) = CStr(cboDutFootSwitch.SelectedIndex)
                    If chkDutEnableRs232.Checked = True Then
                        SequenceStep(22) = CStr(cboDutBaudRate.Text)
                        ' Line breaks are stored as Chr(2), so the command holds no CrLf once the
                        ' step is joined and saved.
                        DutCommand = New String() {Replace(Replace(Replace(txtDutCommand.Text, vbCrLf, Chr(2)), vbLf, Chr(2)), vbCr, Chr(2)), "", "", "", ""}
                    Else
                        SequenceStep(22) = "0"
                        SequenceStep(23) = ""
                    End If
                Else
                    TriggerConfig = New String() {"2", CStr(cboBRIRODORMan.SelectedIndex), CStr(cboBRIRODORModel.SelectedIndex), _
                            CStr(cboDutOutput.SelectedIndex), CStr(cboDutMode.SelectedIndex)}
                    If TriggerConfig(1) = 0 And TriggerConfig(2) = 0 Then
                        ' DUT connected to Triad generator.
                        SequenceStep(21) = CStr(cboDutOutput.SelectedIndex)
                        SequenceStep(22) = "9600"
                        ' The mode table holds three modes per output, so the index is output * 3
                        ' + mode. For example, output 1 and mode 2 read entry 5. The string fields
                        ' are converted to numbers implicitly here.
                        DutCommand(0) = DutForceFxModeString((TriggerConfig(3) * 3) + TriggerConfig(4))
                        DutCommand(1) = DutForceFxPowerString(CInt(TriggerConfig(3)))
                        DutCommand(2) = ""
                        DutCommand(3) = ""
                        DutCommand(4) = ""
                    End If
                    If TriggerConfig(1) = 0 And TriggerConfig(2) = 1 Then
                        ' DUT is a CU-Sim, LithoVue unit, or Photek PC unit connected to Triad generator.
                        SequenceStep(21) = "0"
                        SequenceStep(22) = "115200"
                        ' Outputs 0 to 3 use the standard command set. Higher outputs use the
                        ' debug command set, which has its own exit sequence.
                        If TriggerConfig(3) < 4 Then
                            DutCommand(0) = DutTriadPortConfig(CInt(TriggerConfig(3)))
                            ' Each port's power entry is a comma list indexed by DUT mode. The
                            ' mode index must exist in that list, or the lookup throws.
                            PowerArray = Split(DutTriadPowerConfig(CInt(TriggerConfig(3))), ",")
                            DutCommand(1) = PowerArray(CInt(TriggerConfig(4)))
                            ' The RF-on slot carries a second line, so the command text is
                            ' CrLf-separated inside one slot.
                            DutCommand(2) = "configure.rfon" & vbCrLf & "10000"
                            DutCommand(3) = "configure.rfoff"
                            DutCommand(4) = "quit"
                            ' Adjust for LithoVue software.
                            If TriggerConfig(3) = 3 And TriggerConfig(4) < 3 Then
                                ' LithoVue power control.
                                DutCommand(0) = "configure.bip.show"
                            End If
                            ' The pedal settings send only the configure command and "quit". Slots
                            ' 1 to 3 are blanked so no power or RF commands are sent.
                            If TriggerConfig(3) = 3 And TriggerConfig(4) = 3 Then
                                ' LithoVue pedal device.
                                DutCommand(0) = "configure.abp.foot"
                                DutCommand(1) = ""
                                DutCommand(2) = ""
                                DutCommand(3) = ""
                            End If
                            If TriggerConfig(3) = 3 And TriggerConfig(4) = 4 Then
                                ' LithoVue pedal mode.
                                DutCommand(0) = "configure.abp.auto"
                                DutCommand(1) = ""
                                DutCommand(2) = ""
                                DutCommand(3) = ""
                            End If

                        Else
                            DutCommand(0) = DutTriadPortConfig(CInt(TriggerConfig(3)))
                            PowerArray = Split(DutTriadPowerConfig(CInt(TriggerConfig(3))), ",")
                            DutCommand(1) = PowerArray(CInt(TriggerConfig(4)))
                            DutCommand(2) = "configure.debug.rfon"
                            DutCommand(3) = "configure.debug.rfoff"
                            DutCommand(4) = "configure.debug.exit" & vbCrLf & "quit"
                        End If

                    End If
                    If TriggerConfig(1) = 1 Then
                        ' CONMED generator in use.
                        SequenceStep(21) = CStr(cboDutOutput.SelectedIndex)
                        SequenceStep(22) = "19200"
                        ' Both electrode modes call the same builder. Any other model index leaves
                        ' the CONMED command unbuilt.
                        Select Case TriggerConfig(2)
                            Case "0"
                                ' Single electorde mode.
                                BuildCONMEDCommand()
                            Case "1"
                                ' Dual electrode mode.
                                BuildCONMEDCommand()
                        End Select
                    End If

                End If

                SequenceStep(20) = Join(TriggerConfig, ",")
                ' Command slots are joined with Chr(3), and multi-line text uses Chr(2). This
                ' keeps them apart from the Chr(1) field separator and the commas inside the other
                ' fields.
                SequenceStep(23) = Join(DutCommand, Chr(3))

                ' Grab the load list and input configuration/modify screen flags.
                LoadArray = New String() {"0", "0"}
                ' LoadArray is reused here for two flags: "modify loads,operator pass/fail".
                If chkAllowLoadModify.Checked = True Then LoadArray(0) = "1"
                If chkAllowOperatorPassFail.Checked = True Then LoadArray(1) = "1"
                SequenceStep(24) = Join(LoadArray, ",")

            Case "2"
                ' Type is a Load Curve step.
                AdvancedList1.SelectedRow.TemplateIndex = 4
                AdvancedList1.SelectedRow.SelectedTemplateIndex = 3
                If optStepLoads.Checked Then
                    ' Load Range is selected (vs. List).
                    ' Update the load settings.
                    SequenceStep(3) = "0"
                    NewDescriptor(2) = imgFirstLoad.TextDefault & "-" & imgLastLoad.TextDefault & " Ohms"
                    If optStepByOhms.Checked Then
                        NewDescriptor(3) = imgStepOhms.TextDefault & " Ohm Steps"
                    Else
                        NewDescriptor(3) = imgStepNum.TextDefault & " Steps Total"
                    End If
                Else
                    SequenceStep(3) = "1"
                    ' Shows the span of the load list as its first and last entries.
                    NewDescriptor(2) = lstLoadList.Items(0) & "-" & lstLoadList.Items(lstLoadList.Items.Count - 1) & " Ohms"
                    NewDescriptor(3) = "Load List"
                    ' Update the load settings into descriptor text.
                End If
                ' Update the load range settings.
                SequenceStep(4) = imgFirstLoad.TextDefault
                SequenceStep(5) = imgLastLoad.TextDefault
                If optStepByOhms.Checked Then
                    SequenceStep(6) = "0"
                Else
                    SequenceStep(6) = "1"
                End If
                SequenceStep(7) = imgStepOhms.TextDefault
                SequenceStep(8) = imgStepNum.TextDefault
                ' Update the load list settings.
                ReDim LoadArray(lstLoadList.Items.Count - 1)
                For j = 0 To lstLoadList.Items.Count - 1
                    LoadArray(j) = CStr(lstLoadList.Items(j))
                Next j
                SequenceStep(9) = Join(LoadArray, ",")


                ' Power mode is 0 for constant (tab 0), 1 for stepped and 2 for list.
                If TabControl3.SelectedIndex = 0 Then
                    ' Changing to CONSTANT power mode.
                    SequenceStep(10) = "0"
                ElseIf optStepPower.Checked = True Then
                    SequenceStep(10) = "1"
                Else
                    SequenceStep(10) = "2"
                End If

                ' Update the power settings.
                SequenceStep(11) = imgSinglePower.TextDefault
                SequenceStep(12) = imgMultiPowerStart.TextDefault
                SequenceStep(13) = imgMultiPowerEnd.TextDefault
                If optPowerByWatts.Checked Then
                    SequenceStep(14) = "0"
                Else
                    SequenceStep(14) = "1"
                End If
                SequenceStep(15) = imgMultiPowerStepWatts.TextDefault
                SequenceStep(16) = imgMultiPowerStepNum.TextDefault


                ' Update the power list settings.
                ReDim LoadArray(lstPowerList.Items.Count - 1)
                For j = 0 To UBound(LoadArray)
                    LoadArray(j) = CStr(lstPowerList.Items(j))
                Next j
                SequenceStep(17) = Join(LoadArray, ",")

                ' Grab the BRIRODOR manufacturer and model number.
                SequenceStep(18) = CStr(cboBRIRODORMan.SelectedIndex)
                SequenceStep(19) = CStr(cboBRIRODORModel.SelectedIndex)

                ' Grab the DUT configuration and store in the SequenceStep array.
                ' Manual Trigger config = 0.
                ' AutoSeq DUT irtx trigger = 1.
                ' CONMED trigger = 2.
                If optTriggerManual.Checked = True Then
                    TriggerConfig = New String() {"0", "0", "0", "0", "0"}
                ElseIf cboDutSetup.SelectedIndex = 0 Then
                    TriggerConfig = New String() {"1", "0", "0", "0", "0"}
                    SequenceStep(21) = CStr(cboDutFootSwitch.SelectedIndex)
                    If chkDutEnableRs232.Checked = True Then
                        SequenceStep(22) = CStr(cboDutBaudRate.Text)
                        DutCommand = New String() {Replace(Replace(Replace(txtDutCommand.Text, vbCrLf, Chr(2)), vbLf, Chr(2)), vbCr, Chr(2)), "", "", "", ""}
                    Else
                        SequenceStep(22) = "0"
                        SequenceStep(23) = ""
                    End If
                Else
                    TriggerConfig = New String() {"2", CStr(cboBRIRODORMan.SelectedIndex), CStr(cboBRIRODORModel.SelectedIndex), _
                            CStr(cboDutOutput.SelectedIndex), CStr(cboDutMode.SelectedIndex)}
                    If TriggerConfig(1) = 0 And TriggerConfig(2) = 0 Then
                        ' DUT connected to Triad generator.
                        SequenceStep(21) = CStr(cboDutOutput.SelectedIndex)
                        SequenceStep(22) = "9600"
                        ' Same indexing as the RF step: output * 3 + mode, so output 1 and mode 2
                        ' read entry 5.
                        DutCommand(0) = DutForceFxModeString((TriggerConfig(3) * 3) + TriggerConfig(4))
                        DutCommand(1) = DutForceFxPowerString(CInt(TriggerConfig(3)))
                        DutCommand(2) = ""
                        DutCommand(3) = ""
                        DutCommand(4) = ""
                    End If
                    If TriggerConfig(1) = 0 And TriggerConfig(2) = 1 Then
                        ' DUT is a CU-Sim, LithoVue unit, or Photek PC unit connected to Triad generator.
                        SequenceStep(21) = "0"
                        SequenceStep(22) = "115200"
                        If TriggerConfig(3) < 4 Then
                            DutCommand(0) = DutTriadPortConfig(CInt(TriggerConfig(3)))
                            PowerArray = Split(DutTriadPowerConfig(CInt(TriggerConfig(3))), ",")
                            DutCommand(1) = PowerArray(CInt(TriggerConfig(4)))
                            DutCommand(2) = "configure.rfon" & vbCrLf & "10000"
                            DutCommand(3) = "configure.rfoff"
                            DutCommand(4) = "quit"
                        Else
                            DutCommand(0) = DutTriadPortConfig(CInt(TriggerConfig(3)))
                            PowerArray = Split(DutTriadPowerConfig(CInt(TriggerConfig(3))), ",")
                            DutCommand(1) = PowerArray(CInt(TriggerConfig(4)))
                            DutCommand(2) = "configure.debug.rfon"
                            DutCommand(3) = "configure.debug.rfoff"
                            DutCommand(4) = "configure.debug.exit" & vbCrLf & "quit"
                        End If

                    End If
                    If TriggerConfig(1) = 1 Then
                        ' CONMED generator in use.
                        SequenceStep(21) = CStr(cboDutOutput.SelectedIndex)
                        SequenceStep(22) = "19200"
                        Select Case TriggerConfig(2)
                            Case "0"
                                ' Single electorde mode.
                                BuildCONMEDCommand()
                            Case "1"
                                ' Dual electrode mode.
                                BuildCONMEDCommand()
                        End Select
                    End If

                End If

                SequenceStep(20) = Join(TriggerConfig, ",")
                SequenceStep(23) = Join(DutCommand, Chr(3))

                InputArray = New String() {"2", "0", "2"}
                InputArray(0) = CStr(cboInputRange.SelectedIndex)
                InputArray(1) = CStr(cboInputMode.SelectedIndex)
                InputArray(2) = CStr(cboInputFilter.SelectedIndex)
                ' Input settings are stored as "range,mode,filter" combo indexes.
                SequenceStep(24) = Join(InputArray, ",")

            Case "3"
                ' Type is a CQM step.
                ' Grab the CQM, BRIRODOR, and auto advance/capture settings and place in the SequenceStep array.
                SequenceStep(3) = imgCqm.TextDefault
                NewDescriptor(2) = imgCqm.TextDefault
                If chkAllowEdit.Checked Then
                    SequenceStep(4) = "1"
                Else
                    SequenceStep(4) = "0"
                End If

                ' Grab the settings for single shot, continuous, or list trigger modes.
                AdvancedList1.SelectedRow.TemplateIndex = 4
                AdvancedList1.SelectedRow.SelectedTemplateIndex = 3
                If optCqmManual.Checked Then
                    SequenceStep(5) = "0"
                Else
                    ' AutoCqmMode is 1 for single shot, 2 for step and 3 for list. It replaces the
                    ' manual value 0.
                    SequenceStep(5) = CStr(AutoCqmMode)
                    Select Case AutoCqmMode
                        Case 1
                            ' Single shot selected, update step descriptor and reference.
                            NewDescriptor(2) = imgCqmAutoSingleCqm.TextDefault
                            ' In single shot, the shot value also replaces the reference CQM value
                            ' stored above.
                            SequenceStep(3) = imgCqmAutoSingleCqm.TextDefault
                        Case 2
                            ' Step mode selected, update the step descriptor. 
                            NewDescriptor(2) = imgCqmAutoStepStart.TextDefault
                        Case 3
                            ' List mode selected, update the step descriptor.
                            If lstCqmAutoList.Items.Count > 0 Then NewDescriptor(2) = CStr(lstCqmAutoList.Items(0))
                    End Select
                End If

                ' Grab the settings for advance only, Adv and capture, or prompt modes.
                If optCqmAutoSingleNormal.Checked Then
                    SequenceStep(6) = "0"
                Else
                    SequenceStep(6) = "1"
                End If

                ' Grab the settings for step mode.
                SequenceStep(7) = imgCqmAutoStepStart.TextDefault
                SequenceStep(8) = imgCqmAutoStepStop.TextDefault
                If optCqmAutoStepOhms.Checked Then
                    SequenceStep(9) = "0"
                Else
                    SequenceStep(9) = "1"
                End If
                SequenceStep(10) = imgCqmAutoStepOhms.TextDefault
                SequenceStep(11) = imgCqmAutoStepNum.TextDefault
                If optCqmAutoStepNormal.Checked Then
                    SequenceStep(12) = "0"
                Else
                    SequenceStep(12) = "1"
                End If

                ' Grab the settings for list mode.
                ReDim LoadArray(lstCqmAutoList.Items.Count - 1)
                For j = 0 To lstCqmAutoList.Items.Count - 1
                    LoadArray(j) = CStr(lstCqmAutoList.Items(j))
                Next j
                SequenceStep(13) = Join(LoadArray, ",")
                If optCqmAutoListNormal.Checked Then
                    SequenceStep(14) = "0"
                Else
                    SequenceStep(14) = "1"
                End If

                ' Grab the auto trip value and high/low limits.
                SequenceStep(15) = imgCqmAutoTrip.TextDefault
                SequenceStep(16) = imgCqmAutoLimitLow.TextDefault
                SequenceStep(17) = imgCqmAutoLimitHigh.TextDefault

                ' Grab the CQM cable manager setup.
                If optCqmDetectOperator.Checked = True Then
                    ' CQM trigger config has only three fields: detect type, manufacturer and
                    ' model.
                    TriggerConfig = New String() {"0", "0", "0"}
                ElseIf cboCqmDutSetup.SelectedIndex = 0 Then
                    TriggerConfig = New String() {"1", "0", "0"}
                    SequenceStep(22) = CStr(cboCqmBaudRate.Text)
                    DutCommand = New String() {Replace(Replace(Replace(txtCqmDutCommands.Text, vbCrLf, Chr(2)), vbLf, Chr(2)), vbCr, Chr(2)), "", "", "", ""}
                Else
                    TriggerConfig = New String() {"2", CStr(cboCqmBrirodorMan.SelectedIndex), CStr(cboCqmBrirodorModel.SelectedIndex)}
                    If TriggerConfig(1) = 0 And TriggerConfig(2) = 0 Then
                        ' DUT connected to Triad generator.
                        SequenceStep(22) = "9600"
                        DutCommand(0) = ""
                        DutCommand(1) = ""
                    End If
                    If TriggerConfig(1) = 0 And TriggerConfig(2) = 1 Then
                        ' DUT is a CU-Sim, LithoVue unit, or Photek PC unit connected to Triad generator.
                        SequenceStep(22) = "115200"
                        DutCommand(0) = "configure.rem.enable"
                        DutCommand(1) = "read.remstatus"
                        DutCommand(2) = "1"
                        DutCommand(3) = "0"
                        DutCommand(4) = "quit"
                    End If
                End If

                SequenceStep(20) = Join(TriggerConfig, ",")
                SequenceStep(23) = Join(DutCommand, Chr(3))

                ' Finally, update the descriptor text for open load items.
                If NewDescriptor(2) <> "Open" Then
                    NewDescriptor(2) &= " Ohms"
                End If

                ' The CQM checkboxes can only turn flags on. A flag already set by the general
                ' checkboxes stays set.
                If chkCqmAutoAdvance.Checked = True Then CaptureArray(0) = "1"
                If chkCqmAutoCapture.Checked = True Then CaptureArray(1) = "1"

                ' The capture flags are joined again so the CQM-specific flags replace the value
                ' stored above.
                SequenceStep(25) = Join(CaptureArray, ",")

            Case "4"
                ' Type is not yet defined.

        End Select

        ' Update the AdvancedList step descriptor text.
        AdvancedList1.SelectedRow.StringData = NewDescriptor
        ' The whole step is stored as one string with Chr(1) between fields. No field may contain
        ' Chr(1), or the step will split into the wrong fields when it is read back.
        AutoSequence(AdvancedList1.ActiveRowIndex) = Join(SequenceStep, Chr(1))

        ' The config panel is closed only after the row and the stored step are both updated.
        pnlStepConfig.Visible = False

    End Sub

End Class
