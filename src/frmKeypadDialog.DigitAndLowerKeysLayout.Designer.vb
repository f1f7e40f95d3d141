Partial Public Class frmKeypadDialog
    Inherits System.Windows.Forms.Form


    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(frmKeypadDialog))
        '
        'ImageButton37
        '
        Me.ImageButton37.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton37.Name = "ImageButton37"
        Me.ImageButton37.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton37.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton37.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton37.TabIndex = 56
        Me.ImageButton37.Tag = "1"
        Me.ImageButton37.TextDefault = "0"
        Me.ImageButton37.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton37.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton38
        '
        Me.ImageButton38.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton38.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton38.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Standard
        Me.ImageButton38.Checked = False
        Me.ImageButton38.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton38.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton38.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton38.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton38.ImageDefault = CType(resources.GetObject("ImageButton38.ImageDefault"), System.Drawing.Image)
        Me.ImageButton38.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton38.ImagePressed = CType(resources.GetObject("ImageButton38.ImagePressed"), System.Drawing.Image)
        Me.ImageButton38.Location = New System.Drawing.Point(259, 1)
        Me.ImageButton38.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton38.Name = "ImageButton38"
        Me.ImageButton38.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton38.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton38.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton38.TabIndex = 55
        Me.ImageButton38.Tag = "1"
        Me.ImageButton38.TextDefault = "9"
        Me.ImageButton38.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton38.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton39
        '
        Me.ImageButton39.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton39.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton39.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Standard
        Me.ImageButton39.Checked = False
        Me.ImageButton39.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton39.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton39.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton39.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton39.ImageDefault = CType(resources.GetObject("ImageButton39.ImageDefault"), System.Drawing.Image)
        Me.ImageButton39.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton39.ImagePressed = CType(resources.GetObject("ImageButton39.ImagePressed"), System.Drawing.Image)
        Me.ImageButton39.Location = New System.Drawing.Point(227, 1)
        Me.ImageButton39.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton39.Name = "ImageButton39"
        Me.ImageButton39.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton39.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton39.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton39.TabIndex = 54
        Me.ImageButton39.Tag = "1"
        Me.ImageButton39.TextDefault = "8"
        Me.ImageButton39.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton39.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton40
        '
        Me.ImageButton40.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton40.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton40.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Standard
        Me.ImageButton40.Checked = False
        Me.ImageButton40.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton40.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton40.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton40.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton40.ImageDefault = CType(resources.GetObject("ImageButton40.ImageDefault"), System.Drawing.Image)
        Me.ImageButton40.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton40.ImagePressed = CType(resources.GetObject("ImageButton40.ImagePressed"), System.Drawing.Image)
        Me.ImageButton40.Location = New System.Drawing.Point(195, 1)
        Me.ImageButton40.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton40.Name = "ImageButton40"
        Me.ImageButton40.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton40.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton40.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton40.TabIndex = 53
        Me.ImageButton40.Tag = "1"
        Me.ImageButton40.TextDefault = "7"
        Me.ImageButton40.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton40.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton41
        '
        Me.ImageButton41.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton41.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton41.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Standard
        Me.ImageButton41.Checked = False
        Me.ImageButton41.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton41.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton41.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton41.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton41.ImageDefault = CType(resources.GetObject("ImageButton41.ImageDefault"), System.Drawing.Image)
        Me.ImageButton41.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton41.ImagePressed = CType(resources.GetObject("ImageButton41.ImagePressed"), System.Drawing.Image)
        Me.ImageButton41.Location = New System.Drawing.Point(163, 1)
        Me.ImageButton41.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton41.Name = "ImageButton41"
        Me.ImageButton41.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton41.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton41.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton41.TabIndex = 52
        Me.ImageButton41.Tag = "1"
        Me.ImageButton41.TextDefault = "6"
        Me.ImageButton41.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton41.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton42
        '
        Me.ImageButton42.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton42.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton42.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Standard
        Me.ImageButton42.Checked = False
        Me.ImageButton42.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton42.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton42.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton42.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton42.ImageDefault = CType(resources.GetObject("ImageButton42.ImageDefault"), System.Drawing.Image)
        Me.ImageButton42.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton42.ImagePressed = CType(resources.GetObject("ImageButton42.ImagePressed"), System.Drawing.Image)
        Me.ImageButton42.Location = New System.Drawing.Point(131, 1)
        Me.ImageButton42.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton42.Name = "ImageButton42"
        Me.ImageButton42.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton42.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton42.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton42.TabIndex = 51
        Me.ImageButton42.Tag = "1"
        Me.ImageButton42.TextDefault = "5"
        Me.ImageButton42.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton42.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton43
        '
        Me.ImageButton43.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton43.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton43.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Standard
        Me.ImageButton43.Checked = False
        Me.ImageButton43.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton43.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton43.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton43.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton43.ImageDefault = CType(resources.GetObject("ImageButton43.ImageDefault"), System.Drawing.Image)
        Me.ImageButton43.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton43.ImagePressed = CType(resources.GetObject("ImageButton43.ImagePressed"), System.Drawing.Image)
        Me.ImageButton43.Location = New System.Drawing.Point(99, 1)
        Me.ImageButton43.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton43.Name = "ImageButton43"
        Me.ImageButton43.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton43.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton43.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton43.TabIndex = 50
        Me.ImageButton43.Tag = "1"
        Me.ImageButton43.TextDefault = "4"
        Me.ImageButton43.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton43.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton44
        '
        Me.ImageButton44.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton44.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton44.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Standard
        Me.ImageButton44.Checked = False
        Me.ImageButton44.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton44.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton44.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton44.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton44.ImageDefault = CType(resources.GetObject("ImageButton44.ImageDefault"), System.Drawing.Image)
        Me.ImageButton44.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton44.ImagePressed = CType(resources.GetObject("ImageButton44.ImagePressed"), System.Drawing.Image)
        Me.ImageButton44.Location = New System.Drawing.Point(67, 1)
        Me.ImageButton44.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton44.Name = "ImageButton44"
        Me.ImageButton44.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton44.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton44.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton44.TabIndex = 49
        Me.ImageButton44.Tag = "1"
        Me.ImageButton44.TextDefault = "3"
        Me.ImageButton44.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton44.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton45
        '
        Me.ImageButton45.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton45.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton45.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Standard
        Me.ImageButton45.Checked = False
        Me.ImageButton45.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton45.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton45.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton45.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton45.ImageDefault = CType(resources.GetObject("ImageButton45.ImageDefault"), System.Drawing.Image)
        Me.ImageButton45.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton45.ImagePressed = CType(resources.GetObject("ImageButton45.ImagePressed"), System.Drawing.Image)
        Me.ImageButton45.Location = New System.Drawing.Point(35, 1)
        Me.ImageButton45.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton45.Name = "ImageButton45"
        Me.ImageButton45.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton45.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton45.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton45.TabIndex = 48
        Me.ImageButton45.Tag = "1"
        Me.ImageButton45.TextDefault = "2"
        Me.ImageButton45.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton45.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton46
        '
        Me.ImageButton46.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton46.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton46.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Standard
        Me.ImageButton46.Checked = False
        Me.ImageButton46.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton46.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton46.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton46.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton46.ImageDefault = CType(resources.GetObject("ImageButton46.ImageDefault"), System.Drawing.Image)
        Me.ImageButton46.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton46.ImagePressed = CType(resources.GetObject("ImageButton46.ImagePressed"), System.Drawing.Image)
        Me.ImageButton46.Location = New System.Drawing.Point(3, 1)
        Me.ImageButton46.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton46.Name = "ImageButton46"
        Me.ImageButton46.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton46.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton46.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton46.TabIndex = 47
        Me.ImageButton46.Tag = ""
        Me.ImageButton46.TextDefault = "1"
        Me.ImageButton46.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton46.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton47
        '
        Me.ImageButton47.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton47.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton47.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Standard
        Me.ImageButton47.Checked = False
        Me.ImageButton47.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton47.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton47.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton47.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton47.ImageDefault = CType(resources.GetObject("ImageButton47.ImageDefault"), System.Drawing.Image)
        Me.ImageButton47.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton47.ImagePressed = CType(resources.GetObject("ImageButton47.ImagePressed"), System.Drawing.Image)
        Me.ImageButton47.Location = New System.Drawing.Point(227, 100)
        Me.ImageButton47.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton47.Name = "ImageButton47"
        Me.ImageButton47.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton47.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton47.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton47.TabIndex = 42
        Me.ImageButton47.Tag = "1"
        Me.ImageButton47.TextDefault = "m"
        Me.ImageButton47.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton47.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton48
        '
        Me.ImageButton48.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton48.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton48.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Standard
        Me.ImageButton48.Checked = False
        Me.ImageButton48.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton48.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton48.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton48.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton48.ImageDefault = CType(resources.GetObject("ImageButton48.ImageDefault"), System.Drawing.Image)
        Me.ImageButton48.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton48.ImagePressed = CType(resources.GetObject("ImageButton48.ImagePressed"), System.Drawing.Image)
        Me.ImageButton48.Location = New System.Drawing.Point(195, 100)
        Me.ImageButton48.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton48.Name = "ImageButton48"
        Me.ImageButton48.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton48.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton48.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton48.TabIndex = 41
        Me.ImageButton48.Tag = "1"
        Me.ImageButton48.TextDefault = "n"
        Me.ImageButton48.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton48.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton49
        '
        Me.ImageButton49.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton49.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton49.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Standard
        Me.ImageButton49.Checked = False
        Me.ImageButton49.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton49.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton49.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton49.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton49.ImageDefault = CType(resources.GetObject("ImageButton49.ImageDefault"), System.Drawing.Image)
        Me.ImageButton49.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton49.ImagePressed = CType(resources.GetObject("ImageButton49.ImagePressed"), System.Drawing.Image)
        Me.ImageButton49.Location = New System.Drawing.Point(163, 100)
        Me.ImageButton49.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton49.Name = "ImageButton49"
        Me.ImageButton49.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton49.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton49.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton49.TabIndex = 40
        Me.ImageButton49.Tag = "1"
        Me.ImageButton49.TextDefault = "b"
        Me.ImageButton49.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton49.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton50
        '
        Me.ImageButton50.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton50.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton50.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Standard
        Me.ImageButton50.Checked = False
        Me.ImageButton50.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton50.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton50.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton50.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton50.ImageDefault = CType(resources.GetObject("ImageButton50.ImageDefault"), System.Drawing.Image)
        Me.ImageButton50.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton50.ImagePressed = CType(resources.GetObject("ImageButton50.ImagePressed"), System.Drawing.Image)
        Me.ImageButton50.Location = New System.Drawing.Point(131, 100)
        Me.ImageButton50.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton50.Name = "ImageButton50"
        Me.ImageButton50.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton50.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton50.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton50.TabIndex = 39
        Me.ImageButton50.Tag = "1"
        Me.ImageButton50.TextDefault = "v"
        Me.ImageButton50.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton50.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton51
        '
        Me.ImageButton51.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton51.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton51.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Standard
        Me.ImageButton51.Checked = False
        Me.ImageButton51.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton51.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton51.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton51.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton51.ImageDefault = CType(resources.GetObject("ImageButton51.ImageDefault"), System.Drawing.Image)
        Me.ImageButton51.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton51.ImagePressed = CType(resources.GetObject("ImageButton51.ImagePressed"), System.Drawing.Image)
        Me.ImageButton51.Location = New System.Drawing.Point(99, 100)
        Me.ImageButton51.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton51.Name = "ImageButton51"
        Me.ImageButton51.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton51.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton51.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton51.TabIndex = 38
        Me.ImageButton51.Tag = "1"
        Me.ImageButton51.TextDefault = "c"
        Me.ImageButton51.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton51.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton52
        '
        Me.ImageButton52.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton52.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton52.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Standard
        Me.ImageButton52.Checked = False
        Me.ImageButton52.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton52.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton52.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton52.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton52.ImageDefault = CType(resources.GetObject("ImageButton52.ImageDefault"), System.Drawing.Image)
        Me.ImageButton52.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton52.ImagePressed = CType(resources.GetObject("ImageButton52.ImagePressed"), System.Drawing.Image)
        Me.ImageButton52.Location = New System.Drawing.Point(67, 100)
        Me.ImageButton52.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton52.Name = "ImageButton52"
        Me.ImageButton52.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton52.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton52.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton52.TabIndex = 37
        Me.ImageButton52.Tag = "1"
        Me.ImageButton52.TextDefault = "x"
        Me.ImageButton52.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton52.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton53
        '
        Me.ImageButton53.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton53.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton53.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Standard
        Me.ImageButton53.Checked = False
        Me.ImageButton53.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton53.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton53.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton53.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton53.ImageDefault = CType(resources.GetObject("ImageButton53.ImageDefault"), System.Drawing.Image)
        Me.ImageButton53.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton53.ImagePressed = CType(resources.GetObject("ImageButton53.ImagePressed"), System.Drawing.Image)
        Me.ImageButton53.Location = New System.Drawing.Point(35, 100)
        Me.ImageButton53.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton53.Name = "ImageButton53"
        Me.ImageButton53.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton53.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton53.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton53.TabIndex = 36
        Me.ImageButton53.Tag = "1"
        Me.ImageButton53.TextDefault = "z"
        Me.ImageButton53.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton53.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton54
        '
        Me.ImageButton54.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton54.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton54.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Standard
        Me.ImageButton54.Checked = False
        Me.ImageButton54.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton54.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton54.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton54.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton54.ImageDefault = CType(resources.GetObject("ImageButton54.ImageDefault"), System.Drawing.Image)
        Me.ImageButton54.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton54.ImagePressed = CType(resources.GetObject("ImageButton54.ImagePressed"), System.Drawing.Image)
        Me.ImageButton54.Location = New System.Drawing.Point(272, 67)
        Me.ImageButton54.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton54.Name = "ImageButton54"
        Me.ImageButton54.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton54.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton54.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton54.TabIndex = 35
        Me.ImageButton54.Tag = "1"
        Me.ImageButton54.TextDefault = "l"
        Me.ImageButton54.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton54.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton55
        '
        Me.ImageButton55.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton55.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton55.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Standard
        Me.ImageButton55.Checked = False
        Me.ImageButton55.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton55.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton55.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton55.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton55.ImageDefault = CType(resources.GetObject("ImageButton55.ImageDefault"), System.Drawing.Image)
        Me.ImageButton55.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton55.ImagePressed = CType(resources.GetObject("ImageButton55.ImagePressed"), System.Drawing.Image)
        Me.ImageButton55.Location = New System.Drawing.Point(240, 67)
        Me.ImageButton55.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton55.Name = "ImageButton55"
        Me.ImageButton55.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton55.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton55.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton55.TabIndex = 34
        Me.ImageButton55.Tag = "1"
        Me.ImageButton55.TextDefault = "k"
        Me.ImageButton55.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton55.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton56
        '
        Me.ImageButton56.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton56.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton56.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Standard
        Me.ImageButton56.Checked = False
        Me.ImageButton56.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton56.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton56.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton56.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton56.ImageDefault = CType(resources.GetObject("ImageButton56.ImageDefault"), System.Drawing.Image)
        Me.ImageButton56.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton56.ImagePressed = CType(resources.GetObject("ImageButton56.ImagePressed"), System.Drawing.Image)
        Me.ImageButton56.Location = New System.Drawing.Point(208, 67)
        Me.ImageButton56.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton56.Name = "ImageButton56"
        Me.ImageButton56.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton56.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton56.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton56.TabIndex = 33
        Me.ImageButton56.Tag = "1"
        Me.ImageButton56.TextDefault = "j"
        Me.ImageButton56.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton56.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton57
        '
        Me.ImageButton57.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton57.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton57.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Standard
        Me.ImageButton57.Checked = False
        Me.ImageButton57.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton57.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton57.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton57.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton57.ImageDefault = CType(resources.GetObject("ImageButton57.ImageDefault"), System.Drawing.Image)
        Me.ImageButton57.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton57.ImagePressed = CType(resources.GetObject("ImageButton57.ImagePressed"), System.Drawing.Image)
        Me.ImageButton57.Location = New System.Drawing.Point(176, 67)
        Me.ImageButton57.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton57.Name = "ImageButton57"
        Me.ImageButton57.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton57.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton57.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton57.TabIndex = 32
        Me.ImageButton57.Tag = "1"
        Me.ImageButton57.TextDefault = "h"
        Me.ImageButton57.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton57.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton58
        '
        Me.ImageButton58.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton58.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton58.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Standard
        Me.ImageButton58.Checked = False
        Me.ImageButton58.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton58.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton58.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton58.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton58.ImageDefault = CType(resources.GetObject("ImageButton58.ImageDefault"), System.Drawing.Image)
        Me.ImageButton58.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton58.ImagePressed = CType(resources.GetObject("ImageButton58.ImagePressed"), System.Drawing.Image)
        Me.ImageButton58.Location = New System.Drawing.Point(144, 67)
        Me.ImageButton58.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton58.Name = "ImageButton58"
        Me.ImageButton58.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton58.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton58.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton58.TabIndex = 31
        Me.ImageButton58.Tag = "1"
        Me.ImageButton58.TextDefault = "g"
        Me.ImageButton58.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton58.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton59
        '
        Me.ImageButton59.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton59.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton59.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Standard
        Me.ImageButton59.Checked = False
        Me.ImageButton59.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton59.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton59.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton59.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton59.ImageDefault = CType(resources.GetObject("ImageButton59.ImageDefault"), System.Drawing.Image)
        Me.ImageButton59.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton59.ImagePressed = CType(resources.GetObject("ImageButton59.ImagePressed"), System.Drawing.Image)
        Me.ImageButton59.Location = New System.Drawing.Point(112, 67)
        Me.ImageButton59.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton59.Name = "ImageButton59"
        Me.ImageButton59.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton59.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton59.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton59.TabIndex = 30
        Me.ImageButton59.Tag = "1"
        Me.ImageButton59.TextDefault = "f"
        Me.ImageButton59.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton59.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton60
        '
        Me.ImageButton60.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton60.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton60.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Standard
        Me.ImageButton60.Checked = False
        Me.ImageButton60.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton60.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton60.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton60.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton60.ImageDefault = CType(resources.GetObject("ImageButton60.ImageDefault"), System.Drawing.Image)
        Me.ImageButton60.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton60.ImagePressed = CType(resources.GetObject("ImageButton60.ImagePressed"), System.Drawing.Image)
        Me.ImageButton60.Location = New System.Drawing.Point(80, 67)
        Me.ImageButton60.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton60.Name = "ImageButton60"
        Me.ImageButton60.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton60.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton60.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton60.TabIndex = 29
        Me.ImageButton60.Tag = "1"
        Me.ImageButton60.TextDefault = "d"
        Me.ImageButton60.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton60.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton61
        '
        Me.ImageButton61.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton61.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton61.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Standard
        Me.ImageButton61.Checked = False
        Me.ImageButton61.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton61.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton61.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton61.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton61.ImageDefault = CType(resources.GetObject("ImageButton61.ImageDefault"), System.Drawing.Image)
        Me.ImageButton61.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton61.ImagePressed = CType(resources.GetObject("ImageButton61.ImagePressed"), System.Drawing.Image)
        Me.ImageButton61.Location = New System.Drawing.Point(48, 67)
        Me.ImageButton61.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton61.Name = "ImageButton61"
        Me.ImageButton61.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton61.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton61.Size = New System.Drawing.Size(27, 27)
        Me.ImageButton61.TabIndex = 28
        Me.ImageButton61.Tag = "1"
        Me.ImageButton61.TextDefault = "s"
        Me.ImageButton61.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton61.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton62
        '
        Me.ImageButton62.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton62.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton62.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Standard
        Me.ImageButton62.Checked = False
        Me.ImageButton62.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton62.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ImageButton62.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton62.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton62.ImageDefault = CType(resources.GetObject("ImageButton62.ImageDefault"), System.Drawing.Image)
        Me.ImageButton62.ImageLocation = New System.Drawing.Point(-1, -1)

    End Sub
End Class
