Partial Class frmKeypadDialog
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKeypadDialog))
        Me.lblKeyPad = New System.Windows.Forms.Label
        Me.txtKeyPad = New System.Windows.Forms.TextBox
        Me.ImageButton1 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton2 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton3 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton4 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton5 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton6 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton7 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton8 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton9 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton10 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton11 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton12 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton13 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton14 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton15 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton16 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton17 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton18 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton19 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton20 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton21 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton22 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton23 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton24 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton25 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton26 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgNumPadCancel = New Resco.Controls.OutlookControls.ImageButton
        Me.imgNumPadClear = New Resco.Controls.OutlookControls.ImageButton
        Me.imgNumPadEnter = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton27 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton28 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton29 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton30 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton31 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton32 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton33 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton34 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton35 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton36 = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlCaps = New System.Windows.Forms.Panel
        Me.imgShiftUnderscore = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlLowerCase = New System.Windows.Forms.Panel
        Me.imgBackSlash = New Resco.Controls.OutlookControls.ImageButton
        Me.imgUnderScore = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton37 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton38 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton39 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton40 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton41 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton42 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton43 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton44 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton45 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton46 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton47 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton48 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton49 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton50 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton51 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton52 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton53 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton54 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton55 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton56 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton57 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton58 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton59 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton60 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton61 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton62 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton63 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton64 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton65 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton66 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton67 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton68 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton69 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton70 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton71 = New Resco.Controls.OutlookControls.ImageButton
        Me.ImageButton72 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgShift = New Resco.Controls.OutlookControls.ImageButton
        Me.imgCapsLock = New Resco.Controls.OutlookControls.ImageButton
        Me.imgBackSpace = New Resco.Controls.OutlookControls.ImageButton
        Me.imgDelete = New Resco.Controls.OutlookControls.ImageButton
        Me.imgRightArrow = New Resco.Controls.OutlookControls.ImageButton
        Me.imgLeftArrow = New Resco.Controls.OutlookControls.ImageButton
        Me.imgSpace = New Resco.Controls.OutlookControls.ImageButton
        Me.cboNetworkPath = New System.Windows.Forms.ComboBox
        Me.txtNetworkPath = New System.Windows.Forms.TextBox
        Me.pnlCaps.SuspendLayout()
        Me.pnlLowerCase.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblKeyPad
        '
        Me.lblKeyPad.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblKeyPad.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblKeyPad.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblKeyPad.Location = New System.Drawing.Point(0, 0)
        Me.lblKeyPad.Name = "lblKeyPad"
        Me.lblKeyPad.Size = New System.Drawing.Size(320, 20)
        Me.lblKeyPad.Text = "Header for Describing Text Entry"
        '
        'txtKeyPad
        '
        Me.txtKeyPad.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.txtKeyPad.Location = New System.Drawing.Point(3, 22)
        Me.txtKeyPad.Name = "txtKeyPad"
        Me.txtKeyPad.Size = New System.Drawing.Size(314, 25)
        Me.txtKeyPad.TabIndex = 2
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton1.ButtonStyle = CType(0, Resco.Controls.OutlookControls.ImageButton.ButtonType)
        Me.ImageButton1.Checked = False
        Me.ImageButton1.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton1.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton1.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton1.ImageDefault = CType(resources.GetObject("ImageButton1.ImageDefault"), System.Drawing.Image)
        Me.ImageButton1.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton1.ImagePressed = CType(resources.GetObject("ImageButton1.ImagePressed"), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(3, 34)
        Me.ImageButton1.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton1.Name = "ImageButton1"
        Me.ImageButton1.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton1.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton1.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton1.TabIndex = 17
        Me.ImageButton1.Tag = ""
        Me.ImageButton1.TextDefault = "Q"
        Me.ImageButton1.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton1.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton2
        '
        Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton2.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton2.ButtonStyle = CType(0, Resco.Controls.OutlookControls.ImageButton.ButtonType)
        Me.ImageButton2.Checked = False
        Me.ImageButton2.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton2.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton2.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton2.ImageDefault = CType(resources.GetObject("ImageButton2.ImageDefault"), System.Drawing.Image)
        Me.ImageButton2.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton2.ImagePressed = CType(resources.GetObject("ImageButton2.ImagePressed"), System.Drawing.Image)
        Me.ImageButton2.Location = New System.Drawing.Point(35, 34)
        Me.ImageButton2.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton2.Name = "ImageButton2"
        Me.ImageButton2.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton2.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton2.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton2.TabIndex = 18
        Me.ImageButton2.Tag = "1"
        Me.ImageButton2.TextDefault = "W"
        Me.ImageButton2.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton2.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton3
        '
        Me.ImageButton3.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton3.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton3.ButtonStyle = CType(0, Resco.Controls.OutlookControls.ImageButton.ButtonType)
        Me.ImageButton3.Checked = False
        Me.ImageButton3.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton3.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton3.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton3.ImageDefault = CType(resources.GetObject("ImageButton3.ImageDefault"), System.Drawing.Image)
        Me.ImageButton3.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton3.ImagePressed = CType(resources.GetObject("ImageButton3.ImagePressed"), System.Drawing.Image)
        Me.ImageButton3.Location = New System.Drawing.Point(67, 34)
        Me.ImageButton3.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton3.Name = "ImageButton3"
        Me.ImageButton3.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton3.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton3.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton3.TabIndex = 19
        Me.ImageButton3.Tag = "1"
        Me.ImageButton3.TextDefault = "E"
        Me.ImageButton3.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton3.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton4
        '
        Me.ImageButton4.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton4.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton4.ButtonStyle = CType(0, Resco.Controls.OutlookControls.ImageButton.ButtonType)
        Me.ImageButton4.Checked = False
        Me.ImageButton4.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton4.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton4.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton4.ImageDefault = CType(resources.GetObject("ImageButton4.ImageDefault"), System.Drawing.Image)
        Me.ImageButton4.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton4.ImagePressed = CType(resources.GetObject("ImageButton4.ImagePressed"), System.Drawing.Image)
        Me.ImageButton4.Location = New System.Drawing.Point(99, 34)
        Me.ImageButton4.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton4.Name = "ImageButton4"
        Me.ImageButton4.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton4.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton4.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton4.TabIndex = 20
        Me.ImageButton4.Tag = "1"
        Me.ImageButton4.TextDefault = "R"
        Me.ImageButton4.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton4.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton5
        '
        Me.ImageButton5.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton5.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton5.ButtonStyle = CType(0, Resco.Controls.OutlookControls.ImageButton.ButtonType)
        Me.ImageButton5.Checked = False
        Me.ImageButton5.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton5.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton5.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton5.ImageDefault = CType(resources.GetObject("ImageButton5.ImageDefault"), System.Drawing.Image)
        Me.ImageButton5.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton5.ImagePressed = CType(resources.GetObject("ImageButton5.ImagePressed"), System.Drawing.Image)
        Me.ImageButton5.Location = New System.Drawing.Point(131, 34)
        Me.ImageButton5.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton5.Name = "ImageButton5"
        Me.ImageButton5.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton5.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton5.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton5.TabIndex = 21
        Me.ImageButton5.Tag = "1"
        Me.ImageButton5.TextDefault = "T"
        Me.ImageButton5.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton5.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton6
        '
        Me.ImageButton6.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton6.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton6.ButtonStyle = CType(0, Resco.Controls.OutlookControls.ImageButton.ButtonType)
        Me.ImageButton6.Checked = False
        Me.ImageButton6.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton6.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton6.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton6.ImageDefault = CType(resources.GetObject("ImageButton6.ImageDefault"), System.Drawing.Image)
        Me.ImageButton6.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton6.ImagePressed = CType(resources.GetObject("ImageButton6.ImagePressed"), System.Drawing.Image)
        Me.ImageButton6.Location = New System.Drawing.Point(163, 34)
        Me.ImageButton6.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton6.Name = "ImageButton6"
        Me.ImageButton6.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton6.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton6.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton6.TabIndex = 22
        Me.ImageButton6.Tag = "1"
        Me.ImageButton6.TextDefault = "Y"
        Me.ImageButton6.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton6.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton7
        '
        Me.ImageButton7.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton7.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton7.ButtonStyle = CType(0, Resco.Controls.OutlookControls.ImageButton.ButtonType)
        Me.ImageButton7.Checked = False
        Me.ImageButton7.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton7.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton7.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton7.ImageDefault = CType(resources.GetObject("ImageButton7.ImageDefault"), System.Drawing.Image)
        Me.ImageButton7.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton7.ImagePressed = CType(resources.GetObject("ImageButton7.ImagePressed"), System.Drawing.Image)
        Me.ImageButton7.Location = New System.Drawing.Point(195, 34)
        Me.ImageButton7.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton7.Name = "ImageButton7"
        Me.ImageButton7.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton7.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton7.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton7.TabIndex = 23
        Me.ImageButton7.Tag = "1"
        Me.ImageButton7.TextDefault = "U"
        Me.ImageButton7.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton7.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton8
        '
        Me.ImageButton8.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton8.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton8.ButtonStyle = CType(0, Resco.Controls.OutlookControls.ImageButton.ButtonType)
        Me.ImageButton8.Checked = False
        Me.ImageButton8.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton8.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton8.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton8.ImageDefault = CType(resources.GetObject("ImageButton8.ImageDefault"), System.Drawing.Image)
        Me.ImageButton8.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton8.ImagePressed = CType(resources.GetObject("ImageButton8.ImagePressed"), System.Drawing.Image)
        Me.ImageButton8.Location = New System.Drawing.Point(227, 34)
        Me.ImageButton8.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton8.Name = "ImageButton8"
        Me.ImageButton8.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton8.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton8.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton8.TabIndex = 24
        Me.ImageButton8.Tag = "1"
        Me.ImageButton8.TextDefault = "I"
        Me.ImageButton8.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton8.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton9
        '
        Me.ImageButton9.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton9.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton9.ButtonStyle = CType(0, Resco.Controls.OutlookControls.ImageButton.ButtonType)
        Me.ImageButton9.Checked = False
        Me.ImageButton9.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton9.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton9.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton9.ImageDefault = CType(resources.GetObject("ImageButton9.ImageDefault"), System.Drawing.Image)
        Me.ImageButton9.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton9.ImagePressed = CType(resources.GetObject("ImageButton9.ImagePressed"), System.Drawing.Image)
        Me.ImageButton9.Location = New System.Drawing.Point(259, 34)
        Me.ImageButton9.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton9.Name = "ImageButton9"
        Me.ImageButton9.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton9.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton9.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton9.TabIndex = 25
        Me.ImageButton9.Tag = "1"
        Me.ImageButton9.TextDefault = "O"
        Me.ImageButton9.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton9.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton10
        '
        Me.ImageButton10.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton10.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton10.ButtonStyle = CType(0, Resco.Controls.OutlookControls.ImageButton.ButtonType)
        Me.ImageButton10.Checked = False
        Me.ImageButton10.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton10.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton10.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton10.ImageDefault = CType(resources.GetObject("ImageButton10.ImageDefault"), System.Drawing.Image)
        Me.ImageButton10.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton10.ImagePressed = CType(resources.GetObject("ImageButton10.ImagePressed"), System.Drawing.Image)
        Me.ImageButton10.Location = New System.Drawing.Point(290, 34)
        Me.ImageButton10.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton10.Name = "ImageButton10"
        Me.ImageButton10.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton10.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton10.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton10.TabIndex = 26
        Me.ImageButton10.Tag = "1"
        Me.ImageButton10.TextDefault = "P"
        Me.ImageButton10.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton10.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton11
        '
        Me.ImageButton11.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton11.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton11.ButtonStyle = CType(0, Resco.Controls.OutlookControls.ImageButton.ButtonType)
        Me.ImageButton11.Checked = False
        Me.ImageButton11.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton11.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton11.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton11.ImageDefault = CType(resources.GetObject("ImageButton11.ImageDefault"), System.Drawing.Image)
        Me.ImageButton11.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton11.ImagePressed = CType(resources.GetObject("ImageButton11.ImagePressed"), System.Drawing.Image)
        Me.ImageButton11.Location = New System.Drawing.Point(272, 67)
        Me.ImageButton11.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton11.Name = "ImageButton11"
        Me.ImageButton11.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton11.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton11.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton11.TabIndex = 35
        Me.ImageButton11.Tag = "1"
        Me.ImageButton11.TextDefault = "L"
        Me.ImageButton11.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton11.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton12
        '
        Me.ImageButton12.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton12.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton12.ButtonStyle = CType(0, Resco.Controls.OutlookControls.ImageButton.ButtonType)
        Me.ImageButton12.Checked = False
        Me.ImageButton12.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton12.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton12.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton12.ImageDefault = CType(resources.GetObject("ImageButton12.ImageDefault"), System.Drawing.Image)
        Me.ImageButton12.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton12.ImagePressed = CType(resources.GetObject("ImageButton12.ImagePressed"), System.Drawing.Image)
        Me.ImageButton12.Location = New System.Drawing.Point(240, 67)
        Me.ImageButton12.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton12.Name = "ImageButton12"
        Me.ImageButton12.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton12.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton12.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton12.TabIndex = 34
        Me.ImageButton12.Tag = "1"
        Me.ImageButton12.TextDefault = "K"
        Me.ImageButton12.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton12.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton13
        '
        Me.ImageButton13.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton13.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton13.ButtonStyle = CType(0, Resco.Controls.OutlookControls.ImageButton.ButtonType)
        Me.ImageButton13.Checked = False
        Me.ImageButton13.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton13.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton13.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton13.ImageDefault = CType(resources.GetObject("ImageButton13.ImageDefault"), System.Drawing.Image)
        Me.ImageButton13.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton13.ImagePressed = CType(resources.GetObject("ImageButton13.ImagePressed"), System.Drawing.Image)
        Me.ImageButton13.Location = New System.Drawing.Point(208, 67)
        Me.ImageButton13.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton13.Name = "ImageButton13"
        Me.ImageButton13.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton13.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton13.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton13.TabIndex = 33
        Me.ImageButton13.Tag = "1"
        Me.ImageButton13.TextDefault = "J"
        Me.ImageButton13.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton13.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton14
        '
        Me.ImageButton14.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton14.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton14.ButtonStyle = CType(0, Resco.Controls.OutlookControls.ImageButton.ButtonType)
        Me.ImageButton14.Checked = False
        Me.ImageButton14.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton14.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton14.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton14.ImageDefault = CType(resources.GetObject("ImageButton14.ImageDefault"), System.Drawing.Image)
        Me.ImageButton14.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton14.ImagePressed = CType(resources.GetObject("ImageButton14.ImagePressed"), System.Drawing.Image)
        Me.ImageButton14.Location = New System.Drawing.Point(176, 67)
        Me.ImageButton14.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton14.Name = "ImageButton14"
        Me.ImageButton14.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton14.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton14.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton14.TabIndex = 32
        Me.ImageButton14.Tag = "1"
        Me.ImageButton14.TextDefault = "H"
        Me.ImageButton14.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton14.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton15
        '
        Me.ImageButton15.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton15.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton15.ButtonStyle = CType(0, Resco.Controls.OutlookControls.ImageButton.ButtonType)
        Me.ImageButton15.Checked = False
        Me.ImageButton15.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton15.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton15.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton15.ImageDefault = CType(resources.GetObject("ImageButton15.ImageDefault"), System.Drawing.Image)
        Me.ImageButton15.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton15.ImagePressed = CType(resources.GetObject("ImageButton15.ImagePressed"), System.Drawing.Image)
        Me.ImageButton15.Location = New System.Drawing.Point(144, 67)
        Me.ImageButton15.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton15.Name = "ImageButton15"
        Me.ImageButton15.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton15.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton15.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton15.TabIndex = 31
        Me.ImageButton15.Tag = "1"
        Me.ImageButton15.TextDefault = "G"
        Me.ImageButton15.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton15.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton16
        '
        Me.ImageButton16.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton16.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton16.ButtonStyle = CType(0, Resco.Controls.OutlookControls.ImageButton.ButtonType)
        Me.ImageButton16.Checked = False
        Me.ImageButton16.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton16.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton16.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton16.ImageDefault = CType(resources.GetObject("ImageButton16.ImageDefault"), System.Drawing.Image)
        Me.ImageButton16.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton16.ImagePressed = CType(resources.GetObject("ImageButton16.ImagePressed"), System.Drawing.Image)
        Me.ImageButton16.Location = New System.Drawing.Point(112, 67)
        Me.ImageButton16.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton16.Name = "ImageButton16"
        Me.ImageButton16.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton16.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton16.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton16.TabIndex = 30
        Me.ImageButton16.Tag = "1"
        Me.ImageButton16.TextDefault = "F"
        Me.ImageButton16.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton16.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton17
        '
        Me.ImageButton17.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton17.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton17.ButtonStyle = CType(0, Resco.Controls.OutlookControls.ImageButton.ButtonType)
        Me.ImageButton17.Checked = False
        Me.ImageButton17.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton17.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton17.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton17.ImageDefault = CType(resources.GetObject("ImageButton17.ImageDefault"), System.Drawing.Image)
        Me.ImageButton17.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton17.ImagePressed = CType(resources.GetObject("ImageButton17.ImagePressed"), System.Drawing.Image)
        Me.ImageButton17.Location = New System.Drawing.Point(80, 67)
        Me.ImageButton17.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton17.Name = "ImageButton17"
        Me.ImageButton17.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton17.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton17.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton17.TabIndex = 29
        Me.ImageButton17.Tag = "1"
        Me.ImageButton17.TextDefault = "D"
        Me.ImageButton17.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton17.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton18
        '
        Me.ImageButton18.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton18.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton18.ButtonStyle = CType(0, Resco.Controls.OutlookControls.ImageButton.ButtonType)
        Me.ImageButton18.Checked = False
        Me.ImageButton18.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton18.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton18.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton18.ImageDefault = CType(resources.GetObject("ImageButton18.ImageDefault"), System.Drawing.Image)
        Me.ImageButton18.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton18.ImagePressed = CType(resources.GetObject("ImageButton18.ImagePressed"), System.Drawing.Image)
        Me.ImageButton18.Location = New System.Drawing.Point(48, 67)
        Me.ImageButton18.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton18.Name = "ImageButton18"
        Me.ImageButton18.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton18.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton18.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton18.TabIndex = 28
        Me.ImageButton18.Tag = "1"
        Me.ImageButton18.TextDefault = "S"
        Me.ImageButton18.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton18.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton19
        '
        Me.ImageButton19.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton19.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton19.ButtonStyle = CType(0, Resco.Controls.OutlookControls.ImageButton.ButtonType)
        Me.ImageButton19.Checked = False
        Me.ImageButton19.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton19.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton19.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton19.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton19.ImageDefault = CType(resources.GetObject("ImageButton19.ImageDefault"), System.Drawing.Image)
        Me.ImageButton19.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton19.ImagePressed = CType(resources.GetObject("ImageButton19.ImagePressed"), System.Drawing.Image)
        Me.ImageButton19.Location = New System.Drawing.Point(16, 67)
        Me.ImageButton19.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton19.Name = "ImageButton19"
        Me.ImageButton19.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton19.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton19.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton19.TabIndex = 27
        Me.ImageButton19.Tag = "1"
        Me.ImageButton19.TextDefault = "A"
        Me.ImageButton19.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton19.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton20
        '
        Me.ImageButton20.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton20.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton20.ButtonStyle = CType(0, Resco.Controls.OutlookControls.ImageButton.ButtonType)
        Me.ImageButton20.Checked = False
        Me.ImageButton20.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton20.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton20.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton20.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton20.ImageDefault = CType(resources.GetObject("ImageButton20.ImageDefault"), System.Drawing.Image)
        Me.ImageButton20.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton20.ImagePressed = CType(resources.GetObject("ImageButton20.ImagePressed"), System.Drawing.Image)
        Me.ImageButton20.Location = New System.Drawing.Point(227, 100)
        Me.ImageButton20.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton20.Name = "ImageButton20"
        Me.ImageButton20.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton20.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton20.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton20.TabIndex = 42
        Me.ImageButton20.Tag = "1"
        Me.ImageButton20.TextDefault = "M"
        Me.ImageButton20.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton20.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton21
        '
        Me.ImageButton21.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton21.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton21.ButtonStyle = CType(0, Resco.Controls.OutlookControls.ImageButton.ButtonType)
        Me.ImageButton21.Checked = False
        Me.ImageButton21.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton21.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton21.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton21.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton21.ImageDefault = CType(resources.GetObject("ImageButton21.ImageDefault"), System.Drawing.Image)
        Me.ImageButton21.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton21.ImagePressed = CType(resources.GetObject("ImageButton21.ImagePressed"), System.Drawing.Image)
        Me.ImageButton21.Location = New System.Drawing.Point(195, 100)
        Me.ImageButton21.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton21.Name = "ImageButton21"
        Me.ImageButton21.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton21.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton21.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton21.TabIndex = 41
        Me.ImageButton21.Tag = "1"
        Me.ImageButton21.TextDefault = "N"
        Me.ImageButton21.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton21.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton22
        '
        Me.ImageButton22.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton22.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton22.ButtonStyle = CType(0, Resco.Controls.OutlookControls.ImageButton.ButtonType)
        Me.ImageButton22.Checked = False
        Me.ImageButton22.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton22.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton22.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton22.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.ImageButton22.ImageDefault = CType(resources.GetObject("ImageButton22.ImageDefault"), System.Drawing.Image)
        Me.ImageButton22.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton22.ImagePressed = CType(resources.GetObject("ImageButton22.ImagePressed"), System.Drawing.Image)
        Me.ImageButton22.Location = New System.Drawing.Point(163, 100)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub
End Class
