<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNumpadDialog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNumpadDialog))
        Me.txtNumPad = New System.Windows.Forms.TextBox
        Me.imgNumPad2 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgNumPad3 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgNumPad6 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgNumPad5 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgNumPad4 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgNumPad9 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgNumPad8 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgNumPad7 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgNumPad0 = New Resco.Controls.OutlookControls.ImageButton
        Me.imgNumPadDp = New Resco.Controls.OutlookControls.ImageButton
        Me.imgNumPadEnter = New Resco.Controls.OutlookControls.ImageButton
        Me.imgNumPadClear = New Resco.Controls.OutlookControls.ImageButton
        Me.imgNumPadCancel = New Resco.Controls.OutlookControls.ImageButton
        Me.imgNumPadBack = New Resco.Controls.OutlookControls.ImageButton
        Me.imgNumPad1 = New Resco.Controls.OutlookControls.ImageButton
        Me.lblNumPad = New System.Windows.Forms.Label
        Me.imgPlusMinus = New Resco.Controls.OutlookControls.ImageButton
        Me.SuspendLayout()
        '
        'txtNumPad
        '
        Me.txtNumPad.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.txtNumPad.Location = New System.Drawing.Point(5, 36)
        Me.txtNumPad.Name = "txtNumPad"
        Me.txtNumPad.Size = New System.Drawing.Size(140, 25)
        Me.txtNumPad.TabIndex = 1
        '
        'imgNumPad2
        '
        Me.imgNumPad2.AutoTransparent = False
        Me.imgNumPad2.BackColor = System.Drawing.Color.Transparent
        Me.imgNumPad2.BorderColor = System.Drawing.Color.DarkGray
        Me.imgNumPad2.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.AutoSize
        Me.imgNumPad2.Checked = False
        Me.imgNumPad2.FocusedColor = System.Drawing.Color.Empty
        Me.imgNumPad2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.imgNumPad2.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgNumPad2.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgNumPad2.ImageDefault = CType(resources.GetObject("imgNumPad2.ImageDefault"), System.Drawing.Image)
        Me.imgNumPad2.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgNumPad2.ImagePressed = CType(resources.GetObject("imgNumPad2.ImagePressed"), System.Drawing.Image)
        Me.imgNumPad2.ImageVgaDefault = CType(resources.GetObject("imgNumPad2.ImageVgaDefault"), System.Drawing.Image)
        Me.imgNumPad2.Location = New System.Drawing.Point(74, 77)
        Me.imgNumPad2.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgNumPad2.Name = "imgNumPad2"
        Me.imgNumPad2.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgNumPad2.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgNumPad2.Size = New System.Drawing.Size(61, 27)
        Me.imgNumPad2.TabIndex = 2
        Me.imgNumPad2.Tag = "2"
        Me.imgNumPad2.TextDefault = "2"
        Me.imgNumPad2.TextLocation = New System.Drawing.Point(-1, 3)
        Me.imgNumPad2.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgNumPad3
        '
        Me.imgNumPad3.AutoTransparent = False
        Me.imgNumPad3.BackColor = System.Drawing.Color.Transparent
        Me.imgNumPad3.BorderColor = System.Drawing.Color.DarkGray
        Me.imgNumPad3.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.AutoSize
        Me.imgNumPad3.Checked = False
        Me.imgNumPad3.FocusedColor = System.Drawing.Color.Empty
        Me.imgNumPad3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.imgNumPad3.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgNumPad3.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgNumPad3.ImageDefault = CType(resources.GetObject("imgNumPad3.ImageDefault"), System.Drawing.Image)
        Me.imgNumPad3.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgNumPad3.ImagePressed = CType(resources.GetObject("imgNumPad3.ImagePressed"), System.Drawing.Image)
        Me.imgNumPad3.ImageVgaDefault = CType(resources.GetObject("imgNumPad3.ImageVgaDefault"), System.Drawing.Image)
        Me.imgNumPad3.Location = New System.Drawing.Point(143, 77)
        Me.imgNumPad3.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgNumPad3.Name = "imgNumPad3"
        Me.imgNumPad3.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgNumPad3.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgNumPad3.Size = New System.Drawing.Size(61, 27)
        Me.imgNumPad3.TabIndex = 3
        Me.imgNumPad3.Tag = "3"
        Me.imgNumPad3.TextDefault = "3"
        Me.imgNumPad3.TextLocation = New System.Drawing.Point(-1, 3)
        Me.imgNumPad3.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgNumPad6
        '
        Me.imgNumPad6.AutoTransparent = False
        Me.imgNumPad6.BackColor = System.Drawing.Color.Transparent
        Me.imgNumPad6.BorderColor = System.Drawing.Color.DarkGray
        Me.imgNumPad6.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.AutoSize
        Me.imgNumPad6.Checked = False
        Me.imgNumPad6.FocusedColor = System.Drawing.Color.Empty
        Me.imgNumPad6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.imgNumPad6.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgNumPad6.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgNumPad6.ImageDefault = CType(resources.GetObject("imgNumPad6.ImageDefault"), System.Drawing.Image)
        Me.imgNumPad6.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgNumPad6.ImagePressed = CType(resources.GetObject("imgNumPad6.ImagePressed"), System.Drawing.Image)
        Me.imgNumPad6.ImageVgaDefault = CType(resources.GetObject("imgNumPad6.ImageVgaDefault"), System.Drawing.Image)
        Me.imgNumPad6.Location = New System.Drawing.Point(143, 119)
        Me.imgNumPad6.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgNumPad6.Name = "imgNumPad6"
        Me.imgNumPad6.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgNumPad6.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgNumPad6.Size = New System.Drawing.Size(61, 27)
        Me.imgNumPad6.TabIndex = 6
        Me.imgNumPad6.Tag = "6"
        Me.imgNumPad6.TextDefault = "6"
        Me.imgNumPad6.TextLocation = New System.Drawing.Point(-1, 3)
        Me.imgNumPad6.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgNumPad5
        '
        Me.imgNumPad5.AutoTransparent = False
        Me.imgNumPad5.BackColor = System.Drawing.Color.Transparent
        Me.imgNumPad5.BorderColor = System.Drawing.Color.DarkGray
        Me.imgNumPad5.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.AutoSize
        Me.imgNumPad5.Checked = False
        Me.imgNumPad5.FocusedColor = System.Drawing.Color.Empty
        Me.imgNumPad5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.imgNumPad5.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgNumPad5.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgNumPad5.ImageDefault = CType(resources.GetObject("imgNumPad5.ImageDefault"), System.Drawing.Image)
        Me.imgNumPad5.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgNumPad5.ImagePressed = CType(resources.GetObject("imgNumPad5.ImagePressed"), System.Drawing.Image)
        Me.imgNumPad5.ImageVgaDefault = CType(resources.GetObject("imgNumPad5.ImageVgaDefault"), System.Drawing.Image)
        Me.imgNumPad5.Location = New System.Drawing.Point(74, 119)
        Me.imgNumPad5.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgNumPad5.Name = "imgNumPad5"
        Me.imgNumPad5.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgNumPad5.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgNumPad5.Size = New System.Drawing.Size(61, 27)
        Me.imgNumPad5.TabIndex = 5
        Me.imgNumPad5.Tag = "5"
        Me.imgNumPad5.TextDefault = "5"
        Me.imgNumPad5.TextLocation = New System.Drawing.Point(-1, 3)
        Me.imgNumPad5.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgNumPad4
        '
        Me.imgNumPad4.AutoTransparent = False
        Me.imgNumPad4.BackColor = System.Drawing.Color.Transparent
        Me.imgNumPad4.BorderColor = System.Drawing.Color.DarkGray
        Me.imgNumPad4.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.AutoSize
        Me.imgNumPad4.Checked = False
        Me.imgNumPad4.FocusedColor = System.Drawing.Color.Empty
        Me.imgNumPad4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.imgNumPad4.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgNumPad4.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgNumPad4.ImageDefault = CType(resources.GetObject("imgNumPad4.ImageDefault"), System.Drawing.Image)
        Me.imgNumPad4.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgNumPad4.ImagePressed = CType(resources.GetObject("imgNumPad4.ImagePressed"), System.Drawing.Image)
        Me.imgNumPad4.ImageVgaDefault = CType(resources.GetObject("imgNumPad4.ImageVgaDefault"), System.Drawing.Image)
        Me.imgNumPad4.Location = New System.Drawing.Point(5, 119)
        Me.imgNumPad4.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgNumPad4.Name = "imgNumPad4"
        Me.imgNumPad4.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgNumPad4.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgNumPad4.Size = New System.Drawing.Size(61, 27)
        Me.imgNumPad4.TabIndex = 4
        Me.imgNumPad4.Tag = "4"
        Me.imgNumPad4.TextDefault = "4"
        Me.imgNumPad4.TextLocation = New System.Drawing.Point(-1, 3)
        Me.imgNumPad4.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgNumPad9
        '
        Me.imgNumPad9.AutoTransparent = False
        Me.imgNumPad9.BackColor = System.Drawing.Color.Transparent
        Me.imgNumPad9.BorderColor = System.Drawing.Color.DarkGray
        Me.imgNumPad9.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.AutoSize
        Me.imgNumPad9.Checked = False
        Me.imgNumPad9.FocusedColor = System.Drawing.Color.Empty
        Me.imgNumPad9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.imgNumPad9.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgNumPad9.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgNumPad9.ImageDefault = CType(resources.GetObject("imgNumPad9.ImageDefault"), System.Drawing.Image)
        Me.imgNumPad9.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgNumPad9.ImagePressed = CType(resources.GetObject("imgNumPad9.ImagePressed"), System.Drawing.Image)
        Me.imgNumPad9.ImageVgaDefault = CType(resources.GetObject("imgNumPad9.ImageVgaDefault"), System.Drawing.Image)
        Me.imgNumPad9.Location = New System.Drawing.Point(143, 163)
        Me.imgNumPad9.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgNumPad9.Name = "imgNumPad9"
        Me.imgNumPad9.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgNumPad9.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgNumPad9.Size = New System.Drawing.Size(61, 27)
        Me.imgNumPad9.TabIndex = 9
        Me.imgNumPad9.Tag = "9"
        Me.imgNumPad9.TextDefault = "9"
        Me.imgNumPad9.TextLocation = New System.Drawing.Point(-1, 3)
        Me.imgNumPad9.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgNumPad8
        '
        Me.imgNumPad8.AutoTransparent = False
        Me.imgNumPad8.BackColor = System.Drawing.Color.Transparent
        Me.imgNumPad8.BorderColor = System.Drawing.Color.DarkGray
        Me.imgNumPad8.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.AutoSize
        Me.imgNumPad8.Checked = False
        Me.imgNumPad8.FocusedColor = System.Drawing.Color.Empty
        Me.imgNumPad8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.imgNumPad8.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgNumPad8.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgNumPad8.ImageDefault = CType(resources.GetObject("imgNumPad8.ImageDefault"), System.Drawing.Image)
        Me.imgNumPad8.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgNumPad8.ImagePressed = CType(resources.GetObject("imgNumPad8.ImagePressed"), System.Drawing.Image)
        Me.imgNumPad8.ImageVgaDefault = CType(resources.GetObject("imgNumPad8.ImageVgaDefault"), System.Drawing.Image)
        Me.imgNumPad8.Location = New System.Drawing.Point(74, 163)
        Me.imgNumPad8.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgNumPad8.Name = "imgNumPad8"
        Me.imgNumPad8.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgNumPad8.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgNumPad8.Size = New System.Drawing.Size(61, 27)
        Me.imgNumPad8.TabIndex = 8
        Me.imgNumPad8.Tag = "8"
        Me.imgNumPad8.TextDefault = "8"
        Me.imgNumPad8.TextLocation = New System.Drawing.Point(-1, 3)
        Me.imgNumPad8.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgNumPad7
        '
        Me.imgNumPad7.AutoTransparent = False
        Me.imgNumPad7.BackColor = System.Drawing.Color.Transparent
        Me.imgNumPad7.BorderColor = System.Drawing.Color.DarkGray
        Me.imgNumPad7.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.AutoSize
        Me.imgNumPad7.Checked = False
        Me.imgNumPad7.FocusedColor = System.Drawing.Color.Empty
        Me.imgNumPad7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.imgNumPad7.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgNumPad7.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgNumPad7.ImageDefault = CType(resources.GetObject("imgNumPad7.ImageDefault"), System.Drawing.Image)
        Me.imgNumPad7.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgNumPad7.ImagePressed = CType(resources.GetObject("imgNumPad7.ImagePressed"), System.Drawing.Image)
        Me.imgNumPad7.ImageVgaDefault = CType(resources.GetObject("imgNumPad7.ImageVgaDefault"), System.Drawing.Image)
        Me.imgNumPad7.Location = New System.Drawing.Point(5, 163)
        Me.imgNumPad7.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgNumPad7.Name = "imgNumPad7"
        Me.imgNumPad7.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgNumPad7.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgNumPad7.Size = New System.Drawing.Size(61, 27)
        Me.imgNumPad7.TabIndex = 7
        Me.imgNumPad7.Tag = "7"
        Me.imgNumPad7.TextDefault = "7"
        Me.imgNumPad7.TextLocation = New System.Drawing.Point(-1, 3)
        Me.imgNumPad7.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgNumPad0
        '
        Me.imgNumPad0.AutoTransparent = False
        Me.imgNumPad0.BackColor = System.Drawing.Color.Transparent
        Me.imgNumPad0.BorderColor = System.Drawing.Color.DarkGray
        Me.imgNumPad0.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.AutoSize
        Me.imgNumPad0.Checked = False
        Me.imgNumPad0.FocusedColor = System.Drawing.Color.Empty
        Me.imgNumPad0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.imgNumPad0.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgNumPad0.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgNumPad0.ImageDefault = CType(resources.GetObject("imgNumPad0.ImageDefault"), System.Drawing.Image)
        Me.imgNumPad0.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgNumPad0.ImagePressed = CType(resources.GetObject("imgNumPad0.ImagePressed"), System.Drawing.Image)
        Me.imgNumPad0.ImageVgaDefault = CType(resources.GetObject("imgNumPad0.ImageVgaDefault"), System.Drawing.Image)
        Me.imgNumPad0.Location = New System.Drawing.Point(74, 207)
        Me.imgNumPad0.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgNumPad0.Name = "imgNumPad0"
        Me.imgNumPad0.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgNumPad0.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgNumPad0.Size = New System.Drawing.Size(61, 27)
        Me.imgNumPad0.TabIndex = 10
        Me.imgNumPad0.Tag = "0"
        Me.imgNumPad0.TextDefault = "0"
        Me.imgNumPad0.TextLocation = New System.Drawing.Point(-1, 3)
        Me.imgNumPad0.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgNumPadDp
        '
        Me.imgNumPadDp.AutoTransparent = False
        Me.imgNumPadDp.BackColor = System.Drawing.Color.Transparent
        Me.imgNumPadDp.BorderColor = System.Drawing.Color.DarkGray
        Me.imgNumPadDp.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Regular
        Me.imgNumPadDp.Checked = False
        Me.imgNumPadDp.FocusedColor = System.Drawing.Color.Empty
        Me.imgNumPadDp.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.imgNumPadDp.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgNumPadDp.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgNumPadDp.ImageDefault = CType(resources.GetObject("imgNumPadDp.ImageDefault"), System.Drawing.Image)
        Me.imgNumPadDp.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgNumPadDp.ImagePressed = CType(resources.GetObject("imgNumPadDp.ImagePressed"), System.Drawing.Image)
        Me.imgNumPadDp.ImageVgaDefault = CType(resources.GetObject("imgNumPadDp.ImageVgaDefault"), System.Drawing.Image)
        Me.imgNumPadDp.Location = New System.Drawing.Point(5, 207)
        Me.imgNumPadDp.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgNumPadDp.Name = "imgNumPadDp"
        Me.imgNumPadDp.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgNumPadDp.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgNumPadDp.Size = New System.Drawing.Size(61, 27)
        Me.imgNumPadDp.TabIndex = 11
        Me.imgNumPadDp.Tag = "."
        Me.imgNumPadDp.TextDefault = "."
        Me.imgNumPadDp.TextLocation = New System.Drawing.Point(-1, 3)
        Me.imgNumPadDp.Visible = False
        Me.imgNumPadDp.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgNumPadEnter
        '
        Me.imgNumPadEnter.AutoTransparent = False
        Me.imgNumPadEnter.BackColor = System.Drawing.Color.Transparent
        Me.imgNumPadEnter.BorderColor = System.Drawing.Color.DarkGray
        Me.imgNumPadEnter.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Regular
        Me.imgNumPadEnter.Checked = False
        Me.imgNumPadEnter.FocusedColor = System.Drawing.Color.Empty
        Me.imgNumPadEnter.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.imgNumPadEnter.ForeColor = System.Drawing.Color.Black
        Me.imgNumPadEnter.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgNumPadEnter.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgNumPadEnter.ImageDefault = CType(resources.GetObject("imgNumPadEnter.ImageDefault"), System.Drawing.Image)
        Me.imgNumPadEnter.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgNumPadEnter.ImagePressed = CType(resources.GetObject("imgNumPadEnter.ImagePressed"), System.Drawing.Image)
        Me.imgNumPadEnter.Location = New System.Drawing.Point(216, 207)
        Me.imgNumPadEnter.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgNumPadEnter.Name = "imgNumPadEnter"
        Me.imgNumPadEnter.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgNumPadEnter.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgNumPadEnter.Size = New System.Drawing.Size(100, 27)
        Me.imgNumPadEnter.TabIndex = 12
        Me.imgNumPadEnter.Tag = "9"
        Me.imgNumPadEnter.TextDefault = "Enter"
        Me.imgNumPadEnter.TextLocation = New System.Drawing.Point(-1, 3)
        Me.imgNumPadEnter.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgNumPadClear
        '
        Me.imgNumPadClear.AutoTransparent = False
        Me.imgNumPadClear.BackColor = System.Drawing.Color.Transparent
        Me.imgNumPadClear.BorderColor = System.Drawing.Color.DarkGray
        Me.imgNumPadClear.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Regular
        Me.imgNumPadClear.Checked = False
        Me.imgNumPadClear.FocusedColor = System.Drawing.Color.Empty
        Me.imgNumPadClear.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.imgNumPadClear.ForeColor = System.Drawing.Color.Black
        Me.imgNumPadClear.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgNumPadClear.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgNumPadClear.ImageDefault = CType(resources.GetObject("imgNumPadClear.ImageDefault"), System.Drawing.Image)
        Me.imgNumPadClear.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgNumPadClear.ImagePressed = CType(resources.GetObject("imgNumPadClear.ImagePressed"), System.Drawing.Image)
        Me.imgNumPadClear.Location = New System.Drawing.Point(216, 163)
        Me.imgNumPadClear.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgNumPadClear.Name = "imgNumPadClear"
        Me.imgNumPadClear.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgNumPadClear.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgNumPadClear.Size = New System.Drawing.Size(100, 27)
        Me.imgNumPadClear.TabIndex = 13
        Me.imgNumPadClear.Tag = "9"
        Me.imgNumPadClear.TextDefault = "Clear"
        Me.imgNumPadClear.TextLocation = New System.Drawing.Point(-1, 3)
        Me.imgNumPadClear.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgNumPadCancel
        '
        Me.imgNumPadCancel.AutoTransparent = False
        Me.imgNumPadCancel.BackColor = System.Drawing.Color.Transparent
        Me.imgNumPadCancel.BorderColor = System.Drawing.Color.DarkGray
        Me.imgNumPadCancel.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Regular
        Me.imgNumPadCancel.Checked = False
        Me.imgNumPadCancel.FocusedColor = System.Drawing.Color.Empty
        Me.imgNumPadCancel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.imgNumPadCancel.ForeColor = System.Drawing.Color.Black
        Me.imgNumPadCancel.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgNumPadCancel.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgNumPadCancel.ImageDefault = CType(resources.GetObject("imgNumPadCancel.ImageDefault"), System.Drawing.Image)
        Me.imgNumPadCancel.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgNumPadCancel.ImagePressed = CType(resources.GetObject("imgNumPadCancel.ImagePressed"), System.Drawing.Image)
        Me.imgNumPadCancel.Location = New System.Drawing.Point(216, 119)
        Me.imgNumPadCancel.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgNumPadCancel.Name = "imgNumPadCancel"
        Me.imgNumPadCancel.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgNumPadCancel.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgNumPadCancel.Size = New System.Drawing.Size(100, 27)
        Me.imgNumPadCancel.TabIndex = 14
        Me.imgNumPadCancel.Tag = "9"
        Me.imgNumPadCancel.TextDefault = "Cancel"
        Me.imgNumPadCancel.TextLocation = New System.Drawing.Point(-1, 3)
        Me.imgNumPadCancel.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgNumPadBack
        '
        Me.imgNumPadBack.AutoTransparent = False
        Me.imgNumPadBack.BackColor = System.Drawing.Color.Transparent
        Me.imgNumPadBack.BorderColor = System.Drawing.Color.Black
        Me.imgNumPadBack.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Regular
        Me.imgNumPadBack.Checked = False
        Me.imgNumPadBack.FocusedColor = System.Drawing.Color.Empty
        Me.imgNumPadBack.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.imgNumPadBack.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgNumPadBack.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgNumPadBack.ImageDefault = CType(resources.GetObject("imgNumPadBack.ImageDefault"), System.Drawing.Image)
        Me.imgNumPadBack.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgNumPadBack.ImagePressed = CType(resources.GetObject("imgNumPadBack.ImagePressed"), System.Drawing.Image)
        Me.imgNumPadBack.Location = New System.Drawing.Point(157, 35)
        Me.imgNumPadBack.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgNumPadBack.Name = "imgNumPadBack"
        Me.imgNumPadBack.PressedBackColor = System.Drawing.Color.Empty
        Me.imgNumPadBack.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgNumPadBack.Size = New System.Drawing.Size(47, 27)
        Me.imgNumPadBack.TabIndex = 15
        Me.imgNumPadBack.Tag = "3"
        Me.imgNumPadBack.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgNumPadBack.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgNumPad1
        '
        Me.imgNumPad1.AutoTransparent = False
        Me.imgNumPad1.BackColor = System.Drawing.Color.Transparent
        Me.imgNumPad1.BorderColor = System.Drawing.Color.DarkGray
        Me.imgNumPad1.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.AutoSize
        Me.imgNumPad1.Checked = False
        Me.imgNumPad1.FocusedColor = System.Drawing.Color.Empty
        Me.imgNumPad1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.imgNumPad1.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgNumPad1.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgNumPad1.ImageDefault = CType(resources.GetObject("imgNumPad1.ImageDefault"), System.Drawing.Image)
        Me.imgNumPad1.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgNumPad1.ImagePressed = CType(resources.GetObject("imgNumPad1.ImagePressed"), System.Drawing.Image)
        Me.imgNumPad1.ImageVgaDefault = CType(resources.GetObject("imgNumPad1.ImageVgaDefault"), System.Drawing.Image)
        Me.imgNumPad1.Location = New System.Drawing.Point(5, 77)
        Me.imgNumPad1.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgNumPad1.Name = "imgNumPad1"
        Me.imgNumPad1.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgNumPad1.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgNumPad1.Size = New System.Drawing.Size(61, 27)
        Me.imgNumPad1.TabIndex = 16
        Me.imgNumPad1.Tag = "1"
        Me.imgNumPad1.TextDefault = "1"
        Me.imgNumPad1.TextLocation = New System.Drawing.Point(-1, 3)
        Me.imgNumPad1.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'lblNumPad
        '
        Me.lblNumPad.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblNumPad.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblNumPad.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblNumPad.Location = New System.Drawing.Point(0, 0)
        Me.lblNumPad.Name = "lblNumPad"
        Me.lblNumPad.Size = New System.Drawing.Size(320, 20)
        Me.lblNumPad.Text = "Label1"
        '
        'imgPlusMinus
        '
        Me.imgPlusMinus.AutoTransparent = False
        Me.imgPlusMinus.BackColor = System.Drawing.Color.Transparent
        Me.imgPlusMinus.BorderColor = System.Drawing.Color.DarkGray
        Me.imgPlusMinus.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Regular
        Me.imgPlusMinus.Checked = False
        Me.imgPlusMinus.FocusedColor = System.Drawing.Color.Empty
        Me.imgPlusMinus.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.imgPlusMinus.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgPlusMinus.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgPlusMinus.ImageDefault = CType(resources.GetObject("imgPlusMinus.ImageDefault"), System.Drawing.Image)
        Me.imgPlusMinus.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgPlusMinus.ImagePressed = CType(resources.GetObject("imgPlusMinus.ImagePressed"), System.Drawing.Image)
        Me.imgPlusMinus.ImageVgaDefault = CType(resources.GetObject("imgPlusMinus.ImageVgaDefault"), System.Drawing.Image)
        Me.imgPlusMinus.Location = New System.Drawing.Point(141, 207)
        Me.imgPlusMinus.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgPlusMinus.Name = "imgPlusMinus"
        Me.imgPlusMinus.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgPlusMinus.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgPlusMinus.Size = New System.Drawing.Size(61, 27)
        Me.imgPlusMinus.TabIndex = 17
        Me.imgPlusMinus.Tag = "."
        Me.imgPlusMinus.TextDefault = "+/-"
        Me.imgPlusMinus.TextLocation = New System.Drawing.Point(-1, 3)
        Me.imgPlusMinus.Visible = False
        Me.imgPlusMinus.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'frmNumpadDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(320, 240)
        Me.ControlBox = False
        Me.Controls.Add(Me.imgPlusMinus)
        Me.Controls.Add(Me.lblNumPad)
        Me.Controls.Add(Me.imgNumPad1)
        Me.Controls.Add(Me.imgNumPadBack)
        Me.Controls.Add(Me.imgNumPadCancel)
        Me.Controls.Add(Me.imgNumPadClear)
        Me.Controls.Add(Me.imgNumPadEnter)
        Me.Controls.Add(Me.imgNumPadDp)
        Me.Controls.Add(Me.imgNumPad0)
        Me.Controls.Add(Me.imgNumPad9)
        Me.Controls.Add(Me.imgNumPad8)
        Me.Controls.Add(Me.imgNumPad7)
        Me.Controls.Add(Me.imgNumPad6)
        Me.Controls.Add(Me.imgNumPad5)
        Me.Controls.Add(Me.imgNumPad4)
        Me.Controls.Add(Me.imgNumPad3)
        Me.Controls.Add(Me.imgNumPad2)
        Me.Controls.Add(Me.txtNumPad)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNumpadDialog"
        Me.Text = "NumPad"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtNumPad As System.Windows.Forms.TextBox
    Friend WithEvents imgNumPad2 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgNumPad3 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgNumPad6 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgNumPad5 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgNumPad4 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgNumPad9 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgNumPad8 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgNumPad7 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgNumPad0 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgNumPadDp As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgNumPadEnter As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgNumPadClear As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgNumPadCancel As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgNumPadBack As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgNumPad1 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents lblNumPad As System.Windows.Forms.Label
    Friend WithEvents imgPlusMinus As Resco.Controls.OutlookControls.ImageButton
End Class
