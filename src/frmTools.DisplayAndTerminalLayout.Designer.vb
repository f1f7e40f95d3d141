Imports System.Math

Partial Public Class frmTools
    Inherits System.Windows.Forms.Form

#Region "Windows Code"
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTools))
        'Label10
        Me.Label10.Size = New System.Drawing.Size(216, 16)
        Me.Label10.Text = "Setup Remote Display"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'pctRemoteSetup
        Me.pctRemoteSetup.Image = CType(resources.GetObject("pctRemoteSetup.Image"), System.Drawing.Image)
        Me.pctRemoteSetup.Location = New System.Drawing.Point(3, 19)
        Me.pctRemoteSetup.Name = "pctRemoteSetup"
        Me.pctRemoteSetup.Size = New System.Drawing.Size(153, 218)
        'pnlCalibrateOptions
        Me.pnlCalibrateOptions.Controls.Add(Me.Label22)
        Me.pnlCalibrateOptions.Controls.Add(Me.imgTouchCalStart)
        Me.pnlCalibrateOptions.Controls.Add(Me.imgTouchCalCancel)
        Me.pnlCalibrateOptions.Controls.Add(Me.optTouchCal20)
        Me.pnlCalibrateOptions.Controls.Add(Me.optTouchCal7)
        Me.pnlCalibrateOptions.Controls.Add(Me.optTouchCal4)
        Me.pnlCalibrateOptions.Controls.Add(Me.optTouchCal3)
        Me.pnlCalibrateOptions.Location = New System.Drawing.Point(691, 288)
        Me.pnlCalibrateOptions.Name = "pnlCalibrateOptions"
        Me.pnlCalibrateOptions.Size = New System.Drawing.Size(320, 240)
        'Label22
        Me.Label22.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label22.Location = New System.Drawing.Point(45, 15)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(230, 27)
        Me.Label22.Text = "Select Calibration Method"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'imgTouchCalStart
        Me.imgTouchCalStart.AutoTransparent = False
        Me.imgTouchCalStart.BackColor = System.Drawing.Color.Transparent
        Me.imgTouchCalStart.BorderColor = System.Drawing.Color.Empty
        Me.imgTouchCalStart.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ThreeState
        Me.imgTouchCalStart.Checked = False
        Me.imgTouchCalStart.FocusedColor = System.Drawing.Color.Empty
        Me.imgTouchCalStart.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgTouchCalStart.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgTouchCalStart.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgTouchCalStart.ImageDefault = CType(resources.GetObject("imgTouchCalStart.ImageDefault"), System.Drawing.Image)
        Me.imgTouchCalStart.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgTouchCalStart.ImagePressed = CType(resources.GetObject("imgTouchCalStart.ImagePressed"), System.Drawing.Image)
        Me.imgTouchCalStart.Location = New System.Drawing.Point(191, 203)
        Me.imgTouchCalStart.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgTouchCalStart.Name = "imgTouchCalStart"
        Me.imgTouchCalStart.PressedBackColor = System.Drawing.Color.Empty
        Me.imgTouchCalStart.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgTouchCalStart.Size = New System.Drawing.Size(61, 27)
        Me.imgTouchCalStart.TabIndex = 97
        Me.imgTouchCalStart.Tag = "Enter CQM Ohms Step Change"
        Me.imgTouchCalStart.TextDefault = "Next"
        Me.imgTouchCalStart.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgTouchCalStart.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        'imgTouchCalCancel
        Me.imgTouchCalCancel.AutoTransparent = False
        Me.imgTouchCalCancel.BackColor = System.Drawing.Color.Transparent
        Me.imgTouchCalCancel.BorderColor = System.Drawing.Color.Empty
        Me.imgTouchCalCancel.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ThreeState
        Me.imgTouchCalCancel.Checked = False
        Me.imgTouchCalCancel.FocusedColor = System.Drawing.Color.Empty
        Me.imgTouchCalCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgTouchCalCancel.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgTouchCalCancel.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgTouchCalCancel.ImageDefault = CType(resources.GetObject("imgTouchCalCancel.ImageDefault"), System.Drawing.Image)
        Me.imgTouchCalCancel.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgTouchCalCancel.ImagePressed = CType(resources.GetObject("imgTouchCalCancel.ImagePressed"), System.Drawing.Image)
        Me.imgTouchCalCancel.Location = New System.Drawing.Point(69, 203)
        Me.imgTouchCalCancel.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgTouchCalCancel.Name = "imgTouchCalCancel"
        Me.imgTouchCalCancel.PressedBackColor = System.Drawing.Color.Empty
        Me.imgTouchCalCancel.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgTouchCalCancel.Size = New System.Drawing.Size(61, 27)
        Me.imgTouchCalCancel.TabIndex = 96
        Me.imgTouchCalCancel.Tag = "Enter CQM Ohms Step Change"
        Me.imgTouchCalCancel.TextDefault = "Cancel"
        Me.imgTouchCalCancel.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgTouchCalCancel.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        'optTouchCal20
        Me.optTouchCal20.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optTouchCal20.Location = New System.Drawing.Point(87, 151)
        Me.optTouchCal20.Name = "optTouchCal20"
        Me.optTouchCal20.Size = New System.Drawing.Size(165, 33)
        Me.optTouchCal20.TabIndex = 3
        Me.optTouchCal20.Text = "20 Point Calibration"
        'optTouchCal7
        Me.optTouchCal7.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optTouchCal7.Location = New System.Drawing.Point(87, 104)
        Me.optTouchCal7.Name = "optTouchCal7"
        Me.optTouchCal7.Size = New System.Drawing.Size(147, 33)
        Me.optTouchCal7.TabIndex = 2
        Me.optTouchCal7.Text = "7 Point Calibration"
        'optTouchCal4
        Me.optTouchCal4.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optTouchCal4.Location = New System.Drawing.Point(87, 57)
        Me.optTouchCal4.Name = "optTouchCal4"
        Me.optTouchCal4.Size = New System.Drawing.Size(147, 33)
        Me.optTouchCal4.TabIndex = 1
        Me.optTouchCal4.Text = "4 Point Calibration"
        'optTouchCal3
        Me.optTouchCal3.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optTouchCal3.Location = New System.Drawing.Point(87, 43)
        Me.optTouchCal3.Name = "optTouchCal3"
        Me.optTouchCal3.Size = New System.Drawing.Size(147, 33)
        Me.optTouchCal3.TabIndex = 0
        Me.optTouchCal3.Text = "3 Point Calibration"
        Me.optTouchCal3.Visible = False
        'pnlSetupDisplay
        Me.pnlSetupDisplay.Controls.Add(Me.cmdMain)
        Me.pnlSetupDisplay.Controls.Add(Me.GroupBox3)
        Me.pnlSetupDisplay.Controls.Add(Me.GroupBox2)
        Me.pnlSetupDisplay.Controls.Add(Me.GroupBox1)
        Me.pnlSetupDisplay.Location = New System.Drawing.Point(13, 284)
        Me.pnlSetupDisplay.Name = "pnlSetupDisplay"
        Me.pnlSetupDisplay.Size = New System.Drawing.Size(320, 240)
        'cmdMain
        Me.cmdMain.AutoTransparent = False
        Me.cmdMain.BackColor = System.Drawing.Color.Transparent
        Me.cmdMain.BorderColor = System.Drawing.SystemColors.Control
        Me.cmdMain.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ThreeState
        Me.cmdMain.Checked = False
        Me.cmdMain.FocusedColor = System.Drawing.Color.Empty
        Me.cmdMain.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.cmdMain.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.cmdMain.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.cmdMain.ImageDefault = CType(resources.GetObject("cmdMain.ImageDefault"), System.Drawing.Image)
        Me.cmdMain.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.cmdMain.Location = New System.Drawing.Point(0, 0)
        Me.cmdMain.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.cmdMain.Name = "cmdMain"
        Me.cmdMain.PressedBackColor = System.Drawing.Color.Empty
        Me.cmdMain.PressedBorderColor = System.Drawing.Color.Empty
        Me.cmdMain.Size = New System.Drawing.Size(30, 30)
        Me.cmdMain.StretchImage = True
        Me.cmdMain.TabIndex = 244
        Me.cmdMain.TextLocation = New System.Drawing.Point(-1, -1)
        Me.cmdMain.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        'GroupBox3
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.imgProfileDefault)
        Me.GroupBox3.Controls.Add(Me.txtProfileName)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.imgProfileLoad)
        Me.GroupBox3.Controls.Add(Me.imgProfileSave)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(3, 171)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(314, 66)
        Me.GroupBox3.TabIndex = 243
        Me.GroupBox3.Text = "Sytem Profiles"
        'imgProfileDefault
        Me.imgProfileDefault.BackColor = System.Drawing.Color.Transparent
        Me.imgProfileDefault.BorderColor = System.Drawing.Color.DarkGray
        Me.imgProfileDefault.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ThreeState
        Me.imgProfileDefault.Checked = False
        Me.imgProfileDefault.FocusedColor = System.Drawing.Color.Empty
        Me.imgProfileDefault.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.imgProfileDefault.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgProfileDefault.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgProfileDefault.ImageDefault = CType(resources.GetObject("imgProfileDefault.ImageDefault"), System.Drawing.Image)
        Me.imgProfileDefault.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgProfileDefault.ImagePressed = CType(resources.GetObject("imgProfileDefault.ImagePressed"), System.Drawing.Image)
        Me.imgProfileDefault.Location = New System.Drawing.Point(136, 9)
        Me.imgProfileDefault.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgProfileDefault.Name = "imgProfileDefault"
        Me.imgProfileDefault.PressedBackColor = System.Drawing.Color.Empty
        Me.imgProfileDefault.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgProfileDefault.Size = New System.Drawing.Size(83, 27)
        Me.imgProfileDefault.TabIndex = 59
        Me.imgProfileDefault.TextDefault = "Default Profile"
        Me.imgProfileDefault.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgProfileDefault.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        'txtProfileName
        Me.txtProfileName.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtProfileName.Location = New System.Drawing.Point(7, 39)
        Me.txtProfileName.Name = "txtProfileName"
        Me.txtProfileName.Size = New System.Drawing.Size(212, 22)
        Me.txtProfileName.TabIndex = 57
        Me.txtProfileName.Text = "Default"
        'Label23
        Me.Label23.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label23.Location = New System.Drawing.Point(6, 22)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(105, 20)
        Me.Label23.Text = "Current Profile:"
        'imgProfileLoad
        Me.imgProfileLoad.BackColor = System.Drawing.Color.Transparent
        Me.imgProfileLoad.BorderColor = System.Drawing.Color.DarkGray
        Me.imgProfileLoad.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ThreeState
        Me.imgProfileLoad.Checked = False
        Me.imgProfileLoad.FocusedColor = System.Drawing.Color.Empty
        Me.imgProfileLoad.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.imgProfileLoad.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgProfileLoad.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgProfileLoad.ImageDefault = CType(resources.GetObject("imgProfileLoad.ImageDefault"), System.Drawing.Image)
        Me.imgProfileLoad.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgProfileLoad.ImagePressed = CType(resources.GetObject("imgProfileLoad.ImagePressed"), System.Drawing.Image)
        Me.imgProfileLoad.Location = New System.Drawing.Point(225, 37)
        Me.imgProfileLoad.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgProfileLoad.Name = "imgProfileLoad"
        Me.imgProfileLoad.PressedBackColor = System.Drawing.Color.Empty
        Me.imgProfileLoad.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgProfileLoad.Size = New System.Drawing.Size(83, 27)
        Me.imgProfileLoad.TabIndex = 54
        Me.imgProfileLoad.TextDefault = "Load Profile"
        Me.imgProfileLoad.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgProfileLoad.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        'imgProfileSave
        Me.imgProfileSave.BackColor = System.Drawing.Color.Transparent
        Me.imgProfileSave.BorderColor = System.Drawing.Color.DarkGray
        Me.imgProfileSave.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ThreeState
        Me.imgProfileSave.Checked = False
        Me.imgProfileSave.FocusedColor = System.Drawing.Color.Empty
        Me.imgProfileSave.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.imgProfileSave.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgProfileSave.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgProfileSave.ImageDefault = CType(resources.GetObject("imgProfileSave.ImageDefault"), System.Drawing.Image)
        Me.imgProfileSave.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgProfileSave.ImagePressed = CType(resources.GetObject("imgProfileSave.ImagePressed"), System.Drawing.Image)
        Me.imgProfileSave.Location = New System.Drawing.Point(225, 9)
        Me.imgProfileSave.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgProfileSave.Name = "imgProfileSave"
        Me.imgProfileSave.PressedBackColor = System.Drawing.Color.Empty
        Me.imgProfileSave.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgProfileSave.Size = New System.Drawing.Size(83, 27)
        Me.imgProfileSave.TabIndex = 53
        Me.imgProfileSave.TextDefault = "Save Profile"
        Me.imgProfileSave.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgProfileSave.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        'GroupBox2
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.Controls.Add(Me.cboStartupScreen)
        Me.GroupBox2.Controls.Add(Me.nudVolume)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.lblSerialNumber)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(195, -1)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(122, 170)
        Me.GroupBox2.TabIndex = 242
        Me.GroupBox2.Text = "System"
        'cboStartupScreen
        Me.cboStartupScreen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.cboStartupScreen.Items.Add("Main")
        Me.cboStartupScreen.Items.Add("RF Measure")
        Me.cboStartupScreen.Items.Add("RF Leakage")
        Me.cboStartupScreen.Items.Add("Load Curves")
        Me.cboStartupScreen.Items.Add("AutoSequence")
        Me.cboStartupScreen.Items.Add("CQM")
        Me.cboStartupScreen.Location = New System.Drawing.Point(11, 93)
        Me.cboStartupScreen.Name = "cboStartupScreen"
        Me.cboStartupScreen.Size = New System.Drawing.Size(100, 20)
        Me.cboStartupScreen.TabIndex = 238
        'Label5
        Me.Label5.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label5.Location = New System.Drawing.Point(11, 77)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(97, 20)
        Me.Label5.Text = "Startup Screen"
        'GroupBox1
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.imgHelpSpan)
        Me.GroupBox1.Controls.Add(Me.imgHelpFast)
        Me.GroupBox1.Controls.Add(Me.imgHelpMedium)
        Me.GroupBox1.Controls.Add(Me.imgHelpSlow)
        Me.GroupBox1.Controls.Add(Me.imgAvgSlow)
        Me.GroupBox1.Controls.Add(Me.imgAvgWindow)
        Me.GroupBox1.Controls.Add(Me.imgAvgMedium)
        Me.GroupBox1.Controls.Add(Me.imgAvgFast)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(3, -1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(186, 170)
        Me.GroupBox1.TabIndex = 241
        Me.GroupBox1.Text = "    Display Averaging"
        'imgHelpSpan
        Me.imgHelpSpan.AutoTransparent = False
        Me.imgHelpSpan.BackColor = System.Drawing.Color.Transparent
        Me.imgHelpSpan.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelpSpan.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ThreeState
        Me.imgHelpSpan.Checked = False
        Me.imgHelpSpan.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelpSpan.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelpSpan.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgHelpSpan.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgHelpSpan.ImageDefault = CType(resources.GetObject("imgHelpSpan.ImageDefault"), System.Drawing.Image)
        Me.imgHelpSpan.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpSpan.Location = New System.Drawing.Point(162, 130)
        Me.imgHelpSpan.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelpSpan.Name = "imgHelpSpan"
        Me.imgHelpSpan.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelpSpan.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelpSpan.Size = New System.Drawing.Size(21, 25)
        Me.imgHelpSpan.StretchImage = True
        Me.imgHelpSpan.TabIndex = 248
        Me.imgHelpSpan.Tag = "Filter Span Setting"
        Me.imgHelpSpan.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpSpan.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        'imgHelpFast
        Me.imgHelpFast.AutoTransparent = False
        Me.imgHelpFast.BackColor = System.Drawing.Color.Transparent
        Me.imgHelpFast.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelpFast.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ThreeState
        Me.imgHelpFast.Checked = False
        Me.imgHelpFast.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelpFast.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelpFast.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgHelpFast.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgHelpFast.ImageDefault = CType(resources.GetObject("imgHelpFast.ImageDefault"), System.Drawing.Image)
        Me.imgHelpFast.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpFast.Location = New System.Drawing.Point(162, 94)
        Me.imgHelpFast.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelpFast.Name = "imgHelpFast"
        Me.imgHelpFast.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelpFast.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelpFast.Size = New System.Drawing.Size(21, 25)
        Me.imgHelpFast.StretchImage = True
        Me.imgHelpFast.TabIndex = 247
        Me.imgHelpFast.Tag = "Fast"
        Me.imgHelpFast.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpFast.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        'imgHelpMedium
        Me.imgHelpMedium.AutoTransparent = False
        Me.imgHelpMedium.BackColor = System.Drawing.Color.Transparent
        Me.imgHelpMedium.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelpMedium.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ThreeState
        Me.imgHelpMedium.Checked = False
        Me.imgHelpMedium.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelpMedium.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelpMedium.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgHelpMedium.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgHelpMedium.ImageDefault = CType(resources.GetObject("imgHelpMedium.ImageDefault"), System.Drawing.Image)
        Me.imgHelpMedium.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpMedium.Location = New System.Drawing.Point(162, 57)
        Me.imgHelpMedium.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelpMedium.Name = "imgHelpMedium"
        Me.imgHelpMedium.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelpMedium.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelpMedium.Size = New System.Drawing.Size(21, 25)
        Me.imgHelpMedium.StretchImage = True
        Me.imgHelpMedium.TabIndex = 246
        Me.imgHelpMedium.Tag = "Medium"
        Me.imgHelpMedium.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpMedium.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        'imgHelpSlow
        Me.imgHelpSlow.AutoTransparent = False
        Me.imgHelpSlow.BackColor = System.Drawing.Color.Transparent
        Me.imgHelpSlow.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelpSlow.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ThreeState
        Me.imgHelpSlow.Checked = False
        Me.imgHelpSlow.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelpSlow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelpSlow.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgHelpSlow.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgHelpSlow.ImageDefault = CType(resources.GetObject("imgHelpSlow.ImageDefault"), System.Drawing.Image)
        Me.imgHelpSlow.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpSlow.Location = New System.Drawing.Point(162, 20)
        Me.imgHelpSlow.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelpSlow.Name = "imgHelpSlow"
        Me.imgHelpSlow.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelpSlow.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelpSlow.Size = New System.Drawing.Size(21, 25)
        Me.imgHelpSlow.StretchImage = True
        Me.imgHelpSlow.TabIndex = 245
        Me.imgHelpSlow.Tag = "Slow"
        Me.imgHelpSlow.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpSlow.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        'pnlTerminal
        Me.pnlTerminal.Controls.Add(Me.pnlTerminalSetup)
        Me.pnlTerminal.Controls.Add(Me.lblTerminalMeasurement)
        Me.pnlTerminal.Controls.Add(Me.Label37)
        Me.pnlTerminal.Controls.Add(Me.Label38)
        Me.pnlTerminal.Controls.Add(Me.Label36)
        Me.pnlTerminal.Controls.Add(Me.imgTerminalLoad)
        Me.pnlTerminal.Controls.Add(Me.Label35)
        Me.pnlTerminal.Controls.Add(Me.txtTerminal)
        Me.pnlTerminal.Controls.Add(Me.imgTerminalClear)
        Me.pnlTerminal.Controls.Add(Me.imgTerminalSave)
        Me.pnlTerminal.Controls.Add(Me.imgTerminalSetup)
        Me.pnlTerminal.Controls.Add(Me.imgTerminalHelp)
        Me.pnlTerminal.Controls.Add(Me.imgTerminalExit)
        Me.pnlTerminal.Location = New System.Drawing.Point(13, 533)
        Me.pnlTerminal.Name = "pnlTerminal"
        Me.pnlTerminal.Size = New System.Drawing.Size(320, 240)
        'pnlTerminalSetup
        Me.pnlTerminalSetup.Controls.Add(Me.cboTerminalBaudRate)
        Me.pnlTerminalSetup.Controls.Add(Me.Label28)
        Me.pnlTerminalSetup.Controls.Add(Me.cboTerminalHandShaking)
        Me.pnlTerminalSetup.Controls.Add(Me.cboTerminalParity)
        Me.pnlTerminalSetup.Controls.Add(Me.cboTerminalStopBits)
        Me.pnlTerminalSetup.Controls.Add(Me.cboTerminalDataBits)
        Me.pnlTerminalSetup.Controls.Add(Me.chkTerminalLocalEcho)
        Me.pnlTerminalSetup.Controls.Add(Me.imgTerminalSetupCancel)
        Me.pnlTerminalSetup.Controls.Add(Me.imgTerminalSetupOK)
        Me.pnlTerminalSetup.Controls.Add(Me.Label27)
        Me.pnlTerminalSetup.Controls.Add(Me.Label26)
        Me.pnlTerminalSetup.Controls.Add(Me.Label25)
        Me.pnlTerminalSetup.Controls.Add(Me.Label24)
        Me.pnlTerminalSetup.Controls.Add(Me.Label21)
        Me.pnlTerminalSetup.Location = New System.Drawing.Point(60, 2)
        Me.pnlTerminalSetup.Name = "pnlTerminalSetup"
        Me.pnlTerminalSetup.Size = New System.Drawing.Size(200, 234)
        Me.pnlTerminalSetup.Visible = False
        'cboTerminalBaudRate
        Me.cboTerminalBaudRate.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cboTerminalBaudRate.Items.Add("1200")
        Me.cboTerminalBaudRate.Items.Add("2400")
        Me.cboTerminalBaudRate.Items.Add("4800")
        Me.cboTerminalBaudRate.Items.Add("9600")
        Me.cboTerminalBaudRate.Items.Add("19200")
        Me.cboTerminalBaudRate.Items.Add("38400")
        Me.cboTerminalBaudRate.Items.Add("57600")
        Me.cboTerminalBaudRate.Items.Add("115200")
        Me.cboTerminalBaudRate.Location = New System.Drawing.Point(92, 36)
        Me.cboTerminalBaudRate.Name = "cboTerminalBaudRate"
        Me.cboTerminalBaudRate.Size = New System.Drawing.Size(97, 22)
        Me.cboTerminalBaudRate.TabIndex = 107
        'Label28
        Me.Label28.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label28.Location = New System.Drawing.Point(4, 37)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(80, 20)
        Me.Label28.Text = "Baud Rate"
        'cboTerminalHandShaking
        Me.cboTerminalHandShaking.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cboTerminalHandShaking.Items.Add("None")
        Me.cboTerminalHandShaking.Items.Add("XonXoff")
        Me.cboTerminalHandShaking.Items.Add("RTS")
        Me.cboTerminalHandShaking.Items.Add("RTS + XonXoff")
        Me.cboTerminalHandShaking.Location = New System.Drawing.Point(92, 144)
        Me.cboTerminalHandShaking.Name = "cboTerminalHandShaking"
        Me.cboTerminalHandShaking.Size = New System.Drawing.Size(97, 22)
        Me.cboTerminalHandShaking.TabIndex = 105
        'cboTerminalParity
        Me.cboTerminalParity.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cboTerminalParity.Items.Add("None")
        Me.cboTerminalParity.Items.Add("Odd")
        Me.cboTerminalParity.Items.Add("Even")
        Me.cboTerminalParity.Items.Add("Mark")
        Me.cboTerminalParity.Items.Add("Space")
        Me.cboTerminalParity.Location = New System.Drawing.Point(92, 117)
        Me.cboTerminalParity.Name = "cboTerminalParity"
        Me.cboTerminalParity.Size = New System.Drawing.Size(97, 22)
        Me.cboTerminalParity.TabIndex = 104
        'cboTerminalStopBits
        Me.cboTerminalStopBits.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cboTerminalStopBits.Items.Add("1")
        Me.cboTerminalStopBits.Items.Add("1.5")
        Me.cboTerminalStopBits.Items.Add("2")
        Me.cboTerminalStopBits.Location = New System.Drawing.Point(92, 90)
        Me.cboTerminalStopBits.Name = "cboTerminalStopBits"
        Me.cboTerminalStopBits.Size = New System.Drawing.Size(97, 22)
        Me.cboTerminalStopBits.TabIndex = 103
        'cboTerminalDataBits
        Me.cboTerminalDataBits.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cboTerminalDataBits.Items.Add("7")
        Me.cboTerminalDataBits.Items.Add("8")
        Me.cboTerminalDataBits.Location = New System.Drawing.Point(92, 63)
        Me.cboTerminalDataBits.Name = "cboTerminalDataBits"
        Me.cboTerminalDataBits.Size = New System.Drawing.Size(97, 22)
        Me.cboTerminalDataBits.TabIndex = 102
        'chkTerminalLocalEcho
        Me.chkTerminalLocalEcho.BackColor = System.Drawing.SystemColors.Control
        Me.chkTerminalLocalEcho.CheckAlign = System.Drawing.ContentAlignment.TopRight
        Me.chkTerminalLocalEcho.Checked = True
        Me.chkTerminalLocalEcho.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTerminalLocalEcho.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkTerminalLocalEcho.Location = New System.Drawing.Point(24, 172)
        Me.chkTerminalLocalEcho.Name = "chkTerminalLocalEcho"
        Me.chkTerminalLocalEcho.Size = New System.Drawing.Size(163, 19)
        Me.chkTerminalLocalEcho.TabIndex = 96
        Me.chkTerminalLocalEcho.Text = "Local Echo"
        'imgTerminalSetupCancel
        Me.imgTerminalSetupCancel.AutoTransparent = False
        Me.imgTerminalSetupCancel.BackColor = System.Drawing.Color.Transparent
        Me.imgTerminalSetupCancel.BorderColor = System.Drawing.Color.Empty
        Me.imgTerminalSetupCancel.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ThreeState
        Me.imgTerminalSetupCancel.Checked = False
        Me.imgTerminalSetupCancel.FocusedColor = System.Drawing.Color.Empty
        Me.imgTerminalSetupCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgTerminalSetupCancel.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgTerminalSetupCancel.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgTerminalSetupCancel.ImageDefault = CType(resources.GetObject("imgTerminalSetupCancel.ImageDefault"), System.Drawing.Image)
        Me.imgTerminalSetupCancel.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgTerminalSetupCancel.ImagePressed = CType(resources.GetObject("imgTerminalSetupCancel.ImagePressed"), System.Drawing.Image)
        Me.imgTerminalSetupCancel.Location = New System.Drawing.Point(111, 197)
        Me.imgTerminalSetupCancel.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgTerminalSetupCancel.Name = "imgTerminalSetupCancel"
        Me.imgTerminalSetupCancel.PressedBackColor = System.Drawing.Color.Empty
        Me.imgTerminalSetupCancel.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgTerminalSetupCancel.Size = New System.Drawing.Size(61, 27)
        Me.imgTerminalSetupCancel.TabIndex = 95
        Me.imgTerminalSetupCancel.Tag = "Enter CQM Ohms Step Change"
        Me.imgTerminalSetupCancel.TextDefault = "Cancel"
        Me.imgTerminalSetupCancel.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgTerminalSetupCancel.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        'imgTerminalSetupOK
        Me.imgTerminalSetupOK.AutoTransparent = False
        Me.imgTerminalSetupOK.BackColor = System.Drawing.Color.Transparent
        Me.imgTerminalSetupOK.BorderColor = System.Drawing.Color.Empty
        Me.imgTerminalSetupOK.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ThreeState
        Me.imgTerminalSetupOK.Checked = False
        Me.imgTerminalSetupOK.FocusedColor = System.Drawing.Color.Empty
        Me.imgTerminalSetupOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgTerminalSetupOK.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgTerminalSetupOK.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgTerminalSetupOK.ImageDefault = CType(resources.GetObject("imgTerminalSetupOK.ImageDefault"), System.Drawing.Image)
        Me.imgTerminalSetupOK.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgTerminalSetupOK.ImagePressed = CType(resources.GetObject("imgTerminalSetupOK.ImagePressed"), System.Drawing.Image)
        Me.imgTerminalSetupOK.Location = New System.Drawing.Point(28, 197)
        Me.imgTerminalSetupOK.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgTerminalSetupOK.Name = "imgTerminalSetupOK"
        Me.imgTerminalSetupOK.PressedBackColor = System.Drawing.Color.Empty
        Me.imgTerminalSetupOK.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgTerminalSetupOK.Size = New System.Drawing.Size(61, 27)
        Me.imgTerminalSetupOK.TabIndex = 94
        Me.imgTerminalSetupOK.Tag = "Enter CQM Ohms Step Change"
        Me.imgTerminalSetupOK.TextDefault = "OK"
        Me.imgTerminalSetupOK.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgTerminalSetupOK.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        'Label27
        Me.Label27.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label27.Location = New System.Drawing.Point(4, 145)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(88, 20)
        Me.Label27.Text = "Handshaking"
        'Label26
        Me.Label26.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label26.Location = New System.Drawing.Point(4, 118)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(80, 20)
        Me.Label26.Text = "Parity"
        'Label25
        Me.Label25.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label25.Location = New System.Drawing.Point(4, 91)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(80, 20)
        Me.Label25.Text = "Stop Bits"
        'Label24
        Me.Label24.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label24.Location = New System.Drawing.Point(4, 64)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(80, 20)
        Me.Label24.Text = "Data Bits"
        'Label21
        Me.Label21.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Underline)
        Me.Label21.Location = New System.Drawing.Point(39, 4)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(123, 20)
        Me.Label21.Text = "Serial Port Setup"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'lblTerminalMeasurement
        Me.lblTerminalMeasurement.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblTerminalMeasurement.Location = New System.Drawing.Point(245, 216)
        Me.lblTerminalMeasurement.Name = "lblTerminalMeasurement"
        Me.lblTerminalMeasurement.Size = New System.Drawing.Size(41, 16)
        Me.lblTerminalMeasurement.Text = "0"
        Me.lblTerminalMeasurement.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label37
        Me.Label37.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label37.Location = New System.Drawing.Point(285, 216)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(26, 16)
        Me.Label37.Text = "mA"
        'Label38
        Me.Label38.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label38.Location = New System.Drawing.Point(190, 216)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(55, 16)
        Me.Label38.Text = "Current:"
        'Label36
        Me.Label36.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label36.Location = New System.Drawing.Point(122, 216)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(42, 16)
        Me.Label36.Text = "Ohms"
        'imgTerminalLoad
        Me.imgTerminalLoad.AutoTransparent = False
        Me.imgTerminalLoad.BackColor = System.Drawing.Color.Transparent
        Me.imgTerminalLoad.BorderColor = System.Drawing.Color.Empty
        Me.imgTerminalLoad.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ThreeState
        Me.imgTerminalLoad.Checked = False
        Me.imgTerminalLoad.FocusedColor = System.Drawing.Color.Empty
        Me.imgTerminalLoad.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
    End Sub
#End Region

End Class
