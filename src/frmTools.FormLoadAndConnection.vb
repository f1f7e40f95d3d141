' Provides the tools screen's navigation, its startup layout and its check for a network update
' path. The load handler stacks every sub-panel at a fixed position on a 320 by 240 form and hides
' all but the first tools page; click handlers then show panels, and the image that returns to the
' main form hides them again one level at a time. The firmware update click runs
' CheckConnectionStatus, which uses the shared Connected property and then native internet calls
' to fill three yes/no boxes that decide whether the update image appears. Several handlers drive
' the main form directly through its timers, sounds, mode and shared number pad.
Imports System.Runtime.InteropServices
Imports EnterpriseDT.Net.Ftp
Imports System.Net
Imports System.Threading

Partial Public Class frmTools
    Inherits System.Windows.Forms.Form

    Private WithEvents Label37 As System.Windows.Forms.Label
    Private WithEvents Label38 As System.Windows.Forms.Label
    Private WithEvents Label36 As System.Windows.Forms.Label
    Private WithEvents Label35 As System.Windows.Forms.Label
    Private WithEvents lblTerminalMeasurement As System.Windows.Forms.Label

    ''' <summary>
    ''' Shared, so every instance of this form uses the same connection object.
    ''' </summary>
    Private Shared ftpConnect As New ExFTPConnection
    ''' <summary>
    ''' Never assigns a return value, so it returns the default 0. The percentage is a floating
    ''' division converted to the bar's integer value; for example, 512 of 2048 bytes gives 0.25 *
    ''' 100 = 25.
    ''' </summary>
    Public Function myCopyProgressRoutine(ByVal TotalFileSize As Long, ByVal TotalBytesTransferred As Long, _
                   ByVal StreamSize As Long, ByVal StreamBytesTransferred As Long, _
                   ByVal dwStreamNumber As Integer, ByVal dwCallbackReason As Integer, ByVal hSourceFile As Integer, _
                   ByVal hDestinationFile As Integer, ByVal lpData As Integer) As Integer

        ' A zero-size file would divide by zero, so the bar is left unchanged.
        If TotalFileSize <> 0 Then
            pgbUpdateStatus.Value = (TotalBytesTransferred / TotalFileSize) * 100
        End If

    End Function
    Public Function myFtpCopyProgressRoutine(ByVal TotalFileSize As Long, ByVal TotalBytesTransferred As Long, _
               ByVal StreamSize As Long, ByVal StreamBytesTransferred As Long, _
               ByVal dwStreamNumber As Integer, ByVal dwCallbackReason As Integer, ByVal hSourceFile As Integer, _
               ByVal hDestinationFile As Integer, ByVal lpData As Integer) As Integer
        If TotalFileSize <> 0 Then
            pgbDownloadStatus.Value = (TotalBytesTransferred / TotalFileSize) * 100
        End If
        lblBytesDownloaded.Text = TotalBytesTransferred
        ' Lets the form repaint the bar and the byte count while the transfer is still running.
        Application.DoEvents()
    End Function


    ''' <summary>
    ''' Acts as a back button. Only the first visible panel in this order is closed per click. The
    ''' update panel falls back to the firmware version panel. With no panel open, the user settings
    ''' are flushed and control returns to the main form in measurement mode.
    ''' </summary>
    Private Sub imgMain_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles imgMain.Click
        frmMain.sndKeyClick.Play()

        If pnlUpdate.Visible = True Then
            pnlUpdate.Visible = False
            pnlFirmwareVersion.Visible = True
        ElseIf pnlRestore.Visible = True Then
            pnlRestore.Visible = False
        ElseIf pnlFirmwareVersion.Visible = True Then
            pnlFirmwareVersion.Visible = False
            ' The timer is restarted only if it was stopped, with LastRead reset to now first.
            If frmMain.tmrSysTime.Enabled = False Then
                frmMain.LastRead = DateAndTime.Now
                frmMain.tmrSysTime.Enabled = True
            End If
        ElseIf pnlCalibrateOptions.Visible = True Then
            pnlCalibrateOptions.Visible = False
        Else
            RegFlushKey(HKEY_CURRENT_USER)
            frmMain.SystemMode = SystemModes.Measurement
            ' The debounce timer is enabled before the main form is shown again.
            frmMain.tmrDebounce.Enabled = True
            frmMain.Show()
            Me.Hide()
        End If

    End Sub

    Private Sub imgCalTouch_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles imgCalTouch.Click
        frmMain.sndKeyClick.Play()

        Dim CalType As Long = 4
        Dim MSHkey As Microsoft.Win32.RegistryKey
        ' CreateSubKey opens the key, or creates it if it is missing, so GetValue still works on a
        ' first run and falls back to 4.
        MSHkey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\Hampshire\CurrentVersion\CalType")
        CalType = MSHkey.GetValue("CalType", 4)
        MSHkey.Close()
        ' Only 3, 4, 7 and 20 select an option; any other stored value changes no option.
        If CalType = 3 Then optTouchCal3.Checked = True
        If CalType = 4 Then optTouchCal4.Checked = True
        If CalType = 7 Then optTouchCal7.Checked = True
        If CalType = 20 Then optTouchCal20.Checked = True
        pnlCalibrateOptions.Visible = True
    End Sub

    Private Sub imgShowWeb_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles imgShowWeb.Click
        frmMain.sndKeyClick.Play()

        ' If starting the browser fails, the user sees the exception text instead of an unhandled
        ' error.
        Try
            System.Diagnostics.Process.Start("iesample.exe", "www.cyderix.com")
        Catch ex As Exception
            GalveviaMsgbox("The following Error has occurred:" & vbCrLf & ex.Message, MsgBoxStyle.OkOnly, "Go To Internet")
        End Try
    End Sub

    Private Sub imgExit_Click(ByVal Sender As Object, ByVal e As EventArgs)
        frmMain.sndKeyClick.Play()
        frmMain.Close()
    End Sub

    Private Sub frmTools_Load(ByVal Sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Fixes the form at 320 by 240, which the centring below depends on.
        Me.Height = 240
        Me.Width = 320

        pnlUpdate.Visible = False
        pnlUpdate.Left = 0
        pnlUpdate.Top = 0

        pnlRestore.Visible = False
        pnlRestore.Left = 0
        pnlRestore.Top = 0

        pnlFirmwareVersion.Visible = False
        pnlFirmwareVersion.Left = 0
        pnlFirmwareVersion.Top = 0

        pnlCalibrateOptions.Top = 0
        pnlCalibrateOptions.Left = 0
        pnlCalibrateOptions.Visible = False

        pnlFtpUpdate.Top = TabControl1.Top
        pnlFtpUpdate.Left = TabControl1.Left
        pnlFtpUpdate.Visible = False

        pnlFtpUpdateSelection.Top = 46
        pnlFtpUpdateSelection.Left = 11
        pnlFtpUpdateStatus.Top = pnlFtpUpdateSelection.Top
        pnlFtpUpdateStatus.Left = pnlFtpUpdateSelection.Left
        pnlFtpUpdateStatus.Visible = False

        pnlUpdateProgress.Visible = False
        ' Centres the progress panel; for example, a panel 200 wide gives (320 - 200) / 2 = 60.
        pnlUpdateProgress.Left = (Me.Width - pnlUpdateProgress.Width) / 2
        pnlUpdateProgress.Top = (Me.Height - pnlUpdateProgress.Height) / 2

        pnlTerminal.Left = 0
        pnlTerminal.Top = 0
        pnlTerminal.Visible = False

        lblUpdateStatus.Left = 19
        lblUpdateStatus.Top = 38
        lblUpdateStatus.Visible = False

        pnlSetupDisplay.Top = 0
        pnlSetupDisplay.Left = 0
        pnlSetupDisplay.Visible = False

        pnlTools.Left = 0
        pnlTools.Top = 0
        pnlTools.Width = 320
        pnlTools.Height = 240

        ' The three tools pages share one position, and only page 0 starts visible.
        pnlTools0.Left = 33
        pnlTools0.Top = 15
        pnlTools0.Visible = True

        pnlTools1.Left = 33
        pnlTools1.Top = 15
        pnlTools1.Visible = False

        pnlTools2.Left = 33
        pnlTools2.Top = 15
        pnlTools2.Visible = False

        pnlRemoteSetup.Left = 0
        pnlRemoteSetup.Top = 0
        pnlRemoteSetup.Visible = False

        pnlRevisionLog.Left = 0
        pnlRevisionLog.Top = 0
        pnlRevisionLog.Visible = False

        pnlLoadConfig.Left = 0
        pnlLoadConfig.Top = 0
        pnlLoadConfig.Visible = False

        pnlLoadCompensationNew.Left = 4
        pnlLoadCompensationNew.Top = 0
        pnlLoadCompensationNew.Visible = False

        ' Each Tag holds four strings. The first is a prompt, the second a command prefix ending
        ' in a space so a value can follow, and the last two are numbers stored as text.
        imgAvgFast.Tag = New String() {"Enter New Fast Averaging Setting", "syst:aver:fast ", "200", "3"}
        imgAvgMedium.Tag = New String() {"Enter New Medium Averaging Setting", "syst:aver:medium ", "200", "2"}
        imgAvgSlow.Tag = New String() {"Enter New Slow Averaging Setting", "syst:aver:slow ", "200", "1"}
        imgAvgWindow.Tag = New String() {"Enter New Averaging Window Limit", "syst:aver:window ", "100", "4"}
        imgCalTouch.TextDefault = "    Calibrate" & vbNewLine & "Touchscreen"
        imgSetTime.TextDefault = "Set Time" & vbNewLine & "  & Date"
        imgMaintenance.TextDefault = "     System" & vbNewLine & "Maintenance"
        imgMeasConfig.TextDefault = "System" & vbNewLine & " Setup"
        imgSystemFirmware.TextDefault = "System Version" & vbNewLine & "     & Updates"
        imgShowWeb.TextDefault = "  Go To" & vbNewLine & "Internet"
        imgRemote.TextDefault = "       Go To" & vbNewLine & "Remote Mode"
        imgOpenFile.TextDefault = "Transfer Files"
        imgTerminalShow.TextDefault = " RS-232" & vbNewLine & "Terminal"
        imgCursor.TextDefault = "     Push to" & vbNewLine & "Show Cursor"
        imgLoadConfig.TextDefault = "        Load" & vbNewLine & "Configuration"
    End Sub

    Private Sub imgFirmwareUpdate_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles imgFirmwareUpdate.Click
        ' Switches to the first tab and shows the update panel before the connection check, which
        ' blocks for at least 200 ms.
        TabControl1.SelectedIndex = 0
        frmMain.sndKeyClick.Play()
        pnlUpdate.Visible = True

        CheckConnectionStatus()
    End Sub
    ''' <summary>
    ''' Each stage resets to "no" and is repainted with a short pause, so the user sees the
    ''' progress. A later stage runs only if the stage before it succeeded.
    ''' </summary>
    Public Sub CheckConnectionStatus()
        Dim intReturn, hOpen, hConnection As Integer
        Dim strUrl As String = "VB OpenUrl"

        txtNetworkConnected.Text = "no"
        txtInternetReachable.Text = "no"
        txtRemoteServerReachable.Text = "no"
        Refresh()
        Thread.Sleep(200)

        If Connected = True Then
            txtNetworkConnected.Text = "yes"
            Refresh()
            Thread.Sleep(200)
            Try
                ' Opens Internet handle
                hOpen = InternetOpenW(strUrl, INTERNET_OPEN_TYPE_DIRECT, vbNullString, vbNullString, 0)
                ' Returns before the final block, so imgUpdate keeps whatever visibility it had
                ' before.
                If hOpen = 0 Then Exit Sub
                ' Opens a connection to a web site
                hConnection = InternetConnectW(hOpen, "www.microsoft.com", INTERNET_DEFAULT_HTTP_PORT, _
                                  vbNullString, vbNullString, INTERNET_SERVICE_HTTP, 0, 0)
                If hConnection <> 0 Then
                    txtInternetReachable.Text = "yes"
                    lblFtpUpdateStatus.Text = "Contacting FTP Server, Please Wait"
                    lblFtpUpdateStatus.Visible = True
                    Refresh()
                    ' The FTP attempt logs in anonymously and happens only after the HTTP
                    ' connection returned a handle.
                    hConnection = InternetConnectW(hOpen, "ftp.welteria.com", INTERNET_DEFAULT_FTP_PORT, _
                                  "Anonymous", "mail@not.sent", INTERNET_SERVICE_FTP, 0, 0)
                    If hConnection <> 0 Then
                        txtRemoteServerReachable.Text = "yes"
                    End If
                    lblFtpUpdateStatus.Visible = False
                    Refresh()
                End If
                ' Only the session handle from InternetOpenW is closed here.
                intReturn = InternetCloseHandle(hOpen)
            Catch ex As Exception
                ' A failing call leaves the internet and the update server at "no".
            End Try
        End If
        ' The update image is shown only when all three stages read "yes".
        If txtNetworkConnected.Text = "yes" And txtInternetReachable.Text = "yes" And txtRemoteServerReachable.Text = "yes" Then
            imgUpdate.Visible = True
        Else
            imgUpdate.Visible = False
        End If
    End Sub

    Public Overloads Shared ReadOnly Property Connected() As Boolean
        Get
            Try
                Dim hostName As String = System.Net.Dns.GetHostName()
                Dim hostInfo As System.Net.IPHostEntry = System.Net.Dns.GetHostEntry(hostName)
                Dim currentAddress As String = hostInfo.AddressList(0).ToString()

                Return (currentAddress <> System.Net.IPAddress.Parse("127.0.0.1").ToString())

            Catch ex As Exception
                ' Any lookup failure, such as an empty address list, is treated as no connection.
                Return False
            End Try
        End Get
    End Property


    Private Sub imgMaintenance_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles imgMaintenance.Click
        frmMain.sndKeyClick.Play()
        ' Reuses the main form's number pad, configured here as a masked entry limited to 99999.
        frmMain.fNumPad.lblNumPad.Text = "Enter Access Code"
        frmMain.fNumPad.SettingLimit = 99999
        frmMain.fNumPad.PasswordMode = True
        If frmMain.fNumPad.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' A correct code enters calibration mode and a wrong one plays the error sound. A
            ' dismissed dialog does neither.
            If CLng(frmMain.fNumPad.txtNumPad.Text) = frmMain.AccessCode Then
                EnterCalMode()
            Else
                frmMain.sndError.Play()
            End If
        End If
        ' Hides the pad and turns password mode off afterwards, whatever the outcome, so later
        ' users of the shared pad see plain entry.
        frmMain.fNumPad.Hide()
        frmMain.fNumPad.PasswordMode = False
    End Sub


End Class
