Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim RowTemplate1 As Resco.Controls.AdvancedList.RowTemplate = New Resco.Controls.AdvancedList.RowTemplate
        Dim RowTemplate2 As Resco.Controls.AdvancedList.RowTemplate
        Dim TextCell1 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell
        Dim TextCell2 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell
        RowTemplate2 = New Resco.Controls.AdvancedList.RowTemplate
        Dim TextCell3 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell
        Dim TextCell4 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell
        Me.imgTools = New Resco.Controls.OutlookControls.ImageButton
        Me.cmdShowPower = New Resco.Controls.OutlookControls.ImageButton
        Me.lstComPorts = New System.Windows.Forms.ListBox
        Me.imgLeakage = New Resco.Controls.OutlookControls.ImageButton
        Me.imgPowerCurve = New Resco.Controls.OutlookControls.ImageButton
        Me.imgAutoSequence = New Resco.Controls.OutlookControls.ImageButton
        Me.imgCqm = New Resco.Controls.OutlookControls.ImageButton
        Me.imgShowSign = New Resco.Controls.OutlookControls.ImageButton
        Me.comBRIRODOR = New System.IO.Ports.SerialPort(Me.components)
        Me.lblTime = New System.Windows.Forms.Label
        Me.tmrSysTime = New System.Windows.Forms.Timer
        Me.lblCalDue = New System.Windows.Forms.Label
        Me.cmdTestPrint = New System.Windows.Forms.Button
        Me.lblDate = New System.Windows.Forms.Label
        Me.tmrLoadProfile = New System.Windows.Forms.Timer
        Me.imgAbout = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlAbout = New System.Windows.Forms.Panel
        Me.imgBack = New Resco.Controls.OutlookControls.ImageButton
        Me.lblCalDueDate = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblSerialNumber = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblOsVersion = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.lblSoftware = New System.Windows.Forms.Label
        Me.lblFirmware = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.imgWarning = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlErrors = New System.Windows.Forms.Panel
        Me.lstErrors = New Resco.Controls.AdvancedList.AdvancedList
        Me.imgWarningReset = New Resco.Controls.OutlookControls.ImageButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.imgHideErrors = New Resco.Controls.OutlookControls.ImageButton
        Me.pctWarningBorder = New System.Windows.Forms.PictureBox
        Me.cmdTestMail = New System.Windows.Forms.Button
        Me.cmdPortRefresh = New System.Windows.Forms.Button
        Me.cmdTestPort = New System.Windows.Forms.Button
        Me.pnlModeLeakageColor = New System.Windows.Forms.Panel
        Me.pnlModeRfMeasure = New System.Windows.Forms.Panel
        Me.ColorDialog1 = New OpenNETCF.Windows.Forms.ColorDialog
        Me.cmdSetupScript = New System.Windows.Forms.Button
        Me.lblEvalSoftware = New System.Windows.Forms.Label
        Me.pnlScriptSetup = New System.Windows.Forms.Panel
        Me.imgScriptBrowse = New Resco.Controls.OutlookControls.ImageButton
        Me.imgScriptOK = New Resco.Controls.OutlookControls.ImageButton
        Me.txtScriptFileName = New System.Windows.Forms.TextBox
        Me.optScriptCustom = New System.Windows.Forms.RadioButton
        Me.optScriptDefault = New System.Windows.Forms.RadioButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.tmrDebounce = New System.Windows.Forms.Timer
        Me.pnlAbout.SuspendLayout()
        Me.pnlErrors.SuspendLayout()
        Me.pnlScriptSetup.SuspendLayout()
        Me.SuspendLayout()
        '
        'imgTools
        '
        Me.imgTools.AutoTransparent = False
        Me.imgTools.BackColor = System.Drawing.Color.Transparent
        Me.imgTools.BorderColor = System.Drawing.Color.Transparent
        Me.imgTools.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Flat
        Me.imgTools.Checked = False
        Me.imgTools.FocusedColor = System.Drawing.Color.Empty
        Me.imgTools.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.imgTools.ForeColor = System.Drawing.Color.Black
        Me.imgTools.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgTools.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgTools.ImageDefault = CType(resources.GetObject("imgTools.ImageDefault"), System.Drawing.Image)
        Me.imgTools.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgTools.ImagePressed = CType(resources.GetObject("imgTools.ImagePressed"), System.Drawing.Image)
        Me.imgTools.Location = New System.Drawing.Point(218, 150)
        Me.imgTools.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgTools.Name = "imgTools"
        Me.imgTools.PressedBackColor = System.Drawing.Color.Empty
        Me.imgTools.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgTools.Size = New System.Drawing.Size(96, 48)
        Me.imgTools.TabIndex = 7
        Me.imgTools.TextDefault = "Tools"
        Me.imgTools.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgTools.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'cmdShowPower
        '
        Me.cmdShowPower.AutoTransparent = False
        Me.cmdShowPower.BackColor = System.Drawing.Color.Transparent
        Me.cmdShowPower.BorderColor = System.Drawing.Color.Transparent
        Me.cmdShowPower.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Flat
        Me.cmdShowPower.Checked = False
        Me.cmdShowPower.FocusedColor = System.Drawing.Color.Empty
        Me.cmdShowPower.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cmdShowPower.ForeColor = System.Drawing.Color.Black
        Me.cmdShowPower.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.cmdShowPower.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.cmdShowPower.ImageDefault = CType(resources.GetObject("cmdShowPower.ImageDefault"), System.Drawing.Image)
        Me.cmdShowPower.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.cmdShowPower.ImagePressed = CType(resources.GetObject("cmdShowPower.ImagePressed"), System.Drawing.Image)
        Me.cmdShowPower.Location = New System.Drawing.Point(112, 74)
        Me.cmdShowPower.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.cmdShowPower.Name = "cmdShowPower"
        Me.cmdShowPower.PressedBackColor = System.Drawing.Color.Empty
        Me.cmdShowPower.PressedBorderColor = System.Drawing.Color.Empty
        Me.cmdShowPower.Size = New System.Drawing.Size(96, 48)
        Me.cmdShowPower.TabIndex = 8
        Me.cmdShowPower.TextDefault = "Measure"
        Me.cmdShowPower.TextLocation = New System.Drawing.Point(-1, -1)
        Me.cmdShowPower.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'lstComPorts
        '
        Me.lstComPorts.Location = New System.Drawing.Point(497, 11)
        Me.lstComPorts.Name = "lstComPorts"
        Me.lstComPorts.Size = New System.Drawing.Size(192, 66)
        Me.lstComPorts.TabIndex = 10
        Me.lstComPorts.Visible = False
        '
        'imgLeakage
        '
        Me.imgLeakage.BackColor = System.Drawing.Color.Transparent
        Me.imgLeakage.BorderColor = System.Drawing.Color.Transparent
        Me.imgLeakage.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Flat
        Me.imgLeakage.Checked = False
        Me.imgLeakage.FocusedColor = System.Drawing.Color.Empty
        Me.imgLeakage.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.imgLeakage.ForeColor = System.Drawing.Color.Black
        Me.imgLeakage.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgLeakage.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgLeakage.ImageDefault = CType(resources.GetObject("imgLeakage.ImageDefault"), System.Drawing.Image)
        Me.imgLeakage.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLeakage.ImagePressed = CType(resources.GetObject("imgLeakage.ImagePressed"), System.Drawing.Image)
        Me.imgLeakage.Location = New System.Drawing.Point(112, 150)
        Me.imgLeakage.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLeakage.Name = "imgLeakage"
        Me.imgLeakage.PressedBackColor = System.Drawing.Color.Empty
        Me.imgLeakage.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgLeakage.Size = New System.Drawing.Size(96, 48)
        Me.imgLeakage.TabIndex = 15
        Me.imgLeakage.TextDefault = " Leakage"
        Me.imgLeakage.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgLeakage.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgPowerCurve
        '
        Me.imgPowerCurve.AutoTransparent = False
        Me.imgPowerCurve.BackColor = System.Drawing.Color.Transparent
        Me.imgPowerCurve.BorderColor = System.Drawing.Color.Transparent
        Me.imgPowerCurve.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Flat
        Me.imgPowerCurve.Checked = False
        Me.imgPowerCurve.FocusedColor = System.Drawing.Color.Empty
        Me.imgPowerCurve.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.imgPowerCurve.ForeColor = System.Drawing.Color.Black
        Me.imgPowerCurve.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgPowerCurve.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgPowerCurve.ImageDefault = CType(resources.GetObject("imgPowerCurve.ImageDefault"), System.Drawing.Image)
        Me.imgPowerCurve.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgPowerCurve.ImagePressed = CType(resources.GetObject("imgPowerCurve.ImagePressed"), System.Drawing.Image)
        Me.imgPowerCurve.Location = New System.Drawing.Point(218, 74)
        Me.imgPowerCurve.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgPowerCurve.Name = "imgPowerCurve"
        Me.imgPowerCurve.PressedBackColor = System.Drawing.Color.Empty
        Me.imgPowerCurve.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgPowerCurve.Size = New System.Drawing.Size(96, 48)
        Me.imgPowerCurve.TabIndex = 16
        Me.imgPowerCurve.TextDefault = "Load Curve"
        Me.imgPowerCurve.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgPowerCurve.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgAutoSequence
        '
        Me.imgAutoSequence.AutoTransparent = False
        Me.imgAutoSequence.BackColor = System.Drawing.Color.Transparent
        Me.imgAutoSequence.BorderColor = System.Drawing.Color.DarkGray
        Me.imgAutoSequence.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Flat
        Me.imgAutoSequence.Checked = False
        Me.imgAutoSequence.FocusedColor = System.Drawing.Color.Empty
        Me.imgAutoSequence.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.imgAutoSequence.ForeColor = System.Drawing.Color.Black
        Me.imgAutoSequence.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgAutoSequence.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgAutoSequence.ImageDefault = CType(resources.GetObject("imgAutoSequence.ImageDefault"), System.Drawing.Image)
        Me.imgAutoSequence.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgAutoSequence.ImagePressed = CType(resources.GetObject("imgAutoSequence.ImagePressed"), System.Drawing.Image)
        Me.imgAutoSequence.Location = New System.Drawing.Point(6, 74)
        Me.imgAutoSequence.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgAutoSequence.Name = "imgAutoSequence"
        Me.imgAutoSequence.PressedBackColor = System.Drawing.Color.Empty
        Me.imgAutoSequence.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgAutoSequence.Size = New System.Drawing.Size(96, 48)
        Me.imgAutoSequence.TabIndex = 17
        Me.imgAutoSequence.TextDefault = "Auto"
        Me.imgAutoSequence.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgAutoSequence.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgCqm
        '
        Me.imgCqm.AutoTransparent = False
        Me.imgCqm.BackColor = System.Drawing.Color.Transparent
        Me.imgCqm.BorderColor = System.Drawing.Color.DarkGray
        Me.imgCqm.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Flat
        Me.imgCqm.Checked = False
        Me.imgCqm.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqm.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqm.ForeColor = System.Drawing.Color.Black
        Me.imgCqm.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgCqm.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgCqm.ImageDefault = CType(resources.GetObject("imgCqm.ImageDefault"), System.Drawing.Image)
        Me.imgCqm.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqm.ImagePressed = CType(resources.GetObject("imgCqm.ImagePressed"), System.Drawing.Image)
        Me.imgCqm.Location = New System.Drawing.Point(6, 150)
        Me.imgCqm.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCqm.Name = "imgCqm"
        Me.imgCqm.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCqm.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqm.Size = New System.Drawing.Size(96, 48)
        Me.imgCqm.TabIndex = 18
        Me.imgCqm.TextDefault = "CQM"
        Me.imgCqm.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqm.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgShowSign
        '
        Me.imgShowSign.AutoTransparent = False
        Me.imgShowSign.BackColor = System.Drawing.Color.Transparent
        Me.imgShowSign.BorderColor = System.Drawing.Color.Empty
        Me.imgShowSign.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Flat
        Me.imgShowSign.Checked = False
        Me.imgShowSign.FocusedColor = System.Drawing.Color.Empty
        Me.imgShowSign.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgShowSign.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgShowSign.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgShowSign.ImageDefault = CType(resources.GetObject("imgShowSign.ImageDefault"), System.Drawing.Image)
        Me.imgShowSign.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgShowSign.ImagePressed = CType(resources.GetObject("imgShowSign.ImagePressed"), System.Drawing.Image)
        Me.imgShowSign.Location = New System.Drawing.Point(119, 208)
        Me.imgShowSign.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgShowSign.Name = "imgShowSign"
        Me.imgShowSign.PressedBackColor = System.Drawing.Color.Empty
        Me.imgShowSign.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgShowSign.Size = New System.Drawing.Size(83, 27)
        Me.imgShowSign.TabIndex = 20
        Me.imgShowSign.TextDefault = "Signature"
        Me.imgShowSign.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgShowSign.Visible = False
        Me.imgShowSign.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'comBRIRODOR
        '
        Me.comBRIRODOR.PortName = "COM2"
        Me.comBRIRODOR.ReadBufferSize = 8192
        '
        'lblTime
        '
        Me.lblTime.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblTime.ForeColor = System.Drawing.Color.Black
        Me.lblTime.Location = New System.Drawing.Point(250, 221)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(64, 18)
        Me.lblTime.Text = "12:00 AM"
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tmrSysTime
        '
        Me.tmrSysTime.Interval = 10000
        '
        'lblCalDue
        '
        Me.lblCalDue.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblCalDue.ForeColor = System.Drawing.Color.Black
        Me.lblCalDue.Location = New System.Drawing.Point(6, 221)
        Me.lblCalDue.Name = "lblCalDue"
        Me.lblCalDue.Size = New System.Drawing.Size(96, 18)
        Me.lblCalDue.Text = "Cal Due: 08/10"
        Me.lblCalDue.Visible = False
        '
        'cmdTestPrint
        '
        Me.cmdTestPrint.Location = New System.Drawing.Point(17, 105)
        Me.cmdTestPrint.Name = "cmdTestPrint"
        Me.cmdTestPrint.Size = New System.Drawing.Size(102, 30)
        Me.cmdTestPrint.TabIndex = 22
        Me.cmdTestPrint.Text = "Test Print"
        Me.cmdTestPrint.Visible = False
        '
        'lblDate
        '
        Me.lblDate.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblDate.ForeColor = System.Drawing.Color.Black
        Me.lblDate.Location = New System.Drawing.Point(142, 105)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(96, 18)
        Me.lblDate.Text = "08/10"
        '
        'tmrLoadProfile
        '
        Me.tmrLoadProfile.Interval = 10
        '
        'imgAbout
        '
        Me.imgAbout.AutoTransparent = False
        Me.imgAbout.BackColor = System.Drawing.Color.Transparent
        Me.imgAbout.BorderColor = System.Drawing.Color.DarkGray
        Me.imgAbout.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgAbout.Checked = False
        Me.imgAbout.FocusedColor = System.Drawing.Color.Empty
        Me.imgAbout.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgAbout.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgAbout.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgAbout.ImageDefault = CType(resources.GetObject("imgAbout.ImageDefault"), System.Drawing.Image)
        Me.imgAbout.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgAbout.ImagePressed = CType(resources.GetObject("imgAbout.ImagePressed"), System.Drawing.Image)
        Me.imgAbout.Location = New System.Drawing.Point(6, 6)
        Me.imgAbout.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgAbout.Name = "imgAbout"
        Me.imgAbout.PressedBackColor = System.Drawing.Color.Empty
        Me.imgAbout.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgAbout.Size = New System.Drawing.Size(308, 42)
        Me.imgAbout.TabIndex = 26
        Me.imgAbout.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgAbout.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlAbout
        '
        Me.pnlAbout.Controls.Add(Me.imgBack)
        Me.pnlAbout.Controls.Add(Me.lblCalDueDate)
        Me.pnlAbout.Controls.Add(Me.Label4)
        Me.pnlAbout.Controls.Add(Me.lblSerialNumber)
        Me.pnlAbout.Controls.Add(Me.Label3)
        Me.pnlAbout.Controls.Add(Me.lblOsVersion)
        Me.pnlAbout.Controls.Add(Me.Label15)
        Me.pnlAbout.Controls.Add(Me.lblSoftware)
        Me.pnlAbout.Controls.Add(Me.lblFirmware)
        Me.pnlAbout.Controls.Add(Me.Label14)
        Me.pnlAbout.Controls.Add(Me.Label13)
        Me.pnlAbout.Controls.Add(Me.Label12)
        Me.pnlAbout.Controls.Add(Me.Label2)
        Me.pnlAbout.Location = New System.Drawing.Point(298, 54)
        Me.pnlAbout.Name = "pnlAbout"
        Me.pnlAbout.Size = New System.Drawing.Size(308, 186)
        Me.pnlAbout.Visible = False
        '
        'imgBack
        '
        Me.imgBack.BackColor = System.Drawing.Color.Transparent
        Me.imgBack.BorderColor = System.Drawing.SystemColors.Control
        Me.imgBack.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Flat
        Me.imgBack.Checked = False
        Me.imgBack.FocusedColor = System.Drawing.SystemColors.Control
        Me.imgBack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgBack.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgBack.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgBack.ImageDefault = CType(resources.GetObject("imgBack.ImageDefault"), System.Drawing.Image)
        Me.imgBack.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgBack.Location = New System.Drawing.Point(1, 1)
        Me.imgBack.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgBack.Name = "imgBack"
        Me.imgBack.PressedBackColor = System.Drawing.SystemColors.Control
        Me.imgBack.PressedBorderColor = System.Drawing.SystemColors.Control
        Me.imgBack.Size = New System.Drawing.Size(30, 30)
        Me.imgBack.StretchImage = True
        Me.imgBack.TabIndex = 215
        Me.imgBack.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgBack.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'lblCalDueDate
        '
        Me.lblCalDueDate.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblCalDueDate.Location = New System.Drawing.Point(197, 128)
        Me.lblCalDueDate.Name = "lblCalDueDate"
        Me.lblCalDueDate.Size = New System.Drawing.Size(100, 22)
        Me.lblCalDueDate.Text = "lblCalDueDate"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label4.Location = New System.Drawing.Point(25, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(175, 20)
        Me.Label4.Text = "Calibration Due:"
        '
        'lblSerialNumber
        '
        Me.lblSerialNumber.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSerialNumber.Location = New System.Drawing.Point(197, 104)
        Me.lblSerialNumber.Name = "lblSerialNumber"
        Me.lblSerialNumber.Size = New System.Drawing.Size(100, 22)
        Me.lblSerialNumber.Text = "lblSerialNumber"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label3.Location = New System.Drawing.Point(25, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(175, 20)
        Me.Label3.Text = "Serial Number:"
        '
        'lblOsVersion
        '
        Me.lblOsVersion.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblOsVersion.Location = New System.Drawing.Point(196, 80)
        Me.lblOsVersion.Name = "lblOsVersion"
        Me.lblOsVersion.Size = New System.Drawing.Size(100, 22)
        Me.lblOsVersion.Text = "lblOsVersion"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label15.Location = New System.Drawing.Point(24, 80)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(175, 20)
        Me.Label15.Text = "Operating System Version:"
        '
        'lblSoftware
        '
        Me.lblSoftware.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSoftware.Location = New System.Drawing.Point(196, 56)
        Me.lblSoftware.Name = "lblSoftware"
        Me.lblSoftware.Size = New System.Drawing.Size(100, 22)
        Me.lblSoftware.Text = "lblSoftware"
        '
        'lblFirmware
        '
        Me.lblFirmware.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblFirmware.Location = New System.Drawing.Point(196, 32)
        Me.lblFirmware.Name = "lblFirmware"
        Me.lblFirmware.Size = New System.Drawing.Size(100, 22)
        Me.lblFirmware.Text = "lblFirmware"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label14.Location = New System.Drawing.Point(24, 56)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(123, 20)
        Me.Label14.Text = "Software Version:"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label13.Location = New System.Drawing.Point(20, 32)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(123, 20)
        Me.Label13.Text = " Firmware Version:"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Underline)
        Me.Label12.Location = New System.Drawing.Point(29, 5)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(257, 25)
        Me.Label12.Text = "System Information"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.Location = New System.Drawing.Point(29, 152)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(251, 30)
        Me.Label2.Text = "For service call Service Desk at 1-800-555-0100 or email service@support.example"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgWarning
        '
        Me.imgWarning.AutoTransparent = False
        Me.imgWarning.BackColor = System.Drawing.Color.Transparent
        Me.imgWarning.BorderColor = System.Drawing.Color.Empty
        Me.imgWarning.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Flat
        Me.imgWarning.Checked = False
        Me.imgWarning.FocusedColor = System.Drawing.Color.Empty
        Me.imgWarning.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgWarning.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgWarning.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgWarning.ImageDefault = CType(resources.GetObject("imgWarning.ImageDefault"), System.Drawing.Image)
        Me.imgWarning.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgWarning.Location = New System.Drawing.Point(144, 206)
        Me.imgWarning.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgWarning.Name = "imgWarning"
        Me.imgWarning.PressedBackColor = System.Drawing.Color.Empty
        Me.imgWarning.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgWarning.Size = New System.Drawing.Size(32, 32)
        Me.imgWarning.TabIndex = 31
        Me.imgWarning.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgWarning.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlErrors
        '
        Me.pnlErrors.Controls.Add(Me.lstErrors)
        Me.pnlErrors.Controls.Add(Me.imgWarningReset)
        Me.pnlErrors.Controls.Add(Me.Label5)
        Me.pnlErrors.Controls.Add(Me.imgHideErrors)
        Me.pnlErrors.Controls.Add(Me.pctWarningBorder)
        Me.pnlErrors.Location = New System.Drawing.Point(17, 249)
        Me.pnlErrors.Name = "pnlErrors"
        Me.pnlErrors.Size = New System.Drawing.Size(320, 240)
        Me.pnlErrors.Visible = False
        '
        'lstErrors
        '
        Me.lstErrors.BackColor = System.Drawing.Color.White
        Me.lstErrors.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstErrors.DataRows.Add(New Resco.Controls.AdvancedList.Row(0, 0, -1, -1, New String() {resources.GetString("lstErrors.DataRows"), resources.GetString("lstErrors.DataRows1")}))
        Me.lstErrors.DataRows.Add(New Resco.Controls.AdvancedList.Row(0, 0, -1, -1, New String() {resources.GetString("lstErrors.DataRows2"), resources.GetString("lstErrors.DataRows3")}))
        Me.lstErrors.GridLines = False
        Me.lstErrors.HeaderRow = New Resco.Controls.AdvancedList.HeaderRow(1, New String() {resources.GetString("lstErrors.HeaderRow"), resources.GetString("lstErrors.HeaderRow1")})
        Me.lstErrors.Location = New System.Drawing.Point(57, 59)
        Me.lstErrors.Name = "lstErrors"
        Me.lstErrors.ScrollbarWidth = 25
        Me.lstErrors.SelectionMode = Resco.Controls.AdvancedList.SelectionMode.FullRow
        Me.lstErrors.ShowHeader = True
        Me.lstErrors.Size = New System.Drawing.Size(207, 101)
        Me.lstErrors.TabIndex = 223
        TextCell1.Alignment = Resco.Controls.AdvancedList.Alignment.MiddleCenter
        TextCell1.Location = New System.Drawing.Point(0, 0)
        TextCell1.Size = New System.Drawing.Size(135, 16)
        TextCell1.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        TextCell2.Alignment = Resco.Controls.AdvancedList.Alignment.MiddleCenter
        TextCell2.Location = New System.Drawing.Point(135, 0)
        TextCell2.Size = New System.Drawing.Size(-1, 16)
        TextCell2.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        RowTemplate1.CellTemplates.Add(TextCell1)
        RowTemplate1.CellTemplates.Add(TextCell2)
        TextCell3.Alignment = Resco.Controls.AdvancedList.Alignment.MiddleCenter
        TextCell3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        TextCell3.Border = Resco.Controls.AdvancedList.BorderType.LeftRight
        TextCell3.Location = New System.Drawing.Point(0, 0)
        TextCell3.Size = New System.Drawing.Size(135, 16)
        TextCell3.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        TextCell4.Alignment = Resco.Controls.AdvancedList.Alignment.MiddleCenter
        TextCell4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        TextCell4.Border = Resco.Controls.AdvancedList.BorderType.LeftRight
        TextCell4.Location = New System.Drawing.Point(135, 0)
        TextCell4.Size = New System.Drawing.Size(-1, 16)
        TextCell4.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        RowTemplate2.CellTemplates.Add(TextCell3)
        RowTemplate2.CellTemplates.Add(TextCell4)
        Me.lstErrors.Templates.Add(RowTemplate1)
        Me.lstErrors.Templates.Add(RowTemplate2)
        '
        'imgWarningReset
        '
        Me.imgWarningReset.AutoTransparent = False
        Me.imgWarningReset.BackColor = System.Drawing.Color.Transparent
        Me.imgWarningReset.BorderColor = System.Drawing.Color.Empty
        Me.imgWarningReset.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Flat
        Me.imgWarningReset.Checked = False
        Me.imgWarningReset.FocusedColor = System.Drawing.Color.Empty
        Me.imgWarningReset.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgWarningReset.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgWarningReset.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgWarningReset.ImageDefault = CType(resources.GetObject("imgWarningReset.ImageDefault"), System.Drawing.Image)
        Me.imgWarningReset.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgWarningReset.ImagePressed = CType(resources.GetObject("imgWarningReset.ImagePressed"), System.Drawing.Image)
        Me.imgWarningReset.Location = New System.Drawing.Point(85, 167)
        Me.imgWarningReset.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgWarningReset.Name = "imgWarningReset"
        Me.imgWarningReset.PressedBackColor = System.Drawing.Color.Empty
        Me.imgWarningReset.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgWarningReset.Size = New System.Drawing.Size(158, 34)
        Me.imgWarningReset.TabIndex = 220
        Me.imgWarningReset.TextDefault = "Reset Cleared Faults"
        Me.imgWarningReset.TextLocation = New System.Drawing.Point(-1, 8)
        Me.imgWarningReset.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label5.Location = New System.Drawing.Point(53, 39)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(214, 16)
        Me.Label5.Text = "The following faults have occurred"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgHideErrors
        '
        Me.imgHideErrors.BackColor = System.Drawing.Color.Transparent
        Me.imgHideErrors.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHideErrors.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Flat
        Me.imgHideErrors.Checked = False
        Me.imgHideErrors.FocusedColor = System.Drawing.SystemColors.Control
        Me.imgHideErrors.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHideErrors.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgHideErrors.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgHideErrors.ImageDefault = CType(resources.GetObject("imgHideErrors.ImageDefault"), System.Drawing.Image)
        Me.imgHideErrors.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHideErrors.Location = New System.Drawing.Point(1, 1)
        Me.imgHideErrors.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHideErrors.Name = "imgHideErrors"
        Me.imgHideErrors.PressedBackColor = System.Drawing.SystemColors.Control
        Me.imgHideErrors.PressedBorderColor = System.Drawing.SystemColors.Control
        Me.imgHideErrors.Size = New System.Drawing.Size(35, 35)
        Me.imgHideErrors.TabIndex = 216
        Me.imgHideErrors.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHideErrors.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pctWarningBorder
        '
        Me.pctWarningBorder.Image = CType(resources.GetObject("pctWarningBorder.Image"), System.Drawing.Image)
        Me.pctWarningBorder.Location = New System.Drawing.Point(42, 30)
        Me.pctWarningBorder.Name = "pctWarningBorder"
        Me.pctWarningBorder.Size = New System.Drawing.Size(236, 181)
        '
        'cmdTestMail
        '
        Me.cmdTestMail.Location = New System.Drawing.Point(28, 48)
        Me.cmdTestMail.Name = "cmdTestMail"
        Me.cmdTestMail.Size = New System.Drawing.Size(115, 24)
        Me.cmdTestMail.TabIndex = 36
        Me.cmdTestMail.Text = "SendEmail"
        Me.cmdTestMail.Visible = False
        '
        'cmdPortRefresh
        '
        Me.cmdPortRefresh.Location = New System.Drawing.Point(188, 49)
        Me.cmdPortRefresh.Name = "cmdPortRefresh"
        Me.cmdPortRefresh.Size = New System.Drawing.Size(115, 24)
        Me.cmdPortRefresh.TabIndex = 43
        Me.cmdPortRefresh.Text = "Port Refresh"
        Me.cmdPortRefresh.Visible = False
        '
        'cmdTestPort
        '
        Me.cmdTestPort.Location = New System.Drawing.Point(188, 194)
        Me.cmdTestPort.Name = "cmdTestPort"
        Me.cmdTestPort.Size = New System.Drawing.Size(115, 24)
        Me.cmdTestPort.TabIndex = 51
        Me.cmdTestPort.Text = "Test PC Comm"
        Me.cmdTestPort.Visible = False
        '
        'pnlModeLeakageColor
        '
        Me.pnlModeLeakageColor.BackColor = System.Drawing.Color.LightGreen
        Me.pnlModeLeakageColor.Location = New System.Drawing.Point(108, 142)
        Me.pnlModeLeakageColor.Name = "pnlModeLeakageColor"
        Me.pnlModeLeakageColor.Size = New System.Drawing.Size(104, 63)
        Me.pnlModeLeakageColor.Visible = False
        '
        'pnlModeRfMeasure
        '
        Me.pnlModeRfMeasure.BackColor = System.Drawing.Color.BurlyWood
        Me.pnlModeRfMeasure.Location = New System.Drawing.Point(108, 66)
        Me.pnlModeRfMeasure.Name = "pnlModeRfMeasure"
        Me.pnlModeRfMeasure.Size = New System.Drawing.Size(104, 63)
        Me.pnlModeRfMeasure.Visible = False
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AnyColor = True
        Me.ColorDialog1.FullOpen = True
        '
        'cmdSetupScript
        '
        Me.cmdSetupScript.Location = New System.Drawing.Point(103, 212)
        Me.cmdSetupScript.Name = "cmdSetupScript"
        Me.cmdSetupScript.Size = New System.Drawing.Size(115, 27)
        Me.cmdSetupScript.TabIndex = 59
        Me.cmdSetupScript.Text = "Script Setup"
        Me.cmdSetupScript.Visible = False
        '
        'lblEvalSoftware
        '
        Me.lblEvalSoftware.Location = New System.Drawing.Point(9, 45)
        Me.lblEvalSoftware.Name = "lblEvalSoftware"
        Me.lblEvalSoftware.Size = New System.Drawing.Size(303, 18)
        Me.lblEvalSoftware.Text = "Evaluation Software - Not for Production Use"
        Me.lblEvalSoftware.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblEvalSoftware.Visible = False
        '
        'pnlScriptSetup
        '
        Me.pnlScriptSetup.Controls.Add(Me.imgScriptBrowse)
        Me.pnlScriptSetup.Controls.Add(Me.imgScriptOK)
        Me.pnlScriptSetup.Controls.Add(Me.txtScriptFileName)
        Me.pnlScriptSetup.Controls.Add(Me.optScriptCustom)
        Me.pnlScriptSetup.Controls.Add(Me.optScriptDefault)
        Me.pnlScriptSetup.Controls.Add(Me.Label6)
        Me.pnlScriptSetup.Location = New System.Drawing.Point(359, 250)
        Me.pnlScriptSetup.Name = "pnlScriptSetup"
        Me.pnlScriptSetup.Size = New System.Drawing.Size(320, 240)
        Me.pnlScriptSetup.Visible = False
        '
        'imgScriptBrowse
        '
        Me.imgScriptBrowse.BackColor = System.Drawing.Color.Transparent
        Me.imgScriptBrowse.BorderColor = System.Drawing.Color.DarkGray
        Me.imgScriptBrowse.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Flat
        Me.imgScriptBrowse.Checked = False
        Me.imgScriptBrowse.FocusedColor = System.Drawing.Color.Empty
        Me.imgScriptBrowse.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.imgScriptBrowse.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgScriptBrowse.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgScriptBrowse.ImageDefault = CType(resources.GetObject("imgScriptBrowse.ImageDefault"), System.Drawing.Image)
        Me.imgScriptBrowse.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgScriptBrowse.ImagePressed = CType(resources.GetObject("imgScriptBrowse.ImagePressed"), System.Drawing.Image)
        Me.imgScriptBrowse.Location = New System.Drawing.Point(231, 132)
        Me.imgScriptBrowse.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgScriptBrowse.Name = "imgScriptBrowse"
        Me.imgScriptBrowse.PressedBackColor = System.Drawing.Color.Empty
        Me.imgScriptBrowse.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgScriptBrowse.Size = New System.Drawing.Size(83, 27)
        Me.imgScriptBrowse.TabIndex = 102
        Me.imgScriptBrowse.TextDefault = "Browse"
        Me.imgScriptBrowse.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgScriptBrowse.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgScriptOK
        '
        Me.imgScriptOK.AutoTransparent = False
        Me.imgScriptOK.BackColor = System.Drawing.Color.Transparent
        Me.imgScriptOK.BorderColor = System.Drawing.Color.Empty
        Me.imgScriptOK.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Flat
        Me.imgScriptOK.Checked = False
        Me.imgScriptOK.FocusedColor = System.Drawing.Color.Empty
        Me.imgScriptOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgScriptOK.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgScriptOK.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgScriptOK.ImageDefault = CType(resources.GetObject("imgScriptOK.ImageDefault"), System.Drawing.Image)
        Me.imgScriptOK.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgScriptOK.ImagePressed = CType(resources.GetObject("imgScriptOK.ImagePressed"), System.Drawing.Image)
        Me.imgScriptOK.Location = New System.Drawing.Point(135, 196)
        Me.imgScriptOK.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgScriptOK.Name = "imgScriptOK"
        Me.imgScriptOK.PressedBackColor = System.Drawing.Color.Empty
        Me.imgScriptOK.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgScriptOK.Size = New System.Drawing.Size(61, 27)
        Me.imgScriptOK.TabIndex = 100
        Me.imgScriptOK.Tag = "Enter CQM Ohms Step Change"
        Me.imgScriptOK.TextDefault = "Close"
        Me.imgScriptOK.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgScriptOK.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'txtScriptFileName
        '
        Me.txtScriptFileName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtScriptFileName.Location = New System.Drawing.Point(6, 108)
        Me.txtScriptFileName.Name = "txtScriptFileName"
        Me.txtScriptFileName.Size = New System.Drawing.Size(308, 19)
        Me.txtScriptFileName.TabIndex = 3
        '
        'optScriptCustom
        '
        Me.optScriptCustom.Location = New System.Drawing.Point(9, 79)
        Me.optScriptCustom.Name = "optScriptCustom"
        Me.optScriptCustom.Size = New System.Drawing.Size(305, 23)
        Me.optScriptCustom.TabIndex = 2
        Me.optScriptCustom.TabStop = False
        Me.optScriptCustom.Text = "Use Alternate Script (Specify Filename Below)"
        '
        'optScriptDefault
        '
        Me.optScriptDefault.Checked = True
        Me.optScriptDefault.Location = New System.Drawing.Point(9, 38)
        Me.optScriptDefault.Name = "optScriptDefault"
        Me.optScriptDefault.Size = New System.Drawing.Size(305, 23)
        Me.optScriptDefault.TabIndex = 1
        Me.optScriptDefault.TabStop = False
        Me.optScriptDefault.Text = "Use Default Script (Requires Unlocked Triad)"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(3, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(314, 27)
        Me.Label6.Text = "ForceTriad Viper Script Selection Menu"
        '
        'tmrDebounce
        '
        Me.tmrDebounce.Interval = 500
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(695, 476)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlScriptSetup)
        Me.Controls.Add(Me.cmdTestPort)
        Me.Controls.Add(Me.cmdPortRefresh)
        Me.Controls.Add(Me.lstComPorts)
        Me.Controls.Add(Me.cmdTestMail)
        Me.Controls.Add(Me.pnlAbout)
        Me.Controls.Add(Me.pnlErrors)
        Me.Controls.Add(Me.imgWarning)
        Me.Controls.Add(Me.imgAbout)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.cmdTestPrint)
        Me.Controls.Add(Me.lblCalDue)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.imgShowSign)
        Me.Controls.Add(Me.imgCqm)
        Me.Controls.Add(Me.imgAutoSequence)
        Me.Controls.Add(Me.imgPowerCurve)
        Me.Controls.Add(Me.imgLeakage)
        Me.Controls.Add(Me.cmdShowPower)
        Me.Controls.Add(Me.imgTools)
        Me.Controls.Add(Me.pnlModeLeakageColor)
        Me.Controls.Add(Me.pnlModeRfMeasure)
        Me.Controls.Add(Me.lblEvalSoftware)
        Me.Controls.Add(Me.cmdSetupScript)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMain"
        Me.Text = "Main"
        Me.pnlAbout.ResumeLayout(False)
        Me.pnlErrors.ResumeLayout(False)
        Me.pnlScriptSetup.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
