Partial Class frmPower
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code"
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPower))
        Me.tmrRead = New System.Windows.Forms.Timer
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.imgS1Z1 = New Resco.Controls.OutlookControls.ImageButton
        Me.lblS1Z1 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.imgS2Z2 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgS2Z1 = New Resco.Controls.OutlookControls.ImageButton
        Me.lblS2Z2 = New System.Windows.Forms.Label
        Me.lblS2Z1 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.imgS3Z3 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgS3Z2 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgS3Z1 = New Resco.Controls.OutlookControls.ImageButton
        Me.lblS3Z1 = New System.Windows.Forms.Label
        Me.lblS3Z2 = New System.Windows.Forms.Label
        Me.lblS3Z3 = New System.Windows.Forms.Label
        Me.cboLoadMode = New System.Windows.Forms.ComboBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.imgS4Z4 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgS4Z3 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgS4Z2 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgS4Z1 = New Resco.Controls.OutlookControls.ImageButton
        Me.lblS4Z1 = New System.Windows.Forms.Label
        Me.lblS4Z2 = New System.Windows.Forms.Label
        Me.lblS4Z3 = New System.Windows.Forms.Label
        Me.lblS4Z4 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblS6Z16 = New System.Windows.Forms.Label
        Me.lblS6Z15 = New System.Windows.Forms.Label
        Me.lblS6Z14 = New System.Windows.Forms.Label
        Me.lblS6Z13 = New System.Windows.Forms.Label
        Me.lblS6Z12 = New System.Windows.Forms.Label
        Me.lblS6Z11 = New System.Windows.Forms.Label
        Me.lblS6Z10 = New System.Windows.Forms.Label
        Me.lblS6Z9 = New System.Windows.Forms.Label
        Me.lblS6Z8 = New System.Windows.Forms.Label
        Me.lblS6Z7 = New System.Windows.Forms.Label
        Me.lblS6Z6 = New System.Windows.Forms.Label
        Me.lblS6Z5 = New System.Windows.Forms.Label
        Me.lblS6Z4 = New System.Windows.Forms.Label
        Me.lblS6Z3 = New System.Windows.Forms.Label
        Me.lblS6Z2 = New System.Windows.Forms.Label
        Me.lblS6Z1 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.imgS5Z3 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgS5Z4 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgS5Z5 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgS5Z2 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgS5Z1 = New Resco.Controls.OutlookControls.ImageButton
        Me.lblS5Z3 = New System.Windows.Forms.Label
        Me.lblS5Z4 = New System.Windows.Forms.Label
        Me.lblS5Z5 = New System.Windows.Forms.Label
        Me.lblS5Z1 = New System.Windows.Forms.Label
        Me.lblS5Z2 = New System.Windows.Forms.Label
        Me.pnlGraph = New System.Windows.Forms.Panel
        Me.hscGraphScrollX = New System.Windows.Forms.HScrollBar
        Me.Label42 = New System.Windows.Forms.Label
        Me.txtGraphTime = New System.Windows.Forms.TextBox
        Me.lblFileName = New System.Windows.Forms.Label
        Me.imgCloseGraph = New Resco.Controls.OutlookControls.ImageButton
        Me.imgXZoomOut = New Resco.Controls.OutlookControls.ImageButton
        Me.imgXZoomIn = New Resco.Controls.OutlookControls.ImageButton
        Me.imgGraphSave = New Resco.Controls.OutlookControls.ImageButton
        Me.imgGraphLoad = New Resco.Controls.OutlookControls.ImageButton
        Me.imgGraphHold = New Resco.Controls.OutlookControls.ImageButton
        Me.CompactChart1 = New Resco.Controls.CompactChart.CompactChart
        Me.Label5 = New System.Windows.Forms.Label
        Me.chkAutoZoom = New System.Windows.Forms.CheckBox
        Me.cmdYZoomOut = New System.Windows.Forms.Button
        Me.cmdYZoomIn = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.scrXaxisStart = New System.Windows.Forms.HScrollBar
        Me.imgUpdate = New Resco.Controls.OutlookControls.ImageButton
        Me.imgLeakageSelect = New Resco.Controls.OutlookControls.ImageButton
        Me.imgShowConnection = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlMeasureMent = New System.Windows.Forms.Panel
        Me.imgHelp16 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgHelp15 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgHelp14 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgHelp13 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgHelp12 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgHelp11 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgHelp10 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgHelp9 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgHelp8 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgHelp7 = New Resco.Controls.OutlookControls.ImageButton
        Me.imghelp6 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgHelp5 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgHelp4 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgHelp3 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgHelp2 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgHelp1 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeas16 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeas15 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeas14 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeas13 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeas12 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeas11 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeas10 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeas9 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeas8 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeas7 = New Resco.Controls.OutlookControls.ImageButton
        Me.Label9 = New System.Windows.Forms.Label
        Me.imgMeas6 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeas5 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeas4 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeas3 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeas2 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeas1 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgLoad = New Resco.Controls.OutlookControls.ImageButton
        Me.imgHold = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlFilterSpeed = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.imgFilterSlow = New Resco.Controls.OutlookControls.ImageButton
        Me.imgFilterMedium = New Resco.Controls.OutlookControls.ImageButton
        Me.imgFilterFast = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlInputRange = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.imgInput100 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgInput1000 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgInputAuto = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlInputMode = New System.Windows.Forms.Panel
        Me.Label13 = New System.Windows.Forms.Label
        Me.imgModeContinuous = New Resco.Controls.OutlookControls.ImageButton
        Me.imgModePulsed = New Resco.Controls.OutlookControls.ImageButton
        Me.imgModeAuto = New Resco.Controls.OutlookControls.ImageButton
        Me.imgPulsed = New Resco.Controls.OutlookControls.ImageButton
        Me.imgRange = New Resco.Controls.OutlookControls.ImageButton
        Me.imgAveraging = New Resco.Controls.OutlookControls.ImageButton
        Me.imgGraph = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlScreenSelect = New System.Windows.Forms.Panel
        Me.imgScreen6 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgScreen5 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgScreen4 = New Resco.Controls.OutlookControls.ImageButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.imgScreen3 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgScreen2 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgScreen1 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgDisplayMode = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlLeakageMode = New System.Windows.Forms.Panel
        Me.imgLeakage3 = New Resco.Controls.OutlookControls.ImageButton
        Me.Label33 = New System.Windows.Forms.Label
        Me.imgLeakage2 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgLeakage1b = New Resco.Controls.OutlookControls.ImageButton
        Me.imgLeakage1a = New Resco.Controls.OutlookControls.ImageButton
        Me.cmdMain = New Resco.Controls.OutlookControls.ImageButton
        Me.pctLeakage1a = New System.Windows.Forms.PictureBox
        Me.pctLeakage2 = New System.Windows.Forms.PictureBox
        Me.pctLeakage3 = New System.Windows.Forms.PictureBox
        Me.pnlLoadConfig = New System.Windows.Forms.Panel
        Me.imgLoadOK = New Resco.Controls.OutlookControls.ImageButton
        Me.lblCombinedLoad = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.imgExtLoad = New Resco.Controls.OutlookControls.ImageButton
        Me.imgIntLoad = New Resco.Controls.OutlookControls.ImageButton
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.optIntExt = New System.Windows.Forms.RadioButton
        Me.optExternal = New System.Windows.Forms.RadioButton
        Me.optInternal = New System.Windows.Forms.RadioButton
        Me.Label35 = New System.Windows.Forms.Label
        Me.pctLeakage1B = New System.Windows.Forms.PictureBox
        Me.pctRfMeasure = New System.Windows.Forms.PictureBox
        Me.pnlUpdateProgress = New System.Windows.Forms.Panel
        Me.pgbUpdateStatus = New System.Windows.Forms.ProgressBar
        Me.lblUpdateStatus = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.pnlConfiguring = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.imgLampTest = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlLampTest = New System.Windows.Forms.Panel
        Me.imgTissueFootSwitch = New Resco.Controls.OutlookControls.ImageButton
        Me.lblXaxisLabel = New System.Windows.Forms.Label
        Me.chtTissueResponse = New Resco.Controls.CompactChart.CompactChart
        Me.imgGraphTissueResponse = New Resco.Controls.OutlookControls.ImageButton
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.lblLampTestCurrent = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.lblLampTestInstructions = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.pnlMeasureMentCont = New System.Windows.Forms.Panel
        Me.imgHelpCont9 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgHelpCont8 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgHelpCont7 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgHelpCont6 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgHelpCont5 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgHelpCont4 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgHelpCont3 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgHelpCont2 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgHelpCont1 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeasCont9 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeasCont8 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeasCont7 = New Resco.Controls.OutlookControls.ImageButton
        Me.Label49 = New System.Windows.Forms.Label
        Me.imgMeasCont6 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeasCont5 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeasCont4 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeasCont3 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeasCont2 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeasCont1 = New Resco.Controls.OutlookControls.ImageButton
        Me.panel6Cont = New System.Windows.Forms.Panel
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.lblS6Z9Cont = New System.Windows.Forms.Label
        Me.lblS6Z8Cont = New System.Windows.Forms.Label
        Me.lblS6Z7Cont = New System.Windows.Forms.Label
        Me.lblS6Z6Cont = New System.Windows.Forms.Label
        Me.lblS6Z5Cont = New System.Windows.Forms.Label
        Me.lblS6Z4Cont = New System.Windows.Forms.Label
        Me.lblS6Z3Cont = New System.Windows.Forms.Label
        Me.lblS6Z2Cont = New System.Windows.Forms.Label
        Me.lblS6Z1Cont = New System.Windows.Forms.Label
        Me.imgFootSwitchTrigger = New Resco.Controls.OutlookControls.ImageButton
        Me.imgFootSwitchConfigure = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlFootSwitchConfig = New System.Windows.Forms.Panel
        Me.Label19 = New System.Windows.Forms.Label
        Me.cboFootSwitchDuration = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.cboFootSwitchSelect = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.tmrFootSwitchDeactivate = New System.Windows.Forms.Timer
        Me.tmrKeyDelay = New System.Windows.Forms.Timer
        Me.pnlDutType = New System.Windows.Forms.Panel
        Me.imgDutGndReferenced = New Resco.Controls.OutlookControls.ImageButton
        Me.imgDutIsolated = New Resco.Controls.OutlookControls.ImageButton
        Me.Label21 = New System.Windows.Forms.Label
        Me.lblRfMeasure = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlMeasureDutType = New System.Windows.Forms.Panel
        Me.imgOutputGndReferenced = New Resco.Controls.OutlookControls.ImageButton
        Me.imgOutputIsolated = New Resco.Controls.OutlookControls.ImageButton
        Me.imgHelpDutType = New Resco.Controls.OutlookControls.ImageButton
        Me.Label22 = New System.Windows.Forms.Label
        Me.lblRfMeasureGnd = New System.Windows.Forms.Label
        Me.pctLeakage2NewLB = New System.Windows.Forms.PictureBox
        Me.pctLeakage3NewLB = New System.Windows.Forms.PictureBox
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.pnlGraph.SuspendLayout()
        Me.pnlMeasureMent.SuspendLayout()
        Me.pnlFilterSpeed.SuspendLayout()
        Me.pnlInputRange.SuspendLayout()
        Me.pnlInputMode.SuspendLayout()
        Me.pnlScreenSelect.SuspendLayout()
        Me.pnlLeakageMode.SuspendLayout()
        Me.pnlLoadConfig.SuspendLayout()
        Me.pnlUpdateProgress.SuspendLayout()
        Me.pnlConfiguring.SuspendLayout()
        Me.pnlLampTest.SuspendLayout()
        Me.pnlMeasureMentCont.SuspendLayout()
        Me.panel6Cont.SuspendLayout()
        Me.pnlFootSwitchConfig.SuspendLayout()
        Me.pnlDutType.SuspendLayout()
        Me.pnlMeasureDutType.SuspendLayout()
        Me.SuspendLayout()
        '
        'tmrRead
        '
        Me.tmrRead.Interval = 500
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.imgS1Z1)
        Me.Panel1.Controls.Add(Me.lblS1Z1)
        Me.Panel1.Location = New System.Drawing.Point(172, 217)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(250, 164)
        '
        'imgS1Z1
        '
        Me.imgS1Z1.BackColor = System.Drawing.Color.Transparent
        Me.imgS1Z1.BorderColor = System.Drawing.Color.DarkGray
        Me.imgS1Z1.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Resize
        Me.imgS1Z1.Checked = False
        Me.imgS1Z1.FocusedColor = System.Drawing.Color.Empty
        Me.imgS1Z1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS1Z1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS1Z1.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ForwardDiagonal)
        Me.imgS1Z1.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ForwardDiagonal)
        Me.imgS1Z1.ImageDefault = CType(resources.GetObject("imgS1Z1.ImageDefault"), System.Drawing.Image)
        Me.imgS1Z1.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS1Z1.ImagePressed = CType(resources.GetObject("imgS1Z1.ImagePressed"), System.Drawing.Image)
        Me.imgS1Z1.Location = New System.Drawing.Point(73, 124)
        Me.imgS1Z1.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS1Z1.Name = "imgS1Z1"
        Me.imgS1Z1.PressedBackColor = System.Drawing.Color.Empty
        Me.imgS1Z1.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgS1Z1.Size = New System.Drawing.Size(99, 22)
        Me.imgS1Z1.TabIndex = 5
        Me.imgS1Z1.Tag = "0,0"
        Me.imgS1Z1.TextDefault = "mvRMS"
        Me.imgS1Z1.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS1Z1.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'lblS1Z1
        '
        Me.lblS1Z1.Font = New System.Drawing.Font("Arial", 56.0!, System.Drawing.FontStyle.Regular)
        Me.lblS1Z1.Location = New System.Drawing.Point(13, 31)
        Me.lblS1Z1.Name = "lblS1Z1"
        Me.lblS1Z1.Size = New System.Drawing.Size(227, 109)
        Me.lblS1Z1.Text = "000.0"
        Me.lblS1Z1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.imgS2Z2)
        Me.Panel2.Controls.Add(Me.imgS2Z1)
        Me.Panel2.Controls.Add(Me.lblS2Z2)
        Me.Panel2.Controls.Add(Me.lblS2Z1)
        Me.Panel2.Location = New System.Drawing.Point(771, 14)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(254, 164)
        '
        'imgS2Z2
        '
        Me.imgS2Z2.BackColor = System.Drawing.Color.Transparent
        Me.imgS2Z2.BorderColor = System.Drawing.Color.DarkGray
        Me.imgS2Z2.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Resize
        Me.imgS2Z2.Checked = False
        Me.imgS2Z2.FocusedColor = System.Drawing.Color.Empty
        Me.imgS2Z2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS2Z2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS2Z2.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ForwardDiagonal)
        Me.imgS2Z2.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ForwardDiagonal)
        Me.imgS2Z2.ImageDefault = CType(resources.GetObject("imgS2Z2.ImageDefault"), System.Drawing.Image)
        Me.imgS2Z2.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS2Z2.ImagePressed = CType(resources.GetObject("imgS2Z2.ImagePressed"), System.Drawing.Image)
        Me.imgS2Z2.Location = New System.Drawing.Point(75, 141)
        Me.imgS2Z2.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS2Z2.Name = "imgS2Z2"
        Me.imgS2Z2.PressedBackColor = System.Drawing.Color.Empty
        Me.imgS2Z2.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgS2Z2.Size = New System.Drawing.Size(99, 22)
        Me.imgS2Z2.TabIndex = 10
        Me.imgS2Z2.Tag = "1,1"
        Me.imgS2Z2.TextDefault = "mvRMS"
        Me.imgS2Z2.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS2Z2.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgS2Z1
        '
        Me.imgS2Z1.BackColor = System.Drawing.Color.Transparent
        Me.imgS2Z1.BorderColor = System.Drawing.Color.DarkGray
        Me.imgS2Z1.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Resize
        Me.imgS2Z1.Checked = False
        Me.imgS2Z1.FocusedColor = System.Drawing.Color.Empty
        Me.imgS2Z1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS2Z1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS2Z1.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ForwardDiagonal)
        Me.imgS2Z1.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ForwardDiagonal)
        Me.imgS2Z1.ImageDefault = CType(resources.GetObject("imgS2Z1.ImageDefault"), System.Drawing.Image)
        Me.imgS2Z1.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS2Z1.ImagePressed = CType(resources.GetObject("imgS2Z1.ImagePressed"), System.Drawing.Image)
        Me.imgS2Z1.Location = New System.Drawing.Point(75, 55)
        Me.imgS2Z1.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS2Z1.Name = "imgS2Z1"
        Me.imgS2Z1.PressedBackColor = System.Drawing.Color.Empty
        Me.imgS2Z1.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgS2Z1.Size = New System.Drawing.Size(99, 22)
        Me.imgS2Z1.TabIndex = 9
        Me.imgS2Z1.Tag = "1,0"
        Me.imgS2Z1.TextDefault = "mvRMS"
        Me.imgS2Z1.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS2Z1.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'lblS2Z2
        '
        Me.lblS2Z2.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular)
        Me.lblS2Z2.Location = New System.Drawing.Point(32, 78)
        Me.lblS2Z2.Name = "lblS2Z2"
        Me.lblS2Z2.Size = New System.Drawing.Size(190, 81)
        Me.lblS2Z2.Text = "000.0"
        Me.lblS2Z2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS2Z1
        '
        Me.lblS2Z1.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular)
        Me.lblS2Z1.Location = New System.Drawing.Point(32, -9)
        Me.lblS2Z1.Name = "lblS2Z1"
        Me.lblS2Z1.Size = New System.Drawing.Size(190, 81)
        Me.lblS2Z1.Text = "000.0"
        Me.lblS2Z1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.imgS3Z3)
        Me.Panel3.Controls.Add(Me.imgS3Z2)
        Me.Panel3.Controls.Add(Me.imgS3Z1)
        Me.Panel3.Controls.Add(Me.lblS3Z1)
        Me.Panel3.Controls.Add(Me.lblS3Z2)
        Me.Panel3.Controls.Add(Me.lblS3Z3)
        Me.Panel3.Location = New System.Drawing.Point(728, 47)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(254, 164)
        '
        'imgS3Z3
        '
        Me.imgS3Z3.BackColor = System.Drawing.Color.Transparent
        Me.imgS3Z3.BorderColor = System.Drawing.Color.DarkGray
        Me.imgS3Z3.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Resize
        Me.imgS3Z3.Checked = False
        Me.imgS3Z3.FocusedColor = System.Drawing.Color.Empty
        Me.imgS3Z3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS3Z3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS3Z3.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ForwardDiagonal)
        Me.imgS3Z3.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ForwardDiagonal)
        Me.imgS3Z3.ImageDefault = CType(resources.GetObject("imgS3Z3.ImageDefault"), System.Drawing.Image)
        Me.imgS3Z3.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS3Z3.ImagePressed = CType(resources.GetObject("imgS3Z3.ImagePressed"), System.Drawing.Image)
        Me.imgS3Z3.Location = New System.Drawing.Point(148, 112)
        Me.imgS3Z3.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS3Z3.Name = "imgS3Z3"
        Me.imgS3Z3.PressedBackColor = System.Drawing.Color.Empty
        Me.imgS3Z3.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgS3Z3.Size = New System.Drawing.Size(99, 22)
        Me.imgS3Z3.TabIndex = 14
        Me.imgS3Z3.Tag = "2,2"
        Me.imgS3Z3.TextDefault = "mvRMS"
        Me.imgS3Z3.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS3Z3.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgS3Z2
        '
        Me.imgS3Z2.BackColor = System.Drawing.Color.Transparent
        Me.imgS3Z2.BorderColor = System.Drawing.Color.DarkGray
        Me.imgS3Z2.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Resize
        Me.imgS3Z2.Checked = False
        Me.imgS3Z2.FocusedColor = System.Drawing.Color.Empty
        Me.imgS3Z2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS3Z2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS3Z2.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ForwardDiagonal)
        Me.imgS3Z2.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ForwardDiagonal)
        Me.imgS3Z2.ImageDefault = CType(resources.GetObject("imgS3Z2.ImageDefault"), System.Drawing.Image)
        Me.imgS3Z2.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS3Z2.ImagePressed = CType(resources.GetObject("imgS3Z2.ImagePressed"), System.Drawing.Image)
        Me.imgS3Z2.Location = New System.Drawing.Point(148, 58)
        Me.imgS3Z2.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS3Z2.Name = "imgS3Z2"
        Me.imgS3Z2.PressedBackColor = System.Drawing.Color.Empty
        Me.imgS3Z2.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgS3Z2.Size = New System.Drawing.Size(99, 22)
        Me.imgS3Z2.TabIndex = 13
        Me.imgS3Z2.Tag = "2,1"
        Me.imgS3Z2.TextDefault = "mvRMS"
        Me.imgS3Z2.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS3Z2.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgS3Z1
        '
        Me.imgS3Z1.BackColor = System.Drawing.Color.Transparent
        Me.imgS3Z1.BorderColor = System.Drawing.Color.DarkGray
        Me.imgS3Z1.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Resize
        Me.imgS3Z1.Checked = False
        Me.imgS3Z1.FocusedColor = System.Drawing.Color.Empty
        Me.imgS3Z1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS3Z1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS3Z1.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ForwardDiagonal)
        Me.imgS3Z1.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ForwardDiagonal)
        Me.imgS3Z1.ImageDefault = CType(resources.GetObject("imgS3Z1.ImageDefault"), System.Drawing.Image)
        Me.imgS3Z1.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS3Z1.ImagePressed = CType(resources.GetObject("imgS3Z1.ImagePressed"), System.Drawing.Image)
        Me.imgS3Z1.Location = New System.Drawing.Point(148, 8)
        Me.imgS3Z1.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS3Z1.Name = "imgS3Z1"
        Me.imgS3Z1.PressedBackColor = System.Drawing.Color.Empty
        Me.imgS3Z1.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgS3Z1.Size = New System.Drawing.Size(99, 22)
        Me.imgS3Z1.TabIndex = 12
        Me.imgS3Z1.Tag = "2,0"
        Me.imgS3Z1.TextDefault = "mvRMS"
        Me.imgS3Z1.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS3Z1.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'lblS3Z1
        '
        Me.lblS3Z1.Font = New System.Drawing.Font("Arial", 40.0!, System.Drawing.FontStyle.Regular)
        Me.lblS3Z1.Location = New System.Drawing.Point(-40, -2)
        Me.lblS3Z1.Name = "lblS3Z1"
        Me.lblS3Z1.Size = New System.Drawing.Size(190, 61)
        Me.lblS3Z1.Text = "000.0"
        Me.lblS3Z1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS3Z2
        '
        Me.lblS3Z2.Font = New System.Drawing.Font("Arial", 40.0!, System.Drawing.FontStyle.Regular)
        Me.lblS3Z2.Location = New System.Drawing.Point(-40, 49)
        Me.lblS3Z2.Name = "lblS3Z2"
        Me.lblS3Z2.Size = New System.Drawing.Size(190, 61)
        Me.lblS3Z2.Text = "000.0"
        Me.lblS3Z2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS3Z3
        '
        Me.lblS3Z3.Font = New System.Drawing.Font("Arial", 40.0!, System.Drawing.FontStyle.Regular)
        Me.lblS3Z3.Location = New System.Drawing.Point(-40, 103)
        Me.lblS3Z3.Name = "lblS3Z3"
        Me.lblS3Z3.Size = New System.Drawing.Size(190, 61)
        Me.lblS3Z3.Text = "000.0"
        Me.lblS3Z3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboLoadMode
        '
        Me.cboLoadMode.Items.Add("Internal")
        Me.cboLoadMode.Items.Add("External")
        Me.cboLoadMode.Items.Add("Int/Ext")
        Me.cboLoadMode.Location = New System.Drawing.Point(592, 144)
        Me.cboLoadMode.Name = "cboLoadMode"
        Me.cboLoadMode.Size = New System.Drawing.Size(85, 23)
        Me.cboLoadMode.TabIndex = 15
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.imgS4Z4)
        Me.Panel4.Controls.Add(Me.imgS4Z3)
        Me.Panel4.Controls.Add(Me.imgS4Z2)
        Me.Panel4.Controls.Add(Me.imgS4Z1)
        Me.Panel4.Controls.Add(Me.lblS4Z1)
        Me.Panel4.Controls.Add(Me.lblS4Z2)
        Me.Panel4.Controls.Add(Me.lblS4Z3)
        Me.Panel4.Controls.Add(Me.lblS4Z4)
        Me.Panel4.Location = New System.Drawing.Point(711, 59)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(254, 164)
        '
        'imgS4Z4
        '
        Me.imgS4Z4.BackColor = System.Drawing.Color.Transparent
        Me.imgS4Z4.BorderColor = System.Drawing.Color.DarkGray
        Me.imgS4Z4.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Resize
        Me.imgS4Z4.Checked = False
        Me.imgS4Z4.FocusedColor = System.Drawing.Color.Empty
        Me.imgS4Z4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS4Z4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS4Z4.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ForwardDiagonal)
        Me.imgS4Z4.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ForwardDiagonal)
        Me.imgS4Z4.ImageDefault = CType(resources.GetObject("imgS4Z4.ImageDefault"), System.Drawing.Image)
        Me.imgS4Z4.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS4Z4.ImagePressed = CType(resources.GetObject("imgS4Z4.ImagePressed"), System.Drawing.Image)
        Me.imgS4Z4.Location = New System.Drawing.Point(144, 136)
        Me.imgS4Z4.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS4Z4.Name = "imgS4Z4"
        Me.imgS4Z4.PressedBackColor = System.Drawing.Color.Empty
        Me.imgS4Z4.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgS4Z4.Size = New System.Drawing.Size(99, 22)
        Me.imgS4Z4.TabIndex = 27
        Me.imgS4Z4.Tag = "3,3"
        Me.imgS4Z4.TextDefault = "mvRMS"
        Me.imgS4Z4.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS4Z4.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgS4Z3
        '
        Me.imgS4Z3.BackColor = System.Drawing.Color.Transparent
        Me.imgS4Z3.BorderColor = System.Drawing.Color.DarkGray
        Me.imgS4Z3.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Resize
        Me.imgS4Z3.Checked = False
        Me.imgS4Z3.FocusedColor = System.Drawing.Color.Empty
        Me.imgS4Z3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS4Z3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS4Z3.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ForwardDiagonal)
        Me.imgS4Z3.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ForwardDiagonal)
        Me.imgS4Z3.ImageDefault = CType(resources.GetObject("imgS4Z3.ImageDefault"), System.Drawing.Image)
        Me.imgS4Z3.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS4Z3.ImagePressed = CType(resources.GetObject("imgS4Z3.ImagePressed"), System.Drawing.Image)
        Me.imgS4Z3.Location = New System.Drawing.Point(5, 136)
        Me.imgS4Z3.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS4Z3.Name = "imgS4Z3"
        Me.imgS4Z3.PressedBackColor = System.Drawing.Color.Empty
        Me.imgS4Z3.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgS4Z3.Size = New System.Drawing.Size(99, 22)
        Me.imgS4Z3.TabIndex = 26
        Me.imgS4Z3.Tag = "3,2"
        Me.imgS4Z3.TextDefault = "mvRMS"
        Me.imgS4Z3.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS4Z3.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgS4Z2
        '
        Me.imgS4Z2.BackColor = System.Drawing.Color.Transparent
        Me.imgS4Z2.BorderColor = System.Drawing.Color.DarkGray
        Me.imgS4Z2.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Resize
        Me.imgS4Z2.Checked = False
        Me.imgS4Z2.FocusedColor = System.Drawing.Color.Empty
        Me.imgS4Z2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS4Z2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS4Z2.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ForwardDiagonal)
        Me.imgS4Z2.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ForwardDiagonal)
        Me.imgS4Z2.ImageDefault = CType(resources.GetObject("imgS4Z2.ImageDefault"), System.Drawing.Image)
        Me.imgS4Z2.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS4Z2.ImagePressed = CType(resources.GetObject("imgS4Z2.ImagePressed"), System.Drawing.Image)
        Me.imgS4Z2.Location = New System.Drawing.Point(144, 53)
        Me.imgS4Z2.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS4Z2.Name = "imgS4Z2"
        Me.imgS4Z2.PressedBackColor = System.Drawing.Color.Empty
        Me.imgS4Z2.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgS4Z2.Size = New System.Drawing.Size(99, 22)
        Me.imgS4Z2.TabIndex = 25
        Me.imgS4Z2.Tag = "3,1"
        Me.imgS4Z2.TextDefault = "mvRMS"
        Me.imgS4Z2.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS4Z2.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgS4Z1
        '
        Me.imgS4Z1.BackColor = System.Drawing.Color.Transparent
        Me.imgS4Z1.BorderColor = System.Drawing.Color.DarkGray
        Me.imgS4Z1.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Resize
        Me.imgS4Z1.Checked = False
        Me.imgS4Z1.FocusedColor = System.Drawing.Color.Empty
        Me.imgS4Z1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS4Z1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS4Z1.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ForwardDiagonal)
        Me.imgS4Z1.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ForwardDiagonal)
        Me.imgS4Z1.ImageDefault = CType(resources.GetObject("imgS4Z1.ImageDefault"), System.Drawing.Image)
        Me.imgS4Z1.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS4Z1.ImagePressed = CType(resources.GetObject("imgS4Z1.ImagePressed"), System.Drawing.Image)
        Me.imgS4Z1.Location = New System.Drawing.Point(5, 53)
        Me.imgS4Z1.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS4Z1.Name = "imgS4Z1"
        Me.imgS4Z1.PressedBackColor = System.Drawing.Color.Empty
        Me.imgS4Z1.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgS4Z1.Size = New System.Drawing.Size(99, 22)
        Me.imgS4Z1.TabIndex = 24
        Me.imgS4Z1.Tag = "3,0"
        Me.imgS4Z1.TextDefault = "mvRMS"
        Me.imgS4Z1.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS4Z1.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'lblS4Z1
        '
        Me.lblS4Z1.Font = New System.Drawing.Font("Arial", 34.0!, System.Drawing.FontStyle.Regular)
        Me.lblS4Z1.Location = New System.Drawing.Point(-35, -1)
        Me.lblS4Z1.Name = "lblS4Z1"
        Me.lblS4Z1.Size = New System.Drawing.Size(159, 59)
        Me.lblS4Z1.Text = "000.0"
        Me.lblS4Z1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS4Z2
        '
        Me.lblS4Z2.Font = New System.Drawing.Font("Arial", 34.0!, System.Drawing.FontStyle.Regular)
        Me.lblS4Z2.Location = New System.Drawing.Point(90, -1)
        Me.lblS4Z2.Name = "lblS4Z2"
        Me.lblS4Z2.Size = New System.Drawing.Size(159, 60)
        Me.lblS4Z2.Text = "000.0"
        Me.lblS4Z2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS4Z3
        '
        Me.lblS4Z3.Font = New System.Drawing.Font("Arial", 34.0!, System.Drawing.FontStyle.Regular)
        Me.lblS4Z3.Location = New System.Drawing.Point(-35, 82)
        Me.lblS4Z3.Name = "lblS4Z3"
        Me.lblS4Z3.Size = New System.Drawing.Size(159, 61)
        Me.lblS4Z3.Text = "000.0"
        Me.lblS4Z3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS4Z4
        '
        Me.lblS4Z4.Font = New System.Drawing.Font("Arial", 34.0!, System.Drawing.FontStyle.Regular)
        Me.lblS4Z4.Location = New System.Drawing.Point(90, 82)
        Me.lblS4Z4.Name = "lblS4Z4"
        Me.lblS4Z4.Size = New System.Drawing.Size(159, 60)
        Me.lblS4Z4.Text = "000.0"
        Me.lblS4Z4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label43)
        Me.Panel6.Controls.Add(Me.Label24)
        Me.Panel6.Controls.Add(Me.Label26)
        Me.Panel6.Controls.Add(Me.Label28)
        Me.Panel6.Controls.Add(Me.Label30)
        Me.Panel6.Controls.Add(Me.Label32)
        Me.Panel6.Controls.Add(Me.Label34)
        Me.Panel6.Controls.Add(Me.Label36)
        Me.Panel6.Controls.Add(Me.Label14)
        Me.Panel6.Controls.Add(Me.Label16)
        Me.Panel6.Controls.Add(Me.Label18)
        Me.Panel6.Controls.Add(Me.Label20)
        Me.Panel6.Controls.Add(Me.Label10)
        Me.Panel6.Controls.Add(Me.Label12)
        Me.Panel6.Controls.Add(Me.Label8)
        Me.Panel6.Controls.Add(Me.Label7)
        Me.Panel6.Controls.Add(Me.lblS6Z16)
        Me.Panel6.Controls.Add(Me.lblS6Z15)
        Me.Panel6.Controls.Add(Me.lblS6Z14)
        Me.Panel6.Controls.Add(Me.lblS6Z13)
        Me.Panel6.Controls.Add(Me.lblS6Z12)
        Me.Panel6.Controls.Add(Me.lblS6Z11)
        Me.Panel6.Controls.Add(Me.lblS6Z10)
        Me.Panel6.Controls.Add(Me.lblS6Z9)
        Me.Panel6.Controls.Add(Me.lblS6Z8)
        Me.Panel6.Controls.Add(Me.lblS6Z7)
        Me.Panel6.Controls.Add(Me.lblS6Z6)
        Me.Panel6.Controls.Add(Me.lblS6Z5)
        Me.Panel6.Controls.Add(Me.lblS6Z4)
        Me.Panel6.Controls.Add(Me.lblS6Z3)
        Me.Panel6.Controls.Add(Me.lblS6Z2)
        Me.Panel6.Controls.Add(Me.lblS6Z1)
        Me.Panel6.Location = New System.Drawing.Point(768, 427)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(254, 164)
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label43.Location = New System.Drawing.Point(181, 4)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(70, 14)
        Me.Label43.Text = "kHz"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label24.Location = New System.Drawing.Point(179, 144)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(70, 14)
        Me.Label24.Text = " Watts Cycle"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label26.Location = New System.Drawing.Point(181, 124)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(70, 14)
        Me.Label26.Text = "mA Cycle"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label28.Location = New System.Drawing.Point(181, 104)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(70, 14)
        Me.Label28.Text = "mV Cycle"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
    End Sub

#End Region

End Class
