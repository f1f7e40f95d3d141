<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNetInfo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNetInfo))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.imgRenewIP = New Resco.Controls.OutlookControls.ImageButton
        Me.imgClose = New Resco.Controls.OutlookControls.ImageButton
        Me.cboDhcp = New System.Windows.Forms.ComboBox
        Me.txtIpAddress = New System.Windows.Forms.TextBox
        Me.txtSubnetMask = New System.Windows.Forms.TextBox
        Me.txtGateWay = New System.Windows.Forms.TextBox
        Me.imgUpdateCfg = New Resco.Controls.OutlookControls.ImageButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblMacAddress = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtNetName = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label1.Location = New System.Drawing.Point(46, -2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(222, 24)
        Me.Label1.Text = "TCP/IP Configuration"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(13, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 24)
        Me.Label2.Text = "Address Type:"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(12, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 24)
        Me.Label3.Text = "IP Address:"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(12, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 24)
        Me.Label5.Text = "Subnet Mask:"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(12, 117)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(150, 24)
        Me.Label4.Text = "Default Gateway:"
        '
        'imgRenewIP
        '
        Me.imgRenewIP.AutoTransparent = False
        Me.imgRenewIP.BackColor = System.Drawing.Color.Transparent
        Me.imgRenewIP.BorderColor = System.Drawing.Color.DarkGray
        Me.imgRenewIP.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.SingleClick
        Me.imgRenewIP.Checked = False
        Me.imgRenewIP.FocusedColor = System.Drawing.Color.Empty
        Me.imgRenewIP.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgRenewIP.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgRenewIP.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgRenewIP.ImageDefault = CType(resources.GetObject("imgRenewIP.ImageDefault"), System.Drawing.Image)
        Me.imgRenewIP.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgRenewIP.ImagePressed = CType(resources.GetObject("imgRenewIP.ImagePressed"), System.Drawing.Image)
        Me.imgRenewIP.Location = New System.Drawing.Point(117, 205)
        Me.imgRenewIP.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgRenewIP.Name = "imgRenewIP"
        Me.imgRenewIP.PressedBackColor = System.Drawing.Color.Empty
        Me.imgRenewIP.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgRenewIP.Size = New System.Drawing.Size(83, 27)
        Me.imgRenewIP.TabIndex = 213
        Me.imgRenewIP.Tag = ""
        Me.imgRenewIP.TextDefault = "Renew Dhcp"
        Me.imgRenewIP.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgRenewIP.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgClose
        '
        Me.imgClose.AutoTransparent = False
        Me.imgClose.BackColor = System.Drawing.Color.Transparent
        Me.imgClose.BorderColor = System.Drawing.Color.DarkGray
        Me.imgClose.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.SingleClick
        Me.imgClose.Checked = False
        Me.imgClose.FocusedColor = System.Drawing.Color.Empty
        Me.imgClose.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgClose.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgClose.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgClose.ImageDefault = CType(resources.GetObject("imgClose.ImageDefault"), System.Drawing.Image)
        Me.imgClose.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgClose.ImagePressed = CType(resources.GetObject("imgClose.ImagePressed"), System.Drawing.Image)
        Me.imgClose.Location = New System.Drawing.Point(223, 205)
        Me.imgClose.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgClose.Name = "imgClose"
        Me.imgClose.PressedBackColor = System.Drawing.Color.Empty
        Me.imgClose.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgClose.Size = New System.Drawing.Size(83, 27)
        Me.imgClose.TabIndex = 214
        Me.imgClose.Tag = ""
        Me.imgClose.TextDefault = "Cancel"
        Me.imgClose.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgClose.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'cboDhcp
        '
        Me.cboDhcp.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cboDhcp.Items.Add("Static")
        Me.cboDhcp.Items.Add("DHCP")
        Me.cboDhcp.Location = New System.Drawing.Point(168, 27)
        Me.cboDhcp.Name = "cboDhcp"
        Me.cboDhcp.Size = New System.Drawing.Size(114, 22)
        Me.cboDhcp.TabIndex = 224
        '
        'txtIpAddress
        '
        Me.txtIpAddress.BackColor = System.Drawing.SystemColors.Control
        Me.txtIpAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtIpAddress.Enabled = False
        Me.txtIpAddress.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtIpAddress.Location = New System.Drawing.Point(166, 58)
        Me.txtIpAddress.Name = "txtIpAddress"
        Me.txtIpAddress.Size = New System.Drawing.Size(149, 25)
        Me.txtIpAddress.TabIndex = 225
        Me.txtIpAddress.Tag = "Enter new IP Address"
        Me.txtIpAddress.Text = "0.0.0.0"
        '
        'txtSubnetMask
        '
        Me.txtSubnetMask.BackColor = System.Drawing.SystemColors.Control
        Me.txtSubnetMask.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubnetMask.Enabled = False
        Me.txtSubnetMask.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtSubnetMask.Location = New System.Drawing.Point(168, 87)
        Me.txtSubnetMask.Name = "txtSubnetMask"
        Me.txtSubnetMask.Size = New System.Drawing.Size(149, 25)
        Me.txtSubnetMask.TabIndex = 226
        Me.txtSubnetMask.Tag = "Enter New Subnet Mask"
        Me.txtSubnetMask.Text = "0.0.0.0"
        '
        'txtGateWay
        '
        Me.txtGateWay.BackColor = System.Drawing.SystemColors.Control
        Me.txtGateWay.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtGateWay.Enabled = False
        Me.txtGateWay.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtGateWay.Location = New System.Drawing.Point(168, 116)
        Me.txtGateWay.Name = "txtGateWay"
        Me.txtGateWay.Size = New System.Drawing.Size(149, 25)
        Me.txtGateWay.TabIndex = 227
        Me.txtGateWay.Tag = "Enter New Gateway IP"
        Me.txtGateWay.Text = "0.0.0.0"
        '
        'imgUpdateCfg
        '
        Me.imgUpdateCfg.AutoTransparent = False
        Me.imgUpdateCfg.BackColor = System.Drawing.Color.Transparent
        Me.imgUpdateCfg.BorderColor = System.Drawing.Color.DarkGray
        Me.imgUpdateCfg.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.SingleClick
        Me.imgUpdateCfg.Checked = False
        Me.imgUpdateCfg.FocusedColor = System.Drawing.Color.Empty
        Me.imgUpdateCfg.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgUpdateCfg.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgUpdateCfg.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgUpdateCfg.ImageDefault = CType(resources.GetObject("imgUpdateCfg.ImageDefault"), System.Drawing.Image)
        Me.imgUpdateCfg.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgUpdateCfg.ImagePressed = CType(resources.GetObject("imgUpdateCfg.ImagePressed"), System.Drawing.Image)
        Me.imgUpdateCfg.Location = New System.Drawing.Point(12, 205)
        Me.imgUpdateCfg.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgUpdateCfg.Name = "imgUpdateCfg"
        Me.imgUpdateCfg.PressedBackColor = System.Drawing.Color.Empty
        Me.imgUpdateCfg.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgUpdateCfg.Size = New System.Drawing.Size(83, 27)
        Me.imgUpdateCfg.TabIndex = 228
        Me.imgUpdateCfg.Tag = ""
        Me.imgUpdateCfg.TextDefault = "OK"
        Me.imgUpdateCfg.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgUpdateCfg.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(12, 146)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(150, 24)
        Me.Label6.Text = "MAC Address:"
        '
        'lblMacAddress
        '
        Me.lblMacAddress.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblMacAddress.Location = New System.Drawing.Point(166, 148)
        Me.lblMacAddress.Name = "lblMacAddress"
        Me.lblMacAddress.Size = New System.Drawing.Size(150, 24)
        Me.lblMacAddress.Text = "00 00 00 00 00 00"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(13, 175)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(150, 24)
        Me.Label7.Text = "Network Name:"
        '
        'txtNetName
        '
        Me.txtNetName.BackColor = System.Drawing.SystemColors.Control
        Me.txtNetName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNetName.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtNetName.Location = New System.Drawing.Point(168, 174)
        Me.txtNetName.Name = "txtNetName"
        Me.txtNetName.Size = New System.Drawing.Size(149, 25)
        Me.txtNetName.TabIndex = 240
        Me.txtNetName.Tag = "Enter New Gateway IP"
        Me.txtNetName.Text = "txtNetName"
        '
        'frmNetInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(320, 240)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtNetName)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblMacAddress)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.imgUpdateCfg)
        Me.Controls.Add(Me.txtGateWay)
        Me.Controls.Add(Me.txtSubnetMask)
        Me.Controls.Add(Me.txtIpAddress)
        Me.Controls.Add(Me.cboDhcp)
        Me.Controls.Add(Me.imgClose)
        Me.Controls.Add(Me.imgRenewIP)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmNetInfo"
        Me.Text = "frmNetInfo"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents imgRenewIP As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgClose As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents cboDhcp As System.Windows.Forms.ComboBox
    Friend WithEvents txtIpAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtSubnetMask As System.Windows.Forms.TextBox
    Friend WithEvents txtGateWay As System.Windows.Forms.TextBox
    Friend WithEvents imgUpdateCfg As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblMacAddress As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtNetName As System.Windows.Forms.TextBox
End Class
