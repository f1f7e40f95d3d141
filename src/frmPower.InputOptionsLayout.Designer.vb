Partial Public Class frmPower
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPower))
        '
        'imgMeas13
        '
        Me.imgMeas13.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeas13.Name = "imgMeas13"
        Me.imgMeas13.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgMeas13.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgMeas13.Size = New System.Drawing.Size(99, 22)
        Me.imgMeas13.TabIndex = 19
        Me.imgMeas13.Tag = "12"
        Me.imgMeas13.TextDefault = "% Duty Cycle"
        Me.imgMeas13.TextLocation = New Point(-1, -1)
        Me.imgMeas13.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMeas12
        '
        Me.imgMeas12.BackColor = System.Drawing.Color.Transparent
        Me.imgMeas12.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeas12.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Glass
        Me.imgMeas12.Checked = False
        Me.imgMeas12.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeas12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeas12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeas12.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas12.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas12.ImageDefault = CType(resources.GetObject("imgMeas12.ImageDefault"), System.Drawing.Image)
        Me.imgMeas12.ImageLocation = New Point(-1, -1)
        Me.imgMeas12.ImagePressed = CType(resources.GetObject("imgMeas12.ImagePressed"), System.Drawing.Image)
        Me.imgMeas12.Location = New System.Drawing.Point(133, 105)
        Me.imgMeas12.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeas12.Name = "imgMeas12"
        Me.imgMeas12.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgMeas12.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgMeas12.Size = New System.Drawing.Size(99, 22)
        Me.imgMeas12.TabIndex = 18
        Me.imgMeas12.Tag = "11"
        Me.imgMeas12.TextDefault = "Time Cycle"
        Me.imgMeas12.TextLocation = New Point(-1, -1)
        Me.imgMeas12.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMeas11
        '
        Me.imgMeas11.BackColor = System.Drawing.Color.Transparent
        Me.imgMeas11.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeas11.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Glass
        Me.imgMeas11.Checked = False
        Me.imgMeas11.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeas11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeas11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeas11.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas11.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas11.ImageDefault = CType(resources.GetObject("imgMeas11.ImageDefault"), System.Drawing.Image)
        Me.imgMeas11.ImageLocation = New Point(-1, -1)
        Me.imgMeas11.ImagePressed = CType(resources.GetObject("imgMeas11.ImagePressed"), System.Drawing.Image)
        Me.imgMeas11.Location = New System.Drawing.Point(133, 79)
        Me.imgMeas11.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeas11.Name = "imgMeas11"
        Me.imgMeas11.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgMeas11.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgMeas11.Size = New System.Drawing.Size(99, 22)
        Me.imgMeas11.TabIndex = 17
        Me.imgMeas11.Tag = "10"
        Me.imgMeas11.TextDefault = "Time-Off"
        Me.imgMeas11.TextLocation = New Point(-1, -1)
        Me.imgMeas11.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMeas10
        '
        Me.imgMeas10.BackColor = System.Drawing.Color.Transparent
        Me.imgMeas10.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeas10.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Glass
        Me.imgMeas10.Checked = False
        Me.imgMeas10.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeas10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeas10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeas10.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas10.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas10.ImageDefault = CType(resources.GetObject("imgMeas10.ImageDefault"), System.Drawing.Image)
        Me.imgMeas10.ImageLocation = New Point(-1, -1)
        Me.imgMeas10.ImagePressed = CType(resources.GetObject("imgMeas10.ImagePressed"), System.Drawing.Image)
        Me.imgMeas10.Location = New System.Drawing.Point(133, 52)
        Me.imgMeas10.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeas10.Name = "imgMeas10"
        Me.imgMeas10.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgMeas10.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgMeas10.Size = New System.Drawing.Size(99, 22)
        Me.imgMeas10.TabIndex = 16
        Me.imgMeas10.Tag = "9"
        Me.imgMeas10.TextDefault = "Time-On"
        Me.imgMeas10.TextLocation = New Point(-1, -1)
        Me.imgMeas10.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMeas9
        '
        Me.imgMeas9.BackColor = System.Drawing.Color.Transparent
        Me.imgMeas9.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeas9.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Glass
        Me.imgMeas9.Checked = False
        Me.imgMeas9.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeas9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeas9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeas9.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas9.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas9.ImageDefault = CType(resources.GetObject("imgMeas9.ImageDefault"), System.Drawing.Image)
        Me.imgMeas9.ImageLocation = New Point(-1, -1)
        Me.imgMeas9.ImagePressed = CType(resources.GetObject("imgMeas9.ImagePressed"), System.Drawing.Image)
        Me.imgMeas9.Location = New System.Drawing.Point(133, 25)
        Me.imgMeas9.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeas9.Name = "imgMeas9"
        Me.imgMeas9.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgMeas9.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgMeas9.Size = New System.Drawing.Size(99, 22)
        Me.imgMeas9.TabIndex = 15
        Me.imgMeas9.Tag = "8"
        Me.imgMeas9.TextDefault = "kHz"
        Me.imgMeas9.TextLocation = New Point(-1, -1)
        Me.imgMeas9.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMeas8
        '
        Me.imgMeas8.BackColor = System.Drawing.Color.Transparent
        Me.imgMeas8.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeas8.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Glass
        Me.imgMeas8.Checked = False
        Me.imgMeas8.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeas8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeas8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeas8.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas8.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas8.ImageDefault = CType(resources.GetObject("imgMeas8.ImageDefault"), System.Drawing.Image)
        Me.imgMeas8.ImageLocation = New Point(-1, -1)
        Me.imgMeas8.ImagePressed = CType(resources.GetObject("imgMeas8.ImagePressed"), System.Drawing.Image)
        Me.imgMeas8.Location = New System.Drawing.Point(6, 212)
        Me.imgMeas8.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeas8.Name = "imgMeas8"
        Me.imgMeas8.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgMeas8.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgMeas8.Size = New System.Drawing.Size(99, 22)
        Me.imgMeas8.TabIndex = 14
        Me.imgMeas8.Tag = "7"
        Me.imgMeas8.TextDefault = "Crest Factor"
        Me.imgMeas8.TextLocation = New Point(-1, -1)
        Me.imgMeas8.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMeas7
        '
        Me.imgMeas7.BackColor = System.Drawing.Color.Transparent
        Me.imgMeas7.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeas7.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Glass
        Me.imgMeas7.Checked = False
        Me.imgMeas7.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeas7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeas7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeas7.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas7.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas7.ImageDefault = CType(resources.GetObject("imgMeas7.ImageDefault"), System.Drawing.Image)
        Me.imgMeas7.ImageLocation = New Point(-1, -1)
        Me.imgMeas7.ImagePressed = CType(resources.GetObject("imgMeas7.ImagePressed"), System.Drawing.Image)
        Me.imgMeas7.Location = New System.Drawing.Point(6, 185)
        Me.imgMeas7.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeas7.Name = "imgMeas7"
        Me.imgMeas7.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgMeas7.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgMeas7.Size = New System.Drawing.Size(99, 22)
        Me.imgMeas7.TabIndex = 13
        Me.imgMeas7.Tag = "6"
        Me.imgMeas7.TextDefault = "mV Pk+"
        Me.imgMeas7.TextLocation = New Point(-1, -1)
        Me.imgMeas7.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(16, 3)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(222, 19)
        Me.Label9.Text = "Select Measurement to Display"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgMeas6
        '
        Me.imgMeas6.BackColor = System.Drawing.Color.Transparent
        Me.imgMeas6.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeas6.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Glass
        Me.imgMeas6.Checked = False
        Me.imgMeas6.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeas6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeas6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeas6.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas6.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas6.ImageDefault = CType(resources.GetObject("imgMeas6.ImageDefault"), System.Drawing.Image)
        Me.imgMeas6.ImageLocation = New Point(-1, -1)
        Me.imgMeas6.ImagePressed = CType(resources.GetObject("imgMeas6.ImagePressed"), System.Drawing.Image)
        Me.imgMeas6.Location = New System.Drawing.Point(6, 159)
        Me.imgMeas6.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeas6.Name = "imgMeas6"
        Me.imgMeas6.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgMeas6.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgMeas6.Size = New System.Drawing.Size(99, 22)
        Me.imgMeas6.TabIndex = 11
        Me.imgMeas6.Tag = "5"
        Me.imgMeas6.TextDefault = "mV P/P-P"
        Me.imgMeas6.TextLocation = New Point(-1, -1)
        Me.imgMeas6.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMeas5
        '
        Me.imgMeas5.BackColor = System.Drawing.Color.Transparent
        Me.imgMeas5.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeas5.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Glass
        Me.imgMeas5.Checked = False
        Me.imgMeas5.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeas5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeas5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeas5.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas5.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas5.ImageDefault = CType(resources.GetObject("imgMeas5.ImageDefault"), System.Drawing.Image)
        Me.imgMeas5.ImageLocation = New Point(-1, -1)
        Me.imgMeas5.ImagePressed = CType(resources.GetObject("imgMeas5.ImagePressed"), System.Drawing.Image)
        Me.imgMeas5.Location = New System.Drawing.Point(6, 132)
        Me.imgMeas5.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeas5.Name = "imgMeas5"
        Me.imgMeas5.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgMeas5.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgMeas5.Size = New System.Drawing.Size(99, 22)
        Me.imgMeas5.TabIndex = 10
        Me.imgMeas5.Tag = "4"
        Me.imgMeas5.TextDefault = "mV P-P"
        Me.imgMeas5.TextLocation = New Point(-1, -1)
        Me.imgMeas5.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMeas4
        '
        Me.imgMeas4.BackColor = System.Drawing.Color.Transparent
        Me.imgMeas4.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeas4.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Glass
        Me.imgMeas4.Checked = False
        Me.imgMeas4.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeas4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeas4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeas4.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas4.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas4.ImageDefault = CType(resources.GetObject("imgMeas4.ImageDefault"), System.Drawing.Image)
        Me.imgMeas4.ImageLocation = New Point(-1, -1)
        Me.imgMeas4.ImagePressed = CType(resources.GetObject("imgMeas4.ImagePressed"), System.Drawing.Image)
        Me.imgMeas4.Location = New System.Drawing.Point(6, 105)
        Me.imgMeas4.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeas4.Name = "imgMeas4"
        Me.imgMeas4.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgMeas4.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgMeas4.Size = New System.Drawing.Size(99, 22)
        Me.imgMeas4.TabIndex = 9
        Me.imgMeas4.Tag = "3"
        Me.imgMeas4.TextDefault = "mV Peak"
        Me.imgMeas4.TextLocation = New Point(-1, -1)
        Me.imgMeas4.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMeas3
        '
        Me.imgMeas3.BackColor = System.Drawing.Color.Transparent
        Me.imgMeas3.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeas3.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Glass
        Me.imgMeas3.Checked = False
        Me.imgMeas3.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeas3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeas3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeas3.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas3.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas3.ImageDefault = CType(resources.GetObject("imgMeas3.ImageDefault"), System.Drawing.Image)
        Me.imgMeas3.ImageLocation = New Point(-1, -1)
        Me.imgMeas3.ImagePressed = CType(resources.GetObject("imgMeas3.ImagePressed"), System.Drawing.Image)
        Me.imgMeas3.Location = New System.Drawing.Point(6, 79)
        Me.imgMeas3.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeas3.Name = "imgMeas3"
        Me.imgMeas3.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgMeas3.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgMeas3.Size = New System.Drawing.Size(99, 22)
        Me.imgMeas3.TabIndex = 8
        Me.imgMeas3.Tag = "2"
        Me.imgMeas3.TextDefault = "Watts RMS"
        Me.imgMeas3.TextLocation = New Point(-1, -1)
        Me.imgMeas3.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMeas2
        '
        Me.imgMeas2.BackColor = System.Drawing.Color.Transparent
        Me.imgMeas2.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeas2.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Glass
        Me.imgMeas2.Checked = False
        Me.imgMeas2.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeas2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeas2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeas2.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas2.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas2.ImageDefault = CType(resources.GetObject("imgMeas2.ImageDefault"), System.Drawing.Image)
        Me.imgMeas2.ImageLocation = New Point(-1, -1)
        Me.imgMeas2.ImagePressed = CType(resources.GetObject("imgMeas2.ImagePressed"), System.Drawing.Image)
        Me.imgMeas2.Location = New System.Drawing.Point(6, 52)
        Me.imgMeas2.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeas2.Name = "imgMeas2"
        Me.imgMeas2.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgMeas2.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgMeas2.Size = New System.Drawing.Size(99, 22)
        Me.imgMeas2.TabIndex = 7
        Me.imgMeas2.Tag = "1"
        Me.imgMeas2.TextDefault = "mA RMS"
        Me.imgMeas2.TextLocation = New Point(-1, -1)
        Me.imgMeas2.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMeas1
        '
        Me.imgMeas1.BackColor = System.Drawing.Color.Transparent
        Me.imgMeas1.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeas1.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Glass
        Me.imgMeas1.Checked = False
        Me.imgMeas1.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeas1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeas1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeas1.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas1.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas1.ImageDefault = CType(resources.GetObject("imgMeas1.ImageDefault"), System.Drawing.Image)
        Me.imgMeas1.ImageLocation = New Point(-1, -1)
        Me.imgMeas1.ImagePressed = CType(resources.GetObject("imgMeas1.ImagePressed"), System.Drawing.Image)
        Me.imgMeas1.Location = New System.Drawing.Point(6, 25)
        Me.imgMeas1.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeas1.Name = "imgMeas1"
        Me.imgMeas1.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgMeas1.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgMeas1.Size = New System.Drawing.Size(99, 22)
        Me.imgMeas1.TabIndex = 6
        Me.imgMeas1.Tag = "0"
        Me.imgMeas1.TextDefault = "mV RMS"
        Me.imgMeas1.TextLocation = New Point(-1, -1)
        Me.imgMeas1.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgLoad
        '
        Me.imgLoad.AutoTransparent = False
        Me.imgLoad.BackColor = System.Drawing.Color.Transparent
        Me.imgLoad.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLoad.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.HotTrack
        Me.imgLoad.Checked = False
        Me.imgLoad.FocusedColor = System.Drawing.Color.Empty
        Me.imgLoad.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoad.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgLoad.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgLoad.ImageDefault = CType(resources.GetObject("imgLoad.ImageDefault"), System.Drawing.Image)
        Me.imgLoad.ImageLocation = New Point(-1, -1)
        Me.imgLoad.ImagePressed = CType(resources.GetObject("imgLoad.ImagePressed"), System.Drawing.Image)
        Me.imgLoad.Location = New System.Drawing.Point(251, 209)
        Me.imgLoad.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoad.Name = "imgLoad"
        Me.imgLoad.PressedBackColor = System.Drawing.Color.Empty
        Me.imgLoad.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgLoad.Size = New System.Drawing.Size(68, 32)
        Me.imgLoad.TabIndex = 52
        Me.imgLoad.TextDefault = "200"
        Me.imgLoad.TextLocation = New Point(-1, 3)
        Me.imgLoad.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHold
        '
        Me.imgHold.AutoTransparent = False
        Me.imgHold.BackColor = System.Drawing.Color.Transparent
        Me.imgHold.BorderColor = System.Drawing.Color.DarkGray
        Me.imgHold.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.HotTrack
        Me.imgHold.Checked = False
        Me.imgHold.FocusedColor = System.Drawing.Color.Empty
        Me.imgHold.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.imgHold.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHold.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHold.ImageDefault = CType(resources.GetObject("imgHold.ImageDefault"), System.Drawing.Image)
        Me.imgHold.ImageLocation = New Point(-1, -1)
        Me.imgHold.ImagePressed = CType(resources.GetObject("imgHold.ImagePressed"), System.Drawing.Image)
        Me.imgHold.Location = New System.Drawing.Point(37, 1)
        Me.imgHold.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHold.Name = "imgHold"
        Me.imgHold.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHold.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHold.Size = New System.Drawing.Size(68, 32)
        Me.imgHold.TabIndex = 86
        Me.imgHold.TextDefault = "HOLD"
        Me.imgHold.TextLocation = New Point(-1, 8)
        Me.imgHold.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlFilterSpeed
        '
        Me.pnlFilterSpeed.Controls.Add(Me.Label1)
        Me.pnlFilterSpeed.Controls.Add(Me.imgFilterSlow)
        Me.pnlFilterSpeed.Controls.Add(Me.imgFilterMedium)
        Me.pnlFilterSpeed.Controls.Add(Me.imgFilterFast)
        Me.pnlFilterSpeed.Location = New System.Drawing.Point(407, 257)
        Me.pnlFilterSpeed.Name = "pnlFilterSpeed"
        Me.pnlFilterSpeed.Size = New System.Drawing.Size(117, 119)
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(5, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 15)
        Me.Label1.Text = "Averaging Rate"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgFilterSlow
        '
        Me.imgFilterSlow.BackColor = System.Drawing.Color.Transparent
        Me.imgFilterSlow.BorderColor = System.Drawing.Color.DarkGray
        Me.imgFilterSlow.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Glass
        Me.imgFilterSlow.Checked = False
        Me.imgFilterSlow.FocusedColor = System.Drawing.Color.Empty
        Me.imgFilterSlow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgFilterSlow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgFilterSlow.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgFilterSlow.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgFilterSlow.ImageDefault = CType(resources.GetObject("imgFilterSlow.ImageDefault"), System.Drawing.Image)
        Me.imgFilterSlow.ImageLocation = New Point(-1, -1)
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
        Me.imgFilterSlow.TextLocation = New Point(-1, -1)
        Me.imgFilterSlow.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgFilterMedium
        '
        Me.imgFilterMedium.BackColor = System.Drawing.Color.Transparent
        Me.imgFilterMedium.BorderColor = System.Drawing.Color.DarkGray
        Me.imgFilterMedium.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Glass
        Me.imgFilterMedium.Checked = False
        Me.imgFilterMedium.FocusedColor = System.Drawing.Color.Empty
        Me.imgFilterMedium.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgFilterMedium.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgFilterMedium.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgFilterMedium.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgFilterMedium.ImageDefault = CType(resources.GetObject("imgFilterMedium.ImageDefault"), System.Drawing.Image)
        Me.imgFilterMedium.ImageLocation = New Point(-1, -1)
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
        Me.imgFilterMedium.TextLocation = New Point(-1, -1)
        Me.imgFilterMedium.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgFilterFast
        '
        Me.imgFilterFast.BackColor = System.Drawing.Color.Transparent
        Me.imgFilterFast.BorderColor = System.Drawing.Color.DarkGray
        Me.imgFilterFast.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Glass
        Me.imgFilterFast.Checked = False
        Me.imgFilterFast.FocusedColor = System.Drawing.Color.Empty
        Me.imgFilterFast.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgFilterFast.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgFilterFast.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgFilterFast.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgFilterFast.ImageDefault = CType(resources.GetObject("imgFilterFast.ImageDefault"), System.Drawing.Image)
        Me.imgFilterFast.ImageLocation = New Point(-1, -1)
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
        Me.imgFilterFast.TextLocation = New Point(-1, -1)
        Me.imgFilterFast.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlInputRange
        '
        Me.pnlInputRange.Controls.Add(Me.Label11)
        Me.pnlInputRange.Controls.Add(Me.imgInput100)
        Me.pnlInputRange.Controls.Add(Me.imgInput1000)
        Me.pnlInputRange.Controls.Add(Me.imgInputAuto)
        Me.pnlInputRange.Location = New System.Drawing.Point(270, 378)
        Me.pnlInputRange.Name = "pnlInputRange"
        Me.pnlInputRange.Size = New System.Drawing.Size(117, 119)
        Me.pnlInputRange.Visible = False
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.Location = New System.Drawing.Point(3, 6)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(110, 15)
        Me.Label11.Text = "Select Input Range"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgInput100
        '
        Me.imgInput100.BackColor = System.Drawing.Color.Transparent
        Me.imgInput100.BorderColor = System.Drawing.Color.DarkGray
        Me.imgInput100.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Glass
        Me.imgInput100.Checked = False
        Me.imgInput100.FocusedColor = System.Drawing.Color.Empty
        Me.imgInput100.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgInput100.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgInput100.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgInput100.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgInput100.ImageDefault = CType(resources.GetObject("imgInput100.ImageDefault"), System.Drawing.Image)
        Me.imgInput100.ImageLocation = New Point(-1, -1)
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
        Me.imgInput100.TextLocation = New Point(-1, -1)
        Me.imgInput100.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgInput1000
        '
        Me.imgInput1000.BackColor = System.Drawing.Color.Transparent
        Me.imgInput1000.BorderColor = System.Drawing.Color.DarkGray
        Me.imgInput1000.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Glass
        Me.imgInput1000.Checked = False
        Me.imgInput1000.FocusedColor = System.Drawing.Color.Empty
        Me.imgInput1000.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgInput1000.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgInput1000.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgInput1000.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgInput1000.ImageDefault = CType(resources.GetObject("imgInput1000.ImageDefault"), System.Drawing.Image)
        Me.imgInput1000.ImageLocation = New Point(-1, -1)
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
        Me.imgInput1000.TextLocation = New Point(-1, -1)
        Me.imgInput1000.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgInputAuto
        '
        Me.imgInputAuto.BackColor = System.Drawing.Color.Transparent
        Me.imgInputAuto.BorderColor = System.Drawing.Color.DarkGray
        Me.imgInputAuto.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Glass
        Me.imgInputAuto.Checked = False
        Me.imgInputAuto.FocusedColor = System.Drawing.Color.Empty
        Me.imgInputAuto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgInputAuto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgInputAuto.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgInputAuto.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgInputAuto.ImageDefault = CType(resources.GetObject("imgInputAuto.ImageDefault"), System.Drawing.Image)
        Me.imgInputAuto.ImageLocation = New Point(-1, -1)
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
        Me.imgInputAuto.TextLocation = New Point(-1, -1)
        Me.imgInputAuto.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlInputMode
        '
        Me.pnlInputMode.Controls.Add(Me.Label13)
        Me.pnlInputMode.Controls.Add(Me.imgModeContinuous)
        Me.pnlInputMode.Controls.Add(Me.imgModePulsed)
        Me.pnlInputMode.Controls.Add(Me.imgModeAuto)
        Me.pnlInputMode.Location = New System.Drawing.Point(270, 257)
        Me.pnlInputMode.Name = "pnlInputMode"
        Me.pnlInputMode.Size = New System.Drawing.Size(117, 98)
        Me.pnlInputMode.Visible = False
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.Location = New System.Drawing.Point(4, 6)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(109, 15)
        Me.Label13.Text = "Select Input Mode"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgModeContinuous
        '
        Me.imgModeContinuous.BackColor = System.Drawing.Color.Transparent
        Me.imgModeContinuous.BorderColor = System.Drawing.Color.DarkGray
        Me.imgModeContinuous.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Glass
        Me.imgModeContinuous.Checked = False
        Me.imgModeContinuous.FocusedColor = System.Drawing.Color.Empty
        Me.imgModeContinuous.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgModeContinuous.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgModeContinuous.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgModeContinuous.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgModeContinuous.ImageDefault = CType(resources.GetObject("imgModeContinuous.ImageDefault"), System.Drawing.Image)
        Me.imgModeContinuous.ImageLocation = New Point(-1, -1)
        Me.imgModeContinuous.ImagePressed = CType(resources.GetObject("imgModeContinuous.ImagePressed"), System.Drawing.Image)
        Me.imgModeContinuous.Location = New System.Drawing.Point(10, 65)
        Me.imgModeContinuous.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgModeContinuous.Name = "imgModeContinuous"
        Me.imgModeContinuous.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgModeContinuous.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgModeContinuous.Size = New System.Drawing.Size(99, 22)
        Me.imgModeContinuous.TabIndex = 18
        Me.imgModeContinuous.Tag = "0"
        Me.imgModeContinuous.TextDefault = "CONTINUOUS"
        Me.imgModeContinuous.TextLocation = New Point(-1, -1)
        Me.imgModeContinuous.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgModePulsed
        '
        Me.imgModePulsed.BackColor = System.Drawing.Color.Transparent
        Me.imgModePulsed.BorderColor = System.Drawing.Color.DarkGray
        Me.imgModePulsed.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Glass
        Me.imgModePulsed.Checked = False
        Me.imgModePulsed.FocusedColor = System.Drawing.Color.Empty
        Me.imgModePulsed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgModePulsed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    End Sub

End Class
