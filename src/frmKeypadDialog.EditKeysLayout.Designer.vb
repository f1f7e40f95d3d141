Partial Class frmKeypadDialog
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKeypadDialog))
        '
        'ImageButton62
        '
        Me.ImageButton62.ImagePressed = CType(resources.GetObject("ImageButton62.ImagePressed"), System.Drawing.Image)
        Me.ImageButton62.Location = New System.Drawing.Point(16, 67)
        Me.ImageButton62.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton62.Name = "ImageButton62"
        Me.ImageButton62.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton62.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton62.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton62.TabIndex = 27
        Me.ImageButton62.Tag = "1"
        Me.ImageButton62.TextDefault = "a"
        Me.ImageButton62.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton62.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton63
        '
        Me.ImageButton63.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton63.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton63.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Image
        Me.ImageButton63.Checked = False
        Me.ImageButton63.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton63.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton63.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.ImageButton63.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.ImageButton63.ImageDefault = CType(resources.GetObject("ImageButton63.ImageDefault"), System.Drawing.Image)
        Me.ImageButton63.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton63.ImagePressed = CType(resources.GetObject("ImageButton63.ImagePressed"), System.Drawing.Image)
        Me.ImageButton63.Location = New System.Drawing.Point(290, 34)
        Me.ImageButton63.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton63.Name = "ImageButton63"
        Me.ImageButton63.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton63.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton63.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton63.TabIndex = 26
        Me.ImageButton63.Tag = "1"
        Me.ImageButton63.TextDefault = "p"
        Me.ImageButton63.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton63.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton64
        '
        Me.ImageButton64.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton64.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton64.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Image
        Me.ImageButton64.Checked = False
        Me.ImageButton64.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton64.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton64.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.ImageButton64.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.ImageButton64.ImageDefault = CType(resources.GetObject("ImageButton64.ImageDefault"), System.Drawing.Image)
        Me.ImageButton64.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton64.ImagePressed = CType(resources.GetObject("ImageButton64.ImagePressed"), System.Drawing.Image)
        Me.ImageButton64.Location = New System.Drawing.Point(259, 34)
        Me.ImageButton64.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton64.Name = "ImageButton64"
        Me.ImageButton64.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton64.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton64.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton64.TabIndex = 25
        Me.ImageButton64.Tag = "1"
        Me.ImageButton64.TextDefault = "o"
        Me.ImageButton64.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton64.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton65
        '
        Me.ImageButton65.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton65.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton65.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Image
        Me.ImageButton65.Checked = False
        Me.ImageButton65.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton65.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton65.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.ImageButton65.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.ImageButton65.ImageDefault = CType(resources.GetObject("ImageButton65.ImageDefault"), System.Drawing.Image)
        Me.ImageButton65.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton65.ImagePressed = CType(resources.GetObject("ImageButton65.ImagePressed"), System.Drawing.Image)
        Me.ImageButton65.Location = New System.Drawing.Point(227, 34)
        Me.ImageButton65.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton65.Name = "ImageButton65"
        Me.ImageButton65.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton65.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton65.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton65.TabIndex = 24
        Me.ImageButton65.Tag = "1"
        Me.ImageButton65.TextDefault = "i"
        Me.ImageButton65.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton65.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton66
        '
        Me.ImageButton66.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton66.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton66.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Image
        Me.ImageButton66.Checked = False
        Me.ImageButton66.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton66.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton66.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.ImageButton66.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.ImageButton66.ImageDefault = CType(resources.GetObject("ImageButton66.ImageDefault"), System.Drawing.Image)
        Me.ImageButton66.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton66.ImagePressed = CType(resources.GetObject("ImageButton66.ImagePressed"), System.Drawing.Image)
        Me.ImageButton66.Location = New System.Drawing.Point(195, 34)
        Me.ImageButton66.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton66.Name = "ImageButton66"
        Me.ImageButton66.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton66.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton66.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton66.TabIndex = 23
        Me.ImageButton66.Tag = "1"
        Me.ImageButton66.TextDefault = "u"
        Me.ImageButton66.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton66.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton67
        '
        Me.ImageButton67.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton67.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton67.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Image
        Me.ImageButton67.Checked = False
        Me.ImageButton67.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton67.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton67.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.ImageButton67.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.ImageButton67.ImageDefault = CType(resources.GetObject("ImageButton67.ImageDefault"), System.Drawing.Image)
        Me.ImageButton67.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton67.ImagePressed = CType(resources.GetObject("ImageButton67.ImagePressed"), System.Drawing.Image)
        Me.ImageButton67.Location = New System.Drawing.Point(163, 34)
        Me.ImageButton67.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton67.Name = "ImageButton67"
        Me.ImageButton67.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton67.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton67.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton67.TabIndex = 22
        Me.ImageButton67.Tag = "1"
        Me.ImageButton67.TextDefault = "y"
        Me.ImageButton67.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton67.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton68
        '
        Me.ImageButton68.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton68.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton68.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Image
        Me.ImageButton68.Checked = False
        Me.ImageButton68.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton68.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton68.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.ImageButton68.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.ImageButton68.ImageDefault = CType(resources.GetObject("ImageButton68.ImageDefault"), System.Drawing.Image)
        Me.ImageButton68.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton68.ImagePressed = CType(resources.GetObject("ImageButton68.ImagePressed"), System.Drawing.Image)
        Me.ImageButton68.Location = New System.Drawing.Point(131, 34)
        Me.ImageButton68.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton68.Name = "ImageButton68"
        Me.ImageButton68.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton68.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton68.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton68.TabIndex = 21
        Me.ImageButton68.Tag = "1"
        Me.ImageButton68.TextDefault = "t"
        Me.ImageButton68.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton68.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton69
        '
        Me.ImageButton69.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton69.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton69.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Image
        Me.ImageButton69.Checked = False
        Me.ImageButton69.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton69.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton69.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.ImageButton69.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.ImageButton69.ImageDefault = CType(resources.GetObject("ImageButton69.ImageDefault"), System.Drawing.Image)
        Me.ImageButton69.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton69.ImagePressed = CType(resources.GetObject("ImageButton69.ImagePressed"), System.Drawing.Image)
        Me.ImageButton69.Location = New System.Drawing.Point(99, 34)
        Me.ImageButton69.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton69.Name = "ImageButton69"
        Me.ImageButton69.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton69.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton69.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton69.TabIndex = 20
        Me.ImageButton69.Tag = "1"
        Me.ImageButton69.TextDefault = "r"
        Me.ImageButton69.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton69.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton70
        '
        Me.ImageButton70.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton70.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton70.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Image
        Me.ImageButton70.Checked = False
        Me.ImageButton70.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton70.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton70.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.ImageButton70.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.ImageButton70.ImageDefault = CType(resources.GetObject("ImageButton70.ImageDefault"), System.Drawing.Image)
        Me.ImageButton70.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton70.ImagePressed = CType(resources.GetObject("ImageButton70.ImagePressed"), System.Drawing.Image)
        Me.ImageButton70.Location = New System.Drawing.Point(67, 34)
        Me.ImageButton70.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton70.Name = "ImageButton70"
        Me.ImageButton70.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton70.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton70.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton70.TabIndex = 19
        Me.ImageButton70.Tag = "1"
        Me.ImageButton70.TextDefault = "e"
        Me.ImageButton70.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton70.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton71
        '
        Me.ImageButton71.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton71.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton71.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Image
        Me.ImageButton71.Checked = False
        Me.ImageButton71.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton71.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton71.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.ImageButton71.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.ImageButton71.ImageDefault = CType(resources.GetObject("ImageButton71.ImageDefault"), System.Drawing.Image)
        Me.ImageButton71.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton71.ImagePressed = CType(resources.GetObject("ImageButton71.ImagePressed"), System.Drawing.Image)
        Me.ImageButton71.Location = New System.Drawing.Point(35, 34)
        Me.ImageButton71.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton71.Name = "ImageButton71"
        Me.ImageButton71.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton71.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton71.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton71.TabIndex = 18
        Me.ImageButton71.Tag = "1"
        Me.ImageButton71.TextDefault = "w"
        Me.ImageButton71.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton71.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton72
        '
        Me.ImageButton72.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton72.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton72.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Image
        Me.ImageButton72.Checked = False
        Me.ImageButton72.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton72.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton72.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.ImageButton72.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.ImageButton72.ImageDefault = CType(resources.GetObject("ImageButton72.ImageDefault"), System.Drawing.Image)
        Me.ImageButton72.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton72.ImagePressed = CType(resources.GetObject("ImageButton72.ImagePressed"), System.Drawing.Image)
        Me.ImageButton72.Location = New System.Drawing.Point(3, 34)
        Me.ImageButton72.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton72.Name = "ImageButton72"
        Me.ImageButton72.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton72.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton72.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton72.TabIndex = 17
        Me.ImageButton72.Tag = ""
        Me.ImageButton72.TextDefault = "q"
        Me.ImageButton72.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton72.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgShift
        '
        Me.imgShift.BackColor = System.Drawing.Color.Transparent
        Me.imgShift.BorderColor = System.Drawing.Color.DarkGray
        Me.imgShift.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Text
        Me.imgShift.Checked = False
        Me.imgShift.FocusedColor = System.Drawing.Color.Black
        Me.imgShift.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgShift.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.imgShift.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.imgShift.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgShift.Location = New System.Drawing.Point(7, 179)
        Me.imgShift.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgShift.Name = "imgShift"
        Me.imgShift.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgShift.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgShift.Size = New System.Drawing.Size(40, 27)
        Me.imgShift.TabIndex = 47
        Me.imgShift.TextDefault = "Shift"
        Me.imgShift.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgShift.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgCapsLock
        '
        Me.imgCapsLock.BackColor = System.Drawing.Color.Transparent
        Me.imgCapsLock.BorderColor = System.Drawing.Color.DarkGray
        Me.imgCapsLock.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Text
        Me.imgCapsLock.Checked = False
        Me.imgCapsLock.FocusedColor = System.Drawing.Color.Black
        Me.imgCapsLock.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCapsLock.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.imgCapsLock.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.imgCapsLock.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCapsLock.Location = New System.Drawing.Point(53, 179)
        Me.imgCapsLock.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCapsLock.Name = "imgCapsLock"
        Me.imgCapsLock.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgCapsLock.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgCapsLock.Size = New System.Drawing.Size(40, 27)
        Me.imgCapsLock.TabIndex = 48
        Me.imgCapsLock.TextDefault = "Caps"
        Me.imgCapsLock.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgCapsLock.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgBackSpace
        '
        Me.imgBackSpace.BackColor = System.Drawing.Color.Transparent
        Me.imgBackSpace.BorderColor = System.Drawing.Color.DarkGray
        Me.imgBackSpace.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Image
        Me.imgBackSpace.Checked = False
        Me.imgBackSpace.FocusedColor = System.Drawing.Color.Black
        Me.imgBackSpace.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgBackSpace.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.imgBackSpace.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.imgBackSpace.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgBackSpace.Location = New System.Drawing.Point(234, 179)
        Me.imgBackSpace.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgBackSpace.Name = "imgBackSpace"
        Me.imgBackSpace.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgBackSpace.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgBackSpace.Size = New System.Drawing.Size(82, 27)
        Me.imgBackSpace.TabIndex = 49
        Me.imgBackSpace.TextDefault = "Backspace"
        Me.imgBackSpace.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgBackSpace.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgDelete
        '
        Me.imgDelete.BackColor = System.Drawing.Color.Transparent
        Me.imgDelete.BorderColor = System.Drawing.Color.DarkGray
        Me.imgDelete.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Image
        Me.imgDelete.Checked = False
        Me.imgDelete.FocusedColor = System.Drawing.Color.Black
        Me.imgDelete.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgDelete.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.imgDelete.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.imgDelete.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgDelete.Location = New System.Drawing.Point(184, 179)
        Me.imgDelete.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgDelete.Name = "imgDelete"
        Me.imgDelete.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgDelete.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgDelete.Size = New System.Drawing.Size(45, 27)
        Me.imgDelete.TabIndex = 50
        Me.imgDelete.TextDefault = "Delete"
        Me.imgDelete.TextLocation = New System.Drawing.Point(2, -1)
        Me.imgDelete.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgRightArrow
        '
        Me.imgRightArrow.BackColor = System.Drawing.Color.Transparent
        Me.imgRightArrow.BorderColor = System.Drawing.Color.DarkGray
        Me.imgRightArrow.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Image
        Me.imgRightArrow.Checked = False
        Me.imgRightArrow.FocusedColor = System.Drawing.Color.Black
        Me.imgRightArrow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.imgRightArrow.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.imgRightArrow.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.imgRightArrow.ImageDefault = CType(resources.GetObject("imgRightArrow.ImageDefault"), System.Drawing.Image)
        Me.imgRightArrow.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgRightArrow.ImagePressed = CType(resources.GetObject("imgRightArrow.ImagePressed"), System.Drawing.Image)
        Me.imgRightArrow.Location = New System.Drawing.Point(290, 150)
        Me.imgRightArrow.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgRightArrow.Name = "imgRightArrow"
        Me.imgRightArrow.PressedBackColor = System.Drawing.Color.Empty
        Me.imgRightArrow.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgRightArrow.Size = New System.Drawing.Size(27, 27)
        Me.imgRightArrow.TabIndex = 60
        Me.imgRightArrow.Tag = "1"
        Me.imgRightArrow.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgRightArrow.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgLeftArrow
        '
        Me.imgLeftArrow.BackColor = System.Drawing.Color.Transparent
        Me.imgLeftArrow.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLeftArrow.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Image
        Me.imgLeftArrow.Checked = False
        Me.imgLeftArrow.FocusedColor = System.Drawing.Color.Black
        Me.imgLeftArrow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.imgLeftArrow.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.imgLeftArrow.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.imgLeftArrow.ImageDefault = CType(resources.GetObject("imgLeftArrow.ImageDefault"), System.Drawing.Image)
        Me.imgLeftArrow.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLeftArrow.ImagePressed = CType(resources.GetObject("imgLeftArrow.ImagePressed"), System.Drawing.Image)
        Me.imgLeftArrow.Location = New System.Drawing.Point(259, 150)
        Me.imgLeftArrow.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLeftArrow.Name = "imgLeftArrow"
        Me.imgLeftArrow.PressedBackColor = System.Drawing.Color.Empty
        Me.imgLeftArrow.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgLeftArrow.Size = New System.Drawing.Size(27, 27)
        Me.imgLeftArrow.TabIndex = 59
        Me.imgLeftArrow.Tag = "1"
        Me.imgLeftArrow.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgLeftArrow.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgSpace
        '
        Me.imgSpace.BackColor = System.Drawing.Color.Transparent
        Me.imgSpace.BorderColor = System.Drawing.Color.DarkGray
        Me.imgSpace.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Image
        Me.imgSpace.Checked = False
        Me.imgSpace.FocusedColor = System.Drawing.Color.Black
        Me.imgSpace.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.imgSpace.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.imgSpace.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ERight)
        Me.imgSpace.ImageDefault = CType(resources.GetObject("imgSpace.ImageDefault"), System.Drawing.Image)
        Me.imgSpace.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgSpace.ImagePressed = CType(resources.GetObject("imgSpace.ImagePressed"), System.Drawing.Image)
        Me.imgSpace.Location = New System.Drawing.Point(110, 179)
        Me.imgSpace.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgSpace.Name = "imgSpace"
        Me.imgSpace.PressedBackColor = System.Drawing.Color.Empty
        Me.imgSpace.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgSpace.Size = New System.Drawing.Size(61, 27)
        Me.imgSpace.TabIndex = 61
        Me.imgSpace.Tag = " "
        Me.imgSpace.TextDefault = "Space"
        Me.imgSpace.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgSpace.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'cboNetworkPath
        '
        Me.cboNetworkPath.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cboNetworkPath.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.cboNetworkPath.Location = New System.Drawing.Point(10, 61)
        Me.cboNetworkPath.Name = "cboNetworkPath"
        Me.cboNetworkPath.Size = New System.Drawing.Size(314, 25)
        Me.cboNetworkPath.TabIndex = 65
        '
        'txtNetworkPath
        '
        Me.txtNetworkPath.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.txtNetworkPath.Location = New System.Drawing.Point(10, 92)
        Me.txtNetworkPath.Name = "txtNetworkPath"
        Me.txtNetworkPath.Size = New System.Drawing.Size(290, 25)
        Me.txtNetworkPath.TabIndex = 66
        '
        'frmKeypadDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(776, 374)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtNetworkPath)
        Me.Controls.Add(Me.cboNetworkPath)
        Me.Controls.Add(Me.imgSpace)
        Me.Controls.Add(Me.imgRightArrow)
        Me.Controls.Add(Me.imgLeftArrow)
        Me.Controls.Add(Me.imgDelete)
        Me.Controls.Add(Me.imgBackSpace)
        Me.Controls.Add(Me.imgCapsLock)
        Me.Controls.Add(Me.imgShift)
        Me.Controls.Add(Me.pnlLowerCase)
        Me.Controls.Add(Me.pnlCaps)
        Me.Controls.Add(Me.imgNumPadCancel)
        Me.Controls.Add(Me.imgNumPadClear)
        Me.Controls.Add(Me.imgNumPadEnter)
        Me.Controls.Add(Me.txtKeyPad)
        Me.Controls.Add(Me.lblKeyPad)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmKeypadDialog"
        Me.pnlCaps.ResumeLayout(False)
        Me.pnlLowerCase.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
