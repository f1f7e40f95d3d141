' Event handlers for the maintenance screen's settings and relay tabs. Each one turns a touch on a
' button, spinner, date picker or checkbox into one or more text commands sent through
' frmMain.BrirodorWrite. Most numeric entries go through the shared frmMain.fNumPad dialog: the
' handler sets its prompt and SettingLimit, shows it modally, copies txtNumPad.Text onto a caption
' on OK, and hides it afterwards. Relay state lives in RelayValues, two 16-bit masks kept in step
' with TabPage1's checkboxes by the CheckedChanged handler; ReadRelays fills them from the device
' and imgRlyWrite sends them back. The spinner handlers send nothing until fToolsScreen.CalUpdated
' is set, and the calibration ones also stay silent while SkipSend is set.
Imports System.IO

Partial Public Class frmMaintenance
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Steps the value on imgLowZero down by one and sends it after the command held in the Tag's
    ''' second element, so the Tag must be a String array of at least two items. Example: caption
    ''' "12" becomes "11" and the write is imgtag(1) followed by " 11". A non-numeric caption makes
    ''' CDec throw.
    ''' </summary>
    Private Sub ImageButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmMain.sndKeyClick.Play()
        Dim imgtag() As String = CType(CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag, String())
        imgLowZero.TextDefault = CDec(imgLowZero.TextDefault) - 1
        ' Spins until frmMain.ComoActive is false, calling DoEvents so the screen keeps painting
        ' and taking input; other handlers, including this one again, can run during the wait. The
        ' same wait precedes many writes below.
        Do While frmMain.ComoActive : Application.DoEvents() : Loop

        frmMain.BrirodorWrite(imgtag(1) & " " & imgLowZero.TextDefault)
    End Sub

    ''' <summary>
    ''' Same pattern as the handler above, for imgHighZero downwards; the next three handlers do
    ''' imgHighZero upwards and imgHighGain down and up.
    ''' </summary>
    Private Sub ImageButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmMain.sndKeyClick.Play()
        Dim imgtag() As String = CType(CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag, String())
        imgHighZero.TextDefault = CDec(imgHighZero.TextDefault) - 1
        Do While frmMain.ComoActive : Application.DoEvents() : Loop
        frmMain.BrirodorWrite(imgtag(1) & " " & imgHighZero.TextDefault)
    End Sub

    Private Sub ImageButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmMain.sndKeyClick.Play()
        Dim imgtag() As String = CType(CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag, String())
        imgHighZero.TextDefault = CDec(imgHighZero.TextDefault) + 1
        Do While frmMain.ComoActive : Application.DoEvents() : Loop
        frmMain.BrirodorWrite(imgtag(1) & " " & imgHighZero.TextDefault)
    End Sub

    Private Sub ImageButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmMain.sndKeyClick.Play()
        Dim imgtag() As String = CType(CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag, String())
        imgHighGain.TextDefault = CDec(imgHighGain.TextDefault) - 1
        Do While frmMain.ComoActive : Application.DoEvents() : Loop
        frmMain.BrirodorWrite(imgtag(1) & " " & imgHighGain.TextDefault)
    End Sub

    Private Sub ImageButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmMain.sndKeyClick.Play()
        Dim imgtag() As String = CType(CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag, String())
        imgHighGain.TextDefault = CDec(imgHighGain.TextDefault) + 1
        Do While frmMain.ComoActive : Application.DoEvents() : Loop
        frmMain.BrirodorWrite(imgtag(1) & " " & imgHighGain.TextDefault)
    End Sub

    Private Sub imgExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgExit.Click
        frmMain.sndKeyClick.Play()

        Dim Dir As DirectoryInfo = New DirectoryInfo("\Windows\Desktop")
        Try

            ' Remove existing shortcuts to force reload of config data
            Dim f As FileInfo
            For Each f In Dir.GetFiles()
                ' File.Delete refuses read-only files, so the flag is cleared first.
                If (f.Attributes And FileAttributes.ReadOnly) = FileAttributes.ReadOnly Then f.Attributes = f.Attributes And (Not FileAttributes.ReadOnly)
                ' Every file on the desktop is removed, not only shortcuts.
                File.Delete(f.FullName)
            Next

            'Create new shortcut
            Using writer As StreamWriter = New StreamWriter("\Windows\Desktop\BRIRODOR-2400.lnk")
                ' The number before '#' is the length of the target path: "\windows\BRIRODOR-2400.exe"
                ' is 21 characters.
                writer.Write("21#\windows\BRIRODOR-2400.exe")
                writer.Close()
            End Using

            imgExit.Visible = True
            ' Process.Start returns without waiting for the shell, which is why the folder is
            ' listed again afterwards.
            Process.Start("explorer.exe", "")

            Dir = New DirectoryInfo("\Windows\Desktop")

            ' Once the shell is started, the desktop is swept again and only BRIRODOR-2400.lnk is kept.
            For Each f In Dir.GetFiles()
                If (f.Attributes And FileAttributes.ReadOnly) = FileAttributes.ReadOnly Then f.Attributes = f.Attributes And (Not FileAttributes.ReadOnly)
                If f.FullName <> "\Windows\Desktop\BRIRODOR-2400.lnk" Then File.Delete(f.FullName)
            Next

            ' Reached only if every delete, the write and the launch succeeded; any exception
            ' skips to the message box and leaves frmMain open.
            frmMain.Close()
        Catch ex As Exception
            ' Shows the full exception text, stack trace included.
            GalveviaMessageBox.GalveviaMsgbox(ex.ToString, MsgBoxStyle.OkOnly, "")
        End Try
    End Sub

    ''' <summary>
    ''' Shared by the three temperature buttons. The numpad value (0 to 200) replaces the pressed
    ''' button's caption. Then all three captions are re-read and corrected so that Min does not
    ''' exceed Max and Max does not exceed Warning. Max itself is never adjusted; the other two move
    ''' around it.
    ''' </summary>
    Private Sub imgMinTemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMinTemp.Click, imgMaxTemp.Click, imgWarnTemp.Click
        Dim safetylimit As Int16
        Dim warninglimit As Int16

        frmMain.sndKeyClick.Play()
        ' The sign key is hidden for this entry and not restored here.
        frmMain.fNumPad.imgPlusMinus.Visible = False
        frmMain.fNumPad.lblNumPad.Text = "Enter New Setting"
        frmMain.fNumPad.SettingLimit = 200
        If (frmMain.fNumPad.ShowDialog = Windows.Forms.DialogResult.OK) Then
            CType(sender, Resco.Controls.OutlookControls.ImageButton).TextDefault = frmMain.fNumPad.txtNumPad.Text

            ' CShort needs numeric captions; non-numeric text throws and escapes the handler.
            safetylimit = CShort(imgMinTemp.TextDefault)
            warninglimit = CShort(imgMaxTemp.TextDefault)
            Dim templimit2 As Int16 = CShort(imgWarnTemp.TextDefault)

            ' Strict comparison, so equal values pass. Example: Min entered as 150 with Max 120
            ' gives Min 119.
            If safetylimit > warninglimit Then
                frmMain.sndError.Play()
                GalveviaMessageBox.GalveviaMsgbox("Min Temp can't be greater than Max temp", MsgBoxStyle.OkOnly, "Temperature Limits")
                safetylimit = warninglimit - 1
            End If

            ' Compared against Max as entered. Example: Max entered as 190 with Warning 180 gives
            ' Warning 191; Max 200 yields 201, above the numpad's own limit.
            If warninglimit > templimit2 Then
                frmMain.sndError.Play()
                GalveviaMessageBox.GalveviaMsgbox("Max Temp can't be greater than Warning Temp", MsgBoxStyle.OkOnly, "Temperature Limits")
                templimit2 = warninglimit + 1
            End If

            ' imgMaxTemp is not rewritten because nothing above changes it.
            imgMinTemp.TextDefault = safetylimit
            imgWarnTemp.TextDefault = templimit2

            Do While frmMain.ComoActive : Application.DoEvents() : Loop
            ' Each limit goes out with its Tag as the command, so the device also receives a limit
            ' moved above to keep Min <= Max <= Warning.
            frmMain.BrirodorWrite(imgMinTemp.Tag & " " & imgMinTemp.TextDefault)
            frmMain.BrirodorWrite(imgMaxTemp.Tag & " " & imgMaxTemp.TextDefault)
            frmMain.BrirodorWrite(imgWarnTemp.Tag & " " & imgWarnTemp.TextDefault)
        End If
        ' Hide runs whether the dialog returned OK or not, leaving the shared numpad ready for its
        ' next caller.
        frmMain.fNumPad.Hide()
    End Sub

    ''' <summary>
    ''' Sends a new load resistance (up to 6400 on the numpad) through frmMain.SetLoadValue, then
    ''' queries the load back and shows the device's reply as lblLoadActual's text.
    ''' </summary>
    Private Sub imgLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgLoad.Click
        frmMain.sndKeyClick.Play()

        frmMain.fNumPad.lblNumPad.Text = "Enter Load Resistance"
        frmMain.fNumPad.SettingLimit = 6400
        If (frmMain.fNumPad.ShowDialog = Windows.Forms.DialogResult.OK) Then
            imgLoad.TextDefault = frmMain.fNumPad.txtNumPad.Text
            Do While frmMain.ComoActive : Application.DoEvents() : Loop
            frmMain.SetLoadValue(imgLoad.TextDefault)
            ' Issued directly after SetLoadValue, with no further wait on ComoActive.
            lblLoadActual.Text = frmMain.BrirodorWrite("conf:load:actual?")
        End If
        frmMain.fNumPad.Hide()
    End Sub

    Private Sub imgFanControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgFanControl.Click
        frmMain.sndKeyClick.Play()
        ' FanControl is a form-level flag. The caption names the action the next press will take,
        ' so it reads "Enable" while control is off.
        If FanControl Then
            FanControl = False
            imgFanControl.TextDefault = "Enable Fan Control"
            Do While frmMain.ComoActive : Application.DoEvents() : Loop
            frmMain.BrirodorWrite("syst:fanc Off")
        Else
            FanControl = True
            imgFanControl.TextDefault = "Disable Fan Control"
            Do While frmMain.ComoActive : Application.DoEvents() : Loop
            frmMain.BrirodorWrite("syst:fanc on")
        End If
    End Sub


    ''' <summary>
    ''' Draws a frame 166 pixels tall starting 5 pixels down (bottom edge at 171) and a divider at y
    ''' = 89. The right edge is Width - 1 so it stays inside the page. Example: a 240-wide page is
    ''' framed from x 0 to 239.
    ''' </summary>
    Private Sub TabPage3_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TabPage3.Paint
        Dim rect As System.Drawing.Rectangle
        Dim drawPen As Pen

        rect = New System.Drawing.Rectangle(0, 5, CType(sender, TabPage).Width - 1, 166)
        drawPen = New System.Drawing.Pen(Color.Black, 1)
        e.Graphics.DrawRectangle(drawPen, rect)
        e.Graphics.DrawLine(drawPen, 0, 89, CType(sender, TabPage).Width - 1, 89)
        drawPen.Dispose()

    End Sub

    Private Sub nudFanspeed_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFanspeed.ValueChanged
        ' Changes made while CalUpdated is false, including assignments from code, send nothing.
        If Not frmMain.fToolsScreen.CalUpdated Then Exit Sub
        Do While frmMain.ComoActive : Application.DoEvents() : Loop
        frmMain.BrirodorWrite("syst:fan " & CStr(nudFanspeed.Value))
        imgFanSpeed.TextDefault = CStr(nudFanspeed.Value)

        ' Setting a speed by hand turns the local FanControl flag off and resets the caption; no
        ' "syst:fanc" command is sent for it.
        FanControl = False
        imgFanControl.TextDefault = "Enable Fan Control"
    End Sub

    Private Sub nudBackLight_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudBackLight.ValueChanged
        If Not frmMain.fToolsScreen.CalUpdated Then Exit Sub
        Do While frmMain.ComoActive : Application.DoEvents() : Loop
        frmMain.BrirodorWrite("syst:back " & CStr(nudBackLight.Value))
        imgBackLight.TextDefault = CStr(nudBackLight.Value)
    End Sub

    Private Sub imgCalDateToday_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgCalDateToday.Click
        frmMain.sndKeyClick.Play()
        ' The due date becomes one year after today. It is sent here rather than left to
        ' tchSetCalDate_CloseUp, which handles dates picked by hand.
        Me.tchSetCalDate.Value = DateAdd(DateInterval.Year, 1, Today)
        ' The device gets the month unpadded, the day padded to two digits and the year,
        ' comma-separated; the labels below get the same fields slash-separated.
        frmMain.BrirodorWrite("cal:set_caldate " + Format(Me.tchSetCalDate.Value, "M,dd,yyyy"))

        frmMain.lblCalDue.Text = "Cal Due: " & Format(Me.tchSetCalDate.Value, "M/dd/yyyy")
        frmMain.lblCalDueDate.Text = Format(Me.tchSetCalDate.Value, "M/dd/yyyy")
    End Sub

    Private Sub imgSetSerial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgSetSerial.Click
        frmMain.sndKeyClick.Play()
        ' Serial numbers are limited to 9999 on the numpad; the prompt text comes from
        ' imgSetSerial's Tag.
        frmMain.fNumPad.SettingLimit = 9999
        frmMain.fNumPad.lblNumPad.Text = CType(imgSetSerial.Tag, String)
        If (frmMain.fNumPad.ShowDialog = Windows.Forms.DialogResult.OK) Then
            CType(sender, Resco.Controls.OutlookControls.ImageButton).TextDefault = frmMain.fNumPad.txtNumPad.Text
            Do While frmMain.ComoActive : Application.DoEvents() : Loop
            ' The numpad text is sent exactly as entered and mirrored to the tools screen's serial
            ' label.
            frmMain.BrirodorWrite("Cal:Set_serial_number " & frmMain.fNumPad.txtNumPad.Text)
            frmMain.fToolsScreen.lblSerialNumber.Text = frmMain.fNumPad.txtNumPad.Text
        End If
        frmMain.fNumPad.Hide()
    End Sub

    ''' <summary>
    ''' The access code that Tools asks for before this screen opens. The new code is kept on the
    ''' button; cmdMain_Click stores it on exit.
    ''' </summary>
    Private Sub imgAccessCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAccessCode.Click
        frmMain.sndKeyClick.Play()
        ' Tools takes codes of up to five digits.
        frmMain.fNumPad.SettingLimit = 99999
        frmMain.fNumPad.lblNumPad.Text = "Enter New Access Code"
        If (frmMain.fNumPad.ShowDialog = Windows.Forms.DialogResult.OK) Then
            ' Nothing goes to the device here; Cancel leaves the previous code on the button.
            imgAccessCode.TextDefault = frmMain.fNumPad.txtNumPad.Text
        End If
        frmMain.fNumPad.Hide()
    End Sub

    Private Sub tchSetCalDate_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles tchSetCalDate.CloseUp
        ' Sends whatever date the picker holds when its dropdown closes, even if it is unchanged.
        frmMain.BrirodorWrite("cal:set_caldate " + Format(Me.tchSetCalDate.Value, "M,dd,yyyy"))
        frmMain.lblCalDue.Text = "Cal Due: " & Format(Me.tchSetCalDate.Value, "M/dd/yyyy")
        frmMain.lblCalDueDate.Text = Format(Me.tchSetCalDate.Value, "M/dd/yyyy")

    End Sub

    Private Sub pnlRefresh_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlRefresh.Paint
        Dim rect As System.Drawing.Rectangle
        Dim drawPen As Pen
        ' Inset 2 pixels on every side: a 100 x 50 panel gets a frame from (2,2) to (98,48).
        rect = New System.Drawing.Rectangle(2, 2, CType(sender, Panel).Width - 4, CType(sender, Panel).Height - 4)
        drawPen = New System.Drawing.Pen(Color.Black, 1)
        e.Graphics.DrawRectangle(drawPen, rect)
        drawPen.Dispose()
    End Sub


    ''' <summary>
    ''' Resends the spinner's current value without stepping it, and drops FanControl as
    ''' nudFanspeed_ValueChanged does.
    ''' </summary>
    Private Sub spnFanUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Do While frmMain.ComoActive : Application.DoEvents() : Loop
        frmMain.BrirodorWrite("syst:fan " & CStr(nudFanspeed.Value))

        FanControl = False
        imgFanControl.TextDefault = "Enable Fan Control"
    End Sub

    Private Sub imgFanSpeed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgFanSpeed.Click
        frmMain.sndKeyClick.Play()

        frmMain.fNumPad.lblNumPad.Text = "Enter Desired Fan Speed"
        frmMain.fNumPad.SettingLimit = 100
        If (frmMain.fNumPad.ShowDialog = Windows.Forms.DialogResult.OK) Then
            imgFanSpeed.TextDefault = frmMain.fNumPad.txtNumPad.Text
            ' Assigning Value throws if the number lies outside the spinner's Minimum..Maximum.
            ' When the value actually changes, nudFanspeed_ValueChanged runs if CalUpdated is set.
            ' It sends the same command and clears FanControl before the write below.
            nudFanspeed.Value = CDec(imgFanSpeed.TextDefault)

            Do While frmMain.ComoActive : Application.DoEvents() : Loop
            frmMain.BrirodorWrite("syst:fan " & CStr(nudFanspeed.Value))
        End If
        frmMain.fNumPad.Hide()
    End Sub

    Private Sub imgBackLight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBackLight.Click
        frmMain.sndKeyClick.Play()

        frmMain.fNumPad.lblNumPad.Text = "Enter Desired Backlight Setting"
        frmMain.fNumPad.SettingLimit = 100
        If (frmMain.fNumPad.ShowDialog = Windows.Forms.DialogResult.OK) Then
            imgBackLight.TextDefault = frmMain.fNumPad.txtNumPad.Text
            ' As with fan speed, a changed value raises nudBackLight_ValueChanged, which may
            ' already send "syst:back" before the write below.
            nudBackLight.Value = CDec(imgBackLight.TextDefault)
            Do While frmMain.ComoActive : Application.DoEvents() : Loop
            frmMain.BrirodorWrite("syst:back " & CStr(nudBackLight.Value))
        End If
        frmMain.fNumPad.Hide()
    End Sub

    ''' <summary>
    ''' Reads both relay words into RelayValues, then sets each relay checkbox on TabPage1 from its
    ''' bit. Each box's Tag is "relay,weight", with relay 0 or 1 and weight a power of two from 1 to
    ''' 32768. Example: Tag "1,8" matches reloffset 1, bitvalueoffset 3, and is checked when
    ''' RelayValues(1) And 8 is non-zero.
    ''' </summary>
    Sub ReadRelays()
        ' CInt throws on a non-numeric reply; if only the second query fails, RelayValues(0) has
        ' already been replaced.
        RelayValues(0) = CInt(frmMain.BrirodorWrite("syst:relay1?"))
        RelayValues(1) = CInt(frmMain.BrirodorWrite("syst:relay2?"))

        Dim ctrl As System.Windows.Forms.Control
        Dim ctrlresult() As String = New String() {"0", "0"}
        Dim reloffset As Int32
        Dim bitvalueoffset As Int32
        For reloffset = 0 To 1
            For bitvalueoffset = 0 To 15
                For Each ctrl In Me.TabPage1.Controls
                    ' Only controls of exactly CheckBox1's runtime type count; anything else on
                    ' the tab is skipped.
                    If ctrl.GetType Is CheckBox1.GetType Then
                        ctrlresult = Strings.Split(CType(ctrl.Tag, String), ",")
                        ' The string Tag fields are compared with numbers, so VB converts them
                        ' numerically; a Tag with fewer than two fields throws.
                        If ctrlresult(0) = reloffset And ctrlresult(1) = 2 ^ bitvalueoffset Then
                            If RelayValues(reloffset) And (2 ^ bitvalueoffset) Then
                                ' Changing Checked raises CheckBox1_CheckedChanged, which writes
                                ' the same bit back into RelayValues, leaving the mask as read.
                                CType(ctrl, CheckBox).Checked = True
                            Else
                                CType(ctrl, CheckBox).Checked = False
                            End If
                        End If
                    End If
                Next ctrl
            Next bitvalueoffset
        Next reloffset

    End Sub

    Private Sub imgRlyRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgRlyRead.Click
        frmMain.sndKeyClick.Play()
        ReadRelays()
    End Sub

    ''' <summary>
    ''' Sends the two masks as decimal integers. They match the boxes because
    ''' CheckBox1_CheckedChanged updates RelayValues on every change.
    ''' </summary>
    Private Sub imgRlyWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgRlyWrite.Click
        frmMain.sndKeyClick.Play()
        frmMain.BrirodorWrite("syst:relay1 " & CStr(RelayValues(0)))
        frmMain.BrirodorWrite("syst:relay2 " & CStr(RelayValues(1)))
    End Sub

    ''' <summary>
    ''' Unchecks every relay box; the CheckedChanged handler clears each bit, but nothing reaches
    ''' the device until Write is pressed.
    ''' </summary>
    Private Sub imgRlyClrAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgRlyClrAll.Click
        frmMain.sndKeyClick.Play()

        Dim ctrl As System.Windows.Forms.Control
        For Each ctrl In Me.TabPage1.Controls
            If ctrl.GetType Is CheckBox1.GetType Then CType(ctrl, CheckBox).Checked = False
        Next ctrl
    End Sub
    ''' <summary>
    ''' If a relay's boxes cover all 16 weights, its mask ends up 65535.
    ''' </summary>
    Private Sub imgRlySetAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgRlySetAll.Click
        frmMain.sndKeyClick.Play()

        Dim ctrl As System.Windows.Forms.Control
        For Each ctrl In Me.TabPage1.Controls
            If ctrl.GetType Is CheckBox1.GetType Then CType(ctrl, CheckBox).Checked = True
        Next ctrl
    End Sub

    ' Joined to CheckedChanged: Mono raises CheckStateChanged only when CheckState itself is set, not
    ' when Checked is (ReadRelays, Set All, Clear All); CheckedChanged follows every change on both.
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged, CheckBox2.CheckedChanged, CheckBox3.CheckedChanged, CheckBox4.CheckedChanged, CheckBox5.CheckedChanged, CheckBox6.CheckedChanged, CheckBox7.CheckedChanged, CheckBox8.CheckedChanged, CheckBox9.CheckedChanged, CheckBox10.CheckedChanged, CheckBox11.CheckedChanged, CheckBox12.CheckedChanged, CheckBox13.CheckedChanged, CheckBox14.CheckedChanged, CheckBox15.CheckedChanged, CheckBox16.CheckedChanged, CheckBox17.CheckedChanged, CheckBox18.CheckedChanged, CheckBox19.CheckedChanged, CheckBox20.CheckedChanged, CheckBox21.CheckedChanged, CheckBox22.CheckedChanged, CheckBox23.CheckedChanged, CheckBox24.CheckedChanged, CheckBox25.CheckedChanged, CheckBox26.CheckedChanged, CheckBox27.CheckedChanged, CheckBox28.CheckedChanged, CheckBox29.CheckedChanged, CheckBox30.CheckedChanged, CheckBox31.CheckedChanged, CheckBox32.CheckedChanged
        ' Tag field 0 is the RelayValues index and field 1 the bit weight.
        Dim ctrlresult() As String = Strings.Split(CType(CType(sender, CheckBox).Tag, String), ",")
        If CType(sender, CheckBox).Checked Then
            ' Setting ORs the weight in: 9 Or 4 = 13.
            RelayValues(CInt(ctrlresult(0))) = RelayValues(CInt(ctrlresult(0))) Or CInt(ctrlresult(1))
        Else
            ' Clearing ANDs with 65535 minus the weight: 13 And 65531 = 9. Only bits 0 to 15
            ' survive, so any higher bit in the mask is dropped by a clear.
            RelayValues(CInt(ctrlresult(0))) = RelayValues(CInt(ctrlresult(0))) And (65535 - CDbl(ctrlresult(1)))
        End If
    End Sub


    ''' <summary>
    ''' Click is raised by a touch, not by Checked being set in code, so the option sound plays only
    ''' for a box the user pressed.
    ''' </summary>
    Private Sub CheckBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.Click, CheckBox2.Click, CheckBox3.Click, CheckBox4.Click, CheckBox5.Click, CheckBox6.Click, CheckBox7.Click, CheckBox8.Click, CheckBox9.Click, CheckBox10.Click, CheckBox11.Click, CheckBox12.Click, CheckBox13.Click, CheckBox14.Click, CheckBox15.Click, CheckBox16.Click, CheckBox17.Click, CheckBox18.Click, CheckBox19.Click, CheckBox20.Click, CheckBox21.Click, CheckBox22.Click, CheckBox23.Click, CheckBox24.Click, CheckBox25.Click, CheckBox26.Click, CheckBox27.Click, CheckBox28.Click, CheckBox29.Click, CheckBox30.Click, CheckBox31.Click, CheckBox32.Click
        frmMain.sndOptSelect.Play()
    End Sub

    ''' <summary>
    ''' Each of the fourteen load buttons has a Tag "field0,ohms". The device is first set to the
    ''' nominal load in the second field. The user then enters the measured resistance (decimal
    ''' point allowed, up to 6400). It goes back as the first field, a comma and the value to one
    ''' decimal. Example: an entry of 99.96 is shown and sent as 100.0.
    ''' </summary>
    Private Sub imgLoad1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgLoad0.Click, imgLoad1.Click, imgLoad2.Click, imgLoad3.Click, imgLoad4.Click, imgLoad5.Click, imgLoad6.Click, imgLoad7.Click, imgLoad8.Click, imgLoad9.Click, imgLoad10.Click, imgLoad11.Click, imgLoad12.Click, imgLoad13.Click
        frmMain.sndKeyClick.Play()
        Dim strTemp() As String = New String() {""}

        strTemp = Strings.Split(CType(CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag, String), ",")
        ' Sent before the dialog opens, so it happens even if the entry is cancelled.
        frmMain.BrirodorWrite("Conf:load:val " & strTemp(1))

        frmMain.fNumPad.lblNumPad.Text = "Enter Actual " & strTemp(1) & " ohm Resistance"
        frmMain.fNumPad.SettingLimit = 6400
        frmMain.fNumPad.imgNumPadDp.Visible = True

        If (frmMain.fNumPad.ShowDialog = Windows.Forms.DialogResult.OK) Then

            CType(sender, Resco.Controls.OutlookControls.ImageButton).TextDefault = Format(CDec(frmMain.fNumPad.txtNumPad.Text), "0.0")
            Do While frmMain.ComoActive : Application.DoEvents() : Loop
            frmMain.BrirodorWrite(strTemp(0) & "," & Format(CDec(frmMain.fNumPad.txtNumPad.Text), "0.0"))
        End If
        frmMain.fNumPad.Hide()
        ' The decimal-point key is hidden again whatever the dialog result, so later numpad
        ' prompts don't offer it.
        frmMain.fNumPad.imgNumPadDp.Visible = False
    End Sub



    Private Sub nudCalZeroLow_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudCalZeroLow.ValueChanged
        ' When either flag blocks, the matching image button caption is not updated either; the
        ' three handlers below follow the same order.
        If SkipSend Then Exit Sub
        If Not frmMain.fToolsScreen.CalUpdated Then Exit Sub
        Do While frmMain.ComoActive : Application.DoEvents() : Loop
        ' The caption mirrors the spinner before the write; each of the four handlers sends its
        ' own command prefix.
        Me.imgLowZero.TextDefault = CStr(nudCalZeroLow.Value)
        frmMain.BrirodorWrite("cal:lz0.1 " & CStr(nudCalZeroLow.Value))
    End Sub

    Private Sub nudCalZeroHigh_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudCalZeroHigh.ValueChanged
        If SkipSend Then Exit Sub
        If Not frmMain.fToolsScreen.CalUpdated Then Exit Sub
        Do While frmMain.ComoActive : Application.DoEvents() : Loop
        Me.imgHighZero.TextDefault = CStr(nudCalZeroHigh.Value)
        frmMain.BrirodorWrite("cal:hz0.1 " & CStr(nudCalZeroHigh.Value))
    End Sub

    Private Sub nudCalGainLow_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudCalGainLow.ValueChanged
        If SkipSend Then Exit Sub
        If Not frmMain.fToolsScreen.CalUpdated Then Exit Sub
        Do While frmMain.ComoActive : Application.DoEvents() : Loop
        Me.imgLowGain.TextDefault = CStr(nudCalGainLow.Value)
        frmMain.BrirodorWrite("cal:lg0.1 " & CStr(nudCalGainLow.Value))
    End Sub

    Private Sub nudCalGainHigh_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudCalGainHigh.ValueChanged
        If SkipSend Then Exit Sub
        If Not frmMain.fToolsScreen.CalUpdated Then Exit Sub
        Do While frmMain.ComoActive : Application.DoEvents() : Loop
        Me.imgHighGain.TextDefault = CStr(nudCalGainHigh.Value)
        frmMain.BrirodorWrite("cal:hg0.1 " & CStr(nudCalGainHigh.Value))
    End Sub


    Private Sub chkEnableOffsets_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEnableOffsets.Click
        frmMain.sndKeyClick.Play()
        ' With AutoCheck on, WinForms toggles Checked before raising Click, so the command matches
        ' the box as now shown.
        If chkEnableOffsets.Checked Then
            frmMain.BrirodorWrite("Cal:comp on")
        Else
            frmMain.BrirodorWrite("cal:comp off")
        End If
    End Sub

End Class
