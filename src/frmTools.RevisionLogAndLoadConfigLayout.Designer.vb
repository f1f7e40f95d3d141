Partial Public Class frmTools
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTools))
        Dim RowTemplate10 As Resco.Controls.AdvancedList.RowTemplate = New Resco.Controls.AdvancedList.RowTemplate
        Dim TextCell10 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell
        Dim TextCell20 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell
        Dim RowTemplate11 As Resco.Controls.AdvancedList.RowTemplate = New Resco.Controls.AdvancedList.RowTemplate
        Dim TextCell11 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell
        Dim TextCell21 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell
        Dim RowTemplate12 As Resco.Controls.AdvancedList.RowTemplate = New Resco.Controls.AdvancedList.RowTemplate
        Dim TextCell12 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell
        Dim TextCell22 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell
        Me.imgTerminalLoad.GradientColors = New Resco.Controls.OutlookControls.GradientColor(Color.LightGray, Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgTerminalLoad.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(Color.Black, Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgTerminalLoad.ImageDefault = CType(resources.GetObject("imgTerminalLoad.ImageDefault"), System.Drawing.Image)
        Me.imgTerminalLoad.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgTerminalLoad.ImagePressed = CType(resources.GetObject("imgTerminalLoad.ImagePressed"), System.Drawing.Image)
        Me.imgTerminalLoad.Location = New System.Drawing.Point(55, 212)
        Me.imgTerminalLoad.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgTerminalLoad.Name = "imgTerminalLoad"
        Me.imgTerminalLoad.PressedBackColor = System.Drawing.Color.Empty
        Me.imgTerminalLoad.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgTerminalLoad.Size = New System.Drawing.Size(61, 27)
        Me.imgTerminalLoad.TabIndex = 256
        Me.imgTerminalLoad.Tag = "Enter Internal Load (Ohms)"
        Me.imgTerminalLoad.TextDefault = "200"
        Me.imgTerminalLoad.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgTerminalLoad.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.Label35.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label35.Location = New System.Drawing.Point(13, 216)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(40, 16)
        Me.Label35.Text = "Load:"
        Me.txtTerminal.AcceptsReturn = True
        Me.txtTerminal.AcceptsTab = True
        Me.txtTerminal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtTerminal.Location = New System.Drawing.Point(6, 33)
        Me.txtTerminal.Multiline = True
        Me.txtTerminal.Name = "txtTerminal"
        Me.txtTerminal.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtTerminal.Size = New System.Drawing.Size(308, 177)
        Me.txtTerminal.TabIndex = 253
        Me.imgTerminalClear.AutoTransparent = False
        Me.imgTerminalClear.BackColor = System.Drawing.Color.Transparent
        Me.imgTerminalClear.BorderColor = System.Drawing.Color.Empty
        Me.imgTerminalClear.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgTerminalClear.Checked = False
        Me.imgTerminalClear.FocusedColor = System.Drawing.Color.Empty
        Me.imgTerminalClear.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgTerminalClear.GradientColors = New Resco.Controls.OutlookControls.GradientColor(Color.LightGray, Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgTerminalClear.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(Color.Black, Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgTerminalClear.ImageDefault = CType(resources.GetObject("imgTerminalClear.ImageDefault"), System.Drawing.Image)
        Me.imgTerminalClear.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgTerminalClear.ImagePressed = CType(resources.GetObject("imgTerminalClear.ImagePressed"), System.Drawing.Image)
        Me.imgTerminalClear.Location = New System.Drawing.Point(173, 2)
        Me.imgTerminalClear.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgTerminalClear.Name = "imgTerminalClear"
        Me.imgTerminalClear.PressedBackColor = System.Drawing.Color.Empty
        Me.imgTerminalClear.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgTerminalClear.Size = New System.Drawing.Size(61, 27)
        Me.imgTerminalClear.TabIndex = 252
        Me.imgTerminalClear.Tag = "Enter CQM Ohms Step Change"
        Me.imgTerminalClear.TextDefault = "Clear"
        Me.imgTerminalClear.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgTerminalClear.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.imgTerminalSave.AutoTransparent = False
        Me.imgTerminalSave.BackColor = System.Drawing.Color.Transparent
        Me.imgTerminalSave.BorderColor = System.Drawing.Color.Empty
        Me.imgTerminalSave.BorderEnabled = True
        Me.imgTerminalSave.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgTerminalSave.Checked = False
        Me.imgTerminalSave.FocusedColor = System.Drawing.Color.Empty
        Me.imgTerminalSave.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgTerminalSave.GradientColors = New Resco.Controls.OutlookControls.GradientColor(Color.LightGray, Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgTerminalSave.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(Color.Black, Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgTerminalSave.ImageDefault = CType(resources.GetObject("imgTerminalSave.ImageDefault"), System.Drawing.Image)
        Me.imgTerminalSave.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgTerminalSave.ImagePressed = CType(resources.GetObject("imgTerminalSave.ImagePressed"), System.Drawing.Image)
        Me.imgTerminalSave.Location = New System.Drawing.Point(226, 3)
        Me.imgTerminalSave.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgTerminalSave.Name = "imgTerminalSave"
        Me.imgTerminalSave.PressedBackColor = System.Drawing.Color.Empty
        Me.imgTerminalSave.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgTerminalSave.Size = New System.Drawing.Size(27, 27)
        Me.imgTerminalSave.TabIndex = 251
        Me.imgTerminalSave.Tag = ""
        Me.imgTerminalSave.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgTerminalSave.Visible = False
        Me.imgTerminalSave.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.imgTerminalSetup.AutoTransparent = False
        Me.imgTerminalSetup.BackColor = System.Drawing.Color.Transparent
        Me.imgTerminalSetup.BorderColor = System.Drawing.Color.Empty
        Me.imgTerminalSetup.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgTerminalSetup.Checked = False
        Me.imgTerminalSetup.FocusedColor = System.Drawing.Color.Empty
        Me.imgTerminalSetup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgTerminalSetup.GradientColors = New Resco.Controls.OutlookControls.GradientColor(Color.LightGray, Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgTerminalSetup.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(Color.Black, Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgTerminalSetup.ImageDefault = CType(resources.GetObject("imgTerminalSetup.ImageDefault"), System.Drawing.Image)
        Me.imgTerminalSetup.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgTerminalSetup.ImagePressed = CType(resources.GetObject("imgTerminalSetup.ImagePressed"), System.Drawing.Image)
        Me.imgTerminalSetup.Location = New System.Drawing.Point(87, 2)
        Me.imgTerminalSetup.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgTerminalSetup.Name = "imgTerminalSetup"
        Me.imgTerminalSetup.PressedBackColor = System.Drawing.Color.Empty
        Me.imgTerminalSetup.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgTerminalSetup.Size = New System.Drawing.Size(61, 27)
        Me.imgTerminalSetup.TabIndex = 250
        Me.imgTerminalSetup.Tag = "Enter CQM Ohms Step Change"
        Me.imgTerminalSetup.TextDefault = "Setup"
        Me.imgTerminalSetup.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgTerminalSetup.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.imgTerminalHelp.AutoTransparent = False
        Me.imgTerminalHelp.BackColor = System.Drawing.Color.Transparent
        Me.imgTerminalHelp.BorderColor = System.Drawing.SystemColors.Control
        Me.imgTerminalHelp.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgTerminalHelp.Checked = False
        Me.imgTerminalHelp.FocusedColor = System.Drawing.Color.Empty
        Me.imgTerminalHelp.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgTerminalHelp.GradientColors = New Resco.Controls.OutlookControls.GradientColor(Color.LightGray, Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgTerminalHelp.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(Color.Black, Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgTerminalHelp.ImageDefault = CType(resources.GetObject("imgTerminalHelp.ImageDefault"), System.Drawing.Image)
        Me.imgTerminalHelp.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgTerminalHelp.Location = New System.Drawing.Point(283, 3)
        Me.imgTerminalHelp.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgTerminalHelp.Name = "imgTerminalHelp"
        Me.imgTerminalHelp.PressedBackColor = System.Drawing.Color.Empty
        Me.imgTerminalHelp.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgTerminalHelp.Size = New System.Drawing.Size(21, 25)
        Me.imgTerminalHelp.StretchImage = True
        Me.imgTerminalHelp.TabIndex = 249
        Me.imgTerminalHelp.Tag = "Filter Span Setting"
        Me.imgTerminalHelp.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgTerminalHelp.Visible = False
        Me.imgTerminalHelp.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.imgTerminalExit.AutoTransparent = False
        Me.imgTerminalExit.BackColor = System.Drawing.Color.Transparent
        Me.imgTerminalExit.BorderColor = System.Drawing.SystemColors.Control
        Me.imgTerminalExit.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgTerminalExit.Checked = False
        Me.imgTerminalExit.FocusedColor = System.Drawing.Color.Empty
        Me.imgTerminalExit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgTerminalExit.GradientColors = New Resco.Controls.OutlookControls.GradientColor(Color.LightGray, Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgTerminalExit.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(Color.Black, Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgTerminalExit.ImageDefault = CType(resources.GetObject("imgTerminalExit.ImageDefault"), System.Drawing.Image)
        Me.imgTerminalExit.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgTerminalExit.Location = New System.Drawing.Point(1, 0)
        Me.imgTerminalExit.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgTerminalExit.Name = "imgTerminalExit"
        Me.imgTerminalExit.PressedBackColor = System.Drawing.Color.Empty
        Me.imgTerminalExit.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgTerminalExit.Size = New System.Drawing.Size(30, 30)
        Me.imgTerminalExit.StretchImage = True
        Me.imgTerminalExit.TabIndex = 245
        Me.imgTerminalExit.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgTerminalExit.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.pnlRevisionLog.Controls.Add(Me.TabControl2)
        Me.pnlRevisionLog.Controls.Add(Me.Label29)
        Me.pnlRevisionLog.Controls.Add(Me.imgRevLogExit)
        Me.pnlRevisionLog.Location = New System.Drawing.Point(1028, 200)
        Me.pnlRevisionLog.Name = "pnlRevisionLog"
        Me.pnlRevisionLog.Size = New System.Drawing.Size(320, 240)
        Me.pnlRevisionLog.Visible = False
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.TabControl2.Location = New System.Drawing.Point(3, 29)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(316, 210)
        Me.TabControl2.TabIndex = 249
        Me.TabPage3.Controls.Add(Me.txtRevFirmware)
        Me.TabPage3.Location = New System.Drawing.Point(4, 27)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(308, 179)
        Me.TabPage3.Text = "Firmware "
        Me.txtRevFirmware.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtRevFirmware.Location = New System.Drawing.Point(1, 5)
        Me.txtRevFirmware.Multiline = True
        Me.txtRevFirmware.Name = "txtRevFirmware"
        Me.txtRevFirmware.ReadOnly = True
        Me.txtRevFirmware.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtRevFirmware.Size = New System.Drawing.Size(306, 176)
        Me.txtRevFirmware.TabIndex = 0
        Me.txtRevFirmware.Text = "txtRevFirmware"
        Me.TabPage4.Controls.Add(Me.txtRevSoftware)
        Me.TabPage4.Location = New System.Drawing.Point(4, 27)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(308, 179)
        Me.TabPage4.Text = "Software "
        Me.txtRevSoftware.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtRevSoftware.Location = New System.Drawing.Point(1, 2)
        Me.txtRevSoftware.Multiline = True
        Me.txtRevSoftware.Name = "txtRevSoftware"
        Me.txtRevSoftware.ReadOnly = True
        Me.txtRevSoftware.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtRevSoftware.Size = New System.Drawing.Size(306, 176)
        Me.txtRevSoftware.TabIndex = 1
        Me.txtRevSoftware.Text = "txtRevSoftware"
        Me.TabPage5.Controls.Add(Me.txtRevOS)
        Me.TabPage5.Location = New System.Drawing.Point(4, 27)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(308, 179)
        Me.TabPage5.Text = "Operating System "
        Me.txtRevOS.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtRevOS.Location = New System.Drawing.Point(1, 2)
        Me.txtRevOS.Multiline = True
        Me.txtRevOS.Name = "txtRevOS"
        Me.txtRevOS.ReadOnly = True
        Me.txtRevOS.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtRevOS.Size = New System.Drawing.Size(306, 176)
        Me.txtRevOS.TabIndex = 1
        Me.txtRevOS.Text = "txtRevOS"
        Me.Label29.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label29.Location = New System.Drawing.Point(32, 5)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(257, 25)
        Me.Label29.Text = "Revision Log"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.imgRevLogExit.AutoTransparent = False
        Me.imgRevLogExit.BackColor = System.Drawing.Color.Transparent
        Me.imgRevLogExit.BorderColor = System.Drawing.SystemColors.Control
        Me.imgRevLogExit.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgRevLogExit.Checked = False
        Me.imgRevLogExit.FocusedColor = System.Drawing.Color.Empty
        Me.imgRevLogExit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgRevLogExit.GradientColors = New Resco.Controls.OutlookControls.GradientColor(Color.LightGray, Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgRevLogExit.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(Color.Black, Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgRevLogExit.ImageDefault = CType(resources.GetObject("imgRevLogExit.ImageDefault"), System.Drawing.Image)
        Me.imgRevLogExit.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgRevLogExit.Location = New System.Drawing.Point(1, 0)
        Me.imgRevLogExit.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgRevLogExit.Name = "imgRevLogExit"
        Me.imgRevLogExit.PressedBackColor = System.Drawing.Color.Empty
        Me.imgRevLogExit.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgRevLogExit.Size = New System.Drawing.Size(30, 30)
        Me.imgRevLogExit.StretchImage = True
        Me.imgRevLogExit.TabIndex = 246
        Me.imgRevLogExit.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgRevLogExit.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.pnlLoadConfig.Controls.Add(Me.pnlLoadCompensationNew)
        Me.pnlLoadConfig.Controls.Add(Me.imgLoadConfigExit)
        Me.pnlLoadConfig.Controls.Add(Me.imgLoadConfigEdit)
        Me.pnlLoadConfig.Controls.Add(Me.imgLoadConfigHelp)
        Me.pnlLoadConfig.Controls.Add(Me.alLoadConfigTable)
        Me.pnlLoadConfig.Controls.Add(Me.optLoadConfigImpedance)
        Me.pnlLoadConfig.Controls.Add(Me.optLoadConfigResistance)
        Me.pnlLoadConfig.Controls.Add(Me.Label30)
        Me.pnlLoadConfig.Controls.Add(Me.imgLoadConfigDelete)
        Me.pnlLoadConfig.Controls.Add(Me.imgLoadConfigOpen)
        Me.pnlLoadConfig.Controls.Add(Me.imgLoadConfigSave)
        Me.pnlLoadConfig.Controls.Add(Me.imgLoadConfigAdd)
        Me.pnlLoadConfig.Controls.Add(Me.Label31)
        Me.pnlLoadConfig.Location = New System.Drawing.Point(350, 270)
        Me.pnlLoadConfig.Name = "pnlLoadConfig"
        Me.pnlLoadConfig.Size = New System.Drawing.Size(320, 240)
        Me.pnlLoadConfig.Visible = False
        Me.pnlLoadCompensationNew.Controls.Add(Me.imgLoadCompImpedance)
        Me.pnlLoadCompensationNew.Controls.Add(Me.imgLoadCompOhms)
        Me.pnlLoadCompensationNew.Controls.Add(Me.imgLoadCompCancel)
        Me.pnlLoadCompensationNew.Controls.Add(Me.imgLoadCompOK)
        Me.pnlLoadCompensationNew.Controls.Add(Me.Label34)
        Me.pnlLoadCompensationNew.Controls.Add(Me.Label33)
        Me.pnlLoadCompensationNew.Controls.Add(Me.Label32)
        Me.pnlLoadCompensationNew.Location = New System.Drawing.Point(183, 36)
        Me.pnlLoadCompensationNew.Name = "pnlLoadCompensationNew"
        Me.pnlLoadCompensationNew.Size = New System.Drawing.Size(312, 240)
        Me.pnlLoadCompensationNew.Visible = False
        Me.imgLoadCompImpedance.AutoTransparent = False
        Me.imgLoadCompImpedance.BackColor = System.Drawing.Color.Transparent
        Me.imgLoadCompImpedance.BorderColor = System.Drawing.Color.Empty
        Me.imgLoadCompImpedance.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgLoadCompImpedance.Checked = False
        Me.imgLoadCompImpedance.FocusedColor = System.Drawing.Color.Empty
        Me.imgLoadCompImpedance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoadCompImpedance.GradientColors = New Resco.Controls.OutlookControls.GradientColor(Color.LightGray, Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLoadCompImpedance.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(Color.Black, Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLoadCompImpedance.ImageDefault = CType(resources.GetObject("imgLoadCompImpedance.ImageDefault"), System.Drawing.Image)
        Me.imgLoadCompImpedance.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoadCompImpedance.ImagePressed = CType(resources.GetObject("imgLoadCompImpedance.ImagePressed"), System.Drawing.Image)
        Me.imgLoadCompImpedance.Location = New System.Drawing.Point(193, 130)
        Me.imgLoadCompImpedance.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoadCompImpedance.Name = "imgLoadCompImpedance"
        Me.imgLoadCompImpedance.PressedBackColor = System.Drawing.Color.Empty
        Me.imgLoadCompImpedance.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgLoadCompImpedance.Size = New System.Drawing.Size(61, 27)
        Me.imgLoadCompImpedance.TabIndex = 101
        Me.imgLoadCompImpedance.Tag = "Enter Measured Impedance"
        Me.imgLoadCompImpedance.TextDefault = "0"
        Me.imgLoadCompImpedance.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgLoadCompImpedance.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.imgLoadCompOhms.AutoTransparent = False
        Me.imgLoadCompOhms.BackColor = System.Drawing.Color.Transparent
        Me.imgLoadCompOhms.BorderColor = System.Drawing.Color.Empty
        Me.imgLoadCompOhms.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgLoadCompOhms.Checked = False
        Me.imgLoadCompOhms.FocusedColor = System.Drawing.Color.Empty
        Me.imgLoadCompOhms.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoadCompOhms.GradientColors = New Resco.Controls.OutlookControls.GradientColor(Color.LightGray, Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLoadCompOhms.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(Color.Black, Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLoadCompOhms.ImageDefault = CType(resources.GetObject("imgLoadCompOhms.ImageDefault"), System.Drawing.Image)
        Me.imgLoadCompOhms.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoadCompOhms.ImagePressed = CType(resources.GetObject("imgLoadCompOhms.ImagePressed"), System.Drawing.Image)
        Me.imgLoadCompOhms.Location = New System.Drawing.Point(194, 75)
        Me.imgLoadCompOhms.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoadCompOhms.Name = "imgLoadCompOhms"
        Me.imgLoadCompOhms.PressedBackColor = System.Drawing.Color.Empty
        Me.imgLoadCompOhms.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgLoadCompOhms.Size = New System.Drawing.Size(61, 27)
        Me.imgLoadCompOhms.TabIndex = 100
        Me.imgLoadCompOhms.Tag = "Enter Load Bank Resistance"
        Me.imgLoadCompOhms.TextDefault = "0"
        Me.imgLoadCompOhms.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgLoadCompOhms.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.imgLoadCompCancel.AutoTransparent = False
        Me.imgLoadCompCancel.BackColor = System.Drawing.Color.Transparent
        Me.imgLoadCompCancel.BorderColor = System.Drawing.Color.Empty
        Me.imgLoadCompCancel.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgLoadCompCancel.Checked = False
        Me.imgLoadCompCancel.FocusedColor = System.Drawing.Color.Empty
        Me.imgLoadCompCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoadCompCancel.GradientColors = New Resco.Controls.OutlookControls.GradientColor(Color.LightGray, Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLoadCompCancel.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(Color.Black, Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLoadCompCancel.ImageDefault = CType(resources.GetObject("imgLoadCompCancel.ImageDefault"), System.Drawing.Image)
        Me.imgLoadCompCancel.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoadCompCancel.ImagePressed = CType(resources.GetObject("imgLoadCompCancel.ImagePressed"), System.Drawing.Image)
        Me.imgLoadCompCancel.Location = New System.Drawing.Point(78, 181)
        Me.imgLoadCompCancel.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoadCompCancel.Name = "imgLoadCompCancel"
        Me.imgLoadCompCancel.PressedBackColor = System.Drawing.Color.Empty
        Me.imgLoadCompCancel.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgLoadCompCancel.Size = New System.Drawing.Size(61, 27)
        Me.imgLoadCompCancel.TabIndex = 99
        Me.imgLoadCompCancel.Tag = "Enter CQM Ohms Step Change"
        Me.imgLoadCompCancel.TextDefault = "Cancel"
        Me.imgLoadCompCancel.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgLoadCompCancel.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.imgLoadCompOK.AutoTransparent = False
        Me.imgLoadCompOK.BackColor = System.Drawing.Color.Transparent
        Me.imgLoadCompOK.BorderColor = System.Drawing.Color.Empty
        Me.imgLoadCompOK.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgLoadCompOK.Checked = False
        Me.imgLoadCompOK.FocusedColor = System.Drawing.Color.Empty
        Me.imgLoadCompOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoadCompOK.GradientColors = New Resco.Controls.OutlookControls.GradientColor(Color.LightGray, Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLoadCompOK.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(Color.Black, Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLoadCompOK.ImageDefault = CType(resources.GetObject("imgLoadCompOK.ImageDefault"), System.Drawing.Image)
        Me.imgLoadCompOK.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoadCompOK.ImagePressed = CType(resources.GetObject("imgLoadCompOK.ImagePressed"), System.Drawing.Image)
        Me.imgLoadCompOK.Location = New System.Drawing.Point(173, 181)
        Me.imgLoadCompOK.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoadCompOK.Name = "imgLoadCompOK"
        Me.imgLoadCompOK.PressedBackColor = System.Drawing.Color.Empty
        Me.imgLoadCompOK.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgLoadCompOK.Size = New System.Drawing.Size(61, 27)
        Me.imgLoadCompOK.TabIndex = 98
        Me.imgLoadCompOK.Tag = "Enter CQM Ohms Step Change"
        Me.imgLoadCompOK.TextDefault = "OK"
        Me.imgLoadCompOK.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgLoadCompOK.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.Label34.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label34.Location = New System.Drawing.Point(58, 136)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(155, 27)
        Me.Label34.Text = "Enter AC Impedance"
        Me.Label33.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label33.Location = New System.Drawing.Point(58, 81)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(155, 27)
        Me.Label33.Text = "Enter DC Resistance:"
        Me.Label32.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label32.Location = New System.Drawing.Point(14, 32)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(284, 27)
        Me.Label32.Text = "New Impedance Compensation"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.imgLoadConfigExit.AutoTransparent = False
        Me.imgLoadConfigExit.BackColor = System.Drawing.Color.Transparent
        Me.imgLoadConfigExit.BorderColor = System.Drawing.SystemColors.Control
        Me.imgLoadConfigExit.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgLoadConfigExit.Checked = False
        Me.imgLoadConfigExit.FocusedColor = System.Drawing.Color.Empty
        Me.imgLoadConfigExit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoadConfigExit.GradientColors = New Resco.Controls.OutlookControls.GradientColor(Color.LightGray, Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLoadConfigExit.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(Color.Black, Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLoadConfigExit.ImageDefault = CType(resources.GetObject("imgLoadConfigExit.ImageDefault"), System.Drawing.Image)
        Me.imgLoadConfigExit.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoadConfigExit.Location = New System.Drawing.Point(1, 0)
        Me.imgLoadConfigExit.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoadConfigExit.Name = "imgLoadConfigExit"
        Me.imgLoadConfigExit.PressedBackColor = System.Drawing.Color.Empty
        Me.imgLoadConfigExit.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgLoadConfigExit.Size = New System.Drawing.Size(30, 30)
        Me.imgLoadConfigExit.StretchImage = True
        Me.imgLoadConfigExit.TabIndex = 250
        Me.imgLoadConfigExit.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoadConfigExit.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.imgLoadConfigEdit.AutoTransparent = False
        Me.imgLoadConfigEdit.BackColor = System.Drawing.Color.Transparent
        Me.imgLoadConfigEdit.BorderColor = System.Drawing.Color.Empty
        Me.imgLoadConfigEdit.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgLoadConfigEdit.Checked = False
        Me.imgLoadConfigEdit.FocusedColor = System.Drawing.Color.Empty
        Me.imgLoadConfigEdit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoadConfigEdit.GradientColors = New Resco.Controls.OutlookControls.GradientColor(Color.LightGray, Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLoadConfigEdit.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(Color.Black, Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLoadConfigEdit.ImageDefault = CType(resources.GetObject("imgLoadConfigEdit.ImageDefault"), System.Drawing.Image)
        Me.imgLoadConfigEdit.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoadConfigEdit.ImagePressed = CType(resources.GetObject("imgLoadConfigEdit.ImagePressed"), System.Drawing.Image)
        Me.imgLoadConfigEdit.Location = New System.Drawing.Point(189, 3)
        Me.imgLoadConfigEdit.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoadConfigEdit.Name = "imgLoadConfigEdit"
        Me.imgLoadConfigEdit.PressedBackColor = System.Drawing.Color.Empty
        Me.imgLoadConfigEdit.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgLoadConfigEdit.Size = New System.Drawing.Size(61, 27)
        Me.imgLoadConfigEdit.TabIndex = 249
        Me.imgLoadConfigEdit.Tag = "Enter CQM Ohms Step Change"
        Me.imgLoadConfigEdit.TextDefault = "Edit"
        Me.imgLoadConfigEdit.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgLoadConfigEdit.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.imgLoadConfigHelp.AutoTransparent = False
        Me.imgLoadConfigHelp.BackColor = System.Drawing.Color.Transparent
        Me.imgLoadConfigHelp.BorderColor = System.Drawing.SystemColors.Control
        Me.imgLoadConfigHelp.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgLoadConfigHelp.Checked = False
        Me.imgLoadConfigHelp.FocusedColor = System.Drawing.Color.Empty
        Me.imgLoadConfigHelp.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoadConfigHelp.GradientColors = New Resco.Controls.OutlookControls.GradientColor(Color.LightGray, Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLoadConfigHelp.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(Color.Black, Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLoadConfigHelp.ImageDefault = CType(resources.GetObject("imgLoadConfigHelp.ImageDefault"), System.Drawing.Image)
        Me.imgLoadConfigHelp.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoadConfigHelp.Location = New System.Drawing.Point(55, 4)
        Me.imgLoadConfigHelp.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoadConfigHelp.Name = "imgLoadConfigHelp"
        Me.imgLoadConfigHelp.PressedBackColor = System.Drawing.Color.Empty
        Me.imgLoadConfigHelp.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgLoadConfigHelp.Size = New System.Drawing.Size(21, 25)
        Me.imgLoadConfigHelp.StretchImage = True
        Me.imgLoadConfigHelp.TabIndex = 246
        Me.imgLoadConfigHelp.Tag = ""
        Me.imgLoadConfigHelp.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoadConfigHelp.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.alLoadConfigTable.BackColor = System.Drawing.Color.White
        Me.alLoadConfigTable.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.alLoadConfigTable.HeaderRow = New Resco.Controls.AdvancedList.HeaderRow(0, New String() {resources.GetString("alLoadConfigTable.HeaderRow"), resources.GetString("alLoadConfigTable.HeaderRow1")})
        Me.alLoadConfigTable.Location = New System.Drawing.Point(18, 56)
        Me.alLoadConfigTable.Name = "alLoadConfigTable"
        Me.alLoadConfigTable.ScrollbarOverlap = False
        Me.alLoadConfigTable.ScrollbarWidth = 25
        Me.alLoadConfigTable.SelectedTemplateIndex = 2
        Me.alLoadConfigTable.ShowHeader = True
        Me.alLoadConfigTable.Size = New System.Drawing.Size(284, 152)
        Me.alLoadConfigTable.TabIndex = 107
        Me.alLoadConfigTable.TemplateIndex = 1
        TextCell10.BackColor = System.Drawing.SystemColors.Control
        TextCell10.Border = Resco.Controls.AdvancedList.BorderType.Sunken3D
        TextCell10.ForeColor = System.Drawing.Color.Black
        TextCell10.Location = New System.Drawing.Point(0, 0)
        TextCell10.Size = New System.Drawing.Size(131, 16)
        TextCell10.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        TextCell20.BackColor = System.Drawing.SystemColors.Control
        TextCell20.Border = Resco.Controls.AdvancedList.BorderType.Sunken3D
        TextCell20.ForeColor = System.Drawing.Color.Black
        TextCell20.Location = New System.Drawing.Point(131, 0)
        TextCell20.Size = New System.Drawing.Size(259, 16)
        TextCell20.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        RowTemplate10.CellTemplates.Add(TextCell10)
        RowTemplate10.CellTemplates.Add(TextCell20)
        RowTemplate10.Name = "HeaderTemplate"
        RowTemplate11.BackColor = Color.White
        TextCell11.Location = New System.Drawing.Point(0, 0)
        TextCell11.Size = New System.Drawing.Size(131, 16)
        TextCell11.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        TextCell21.Location = New System.Drawing.Point(131, 0)
        TextCell21.Size = New System.Drawing.Size(259, 16)
        RowTemplate11.CellTemplates.Add(TextCell11)
        RowTemplate11.CellTemplates.Add(TextCell21)
        RowTemplate11.ForeColor = System.Drawing.Color.Black
        RowTemplate11.Name = "FileTemplate"
        RowTemplate12.BackColor = System.Drawing.SystemColors.Highlight
        TextCell12.Location = New System.Drawing.Point(0, 0)
        TextCell12.Size = New System.Drawing.Size(131, 16)
        TextCell12.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        TextCell22.Location = New System.Drawing.Point(131, 0)
        TextCell22.Size = New System.Drawing.Size(259, 16)
        RowTemplate12.CellTemplates.Add(TextCell12)
        RowTemplate12.CellTemplates.Add(TextCell22)
        RowTemplate12.ForeColor = System.Drawing.SystemColors.HighlightText
        RowTemplate12.Name = "SelectedFileTemplate"
        Me.alLoadConfigTable.Templates.Add(RowTemplate10)
        Me.alLoadConfigTable.Templates.Add(RowTemplate11)
        Me.alLoadConfigTable.Templates.Add(RowTemplate12)
        Me.alLoadConfigTable.TouchSensitivity = 16
        Me.optLoadConfigImpedance.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optLoadConfigImpedance.Location = New System.Drawing.Point(224, 214)
        Me.optLoadConfigImpedance.Name = "optLoadConfigImpedance"
        Me.optLoadConfigImpedance.Size = New System.Drawing.Size(100, 26)
        Me.optLoadConfigImpedance.TabIndex = 104
        Me.optLoadConfigImpedance.Text = "Impedance"
        Me.optLoadConfigResistance.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optLoadConfigResistance.Location = New System.Drawing.Point(123, 214)
        Me.optLoadConfigResistance.Name = "optLoadConfigResistance"
        Me.optLoadConfigResistance.Size = New System.Drawing.Size(100, 26)
        Me.optLoadConfigResistance.TabIndex = 103
        Me.optLoadConfigResistance.Text = "Resistance"
        Me.Label30.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label30.Location = New System.Drawing.Point(31, 37)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(264, 27)
        Me.Label30.Text = "Impedance Compensation Table"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.imgLoadConfigDelete.AutoTransparent = False
        Me.imgLoadConfigDelete.BackColor = System.Drawing.Color.Transparent
    End Sub

#End Region

End Class
