Partial Class frmCQM
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCQM))
        Dim RowTemplate9 As Resco.Controls.AdvancedList.RowTemplate = New Resco.Controls.AdvancedList.RowTemplate
        Dim RowTemplate10 As Resco.Controls.AdvancedList.RowTemplate
        Dim TextCell56 As Resco.Controls.AdvancedList.TextCell
        Dim TextCell57 As Resco.Controls.AdvancedList.TextCell
        Dim TextCell58 As Resco.Controls.AdvancedList.TextCell
        Dim TextCell59 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell
        Dim TextCell60 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell
        Dim TextCell61 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell
        RowTemplate10 = New Resco.Controls.AdvancedList.RowTemplate
        TextCell56 = New Resco.Controls.AdvancedList.TextCell
        TextCell57 = New Resco.Controls.AdvancedList.TextCell
        TextCell58 = New Resco.Controls.AdvancedList.TextCell
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.imgOhmsUp = New Resco.Controls.OutlookControls.ImageButton
        Me.imgPercentUp = New Resco.Controls.OutlookControls.ImageButton
        Me.imgPercentDn = New Resco.Controls.OutlookControls.ImageButton
        Me.imgOhmsDown = New Resco.Controls.OutlookControls.ImageButton
        Me.imgPercentChange = New Resco.Controls.OutlookControls.ImageButton
        Me.imgCqm = New Resco.Controls.OutlookControls.ImageButton
        Me.imgOhmsChange = New Resco.Controls.OutlookControls.ImageButton
        Me.imgZero = New Resco.Controls.OutlookControls.ImageButton
        Me.cmdMain = New Resco.Controls.OutlookControls.ImageButton
        Me.imgOpenCqm = New Resco.Controls.OutlookControls.ImageButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.pnlCQMConfig = New System.Windows.Forms.Panel
        Me.imgStartCQM = New Resco.Controls.OutlookControls.ImageButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.imgMoveDown = New Resco.Controls.OutlookControls.ImageButton
        Me.imgMoveUp = New Resco.Controls.OutlookControls.ImageButton
        Me.lblCQMFilename = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.imgAddOpen = New Resco.Controls.OutlookControls.ImageButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.imgCqmDeleteLoad = New Resco.Controls.OutlookControls.ImageButton
        Me.imgCqmClearList = New Resco.Controls.OutlookControls.ImageButton
        Me.imgCqmAddLoad = New Resco.Controls.OutlookControls.ImageButton
        Me.imgCqmSaveList = New Resco.Controls.OutlookControls.ImageButton
        Me.imgCqmLoadList = New Resco.Controls.OutlookControls.ImageButton
        Me.lstCQMList = New System.Windows.Forms.ListBox
        Me.pnlManualCQM = New System.Windows.Forms.Panel
        Me.pnlCQMMenu = New System.Windows.Forms.Panel
        Me.imgCqmAutoSequence = New Resco.Controls.OutlookControls.ImageButton
        Me.imgOpenCurveProfile = New Resco.Controls.OutlookControls.ImageButton
        Me.imgRunDefaultCurve = New Resco.Controls.OutlookControls.ImageButton
        Me.imgManualCQM = New Resco.Controls.OutlookControls.ImageButton
        Me.imgConfigureCurve = New Resco.Controls.OutlookControls.ImageButton
        Me.Label26 = New System.Windows.Forms.Label
        Me.pnlAutoCqm = New System.Windows.Forms.Panel
        Me.lblStepNum = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.imgStepNext = New Resco.Controls.OutlookControls.ImageButton
        Me.imgStepPrevious = New Resco.Controls.OutlookControls.ImageButton
        Me.lstAutoCQM = New System.Windows.Forms.ListBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.pnlCqmAutoSequence = New System.Windows.Forms.Panel
        Me.lblSequenceName = New System.Windows.Forms.Label
        Me.imgNewSequence = New Resco.Controls.OutlookControls.ImageButton
        Me.imgStartAutoSequence = New Resco.Controls.OutlookControls.ImageButton
        Me.imgInsertStep = New Resco.Controls.OutlookControls.ImageButton
        Me.imgDeleteStep = New Resco.Controls.OutlookControls.ImageButton
        Me.imgEditStep = New Resco.Controls.OutlookControls.ImageButton
        Me.imgPrintAutoSequence = New Resco.Controls.OutlookControls.ImageButton
        Me.imgLoadSequence = New Resco.Controls.OutlookControls.ImageButton
        Me.imgSaveSequence = New Resco.Controls.OutlookControls.ImageButton
        Me.AdvancedList1 = New Resco.Controls.AdvancedList.AdvancedList
        Me.pnlInsertStep = New System.Windows.Forms.Panel
        Me.imgInsertCancel = New Resco.Controls.OutlookControls.ImageButton
        Me.imgInsertOk = New Resco.Controls.OutlookControls.ImageButton
        Me.optInsertAfter = New System.Windows.Forms.RadioButton
        Me.optInsertBefore = New System.Windows.Forms.RadioButton
        Me.optInsertEnd = New System.Windows.Forms.RadioButton
        Me.optInsertBeginning = New System.Windows.Forms.RadioButton
        Me.Label23 = New System.Windows.Forms.Label
        Me.pnlRunSequence = New System.Windows.Forms.Panel
        Me.chkStepPass = New Resco.Controls.OutlookControls.ImageButton
        Me.chkStepFail = New Resco.Controls.OutlookControls.ImageButton
        Me.Label10 = New System.Windows.Forms.Label
        Me.imgRunCqm = New Resco.Controls.OutlookControls.ImageButton
        Me.txtRunCqmInstructions = New System.Windows.Forms.TextBox
        Me.lblCqmStepNum = New System.Windows.Forms.Label
        Me.imgNextStep = New Resco.Controls.OutlookControls.ImageButton
        Me.imgPrevious = New Resco.Controls.OutlookControls.ImageButton
        Me.imgAbortSequence = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlAllowUserEdit = New OpenNETCF.Windows.Forms.GroupBox
        Me.imgRunOpenCqm = New Resco.Controls.OutlookControls.ImageButton
        Me.imgRunZero = New Resco.Controls.OutlookControls.ImageButton
        Me.imgRunOhmsChange = New Resco.Controls.OutlookControls.ImageButton
        Me.imgRunPercentChange = New Resco.Controls.OutlookControls.ImageButton
        Me.imgRunPercentDown = New Resco.Controls.OutlookControls.ImageButton
        Me.imgRunOhmsDown = New Resco.Controls.OutlookControls.ImageButton
        Me.imgRunPercentUp = New Resco.Controls.OutlookControls.ImageButton
        Me.imgRunOhmsUp = New Resco.Controls.OutlookControls.ImageButton
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.pnlSetupCqmStep = New System.Windows.Forms.Panel
        Me.chkAllowEdit = New System.Windows.Forms.CheckBox
        Me.txtInstructions = New System.Windows.Forms.TextBox
        Me.imgCqmSetupOpen = New Resco.Controls.OutlookControls.ImageButton
        Me.imgCqmSetup = New Resco.Controls.OutlookControls.ImageButton
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblCqmStepSetup = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.imgEditOk = New Resco.Controls.OutlookControls.ImageButton
        Me.imgEditCancel = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlCQMConfig.SuspendLayout()
        Me.pnlManualCQM.SuspendLayout()
        Me.pnlCQMMenu.SuspendLayout()
        Me.pnlAutoCqm.SuspendLayout()
        Me.pnlCqmAutoSequence.SuspendLayout()
        Me.pnlInsertStep.SuspendLayout()
        Me.pnlRunSequence.SuspendLayout()
        Me.pnlAllowUserEdit.SuspendLayout()
        Me.pnlSetupCqmStep.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(70, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(212, 43)
        Me.Label1.Text = "Return Electrode Control Quality Monitor Test"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.Location = New System.Drawing.Point(190, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 19)
        Me.Label2.Text = "Change By Ohms"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label3.Location = New System.Drawing.Point(190, 85)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(127, 19)
        Me.Label3.Text = "Change By Percent"
        '
        'imgOhmsUp
        '
        Me.imgOhmsUp.BackColor = System.Drawing.Color.Transparent
        Me.imgOhmsUp.BorderColor = System.Drawing.SystemColors.Control
        Me.imgOhmsUp.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgOhmsUp.Checked = False
        Me.imgOhmsUp.FocusedColor = System.Drawing.SystemColors.Control
        Me.imgOhmsUp.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgOhmsUp.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgOhmsUp.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgOhmsUp.ImageDefault = CType(resources.GetObject("imgOhmsUp.ImageDefault"), System.Drawing.Image)
        Me.imgOhmsUp.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgOhmsUp.Location = New System.Drawing.Point(288, 48)
        Me.imgOhmsUp.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgOhmsUp.Name = "imgOhmsUp"
        Me.imgOhmsUp.PressedBackColor = System.Drawing.SystemColors.Control
        Me.imgOhmsUp.PressedBorderColor = System.Drawing.SystemColors.Control
        Me.imgOhmsUp.Size = New System.Drawing.Size(31, 27)
        Me.imgOhmsUp.TabIndex = 35
        Me.imgOhmsUp.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgOhmsUp.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgPercentUp
        '
        Me.imgPercentUp.BackColor = System.Drawing.Color.Transparent
        Me.imgPercentUp.BorderColor = System.Drawing.SystemColors.Control
        Me.imgPercentUp.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgPercentUp.Checked = False
        Me.imgPercentUp.FocusedColor = System.Drawing.SystemColors.Control
        Me.imgPercentUp.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgPercentUp.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgPercentUp.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgPercentUp.ImageDefault = CType(resources.GetObject("imgPercentUp.ImageDefault"), System.Drawing.Image)
        Me.imgPercentUp.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgPercentUp.Location = New System.Drawing.Point(288, 103)
        Me.imgPercentUp.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgPercentUp.Name = "imgPercentUp"
        Me.imgPercentUp.PressedBackColor = System.Drawing.SystemColors.Control
        Me.imgPercentUp.PressedBorderColor = System.Drawing.SystemColors.Control
        Me.imgPercentUp.Size = New System.Drawing.Size(31, 27)
        Me.imgPercentUp.TabIndex = 36
        Me.imgPercentUp.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgPercentUp.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgPercentDn
        '
        Me.imgPercentDn.BackColor = System.Drawing.Color.Transparent
        Me.imgPercentDn.BorderColor = System.Drawing.SystemColors.Control
        Me.imgPercentDn.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgPercentDn.Checked = False
        Me.imgPercentDn.FocusedColor = System.Drawing.SystemColors.Control
        Me.imgPercentDn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgPercentDn.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgPercentDn.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgPercentDn.ImageDefault = CType(resources.GetObject("imgPercentDn.ImageDefault"), System.Drawing.Image)
        Me.imgPercentDn.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgPercentDn.Location = New System.Drawing.Point(259, 103)
        Me.imgPercentDn.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgPercentDn.Name = "imgPercentDn"
        Me.imgPercentDn.PressedBackColor = System.Drawing.SystemColors.Control
        Me.imgPercentDn.PressedBorderColor = System.Drawing.SystemColors.Control
        Me.imgPercentDn.Size = New System.Drawing.Size(31, 27)
        Me.imgPercentDn.TabIndex = 38
        Me.imgPercentDn.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgPercentDn.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgOhmsDown
        '
        Me.imgOhmsDown.BackColor = System.Drawing.Color.Transparent
        Me.imgOhmsDown.BorderColor = System.Drawing.SystemColors.Control
        Me.imgOhmsDown.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgOhmsDown.Checked = False
        Me.imgOhmsDown.FocusedColor = System.Drawing.SystemColors.Control
        Me.imgOhmsDown.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgOhmsDown.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgOhmsDown.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgOhmsDown.ImageDefault = CType(resources.GetObject("imgOhmsDown.ImageDefault"), System.Drawing.Image)
        Me.imgOhmsDown.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgOhmsDown.Location = New System.Drawing.Point(259, 48)
        Me.imgOhmsDown.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgOhmsDown.Name = "imgOhmsDown"
        Me.imgOhmsDown.PressedBackColor = System.Drawing.SystemColors.Control
        Me.imgOhmsDown.PressedBorderColor = System.Drawing.SystemColors.Control
        Me.imgOhmsDown.Size = New System.Drawing.Size(31, 27)
        Me.imgOhmsDown.TabIndex = 37
        Me.imgOhmsDown.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgOhmsDown.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgPercentChange
        '
        Me.imgPercentChange.AutoTransparent = False
        Me.imgPercentChange.BackColor = System.Drawing.Color.Transparent
        Me.imgPercentChange.BorderColor = System.Drawing.Color.Empty
        Me.imgPercentChange.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgPercentChange.Checked = False
        Me.imgPercentChange.FocusedColor = System.Drawing.Color.Empty
        Me.imgPercentChange.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgPercentChange.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgPercentChange.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgPercentChange.ImageDefault = CType(resources.GetObject("imgPercentChange.ImageDefault"), System.Drawing.Image)
        Me.imgPercentChange.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgPercentChange.ImagePressed = CType(resources.GetObject("imgPercentChange.ImagePressed"), System.Drawing.Image)
        Me.imgPercentChange.Location = New System.Drawing.Point(193, 103)
        Me.imgPercentChange.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgPercentChange.Name = "imgPercentChange"
        Me.imgPercentChange.PressedBackColor = System.Drawing.Color.Empty
        Me.imgPercentChange.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgPercentChange.Size = New System.Drawing.Size(61, 27)
        Me.imgPercentChange.TabIndex = 66
        Me.imgPercentChange.Tag = "Enter CQM Percent Step Change"
        Me.imgPercentChange.TextDefault = "1"
        Me.imgPercentChange.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgPercentChange.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgCqm
        '
        Me.imgCqm.AutoTransparent = False
        Me.imgCqm.BackColor = System.Drawing.Color.Transparent
        Me.imgCqm.BorderColor = System.Drawing.Color.Empty
        Me.imgCqm.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgCqm.Checked = False
        Me.imgCqm.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqm.Font = New System.Drawing.Font("Arial", 56.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqm.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqm.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqm.ImageDefault = CType(resources.GetObject("imgCqm.ImageDefault"), System.Drawing.Image)
        Me.imgCqm.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqm.ImagePressed = CType(resources.GetObject("imgCqm.ImagePressed"), System.Drawing.Image)
        Me.imgCqm.Location = New System.Drawing.Point(2, 29)
        Me.imgCqm.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCqm.Name = "imgCqm"
        Me.imgCqm.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCqm.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqm.Size = New System.Drawing.Size(185, 101)
        Me.imgCqm.TabIndex = 67
        Me.imgCqm.Tag = "Enter New CQM Resistance in Ohms"
        Me.imgCqm.TextDefault = "50"
        Me.imgCqm.TextLocation = New System.Drawing.Point(-1, 7)
        Me.imgCqm.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgOhmsChange
        '
        Me.imgOhmsChange.AutoTransparent = False
        Me.imgOhmsChange.BackColor = System.Drawing.Color.Transparent
        Me.imgOhmsChange.BorderColor = System.Drawing.Color.Empty
        Me.imgOhmsChange.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgOhmsChange.Checked = False
        Me.imgOhmsChange.FocusedColor = System.Drawing.Color.Empty
        Me.imgOhmsChange.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgOhmsChange.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgOhmsChange.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgOhmsChange.ImageDefault = CType(resources.GetObject("imgOhmsChange.ImageDefault"), System.Drawing.Image)
        Me.imgOhmsChange.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgOhmsChange.ImagePressed = CType(resources.GetObject("imgOhmsChange.ImagePressed"), System.Drawing.Image)
        Me.imgOhmsChange.Location = New System.Drawing.Point(193, 49)
        Me.imgOhmsChange.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgOhmsChange.Name = "imgOhmsChange"
        Me.imgOhmsChange.PressedBackColor = System.Drawing.Color.Empty
        Me.imgOhmsChange.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgOhmsChange.Size = New System.Drawing.Size(61, 27)
        Me.imgOhmsChange.TabIndex = 68
        Me.imgOhmsChange.Tag = "Enter CQM Ohms Step Change"
        Me.imgOhmsChange.TextDefault = "1"
        Me.imgOhmsChange.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgOhmsChange.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgZero
        '
        Me.imgZero.AutoTransparent = False
        Me.imgZero.BackColor = System.Drawing.Color.Transparent
        Me.imgZero.BorderColor = System.Drawing.Color.Empty
        Me.imgZero.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgZero.Checked = False
        Me.imgZero.FocusedColor = System.Drawing.Color.Empty
        Me.imgZero.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgZero.ForeColor = System.Drawing.Color.Black
        Me.imgZero.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgZero.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgZero.ImageDefault = CType(resources.GetObject("imgZero.ImageDefault"), System.Drawing.Image)
        Me.imgZero.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgZero.ImagePressed = CType(resources.GetObject("imgZero.ImagePressed"), System.Drawing.Image)
        Me.imgZero.Location = New System.Drawing.Point(41, 153)
        Me.imgZero.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgZero.Name = "imgZero"
        Me.imgZero.PressedBackColor = System.Drawing.Color.Empty
        Me.imgZero.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgZero.Size = New System.Drawing.Size(100, 27)
        Me.imgZero.TabIndex = 72
        Me.imgZero.Tag = "Zero Ohms"
        Me.imgZero.TextDefault = "Zero Ohms"
        Me.imgZero.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgZero.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'cmdMain
        '
        Me.cmdMain.BackColor = System.Drawing.Color.Transparent
        Me.cmdMain.BorderColor = System.Drawing.SystemColors.Control
        Me.cmdMain.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.cmdMain.Checked = False
        Me.cmdMain.FocusedColor = System.Drawing.SystemColors.Control
        Me.cmdMain.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.cmdMain.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.cmdMain.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.cmdMain.ImageDefault = CType(resources.GetObject("cmdMain.ImageDefault"), System.Drawing.Image)
        Me.cmdMain.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.cmdMain.Location = New System.Drawing.Point(2, 2)
        Me.cmdMain.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.cmdMain.Name = "cmdMain"
        Me.cmdMain.PressedBackColor = System.Drawing.SystemColors.Control
        Me.cmdMain.PressedBorderColor = System.Drawing.SystemColors.Control
        Me.cmdMain.Size = New System.Drawing.Size(32, 32)
        Me.cmdMain.TabIndex = 76
        Me.cmdMain.TextLocation = New System.Drawing.Point(-1, -1)
        Me.cmdMain.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgOpenCqm
        '
        Me.imgOpenCqm.AutoTransparent = False
        Me.imgOpenCqm.BackColor = System.Drawing.Color.Transparent
        Me.imgOpenCqm.BorderColor = System.Drawing.Color.Empty
        Me.imgOpenCqm.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.FlatToggle
        Me.imgOpenCqm.Checked = False
        Me.imgOpenCqm.FocusedColor = System.Drawing.Color.Empty
        Me.imgOpenCqm.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgOpenCqm.ForeColor = System.Drawing.Color.Black
        Me.imgOpenCqm.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgOpenCqm.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgOpenCqm.ImageDefault = CType(resources.GetObject("imgOpenCqm.ImageDefault"), System.Drawing.Image)
        Me.imgOpenCqm.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgOpenCqm.ImagePressed = CType(resources.GetObject("imgOpenCqm.ImagePressed"), System.Drawing.Image)
        Me.imgOpenCqm.Location = New System.Drawing.Point(179, 153)
        Me.imgOpenCqm.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgOpenCqm.Name = "imgOpenCqm"
        Me.imgOpenCqm.PressedBackColor = System.Drawing.Color.Empty
        Me.imgOpenCqm.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgOpenCqm.Size = New System.Drawing.Size(100, 27)
        Me.imgOpenCqm.TabIndex = 80
        Me.imgOpenCqm.Tag = "Zero Ohms"
        Me.imgOpenCqm.TextDefault = "Open Circuit"
        Me.imgOpenCqm.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgOpenCqm.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(6, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(180, 19)
        Me.Label4.Text = "Resistance in Ohms"
        '
        'pnlCQMConfig
        '
        Me.pnlCQMConfig.Controls.Add(Me.imgStartCQM)
        Me.pnlCQMConfig.Controls.Add(Me.Label6)
        Me.pnlCQMConfig.Controls.Add(Me.imgMoveDown)
        Me.pnlCQMConfig.Controls.Add(Me.imgMoveUp)
        Me.pnlCQMConfig.Controls.Add(Me.lblCQMFilename)
        Me.pnlCQMConfig.Controls.Add(Me.Label8)
        Me.pnlCQMConfig.Controls.Add(Me.imgAddOpen)
        Me.pnlCQMConfig.Controls.Add(Me.Label5)
        Me.pnlCQMConfig.Controls.Add(Me.imgCqmDeleteLoad)
        Me.pnlCQMConfig.Controls.Add(Me.imgCqmClearList)
        Me.pnlCQMConfig.Controls.Add(Me.imgCqmAddLoad)
        Me.pnlCQMConfig.Controls.Add(Me.imgCqmSaveList)
        Me.pnlCQMConfig.Controls.Add(Me.imgCqmLoadList)
        Me.pnlCQMConfig.Controls.Add(Me.lstCQMList)
        Me.pnlCQMConfig.Location = New System.Drawing.Point(735, 511)
        Me.pnlCQMConfig.Name = "pnlCQMConfig"
        Me.pnlCQMConfig.Size = New System.Drawing.Size(320, 190)
        Me.pnlCQMConfig.Visible = False
        '
        'imgStartCQM
        '
        Me.imgStartCQM.AutoTransparent = False
        Me.imgStartCQM.BackColor = System.Drawing.Color.Transparent
        Me.imgStartCQM.BorderColor = System.Drawing.Color.Empty
        Me.imgStartCQM.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgStartCQM.Checked = False
        Me.imgStartCQM.FocusedColor = System.Drawing.Color.Empty
        Me.imgStartCQM.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgStartCQM.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgStartCQM.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgStartCQM.ImageDefault = CType(resources.GetObject("imgStartCQM.ImageDefault"), System.Drawing.Image)
        Me.imgStartCQM.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgStartCQM.ImagePressed = CType(resources.GetObject("imgStartCQM.ImagePressed"), System.Drawing.Image)
        Me.imgStartCQM.Location = New System.Drawing.Point(227, 152)
        Me.imgStartCQM.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgStartCQM.Name = "imgStartCQM"
        Me.imgStartCQM.PressedBackColor = System.Drawing.Color.Empty
        Me.imgStartCQM.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgStartCQM.Size = New System.Drawing.Size(83, 27)
        Me.imgStartCQM.TabIndex = 79
        Me.imgStartCQM.TextDefault = "Start Test"
        Me.imgStartCQM.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgStartCQM.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label6.Location = New System.Drawing.Point(175, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 34)
        Me.Label6.Text = "Move Entry"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgMoveDown
        '
        Me.imgMoveDown.BackColor = System.Drawing.Color.Transparent
        Me.imgMoveDown.BorderColor = System.Drawing.SystemColors.Control
        Me.imgMoveDown.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgMoveDown.Checked = False
        Me.imgMoveDown.FocusedColor = System.Drawing.SystemColors.Control
        Me.imgMoveDown.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMoveDown.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMoveDown.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMoveDown.ImageDefault = CType(resources.GetObject("imgMoveDown.ImageDefault"), System.Drawing.Image)
        Me.imgMoveDown.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMoveDown.Location = New System.Drawing.Point(180, 137)
        Me.imgMoveDown.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMoveDown.Name = "imgMoveDown"
        Me.imgMoveDown.PressedBackColor = System.Drawing.SystemColors.Control
        Me.imgMoveDown.PressedBorderColor = System.Drawing.SystemColors.Control
        Me.imgMoveDown.Size = New System.Drawing.Size(31, 27)
        Me.imgMoveDown.TabIndex = 40
        Me.imgMoveDown.Tag = "down"
        Me.imgMoveDown.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgMoveDown.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMoveUp
        '
        Me.imgMoveUp.BackColor = System.Drawing.Color.Transparent
        Me.imgMoveUp.BorderColor = System.Drawing.SystemColors.Control
        Me.imgMoveUp.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgMoveUp.Checked = False
        Me.imgMoveUp.FocusedColor = System.Drawing.SystemColors.Control
        Me.imgMoveUp.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMoveUp.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMoveUp.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMoveUp.ImageDefault = CType(resources.GetObject("imgMoveUp.ImageDefault"), System.Drawing.Image)
        Me.imgMoveUp.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMoveUp.Location = New System.Drawing.Point(180, 61)
        Me.imgMoveUp.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMoveUp.Name = "imgMoveUp"
        Me.imgMoveUp.PressedBackColor = System.Drawing.SystemColors.Control
        Me.imgMoveUp.PressedBorderColor = System.Drawing.SystemColors.Control
        Me.imgMoveUp.Size = New System.Drawing.Size(31, 27)
        Me.imgMoveUp.TabIndex = 39
        Me.imgMoveUp.Tag = "up"
        Me.imgMoveUp.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgMoveUp.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'lblCQMFilename
        '
        Me.lblCQMFilename.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.lblCQMFilename.Location = New System.Drawing.Point(93, 26)
        Me.lblCQMFilename.Name = "lblCQMFilename"
        Me.lblCQMFilename.Size = New System.Drawing.Size(202, 14)
        Me.lblCQMFilename.Text = "Default"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label8.Location = New System.Drawing.Point(3, 26)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(83, 17)
        Me.Label8.Text = "List Filename:"
        '
        'imgAddOpen
        '
        Me.imgAddOpen.AutoTransparent = False
        Me.imgAddOpen.BackColor = System.Drawing.Color.Transparent
        Me.imgAddOpen.BorderColor = System.Drawing.Color.Empty
        Me.imgAddOpen.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgAddOpen.Checked = False
        Me.imgAddOpen.FocusedColor = System.Drawing.Color.Empty
        Me.imgAddOpen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgAddOpen.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgAddOpen.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgAddOpen.ImageDefault = CType(resources.GetObject("imgAddOpen.ImageDefault"), System.Drawing.Image)
        Me.imgAddOpen.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgAddOpen.ImagePressed = CType(resources.GetObject("imgAddOpen.ImagePressed"), System.Drawing.Image)
        Me.imgAddOpen.Location = New System.Drawing.Point(228, 50)
        Me.imgAddOpen.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgAddOpen.Name = "imgAddOpen"
        Me.imgAddOpen.PressedBackColor = System.Drawing.Color.Empty
        Me.imgAddOpen.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgAddOpen.Size = New System.Drawing.Size(83, 27)
        Me.imgAddOpen.TabIndex = 32
        Me.imgAddOpen.TextDefault = "Add Open"
        Me.imgAddOpen.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgAddOpen.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(41, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(238, 18)
        Me.Label5.Text = "CQM Sequence Configuration"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgCqmDeleteLoad
        '
        Me.imgCqmDeleteLoad.AutoTransparent = False
        Me.imgCqmDeleteLoad.BackColor = System.Drawing.Color.Transparent
        Me.imgCqmDeleteLoad.BorderColor = System.Drawing.Color.Empty
        Me.imgCqmDeleteLoad.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgCqmDeleteLoad.Checked = False
        Me.imgCqmDeleteLoad.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqmDeleteLoad.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqmDeleteLoad.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmDeleteLoad.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmDeleteLoad.ImageDefault = CType(resources.GetObject("imgCqmDeleteLoad.ImageDefault"), System.Drawing.Image)
        Me.imgCqmDeleteLoad.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqmDeleteLoad.ImagePressed = CType(resources.GetObject("imgCqmDeleteLoad.ImagePressed"), System.Drawing.Image)
        Me.imgCqmDeleteLoad.Location = New System.Drawing.Point(227, 118)
        Me.imgCqmDeleteLoad.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCqmDeleteLoad.Name = "imgCqmDeleteLoad"
        Me.imgCqmDeleteLoad.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCqmDeleteLoad.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqmDeleteLoad.Size = New System.Drawing.Size(83, 27)
        Me.imgCqmDeleteLoad.TabIndex = 30
        Me.imgCqmDeleteLoad.TextDefault = "Delete Entry"
        Me.imgCqmDeleteLoad.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgCqmDeleteLoad.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgCqmClearList
        '
        Me.imgCqmClearList.AutoTransparent = False
        Me.imgCqmClearList.BackColor = System.Drawing.Color.Transparent
        Me.imgCqmClearList.BorderColor = System.Drawing.Color.Empty
        Me.imgCqmClearList.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgCqmClearList.Checked = False
        Me.imgCqmClearList.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqmClearList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqmClearList.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmClearList.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmClearList.ImageDefault = CType(resources.GetObject("imgCqmClearList.ImageDefault"), System.Drawing.Image)
        Me.imgCqmClearList.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqmClearList.ImagePressed = CType(resources.GetObject("imgCqmClearList.ImagePressed"), System.Drawing.Image)
        Me.imgCqmClearList.Location = New System.Drawing.Point(10, 153)
        Me.imgCqmClearList.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCqmClearList.Name = "imgCqmClearList"
        Me.imgCqmClearList.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCqmClearList.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqmClearList.Size = New System.Drawing.Size(83, 27)
        Me.imgCqmClearList.TabIndex = 28
        Me.imgCqmClearList.TextDefault = "Clear List"
        Me.imgCqmClearList.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgCqmClearList.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgCqmAddLoad
        '
        Me.imgCqmAddLoad.AutoTransparent = False
        Me.imgCqmAddLoad.BackColor = System.Drawing.Color.Transparent
        Me.imgCqmAddLoad.BorderColor = System.Drawing.Color.Empty
        Me.imgCqmAddLoad.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgCqmAddLoad.Checked = False
        Me.imgCqmAddLoad.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqmAddLoad.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqmAddLoad.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmAddLoad.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmAddLoad.ImageDefault = CType(resources.GetObject("imgCqmAddLoad.ImageDefault"), System.Drawing.Image)
        Me.imgCqmAddLoad.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqmAddLoad.ImagePressed = CType(resources.GetObject("imgCqmAddLoad.ImagePressed"), System.Drawing.Image)
        Me.imgCqmAddLoad.Location = New System.Drawing.Point(227, 84)
        Me.imgCqmAddLoad.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCqmAddLoad.Name = "imgCqmAddLoad"
        Me.imgCqmAddLoad.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCqmAddLoad.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqmAddLoad.Size = New System.Drawing.Size(83, 27)
        Me.imgCqmAddLoad.TabIndex = 29
        Me.imgCqmAddLoad.TextDefault = "Add Entry"
        Me.imgCqmAddLoad.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgCqmAddLoad.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgCqmSaveList
        '
        Me.imgCqmSaveList.AutoTransparent = False
        Me.imgCqmSaveList.BackColor = System.Drawing.Color.Transparent
        Me.imgCqmSaveList.BorderColor = System.Drawing.Color.Empty
        Me.imgCqmSaveList.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgCqmSaveList.Checked = False
        Me.imgCqmSaveList.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqmSaveList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqmSaveList.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmSaveList.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmSaveList.ImageDefault = CType(resources.GetObject("imgCqmSaveList.ImageDefault"), System.Drawing.Image)
        Me.imgCqmSaveList.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqmSaveList.ImagePressed = CType(resources.GetObject("imgCqmSaveList.ImagePressed"), System.Drawing.Image)
        Me.imgCqmSaveList.Location = New System.Drawing.Point(10, 101)
        Me.imgCqmSaveList.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCqmSaveList.Name = "imgCqmSaveList"
        Me.imgCqmSaveList.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCqmSaveList.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqmSaveList.Size = New System.Drawing.Size(83, 27)
        Me.imgCqmSaveList.TabIndex = 27
        Me.imgCqmSaveList.TextDefault = "Save List"
        Me.imgCqmSaveList.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgCqmSaveList.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgCqmLoadList
        '
        Me.imgCqmLoadList.AutoTransparent = False
        Me.imgCqmLoadList.BackColor = System.Drawing.Color.Transparent
        Me.imgCqmLoadList.BorderColor = System.Drawing.Color.Empty
        Me.imgCqmLoadList.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgCqmLoadList.Checked = False
        Me.imgCqmLoadList.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqmLoadList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqmLoadList.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmLoadList.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmLoadList.ImageDefault = CType(resources.GetObject("imgCqmLoadList.ImageDefault"), System.Drawing.Image)
        Me.imgCqmLoadList.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqmLoadList.ImagePressed = CType(resources.GetObject("imgCqmLoadList.ImagePressed"), System.Drawing.Image)
        Me.imgCqmLoadList.Location = New System.Drawing.Point(10, 50)
        Me.imgCqmLoadList.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCqmLoadList.Name = "imgCqmLoadList"
        Me.imgCqmLoadList.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCqmLoadList.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqmLoadList.Size = New System.Drawing.Size(83, 27)
        Me.imgCqmLoadList.TabIndex = 26
        Me.imgCqmLoadList.TextDefault = "Open List"
        Me.imgCqmLoadList.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgCqmLoadList.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'lstCQMList
        '
        Me.lstCQMList.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lstCQMList.Items.Add("50")
        Me.lstCQMList.Items.Add("100")
        Me.lstCQMList.Items.Add("150")
        Me.lstCQMList.Items.Add("200")
        Me.lstCQMList.Items.Add("250")
        Me.lstCQMList.Items.Add("300")
        Me.lstCQMList.Items.Add("350")
        Me.lstCQMList.Items.Add("400")
        Me.lstCQMList.Items.Add("450")
        Me.lstCQMList.Items.Add("500")
        Me.lstCQMList.Items.Add("550")
        Me.lstCQMList.Items.Add("600")
        Me.lstCQMList.Items.Add("650")
        Me.lstCQMList.Items.Add("700")
        Me.lstCQMList.Items.Add("750")
        Me.lstCQMList.Location = New System.Drawing.Point(104, 50)
        Me.lstCQMList.Name = "lstCQMList"
        Me.lstCQMList.Size = New System.Drawing.Size(67, 122)
        Me.lstCQMList.TabIndex = 1
        '
        'pnlManualCQM
        '
        Me.pnlManualCQM.Controls.Add(Me.Label4)
        Me.pnlManualCQM.Controls.Add(Me.imgOpenCqm)
        Me.pnlManualCQM.Controls.Add(Me.imgZero)
        Me.pnlManualCQM.Controls.Add(Me.imgOhmsChange)
        Me.pnlManualCQM.Controls.Add(Me.imgCqm)
        Me.pnlManualCQM.Controls.Add(Me.imgPercentChange)
        Me.pnlManualCQM.Controls.Add(Me.imgPercentDn)
        Me.pnlManualCQM.Controls.Add(Me.imgOhmsDown)
        Me.pnlManualCQM.Controls.Add(Me.imgPercentUp)
        Me.pnlManualCQM.Controls.Add(Me.imgOhmsUp)
        Me.pnlManualCQM.Controls.Add(Me.Label3)
        Me.pnlManualCQM.Controls.Add(Me.Label2)
        Me.pnlManualCQM.Location = New System.Drawing.Point(351, 409)
        Me.pnlManualCQM.Name = "pnlManualCQM"
        Me.pnlManualCQM.Size = New System.Drawing.Size(320, 190)
        Me.pnlManualCQM.Visible = False
        '
        'pnlCQMMenu
        '
        Me.pnlCQMMenu.Controls.Add(Me.imgCqmAutoSequence)
        Me.pnlCQMMenu.Controls.Add(Me.imgOpenCurveProfile)
        Me.pnlCQMMenu.Controls.Add(Me.imgRunDefaultCurve)
        Me.pnlCQMMenu.Controls.Add(Me.imgManualCQM)
        Me.pnlCQMMenu.Controls.Add(Me.imgConfigureCurve)
        Me.pnlCQMMenu.Controls.Add(Me.Label26)
        Me.pnlCQMMenu.Location = New System.Drawing.Point(16, 62)
        Me.pnlCQMMenu.Name = "pnlCQMMenu"
        Me.pnlCQMMenu.Size = New System.Drawing.Size(320, 240)
        '
        'imgCqmAutoSequence
        '
        Me.imgCqmAutoSequence.AutoTransparent = False
        Me.imgCqmAutoSequence.BackColor = System.Drawing.Color.Transparent
        Me.imgCqmAutoSequence.BorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoSequence.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgCqmAutoSequence.Checked = False
        Me.imgCqmAutoSequence.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqmAutoSequence.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqmAutoSequence.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmAutoSequence.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmAutoSequence.ImageDefault = CType(resources.GetObject("imgCqmAutoSequence.ImageDefault"), System.Drawing.Image)
        Me.imgCqmAutoSequence.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqmAutoSequence.ImagePressed = CType(resources.GetObject("imgCqmAutoSequence.ImagePressed"), System.Drawing.Image)
        Me.imgCqmAutoSequence.Location = New System.Drawing.Point(82, 139)
        Me.imgCqmAutoSequence.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCqmAutoSequence.Name = "imgCqmAutoSequence"
        Me.imgCqmAutoSequence.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCqmAutoSequence.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoSequence.Size = New System.Drawing.Size(158, 34)
        Me.imgCqmAutoSequence.TabIndex = 28
        Me.imgCqmAutoSequence.TextDefault = "CQM AutoSequence"
        Me.imgCqmAutoSequence.TextLocation = New System.Drawing.Point(-1, 8)
        Me.imgCqmAutoSequence.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgOpenCurveProfile
        '
        Me.imgOpenCurveProfile.AutoTransparent = False
        Me.imgOpenCurveProfile.BackColor = System.Drawing.Color.Transparent
        Me.imgOpenCurveProfile.BorderColor = System.Drawing.Color.Empty
        Me.imgOpenCurveProfile.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgOpenCurveProfile.Checked = False
        Me.imgOpenCurveProfile.FocusedColor = System.Drawing.Color.Empty
        Me.imgOpenCurveProfile.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgOpenCurveProfile.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgOpenCurveProfile.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgOpenCurveProfile.ImageDefault = CType(resources.GetObject("imgOpenCurveProfile.ImageDefault"), System.Drawing.Image)
        Me.imgOpenCurveProfile.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgOpenCurveProfile.ImagePressed = CType(resources.GetObject("imgOpenCurveProfile.ImagePressed"), System.Drawing.Image)
        Me.imgOpenCurveProfile.Location = New System.Drawing.Point(-32, 201)
        Me.imgOpenCurveProfile.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgOpenCurveProfile.Name = "imgOpenCurveProfile"
        Me.imgOpenCurveProfile.PressedBackColor = System.Drawing.Color.Empty
        Me.imgOpenCurveProfile.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgOpenCurveProfile.Size = New System.Drawing.Size(158, 34)
        Me.imgOpenCurveProfile.TabIndex = 26
        Me.imgOpenCurveProfile.TextDefault = "Open CQM Test Sequence"
        Me.imgOpenCurveProfile.TextLocation = New System.Drawing.Point(-1, 8)
        Me.imgOpenCurveProfile.Visible = False
        Me.imgOpenCurveProfile.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgRunDefaultCurve
        '
        Me.imgRunDefaultCurve.AutoTransparent = False
        Me.imgRunDefaultCurve.BackColor = System.Drawing.Color.Transparent
        Me.imgRunDefaultCurve.BorderColor = System.Drawing.Color.Empty
        Me.imgRunDefaultCurve.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgRunDefaultCurve.Checked = False
        Me.imgRunDefaultCurve.FocusedColor = System.Drawing.Color.Empty
        Me.imgRunDefaultCurve.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgRunDefaultCurve.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgRunDefaultCurve.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgRunDefaultCurve.ImageDefault = CType(resources.GetObject("imgRunDefaultCurve.ImageDefault"), System.Drawing.Image)
        Me.imgRunDefaultCurve.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgRunDefaultCurve.ImagePressed = CType(resources.GetObject("imgRunDefaultCurve.ImagePressed"), System.Drawing.Image)
        Me.imgRunDefaultCurve.Location = New System.Drawing.Point(-32, 152)
        Me.imgRunDefaultCurve.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgRunDefaultCurve.Name = "imgRunDefaultCurve"
        Me.imgRunDefaultCurve.PressedBackColor = System.Drawing.Color.Empty
        Me.imgRunDefaultCurve.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgRunDefaultCurve.Size = New System.Drawing.Size(158, 34)
        Me.imgRunDefaultCurve.TabIndex = 25
        Me.imgRunDefaultCurve.TextDefault = "Default CQM Sequence"
        Me.imgRunDefaultCurve.TextLocation = New System.Drawing.Point(-1, 8)
        Me.imgRunDefaultCurve.Visible = False
        Me.imgRunDefaultCurve.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgManualCQM
        '
        Me.imgManualCQM.AutoTransparent = False
        Me.imgManualCQM.BackColor = System.Drawing.Color.Transparent
        Me.imgManualCQM.BorderColor = System.Drawing.Color.Empty
        Me.imgManualCQM.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgManualCQM.Checked = False
        Me.imgManualCQM.FocusedColor = System.Drawing.Color.Empty
        Me.imgManualCQM.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgManualCQM.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgManualCQM.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgManualCQM.ImageDefault = CType(resources.GetObject("imgManualCQM.ImageDefault"), System.Drawing.Image)
        Me.imgManualCQM.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgManualCQM.ImagePressed = CType(resources.GetObject("imgManualCQM.ImagePressed"), System.Drawing.Image)
        Me.imgManualCQM.Location = New System.Drawing.Point(82, 68)
        Me.imgManualCQM.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgManualCQM.Name = "imgManualCQM"
        Me.imgManualCQM.PressedBackColor = System.Drawing.Color.Empty
        Me.imgManualCQM.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgManualCQM.Size = New System.Drawing.Size(158, 34)
        Me.imgManualCQM.TabIndex = 22
        Me.imgManualCQM.TextDefault = "Manual CQM Test"
        Me.imgManualCQM.TextLocation = New System.Drawing.Point(-1, 8)
        Me.imgManualCQM.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgConfigureCurve
        '
        Me.imgConfigureCurve.AutoTransparent = False
        Me.imgConfigureCurve.BackColor = System.Drawing.Color.Transparent
        Me.imgConfigureCurve.BorderColor = System.Drawing.Color.Empty
        Me.imgConfigureCurve.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgConfigureCurve.Checked = False
        Me.imgConfigureCurve.FocusedColor = System.Drawing.Color.Empty
        Me.imgConfigureCurve.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgConfigureCurve.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgConfigureCurve.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgConfigureCurve.ImageDefault = CType(resources.GetObject("imgConfigureCurve.ImageDefault"), System.Drawing.Image)
        Me.imgConfigureCurve.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgConfigureCurve.ImagePressed = CType(resources.GetObject("imgConfigureCurve.ImagePressed"), System.Drawing.Image)
        Me.imgConfigureCurve.Location = New System.Drawing.Point(-32, 103)
        Me.imgConfigureCurve.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgConfigureCurve.Name = "imgConfigureCurve"
        Me.imgConfigureCurve.PressedBackColor = System.Drawing.Color.Empty
        Me.imgConfigureCurve.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgConfigureCurve.Size = New System.Drawing.Size(158, 34)
        Me.imgConfigureCurve.TabIndex = 24
        Me.imgConfigureCurve.TextDefault = "Configure CQM Sequence"
        Me.imgConfigureCurve.TextLocation = New System.Drawing.Point(-1, 8)
        Me.imgConfigureCurve.Visible = False
        Me.imgConfigureCurve.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label26.Location = New System.Drawing.Point(56, 3)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(209, 31)
        Me.Label26.Text = "REM/ARM/CQM Tests"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlAutoCqm
        '
        Me.pnlAutoCqm.Controls.Add(Me.lblStepNum)
        Me.pnlAutoCqm.Controls.Add(Me.Label9)
        Me.pnlAutoCqm.Controls.Add(Me.imgStepNext)
        Me.pnlAutoCqm.Controls.Add(Me.imgStepPrevious)
        Me.pnlAutoCqm.Controls.Add(Me.lstAutoCQM)
        Me.pnlAutoCqm.Controls.Add(Me.Label7)
        Me.pnlAutoCqm.Location = New System.Drawing.Point(695, 231)
        Me.pnlAutoCqm.Name = "pnlAutoCqm"
        Me.pnlAutoCqm.Size = New System.Drawing.Size(320, 190)
        Me.pnlAutoCqm.Visible = False
        '
        'lblStepNum
        '
        Me.lblStepNum.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblStepNum.Location = New System.Drawing.Point(4, 170)
        Me.lblStepNum.Name = "lblStepNum"
        Me.lblStepNum.Size = New System.Drawing.Size(313, 20)
        Me.lblStepNum.Text = "Step"
        Me.lblStepNum.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label9.Location = New System.Drawing.Point(179, 81)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 34)
        Me.Label9.Text = "Change Step"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgStepNext
        '
        Me.imgStepNext.BackColor = System.Drawing.Color.Transparent
        Me.imgStepNext.BorderColor = System.Drawing.SystemColors.Control
        Me.imgStepNext.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgStepNext.Checked = False
        Me.imgStepNext.FocusedColor = System.Drawing.SystemColors.Control
        Me.imgStepNext.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgStepNext.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgStepNext.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgStepNext.ImageDefault = CType(resources.GetObject("imgStepNext.ImageDefault"), System.Drawing.Image)
        Me.imgStepNext.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgStepNext.Location = New System.Drawing.Point(194, 124)
        Me.imgStepNext.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgStepNext.Name = "imgStepNext"
        Me.imgStepNext.PressedBackColor = System.Drawing.SystemColors.Control
        Me.imgStepNext.PressedBorderColor = System.Drawing.SystemColors.Control
        Me.imgStepNext.Size = New System.Drawing.Size(31, 27)
        Me.imgStepNext.TabIndex = 44
        Me.imgStepNext.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgStepNext.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgStepPrevious
        '
        Me.imgStepPrevious.BackColor = System.Drawing.Color.Transparent
        Me.imgStepPrevious.BorderColor = System.Drawing.SystemColors.Control
        Me.imgStepPrevious.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgStepPrevious.Checked = False
        Me.imgStepPrevious.FocusedColor = System.Drawing.SystemColors.Control
        Me.imgStepPrevious.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgStepPrevious.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgStepPrevious.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgStepPrevious.ImageDefault = CType(resources.GetObject("imgStepPrevious.ImageDefault"), System.Drawing.Image)
        Me.imgStepPrevious.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgStepPrevious.Location = New System.Drawing.Point(194, 48)
        Me.imgStepPrevious.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgStepPrevious.Name = "imgStepPrevious"
        Me.imgStepPrevious.PressedBackColor = System.Drawing.SystemColors.Control
        Me.imgStepPrevious.PressedBorderColor = System.Drawing.SystemColors.Control
        Me.imgStepPrevious.Size = New System.Drawing.Size(31, 27)
        Me.imgStepPrevious.TabIndex = 43
        Me.imgStepPrevious.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgStepPrevious.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'lstAutoCQM
        '
        Me.lstAutoCQM.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lstAutoCQM.Items.Add("50")
        Me.lstAutoCQM.Items.Add("100")
        Me.lstAutoCQM.Items.Add("150")
        Me.lstAutoCQM.Items.Add("200")
        Me.lstAutoCQM.Items.Add("250")
        Me.lstAutoCQM.Items.Add("300")
        Me.lstAutoCQM.Items.Add("350")
        Me.lstAutoCQM.Items.Add("400")
        Me.lstAutoCQM.Items.Add("450")
        Me.lstAutoCQM.Items.Add("500")
        Me.lstAutoCQM.Items.Add("550")
        Me.lstAutoCQM.Items.Add("600")
        Me.lstAutoCQM.Items.Add("650")
        Me.lstAutoCQM.Items.Add("700")
        Me.lstAutoCQM.Items.Add("750")
        Me.lstAutoCQM.Location = New System.Drawing.Point(106, 37)
        Me.lstAutoCQM.Name = "lstAutoCQM"
        Me.lstAutoCQM.Size = New System.Drawing.Size(67, 122)
        Me.lstAutoCQM.TabIndex = 41
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(41, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(238, 18)
        Me.Label7.Text = "CQM Test Sequence"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlCqmAutoSequence
        '
        Me.pnlCqmAutoSequence.Controls.Add(Me.lblSequenceName)
        Me.pnlCqmAutoSequence.Controls.Add(Me.imgNewSequence)
        Me.pnlCqmAutoSequence.Controls.Add(Me.imgStartAutoSequence)
        Me.pnlCqmAutoSequence.Controls.Add(Me.imgInsertStep)
        Me.pnlCqmAutoSequence.Controls.Add(Me.imgDeleteStep)
        Me.pnlCqmAutoSequence.Controls.Add(Me.imgEditStep)
        Me.pnlCqmAutoSequence.Controls.Add(Me.imgPrintAutoSequence)
        Me.pnlCqmAutoSequence.Controls.Add(Me.imgLoadSequence)
        Me.pnlCqmAutoSequence.Controls.Add(Me.imgSaveSequence)
        Me.pnlCqmAutoSequence.Controls.Add(Me.AdvancedList1)
        Me.pnlCqmAutoSequence.Location = New System.Drawing.Point(695, 443)
        Me.pnlCqmAutoSequence.Name = "pnlCqmAutoSequence"
        Me.pnlCqmAutoSequence.Size = New System.Drawing.Size(320, 240)
        '
        'lblSequenceName
        '
        Me.lblSequenceName.BackColor = System.Drawing.Color.White
        Me.lblSequenceName.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSequenceName.Location = New System.Drawing.Point(17, 35)
        Me.lblSequenceName.Name = "lblSequenceName"
        Me.lblSequenceName.Size = New System.Drawing.Size(287, 18)
        Me.lblSequenceName.Text = "Default Sequence"
        '
        'imgNewSequence
        '
        Me.imgNewSequence.AutoTransparent = False
        Me.imgNewSequence.BackColor = System.Drawing.Color.Transparent
        Me.imgNewSequence.BorderColor = System.Drawing.Color.Empty
        Me.imgNewSequence.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgNewSequence.Checked = False
        Me.imgNewSequence.FocusedColor = System.Drawing.Color.Empty
        Me.imgNewSequence.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgNewSequence.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgNewSequence.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgNewSequence.ImageDefault = CType(resources.GetObject("imgNewSequence.ImageDefault"), System.Drawing.Image)
        Me.imgNewSequence.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgNewSequence.ImagePressed = CType(resources.GetObject("imgNewSequence.ImagePressed"), System.Drawing.Image)
        Me.imgNewSequence.Location = New System.Drawing.Point(39, 3)
        Me.imgNewSequence.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgNewSequence.Name = "imgNewSequence"
        Me.imgNewSequence.PressedBackColor = System.Drawing.Color.Empty
        Me.imgNewSequence.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgNewSequence.Size = New System.Drawing.Size(61, 27)
        Me.imgNewSequence.TabIndex = 107
        Me.imgNewSequence.Tag = ""
        Me.imgNewSequence.TextDefault = "New"
        Me.imgNewSequence.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgNewSequence.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgStartAutoSequence
        '
        Me.imgStartAutoSequence.AutoTransparent = False
        Me.imgStartAutoSequence.BackColor = System.Drawing.Color.Transparent
        Me.imgStartAutoSequence.BorderColor = System.Drawing.Color.Empty
        Me.imgStartAutoSequence.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgStartAutoSequence.Checked = False
        Me.imgStartAutoSequence.FocusedColor = System.Drawing.Color.Empty
        Me.imgStartAutoSequence.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgStartAutoSequence.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgStartAutoSequence.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgStartAutoSequence.ImageDefault = CType(resources.GetObject("imgStartAutoSequence.ImageDefault"), System.Drawing.Image)
        Me.imgStartAutoSequence.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgStartAutoSequence.ImagePressed = CType(resources.GetObject("imgStartAutoSequence.ImagePressed"), System.Drawing.Image)
        Me.imgStartAutoSequence.Location = New System.Drawing.Point(235, 3)
        Me.imgStartAutoSequence.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgStartAutoSequence.Name = "imgStartAutoSequence"
        Me.imgStartAutoSequence.PressedBackColor = System.Drawing.Color.Empty
        Me.imgStartAutoSequence.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgStartAutoSequence.Size = New System.Drawing.Size(83, 27)
        Me.imgStartAutoSequence.TabIndex = 104
        Me.imgStartAutoSequence.Tag = ""
        Me.imgStartAutoSequence.TextDefault = "Start Test"
        Me.imgStartAutoSequence.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgStartAutoSequence.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgInsertStep
        '
        Me.imgInsertStep.AutoTransparent = False
        Me.imgInsertStep.BackColor = System.Drawing.Color.Transparent
        Me.imgInsertStep.BorderColor = System.Drawing.Color.Empty
        Me.imgInsertStep.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgInsertStep.Checked = False
        Me.imgInsertStep.FocusedColor = System.Drawing.Color.Empty
        Me.imgInsertStep.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgInsertStep.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgInsertStep.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgInsertStep.ImageDefault = CType(resources.GetObject("imgInsertStep.ImageDefault"), System.Drawing.Image)
        Me.imgInsertStep.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgInsertStep.ImagePressed = CType(resources.GetObject("imgInsertStep.ImagePressed"), System.Drawing.Image)
        Me.imgInsertStep.Location = New System.Drawing.Point(21, 210)
        Me.imgInsertStep.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgInsertStep.Name = "imgInsertStep"
        Me.imgInsertStep.PressedBackColor = System.Drawing.Color.Empty
        Me.imgInsertStep.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgInsertStep.Size = New System.Drawing.Size(83, 27)
        Me.imgInsertStep.TabIndex = 103
        Me.imgInsertStep.Tag = ""
        Me.imgInsertStep.TextDefault = "Add Step"
        Me.imgInsertStep.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgInsertStep.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgDeleteStep
        '
        Me.imgDeleteStep.AutoTransparent = False
        Me.imgDeleteStep.BackColor = System.Drawing.Color.Transparent
        Me.imgDeleteStep.BorderColor = System.Drawing.Color.Empty
        Me.imgDeleteStep.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgDeleteStep.Checked = False
        Me.imgDeleteStep.FocusedColor = System.Drawing.Color.Empty
        Me.imgDeleteStep.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgDeleteStep.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgDeleteStep.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgDeleteStep.ImageDefault = CType(resources.GetObject("imgDeleteStep.ImageDefault"), System.Drawing.Image)
        Me.imgDeleteStep.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgDeleteStep.ImagePressed = CType(resources.GetObject("imgDeleteStep.ImagePressed"), System.Drawing.Image)
        Me.imgDeleteStep.Location = New System.Drawing.Point(120, 210)
        Me.imgDeleteStep.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgDeleteStep.Name = "imgDeleteStep"
        Me.imgDeleteStep.PressedBackColor = System.Drawing.Color.Empty
        Me.imgDeleteStep.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgDeleteStep.Size = New System.Drawing.Size(83, 27)
        Me.imgDeleteStep.TabIndex = 102
        Me.imgDeleteStep.Tag = ""
        Me.imgDeleteStep.TextDefault = "Delete Step"
        Me.imgDeleteStep.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgDeleteStep.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgEditStep
        '
        Me.imgEditStep.AutoTransparent = False
        Me.imgEditStep.BackColor = System.Drawing.Color.Transparent
        Me.imgEditStep.BorderColor = System.Drawing.Color.Empty
        Me.imgEditStep.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgEditStep.Checked = False
        Me.imgEditStep.FocusedColor = System.Drawing.Color.Empty
        Me.imgEditStep.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgEditStep.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgEditStep.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgEditStep.ImageDefault = CType(resources.GetObject("imgEditStep.ImageDefault"), System.Drawing.Image)
        Me.imgEditStep.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgEditStep.ImagePressed = CType(resources.GetObject("imgEditStep.ImagePressed"), System.Drawing.Image)
        Me.imgEditStep.Location = New System.Drawing.Point(219, 210)
        Me.imgEditStep.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgEditStep.Name = "imgEditStep"
        Me.imgEditStep.PressedBackColor = System.Drawing.Color.Empty
        Me.imgEditStep.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgEditStep.Size = New System.Drawing.Size(83, 27)
        Me.imgEditStep.TabIndex = 101
        Me.imgEditStep.Tag = ""
        Me.imgEditStep.TextDefault = "Edit Step"
        Me.imgEditStep.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgEditStep.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgPrintAutoSequence
        '
        Me.imgPrintAutoSequence.AutoTransparent = False
        Me.imgPrintAutoSequence.BackColor = System.Drawing.Color.Transparent
        Me.imgPrintAutoSequence.BorderColor = System.Drawing.Color.Empty
        Me.imgPrintAutoSequence.BorderEnabled = True
        Me.imgPrintAutoSequence.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgPrintAutoSequence.Checked = False
        Me.imgPrintAutoSequence.FocusedColor = System.Drawing.Color.Empty
        Me.imgPrintAutoSequence.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgPrintAutoSequence.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgPrintAutoSequence.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgPrintAutoSequence.ImageDefault = CType(resources.GetObject("imgPrintAutoSequence.ImageDefault"), System.Drawing.Image)
        Me.imgPrintAutoSequence.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgPrintAutoSequence.ImagePressed = CType(resources.GetObject("imgPrintAutoSequence.ImagePressed"), System.Drawing.Image)
        Me.imgPrintAutoSequence.Location = New System.Drawing.Point(198, 3)
        Me.imgPrintAutoSequence.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgPrintAutoSequence.Name = "imgPrintAutoSequence"
        Me.imgPrintAutoSequence.PressedBackColor = System.Drawing.Color.Empty
        Me.imgPrintAutoSequence.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgPrintAutoSequence.Size = New System.Drawing.Size(27, 27)
        Me.imgPrintAutoSequence.TabIndex = 108
        Me.imgPrintAutoSequence.Tag = ""
        Me.imgPrintAutoSequence.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgPrintAutoSequence.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgLoadSequence
        '
        Me.imgLoadSequence.AutoTransparent = False
        Me.imgLoadSequence.BackColor = System.Drawing.Color.Transparent
        Me.imgLoadSequence.BorderColor = System.Drawing.Color.Empty
        Me.imgLoadSequence.BorderEnabled = True
        Me.imgLoadSequence.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgLoadSequence.Checked = False
        Me.imgLoadSequence.FocusedColor = System.Drawing.Color.Empty
        Me.imgLoadSequence.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoadSequence.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgLoadSequence.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgLoadSequence.ImageDefault = CType(resources.GetObject("imgLoadSequence.ImageDefault"), System.Drawing.Image)
        Me.imgLoadSequence.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoadSequence.ImagePressed = CType(resources.GetObject("imgLoadSequence.ImagePressed"), System.Drawing.Image)
        Me.imgLoadSequence.Location = New System.Drawing.Point(110, 3)
        Me.imgLoadSequence.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoadSequence.Name = "imgLoadSequence"
        Me.imgLoadSequence.PressedBackColor = System.Drawing.Color.Empty
        Me.imgLoadSequence.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgLoadSequence.Size = New System.Drawing.Size(27, 27)
        Me.imgLoadSequence.TabIndex = 106
        Me.imgLoadSequence.Tag = ""
        Me.imgLoadSequence.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoadSequence.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgSaveSequence
        '
        Me.imgSaveSequence.AutoTransparent = False
        Me.imgSaveSequence.BackColor = System.Drawing.Color.Transparent
        Me.imgSaveSequence.BorderColor = System.Drawing.Color.Empty
        Me.imgSaveSequence.BorderEnabled = True
        Me.imgSaveSequence.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgSaveSequence.Checked = False
        Me.imgSaveSequence.FocusedColor = System.Drawing.Color.Empty
        Me.imgSaveSequence.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgSaveSequence.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgSaveSequence.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgSaveSequence.ImageDefault = CType(resources.GetObject("imgSaveSequence.ImageDefault"), System.Drawing.Image)
        Me.imgSaveSequence.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgSaveSequence.ImagePressed = CType(resources.GetObject("imgSaveSequence.ImagePressed"), System.Drawing.Image)
        Me.imgSaveSequence.Location = New System.Drawing.Point(155, 3)
        Me.imgSaveSequence.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgSaveSequence.Name = "imgSaveSequence"
        Me.imgSaveSequence.PressedBackColor = System.Drawing.Color.Empty
        Me.imgSaveSequence.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgSaveSequence.Size = New System.Drawing.Size(27, 27)
        Me.imgSaveSequence.TabIndex = 105
        Me.imgSaveSequence.Tag = ""
        Me.imgSaveSequence.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgSaveSequence.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'AdvancedList1
        '
        Me.AdvancedList1.BackColor = System.Drawing.Color.White
        Me.AdvancedList1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AdvancedList1.DataRows.Add(New Resco.Controls.AdvancedList.Row(0, 1, -1, -1, New String() {resources.GetString("AdvancedList1.DataRows"), resources.GetString("AdvancedList1.DataRows1"), resources.GetString("AdvancedList1.DataRows2")}))
        Me.AdvancedList1.DataRows.Add(New Resco.Controls.AdvancedList.Row(0, 1, -1, -1, New String() {resources.GetString("AdvancedList1.DataRows3"), resources.GetString("AdvancedList1.DataRows4"), resources.GetString("AdvancedList1.DataRows5")}))
        Me.AdvancedList1.DataRows.Add(New Resco.Controls.AdvancedList.Row(0, 1, -1, -1, New String() {resources.GetString("AdvancedList1.DataRows6"), resources.GetString("AdvancedList1.DataRows7"), resources.GetString("AdvancedList1.DataRows8")}))
        Me.AdvancedList1.DataRows.Add(New Resco.Controls.AdvancedList.Row(0, 1, -1, -1, New String() {resources.GetString("AdvancedList1.DataRows9"), resources.GetString("AdvancedList1.DataRows10"), resources.GetString("AdvancedList1.DataRows11")}))
        Me.AdvancedList1.DataRows.Add(New Resco.Controls.AdvancedList.Row(0, 1, -1, -1, New String() {resources.GetString("AdvancedList1.DataRows12"), resources.GetString("AdvancedList1.DataRows13"), resources.GetString("AdvancedList1.DataRows14")}))
        Me.AdvancedList1.DataRows.Add(New Resco.Controls.AdvancedList.Row(0, 1, -1, -1, New String() {resources.GetString("AdvancedList1.DataRows15"), resources.GetString("AdvancedList1.DataRows16"), resources.GetString("AdvancedList1.DataRows17")}))
        Me.AdvancedList1.DataRows.Add(New Resco.Controls.AdvancedList.Row(0, 1, -1, -1, New String() {resources.GetString("AdvancedList1.DataRows18"), resources.GetString("AdvancedList1.DataRows19"), resources.GetString("AdvancedList1.DataRows20")}))
        Me.AdvancedList1.DataRows.Add(New Resco.Controls.AdvancedList.Row(0, 1, -1, -1, New String() {resources.GetString("AdvancedList1.DataRows21"), resources.GetString("AdvancedList1.DataRows22"), resources.GetString("AdvancedList1.DataRows23")}))
        Me.AdvancedList1.GradientBackColor = New Resco.Controls.AdvancedList.GradientColor(System.Drawing.Color.White, System.Drawing.Color.White, System.Drawing.Color.White, System.Drawing.Color.White, Resco.Controls.AdvancedList.FillDirection.Vertical)
        Me.AdvancedList1.Location = New System.Drawing.Point(17, 59)
        Me.AdvancedList1.Name = "AdvancedList1"
        Me.AdvancedList1.ScrollbarOverlap = False
        Me.AdvancedList1.ScrollbarWidth = 20
        Me.AdvancedList1.Size = New System.Drawing.Size(287, 141)
        Me.AdvancedList1.TabIndex = 79
        TextCell59.CellSource.ColumnIndex = 0
        TextCell59.Location = New System.Drawing.Point(0, 0)
        TextCell59.Size = New System.Drawing.Size(50, 16)
        TextCell59.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        TextCell60.CellSource.ColumnIndex = 1
        TextCell60.Location = New System.Drawing.Point(50, 0)
        TextCell60.Size = New System.Drawing.Size(158, 16)
        TextCell60.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        TextCell61.Alignment = Resco.Controls.AdvancedList.Alignment.TopCenter
        TextCell61.CellSource.ColumnIndex = 2
        TextCell61.Location = New System.Drawing.Point(208, 0)
        TextCell61.Size = New System.Drawing.Size(59, 16)
        TextCell61.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        RowTemplate9.CellTemplates.Add(TextCell59)
        RowTemplate9.CellTemplates.Add(TextCell60)
        RowTemplate9.CellTemplates.Add(TextCell61)
        RowTemplate9.GradientBackColor = New Resco.Controls.AdvancedList.GradientColor(System.Drawing.Color.Cyan, System.Drawing.Color.Transparent, System.Drawing.Color.Transparent, System.Drawing.Color.Blue, Resco.Controls.AdvancedList.FillDirection.Vertical)
        RowTemplate9.Name = "NotSelected"
        RowTemplate10.BackColor = System.Drawing.Color.FromArgb(0, 128, 255)
        TextCell56.CellSource.ColumnIndex = 0
        TextCell56.ForeColor = System.Drawing.Color.White
        TextCell56.Location = New System.Drawing.Point(0, 0)
        TextCell56.Size = New System.Drawing.Size(50, 16)
        TextCell56.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        TextCell57.CellSource.ColumnIndex = 1
        TextCell57.ForeColor = System.Drawing.Color.White
        TextCell57.Location = New System.Drawing.Point(50, 0)
        TextCell57.Size = New System.Drawing.Size(158, 16)
        TextCell57.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        TextCell58.Alignment = Resco.Controls.AdvancedList.Alignment.TopCenter
        TextCell58.CellSource.ColumnIndex = 2
        TextCell58.ForeColor = System.Drawing.Color.White
        TextCell58.Location = New System.Drawing.Point(208, 0)
        TextCell58.Size = New System.Drawing.Size(59, 16)
        TextCell58.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        RowTemplate10.CellTemplates.Add(TextCell56)
        RowTemplate10.CellTemplates.Add(TextCell57)
        RowTemplate10.CellTemplates.Add(TextCell58)
        RowTemplate10.GradientBackColor = New Resco.Controls.AdvancedList.GradientColor(System.Drawing.Color.Cyan, System.Drawing.Color.Blue, System.Drawing.Color.Blue, System.Drawing.Color.Cyan, Resco.Controls.AdvancedList.FillDirection.Horizontal)
        RowTemplate10.Name = "Selected"
        Me.AdvancedList1.Templates.Add(RowTemplate9)
        Me.AdvancedList1.Templates.Add(RowTemplate10)
        '
        'pnlInsertStep
        '
        Me.pnlInsertStep.Controls.Add(Me.imgInsertCancel)
        Me.pnlInsertStep.Controls.Add(Me.imgInsertOk)
        Me.pnlInsertStep.Controls.Add(Me.optInsertAfter)
        Me.pnlInsertStep.Controls.Add(Me.optInsertBefore)
        Me.pnlInsertStep.Controls.Add(Me.optInsertEnd)
        Me.pnlInsertStep.Controls.Add(Me.optInsertBeginning)
        Me.pnlInsertStep.Controls.Add(Me.Label23)
        Me.pnlInsertStep.Location = New System.Drawing.Point(674, 14)
        Me.pnlInsertStep.Name = "pnlInsertStep"
        Me.pnlInsertStep.Size = New System.Drawing.Size(287, 185)
        '
        'imgInsertCancel
        '
        Me.imgInsertCancel.AutoTransparent = False
        Me.imgInsertCancel.BackColor = System.Drawing.Color.Transparent
        Me.imgInsertCancel.BorderColor = System.Drawing.Color.Empty
        Me.imgInsertCancel.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgInsertCancel.Checked = False
        Me.imgInsertCancel.FocusedColor = System.Drawing.Color.Empty
        Me.imgInsertCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgInsertCancel.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgInsertCancel.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgInsertCancel.ImageDefault = CType(resources.GetObject("imgInsertCancel.ImageDefault"), System.Drawing.Image)
        Me.imgInsertCancel.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgInsertCancel.ImagePressed = CType(resources.GetObject("imgInsertCancel.ImagePressed"), System.Drawing.Image)
        Me.imgInsertCancel.Location = New System.Drawing.Point(61, 145)
        Me.imgInsertCancel.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgInsertCancel.Name = "imgInsertCancel"
        Me.imgInsertCancel.PressedBackColor = System.Drawing.Color.Empty
        Me.imgInsertCancel.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgInsertCancel.Size = New System.Drawing.Size(61, 27)
        Me.imgInsertCancel.TabIndex = 102
        Me.imgInsertCancel.Tag = ""
        Me.imgInsertCancel.TextDefault = "Cancel"
        Me.imgInsertCancel.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgInsertCancel.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgInsertOk
        '
        Me.imgInsertOk.AutoTransparent = False
        Me.imgInsertOk.BackColor = System.Drawing.Color.Transparent
        Me.imgInsertOk.BorderColor = System.Drawing.Color.Empty
        Me.imgInsertOk.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgInsertOk.Checked = False
        Me.imgInsertOk.FocusedColor = System.Drawing.Color.Empty
        Me.imgInsertOk.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgInsertOk.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgInsertOk.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgInsertOk.ImageDefault = CType(resources.GetObject("imgInsertOk.ImageDefault"), System.Drawing.Image)
        Me.imgInsertOk.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgInsertOk.ImagePressed = CType(resources.GetObject("imgInsertOk.ImagePressed"), System.Drawing.Image)
        Me.imgInsertOk.Location = New System.Drawing.Point(163, 145)
        Me.imgInsertOk.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgInsertOk.Name = "imgInsertOk"
        Me.imgInsertOk.PressedBackColor = System.Drawing.Color.Empty
        Me.imgInsertOk.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgInsertOk.Size = New System.Drawing.Size(61, 27)
        Me.imgInsertOk.TabIndex = 101
        Me.imgInsertOk.Tag = ""
        Me.imgInsertOk.TextDefault = "OK"
        Me.imgInsertOk.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgInsertOk.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'optInsertAfter
        '
        Me.optInsertAfter.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optInsertAfter.Location = New System.Drawing.Point(25, 112)
        Me.optInsertAfter.Name = "optInsertAfter"
        Me.optInsertAfter.Size = New System.Drawing.Size(259, 22)
        Me.optInsertAfter.TabIndex = 4
        Me.optInsertAfter.TabStop = False
        Me.optInsertAfter.Text = "After the Selected Step"
        '
        'optInsertBefore
        '
        Me.optInsertBefore.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optInsertBefore.Location = New System.Drawing.Point(25, 86)
        Me.optInsertBefore.Name = "optInsertBefore"
        Me.optInsertBefore.Size = New System.Drawing.Size(259, 22)
        Me.optInsertBefore.TabIndex = 3
        Me.optInsertBefore.TabStop = False
        Me.optInsertBefore.Text = "Before the Selected Step"
        '
        'optInsertEnd
        '
        Me.optInsertEnd.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optInsertEnd.Location = New System.Drawing.Point(25, 60)
        Me.optInsertEnd.Name = "optInsertEnd"
        Me.optInsertEnd.Size = New System.Drawing.Size(259, 22)
        Me.optInsertEnd.TabIndex = 2
        Me.optInsertEnd.TabStop = False
        Me.optInsertEnd.Text = "At the End of the Autosequence"
        '
        'optInsertBeginning
        '
        Me.optInsertBeginning.Checked = True
        Me.optInsertBeginning.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optInsertBeginning.Location = New System.Drawing.Point(25, 34)
        Me.optInsertBeginning.Name = "optInsertBeginning"
        Me.optInsertBeginning.Size = New System.Drawing.Size(259, 22)
        Me.optInsertBeginning.TabIndex = 1
        Me.optInsertBeginning.Text = "At the Beginning of the Autosequence"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label23.Location = New System.Drawing.Point(3, 12)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(281, 16)
        Me.Label23.Text = "Where would you like to add a step?"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlRunSequence
        '
        Me.pnlRunSequence.Controls.Add(Me.chkStepPass)
        Me.pnlRunSequence.Controls.Add(Me.chkStepFail)
        Me.pnlRunSequence.Controls.Add(Me.Label10)
        Me.pnlRunSequence.Controls.Add(Me.imgRunCqm)
        Me.pnlRunSequence.Controls.Add(Me.txtRunCqmInstructions)
        Me.pnlRunSequence.Controls.Add(Me.lblCqmStepNum)
        Me.pnlRunSequence.Controls.Add(Me.imgNextStep)
        Me.pnlRunSequence.Controls.Add(Me.imgPrevious)
        Me.pnlRunSequence.Controls.Add(Me.imgAbortSequence)
        Me.pnlRunSequence.Controls.Add(Me.pnlAllowUserEdit)
        Me.pnlRunSequence.Location = New System.Drawing.Point(342, 2)
        Me.pnlRunSequence.Name = "pnlRunSequence"
        Me.pnlRunSequence.Size = New System.Drawing.Size(320, 397)
        Me.pnlRunSequence.Visible = False
        '
        'chkStepPass
        '
        Me.chkStepPass.AutoTransparent = False
        Me.chkStepPass.BackColor = System.Drawing.Color.Transparent
        Me.chkStepPass.BorderColor = System.Drawing.Color.DarkGray
        Me.chkStepPass.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.FlatToggle
        Me.chkStepPass.Checked = False
        Me.chkStepPass.FocusedColor = System.Drawing.Color.Empty
        Me.chkStepPass.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.chkStepPass.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.chkStepPass.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.chkStepPass.ImageDefault = CType(resources.GetObject("chkStepPass.ImageDefault"), System.Drawing.Image)
        Me.chkStepPass.ImageLocation = New System.Drawing.Point(0, 0)
        Me.chkStepPass.ImagePressed = CType(resources.GetObject("chkStepPass.ImagePressed"), System.Drawing.Image)
        Me.chkStepPass.Location = New System.Drawing.Point(216, 206)
        Me.chkStepPass.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.chkStepPass.Name = "chkStepPass"
        Me.chkStepPass.PressedBackColor = System.Drawing.Color.Empty
        Me.chkStepPass.PressedBorderColor = System.Drawing.Color.Empty
        Me.chkStepPass.Size = New System.Drawing.Size(56, 16)
        Me.chkStepPass.TabIndex = 124
        Me.chkStepPass.TextDefault = "Pass"
        Me.chkStepPass.TextLocation = New System.Drawing.Point(22, -1)
        Me.chkStepPass.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'chkStepFail
        '
        Me.chkStepFail.AutoTransparent = False
        Me.chkStepFail.BackColor = System.Drawing.Color.Transparent
        Me.chkStepFail.BorderColor = System.Drawing.Color.DarkGray
        Me.chkStepFail.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.FlatToggle
        Me.chkStepFail.Checked = False
        Me.chkStepFail.FocusedColor = System.Drawing.Color.Empty
        Me.chkStepFail.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.chkStepFail.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.chkStepFail.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.chkStepFail.ImageDefault = CType(resources.GetObject("chkStepFail.ImageDefault"), System.Drawing.Image)
        Me.chkStepFail.ImageLocation = New System.Drawing.Point(0, 0)
        Me.chkStepFail.ImagePressed = CType(resources.GetObject("chkStepFail.ImagePressed"), System.Drawing.Image)
        Me.chkStepFail.Location = New System.Drawing.Point(216, 223)
        Me.chkStepFail.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.chkStepFail.Name = "chkStepFail"
        Me.chkStepFail.PressedBackColor = System.Drawing.Color.Empty
        Me.chkStepFail.PressedBorderColor = System.Drawing.Color.Empty
        Me.chkStepFail.Size = New System.Drawing.Size(56, 16)
        Me.chkStepFail.TabIndex = 123
        Me.chkStepFail.TextDefault = "Fail"
        Me.chkStepFail.TextLocation = New System.Drawing.Point(22, -1)
        Me.chkStepFail.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(9, 73)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(180, 19)
        Me.Label10.Text = "Resistance in Ohms"
        '
        'imgRunCqm
        '
        Me.imgRunCqm.AutoTransparent = False
        Me.imgRunCqm.BackColor = System.Drawing.Color.Transparent
        Me.imgRunCqm.BorderColor = System.Drawing.Color.Empty
        Me.imgRunCqm.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgRunCqm.Checked = False
        Me.imgRunCqm.FocusedColor = System.Drawing.Color.Empty
        Me.imgRunCqm.Font = New System.Drawing.Font("Arial", 54.0!, System.Drawing.FontStyle.Regular)
        Me.imgRunCqm.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgRunCqm.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgRunCqm.ImageDefault = CType(resources.GetObject("imgRunCqm.ImageDefault"), System.Drawing.Image)
        Me.imgRunCqm.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgRunCqm.ImagePressed = CType(resources.GetObject("imgRunCqm.ImagePressed"), System.Drawing.Image)
        Me.imgRunCqm.Location = New System.Drawing.Point(12, -8)
        Me.imgRunCqm.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgRunCqm.Name = "imgRunCqm"
        Me.imgRunCqm.PressedBackColor = System.Drawing.Color.Empty
        Me.imgRunCqm.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgRunCqm.Size = New System.Drawing.Size(185, 78)
        Me.imgRunCqm.TabIndex = 67
        Me.imgRunCqm.Tag = "Enter New CQM Resistance in Ohms"
        Me.imgRunCqm.TextDefault = "50"
        Me.imgRunCqm.TextLocation = New System.Drawing.Point(-1, 0)
        Me.imgRunCqm.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'txtRunCqmInstructions
        '
        Me.txtRunCqmInstructions.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtRunCqmInstructions.Location = New System.Drawing.Point(6, 1)
        Me.txtRunCqmInstructions.Multiline = True
        Me.txtRunCqmInstructions.Name = "txtRunCqmInstructions"
        Me.txtRunCqmInstructions.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtRunCqmInstructions.Size = New System.Drawing.Size(311, 71)
        Me.txtRunCqmInstructions.TabIndex = 115
        '
        'lblCqmStepNum
        '
        Me.lblCqmStepNum.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblCqmStepNum.Location = New System.Drawing.Point(107, 209)
        Me.lblCqmStepNum.Name = "lblCqmStepNum"
        Me.lblCqmStepNum.Size = New System.Drawing.Size(107, 22)
        Me.lblCqmStepNum.Text = "Step 1"
        Me.lblCqmStepNum.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgNextStep
        '
        Me.imgNextStep.AutoTransparent = False
        Me.imgNextStep.BackColor = System.Drawing.Color.Transparent
        Me.imgNextStep.BorderColor = System.Drawing.Color.Empty
        Me.imgNextStep.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgNextStep.Checked = False
        Me.imgNextStep.FocusedColor = System.Drawing.Color.Empty
        Me.imgNextStep.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgNextStep.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgNextStep.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgNextStep.ImageDefault = CType(resources.GetObject("imgNextStep.ImageDefault"), System.Drawing.Image)
        Me.imgNextStep.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgNextStep.ImagePressed = CType(resources.GetObject("imgNextStep.ImagePressed"), System.Drawing.Image)
        Me.imgNextStep.Location = New System.Drawing.Point(284, 206)
        Me.imgNextStep.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgNextStep.Name = "imgNextStep"
        Me.imgNextStep.PressedBackColor = System.Drawing.Color.Empty
        Me.imgNextStep.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgNextStep.Size = New System.Drawing.Size(33, 27)
        Me.imgNextStep.TabIndex = 113
        Me.imgNextStep.Tag = ""
        Me.imgNextStep.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgNextStep.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgPrevious
        '
        Me.imgPrevious.AutoTransparent = False
        Me.imgPrevious.BackColor = System.Drawing.Color.Transparent
        Me.imgPrevious.BorderColor = System.Drawing.Color.Empty
        Me.imgPrevious.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.FlatToggle
        Me.imgPrevious.Checked = False
        Me.imgPrevious.FocusedColor = System.Drawing.Color.Empty
        Me.imgPrevious.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgPrevious.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgPrevious.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgPrevious.ImageDefault = CType(resources.GetObject("imgPrevious.ImageDefault"), System.Drawing.Image)
        Me.imgPrevious.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgPrevious.ImagePressed = CType(resources.GetObject("imgPrevious.ImagePressed"), System.Drawing.Image)
        Me.imgPrevious.Location = New System.Drawing.Point(3, 206)
        Me.imgPrevious.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgPrevious.Name = "imgPrevious"
        Me.imgPrevious.PressedBackColor = System.Drawing.Color.Empty
        Me.imgPrevious.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgPrevious.Size = New System.Drawing.Size(33, 27)
        Me.imgPrevious.TabIndex = 112
        Me.imgPrevious.Tag = ""
        Me.imgPrevious.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgPrevious.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgAbortSequence
        '
        Me.imgAbortSequence.AutoTransparent = False
        Me.imgAbortSequence.BackColor = System.Drawing.Color.Transparent
        Me.imgAbortSequence.BorderColor = System.Drawing.Color.Empty
        Me.imgAbortSequence.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgAbortSequence.Checked = False
        Me.imgAbortSequence.FocusedColor = System.Drawing.Color.Empty
        Me.imgAbortSequence.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgAbortSequence.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgAbortSequence.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgAbortSequence.ImageDefault = CType(resources.GetObject("imgAbortSequence.ImageDefault"), System.Drawing.Image)
        Me.imgAbortSequence.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgAbortSequence.ImagePressed = CType(resources.GetObject("imgAbortSequence.ImagePressed"), System.Drawing.Image)
        Me.imgAbortSequence.Location = New System.Drawing.Point(42, 208)
        Me.imgAbortSequence.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgAbortSequence.Name = "imgAbortSequence"
        Me.imgAbortSequence.PressedBackColor = System.Drawing.Color.Empty
        Me.imgAbortSequence.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgAbortSequence.Size = New System.Drawing.Size(61, 27)
        Me.imgAbortSequence.TabIndex = 111
        Me.imgAbortSequence.Tag = ""
        Me.imgAbortSequence.TextDefault = "Abort"
        Me.imgAbortSequence.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgAbortSequence.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlAllowUserEdit
        '
        Me.pnlAllowUserEdit.BackColor = System.Drawing.SystemColors.Control
        Me.pnlAllowUserEdit.Controls.Add(Me.imgRunOhmsUp)
        Me.pnlAllowUserEdit.Controls.Add(Me.imgRunOpenCqm)
        Me.pnlAllowUserEdit.Controls.Add(Me.imgRunZero)
        Me.pnlAllowUserEdit.Controls.Add(Me.imgRunOhmsChange)
        Me.pnlAllowUserEdit.Controls.Add(Me.imgRunPercentChange)
        Me.pnlAllowUserEdit.Controls.Add(Me.imgRunPercentDown)
        Me.pnlAllowUserEdit.Controls.Add(Me.imgRunOhmsDown)
        Me.pnlAllowUserEdit.Controls.Add(Me.imgRunPercentUp)
        Me.pnlAllowUserEdit.Controls.Add(Me.Label11)
        Me.pnlAllowUserEdit.Controls.Add(Me.Label12)
        Me.pnlAllowUserEdit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlAllowUserEdit.Location = New System.Drawing.Point(1, 72)
        Me.pnlAllowUserEdit.Name = "pnlAllowUserEdit"
        Me.pnlAllowUserEdit.Size = New System.Drawing.Size(320, 134)
        Me.pnlAllowUserEdit.TabIndex = 120
        Me.pnlAllowUserEdit.Text = "GroupBox1"
        '
        'imgRunOpenCqm
        '
        Me.imgRunOpenCqm.AutoTransparent = False
        Me.imgRunOpenCqm.BackColor = System.Drawing.Color.Transparent
        Me.imgRunOpenCqm.BorderColor = System.Drawing.Color.Empty
        Me.imgRunOpenCqm.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.FlatToggle
        Me.imgRunOpenCqm.Checked = False
        Me.imgRunOpenCqm.FocusedColor = System.Drawing.Color.Empty
        Me.imgRunOpenCqm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgRunOpenCqm.ForeColor = System.Drawing.Color.Black
        Me.imgRunOpenCqm.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgRunOpenCqm.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgRunOpenCqm.ImageDefault = CType(resources.GetObject("imgRunOpenCqm.ImageDefault"), System.Drawing.Image)
        Me.imgRunOpenCqm.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgRunOpenCqm.ImagePressed = CType(resources.GetObject("imgRunOpenCqm.ImagePressed"), System.Drawing.Image)
        Me.imgRunOpenCqm.Location = New System.Drawing.Point(179, 104)
        Me.imgRunOpenCqm.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgRunOpenCqm.Name = "imgRunOpenCqm"
        Me.imgRunOpenCqm.PressedBackColor = System.Drawing.Color.Empty
        Me.imgRunOpenCqm.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgRunOpenCqm.Size = New System.Drawing.Size(100, 27)
        Me.imgRunOpenCqm.TabIndex = 80
        Me.imgRunOpenCqm.Tag = "Zero Ohms"
        Me.imgRunOpenCqm.TextDefault = "Open Circuit"
        Me.imgRunOpenCqm.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgRunOpenCqm.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgRunZero
        '
        Me.imgRunZero.AutoTransparent = False
        Me.imgRunZero.BackColor = System.Drawing.Color.Transparent
        Me.imgRunZero.BorderColor = System.Drawing.Color.Empty
        Me.imgRunZero.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgRunZero.Checked = False
        Me.imgRunZero.FocusedColor = System.Drawing.Color.Empty
        Me.imgRunZero.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgRunZero.ForeColor = System.Drawing.Color.Black
        Me.imgRunZero.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgRunZero.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgRunZero.ImageDefault = CType(resources.GetObject("imgRunZero.ImageDefault"), System.Drawing.Image)
        Me.imgRunZero.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgRunZero.ImagePressed = CType(resources.GetObject("imgRunZero.ImagePressed"), System.Drawing.Image)
        Me.imgRunZero.Location = New System.Drawing.Point(41, 104)
        Me.imgRunZero.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgRunZero.Name = "imgRunZero"
        Me.imgRunZero.PressedBackColor = System.Drawing.Color.Empty
        Me.imgRunZero.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgRunZero.Size = New System.Drawing.Size(100, 27)
        Me.imgRunZero.TabIndex = 72
        Me.imgRunZero.Tag = "Zero Ohms"
        Me.imgRunZero.TextDefault = "Zero Ohms"
        Me.imgRunZero.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgRunZero.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgRunOhmsChange
        '
        Me.imgRunOhmsChange.AutoTransparent = False
        Me.imgRunOhmsChange.BackColor = System.Drawing.Color.Transparent
        Me.imgRunOhmsChange.BorderColor = System.Drawing.Color.Empty
        Me.imgRunOhmsChange.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgRunOhmsChange.Checked = False
        Me.imgRunOhmsChange.FocusedColor = System.Drawing.Color.Empty
        Me.imgRunOhmsChange.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgRunOhmsChange.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgRunOhmsChange.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgRunOhmsChange.ImageDefault = CType(resources.GetObject("imgRunOhmsChange.ImageDefault"), System.Drawing.Image)
        Me.imgRunOhmsChange.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgRunOhmsChange.ImagePressed = CType(resources.GetObject("imgRunOhmsChange.ImagePressed"), System.Drawing.Image)
        Me.imgRunOhmsChange.Location = New System.Drawing.Point(193, 23)
        Me.imgRunOhmsChange.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgRunOhmsChange.Name = "imgRunOhmsChange"
        Me.imgRunOhmsChange.PressedBackColor = System.Drawing.Color.Empty
        Me.imgRunOhmsChange.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgRunOhmsChange.Size = New System.Drawing.Size(61, 27)
        Me.imgRunOhmsChange.TabIndex = 68
        Me.imgRunOhmsChange.Tag = "Enter CQM Ohms Step Change"
        Me.imgRunOhmsChange.TextDefault = "1"
        Me.imgRunOhmsChange.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgRunOhmsChange.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgRunPercentChange
        '
        Me.imgRunPercentChange.AutoTransparent = False
        Me.imgRunPercentChange.BackColor = System.Drawing.Color.Transparent
        Me.imgRunPercentChange.BorderColor = System.Drawing.Color.Empty
        Me.imgRunPercentChange.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgRunPercentChange.Checked = False
        Me.imgRunPercentChange.FocusedColor = System.Drawing.Color.Empty
        Me.imgRunPercentChange.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgRunPercentChange.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgRunPercentChange.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgRunPercentChange.ImageDefault = CType(resources.GetObject("imgRunPercentChange.ImageDefault"), System.Drawing.Image)
        Me.imgRunPercentChange.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgRunPercentChange.ImagePressed = CType(resources.GetObject("imgRunPercentChange.ImagePressed"), System.Drawing.Image)
        Me.imgRunPercentChange.Location = New System.Drawing.Point(193, 73)
        Me.imgRunPercentChange.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgRunPercentChange.Name = "imgRunPercentChange"
        Me.imgRunPercentChange.PressedBackColor = System.Drawing.Color.Empty
        Me.imgRunPercentChange.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgRunPercentChange.Size = New System.Drawing.Size(61, 27)
        Me.imgRunPercentChange.TabIndex = 66
        Me.imgRunPercentChange.Tag = "Enter CQM Percent Step Change"
        Me.imgRunPercentChange.TextDefault = "1"
        Me.imgRunPercentChange.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgRunPercentChange.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgRunPercentDown
        '
        Me.imgRunPercentDown.BackColor = System.Drawing.Color.Transparent
        Me.imgRunPercentDown.BorderColor = System.Drawing.SystemColors.Control
        Me.imgRunPercentDown.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgRunPercentDown.Checked = False
        Me.imgRunPercentDown.FocusedColor = System.Drawing.SystemColors.Control
        Me.imgRunPercentDown.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgRunPercentDown.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgRunPercentDown.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgRunPercentDown.ImageDefault = CType(resources.GetObject("imgRunPercentDown.ImageDefault"), System.Drawing.Image)
        Me.imgRunPercentDown.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgRunPercentDown.Location = New System.Drawing.Point(260, 73)
        Me.imgRunPercentDown.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgRunPercentDown.Name = "imgRunPercentDown"
        Me.imgRunPercentDown.PressedBackColor = System.Drawing.SystemColors.Control
        Me.imgRunPercentDown.PressedBorderColor = System.Drawing.SystemColors.Control
        Me.imgRunPercentDown.Size = New System.Drawing.Size(31, 27)
        Me.imgRunPercentDown.TabIndex = 38
        Me.imgRunPercentDown.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgRunPercentDown.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgRunOhmsDown
        '
        Me.imgRunOhmsDown.BackColor = System.Drawing.Color.Transparent
        Me.imgRunOhmsDown.BorderColor = System.Drawing.SystemColors.Control
        Me.imgRunOhmsDown.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgRunOhmsDown.Checked = False
        Me.imgRunOhmsDown.FocusedColor = System.Drawing.SystemColors.Control
        Me.imgRunOhmsDown.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgRunOhmsDown.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgRunOhmsDown.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgRunOhmsDown.ImageDefault = CType(resources.GetObject("imgRunOhmsDown.ImageDefault"), System.Drawing.Image)
        Me.imgRunOhmsDown.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgRunOhmsDown.Location = New System.Drawing.Point(260, 23)
        Me.imgRunOhmsDown.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgRunOhmsDown.Name = "imgRunOhmsDown"
        Me.imgRunOhmsDown.PressedBackColor = System.Drawing.SystemColors.Control
        Me.imgRunOhmsDown.PressedBorderColor = System.Drawing.SystemColors.Control
        Me.imgRunOhmsDown.Size = New System.Drawing.Size(31, 27)
        Me.imgRunOhmsDown.TabIndex = 37
        Me.imgRunOhmsDown.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgRunOhmsDown.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgRunPercentUp
        '
        Me.imgRunPercentUp.BackColor = System.Drawing.Color.Transparent
        Me.imgRunPercentUp.BorderColor = System.Drawing.SystemColors.Control
        Me.imgRunPercentUp.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgRunPercentUp.Checked = False
        Me.imgRunPercentUp.FocusedColor = System.Drawing.SystemColors.Control
        Me.imgRunPercentUp.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgRunPercentUp.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgRunPercentUp.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgRunPercentUp.ImageDefault = CType(resources.GetObject("imgRunPercentUp.ImageDefault"), System.Drawing.Image)
        Me.imgRunPercentUp.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgRunPercentUp.Location = New System.Drawing.Point(288, 73)
        Me.imgRunPercentUp.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgRunPercentUp.Name = "imgRunPercentUp"
        Me.imgRunPercentUp.PressedBackColor = System.Drawing.SystemColors.Control
        Me.imgRunPercentUp.PressedBorderColor = System.Drawing.SystemColors.Control
        Me.imgRunPercentUp.Size = New System.Drawing.Size(31, 27)
        Me.imgRunPercentUp.TabIndex = 36
        Me.imgRunPercentUp.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgRunPercentUp.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgRunOhmsUp
        '
        Me.imgRunOhmsUp.BackColor = System.Drawing.Color.Transparent
        Me.imgRunOhmsUp.BorderColor = System.Drawing.SystemColors.Control
        Me.imgRunOhmsUp.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgRunOhmsUp.Checked = False
        Me.imgRunOhmsUp.FocusedColor = System.Drawing.SystemColors.Control
        Me.imgRunOhmsUp.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgRunOhmsUp.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgRunOhmsUp.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgRunOhmsUp.ImageDefault = CType(resources.GetObject("imgRunOhmsUp.ImageDefault"), System.Drawing.Image)
        Me.imgRunOhmsUp.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgRunOhmsUp.Location = New System.Drawing.Point(288, 23)
        Me.imgRunOhmsUp.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgRunOhmsUp.Name = "imgRunOhmsUp"
        Me.imgRunOhmsUp.PressedBackColor = System.Drawing.SystemColors.Control
        Me.imgRunOhmsUp.PressedBorderColor = System.Drawing.SystemColors.Control
        Me.imgRunOhmsUp.Size = New System.Drawing.Size(31, 27)
        Me.imgRunOhmsUp.TabIndex = 35
        Me.imgRunOhmsUp.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgRunOhmsUp.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label11.Location = New System.Drawing.Point(190, 55)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(127, 19)
        Me.Label11.Text = "Change By Percent"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label12.Location = New System.Drawing.Point(190, 3)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(118, 19)
        Me.Label12.Text = "Change By Ohms"
        '
        'pnlSetupCqmStep
        '
        Me.pnlSetupCqmStep.Controls.Add(Me.chkAllowEdit)
        Me.pnlSetupCqmStep.Controls.Add(Me.txtInstructions)
        Me.pnlSetupCqmStep.Controls.Add(Me.imgCqmSetupOpen)
        Me.pnlSetupCqmStep.Controls.Add(Me.imgCqmSetup)
        Me.pnlSetupCqmStep.Controls.Add(Me.Label13)
        Me.pnlSetupCqmStep.Controls.Add(Me.lblCqmStepSetup)
        Me.pnlSetupCqmStep.Controls.Add(Me.Label41)
        Me.pnlSetupCqmStep.Controls.Add(Me.imgEditOk)
        Me.pnlSetupCqmStep.Controls.Add(Me.imgEditCancel)
        Me.pnlSetupCqmStep.Location = New System.Drawing.Point(16, 311)
        Me.pnlSetupCqmStep.Name = "pnlSetupCqmStep"
        Me.pnlSetupCqmStep.Size = New System.Drawing.Size(320, 240)
        '
        'chkAllowEdit
        '
        Me.chkAllowEdit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.chkAllowEdit.Location = New System.Drawing.Point(6, 205)
        Me.chkAllowEdit.Name = "chkAllowEdit"
        Me.chkAllowEdit.Size = New System.Drawing.Size(237, 29)
        Me.chkAllowEdit.TabIndex = 120
        Me.chkAllowEdit.Text = "Allow User to Modify CQM Resistance"
        '
        'txtInstructions
        '
        Me.txtInstructions.AcceptsReturn = True
        Me.txtInstructions.AcceptsTab = True
        Me.txtInstructions.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtInstructions.Location = New System.Drawing.Point(6, 40)
        Me.txtInstructions.Multiline = True
        Me.txtInstructions.Name = "txtInstructions"
        Me.txtInstructions.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtInstructions.Size = New System.Drawing.Size(302, 109)
        Me.txtInstructions.TabIndex = 109
        '
        'imgCqmSetupOpen
        '
        Me.imgCqmSetupOpen.AutoTransparent = False
        Me.imgCqmSetupOpen.BackColor = System.Drawing.Color.Transparent
        Me.imgCqmSetupOpen.BorderColor = System.Drawing.Color.Empty
        Me.imgCqmSetupOpen.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.FlatToggle
        Me.imgCqmSetupOpen.Checked = False
        Me.imgCqmSetupOpen.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqmSetupOpen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqmSetupOpen.ForeColor = System.Drawing.Color.Black
        Me.imgCqmSetupOpen.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmSetupOpen.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmSetupOpen.ImageDefault = CType(resources.GetObject("imgCqmSetupOpen.ImageDefault"), System.Drawing.Image)
        Me.imgCqmSetupOpen.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqmSetupOpen.ImagePressed = CType(resources.GetObject("imgCqmSetupOpen.ImagePressed"), System.Drawing.Image)
        Me.imgCqmSetupOpen.Location = New System.Drawing.Point(106, 171)
        Me.imgCqmSetupOpen.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCqmSetupOpen.Name = "imgCqmSetupOpen"
        Me.imgCqmSetupOpen.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCqmSetupOpen.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqmSetupOpen.Size = New System.Drawing.Size(100, 27)
        Me.imgCqmSetupOpen.TabIndex = 116
        Me.imgCqmSetupOpen.Tag = "Zero Ohms"
        Me.imgCqmSetupOpen.TextDefault = "Open Circuit"
        Me.imgCqmSetupOpen.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgCqmSetupOpen.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgCqmSetup
        '
        Me.imgCqmSetup.AutoTransparent = False
        Me.imgCqmSetup.BackColor = System.Drawing.Color.Transparent
        Me.imgCqmSetup.BorderColor = System.Drawing.Color.Empty
        Me.imgCqmSetup.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgCqmSetup.Checked = False
        Me.imgCqmSetup.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqmSetup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqmSetup.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmSetup.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmSetup.ImageDefault = CType(resources.GetObject("imgCqmSetup.ImageDefault"), System.Drawing.Image)
        Me.imgCqmSetup.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqmSetup.ImagePressed = CType(resources.GetObject("imgCqmSetup.ImagePressed"), System.Drawing.Image)
        Me.imgCqmSetup.Location = New System.Drawing.Point(8, 171)
        Me.imgCqmSetup.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCqmSetup.Name = "imgCqmSetup"
        Me.imgCqmSetup.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCqmSetup.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqmSetup.Size = New System.Drawing.Size(61, 27)
        Me.imgCqmSetup.TabIndex = 115
        Me.imgCqmSetup.Tag = "Enter CQM Percent Step Change"
        Me.imgCqmSetup.TextDefault = "500"
        Me.imgCqmSetup.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgCqmSetup.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.Location = New System.Drawing.Point(6, 152)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(284, 15)
        Me.Label13.Text = "Enter Initial CQM Resistance Below"
        '
        'lblCqmStepSetup
        '
        Me.lblCqmStepSetup.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblCqmStepSetup.Location = New System.Drawing.Point(8, 4)
        Me.lblCqmStepSetup.Name = "lblCqmStepSetup"
        Me.lblCqmStepSetup.Size = New System.Drawing.Size(311, 20)
        Me.lblCqmStepSetup.Text = "lblCqmStepSetup"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label41.Location = New System.Drawing.Point(6, 25)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(284, 15)
        Me.Label41.Text = "Enter Instructions to Operator Below"
        '
        'imgEditOk
        '
        Me.imgEditOk.AutoTransparent = False
        Me.imgEditOk.BackColor = System.Drawing.Color.Transparent
        Me.imgEditOk.BorderColor = System.Drawing.Color.Empty
        Me.imgEditOk.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgEditOk.Checked = False
        Me.imgEditOk.FocusedColor = System.Drawing.Color.Empty
        Me.imgEditOk.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgEditOk.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgEditOk.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgEditOk.ImageDefault = CType(resources.GetObject("imgEditOk.ImageDefault"), System.Drawing.Image)
        Me.imgEditOk.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgEditOk.ImagePressed = CType(resources.GetObject("imgEditOk.ImagePressed"), System.Drawing.Image)
        Me.imgEditOk.Location = New System.Drawing.Point(256, 177)
        Me.imgEditOk.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgEditOk.Name = "imgEditOk"
        Me.imgEditOk.PressedBackColor = System.Drawing.Color.Empty
        Me.imgEditOk.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgEditOk.Size = New System.Drawing.Size(61, 27)
        Me.imgEditOk.TabIndex = 110
        Me.imgEditOk.Tag = ""
        Me.imgEditOk.TextDefault = "OK"
        Me.imgEditOk.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgEditOk.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgEditCancel
        '
        Me.imgEditCancel.AutoTransparent = False
        Me.imgEditCancel.BackColor = System.Drawing.Color.Transparent
        Me.imgEditCancel.BorderColor = System.Drawing.Color.Empty
        Me.imgEditCancel.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Push
        Me.imgEditCancel.Checked = False
        Me.imgEditCancel.FocusedColor = System.Drawing.Color.Empty
        Me.imgEditCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgEditCancel.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgEditCancel.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgEditCancel.ImageDefault = CType(resources.GetObject("imgEditCancel.ImageDefault"), System.Drawing.Image)
        Me.imgEditCancel.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgEditCancel.ImagePressed = CType(resources.GetObject("imgEditCancel.ImagePressed"), System.Drawing.Image)
        Me.imgEditCancel.Location = New System.Drawing.Point(256, 210)
        Me.imgEditCancel.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgEditCancel.Name = "imgEditCancel"
        Me.imgEditCancel.PressedBackColor = System.Drawing.Color.Empty
        Me.imgEditCancel.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgEditCancel.Size = New System.Drawing.Size(61, 27)
        Me.imgEditCancel.TabIndex = 111
        Me.imgEditCancel.Tag = ""
        Me.imgEditCancel.TextDefault = "Cancel"
        Me.imgEditCancel.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgEditCancel.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'frmCQM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(883, 566)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlSetupCqmStep)
        Me.Controls.Add(Me.pnlRunSequence)
        Me.Controls.Add(Me.pnlInsertStep)
        Me.Controls.Add(Me.cmdMain)
        Me.Controls.Add(Me.pnlCqmAutoSequence)
        Me.Controls.Add(Me.pnlAutoCqm)
        Me.Controls.Add(Me.pnlCQMMenu)
        Me.Controls.Add(Me.pnlManualCQM)
        Me.Controls.Add(Me.pnlCQMConfig)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCQM"
        Me.Text = "CQM"
        Me.pnlCQMConfig.ResumeLayout(False)
        Me.pnlManualCQM.ResumeLayout(False)
        Me.pnlCQMMenu.ResumeLayout(False)
        Me.pnlAutoCqm.ResumeLayout(False)
        Me.pnlCqmAutoSequence.ResumeLayout(False)
        Me.pnlInsertStep.ResumeLayout(False)
        Me.pnlRunSequence.ResumeLayout(False)
        Me.pnlAllowUserEdit.ResumeLayout(False)
        Me.pnlSetupCqmStep.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
