Partial Class frmAutoSequence
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAutoSequence))
        Me.cmdMain = New Resco.Controls.OutlookControls.ImageButton
        Me.AdvancedList1 = New Resco.Controls.AdvancedList.AdvancedList
        Me.lblSequenceName = New System.Windows.Forms.Label
        Me.pnlStepConfig = New System.Windows.Forms.Panel
        Me.imgEditBack = New Resco.Controls.OutlookControls.ImageButton
        Me.imgEditCancel = New Resco.Controls.OutlookControls.ImageButton
        Me.imgDutSetup = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlDutSetup = New System.Windows.Forms.Panel
        Me.chkAutoAdvance = New System.Windows.Forms.CheckBox
        Me.chkAutoCapture = New System.Windows.Forms.CheckBox
        Me.pnlDutControl = New System.Windows.Forms.Panel
        Me.imgDutSetupHelp = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlDutSetupModel = New System.Windows.Forms.Panel
        Me.Label103 = New System.Windows.Forms.Label
        Me.cboDutMode = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.cboDutOutput = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.cboBRIRODORMan = New System.Windows.Forms.ComboBox
        Me.cboBRIRODORModel = New System.Windows.Forms.ComboBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.pnlDutSetupManual = New System.Windows.Forms.Panel
        Me.imgHelpRs232 = New Resco.Controls.OutlookControls.ImageButton
        Me.txtDutCommand = New System.Windows.Forms.TextBox
        Me.lblDutCommand = New System.Windows.Forms.Label
        Me.cboDutBaudRate = New System.Windows.Forms.ComboBox
        Me.lblDutBaudRate = New System.Windows.Forms.Label
        Me.chkDutEnableRs232 = New System.Windows.Forms.CheckBox
        Me.cboDutFootSwitch = New System.Windows.Forms.ComboBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.cboDutSetup = New System.Windows.Forms.ComboBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.optTriggerMILATRO = New System.Windows.Forms.RadioButton
        Me.optTriggerManual = New System.Windows.Forms.RadioButton
        Me.imgStepDutBack = New Resco.Controls.OutlookControls.ImageButton
        Me.Label84 = New System.Windows.Forms.Label
        Me.imgEditOk = New Resco.Controls.OutlookControls.ImageButton
        Me.imgStepSetup = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlStepRfMeasure = New System.Windows.Forms.Panel
        Me.imgStepRfMeasureBack = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlLimitConfig = New System.Windows.Forms.Panel
        Me.chkAllowOperatorPassFail = New System.Windows.Forms.CheckBox
        Me.pnlToleranceEqual = New System.Windows.Forms.Panel
        Me.lblBrirodorLowLimit = New System.Windows.Forms.Label
        Me.lblBrirodorHighLimit = New System.Windows.Forms.Label
        Me.imgBrirodorLowLimit = New Resco.Controls.OutlookControls.ImageButton
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.imgBrirodorHighLimit = New Resco.Controls.OutlookControls.ImageButton
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.cboToleranceType = New System.Windows.Forms.ComboBox
        Me.cboBrirodorType = New System.Windows.Forms.ComboBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.cboBrirodorMode = New System.Windows.Forms.ComboBox
        Me.imgBrirodorSetting = New Resco.Controls.OutlookControls.ImageButton
        Me.Label37 = New System.Windows.Forms.Label
        Me.imgBrirodorExpected = New Resco.Controls.OutlookControls.ImageButton
        Me.imgBrirodorExpectedUnits = New Resco.Controls.OutlookControls.ImageButton
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.imgDisplayMode = New Resco.Controls.OutlookControls.ImageButton
        Me.imgRange = New Resco.Controls.OutlookControls.ImageButton
        Me.imgAveraging = New Resco.Controls.OutlookControls.ImageButton
        Me.imgLoad = New Resco.Controls.OutlookControls.ImageButton
        Me.imgPulsed = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlInputMode = New System.Windows.Forms.Panel
        Me.Label62 = New System.Windows.Forms.Label
        Me.imgModeContinuous = New Resco.Controls.OutlookControls.ImageButton
        Me.imgModePulsed = New Resco.Controls.OutlookControls.ImageButton
        Me.imgModeAuto = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlInputRange = New System.Windows.Forms.Panel
        Me.Label61 = New System.Windows.Forms.Label
        Me.imgInput100 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgInput1000 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgInputAuto = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlFilterSpeed = New System.Windows.Forms.Panel
        Me.Label60 = New System.Windows.Forms.Label
        Me.imgFilterSlow = New Resco.Controls.OutlookControls.ImageButton
        Me.imgFilterMedium = New Resco.Controls.OutlookControls.ImageButton
        Me.imgFilterFast = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlLeakageMode = New System.Windows.Forms.Panel
        Me.imgRFMeasure = New Resco.Controls.OutlookControls.ImageButton
        Me.imgLeakage3 = New Resco.Controls.OutlookControls.ImageButton
        Me.Label53 = New System.Windows.Forms.Label
        Me.imgLeakage2 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgLeakage1b = New Resco.Controls.OutlookControls.ImageButton
        Me.imgLeakage1a = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlScreenSelect = New System.Windows.Forms.Panel
        Me.imgScreen6 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgScreen5 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgScreen4 = New Resco.Controls.OutlookControls.ImageButton
        Me.Label59 = New System.Windows.Forms.Label
        Me.imgScreen3 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgScreen2 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgScreen1 = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlLoadConfig = New System.Windows.Forms.Panel
        Me.chkAllowLoadModify = New System.Windows.Forms.CheckBox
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
        Me.pnlToleranceSelect = New System.Windows.Forms.Panel
        Me.optConfigScreen = New System.Windows.Forms.RadioButton
        Me.optConfigTolerance = New System.Windows.Forms.RadioButton
        Me.lblConfigure = New System.Windows.Forms.Label
        Me.pnlAllMeas = New System.Windows.Forms.Panel
        Me.Label24 = New System.Windows.Forms.Label
        Me.lblS6Z16 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.lblS6Z15 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.lblS6Z14 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.lblS6Z13 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.lblS6Z12 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.lblS6Z11 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.lblS6Z10 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.lblS6Z9 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.lblS6Z8 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.lblS6Z7 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.lblS6Z6 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.lblS6Z5 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.lblS6Z4 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.lblS6Z3 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.lblS6Z2 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.lblS6Z1 = New System.Windows.Forms.Label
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
        Me.lbS4Z1 = New System.Windows.Forms.Label
        Me.lbS4Z2 = New System.Windows.Forms.Label
        Me.lbS4Z3 = New System.Windows.Forms.Label
        Me.lbS4Z4 = New System.Windows.Forms.Label
        Me.imgLeakageSelect = New Resco.Controls.OutlookControls.ImageButton
        Me.imgShowConnection = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlFiveMeas = New System.Windows.Forms.Panel
        Me.imgS5Z3 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgS5Z4 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgS5Z5 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgS5Z2 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgS5Z1 = New Resco.Controls.OutlookControls.ImageButton
        Me.lbS5Z3 = New System.Windows.Forms.Label
        Me.lbS5Z4 = New System.Windows.Forms.Label
        Me.lbS5Z5 = New System.Windows.Forms.Label
        Me.lblS5Z2 = New System.Windows.Forms.Label
        Me.lblS5Z1 = New System.Windows.Forms.Label
        Me.pnlStepCqm = New System.Windows.Forms.Panel
        Me.chkCqmAutoAdvance = New System.Windows.Forms.CheckBox
        Me.pnlCqmAutoTolerance = New System.Windows.Forms.Panel
        Me.imgCqmAutoToleranceOK = New Resco.Controls.OutlookControls.ImageButton
        Me.imgCqmAutoLimitLow = New Resco.Controls.OutlookControls.ImageButton
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.imgCqmAutoLimitHigh = New Resco.Controls.OutlookControls.ImageButton
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.imgCqmAutoTrip = New Resco.Controls.OutlookControls.ImageButton
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.chkCqmAutoCapture = New System.Windows.Forms.CheckBox
        Me.pnlCqmManual = New System.Windows.Forms.Panel
        Me.chkAllowEdit = New System.Windows.Forms.CheckBox
        Me.imgCqmSetupOpen = New Resco.Controls.OutlookControls.ImageButton
        Me.Label85 = New System.Windows.Forms.Label
        Me.imgCqm = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlCqmAuto = New System.Windows.Forms.Panel
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.optCqmAutoSingleNormal = New System.Windows.Forms.RadioButton
        Me.optCqmAutoSingleAlarm = New System.Windows.Forms.RadioButton
        Me.imgCqmAutoSingleOpen = New Resco.Controls.OutlookControls.ImageButton
        Me.Label104 = New System.Windows.Forms.Label
        Me.imgCqmAutoSingleCqm = New Resco.Controls.OutlookControls.ImageButton
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.imgCqmAutoStepTolerance = New Resco.Controls.OutlookControls.ImageButton
        Me.optCqmAutoStepNormal = New System.Windows.Forms.RadioButton
        Me.optCqmAutoStepAlarm = New System.Windows.Forms.RadioButton
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.imgCqmAutoStepNum = New Resco.Controls.OutlookControls.ImageButton
        Me.imgCqmAutoStepOhms = New Resco.Controls.OutlookControls.ImageButton
        Me.imgCqmAutoStepStop = New Resco.Controls.OutlookControls.ImageButton
        Me.imgCqmAutoStepStart = New Resco.Controls.OutlookControls.ImageButton
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.optCqmAutoStepNum = New System.Windows.Forms.RadioButton
        Me.optCqmAutoStepOhms = New System.Windows.Forms.RadioButton
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.imgCqmAutoListTolerance = New Resco.Controls.OutlookControls.ImageButton
        Me.optCqmAutoListNormal = New System.Windows.Forms.RadioButton
        Me.optCqmAutoListAlarm = New System.Windows.Forms.RadioButton
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.lblCqmStepListFilename = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.imgCqmAutoDeleteLoad = New Resco.Controls.OutlookControls.ImageButton
        Me.imgCqmAutoClearList = New Resco.Controls.OutlookControls.ImageButton
        Me.imgCqmAutoAddLoad = New Resco.Controls.OutlookControls.ImageButton
        Me.imgCqmAutoSaveList = New Resco.Controls.OutlookControls.ImageButton
        Me.imgCqmAutoOpenList = New Resco.Controls.OutlookControls.ImageButton
        Me.lstCqmAutoList = New System.Windows.Forms.ListBox
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.pnlCqmDutControl = New System.Windows.Forms.Panel
        Me.imgHelpCqmSetup = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlCqmDutModel = New System.Windows.Forms.Panel
        Me.Label121 = New System.Windows.Forms.Label
        Me.cboCqmBrirodorMan = New System.Windows.Forms.ComboBox
        Me.cboCqmBrirodorModel = New System.Windows.Forms.ComboBox
        Me.Label122 = New System.Windows.Forms.Label
        Me.pnlCqmDutManual = New System.Windows.Forms.Panel
        Me.txtCqmDutCommands = New System.Windows.Forms.TextBox
        Me.Label123 = New System.Windows.Forms.Label
        Me.cboCqmBaudRate = New System.Windows.Forms.ComboBox
        Me.Label124 = New System.Windows.Forms.Label
        Me.cboCqmDutSetup = New System.Windows.Forms.ComboBox
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.optCqmDetectMilatro = New System.Windows.Forms.RadioButton
        Me.optCqmDetectOperator = New System.Windows.Forms.RadioButton
        Me.optCqmAuto = New System.Windows.Forms.RadioButton
        Me.optCqmManual = New System.Windows.Forms.RadioButton
        Me.imgStepCqmBack = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlStepLoadCurve = New System.Windows.Forms.Panel
        Me.imgStepLoadCurveBack = New Resco.Controls.OutlookControls.ImageButton
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage5 = New System.Windows.Forms.TabPage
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.imgDeleteLoad = New Resco.Controls.OutlookControls.ImageButton
        Me.imgClearList = New Resco.Controls.OutlookControls.ImageButton
        Me.imgAddLoad = New Resco.Controls.OutlookControls.ImageButton
        Me.imgSaveList = New Resco.Controls.OutlookControls.ImageButton
        Me.imgLoadList = New Resco.Controls.OutlookControls.ImageButton
        Me.lstLoadList = New System.Windows.Forms.ListBox
        Me.optTableLoads = New System.Windows.Forms.RadioButton
        Me.optStepLoads = New System.Windows.Forms.RadioButton
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.TabControl3 = New System.Windows.Forms.TabControl
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.imgSinglePower = New Resco.Controls.OutlookControls.ImageButton
        Me.Label14 = New System.Windows.Forms.Label
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.pnlMultiplePower = New System.Windows.Forms.Panel
        Me.pnlMultiPowerSteps = New System.Windows.Forms.Panel
        Me.imgMultiPowerStepNum = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMultiPowerStepWatts = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMultiPowerEnd = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMultiPowerStart = New Resco.Controls.OutlookControls.ImageButton
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.optPowerByStep = New System.Windows.Forms.RadioButton
        Me.optPowerByWatts = New System.Windows.Forms.RadioButton
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.pnlMultiPowerList = New System.Windows.Forms.Panel
        Me.lblStepPowerFilename = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.imgMultiPowerDelete = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMultiPowerClear = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMultiPowerAdd = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMultiPowerSave = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMultiPowerOpen = New Resco.Controls.OutlookControls.ImageButton
        Me.lstPowerList = New System.Windows.Forms.ListBox
        Me.optListPower = New System.Windows.Forms.RadioButton
        Me.optStepPower = New System.Windows.Forms.RadioButton
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.cboInputMode = New System.Windows.Forms.ComboBox
        Me.cboInputFilter = New System.Windows.Forms.ComboBox
        Me.cboInputRange = New System.Windows.Forms.ComboBox
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label96 = New System.Windows.Forms.Label
        Me.imgFilterSlowLC = New Resco.Controls.OutlookControls.ImageButton
        Me.imgFilterMediumLC = New Resco.Controls.OutlookControls.ImageButton
        Me.imgFilterFastLC = New Resco.Controls.OutlookControls.ImageButton
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label97 = New System.Windows.Forms.Label
        Me.imgInput100LC = New Resco.Controls.OutlookControls.ImageButton
        Me.imgInput1000LC = New Resco.Controls.OutlookControls.ImageButton
        Me.imgInputAutoLC = New Resco.Controls.OutlookControls.ImageButton
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label98 = New System.Windows.Forms.Label
        Me.imgModeContinuousLC = New Resco.Controls.OutlookControls.ImageButton
        Me.imgModePulsedLC = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton10 = New Resco.Controls.OutlookControls.ImageButton
        Me.txtTitle = New System.Windows.Forms.TextBox
        Me.optStepTypeCqm = New System.Windows.Forms.RadioButton
        Me.optStepLoadCurve = New System.Windows.Forms.RadioButton
        Me.Label44 = New System.Windows.Forms.Label
        Me.optStepRfMeasure = New System.Windows.Forms.RadioButton
        Me.optStepInstruction = New System.Windows.Forms.RadioButton
        Me.txtInstructions = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.imgRFLoad = New Resco.Controls.OutlookControls.ImageButton
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.TabControl4 = New System.Windows.Forms.TabControl
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Button18 = New System.Windows.Forms.Button
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.ImageButton1 = New Resco.Controls.OutlookControls.ImageButton
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.TabControl5 = New System.Windows.Forms.TabControl
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.TabPage14 = New System.Windows.Forms.TabPage
        Me.TabPage15 = New System.Windows.Forms.TabPage
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.RadioButton12 = New System.Windows.Forms.RadioButton
        Me.RadioButton13 = New System.Windows.Forms.RadioButton
        Me.Label34 = New System.Windows.Forms.Label
        Me.pnlInsertStep = New System.Windows.Forms.Panel
        Me.imgInsertCancel = New Resco.Controls.OutlookControls.ImageButton
        Me.imgInsertOk = New Resco.Controls.OutlookControls.ImageButton
        Me.optInsertAfter = New System.Windows.Forms.RadioButton
        Me.optInsertBefore = New System.Windows.Forms.RadioButton
        Me.optInsertEnd = New System.Windows.Forms.RadioButton
        Me.optInsertBeginning = New System.Windows.Forms.RadioButton
        Me.lblNewStepLocation = New System.Windows.Forms.Label
        Me.imgEditStep = New Resco.Controls.OutlookControls.ImageButton
        Me.imgDeleteStep = New Resco.Controls.OutlookControls.ImageButton
        Me.imgInsertStep = New Resco.Controls.OutlookControls.ImageButton
        Me.imgStartAutoSequence = New Resco.Controls.OutlookControls.ImageButton
        Me.imgSaveSequence = New Resco.Controls.OutlookControls.ImageButton
        Me.imgLoadSequence = New Resco.Controls.OutlookControls.ImageButton
        Me.imgNewSequence = New Resco.Controls.OutlookControls.ImageButton
        Me.Label42 = New System.Windows.Forms.Label
        Me.pctRfMeasure = New System.Windows.Forms.PictureBox
        Me.pctLeakage1B = New System.Windows.Forms.PictureBox
        Me.pctLeakage3 = New System.Windows.Forms.PictureBox
        Me.pctLeakage2 = New System.Windows.Forms.PictureBox
        Me.pctLeakage1a = New System.Windows.Forms.PictureBox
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
        Me.Label35 = New System.Windows.Forms.Label
        Me.imgPrintAutoSequence = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlPrintProgress = New System.Windows.Forms.Panel
        Me.Label81 = New System.Windows.Forms.Label
        Me.pgbPrintStatus = New System.Windows.Forms.ProgressBar
        Me.lblPrintProgress = New System.Windows.Forms.Label
        Me.pnlMenu = New System.Windows.Forms.Panel
        Me.ImgAutostartTriad = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMenuOpenSequence = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMenuLoadResults = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMenuNewSequence = New Resco.Controls.OutlookControls.ImageButton
        Me.Label43 = New System.Windows.Forms.Label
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
        Me.pnlPrintMenu = New System.Windows.Forms.Panel
        Me.imgSequencePrintDetails = New Resco.Controls.OutlookControls.ImageButton
        Me.imgSequencePrint = New Resco.Controls.OutlookControls.ImageButton
        Me.imgSequencePrintCancel = New Resco.Controls.OutlookControls.ImageButton
        Me.Label119 = New System.Windows.Forms.Label
        Me.imgCopyStep = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlDutUpdate = New System.Windows.Forms.Panel
        Me.pgbConfigureDUT = New System.Windows.Forms.ProgressBar
        Me.Label65 = New System.Windows.Forms.Label
        Me.pnlConnecting = New System.Windows.Forms.Panel
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.pctLeakage3NewLB = New System.Windows.Forms.PictureBox
        Me.pctLeakage2NewLB = New System.Windows.Forms.PictureBox
        Me.pnlStepConfig.SuspendLayout()
        Me.pnlDutSetup.SuspendLayout()
        Me.pnlDutControl.SuspendLayout()
        Me.pnlDutSetupModel.SuspendLayout()
        Me.pnlDutSetupManual.SuspendLayout()
        Me.pnlStepRfMeasure.SuspendLayout()
        Me.pnlLimitConfig.SuspendLayout()
        Me.pnlToleranceEqual.SuspendLayout()
        Me.pnlInputMode.SuspendLayout()
        Me.pnlInputRange.SuspendLayout()
        Me.pnlFilterSpeed.SuspendLayout()
        Me.pnlLeakageMode.SuspendLayout()
        Me.pnlScreenSelect.SuspendLayout()
        Me.pnlLoadConfig.SuspendLayout()
        Me.pnlAllMeasCont.SuspendLayout()
        Me.pnlToleranceSelect.SuspendLayout()
        Me.pnlAllMeas.SuspendLayout()
        Me.pnlOneMeas.SuspendLayout()
        Me.pnlTwoMeas.SuspendLayout()
        Me.pnlThreeMeas.SuspendLayout()
        Me.pnlFourMeas.SuspendLayout()
        Me.pnlFiveMeas.SuspendLayout()
        Me.pnlStepCqm.SuspendLayout()
        Me.pnlCqmAutoTolerance.SuspendLayout()
        Me.pnlCqmManual.SuspendLayout()
        Me.pnlCqmAuto.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.pnlCqmDutControl.SuspendLayout()
        Me.pnlCqmDutModel.SuspendLayout()
        Me.pnlCqmDutManual.SuspendLayout()
        Me.pnlStepLoadCurve.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.pnlConfig.SuspendLayout()
        Me.pnlStepLoads.SuspendLayout()
        Me.pnlTableLoads.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.pnlMultiplePower.SuspendLayout()
        Me.pnlMultiPowerSteps.SuspendLayout()
        Me.pnlMultiPowerList.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.TabControl5.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.pnlInsertStep.SuspendLayout()
        Me.pnlMeasureMent.SuspendLayout()
        Me.pnlPrintProgress.SuspendLayout()
        Me.pnlMenu.SuspendLayout()
        Me.pnlMeasureMentCont.SuspendLayout()
        Me.pnlPrintMenu.SuspendLayout()
        Me.pnlDutUpdate.SuspendLayout()
        Me.pnlConnecting.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdMain
        '
        Me.cmdMain.AutoTransparent = False
        Me.cmdMain.BackColor = System.Drawing.Color.Transparent
        Me.cmdMain.BorderColor = System.Drawing.SystemColors.Control
        Me.cmdMain.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ImageAndText
        Me.cmdMain.Checked = False
        Me.cmdMain.FocusedColor = System.Drawing.SystemColors.Control
        Me.cmdMain.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.cmdMain.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.cmdMain.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.cmdMain.ImageDefault = CType(resources.GetObject("cmdMain.ImageDefault"), System.Drawing.Image)
        Me.cmdMain.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.cmdMain.Location = New System.Drawing.Point(0, 0)
        Me.cmdMain.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.cmdMain.Name = "cmdMain"
        Me.cmdMain.PressedBackColor = System.Drawing.Color.Empty
        Me.cmdMain.PressedBorderColor = System.Drawing.Color.Empty
        Me.cmdMain.Size = New System.Drawing.Size(32, 32)
        Me.cmdMain.TabIndex = 77
        Me.cmdMain.TextLocation = New System.Drawing.Point(-1, -1)
        Me.cmdMain.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'AdvancedList1
        '
        Me.AdvancedList1.BackColor = System.Drawing.Color.White
        Me.AdvancedList1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AdvancedList1.DataRows.Add(New Resco.Controls.AdvancedList.Row(0, 1, -1, -1, New String() {resources.GetString("AdvancedList1.DataRows"), resources.GetString("AdvancedList1.DataRows1"), resources.GetString("AdvancedList1.DataRows2"), resources.GetString("AdvancedList1.DataRows3"), resources.GetString("AdvancedList1.DataRows4")}))
        Me.AdvancedList1.DataRows.Add(New Resco.Controls.AdvancedList.Row(0, 1, -1, -1, New String() {resources.GetString("AdvancedList1.DataRows5"), resources.GetString("AdvancedList1.DataRows6"), resources.GetString("AdvancedList1.DataRows7"), resources.GetString("AdvancedList1.DataRows8"), resources.GetString("AdvancedList1.DataRows9")}))
        Me.AdvancedList1.DataRows.Add(New Resco.Controls.AdvancedList.Row(4, 5, -1, -1, New String() {resources.GetString("AdvancedList1.DataRows10"), resources.GetString("AdvancedList1.DataRows11"), resources.GetString("AdvancedList1.DataRows12"), resources.GetString("AdvancedList1.DataRows13")}))
        Me.AdvancedList1.DataRows.Add(New Resco.Controls.AdvancedList.Row(2, 3, -1, -1, New String() {resources.GetString("AdvancedList1.DataRows14"), resources.GetString("AdvancedList1.DataRows15"), resources.GetString("AdvancedList1.DataRows16"), resources.GetString("AdvancedList1.DataRows17")}))
        Me.AdvancedList1.DataRows.Add(New Resco.Controls.AdvancedList.Row(2, 3, -1, -1, New String() {resources.GetString("AdvancedList1.DataRows18"), resources.GetString("AdvancedList1.DataRows19"), resources.GetString("AdvancedList1.DataRows20"), resources.GetString("AdvancedList1.DataRows21")}))
        Me.AdvancedList1.DataRows.Add(New Resco.Controls.AdvancedList.Row(0, 1, -1, -1, New String() {resources.GetString("AdvancedList1.DataRows22"), resources.GetString("AdvancedList1.DataRows23"), resources.GetString("AdvancedList1.DataRows24"), resources.GetString("AdvancedList1.DataRows25"), resources.GetString("AdvancedList1.DataRows26")}))
        Me.AdvancedList1.GradientBackColor = New Resco.Controls.AdvancedList.GradientColor(System.Drawing.Color.White, System.Drawing.Color.White, System.Drawing.Color.White, System.Drawing.Color.White, Resco.Controls.AdvancedList.FillDirection.TopToBottom)
        Me.AdvancedList1.Location = New System.Drawing.Point(13, 53)
        Me.AdvancedList1.Name = "AdvancedList1"
        Me.AdvancedList1.ScrollbarWidth = 25
        Me.AdvancedList1.Size = New System.Drawing.Size(294, 146)
        Me.AdvancedList1.TabIndex = 78
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
        Me.InitializeComponentPart13()
        Me.InitializeComponentPart14()
    End Sub
End Class
