Partial Class frmLoadCurve
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLoadCurve))
        Dim MarginPadding3 As Resco.Controls.CompactChart.MarginPadding = New Resco.Controls.CompactChart.MarginPadding(45, 16, 45, 30)
        Dim SeriesByColumn1 As Resco.Controls.CompactChart.SeriesByColumn = New Resco.Controls.CompactChart.SeriesByColumn
        Dim SeriesByColumn2 As Resco.Controls.CompactChart.SeriesByColumn = New Resco.Controls.CompactChart.SeriesByColumn
        Me.pnlCurveGraph = New System.Windows.Forms.Panel
        Me.pnlLoadCurveTriggerDelay = New System.Windows.Forms.Panel
        Me.lblLoadCurveTriggerDelay = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.lblFileName = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.imgView = New Resco.Controls.OutlookControls.ImageButton
        Me.imgSave = New Resco.Controls.OutlookControls.ImageButton
        Me.txtResponse = New System.Windows.Forms.TextBox
        Me.imgAbort = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlActivate = New System.Windows.Forms.Panel
        Me.Label18 = New System.Windows.Forms.Label
        Me.lblPowerSetting = New System.Windows.Forms.Label
        Me.label20 = New System.Windows.Forms.Label
        Me.pnlDeactivate = New System.Windows.Forms.Panel
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.pnlSetBRIRODOR = New System.Windows.Forms.Panel
        Me.imgContinue = New Resco.Controls.OutlookControls.ImageButton
        Me.lblSetPower = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.chtPowerCurve = New Resco.Controls.CompactChart.CompactChart
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.pnlConfig = New System.Windows.Forms.Panel
        Me.pnlStepLoads = New System.Windows.Forms.Panel
        Me.imgStepNum = New Resco.Controls.OutlookControls.ImageButton
        Me.imgStepOhms = New Resco.Controls.OutlookControls.ImageButton
        Me.imgLastLoad = New Resco.Controls.OutlookControls.ImageButton
        Me.imgFirstLoad = New Resco.Controls.OutlookControls.ImageButton
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.optStepByNum = New System.Windows.Forms.RadioButton
        Me.optStepByOhms = New System.Windows.Forms.RadioButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.pnlTableLoads = New System.Windows.Forms.Panel
        Me.lblStepLoadFilename = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.imgDeleteLoad = New Resco.Controls.OutlookControls.ImageButton
        Me.imgClearList = New Resco.Controls.OutlookControls.ImageButton
        Me.imgAddLoad = New Resco.Controls.OutlookControls.ImageButton
        Me.imgSaveList = New Resco.Controls.OutlookControls.ImageButton
        Me.imgLoadList = New Resco.Controls.OutlookControls.ImageButton
        Me.lstLoadList = New System.Windows.Forms.ListBox
        Me.optTableLoads = New System.Windows.Forms.RadioButton
        Me.optStepLoads = New System.Windows.Forms.RadioButton
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.optPowerAmps = New System.Windows.Forms.RadioButton
        Me.optPowerWatts = New System.Windows.Forms.RadioButton
        Me.imgSinglePower = New Resco.Controls.OutlookControls.ImageButton
        Me.Label14 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.pnlMultiplePower = New System.Windows.Forms.Panel
        Me.pnlMultiPowerList = New System.Windows.Forms.Panel
        Me.lblStepPowerFilename = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.imgMultiPowerDelete = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMultiPowerClear = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMultiPowerAdd = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMultiPowerSave = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMultiPowerOpen = New Resco.Controls.OutlookControls.ImageButton
        Me.lstPowerList = New System.Windows.Forms.ListBox
        Me.pnlMultiPowerSteps = New System.Windows.Forms.Panel
        Me.imgMultiPowerStepNum = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMultiPowerStepWatts = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMultiPowerEnd = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMultiPowerStart = New Resco.Controls.OutlookControls.ImageButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.optPowerByStep = New System.Windows.Forms.RadioButton
        Me.optPowerByWatts = New System.Windows.Forms.RadioButton
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.optListPower = New System.Windows.Forms.RadioButton
        Me.optStepPower = New System.Windows.Forms.RadioButton
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.cboInputMode = New System.Windows.Forms.ComboBox
        Me.cboInputFilter = New System.Windows.Forms.ComboBox
        Me.cboInputRange = New System.Windows.Forms.ComboBox
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.pnlFilterSpeed = New System.Windows.Forms.Panel
        Me.Label30 = New System.Windows.Forms.Label
        Me.imgFilterSlow = New Resco.Controls.OutlookControls.ImageButton
        Me.imgFilterMedium = New Resco.Controls.OutlookControls.ImageButton
        Me.imgFilterFast = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlInputRange = New System.Windows.Forms.Panel
        Me.Label32 = New System.Windows.Forms.Label
        Me.imgInput100 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgInput1000 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgInputAuto = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlInputMode = New System.Windows.Forms.Panel
        Me.Label33 = New System.Windows.Forms.Label
        Me.imgModeContinuous = New Resco.Controls.OutlookControls.ImageButton
        Me.imgModePulsed = New Resco.Controls.OutlookControls.ImageButton
        Me.imgModeAuto = New Resco.Controls.OutlookControls.ImageButton
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.pnlDutControl = New System.Windows.Forms.Panel
        Me.imgDutSetupHelp = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlDutSetupModel = New System.Windows.Forms.Panel
        Me.Label34 = New System.Windows.Forms.Label
        Me.cboDutMode = New System.Windows.Forms.ComboBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.cboDutOutput = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.cboBRIRODORMan = New System.Windows.Forms.ComboBox
        Me.cboBRIRODORModel = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.pnlDutSetupManual = New System.Windows.Forms.Panel
        Me.imgHelpRs232 = New Resco.Controls.OutlookControls.ImageButton
        Me.txtDutCommand = New System.Windows.Forms.TextBox
        Me.lblDutCommand = New System.Windows.Forms.Label
        Me.cboDutBaudRate = New System.Windows.Forms.ComboBox
        Me.lblDutBaudRate = New System.Windows.Forms.Label
        Me.chkDutEnableRs232 = New System.Windows.Forms.CheckBox
        Me.cboDutFootSwitch = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.cboDutSetup = New System.Windows.Forms.ComboBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.optTriggerMILATRO = New System.Windows.Forms.RadioButton
        Me.optTriggerManual = New System.Windows.Forms.RadioButton
        Me.pnlCurveMenu = New System.Windows.Forms.Panel
        Me.imgOpenCurveProfile = New Resco.Controls.OutlookControls.ImageButton
        Me.imgRunDefaultCurve = New Resco.Controls.OutlookControls.ImageButton
        Me.imgLoadFile = New Resco.Controls.OutlookControls.ImageButton
        Me.imgConfigureCurve = New Resco.Controls.OutlookControls.ImageButton
        Me.Label26 = New System.Windows.Forms.Label
        Me.pnlCurveConfig = New System.Windows.Forms.Panel
        Me.imgSaveLoadConfig = New Resco.Controls.OutlookControls.ImageButton
        Me.imgStartTest = New Resco.Controls.OutlookControls.ImageButton
        Me.cmdMain = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlDutUpdate = New System.Windows.Forms.Panel
        Me.pgbConfigureDUT = New System.Windows.Forms.ProgressBar
        Me.Label17 = New System.Windows.Forms.Label
        Me.pnlCurveGraph.SuspendLayout()
        Me.pnlLoadCurveTriggerDelay.SuspendLayout()
        Me.pnlActivate.SuspendLayout()
        Me.pnlDeactivate.SuspendLayout()
        Me.pnlSetBRIRODOR.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.pnlConfig.SuspendLayout()
        Me.pnlStepLoads.SuspendLayout()
        Me.pnlTableLoads.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.pnlMultiplePower.SuspendLayout()
        Me.pnlMultiPowerList.SuspendLayout()
        Me.pnlMultiPowerSteps.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.pnlFilterSpeed.SuspendLayout()
        Me.pnlInputRange.SuspendLayout()
        Me.pnlInputMode.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.pnlDutControl.SuspendLayout()
        Me.pnlDutSetupModel.SuspendLayout()
        Me.pnlDutSetupManual.SuspendLayout()
        Me.pnlCurveMenu.SuspendLayout()
        Me.pnlCurveConfig.SuspendLayout()
        Me.pnlDutUpdate.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlCurveGraph
        '
        Me.pnlCurveGraph.Controls.Add(Me.pnlLoadCurveTriggerDelay)
        Me.pnlCurveGraph.Controls.Add(Me.DataGrid1)
        Me.pnlCurveGraph.Controls.Add(Me.lblFileName)
        Me.pnlCurveGraph.Controls.Add(Me.PictureBox1)
        Me.pnlCurveGraph.Controls.Add(Me.Label21)
        Me.pnlCurveGraph.Controls.Add(Me.imgView)
        Me.pnlCurveGraph.Controls.Add(Me.imgSave)
        Me.pnlCurveGraph.Controls.Add(Me.txtResponse)
        Me.pnlCurveGraph.Controls.Add(Me.imgAbort)
        Me.pnlCurveGraph.Controls.Add(Me.pnlActivate)
        Me.pnlCurveGraph.Controls.Add(Me.pnlDeactivate)
        Me.pnlCurveGraph.Controls.Add(Me.pnlSetBRIRODOR)
        Me.pnlCurveGraph.Controls.Add(Me.chtPowerCurve)
        Me.pnlCurveGraph.Location = New System.Drawing.Point(1, 244)
        Me.pnlCurveGraph.Name = "pnlCurveGraph"
        Me.pnlCurveGraph.Size = New System.Drawing.Size(320, 240)
        '
        'pnlLoadCurveTriggerDelay
        '
        Me.pnlLoadCurveTriggerDelay.Controls.Add(Me.lblLoadCurveTriggerDelay)
        Me.pnlLoadCurveTriggerDelay.Controls.Add(Me.Label45)
        Me.pnlLoadCurveTriggerDelay.Controls.Add(Me.Label39)
        Me.pnlLoadCurveTriggerDelay.Location = New System.Drawing.Point(16, 165)
        Me.pnlLoadCurveTriggerDelay.Name = "pnlLoadCurveTriggerDelay"
        Me.pnlLoadCurveTriggerDelay.Size = New System.Drawing.Size(206, 113)
        Me.pnlLoadCurveTriggerDelay.Visible = False
        '
        'lblLoadCurveTriggerDelay
        '
        Me.lblLoadCurveTriggerDelay.Location = New System.Drawing.Point(30, 71)
        Me.lblLoadCurveTriggerDelay.Name = "lblLoadCurveTriggerDelay"
        Me.lblLoadCurveTriggerDelay.Size = New System.Drawing.Size(147, 19)
        Me.lblLoadCurveTriggerDelay.Text = "3 Seconds"
        Me.lblLoadCurveTriggerDelay.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(30, 43)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(147, 19)
        Me.Label45.Text = "Next Trigger In"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Label39.Location = New System.Drawing.Point(22, 10)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(163, 26)
        Me.Label39.Text = "Duty Cycle Delay"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'DataGrid1
        '
        Me.DataGrid1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DataGrid1.Location = New System.Drawing.Point(280, 8)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.Size = New System.Drawing.Size(143, 194)
        Me.DataGrid1.TabIndex = 14
        '
        'lblFileName
        '
        Me.lblFileName.BackColor = System.Drawing.Color.White
        Me.lblFileName.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblFileName.Location = New System.Drawing.Point(2, 0)
        Me.lblFileName.Name = "lblFileName"
        Me.lblFileName.Size = New System.Drawing.Size(313, 16)
        Me.lblFileName.Text = "lblFileName"
        Me.lblFileName.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(9, 50)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(13, 82)
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(96, 180)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(128, 16)
        Me.Label21.Text = "Resistance (Ohms)"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgView
        '
        Me.imgView.AutoTransparent = False
        Me.imgView.BackColor = System.Drawing.Color.Transparent
        Me.imgView.BorderColor = System.Drawing.Color.Empty
        Me.imgView.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.FlatButtonInflate
        Me.imgView.Checked = False
        Me.imgView.FocusedColor = System.Drawing.Color.Empty
        Me.imgView.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgView.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgView.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgView.ImageDefault = CType(resources.GetObject("imgView.ImageDefault"), System.Drawing.Image)
        Me.imgView.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgView.ImagePressed = CType(resources.GetObject("imgView.ImagePressed"), System.Drawing.Image)
        Me.imgView.Location = New System.Drawing.Point(119, 208)
        Me.imgView.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgView.Name = "imgView"
        Me.imgView.PressedBackColor = System.Drawing.Color.Empty
        Me.imgView.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgView.Size = New System.Drawing.Size(83, 27)
        Me.imgView.TabIndex = 28
        Me.imgView.TextDefault = "View Data"
        Me.imgView.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgView.Visible = False
        Me.imgView.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgSave
        '
        Me.imgSave.AutoTransparent = False
        Me.imgSave.BackColor = System.Drawing.Color.Transparent
        Me.imgSave.BorderColor = System.Drawing.Color.Empty
        Me.imgSave.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgSave.Checked = False
        Me.imgSave.FocusedColor = System.Drawing.Color.Empty
        Me.imgSave.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgSave.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgSave.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgSave.ImageDefault = CType(resources.GetObject("imgSave.ImageDefault"), System.Drawing.Image)
        Me.imgSave.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgSave.ImagePressed = CType(resources.GetObject("imgSave.ImagePressed"), System.Drawing.Image)
        Me.imgSave.Location = New System.Drawing.Point(16, 208)
        Me.imgSave.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgSave.Name = "imgSave"
        Me.imgSave.PressedBackColor = System.Drawing.Color.Empty
        Me.imgSave.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgSave.Size = New System.Drawing.Size(83, 27)
        Me.imgSave.TabIndex = 27
        Me.imgSave.TextDefault = "Save Data"
        Me.imgSave.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgSave.Visible = False
        Me.imgSave.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'txtResponse
        '
        Me.txtResponse.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtResponse.Location = New System.Drawing.Point(0, 204)
        Me.txtResponse.Multiline = True
        Me.txtResponse.Name = "txtResponse"
        Me.txtResponse.ReadOnly = True
        Me.txtResponse.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtResponse.Size = New System.Drawing.Size(217, 36)
        Me.txtResponse.TabIndex = 9
        '
        'imgAbort
        '
        Me.imgAbort.AutoTransparent = False
        Me.imgAbort.BackColor = System.Drawing.Color.Transparent
        Me.imgAbort.BorderColor = System.Drawing.Color.Empty
        Me.imgAbort.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgAbort.Checked = False
        Me.imgAbort.FocusedColor = System.Drawing.Color.Empty
        Me.imgAbort.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgAbort.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgAbort.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgAbort.ImageDefault = CType(resources.GetObject("imgAbort.ImageDefault"), System.Drawing.Image)
        Me.imgAbort.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgAbort.ImagePressed = CType(resources.GetObject("imgAbort.ImagePressed"), System.Drawing.Image)
        Me.imgAbort.Location = New System.Drawing.Point(224, 208)
        Me.imgAbort.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgAbort.Name = "imgAbort"
        Me.imgAbort.PressedBackColor = System.Drawing.Color.Empty
        Me.imgAbort.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgAbort.Size = New System.Drawing.Size(83, 27)
        Me.imgAbort.TabIndex = 26
        Me.imgAbort.TextDefault = "Abort"
        Me.imgAbort.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgAbort.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlActivate
        '
        Me.pnlActivate.BackColor = System.Drawing.Color.Green
        Me.pnlActivate.Controls.Add(Me.Label18)
        Me.pnlActivate.Controls.Add(Me.lblPowerSetting)
        Me.pnlActivate.Controls.Add(Me.label20)
        Me.pnlActivate.Location = New System.Drawing.Point(19, 138)
        Me.pnlActivate.Name = "pnlActivate"
        Me.pnlActivate.Size = New System.Drawing.Size(206, 111)
        Me.pnlActivate.Visible = False
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Green
        Me.Label18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(11, 77)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(185, 22)
        Me.Label18.Text = "Activate when ready."
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPowerSetting
        '
        Me.lblPowerSetting.BackColor = System.Drawing.Color.Green
        Me.lblPowerSetting.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblPowerSetting.ForeColor = System.Drawing.Color.White
        Me.lblPowerSetting.Location = New System.Drawing.Point(23, 46)
        Me.lblPowerSetting.Name = "lblPowerSetting"
        Me.lblPowerSetting.Size = New System.Drawing.Size(160, 21)
        Me.lblPowerSetting.Text = "300"
        Me.lblPowerSetting.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'label20
        '
        Me.label20.BackColor = System.Drawing.Color.Green
        Me.label20.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.label20.ForeColor = System.Drawing.Color.White
        Me.label20.Location = New System.Drawing.Point(24, 16)
        Me.label20.Name = "label20"
        Me.label20.Size = New System.Drawing.Size(159, 21)
        Me.label20.Text = "Set Generator to "
        Me.label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlDeactivate
        '
        Me.pnlDeactivate.BackColor = System.Drawing.Color.Red
        Me.pnlDeactivate.Controls.Add(Me.Label19)
        Me.pnlDeactivate.Controls.Add(Me.Label23)
        Me.pnlDeactivate.Location = New System.Drawing.Point(257, 12)
        Me.pnlDeactivate.Name = "pnlDeactivate"
        Me.pnlDeactivate.Size = New System.Drawing.Size(206, 111)
        Me.pnlDeactivate.Visible = False
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Red
        Me.Label19.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(9, 46)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(185, 45)
        Me.Label19.Text = "Deactivate Generator to Proceed."
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Red
        Me.Label23.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(24, 16)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(159, 21)
        Me.Label23.Text = "Reading Taken"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlSetBRIRODOR
        '
        Me.pnlSetBRIRODOR.BackColor = System.Drawing.Color.Blue
        Me.pnlSetBRIRODOR.Controls.Add(Me.imgContinue)
        Me.pnlSetBRIRODOR.Controls.Add(Me.lblSetPower)
        Me.pnlSetBRIRODOR.Controls.Add(Me.Label24)
        Me.pnlSetBRIRODOR.Location = New System.Drawing.Point(68, 37)
        Me.pnlSetBRIRODOR.Name = "pnlSetBRIRODOR"
        Me.pnlSetBRIRODOR.Size = New System.Drawing.Size(206, 111)
        Me.pnlSetBRIRODOR.Visible = False
        '
        'imgContinue
        '
        Me.imgContinue.AutoTransparent = False
        Me.imgContinue.BackColor = System.Drawing.Color.Transparent
        Me.imgContinue.BorderColor = System.Drawing.Color.DarkGray
        Me.imgContinue.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgContinue.Checked = False
        Me.imgContinue.FocusedColor = System.Drawing.Color.Empty
        Me.imgContinue.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.imgContinue.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.imgContinue.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgContinue.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgContinue.ImageDefault = CType(resources.GetObject("imgContinue.ImageDefault"), System.Drawing.Image)
        Me.imgContinue.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgContinue.ImagePressed = CType(resources.GetObject("imgContinue.ImagePressed"), System.Drawing.Image)
        Me.imgContinue.Location = New System.Drawing.Point(53, 75)
        Me.imgContinue.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgContinue.Name = "imgContinue"
        Me.imgContinue.PressedBackColor = System.Drawing.Color.Empty
        Me.imgContinue.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgContinue.Size = New System.Drawing.Size(100, 27)
        Me.imgContinue.TabIndex = 13
        Me.imgContinue.Tag = "9"
        Me.imgContinue.TextDefault = "Start Test"
        Me.imgContinue.TextLocation = New System.Drawing.Point(-1, 4)
        Me.imgContinue.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'lblSetPower
        '
        Me.lblSetPower.BackColor = System.Drawing.Color.Blue
        Me.lblSetPower.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSetPower.ForeColor = System.Drawing.Color.White
        Me.lblSetPower.Location = New System.Drawing.Point(21, 46)
        Me.lblSetPower.Name = "lblSetPower"
        Me.lblSetPower.Size = New System.Drawing.Size(164, 21)
        Me.lblSetPower.Text = "0.0"
        Me.lblSetPower.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Blue
        Me.Label24.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(24, 16)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(159, 21)
        Me.Label24.Text = "Set Generator to "
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'chtPowerCurve
        '
        Me.chtPowerCurve.BackColor = System.Drawing.Color.White
        Me.chtPowerCurve.BarChart.MainAxis.CrossingValue = 1.0R
        Me.chtPowerCurve.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.chtPowerCurve.CandleStickChart.MainAxis.CrossingValue = 0.5R
        Me.chtPowerCurve.ChartType = Resco.Controls.CompactChart.ChartType.Line
        Me.chtPowerCurve.GradientBackColor = New Resco.Controls.CompactChart.GradientColor(System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer)), Resco.Controls.CompactChart.FillDirection.Vertical)
        Me.chtPowerCurve.LineChart.MainAxis.AxisComputation = Resco.Controls.CompactChart.AxisComputation.Manual
        Me.chtPowerCurve.LineChart.MainAxis.FormatString = "{0}"
        Me.chtPowerCurve.LineChart.MainAxis.Maximum = 2500.0R
        Me.chtPowerCurve.LineChart.MainAxis.Unit = 500.0R
        Me.chtPowerCurve.LineChart.MarkerStyle = CType((-1), Resco.Controls.CompactChart.MarkerStyle)
        Me.chtPowerCurve.LineChart.PrimaryAxis.AxisComputation = Resco.Controls.CompactChart.AxisComputation.Manual
        Me.chtPowerCurve.LineChart.PrimaryAxis.FormatString = "{0}"
        Me.chtPowerCurve.LineChart.PrimaryAxis.Maximum = 300.0R
        Me.chtPowerCurve.LineChart.PrimaryAxis.Unit = 50.0R
        Me.chtPowerCurve.LineChart.XSeriesName = "Power"
        Me.chtPowerCurve.Location = New System.Drawing.Point(5, 4)
        Me.chtPowerCurve.Margin = MarginPadding3
        Me.chtPowerCurve.Name = "chtPowerCurve"
        SeriesByColumn1.ColumnName = "Load"
        SeriesByColumn1.DisplayType = Resco.Controls.CompactChart.SeriesDisplay.Line
        SeriesByColumn1.Name = "Power"
        SeriesByColumn2.ColumnName = "Power"
        SeriesByColumn2.Name = "Reading"
        Me.chtPowerCurve.Series.Add(SeriesByColumn1)
        Me.chtPowerCurve.Series.Add(SeriesByColumn2)
        Me.chtPowerCurve.Size = New System.Drawing.Size(310, 194)
        Me.chtPowerCurve.TabIndex = 15
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.TabControl1.Location = New System.Drawing.Point(-2, 1)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(324, 194)
        Me.TabControl1.TabIndex = 14
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.pnlConfig)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(316, 165)
        Me.TabPage1.Text = "       Setup Loads"
        '
        'pnlConfig
        '
        Me.pnlConfig.Controls.Add(Me.pnlStepLoads)
        Me.pnlConfig.Controls.Add(Me.pnlTableLoads)
        Me.pnlConfig.Controls.Add(Me.optTableLoads)
        Me.pnlConfig.Controls.Add(Me.optStepLoads)
        Me.pnlConfig.Location = New System.Drawing.Point(3, 7)
        Me.pnlConfig.Name = "pnlConfig"
        Me.pnlConfig.Size = New System.Drawing.Size(320, 240)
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
        Me.pnlStepLoads.Location = New System.Drawing.Point(3, 62)
        Me.pnlStepLoads.Name = "pnlStepLoads"
        Me.pnlStepLoads.Size = New System.Drawing.Size(301, 126)
        '
        'imgStepNum
        '
        Me.imgStepNum.AutoTransparent = False
        Me.imgStepNum.BackColor = System.Drawing.Color.Transparent
        Me.imgStepNum.BorderColor = System.Drawing.Color.Empty
        Me.imgStepNum.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgStepNum.Checked = False
        Me.imgStepNum.FocusedColor = System.Drawing.Color.Empty
        Me.imgStepNum.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgStepNum.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgStepNum.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgStepNum.ImageDefault = CType(resources.GetObject("imgStepNum.ImageDefault"), System.Drawing.Image)
        Me.imgStepNum.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgStepNum.ImagePressed = CType(resources.GetObject("imgStepNum.ImagePressed"), System.Drawing.Image)
        Me.imgStepNum.Location = New System.Drawing.Point(45, 96)
        Me.imgStepNum.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgStepNum.Name = "imgStepNum"
        Me.imgStepNum.PressedBackColor = System.Drawing.Color.Empty
        Me.imgStepNum.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgStepNum.Size = New System.Drawing.Size(83, 27)
        Me.imgStepNum.TabIndex = 22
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
        Me.imgStepOhms.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgStepOhms.Checked = False
        Me.imgStepOhms.FocusedColor = System.Drawing.Color.Empty
        Me.imgStepOhms.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgStepOhms.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgStepOhms.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgStepOhms.ImageDefault = CType(resources.GetObject("imgStepOhms.ImageDefault"), System.Drawing.Image)
        Me.imgStepOhms.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgStepOhms.ImagePressed = CType(resources.GetObject("imgStepOhms.ImagePressed"), System.Drawing.Image)
        Me.imgStepOhms.Location = New System.Drawing.Point(135, 66)
        Me.imgStepOhms.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgStepOhms.Name = "imgStepOhms"
        Me.imgStepOhms.PressedBackColor = System.Drawing.Color.Empty
        Me.imgStepOhms.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgStepOhms.Size = New System.Drawing.Size(83, 27)
        Me.imgStepOhms.TabIndex = 21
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
        Me.imgLastLoad.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgLastLoad.Checked = False
        Me.imgLastLoad.FocusedColor = System.Drawing.Color.Empty
        Me.imgLastLoad.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLastLoad.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgLastLoad.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgLastLoad.ImageDefault = CType(resources.GetObject("imgLastLoad.ImageDefault"), System.Drawing.Image)
        Me.imgLastLoad.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLastLoad.ImagePressed = CType(resources.GetObject("imgLastLoad.ImagePressed"), System.Drawing.Image)
        Me.imgLastLoad.Location = New System.Drawing.Point(135, 38)
        Me.imgLastLoad.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLastLoad.Name = "imgLastLoad"
        Me.imgLastLoad.PressedBackColor = System.Drawing.Color.Empty
        Me.imgLastLoad.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgLastLoad.Size = New System.Drawing.Size(83, 27)
        Me.imgLastLoad.TabIndex = 20
        Me.imgLastLoad.Tag = "Enter Last Load in Sequence"
        Me.imgLastLoad.TextDefault = "6400"
        Me.imgLastLoad.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgLastLoad.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgFirstLoad
        '
        Me.imgFirstLoad.AutoTransparent = False
        Me.imgFirstLoad.BackColor = System.Drawing.Color.Transparent
        Me.imgFirstLoad.BorderColor = System.Drawing.Color.Empty
        Me.imgFirstLoad.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgFirstLoad.Checked = False
        Me.imgFirstLoad.FocusedColor = System.Drawing.Color.Empty
        Me.imgFirstLoad.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgFirstLoad.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgFirstLoad.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgFirstLoad.ImageDefault = CType(resources.GetObject("imgFirstLoad.ImageDefault"), System.Drawing.Image)
        Me.imgFirstLoad.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgFirstLoad.ImagePressed = CType(resources.GetObject("imgFirstLoad.ImagePressed"), System.Drawing.Image)
        Me.imgFirstLoad.Location = New System.Drawing.Point(135, 10)
        Me.imgFirstLoad.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgFirstLoad.Name = "imgFirstLoad"
        Me.imgFirstLoad.PressedBackColor = System.Drawing.Color.Empty
        Me.imgFirstLoad.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgFirstLoad.Size = New System.Drawing.Size(83, 27)
        Me.imgFirstLoad.TabIndex = 19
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
        Me.optStepByNum.TabStop = False
        '
        'optStepByOhms
        '
        Me.optStepByOhms.Checked = True
        Me.optStepByOhms.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optStepByOhms.Location = New System.Drawing.Point(21, 66)
        Me.optStepByOhms.Name = "optStepByOhms"
        Me.optStepByOhms.Size = New System.Drawing.Size(130, 27)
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
        Me.pnlTableLoads.Controls.Add(Me.Label8)
        Me.pnlTableLoads.Controls.Add(Me.imgDeleteLoad)
        Me.pnlTableLoads.Controls.Add(Me.imgClearList)
        Me.pnlTableLoads.Controls.Add(Me.imgAddLoad)
        Me.pnlTableLoads.Controls.Add(Me.imgSaveList)
        Me.pnlTableLoads.Controls.Add(Me.imgLoadList)
        Me.pnlTableLoads.Controls.Add(Me.lstLoadList)
        Me.pnlTableLoads.Location = New System.Drawing.Point(92, 33)
        Me.pnlTableLoads.Name = "pnlTableLoads"
        Me.pnlTableLoads.Size = New System.Drawing.Size(301, 138)
        '
        'lblStepLoadFilename
        '
        Me.lblStepLoadFilename.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.lblStepLoadFilename.Location = New System.Drawing.Point(97, 3)
        Me.lblStepLoadFilename.Name = "lblStepLoadFilename"
        Me.lblStepLoadFilename.Size = New System.Drawing.Size(202, 14)
        Me.lblStepLoadFilename.Text = "Default"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label8.Location = New System.Drawing.Point(7, 3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(83, 17)
        Me.Label8.Text = "List Filename:"
        '
        'imgDeleteLoad
        '
        Me.imgDeleteLoad.AutoTransparent = False
        Me.imgDeleteLoad.BackColor = System.Drawing.Color.Transparent
        Me.imgDeleteLoad.BorderColor = System.Drawing.Color.Empty
        Me.imgDeleteLoad.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgDeleteLoad.Checked = False
        Me.imgDeleteLoad.FocusedColor = System.Drawing.Color.Empty
        Me.imgDeleteLoad.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgDeleteLoad.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgDeleteLoad.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgDeleteLoad.ImageDefault = CType(resources.GetObject("imgDeleteLoad.ImageDefault"), System.Drawing.Image)
        Me.imgDeleteLoad.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgDeleteLoad.ImagePressed = CType(resources.GetObject("imgDeleteLoad.ImagePressed"), System.Drawing.Image)
        Me.imgDeleteLoad.Location = New System.Drawing.Point(217, 85)
        Me.imgDeleteLoad.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgDeleteLoad.Name = "imgDeleteLoad"
        Me.imgDeleteLoad.PressedBackColor = System.Drawing.Color.Empty
        Me.imgDeleteLoad.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgDeleteLoad.Size = New System.Drawing.Size(83, 27)
        Me.imgDeleteLoad.TabIndex = 20
        Me.imgDeleteLoad.TextDefault = "Delete Load"
        Me.imgDeleteLoad.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgDeleteLoad.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgClearList
        '
        Me.imgClearList.AutoTransparent = False
        Me.imgClearList.BackColor = System.Drawing.Color.Transparent
        Me.imgClearList.BorderColor = System.Drawing.Color.Empty
        Me.imgClearList.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgClearList.Checked = False
        Me.imgClearList.FocusedColor = System.Drawing.Color.Empty
        Me.imgClearList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgClearList.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgClearList.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgClearList.ImageDefault = CType(resources.GetObject("imgClearList.ImageDefault"), System.Drawing.Image)
        Me.imgClearList.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgClearList.ImagePressed = CType(resources.GetObject("imgClearList.ImagePressed"), System.Drawing.Image)
        Me.imgClearList.Location = New System.Drawing.Point(10, 101)
        Me.imgClearList.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgClearList.Name = "imgClearList"
        Me.imgClearList.PressedBackColor = System.Drawing.Color.Empty
        Me.imgClearList.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgClearList.Size = New System.Drawing.Size(83, 27)
        Me.imgClearList.TabIndex = 17
        Me.imgClearList.TextDefault = "Clear List"
        Me.imgClearList.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgClearList.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgAddLoad
        '
        Me.imgAddLoad.AutoTransparent = False
        Me.imgAddLoad.BackColor = System.Drawing.Color.Transparent
        Me.imgAddLoad.BorderColor = System.Drawing.Color.Empty
        Me.imgAddLoad.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgAddLoad.Checked = False
        Me.imgAddLoad.FocusedColor = System.Drawing.Color.Empty
        Me.imgAddLoad.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgAddLoad.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgAddLoad.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgAddLoad.ImageDefault = CType(resources.GetObject("imgAddLoad.ImageDefault"), System.Drawing.Image)
        Me.imgAddLoad.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgAddLoad.ImagePressed = CType(resources.GetObject("imgAddLoad.ImagePressed"), System.Drawing.Image)
        Me.imgAddLoad.Location = New System.Drawing.Point(217, 30)
        Me.imgAddLoad.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgAddLoad.Name = "imgAddLoad"
        Me.imgAddLoad.PressedBackColor = System.Drawing.Color.Empty
        Me.imgAddLoad.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgAddLoad.Size = New System.Drawing.Size(83, 27)
        Me.imgAddLoad.TabIndex = 19
        Me.imgAddLoad.TextDefault = "Add Load"
        Me.imgAddLoad.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgAddLoad.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgSaveList
        '
        Me.imgSaveList.AutoTransparent = False
        Me.imgSaveList.BackColor = System.Drawing.Color.Transparent
        Me.imgSaveList.BorderColor = System.Drawing.Color.Empty
        Me.imgSaveList.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.FlatButtonInflate
        Me.imgSaveList.Checked = False
        Me.imgSaveList.FocusedColor = System.Drawing.Color.Empty
        Me.imgSaveList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgSaveList.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgSaveList.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgSaveList.ImageDefault = CType(resources.GetObject("imgSaveList.ImageDefault"), System.Drawing.Image)
        Me.imgSaveList.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgSaveList.ImagePressed = CType(resources.GetObject("imgSaveList.ImagePressed"), System.Drawing.Image)
        Me.imgSaveList.Location = New System.Drawing.Point(10, 64)
        Me.imgSaveList.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgSaveList.Name = "imgSaveList"
        Me.imgSaveList.PressedBackColor = System.Drawing.Color.Empty
        Me.imgSaveList.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgSaveList.Size = New System.Drawing.Size(83, 27)
        Me.imgSaveList.TabIndex = 16
        Me.imgSaveList.TextDefault = "Save List"
        Me.imgSaveList.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgSaveList.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgLoadList
        '
        Me.imgLoadList.AutoTransparent = False
        Me.imgLoadList.BackColor = System.Drawing.Color.Transparent
        Me.imgLoadList.BorderColor = System.Drawing.Color.Empty
        Me.imgLoadList.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.FlatButtonInflate
        Me.imgLoadList.Checked = False
        Me.imgLoadList.FocusedColor = System.Drawing.Color.Empty
        Me.imgLoadList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoadList.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgLoadList.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgLoadList.ImageDefault = CType(resources.GetObject("imgLoadList.ImageDefault"), System.Drawing.Image)
        Me.imgLoadList.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoadList.ImagePressed = CType(resources.GetObject("imgLoadList.ImagePressed"), System.Drawing.Image)
        Me.imgLoadList.Location = New System.Drawing.Point(10, 25)
        Me.imgLoadList.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoadList.Name = "imgLoadList"
        Me.imgLoadList.PressedBackColor = System.Drawing.Color.Empty
        Me.imgLoadList.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgLoadList.Size = New System.Drawing.Size(83, 27)
        Me.imgLoadList.TabIndex = 15
        Me.imgLoadList.TextDefault = "Open List"
        Me.imgLoadList.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgLoadList.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'lstLoadList
        '
        Me.lstLoadList.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lstLoadList.Items.Add("50")
        Me.lstLoadList.Items.Add("100")
        Me.lstLoadList.Items.Add("150")
        Me.lstLoadList.Items.Add("200")
        Me.lstLoadList.Items.Add("250")
        Me.lstLoadList.Items.Add("300")
        Me.lstLoadList.Items.Add("350")
        Me.lstLoadList.Items.Add("400")
        Me.lstLoadList.Items.Add("450")
        Me.lstLoadList.Items.Add("500")
        Me.lstLoadList.Items.Add("550")
        Me.lstLoadList.Items.Add("600")
        Me.lstLoadList.Items.Add("650")
        Me.lstLoadList.Items.Add("700")
        Me.lstLoadList.Items.Add("750")
        Me.lstLoadList.Location = New System.Drawing.Point(103, 20)
        Me.lstLoadList.Name = "lstLoadList"
        Me.lstLoadList.Size = New System.Drawing.Size(103, 122)
        Me.lstLoadList.TabIndex = 1
        '
        'optTableLoads
        '
        Me.optTableLoads.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optTableLoads.Location = New System.Drawing.Point(168, 1)
        Me.optTableLoads.Name = "optTableLoads"
        Me.optTableLoads.Size = New System.Drawing.Size(146, 25)
        Me.optTableLoads.TabIndex = 2
        Me.optTableLoads.TabStop = False
        Me.optTableLoads.Text = "List Based Loads"
        '
        'optStepLoads
        '
        Me.optStepLoads.Checked = True
        Me.optStepLoads.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optStepLoads.Location = New System.Drawing.Point(11, 1)
        Me.optStepLoads.Name = "optStepLoads"
        Me.optStepLoads.Size = New System.Drawing.Size(151, 25)
        Me.optStepLoads.TabIndex = 1
        Me.optStepLoads.Text = "Step Based Loads"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TabControl2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(316, 165)
        Me.TabPage2.Text = "Setup Power"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.TabControl2.Location = New System.Drawing.Point(-2, 2)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(319, 167)
        Me.TabControl2.TabIndex = 7
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.optPowerAmps)
        Me.TabPage4.Controls.Add(Me.optPowerWatts)
        Me.TabPage4.Controls.Add(Me.imgSinglePower)
        Me.TabPage4.Controls.Add(Me.Label14)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(311, 138)
        Me.TabPage4.Text = "Single Power Level"
        '
        'optPowerAmps
        '
        Me.optPowerAmps.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optPowerAmps.Location = New System.Drawing.Point(219, 116)
        Me.optPowerAmps.Name = "optPowerAmps"
        Me.optPowerAmps.Size = New System.Drawing.Size(89, 19)
        Me.optPowerAmps.TabIndex = 26
        Me.optPowerAmps.TabStop = False
        Me.optPowerAmps.Text = "Amps"
        '
        'optPowerWatts
        '
        Me.optPowerWatts.Checked = True
        Me.optPowerWatts.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optPowerWatts.Location = New System.Drawing.Point(31, 116)
        Me.optPowerWatts.Name = "optPowerWatts"
        Me.optPowerWatts.Size = New System.Drawing.Size(89, 19)
        Me.optPowerWatts.TabIndex = 25
        Me.optPowerWatts.TabStop = False
        Me.optPowerWatts.Text = "Watts"
        '
        'imgSinglePower
        '
        Me.imgSinglePower.AutoTransparent = False
        Me.imgSinglePower.BackColor = System.Drawing.Color.Transparent
        Me.imgSinglePower.BorderColor = System.Drawing.Color.Empty
        Me.imgSinglePower.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgSinglePower.Checked = False
        Me.imgSinglePower.FocusedColor = System.Drawing.Color.Empty
        Me.imgSinglePower.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold)
        Me.imgSinglePower.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgSinglePower.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgSinglePower.ImageDefault = CType(resources.GetObject("imgSinglePower.ImageDefault"), System.Drawing.Image)
        Me.imgSinglePower.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgSinglePower.ImagePressed = CType(resources.GetObject("imgSinglePower.ImagePressed"), System.Drawing.Image)
        Me.imgSinglePower.Location = New System.Drawing.Point(54, 34)
        Me.imgSinglePower.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgSinglePower.Name = "imgSinglePower"
        Me.imgSinglePower.PressedBackColor = System.Drawing.Color.Empty
        Me.imgSinglePower.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgSinglePower.Size = New System.Drawing.Size(203, 76)
        Me.imgSinglePower.TabIndex = 23
        Me.imgSinglePower.Tag = "Enter Load Curve Power Level"
        Me.imgSinglePower.TextDefault = "100"
        Me.imgSinglePower.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgSinglePower.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(31, 5)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(249, 24)
        Me.Label14.Text = "Enter DUT Power Setting"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.pnlMultiplePower)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(311, 138)
        Me.TabPage5.Text = "Multiple Power Levels"
        '
        'pnlMultiplePower
        '
        Me.pnlMultiplePower.Controls.Add(Me.pnlMultiPowerList)
        Me.pnlMultiplePower.Controls.Add(Me.pnlMultiPowerSteps)
        Me.pnlMultiplePower.Controls.Add(Me.optListPower)
        Me.pnlMultiplePower.Controls.Add(Me.optStepPower)
        Me.pnlMultiplePower.Location = New System.Drawing.Point(0, -3)
        Me.pnlMultiplePower.Name = "pnlMultiplePower"
        Me.pnlMultiplePower.Size = New System.Drawing.Size(308, 135)
        '
        'pnlMultiPowerList
        '
        Me.pnlMultiPowerList.Controls.Add(Me.lblStepPowerFilename)
        Me.pnlMultiPowerList.Controls.Add(Me.Label25)
        Me.pnlMultiPowerList.Controls.Add(Me.imgMultiPowerDelete)
        Me.pnlMultiPowerList.Controls.Add(Me.imgMultiPowerClear)
        Me.pnlMultiPowerList.Controls.Add(Me.imgMultiPowerAdd)
        Me.pnlMultiPowerList.Controls.Add(Me.imgMultiPowerSave)
        Me.pnlMultiPowerList.Controls.Add(Me.imgMultiPowerOpen)
        Me.pnlMultiPowerList.Controls.Add(Me.lstPowerList)
        Me.pnlMultiPowerList.Location = New System.Drawing.Point(57, 29)
        Me.pnlMultiPowerList.Name = "pnlMultiPowerList"
        Me.pnlMultiPowerList.Size = New System.Drawing.Size(301, 114)
        Me.pnlMultiPowerList.Visible = False
        '
        'lblStepPowerFilename
        '
        Me.lblStepPowerFilename.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.lblStepPowerFilename.Location = New System.Drawing.Point(156, 6)
        Me.lblStepPowerFilename.Name = "lblStepPowerFilename"
        Me.lblStepPowerFilename.Size = New System.Drawing.Size(142, 18)
        Me.lblStepPowerFilename.Text = "Default"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label25.Location = New System.Drawing.Point(97, 6)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(63, 18)
        Me.Label25.Text = "Filename:"
        '
        'imgMultiPowerDelete
        '
        Me.imgMultiPowerDelete.AutoTransparent = False
        Me.imgMultiPowerDelete.BackColor = System.Drawing.Color.Transparent
        Me.imgMultiPowerDelete.BorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerDelete.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgMultiPowerDelete.Checked = False
        Me.imgMultiPowerDelete.FocusedColor = System.Drawing.Color.Empty
        Me.imgMultiPowerDelete.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMultiPowerDelete.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMultiPowerDelete.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMultiPowerDelete.ImageDefault = CType(resources.GetObject("imgMultiPowerDelete.ImageDefault"), System.Drawing.Image)
        Me.imgMultiPowerDelete.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMultiPowerDelete.ImagePressed = CType(resources.GetObject("imgMultiPowerDelete.ImagePressed"), System.Drawing.Image)
        Me.imgMultiPowerDelete.Location = New System.Drawing.Point(211, 82)
        Me.imgMultiPowerDelete.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMultiPowerDelete.Name = "imgMultiPowerDelete"
        Me.imgMultiPowerDelete.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMultiPowerDelete.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerDelete.Size = New System.Drawing.Size(83, 27)
        Me.imgMultiPowerDelete.TabIndex = 25
        Me.imgMultiPowerDelete.TextDefault = "Delete Power"
        Me.imgMultiPowerDelete.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgMultiPowerDelete.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMultiPowerClear
        '
        Me.imgMultiPowerClear.AutoTransparent = False
        Me.imgMultiPowerClear.BackColor = System.Drawing.Color.Transparent
        Me.imgMultiPowerClear.BorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerClear.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgMultiPowerClear.Checked = False
        Me.imgMultiPowerClear.FocusedColor = System.Drawing.Color.Empty
        Me.imgMultiPowerClear.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMultiPowerClear.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMultiPowerClear.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMultiPowerClear.ImageDefault = CType(resources.GetObject("imgMultiPowerClear.ImageDefault"), System.Drawing.Image)
        Me.imgMultiPowerClear.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMultiPowerClear.ImagePressed = CType(resources.GetObject("imgMultiPowerClear.ImagePressed"), System.Drawing.Image)
        Me.imgMultiPowerClear.Location = New System.Drawing.Point(5, 82)
        Me.imgMultiPowerClear.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMultiPowerClear.Name = "imgMultiPowerClear"
        Me.imgMultiPowerClear.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMultiPowerClear.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerClear.Size = New System.Drawing.Size(83, 27)
        Me.imgMultiPowerClear.TabIndex = 23
        Me.imgMultiPowerClear.TextDefault = "Clear List"
        Me.imgMultiPowerClear.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgMultiPowerClear.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMultiPowerAdd
        '
        Me.imgMultiPowerAdd.AutoTransparent = False
        Me.imgMultiPowerAdd.BackColor = System.Drawing.Color.Transparent
        Me.imgMultiPowerAdd.BorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerAdd.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgMultiPowerAdd.Checked = False
        Me.imgMultiPowerAdd.FocusedColor = System.Drawing.Color.Empty
        Me.imgMultiPowerAdd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMultiPowerAdd.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMultiPowerAdd.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMultiPowerAdd.ImageDefault = CType(resources.GetObject("imgMultiPowerAdd.ImageDefault"), System.Drawing.Image)
        Me.imgMultiPowerAdd.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMultiPowerAdd.ImagePressed = CType(resources.GetObject("imgMultiPowerAdd.ImagePressed"), System.Drawing.Image)
        Me.imgMultiPowerAdd.Location = New System.Drawing.Point(211, 27)
        Me.imgMultiPowerAdd.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMultiPowerAdd.Name = "imgMultiPowerAdd"
        Me.imgMultiPowerAdd.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMultiPowerAdd.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerAdd.Size = New System.Drawing.Size(83, 27)
        Me.imgMultiPowerAdd.TabIndex = 24
        Me.imgMultiPowerAdd.TextDefault = "Add Power"
        Me.imgMultiPowerAdd.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgMultiPowerAdd.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMultiPowerSave
        '
        Me.imgMultiPowerSave.AutoTransparent = False
        Me.imgMultiPowerSave.BackColor = System.Drawing.Color.Transparent
        Me.imgMultiPowerSave.BorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerSave.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.FlatButtonInflate
        Me.imgMultiPowerSave.Checked = False
        Me.imgMultiPowerSave.FocusedColor = System.Drawing.Color.Empty
        Me.imgMultiPowerSave.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMultiPowerSave.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMultiPowerSave.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMultiPowerSave.ImageDefault = CType(resources.GetObject("imgMultiPowerSave.ImageDefault"), System.Drawing.Image)
        Me.imgMultiPowerSave.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMultiPowerSave.ImagePressed = CType(resources.GetObject("imgMultiPowerSave.ImagePressed"), System.Drawing.Image)
        Me.imgMultiPowerSave.Location = New System.Drawing.Point(5, 45)
        Me.imgMultiPowerSave.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMultiPowerSave.Name = "imgMultiPowerSave"
        Me.imgMultiPowerSave.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMultiPowerSave.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerSave.Size = New System.Drawing.Size(83, 27)
        Me.imgMultiPowerSave.TabIndex = 22
        Me.imgMultiPowerSave.TextDefault = "Save List"
        Me.imgMultiPowerSave.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgMultiPowerSave.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMultiPowerOpen
        '
        Me.imgMultiPowerOpen.AutoTransparent = False
        Me.imgMultiPowerOpen.BackColor = System.Drawing.Color.Transparent
        Me.imgMultiPowerOpen.BorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerOpen.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.FlatButtonInflate
        Me.imgMultiPowerOpen.Checked = False
        Me.imgMultiPowerOpen.FocusedColor = System.Drawing.Color.Empty
        Me.imgMultiPowerOpen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMultiPowerOpen.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMultiPowerOpen.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMultiPowerOpen.ImageDefault = CType(resources.GetObject("imgMultiPowerOpen.ImageDefault"), System.Drawing.Image)
        Me.imgMultiPowerOpen.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMultiPowerOpen.ImagePressed = CType(resources.GetObject("imgMultiPowerOpen.ImagePressed"), System.Drawing.Image)
        Me.imgMultiPowerOpen.Location = New System.Drawing.Point(5, 6)
        Me.imgMultiPowerOpen.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMultiPowerOpen.Name = "imgMultiPowerOpen"
        Me.imgMultiPowerOpen.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMultiPowerOpen.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerOpen.Size = New System.Drawing.Size(83, 27)
        Me.imgMultiPowerOpen.TabIndex = 21
        Me.imgMultiPowerOpen.TextDefault = "Open List"
        Me.imgMultiPowerOpen.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgMultiPowerOpen.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'lstPowerList
        '
        Me.lstPowerList.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lstPowerList.Items.Add("10")
        Me.lstPowerList.Items.Add("50")
        Me.lstPowerList.Items.Add("150")
        Me.lstPowerList.Items.Add("200")
        Me.lstPowerList.Items.Add("300")
        Me.lstPowerList.Location = New System.Drawing.Point(95, 27)
        Me.lstPowerList.Name = "lstPowerList"
        Me.lstPowerList.Size = New System.Drawing.Size(103, 92)
        Me.lstPowerList.TabIndex = 1
        '
        'pnlMultiPowerSteps
        '
        Me.pnlMultiPowerSteps.Controls.Add(Me.imgMultiPowerStepNum)
        Me.pnlMultiPowerSteps.Controls.Add(Me.imgMultiPowerStepWatts)
        Me.pnlMultiPowerSteps.Controls.Add(Me.imgMultiPowerEnd)
        Me.pnlMultiPowerSteps.Controls.Add(Me.imgMultiPowerStart)
        Me.pnlMultiPowerSteps.Controls.Add(Me.Label1)
        Me.pnlMultiPowerSteps.Controls.Add(Me.Label9)
        Me.pnlMultiPowerSteps.Controls.Add(Me.Label10)
        Me.pnlMultiPowerSteps.Controls.Add(Me.Label11)
        Me.pnlMultiPowerSteps.Controls.Add(Me.optPowerByStep)
        Me.pnlMultiPowerSteps.Controls.Add(Me.optPowerByWatts)
        Me.pnlMultiPowerSteps.Controls.Add(Me.Label12)
        Me.pnlMultiPowerSteps.Controls.Add(Me.Label13)
        Me.pnlMultiPowerSteps.Location = New System.Drawing.Point(17, 44)
        Me.pnlMultiPowerSteps.Name = "pnlMultiPowerSteps"
        Me.pnlMultiPowerSteps.Size = New System.Drawing.Size(301, 118)
        Me.pnlMultiPowerSteps.Visible = False
        '
        'imgMultiPowerStepNum
        '
        Me.imgMultiPowerStepNum.AutoTransparent = False
        Me.imgMultiPowerStepNum.BackColor = System.Drawing.Color.Transparent
        Me.imgMultiPowerStepNum.BorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerStepNum.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgMultiPowerStepNum.Checked = False
        Me.imgMultiPowerStepNum.FocusedColor = System.Drawing.Color.Empty
        Me.imgMultiPowerStepNum.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMultiPowerStepNum.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMultiPowerStepNum.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMultiPowerStepNum.ImageDefault = CType(resources.GetObject("imgMultiPowerStepNum.ImageDefault"), System.Drawing.Image)
        Me.imgMultiPowerStepNum.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMultiPowerStepNum.ImagePressed = CType(resources.GetObject("imgMultiPowerStepNum.ImagePressed"), System.Drawing.Image)
        Me.imgMultiPowerStepNum.Location = New System.Drawing.Point(45, 86)
        Me.imgMultiPowerStepNum.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMultiPowerStepNum.Name = "imgMultiPowerStepNum"
        Me.imgMultiPowerStepNum.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMultiPowerStepNum.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerStepNum.Size = New System.Drawing.Size(83, 27)
        Me.imgMultiPowerStepNum.TabIndex = 26
        Me.imgMultiPowerStepNum.Tag = "Enter Total Number of Power Steps"
        Me.imgMultiPowerStepNum.TextDefault = "20"
        Me.imgMultiPowerStepNum.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgMultiPowerStepNum.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMultiPowerStepWatts
        '
        Me.imgMultiPowerStepWatts.AutoTransparent = False
        Me.imgMultiPowerStepWatts.BackColor = System.Drawing.Color.Transparent
        Me.imgMultiPowerStepWatts.BorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerStepWatts.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgMultiPowerStepWatts.Checked = False
        Me.imgMultiPowerStepWatts.FocusedColor = System.Drawing.Color.Empty
        Me.imgMultiPowerStepWatts.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMultiPowerStepWatts.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMultiPowerStepWatts.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMultiPowerStepWatts.ImageDefault = CType(resources.GetObject("imgMultiPowerStepWatts.ImageDefault"), System.Drawing.Image)
        Me.imgMultiPowerStepWatts.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMultiPowerStepWatts.ImagePressed = CType(resources.GetObject("imgMultiPowerStepWatts.ImagePressed"), System.Drawing.Image)
        Me.imgMultiPowerStepWatts.Location = New System.Drawing.Point(135, 58)
        Me.imgMultiPowerStepWatts.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMultiPowerStepWatts.Name = "imgMultiPowerStepWatts"
        Me.imgMultiPowerStepWatts.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMultiPowerStepWatts.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerStepWatts.Size = New System.Drawing.Size(83, 27)
        Me.imgMultiPowerStepWatts.TabIndex = 25
        Me.imgMultiPowerStepWatts.Tag = "Enter Power Step Size"
        Me.imgMultiPowerStepWatts.TextDefault = "50"
        Me.imgMultiPowerStepWatts.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgMultiPowerStepWatts.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMultiPowerEnd
        '
        Me.imgMultiPowerEnd.AutoTransparent = False
        Me.imgMultiPowerEnd.BackColor = System.Drawing.Color.Transparent
        Me.imgMultiPowerEnd.BorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerEnd.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgMultiPowerEnd.Checked = False
        Me.imgMultiPowerEnd.FocusedColor = System.Drawing.Color.Empty
        Me.imgMultiPowerEnd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMultiPowerEnd.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMultiPowerEnd.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMultiPowerEnd.ImageDefault = CType(resources.GetObject("imgMultiPowerEnd.ImageDefault"), System.Drawing.Image)
        Me.imgMultiPowerEnd.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMultiPowerEnd.ImagePressed = CType(resources.GetObject("imgMultiPowerEnd.ImagePressed"), System.Drawing.Image)
        Me.imgMultiPowerEnd.Location = New System.Drawing.Point(135, 30)
        Me.imgMultiPowerEnd.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMultiPowerEnd.Name = "imgMultiPowerEnd"
        Me.imgMultiPowerEnd.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMultiPowerEnd.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerEnd.Size = New System.Drawing.Size(83, 27)
        Me.imgMultiPowerEnd.TabIndex = 24
        Me.imgMultiPowerEnd.Tag = "Enter Last Power Setting in Sequence"
        Me.imgMultiPowerEnd.TextDefault = "750"
        Me.imgMultiPowerEnd.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgMultiPowerEnd.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMultiPowerStart
        '
        Me.imgMultiPowerStart.AutoTransparent = False
        Me.imgMultiPowerStart.BackColor = System.Drawing.Color.Transparent
        Me.imgMultiPowerStart.BorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerStart.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgMultiPowerStart.Checked = False
        Me.imgMultiPowerStart.FocusedColor = System.Drawing.Color.Empty
        Me.imgMultiPowerStart.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMultiPowerStart.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMultiPowerStart.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMultiPowerStart.ImageDefault = CType(resources.GetObject("imgMultiPowerStart.ImageDefault"), System.Drawing.Image)
        Me.imgMultiPowerStart.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMultiPowerStart.ImagePressed = CType(resources.GetObject("imgMultiPowerStart.ImagePressed"), System.Drawing.Image)
        Me.imgMultiPowerStart.Location = New System.Drawing.Point(135, 2)
        Me.imgMultiPowerStart.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMultiPowerStart.Name = "imgMultiPowerStart"
        Me.imgMultiPowerStart.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMultiPowerStart.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerStart.Size = New System.Drawing.Size(83, 27)
        Me.imgMultiPowerStart.TabIndex = 23
        Me.imgMultiPowerStart.Tag = "Enter First Power Setting in Sequence"
        Me.imgMultiPowerStart.TextDefault = "50"
        Me.imgMultiPowerStart.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgMultiPowerStart.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.Location = New System.Drawing.Point(223, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 19)
        Me.Label1.Text = "Watts"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label9.Location = New System.Drawing.Point(223, 34)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 19)
        Me.Label9.Text = "Watts"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label10.Location = New System.Drawing.Point(223, 7)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(75, 19)
        Me.Label10.Text = "Watts"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label11.Location = New System.Drawing.Point(130, 90)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(146, 19)
        Me.Label11.Text = "Total Steps in Test"
        '
        'optPowerByStep
        '
        Me.optPowerByStep.Location = New System.Drawing.Point(21, 86)
        Me.optPowerByStep.Name = "optPowerByStep"
        Me.optPowerByStep.Size = New System.Drawing.Size(33, 27)
        Me.optPowerByStep.TabIndex = 4
        '
        'optPowerByWatts
        '
        Me.optPowerByWatts.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optPowerByWatts.Location = New System.Drawing.Point(21, 57)
        Me.optPowerByWatts.Name = "optPowerByWatts"
        Me.optPowerByWatts.Size = New System.Drawing.Size(127, 27)
        Me.optPowerByWatts.TabIndex = 3
        Me.optPowerByWatts.Text = "Step Power By"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label12.Location = New System.Drawing.Point(27, 34)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(75, 19)
        Me.Label12.Text = "Last Power"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label13.Location = New System.Drawing.Point(27, 7)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(75, 19)
        Me.Label13.Text = "First Power"
        '
        'optListPower
        '
        Me.optListPower.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optListPower.Location = New System.Drawing.Point(167, -2)
        Me.optListPower.Name = "optListPower"
        Me.optListPower.Size = New System.Drawing.Size(138, 25)
        Me.optListPower.TabIndex = 7
        Me.optListPower.TabStop = False
        Me.optListPower.Text = "List Based Power"
        '
        'optStepPower
        '
        Me.optStepPower.Checked = True
        Me.optStepPower.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optStepPower.Location = New System.Drawing.Point(3, -1)
        Me.optStepPower.Name = "optStepPower"
        Me.optStepPower.Size = New System.Drawing.Size(158, 27)
        Me.optStepPower.TabIndex = 6
        Me.optStepPower.Text = "Step Based Power"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.cboInputMode)
        Me.TabPage6.Controls.Add(Me.cboInputFilter)
        Me.TabPage6.Controls.Add(Me.cboInputRange)
        Me.TabPage6.Controls.Add(Me.Label102)
        Me.TabPage6.Controls.Add(Me.Label101)
        Me.TabPage6.Controls.Add(Me.Label100)
        Me.TabPage6.Controls.Add(Me.Label99)
        Me.TabPage6.Controls.Add(Me.pnlFilterSpeed)
        Me.TabPage6.Controls.Add(Me.pnlInputRange)
        Me.TabPage6.Controls.Add(Me.pnlInputMode)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(316, 165)
        Me.TabPage6.Text = "Meter"
        '
        'cboInputMode
        '
        Me.cboInputMode.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cboInputMode.Items.Add("Continuous")
        Me.cboInputMode.Items.Add("Pulsed")
        Me.cboInputMode.Location = New System.Drawing.Point(147, 76)
        Me.cboInputMode.Name = "cboInputMode"
        Me.cboInputMode.Size = New System.Drawing.Size(121, 22)
        Me.cboInputMode.TabIndex = 20
        '
        'cboInputFilter
        '
        Me.cboInputFilter.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cboInputFilter.Items.Add("Slow")
        Me.cboInputFilter.Items.Add("Medium")
        Me.cboInputFilter.Items.Add("Fast")
        Me.cboInputFilter.Location = New System.Drawing.Point(147, 112)
        Me.cboInputFilter.Name = "cboInputFilter"
        Me.cboInputFilter.Size = New System.Drawing.Size(121, 22)
        Me.cboInputFilter.TabIndex = 19
        '
        'cboInputRange
        '
        Me.cboInputRange.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cboInputRange.Items.Add("100 mV")
        Me.cboInputRange.Items.Add("1000 mV")
        Me.cboInputRange.Items.Add("Auto")
        Me.cboInputRange.Location = New System.Drawing.Point(147, 41)
        Me.cboInputRange.Name = "cboInputRange"
        Me.cboInputRange.Size = New System.Drawing.Size(121, 22)
        Me.cboInputRange.TabIndex = 18
        '
        'Label102
        '
        Me.Label102.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label102.Location = New System.Drawing.Point(40, 114)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(106, 19)
        Me.Label102.Text = "Averaging Rate"
        '
        'Label101
        '
        Me.Label101.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label101.Location = New System.Drawing.Point(40, 78)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(106, 19)
        Me.Label101.Text = "Input Mode"
        '
        'Label100
        '
        Me.Label100.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label100.Location = New System.Drawing.Point(40, 43)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(106, 19)
        Me.Label100.Text = "Input Range"
        '
        'Label99
        '
        Me.Label99.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label99.Location = New System.Drawing.Point(25, 11)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(259, 23)
        Me.Label99.Text = "BRIRODOR-2400 Measurement Configuration"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlFilterSpeed
        '
        Me.pnlFilterSpeed.Controls.Add(Me.Label30)
        Me.pnlFilterSpeed.Controls.Add(Me.imgFilterSlow)
        Me.pnlFilterSpeed.Controls.Add(Me.imgFilterMedium)
        Me.pnlFilterSpeed.Controls.Add(Me.imgFilterFast)
        Me.pnlFilterSpeed.Location = New System.Drawing.Point(214, 139)
        Me.pnlFilterSpeed.Name = "pnlFilterSpeed"
        Me.pnlFilterSpeed.Size = New System.Drawing.Size(101, 119)
        Me.pnlFilterSpeed.Visible = False
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label30.Location = New System.Drawing.Point(4, 5)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(93, 15)
        Me.Label30.Text = "Averaging Rate"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgFilterSlow
        '
        Me.imgFilterSlow.BackColor = System.Drawing.Color.Transparent
        Me.imgFilterSlow.BorderColor = System.Drawing.Color.DarkGray
        Me.imgFilterSlow.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.FlatButtonInflate
        Me.imgFilterSlow.Checked = False
        Me.imgFilterSlow.FocusedColor = System.Drawing.Color.Empty
        Me.imgFilterSlow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgFilterSlow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgFilterSlow.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgFilterSlow.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgFilterSlow.ImageDefault = CType(resources.GetObject("imgFilterSlow.ImageDefault"), System.Drawing.Image)
        Me.imgFilterSlow.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgFilterSlow.ImagePressed = CType(resources.GetObject("imgFilterSlow.ImagePressed"), System.Drawing.Image)
        Me.imgFilterSlow.Location = New System.Drawing.Point(0, 93)
        Me.imgFilterSlow.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgFilterSlow.Name = "imgFilterSlow"
        Me.imgFilterSlow.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgFilterSlow.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgFilterSlow.Size = New System.Drawing.Size(99, 22)
        Me.imgFilterSlow.TabIndex = 18
        Me.imgFilterSlow.Tag = "0"
        Me.imgFilterSlow.TextDefault = "SLOW"
        Me.imgFilterSlow.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgFilterSlow.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgFilterMedium
        '
        Me.imgFilterMedium.BackColor = System.Drawing.Color.Transparent
        Me.imgFilterMedium.BorderColor = System.Drawing.Color.DarkGray
        Me.imgFilterMedium.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.FlatButtonInflate
        Me.imgFilterMedium.Checked = False
        Me.imgFilterMedium.FocusedColor = System.Drawing.Color.Empty
        Me.imgFilterMedium.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgFilterMedium.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgFilterMedium.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgFilterMedium.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgFilterMedium.ImageDefault = CType(resources.GetObject("imgFilterMedium.ImageDefault"), System.Drawing.Image)
        Me.imgFilterMedium.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgFilterMedium.ImagePressed = CType(resources.GetObject("imgFilterMedium.ImagePressed"), System.Drawing.Image)
        Me.imgFilterMedium.Location = New System.Drawing.Point(1, 58)
        Me.imgFilterMedium.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgFilterMedium.Name = "imgFilterMedium"
        Me.imgFilterMedium.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgFilterMedium.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgFilterMedium.Size = New System.Drawing.Size(99, 22)
        Me.imgFilterMedium.TabIndex = 17
        Me.imgFilterMedium.Tag = "1"
        Me.imgFilterMedium.TextDefault = "MEDIUM"
        Me.imgFilterMedium.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgFilterMedium.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgFilterFast
        '
        Me.imgFilterFast.BackColor = System.Drawing.Color.Transparent
        Me.imgFilterFast.BorderColor = System.Drawing.Color.DarkGray
        Me.imgFilterFast.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.FlatButtonInflate
        Me.imgFilterFast.Checked = False
        Me.imgFilterFast.FocusedColor = System.Drawing.Color.Empty
        Me.imgFilterFast.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgFilterFast.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgFilterFast.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgFilterFast.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgFilterFast.ImageDefault = CType(resources.GetObject("imgFilterFast.ImageDefault"), System.Drawing.Image)
        Me.imgFilterFast.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgFilterFast.ImagePressed = CType(resources.GetObject("imgFilterFast.ImagePressed"), System.Drawing.Image)
        Me.imgFilterFast.Location = New System.Drawing.Point(0, 24)
        Me.imgFilterFast.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgFilterFast.Name = "imgFilterFast"
        Me.imgFilterFast.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgFilterFast.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgFilterFast.Size = New System.Drawing.Size(99, 22)
        Me.imgFilterFast.TabIndex = 16
        Me.imgFilterFast.Tag = "2"
        Me.imgFilterFast.TextDefault = "FAST"
        Me.imgFilterFast.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgFilterFast.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlInputRange
        '
        Me.pnlInputRange.Controls.Add(Me.Label32)
        Me.pnlInputRange.Controls.Add(Me.imgInput100)
        Me.pnlInputRange.Controls.Add(Me.imgInput1000)
        Me.pnlInputRange.Controls.Add(Me.imgInputAuto)
        Me.pnlInputRange.Location = New System.Drawing.Point(3, 137)
        Me.pnlInputRange.Name = "pnlInputRange"
        Me.pnlInputRange.Size = New System.Drawing.Size(101, 119)
        Me.pnlInputRange.Visible = False
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label32.Location = New System.Drawing.Point(3, 5)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(90, 15)
        Me.Label32.Text = "Input Range"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgInput100
        '
        Me.imgInput100.BackColor = System.Drawing.Color.Transparent
        Me.imgInput100.BorderColor = System.Drawing.Color.DarkGray
        Me.imgInput100.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.FlatButtonInflate
        Me.imgInput100.Checked = False
        Me.imgInput100.FocusedColor = System.Drawing.Color.Empty
        Me.imgInput100.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgInput100.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgInput100.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgInput100.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgInput100.ImageDefault = CType(resources.GetObject("imgInput100.ImageDefault"), System.Drawing.Image)
        Me.imgInput100.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgInput100.ImagePressed = CType(resources.GetObject("imgInput100.ImagePressed"), System.Drawing.Image)
        Me.imgInput100.Location = New System.Drawing.Point(0, 93)
        Me.imgInput100.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgInput100.Name = "imgInput100"
        Me.imgInput100.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgInput100.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgInput100.Size = New System.Drawing.Size(99, 22)
        Me.imgInput100.TabIndex = 18
        Me.imgInput100.Tag = "0"
        Me.imgInput100.TextDefault = "100 mV"
        Me.imgInput100.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgInput100.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgInput1000
        '
        Me.imgInput1000.BackColor = System.Drawing.Color.Transparent
        Me.imgInput1000.BorderColor = System.Drawing.Color.DarkGray
        Me.imgInput1000.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.FlatButtonInflate
        Me.imgInput1000.Checked = False
        Me.imgInput1000.FocusedColor = System.Drawing.Color.Empty
        Me.imgInput1000.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgInput1000.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgInput1000.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgInput1000.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgInput1000.ImageDefault = CType(resources.GetObject("imgInput1000.ImageDefault"), System.Drawing.Image)
        Me.imgInput1000.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgInput1000.ImagePressed = CType(resources.GetObject("imgInput1000.ImagePressed"), System.Drawing.Image)
        Me.imgInput1000.Location = New System.Drawing.Point(1, 58)
        Me.imgInput1000.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgInput1000.Name = "imgInput1000"
        Me.imgInput1000.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgInput1000.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgInput1000.Size = New System.Drawing.Size(99, 22)
        Me.imgInput1000.TabIndex = 17
        Me.imgInput1000.Tag = "1"
        Me.imgInput1000.TextDefault = "1000 mV"
        Me.imgInput1000.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgInput1000.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgInputAuto
        '
        Me.imgInputAuto.BackColor = System.Drawing.Color.Transparent
        Me.imgInputAuto.BorderColor = System.Drawing.Color.DarkGray
        Me.imgInputAuto.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.FlatButtonInflate
        Me.imgInputAuto.Checked = False
        Me.imgInputAuto.FocusedColor = System.Drawing.Color.Empty
        Me.imgInputAuto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgInputAuto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgInputAuto.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgInputAuto.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgInputAuto.ImageDefault = CType(resources.GetObject("imgInputAuto.ImageDefault"), System.Drawing.Image)
        Me.imgInputAuto.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgInputAuto.ImagePressed = CType(resources.GetObject("imgInputAuto.ImagePressed"), System.Drawing.Image)
        Me.imgInputAuto.Location = New System.Drawing.Point(0, 24)
        Me.imgInputAuto.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgInputAuto.Name = "imgInputAuto"
        Me.imgInputAuto.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgInputAuto.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgInputAuto.Size = New System.Drawing.Size(99, 22)
        Me.imgInputAuto.TabIndex = 16
        Me.imgInputAuto.Tag = "2"
        Me.imgInputAuto.TextDefault = "AUTO"
        Me.imgInputAuto.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgInputAuto.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlInputMode
        '
        Me.pnlInputMode.Controls.Add(Me.Label33)
        Me.pnlInputMode.Controls.Add(Me.imgModeContinuous)
        Me.pnlInputMode.Controls.Add(Me.imgModePulsed)
        Me.pnlInputMode.Controls.Add(Me.imgModeAuto)
        Me.pnlInputMode.Location = New System.Drawing.Point(108, 139)
        Me.pnlInputMode.Name = "pnlInputMode"
        Me.pnlInputMode.Size = New System.Drawing.Size(101, 98)
        Me.pnlInputMode.Visible = False
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label33.Location = New System.Drawing.Point(4, 5)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(92, 13)
        Me.Label33.Text = "Input Mode"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgModeContinuous
        '
        Me.imgModeContinuous.BackColor = System.Drawing.Color.Transparent
        Me.imgModeContinuous.BorderColor = System.Drawing.Color.DarkGray
        Me.imgModeContinuous.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.FlatButtonInflate
        Me.imgModeContinuous.Checked = False
        Me.imgModeContinuous.FocusedColor = System.Drawing.Color.Empty
        Me.imgModeContinuous.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgModeContinuous.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgModeContinuous.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgModeContinuous.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgModeContinuous.ImageDefault = CType(resources.GetObject("imgModeContinuous.ImageDefault"), System.Drawing.Image)
        Me.imgModeContinuous.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgModeContinuous.ImagePressed = CType(resources.GetObject("imgModeContinuous.ImagePressed"), System.Drawing.Image)
        Me.imgModeContinuous.Location = New System.Drawing.Point(1, 58)
        Me.imgModeContinuous.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgModeContinuous.Name = "imgModeContinuous"
        Me.imgModeContinuous.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgModeContinuous.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgModeContinuous.Size = New System.Drawing.Size(99, 22)
        Me.imgModeContinuous.TabIndex = 18
        Me.imgModeContinuous.Tag = "0"
        Me.imgModeContinuous.TextDefault = "CONTINUOUS"
        Me.imgModeContinuous.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgModeContinuous.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgModePulsed
        '
        Me.imgModePulsed.BackColor = System.Drawing.Color.Transparent
        Me.imgModePulsed.BorderColor = System.Drawing.Color.DarkGray
        Me.imgModePulsed.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.FlatButtonInflate
        Me.imgModePulsed.Checked = False
        Me.imgModePulsed.FocusedColor = System.Drawing.Color.Empty
        Me.imgModePulsed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgModePulsed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgModePulsed.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgModePulsed.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgModePulsed.ImageDefault = CType(resources.GetObject("imgModePulsed.ImageDefault"), System.Drawing.Image)
        Me.imgModePulsed.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgModePulsed.ImagePressed = CType(resources.GetObject("imgModePulsed.ImagePressed"), System.Drawing.Image)
        Me.imgModePulsed.Location = New System.Drawing.Point(1, 24)
        Me.imgModePulsed.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgModePulsed.Name = "imgModePulsed"
        Me.imgModePulsed.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgModePulsed.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgModePulsed.Size = New System.Drawing.Size(99, 22)
        Me.imgModePulsed.TabIndex = 17
        Me.imgModePulsed.Tag = "1"
        Me.imgModePulsed.TextDefault = "PULSED"
        Me.imgModePulsed.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgModePulsed.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgModeAuto
        '
        Me.imgModeAuto.BackColor = System.Drawing.Color.Transparent
        Me.imgModeAuto.BorderColor = System.Drawing.Color.DarkGray
        Me.imgModeAuto.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgModeAuto.Checked = False
        Me.imgModeAuto.FocusedColor = System.Drawing.Color.Empty
        Me.imgModeAuto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgModeAuto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgModeAuto.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgModeAuto.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgModeAuto.ImageDefault = CType(resources.GetObject("imgModeAuto.ImageDefault"), System.Drawing.Image)
        Me.imgModeAuto.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgModeAuto.ImagePressed = CType(resources.GetObject("imgModeAuto.ImagePressed"), System.Drawing.Image)
        Me.imgModeAuto.Location = New System.Drawing.Point(77, 30)
        Me.imgModeAuto.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgModeAuto.Name = "imgModeAuto"
        Me.imgModeAuto.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgModeAuto.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgModeAuto.Size = New System.Drawing.Size(99, 22)
        Me.imgModeAuto.TabIndex = 16
        Me.imgModeAuto.Tag = "2"
        Me.imgModeAuto.TextDefault = "AUTO"
        Me.imgModeAuto.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgModeAuto.Visible = False
        Me.imgModeAuto.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.pnlDutControl)
        Me.TabPage3.Controls.Add(Me.Label31)
        Me.TabPage3.Controls.Add(Me.optTriggerMILATRO)
        Me.TabPage3.Controls.Add(Me.optTriggerManual)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(316, 165)
        Me.TabPage3.Text = "DUT"
        '
        'pnlDutControl
        '
        Me.pnlDutControl.Controls.Add(Me.imgDutSetupHelp)
        Me.pnlDutControl.Controls.Add(Me.pnlDutSetupModel)
        Me.pnlDutControl.Controls.Add(Me.pnlDutSetupManual)
        Me.pnlDutControl.Controls.Add(Me.cboDutSetup)
        Me.pnlDutControl.Controls.Add(Me.Label27)
        Me.pnlDutControl.Location = New System.Drawing.Point(9, 25)
        Me.pnlDutControl.Name = "pnlDutControl"
        Me.pnlDutControl.Size = New System.Drawing.Size(306, 143)
        '
        'imgDutSetupHelp
        '
        Me.imgDutSetupHelp.AutoTransparent = False
        Me.imgDutSetupHelp.BackColor = System.Drawing.Color.Transparent
        Me.imgDutSetupHelp.BorderColor = System.Drawing.SystemColors.Control
        Me.imgDutSetupHelp.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgDutSetupHelp.Checked = False
        Me.imgDutSetupHelp.FocusedColor = System.Drawing.Color.Empty
        Me.imgDutSetupHelp.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgDutSetupHelp.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgDutSetupHelp.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgDutSetupHelp.ImageDefault = CType(resources.GetObject("imgDutSetupHelp.ImageDefault"), System.Drawing.Image)
        Me.imgDutSetupHelp.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgDutSetupHelp.Location = New System.Drawing.Point(121, 1)
        Me.imgDutSetupHelp.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgDutSetupHelp.Name = "imgDutSetupHelp"
        Me.imgDutSetupHelp.PressedBackColor = System.Drawing.Color.Empty
        Me.imgDutSetupHelp.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgDutSetupHelp.Size = New System.Drawing.Size(21, 25)
        Me.imgDutSetupHelp.StretchImage = True
        Me.imgDutSetupHelp.TabIndex = 248
        Me.imgDutSetupHelp.Tag = "0"
        Me.imgDutSetupHelp.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgDutSetupHelp.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlDutSetupModel
        '
        Me.pnlDutSetupModel.Controls.Add(Me.Label34)
        Me.pnlDutSetupModel.Controls.Add(Me.cboDutMode)
        Me.pnlDutSetupModel.Controls.Add(Me.Label29)
        Me.pnlDutSetupModel.Controls.Add(Me.cboDutOutput)
        Me.pnlDutSetupModel.Controls.Add(Me.Label16)
        Me.pnlDutSetupModel.Controls.Add(Me.cboBRIRODORMan)
        Me.pnlDutSetupModel.Controls.Add(Me.cboBRIRODORModel)
        Me.pnlDutSetupModel.Controls.Add(Me.Label15)
        Me.pnlDutSetupModel.Location = New System.Drawing.Point(5, 26)
        Me.pnlDutSetupModel.Name = "pnlDutSetupModel"
        Me.pnlDutSetupModel.Size = New System.Drawing.Size(299, 111)
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label34.Location = New System.Drawing.Point(1, 91)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(132, 17)
        Me.Label34.Text = "DUT Mode"
        '
        'cboDutMode
        '
        Me.cboDutMode.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cboDutMode.Items.Add("Cut - Low")
        Me.cboDutMode.Items.Add("Cut - Pure")
        Me.cboDutMode.Items.Add("Cut - Blend")
        Me.cboDutMode.Items.Add("Coag - Dessicate")
        Me.cboDutMode.Items.Add("Coag - Fulgurate")
        Me.cboDutMode.Items.Add("Coag - Spray")
        Me.cboDutMode.Items.Add("Bipolar - Precise")
        Me.cboDutMode.Items.Add("Bipolar - Standard")
        Me.cboDutMode.Items.Add("Bipolar - Macro")
        Me.cboDutMode.Location = New System.Drawing.Point(141, 86)
        Me.cboDutMode.Name = "cboDutMode"
        Me.cboDutMode.Size = New System.Drawing.Size(144, 22)
        Me.cboDutMode.TabIndex = 8
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label29.Location = New System.Drawing.Point(2, 64)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(132, 17)
        Me.Label29.Text = "DUT Output"
        '
        'cboDutOutput
        '
        Me.cboDutOutput.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cboDutOutput.Items.Add("Cut")
        Me.cboDutOutput.Items.Add("Coag")
        Me.cboDutOutput.Items.Add("Bipolar")
        Me.cboDutOutput.Location = New System.Drawing.Point(142, 59)
        Me.cboDutOutput.Name = "cboDutOutput"
        Me.cboDutOutput.Size = New System.Drawing.Size(144, 22)
        Me.cboDutOutput.TabIndex = 4
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label16.Location = New System.Drawing.Point(1, 36)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(131, 17)
        Me.Label16.Text = "DUT Model"
        '
        'cboBRIRODORMan
        '
        Me.cboBRIRODORMan.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cboBRIRODORMan.Items.Add("Covidien")
        Me.cboBRIRODORMan.Items.Add("CONMED")
        Me.cboBRIRODORMan.Location = New System.Drawing.Point(142, 2)
        Me.cboBRIRODORMan.Name = "cboBRIRODORMan"
        Me.cboBRIRODORMan.Size = New System.Drawing.Size(144, 22)
        Me.cboBRIRODORMan.TabIndex = 1
        '
        'cboBRIRODORModel
        '
        Me.cboBRIRODORModel.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cboBRIRODORModel.Items.Add("Force FX")
        Me.cboBRIRODORModel.Location = New System.Drawing.Point(142, 31)
        Me.cboBRIRODORModel.Name = "cboBRIRODORModel"
        Me.cboBRIRODORModel.Size = New System.Drawing.Size(144, 22)
        Me.cboBRIRODORModel.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label15.Location = New System.Drawing.Point(1, 7)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(140, 17)
        Me.Label15.Text = "DUT Manufacturer"
        '
        'pnlDutSetupManual
        '
        Me.pnlDutSetupManual.Controls.Add(Me.imgHelpRs232)
        Me.pnlDutSetupManual.Controls.Add(Me.txtDutCommand)
        Me.pnlDutSetupManual.Controls.Add(Me.lblDutCommand)
        Me.pnlDutSetupManual.Controls.Add(Me.cboDutBaudRate)
        Me.pnlDutSetupManual.Controls.Add(Me.lblDutBaudRate)
        Me.pnlDutSetupManual.Controls.Add(Me.chkDutEnableRs232)
        Me.pnlDutSetupManual.Controls.Add(Me.cboDutFootSwitch)
        Me.pnlDutSetupManual.Controls.Add(Me.Label28)
        Me.pnlDutSetupManual.Location = New System.Drawing.Point(21, 101)
        Me.pnlDutSetupManual.Name = "pnlDutSetupManual"
        Me.pnlDutSetupManual.Size = New System.Drawing.Size(299, 111)
        '
        'imgHelpRs232
        '
        Me.imgHelpRs232.AutoTransparent = False
        Me.imgHelpRs232.BackColor = System.Drawing.Color.Transparent
        Me.imgHelpRs232.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelpRs232.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgHelpRs232.Checked = False
        Me.imgHelpRs232.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelpRs232.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelpRs232.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelpRs232.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelpRs232.ImageDefault = CType(resources.GetObject("imgHelpRs232.ImageDefault"), System.Drawing.Image)
        Me.imgHelpRs232.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpRs232.Location = New System.Drawing.Point(275, 2)
        Me.imgHelpRs232.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelpRs232.Name = "imgHelpRs232"
        Me.imgHelpRs232.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelpRs232.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelpRs232.Size = New System.Drawing.Size(21, 25)
        Me.imgHelpRs232.StretchImage = True
        Me.imgHelpRs232.TabIndex = 247
        Me.imgHelpRs232.Tag = "0"
        Me.imgHelpRs232.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpRs232.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'txtDutCommand
        '
        Me.txtDutCommand.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtDutCommand.Location = New System.Drawing.Point(166, 28)
        Me.txtDutCommand.Multiline = True
        Me.txtDutCommand.Name = "txtDutCommand"
        Me.txtDutCommand.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDutCommand.Size = New System.Drawing.Size(128, 80)
        Me.txtDutCommand.TabIndex = 9
        Me.txtDutCommand.Text = ":FTM0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ":FTP%P"
        '
        'lblDutCommand
        '
        Me.lblDutCommand.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblDutCommand.Location = New System.Drawing.Point(169, 6)
        Me.lblDutCommand.Name = "lblDutCommand"
        Me.lblDutCommand.Size = New System.Drawing.Size(107, 19)
        Me.lblDutCommand.Text = "DUT Commands"
        '
        'cboDutBaudRate
        '
        Me.cboDutBaudRate.Items.Add("9600")
        Me.cboDutBaudRate.Items.Add("19200")
        Me.cboDutBaudRate.Items.Add("38400")
        Me.cboDutBaudRate.Items.Add("57600")
        Me.cboDutBaudRate.Items.Add("115200")
        Me.cboDutBaudRate.Location = New System.Drawing.Point(68, 72)
        Me.cboDutBaudRate.Name = "cboDutBaudRate"
        Me.cboDutBaudRate.Size = New System.Drawing.Size(88, 23)
        Me.cboDutBaudRate.TabIndex = 6
        '
        'lblDutBaudRate
        '
        Me.lblDutBaudRate.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblDutBaudRate.Location = New System.Drawing.Point(1, 76)
        Me.lblDutBaudRate.Name = "lblDutBaudRate"
        Me.lblDutBaudRate.Size = New System.Drawing.Size(77, 19)
        Me.lblDutBaudRate.Text = "Baud Rate"
        '
        'chkDutEnableRs232
        '
        Me.chkDutEnableRs232.Checked = True
        Me.chkDutEnableRs232.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDutEnableRs232.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkDutEnableRs232.Location = New System.Drawing.Point(1, 40)
        Me.chkDutEnableRs232.Name = "chkDutEnableRs232"
        Me.chkDutEnableRs232.Size = New System.Drawing.Size(116, 19)
        Me.chkDutEnableRs232.TabIndex = 3
        Me.chkDutEnableRs232.Text = "Enable RS232"
        '
        'cboDutFootSwitch
        '
        Me.cboDutFootSwitch.Items.Add("1")
        Me.cboDutFootSwitch.Items.Add("2")
        Me.cboDutFootSwitch.Items.Add("3")
        Me.cboDutFootSwitch.Items.Add("4")
        Me.cboDutFootSwitch.Items.Add("5")
        Me.cboDutFootSwitch.Location = New System.Drawing.Point(117, 4)
        Me.cboDutFootSwitch.Name = "cboDutFootSwitch"
        Me.cboDutFootSwitch.Size = New System.Drawing.Size(39, 23)
        Me.cboDutFootSwitch.TabIndex = 2
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label28.Location = New System.Drawing.Point(1, 6)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(129, 19)
        Me.Label28.Text = "Footswitch Output"
        '
        'cboDutSetup
        '
        Me.cboDutSetup.Items.Add("Manual Setup")
        Me.cboDutSetup.Items.Add("Setup By Model")
        Me.cboDutSetup.Location = New System.Drawing.Point(145, 2)
        Me.cboDutSetup.Name = "cboDutSetup"
        Me.cboDutSetup.Size = New System.Drawing.Size(144, 23)
        Me.cboDutSetup.TabIndex = 3
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label27.Location = New System.Drawing.Point(4, 6)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(129, 19)
        Me.Label27.Text = "DUT Setup"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label31.Location = New System.Drawing.Point(13, 4)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(106, 19)
        Me.Label31.Text = "DUT Activation "
        '
        'optTriggerMILATRO
        '
        Me.optTriggerMILATRO.Checked = True
        Me.optTriggerMILATRO.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optTriggerMILATRO.Location = New System.Drawing.Point(215, 3)
        Me.optTriggerMILATRO.Name = "optTriggerMILATRO"
        Me.optTriggerMILATRO.Size = New System.Drawing.Size(89, 19)
        Me.optTriggerMILATRO.TabIndex = 1
        Me.optTriggerMILATRO.Text = "BRIRODOR-2400"
        '
        'optTriggerManual
        '
        Me.optTriggerManual.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optTriggerManual.Location = New System.Drawing.Point(125, 3)
        Me.optTriggerManual.Name = "optTriggerManual"
        Me.optTriggerManual.Size = New System.Drawing.Size(84, 19)
        Me.optTriggerManual.TabIndex = 0
        Me.optTriggerManual.TabStop = False
        Me.optTriggerManual.Text = "Operator"
        '
        'pnlCurveMenu
        '
        Me.pnlCurveMenu.Controls.Add(Me.imgOpenCurveProfile)
        Me.pnlCurveMenu.Controls.Add(Me.imgRunDefaultCurve)
        Me.pnlCurveMenu.Controls.Add(Me.imgLoadFile)
        Me.pnlCurveMenu.Controls.Add(Me.imgConfigureCurve)
        Me.pnlCurveMenu.Controls.Add(Me.Label26)
        Me.pnlCurveMenu.Location = New System.Drawing.Point(343, 26)
        Me.pnlCurveMenu.Name = "pnlCurveMenu"
        Me.pnlCurveMenu.Size = New System.Drawing.Size(320, 240)
        Me.pnlCurveMenu.Visible = False
        '
        'imgOpenCurveProfile
        '
        Me.imgOpenCurveProfile.AutoTransparent = False
        Me.imgOpenCurveProfile.BackColor = System.Drawing.Color.Transparent
        Me.imgOpenCurveProfile.BorderColor = System.Drawing.Color.Empty
        Me.imgOpenCurveProfile.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgOpenCurveProfile.Checked = False
        Me.imgOpenCurveProfile.FocusedColor = System.Drawing.Color.Empty
        Me.imgOpenCurveProfile.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgOpenCurveProfile.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgOpenCurveProfile.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgOpenCurveProfile.ImageDefault = CType(resources.GetObject("imgOpenCurveProfile.ImageDefault"), System.Drawing.Image)
        Me.imgOpenCurveProfile.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgOpenCurveProfile.ImagePressed = CType(resources.GetObject("imgOpenCurveProfile.ImagePressed"), System.Drawing.Image)
        Me.imgOpenCurveProfile.Location = New System.Drawing.Point(81, 148)
        Me.imgOpenCurveProfile.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgOpenCurveProfile.Name = "imgOpenCurveProfile"
        Me.imgOpenCurveProfile.PressedBackColor = System.Drawing.Color.Empty
        Me.imgOpenCurveProfile.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgOpenCurveProfile.Size = New System.Drawing.Size(158, 34)
        Me.imgOpenCurveProfile.TabIndex = 26
        Me.imgOpenCurveProfile.TextDefault = "Run Saved Load Curve"
        Me.imgOpenCurveProfile.TextLocation = New System.Drawing.Point(-1, 8)
        Me.imgOpenCurveProfile.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgRunDefaultCurve
        '
        Me.imgRunDefaultCurve.AutoTransparent = False
        Me.imgRunDefaultCurve.BackColor = System.Drawing.Color.Transparent
        Me.imgRunDefaultCurve.BorderColor = System.Drawing.Color.Empty
        Me.imgRunDefaultCurve.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgRunDefaultCurve.Checked = False
        Me.imgRunDefaultCurve.FocusedColor = System.Drawing.Color.Empty
        Me.imgRunDefaultCurve.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgRunDefaultCurve.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgRunDefaultCurve.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgRunDefaultCurve.ImageDefault = CType(resources.GetObject("imgRunDefaultCurve.ImageDefault"), System.Drawing.Image)
        Me.imgRunDefaultCurve.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgRunDefaultCurve.ImagePressed = CType(resources.GetObject("imgRunDefaultCurve.ImagePressed"), System.Drawing.Image)
        Me.imgRunDefaultCurve.Location = New System.Drawing.Point(81, 96)
        Me.imgRunDefaultCurve.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgRunDefaultCurve.Name = "imgRunDefaultCurve"
        Me.imgRunDefaultCurve.PressedBackColor = System.Drawing.Color.Empty
        Me.imgRunDefaultCurve.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgRunDefaultCurve.Size = New System.Drawing.Size(158, 34)
        Me.imgRunDefaultCurve.TabIndex = 25
        Me.imgRunDefaultCurve.TextDefault = "Run Default Load Curve"
        Me.imgRunDefaultCurve.TextLocation = New System.Drawing.Point(-1, 8)
        Me.imgRunDefaultCurve.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgLoadFile
        '
        Me.imgLoadFile.AutoTransparent = False
        Me.imgLoadFile.BackColor = System.Drawing.Color.Transparent
        Me.imgLoadFile.BorderColor = System.Drawing.Color.Empty
        Me.imgLoadFile.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgLoadFile.Checked = False
        Me.imgLoadFile.FocusedColor = System.Drawing.Color.Empty
        Me.imgLoadFile.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoadFile.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgLoadFile.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgLoadFile.ImageDefault = CType(resources.GetObject("imgLoadFile.ImageDefault"), System.Drawing.Image)
        Me.imgLoadFile.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoadFile.ImagePressed = CType(resources.GetObject("imgLoadFile.ImagePressed"), System.Drawing.Image)
        Me.imgLoadFile.Location = New System.Drawing.Point(81, 197)
        Me.imgLoadFile.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoadFile.Name = "imgLoadFile"
        Me.imgLoadFile.PressedBackColor = System.Drawing.Color.Empty
        Me.imgLoadFile.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgLoadFile.Size = New System.Drawing.Size(158, 34)
        Me.imgLoadFile.TabIndex = 22
        Me.imgLoadFile.TextDefault = "View Saved Curve Data"
        Me.imgLoadFile.TextLocation = New System.Drawing.Point(-1, 8)
        Me.imgLoadFile.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgConfigureCurve
        '
        Me.imgConfigureCurve.AutoTransparent = False
        Me.imgConfigureCurve.BackColor = System.Drawing.Color.Transparent
        Me.imgConfigureCurve.BorderColor = System.Drawing.Color.Empty
        Me.imgConfigureCurve.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgConfigureCurve.Checked = False
        Me.imgConfigureCurve.FocusedColor = System.Drawing.Color.Empty
        Me.imgConfigureCurve.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgConfigureCurve.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgConfigureCurve.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgConfigureCurve.ImageDefault = CType(resources.GetObject("imgConfigureCurve.ImageDefault"), System.Drawing.Image)
        Me.imgConfigureCurve.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgConfigureCurve.ImagePressed = CType(resources.GetObject("imgConfigureCurve.ImagePressed"), System.Drawing.Image)
        Me.imgConfigureCurve.Location = New System.Drawing.Point(81, 46)
        Me.imgConfigureCurve.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgConfigureCurve.Name = "imgConfigureCurve"
        Me.imgConfigureCurve.PressedBackColor = System.Drawing.Color.Empty
        Me.imgConfigureCurve.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgConfigureCurve.Size = New System.Drawing.Size(158, 34)
        Me.imgConfigureCurve.TabIndex = 24
        Me.imgConfigureCurve.TextDefault = "Configure Load Curve"
        Me.imgConfigureCurve.TextLocation = New System.Drawing.Point(-1, 8)
        Me.imgConfigureCurve.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label26.Location = New System.Drawing.Point(53, 3)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(214, 25)
        Me.Label26.Text = "Load Curve Menu"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlCurveConfig
        '
        Me.pnlCurveConfig.Controls.Add(Me.imgSaveLoadConfig)
        Me.pnlCurveConfig.Controls.Add(Me.imgStartTest)
        Me.pnlCurveConfig.Controls.Add(Me.TabControl1)
        Me.pnlCurveConfig.Location = New System.Drawing.Point(343, 272)
        Me.pnlCurveConfig.Name = "pnlCurveConfig"
        Me.pnlCurveConfig.Size = New System.Drawing.Size(320, 240)
        '
        'imgSaveLoadConfig
        '
        Me.imgSaveLoadConfig.AutoTransparent = False
        Me.imgSaveLoadConfig.BackColor = System.Drawing.Color.Transparent
        Me.imgSaveLoadConfig.BorderColor = System.Drawing.Color.Empty
        Me.imgSaveLoadConfig.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgSaveLoadConfig.Checked = False
        Me.imgSaveLoadConfig.FocusedColor = System.Drawing.Color.Empty
        Me.imgSaveLoadConfig.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.imgSaveLoadConfig.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgSaveLoadConfig.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgSaveLoadConfig.ImageDefault = CType(resources.GetObject("imgSaveLoadConfig.ImageDefault"), System.Drawing.Image)
        Me.imgSaveLoadConfig.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgSaveLoadConfig.ImagePressed = CType(resources.GetObject("imgSaveLoadConfig.ImagePressed"), System.Drawing.Image)
        Me.imgSaveLoadConfig.Location = New System.Drawing.Point(1, 200)
        Me.imgSaveLoadConfig.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgSaveLoadConfig.Name = "imgSaveLoadConfig"
        Me.imgSaveLoadConfig.PressedBackColor = System.Drawing.Color.Empty
        Me.imgSaveLoadConfig.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgSaveLoadConfig.Size = New System.Drawing.Size(158, 34)
        Me.imgSaveLoadConfig.TabIndex = 23
        Me.imgSaveLoadConfig.TextDefault = "Save Configuration"
        Me.imgSaveLoadConfig.TextLocation = New System.Drawing.Point(-1, 6)
        Me.imgSaveLoadConfig.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgStartTest
        '
        Me.imgStartTest.AutoTransparent = False
        Me.imgStartTest.BackColor = System.Drawing.Color.Transparent
        Me.imgStartTest.BorderColor = System.Drawing.Color.Empty
        Me.imgStartTest.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgStartTest.Checked = False
        Me.imgStartTest.FocusedColor = System.Drawing.Color.Empty
        Me.imgStartTest.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.imgStartTest.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgStartTest.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgStartTest.ImageDefault = CType(resources.GetObject("imgStartTest.ImageDefault"), System.Drawing.Image)
        Me.imgStartTest.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgStartTest.ImagePressed = CType(resources.GetObject("imgStartTest.ImagePressed"), System.Drawing.Image)
        Me.imgStartTest.Location = New System.Drawing.Point(161, 200)
        Me.imgStartTest.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgStartTest.Name = "imgStartTest"
        Me.imgStartTest.PressedBackColor = System.Drawing.Color.Empty
        Me.imgStartTest.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgStartTest.Size = New System.Drawing.Size(158, 34)
        Me.imgStartTest.TabIndex = 21
        Me.imgStartTest.TextDefault = "Start Load Curve"
        Me.imgStartTest.TextLocation = New System.Drawing.Point(-1, 6)
        Me.imgStartTest.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'cmdMain
        '
        Me.cmdMain.AutoTransparent = False
        Me.cmdMain.BackColor = System.Drawing.Color.Transparent
        Me.cmdMain.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.cmdMain.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.cmdMain.Checked = False
        Me.cmdMain.FocusedColor = System.Drawing.Color.Empty
        Me.cmdMain.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.cmdMain.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.cmdMain.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.cmdMain.ImageDefault = CType(resources.GetObject("cmdMain.ImageDefault"), System.Drawing.Image)
        Me.cmdMain.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.cmdMain.Location = New System.Drawing.Point(0, 0)
        Me.cmdMain.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.cmdMain.Name = "cmdMain"
        Me.cmdMain.PressedBackColor = System.Drawing.Color.Empty
        Me.cmdMain.PressedBorderColor = System.Drawing.Color.Empty
        Me.cmdMain.Size = New System.Drawing.Size(32, 32)
        Me.cmdMain.TabIndex = 11
        Me.cmdMain.TextLocation = New System.Drawing.Point(-1, -1)
        Me.cmdMain.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlDutUpdate
        '
        Me.pnlDutUpdate.Controls.Add(Me.pgbConfigureDUT)
        Me.pnlDutUpdate.Controls.Add(Me.Label17)
        Me.pnlDutUpdate.Location = New System.Drawing.Point(43, 68)
        Me.pnlDutUpdate.Name = "pnlDutUpdate"
        Me.pnlDutUpdate.Size = New System.Drawing.Size(234, 104)
        Me.pnlDutUpdate.Visible = False
        '
        'pgbConfigureDUT
        '
        Me.pgbConfigureDUT.Location = New System.Drawing.Point(21, 56)
        Me.pgbConfigureDUT.Name = "pgbConfigureDUT"
        Me.pgbConfigureDUT.Size = New System.Drawing.Size(192, 18)
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Label17.Location = New System.Drawing.Point(28, 10)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(178, 25)
        Me.Label17.Text = "Configuring DUT"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmLoadCurve
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(675, 522)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlDutUpdate)
        Me.Controls.Add(Me.pnlCurveGraph)
        Me.Controls.Add(Me.cmdMain)
        Me.Controls.Add(Me.pnlCurveConfig)
        Me.Controls.Add(Me.pnlCurveMenu)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmLoadCurve"
        Me.Text = "Curve"
        Me.pnlCurveGraph.ResumeLayout(False)
        Me.pnlLoadCurveTriggerDelay.ResumeLayout(False)
        Me.pnlActivate.ResumeLayout(False)
        Me.pnlDeactivate.ResumeLayout(False)
        Me.pnlSetBRIRODOR.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.pnlConfig.ResumeLayout(False)
        Me.pnlStepLoads.ResumeLayout(False)
        Me.pnlTableLoads.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.pnlMultiplePower.ResumeLayout(False)
        Me.pnlMultiPowerList.ResumeLayout(False)
        Me.pnlMultiPowerSteps.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.pnlFilterSpeed.ResumeLayout(False)
        Me.pnlInputRange.ResumeLayout(False)
        Me.pnlInputMode.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.pnlDutControl.ResumeLayout(False)
        Me.pnlDutSetupModel.ResumeLayout(False)
        Me.pnlDutSetupManual.ResumeLayout(False)
        Me.pnlCurveMenu.ResumeLayout(False)
        Me.pnlCurveConfig.ResumeLayout(False)
        Me.pnlDutUpdate.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
