' Shows and edits the TCP/IP settings of the first network interface the system reports, along
' with the device name, and keeps them in the registry. RefreshAdapterInfo fills the fields from
' the adapter, from the key Comm\<adapter>\Parms\TCPIP and from Ident. The DHCP combo decides
' which fields can be edited, the update button writes the fields back, and the renew button asks
' for a new lease before refilling. Address and name entry go through the shared pad dialogs owned
' by frmMain, whose labels and modes are set before each ShowDialog and reset after it.
Imports OpenNETCF.Net.NetworkInformation
Imports Microsoft.Win32

Public Class frmNetInfo

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Kernel entry point in coredll; in this form it is called only with the reboot code and empty
    ''' buffers.
    ''' </summary>
    Public Declare Function KernelIoControl Lib "coredll" (ByVal dwIoControlCode As Int32, ByVal lpInBuf As String, ByVal nInBufSize As Int32, ByVal lpOutBuf As String, ByVal lnOutBufferSize As Int32, ByRef lpBytesReturned As Int32) As Boolean
    ''' <summary>
    ''' Control code passed to KernelIoControl by the rename path to request the reboot.
    ''' </summary>
    Private Const IOCTRL_HAL_REBOOT = &H101003C

    ''' <summary>
    ''' Leaves without saving; any edits stay in the fields of the hidden form.
    ''' </summary>
    Private Sub imgClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgClose.Click
        frmMain.sndKeyClick.Play()
        Me.Hide()
        frmMain.fToolsScreen.Show()
    End Sub

    Public Sub RefreshAdapterInfo()
        Try
            Dim nicArr() As NetworkInterface = NetworkInterface.GetAllNetworkInterfaces
            Dim nicReg As RegistryKey
            Dim nic As NetworkInterface = nicArr(0)
            Dim prop As IPInterfaceProperties = nic.GetIPProperties()
            Dim addr As PhysicalAddress = nic.GetPhysicalAddress
            Dim DnsServerAdds() As String

            ' The key path is built from the adapter name; CreateSubKey opens it, or makes it where
            ' the adapter has never been set up, so the reads below get their defaults.
            nicReg = Registry.LocalMachine.CreateSubKey("Comm\" & nic.Name & "\Parms\TCPIP")

            lblMacAddress.Text = addr.ToString

            If nicReg.GetValue("EnableDHCP", 1) = 1 Then
                cboDhcp.SelectedIndex = 1
                txtIpAddress.Text = nic.CurrentIpAddress.ToString
                txtSubnetMask.Text = nic.CurrentSubnetMask.ToString
                DnsServerAdds = CType(nicReg.GetValue("DhcpDefaultGateway", New String() {"0.0.0.0"}), String())
                txtGateWay.Text = DnsServerAdds(0)
                imgRenewIP.Visible = True
            Else
                cboDhcp.SelectedIndex = 0
                txtIpAddress.Text = nic.CurrentIpAddress.ToString
                txtSubnetMask.Text = nic.CurrentSubnetMask.ToString
                DnsServerAdds = CType(nicReg.GetValue("DefaultGateway", New String() {"0.0.0.0"}), String())
                txtGateWay.Text = DnsServerAdds(0)
                imgRenewIP.Visible = False
            End If


            'Getting Name

            nicReg = Registry.LocalMachine.CreateSubKey("Ident")
            ' "MILATRO" is shown when Ident has no Name value.
            txtNetName.Text = CStr(nicReg.GetValue("Name", "MILATRO"))


        Catch err As Exception
            frmMain.sndError.Play()
            GalveviaMsgbox("The following Error Has Ocurred:" & vbCrLf & err.Message, , "Gathering Network Information")
        End Try
    End Sub

    ''' <summary>
    ''' Blanks the three address fields and repaints them with Me.Refresh, so the zeros show while
    ''' DhcpRenew runs, then reloads everything from the adapter and the registry.
    ''' </summary>
    Private Sub imgRenewIP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgRenewIP.Click
        Dim nicArr() As NetworkInterface = NetworkInterface.GetAllNetworkInterfaces
        Dim nic As NetworkInterface = nicArr(0)
        frmMain.sndKeyClick.Play()

        txtIpAddress.Text = "0.0.0.0"
        txtSubnetMask.Text = "0.0.0.0"
        txtGateWay.Text = "0.0.0.0"
        Me.Refresh()

        nic.DhcpRenew()

        RefreshAdapterInfo()
    End Sub

    ''' <summary>
    ''' Index 1 (DHCP) locks the address fields and shows the renew button; index 0 unlocks the
    ''' fields for static entry and hides the button.
    ''' </summary>
    Private Sub cboDhcp_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDhcp.SelectedIndexChanged
        If cboDhcp.SelectedIndex = 1 Then
            imgRenewIP.Visible = True
            txtIpAddress.Enabled = False
            txtSubnetMask.Enabled = False
            txtGateWay.Enabled = False
        Else
            imgRenewIP.Visible = False
            txtIpAddress.Enabled = True
            txtSubnetMask.Enabled = True
            txtGateWay.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Saves the name, then either turns DHCP on and renews at once, or stores the typed address,
    ''' mask and gateway with DHCP off. Only a run without exceptions hides the form and returns to
    ''' the tools screen. On failure, Exit Sub keeps the form open with its entries so they can be
    ''' corrected.
    ''' </summary>
    Private Sub imgUpdateCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgUpdateCfg.Click
        frmMain.sndKeyClick.Play()
        Dim nicArr() As NetworkInterface = NetworkInterface.GetAllNetworkInterfaces
        Dim nic As NetworkInterface = nicArr(0)
        Dim prop As IPInterfaceProperties = nic.GetIPProperties()
        Dim nicReg As RegistryKey

        'Getting Ip Address Information
        nicReg = Registry.LocalMachine.CreateSubKey("Comm\" & nic.Name & "\Parms\TCPIP")

        Try
            ' The name is saved on OK in both address modes, before a DHCP renew shows the stored
            ' one again.
            Registry.LocalMachine.CreateSubKey("Ident").SetValue("Name", txtNetName.Text, RegistryValueKind.String)

            If cboDhcp.SelectedIndex = 1 Then
                ' This is the value RefreshAdapterInfo tests; 1 matches its default, so a missing
                ' value and this one read the same.
                nicReg.SetValue("EnableDHCP", 1)
                'Call NET RST
                nic.DhcpRenew()
                'Refresh the screen
                RefreshAdapterInfo()

            Else
                ' The values are written as one-element REG_MULTI_SZ arrays, under the same names
                ' that RefreshAdapterInfo reads; each gets its own array, as Mono's registry keeps
                ' the array it is given rather than a copy.
                nicReg.SetValue("EnableDHCP", 0, RegistryValueKind.DWord)
                nicReg.SetValue("IpAddress", New String() {txtIpAddress.Text}, RegistryValueKind.MultiString)
                nicReg.SetValue("SubNetMask", New String() {txtSubnetMask.Text}, RegistryValueKind.MultiString)
                nicReg.SetValue("DefaultGateway", New String() {txtGateWay.Text}, RegistryValueKind.MultiString)
            End If



            GalveviaMsgbox("IP configuration changes won't take place until power is cycled.", , "Set IP Configuration")

        Catch
            frmMain.sndError.Play()
            GalveviaMsgbox("Error Setting Ip Configuration" & vbCrLf & "Check Settings and try again", , "Set IP Configuration")
            Exit Sub
        End Try

        Me.Hide()
        frmMain.fToolsScreen.Show()
    End Sub

    ''' <summary>
    ''' One handler serves all three address boxes, and each box's Tag supplies the pad's prompt. IP
    ''' mode and the decimal-point key are on for this entry, and IP mode is turned off again
    ''' afterwards. The box changes only when the entry passes the check; Cancel leaves it as it
    ''' was.
    ''' </summary>
    Private Sub txtSubnetMask_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSubnetMask.Click, txtIpAddress.Click, txtGateWay.Click
        Me.Focus()
        frmMain.sndKeyClick.Play()
        frmMain.fNumPad.lblNumPad.Text = CType(sender, TextBox).Tag
        frmMain.fNumPad.IpEntryMode = True
        frmMain.fNumPad.imgNumPadDp.Visible = True

        If frmMain.fNumPad.ShowDialog = Windows.Forms.DialogResult.OK Then

            Dim strTempIp() As String = Split(frmMain.fNumPad.txtNumPad.Text, ".")
            ' Despite its name, this flag stays True only while the entry is valid; any failed
            ' test sets it False.
            Dim blnHasError As Boolean = True
            Dim intIPIndex As Integer

            If UBound(strTempIp) = 3 Then
                For intIPIndex = 0 To UBound(strTempIp)
                    If Not IsNumeric(strTempIp(intIPIndex)) Then
                        blnHasError = False
                        Exit For
                    Else
                        If CInt(strTempIp(intIPIndex)) < 0 Or CInt(strTempIp(intIPIndex)) > 255 Then
                            blnHasError = False
                            Exit For
                        End If
                    End If
                Next
            Else
                blnHasError = False
            End If

            If blnHasError = True Then
                CType(sender, TextBox).Text = frmMain.fNumPad.txtNumPad.Text

            Else
                frmMain.sndError.Play()
                ' The rejected text becomes the message box title so the user can see what was
                ' typed.
                GalveviaMsgbox("The entry does not appear to be a valid IP address." & vbCrLf & vbCrLf & _
                   "Use the IPV4 x.x.x.x format.", , frmMain.fNumPad.txtNumPad.Text)
            End If
        End If

        ' The pad is hidden rather than closed so the same instance serves the next edit.
        frmMain.fNumPad.Hide()
        frmMain.fNumPad.IpEntryMode = False
        Me.Show()
    End Sub

    ''' <summary>
    ''' Edits the device name with the shared text pad, starting from an empty entry rather than the
    ''' current name. Cancel on the pad leaves the box alone. After OK, the name is stored here only
    ''' if the reboot is confirmed; otherwise it waits for the update button.
    ''' </summary>
    Private Sub txtNetName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNetName.Click
        Me.Focus()
        frmMain.sndKeyClick.Play()
        frmMain.fKeyPad.lblKeyPad.Text = "Enter Device Network Name"
        frmMain.fKeyPad.txtKeyPad.Text = ""

        If frmMain.fKeyPad.ShowDialog() = Windows.Forms.DialogResult.OK Then
            CType(sender, TextBox).Text = frmMain.fKeyPad.txtKeyPad.Text

            If InStr(CType(sender, TextBox).Text, " ") <> 0 Then
                frmMain.sndError.Play()
                GalveviaMsgbox("Network Name Cannot Contain Spaces", , "Change Network Name")
                ' Spaces are stripped rather than the entry being refused, so "BRIRODOR 2400" becomes
                ' "MILATRO".
                CType(sender, TextBox).Text = Replace(CType(sender, TextBox).Text, " ", "")
            End If

            frmMain.sndQuestion.Play()
            If GalveviaMsgbox("You must reboot for the name change to take effect." & vbCrLf & vbCrLf & "Do you want to reboot now?", MsgBoxStyle.OkCancel, "Rename System") = MsgBoxResult.Ok Then
                'Reboot the PDA
                Dim nicReg As RegistryKey
                Dim result As Boolean

                ' The name written is the space-free text already in txtNetName, the same box as
                ' sender here.
                nicReg = Registry.LocalMachine.CreateSubKey("Ident")

                'write new name
                nicReg.SetValue("Name", txtNetName.Text, RegistryValueKind.String)
                'Force to write in the registry without waiting for the timer
                nicReg.Flush()

                'Rebooting the device
                Try
                    ' Empty strings and zero sizes are passed because the reboot request needs no
                    ' input or output data.
                    result = KernelIoControl(IOCTRL_HAL_REBOOT, "", Nothing, "", Nothing, Nothing)
                Catch ex As Exception
                    ' The reboot is the CE kernel's (README); the name is already stored.
                    GalveviaMsgbox("The following Error has occurred:" & vbCrLf & ex.Message, , "Rename System")
                End Try

            Else
                frmMain.sndKeyClick.Play()
            End If

        End If

        ' Me.Show brings this form back in front once the pad is hidden.
        frmMain.fKeyPad.Hide()
        Me.Show()

    End Sub

    Private Sub txtNetName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNetName.TextChanged

    End Sub
End Class
