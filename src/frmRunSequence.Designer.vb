Partial Class frmRunSequence
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRunSequence))
        Me.tmrRead = New System.Windows.Forms.Timer
        Me.pnlOneMeas = New System.Windows.Forms.Panel
        Me.imgS1Z1 = New Resco.Controls.OutlookControls.ImageButton
        Me.lblS1Z1 = New System.Windows.Forms.Label
        Me.pnlTwoMeas = New System.Windows.Forms.Panel
        Me.imgS2Z2 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgS2Z1 = New Resco.Controls.OutlookControls.ImageButton
        Me.lblS2Z2 = New System.Windows.Forms.Label
        Me.lblS2Z1 = New System.Windows.Forms.Label
        Me.pnlThreeMeas = New System.Windows.Forms.Panel
        Me.imgS3Z3 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgS3Z2 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgS3Z1 = New Resco.Controls.OutlookControls.ImageButton
        Me.lblS3Z1 = New System.Windows.Forms.Label
        Me.lblS3Z2 = New System.Windows.Forms.Label
        Me.lblS3Z3 = New System.Windows.Forms.Label
        Me.pnlFourMeas = New System.Windows.Forms.Panel
        Me.imgS4Z4 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgS4Z3 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgS4Z2 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgS4Z1 = New Resco.Controls.OutlookControls.ImageButton
        Me.lblS4Z1 = New System.Windows.Forms.Label
        Me.lblS4Z2 = New System.Windows.Forms.Label
        Me.lblS4Z3 = New System.Windows.Forms.Label
        Me.lblS4Z4 = New System.Windows.Forms.Label
        Me.pnlAllMeas = New System.Windows.Forms.Panel
        Me.Label22 = New System.Windows.Forms.Label
        Me.lblS6Z16 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.lblS6Z15 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.lblS6Z14 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.lblS6Z13 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.lblS6Z12 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.lblS6Z11 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.lblS6Z10 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.lblS6Z9 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.lblS6Z8 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.lblS6Z7 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.lblS6Z6 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.lblS6Z5 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblS6Z4 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblS6Z3 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblS6Z2 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblS6Z1 = New System.Windows.Forms.Label
        Me.pnlFiveMeas = New System.Windows.Forms.Panel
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
        Me.imgUpdate = New Resco.Controls.OutlookControls.ImageButton
        Me.imgXZoomOut = New Resco.Controls.OutlookControls.ImageButton
        Me.imgXZoomIn = New Resco.Controls.OutlookControls.ImageButton
        Me.imgGraphSave = New Resco.Controls.OutlookControls.ImageButton
        Me.imgGraphLoad = New Resco.Controls.OutlookControls.ImageButton
        Me.imgCloseGraph = New Resco.Controls.OutlookControls.ImageButton
        Me.imgGraphHold = New Resco.Controls.OutlookControls.ImageButton
        Me.CompactChart1 = New Resco.Controls.CompactChart.CompactChart
        Me.Label5 = New System.Windows.Forms.Label
        Me.chkAutoZoom = New System.Windows.Forms.CheckBox
        Me.cmdYZoomOut = New System.Windows.Forms.Button
        Me.cmdYZoomIn = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblBytesReceived = New System.Windows.Forms.Label
        Me.scrXaxisStart = New System.Windows.Forms.HScrollBar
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
        Me.imgMeas6 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeas5 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeas4 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeas3 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeas2 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeas1 = New Resco.Controls.OutlookControls.ImageButton
        Me.Label9 = New System.Windows.Forms.Label
        Me.imgFilterSlow = New Resco.Controls.OutlookControls.ImageButton
        Me.imgFilterMedium = New Resco.Controls.OutlookControls.ImageButton
        Me.imgFilterFast = New Resco.Controls.OutlookControls.ImageButton
        Me.imgInput100 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgInput1000 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgInputAuto = New Resco.Controls.OutlookControls.ImageButton
        Me.imgModeContinuous = New Resco.Controls.OutlookControls.ImageButton
        Me.imgModePulsed = New Resco.Controls.OutlookControls.ImageButton
        Me.imgModeAuto = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton2 = New Resco.Controls.OutlookControls.ImageButton
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Label15 = New System.Windows.Forms.Label
        Me.imgAbortSequence = New Resco.Controls.OutlookControls.ImageButton
        Me.imgPrevious = New Resco.Controls.OutlookControls.ImageButton
        Me.imgNextStep = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlRFPower = New System.Windows.Forms.Panel
        Me.pnlStepRfMeasureInstructions = New System.Windows.Forms.Panel
        Me.txtStepRfMeasureInstructions = New System.Windows.Forms.TextBox
        Me.lblStepRfMeasureTitle = New System.Windows.Forms.Label
        Me.imgLoad = New Resco.Controls.OutlookControls.ImageButton
        Me.imgPulsed = New Resco.Controls.OutlookControls.ImageButton
        Me.imgAveraging = New Resco.Controls.OutlookControls.ImageButton
        Me.imgRange = New Resco.Controls.OutlookControls.ImageButton
        Me.imgLeakageSelect = New Resco.Controls.OutlookControls.ImageButton
        Me.imgShowConnection = New Resco.Controls.OutlookControls.ImageButton
        Me.imgCapture = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlLoadConfig = New System.Windows.Forms.Panel
        Me.imgLoadOK = New Resco.Controls.OutlookControls.ImageButton
        Me.lblCombinedLoad = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.imgExtLoad = New Resco.Controls.OutlookControls.ImageButton
        Me.imgIntLoad = New Resco.Controls.OutlookControls.ImageButton
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.optIntExt = New System.Windows.Forms.RadioButton
        Me.optExternal = New System.Windows.Forms.RadioButton
        Me.optInternal = New System.Windows.Forms.RadioButton
        Me.Label52 = New System.Windows.Forms.Label
        Me.pnlAllMeasCont = New System.Windows.Forms.Panel
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.lblS6Z9Cont = New System.Windows.Forms.Label
        Me.lblS6Z8Cont = New System.Windows.Forms.Label
        Me.lblS6Z7Cont = New System.Windows.Forms.Label
        Me.lblS6Z6Cont = New System.Windows.Forms.Label
        Me.lblS6Z5Cont = New System.Windows.Forms.Label
        Me.lblS6Z4Cont = New System.Windows.Forms.Label
        Me.lblS6Z3Cont = New System.Windows.Forms.Label
        Me.lblS6Z2Cont = New System.Windows.Forms.Label
        Me.lblS6Z1Cont = New System.Windows.Forms.Label
        Me.imgDisplayMode = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlInstruction = New System.Windows.Forms.Panel
        Me.txtInstruction = New System.Windows.Forms.TextBox
        Me.lblTitle = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.tmrDebounce = New System.Windows.Forms.Timer
        Me.pnlCurveGraph = New System.Windows.Forms.Panel
        Me.pnlLoadCurveTriggerDelay = New System.Windows.Forms.Panel
        Me.lblLoadCurveTriggerDelay = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.pnlStepLoadCurveInstructions = New System.Windows.Forms.Panel
        Me.txtStepLoadCurveInstructions = New System.Windows.Forms.TextBox
        Me.lblStepLoadCurveTitle = New System.Windows.Forms.Label
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.imgRerunCurve = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlStartCurve = New System.Windows.Forms.Panel
        Me.imgStartCurve = New Resco.Controls.OutlookControls.ImageButton
        Me.Label44 = New System.Windows.Forms.Label
        Me.pnlDeactivate = New System.Windows.Forms.Panel
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.imgView = New Resco.Controls.OutlookControls.ImageButton
        Me.imgSave = New Resco.Controls.OutlookControls.ImageButton
        Me.txtResponse = New System.Windows.Forms.TextBox
        Me.imgAbort = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlSetBRIRODOR = New System.Windows.Forms.Panel
        Me.imgContinue = New Resco.Controls.OutlookControls.ImageButton
        Me.lblSetPower = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.pnlActivate = New System.Windows.Forms.Panel
        Me.Label27 = New System.Windows.Forms.Label
        Me.lblPowerSetting = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.chtPowerCurve = New Resco.Controls.CompactChart.CompactChart
        Me.pnlStepCQM = New System.Windows.Forms.Panel
        Me.pnlCqmAutoRun = New System.Windows.Forms.Panel
        Me.imgCqmAutoTestStart = New Resco.Controls.OutlookControls.ImageButton
        Me.imgCqmAutoStop = New Resco.Controls.OutlookControls.ImageButton
        Me.lblCqmAutoStop = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.imgCqmAuto = New Resco.Controls.OutlookControls.ImageButton
        Me.Label11 = New System.Windows.Forms.Label
        Me.imgCqm = New Resco.Controls.OutlookControls.ImageButton
        Me.txtRunCqmInstructions = New System.Windows.Forms.TextBox
        Me.lblRunCqmTitle = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.pnlAllowUserEdit = New OpenNETCF.Windows.Forms.GroupBox
        Me.imgOhmsChange = New Resco.Controls.OutlookControls.ImageButton
        Me.imgOhmsDown = New Resco.Controls.OutlookControls.ImageButton
        Me.imgOhmsUp = New Resco.Controls.OutlookControls.ImageButton
        Me.Label41 = New System.Windows.Forms.Label
        Me.imgOpenCqm = New Resco.Controls.OutlookControls.ImageButton
        Me.imgZero = New Resco.Controls.OutlookControls.ImageButton
        Me.imgPercentChange = New Resco.Controls.OutlookControls.ImageButton
        Me.imgRunPercentDown = New Resco.Controls.OutlookControls.ImageButton
        Me.imgPercentUp = New Resco.Controls.OutlookControls.ImageButton
        Me.Label40 = New System.Windows.Forms.Label
        Me.lblStepInfo = New System.Windows.Forms.Label
        Me.pctRfMeasure = New System.Windows.Forms.PictureBox
        Me.pctLeakage1B = New System.Windows.Forms.PictureBox
        Me.pctLeakage3 = New System.Windows.Forms.PictureBox
        Me.pctLeakage2 = New System.Windows.Forms.PictureBox
        Me.pctLeakage1a = New System.Windows.Forms.PictureBox
        Me.pnlConfiguring = New System.Windows.Forms.Panel
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.optStepShowMeter = New System.Windows.Forms.RadioButton
        Me.optStepShowText = New System.Windows.Forms.RadioButton
        Me.chkStepPass = New Resco.Controls.OutlookControls.ImageButton
        Me.chkStepFail = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlComplete = New System.Windows.Forms.Panel
        Me.imgSequencePrintDetails = New Resco.Controls.OutlookControls.ImageButton
        Me.imgSequenceDoneExit = New Resco.Controls.OutlookControls.ImageButton
        Me.imgSequenceNext = New Resco.Controls.OutlookControls.ImageButton
        Me.imgSequenceMenu = New Resco.Controls.OutlookControls.ImageButton
        Me.imgSequenceSave = New Resco.Controls.OutlookControls.ImageButton
        Me.imgSequencePrint = New Resco.Controls.OutlookControls.ImageButton
        Me.lblSequenceResults = New System.Windows.Forms.Label
        Me.imgAttach = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlNotes = New System.Windows.Forms.Panel
        Me.imgNotesClear = New Resco.Controls.OutlookControls.ImageButton
        Me.imgNotesDone = New Resco.Controls.OutlookControls.ImageButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtStepNotes = New System.Windows.Forms.TextBox
        Me.lblNotesInfo = New System.Windows.Forms.Label
        Me.pnlPrintProgress = New System.Windows.Forms.Panel
        Me.pgbPrintStatus = New System.Windows.Forms.ProgressBar
        Me.Label81 = New System.Windows.Forms.Label
        Me.lblPrintProgress = New System.Windows.Forms.Label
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
        Me.Label46 = New System.Windows.Forms.Label
        Me.imgMeasCont6 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeasCont5 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeasCont4 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeasCont3 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeasCont2 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMeasCont1 = New Resco.Controls.OutlookControls.ImageButton
        Me.tmrAutoCapture = New System.Windows.Forms.Timer
        Me.pnlDutUpdate = New System.Windows.Forms.Panel
        Me.pgbConfigureDUT = New System.Windows.Forms.ProgressBar
        Me.Label65 = New System.Windows.Forms.Label
        Me.pnlPdfMenu = New System.Windows.Forms.Panel
        Me.imgSequencePdfDetails = New Resco.Controls.OutlookControls.ImageButton
        Me.imgSequencePdfSummary = New Resco.Controls.OutlookControls.ImageButton
        Me.imgSequencePdfCancel = New Resco.Controls.OutlookControls.ImageButton
        Me.Label119 = New System.Windows.Forms.Label
        Me.pctLeakage3NewLB = New System.Windows.Forms.PictureBox
        Me.pctLeakage2NewLB = New System.Windows.Forms.PictureBox
        Me.pnlOneMeas.SuspendLayout()
        Me.pnlTwoMeas.SuspendLayout()
        Me.pnlThreeMeas.SuspendLayout()
        Me.pnlFourMeas.SuspendLayout()
        Me.pnlAllMeas.SuspendLayout()
        Me.pnlFiveMeas.SuspendLayout()
        Me.pnlMeasureMent.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.pnlRFPower.SuspendLayout()
        Me.pnlStepRfMeasureInstructions.SuspendLayout()
        Me.pnlLoadConfig.SuspendLayout()
        Me.pnlAllMeasCont.SuspendLayout()
        Me.pnlInstruction.SuspendLayout()
        Me.pnlCurveGraph.SuspendLayout()
        Me.pnlLoadCurveTriggerDelay.SuspendLayout()
        Me.pnlStepLoadCurveInstructions.SuspendLayout()
        Me.pnlStartCurve.SuspendLayout()
        Me.pnlDeactivate.SuspendLayout()
        Me.pnlSetBRIRODOR.SuspendLayout()
        Me.pnlActivate.SuspendLayout()
        Me.pnlStepCQM.SuspendLayout()
        Me.pnlCqmAutoRun.SuspendLayout()
        Me.pnlAllowUserEdit.SuspendLayout()
        Me.pnlConfiguring.SuspendLayout()
        Me.pnlComplete.SuspendLayout()
        Me.pnlNotes.SuspendLayout()
        Me.pnlPrintProgress.SuspendLayout()
        Me.pnlMeasureMentCont.SuspendLayout()
        Me.pnlDutUpdate.SuspendLayout()
        Me.pnlPdfMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'tmrRead
        '
        Me.tmrRead.Interval = 250
        '
        'pnlOneMeas
        '
        Me.pnlOneMeas.Controls.Add(Me.imgS1Z1)
        Me.pnlOneMeas.Controls.Add(Me.lblS1Z1)
        Me.pnlOneMeas.Location = New System.Drawing.Point(263, 76)
        Me.pnlOneMeas.Name = "pnlOneMeas"
        Me.pnlOneMeas.Size = New System.Drawing.Size(254, 164)
        '
        'imgS1Z1
        '
        Me.imgS1Z1.BackColor = System.Drawing.Color.Transparent
        Me.imgS1Z1.BorderColor = System.Drawing.Color.DarkGray
        Me.imgS1Z1.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgS1Z1.Checked = False
        Me.imgS1Z1.FocusedColor = System.Drawing.Color.Empty
        Me.imgS1Z1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS1Z1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS1Z1.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgS1Z1.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgS1Z1.ImageDefault = CType(resources.GetObject("imgS1Z1.ImageDefault"), System.Drawing.Image)
        Me.imgS1Z1.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS1Z1.ImagePressed = CType(resources.GetObject("imgS1Z1.ImagePressed"), System.Drawing.Image)
        Me.imgS1Z1.Location = New System.Drawing.Point(73, 124)
        Me.imgS1Z1.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS1Z1.Name = "imgS1Z1"
        Me.imgS1Z1.PressedBackColor = System.Drawing.Color.Empty
        Me.imgS1Z1.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgS1Z1.Size = New System.Drawing.Size(126, 23)
        Me.imgS1Z1.TabIndex = 5
        Me.imgS1Z1.Tag = "0,0"
        Me.imgS1Z1.TextDefault = "mvRMS"
        Me.imgS1Z1.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS1Z1.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'lblS1Z1
        '
        Me.lblS1Z1.Font = New System.Drawing.Font("Arial", 72.0!, System.Drawing.FontStyle.Regular)
        Me.lblS1Z1.Location = New System.Drawing.Point(-43, 16)
        Me.lblS1Z1.Name = "lblS1Z1"
        Me.lblS1Z1.Size = New System.Drawing.Size(290, 109)
        Me.lblS1Z1.Text = "000.0"
        Me.lblS1Z1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'pnlTwoMeas
        '
        Me.pnlTwoMeas.Controls.Add(Me.imgS2Z2)
        Me.pnlTwoMeas.Controls.Add(Me.imgS2Z1)
        Me.pnlTwoMeas.Controls.Add(Me.lblS2Z2)
        Me.pnlTwoMeas.Controls.Add(Me.lblS2Z1)
        Me.pnlTwoMeas.Location = New System.Drawing.Point(181, 83)
        Me.pnlTwoMeas.Name = "pnlTwoMeas"
        Me.pnlTwoMeas.Size = New System.Drawing.Size(254, 164)
        '
        'imgS2Z2
        '
        Me.imgS2Z2.BackColor = System.Drawing.Color.Transparent
        Me.imgS2Z2.BorderColor = System.Drawing.Color.DarkGray
        Me.imgS2Z2.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgS2Z2.Checked = False
        Me.imgS2Z2.FocusedColor = System.Drawing.Color.Empty
        Me.imgS2Z2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS2Z2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS2Z2.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgS2Z2.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgS2Z2.ImageDefault = CType(resources.GetObject("imgS2Z2.ImageDefault"), System.Drawing.Image)
        Me.imgS2Z2.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS2Z2.ImagePressed = CType(resources.GetObject("imgS2Z2.ImagePressed"), System.Drawing.Image)
        Me.imgS2Z2.Location = New System.Drawing.Point(64, 139)
        Me.imgS2Z2.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS2Z2.Name = "imgS2Z2"
        Me.imgS2Z2.PressedBackColor = System.Drawing.Color.Empty
        Me.imgS2Z2.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgS2Z2.Size = New System.Drawing.Size(126, 23)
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
        Me.imgS2Z1.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgS2Z1.Checked = False
        Me.imgS2Z1.FocusedColor = System.Drawing.Color.Empty
        Me.imgS2Z1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS2Z1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS2Z1.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgS2Z1.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgS2Z1.ImageDefault = CType(resources.GetObject("imgS2Z1.ImageDefault"), System.Drawing.Image)
        Me.imgS2Z1.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS2Z1.ImagePressed = CType(resources.GetObject("imgS2Z1.ImagePressed"), System.Drawing.Image)
        Me.imgS2Z1.Location = New System.Drawing.Point(75, 59)
        Me.imgS2Z1.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS2Z1.Name = "imgS2Z1"
        Me.imgS2Z1.PressedBackColor = System.Drawing.Color.Empty
        Me.imgS2Z1.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgS2Z1.Size = New System.Drawing.Size(104, 23)
        Me.imgS2Z1.TabIndex = 9
        Me.imgS2Z1.Tag = "1,0"
        Me.imgS2Z1.TextDefault = "mvRMS"
        Me.imgS2Z1.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS2Z1.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'lblS2Z2
        '
        Me.lblS2Z2.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular)
        Me.lblS2Z2.Location = New System.Drawing.Point(32, 76)
        Me.lblS2Z2.Name = "lblS2Z2"
        Me.lblS2Z2.Size = New System.Drawing.Size(190, 81)
        Me.lblS2Z2.Text = "000.0"
        Me.lblS2Z2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS2Z1
        '
        Me.lblS2Z1.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular)
        Me.lblS2Z1.Location = New System.Drawing.Point(32, -3)
        Me.lblS2Z1.Name = "lblS2Z1"
        Me.lblS2Z1.Size = New System.Drawing.Size(190, 81)
        Me.lblS2Z1.Text = "000.0"
        Me.lblS2Z1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'pnlThreeMeas
        '
        Me.pnlThreeMeas.Controls.Add(Me.imgS3Z3)
        Me.pnlThreeMeas.Controls.Add(Me.imgS3Z2)
        Me.pnlThreeMeas.Controls.Add(Me.imgS3Z1)
        Me.pnlThreeMeas.Controls.Add(Me.lblS3Z1)
        Me.pnlThreeMeas.Controls.Add(Me.lblS3Z2)
        Me.pnlThreeMeas.Controls.Add(Me.lblS3Z3)
        Me.pnlThreeMeas.Location = New System.Drawing.Point(280, 52)
        Me.pnlThreeMeas.Name = "pnlThreeMeas"
        Me.pnlThreeMeas.Size = New System.Drawing.Size(254, 164)
        '
        'imgS3Z3
        '
        Me.imgS3Z3.BackColor = System.Drawing.Color.Transparent
        Me.imgS3Z3.BorderColor = System.Drawing.Color.DarkGray
        Me.imgS3Z3.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgS3Z3.Checked = False
        Me.imgS3Z3.FocusedColor = System.Drawing.Color.Empty
        Me.imgS3Z3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS3Z3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS3Z3.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgS3Z3.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgS3Z3.ImageDefault = CType(resources.GetObject("imgS3Z3.ImageDefault"), System.Drawing.Image)
        Me.imgS3Z3.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS3Z3.ImagePressed = CType(resources.GetObject("imgS3Z3.ImagePressed"), System.Drawing.Image)
        Me.imgS3Z3.Location = New System.Drawing.Point(150, 114)
        Me.imgS3Z3.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS3Z3.Name = "imgS3Z3"
        Me.imgS3Z3.PressedBackColor = System.Drawing.Color.Empty
        Me.imgS3Z3.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgS3Z3.Size = New System.Drawing.Size(104, 23)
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
        Me.imgS3Z2.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgS3Z2.Checked = False
        Me.imgS3Z2.FocusedColor = System.Drawing.Color.Empty
        Me.imgS3Z2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS3Z2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS3Z2.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgS3Z2.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgS3Z2.ImageDefault = CType(resources.GetObject("imgS3Z2.ImageDefault"), System.Drawing.Image)
        Me.imgS3Z2.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS3Z2.ImagePressed = CType(resources.GetObject("imgS3Z2.ImagePressed"), System.Drawing.Image)
        Me.imgS3Z2.Location = New System.Drawing.Point(150, 62)
        Me.imgS3Z2.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS3Z2.Name = "imgS3Z2"
        Me.imgS3Z2.PressedBackColor = System.Drawing.Color.Empty
        Me.imgS3Z2.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgS3Z2.Size = New System.Drawing.Size(104, 23)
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
        Me.imgS3Z1.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgS3Z1.Checked = False
        Me.imgS3Z1.FocusedColor = System.Drawing.Color.Empty
        Me.imgS3Z1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS3Z1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS3Z1.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgS3Z1.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgS3Z1.ImageDefault = CType(resources.GetObject("imgS3Z1.ImageDefault"), System.Drawing.Image)
        Me.imgS3Z1.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS3Z1.ImagePressed = CType(resources.GetObject("imgS3Z1.ImagePressed"), System.Drawing.Image)
        Me.imgS3Z1.Location = New System.Drawing.Point(150, 12)
        Me.imgS3Z1.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS3Z1.Name = "imgS3Z1"
        Me.imgS3Z1.PressedBackColor = System.Drawing.Color.Empty
        Me.imgS3Z1.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgS3Z1.Size = New System.Drawing.Size(104, 23)
        Me.imgS3Z1.TabIndex = 12
        Me.imgS3Z1.Tag = "2,0"
        Me.imgS3Z1.TextDefault = "mvRMS"
        Me.imgS3Z1.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS3Z1.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'lblS3Z1
        '
        Me.lblS3Z1.Font = New System.Drawing.Font("Arial", 40.0!, System.Drawing.FontStyle.Regular)
        Me.lblS3Z1.Location = New System.Drawing.Point(-38, -1)
        Me.lblS3Z1.Name = "lblS3Z1"
        Me.lblS3Z1.Size = New System.Drawing.Size(190, 61)
        Me.lblS3Z1.Text = "000.0"
        Me.lblS3Z1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS3Z2
        '
        Me.lblS3Z2.Font = New System.Drawing.Font("Arial", 40.0!, System.Drawing.FontStyle.Regular)
        Me.lblS3Z2.Location = New System.Drawing.Point(-38, 50)
        Me.lblS3Z2.Name = "lblS3Z2"
        Me.lblS3Z2.Size = New System.Drawing.Size(190, 61)
        Me.lblS3Z2.Text = "000.0"
        Me.lblS3Z2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS3Z3
        '
        Me.lblS3Z3.Font = New System.Drawing.Font("Arial", 40.0!, System.Drawing.FontStyle.Regular)
        Me.lblS3Z3.Location = New System.Drawing.Point(-38, 102)
        Me.lblS3Z3.Name = "lblS3Z3"
        Me.lblS3Z3.Size = New System.Drawing.Size(190, 61)
        Me.lblS3Z3.Text = "000.0"
        Me.lblS3Z3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'pnlFourMeas
        '
        Me.pnlFourMeas.Controls.Add(Me.imgS4Z4)
        Me.pnlFourMeas.Controls.Add(Me.imgS4Z3)
        Me.pnlFourMeas.Controls.Add(Me.imgS4Z2)
        Me.pnlFourMeas.Controls.Add(Me.imgS4Z1)
        Me.pnlFourMeas.Controls.Add(Me.lblS4Z1)
        Me.pnlFourMeas.Controls.Add(Me.lblS4Z2)
        Me.pnlFourMeas.Controls.Add(Me.lblS4Z3)
        Me.pnlFourMeas.Controls.Add(Me.lblS4Z4)
        Me.pnlFourMeas.Location = New System.Drawing.Point(293, 41)
        Me.pnlFourMeas.Name = "pnlFourMeas"
        Me.pnlFourMeas.Size = New System.Drawing.Size(254, 164)
        '
        'imgS4Z4
        '
        Me.imgS4Z4.BackColor = System.Drawing.Color.Transparent
        Me.imgS4Z4.BorderColor = System.Drawing.Color.DarkGray
        Me.imgS4Z4.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgS4Z4.Checked = False
        Me.imgS4Z4.FocusedColor = System.Drawing.Color.Empty
        Me.imgS4Z4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS4Z4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS4Z4.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgS4Z4.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgS4Z4.ImageDefault = CType(resources.GetObject("imgS4Z4.ImageDefault"), System.Drawing.Image)
        Me.imgS4Z4.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS4Z4.ImagePressed = CType(resources.GetObject("imgS4Z4.ImagePressed"), System.Drawing.Image)
        Me.imgS4Z4.Location = New System.Drawing.Point(141, 134)
        Me.imgS4Z4.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS4Z4.Name = "imgS4Z4"
        Me.imgS4Z4.PressedBackColor = System.Drawing.Color.Empty
        Me.imgS4Z4.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgS4Z4.Size = New System.Drawing.Size(104, 23)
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
        Me.imgS4Z3.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgS4Z3.Checked = False
        Me.imgS4Z3.FocusedColor = System.Drawing.Color.Empty
        Me.imgS4Z3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS4Z3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS4Z3.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgS4Z3.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgS4Z3.ImageDefault = CType(resources.GetObject("imgS4Z3.ImageDefault"), System.Drawing.Image)
        Me.imgS4Z3.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS4Z3.ImagePressed = CType(resources.GetObject("imgS4Z3.ImagePressed"), System.Drawing.Image)
        Me.imgS4Z3.Location = New System.Drawing.Point(3, 134)
        Me.imgS4Z3.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS4Z3.Name = "imgS4Z3"
        Me.imgS4Z3.PressedBackColor = System.Drawing.Color.Empty
        Me.imgS4Z3.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgS4Z3.Size = New System.Drawing.Size(104, 23)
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
        Me.imgS4Z2.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgS4Z2.Checked = False
        Me.imgS4Z2.FocusedColor = System.Drawing.Color.Empty
        Me.imgS4Z2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS4Z2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS4Z2.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgS4Z2.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgS4Z2.ImageDefault = CType(resources.GetObject("imgS4Z2.ImageDefault"), System.Drawing.Image)
        Me.imgS4Z2.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS4Z2.ImagePressed = CType(resources.GetObject("imgS4Z2.ImagePressed"), System.Drawing.Image)
        Me.imgS4Z2.Location = New System.Drawing.Point(141, 51)
        Me.imgS4Z2.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS4Z2.Name = "imgS4Z2"
        Me.imgS4Z2.PressedBackColor = System.Drawing.Color.Empty
        Me.imgS4Z2.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgS4Z2.Size = New System.Drawing.Size(104, 23)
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
        Me.imgS4Z1.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgS4Z1.Checked = False
        Me.imgS4Z1.FocusedColor = System.Drawing.Color.Empty
        Me.imgS4Z1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS4Z1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS4Z1.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgS4Z1.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgS4Z1.ImageDefault = CType(resources.GetObject("imgS4Z1.ImageDefault"), System.Drawing.Image)
        Me.imgS4Z1.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS4Z1.ImagePressed = CType(resources.GetObject("imgS4Z1.ImagePressed"), System.Drawing.Image)
        Me.imgS4Z1.Location = New System.Drawing.Point(3, 51)
        Me.imgS4Z1.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS4Z1.Name = "imgS4Z1"
        Me.imgS4Z1.PressedBackColor = System.Drawing.Color.Empty
        Me.imgS4Z1.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgS4Z1.Size = New System.Drawing.Size(104, 23)
        Me.imgS4Z1.TabIndex = 24
        Me.imgS4Z1.Tag = "3,0"
        Me.imgS4Z1.TextDefault = "mvRMS"
        Me.imgS4Z1.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS4Z1.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'lblS4Z1
        '
        Me.lblS4Z1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular)
        Me.lblS4Z1.Location = New System.Drawing.Point(-37, 1)
        Me.lblS4Z1.Name = "lblS4Z1"
        Me.lblS4Z1.Size = New System.Drawing.Size(159, 59)
        Me.lblS4Z1.Text = "000.0"
        Me.lblS4Z1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS4Z2
        '
        Me.lblS4Z2.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular)
        Me.lblS4Z2.Location = New System.Drawing.Point(92, 0)
        Me.lblS4Z2.Name = "lblS4Z2"
        Me.lblS4Z2.Size = New System.Drawing.Size(159, 60)
        Me.lblS4Z2.Text = "000.0"
        Me.lblS4Z2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS4Z3
        '
        Me.lblS4Z3.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular)
        Me.lblS4Z3.Location = New System.Drawing.Point(-37, 83)
        Me.lblS4Z3.Name = "lblS4Z3"
        Me.lblS4Z3.Size = New System.Drawing.Size(159, 61)
        Me.lblS4Z3.Text = "000.0"
        Me.lblS4Z3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS4Z4
        '
        Me.lblS4Z4.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular)
        Me.lblS4Z4.Location = New System.Drawing.Point(92, 83)
        Me.lblS4Z4.Name = "lblS4Z4"
        Me.lblS4Z4.Size = New System.Drawing.Size(159, 60)
        Me.lblS4Z4.Text = "000.0"
        Me.lblS4Z4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'pnlAllMeas
        '
        Me.pnlAllMeas.Controls.Add(Me.Label22)
        Me.pnlAllMeas.Controls.Add(Me.lblS6Z16)
        Me.pnlAllMeas.Controls.Add(Me.Label24)
        Me.pnlAllMeas.Controls.Add(Me.lblS6Z15)
        Me.pnlAllMeas.Controls.Add(Me.Label26)
        Me.pnlAllMeas.Controls.Add(Me.lblS6Z14)
        Me.pnlAllMeas.Controls.Add(Me.Label28)
        Me.pnlAllMeas.Controls.Add(Me.lblS6Z13)
        Me.pnlAllMeas.Controls.Add(Me.Label30)
        Me.pnlAllMeas.Controls.Add(Me.lblS6Z12)
        Me.pnlAllMeas.Controls.Add(Me.Label32)
        Me.pnlAllMeas.Controls.Add(Me.lblS6Z11)
        Me.pnlAllMeas.Controls.Add(Me.Label34)
        Me.pnlAllMeas.Controls.Add(Me.lblS6Z10)
        Me.pnlAllMeas.Controls.Add(Me.Label36)
        Me.pnlAllMeas.Controls.Add(Me.lblS6Z9)
        Me.pnlAllMeas.Controls.Add(Me.Label14)
        Me.pnlAllMeas.Controls.Add(Me.lblS6Z8)
        Me.pnlAllMeas.Controls.Add(Me.Label16)
        Me.pnlAllMeas.Controls.Add(Me.lblS6Z7)
        Me.pnlAllMeas.Controls.Add(Me.Label18)
        Me.pnlAllMeas.Controls.Add(Me.lblS6Z6)
        Me.pnlAllMeas.Controls.Add(Me.Label20)
        Me.pnlAllMeas.Controls.Add(Me.lblS6Z5)
        Me.pnlAllMeas.Controls.Add(Me.Label10)
        Me.pnlAllMeas.Controls.Add(Me.lblS6Z4)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
    End Sub
End Class
