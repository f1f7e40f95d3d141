Imports System.Math

Partial Public Class frmAutoSequence
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAutoSequence))
        Me.imgModeAuto.BorderColor = System.Drawing.Color.DarkGray
        Me.imgModeAuto.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.CheckBox
        Me.imgModeAuto.Checked = False
        Me.imgModeAuto.FocusedColor = System.Drawing.Color.Empty
        Me.imgModeAuto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgModeAuto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgModeAuto.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgModeAuto.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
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
        'pnlInputRange
        '
        Me.pnlInputRange.Controls.Add(Me.Label61)
        Me.pnlInputRange.Controls.Add(Me.imgInput100)
        Me.pnlInputRange.Controls.Add(Me.imgInput1000)
        Me.pnlInputRange.Controls.Add(Me.imgInputAuto)
        Me.pnlInputRange.Location = New System.Drawing.Point(130, 38)
        Me.pnlInputRange.Name = "pnlInputRange"
        Me.pnlInputRange.Size = New System.Drawing.Size(117, 119)
        Me.pnlInputRange.Visible = False
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label61.Location = New System.Drawing.Point(3, 6)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(110, 15)
        Me.Label61.Text = "Select Input Range"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgInput100
        '
        Me.imgInput100.AutoTransparent = False
        Me.imgInput100.BackColor = System.Drawing.Color.Transparent
        Me.imgInput100.BorderColor = System.Drawing.Color.DarkGray
        Me.imgInput100.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.CheckBox
        Me.imgInput100.Checked = False
        Me.imgInput100.FocusedColor = System.Drawing.Color.Empty
        Me.imgInput100.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgInput100.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgInput100.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgInput100.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgInput100.ImageDefault = CType(resources.GetObject("imgInput100.ImageDefault"), System.Drawing.Image)
        Me.imgInput100.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgInput100.ImagePressed = CType(resources.GetObject("imgInput100.ImagePressed"), System.Drawing.Image)
        Me.imgInput100.Location = New System.Drawing.Point(9, 93)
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
        Me.imgInput1000.AutoTransparent = False
        Me.imgInput1000.BackColor = System.Drawing.Color.Transparent
        Me.imgInput1000.BorderColor = System.Drawing.Color.DarkGray
        Me.imgInput1000.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.CheckBox
        Me.imgInput1000.Checked = False
        Me.imgInput1000.FocusedColor = System.Drawing.Color.Empty
        Me.imgInput1000.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgInput1000.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgInput1000.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgInput1000.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgInput1000.ImageDefault = CType(resources.GetObject("imgInput1000.ImageDefault"), System.Drawing.Image)
        Me.imgInput1000.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgInput1000.ImagePressed = CType(resources.GetObject("imgInput1000.ImagePressed"), System.Drawing.Image)
        Me.imgInput1000.Location = New System.Drawing.Point(10, 58)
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
        Me.imgInputAuto.AutoTransparent = False
        Me.imgInputAuto.BackColor = System.Drawing.Color.Transparent
        Me.imgInputAuto.BorderColor = System.Drawing.Color.DarkGray
        Me.imgInputAuto.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.CheckBox
        Me.imgInputAuto.Checked = False
        Me.imgInputAuto.FocusedColor = System.Drawing.Color.Empty
        Me.imgInputAuto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgInputAuto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgInputAuto.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgInputAuto.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgInputAuto.ImageDefault = CType(resources.GetObject("imgInputAuto.ImageDefault"), System.Drawing.Image)
        Me.imgInputAuto.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgInputAuto.ImagePressed = CType(resources.GetObject("imgInputAuto.ImagePressed"), System.Drawing.Image)
        Me.imgInputAuto.Location = New System.Drawing.Point(9, 24)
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
        'pnlFilterSpeed
        '
        Me.pnlFilterSpeed.Controls.Add(Me.Label60)
        Me.pnlFilterSpeed.Controls.Add(Me.imgFilterSlow)
        Me.pnlFilterSpeed.Controls.Add(Me.imgFilterMedium)
        Me.pnlFilterSpeed.Controls.Add(Me.imgFilterFast)
        Me.pnlFilterSpeed.Location = New System.Drawing.Point(90, 41)
        Me.pnlFilterSpeed.Name = "pnlFilterSpeed"
        Me.pnlFilterSpeed.Size = New System.Drawing.Size(117, 119)
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label60.Location = New System.Drawing.Point(5, 6)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(107, 15)
        Me.Label60.Text = "Averaging Rate"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgFilterSlow
        '
        Me.imgFilterSlow.AutoTransparent = False
        Me.imgFilterSlow.BackColor = System.Drawing.Color.Transparent
        Me.imgFilterSlow.BorderColor = System.Drawing.Color.DarkGray
        Me.imgFilterSlow.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.CheckBox
        Me.imgFilterSlow.Checked = False
        Me.imgFilterSlow.FocusedColor = System.Drawing.Color.Empty
        Me.imgFilterSlow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgFilterSlow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgFilterSlow.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgFilterSlow.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgFilterSlow.ImageDefault = CType(resources.GetObject("imgFilterSlow.ImageDefault"), System.Drawing.Image)
        Me.imgFilterSlow.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgFilterSlow.ImagePressed = CType(resources.GetObject("imgFilterSlow.ImagePressed"), System.Drawing.Image)
        Me.imgFilterSlow.Location = New System.Drawing.Point(9, 93)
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
        Me.imgFilterMedium.AutoTransparent = False
        Me.imgFilterMedium.BackColor = System.Drawing.Color.Transparent
        Me.imgFilterMedium.BorderColor = System.Drawing.Color.DarkGray
        Me.imgFilterMedium.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.CheckBox
        Me.imgFilterMedium.Checked = False
        Me.imgFilterMedium.FocusedColor = System.Drawing.Color.Empty
        Me.imgFilterMedium.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgFilterMedium.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgFilterMedium.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgFilterMedium.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgFilterMedium.ImageDefault = CType(resources.GetObject("imgFilterMedium.ImageDefault"), System.Drawing.Image)
        Me.imgFilterMedium.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgFilterMedium.ImagePressed = CType(resources.GetObject("imgFilterMedium.ImagePressed"), System.Drawing.Image)
        Me.imgFilterMedium.Location = New System.Drawing.Point(10, 58)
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
        Me.imgFilterFast.AutoTransparent = False
        Me.imgFilterFast.BackColor = System.Drawing.Color.Transparent
        Me.imgFilterFast.BorderColor = System.Drawing.Color.DarkGray
        Me.imgFilterFast.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.CheckBox
        Me.imgFilterFast.Checked = False
        Me.imgFilterFast.FocusedColor = System.Drawing.Color.Empty
        Me.imgFilterFast.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgFilterFast.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgFilterFast.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgFilterFast.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgFilterFast.ImageDefault = CType(resources.GetObject("imgFilterFast.ImageDefault"), System.Drawing.Image)
        Me.imgFilterFast.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgFilterFast.ImagePressed = CType(resources.GetObject("imgFilterFast.ImagePressed"), System.Drawing.Image)
        Me.imgFilterFast.Location = New System.Drawing.Point(9, 24)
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
        'pnlLeakageMode
        '
        Me.pnlLeakageMode.Controls.Add(Me.imgRFMeasure)
        Me.pnlLeakageMode.Controls.Add(Me.imgLeakage3)
        Me.pnlLeakageMode.Controls.Add(Me.Label53)
        Me.pnlLeakageMode.Controls.Add(Me.imgLeakage2)
        Me.pnlLeakageMode.Controls.Add(Me.imgLeakage1b)
        Me.pnlLeakageMode.Controls.Add(Me.imgLeakage1a)
        Me.pnlLeakageMode.Location = New System.Drawing.Point(21, 49)
        Me.pnlLeakageMode.Name = "pnlLeakageMode"
        Me.pnlLeakageMode.Size = New System.Drawing.Size(239, 142)
        Me.pnlLeakageMode.Visible = False
        '
        'imgRFMeasure
        '
        Me.imgRFMeasure.BackColor = System.Drawing.Color.Transparent
        Me.imgRFMeasure.BorderColor = System.Drawing.Color.DarkGray
        Me.imgRFMeasure.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.CheckBox
        Me.imgRFMeasure.Checked = False
        Me.imgRFMeasure.FocusedColor = System.Drawing.Color.Empty
        Me.imgRFMeasure.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgRFMeasure.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgRFMeasure.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgRFMeasure.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgRFMeasure.ImageDefault = CType(resources.GetObject("imgRFMeasure.ImageDefault"), System.Drawing.Image)
        Me.imgRFMeasure.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgRFMeasure.ImagePressed = CType(resources.GetObject("imgRFMeasure.ImagePressed"), System.Drawing.Image)
        Me.imgRFMeasure.Location = New System.Drawing.Point(69, 30)
        Me.imgRFMeasure.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgRFMeasure.Name = "imgRFMeasure"
        Me.imgRFMeasure.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgRFMeasure.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgRFMeasure.Size = New System.Drawing.Size(99, 22)
        Me.imgRFMeasure.TabIndex = 21
        Me.imgRFMeasure.Tag = "0"
        Me.imgRFMeasure.TextDefault = "RF Measure"
        Me.imgRFMeasure.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgRFMeasure.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgLeakage3
        '
        Me.imgLeakage3.BackColor = System.Drawing.Color.Transparent
        Me.imgLeakage3.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLeakage3.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.CheckBox
        Me.imgLeakage3.Checked = False
        Me.imgLeakage3.FocusedColor = System.Drawing.Color.Empty
        Me.imgLeakage3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLeakage3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgLeakage3.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgLeakage3.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgLeakage3.ImageDefault = CType(resources.GetObject("imgLeakage3.ImageDefault"), System.Drawing.Image)
        Me.imgLeakage3.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLeakage3.ImagePressed = CType(resources.GetObject("imgLeakage3.ImagePressed"), System.Drawing.Image)
        Me.imgLeakage3.Location = New System.Drawing.Point(128, 106)
        Me.imgLeakage3.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLeakage3.Name = "imgLeakage3"
        Me.imgLeakage3.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgLeakage3.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgLeakage3.Size = New System.Drawing.Size(99, 23)
        Me.imgLeakage3.TabIndex = 19
        Me.imgLeakage3.Tag = "4"
        Me.imgLeakage3.TextDefault = "Leakage 3"
        Me.imgLeakage3.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgLeakage3.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label53.Location = New System.Drawing.Point(66, 6)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(107, 15)
        Me.Label53.Text = "Select Test Mode"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgLeakage2
        '
        Me.imgLeakage2.BackColor = System.Drawing.Color.Transparent
        Me.imgLeakage2.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLeakage2.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.CheckBox
        Me.imgLeakage2.Checked = False
        Me.imgLeakage2.FocusedColor = System.Drawing.Color.Empty
        Me.imgLeakage2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLeakage2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgLeakage2.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgLeakage2.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgLeakage2.ImageDefault = CType(resources.GetObject("imgLeakage2.ImageDefault"), System.Drawing.Image)
        Me.imgLeakage2.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLeakage2.ImagePressed = CType(resources.GetObject("imgLeakage2.ImagePressed"), System.Drawing.Image)
        Me.imgLeakage2.Location = New System.Drawing.Point(128, 68)
        Me.imgLeakage2.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLeakage2.Name = "imgLeakage2"
        Me.imgLeakage2.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgLeakage2.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgLeakage2.Size = New System.Drawing.Size(99, 22)
        Me.imgLeakage2.TabIndex = 18
        Me.imgLeakage2.Tag = "3"
        Me.imgLeakage2.TextDefault = "Leakage 2"
        Me.imgLeakage2.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgLeakage2.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgLeakage1b
        '
        Me.imgLeakage1b.BackColor = System.Drawing.Color.Transparent
        Me.imgLeakage1b.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLeakage1b.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.CheckBox
        Me.imgLeakage1b.Checked = False
        Me.imgLeakage1b.FocusedColor = System.Drawing.Color.Empty
        Me.imgLeakage1b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLeakage1b.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgLeakage1b.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgLeakage1b.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgLeakage1b.ImageDefault = CType(resources.GetObject("imgLeakage1b.ImageDefault"), System.Drawing.Image)
        Me.imgLeakage1b.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLeakage1b.ImagePressed = CType(resources.GetObject("imgLeakage1b.ImagePressed"), System.Drawing.Image)
        Me.imgLeakage1b.Location = New System.Drawing.Point(9, 107)
        Me.imgLeakage1b.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLeakage1b.Name = "imgLeakage1b"
        Me.imgLeakage1b.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgLeakage1b.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgLeakage1b.Size = New System.Drawing.Size(99, 22)
        Me.imgLeakage1b.TabIndex = 17
        Me.imgLeakage1b.Tag = "2"
        Me.imgLeakage1b.TextDefault = "Leakage 1b"
        Me.imgLeakage1b.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgLeakage1b.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgLeakage1a
        '
        Me.imgLeakage1a.BackColor = System.Drawing.Color.Transparent
        Me.imgLeakage1a.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLeakage1a.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.CheckBox
        Me.imgLeakage1a.Checked = False
        Me.imgLeakage1a.FocusedColor = System.Drawing.Color.Empty
        Me.imgLeakage1a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLeakage1a.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgLeakage1a.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgLeakage1a.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgLeakage1a.ImageDefault = CType(resources.GetObject("imgLeakage1a.ImageDefault"), System.Drawing.Image)
        Me.imgLeakage1a.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLeakage1a.ImagePressed = CType(resources.GetObject("imgLeakage1a.ImagePressed"), System.Drawing.Image)
        Me.imgLeakage1a.Location = New System.Drawing.Point(8, 68)
        Me.imgLeakage1a.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLeakage1a.Name = "imgLeakage1a"
        Me.imgLeakage1a.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgLeakage1a.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgLeakage1a.Size = New System.Drawing.Size(99, 22)
        Me.imgLeakage1a.TabIndex = 16
        Me.imgLeakage1a.Tag = "1"
        Me.imgLeakage1a.TextDefault = "Leakage 1a"
        Me.imgLeakage1a.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgLeakage1a.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlScreenSelect
        '
        Me.pnlScreenSelect.Controls.Add(Me.imgScreen6)
        Me.pnlScreenSelect.Controls.Add(Me.imgScreen5)
        Me.pnlScreenSelect.Controls.Add(Me.imgScreen4)
        Me.pnlScreenSelect.Controls.Add(Me.Label59)
        Me.pnlScreenSelect.Controls.Add(Me.imgScreen3)
        Me.pnlScreenSelect.Controls.Add(Me.imgScreen2)
        Me.pnlScreenSelect.Controls.Add(Me.imgScreen1)
        Me.pnlScreenSelect.Location = New System.Drawing.Point(5, 65)
        Me.pnlScreenSelect.Name = "pnlScreenSelect"
        Me.pnlScreenSelect.Size = New System.Drawing.Size(239, 142)
        Me.pnlScreenSelect.Visible = False
        '
        'imgScreen6
        '
        Me.imgScreen6.BackColor = System.Drawing.Color.Transparent
        Me.imgScreen6.BorderColor = System.Drawing.Color.DarkGray
        Me.imgScreen6.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.CheckBox
        Me.imgScreen6.Checked = False
        Me.imgScreen6.FocusedColor = System.Drawing.Color.Empty
        Me.imgScreen6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgScreen6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgScreen6.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgScreen6.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgScreen6.ImageDefault = CType(resources.GetObject("imgScreen6.ImageDefault"), System.Drawing.Image)
        Me.imgScreen6.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgScreen6.ImagePressed = CType(resources.GetObject("imgScreen6.ImagePressed"), System.Drawing.Image)
        Me.imgScreen6.Location = New System.Drawing.Point(132, 103)
        Me.imgScreen6.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgScreen6.Name = "imgScreen6"
        Me.imgScreen6.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgScreen6.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgScreen6.Size = New System.Drawing.Size(99, 22)
        Me.imgScreen6.TabIndex = 21
        Me.imgScreen6.Tag = "5"
        Me.imgScreen6.TextDefault = "All Readings"
        Me.imgScreen6.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgScreen6.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgScreen5
        '
        Me.imgScreen5.BackColor = System.Drawing.Color.Transparent
        Me.imgScreen5.BorderColor = System.Drawing.Color.DarkGray
        Me.imgScreen5.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.CheckBox
        Me.imgScreen5.Checked = False
        Me.imgScreen5.FocusedColor = System.Drawing.Color.Empty
        Me.imgScreen5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgScreen5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgScreen5.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgScreen5.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgScreen5.ImageDefault = CType(resources.GetObject("imgScreen5.ImageDefault"), System.Drawing.Image)
        Me.imgScreen5.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgScreen5.ImagePressed = CType(resources.GetObject("imgScreen5.ImagePressed"), System.Drawing.Image)
        Me.imgScreen5.Location = New System.Drawing.Point(133, 63)
        Me.imgScreen5.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgScreen5.Name = "imgScreen5"
        Me.imgScreen5.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgScreen5.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgScreen5.Size = New System.Drawing.Size(99, 22)
        Me.imgScreen5.TabIndex = 20
        Me.imgScreen5.Tag = "4"
        Me.imgScreen5.TextDefault = "Five Readings"
        Me.imgScreen5.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgScreen5.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgScreen4
        '
        Me.imgScreen4.BackColor = System.Drawing.Color.Transparent
        Me.imgScreen4.BorderColor = System.Drawing.Color.DarkGray
        Me.imgScreen4.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.CheckBox
        Me.imgScreen4.Checked = False
        Me.imgScreen4.FocusedColor = System.Drawing.Color.Empty
        Me.imgScreen4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgScreen4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgScreen4.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgScreen4.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgScreen4.ImageDefault = CType(resources.GetObject("imgScreen4.ImageDefault"), System.Drawing.Image)
        Me.imgScreen4.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgScreen4.ImagePressed = CType(resources.GetObject("imgScreen4.ImagePressed"), System.Drawing.Image)
        Me.imgScreen4.Location = New System.Drawing.Point(134, 24)
        Me.imgScreen4.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgScreen4.Name = "imgScreen4"
        Me.imgScreen4.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgScreen4.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgScreen4.Size = New System.Drawing.Size(99, 22)
        Me.imgScreen4.TabIndex = 19
        Me.imgScreen4.Tag = "3"
        Me.imgScreen4.TextDefault = "Four Readings"
        Me.imgScreen4.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgScreen4.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label59.Location = New System.Drawing.Point(66, 3)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(107, 15)
        Me.Label59.Text = "Select Screen"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgScreen3
        '
        Me.imgScreen3.BackColor = System.Drawing.Color.Transparent
        Me.imgScreen3.BorderColor = System.Drawing.Color.DarkGray
        Me.imgScreen3.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.CheckBox
        Me.imgScreen3.Checked = False
        Me.imgScreen3.FocusedColor = System.Drawing.Color.Empty
        Me.imgScreen3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgScreen3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgScreen3.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgScreen3.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgScreen3.ImageDefault = CType(resources.GetObject("imgScreen3.ImageDefault"), System.Drawing.Image)
        Me.imgScreen3.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgScreen3.ImagePressed = CType(resources.GetObject("imgScreen3.ImagePressed"), System.Drawing.Image)
        Me.imgScreen3.Location = New System.Drawing.Point(6, 104)
        Me.imgScreen3.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgScreen3.Name = "imgScreen3"
        Me.imgScreen3.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgScreen3.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgScreen3.Size = New System.Drawing.Size(99, 22)
        Me.imgScreen3.TabIndex = 18
        Me.imgScreen3.Tag = "2"
        Me.imgScreen3.TextDefault = "Three Readings"
        Me.imgScreen3.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgScreen3.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgScreen2
        '
        Me.imgScreen2.BackColor = System.Drawing.Color.Transparent
        Me.imgScreen2.BorderColor = System.Drawing.Color.DarkGray
        Me.imgScreen2.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.CheckBox
        Me.imgScreen2.Checked = False
        Me.imgScreen2.FocusedColor = System.Drawing.Color.Empty
        Me.imgScreen2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgScreen2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgScreen2.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgScreen2.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgScreen2.ImageDefault = CType(resources.GetObject("imgScreen2.ImageDefault"), System.Drawing.Image)
        Me.imgScreen2.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgScreen2.ImagePressed = CType(resources.GetObject("imgScreen2.ImagePressed"), System.Drawing.Image)
        Me.imgScreen2.Location = New System.Drawing.Point(8, 63)
        Me.imgScreen2.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgScreen2.Name = "imgScreen2"
        Me.imgScreen2.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgScreen2.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgScreen2.Size = New System.Drawing.Size(99, 22)
        Me.imgScreen2.TabIndex = 17
        Me.imgScreen2.Tag = "1"
        Me.imgScreen2.TextDefault = "Two Readings"
        Me.imgScreen2.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgScreen2.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgScreen1
        '
        Me.imgScreen1.BackColor = System.Drawing.Color.Transparent
        Me.imgScreen1.BorderColor = System.Drawing.Color.DarkGray
        Me.imgScreen1.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.CheckBox
        Me.imgScreen1.Checked = False
        Me.imgScreen1.FocusedColor = System.Drawing.Color.Empty
        Me.imgScreen1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgScreen1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgScreen1.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgScreen1.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgScreen1.ImageDefault = CType(resources.GetObject("imgScreen1.ImageDefault"), System.Drawing.Image)
        Me.imgScreen1.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgScreen1.ImagePressed = CType(resources.GetObject("imgScreen1.ImagePressed"), System.Drawing.Image)
        Me.imgScreen1.Location = New System.Drawing.Point(8, 24)
        Me.imgScreen1.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgScreen1.Name = "imgScreen1"
        Me.imgScreen1.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgScreen1.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgScreen1.Size = New System.Drawing.Size(99, 22)
        Me.imgScreen1.TabIndex = 16
        Me.imgScreen1.Tag = "0"
        Me.imgScreen1.TextDefault = "One Reading"
        Me.imgScreen1.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgScreen1.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlLoadConfig
        '
        Me.pnlLoadConfig.Controls.Add(Me.chkAllowLoadModify)
        Me.pnlLoadConfig.Controls.Add(Me.imgLoadOK)
        Me.pnlLoadConfig.Controls.Add(Me.lblCombinedLoad)
        Me.pnlLoadConfig.Controls.Add(Me.Label47)
        Me.pnlLoadConfig.Controls.Add(Me.Label48)
        Me.pnlLoadConfig.Controls.Add(Me.Label49)
        Me.pnlLoadConfig.Controls.Add(Me.imgExtLoad)
        Me.pnlLoadConfig.Controls.Add(Me.imgIntLoad)
        Me.pnlLoadConfig.Controls.Add(Me.Label50)
        Me.pnlLoadConfig.Controls.Add(Me.Label51)
        Me.pnlLoadConfig.Controls.Add(Me.optIntExt)
        Me.pnlLoadConfig.Controls.Add(Me.optExternal)
        Me.pnlLoadConfig.Controls.Add(Me.optInternal)
        Me.pnlLoadConfig.Controls.Add(Me.Label52)
        Me.pnlLoadConfig.Location = New System.Drawing.Point(10, 53)
        Me.pnlLoadConfig.Name = "pnlLoadConfig"
        Me.pnlLoadConfig.Size = New System.Drawing.Size(243, 156)
        Me.pnlLoadConfig.Visible = False
        '
        'chkAllowLoadModify
        '
        Me.chkAllowLoadModify.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkAllowLoadModify.Location = New System.Drawing.Point(17, 130)
        Me.chkAllowLoadModify.Name = "chkAllowLoadModify"
        Me.chkAllowLoadModify.Size = New System.Drawing.Size(209, 19)
        Me.chkAllowLoadModify.TabIndex = 71
        Me.chkAllowLoadModify.Text = "Allow Operator to modify load"
        '
        'imgLoadOK
        '
        Me.imgLoadOK.AutoTransparent = False
        Me.imgLoadOK.BackColor = System.Drawing.Color.Transparent
        Me.imgLoadOK.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLoadOK.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.CheckBox
        Me.imgLoadOK.Checked = False
        Me.imgLoadOK.FocusedColor = System.Drawing.Color.Empty
        Me.imgLoadOK.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoadOK.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgLoadOK.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgLoadOK.ImageDefault = CType(resources.GetObject("imgLoadOK.ImageDefault"), System.Drawing.Image)
        Me.imgLoadOK.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoadOK.ImagePressed = CType(resources.GetObject("imgLoadOK.ImagePressed"), System.Drawing.Image)
        Me.imgLoadOK.Location = New System.Drawing.Point(216, 5)
        Me.imgLoadOK.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoadOK.Name = "imgLoadOK"
        Me.imgLoadOK.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgLoadOK.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgLoadOK.Size = New System.Drawing.Size(21, 21)
        Me.imgLoadOK.TabIndex = 63
        Me.imgLoadOK.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoadOK.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'lblCombinedLoad
        '
        Me.lblCombinedLoad.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.lblCombinedLoad.Location = New System.Drawing.Point(7, 109)
        Me.lblCombinedLoad.Name = "lblCombinedLoad"
        Me.lblCombinedLoad.Size = New System.Drawing.Size(59, 18)
        Me.lblCombinedLoad.Text = "200"
        Me.lblCombinedLoad.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label47.Location = New System.Drawing.Point(74, 109)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(73, 18)
        Me.Label47.Text = "Total Load"
    End Sub

End Class
