Partial Public Class frmAutoSequence
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAutoSequence))
        '
        'imgFilterSlowLC
        '
        Me.imgFilterSlowLC.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgFilterSlowLC.Name = "imgFilterSlowLC"
        Me.imgFilterSlowLC.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgFilterSlowLC.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgFilterSlowLC.Size = New System.Drawing.Size(99, 22)
        Me.imgFilterSlowLC.TabIndex = 18
        Me.imgFilterSlowLC.Tag = "0"
        Me.imgFilterSlowLC.TextDefault = "SLOW"
        Me.imgFilterSlowLC.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgFilterSlowLC.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgFilterMediumLC
        '
        Me.imgFilterMediumLC.BackColor = System.Drawing.Color.Transparent
        Me.imgFilterMediumLC.BorderColor = System.Drawing.Color.DarkGray
        Me.imgFilterMediumLC.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.CheckFrame
        Me.imgFilterMediumLC.Checked = False
        Me.imgFilterMediumLC.FocusedColor = System.Drawing.Color.Empty
        Me.imgFilterMediumLC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgFilterMediumLC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgFilterMediumLC.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgFilterMediumLC.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgFilterMediumLC.ImageDefault = CType(resources.GetObject("imgFilterMediumLC.ImageDefault"), System.Drawing.Image)
        Me.imgFilterMediumLC.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgFilterMediumLC.ImagePressed = CType(resources.GetObject("imgFilterMediumLC.ImagePressed"), System.Drawing.Image)
        Me.imgFilterMediumLC.Location = New System.Drawing.Point(1, 58)
        Me.imgFilterMediumLC.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgFilterMediumLC.Name = "imgFilterMediumLC"
        Me.imgFilterMediumLC.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgFilterMediumLC.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgFilterMediumLC.Size = New System.Drawing.Size(99, 22)
        Me.imgFilterMediumLC.TabIndex = 17
        Me.imgFilterMediumLC.Tag = "1"
        Me.imgFilterMediumLC.TextDefault = "MEDIUM"
        Me.imgFilterMediumLC.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgFilterMediumLC.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgFilterFastLC
        '
        Me.imgFilterFastLC.BackColor = System.Drawing.Color.Transparent
        Me.imgFilterFastLC.BorderColor = System.Drawing.Color.DarkGray
        Me.imgFilterFastLC.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.CheckFrame
        Me.imgFilterFastLC.Checked = False
        Me.imgFilterFastLC.FocusedColor = System.Drawing.Color.Empty
        Me.imgFilterFastLC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgFilterFastLC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgFilterFastLC.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgFilterFastLC.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgFilterFastLC.ImageDefault = CType(resources.GetObject("imgFilterFastLC.ImageDefault"), System.Drawing.Image)
        Me.imgFilterFastLC.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgFilterFastLC.ImagePressed = CType(resources.GetObject("imgFilterFastLC.ImagePressed"), System.Drawing.Image)
        Me.imgFilterFastLC.Location = New System.Drawing.Point(0, 24)
        Me.imgFilterFastLC.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgFilterFastLC.Name = "imgFilterFastLC"
        Me.imgFilterFastLC.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgFilterFastLC.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgFilterFastLC.Size = New System.Drawing.Size(99, 22)
        Me.imgFilterFastLC.TabIndex = 16
        Me.imgFilterFastLC.Tag = "2"
        Me.imgFilterFastLC.TextDefault = "FAST"
        Me.imgFilterFastLC.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgFilterFastLC.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label97)
        Me.Panel2.Controls.Add(Me.imgInput100LC)
        Me.Panel2.Controls.Add(Me.imgInput1000LC)
        Me.Panel2.Controls.Add(Me.imgInputAutoLC)
        Me.Panel2.Location = New System.Drawing.Point(3, 142)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(101, 119)
        Me.Panel2.Visible = False
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label97.Location = New System.Drawing.Point(3, 5)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(90, 15)
        Me.Label97.Text = "Input Range"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgInput100LC
        '
        Me.imgInput100LC.BackColor = System.Drawing.Color.Transparent
        Me.imgInput100LC.BorderColor = System.Drawing.Color.DarkGray
        Me.imgInput100LC.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.CheckFrame
        Me.imgInput100LC.Checked = False
        Me.imgInput100LC.FocusedColor = System.Drawing.Color.Empty
        Me.imgInput100LC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgInput100LC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgInput100LC.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgInput100LC.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgInput100LC.ImageDefault = CType(resources.GetObject("imgInput100LC.ImageDefault"), System.Drawing.Image)
        Me.imgInput100LC.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgInput100LC.ImagePressed = CType(resources.GetObject("imgInput100LC.ImagePressed"), System.Drawing.Image)
        Me.imgInput100LC.Location = New System.Drawing.Point(0, 93)
        Me.imgInput100LC.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgInput100LC.Name = "imgInput100LC"
        Me.imgInput100LC.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgInput100LC.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgInput100LC.Size = New System.Drawing.Size(99, 22)
        Me.imgInput100LC.TabIndex = 18
        Me.imgInput100LC.Tag = "0"
        Me.imgInput100LC.TextDefault = "100 mV"
        Me.imgInput100LC.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgInput100LC.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgInput1000LC
        '
        Me.imgInput1000LC.BackColor = System.Drawing.Color.Transparent
        Me.imgInput1000LC.BorderColor = System.Drawing.Color.DarkGray
        Me.imgInput1000LC.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.CheckFrame
        Me.imgInput1000LC.Checked = False
        Me.imgInput1000LC.FocusedColor = System.Drawing.Color.Empty
        Me.imgInput1000LC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgInput1000LC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgInput1000LC.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgInput1000LC.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgInput1000LC.ImageDefault = CType(resources.GetObject("imgInput1000LC.ImageDefault"), System.Drawing.Image)
        Me.imgInput1000LC.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgInput1000LC.ImagePressed = CType(resources.GetObject("imgInput1000LC.ImagePressed"), System.Drawing.Image)
        Me.imgInput1000LC.Location = New System.Drawing.Point(1, 58)
        Me.imgInput1000LC.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgInput1000LC.Name = "imgInput1000LC"
        Me.imgInput1000LC.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgInput1000LC.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgInput1000LC.Size = New System.Drawing.Size(99, 22)
        Me.imgInput1000LC.TabIndex = 17
        Me.imgInput1000LC.Tag = "1"
        Me.imgInput1000LC.TextDefault = "1000 mV"
        Me.imgInput1000LC.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgInput1000LC.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgInputAutoLC
        '
        Me.imgInputAutoLC.BackColor = System.Drawing.Color.Transparent
        Me.imgInputAutoLC.BorderColor = System.Drawing.Color.DarkGray
        Me.imgInputAutoLC.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.CheckFrame
        Me.imgInputAutoLC.Checked = False
        Me.imgInputAutoLC.FocusedColor = System.Drawing.Color.Empty
        Me.imgInputAutoLC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgInputAutoLC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgInputAutoLC.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgInputAutoLC.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgInputAutoLC.ImageDefault = CType(resources.GetObject("imgInputAutoLC.ImageDefault"), System.Drawing.Image)
        Me.imgInputAutoLC.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgInputAutoLC.ImagePressed = CType(resources.GetObject("imgInputAutoLC.ImagePressed"), System.Drawing.Image)
        Me.imgInputAutoLC.Location = New System.Drawing.Point(0, 24)
        Me.imgInputAutoLC.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgInputAutoLC.Name = "imgInputAutoLC"
        Me.imgInputAutoLC.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgInputAutoLC.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgInputAutoLC.Size = New System.Drawing.Size(99, 22)
        Me.imgInputAutoLC.TabIndex = 16
        Me.imgInputAutoLC.Tag = "2"
        Me.imgInputAutoLC.TextDefault = "AUTO"
        Me.imgInputAutoLC.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgInputAutoLC.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label98)
        Me.Panel3.Controls.Add(Me.imgModeContinuousLC)
        Me.Panel3.Controls.Add(Me.imgModePulsedLC)
        Me.Panel3.Controls.Add(Me.ImageButton10)
        Me.Panel3.Location = New System.Drawing.Point(108, 142)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(101, 98)
        Me.Panel3.Visible = False
        '
        'Label98
        '
        Me.Label98.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label98.Location = New System.Drawing.Point(4, 5)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(92, 13)
        Me.Label98.Text = "Input Mode"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgModeContinuousLC
        '
        Me.imgModeContinuousLC.BackColor = System.Drawing.Color.Transparent
        Me.imgModeContinuousLC.BorderColor = System.Drawing.Color.DarkGray
        Me.imgModeContinuousLC.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.CheckFrame
        Me.imgModeContinuousLC.Checked = False
        Me.imgModeContinuousLC.FocusedColor = System.Drawing.Color.Empty
        Me.imgModeContinuousLC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgModeContinuousLC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgModeContinuousLC.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgModeContinuousLC.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgModeContinuousLC.ImageDefault = CType(resources.GetObject("imgModeContinuousLC.ImageDefault"), System.Drawing.Image)
        Me.imgModeContinuousLC.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgModeContinuousLC.ImagePressed = CType(resources.GetObject("imgModeContinuousLC.ImagePressed"), System.Drawing.Image)
        Me.imgModeContinuousLC.Location = New System.Drawing.Point(1, 58)
        Me.imgModeContinuousLC.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgModeContinuousLC.Name = "imgModeContinuousLC"
        Me.imgModeContinuousLC.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgModeContinuousLC.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgModeContinuousLC.Size = New System.Drawing.Size(99, 22)
        Me.imgModeContinuousLC.TabIndex = 18
        Me.imgModeContinuousLC.Tag = "0"
        Me.imgModeContinuousLC.TextDefault = "CONTINUOUS"
        Me.imgModeContinuousLC.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgModeContinuousLC.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgModePulsedLC
        '
        Me.imgModePulsedLC.BackColor = System.Drawing.Color.Transparent
        Me.imgModePulsedLC.BorderColor = System.Drawing.Color.DarkGray
        Me.imgModePulsedLC.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.CheckFrame
        Me.imgModePulsedLC.Checked = False
        Me.imgModePulsedLC.FocusedColor = System.Drawing.Color.Empty
        Me.imgModePulsedLC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgModePulsedLC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgModePulsedLC.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgModePulsedLC.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgModePulsedLC.ImageDefault = CType(resources.GetObject("imgModePulsedLC.ImageDefault"), System.Drawing.Image)
        Me.imgModePulsedLC.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgModePulsedLC.ImagePressed = CType(resources.GetObject("imgModePulsedLC.ImagePressed"), System.Drawing.Image)
        Me.imgModePulsedLC.Location = New System.Drawing.Point(1, 24)
        Me.imgModePulsedLC.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgModePulsedLC.Name = "imgModePulsedLC"
        Me.imgModePulsedLC.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgModePulsedLC.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgModePulsedLC.Size = New System.Drawing.Size(99, 22)
        Me.imgModePulsedLC.TabIndex = 17
        Me.imgModePulsedLC.Tag = "1"
        Me.imgModePulsedLC.TextDefault = "PULSED"
        Me.imgModePulsedLC.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgModePulsedLC.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton10
        '
        Me.ImageButton10.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton10.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton10.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.ImageButton10.Checked = False
        Me.ImageButton10.FocusedColor = System.Drawing.Color.Empty
        Me.ImageButton10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.ImageButton10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ImageButton10.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.ImageButton10.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.ImageButton10.ImageDefault = CType(resources.GetObject("ImageButton10.ImageDefault"), System.Drawing.Image)
        Me.ImageButton10.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton10.ImagePressed = CType(resources.GetObject("ImageButton10.ImagePressed"), System.Drawing.Image)
        Me.ImageButton10.Location = New System.Drawing.Point(77, 30)
        Me.ImageButton10.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton10.Name = "ImageButton10"
        Me.ImageButton10.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.ImageButton10.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.ImageButton10.Size = New System.Drawing.Size(99, 22)
        Me.ImageButton10.TabIndex = 16
        Me.ImageButton10.Tag = "2"
        Me.ImageButton10.TextDefault = "AUTO"
        Me.ImageButton10.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton10.Visible = False
        Me.ImageButton10.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'txtTitle
        '
        Me.txtTitle.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtTitle.Location = New System.Drawing.Point(46, 3)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New System.Drawing.Size(264, 22)
        Me.txtTitle.TabIndex = 1
        Me.txtTitle.Text = "txtTitle"
        '
        'optStepTypeCqm
        '
        Me.optStepTypeCqm.Location = New System.Drawing.Point(168, 187)
        Me.optStepTypeCqm.Name = "optStepTypeCqm"
        Me.optStepTypeCqm.Size = New System.Drawing.Size(128, 17)
        Me.optStepTypeCqm.TabIndex = 13
        Me.optStepTypeCqm.TabStop = False
        Me.optStepTypeCqm.Tag = "3"
        Me.optStepTypeCqm.Text = "REM/ARM/CQM"
        '
        'optStepLoadCurve
        '
        Me.optStepLoadCurve.Location = New System.Drawing.Point(168, 166)
        Me.optStepLoadCurve.Name = "optStepLoadCurve"
        Me.optStepLoadCurve.Size = New System.Drawing.Size(128, 17)
        Me.optStepLoadCurve.TabIndex = 12
        Me.optStepLoadCurve.TabStop = False
        Me.optStepLoadCurve.Tag = "2"
        Me.optStepLoadCurve.Text = "Load Curve"
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label44.Location = New System.Drawing.Point(10, 6)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(38, 19)
        Me.Label44.Text = "Title:"
        '
        'optStepRfMeasure
        '
        Me.optStepRfMeasure.Location = New System.Drawing.Point(24, 187)
        Me.optStepRfMeasure.Name = "optStepRfMeasure"
        Me.optStepRfMeasure.Size = New System.Drawing.Size(139, 17)
        Me.optStepRfMeasure.TabIndex = 11
        Me.optStepRfMeasure.TabStop = False
        Me.optStepRfMeasure.Tag = "1"
        Me.optStepRfMeasure.Text = "RF Energy/Leakage"
        '
        'optStepInstruction
        '
        Me.optStepInstruction.Checked = True
        Me.optStepInstruction.Location = New System.Drawing.Point(24, 166)
        Me.optStepInstruction.Name = "optStepInstruction"
        Me.optStepInstruction.Size = New System.Drawing.Size(128, 17)
        Me.optStepInstruction.TabIndex = 10
        Me.optStepInstruction.TabStop = False
        Me.optStepInstruction.Tag = "0"
        Me.optStepInstruction.Text = "Instruction Only"
        '
        'txtInstructions
        '
        Me.txtInstructions.AcceptsReturn = True
        Me.txtInstructions.AcceptsTab = True
        Me.txtInstructions.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtInstructions.Location = New System.Drawing.Point(9, 43)
        Me.txtInstructions.Multiline = True
        Me.txtInstructions.Name = "txtInstructions"
        Me.txtInstructions.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtInstructions.Size = New System.Drawing.Size(302, 115)
        Me.txtInstructions.TabIndex = 3
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label41.Location = New System.Drawing.Point(9, 29)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(284, 15)
        Me.Label41.Text = "Enter Instructions to Operator Below"
        '
        'imgRFLoad
        '
        Me.imgRFLoad.BackColor = System.Drawing.Color.Transparent
        Me.imgRFLoad.BorderColor = System.Drawing.Color.DarkGray
        Me.imgRFLoad.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgRFLoad.Checked = False
        Me.imgRFLoad.FocusedColor = System.Drawing.Color.Black
        Me.imgRFLoad.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgRFLoad.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgRFLoad.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgRFLoad.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgRFLoad.Location = New System.Drawing.Point(86, 161)
        Me.imgRFLoad.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgRFLoad.Name = "imgRFLoad"
        Me.imgRFLoad.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgRFLoad.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgRFLoad.Size = New System.Drawing.Size(48, 21)
        Me.imgRFLoad.TabIndex = 55
        Me.imgRFLoad.Tag = "Enter Load Resistance"
        Me.imgRFLoad.TextDefault = "50"
        Me.imgRFLoad.TextLocation = New System.Drawing.Point(10, -1)
        Me.imgRFLoad.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ComboBox2
        '
        Me.ComboBox2.Items.Add("Measurement List")
        Me.ComboBox2.Items.Add("5 Parameters")
        Me.ComboBox2.Items.Add("4 Parameters")
        Me.ComboBox2.Items.Add("3 Parameters")
        Me.ComboBox2.Items.Add("2 Parameters")
        Me.ComboBox2.Items.Add("1 Parameter")
        Me.ComboBox2.Location = New System.Drawing.Point(173, 72)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(85, 23)
        Me.ComboBox2.TabIndex = 21
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label25.Location = New System.Drawing.Point(172, 58)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(70, 14)
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label26.Location = New System.Drawing.Point(86, 98)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(70, 14)
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage10)
        Me.TabControl4.Controls.Add(Me.TabPage11)
        Me.TabControl4.Controls.Add(Me.TabPage12)
        Me.TabControl4.Location = New System.Drawing.Point(86, 115)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(162, 25)
        Me.TabControl4.TabIndex = 17
        '
        'TabPage10
        '
        Me.TabPage10.Location = New System.Drawing.Point(4, 25)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(154, 0)
        Me.TabPage10.Text = "Fast"
        '
        'TabPage11
        '
        Me.TabPage11.Location = New System.Drawing.Point(4, 25)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(154, 0)
        Me.TabPage11.Text = "Medium"
        '
        'TabPage12
        '
        Me.TabPage12.Location = New System.Drawing.Point(4, 25)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(154, 0)
        Me.TabPage12.Text = "Slow"
        '
        'ComboBox1
        '
        Me.ComboBox1.Items.Add("Auto")
        Me.ComboBox1.Items.Add("Pulsed")
        Me.ComboBox1.Items.Add("Continuous")
        Me.ComboBox1.Location = New System.Drawing.Point(173, 28)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(85, 23)
        Me.ComboBox1.TabIndex = 16
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label27.Location = New System.Drawing.Point(172, 14)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(70, 14)
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.RadioButton8)
        Me.Panel7.Controls.Add(Me.RadioButton9)
        Me.Panel7.Controls.Add(Me.RadioButton10)
        Me.Panel7.Controls.Add(Me.Label28)
        Me.Panel7.Location = New System.Drawing.Point(59, 5)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(97, 83)
        '
        'RadioButton8
        '
        Me.RadioButton8.Location = New System.Drawing.Point(18, 63)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(77, 20)
        Me.RadioButton8.TabIndex = 7
        Me.RadioButton8.TabStop = False
        Me.RadioButton8.Text = "100mV"
        '
        'RadioButton9
        '
        Me.RadioButton9.Location = New System.Drawing.Point(18, 43)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(77, 20)
        Me.RadioButton9.TabIndex = 6
        Me.RadioButton9.TabStop = False
        Me.RadioButton9.Text = "1000mV"
        '
        'RadioButton10
        '
        Me.RadioButton10.Checked = True
        Me.RadioButton10.Location = New System.Drawing.Point(18, 23)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(57, 20)
        Me.RadioButton10.TabIndex = 4
        Me.RadioButton10.Text = "Auto"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label28.Location = New System.Drawing.Point(3, 10)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(70, 14)
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(0, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 20)
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(0, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 20)
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(0, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 20)
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(0, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 20)
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(100, 20)
        Me.RadioButton1.TabIndex = 0
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(100, 20)
        Me.RadioButton5.TabIndex = 0
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(0, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 20)
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(0, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 20)
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label29.Location = New System.Drawing.Point(67, 139)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(170, 15)
        Me.Label29.Text = "Measurement Configuration"
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(189, 157)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(48, 23)
        Me.Button18.TabIndex = 57
        Me.Button18.Text = "Picture"
        '
        'ComboBox5
        '
        Me.ComboBox5.Items.Add("RF Power")
        Me.ComboBox5.Items.Add("Leakage 1a")
        Me.ComboBox5.Items.Add("Leakage 1b")
        Me.ComboBox5.Items.Add("Leakage 2")
        Me.ComboBox5.Items.Add("Leakage 3")
        Me.ComboBox5.Location = New System.Drawing.Point(74, 157)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(111, 23)
        Me.ComboBox5.TabIndex = 56
        '
        'ComboBox6
        '
        Me.ComboBox6.Items.Add("Internal")
        Me.ComboBox6.Items.Add("External")
        Me.ComboBox6.Items.Add("Int/Ext")
        Me.ComboBox6.Location = New System.Drawing.Point(230, 111)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(85, 23)
        Me.ComboBox6.TabIndex = 53
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label30.Location = New System.Drawing.Point(178, 98)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(100, 17)
        Me.Label30.Text = "Load Configuration"
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton1.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.ImageButton1.Checked = False
        Me.ImageButton1.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.ImageButton1.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.ImageButton1.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.ImageButton1.ImageDefault = CType(resources.GetObject("ImageButton1.ImageDefault"), System.Drawing.Image)
        Me.ImageButton1.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton1.Location = New System.Drawing.Point(0, 0)
        Me.ImageButton1.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton1.Name = "ImageButton1"
        Me.ImageButton1.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.ImageButton1.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.ImageButton1.Size = New System.Drawing.Size(48, 21)
        Me.ImageButton1.TabIndex = 55
        Me.ImageButton1.TextDefault = "50"
        Me.ImageButton1.TextLocation = New System.Drawing.Point(10, -1)
        Me.ImageButton1.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ComboBox7
        '
        Me.ComboBox7.Items.Add("Measurement List")
        Me.ComboBox7.Items.Add("5 Parameters")
        Me.ComboBox7.Items.Add("4 Parameters")
        Me.ComboBox7.Items.Add("3 Parameters")
        Me.ComboBox7.Items.Add("2 Parameters")
        Me.ComboBox7.Items.Add("1 Parameter")
        Me.ComboBox7.Location = New System.Drawing.Point(173, 72)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(85, 23)
        Me.ComboBox7.TabIndex = 21
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label31.Location = New System.Drawing.Point(172, 58)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(70, 14)
        Me.Label31.Text = "Screen Selection"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label32.Location = New System.Drawing.Point(9, 94)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(70, 14)
        Me.Label32.Text = "Filter Rate"
        '
        'TabControl5
        '
        Me.TabControl5.Controls.Add(Me.TabPage13)
        Me.TabControl5.Controls.Add(Me.TabPage14)
        Me.TabControl5.Controls.Add(Me.TabPage15)
        Me.TabControl5.Location = New System.Drawing.Point(7, 110)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(162, 25)
        Me.TabControl5.TabIndex = 17
        '
        'TabPage13
        '
        Me.TabPage13.Location = New System.Drawing.Point(4, 25)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(154, 0)
        Me.TabPage13.Text = "Fast"
        '
        'TabPage14
        '
        Me.TabPage14.Location = New System.Drawing.Point(4, 25)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(154, 0)
        Me.TabPage14.Text = "Medium"
        '
        'TabPage15
        '
        Me.TabPage15.Location = New System.Drawing.Point(4, 25)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(154, 0)
        Me.TabPage15.Text = "Slow"
        '
        'ComboBox8
        '
        Me.ComboBox8.Items.Add("Auto")
        Me.ComboBox8.Items.Add("Pulsed")
        Me.ComboBox8.Items.Add("Continuous")
        Me.ComboBox8.Location = New System.Drawing.Point(173, 28)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(85, 23)
        Me.ComboBox8.TabIndex = 16
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label33.Location = New System.Drawing.Point(172, 14)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(70, 14)
        Me.Label33.Text = "Input Mode"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.RadioButton11)
        Me.Panel8.Controls.Add(Me.RadioButton12)
        Me.Panel8.Controls.Add(Me.RadioButton13)
        Me.Panel8.Controls.Add(Me.Label34)
        Me.Panel8.Location = New System.Drawing.Point(59, 5)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(97, 83)
        '
        'RadioButton11
        '
        Me.RadioButton11.Location = New System.Drawing.Point(18, 63)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(77, 20)
        Me.RadioButton11.TabIndex = 7
        Me.RadioButton11.TabStop = False
        Me.RadioButton11.Text = "100mV"
        '
        'RadioButton12
        '
        Me.RadioButton12.Location = New System.Drawing.Point(18, 43)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(77, 20)
        Me.RadioButton12.TabIndex = 6
        Me.RadioButton12.TabStop = False
        Me.RadioButton12.Text = "1000mV"
        '
        'RadioButton13
        '
        Me.RadioButton13.Checked = True
        Me.RadioButton13.Location = New System.Drawing.Point(18, 23)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(57, 20)
        Me.RadioButton13.TabIndex = 4
        Me.RadioButton13.Text = "Auto"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label34.Location = New System.Drawing.Point(3, 10)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(70, 14)
        Me.Label34.Text = "Input Range"
        '
        'pnlInsertStep
        '
        Me.pnlInsertStep.Controls.Add(Me.imgInsertCancel)
        Me.pnlInsertStep.Controls.Add(Me.imgInsertOk)
        Me.pnlInsertStep.Controls.Add(Me.optInsertAfter)
        Me.pnlInsertStep.Controls.Add(Me.optInsertBefore)
        Me.pnlInsertStep.Controls.Add(Me.optInsertEnd)
        Me.pnlInsertStep.Controls.Add(Me.optInsertBeginning)

    End Sub

#End Region

End Class
