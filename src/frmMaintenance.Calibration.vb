' Handles the maintenance screen, which talks to the unit by passing command strings to
' frmMain.BrirodorWrite and showing the reply text it returns. Most handlers first loop on
' DoEvents while frmMain.ComoActive is True, so that a new command waits for any exchange already
' under way. tmrRead polls the readings of the selected tab: activation, visibility and tab
' changes switch it on or off, and each tick stops it while it works. The four calibration buttons
' carry a Tag array of prompt, command and case number that imgLowZero_Click reads, and SkipSend
' is raised while the numeric controls take the unit's values. cmdMain_Click turns calibration
' mode off, saves to the unit and the registry, and returns to frmMain.
Imports Microsoft.Win32
Partial Public Class frmMaintenance
    Inherits System.Windows.Forms.Form

    Private Sub cmdMain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMain.Click
        frmMain.sndKeyClick.Play()

        ' Polling stops first, so that no tick sends a reading command between the save commands.
        tmrRead.Enabled = False

        ' When FanControl is False, the fan-control button's handler runs before the save.
        If FanControl = False Then
            imgFanControl_Click(sender, e)
        End If

        'Start the saving process
        frmMain.BrirodorWrite("cal:calmode off")
        frmMain.fMessage.lblMessage.Text = "Saving settings." & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & "Please Wait!"
        frmMain.fMessage.Show()
        frmMain.fMessage.pctSaving.Visible = True
        frmMain.fMessage.pctSaveSucces.Visible = False
        ' Lets the message box paint before the save commands hold the UI thread.
        Application.DoEvents()
        frmMain.BrirodorWrite("syst:save")
        ' The calibration save is sent only when SaveCal was set, and the flag is cleared so the
        ' next exit does not repeat it.
        If SaveCal = True Then
            frmMain.BrirodorWrite("cal:save")
            SaveCal = False
        End If
        ' CLng turns the access code text into a number before it is written under the
        ' machine-wide key.
        Registry.SetValue("HKEY_LOCAL_MACHINE\Software\SyraLor", "AccessCode", CLng(imgAccessCode.TextDefault))

        frmMain.AccessCode = imgAccessCode.TextDefault

        Registry.SetValue("HKEY_LOCAL_MACHINE\Software\SyraLor", "FlashDriveDisabled", chkFlashDriveDisabled.Checked.ToString, RegistryValueKind.String)
        frmMain.FlashDriveDisabled = chkFlashDriveDisabled.Checked

        frmMain.fMessage.lblMessage.Text = vbCrLf & "Save successful."
        frmMain.fMessage.pctSaving.Visible = False
        frmMain.fMessage.pctSaveSucces.Visible = True
        frmMain.fMessage.Refresh()
        ' On Mono the Refresh does not reach the popup's labels: they paint from the message queue.
        Application.DoEvents()
        ' Keeps the success message on screen for 1.5 seconds before it is hidden.
        System.Threading.Thread.Sleep(1500)
        frmMain.fMessage.Hide()
        frmMain.SystemMode = frmMain.Mode.Main
        ' Hidden, so that Tools' Show brings the screen back in front next time.
        Me.Hide()
        frmMain.tmrDebounce.Enabled = True
        frmMain.Show()
    End Sub


    Private Sub imgReadTemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgReadTemp.Click
        frmMain.sndKeyClick.Play()
        UpdateTempReadings()
    End Sub

    Private Sub frmMaintenance_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The tabs with live readings restart the timer, as TabControl1_SelectedIndexChanged does.
        ' Any other tab leaves it stopped.
        Select Case frmMain.fMaintenanceScreen.TabControl1.SelectedIndex
            Case 0  'Main tab
                tmrRead.Enabled = True
            Case 1  'Calibration
                tmrRead.Enabled = True
            Case 3  'Supplies
                tmrRead.Enabled = True

        End Select
    End Sub
    Private Sub frmMaintenance_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        tmrRead.Enabled = False
    End Sub
    Private Sub frmMaintenance_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Mono raises neither Activated nor Deactivate without a window manager: showing and
        ' hiding the screen stand in for them.
        If Visible Then frmMaintenance_Activated(sender, e) Else frmMaintenance_Deactivate(sender, e)
    End Sub

    Private Sub frmMaintenance_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer


        ' The table gets eleven columns: "Load", then Input and Offset pairs for 1 to 5.
        dtCalibration.Columns.Add("Load")


        For i = 1 To 5
            dtCalibration.Columns.Add("Input " & i)
            dtCalibration.Columns.Add("Offset " & i)

        Next

        lblOffsetName.Text = ""  'Selection name to be displayed as a title

        ' The count checks keep Item(1) and Item(0) from being read when the grid holds fewer
        ' child controls.
        If DataGrid1.Controls.Count > 1 Then
            DataGrid1.Controls.Item(1).Width = 25 'Adjust the width of the Column
        End If

        If DataGrid1.Controls.Count > 0 Then
            DataGrid1.Controls.Item(0).Height = 25 'Adjust the height of the Column
        End If

        DataGrid1.Width = 307 'Adjust the Datagrid width
        DataGrid1.Height = 181 'Adjust the Datagrid format
        'Add the offset textbox to the datagrid
        DataGrid1.Controls.Add(Me.txtOffsetValue)


        Me.Height = 240
        Me.Width = 320

        ' Mono draws no text in a label lower than its font's line (13 px at 8 pt): the Temp tab's
        ' 11 and 12 px labels get that height.
        For Each ctl As Control In TabPage2.Controls
            If TypeOf ctl Is Label AndAlso ctl.Height < 13 Then ctl.Height = 13
        Next

        ' Labels 23 to 30 start at 0 and later hold the eight fields of the "read:tall?" reply.
        Label23.Text = 0
        Label24.Text = 0
        Label25.Text = 0
        Label26.Text = 0
        Label27.Text = 0
        Label28.Text = 0
        Label29.Text = 0
        Label30.Text = 0

        ' Each Tag is {prompt, command, case}: imgLowZero_Click shows the prompt on the number
        ' pad, sends the command followed by the entered value, and picks the numeric control by
        ' the case.
        imgLowZero.Tag = New String() {"Enter Low Range Zero Offset", "cal:lz0.1", 0}
        imgLowGain.Tag = New String() {"Enter Low Range Gain", "cal:lg0.1", 1}
        imgHighZero.Tag = New String() {"Enter High Range Zero Offset", "cal:hz0.1", 2}
        imgHighGain.Tag = New String() {"Enter High Range Gain", "cal:hg0.1", 3}

        imgFanControl.TextDefault = "Disable Fan Control"

        pnlRefresh.Visible = False
        ' Centres the panel: on the 320 px wide form, a 200 px panel gets Left = (320 - 200) / 2 =
        ' 60.
        pnlRefresh.Left = (Me.Width - pnlRefresh.Width) / 2
        pnlRefresh.Top = (Me.Height - pnlRefresh.Height) / 2

        cboBurnInLoad.SelectedIndex = 0
        cboBurnInOutput.SelectedIndex = 0

        pnlBurnInManual.Left = 6
        pnlBurnInManual.Top = 22
        pnlBurnInAuto.Left = 6
        pnlBurnInAuto.Top = 22
        cboBurnInLoadAuto.SelectedIndex = 0

        ' Removes the eighth tab page (index 7) before the first tab is selected.
        Me.TabControl1.TabPages.RemoveAt(7)


        Me.TabControl1.SelectedIndex = 0

    End Sub

    Private Sub imgAutoZero_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgAutoZero.MouseDown
        frmMain.sndKeyClick.Play()

        ' Unlike most handlers here, this does not wait on ComoActive before sending the command.
        frmMain.BrirodorWrite("cal:azero")


        ' SkipSend stays True while the numeric controls take the values read back, and is cleared
        ' after.
        SkipSend = True


        'Get the current low range zero offset
        Me.imgLowZero.TextDefault = frmMain.BrirodorWrite("cal:lz0.1?")
        ' A non-numeric reply stays as the button text and leaves the numeric control unchanged. A
        ' numeric one is rounded to a whole number, so "12.7" shows as "13".
        If IsNumeric(imgLowZero.TextDefault) Then
            imgLowZero.TextDefault = Format(CDec(imgLowZero.TextDefault), "0")
            Me.nudCalZeroLow.Value = CDec(Me.imgLowZero.TextDefault)
        End If

        Me.imgHighZero.TextDefault = frmMain.BrirodorWrite("cal:hz0.1?")
        If IsNumeric(imgHighZero.TextDefault) Then
            imgHighZero.TextDefault = Format(CDec(imgHighZero.TextDefault), "0")
            Me.nudCalZeroHigh.Value = CDec(Me.imgHighZero.TextDefault)
        End If

        SkipSend = False

    End Sub
    Private Sub imgReadLowZero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgReadLowZero.Click
        frmMain.sndKeyClick.Play()

        While frmMain.ComoActive = True
            Application.DoEvents()
        End While


        Me.imgLowZero.TextDefault = frmMain.BrirodorWrite("cal:lz0.1?")
        If IsNumeric(imgLowZero.TextDefault) Then
            imgLowZero.TextDefault = Format(CDec(imgLowZero.TextDefault), "0")

        End If

    End Sub

    Private Sub imgReadLowGain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgReadLowGain.Click
        frmMain.sndKeyClick.Play()
        While frmMain.ComoActive = True
            Application.DoEvents()
        End While


        ' Gain replies are shown as received; only the zero replies are rounded.
        Me.imgLowGain.TextDefault = frmMain.BrirodorWrite("cal:lg0.1?")

    End Sub

    Private Sub imgReadHighZero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgReadHighZero.Click
        frmMain.sndKeyClick.Play()
        While frmMain.ComoActive = True
            Application.DoEvents()
        End While


        Me.imgHighZero.TextDefault = frmMain.BrirodorWrite("cal:hz0.1?")
        If IsNumeric(imgHighZero.TextDefault) Then
            imgHighZero.TextDefault = Format(CDec(imgHighZero.TextDefault), "0")

        End If

    End Sub

    Private Sub imgReadHighGain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgReadHighGain.Click
        frmMain.sndKeyClick.Play()
        While frmMain.ComoActive = True
            Application.DoEvents()
        End While

        Me.imgHighGain.TextDefault = frmMain.BrirodorWrite("cal:hg0.1?")
    End Sub

    Private Sub tmrRead_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrRead.Tick
        Dim currentRelay As Label

        ' The loops below call DoEvents, which could raise another tick. Stopping the timer until
        ' the end keeps one tick from starting inside another.
        tmrRead.Enabled = False

        ' Tabs other than TabPage2, TabPage3 and TabPage6 read nothing, and the timer restarts at
        ' the end of every tick.
        Select Case Me.TabControl1.TabPages(Me.TabControl1.SelectedIndex).Name
            Case "TabPage2" 'Als readings tab
                UpdateTempReadings()
                While frmMain.ComoActive = True
                    Application.DoEvents()
                End While

                Me.lblmV1.Text = frmMain.BrirodorWrite("Read:mA?")
                Me.lblWatts.Text = frmMain.BrirodorWrite("Read:warms?")
                Me.lblStatus.Text = frmMain.BrirodorWrite("Status?")
                Me.lblCalOffset.Text = frmMain.BrirodorWrite("Read:offset?")

                If IsNumeric(lblCalOffset.Text) Then
                    ' One decimal is kept, so "3.14159" shows as "3.1".
                    Me.lblCalOffset.Text = Format(CDec(lblCalOffset.Text), "0.0")
                End If

            Case "TabPage3" 'Calibration tab
                While frmMain.ComoActive = True
                    Application.DoEvents()
                End While
                Me.lblmV.Text = frmMain.BrirodorWrite("Read:mv?")
            Case "TabPage6" 'Relay tab
                ' Static keeps the last split reply between ticks.
                Static b() As String = {""}

                While frmMain.ComoActive = True
                    Application.DoEvents()
                End While
                b = Split(frmMain.BrirodorWrite("Read:svol?"), ",")  'Format is HAS xxxx, ON xxxx, CON xxx for right now.

                ' The reply is applied only when it has exactly 11 fields. Each label with a
                ' non-empty Tag takes the field at the index in its Tag, so Tag "4" shows b(4).
                If UBound(b) = 10 Then
                    For Each currentRelay In TabPage6.Controls
                        If currentRelay.Tag <> "" Then
                            currentRelay.Text = b(currentRelay.Tag)
                        End If
                    Next
                End If
        End Select
        tmrRead.Enabled = True
    End Sub

    Private Sub imgLowZero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgLowZero.Click, imgLowGain.Click, imgHighZero.Click, imgHighGain.Click
        frmMain.sndKeyClick.Play()

        frmMain.fNumPad.imgPlusMinus.Visible = True
        ' The number pad shows its plus-minus key and gets a limit of 4000 before it opens.
        frmMain.fNumPad.SettingLimit = 4000


        Dim MyString() As String = CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag

        'Place the name of the tab being dealt with on the screen
        frmMain.fNumPad.lblNumPad.Text = MyString(0)

        If frmMain.fNumPad.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' On OK, the entered text goes to the button, then to the unit as command, space,
            ' value: 25 on imgLowZero sends "cal:lz0.1 25".
            CType(sender, Resco.Controls.OutlookControls.ImageButton).TextDefault = frmMain.fNumPad.txtNumPad.Text
            'send out the value to the unit
            While frmMain.ComoActive = True
                Application.DoEvents()
            End While

            frmMain.BrirodorWrite(MyString(1) & " " & frmMain.fNumPad.txtNumPad.Text)
            SkipSend = True


            ' The Tag's third element picks which numeric control takes the value, with SkipSend
            ' raised around the update.
            Select Case MyString(2)
                Case 0  'Low range zero offset
                    Me.nudCalZeroLow.Value = CDec(frmMain.fNumPad.txtNumPad.Text)
                Case 1  'Low range gain 
                    Me.nudCalGainLow.Value = CDec(frmMain.fNumPad.txtNumPad.Text)
                Case 2  'High range zero offset 
                    Me.nudCalZeroHigh.Value = CDec(frmMain.fNumPad.txtNumPad.Text)
                Case 3  'High range gain 
                    Me.nudCalGainHigh.Value = CDec(frmMain.fNumPad.txtNumPad.Text)
            End Select
            SkipSend = False
        End If

        ' The pad is hidden on both OK and cancel.
        frmMain.fNumPad.Hide()
    End Sub


    Private Sub optHighRange_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optHighRange.CheckedChanged
        ' CheckedChanged fires on the button losing the check as well. Testing Checked means only
        ' the newly chosen range sends its command, 1000 for high and 100 for low.
        If Me.optHighRange.Checked = True Then
            frmMain.sndOptSelect.Play()
            While frmMain.ComoActive = True
                Application.DoEvents()
            End While
            frmMain.BrirodorWrite("conf:input:range 1000")
        End If
    End Sub

    Private Sub optLowRange_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optLowRange.CheckedChanged
        If Me.optLowRange.Checked = True Then
            frmMain.sndOptSelect.Play()
            While frmMain.ComoActive = True
                Application.DoEvents()
            End While
            frmMain.BrirodorWrite("conf:input:range 100")
        End If
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

        frmMain.sndTabSelect.Play()
        ' Every tab change stops polling, and only the readings, calibration and relay tabs
        ' restart it. The Exit Sub cases end the same way as falling through.
        tmrRead.Enabled = False


        Select Case CType(sender, TabControl).TabPages(Me.TabControl1.SelectedIndex).Name
            Case "TabPage1" 'Specification tab
                'Check to see if any of the relays are enabled
                ReadRelays()

            Case "TabPage2" 'Als readings tab
                tmrRead.Enabled = True
            Case "TabPage3" 'Calibration tab
                tmrRead.Enabled = True
            Case "TabPage4" 'System tab
                Exit Sub
            Case "TabPage5" 'Waveform Tab
                Exit Sub
            Case "TabPage6" 'Relay tab
                tmrRead.Enabled = True
            Case "TabPage7" 'Status tab
                Exit Sub
            Case "TabPage8" 'Burn In

        End Select
    End Sub
    Private Sub UpdateTempReadings()
        Dim s() As String

        ' The unit is waited on before each of the two commands.
        While frmMain.ComoActive = True
            Application.DoEvents()
        End While
        Me.lblLoadTemp.Text = frmMain.BrirodorWrite("read:temp?")

        While frmMain.ComoActive = True
            Application.DoEvents()
        End While
        s = Split(frmMain.BrirodorWrite("read:tall?"), ",")
        ' At least eight comma fields are needed (UBound 7), and fields past the eighth are
        ' ignored. A shorter reply leaves the labels at their last values.
        If UBound(s) >= 7 Then
            Label23.Text = s(0)
            Label24.Text = s(1)
            Label25.Text = s(2)
            Label26.Text = s(3)
            Label27.Text = s(4)
            Label28.Text = s(5)
            Label29.Text = s(6)
            Label30.Text = s(7)
        End If


    End Sub

    Private Sub ImageButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmMain.sndKeyClick.Play()
        Dim MyString() As String = CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag

        ' The button text is taken as a number and lowered by one, so "10" becomes "9", which is
        ' then sent with the sender's Tag command.
        Me.imgLowGain.TextDefault = CDec(Me.imgLowGain.TextDefault) - 1

        While frmMain.ComoActive = True
            Application.DoEvents()
        End While
        frmMain.BrirodorWrite(MyString(1) & " " & Me.imgLowGain.TextDefault)

    End Sub

    Private Sub ImageButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmMain.sndKeyClick.Play()
        Dim MyString() As String = CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag

        ' The low zero is raised by one and sent with the command from the sender's Tag.
        Me.imgLowZero.TextDefault = CDec(Me.imgLowZero.TextDefault) + 1

        While frmMain.ComoActive = True
            Application.DoEvents()
        End While
        frmMain.BrirodorWrite(MyString(1) & " " & Me.imgLowZero.TextDefault)

    End Sub

    Private Sub ImageButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmMain.sndKeyClick.Play()
        Dim MyString() As String = CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag

        ' The low gain is raised by one, the mirror of the step down in ImageButton1_Click.
        Me.imgLowGain.TextDefault = CDec(Me.imgLowGain.TextDefault) + 1

        While frmMain.ComoActive = True
            Application.DoEvents()
        End While
        frmMain.BrirodorWrite(MyString(1) & " " & Me.imgLowGain.TextDefault)

    End Sub


End Class
