' Handlers for the system-settings tools page: they open sibling forms held by frmMain, replace or
' restore the OS image, the application executable and the firmware, set volume and touch
' calibration, switch a remote-display mode, and load or save settings profiles. OS updates and
' software or OS restores copy through CopyFileEx with myCopyProgressRoutine, which drive
' pnlUpdateProgress and pgbUpdateStatus. The Backup folder is shared state: the OS update writes
' nk_ backups into it, and RefreshRestoreFiles sorts its files into three lists that
' imgRestore_Click reads. SaveNeeded is raised by volume and startup-screen changes, cleared by
' profile load or save, and checked by cmdMain_Click.
Imports System.IO
Imports Microsoft.Win32
Imports OpenNETCF.ToolHelp
Imports Resco.Controls.AdvancedList

Partial Public Class frmTools
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The date/time form is shown first and then asked to read the current date and time into its
    ''' fields.
    ''' </summary>
    Private Sub imgSetTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgSetTime.Click
        frmMain.sndKeyClick.Play()
        frmMain.fDateTime.Show()
        frmMain.fDateTime.GetDateTimeInfo()
    End Sub

    Private Sub imgNetInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgNetInfo.Click
        frmMain.sndKeyClick.Play()
        frmMain.fNetInfo.Show()
        frmMain.fNetInfo.RefreshAdapterInfo()
    End Sub

    ''' <summary>
    ''' AdapterIPProperties gets a zero window handle and the fixed adapter identifier string
    ''' exactly as written.
    ''' </summary>
    Private Sub imgNetConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim TempString As String = "PCI\RTL81391"

        frmMain.sndKeyClick.Play()

        AdapterIPProperties(IntPtr.Zero, TempString)


    End Sub

    Private Sub imgReboot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The control code goes to KernelIoControl only after OK, with empty input and output
        ' buffers and zero sizes; Cancel only plays the click sound.
        Const IOCTL_HAL_REBOOT As Long = &H101003C
        Dim bRebootResult As Boolean
        Dim lBytesReturned As Long

        frmMain.sndQuestion.Play()
        If GalveviaMessageBox.GalveviaMsgbox("This will Reboot the System." & vbCrLf & vbCrLf & "Are You Sure?", MsgBoxStyle.OkCancel, "System Reboot") = MsgBoxResult.Ok Then
            bRebootResult = KernelIoControl(IOCTL_HAL_REBOOT, "", 0, "", 0, lBytesReturned)
        Else
            frmMain.sndKeyClick.Play()
        End If
    End Sub

    ''' <summary>
    ''' Flow: pick a .bin file under \Updates, warn if its path lacks "NK", back up the current
    ''' \Hard Disk\nk.bin into the Backup folder, copy the chosen file over nk.bin, then delete the
    ''' pointx0 registry value. Any exception hides the progress panel and reports its message.
    ''' </summary>
    Private Sub imgBrowseOs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBrowseOs.Click
        Dim sMilatroFile As String = ""
        Dim sOldNk As String = ""

        frmMain.sndKeyClick.Play()
        imgBrowseOs.Checked = False

        ' fLoadSave is one dialog shared with the profile handlers below, so its title, file type
        ' and paths are set again here before UpdateFileList builds the listing from StartPath.
        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select Operating System File"
        frmMain.fLoadSave.FileType = ".bin"
        frmMain.fLoadSave.lblPath.Text = "\Updates"
        frmMain.fLoadSave.StartPath = "\Updates"
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath
        frmMain.fLoadSave.UpdateFileList()

        ' Any result other than OK leaves sMilatroFile empty, and the check after Hide then
        ' returns without touching any file.
        If frmMain.fLoadSave.ShowDialog() = MsgBoxResult.Ok Then
            sMilatroFile = frmMain.fLoadSave.FullFilename
        End If
        frmMain.fLoadSave.Hide()

        If sMilatroFile = "" Then Exit Sub

        Try
            ' InStr with CompareMethod.Text ignores case and returns 0 when the text is absent, so
            ' "< 1" means no "nk" anywhere in the full path: "\Updates\NK_new.bin" passes, while
            ' "\Updates\os.bin" asks before going on.
            If InStr(sMilatroFile, "NK", CompareMethod.Text) < 1 Then
                frmMain.sndError.Play()
                If GalveviaMessageBox.GalveviaMsgbox("The selected file does not appear to be valid" & vbCrLf & sMilatroFile & vbCrLf & "Use this file?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
            End If
            ' The backup name joins the OS version with dots turned into dashes and today's date
            ' with slashes turned into dashes, so both fit in a file name: version "5.0.2" gives
            ' "nk_5-0-2_" followed by the date.
            sOldNk = "\Hard Disk\BRIRODOR-2400\Backup\nk_" & Replace(lblOsVersion.Text, ".", "-") & "_" & Replace(Date.Today(), "/", "-")
            ' When that name is taken, suffixes are tried from _1 upward and the first free one is
            ' used: if the base name and _1 both exist, the backup becomes base_2.bin.
            If File.Exists(sOldNk & ".bin") Then
                Dim i As Integer = 1
                Do While File.Exists(sOldNk & "_" & i.ToString & ".bin")
                    i += 1
                Loop
                sOldNk = sOldNk & "_" & i.ToString
            End If
            ' One delegate serves both copies; the bar is reset to 0 before each so the second
            ' copy starts from an empty bar.
            Dim CopyCallBack As New CopyProgressRoutine(AddressOf myCopyProgressRoutine)
            pnlUpdateProgress.Visible = True
            pgbUpdateStatus.Value = 0
            txtUpdateInfo.Text = "Making a Backup of Current OS binary."
            Me.Refresh()
            ' CopyFileEx returns nonzero on success. Throwing on failure means nk.bin is
            ' overwritten only after its backup has been written, and the Catch hides the panel.
            If Not CBool(CopyFileEx("\Hard Disk\nk.bin", sOldNk & ".bin", CopyCallBack, 0, 0, 0)) Then
                Throw New IOException("The backup copy of the current OS could not be made.")
            End If
            pgbUpdateStatus.Value = 0
            txtUpdateInfo.Text = "When updating is complete, the system will need to reboot to load the new OS."
            Me.Refresh()
            If Not CBool(CopyFileEx(sMilatroFile, "\Hard Disk\nk.bin", CopyCallBack, 0, 0, 0)) Then
                Throw New IOException("The selected OS file could not be copied.")
            End If

            ' Registry.GetValue returns the given default, Nothing, when the value is absent, so
            ' DeleteValue runs only when pointx0 exists and cannot throw for a missing name.
            If Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Hampshire\CurrentVersion\Global", "pointx0", Nothing) IsNot Nothing Then
                Dim regRegKey As RegistryKey
                regRegKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Hampshire\CurrentVersion\Global", True)
                regRegKey.DeleteValue("pointx0")
                regRegKey.Close()
            End If

            ' The copy only replaces the file on disk; the running system keeps its current OS
            ' until power is cycled.
            GalveviaMessageBox.GalveviaMsgbox("The new OS will be loaded after cycling the power." & vbCrLf & vbCrLf & "If you are installing updates for the Software and OS, update both before cycling power.", MsgBoxStyle.OkOnly, "OS Update")
            pnlUpdateProgress.Visible = False

        Catch ex As Exception
            pnlUpdateProgress.Visible = False
            GalveviaMessageBox.GalveviaMsgbox("The file could not be read:" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' While frmMain.MuteSounds is set, a change is ignored: no registry write, no device volume
    ''' change and SaveNeeded stays as it was.
    ''' </summary>
    Private Sub nudVolume_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudVolume.ValueChanged
        Dim sysVolume As Long
        If Not frmMain.MuteSounds Then
            SaveNeeded = True
            ' Value×15/10 is computed in Decimal and Convert.ToInt64 rounds to nearest with ties
            ' to even: 10 gives 15 and 15×286331153 = 4294967295; 1 gives 1.5, rounded to 2; 3
            ' gives 4.5, rounded to 4; 0 gives 0.
            sysVolume = 286331153 * Convert.ToInt64(System.Decimal.Divide(nudVolume.Value * 15, 10))
            Registry.SetValue("HKEY_CURRENT_USER\ControlPanel\Volume", "Volume", sysVolume)
            Sound.waveOutSetVolume(IntPtr.Zero, sysVolume)
            frmMain.sndKeyClick.Play()
        End If
    End Sub

    Private Sub imgRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgRefresh.Click
        frmMain.sndKeyClick.Play()
        CheckConnectionStatus()
    End Sub

    Private Sub imgCancelRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgCancelRestore.Click
        frmMain.sndKeyClick.Play()
        pnlRestore.Visible = False
    End Sub

    ''' <summary>
    ''' The lists are rebuilt each time the panel opens, so backups written since the last opening,
    ''' such as one from an OS update, are shown.
    ''' </summary>
    Private Sub imgShowRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgShowRestore.Click

        pnlRestore.Visible = True
        tabRestore.SelectedIndex = 0

        RefreshRestoreFiles()

        frmMain.sndKeyClick.Play()
    End Sub

    ''' <summary>
    ''' Clears all three lists first so repeated calls never duplicate rows, then sorts every file
    ''' in the Backup folder by case-insensitive name tests. The tests are independent, so one file
    ''' whose name matches several of them appears in several lists. An exception, such as a missing
    ''' folder, shows the full exception text and leaves the lists holding whatever was added before
    ''' it.
    ''' </summary>
    Public Sub RefreshRestoreFiles()
        Dim fCurrentFile As IO.FileInfo
        Dim di As New IO.DirectoryInfo("\Hard Disk\BRIRODOR-2400\Backup")
        Dim fiArr As IO.FileInfo()
        Dim fiFir, fiSoft, fiOsVer As Row

        alFirmware.DataRows.Clear()
        alSoftware.DataRows.Clear()
        alOperatingSystem.DataRows.Clear()

        Try
            fiArr = di.GetFiles()
            For Each fCurrentFile In fiArr
                ' UCase on both sides makes the match case-insensitive; InStr returns 0 when the
                ' text is absent.
                If InStr(UCase(fCurrentFile.Name), UCase("7378")) <> 0 Then
                    fiFir = New Row
                    ' Column 0 holds the bare file name, which imgRestore_Click reads back as
                    ' sFileData(0) to rebuild the full Backup path; column 1 holds the creation
                    ' date.
                    fiFir.StringData = New String() {fCurrentFile.Name, Format(fCurrentFile.CreationTime, "M/dd/yyyy")}
                    fiFir.TemplateIndex = 1
                    fiFir.SelectedTemplateIndex = 2
                    alFirmware.DataRows.Add(fiFir)
                End If
                If InStr(UCase(fCurrentFile.Name), UCase("BRIRODOR-2400")) <> 0 Then
                    fiSoft = New Row
                    fiSoft.StringData = New String() {fCurrentFile.Name, Format(fCurrentFile.CreationTime, "M/dd/yyyy")}
                    fiSoft.TemplateIndex = 1
                    fiSoft.SelectedTemplateIndex = 2
                    alSoftware.DataRows.Add(fiSoft)
                End If
                ' Any name containing "nk" matches, which includes the nk_ backups made by
                ' imgBrowseOs_Click.
                If InStr(UCase(fCurrentFile.Name), UCase("nk")) <> 0 Then
                    fiOsVer = New Row
                    fiOsVer.StringData = New String() {fCurrentFile.Name, Format(fCurrentFile.CreationTime, "M/dd/yyyy")}
                    fiOsVer.TemplateIndex = 1
                    fiOsVer.SelectedTemplateIndex = 2
                    alOperatingSystem.DataRows.Add(fiOsVer)
                End If

            Next

        Catch e As Exception
            GalveviaMessageBox.GalveviaMsgbox(e.ToString)
        End Try

    End Sub

    Private Sub imgRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgRestore.Click
        Dim sFileData() As String = {""}
        Dim CopyCallBack As CopyProgressRoutine
        Dim regRegKey As RegistryKey

        ' The tab index chooses both the list to read and the restore target: 0 is firmware,
        ' flashed through UpdateFlash; 1 is software, copied over BRIRODOR-2400.exe; 2 is the OS,
        ' copied over nk.bin.
        Select Case tabRestore.SelectedIndex
            Case 0  'Restore Firmware
                If alFirmware.ActiveRowIndex < 0 Then
                    frmMain.sndError.Play()
                    GalveviaMessageBox.GalveviaMsgbox("You must select a program to restore", MsgBoxStyle.OkOnly, "Restore System")
                    Exit Sub
                End If
                frmMain.sndKeyClick.Play()

                sFileData = alFirmware.SelectedRow.StringData
                ' The firmware case hands the full backup path to UpdateFlash and shows no
                ' progress panel of its own.
                UpdateFlash("\Hard Disk\BRIRODOR-2400\Backup\" & sFileData(0))
            Case 1  'Restore Software
                ' ActiveRowIndex is below 0 when no row is selected, so SelectedRow is read only
                ' after a row has been chosen.
                If alSoftware.ActiveRowIndex < 0 Then
                    frmMain.sndError.Play()
                    GalveviaMessageBox.GalveviaMsgbox("You must select a program to restore", MsgBoxStyle.OkOnly, "Restore System")
                    Exit Sub
                End If
                frmMain.sndKeyClick.Play()

                sFileData = alSoftware.SelectedRow.StringData
                pnlUpdateProgress.Visible = True
                pgbUpdateStatus.Value = 0
                txtUpdateInfo.Text = "When updating is complete, the system will need to reboot to load the new software."
                Me.Refresh()
                CopyCallBack = New CopyProgressRoutine(AddressOf myCopyProgressRoutine)
                ' Software and OS are copied by coredll's CopyFileEx, which this host lacks (README).
                Try
                    ' The failure is caught here rather than left to bubble, so the panel is
                    ' hidden and the method returns before the success message and before the
                    ' restore panel closes.
                    If Not CBool(CopyFileEx("\Hard Disk\BRIRODOR-2400\Backup\" & sFileData(0), "\Hard Disk\BRIRODOR-2400\BRIRODOR-2400.exe", CopyCallBack, 0, 0, 0)) Then
                        Throw New IOException("The selected software could not be restored.")
                    End If
                Catch ex As Exception
                    GalveviaMessageBox.GalveviaMsgbox("The following Error has occurred:" & vbCrLf & ex.Message, MsgBoxStyle.OkOnly, "Restore System")
                    pnlUpdateProgress.Visible = False
                    Exit Sub
                End Try
                GalveviaMessageBox.GalveviaMsgbox("The new Software will be loaded after cycling the power." & vbCrLf & vbCrLf & "If you are installing updates for the Software and OS, update both before cycling power.", MsgBoxStyle.OkOnly, "Software Update")
                pnlUpdateProgress.Visible = False
            Case 2  'Restore OS
                If alOperatingSystem.ActiveRowIndex < 0 Then
                    frmMain.sndError.Play()
                    GalveviaMessageBox.GalveviaMsgbox("You must select a version to restore", MsgBoxStyle.OkOnly, "Restore System")
                    Exit Sub
                End If
                frmMain.sndKeyClick.Play()

                sFileData = alOperatingSystem.SelectedRow.StringData
                pnlUpdateProgress.Visible = True
                pgbUpdateStatus.Value = 0
                txtUpdateInfo.Text = "When updating is complete, the system will need to reboot to load the new OS."
                Me.Refresh()
                CopyCallBack = New CopyProgressRoutine(AddressOf myCopyProgressRoutine)
                ' Software and OS are copied by coredll's CopyFileEx, which this host lacks (README).
                Try
                    If Not CBool(CopyFileEx("\Hard Disk\BRIRODOR-2400\Backup\" & sFileData(0), "\Hard Disk\nk.bin", CopyCallBack, 0, 0, 0)) Then
                        Throw New IOException("The selected OS could not be restored.")
                    End If
                Catch ex As Exception
                    GalveviaMessageBox.GalveviaMsgbox("The following Error has occurred:" & vbCrLf & ex.Message, MsgBoxStyle.OkOnly, "Restore System")
                    pnlUpdateProgress.Visible = False
                    Exit Sub
                End Try

                ' As in the OS update, pointx0 is removed only after the OS copy has succeeded.
                If Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Hampshire\CurrentVersion\Global", "pointx0", Nothing) IsNot Nothing Then
                    regRegKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Hampshire\CurrentVersion\Global", True)
                    regRegKey.DeleteValue("pointx0")
                    regRegKey.Close()
                End If

                GalveviaMessageBox.GalveviaMsgbox("The new OS will be loaded after cycling the power." & vbCrLf & vbCrLf & "If you are installing updates for the Software and OS, update both before cycling power.", MsgBoxStyle.OkOnly, "OS Update")
                pnlUpdateProgress.Visible = False
        End Select
        ' Reached only when a case runs to its end; the Exit Sub paths for a missing selection or
        ' a failed copy leave the restore panel open for another try. An index outside 0 to 2
        ' matches no case and just closes the panel.
        pnlRestore.Visible = False
    End Sub

    ''' <summary>
    ''' One handler serves all four lists and only plays the selection sound.
    ''' </summary>
    Private Sub alOperatingSystem_RowSelect(ByVal sender As Object, ByVal e As Resco.Controls.AdvancedList.RowEventArgs) Handles alOperatingSystem.RowSelect, alFirmware.RowSelect, alSoftware.RowSelect, alLoadConfigTable.RowSelect
        frmMain.sndOptSelect.Play()
    End Sub

    ''' <summary>
    ''' The mode is known only from the button text. The comparison matches the remote-mode label
    ''' with its exact leading spaces, while the local-mode label set below has fewer spaces, so any
    ''' text other than the exact remote-mode label takes the leave-remote branch.
    ''' </summary>
    Private Sub imgRemote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgRemote.Click
        Dim processes() As ProcessEntry

        Try
            If imgRemote.TextDefault = "       Go To" & vbCrLf & "Remote Mode" Then
                frmMain.sndQuestion.Play()

                If GalveviaMessageBox.GalveviaMsgbox("Would you like assistance in setting up the Remote Mode?", MsgBoxStyle.YesNo, "Activate Remote Mode") = MsgBoxResult.Yes Then
                    frmMain.sndKeyClick.Play()
                    ' cerdisp is started with -c in both branches, before the wizard opens or the
                    ' blank-screen question is asked.
                    System.Diagnostics.Process.Start("cerdisp", "-c")

                    pnlRemoteSetup.Visible = True
                    RemoteSetupIndex = 0
                    imgRemoteNext.TextDefault = "Next"
                    UpdateRemoteSetupStep()
                Else
                    System.Diagnostics.Process.Start("cerdisp", "-c")

                    If GalveviaMessageBox.GalveviaMsgbox("Would you like to blank the local screen?", MsgBoxStyle.YesNo, "Remote mode setup") = MsgBoxResult.Yes Then
                        frmMain.BrirodorWrite("system:backlight 0")
                    End If
                    imgRemote.TextDefault = "     Go To" & vbCrLf & "Local Mode"
                    imgRemoteNext.TextDefault = "Next"
                    RemoteSetupIndex = 0
                    pnlRemoteSetup.Visible = False
                End If

            Else
                frmMain.sndKeyClick.Play()
                ' The label and backlight are switched back before the process scan, so a Nothing
                ' result below still leaves the page in local mode.
                imgRemote.TextDefault = "       Go To" & vbCrLf & "Remote Mode"
                frmMain.BrirodorWrite("system:backlight 100")

                processes = ProcessEntry.GetProcesses()
                If processes Is Nothing Then Exit Sub

                Dim entry As ProcessEntry
                ' Every process whose ExeFile equals "cerdisp.exe" is killed, covering more than
                ' one running copy.
                For Each entry In processes
                    If entry.ExeFile = "cerdisp.exe" Then
                        entry.Kill()
                    End If
                Next
            End If

        Catch ex As Exception
            GalveviaMessageBox.GalveviaMsgbox("The following Error has occurred:" & vbCrLf & ex.Message, MsgBoxStyle.OkOnly, "Remote Mode")
        End Try
    End Sub

    ''' <summary>
    ''' Each click advances one step; starting from 0, the third click reaches step 3, which
    ''' finishes the wizard.
    ''' </summary>
    Private Sub imgRemoteNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgRemoteNext.Click
        frmMain.sndKeyClick.Play()
        RemoteSetupIndex += 1
        UpdateRemoteSetupStep()
    End Sub

    ''' <summary>
    ''' The text is read from RemoteSetupString before the Select, so that array needs an entry for
    ''' every index reached, including 3. Step 1 shows the first picture and its caption, step 2
    ''' swaps to the second picture and relabels Next as Finish, and step 3 asks about blanking,
    ''' switches the mode label, resets the index to 0 and hides the panel. Step 2 leaves the
    ''' caption from step 1 visible.
    ''' </summary>
    Private Sub UpdateRemoteSetupStep()
        txtRemoteSetup.Text = RemoteSetupString(RemoteSetupIndex)

        Select Case RemoteSetupIndex
            Case 0
                pctRemoteSetup.Visible = False
                pctRemoteSetup2.Visible = False
                txtRemoteScreenshot.Visible = False
            Case 1
                pctRemoteSetup.Visible = True
                pctRemoteSetup2.Visible = False
                txtRemoteScreenshot.Visible = True

            Case 2
                pctRemoteSetup.Visible = False
                pctRemoteSetup2.Visible = True
                imgRemoteNext.TextDefault = "Finish"
            Case 3
                If GalveviaMessageBox.GalveviaMsgbox("Would you like to blank the local screen?", MsgBoxStyle.YesNo, "Activate Remote Mode") = MsgBoxResult.Yes Then
                    frmMain.BrirodorWrite("system:backlight 0")
                End If
                ' Same label as the non-wizard branch, so the next press of imgRemote takes the
                ' leave-remote branch.
                imgRemote.TextDefault = "     Go To" & vbCrLf & "Local Mode"
                imgRemoteNext.TextDefault = "Next"
                RemoteSetupIndex = 0
                pnlRemoteSetup.Visible = False
        End Select

    End Sub

    ''' <summary>
    ''' Cancel hides the wizard and kills cerdisp but leaves imgRemote labelled for remote mode;
    ''' RemoteSetupIndex is reset to 0 by the next wizard start.
    ''' </summary>
    Private Sub imgRemoteCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgRemoteCancel.Click
        Dim processes() As ProcessEntry

        frmMain.sndKeyClick.Play()
        pnlRemoteSetup.Visible = False

        processes = ProcessEntry.GetProcesses()
        Dim entry As ProcessEntry
        For Each entry In processes
            If entry.ExeFile = "cerdisp.exe" Then
                entry.Kill()
            End If
        Next
    End Sub

    Private Sub chkFirmware_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFirmware.Click, chkSoftware.Click, chkOs.Click
        frmMain.sndOptSelect.Play()
    End Sub

    Private Sub imgTouchCalStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgTouchCalStart.Click
        Dim lCalType As Long
        Dim rTouch As RegistryKey

        frmMain.sndKeyClick.Play()
        pnlCalibrateOptions.Visible = False

        ' The checks run in order, so if several options were checked the last match wins (20 over
        ' 7 over 4); with none of the three checked, 4 is kept.
        lCalType = 4
        If optTouchCal4.Checked Then lCalType = 4
        If optTouchCal7.Checked Then lCalType = 7
        If optTouchCal20.Checked Then lCalType = 20

        ' CreateSubKey opens the key or creates it, and the value is written as a DWord before
        ' hcecal.exe starts. If the start fails, the error is reported and the new value stays in
        ' the registry.
        rTouch = Registry.LocalMachine.CreateSubKey("Software\Hampshire\CurrentVersion\CalType")
        rTouch.SetValue("CalType", lCalType, RegistryValueKind.DWord)
        rTouch.Close()

        pnlCalibrateOptions.Visible = False
        Try
            Process.Start("hcecal.exe", "")
        Catch ex As Exception
            GalveviaMessageBox.GalveviaMsgbox("The following Error has occurred:" & vbCrLf & ex.Message, MsgBoxStyle.OkOnly, "Calibrate Touchscreen")
        End Try
    End Sub

    Private Sub imgTouchCalCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgTouchCalCancel.Click
        frmMain.sndKeyClick.Play()
        pnlCalibrateOptions.Visible = False
    End Sub

    Private Sub optTouchCal3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTouchCal4.Click, optTouchCal7.Click, optTouchCal3.Click, optTouchCal20.Click
        frmMain.sndOptSelect.Play()
    End Sub

    Private Sub imgMeasConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMeasConfig.Click
        frmMain.sndKeyClick.Play()
        pnlSetupDisplay.Visible = True
    End Sub

    Private Sub cmdMain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMain.Click
        frmMain.sndKeyClick.Play()

        ' SaveNeeded is cleared before asking, so answering Yes returns to the panel only once;
        ' the next press closes it without asking unless another change has raised the flag again.
        If SaveNeeded = True Then
            SaveNeeded = False
            If GalveviaMessageBox.GalveviaMsgbox("Changes made to System Setup have not been saved to a profile." & vbCrLf & _
                                       "The settings will be loaded from the current profile on next startup." & vbCrLf & _
                                       "Would you like to go back and save your settings to a profile?", MsgBoxStyle.YesNo, "System Settings Changed") = MsgBoxResult.Yes Then
                Exit Sub
            End If
        End If


        pnlSetupDisplay.Visible = False

    End Sub

    Private Sub imgProfileLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgProfileLoad.Click
        Dim sMilatroFile As String = ""

        frmMain.sndKeyClick.Play()

        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select Profile to Open"
        frmMain.fLoadSave.FileType = ".pfl"
        frmMain.fLoadSave.SaveMode = False
        frmMain.fLoadSave.lblPath.Text = "\Configuration"
        frmMain.fLoadSave.StartPath = "\Configuration"
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath
        frmMain.fLoadSave.UpdateFileList()

        If frmMain.fLoadSave.ShowDialog() = MsgBoxResult.Ok Then
            ' The path is the dialog's current folder plus the typed name, such as
            ' "\Configuration\Bench.pfl".
            sMilatroFile = frmMain.fLoadSave.lblPath.Text & "\" & frmMain.fLoadSave.txtFileName.Text
        End If
        frmMain.fLoadSave.Hide()

        If sMilatroFile = "" Then Exit Sub

        ' Removing "\Configuration\" and ".pfl" leaves the profile name:
        ' "\Configuration\Bench.pfl" becomes "Bench", and "\Configuration\Old\A.pfl" becomes
        ' "Old\A". That name, not the path, is what OpenProfile and the Profile registry value
        ' receive.
        txtProfileName.Text = Replace(sMilatroFile, "\Configuration\", "")
        txtProfileName.Text = Replace(txtProfileName.Text, ".pfl", "")

        sMilatroFile = txtProfileName.Text
        frmMain.OpenProfile(sMilatroFile)
        Registry.SetValue("HKEY_LOCAL_MACHINE\Software\SyraLor", "Profile", sMilatroFile, RegistryValueKind.String)
        SaveNeeded = False
    End Sub

    Private Sub imgProfileSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgProfileSave.Click
        Dim sMilatroFile As String = ""

        frmMain.sndKeyClick.Play()

        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Enter name for new Profile"
        frmMain.fLoadSave.FileType = ".pfl"
        frmMain.fLoadSave.SaveMode = True
        frmMain.fLoadSave.lblPath.Text = "\Configuration"
        frmMain.fLoadSave.StartPath = "\Configuration"
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath
        frmMain.fLoadSave.UpdateFileList()

        If frmMain.fLoadSave.ShowDialog() = MsgBoxResult.Ok Then
            sMilatroFile = frmMain.fLoadSave.lblPath.Text & "\" & frmMain.fLoadSave.txtFileName.Text
        End If
        frmMain.fLoadSave.Hide()

        If sMilatroFile = "" Then Exit Sub

        ' Slots 0 to 4 are refreshed from the controls here; slot 5 is kept current by
        ' cboStartupScreen_SelectedIndexChanged.
        frmMain.SystemSetup(0) = nudVolume.Value
        frmMain.SystemSetup(1) = imgAvgSlow.TextDefault
        frmMain.SystemSetup(2) = imgAvgMedium.TextDefault
        frmMain.SystemSetup(3) = imgAvgFast.TextDefault
        frmMain.SystemSetup(4) = imgAvgWindow.TextDefault

        ' The dialog path begins with \Configuration, so the file is written under \Hard
        ' Disk\BRIRODOR-2400\Configuration.
        Using instance As New StreamWriter("\Hard Disk\BRIRODOR-2400" & sMilatroFile)

            instance.WriteLine("BRIRODOR-2400 User Profile")
            instance.WriteLine("Versions: ," & frmMain.fToolsScreen.lblFirmware.Text & "," & frmMain.fToolsScreen.lblSoftware.Text & "," & frmMain.fToolsScreen.lblOsVersion.Text & "," & frmMain.lblSerialNumber.Text & "," & frmMain.lblCalDueDate.Text)  'The information of the BRIRODOR-2400 software version used
            ' UBound writes the highest index, not the count: an array of 10 elements writes 9,
            ' followed by all 10 values on one line each.
            instance.WriteLine(UBound(frmMain.SystemSetup))
            Dim i As Integer
            For i = 0 To UBound(frmMain.SystemSetup)
                instance.WriteLine(frmMain.SystemSetup(i))
            Next
            instance.Close()

        End Using

        ' The same stripping as in the load handler, so the registry stores the bare profile name.
        txtProfileName.Text = Replace(sMilatroFile, "\Configuration\", "")
        txtProfileName.Text = Replace(txtProfileName.Text, ".pfl", "")

        Registry.SetValue("HKEY_LOCAL_MACHINE\Software\SyraLor", "Profile", txtProfileName.Text, RegistryValueKind.String)
        SaveNeeded = False
    End Sub

    Private Sub cboStartupScreen_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboStartupScreen.SelectedIndexChanged
        frmMain.sndOptSelect.Play()
        ' Slot 5 is updated even while MuteSounds is set; only the SaveNeeded flag is held back.
        frmMain.SystemSetup(5) = cboStartupScreen.SelectedIndex
        If Not frmMain.MuteSounds Then SaveNeeded = True
    End Sub
End Class
