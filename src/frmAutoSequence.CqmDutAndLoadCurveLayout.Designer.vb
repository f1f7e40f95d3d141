Partial Class frmAutoSequence
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAutoSequence))
        '
        'imgCqmAutoClearList
        '
        Me.imgCqmAutoClearList.Name = "imgCqmAutoClearList"
        Me.imgCqmAutoClearList.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCqmAutoClearList.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoClearList.Size = New System.Drawing.Size(83, 27)
        Me.imgCqmAutoClearList.TabIndex = 23
        Me.imgCqmAutoClearList.TextDefault = "Clear List"
        Me.imgCqmAutoClearList.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgCqmAutoClearList.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgCqmAutoAddLoad
        '
        Me.imgCqmAutoAddLoad.AutoTransparent = False
        Me.imgCqmAutoAddLoad.BackColor = System.Drawing.Color.Transparent
        Me.imgCqmAutoAddLoad.BorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoAddLoad.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Flat
        Me.imgCqmAutoAddLoad.Checked = False
        Me.imgCqmAutoAddLoad.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqmAutoAddLoad.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqmAutoAddLoad.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.VerticalTopToBottom)
        Me.imgCqmAutoAddLoad.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.VerticalTopToBottom)
        Me.imgCqmAutoAddLoad.ImageDefault = CType(resources.GetObject("imgCqmAutoAddLoad.ImageDefault"), System.Drawing.Image)
        Me.imgCqmAutoAddLoad.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqmAutoAddLoad.ImagePressed = CType(resources.GetObject("imgCqmAutoAddLoad.ImagePressed"), System.Drawing.Image)
        Me.imgCqmAutoAddLoad.Location = New System.Drawing.Point(212, 28)
        Me.imgCqmAutoAddLoad.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCqmAutoAddLoad.Name = "imgCqmAutoAddLoad"
        Me.imgCqmAutoAddLoad.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCqmAutoAddLoad.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoAddLoad.Size = New System.Drawing.Size(83, 27)
        Me.imgCqmAutoAddLoad.TabIndex = 24
        Me.imgCqmAutoAddLoad.TextDefault = "Add Load"
        Me.imgCqmAutoAddLoad.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgCqmAutoAddLoad.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgCqmAutoSaveList
        '
        Me.imgCqmAutoSaveList.AutoTransparent = False
        Me.imgCqmAutoSaveList.BackColor = System.Drawing.Color.Transparent
        Me.imgCqmAutoSaveList.BorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoSaveList.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Popup
        Me.imgCqmAutoSaveList.Checked = False
        Me.imgCqmAutoSaveList.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqmAutoSaveList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqmAutoSaveList.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.VerticalTopToBottom)
        Me.imgCqmAutoSaveList.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.VerticalTopToBottom)
        Me.imgCqmAutoSaveList.ImageDefault = CType(resources.GetObject("imgCqmAutoSaveList.ImageDefault"), System.Drawing.Image)
        Me.imgCqmAutoSaveList.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqmAutoSaveList.ImagePressed = CType(resources.GetObject("imgCqmAutoSaveList.ImagePressed"), System.Drawing.Image)
        Me.imgCqmAutoSaveList.Location = New System.Drawing.Point(5, 52)
        Me.imgCqmAutoSaveList.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCqmAutoSaveList.Name = "imgCqmAutoSaveList"
        Me.imgCqmAutoSaveList.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCqmAutoSaveList.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoSaveList.Size = New System.Drawing.Size(83, 27)
        Me.imgCqmAutoSaveList.TabIndex = 22
        Me.imgCqmAutoSaveList.TextDefault = "Save List"
        Me.imgCqmAutoSaveList.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgCqmAutoSaveList.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgCqmAutoOpenList
        '
        Me.imgCqmAutoOpenList.AutoTransparent = False
        Me.imgCqmAutoOpenList.BackColor = System.Drawing.Color.Transparent
        Me.imgCqmAutoOpenList.BorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoOpenList.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Popup
        Me.imgCqmAutoOpenList.Checked = False
        Me.imgCqmAutoOpenList.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqmAutoOpenList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqmAutoOpenList.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.VerticalTopToBottom)
        Me.imgCqmAutoOpenList.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.VerticalTopToBottom)
        Me.imgCqmAutoOpenList.ImageDefault = CType(resources.GetObject("imgCqmAutoOpenList.ImageDefault"), System.Drawing.Image)
        Me.imgCqmAutoOpenList.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqmAutoOpenList.ImagePressed = CType(resources.GetObject("imgCqmAutoOpenList.ImagePressed"), System.Drawing.Image)
        Me.imgCqmAutoOpenList.Location = New System.Drawing.Point(5, 23)
        Me.imgCqmAutoOpenList.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCqmAutoOpenList.Name = "imgCqmAutoOpenList"
        Me.imgCqmAutoOpenList.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCqmAutoOpenList.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoOpenList.Size = New System.Drawing.Size(83, 27)
        Me.imgCqmAutoOpenList.TabIndex = 21
        Me.imgCqmAutoOpenList.TextDefault = "Open List"
        Me.imgCqmAutoOpenList.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgCqmAutoOpenList.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'lstCqmAutoList
        '
        Me.lstCqmAutoList.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lstCqmAutoList.Items.Add("120")
        Me.lstCqmAutoList.Items.Add("125")
        Me.lstCqmAutoList.Items.Add("130")
        Me.lstCqmAutoList.Items.Add("133")
        Me.lstCqmAutoList.Items.Add("135")
        Me.lstCqmAutoList.Items.Add("137")
        Me.lstCqmAutoList.Items.Add("140")
        Me.lstCqmAutoList.Items.Add("145")
        Me.lstCqmAutoList.Location = New System.Drawing.Point(98, 27)
        Me.lstCqmAutoList.Name = "lstCqmAutoList"
        Me.lstCqmAutoList.Size = New System.Drawing.Size(103, 77)
        Me.lstCqmAutoList.TabIndex = 1
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.pnlCqmDutControl)
        Me.TabPage9.Controls.Add(Me.Label127)
        Me.TabPage9.Controls.Add(Me.optCqmDetectMilatro)
        Me.TabPage9.Controls.Add(Me.optCqmDetectOperator)
        Me.TabPage9.Location = New System.Drawing.Point(4, 25)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(315, 150)
        Me.TabPage9.Text = "DUT"
        '
        'pnlCqmDutControl
        '
        Me.pnlCqmDutControl.Controls.Add(Me.imgHelpCqmSetup)
        Me.pnlCqmDutControl.Controls.Add(Me.pnlCqmDutModel)
        Me.pnlCqmDutControl.Controls.Add(Me.pnlCqmDutManual)
        Me.pnlCqmDutControl.Controls.Add(Me.cboCqmDutSetup)
        Me.pnlCqmDutControl.Controls.Add(Me.Label126)
        Me.pnlCqmDutControl.Location = New System.Drawing.Point(2, 22)
        Me.pnlCqmDutControl.Name = "pnlCqmDutControl"
        Me.pnlCqmDutControl.Size = New System.Drawing.Size(306, 143)
        '
        'imgHelpCqmSetup
        '
        Me.imgHelpCqmSetup.AutoTransparent = False
        Me.imgHelpCqmSetup.BackColor = System.Drawing.Color.Transparent
        Me.imgHelpCqmSetup.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelpCqmSetup.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Flat
        Me.imgHelpCqmSetup.Checked = False
        Me.imgHelpCqmSetup.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelpCqmSetup.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelpCqmSetup.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.VerticalTopToBottom)
        Me.imgHelpCqmSetup.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.VerticalTopToBottom)
        Me.imgHelpCqmSetup.ImageDefault = CType(resources.GetObject("imgHelpCqmSetup.ImageDefault"), System.Drawing.Image)
        Me.imgHelpCqmSetup.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpCqmSetup.Location = New System.Drawing.Point(121, 1)
        Me.imgHelpCqmSetup.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelpCqmSetup.Name = "imgHelpCqmSetup"
        Me.imgHelpCqmSetup.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelpCqmSetup.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelpCqmSetup.Size = New System.Drawing.Size(21, 25)
        Me.imgHelpCqmSetup.StretchImage = True
        Me.imgHelpCqmSetup.TabIndex = 248
        Me.imgHelpCqmSetup.Tag = "0"
        Me.imgHelpCqmSetup.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpCqmSetup.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlCqmDutModel
        '
        Me.pnlCqmDutModel.Controls.Add(Me.Label121)
        Me.pnlCqmDutModel.Controls.Add(Me.cboCqmBrirodorMan)
        Me.pnlCqmDutModel.Controls.Add(Me.cboCqmBrirodorModel)
        Me.pnlCqmDutModel.Controls.Add(Me.Label122)
        Me.pnlCqmDutModel.Location = New System.Drawing.Point(279, 34)
        Me.pnlCqmDutModel.Name = "pnlCqmDutModel"
        Me.pnlCqmDutModel.Size = New System.Drawing.Size(299, 100)
        '
        'Label121
        '
        Me.Label121.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label121.Location = New System.Drawing.Point(1, 65)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(131, 17)
        Me.Label121.Text = "DUT Model"
        '
        'cboCqmBrirodorMan
        '
        Me.cboCqmBrirodorMan.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cboCqmBrirodorMan.Items.Add("Covidien")
        Me.cboCqmBrirodorMan.Location = New System.Drawing.Point(142, 17)
        Me.cboCqmBrirodorMan.Name = "cboCqmBrirodorMan"
        Me.cboCqmBrirodorMan.Size = New System.Drawing.Size(144, 22)
        Me.cboCqmBrirodorMan.TabIndex = 1
        '
        'cboCqmBrirodorModel
        '
        Me.cboCqmBrirodorModel.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cboCqmBrirodorModel.Items.Add("Force FX")
        Me.cboCqmBrirodorModel.Location = New System.Drawing.Point(142, 60)
        Me.cboCqmBrirodorModel.Name = "cboCqmBrirodorModel"
        Me.cboCqmBrirodorModel.Size = New System.Drawing.Size(144, 22)
        Me.cboCqmBrirodorModel.TabIndex = 2
        '
        'Label122
        '
        Me.Label122.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label122.Location = New System.Drawing.Point(1, 22)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(140, 17)
        Me.Label122.Text = "DUT Manufacturer"
        '
        'pnlCqmDutManual
        '
        Me.pnlCqmDutManual.Controls.Add(Me.txtCqmDutCommands)
        Me.pnlCqmDutManual.Controls.Add(Me.Label123)
        Me.pnlCqmDutManual.Controls.Add(Me.cboCqmBaudRate)
        Me.pnlCqmDutManual.Controls.Add(Me.Label124)
        Me.pnlCqmDutManual.Location = New System.Drawing.Point(1, 14)
        Me.pnlCqmDutManual.Name = "pnlCqmDutManual"
        Me.pnlCqmDutManual.Size = New System.Drawing.Size(299, 111)
        '
        'txtCqmDutCommands
        '
        Me.txtCqmDutCommands.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtCqmDutCommands.Location = New System.Drawing.Point(15, 45)
        Me.txtCqmDutCommands.Multiline = True
        Me.txtCqmDutCommands.Name = "txtCqmDutCommands"
        Me.txtCqmDutCommands.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCqmDutCommands.Size = New System.Drawing.Size(269, 53)
        Me.txtCqmDutCommands.TabIndex = 9
        '
        'Label123
        '
        Me.Label123.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label123.Location = New System.Drawing.Point(16, 28)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(194, 20)
        Me.Label123.Text = "Command to read CQM Status"
        '
        'cboCqmBaudRate
        '
        Me.cboCqmBaudRate.Items.Add("9600")
        Me.cboCqmBaudRate.Items.Add("19200")
        Me.cboCqmBaudRate.Items.Add("38400")
        Me.cboCqmBaudRate.Items.Add("57600")
        Me.cboCqmBaudRate.Items.Add("115200")
        Me.cboCqmBaudRate.Location = New System.Drawing.Point(83, 1)
        Me.cboCqmBaudRate.Name = "cboCqmBaudRate"
        Me.cboCqmBaudRate.Size = New System.Drawing.Size(88, 23)
        Me.cboCqmBaudRate.TabIndex = 6
        '
        'Label124
        '
        Me.Label124.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label124.Location = New System.Drawing.Point(16, 5)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(77, 19)
        Me.Label124.Text = "Baud Rate"
        '
        'cboCqmDutSetup
        '
        Me.cboCqmDutSetup.Items.Add("Manual Setup")
        Me.cboCqmDutSetup.Items.Add("Setup By Model")
        Me.cboCqmDutSetup.Location = New System.Drawing.Point(145, 2)
        Me.cboCqmDutSetup.Name = "cboCqmDutSetup"
        Me.cboCqmDutSetup.Size = New System.Drawing.Size(144, 23)
        Me.cboCqmDutSetup.TabIndex = 3
        '
        'Label126
        '
        Me.Label126.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label126.Location = New System.Drawing.Point(4, 6)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(129, 19)
        Me.Label126.Text = "DUT Setup"
        '
        'Label127
        '
        Me.Label127.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label127.Location = New System.Drawing.Point(6, 1)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(106, 19)
        Me.Label127.Text = "CQM Detection"
        '
        'optCqmDetectMilatro
        '
        Me.optCqmDetectMilatro.Checked = True
        Me.optCqmDetectMilatro.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optCqmDetectMilatro.Location = New System.Drawing.Point(208, 0)
        Me.optCqmDetectMilatro.Name = "optCqmDetectMilatro"
        Me.optCqmDetectMilatro.Size = New System.Drawing.Size(89, 19)
        Me.optCqmDetectMilatro.TabIndex = 256
        Me.optCqmDetectMilatro.Text = "BRIRODOR-2400"
        '
        'optCqmDetectOperator
        '
        Me.optCqmDetectOperator.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optCqmDetectOperator.Location = New System.Drawing.Point(118, 0)
        Me.optCqmDetectOperator.Name = "optCqmDetectOperator"
        Me.optCqmDetectOperator.Size = New System.Drawing.Size(84, 19)
        Me.optCqmDetectOperator.TabIndex = 255
        Me.optCqmDetectOperator.TabStop = False
        Me.optCqmDetectOperator.Text = "Operator"
        '
        'optCqmAuto
        '
        Me.optCqmAuto.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optCqmAuto.Location = New System.Drawing.Point(195, 5)
        Me.optCqmAuto.Name = "optCqmAuto"
        Me.optCqmAuto.Size = New System.Drawing.Size(110, 21)
        Me.optCqmAuto.TabIndex = 249
        Me.optCqmAuto.TabStop = False
        Me.optCqmAuto.Text = "Auto CQM"
        '
        'optCqmManual
        '
        Me.optCqmManual.Checked = True
        Me.optCqmManual.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optCqmManual.Location = New System.Drawing.Point(46, 5)
        Me.optCqmManual.Name = "optCqmManual"
        Me.optCqmManual.Size = New System.Drawing.Size(110, 21)
        Me.optCqmManual.TabIndex = 248
        Me.optCqmManual.Text = "Manual CQM"
        '
        'imgStepCqmBack
        '
        Me.imgStepCqmBack.AutoTransparent = False
        Me.imgStepCqmBack.BackColor = System.Drawing.Color.Transparent
        Me.imgStepCqmBack.BorderColor = System.Drawing.SystemColors.Control
        Me.imgStepCqmBack.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Flat
        Me.imgStepCqmBack.Checked = False
        Me.imgStepCqmBack.FocusedColor = System.Drawing.Color.Empty
        Me.imgStepCqmBack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgStepCqmBack.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.VerticalTopToBottom)
        Me.imgStepCqmBack.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.VerticalTopToBottom)
        Me.imgStepCqmBack.ImageDefault = CType(resources.GetObject("imgStepCqmBack.ImageDefault"), System.Drawing.Image)
        Me.imgStepCqmBack.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgStepCqmBack.Location = New System.Drawing.Point(0, -1)
        Me.imgStepCqmBack.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgStepCqmBack.Name = "imgStepCqmBack"
        Me.imgStepCqmBack.PressedBackColor = System.Drawing.Color.Empty
        Me.imgStepCqmBack.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgStepCqmBack.Size = New System.Drawing.Size(30, 30)
        Me.imgStepCqmBack.StretchImage = True
        Me.imgStepCqmBack.TabIndex = 246
        Me.imgStepCqmBack.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgStepCqmBack.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlStepLoadCurve
        '
        Me.pnlStepLoadCurve.Controls.Add(Me.imgStepLoadCurveBack)
        Me.pnlStepLoadCurve.Controls.Add(Me.TabControl2)
        Me.pnlStepLoadCurve.Location = New System.Drawing.Point(274, 56)
        Me.pnlStepLoadCurve.Name = "pnlStepLoadCurve"
        Me.pnlStepLoadCurve.Size = New System.Drawing.Size(320, 240)
        Me.pnlStepLoadCurve.Visible = False
        '
        'imgStepLoadCurveBack
        '
        Me.imgStepLoadCurveBack.AutoTransparent = False
        Me.imgStepLoadCurveBack.BackColor = System.Drawing.Color.Transparent
        Me.imgStepLoadCurveBack.BorderColor = System.Drawing.SystemColors.Control
        Me.imgStepLoadCurveBack.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Flat
        Me.imgStepLoadCurveBack.Checked = False
        Me.imgStepLoadCurveBack.FocusedColor = System.Drawing.Color.Empty
        Me.imgStepLoadCurveBack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgStepLoadCurveBack.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.VerticalTopToBottom)
        Me.imgStepLoadCurveBack.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.VerticalTopToBottom)
        Me.imgStepLoadCurveBack.ImageDefault = CType(resources.GetObject("imgStepLoadCurveBack.ImageDefault"), System.Drawing.Image)
        Me.imgStepLoadCurveBack.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgStepLoadCurveBack.Location = New System.Drawing.Point(0, -1)
        Me.imgStepLoadCurveBack.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgStepLoadCurveBack.Name = "imgStepLoadCurveBack"
        Me.imgStepLoadCurveBack.PressedBackColor = System.Drawing.Color.Empty
        Me.imgStepLoadCurveBack.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgStepLoadCurveBack.Size = New System.Drawing.Size(30, 30)
        Me.imgStepLoadCurveBack.StretchImage = True
        Me.imgStepLoadCurveBack.TabIndex = 246
        Me.imgStepLoadCurveBack.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgStepLoadCurveBack.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage1)
        Me.TabControl2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.TabControl2.Location = New System.Drawing.Point(-2, -1)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(324, 246)
        Me.TabControl2.TabIndex = 15
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.pnlConfig)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(316, 217)
        Me.TabPage5.Text = "       Setup Loads"
        '
        'pnlConfig
        '
        Me.pnlConfig.Controls.Add(Me.pnlStepLoads)
        Me.pnlConfig.Controls.Add(Me.pnlTableLoads)
        Me.pnlConfig.Controls.Add(Me.optTableLoads)
        Me.pnlConfig.Controls.Add(Me.optStepLoads)
        Me.pnlConfig.Location = New System.Drawing.Point(-1, 1)
        Me.pnlConfig.Name = "pnlConfig"
        Me.pnlConfig.Size = New System.Drawing.Size(320, 179)
        '
        'pnlStepLoads
        '
        Me.pnlStepLoads.Controls.Add(Me.imgStepNum)
        Me.pnlStepLoads.Controls.Add(Me.imgStepOhms)
        Me.pnlStepLoads.Controls.Add(Me.imgLastLoad)
        Me.pnlStepLoads.Controls.Add(Me.imgFirstLoad)
        Me.pnlStepLoads.Controls.Add(Me.Label7)
        Me.pnlStepLoads.Controls.Add(Me.Label6)
        Me.pnlStepLoads.Controls.Add(Me.Label5)
        Me.pnlStepLoads.Controls.Add(Me.Label4)
        Me.pnlStepLoads.Controls.Add(Me.optStepByNum)
        Me.pnlStepLoads.Controls.Add(Me.optStepByOhms)
        Me.pnlStepLoads.Controls.Add(Me.Label3)
        Me.pnlStepLoads.Controls.Add(Me.Label2)
        Me.pnlStepLoads.Location = New System.Drawing.Point(17, 53)
        Me.pnlStepLoads.Name = "pnlStepLoads"
        Me.pnlStepLoads.Size = New System.Drawing.Size(301, 126)
        '
        'imgStepNum
        '
        Me.imgStepNum.AutoTransparent = False
        Me.imgStepNum.BackColor = System.Drawing.Color.Transparent
        Me.imgStepNum.BorderColor = System.Drawing.Color.Empty
        Me.imgStepNum.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Flat
        Me.imgStepNum.Checked = False
        Me.imgStepNum.FocusedColor = System.Drawing.Color.Empty
        Me.imgStepNum.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgStepNum.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.VerticalTopToBottom)
        Me.imgStepNum.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.VerticalTopToBottom)
        Me.imgStepNum.ImageDefault = CType(resources.GetObject("imgStepNum.ImageDefault"), System.Drawing.Image)
        Me.imgStepNum.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgStepNum.ImagePressed = CType(resources.GetObject("imgStepNum.ImagePressed"), System.Drawing.Image)
        Me.imgStepNum.Location = New System.Drawing.Point(46, 94)
        Me.imgStepNum.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgStepNum.Name = "imgStepNum"
        Me.imgStepNum.PressedBackColor = System.Drawing.Color.Empty
        Me.imgStepNum.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgStepNum.Size = New System.Drawing.Size(83, 27)
        Me.imgStepNum.TabIndex = 26
        Me.imgStepNum.Tag = "Enter Total Number of Load Steps"
        Me.imgStepNum.TextDefault = "20"
        Me.imgStepNum.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgStepNum.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgStepOhms
        '
        Me.imgStepOhms.AutoTransparent = False
        Me.imgStepOhms.BackColor = System.Drawing.Color.Transparent
        Me.imgStepOhms.BorderColor = System.Drawing.Color.Empty
        Me.imgStepOhms.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Flat
        Me.imgStepOhms.Checked = False
        Me.imgStepOhms.FocusedColor = System.Drawing.Color.Empty
        Me.imgStepOhms.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgStepOhms.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.VerticalTopToBottom)
        Me.imgStepOhms.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.VerticalTopToBottom)
        Me.imgStepOhms.ImageDefault = CType(resources.GetObject("imgStepOhms.ImageDefault"), System.Drawing.Image)
        Me.imgStepOhms.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgStepOhms.ImagePressed = CType(resources.GetObject("imgStepOhms.ImagePressed"), System.Drawing.Image)
        Me.imgStepOhms.Location = New System.Drawing.Point(135, 63)
        Me.imgStepOhms.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgStepOhms.Name = "imgStepOhms"
        Me.imgStepOhms.PressedBackColor = System.Drawing.Color.Empty
        Me.imgStepOhms.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgStepOhms.Size = New System.Drawing.Size(83, 27)
        Me.imgStepOhms.TabIndex = 25
        Me.imgStepOhms.Tag = "Enter Load Step Size"
        Me.imgStepOhms.TextDefault = "50"
        Me.imgStepOhms.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgStepOhms.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgLastLoad
        '
        Me.imgLastLoad.AutoTransparent = False
        Me.imgLastLoad.BackColor = System.Drawing.Color.Transparent
        Me.imgLastLoad.BorderColor = System.Drawing.Color.Empty
        Me.imgLastLoad.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Flat
        Me.imgLastLoad.Checked = False
        Me.imgLastLoad.FocusedColor = System.Drawing.Color.Empty
        Me.imgLastLoad.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLastLoad.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.VerticalTopToBottom)
        Me.imgLastLoad.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.VerticalTopToBottom)
        Me.imgLastLoad.ImageDefault = CType(resources.GetObject("imgLastLoad.ImageDefault"), System.Drawing.Image)
        Me.imgLastLoad.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLastLoad.ImagePressed = CType(resources.GetObject("imgLastLoad.ImagePressed"), System.Drawing.Image)
        Me.imgLastLoad.Location = New System.Drawing.Point(135, 35)
        Me.imgLastLoad.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLastLoad.Name = "imgLastLoad"
        Me.imgLastLoad.PressedBackColor = System.Drawing.Color.Empty
        Me.imgLastLoad.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgLastLoad.Size = New System.Drawing.Size(83, 27)
        Me.imgLastLoad.TabIndex = 24
        Me.imgLastLoad.Tag = "Enter Last Load in Sequence"
        Me.imgLastLoad.TextDefault = "750"
        Me.imgLastLoad.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgLastLoad.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgFirstLoad
        '
        Me.imgFirstLoad.AutoTransparent = False
        Me.imgFirstLoad.BackColor = System.Drawing.Color.Transparent
        Me.imgFirstLoad.BorderColor = System.Drawing.Color.Empty
        Me.imgFirstLoad.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Flat
        Me.imgFirstLoad.Checked = False
        Me.imgFirstLoad.FocusedColor = System.Drawing.Color.Empty
        Me.imgFirstLoad.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgFirstLoad.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.VerticalTopToBottom)
        Me.imgFirstLoad.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.VerticalTopToBottom)
        Me.imgFirstLoad.ImageDefault = CType(resources.GetObject("imgFirstLoad.ImageDefault"), System.Drawing.Image)
        Me.imgFirstLoad.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgFirstLoad.ImagePressed = CType(resources.GetObject("imgFirstLoad.ImagePressed"), System.Drawing.Image)
        Me.imgFirstLoad.Location = New System.Drawing.Point(135, 7)
        Me.imgFirstLoad.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgFirstLoad.Name = "imgFirstLoad"
        Me.imgFirstLoad.PressedBackColor = System.Drawing.Color.Empty
        Me.imgFirstLoad.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgFirstLoad.Size = New System.Drawing.Size(83, 27)
        Me.imgFirstLoad.TabIndex = 23
        Me.imgFirstLoad.Tag = "Enter First Load in Sequence"
        Me.imgFirstLoad.TextDefault = "50"
        Me.imgFirstLoad.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgFirstLoad.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label7.Location = New System.Drawing.Point(223, 68)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 19)
        Me.Label7.Text = "Ohms"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label6.Location = New System.Drawing.Point(223, 41)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 19)
        Me.Label6.Text = "Ohms"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label5.Location = New System.Drawing.Point(223, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 19)
        Me.Label5.Text = "Ohms"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label4.Location = New System.Drawing.Point(130, 99)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(146, 19)
        Me.Label4.Text = "Total Steps in Test"
        '
        'optStepByNum
        '
        Me.optStepByNum.Location = New System.Drawing.Point(21, 95)
        Me.optStepByNum.Name = "optStepByNum"
        Me.optStepByNum.Size = New System.Drawing.Size(33, 27)
        Me.optStepByNum.TabIndex = 4
        '
        'optStepByOhms
        '
        Me.optStepByOhms.Checked = True
        Me.optStepByOhms.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optStepByOhms.Location = New System.Drawing.Point(21, 66)
        Me.optStepByOhms.Name = "optStepByOhms"
        Me.optStepByOhms.Size = New System.Drawing.Size(125, 27)
        Me.optStepByOhms.TabIndex = 3
        Me.optStepByOhms.Text = "Step Loads By"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label3.Location = New System.Drawing.Point(27, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 19)
        Me.Label3.Text = "Last Load"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.Location = New System.Drawing.Point(27, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 19)
        Me.Label2.Text = "First Load"
        '
        'pnlTableLoads
        '
        Me.pnlTableLoads.Controls.Add(Me.lblStepLoadFilename)
        Me.pnlTableLoads.Controls.Add(Me.Label1)
        Me.pnlTableLoads.Controls.Add(Me.imgDeleteLoad)
        Me.pnlTableLoads.Controls.Add(Me.imgClearList)
        Me.pnlTableLoads.Controls.Add(Me.imgAddLoad)
        Me.pnlTableLoads.Controls.Add(Me.imgSaveList)
        Me.pnlTableLoads.Controls.Add(Me.imgLoadList)
        Me.pnlTableLoads.Controls.Add(Me.lstLoadList)
        Me.pnlTableLoads.Location = New System.Drawing.Point(144, 40)
        Me.pnlTableLoads.Name = "pnlTableLoads"
        Me.pnlTableLoads.Size = New System.Drawing.Size(301, 134)
        Me.pnlTableLoads.Visible = False
        '
        'lblStepLoadFilename
        '
        Me.lblStepLoadFilename.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.lblStepLoadFilename.Location = New System.Drawing.Point(93, 2)
        Me.lblStepLoadFilename.Name = "lblStepLoadFilename"
        Me.lblStepLoadFilename.Size = New System.Drawing.Size(202, 14)
        Me.lblStepLoadFilename.Text = "Default"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.Location = New System.Drawing.Point(3, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 17)
        Me.Label1.Text = "List Filename:"
        '
        'imgDeleteLoad
        '
        Me.imgDeleteLoad.AutoTransparent = False
        Me.imgDeleteLoad.BackColor = System.Drawing.Color.Transparent
        Me.imgDeleteLoad.BorderColor = System.Drawing.Color.Empty
        Me.imgDeleteLoad.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Flat
        Me.imgDeleteLoad.Checked = False
        Me.imgDeleteLoad.FocusedColor = System.Drawing.Color.Empty
        Me.imgDeleteLoad.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgDeleteLoad.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.VerticalTopToBottom)
        Me.imgDeleteLoad.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.VerticalTopToBottom)
        Me.imgDeleteLoad.ImageDefault = CType(resources.GetObject("imgDeleteLoad.ImageDefault"), System.Drawing.Image)
        Me.imgDeleteLoad.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgDeleteLoad.ImagePressed = CType(resources.GetObject("imgDeleteLoad.ImagePressed"), System.Drawing.Image)
        Me.imgDeleteLoad.Location = New System.Drawing.Point(212, 83)
        Me.imgDeleteLoad.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgDeleteLoad.Name = "imgDeleteLoad"
        Me.imgDeleteLoad.PressedBackColor = System.Drawing.Color.Empty
        Me.imgDeleteLoad.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgDeleteLoad.Size = New System.Drawing.Size(83, 27)
        Me.imgDeleteLoad.TabIndex = 25
        Me.imgDeleteLoad.TextDefault = "Delete Load"
        Me.imgDeleteLoad.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgDeleteLoad.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgClearList
        '
        Me.imgClearList.AutoTransparent = False
        Me.imgClearList.BackColor = System.Drawing.Color.Transparent
        Me.imgClearList.BorderColor = System.Drawing.Color.Empty
        Me.imgClearList.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Flat
        Me.imgClearList.Checked = False
        Me.imgClearList.FocusedColor = System.Drawing.Color.Empty
        Me.imgClearList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgClearList.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.VerticalTopToBottom)
        Me.imgClearList.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.VerticalTopToBottom)
        Me.imgClearList.ImageDefault = CType(resources.GetObject("imgClearList.ImageDefault"), System.Drawing.Image)
        Me.imgClearList.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgClearList.ImagePressed = CType(resources.GetObject("imgClearList.ImagePressed"), System.Drawing.Image)
        Me.imgClearList.Location = New System.Drawing.Point(5, 99)
        Me.imgClearList.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgClearList.Name = "imgClearList"
        Me.imgClearList.PressedBackColor = System.Drawing.Color.Empty
        Me.imgClearList.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgClearList.Size = New System.Drawing.Size(83, 27)
        Me.imgClearList.TabIndex = 23
        Me.imgClearList.TextDefault = "Clear List"
        Me.imgClearList.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgClearList.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgAddLoad
        '
        Me.imgAddLoad.AutoTransparent = False
        Me.imgAddLoad.BackColor = System.Drawing.Color.Transparent
        Me.imgAddLoad.BorderColor = System.Drawing.Color.Empty
        Me.imgAddLoad.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Flat
        Me.imgAddLoad.Checked = False
        Me.imgAddLoad.FocusedColor = System.Drawing.Color.Empty
        Me.imgAddLoad.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgAddLoad.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.VerticalTopToBottom)
        Me.imgAddLoad.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.VerticalTopToBottom)
        Me.imgAddLoad.ImageDefault = CType(resources.GetObject("imgAddLoad.ImageDefault"), System.Drawing.Image)
        Me.imgAddLoad.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgAddLoad.ImagePressed = CType(resources.GetObject("imgAddLoad.ImagePressed"), System.Drawing.Image)
        Me.imgAddLoad.Location = New System.Drawing.Point(212, 28)
        Me.imgAddLoad.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgAddLoad.Name = "imgAddLoad"
        Me.imgAddLoad.PressedBackColor = System.Drawing.Color.Empty
        Me.imgAddLoad.PressedBorderColor = System.Drawing.Color.Empty
    End Sub

End Class
