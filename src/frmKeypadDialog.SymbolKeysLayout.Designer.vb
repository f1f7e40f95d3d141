Partial Public Class frmKeypadDialog
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> _
 Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKeypadDialog))
        Me.ImageButton22.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton22.Name = "ImageButton22"
        Me.ImageButton22.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton22.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton22.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton22.TabIndex = 40
        Me.ImageButton22.Tag = "1"
        Me.ImageButton22.TextDefault = "B"
        Me.ImageButton22.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton22.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.ImageButton23.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton23.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton23.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.NormalButton
        Me.ImageButton23.Checked = False
        Me.ImageButton23.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton23.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton23.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.ImageButton23.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.ImageButton23.ImageDefault = CType(resources.GetObject("ImageButton23.ImageDefault"), System.Drawing.Image)
        Me.ImageButton23.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton23.ImagePressed = CType(resources.GetObject("ImageButton23.ImagePressed"), System.Drawing.Image)
        Me.ImageButton23.Location = New System.Drawing.Point(131, 100)
        Me.ImageButton23.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton23.Name = "ImageButton23"
        Me.ImageButton23.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton23.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton23.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton23.TabIndex = 39
        Me.ImageButton23.Tag = "1"
        Me.ImageButton23.TextDefault = "V"
        Me.ImageButton23.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton23.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.ImageButton24.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton24.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton24.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.NormalButton
        Me.ImageButton24.Checked = False
        Me.ImageButton24.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton24.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton24.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.ImageButton24.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.ImageButton24.ImageDefault = CType(resources.GetObject("ImageButton24.ImageDefault"), System.Drawing.Image)
        Me.ImageButton24.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton24.ImagePressed = CType(resources.GetObject("ImageButton24.ImagePressed"), System.Drawing.Image)
        Me.ImageButton24.Location = New System.Drawing.Point(99, 100)
        Me.ImageButton24.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton24.Name = "ImageButton24"
        Me.ImageButton24.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton24.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton24.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton24.TabIndex = 38
        Me.ImageButton24.Tag = "1"
        Me.ImageButton24.TextDefault = "C"
        Me.ImageButton24.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton24.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.ImageButton25.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton25.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton25.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.NormalButton
        Me.ImageButton25.Checked = False
        Me.ImageButton25.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton25.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton25.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.ImageButton25.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.ImageButton25.ImageDefault = CType(resources.GetObject("ImageButton25.ImageDefault"), System.Drawing.Image)
        Me.ImageButton25.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton25.ImagePressed = CType(resources.GetObject("ImageButton25.ImagePressed"), System.Drawing.Image)
        Me.ImageButton25.Location = New System.Drawing.Point(67, 100)
        Me.ImageButton25.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton25.Name = "ImageButton25"
        Me.ImageButton25.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton25.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton25.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton25.TabIndex = 37
        Me.ImageButton25.Tag = "1"
        Me.ImageButton25.TextDefault = "X"
        Me.ImageButton25.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton25.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.ImageButton26.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton26.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton26.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.NormalButton
        Me.ImageButton26.Checked = False
        Me.ImageButton26.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton26.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton26.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.ImageButton26.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.ImageButton26.ImageDefault = CType(resources.GetObject("ImageButton26.ImageDefault"), System.Drawing.Image)
        Me.ImageButton26.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton26.ImagePressed = CType(resources.GetObject("ImageButton26.ImagePressed"), System.Drawing.Image)
        Me.ImageButton26.Location = New System.Drawing.Point(35, 100)
        Me.ImageButton26.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton26.Name = "ImageButton26"
        Me.ImageButton26.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton26.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton26.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton26.TabIndex = 36
        Me.ImageButton26.Tag = "1"
        Me.ImageButton26.TextDefault = "Z"
        Me.ImageButton26.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton26.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.imgNumPadCancel.BackColor = System.Drawing.Color.Transparent
        Me.imgNumPadCancel.BorderColor = System.Drawing.Color.DarkGray
        Me.imgNumPadCancel.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.NormalButton
        Me.imgNumPadCancel.Checked = False
        Me.imgNumPadCancel.FocusedColor = System.Drawing.Color.Black
        Me.imgNumPadCancel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.imgNumPadCancel.ForeColor = System.Drawing.Color.Black
        Me.imgNumPadCancel.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgNumPadCancel.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgNumPadCancel.ImageDefault = CType(resources.GetObject("imgNumPadCancel.ImageDefault"), System.Drawing.Image)
        Me.imgNumPadCancel.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgNumPadCancel.ImagePressed = CType(resources.GetObject("imgNumPadCancel.ImagePressed"), System.Drawing.Image)
        Me.imgNumPadCancel.Location = New System.Drawing.Point(4, 209)
        Me.imgNumPadCancel.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgNumPadCancel.Name = "imgNumPadCancel"
        Me.imgNumPadCancel.PressedBackColor = System.Drawing.Color.Empty
        Me.imgNumPadCancel.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgNumPadCancel.Size = New System.Drawing.Size(100, 27)
        Me.imgNumPadCancel.TabIndex = 45
        Me.imgNumPadCancel.Tag = "9"
        Me.imgNumPadCancel.TextDefault = "Cancel"
        Me.imgNumPadCancel.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgNumPadCancel.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.imgNumPadClear.BackColor = System.Drawing.Color.Transparent
        Me.imgNumPadClear.BorderColor = System.Drawing.Color.DarkGray
        Me.imgNumPadClear.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.NormalButton
        Me.imgNumPadClear.Checked = False
        Me.imgNumPadClear.FocusedColor = System.Drawing.Color.Black
        Me.imgNumPadClear.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.imgNumPadClear.ForeColor = System.Drawing.Color.Black
        Me.imgNumPadClear.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgNumPadClear.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgNumPadClear.ImageDefault = CType(resources.GetObject("imgNumPadClear.ImageDefault"), System.Drawing.Image)
        Me.imgNumPadClear.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgNumPadClear.ImagePressed = CType(resources.GetObject("imgNumPadClear.ImagePressed"), System.Drawing.Image)
        Me.imgNumPadClear.Location = New System.Drawing.Point(110, 209)
        Me.imgNumPadClear.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgNumPadClear.Name = "imgNumPadClear"
        Me.imgNumPadClear.PressedBackColor = System.Drawing.Color.Empty
        Me.imgNumPadClear.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgNumPadClear.Size = New System.Drawing.Size(100, 27)
        Me.imgNumPadClear.TabIndex = 44
        Me.imgNumPadClear.Tag = "9"
        Me.imgNumPadClear.TextDefault = "Clear"
        Me.imgNumPadClear.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgNumPadClear.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.imgNumPadEnter.BackColor = System.Drawing.Color.Transparent
        Me.imgNumPadEnter.BorderColor = System.Drawing.Color.DarkGray
        Me.imgNumPadEnter.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.NormalButton
        Me.imgNumPadEnter.Checked = False
        Me.imgNumPadEnter.FocusedColor = System.Drawing.Color.Black
        Me.imgNumPadEnter.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.imgNumPadEnter.ForeColor = System.Drawing.Color.Black
        Me.imgNumPadEnter.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgNumPadEnter.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgNumPadEnter.ImageDefault = CType(resources.GetObject("imgNumPadEnter.ImageDefault"), System.Drawing.Image)
        Me.imgNumPadEnter.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgNumPadEnter.ImagePressed = CType(resources.GetObject("imgNumPadEnter.ImagePressed"), System.Drawing.Image)
        Me.imgNumPadEnter.Location = New System.Drawing.Point(216, 209)
        Me.imgNumPadEnter.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgNumPadEnter.Name = "imgNumPadEnter"
        Me.imgNumPadEnter.PressedBackColor = System.Drawing.Color.Empty
        Me.imgNumPadEnter.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgNumPadEnter.Size = New System.Drawing.Size(100, 27)
        Me.imgNumPadEnter.TabIndex = 43
        Me.imgNumPadEnter.Tag = "9"
        Me.imgNumPadEnter.TextDefault = "Enter"
        Me.imgNumPadEnter.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgNumPadEnter.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.ImageButton27.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton27.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton27.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.NormalButton
        Me.ImageButton27.Checked = False
        Me.ImageButton27.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton27.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton27.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.ImageButton27.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.ImageButton27.ImageDefault = CType(resources.GetObject("ImageButton27.ImageDefault"), System.Drawing.Image)
        Me.ImageButton27.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton27.ImagePressed = CType(resources.GetObject("ImageButton27.ImagePressed"), System.Drawing.Image)
        Me.ImageButton27.Location = New System.Drawing.Point(290, 1)
        Me.ImageButton27.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton27.Name = "ImageButton27"
        Me.ImageButton27.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton27.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton27.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton27.TabIndex = 56
        Me.ImageButton27.Tag = "1"
        Me.ImageButton27.TextDefault = ")"
        Me.ImageButton27.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton27.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.ImageButton28.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton28.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton28.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.NormalButton
        Me.ImageButton28.Checked = False
        Me.ImageButton28.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton28.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton28.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.ImageButton28.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.ImageButton28.ImageDefault = CType(resources.GetObject("ImageButton28.ImageDefault"), System.Drawing.Image)
        Me.ImageButton28.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton28.ImagePressed = CType(resources.GetObject("ImageButton28.ImagePressed"), System.Drawing.Image)
        Me.ImageButton28.Location = New System.Drawing.Point(259, 1)
        Me.ImageButton28.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton28.Name = "ImageButton28"
        Me.ImageButton28.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton28.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton28.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton28.TabIndex = 55
        Me.ImageButton28.Tag = "1"
        Me.ImageButton28.TextDefault = "("
        Me.ImageButton28.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton28.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.ImageButton29.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton29.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton29.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.NormalButton
        Me.ImageButton29.Checked = False
        Me.ImageButton29.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton29.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton29.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.ImageButton29.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.ImageButton29.ImageDefault = CType(resources.GetObject("ImageButton29.ImageDefault"), System.Drawing.Image)
        Me.ImageButton29.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton29.ImagePressed = CType(resources.GetObject("ImageButton29.ImagePressed"), System.Drawing.Image)
        Me.ImageButton29.Location = New System.Drawing.Point(227, 1)
        Me.ImageButton29.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton29.Name = "ImageButton29"
        Me.ImageButton29.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton29.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton29.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton29.TabIndex = 54
        Me.ImageButton29.Tag = "1"
        Me.ImageButton29.TextDefault = "-"
        Me.ImageButton29.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton29.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.ImageButton30.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton30.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton30.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.NormalButton
        Me.ImageButton30.Checked = False
        Me.ImageButton30.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton30.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton30.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.ImageButton30.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.ImageButton30.ImageDefault = CType(resources.GetObject("ImageButton30.ImageDefault"), System.Drawing.Image)
        Me.ImageButton30.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton30.ImagePressed = CType(resources.GetObject("ImageButton30.ImagePressed"), System.Drawing.Image)
        Me.ImageButton30.Location = New System.Drawing.Point(195, 1)
        Me.ImageButton30.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton30.Name = "ImageButton30"
        Me.ImageButton30.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton30.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton30.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton30.TabIndex = 53
        Me.ImageButton30.Tag = "1"
        Me.ImageButton30.TextDefault = "&"
        Me.ImageButton30.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton30.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.ImageButton31.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton31.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton31.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.NormalButton
        Me.ImageButton31.Checked = False
        Me.ImageButton31.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton31.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton31.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.ImageButton31.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.ImageButton31.ImageDefault = CType(resources.GetObject("ImageButton31.ImageDefault"), System.Drawing.Image)
        Me.ImageButton31.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton31.ImagePressed = CType(resources.GetObject("ImageButton31.ImagePressed"), System.Drawing.Image)
        Me.ImageButton31.Location = New System.Drawing.Point(163, 1)
        Me.ImageButton31.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton31.Name = "ImageButton31"
        Me.ImageButton31.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton31.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton31.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton31.TabIndex = 52
        Me.ImageButton31.Tag = "1"
        Me.ImageButton31.TextDefault = "^"
        Me.ImageButton31.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton31.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.ImageButton32.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton32.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton32.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.NormalButton
        Me.ImageButton32.Checked = False
        Me.ImageButton32.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton32.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton32.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.ImageButton32.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.ImageButton32.ImageDefault = CType(resources.GetObject("ImageButton32.ImageDefault"), System.Drawing.Image)
        Me.ImageButton32.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton32.ImagePressed = CType(resources.GetObject("ImageButton32.ImagePressed"), System.Drawing.Image)
        Me.ImageButton32.Location = New System.Drawing.Point(131, 1)
        Me.ImageButton32.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton32.Name = "ImageButton32"
        Me.ImageButton32.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton32.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton32.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton32.TabIndex = 51
        Me.ImageButton32.Tag = "1"
        Me.ImageButton32.TextDefault = "%"
        Me.ImageButton32.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton32.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.ImageButton33.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton33.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton33.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.NormalButton
        Me.ImageButton33.Checked = False
        Me.ImageButton33.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton33.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton33.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.ImageButton33.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.ImageButton33.ImageDefault = CType(resources.GetObject("ImageButton33.ImageDefault"), System.Drawing.Image)
        Me.ImageButton33.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton33.ImagePressed = CType(resources.GetObject("ImageButton33.ImagePressed"), System.Drawing.Image)
        Me.ImageButton33.Location = New System.Drawing.Point(99, 1)
        Me.ImageButton33.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton33.Name = "ImageButton33"
        Me.ImageButton33.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton33.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton33.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton33.TabIndex = 50
        Me.ImageButton33.Tag = "1"
        Me.ImageButton33.TextDefault = "$"
        Me.ImageButton33.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton33.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.ImageButton34.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton34.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton34.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.NormalButton
        Me.ImageButton34.Checked = False
        Me.ImageButton34.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton34.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton34.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.ImageButton34.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.ImageButton34.ImageDefault = CType(resources.GetObject("ImageButton34.ImageDefault"), System.Drawing.Image)
        Me.ImageButton34.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton34.ImagePressed = CType(resources.GetObject("ImageButton34.ImagePressed"), System.Drawing.Image)
        Me.ImageButton34.Location = New System.Drawing.Point(67, 1)
        Me.ImageButton34.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton34.Name = "ImageButton34"
        Me.ImageButton34.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton34.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton34.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton34.TabIndex = 49
        Me.ImageButton34.Tag = "1"
        Me.ImageButton34.TextDefault = "#"
        Me.ImageButton34.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton34.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.ImageButton35.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton35.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton35.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.NormalButton
        Me.ImageButton35.Checked = False
        Me.ImageButton35.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton35.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton35.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.ImageButton35.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.ImageButton35.ImageDefault = CType(resources.GetObject("ImageButton35.ImageDefault"), System.Drawing.Image)
        Me.ImageButton35.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton35.ImagePressed = CType(resources.GetObject("ImageButton35.ImagePressed"), System.Drawing.Image)
        Me.ImageButton35.Location = New System.Drawing.Point(35, 1)
        Me.ImageButton35.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton35.Name = "ImageButton35"
        Me.ImageButton35.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton35.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton35.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton35.TabIndex = 48
        Me.ImageButton35.Tag = "1"
        Me.ImageButton35.TextDefault = "@"
        Me.ImageButton35.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton35.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.ImageButton36.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton36.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton36.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.NormalButton
        Me.ImageButton36.Checked = False
        Me.ImageButton36.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton36.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton36.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.ImageButton36.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.ImageButton36.ImageDefault = CType(resources.GetObject("ImageButton36.ImageDefault"), System.Drawing.Image)
        Me.ImageButton36.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton36.ImagePressed = CType(resources.GetObject("ImageButton36.ImagePressed"), System.Drawing.Image)
        Me.ImageButton36.Location = New System.Drawing.Point(3, 1)
        Me.ImageButton36.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton36.Name = "ImageButton36"
        Me.ImageButton36.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton36.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton36.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton36.TabIndex = 47
        Me.ImageButton36.Tag = ""
        Me.ImageButton36.TextDefault = "!"
        Me.ImageButton36.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton36.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.pnlCaps.Controls.Add(Me.imgShiftUnderscore)
        Me.pnlCaps.Controls.Add(Me.ImageButton27)
        Me.pnlCaps.Controls.Add(Me.ImageButton28)
        Me.pnlCaps.Controls.Add(Me.ImageButton29)
        Me.pnlCaps.Controls.Add(Me.ImageButton30)
        Me.pnlCaps.Controls.Add(Me.ImageButton31)
        Me.pnlCaps.Controls.Add(Me.ImageButton32)
        Me.pnlCaps.Controls.Add(Me.ImageButton33)
        Me.pnlCaps.Controls.Add(Me.ImageButton34)
        Me.pnlCaps.Controls.Add(Me.ImageButton35)
        Me.pnlCaps.Controls.Add(Me.ImageButton36)
        Me.pnlCaps.Controls.Add(Me.ImageButton20)
        Me.pnlCaps.Controls.Add(Me.ImageButton21)
        Me.pnlCaps.Controls.Add(Me.ImageButton22)
        Me.pnlCaps.Controls.Add(Me.ImageButton23)
        Me.pnlCaps.Controls.Add(Me.ImageButton24)
        Me.pnlCaps.Controls.Add(Me.ImageButton25)
        Me.pnlCaps.Controls.Add(Me.ImageButton26)
        Me.pnlCaps.Controls.Add(Me.ImageButton11)
        Me.pnlCaps.Controls.Add(Me.ImageButton12)
        Me.pnlCaps.Controls.Add(Me.ImageButton13)
        Me.pnlCaps.Controls.Add(Me.ImageButton14)
        Me.pnlCaps.Controls.Add(Me.ImageButton15)
        Me.pnlCaps.Controls.Add(Me.ImageButton16)
        Me.pnlCaps.Controls.Add(Me.ImageButton17)
        Me.pnlCaps.Controls.Add(Me.ImageButton18)
        Me.pnlCaps.Controls.Add(Me.ImageButton19)
        Me.pnlCaps.Controls.Add(Me.ImageButton10)
        Me.pnlCaps.Controls.Add(Me.ImageButton9)
        Me.pnlCaps.Controls.Add(Me.ImageButton8)
        Me.pnlCaps.Controls.Add(Me.ImageButton7)
        Me.pnlCaps.Controls.Add(Me.ImageButton6)
        Me.pnlCaps.Controls.Add(Me.ImageButton5)
        Me.pnlCaps.Controls.Add(Me.ImageButton4)
        Me.pnlCaps.Controls.Add(Me.ImageButton3)
        Me.pnlCaps.Controls.Add(Me.ImageButton2)
        Me.pnlCaps.Controls.Add(Me.ImageButton1)
        Me.pnlCaps.Location = New System.Drawing.Point(372, 242)
        Me.pnlCaps.Name = "pnlCaps"
        Me.pnlCaps.Size = New System.Drawing.Size(320, 128)
        Me.pnlCaps.Visible = False
        Me.imgShiftUnderscore.BackColor = System.Drawing.Color.Transparent
        Me.imgShiftUnderscore.BorderColor = System.Drawing.Color.DarkGray
        Me.imgShiftUnderscore.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.NormalButton
        Me.imgShiftUnderscore.Checked = False
        Me.imgShiftUnderscore.FocusedColor = System.Drawing.Color.Black
        Me.imgShiftUnderscore.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.imgShiftUnderscore.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgShiftUnderscore.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgShiftUnderscore.ImageDefault = CType(resources.GetObject("imgShiftUnderscore.ImageDefault"), System.Drawing.Image)
        Me.imgShiftUnderscore.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgShiftUnderscore.ImagePressed = CType(resources.GetObject("imgShiftUnderscore.ImagePressed"), System.Drawing.Image)
        Me.imgShiftUnderscore.Location = New System.Drawing.Point(3, 100)
        Me.imgShiftUnderscore.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgShiftUnderscore.Name = "imgShiftUnderscore"
        Me.imgShiftUnderscore.PressedBackColor = System.Drawing.Color.Empty
        Me.imgShiftUnderscore.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgShiftUnderscore.Size = New System.Drawing.Size(27, 27)
        Me.imgShiftUnderscore.TabIndex = 57
        Me.imgShiftUnderscore.Tag = "1"
        Me.imgShiftUnderscore.TextDefault = "_"
        Me.imgShiftUnderscore.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgShiftUnderscore.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.pnlLowerCase.BackColor = System.Drawing.Color.Transparent
        Me.pnlLowerCase.Controls.Add(Me.imgBackSlash)
        Me.pnlLowerCase.Controls.Add(Me.imgUnderScore)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton37)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton38)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton39)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton40)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton41)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton42)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton43)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton44)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton45)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton46)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton47)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton48)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton49)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton50)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton51)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton52)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton53)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton54)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton55)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton56)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton57)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton58)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton59)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton60)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton61)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton62)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton63)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton64)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton65)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton66)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton67)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton68)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton69)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton70)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton71)
        Me.pnlLowerCase.Controls.Add(Me.ImageButton72)
        Me.pnlLowerCase.Location = New System.Drawing.Point(21, 243)
        Me.pnlLowerCase.Name = "pnlLowerCase"
        Me.pnlLowerCase.Size = New System.Drawing.Size(320, 128)
        Me.imgBackSlash.BackColor = System.Drawing.Color.Transparent
        Me.imgBackSlash.BorderColor = System.Drawing.Color.DarkGray
        Me.imgBackSlash.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.NormalButton
        Me.imgBackSlash.Checked = False
        Me.imgBackSlash.FocusedColor = System.Drawing.Color.Black
        Me.imgBackSlash.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.imgBackSlash.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgBackSlash.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgBackSlash.ImageDefault = CType(resources.GetObject("imgBackSlash.ImageDefault"), System.Drawing.Image)
        Me.imgBackSlash.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgBackSlash.ImagePressed = CType(resources.GetObject("imgBackSlash.ImagePressed"), System.Drawing.Image)
        Me.imgBackSlash.Location = New System.Drawing.Point(269, 98)
        Me.imgBackSlash.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgBackSlash.Name = "imgBackSlash"
        Me.imgBackSlash.PressedBackColor = System.Drawing.Color.Empty
        Me.imgBackSlash.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgBackSlash.Size = New System.Drawing.Size(27, 27)
        Me.imgBackSlash.TabIndex = 59
        Me.imgBackSlash.Tag = "1"
        Me.imgBackSlash.TextDefault = "\"
        Me.imgBackSlash.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgBackSlash.Visible = False
        Me.imgBackSlash.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.imgUnderScore.BackColor = System.Drawing.Color.Transparent
        Me.imgUnderScore.BorderColor = System.Drawing.Color.DarkGray
        Me.imgUnderScore.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.NormalButton
        Me.imgUnderScore.Checked = False
        Me.imgUnderScore.FocusedColor = System.Drawing.Color.Black
        Me.imgUnderScore.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.imgUnderScore.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgUnderScore.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgUnderScore.ImageDefault = CType(resources.GetObject("imgUnderScore.ImageDefault"), System.Drawing.Image)
        Me.imgUnderScore.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgUnderScore.ImagePressed = CType(resources.GetObject("imgUnderScore.ImagePressed"), System.Drawing.Image)
        Me.imgUnderScore.Location = New System.Drawing.Point(3, 100)
        Me.imgUnderScore.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgUnderScore.Name = "imgUnderScore"
        Me.imgUnderScore.PressedBackColor = System.Drawing.Color.Empty
        Me.imgUnderScore.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgUnderScore.Size = New System.Drawing.Size(27, 27)
        Me.imgUnderScore.TabIndex = 58
        Me.imgUnderScore.Tag = "1"
        Me.imgUnderScore.TextDefault = "_"
        Me.imgUnderScore.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgUnderScore.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.ImageButton37.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton37.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton37.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.NormalButton
        Me.ImageButton37.Checked = False
        Me.ImageButton37.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton37.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton37.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.ImageButton37.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.ImageButton37.ImageDefault = CType(resources.GetObject("ImageButton37.ImageDefault"), System.Drawing.Image)
        Me.ImageButton37.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton37.ImagePressed = CType(resources.GetObject("ImageButton37.ImagePressed"), System.Drawing.Image)
        Me.ImageButton37.Location = New System.Drawing.Point(290, 1)
    End Sub


End Class
