' Runs the Tools form's System Setup, terminal, revision-log and load-compensation pages, using
' shared state held on frmMain: the SystemSetup array, the instrument serial port, TerminalMode
' and the load impedance table. Setup and compensation values reach the instrument as text
' commands sent through frmMain.BrirodorWrite. The terminal writes typed keys straight to the
' serial port and relies on tmrTerminalRead, which it enables and disables, for incoming data.
' Load compensation is edited as rows in a list and is copied back to frmMain and the registry
' only when that page is exited. Each handler first plays a feedback sound, and error paths play
' an error sound instead.
Imports System.IO

Partial Public Class frmTools
    Inherits System.Windows.Forms.Form

    Private Const INTERNET_DEFAULT_FTP_PORT As Integer = 21

    Friend Sub imgProfileDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgProfileDefault.Click
        frmMain.sndKeyClick.Play()
        txtProfileName.Text = "Default"

        ' Index 0 is the volume, 1 to 3 are the slow, medium and fast averaging counts, 4 is the
        ' averaging window and 5 is the startup screen index; ApplyProfile reads only these six of
        ' the 31 entries.
        frmMain.SystemSetup = {"7", "150", "15", "4", "20", "0", "200", "0", "0", "0", "2", "1", "1", "0", "0", "200", "0", "0", "0", "2", "1", "1", "0", "0", "0", "0", "0", "0", "0", "0", "0"}

        ' Writes an empty string to the Profile value under the application's registry key before
        ' the defaults are applied.
        Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\SyraLor", "Profile", "", Microsoft.Win32.RegistryValueKind.String)
        ApplyProfile()
    End Sub

    ''' <summary>
    ''' Shows the profile in frmMain.SystemSetup on the System Setup page and sends its averaging
    ''' to the analyzer: the defaults above, or a profile that frmMain.OpenProfile has read.
    ''' </summary>
    Public Sub ApplyProfile()
        frmMain.MuteSounds = True

        ' Each value is both shown on its button and sent as a command. With the defaults, slow,
        ' medium and fast become 150, 15 and 4.
        imgAvgSlow.TextDefault = frmMain.SystemSetup(1)
        imgAvgMedium.TextDefault = frmMain.SystemSetup(2)
        imgAvgFast.TextDefault = frmMain.SystemSetup(3)
        ' The window is reformatted to one decimal place, so the default "20" is shown and sent as
        ' "20.0".
        imgAvgWindow.TextDefault = Format(CDec(frmMain.SystemSetup(4)), "0.0")

        frmMain.BrirodorWrite("syst:aver:slow " & frmMain.SystemSetup(1))
        frmMain.BrirodorWrite("syst:aver:medium " & frmMain.SystemSetup(2))
        frmMain.BrirodorWrite("syst:aver:fast " & frmMain.SystemSetup(3))
        frmMain.BrirodorWrite("syst:aver:window " & Format(CDec(frmMain.SystemSetup(4)), "0.0"))

        ' The string entry is converted implicitly to the combo index. The default "0" selects the
        ' first startup screen.
        cboStartupScreen.SelectedIndex = frmMain.SystemSetup(5)
        ' MuteSounds stays True only while the startup screen selection changes and is cleared
        ' before the volume is set.
        frmMain.MuteSounds = False

        nudVolume.Value = CDec(frmMain.SystemSetup(0))
        ' Cleared last, after every control has been updated, so the page starts with nothing
        ' marked to save.
        SaveNeeded = False
    End Sub

    Private Sub imgHelpSlow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgHelpSlow.Click, imgHelpFast.Click, imgHelpMedium.Click
        frmMain.sndKeyClick.Play()
        ' Vertical scroll bars are turned on only for this message and turned off again after the
        ' call returns. The title comes from the Tag of whichever help button was clicked.
        GalveviaMessageBox.txtMessage.ScrollBars = ScrollBars.Vertical
        GalveviaMessageBox.GalveviaMsgbox("The filter determines how many readings are averaged to produce the displayed measurements." & ChrW(13) & ChrW(10) & "A higher number will produce a more stable reading, but will have a slower response time.", MsgBoxStyle.OKOnly, CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag & " Filter Setting")
        GalveviaMessageBox.txtMessage.ScrollBars = ScrollBars.None
    End Sub

    Private Sub imgHelpSpan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgHelpSpan.Click
        frmMain.sndKeyClick.Play()
        ' Same scroll-bar pattern as the filter help. The whole sender Tag is used as the title
        ' here.
        GalveviaMessageBox.txtMessage.ScrollBars = ScrollBars.Vertical
        GalveviaMessageBox.GalveviaMsgbox("The BRIRODOR-2400 takes measurements using an RF current to voltage transformer." & ChrW(13) & ChrW(10) &
                                "This parameter determines the maximum change in input that will be averaged." & ChrW(13) & ChrW(10) &
                                "Voltage changes that are smaller than this setting will be averaged. " & ChrW(13) & ChrW(10) &
                                "Changes that are larger than this setting cause the averaging history to be reset.", MsgBoxStyle.OKOnly, CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag)
        GalveviaMessageBox.txtMessage.ScrollBars = ScrollBars.None
    End Sub

    ''' <summary>
    ''' When optTools2 is checked, both panels are hidden because neither comparison is true.
    ''' </summary>
    Private Sub optTools0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optTools1.CheckedChanged, optTools0.CheckedChanged, optTools2.CheckedChanged
        pnlTools0.Visible = optTools0.Checked
        pnlTools1.Visible = optTools1.Checked
    End Sub

    Private Sub optTools0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles optTools1.Click, optTools0.Click, optTools2.Click
        frmMain.sndOptSelect.Play()
        pnlTools0.Visible = optTools0.Checked
        pnlTools1.Visible = optTools1.Checked
    End Sub

    ''' <summary>
    ''' Previous and Next both toggle between pages 0 and 1. From any page other than 0, both go to
    ''' page 0.
    ''' </summary>
    Private Sub imgPagePrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgPagePrev.Click
        frmMain.sndKeyClick.Play()
        If optTools0.Checked = True Then
            optTools1.Checked = True
        Else
            optTools0.Checked = True
        End If
    End Sub

    Private Sub imgPageNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgPageNext.Click
        frmMain.sndKeyClick.Play()
        If optTools0.Checked = True Then
            optTools1.Checked = True
        Else
            optTools0.Checked = True
        End If

    End Sub

    Private Sub imgOpenFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgOpenFile.Click
        ' Not offered while flash drive access is disabled (Maintenance) or no flash drive is in.
        If frmMain.FlashDriveDisabled Or Not LookForFlashDrive() Then
            frmMain.sndError.Play()
            GalveviaMessageBox.GalveviaMsgbox("USB Flash Drive access is not available.", MsgBoxStyle.OkOnly, "Transfer Files")
            Exit Sub
        End If
        frmMain.sndKeyClick.Play()
        ' The form is shown before its file list is refreshed.
        frmMain.fTransferFiles.Show()
        frmMain.fTransferFiles.RefreshFileList()
    End Sub

    Private Sub imgCursor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgCursor.Click
        frmMain.sndKeyClick.Play()
        ' Flips the stored state and relabels the button so it offers the opposite action.
        If frmMain.CursorVisible = True Then
            frmMain.CursorVisible = False
            imgCursor.TextDefault = "     Push to" & ChrW(13) & ChrW(10) & "Show Cursor"
            Cursor.Hide()
        Else
            frmMain.CursorVisible = True
            imgCursor.TextDefault = "    Push to" & ChrW(13) & ChrW(10) & "Hide Cursor"
            Cursor.Show()
        End If
    End Sub
#Region "Terminal"

    Private Sub imgTerminalClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgTerminalClear.Click
        frmMain.sndKeyClick.Play()
        txtTerminal.Text = ""
        ' The buffered terminal text is cleared along with the visible box.
        TerminalData = ""
    End Sub

    Private Sub imgTerminalExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgTerminalExit.Click
        frmMain.sndKeyClick.Play()

        pnlTerminal.Visible = False
        ' Reverses imgTerminalShow_Click: closes the port, leaves terminal mode and stops the read
        ' timer.
        If frmMain.comBRIRODOR.IsOpen = True Then frmMain.comBRIRODOR.Close()
        frmMain.TerminalMode = False
        tmrTerminalRead.Enabled = False
    End Sub

    Private Sub imgTerminalShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgTerminalShow.Click
        frmMain.sndKeyClick.Play()

        pnlTerminal.Visible = True
        ' Opens the port only if it is closed. The input buffer is then emptied, so bytes received
        ' before the terminal opened are not shown.
        If frmMain.comBRIRODOR.IsOpen = False Then frmMain.comBRIRODOR.Open()
        frmMain.comBRIRODOR.DiscardInBuffer()
        frmMain.TerminalMode = True

        ' Puts the instrument in power mode with an internal load set to the value on
        ' imgTerminalLoad before polling starts.
        frmMain.BrirodorWrite("conf:mode:power")
        frmMain.BrirodorWrite("conf:load:mode:int")

        frmMain.BrirodorWrite("conf:load:int " & imgTerminalLoad.TextDefault)
        tmrTerminalRead.Enabled = True

        txtTerminal.Focus()
    End Sub

    Private Sub txtTerminal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTerminal.KeyPress
        ' Each key goes to the port as it is typed. Enter sends CR followed by LF.
        frmMain.comBRIRODOR.Write(e.KeyChar)
        If e.KeyChar = vbCr Then
            frmMain.comBRIRODOR.Write(ChrW(10))
        End If

        ' Without local echo the key is marked handled, so it is not added to the text box.
        If Not chkTerminalLocalEcho.Checked Then e.Handled = True

    End Sub

    Private Sub imgTerminalSetupCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgTerminalSetupCancel.Click
        frmMain.sndKeyClick.Play()
        pnlTerminalSetup.Visible = False
        txtTerminal.Focus()
    End Sub

    Private Sub imgTerminalSetupOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgTerminalSetupOK.Click
        frmMain.sndKeyClick.Play()
        pnlTerminalSetup.Visible = False
        ' The port is closed before its settings change and reopened at the end. The new settings
        ' take effect even if the port had been closed before.
        If frmMain.comBRIRODOR.IsOpen = True Then frmMain.comBRIRODOR.Close()
        ' The combo text is converted implicitly to the integer baud rate.
        frmMain.comBRIRODOR.BaudRate = cboTerminalBaudRate.Text
        ' Index 0 means 7 data bits and any other index means 8. This must mirror the mapping in
        ' imgTerminalSetup_Click.
        Select Case cboTerminalDataBits.SelectedIndex
            Case 0
                frmMain.comBRIRODOR.DataBits = 7
            Case Else
                frmMain.comBRIRODOR.DataBits = 8
        End Select

        ' Indexes 0, 1 and 2 map to One, OnePointFive and Two, and any higher index also maps to
        ' Two.
        Select Case cboTerminalStopBits.SelectedIndex
            Case 0
                frmMain.comBRIRODOR.StopBits = IO.Ports.StopBits.One
            Case 1
                frmMain.comBRIRODOR.StopBits = IO.Ports.StopBits.OnePointFive
            Case Else
                frmMain.comBRIRODOR.StopBits = IO.Ports.StopBits.Two
        End Select
        ' The indexes are cast directly to the Parity and Handshake enums, so the combo items must
        ' be in enum order, for example None, Odd, Even, Mark, Space for parity.
        frmMain.comBRIRODOR.Parity = cboTerminalParity.SelectedIndex
        frmMain.comBRIRODOR.Handshake = CType(cboTerminalHandShaking.SelectedIndex, IO.Ports.Handshake)

        frmMain.comBRIRODOR.Open()
        txtTerminal.Focus()
    End Sub

    Private Sub pnlTerminalSetup_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlTerminalSetup.Paint
        ' Insets a 2-pixel black border by 2 pixels. The extra pixel in Width - 5 and Height - 5
        ' keeps the right and bottom edges inside the panel.
        Dim r As New Rectangle(2, 2, pnlTerminalSetup.Width - 5, pnlTerminalSetup.Height - 5)
        Dim myPen As Pen = New Pen(Drawing.Color.Black, 2)
        e.Graphics.DrawRectangle(myPen, r)
        myPen.Dispose()
    End Sub

    ''' <summary>
    ''' Loads the combos from the port's current settings using the reverse of the mappings in
    ''' imgTerminalSetupOK_Click.
    ''' </summary>
    Private Sub imgTerminalSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgTerminalSetup.Click
        frmMain.sndKeyClick.Play()
        pnlTerminalSetup.Visible = True
        cboTerminalBaudRate.Text = frmMain.comBRIRODOR.BaudRate
        Select Case frmMain.comBRIRODOR.DataBits
            Case 7
                cboTerminalDataBits.SelectedIndex = 0
            Case Else
                cboTerminalDataBits.SelectedIndex = 1
        End Select
        If frmMain.comBRIRODOR.StopBits = IO.Ports.StopBits.One Then
            cboTerminalStopBits.SelectedIndex = 0
        ElseIf frmMain.comBRIRODOR.StopBits = IO.Ports.StopBits.OnePointFive Then
            cboTerminalStopBits.SelectedIndex = 1
        Else
            cboTerminalStopBits.SelectedIndex = 2
        End If
        cboTerminalParity.SelectedIndex = frmMain.comBRIRODOR.Parity
        cboTerminalHandShaking.SelectedIndex = frmMain.comBRIRODOR.Handshake
    End Sub

#End Region
#Region "Revision Log"

    Private Sub imgRevLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgRevLog.Click
        ' A Static local keeps its value across calls, so the resource is parsed only the first
        ' time the log is opened.
        Static Dim Loaded As Boolean
        frmMain.sndKeyClick.Play()
        pnlRevisionLog.Visible = True
        TabControl2.SelectedIndex = 0

        If Not Loaded Then
            ' Set before parsing, so a failed load is not retried on later clicks.
            Loaded = True
            Try


                ' Splits the embedded text on CR LF. Lines such as "[Software]" switch the target
                ' box. Lines before any marker go to Firmware because the section starts at 0.
                Dim strLines() As String = Split(My.Resources.Resource1.Revisions, ChrW(13) & ChrW(10))
                Dim strLine As String = ""
                Dim strSubSection As Integer = 0
                Dim i As Integer

                txtRevFirmware.Text = ""
                txtRevSoftware.Text = ""
                txtRevOS.Text = ""
                For i = 0 To UBound(strLines)
                    strLine = strLines(i)
                    If strLine = "[Firmware]" Then
                        strSubSection = 0
                    ElseIf strLine = "[Software]" Then
                        strSubSection = 1
                    ElseIf strLine = "[OS]" Then
                        strSubSection = 2
                    Else
                        ' The split removed the line breaks, so each line gets one back. For
                        ' example, "[OS]" followed by "x" leaves txtRevOS holding "x" plus CR LF,
                        ' and the marker line itself is not copied.
                        strLine = strLine & ChrW(13) & ChrW(10)
                        Select Case strSubSection
                            Case 0
                                txtRevFirmware.Text &= strLine
                            Case 1
                                txtRevSoftware.Text &= strLine
                            Case 2
                                txtRevOS.Text &= strLine
                        End Select

                    End If

                Next
            Catch Ex As Exception
                GalveviaMessageBox.GalveviaMsgbox("Error Opening Revision Log File", MsgBoxStyle.OKOnly, "Revision Log")
            End Try
        End If
    End Sub

    Private Sub imgRevLogExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgRevLogExit.Click
        frmMain.sndKeyClick.Play()
        pnlRevisionLog.Visible = False
    End Sub

#End Region
#Region "Load Configuration"

    Private Sub imgLoadConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgLoadConfig.Click
        frmMain.sndKeyClick.Play()
        pnlLoadConfig.Visible = True
        ' The option buttons are loaded from frmMain.LoadImpedanceMode, and the list is rebuilt
        ' from scratch on each opening.
        optLoadConfigResistance.Checked = Not frmMain.LoadImpedanceMode
        optLoadConfigImpedance.Checked = frmMain.LoadImpedanceMode
        alLoadConfigTable.DataRows.Clear()

        Dim NewRow As Resco.Controls.AdvancedList.Row
        For i As Integer = 0 To UBound(frmMain.LoadImpedanceTable)
            NewRow = New Resco.Controls.AdvancedList.Row
            NewRow.SelectedTemplateIndex = 2
            NewRow.TemplateIndex = 1
            ' Each table entry is "resistance,impedance", so StringData(0) is the resistance in
            ' ohms and StringData(1) is the impedance.
            NewRow.StringData = Split(frmMain.LoadImpedanceTable(i), ",")
            alLoadConfigTable.DataRows.Add(NewRow)
        Next


    End Sub

    ''' <summary>
    ''' The Checked state is read only when the page is exited.
    ''' </summary>
    Private Sub optLoadConfigImpedance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optLoadConfigImpedance.Click, optLoadConfigResistance.Click
        frmMain.sndOptSelect.Play()
    End Sub

    Private Sub imgLoadConfigHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgLoadConfigHelp.Click
        frmMain.sndKeyClick.Play()
        GalveviaMessageBox.txtMessage.ScrollBars = ScrollBars.Vertical
        GalveviaMessageBox.GalveviaMsgbox("Even though non-inductive resistors are used in the laod bank, the load bank may need to be compensated due to the DUT output frequency or waveform." & ChrW(13) & ChrW(10) & "This screen allows the compensation of the internal load bank based on impedance." & ChrW(13) & ChrW(10) & "Enter the measured impedance and various resistance settings and the program will interpolate the points inbetween the table entries." & ChrW(13) & ChrW(10) & "You can then select whether to set the load bank by DC resistance or compensated impedance.", MsgBoxStyle.OKOnly, "Impedance Compensation")
        GalveviaMessageBox.txtMessage.ScrollBars = ScrollBars.None
    End Sub

    Private Sub imgLoadConfigExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgLoadConfigExit.Click
        frmMain.sndKeyClick.Play()
        pnlLoadConfig.Visible = False
        ' Edits made on this page reach frmMain and the registry only here, as the page closes.
        frmMain.LoadImpedanceMode = optLoadConfigImpedance.Checked
        Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\SyraLor", "ImpedanceMode", optLoadConfigImpedance.Checked.ToString, Microsoft.Win32.RegistryValueKind.String)

        If alLoadConfigTable.DataRows.Count > 0 Then
            ' The table is rebuilt from the list rows in display order by joining each row's pair
            ' with a comma.
            ReDim frmMain.LoadImpedanceTable(alLoadConfigTable.DataRows.Count - 1)
            For i As Integer = 0 To UBound(frmMain.LoadImpedanceTable)
                frmMain.LoadImpedanceTable(i) = Join(alLoadConfigTable.DataRows(i).StringData, ",")
            Next
        Else
            ' An empty list is stored as the single entry "0,0", so the table always has at least
            ' one row.
            frmMain.LoadImpedanceTable = {"0,0"}
        End If
        ' Stored as a MultiString with one string per row, matching the array read when the page
        ' opens.
        Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\SyraLor", "ImpedanceTable", frmMain.LoadImpedanceTable, Microsoft.Win32.RegistryValueKind.MultiString)
    End Sub

    Private Sub imgLoadConfigAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgLoadConfigAdd.Click
        frmMain.sndKeyClick.Play()
        pnlLoadCompensationNew.Visible = True
        ' LoadCompEdit tells imgLoadCompOK_Click whether to overwrite the selected row or insert a
        ' new one.
        LoadCompEdit = False
        imgLoadCompImpedance.TextDefault = "0"
        imgLoadCompOhms.TextDefault = "0"
    End Sub

    Private Sub imgLoadConfigEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgLoadConfigEdit.Click
        frmMain.sndKeyClick.Play()
        If alLoadConfigTable.SelectedRow Is Nothing Then
            frmMain.sndError.Play()
            GalveviaMessageBox.GalveviaMsgbox("Please select an entry to edit", MsgBoxStyle.OKOnly, "Edit Compensation Entry")
        Else
            pnlLoadCompensationNew.Visible = True
            LoadCompEdit = True
            Dim i() As String
            i = alLoadConfigTable.SelectedRow.StringData
            imgLoadCompOhms.TextDefault = i(0)
            ' Sets the instrument's load to the selected row's resistance as the row is opened for
            ' editing.
            frmMain.BrirodorWrite("conf:load:val " & i(0))
            imgLoadCompImpedance.TextDefault = i(1)
        End If

    End Sub

    ''' <summary>
    ''' Shared by the impedance and ohms buttons. The number pad's label comes from the clicked
    ''' button's Tag, and entries are capped at 6400.
    ''' </summary>
    Private Sub imgLoadCompImpedance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgLoadCompImpedance.Click, imgLoadCompOhms.Click
        frmMain.sndKeyClick.Play()
        frmMain.fNumPad.lblNumPad.Text = DirectCast(sender, Resco.Controls.OutlookControls.ImageButton).Tag
        frmMain.fNumPad.SettingLimit = 6400
        If frmMain.fNumPad.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Only a confirmed entry replaces the button text. Cancel keeps the previous value.
            DirectCast(sender, Resco.Controls.OutlookControls.ImageButton).TextDefault = frmMain.fNumPad.txtNumPad.Text
        End If
        frmMain.fNumPad.Hide()
        ' The decimal point key is hidden after each use of the number pad.
        frmMain.fNumPad.imgNumPadDp.Visible = False
        If DirectCast(sender, Resco.Controls.OutlookControls.ImageButton).Name = imgLoadCompOhms.Name Then
            ' For the ohms button only, waits for ComoActive to clear, pumping messages meanwhile,
            ' before sending the load value.
            While frmMain.ComoActive
                Application.DoEvents()
            End While

            ' Sent whether or not the number pad was confirmed. After a cancel, the previous value
            ' is sent again.
            frmMain.BrirodorWrite("conf:load:val " & DirectCast(sender, Resco.Controls.OutlookControls.ImageButton).TextDefault)
        End If
    End Sub

    Private Sub imgLoadCompCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgLoadCompCancel.Click
        frmMain.sndKeyClick.Play()
        pnlLoadCompensationNew.Visible = False
    End Sub

    Private Sub imgLoadCompOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgLoadCompOK.Click
        frmMain.sndKeyClick.Play()
        pnlLoadCompensationNew.Visible = False
        Dim i() As String
        ' The pair is held in the same resistance-then-impedance order used by the stored table.
        i = {imgLoadCompOhms.TextDefault, imgLoadCompImpedance.TextDefault}


        If LoadCompEdit Then
            ' An edited row is updated in place and keeps its position in the list even if its
            ' resistance changed.
            alLoadConfigTable.SelectedRow.StringData = i
        Else
            Dim NewRow = New Resco.Controls.AdvancedList.Row
            NewRow.SelectedTemplateIndex = 2
            NewRow.TemplateIndex = 1
            NewRow.StringData = i
            If alLoadConfigTable.DataRows.Count = 0 Then
                alLoadConfigTable.DataRows.Add(NewRow)
            Else
                'find where new row goes - sorted by value
                Dim j As String() = {0, 0}
                For k As Integer = 0 To alLoadConfigTable.DataRows.Count - 1
                    j = alLoadConfigTable.DataRows(k).StringData
                    If CDec(imgLoadCompOhms.TextDefault) < CDec(j(0)) Then
                        alLoadConfigTable.DataRows.Insert(k, NewRow)
                        ' Only a row inserted before another row becomes selected. Appended rows,
                        ' and the first row of an empty list, do not.
                        alLoadConfigTable.SelectedRow = NewRow
                        Exit Sub
                    End If
                Next
                alLoadConfigTable.DataRows.Add(NewRow)
            End If
        End If
    End Sub

    Private Sub imgLoadConfigDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgLoadConfigDelete.Click
        frmMain.sndKeyClick.Play()
        If alLoadConfigTable.SelectedRow Is Nothing Then
            frmMain.sndError.Play()
            GalveviaMessageBox.GalveviaMsgbox("Please select an entry to delete", MsgBoxStyle.OKOnly, "Delete Compensation Entry")

        Else
            ' Removes the row from the list only. The stored table changes when the page is
            ' exited.
            alLoadConfigTable.SelectedRow.Delete()
        End If
    End Sub
#End Region
End Class
