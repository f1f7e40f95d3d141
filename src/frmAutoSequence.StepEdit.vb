' Loads one stored automation sequence step into the step editor on this form, turning the string
' fields of SequenceStep into control states. Field 0 picks the step type: instruction, RF
' measurement, load curve, CQM or send file. Each type reads its own field positions, often comma
' lists, and some of those fields share a layout across types. The DUT trigger settings in field
' 20, with the RS232 fields 22 and 23, are decoded in the RF, load-curve and CQM branches, and the
' CQM branch reads a reduced set. Any parsing or index failure is caught, the editor panels stay
' hidden and an error message is shown.
Partial Public Class frmAutoSequence

#Region "Setup Step Edit"
    ''' <summary>
    ''' SequenceStep must reach at least field 25 for every step type, because the auto flags are
    ''' read before the type is checked. Some type branches also write default values back into
    ''' SequenceStep and shared state such as TriggerConfig, ScreenIndex and DutCommand.
    ''' </summary>
    Public Sub SetupStepEdit()
        Dim NumToSplit As String()
        Dim StepLoad As String()
        Dim i As Integer
        Dim SplitRange As String()
        Dim BrirodorSetup As String()
        Dim ToleranceSplit As String()

        Dim LoadArray As String()
        Dim j As Integer

        Dim CqmSplit As String()

        Try
            ' Every sub-panel is hidden first, so nothing from a previously edited step stays on
            ' screen. pnlStepConfig is only shown again at the very end, after all fields loaded
            ' without error.
            HideOptions()
            pnlLoadConfig.Visible = False
            pnlToleranceSelect.Visible = False
            pnlStepRfMeasure.Visible = False
            pnlStepLoadCurve.Visible = False
            pnlStepCqm.Visible = False
            pnlDutSetup.Visible = False

            ' Field 25 holds "auto advance,auto capture". For example, "1,0" checks auto advance
            ' only.
            NumToSplit = Split(SequenceStep(25), ",", , CompareMethod.Binary)
            ' Padding or trimming the array to exactly two elements lets index 1 be read even when
            ' the field holds a single value.
            ReDim Preserve NumToSplit(1)

            chkAutoAdvance.Checked = False
            chkAutoCapture.Checked = False
            If NumToSplit(0) = 1 Then chkAutoAdvance.Checked = True
            If NumToSplit(1) = 1 Then chkAutoCapture.Checked = True

            ' The step type in field 0 decides which field positions the rest of the step uses.
            Select Case SequenceStep(0)
                Case 0 ' Instructions
                    txtTitle.Text = SequenceStep(1)
                    txtInstructions.Text = SequenceStep(2)


                    AdvancedList1.SelectedRow.TemplateIndex = 4
                    AdvancedList1.SelectedRow.SelectedTemplateIndex = 5

                    ' The caret moves to the start so the instruction text is shown from its top
                    ' rather than scrolled to the end.
                    txtInstructions.SelectionStart = 0
                    txtInstructions.SelectionLength = 0
                    txtInstructions.ScrollToCaret()

                    optStepInstruction.Checked = True
                Case 1 ' RF Setup
                    txtTitle.Text = SequenceStep(1)
                    txtInstructions.Text = SequenceStep(2)

                    optStepRfMeasure.Checked = True

                    ' Field 3 is an index into TestType, not display text.
                    imgLeakageSelect.TextDefault = TestType(CInt(SequenceStep(3)))

                    imgIntLoad.TextDefault = SequenceStep(4)
                    imgExtLoad.TextDefault = SequenceStep(5)

                    ' Field 6 chooses the load source. 0 shows the internal load from field 4, 1
                    ' shows the external load from field 5, and any other value shows their sum.
                    Select Case SequenceStep(6)
                        Case 0 ' Internal
                            lblCombinedLoad.Text = SequenceStep(4)
                            optInternal.Checked = True
                        Case 1 ' External
                            lblCombinedLoad.Text = SequenceStep(5)
                            optExternal.Checked = True
                        Case Else ' Tabstrip Int + Ext
                            ' For example, with field 4 "50" and field 5 "25", the label shows 75.
                            lblCombinedLoad.Text =
                                CType(SequenceStep(4), Decimal) + CType(SequenceStep(5), Decimal)
                            optIntExt.Checked = True
                    End Select

                    ' With the 75 ohm example, the button reads "Test Load:" followed by a line
                    ' break and "75 Ohms".
                    imgLoad.TextDefault = "Test Load:" & vbCrLf & lblCombinedLoad.Text & " Ohms"
                    ' Fields 7, 8 and 10 are stored codes that are passed through MeasureText,
                    ' InputRangeText and AveragingText for display.
                    imgPulsed.TextDefault = MeasureText(SequenceStep(7))
                    imgRange.TextDefault = InputRangeText(SequenceStep(8))
                    imgAveraging.TextDefault = AveragingText(SequenceStep(10))

                    ' Field 9 is kept in ScreenIndex before the zone buttons and UpdateScreen use
                    ' the screen settings.
                    ScreenIndex = SequenceStep(9)
                    SplitRange = New String() {}
                    ' Row i comes from field i + 11, so five rows read fields 11 to 15, just
                    ' before the BRIRODOR setup in field 16. Each row needs at least five
                    ' comma-separated values, or the step is reported as unreadable.
                    For i = LBound(ScreenSetting, 1) To UBound(ScreenSetting, 1)
                        SplitRange = Split(SequenceStep(i + 11), ",", , CompareMethod.Binary)
                        For j = 0 To 4
                            ScreenSetting(i, j) = SplitRange(j)
                        Next j
                    Next i

                    ' Screen n shows its first n zones, so row i fills i + 1 buttons. Screen 1
                    ' uses only (0,0), while screen 5 uses all five values of its row.
                    imgS1Z1.TextDefault = ReadingArray(ScreenSetting(0, 0))

                    imgS2Z1.TextDefault = ReadingArray(ScreenSetting(1, 0))
                    imgS2Z2.TextDefault = ReadingArray(ScreenSetting(1, 1))

                    imgS3Z1.TextDefault = ReadingArray(ScreenSetting(2, 0))
                    imgS3Z2.TextDefault = ReadingArray(ScreenSetting(2, 1))
                    imgS3Z3.TextDefault = ReadingArray(ScreenSetting(2, 2))

                    imgS4Z1.TextDefault = ReadingArray(ScreenSetting(3, 0))
                    imgS4Z2.TextDefault = ReadingArray(ScreenSetting(3, 1))
                    imgS4Z3.TextDefault = ReadingArray(ScreenSetting(3, 2))
                    imgS4Z4.TextDefault = ReadingArray(ScreenSetting(3, 3))

                    imgS5Z1.TextDefault = ReadingArray(ScreenSetting(4, 0))
                    imgS5Z2.TextDefault = ReadingArray(ScreenSetting(4, 1))
                    imgS5Z3.TextDefault = ReadingArray(ScreenSetting(4, 2))
                    imgS5Z4.TextDefault = ReadingArray(ScreenSetting(4, 3))
                    imgS5Z5.TextDefault = ReadingArray(ScreenSetting(4, 4))

                    optConfigScreen.Checked = True


                    ' Field 16 holds mode, type, setting, expected value, units index, high limit,
                    ' low limit and an optional tolerance type. At least seven values are needed,
                    ' or the indexing fails into the catch.
                    LoadArray = Split(SequenceStep(16), ",", , CompareMethod.Binary)
                    cboBrirodorMode.SelectedIndex = LoadArray(0)
                    cboBrirodorType.SelectedIndex = LoadArray(1)
                    imgBrirodorSetting.TextDefault = LoadArray(2)
                    imgBrirodorExpected.TextDefault = LoadArray(3)
                    ' The Tag keeps the raw units index, while the text shows the ReadingArray
                    ' entry for it.
                    imgBrirodorExpectedUnits.Tag = LoadArray(4)
                    imgBrirodorExpectedUnits.TextDefault = ReadingArray(LoadArray(4))
                    imgBrirodorHighLimit.TextDefault = LoadArray(5)
                    imgBrirodorLowLimit.TextDefault = LoadArray(6)

                    ' Steps saved with only seven values have no tolerance type, so they default
                    ' to the first entry.
                    If UBound(LoadArray) > 6 Then
                        cboToleranceType.SelectedIndex = LoadArray(7)
                    Else
                        cboToleranceType.SelectedIndex = 0
                    End If

                    ' The tolerance update and UpdateScreen run only after the units, ScreenIndex
                    ' and ScreenSetting are all filled.
                    UpdateBrirodorTolerance(LoadArray(4))

                    UpdateScreen()

                    ' Fields 18 and 19 set the manufacturer and model first. A MILATRO trigger
                    ' overwrites them below with TriggerConfig values 1 and 2.
                    cboBRIRODORMan.SelectedIndex = SequenceStep(18)
                    cboBRIRODORModel.SelectedIndex = SequenceStep(19)
                    ' Field 20 holds the trigger config: value 0 is the trigger source, and values
                    ' 1 to 4 are manufacturer, model, output and mode.
                    TriggerConfig = Split(SequenceStep(20), ",", , CompareMethod.Binary)

                    If TriggerConfig(0) = "0" Then
                        optTriggerManual.Checked = True
                    Else
                        optTriggerMILATRO.Checked = True
                        ' A nonzero trigger value selects DUT setup entry value minus one, so "3"
                        ' selects index 2.
                        cboDutSetup.SelectedIndex = Convert.ToInt32(CDec(TriggerConfig(0)) - 1)

                        If TriggerConfig(0) = 2 Then
                            ' A single value means the step was saved before the extra values
                            ' existed. It is padded to five zero values so the lines below can
                            ' index it, and the user is warned.
                            If UBound(TriggerConfig) = 0 Then 'Old format, convert for backwards compatibility
                                ReDim Preserve TriggerConfig(4)
                                TriggerConfig(1) = 0
                                TriggerConfig(2) = 0
                                TriggerConfig(3) = 0
                                TriggerConfig(4) = 0
                                GalveviaMessageBox.GalveviaMsgbox("This is an old configuration file." & vbCrLf & _
                                    "You need to check the DUT config panel.", MsgBoxStyle.OkOnly, "Open Load Curve Profile")
                            End If

                            ' These selections replace the ones loaded from fields 18 and 19.
                            cboBRIRODORMan.SelectedIndex = TriggerConfig(1)
                            cboBRIRODORModel.SelectedIndex = TriggerConfig(2)
                            cboDutOutput.SelectedIndex = TriggerConfig(3)
                            cboDutMode.SelectedIndex = TriggerConfig(4)
                        End If

                        ' Index 0 means trigger value 1, the setup driven by footswitch and RS232
                        ' commands.
                        If cboDutSetup.SelectedIndex = 0 Then
                            cboDutFootSwitch.SelectedIndex = SequenceStep(21)

                            ' Field 22 is the baud rate, and 0 means RS232 is disabled.
                            If SequenceStep(22) = 0 Then
                                chkDutEnableRs232.Checked = False
                                txtDutCommand.Text = ""
                            Else
                                chkDutEnableRs232.Checked = True
                                cboDutBaudRate.Text = SequenceStep(22)
                                ' Field 23 is a Chr(3)-separated list whose first item is the
                                ' command text, with Chr(2) standing for line breaks.
                                BrirodorSetup = Split(SequenceStep(23), Chr(3), , CompareMethod.Binary)

                                ' Padding to five items keeps the list indexable when fewer
                                ' command items were stored.
                                If UBound(BrirodorSetup) < 4 Then ReDim Preserve BrirodorSetup(4)
                                txtDutCommand.Text = Replace(BrirodorSetup(0), Chr(2), vbCrLf)
                            End If
                        Else
                            ' Every other DUT setup needs five trigger values in field 20. A
                            ' shorter list raises an index error, which the catch reports as an
                            ' unreadable step.
                            cboBRIRODORMan.SelectedIndex = TriggerConfig(1)
                            cboBRIRODORModel.SelectedIndex = TriggerConfig(2)
                            cboDutOutput.SelectedIndex = TriggerConfig(3)
                            cboDutMode.SelectedIndex = TriggerConfig(4)
                        End If
                    End If

                    ' Field 24 holds "allow load modify,allow operator pass/fail".
                    ToleranceSplit = Split(SequenceStep(24), ",", , CompareMethod.Binary)
                    ' A field with no comma is treated as both flags off, so a lone "1" leaves
                    ' both boxes unchecked.
                    If UBound(ToleranceSplit) = 0 Then
                        Dim LoadToleranceSplit(1) As String
                        LoadToleranceSplit(0) = 0 ' allow load modify disabled
                        LoadToleranceSplit(1) = 0 ' allow operator pass/fail disabled
                        ToleranceSplit = LoadToleranceSplit
                    End If

                    If ToleranceSplit(0) = "1" Then chkAllowLoadModify.Checked = True Else chkAllowLoadModify.Checked = False
                    If ToleranceSplit(1) = "1" Then chkAllowOperatorPassFail.Checked = True Else chkAllowOperatorPassFail.Checked = False

                ' The load-curve step reuses fields 18 to 24 with the RF layout, except that field
                ' 24 here holds the input settings.
                Case 2 ' Load Curve Sequence
                    txtTitle.Text = SequenceStep(1)
                    txtInstructions.Text = SequenceStep(2)

                    optStepLoadCurve.Checked = True

                    TabControl2.SelectedIndex = 0 ' Load Curve Config Tab
                    ' Field 3 chooses stepped loads for "0" and a table of loads for any other
                    ' value.
                    If SequenceStep(3) = "0" Then
                        optStepLoads.Checked = True
                    Else
                        optTableLoads.Checked = True
                    End If

                    imgFirstLoad.TextDefault = SequenceStep(4)
                    imgLastLoad.TextDefault = SequenceStep(5)

                    If SequenceStep(6) = "0" Then
                        optStepByOhms.Checked = True
                    Else
                        optStepByNum.Checked = True
                    End If

                    imgStepOhms.TextDefault = SequenceStep(7)
                    imgStepNum.TextDefault = SequenceStep(8)
                    lstLoadList.Items.Clear()
                    ' Field 9 is the comma list of table loads, added in stored order.
                    NumToSplit = Split(SequenceStep(9), ",", , CompareMethod.Binary)
                    For i = LBound(NumToSplit) To UBound(NumToSplit)
                        lstLoadList.Items.Add(NumToSplit(i))
                    Next i

                    ' Field 10 picks both the power tab and the power option. Only "1" selects
                    ' stepped power; "0" and any other value select the list option.
                    If SequenceStep(10) = "0" Then
                        TabControl3.SelectedIndex = 0
                    Else
                        TabControl3.SelectedIndex = 1
                    End If

                    imgSinglePower.TextDefault = SequenceStep(11)
                    If SequenceStep(10) = "1" Then
                        optStepPower.Checked = True
                    Else
                        optListPower.Checked = True
                    End If

                    imgMultiPowerStart.TextDefault = SequenceStep(12)
                    imgMultiPowerEnd.TextDefault = SequenceStep(13)

                    If SequenceStep(14) = "0" Then
                        optPowerByWatts.Checked = True
                    Else
                        optPowerByStep.Checked = True
                    End If

                    imgMultiPowerStepWatts.TextDefault = SequenceStep(15)
                    imgMultiPowerStepNum.TextDefault = SequenceStep(16)
                    lstPowerList.Items.Clear()
                    ' Field 17 is the comma list of powers, added in stored order.
                    NumToSplit = Split(SequenceStep(17), ",", , CompareMethod.Binary)
                    For i = LBound(NumToSplit) To UBound(NumToSplit)
                        lstPowerList.Items.Add(NumToSplit(i))
                    Next i

                    cboBRIRODORMan.SelectedIndex = SequenceStep(18)
                    cboBRIRODORModel.SelectedIndex = SequenceStep(19)
                    TriggerConfig = Split(SequenceStep(20), ",", , CompareMethod.Binary)

                    If TriggerConfig(0) = "0" Then
                        optTriggerManual.Checked = True
                    Else
                        optTriggerMILATRO.Checked = True
                        cboDutSetup.SelectedIndex = Convert.ToInt32(CDec(TriggerConfig(0)) - 1)

                        If TriggerConfig(0) = 2 Then
                            If UBound(TriggerConfig) = 0 Then ' Old format, convert for backwards compatibility
                                ReDim Preserve TriggerConfig(4)
                                TriggerConfig(1) = 0
                                TriggerConfig(2) = 0
                                TriggerConfig(3) = 0
                                TriggerConfig(4) = 0
                                GalveviaMessageBox.GalveviaMsgbox("This is an old configuration file." & vbCrLf & _
                                    "You need to check the DUT config panel.", MsgBoxStyle.OkOnly, "Open Load Curve Profile")
                            End If

                            cboBRIRODORMan.SelectedIndex = TriggerConfig(1)
                            cboBRIRODORModel.SelectedIndex = TriggerConfig(2)
                            cboDutOutput.SelectedIndex = TriggerConfig(3)
                            cboDutMode.SelectedIndex = TriggerConfig(4)

                        End If
                    End If

                    ' This check runs even for a manual trigger. In that case cboDutSetup still
                    ' holds whatever index it had before this call.
                    If cboDutSetup.SelectedIndex = 0 Then
                        cboDutFootSwitch.SelectedIndex = SequenceStep(21)

                        If SequenceStep(22) = 0 Then
                            chkDutEnableRs232.Checked = False
                            txtDutCommand.Text = ""
                        Else
                            chkDutEnableRs232.Checked = True
                            cboDutBaudRate.Text = SequenceStep(22)
                            BrirodorSetup = Split(SequenceStep(23), Chr(3), , CompareMethod.Binary)

                            If UBound(BrirodorSetup) < 4 Then ReDim Preserve BrirodorSetup(4)
                            txtDutCommand.Text = Replace(BrirodorSetup(0), Chr(2), vbCrLf)
                        End If
                    ElseIf TriggerConfig(0) <> "0" Then
                        cboBRIRODORMan.SelectedIndex = TriggerConfig(1)
                        cboBRIRODORModel.SelectedIndex = TriggerConfig(2)
                        cboDutOutput.SelectedIndex = TriggerConfig(3)
                        cboDutMode.SelectedIndex = TriggerConfig(4)
                    End If

                    ' A bare "0" is replaced in SequenceStep itself by the default "2,0,2", so the
                    ' step data changes just by being opened.
                    If SequenceStep(24) = "0" Then SequenceStep(24) = "2,0,2"

                    ' The three values are range, mode and filter indexes, in that order.
                    LoadArray = Split(SequenceStep(24), ",", , CompareMethod.Binary)
                    cboInputRange.SelectedIndex = LoadArray(0)
                    cboInputMode.SelectedIndex = LoadArray(1)
                    cboInputFilter.SelectedIndex = LoadArray(2)
                Case 3 ' CQM
                    txtTitle.Text = SequenceStep(1)
                    txtInstructions.Text = SequenceStep(2)

                    optStepTypeCqm.Checked = True

                    imgCqm.TextDefault = SequenceStep(3)

                    ' The "Open" check compares exact text, so any other value in field 3,
                    ' including a number, leaves the box unchecked.
                    If imgCqm.TextDefault = "Open" Then
                        imgCqmSetupOpen.Checked = True
                    Else
                        imgCqmSetupOpen.Checked = False
                    End If

                    If SequenceStep(4) = 0 Then
                        chkAllowEdit.Checked = False
                    Else
                        chkAllowEdit.Checked = True
                    End If

                    ' Field 5 is 0 for manual CQM, or an auto mode from 1 to 3.
                    If SequenceStep(5) = 0 Then
                        optCqmManual.Checked = True
                    Else
                        optCqmAuto.Checked = True
                        AutoCqmMode = SequenceStep(5)

                        ' Auto mode n selects tab n - 1, so List mode 2 shows the second tab.
                        TabControl1.SelectedIndex = AutoCqmMode - 1

                        ' Only Single mode copies a value here. List and Step modes rely on the
                        ' fields loaded below.
                        Select Case AutoCqmMode
                            Case 1 ' Single
                                imgCqmAutoSingleCqm.TextDefault = SequenceStep(3)
                            Case 2 ' List
                            Case 3 ' Step

                        End Select

                    End If

                    If SequenceStep(6) = 0 Then
                        optCqmAutoSingleNormal.Checked = True
                    Else
                        optCqmAutoSingleAlarm.Checked = True
                    End If

                    imgCqmAutoStepStart.TextDefault = SequenceStep(7)
                    imgCqmAutoStepStop.TextDefault = SequenceStep(8)

                    If SequenceStep(9) = 0 Then
                        optCqmAutoStepOhms.Checked = True
                    Else
                        optCqmAutoStepNum.Checked = True
                    End If

                    imgCqmAutoStepOhms.TextDefault = SequenceStep(10)
                    imgCqmAutoStepNum.TextDefault = SequenceStep(11)

                    If SequenceStep(12) = 0 Then
                        optCqmAutoStepNormal.Checked = True
                    Else
                        optCqmAutoStepAlarm.Checked = True
                    End If

                    CqmSplit = Split(SequenceStep(13), ",", , CompareMethod.Binary)
                    lstCqmAutoList.Items.Clear()
                    For i = LBound(CqmSplit) To UBound(CqmSplit)
                        ' Empty entries are skipped, so "10,20," adds two items.
                        If CqmSplit(i) <> "" Then lstCqmAutoList.Items.Add(CqmSplit(i))
                    Next i

                    If SequenceStep(14) = 0 Then
                        optCqmAutoListNormal.Checked = True
                    Else
                        optCqmAutoListAlarm.Checked = True
                    End If

                    imgCqmAutoTrip.TextDefault = SequenceStep(15)
                    imgCqmAutoLimitLow.TextDefault = SequenceStep(16)
                    imgCqmAutoLimitHigh.TextDefault = SequenceStep(17)

                    ' The CQM step reads only field 20 for the trigger. Fields 18, 19 and 21 are
                    ' not used here.
                    TriggerConfig = Split(SequenceStep(20), ",", , CompareMethod.Binary)

                    If TriggerConfig(0) = 0 Then
                        optCqmDetectOperator.Checked = True
                    Else
                        optCqmDetectMilatro.Checked = True
                        cboCqmDutSetup.SelectedIndex = Convert.ToInt32(CDec(TriggerConfig(0)) - 1)

                        If TriggerConfig(0) = 2 Then
                            ' Only values 1 and 2 are zeroed, because this branch reads no further
                            ' trigger values.
                            If UBound(TriggerConfig) = 0 Then ' Old format, convert for backwards compatibility
                                ReDim Preserve TriggerConfig(4)
                                TriggerConfig(1) = 0
                                TriggerConfig(2) = 0
                                GalveviaMessageBox.GalveviaMsgbox("This is an old configuration file." & vbCrLf & _
                                    "You need to check the DUT config panel.", MsgBoxStyle.OkOnly, "Open Load Curve Profile")
                            End If

                            cboCqmBrirodorMan.SelectedIndex = TriggerConfig(1)
                            cboCqmBrirodorModel.SelectedIndex = TriggerConfig(2)
                        End If


                        ' As in the RF and load-curve steps, the manual commands are the first Chr(3)
                        ' item of field 23.
                        If cboCqmDutSetup.SelectedIndex = 0 Then
                            If SequenceStep(22) = 0 Then
                                txtCqmDutCommands.Text = ""
                            Else
                                cboCqmBaudRate.Text = SequenceStep(22)
                                ' Split always returns at least one element, so index 0 exists
                                ' even when field 23 holds no Chr(3).
                                txtCqmDutCommands.Text = Replace(Split(SequenceStep(23), Chr(3))(0), Chr(2), vbCrLf)
                            End If
                        Else
                            cboCqmBrirodorMan.SelectedIndex = TriggerConfig(1)
                            cboCqmBrirodorModel.SelectedIndex = TriggerConfig(2)
                        End If

                        ' This runs after the DUT controls are filled, so it rewrites the stored
                        ' baud rate and the five DutCommand entries while cboCqmBaudRate and
                        ' txtCqmDutCommands keep the values loaded from the step.
                        If TriggerConfig(0) = 2 AndAlso TriggerConfig(1) = 0 AndAlso TriggerConfig(2) = 1 Then
                            ' QPI NGH cable
                            SequenceStep(22) = 115200
                            DutCommand(0) = "viper" & vbCrLf & "0 ui.icon.on" & vbCrLf & "rem.enable"
                            DutCommand(1) = "26 system.state ."
                            DutCommand(2) = "1"
                            DutCommand(3) = "0"
                            DutCommand(4) = "0 ui.icon.off" & vbCrLf & "0 ui.icon.off"
                        End If
                    End If

                    ' NumToSplit still holds the field 25 flags split before the Select, because
                    ' this branch never reassigns it. The same flags are mirrored into the CQM
                    ' checkboxes.
                    chkCqmAutoAdvance.Checked = False
                    chkCqmAutoCapture.Checked = False
                    If NumToSplit(0) = 1 Then chkCqmAutoAdvance.Checked = True
                    If NumToSplit(1) = 1 Then chkCqmAutoCapture.Checked = True
                ' Send-file steps load nothing of their own, so only the shared flags and the
                ' common tail below apply.
                Case 4 ' Send File To Press


            End Select
            ' Only the load-curve branch clears these lists, so for other step types they may
            ' still hold items from an earlier edit.
            If lstLoadList.Items.Count > 0 Then lstLoadList.SelectedIndex = 0 ' Open first item
            If lstPowerList.Items.Count > 0 Then lstPowerList.SelectedIndex = 0
            ' Instruction steps have no setup, so both setup buttons are hidden. CQM steps also
            ' hide the DUT button, since their DUT settings sit on the CQM panel.
            imgStepSetup.Visible = Not (optStepInstruction.Checked)
            imgDutSetup.Visible = Not (optStepInstruction.Checked)
            If optStepTypeCqm.Checked Then imgDutSetup.Visible = False
            ' The editor is shown only after every field above was read without an exception.
            pnlStepConfig.Visible = True
        Catch ex As Exception
            ' Any conversion or index failure in any branch lands here. The sub-panels are hidden
            ' again, and pnlStepConfig is left as it was rather than shown.
            frmMain.sndError.Play()
            GalveviaMessageBox.GalveviaMsgbox("Error loading autosequence step, the step cannot be edited.", MsgBoxStyle.OkOnly, "Edit Step")
            pnlLoadConfig.Visible = False
            pnlToleranceSelect.Visible = False
            pnlStepRfMeasure.Visible = False
            pnlStepLoadCurve.Visible = False
            pnlStepCqm.Visible = False
            pnlDutSetup.Visible = False
        End Try
    End Sub


#End Region

End Class
