Partial Class frmMaintenance
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMaintenance))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.lblCalOffset = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.lblLoadActual = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.imgFanControl = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgReadTemp = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgWarnTemp = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgMaxTemp = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgMinTemp = New Resco.Controls.OutlookControls.ImageButton()
        Me.lblWatts = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.lblmV1 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.imgLoad = New Resco.Controls.OutlookControls.ImageButton()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblLoadTemp = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.imgHighGain = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgHighZero = New Resco.Controls.OutlookControls.ImageButton()
        Me.nudCalGainHigh = New Resco.Controls.NumericUpDown.NumericUpDown()
        Me.nudCalZeroHigh = New Resco.Controls.NumericUpDown.NumericUpDown()
        Me.imgReadHighGain = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgReadHighZero = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgReadLowGain = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgReadLowZero = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgLowGain = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgLowZero = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgAutoZero = New Resco.Controls.OutlookControls.ImageButton()
        Me.optHighRange = New System.Windows.Forms.RadioButton()
        Me.lblmV = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.nudCalZeroLow = New Resco.Controls.NumericUpDown.NumericUpDown()
        Me.optLowRange = New System.Windows.Forms.RadioButton()
        Me.nudCalGainLow = New Resco.Controls.NumericUpDown.NumericUpDown()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.imgLoad0 = New Resco.Controls.OutlookControls.ImageButton()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.imgLoad13 = New Resco.Controls.OutlookControls.ImageButton()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.imgLoad12 = New Resco.Controls.OutlookControls.ImageButton()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.imgLoad11 = New Resco.Controls.OutlookControls.ImageButton()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.imgLoad10 = New Resco.Controls.OutlookControls.ImageButton()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.imgLoad9 = New Resco.Controls.OutlookControls.ImageButton()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.imgLoad8 = New Resco.Controls.OutlookControls.ImageButton()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.imgLoad7 = New Resco.Controls.OutlookControls.ImageButton()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.imgLoad6 = New Resco.Controls.OutlookControls.ImageButton()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.imgLoad5 = New Resco.Controls.OutlookControls.ImageButton()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.imgLoad4 = New Resco.Controls.OutlookControls.ImageButton()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.imgLoad3 = New Resco.Controls.OutlookControls.ImageButton()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.imgLoad2 = New Resco.Controls.OutlookControls.ImageButton()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.imgLoad1 = New Resco.Controls.OutlookControls.ImageButton()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.pnlBurnInAuto = New System.Windows.Forms.Panel()
        Me.lblBurnInInstructionsAuto = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.cboBurnInLoadAuto = New System.Windows.Forms.ComboBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.pnlBurnInStatusAuto = New System.Windows.Forms.Panel()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.lblBurnInWattsAuto = New System.Windows.Forms.Label()
        Me.lblBurnInMaAuto = New System.Windows.Forms.Label()
        Me.lblTimeRemainingAuto = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.imgAbortBurnInAuto = New Resco.Controls.OutlookControls.ImageButton()
        Me.lblCyclesRemainingAuto = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.imgBurnInStartAuto = New Resco.Controls.OutlookControls.ImageButton()
        Me.optBurnInAuto = New System.Windows.Forms.RadioButton()
        Me.optBurnInManual = New System.Windows.Forms.RadioButton()
        Me.pnlBurnInManual = New System.Windows.Forms.Panel()
        Me.lblBurnInInstructions = New System.Windows.Forms.Label()
        Me.cboBurnInOutput = New System.Windows.Forms.ComboBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.imgBurnInOffTime = New Resco.Controls.OutlookControls.ImageButton()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.imgBurnInOnTime = New Resco.Controls.OutlookControls.ImageButton()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.imgBurnInCycles = New Resco.Controls.OutlookControls.ImageButton()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.cboBurnInLoad = New System.Windows.Forms.ComboBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.pnlBurnInStatus = New System.Windows.Forms.Panel()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.lblBurnInWatts = New System.Windows.Forms.Label()
        Me.lblBurnInMa = New System.Windows.Forms.Label()
        Me.lblTimeRemaining = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.imgAbortBurnIn = New Resco.Controls.OutlookControls.ImageButton()
        Me.lblCyclesRemaining = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.imgBurnInStart = New Resco.Controls.OutlookControls.ImageButton()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.imgRlySetAll = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgRlyClrAll = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgRlyWrite = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgRlyRead = New Resco.Controls.OutlookControls.ImageButton()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.CheckBox30 = New System.Windows.Forms.CheckBox()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.CheckBox32 = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.chkFlashDriveDisabled = New System.Windows.Forms.CheckBox()
        Me.imgAccessCode = New Resco.Controls.OutlookControls.ImageButton()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.imgSetSerial = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgExit = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgTestFootSwitch = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgBackLight = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgFanSpeed = New Resco.Controls.OutlookControls.ImageButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.imgCalDateToday = New Resco.Controls.OutlookControls.ImageButton()
        Me.tchSetCalDate = New Resco.Controls.OutlookControls.TouchDateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.nudBackLight = New Resco.Controls.NumericUpDown.NumericUpDown()
        Me.nudFanspeed = New Resco.Controls.NumericUpDown.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.imgOffsetOpen = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgOffsetSave = New Resco.Controls.OutlookControls.ImageButton()
        Me.txtOffsetValue = New System.Windows.Forms.TextBox()
        Me.imgOffsetWrite = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgOffsetRead = New Resco.Controls.OutlookControls.ImageButton()
        Me.DataGrid1 = New System.Windows.Forms.DataGrid()
        Me.chkEnableOffsets = New System.Windows.Forms.CheckBox()
        Me.lblOffsetName = New System.Windows.Forms.Label()
        Me.cmdMain = New Resco.Controls.OutlookControls.ImageButton()
        Me.pnlRefresh = New System.Windows.Forms.Panel()
        Me.pgbRefresh = New System.Windows.Forms.ProgressBar()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.tmrRead = New System.Windows.Forms.Timer()
        Me.imgLoadBankGeneration = New Resco.Controls.OutlookControls.ImageButton()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.pnlBurnInAuto.SuspendLayout()
        Me.pnlBurnInStatusAuto.SuspendLayout()
        Me.pnlBurnInManual.SuspendLayout()
        Me.pnlBurnInStatus.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.pnlRefresh.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.TabControl1.Location = New System.Drawing.Point(-2, -2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(322, 242)
        Me.TabControl1.TabIndex = 86
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.lblCalOffset)
        Me.TabPage2.Controls.Add(Me.Label77)
        Me.TabPage2.Controls.Add(Me.lblStatus)
        Me.TabPage2.Controls.Add(Me.Label75)
        Me.TabPage2.Controls.Add(Me.lblLoadActual)
        Me.TabPage2.Controls.Add(Me.Label74)
        Me.TabPage2.Controls.Add(Me.imgFanControl)
        Me.TabPage2.Controls.Add(Me.imgReadTemp)
        Me.TabPage2.Controls.Add(Me.imgWarnTemp)
        Me.TabPage2.Controls.Add(Me.imgMaxTemp)
        Me.TabPage2.Controls.Add(Me.imgMinTemp)
        Me.TabPage2.Controls.Add(Me.lblWatts)
        Me.TabPage2.Controls.Add(Me.Label37)
        Me.TabPage2.Controls.Add(Me.lblmV1)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.imgLoad)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.lblLoadTemp)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(314, 213)
        Me.TabPage2.Text = "      Temp"
        '
        'lblCalOffset
        '
        Me.lblCalOffset.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.lblCalOffset.Location = New System.Drawing.Point(49, 187)
        Me.lblCalOffset.Name = "lblCalOffset"
        Me.lblCalOffset.Size = New System.Drawing.Size(52, 13)
        Me.lblCalOffset.Text = "0.0"
        Me.lblCalOffset.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label77.Location = New System.Drawing.Point(3, 187)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(41, 12)
        Me.Label77.Text = "Offset"
        '
        'lblStatus
        '
        Me.lblStatus.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblStatus.Location = New System.Drawing.Point(197, 151)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(90, 21)
        Me.lblStatus.Text = "0"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label75.Location = New System.Drawing.Point(130, 151)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(53, 22)
        Me.Label75.Text = "Status"
        '
        'lblLoadActual
        '
        Me.lblLoadActual.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.lblLoadActual.Location = New System.Drawing.Point(49, 158)
        Me.lblLoadActual.Name = "lblLoadActual"
        Me.lblLoadActual.Size = New System.Drawing.Size(52, 15)
        Me.lblLoadActual.Text = "0"
        Me.lblLoadActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label74.Location = New System.Drawing.Point(3, 158)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(36, 15)
        Me.Label74.Text = "Actual R"
        '
        'imgFanControl
        '
        Me.imgFanControl.AutoTransparent = False
        Me.imgFanControl.BackColor = System.Drawing.Color.Transparent
        Me.imgFanControl.BorderColor = System.Drawing.Color.Empty
        Me.imgFanControl.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Image
        Me.imgFanControl.Checked = False
        Me.imgFanControl.FocusedColor = System.Drawing.Color.Empty
        Me.imgFanControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgFanControl.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Top)
        Me.imgFanControl.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Top)
        Me.imgFanControl.ImageDefault = CType(resources.GetObject("imgFanControl.ImageDefault"), System.Drawing.Image)
        Me.imgFanControl.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgFanControl.ImagePressed = CType(resources.GetObject("imgFanControl.ImagePressed"), System.Drawing.Image)
        Me.imgFanControl.Location = New System.Drawing.Point(130, 173)
        Me.imgFanControl.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgFanControl.Name = "imgFanControl"
        Me.imgFanControl.PressedBackColor = System.Drawing.Color.Empty
        Me.imgFanControl.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgFanControl.Size = New System.Drawing.Size(158, 34)
        Me.imgFanControl.TabIndex = 207
        Me.imgFanControl.Tag = "syst:fanc"
        Me.imgFanControl.TextDefault = "Disable Fan Control"
        Me.imgFanControl.TextLocation = New System.Drawing.Point(-1, 8)
        Me.imgFanControl.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgReadTemp
        '
        Me.imgReadTemp.AutoTransparent = False
        Me.imgReadTemp.BackColor = System.Drawing.Color.Transparent
        Me.imgReadTemp.BorderColor = System.Drawing.Color.DarkGray
        Me.imgReadTemp.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Image
        Me.imgReadTemp.Checked = False
        Me.imgReadTemp.FocusedColor = System.Drawing.Color.Empty
        Me.imgReadTemp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.imgReadTemp.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Top)
        Me.imgReadTemp.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Top)
        Me.imgReadTemp.ImageDefault = CType(resources.GetObject("imgReadTemp.ImageDefault"), System.Drawing.Image)
        Me.imgReadTemp.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgReadTemp.ImagePressed = CType(resources.GetObject("imgReadTemp.ImagePressed"), System.Drawing.Image)
        Me.imgReadTemp.Location = New System.Drawing.Point(240, 22)
        Me.imgReadTemp.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgReadTemp.Name = "imgReadTemp"
        Me.imgReadTemp.PressedBackColor = System.Drawing.Color.Empty
        Me.imgReadTemp.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgReadTemp.Size = New System.Drawing.Size(61, 27)
        Me.imgReadTemp.TabIndex = 176
        Me.imgReadTemp.Tag = "syst.almt"
        Me.imgReadTemp.TextDefault = "Read"
        Me.imgReadTemp.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgReadTemp.Visible = False
        Me.imgReadTemp.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgWarnTemp
        '
        Me.imgWarnTemp.AutoTransparent = False
        Me.imgWarnTemp.BackColor = System.Drawing.Color.Transparent
        Me.imgWarnTemp.BorderColor = System.Drawing.Color.DarkGray
        Me.imgWarnTemp.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Image
        Me.imgWarnTemp.Checked = False
        Me.imgWarnTemp.FocusedColor = System.Drawing.Color.Empty
        Me.imgWarnTemp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.imgWarnTemp.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Top)
        Me.imgWarnTemp.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Top)
        Me.imgWarnTemp.ImageDefault = CType(resources.GetObject("imgWarnTemp.ImageDefault"), System.Drawing.Image)
        Me.imgWarnTemp.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgWarnTemp.ImagePressed = CType(resources.GetObject("imgWarnTemp.ImagePressed"), System.Drawing.Image)
        Me.imgWarnTemp.Location = New System.Drawing.Point(42, 88)
        Me.imgWarnTemp.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgWarnTemp.Name = "imgWarnTemp"
        Me.imgWarnTemp.PressedBackColor = System.Drawing.Color.Empty
        Me.imgWarnTemp.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgWarnTemp.Size = New System.Drawing.Size(61, 27)
        Me.imgWarnTemp.TabIndex = 175
        Me.imgWarnTemp.Tag = "syst:almt"
        Me.imgWarnTemp.TextDefault = "WarnTemp"
        Me.imgWarnTemp.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgWarnTemp.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMaxTemp
        '
        Me.imgMaxTemp.AutoTransparent = False
        Me.imgMaxTemp.BackColor = System.Drawing.Color.Transparent
        Me.imgMaxTemp.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMaxTemp.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Image
        Me.imgMaxTemp.Checked = False
        Me.imgMaxTemp.FocusedColor = System.Drawing.Color.Empty
        Me.imgMaxTemp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.imgMaxTemp.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Top)
        Me.imgMaxTemp.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Top)
        Me.imgMaxTemp.ImageDefault = CType(resources.GetObject("imgMaxTemp.ImageDefault"), System.Drawing.Image)
        Me.imgMaxTemp.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMaxTemp.ImagePressed = CType(resources.GetObject("imgMaxTemp.ImagePressed"), System.Drawing.Image)
        Me.imgMaxTemp.Location = New System.Drawing.Point(42, 51)
        Me.imgMaxTemp.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMaxTemp.Name = "imgMaxTemp"
        Me.imgMaxTemp.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMaxTemp.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMaxTemp.Size = New System.Drawing.Size(61, 27)
        Me.imgMaxTemp.TabIndex = 174
        Me.imgMaxTemp.Tag = "syst:maxt"
        Me.imgMaxTemp.TextDefault = "MinTemp"
        Me.imgMaxTemp.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgMaxTemp.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMinTemp
        '
        Me.imgMinTemp.AutoTransparent = False
        Me.imgMinTemp.BackColor = System.Drawing.Color.Transparent
        Me.imgMinTemp.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMinTemp.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Image
        Me.imgMinTemp.Checked = False
        Me.imgMinTemp.FocusedColor = System.Drawing.Color.Empty
        Me.imgMinTemp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.imgMinTemp.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Top)
        Me.imgMinTemp.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Top)
        Me.imgMinTemp.ImageDefault = CType(resources.GetObject("imgMinTemp.ImageDefault"), System.Drawing.Image)
        Me.imgMinTemp.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMinTemp.ImagePressed = CType(resources.GetObject("imgMinTemp.ImagePressed"), System.Drawing.Image)
        Me.imgMinTemp.Location = New System.Drawing.Point(42, 14)
        Me.imgMinTemp.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMinTemp.Name = "imgMinTemp"
        Me.imgMinTemp.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMinTemp.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMinTemp.Size = New System.Drawing.Size(61, 27)
        Me.imgMinTemp.TabIndex = 173
        Me.imgMinTemp.Tag = "syst:mint"
        Me.imgMinTemp.TextDefault = "MinTemp"
        Me.imgMinTemp.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgMinTemp.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'lblWatts
        '
        Me.lblWatts.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.lblWatts.Location = New System.Drawing.Point(49, 200)
        Me.lblWatts.Name = "lblWatts"
        Me.lblWatts.Size = New System.Drawing.Size(52, 13)
        Me.lblWatts.Text = "0.0"
        Me.lblWatts.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label37.Location = New System.Drawing.Point(2, 200)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(41, 12)
        Me.Label37.Text = " Watts"
        '
        'lblmV1
        '
        Me.lblmV1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.lblmV1.Location = New System.Drawing.Point(49, 173)
        Me.lblmV1.Name = "lblmV1"
        Me.lblmV1.Size = New System.Drawing.Size(52, 22)
        Me.lblmV1.Text = "0.0"
        Me.lblmV1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label36.Location = New System.Drawing.Point(3, 173)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(36, 18)
        Me.Label36.Text = "mA"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label34.Location = New System.Drawing.Point(3, 131)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(36, 15)
        Me.Label34.Text = "Load"
        '
        'imgLoad
        '
        Me.imgLoad.AutoTransparent = False
        Me.imgLoad.BackColor = System.Drawing.Color.Transparent
        Me.imgLoad.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLoad.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Image
        Me.imgLoad.Checked = False
        Me.imgLoad.FocusedColor = System.Drawing.Color.Transparent
        Me.imgLoad.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoad.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Top)
        Me.imgLoad.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Top)
        Me.imgLoad.ImageDefault = CType(resources.GetObject("imgLoad.ImageDefault"), System.Drawing.Image)
        Me.imgLoad.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoad.ImagePressed = CType(resources.GetObject("imgLoad.ImagePressed"), System.Drawing.Image)
        Me.imgLoad.Location = New System.Drawing.Point(43, 125)
        Me.imgLoad.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoad.Name = "imgLoad"
        Me.imgLoad.PressedBackColor = System.Drawing.Color.Empty
        Me.imgLoad.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgLoad.Size = New System.Drawing.Size(61, 27)
        Me.imgLoad.TabIndex = 53
        Me.imgLoad.TextDefault = " 1001"
        Me.imgLoad.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgLoad.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label33.Location = New System.Drawing.Point(3, 87)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(36, 28)
        Me.Label33.Text = "Alarm Temp"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label32.Location = New System.Drawing.Point(3, 50)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(36, 28)
        Me.Label32.Text = "Max Temp"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label31.Location = New System.Drawing.Point(1, 13)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(36, 28)
        Me.Label31.Text = "Min Temp"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label30.Location = New System.Drawing.Point(267, 129)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(43, 11)
        Me.Label30.Text = "Label30"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label29.Location = New System.Drawing.Point(267, 111)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(43, 11)
        Me.Label29.Text = "Label29"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label28.Location = New System.Drawing.Point(267, 92)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(43, 11)
        Me.Label28.Text = "Label28"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label27.Location = New System.Drawing.Point(267, 75)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(43, 11)
        Me.Label27.Text = "Label27"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label26.Location = New System.Drawing.Point(161, 129)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(43, 11)
        Me.Label26.Text = "Label26"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label25.Location = New System.Drawing.Point(161, 111)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(43, 11)
        Me.Label25.Text = "Label25"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label24.Location = New System.Drawing.Point(162, 92)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(43, 11)
        Me.Label24.Text = "Label24"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label23.Location = New System.Drawing.Point(162, 75)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(43, 11)
        Me.Label23.Text = "Label23"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label21.Location = New System.Drawing.Point(268, 61)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(41, 12)
        Me.Label21.Text = "Temp"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label22.Location = New System.Drawing.Point(235, 61)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(30, 12)
        Me.Label22.Text = "IC"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label20.Location = New System.Drawing.Point(162, 61)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(41, 12)
        Me.Label20.Text = "Temp"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label19.Location = New System.Drawing.Point(116, 61)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(34, 14)
        Me.Label19.Text = "IC"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label18.Location = New System.Drawing.Point(211, 111)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(56, 12)
        Me.Label18.Text = "U7"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label17.Location = New System.Drawing.Point(211, 92)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 12)
        Me.Label17.Text = "U6"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label16.Location = New System.Drawing.Point(211, 75)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 12)
        Me.Label16.Text = "U5"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label15.Location = New System.Drawing.Point(117, 129)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(35, 12)
        Me.Label15.Text = "U4"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label14.Location = New System.Drawing.Point(117, 92)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(35, 12)
        Me.Label14.Text = "U2"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label13.Location = New System.Drawing.Point(117, 111)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(35, 12)
        Me.Label13.Text = "U3"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label12.Location = New System.Drawing.Point(211, 129)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 12)
        Me.Label12.Text = "U8"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label10.Location = New System.Drawing.Point(117, 75)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(35, 12)
        Me.Label10.Text = "U1"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblLoadTemp
        '
        Me.lblLoadTemp.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblLoadTemp.Location = New System.Drawing.Point(150, 26)
        Me.lblLoadTemp.Name = "lblLoadTemp"
        Me.lblLoadTemp.Size = New System.Drawing.Size(75, 20)
        Me.lblLoadTemp.Text = "0"
        Me.lblLoadTemp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline)
        Me.Label1.Location = New System.Drawing.Point(150, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(159, 20)
        Me.Label1.Text = "Load Temperature"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.imgHighGain)
        Me.TabPage3.Controls.Add(Me.imgHighZero)
        Me.TabPage3.Controls.Add(Me.nudCalGainHigh)
        Me.TabPage3.Controls.Add(Me.nudCalZeroHigh)
        Me.TabPage3.Controls.Add(Me.imgReadHighGain)
        Me.TabPage3.Controls.Add(Me.imgReadHighZero)
        Me.TabPage3.Controls.Add(Me.imgReadLowGain)
        Me.TabPage3.Controls.Add(Me.imgReadLowZero)
        Me.TabPage3.Controls.Add(Me.imgLowGain)
        Me.TabPage3.Controls.Add(Me.imgLowZero)
        Me.TabPage3.Controls.Add(Me.imgAutoZero)
        Me.TabPage3.Controls.Add(Me.optHighRange)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub
End Class
