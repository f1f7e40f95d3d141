Imports Resco.Controls.OutlookControls
Imports Resco.Controls.AdvancedList
Imports EnterpriseDT.Net.Ftp


Partial Public Class frmTools
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' On the first call, while CalUpdated is False, every calibration and system value is read
    ''' from the instrument onto the maintenance screen, with the progress bar stepping through the
    ''' reads. CalUpdated is then set, so later calls only turn calibration mode on and refresh the
    ''' selected tab. Any exception hides the progress panel, still sets CalUpdated so the full read
    ''' is not repeated, and shows the error text.
    ''' </summary>
    Public Sub EnterCalMode()

        Dim tempDate As String
        Dim InputArray As String()
        Dim ctl As Control

        Try
            frmMain.fMaintenanceScreen.Show()
            frmMain.fMaintenanceScreen.chkFlashDriveDisabled.Checked = frmMain.FlashDriveDisabled
            frmMain.fMaintenanceScreen.optLowRange.Checked = True
            ' The instrument is put in input range 100 on every entry, matching the low-range
            ' option checked just above.
            frmMain.BrirodorWrite("conf:input:range 100")
            frmMain.fMaintenanceScreen.imgAccessCode.TextDefault = frmMain.AccessCode.ToString
            If CalUpdated = False Then
                frmMain.fMaintenanceScreen.pnlRefresh.Visible = True
                frmMain.fMaintenanceScreen.pgbRefresh.Value = 0
                ' The fixed reads below advance the bar to 13, and each ImageButton on TabPage5
                ' adds one more, so 27 covers 14 such buttons.
                frmMain.fMaintenanceScreen.pgbRefresh.Maximum = 27
                frmMain.fMaintenanceScreen.Refresh()
                frmMain.fMaintenanceScreen.imgMinTemp.TextDefault = frmMain.BrirodorWrite("syst:mint?")
                frmMain.fMaintenanceScreen.pgbRefresh.Value = 1
                frmMain.fMaintenanceScreen.imgMaxTemp.TextDefault = frmMain.BrirodorWrite("syst:maxt?")
                frmMain.fMaintenanceScreen.pgbRefresh.Value = 2
                frmMain.fMaintenanceScreen.imgWarnTemp.TextDefault = frmMain.BrirodorWrite("syst:almt?")
                frmMain.fMaintenanceScreen.pgbRefresh.Value = 3

                ' The reply must equal "ON" exactly. Any other reply counts as off, so the button
                ' offers to enable fan control and FanControl is stored as False.
                If frmMain.BrirodorWrite("syst:fanc?") = "ON" Then
                    frmMain.fMaintenanceScreen.imgFanControl.TextDefault = "Disable Fan Control"
                    frmMain.fMaintenanceScreen.FanControl = True
                Else
                    frmMain.fMaintenanceScreen.imgFanControl.TextDefault = "Enable Fan Control"
                    frmMain.fMaintenanceScreen.FanControl = False
                End If
                frmMain.fMaintenanceScreen.pgbRefresh.Value = 4
                ' The compensation reply is compared with "ON" in the same way to set the offsets
                ' checkbox.
                If frmMain.BrirodorWrite("cal:compensation?") = "ON" Then
                    frmMain.fMaintenanceScreen.chkEnableOffsets.Checked = True
                Else
                    frmMain.fMaintenanceScreen.chkEnableOffsets.Checked = False
                End If
                ' The stored load reply is divided by 10 and shown with no decimals; for example,
                ' a reply of 500 shows 50.
                frmMain.fMaintenanceScreen.imgLoad.TextDefault = Format((frmMain.BrirodorWrite("conf:load:val?") / 10), "0")
                frmMain.fMaintenanceScreen.pgbRefresh.Value = 5
                ' Zero values are rounded to whole numbers for display, and the up-down control
                ' takes the rounded text back. Gain values are shown and loaded as received.
                frmMain.fMaintenanceScreen.imgLowZero.TextDefault = Format(CDec(frmMain.BrirodorWrite("cal:lz0.1?")), "0")
                frmMain.fMaintenanceScreen.nudCalZeroLow.Value = CDec(frmMain.fMaintenanceScreen.imgLowZero.TextDefault)
                frmMain.fMaintenanceScreen.pgbRefresh.Value = 6
                frmMain.fMaintenanceScreen.imgLowGain.TextDefault = frmMain.BrirodorWrite("cal:lg0.1?")
                frmMain.fMaintenanceScreen.nudCalGainLow.Value = CDec(frmMain.fMaintenanceScreen.imgLowGain.TextDefault)
                frmMain.fMaintenanceScreen.pgbRefresh.Value = 7
                frmMain.fMaintenanceScreen.imgHighZero.TextDefault = Format(CDec(frmMain.BrirodorWrite("cal:hz0.1?")), "0")
                frmMain.fMaintenanceScreen.nudCalZeroHigh.Value = CDec(frmMain.fMaintenanceScreen.imgHighZero.TextDefault)
                frmMain.fMaintenanceScreen.pgbRefresh.Value = 8
                frmMain.fMaintenanceScreen.imgHighGain.TextDefault = frmMain.BrirodorWrite("cal:hg0.1?")
                frmMain.fMaintenanceScreen.nudCalGainHigh.Value = CDec(frmMain.fMaintenanceScreen.imgHighGain.TextDefault)
                frmMain.fMaintenanceScreen.pgbRefresh.Value = 9
                frmMain.fMaintenanceScreen.imgSetSerial.TextDefault = frmMain.BrirodorWrite("cal:set_serial_number?")
                frmMain.fMaintenanceScreen.pgbRefresh.Value = 10
                ' The progress step is taken before the reply is checked, so a reply that is not a
                ' date still advances the bar.
                tempDate = frmMain.BrirodorWrite("cal:set_caldate?")
                frmMain.fMaintenanceScreen.pgbRefresh.Value = 11
                ' The reply is comma-separated, and commas become slashes so IsDate can parse it.
                ' If it still doesn't parse, the date picker keeps its current value.
                tempDate = Replace(tempDate, ",", "/")
                If IsDate(tempDate) Then frmMain.fMaintenanceScreen.tchSetCalDate.Value = CDate(tempDate)

                frmMain.fMaintenanceScreen.imgBackLight.TextDefault = frmMain.BrirodorWrite("syst:back?")
                frmMain.fMaintenanceScreen.nudBackLight.Value = CDec(frmMain.fMaintenanceScreen.imgBackLight.TextDefault)
                frmMain.fMaintenanceScreen.pgbRefresh.Value = 12
                frmMain.fMaintenanceScreen.imgFanSpeed.TextDefault = frmMain.BrirodorWrite("syst:fan?")
                frmMain.fMaintenanceScreen.nudFanspeed.Value = CDec(frmMain.fMaintenanceScreen.imgFanSpeed.TextDefault)
                frmMain.fMaintenanceScreen.pgbRefresh.Value = 13

                ' Starts as a one-element empty array. Each ImageButton's Tag split below replaces
                ' it.
                ReDim InputArray(0)
                InputArray(0) = ""

                ' Each ImageButton on TabPage5 carries its query command as the first
                ' comma-separated entry of its Tag. "?" is appended and the reply becomes the
                ' button text. Other control types are skipped and don't advance the bar.
                For Each ctl In frmMain.fMaintenanceScreen.TabPage5.Controls

                    If TypeOf ctl Is ImageButton Then
                        InputArray = Split(ctl.Tag, ",")
                        CType(ctl, ImageButton).TextDefault = frmMain.BrirodorWrite(InputArray(0) & "?")
                        frmMain.fMaintenanceScreen.pgbRefresh.Value += 1
                    End If
                Next

                frmMain.fMaintenanceScreen.pnlRefresh.Visible = False
                CalUpdated = True 'only want to update first time in
            Else
                ' On later entries the values already on screen are reused. Only calibration mode
                ' is switched on, then tab-dependent items are read: tab 0 reloads the load value
                ' and actual load, and tab 5 rereads the relays.
                frmMain.BrirodorWrite("Cal:calmode on")
                Select Case frmMain.fMaintenanceScreen.TabControl1.SelectedIndex
                    Case 0 'Temp
                        'only load and relays need to be updated
                        frmMain.fMaintenanceScreen.imgLoad.TextDefault = Format((frmMain.BrirodorWrite("conf:load:val?") / 10), "0")
                        frmMain.fMaintenanceScreen.lblLoadActual.Text = frmMain.BrirodorWrite("conf:load:actual?")
                    Case 1 'V Cal
                        'calibration values should not change
                    Case 2 'Load Cal
                        'calibration values should not change
                    Case 3 'Supplies
                        'read live on the tab
                    Case 4 'Burn-In
                        'nothing to refresh
                    Case 5 'Relays
                        frmMain.fMaintenanceScreen.ReadRelays()
                End Select
            End If


        Catch ex As Exception
            frmMain.fMaintenanceScreen.pnlRefresh.Visible = False
            CalUpdated = True
            GalveviaMsgbox("The following error has occurred:" & Chr(13) & Chr(10) & ex.ToString, vbOKOnly, "Refresh Calibration Values")
        End Try

    End Sub

    ''' <summary>
    ''' Looks on the FTP server for firmware (.s19), program (.exe) and OS (NK .bin) files newer
    ''' than the installed ones. Each newer file's name and size go to the UpdateFirmware,
    ''' UpdateSoftware and UpdateOs fields, and a checkbox is offered for each kind. The connection
    ''' stays open when something is found, and is closed when nothing is found, on error, or by
    ''' imgCancel_Click.
    ''' </summary>
    Private Sub imgUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgUpdate.Click
        'Call internet access DLL
        Dim PutFolder As String
        Dim Destination As String
        Dim File As String
        Dim Filesplit() As String
        Dim VersionSplit() As String
        Dim SoftwareSplit() As String
        Dim OsSplit() As String
        Dim RemoteFile As EnterpriseDT.Net.Ftp.FTPFile

        ' Only the exact text "yes" lets the check go on; anything else plays the error sound and
        ' stops.
        If txtRemoteServerReachable.Text <> "yes" Then
            frmMain.sndError.Play()
            GalveviaMsgbox("Can't connect to FTP Update site." & Chr(13) & Chr(10) & "Unable to continue.", vbOKOnly, "Update System")
            Exit Sub
        End If
        frmMain.sndKeyClick.Play()
        'Scan for new update files
        lblFtpUpdateStatus.Text = "Checking for Updates"
        lblFtpUpdateStatus.Visible = True
        Me.Refresh()
        Dim FolderPath As String = "Flash_Programming/Flash_Programs/Customer_Folder/BRIRODOR-2400"
        File = "\Hard Disk\BRIRODOR-2400\BRIRODOR-2400_FTP.exe"
        Destination = "BRIRODOR-2400.exe"
        PutFolder = "\Hard Disk\BRIRODOR-2400\BRIRODOR-2400.exe"
        Try

            ' A new connection object is made on each click, with BytesTransferred routed to
            ' ftp_BytesTransferred for the download progress display.
            ftpConnect = New ExFTPConnection()
            AddHandler ftpConnect.BytesTransferred, AddressOf ftp_BytesTransferred
            ftpConnect.LicenseOwner = "YOUR_LICENSE_OWNER"
            ftpConnect.LicenseKey = "YOUR_LICENSE_KEY"
            ftpConnect.ServerAddress = "ftp.vendor.example"
            ftpConnect.UserName = "anonymous"
            ftpConnect.Password = "mail@not.sent"

            ftpConnect.Connect()
            ftpConnect.ChangeWorkingDirectory(FolderPath)
            Dim FileArray As String() = ftpConnect.GetFiles()
            Dim FileArrayInfo() As EnterpriseDT.Net.Ftp.FTPFile = ftpConnect.GetFileInfos()
            Dim NewFirmware As Boolean = False
            Dim NewSoftware As Boolean = False
            Dim NewOsVersion As Boolean = False
            ' Installed versions come from label text split on dots: software needs four numeric
            ' parts and the OS three. Otherwise the conversions below throw and the catch block
            ' reports the error.
            Filesplit = Split(lblSoftware.Text, ".")
            VersionSplit = Split(lblOsVersion.Text, ".")
            Dim CheckVersionString As String = ""
            ' Every remote file is tested for all three kinds. Later matches overwrite earlier
            ' ones, so the recorded file is the last newer one in listing order, not necessarily
            ' the highest.
            For Each RemoteFile In FileArrayInfo
                'Firmware update is only a text file that ends in s19

                If InStr(RemoteFile.Name, ".s19", CompareMethod.Text) Then
                    ' The firmware label plus ".s19" is compared with the remote name; for
                    ' example, label "2.1" gives "2.1.s19", and a remote "2.3.s19" is later.
                    CheckVersionString = lblFirmware.Text & ".s19"
                    If IsLaterVersion(RemoteFile.Name, CheckVersionString) Then
                        NewFirmware = True
                        UpdateFirmwareFile = RemoteFile.Name
                        UpdateFirmwareSize = RemoteFile.Size
                    End If
                End If
                'Check for new software(program) version
                If InStr(RemoteFile.Name, "BRIRODOR-2400", CompareMethod.Text) > 0 And InStr(RemoteFile.Name, ".exe", CompareMethod.Text) > 0 Then

                    'get version level and build level, then
                    'compare to local version.  Look for higher version or build level
                    CheckVersionString = Mid(RemoteFile.Name, InStr(RemoteFile.Name, "_") + 1, InStr(RemoteFile.Name, ".exe") - InStr(RemoteFile.Name, "_") - 1)
                    SoftwareSplit = Split(CheckVersionString, "-")
                    If UBound(SoftwareSplit, 1) = 3 Then

                        If CDbl(SoftwareSplit(0)) > Convert.ToDouble(CDec(Filesplit(0))) Then
                            NewSoftware = True
                            UpdateSoftwareFile = RemoteFile.Name
                            UpdateSoftwareSize = RemoteFile.Size

                        ElseIf CDbl(SoftwareSplit(0)) = Convert.ToDouble(CDec(Filesplit(0))) Then
                            If CDbl(SoftwareSplit(1)) > Convert.ToDouble(CDec(Filesplit(1))) Then
                                NewSoftware = True
                                UpdateSoftwareFile = RemoteFile.Name
                                UpdateSoftwareSize = RemoteFile.Size

                            ElseIf CDbl(SoftwareSplit(1)) = Convert.ToDouble(CDec(Filesplit(1))) Then
                                If CDbl(SoftwareSplit(2)) > Convert.ToDouble(CDec(Filesplit(2))) Then
                                    NewSoftware = True
                                    UpdateSoftwareFile = RemoteFile.Name
                                    UpdateSoftwareSize = RemoteFile.Size

                                ElseIf CDbl(SoftwareSplit(2)) = Convert.ToDouble(CDec(Filesplit(2))) Then
                                    If CDbl(SoftwareSplit(3)) > Convert.ToDouble(CDec(Filesplit(3))) Then
                                        NewSoftware = True
                                        UpdateSoftwareFile = RemoteFile.Name
                                        UpdateSoftwareSize = RemoteFile.Size

                                    End If
                                End If
                            End If
                        End If
                    End If

                End If
                'check for new OS version
                If InStr(RemoteFile.Name, "NK", CompareMethod.Text) > 0 And InStr(RemoteFile.Name, ".bin", CompareMethod.Text) > 0 Then
                    'we have an NK file, check to see if we need it.
                    CheckVersionString = Mid(RemoteFile.Name, InStr(RemoteFile.Name, "_") + 1, InStr(RemoteFile.Name, ".bin") - InStr(RemoteFile.Name, "_") - 1)
                    ' OS names follow the same pattern with three dash-separated parts, for
                    ' example "NK_4-1-3.bin", compared against lblOsVersion in the same order.
                    OsSplit = Split(CheckVersionString, "-")
                    If UBound(OsSplit, 1) = 2 Then

                        If CDbl(OsSplit(0)) > Convert.ToDouble(CDec(VersionSplit(0))) Then
                            NewOsVersion = True
                            UpdateOsFile = RemoteFile.Name
                            UpdateOsSize = RemoteFile.Size

                        ElseIf CDbl(OsSplit(0)) = Convert.ToDouble(CDec(VersionSplit(0))) Then
                            If CDbl(OsSplit(1)) > Convert.ToDouble(CDec(VersionSplit(1))) Then
                                NewOsVersion = True
                                UpdateOsFile = RemoteFile.Name
                                UpdateOsSize = RemoteFile.Size

                            ElseIf CDbl(OsSplit(1)) = Convert.ToDouble(CDec(VersionSplit(1))) Then
                                If CDbl(OsSplit(2)) > Convert.ToDouble(CDec(VersionSplit(2))) Then
                                    NewOsVersion = True
                                    UpdateOsFile = RemoteFile.Name
                                    UpdateOsSize = RemoteFile.Size

                                End If
                            End If
                        End If
                    End If
                End If
            Next

            ' With nothing newer, the connection is closed and all update panels are hidden again.
            If NewFirmware = False And NewSoftware = False And NewOsVersion = False Then
                If ftpConnect.IsConnected = True Then
                    ftpConnect.Close()
                End If
                GalveviaMsgbox("No Updates are available at this time", vbOKOnly, "Update System")
                pnlUpdate.Visible = False
                pnlFtpUpdate.Visible = False
                lblFtpUpdateStatus.Visible = False
            Else
                ' The connection is left open here, so the selection panel works with the session
                ' from this scan.
                pnlFtpUpdate.Visible = True
                pnlFtpUpdateSelection.Visible = True
                pnlFtpUpdateStatus.Visible = False
                Dim tempStr As String = ""

                If NewFirmware = True Then
                    ' The firmware caption is the file name without ".s19". Each kind with no
                    ' newer file gets a disabled, unchecked box.
                    tempStr = Replace(UpdateFirmwareFile, ".s19", "")
                    chkFirmware.Text = "Update Firmware to " & tempStr
                    chkFirmware.Enabled = True
                    chkFirmware.Checked = True
                Else
                    chkFirmware.Text = "No Firmware Update Available"
                    chkFirmware.Checked = False
                    chkFirmware.Enabled = False
                End If
                If NewSoftware = True Then
                    tempStr = Replace(UpdateSoftwareFile, "BRIRODOR-2400_", "")
                    tempStr = Replace(tempStr, "-", ".")
                    tempStr = Replace(tempStr, ".exe", "")
                    chkSoftware.Text = "Update Software to " & tempStr
                    chkSoftware.Enabled = True
                    chkSoftware.Checked = True
                Else
                    chkSoftware.Text = "No Software Update Available"
                    chkSoftware.Checked = False
                    chkSoftware.Enabled = False
                End If
                If NewOsVersion = True Then
                    tempStr = Replace(UpdateOsFile, "NK_", "")
                    tempStr = Replace(tempStr, "-", ".")
                    tempStr = Replace(tempStr, ".bin", "")
                    chkOs.Text = "Update OS to " & tempStr
                    chkOs.Enabled = True
                    chkOs.Checked = True
                Else
                    chkOs.Text = "No OS Update Available"
                    chkOs.Checked = False
                    chkOs.Enabled = False
                End If
            End If
        Catch ex As Exception
            ' The connection is closed only if it was established before the failure.
            If ftpConnect.IsConnected = True Then
                ftpConnect.Close()
            End If
            GalveviaMsgbox("The following Error has occured:" & Chr(13) & Chr(10) & ex.ToString, vbOKOnly, "FTP Update")
            Dim tempMessage As String = ex.Message
        End Try

    End Sub

    ''' <summary>
    ''' True when Remote names a later version than Local. The names are compared part by part
    ''' between dots, numbers by value and other parts as text, so "1.0.2.0.s19" is later than
    ''' "1.0.1.30.s19" and "1.0.1.100.s19" than "1.0.1.30.s19".
    ''' </summary>
    Private Shared Function IsLaterVersion(ByVal Remote As String, ByVal Local As String) As Boolean
        ' Only parts present in both names are compared, from left to right, and the first
        ' differing part decides.
        Dim RemoteParts() As String = Split(Remote, ".")
        Dim LocalParts() As String = Split(Local, ".")
        Dim I As Integer
        For I = 0 To Math.Min(UBound(RemoteParts), UBound(LocalParts))
            If IsNumeric(RemoteParts(I)) And IsNumeric(LocalParts(I)) Then
                ' Both numeric: compared by value, so "10" beats "9" and "07" equals "7".
                If CDbl(RemoteParts(I)) <> CDbl(LocalParts(I)) Then Return CDbl(RemoteParts(I)) > CDbl(LocalParts(I))
            ElseIf RemoteParts(I) <> LocalParts(I) Then
                ' Otherwise VB string comparison decides, which is character order rather than
                ' numeric order.
                Return RemoteParts(I) > LocalParts(I)
            End If
        Next
        ' When all shared parts match, the name with more parts is later; identical names return
        ' False.
        Return UBound(RemoteParts) > UBound(LocalParts)
    End Function

    ''' <summary>
    ''' The progress bar shows transferred bytes as a percentage of FileSize, read back from the
    ''' label text; for example, 250000 of 1000000 gives 25. When FileSize is 0 only the byte count
    ''' is shown, and the division is skipped. DoEvents lets the label and bar repaint while the
    ''' transfer runs.
    ''' </summary>
    Private Sub ftp_BytesTransferred(ByVal sender As Object, ByVal e As EnterpriseDT.Net.Ftp.BytesTransferredEventArgs)
        lblBytesDownloaded.Text = CStr(e.ByteCount)
        If FileSize <> 0 Then
            pgbDownloadStatus.Value = (CDbl(lblBytesDownloaded.Text) / FileSize) * 100
        End If
        System.Windows.Forms.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' One handler serves three cancel buttons. It hides the update panels and closes an open FTP
    ''' connection left from imgUpdate_Click.
    ''' </summary>
    Private Sub imgCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgCancel.Click, imgFtpCancelUpdate.Click, imgCancelSoftware.Click
        frmMain.sndKeyClick.Play()
        pnlUpdate.Visible = False
        pnlFtpUpdate.Visible = False
        lblFtpUpdateStatus.Visible = False
        If ftpConnect.IsConnected = True Then
            ftpConnect.Close()
        End If

    End Sub

End Class
