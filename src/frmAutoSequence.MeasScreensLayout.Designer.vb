Partial Class frmAutoSequence
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAutoSequence))
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label48.Location = New System.Drawing.Point(74, 83)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(73, 18)
        Me.Label48.Text = "External Load"
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label49.Location = New System.Drawing.Point(74, 52)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(73, 18)
        Me.Label49.Text = "Internal Load"
        '
        'imgExtLoad
        '
        Me.imgExtLoad.BackColor = System.Drawing.Color.Transparent
        Me.imgExtLoad.BorderColor = System.Drawing.Color.DarkGray
        Me.imgExtLoad.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Flat
        Me.imgExtLoad.Checked = False
        Me.imgExtLoad.Enabled = False
        Me.imgExtLoad.FocusedColor = System.Drawing.Color.Black
        Me.imgExtLoad.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgExtLoad.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgExtLoad.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgExtLoad.ImageDefault = CType(resources.GetObject("imgExtLoad.ImageDefault"), System.Drawing.Image)
        Me.imgExtLoad.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgExtLoad.ImagePressed = CType(resources.GetObject("imgExtLoad.ImagePressed"), System.Drawing.Image)
        Me.imgExtLoad.Location = New System.Drawing.Point(5, 77)
        Me.imgExtLoad.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgExtLoad.Name = "imgExtLoad"
        Me.imgExtLoad.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgExtLoad.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgExtLoad.Size = New System.Drawing.Size(61, 27)
        Me.imgExtLoad.TabIndex = 54
        Me.imgExtLoad.TextDefault = "0"
        Me.imgExtLoad.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgExtLoad.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgIntLoad
        '
        Me.imgIntLoad.BackColor = System.Drawing.Color.Transparent
        Me.imgIntLoad.BorderColor = System.Drawing.Color.DarkGray
        Me.imgIntLoad.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Flat
        Me.imgIntLoad.Checked = False
        Me.imgIntLoad.FocusedColor = System.Drawing.Color.Black
        Me.imgIntLoad.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgIntLoad.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgIntLoad.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgIntLoad.ImageDefault = CType(resources.GetObject("imgIntLoad.ImageDefault"), System.Drawing.Image)
        Me.imgIntLoad.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgIntLoad.ImagePressed = CType(resources.GetObject("imgIntLoad.ImagePressed"), System.Drawing.Image)
        Me.imgIntLoad.Location = New System.Drawing.Point(5, 46)
        Me.imgIntLoad.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgIntLoad.Name = "imgIntLoad"
        Me.imgIntLoad.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgIntLoad.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgIntLoad.Size = New System.Drawing.Size(61, 27)
        Me.imgIntLoad.TabIndex = 53
        Me.imgIntLoad.TextDefault = "200"
        Me.imgIntLoad.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgIntLoad.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label50.Location = New System.Drawing.Point(29, 29)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(73, 18)
        Me.Label50.Text = "Load Values:"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label51.Location = New System.Drawing.Point(170, 30)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(63, 18)
        Me.Label51.Text = "Load Mode:"
        '
        'optIntExt
        '
        Me.optIntExt.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optIntExt.Location = New System.Drawing.Point(163, 103)
        Me.optIntExt.Name = "optIntExt"
        Me.optIntExt.Size = New System.Drawing.Size(71, 20)
        Me.optIntExt.TabIndex = 3
        Me.optIntExt.TabStop = False
        Me.optIntExt.Text = "Int\Ext"
        '
        'optExternal
        '
        Me.optExternal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optExternal.Location = New System.Drawing.Point(163, 77)
        Me.optExternal.Name = "optExternal"
        Me.optExternal.Size = New System.Drawing.Size(74, 20)
        Me.optExternal.TabIndex = 2
        Me.optExternal.TabStop = False
        Me.optExternal.Text = "External"
        '
        'optInternal
        '
        Me.optInternal.Checked = True
        Me.optInternal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optInternal.Location = New System.Drawing.Point(163, 51)
        Me.optInternal.Name = "optInternal"
        Me.optInternal.Size = New System.Drawing.Size(74, 20)
        Me.optInternal.TabIndex = 1
        Me.optInternal.Text = "Internal"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label52.Location = New System.Drawing.Point(57, 7)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(123, 18)
        Me.Label52.Text = "Load Configuration"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlAllMeasCont
        '
        Me.pnlAllMeasCont.Controls.Add(Me.Label56)
        Me.pnlAllMeasCont.Controls.Add(Me.Label58)
        Me.pnlAllMeasCont.Controls.Add(Me.Label57)
        Me.pnlAllMeasCont.Controls.Add(Me.Label88)
        Me.pnlAllMeasCont.Controls.Add(Me.Label89)
        Me.pnlAllMeasCont.Controls.Add(Me.Label90)
        Me.pnlAllMeasCont.Controls.Add(Me.Label91)
        Me.pnlAllMeasCont.Controls.Add(Me.Label92)
        Me.pnlAllMeasCont.Controls.Add(Me.Label93)
        Me.pnlAllMeasCont.Controls.Add(Me.lblS6Z9Cont)
        Me.pnlAllMeasCont.Controls.Add(Me.lblS6Z8Cont)
        Me.pnlAllMeasCont.Controls.Add(Me.lblS6Z7Cont)
        Me.pnlAllMeasCont.Controls.Add(Me.lblS6Z6Cont)
        Me.pnlAllMeasCont.Controls.Add(Me.lblS6Z5Cont)
        Me.pnlAllMeasCont.Controls.Add(Me.lblS6Z4Cont)
        Me.pnlAllMeasCont.Controls.Add(Me.lblS6Z3Cont)
        Me.pnlAllMeasCont.Controls.Add(Me.lblS6Z2Cont)
        Me.pnlAllMeasCont.Controls.Add(Me.lblS6Z1Cont)
        Me.pnlAllMeasCont.Location = New System.Drawing.Point(294, 13)
        Me.pnlAllMeasCont.Name = "pnlAllMeasCont"
        Me.pnlAllMeasCont.Size = New System.Drawing.Size(245, 158)
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label56.Location = New System.Drawing.Point(56, 125)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(23, 14)
        Me.Label56.Text = "kHz"
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label58.Location = New System.Drawing.Point(56, 94)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(64, 14)
        Me.Label58.Text = "Crest Factor"
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label57.Location = New System.Drawing.Point(182, 94)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(70, 14)
        Me.Label57.Text = "mV Pk+"
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label88.Location = New System.Drawing.Point(182, 67)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(70, 14)
        Me.Label88.Text = "mV Pk / P-P"
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label89.Location = New System.Drawing.Point(182, 39)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(70, 14)
        Me.Label89.Text = "mV Pk-Pk"
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label90.Location = New System.Drawing.Point(182, 12)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(70, 14)
        Me.Label90.Text = "mV Peak"
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label91.Location = New System.Drawing.Point(54, 67)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(64, 14)
        Me.Label91.Text = " Watts RMS"
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label92.Location = New System.Drawing.Point(56, 39)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(64, 14)
        Me.Label92.Text = "mA RMS"
        '
        'Label93
        '
        Me.Label93.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label93.Location = New System.Drawing.Point(56, 12)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(64, 14)
        Me.Label93.Text = "mV RMS"
        '
        'lblS6Z9Cont
        '
        Me.lblS6Z9Cont.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z9Cont.Location = New System.Drawing.Point(-4, 125)
        Me.lblS6Z9Cont.Name = "lblS6Z9Cont"
        Me.lblS6Z9Cont.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z9Cont.Text = "000.0"
        Me.lblS6Z9Cont.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS6Z8Cont
        '
        Me.lblS6Z8Cont.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z8Cont.Location = New System.Drawing.Point(-4, 94)
        Me.lblS6Z8Cont.Name = "lblS6Z8Cont"
        Me.lblS6Z8Cont.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z8Cont.Text = "000.0"
        Me.lblS6Z8Cont.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS6Z7Cont
        '
        Me.lblS6Z7Cont.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z7Cont.Location = New System.Drawing.Point(121, 92)
        Me.lblS6Z7Cont.Name = "lblS6Z7Cont"
        Me.lblS6Z7Cont.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z7Cont.Text = "000.0"
        Me.lblS6Z7Cont.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS6Z6Cont
        '
        Me.lblS6Z6Cont.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z6Cont.Location = New System.Drawing.Point(121, 65)
        Me.lblS6Z6Cont.Name = "lblS6Z6Cont"
        Me.lblS6Z6Cont.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z6Cont.Text = "000.0"
        Me.lblS6Z6Cont.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS6Z5Cont
        '
        Me.lblS6Z5Cont.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z5Cont.Location = New System.Drawing.Point(121, 37)
        Me.lblS6Z5Cont.Name = "lblS6Z5Cont"
        Me.lblS6Z5Cont.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z5Cont.Text = "000.0"
        Me.lblS6Z5Cont.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS6Z4Cont
        '
        Me.lblS6Z4Cont.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z4Cont.Location = New System.Drawing.Point(121, 10)
        Me.lblS6Z4Cont.Name = "lblS6Z4Cont"
        Me.lblS6Z4Cont.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z4Cont.Text = "000.0"
        Me.lblS6Z4Cont.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS6Z3Cont
        '
        Me.lblS6Z3Cont.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z3Cont.Location = New System.Drawing.Point(-4, 65)
        Me.lblS6Z3Cont.Name = "lblS6Z3Cont"
        Me.lblS6Z3Cont.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z3Cont.Text = "000.0"
        Me.lblS6Z3Cont.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS6Z2Cont
        '
        Me.lblS6Z2Cont.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z2Cont.Location = New System.Drawing.Point(-4, 37)
        Me.lblS6Z2Cont.Name = "lblS6Z2Cont"
        Me.lblS6Z2Cont.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z2Cont.Text = "000.0"
        Me.lblS6Z2Cont.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS6Z1Cont
        '
        Me.lblS6Z1Cont.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z1Cont.Location = New System.Drawing.Point(-4, 10)
        Me.lblS6Z1Cont.Name = "lblS6Z1Cont"
        Me.lblS6Z1Cont.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z1Cont.Text = "000.0"
        Me.lblS6Z1Cont.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'pnlToleranceSelect
        '
        Me.pnlToleranceSelect.Controls.Add(Me.optConfigScreen)
        Me.pnlToleranceSelect.Controls.Add(Me.optConfigTolerance)
        Me.pnlToleranceSelect.Controls.Add(Me.lblConfigure)
        Me.pnlToleranceSelect.Location = New System.Drawing.Point(5, 205)
        Me.pnlToleranceSelect.Name = "pnlToleranceSelect"
        Me.pnlToleranceSelect.Size = New System.Drawing.Size(176, 30)
        Me.pnlToleranceSelect.Visible = False
        '
        'optConfigScreen
        '
        Me.optConfigScreen.Checked = True
        Me.optConfigScreen.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optConfigScreen.Location = New System.Drawing.Point(1, 13)
        Me.optConfigScreen.Name = "optConfigScreen"
        Me.optConfigScreen.Size = New System.Drawing.Size(85, 18)
        Me.optConfigScreen.TabIndex = 227
        Me.optConfigScreen.Text = "BRIRODOR-2400"
        '
        'optConfigTolerance
        '
        Me.optConfigTolerance.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optConfigTolerance.Location = New System.Drawing.Point(99, 13)
        Me.optConfigTolerance.Name = "optConfigTolerance"
        Me.optConfigTolerance.Size = New System.Drawing.Size(84, 17)
        Me.optConfigTolerance.TabIndex = 228
        Me.optConfigTolerance.TabStop = False
        Me.optConfigTolerance.Text = "Tolerance"
        '
        'lblConfigure
        '
        Me.lblConfigure.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblConfigure.Location = New System.Drawing.Point(53, -1)
        Me.lblConfigure.Name = "lblConfigure"
        Me.lblConfigure.Size = New System.Drawing.Size(125, 19)
        Me.lblConfigure.Text = "Configure"
        '
        'pnlAllMeas
        '
        Me.pnlAllMeas.Controls.Add(Me.Label24)
        Me.pnlAllMeas.Controls.Add(Me.lblS6Z16)
        Me.pnlAllMeas.Controls.Add(Me.Label66)
        Me.pnlAllMeas.Controls.Add(Me.lblS6Z15)
        Me.pnlAllMeas.Controls.Add(Me.Label67)
        Me.pnlAllMeas.Controls.Add(Me.lblS6Z14)
        Me.pnlAllMeas.Controls.Add(Me.Label68)
        Me.pnlAllMeas.Controls.Add(Me.lblS6Z13)
        Me.pnlAllMeas.Controls.Add(Me.Label69)
        Me.pnlAllMeas.Controls.Add(Me.lblS6Z12)
        Me.pnlAllMeas.Controls.Add(Me.Label70)
        Me.pnlAllMeas.Controls.Add(Me.lblS6Z11)
        Me.pnlAllMeas.Controls.Add(Me.Label71)
        Me.pnlAllMeas.Controls.Add(Me.lblS6Z10)
        Me.pnlAllMeas.Controls.Add(Me.Label72)
        Me.pnlAllMeas.Controls.Add(Me.lblS6Z9)
        Me.pnlAllMeas.Controls.Add(Me.Label73)
        Me.pnlAllMeas.Controls.Add(Me.lblS6Z8)
        Me.pnlAllMeas.Controls.Add(Me.Label74)
        Me.pnlAllMeas.Controls.Add(Me.lblS6Z7)
        Me.pnlAllMeas.Controls.Add(Me.Label75)
        Me.pnlAllMeas.Controls.Add(Me.lblS6Z6)
        Me.pnlAllMeas.Controls.Add(Me.Label76)
        Me.pnlAllMeas.Controls.Add(Me.lblS6Z5)
        Me.pnlAllMeas.Controls.Add(Me.Label77)
        Me.pnlAllMeas.Controls.Add(Me.lblS6Z4)
        Me.pnlAllMeas.Controls.Add(Me.Label78)
        Me.pnlAllMeas.Controls.Add(Me.lblS6Z3)
        Me.pnlAllMeas.Controls.Add(Me.Label79)
        Me.pnlAllMeas.Controls.Add(Me.lblS6Z2)
        Me.pnlAllMeas.Controls.Add(Me.Label80)
        Me.pnlAllMeas.Controls.Add(Me.lblS6Z1)
        Me.pnlAllMeas.Location = New System.Drawing.Point(257, 32)
        Me.pnlAllMeas.Name = "pnlAllMeas"
        Me.pnlAllMeas.Size = New System.Drawing.Size(251, 158)
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.Label24.Location = New System.Drawing.Point(175, 2)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(70, 14)
        Me.Label24.Text = "kHz"
        '
        'lblS6Z16
        '
        Me.lblS6Z16.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z16.Location = New System.Drawing.Point(116, 141)
        Me.lblS6Z16.Name = "lblS6Z16"
        Me.lblS6Z16.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z16.Text = "000.0"
        Me.lblS6Z16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.Label66.Location = New System.Drawing.Point(175, 143)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(70, 14)
        Me.Label66.Text = "Watts Cycle"
        '
        'lblS6Z15
        '
        Me.lblS6Z15.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z15.Location = New System.Drawing.Point(116, 121)
        Me.lblS6Z15.Name = "lblS6Z15"
        Me.lblS6Z15.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z15.Text = "000.0"
        Me.lblS6Z15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.Label67.Location = New System.Drawing.Point(175, 123)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(70, 14)
        Me.Label67.Text = "mA Cycle"
        '
        'lblS6Z14
        '
        Me.lblS6Z14.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z14.Location = New System.Drawing.Point(116, 101)
        Me.lblS6Z14.Name = "lblS6Z14"
        Me.lblS6Z14.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z14.Text = "000.0"
        Me.lblS6Z14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.Label68.Location = New System.Drawing.Point(175, 103)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(70, 14)
        Me.Label68.Text = "mV Cycle"
        '
        'lblS6Z13
        '
        Me.lblS6Z13.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z13.Location = New System.Drawing.Point(116, 81)
        Me.lblS6Z13.Name = "lblS6Z13"
        Me.lblS6Z13.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z13.Text = "000.0"
        Me.lblS6Z13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.Label69.Location = New System.Drawing.Point(175, 83)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(70, 14)
        Me.Label69.Text = "% Duty Cycle"
        '
        'lblS6Z12
        '
        Me.lblS6Z12.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z12.Location = New System.Drawing.Point(116, 61)
        Me.lblS6Z12.Name = "lblS6Z12"
        Me.lblS6Z12.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z12.Text = "000.0"
        Me.lblS6Z12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.Label70.Location = New System.Drawing.Point(175, 63)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(70, 14)
        Me.Label70.Text = "Time-Cycle"
        '
        'lblS6Z11
        '
        Me.lblS6Z11.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z11.Location = New System.Drawing.Point(116, 41)
        Me.lblS6Z11.Name = "lblS6Z11"
        Me.lblS6Z11.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z11.Text = "000.0"
        Me.lblS6Z11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.Label71.Location = New System.Drawing.Point(175, 43)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(70, 14)
        Me.Label71.Text = "Time-OFF"
        '
        'lblS6Z10
        '
        Me.lblS6Z10.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z10.Location = New System.Drawing.Point(116, 21)
        Me.lblS6Z10.Name = "lblS6Z10"
        Me.lblS6Z10.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z10.Text = "000.0"
        Me.lblS6Z10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.Label72.Location = New System.Drawing.Point(175, 23)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(70, 14)
        Me.Label72.Text = "Time-ON"
        '
        'lblS6Z9
        '
        Me.lblS6Z9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z9.Location = New System.Drawing.Point(116, 0)
        Me.lblS6Z9.Name = "lblS6Z9"
        Me.lblS6Z9.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z9.Text = "000.0"
        Me.lblS6Z9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.Label73.Location = New System.Drawing.Point(56, 143)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(70, 14)
        Me.Label73.Text = "Crest Factor"
        '
        'lblS6Z8
        '
        Me.lblS6Z8.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z8.Location = New System.Drawing.Point(-3, 141)
        Me.lblS6Z8.Name = "lblS6Z8"
        Me.lblS6Z8.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z8.Text = "000.0"
        Me.lblS6Z8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.Label74.Location = New System.Drawing.Point(56, 123)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(70, 14)
        Me.Label74.Text = "mV Pk+"
        '
        'lblS6Z7
        '
        Me.lblS6Z7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z7.Location = New System.Drawing.Point(-3, 121)
        Me.lblS6Z7.Name = "lblS6Z7"
        Me.lblS6Z7.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z7.Text = "000.0"
        Me.lblS6Z7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.Label75.Location = New System.Drawing.Point(56, 103)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(70, 14)
        Me.Label75.Text = "mV Pk / Pk-Pk"
        '
        'lblS6Z6
        '
        Me.lblS6Z6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z6.Location = New System.Drawing.Point(-3, 101)
        Me.lblS6Z6.Name = "lblS6Z6"
        Me.lblS6Z6.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z6.Text = "000.0"
        Me.lblS6Z6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.Label76.Location = New System.Drawing.Point(56, 83)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(70, 14)
        Me.Label76.Text = "mV Pk-Pk"
        '
        'lblS6Z5
        '
        Me.lblS6Z5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z5.Location = New System.Drawing.Point(-3, 81)
        Me.lblS6Z5.Name = "lblS6Z5"
        Me.lblS6Z5.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z5.Text = "000.0"
        Me.lblS6Z5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.Label77.Location = New System.Drawing.Point(56, 63)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(70, 14)
        Me.Label77.Text = "mV Peak"
        '
        'lblS6Z4
        '
        Me.lblS6Z4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z4.Location = New System.Drawing.Point(-3, 61)
        Me.lblS6Z4.Name = "lblS6Z4"
        Me.lblS6Z4.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z4.Text = "000.0"
        Me.lblS6Z4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.Label78.Location = New System.Drawing.Point(56, 43)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(70, 14)
        Me.Label78.Text = "Watts RMS"
        '
        'lblS6Z3
        '
        Me.lblS6Z3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z3.Location = New System.Drawing.Point(-3, 41)
        Me.lblS6Z3.Name = "lblS6Z3"
        Me.lblS6Z3.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z3.Text = "000.0"
        Me.lblS6Z3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.Label79.Location = New System.Drawing.Point(56, 23)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(70, 14)
        Me.Label79.Text = "mA RMS"
        '
        'lblS6Z2
        '
        Me.lblS6Z2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z2.Location = New System.Drawing.Point(-3, 21)
        Me.lblS6Z2.Name = "lblS6Z2"
        Me.lblS6Z2.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z2.Text = "000.0"
        Me.lblS6Z2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.Label80.Location = New System.Drawing.Point(56, 2)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(70, 14)
        Me.Label80.Text = "mV RMS"
        '
        'lblS6Z1
        '
        Me.lblS6Z1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z1.Location = New System.Drawing.Point(-3, 0)
        Me.lblS6Z1.Name = "lblS6Z1"
        Me.lblS6Z1.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z1.Text = "000.0"
        Me.lblS6Z1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'pnlOneMeas
        '
        Me.pnlOneMeas.Controls.Add(Me.imgS1Z1)
        Me.pnlOneMeas.Controls.Add(Me.lblS1Z1)
        Me.pnlOneMeas.Location = New System.Drawing.Point(298, 51)
        Me.pnlOneMeas.Name = "pnlOneMeas"
        Me.pnlOneMeas.Size = New System.Drawing.Size(239, 142)
        '
        'imgS1Z1
        '
        Me.imgS1Z1.BackColor = System.Drawing.Color.Transparent
        Me.imgS1Z1.BorderColor = System.Drawing.Color.DarkGray
        Me.imgS1Z1.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Flat
        Me.imgS1Z1.Checked = False
        Me.imgS1Z1.FocusedColor = System.Drawing.Color.Empty
        Me.imgS1Z1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS1Z1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS1Z1.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgS1Z1.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgS1Z1.ImageDefault = CType(resources.GetObject("imgS1Z1.ImageDefault"), System.Drawing.Image)
        Me.imgS1Z1.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS1Z1.ImagePressed = CType(resources.GetObject("imgS1Z1.ImagePressed"), System.Drawing.Image)
        Me.imgS1Z1.Location = New System.Drawing.Point(56, 103)
        Me.imgS1Z1.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS1Z1.Name = "imgS1Z1"
        Me.imgS1Z1.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgS1Z1.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgS1Z1.Size = New System.Drawing.Size(126, 23)
        Me.imgS1Z1.TabIndex = 5
        Me.imgS1Z1.Tag = "0,0"
        Me.imgS1Z1.TextDefault = "mvRMS"
        Me.imgS1Z1.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS1Z1.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'lblS1Z1
        '
        Me.lblS1Z1.Font = New System.Drawing.Font("Arial", 60.0!, System.Drawing.FontStyle.Regular)
        Me.lblS1Z1.Location = New System.Drawing.Point(3, 3)
        Me.lblS1Z1.Name = "lblS1Z1"
        Me.lblS1Z1.Size = New System.Drawing.Size(234, 109)
        Me.lblS1Z1.Text = "000.0"
        Me.lblS1Z1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'pnlTwoMeas
        '
        Me.pnlTwoMeas.Controls.Add(Me.imgS2Z2)
        Me.pnlTwoMeas.Controls.Add(Me.imgS2Z1)
        Me.pnlTwoMeas.Controls.Add(Me.lblS2Z2)
        Me.pnlTwoMeas.Controls.Add(Me.lblS2Z1)
        Me.pnlTwoMeas.Location = New System.Drawing.Point(282, 67)
        Me.pnlTwoMeas.Name = "pnlTwoMeas"
        Me.pnlTwoMeas.Size = New System.Drawing.Size(239, 142)
        '
        'imgS2Z2
        '
        Me.imgS2Z2.BackColor = System.Drawing.Color.Transparent
        Me.imgS2Z2.BorderColor = System.Drawing.Color.DarkGray
        Me.imgS2Z2.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Flat
        Me.imgS2Z2.Checked = False
        Me.imgS2Z2.FocusedColor = System.Drawing.Color.Empty
        Me.imgS2Z2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS2Z2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS2Z2.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgS2Z2.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgS2Z2.ImageDefault = CType(resources.GetObject("imgS2Z2.ImageDefault"), System.Drawing.Image)
        Me.imgS2Z2.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS2Z2.ImagePressed = CType(resources.GetObject("imgS2Z2.ImagePressed"), System.Drawing.Image)
        Me.imgS2Z2.Location = New System.Drawing.Point(65, 116)
        Me.imgS2Z2.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS2Z2.Name = "imgS2Z2"
        Me.imgS2Z2.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgS2Z2.PressedBorderColor = System.Drawing.Color.SteelBlue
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
        Me.imgS2Z1.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Flat
        Me.imgS2Z1.Checked = False
        Me.imgS2Z1.FocusedColor = System.Drawing.Color.Empty
        Me.imgS2Z1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS2Z1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS2Z1.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgS2Z1.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgS2Z1.ImageDefault = CType(resources.GetObject("imgS2Z1.ImageDefault"), System.Drawing.Image)
        Me.imgS2Z1.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS2Z1.ImagePressed = CType(resources.GetObject("imgS2Z1.ImagePressed"), System.Drawing.Image)
        Me.imgS2Z1.Location = New System.Drawing.Point(76, 44)
        Me.imgS2Z1.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS2Z1.Name = "imgS2Z1"
        Me.imgS2Z1.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgS2Z1.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgS2Z1.Size = New System.Drawing.Size(104, 23)
        Me.imgS2Z1.TabIndex = 9
        Me.imgS2Z1.Tag = "1,0"
        Me.imgS2Z1.TextDefault = "mvRMS"
        Me.imgS2Z1.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS2Z1.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'lblS2Z2
        '
        Me.lblS2Z2.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular)
        Me.lblS2Z2.Location = New System.Drawing.Point(-3, 64)
        Me.lblS2Z2.Name = "lblS2Z2"
    End Sub

End Class
