Imports System.IO
Imports System.Text
Imports System.Threading
Imports System.Net.NetworkInformation
Imports System.Runtime.InteropServices
Imports System.Array
Imports Microsoft.Win32
Imports EnterpriseDT.Net
Imports EnterpriseDT.Net.Ftp

Partial Public Class frmTools
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole remote update from an FTP connection that is already open, in three phases.
    ''' First it downloads every checked item. Then it installs each one, either by flashing or by
    ''' copying over the live file. Last comes cleanup. The early Exit Sub for an empty selection
    ''' skips the panel reset and the FTP Close at the end; every other path reaches them.
    ''' </summary>
    Private Sub imgFtpDoUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgFtpDoUpdate.Click
        If ftpConnect.IsConnected = False Then
            frmMain.sndError.Play()
            GalveviaMsgbox("Not Connected to FTP Site." & vbNewLine & "Try again.", MsgBoxStyle.OkOnly, "FTP Update")
        Else
            ' At least one of the three check boxes must be set, otherwise nothing is downloaded
            ' and the connection is left open.
            If chkFirmware.Checked = False And chkSoftware.Checked = False And chkOs.Checked = False Then
                frmMain.sndError.Play()
                GalveviaMsgbox("There are no updates selected!", MsgBoxStyle.OkOnly, "FTP Update")
                Exit Sub
            End If

            frmMain.sndKeyClick.Play()
            Try
                ' Swaps the selection panel for the status panel so the labels and progress bar
                ' below are visible while the downloads run.
                pnlFtpUpdateSelection.Visible = False
                pnlFtpUpdateStatus.Visible = True
                lblDownloadType.Text = "Bytes downloaded:"
                ' All selected files are downloaded before any of them is installed. If a download
                ' throws, the Catch is reached before the device's firmware, software or OS has
                ' been touched.
                If chkFirmware.Checked = True Then
                    lblFtpUpdateFile.Text = "Downloading Firmware Update"
                    ' FileSize is a form-level field, reset here to the size of the file about to
                    ' be downloaded; lblFileSize shows the same number.
                    FileSize = UpdateFirmwareSize
                    lblBytesDownloaded.Text = 0
                    lblFileSize.Text = FileSize
                    pgbDownloadStatus.Value = 0
                    ' Refresh forces the labels to repaint before the blocking download starts;
                    ' without it the old text would stay on screen.
                    Me.Refresh()
                    ftpConnect.DownloadFile("\Hard Disk\BRIRODOR-2400\Updates\" & UpdateFirmwareFile, UpdateFirmwareFile)
                End If

                If chkSoftware.Checked = True Then
                    lblFtpUpdateFile.Text = "Downloading Software Update"
                    FileSize = UpdateSoftwareSize
                    lblBytesDownloaded.Text = 0
                    lblFileSize.Text = FileSize
                    pgbDownloadStatus.Value = 0
                    Me.Refresh()
                    ftpConnect.DownloadFile("\Hard Disk\BRIRODOR-2400\Updates\" & UpdateSoftwareFile, UpdateSoftwareFile)
                End If

                If chkOs.Checked = True Then
                    lblFtpUpdateFile.Text = "Downloading OS Update"
                    FileSize = UpdateOsSize
                    lblBytesDownloaded.Text = 0
                    lblFileSize.Text = FileSize
                    pgbDownloadStatus.Value = 0
                    Me.Refresh()
                    ftpConnect.DownloadFile("\Hard Disk\BRIRODOR-2400\Updates\" & UpdateOsFile, UpdateOsFile)
                End If

                ' Flashing reads the downloaded file from Updates. UpdateFlash reports its own
                ' errors and returns normally, so the file is still copied to Backup (overwriting
                ' any same-named copy) even when flashing stopped early.
                If chkFirmware.Checked = True Then
                    UpdateFlash("\Hard Disk\BRIRODOR-2400\Updates\" & UpdateFirmwareFile)
                    pnlUpdate.Visible = True
                    System.IO.File.Copy("\Hard Disk\BRIRODOR-2400\Updates\" & UpdateFirmwareFile, "\Hard Disk\BRIRODOR-2400\Backup\" & UpdateFirmwareFile, True)
                End If

                If chkSoftware.Checked = True Then
                    Dim strDestFile As String
                    Dim CP As frmTools.CopyProgressRoutine

                    ' Backup name is built from the running version with dots turned to dashes
                    ' (1.2.3 becomes 1-2-3) and today's date as text with slashes turned to
                    ' dashes. It is written without the extension so a numeric suffix can be
                    ' added.
                    strDestFile = "\Hard Disk\BRIRODOR-2400\Backup\BRIRODOR-2400_Backup_" & Replace(lblSoftware.Text, ".", "-") & "_" & Replace(Date.Today, "/", "-")
                    ' Picks the first free name. If base.exe and base_1.exe both exist, the loop
                    ' tests base_1, then base_2, stops there and uses base_2.exe.
                    If System.IO.File.Exists(strDestFile & ".exe") = True Then
                        Dim Index1 As Integer
                        Index1 = 1
                        While System.IO.File.Exists(strDestFile & "_" & Index1 & ".exe") = True
                            Index1 = Index1 + 1
                        End While
                        strDestFile = strDestFile & "_" & Index1
                    End If

                    lblFtpUpdateFile.Text = "Making a backup of the existing software."
                    lblFileSize.Text = UpdateSoftwareSize
                    lblDownloadType.Text = "Bytes copied:"
                    Me.Refresh()
                    ' One callback delegate is created and kept in CP for both CopyFileEx calls,
                    ' so the same progress routine drives the backup copy and the install copy.
                    CP = New frmTools.CopyProgressRoutine(AddressOf myFtpCopyProgressRoutine)
                    ' CopyFileEx returns zero on failure. Throwing here stops the update before
                    ' the live executable is overwritten, so a failed backup leaves the current
                    ' software in place.
                    If Not CBool(CopyFileEx("\Hard Disk\BRIRODOR-2400\BRIRODOR-2400.exe", strDestFile & ".exe", CP, 0, 0, 0)) Then
                        Throw New IOException("The backup copy of the current software could not be made.")
                    End If

                    pgbDownloadStatus.Value = 0
                    lblBytesDownloaded.Text = 0
                    lblFtpUpdateFile.Text = "Upgrading to new software version."
                    Me.Refresh()

                    ' Overwrites the program file with the downloaded one. The new version takes
                    ' effect only after a power cycle, as the message below tells the user.
                    If Not CBool(CopyFileEx("\Hard Disk\BRIRODOR-2400\Updates\" & UpdateSoftwareFile, "\Hard Disk\BRIRODOR-2400\BRIRODOR-2400.exe", CP, 0, 0, 0)) Then
                        Throw New IOException("The new software file could not be copied.")
                    End If
                End If

                If chkOs.Checked = True Then
                    Dim strDestFile As String
                    Dim CP As frmTools.CopyProgressRoutine
                    ' Same naming scheme as the software backup, but based on the OS version label
                    ' and the .bin extension. The OS image backed up and replaced is \Hard
                    ' Disk\nk.bin.
                    strDestFile = "\Hard Disk\BRIRODOR-2400\Backup\nk_" & Replace(lblOsVersion.Text, ".", "-") & "_" & Replace(Date.Today, "/", "-")
                    If System.IO.File.Exists(strDestFile & ".bin") = True Then
                        Dim Index1 As Integer
                        Index1 = 1
                        While System.IO.File.Exists(strDestFile & "_" & Index1 & ".bin") = True
                            Index1 = Index1 + 1
                        End While
                        strDestFile = strDestFile & "_" & Index1
                    End If
                    CP = New frmTools.CopyProgressRoutine(AddressOf myFtpCopyProgressRoutine)
                    lblFileSize.Text = UpdateOsSize
                    lblBytesDownloaded.Text = 0
                    pgbDownloadStatus.Value = 0
                    lblFtpUpdateFile.Text = "Making a Backup of Current OS binary."
                    lblDownloadType.Text = "Bytes copied:"
                    Me.Refresh()

                    ' Backup of the current OS image must succeed before the image is replaced;
                    ' otherwise the IOException skips the overwrite.
                    If Not CBool(CopyFileEx("\Hard Disk\nk.bin", strDestFile & ".bin", CP, 0, 0, 0)) Then
                        Throw New IOException("The backup copy of the current OS could not be made.")
                    End If

                    lblBytesDownloaded.Text = 0
                    pgbDownloadStatus.Value = 0
                    lblFtpUpdateFile.Text = "Upgrading to new OS verison."
                    Me.Refresh()

                    If Not CBool(CopyFileEx("\Hard Disk\BRIRODOR-2400\Updates\" & UpdateOsFile, "\Hard Disk\nk.bin", CP, 0, 0, 0)) Then
                        Throw New IOException("The new OS file could not be copied.")
                    End If

                End If
                ' Only software and OS installs need the power-cycle notice; a firmware-only
                ' update ends without it.
                If chkSoftware.Checked = True Or chkOs.Checked = True Then
                    GalveviaMsgbox("The new Software will be loaded after cycling the power.", MsgBoxStyle.OkOnly, "System Update")
                    pnlFtpUpdateStatus.Visible = False
                End If

            Catch ex As Exception
                ' Any exception from the downloads, flashing or copies lands here. Steps already
                ' finished, such as files downloaded or backups made, are not undone.
                GalveviaMsgbox("The following error has occurred:" & vbNewLine & ex.ToString & vbNewLine & "Unable to complete FTP Update", MsgBoxStyle.OkOnly, "FTP Update")

            End Try
        End If
        ' Resets the update panels on both the connected and not-connected paths. The FTP session
        ' is closed so the next update starts with a fresh connection.
        pnlUpdate.Visible = False
        pnlFtpUpdate.Visible = False
        lblFtpUpdateStatus.Visible = False
        If ftpConnect.IsConnected = True Then
            ftpConnect.Close()
        End If
    End Sub

    ''' <summary>
    ''' One handler serves four buttons. Each button's Tag holds a string array: items(0) is the
    ''' keypad prompt, items(1) is the command prefix, items(2) is the entry limit and items(3) is
    ''' the SystemSetup key.
    ''' </summary>
    Private Sub imgAvgSlow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAvgSlow.Click, imgAvgMedium.Click, imgAvgFast.Click, imgAvgWindow.Click
        Dim btn As Resco.Controls.OutlookControls.ImageButton
        Dim items() As String

        ' Marked as changed even if the keypad is cancelled.
        SaveNeeded = True           ' an BRIRODOR setting is being changed...

        frmMain.sndKeyClick.Play()
        btn = CType(sender, Resco.Controls.OutlookControls.ImageButton)
        items = btn.Tag


        ' Only the window button allows a decimal point; the flag is cleared again after the
        ' dialog so the other buttons never see it.
        If btn.Name = imgAvgWindow.Name Then
            frmMain.fNumPad.imgNumPadDp.Visible = True
        End If

        frmMain.fNumPad.lblNumPad.Text = items(0)
        frmMain.fNumPad.SettingLimit = CInt(items(2))
        ' On OK the typed value is shown on the button and stored in SystemSetup. On cancel the
        ' button keeps its old text.
        If frmMain.fNumPad.ShowDialog() = Windows.Forms.DialogResult.OK Then
            btn.TextDefault = frmMain.fNumPad.txtNumPad.Text
            frmMain.SystemSetup(items(3)) = frmMain.fNumPad.txtNumPad.Text
        End If
        frmMain.fNumPad.Hide()
        frmMain.fNumPad.imgNumPadDp.Visible = False

        ' Spins with DoEvents until frmMain.ComoActive is False before writing, so this command is
        ' not sent while that flag is set.
        Do Until frmMain.ComoActive = False
            Application.DoEvents()
        Loop
        ' Sends prefix plus the button text. After a cancel this resends the button's existing
        ' value.
        frmMain.BrirodorWrite(items(1) & btn.TextDefault)
    End Sub

    ''' <summary>
    ''' Shared by three tab controls only to play the tab sound; no page-specific work is done.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabRestore.SelectedIndexChanged, TabControl1.SelectedIndexChanged, TabControl2.SelectedIndexChanged
        frmMain.sndTabSelect.Play()

    End Sub
    ''' <summary>
    ''' Installs software from a local .exe chosen in the file dialog rooted at \Hard
    ''' Disk\BRIRODOR-2400\Updates. It follows the same backup-then-overwrite order as the FTP path,
    ''' using the myCopyProgressRoutine callback and this form's update progress panel.
    ''' </summary>
    Private Sub imgBrowseSoftware_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBrowseSoftware.Click
        frmMain.sndKeyClick.Play()
        Dim filename As String
        imgBrowseSoftware.Checked = False
        filename = ""
        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select Software Update File"
        frmMain.fLoadSave.FileType = ".exe"
        frmMain.fLoadSave.lblPath.Text = "\Updates"
        frmMain.fLoadSave.StartPath = "\Updates"
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath
        frmMain.fLoadSave.UpdateFileList()
        If frmMain.fLoadSave.ShowDialog() = Windows.Forms.DialogResult.OK Then
            filename = frmMain.fLoadSave.FullFilename
        End If

        frmMain.fLoadSave.Hide()

        ' An empty filename means the dialog was not confirmed, so nothing is copied.
        If filename = "" Then
            Exit Sub
        End If
        Try
            ' InStr returns 0 when the text is absent, so a name without BRIRODOR-2400 triggers a
            ' warning. The user may still proceed by answering Yes.
            If InStr(filename, "BRIRODOR-2400", CompareMethod.Text) < 1 Then
                frmMain.sndError.Play()
                If GalveviaMsgbox("The selected file does not appear to be valid" & vbNewLine & filename & vbNewLine & "Use this file?", MsgBoxStyle.YesNo, "") = MsgBoxResult.No Then
                    Exit Sub
                End If
            End If

            Dim strDestFile As String
            Dim CP As frmTools.CopyProgressRoutine

            ' Same backup name and suffix search as in the FTP update, so both paths share one
            ' numbering sequence in Backup.
            strDestFile = "\Hard Disk\BRIRODOR-2400\Backup\BRIRODOR-2400_Backup_" & Replace(lblSoftware.Text, ".", "-") & "_" & Replace(Date.Today, "/", "-")
            If System.IO.File.Exists(strDestFile & ".exe") = True Then
                Dim Index1 As Integer
                Index1 = 1
                While System.IO.File.Exists(strDestFile & "_" & Index1 & ".exe") = True
                    Index1 = Index1 + 1
                End While
                strDestFile = strDestFile & "_" & Index1
            End If
            pnlUpdateProgress.Visible = True
            pgbUpdateStatus.Value = 0
            txtUpdateInfo.Text = "Making a backup of the existing software."
            Me.Refresh()
            CP = New frmTools.CopyProgressRoutine(AddressOf myCopyProgressRoutine)
            ' If the backup copy fails, the thrown exception skips the install copy and the
            ' running executable stays as it was.
            If Not CBool(CopyFileEx("\Hard Disk\BRIRODOR-2400\BRIRODOR-2400.exe", strDestFile & ".exe", CP, 0, 0, 0)) Then
                Throw New IOException("The backup copy of the current software could not be made.")
            End If
            pgbUpdateStatus.Value = 0
            txtUpdateInfo.Text = "When updating is complete, the system will need to reboot to load the new software."
            Me.Refresh()
            If Not CBool(CopyFileEx(filename, "\Hard Disk\BRIRODOR-2400\BRIRODOR-2400.exe", CP, 0, 0, 0)) Then
                Throw New IOException("The selected software file could not be copied.")
            End If
            GalveviaMsgbox("The new Software will be loaded after cycling the power." & vbNewLine & vbNewLine & "If you are installing updates for the Software and OS, update both before cycling power.", MsgBoxStyle.OkOnly, "Software Update")
            pnlUpdateProgress.Visible = False
        Catch ex As Exception
            ' The progress panel is hidden on failure as well as on success, so it never stays on
            ' screen after an error.
            pnlUpdateProgress.Visible = False
            GalveviaMsgbox("The file could not be read:" & vbNewLine & ex.Message, MsgBoxStyle.OkOnly, "")
        End Try
    End Sub
    ''' <summary>
    ''' Scans only the top-level folders of the root. Returns True if any folder is named Hard
    ''' Disk2, Hard Disk3 or Hard Disk4, and False otherwise. On an exception the error is shown and
    ''' whatever was found before it is returned.
    ''' </summary>
    Private Function LookForFlashDrive() As Boolean
        Dim blnFlash As Boolean = False
        Dim directory As DirectoryInfo
        Dim rootDirectory As DirectoryInfo
        rootDirectory = New DirectoryInfo("\")
        Try
            For Each directory In rootDirectory.GetDirectories
                Select Case directory.Name
                    Case "Hard Disk2"
                        blnFlash = True
                    Case "Hard Disk3"
                        blnFlash = True
                    Case "Hard Disk4"
                        blnFlash = True
                    Case Else
                End Select
            Next
        Catch ex As Exception
            GalveviaMsgbox(ex.ToString, MsgBoxStyle.OkOnly, "")
        End Try

        Return blnFlash
    End Function
    ''' <summary>
    ''' Fills the version panel. The firmware version comes from the syst:ver? query, the software
    ''' version from the executing assembly, and the OS version from the registry.
    ''' </summary>
    Private Sub imgSystemFirmware_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgSystemFirmware.Click
        frmMain.sndKeyClick.Play()
        lblFirmware.Text = frmMain.BrirodorWrite("syst:ver?")
        ' The assembly version is reported as the software version.
        lblSoftware.Text = System.Reflection.Assembly.GetExecutingAssembly.GetName.Version.ToString
        Dim Key As RegistryKey
        ' CreateSubKey opens Ident, or creates it if absent. When SysVersion is missing, 6.0.0 is
        ' shown instead.
        Key = Registry.LocalMachine.CreateSubKey("Ident")
        lblOsVersion.Text = Key.GetValue("SysVersion", "6.0.0")
        Key.Close()
        pnlFirmwareVersion.Visible = True
        ' Stops frmMain's system time timer while the version panel is open.
        If frmMain.tmrSysTime.Enabled = True Then
            frmMain.tmrSysTime.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Flashes firmware from a local .s19 file. The chosen file is first copied into Backup under a
    ''' dated name, and that copy, not the original, is what UpdateFlash reads.
    ''' </summary>
    Private Sub imgBrowseFirmware_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBrowseFirmware.Click
        frmMain.sndKeyClick.Play()
        imgBrowseFirmware.Checked = False
        Dim filename, filename7378 As String
        filename = ""
        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select Firmware Update File"
        frmMain.fLoadSave.FileType = ".s19"
        frmMain.fLoadSave.lblPath.Text = "\Updates"
        frmMain.fLoadSave.StartPath = "\Updates"
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath
        frmMain.fLoadSave.UpdateFileList()
        If frmMain.fLoadSave.ShowDialog() = Windows.Forms.DialogResult.OK Then
            filename = frmMain.fLoadSave.FullFilename
        End If

        frmMain.fLoadSave.Hide()
        If filename = "" Then
            Exit Sub
        End If
        filename7378 = frmMain.fLoadSave.txtFileName.Text
        ' Strips the extension at the first dot, so abc.s19 becomes abc. A dot in position 1, or
        ' no dot, leaves the text whole.
        If InStr(filename7378, ".") > 1 Then filename7378 = Strings.Left(filename7378, InStr(filename7378, ".") - 1)
        Try
            ' A full path without 7378 in it prompts the user to confirm, as the software browse
            ' does.
            If InStr(filename, "7378", CompareMethod.Text) < 1 Then
                frmMain.sndError.Play()
                If GalveviaMsgbox("The selected file does not appear to be valid" & vbNewLine & filename & vbNewLine & "Use this file?", MsgBoxStyle.YesNo, "") = MsgBoxResult.No Then
                    Exit Sub
                End If
            End If

            Dim Path7378 As String
            Path7378 = "\Hard Disk\BRIRODOR-2400\Backup\" & filename7378 & "_Backup_" & Replace(Date.Today, "/", "-") & ".s19"
            ' Skips the copy when the chosen file already is the backup path, so a file is never
            ' copied onto itself.
            If filename <> Path7378 Then
                System.IO.File.Copy(filename, Path7378, True)
            End If
            UpdateFlash(Path7378)
        Catch ex As Exception
            ' Any failure in the copy or flashing setup lands here, and only a generic message is
            ' shown.
            GalveviaMsgbox("The file could not be read:", MsgBoxStyle.OkOnly, "")
        End Try
    End Sub
    ''' <summary>
    ''' Reprograms the firmware over the serial device handle frmMain.hHc12 as a scripted exchange.
    ''' Send P and wait for the menu prompt. Send E and wait for Erased. Then send each file line
    ''' and wait for an asterisk. Finally send X. Each wait is a polling loop with its own timeout,
    ''' and a timeout shows a message and returns without throwing.
    ''' </summary>
    Public Sub UpdateFlash(ByVal FlashFile As String)
        Try
            Dim nLinesToWrite, nLinesWritten As Integer
            nLinesToWrite = 0
            nLinesWritten = 0
            ' First pass only counts lines for the progress bar. Comparing with <> Nothing treats
            ' an empty line like Nothing, so blank lines are not counted, matching the lines
            ' skipped in the send pass.
            Using Sr As StreamReader = New StreamReader(FlashFile)
                Dim strCountLine As String
                Do
                    strCountLine = Sr.ReadLine()
                    If strCountLine <> Nothing Then nLinesToWrite += 1
                Loop While strCountLine IsNot Nothing
                Sr.Close()
            End Using

            pnlUpdateProgress.Visible = True
            lblUpdateStatus.Text = "Entering Programming Mode"
            lblUpdateStatus.Visible = True
            pgbUpdateStatus.Visible = False
            txtUpdateInfo.Text = "When updating is complete, the screen will go blank briefly while the firmware reboots."
            Me.Refresh()
            Dim RxData As String = ""
            Dim TicksLast, ftdiQueueStatus, lBytesReturned As Integer
            Dim ftdiTxQueue As Short = 0
            Dim RxBytes(256) As Byte
            Dim RxBytesRead As Integer = 0
            Dim ftStatus As D2XX_mod.FT_STATUS

            ' UBound plus one is the byte count. For P followed by CR that is 2 bytes.
            Dim DataToWrite() As Byte = System.Text.Encoding.ASCII.GetBytes("P" & vbCr)
            ' Purging both buffers drops stale bytes, so the reply scan below sees only output
            ' that follows this command.
            ftStatus = D2XX_mod.FT_Purge(frmMain.hHc12, D2XX_mod.D2XX_constants.FT_PURGE_TX Or D2XX_mod.D2XX_constants.FT_PURGE_RX)
            ftStatus = D2XX_mod.FT_Write(frmMain.hHc12, DataToWrite, UBound(DataToWrite) + 1, lBytesReturned)
            ' TickCount is masked to a positive value, and the difference is masked again so a
            ' counter wrap still gives the elapsed time. For example, a start of &H7FFFFF00 and a
            ' current count of 100 give -2147483292, which masks to 356 ms.
            TicksLast = System.Environment.TickCount And &H7FFFFFFF
            Do
                ' GetStatus reports how many bytes are queued. Only that many are read, and each
                ' chunk is appended to RxData, so a prompt split across reads is still found.
                ftStatus = D2XX_mod.FT_GetStatus(frmMain.hHc12, ftdiQueueStatus, ftdiTxQueue, lBytesReturned)
                If ftdiQueueStatus > 0 Then
                    ftStatus = D2XX_mod.FT_Read(frmMain.hHc12, RxBytes, ftdiQueueStatus, RxBytesRead)
                    RxData = RxData & System.Text.Encoding.ASCII.GetString(RxBytes, 0, RxBytesRead)
                End If

                If (((System.Environment.TickCount And &H7FFFFFFF) - TicksLast) And &H7FFFFFFF) > 5000 Then
                    GalveviaMsgbox("Error Updating Firmware:" & vbNewLine & vbNewLine & "Couldn't Enter Programming Mode", MsgBoxStyle.OkOnly, "")
                    pnlUpdateProgress.Visible = False
                    Exit Sub
                End If
            Loop Until InStr(RxData, "(E)rase or (P)rogram") > 0

            'Once you have the program selection screen, you need to erase the existing firmware
            lblUpdateStatus.Text = "Erasing Previous Version"
            ' RxData is not cleared before this wait, so the search for Erased runs over
            ' everything received since the first command.
            Refresh()
            DataToWrite = System.Text.Encoding.ASCII.GetBytes("E" & vbCr)
            ftStatus = D2XX_mod.FT_Purge(frmMain.hHc12, D2XX_mod.D2XX_constants.FT_PURGE_TX Or D2XX_mod.D2XX_constants.FT_PURGE_RX)
            ftStatus = D2XX_mod.FT_Write(frmMain.hHc12, DataToWrite, UBound(DataToWrite) + 1, lBytesReturned)
            TicksLast = System.Environment.TickCount And &H7FFFFFFF

            Do
                ftStatus = D2XX_mod.FT_GetStatus(frmMain.hHc12, ftdiQueueStatus, ftdiTxQueue, lBytesReturned)
                If ftdiQueueStatus > 0 Then
                    ftStatus = D2XX_mod.FT_Read(frmMain.hHc12, RxBytes, ftdiQueueStatus, RxBytesRead)
                    RxData = RxData & System.Text.Encoding.ASCII.GetString(RxBytes, 0, RxBytesRead)
                End If

                If (((System.Environment.TickCount And &H7FFFFFFF) - TicksLast) And &H7FFFFFFF) > 10000 Then
                    GalveviaMsgbox("Error Updating Firmware:" & vbNewLine & vbNewLine & "Couldn't Erase Existing Firmware", MsgBoxStyle.OkOnly, "")
                    pnlUpdateProgress.Visible = False
                    Exit Sub
                End If
            Loop Until InStr(RxData, "Erased") > 0

            'Once you have completed erasing the existing firmware, you need to enter the programming mode, and come back
            'out and finally reboot
            frmMain.BrirodorWrite("P")

            'And with that done, we can read the lines one by one from the file and write
            'each one to the com port, listening for a return of the asterisks
            pgbUpdateStatus.Value = 0
            pgbUpdateStatus.Visible = True
            lblUpdateStatus.Visible = False
            Me.Refresh()
            ' Second pass sends the file. ReadLine strips the line ending, so only the line's own
            ' characters are written. RxData is cleared per line so an asterisk from the previous
            ' line cannot satisfy the next wait.
            Using Sr As StreamReader = New StreamReader(FlashFile)
                Dim objLine As String
                Do
                    objLine = Sr.ReadLine()
                    If objLine <> Nothing Then
                        RxData = ""
                        DataToWrite = System.Text.Encoding.ASCII.GetBytes(objLine)
                        ftStatus = D2XX_mod.FT_Purge(frmMain.hHc12, D2XX_mod.D2XX_constants.FT_PURGE_TX Or D2XX_mod.D2XX_constants.FT_PURGE_RX)
                        ftStatus = D2XX_mod.FT_Write(frmMain.hHc12, DataToWrite, UBound(DataToWrite) + 1, lBytesReturned)
                        ' Lines containing S9 or S8, the S-record termination records, get a fixed
                        ' 10 ms pause instead of waiting for an asterisk.
                        If InStr(objLine, "S9") Or InStr(objLine, "S8") Then
                            Thread.Sleep(10)
                        Else
                            TicksLast = System.Environment.TickCount And &H7FFFFFFF
                            Do
                                ftStatus = D2XX_mod.FT_GetStatus(frmMain.hHc12, ftdiQueueStatus, ftdiTxQueue, lBytesReturned)
                                If ftdiQueueStatus > 0 Then
                                    ftStatus = D2XX_mod.FT_Read(frmMain.hHc12, RxBytes, ftdiQueueStatus, RxBytesRead)
                                    RxData = RxData & System.Text.Encoding.ASCII.GetString(RxBytes, 0, RxBytesRead)
                                End If
                                If (((System.Environment.TickCount And &H7FFFFFFF) - TicksLast) And &H7FFFFFFF) > 500 Then
                                    GalveviaMsgbox("Error Updating Firmware:" & vbNewLine & vbNewLine & "Couldn't Write New Firmware" & vbNewLine & "At Line " & nLinesWritten & ":" & vbNewLine & objLine, MsgBoxStyle.OkOnly, "")
                                    pnlUpdateProgress.Visible = False
                                    Exit Sub
                                End If
                            Loop Until InStr(RxData, "*") > 0
                        End If
                        ' Only the lines sent are counted, as nLinesToWrite counts them, so the bar ends at 100.
                        nLinesWritten += 1
                        ' Integer progress from a floating division. For example, 50 of 200 lines
                        ' gives 25. The line count is nonzero whenever this runs, because a line
                        ' was just sent.
                        pgbUpdateStatus.Value = (nLinesWritten / nLinesToWrite) * 100
                    End If
                Loop While objLine IsNot Nothing
                Sr.Close()
            End Using

            ' X is sent without a CR. The 2000 ms sleep gives the firmware time to restart before
            ' its version is queried again.
            DataToWrite = System.Text.Encoding.ASCII.GetBytes("X")
            ftStatus = D2XX_mod.FT_Purge(frmMain.hHc12, D2XX_mod.D2XX_constants.FT_PURGE_TX Or D2XX_mod.D2XX_constants.FT_PURGE_RX)
            ftStatus = D2XX_mod.FT_Write(frmMain.hHc12, DataToWrite, UBound(DataToWrite) + 1, lBytesReturned)
            Thread.Sleep(2000)
            pnlUpdateProgress.Visible = False
            lblFirmware.Text = frmMain.BrirodorWrite("syst:ver?")
            pnlUpdate.Visible = False

        Catch ex As Exception
            ' Exceptions such as a missing file are shown in full. The firmware may be left erased
            ' or partly written if the failure came after the erase step.
            GalveviaMsgbox("The Following Error Has Occurred" & vbNewLine & vbNewLine & ex.ToString, MsgBoxStyle.OkOnly, "Error During Flash Update")
            pnlUpdateProgress.Visible = False
        End Try


    End Sub
    ''' <summary>
    ''' Draws a 2-pixel black border inset 2 pixels from each edge of the panel. The pen is disposed
    ''' after every paint to release its resources.
    ''' </summary>
    Private Sub pnlUpdateProgress_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlUpdateProgress.Paint
        Dim DrawArea As New System.Drawing.Rectangle(2, 2, CType(sender, System.Windows.Forms.Panel).Width - 4, CType(sender, System.Windows.Forms.Panel).Height - 4)
        Dim RectPen As New System.Drawing.Pen(Drawing.Color.Black, 2)
        e.Graphics.DrawRectangle(RectPen, DrawArea)
        RectPen.Dispose()
    End Sub

End Class
