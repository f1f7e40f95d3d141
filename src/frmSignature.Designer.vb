<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSignature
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSignature))
        Me.InkBox1 = New Resco.Controls.OutlookControls.InkBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdMain = New Resco.Controls.OutlookControls.ImageButton
        Me.imgClear = New Resco.Controls.OutlookControls.ImageButton
        Me.imgLoad = New Resco.Controls.OutlookControls.ImageButton
        Me.imgSave = New Resco.Controls.OutlookControls.ImageButton
        Me.imgCancel = New Resco.Controls.OutlookControls.ImageButton
        Me.SuspendLayout()
        '
        'InkBox1
        '
        Me.InkBox1.BackColor = System.Drawing.Color.White
        Me.InkBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InkBox1.ForeColor = System.Drawing.Color.Black
        Me.InkBox1.ImageSize = New System.Drawing.Size(300, 130)
        Me.InkBox1.Location = New System.Drawing.Point(10, 54)
        Me.InkBox1.Name = "InkBox1"
        Me.InkBox1.PenWidth = 2
        Me.InkBox1.ScrollBarHeight = 13
        Me.InkBox1.ScrollBarWidth = 13
        Me.InkBox1.Size = New System.Drawing.Size(300, 130)
        Me.InkBox1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(2, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(317, 21)
        Me.Label1.Text = "Sign Below for report authentication"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmdMain
        '
        Me.cmdMain.AutoTransparent = False
        Me.cmdMain.BackColor = System.Drawing.Color.Transparent
        Me.cmdMain.BorderColor = System.Drawing.SystemColors.Control
        Me.cmdMain.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.cmdMain.Checked = False
        Me.cmdMain.FocusedColor = System.Drawing.Color.Empty
        Me.cmdMain.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.cmdMain.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.cmdMain.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.cmdMain.ImageDefault = CType(resources.GetObject("cmdMain.ImageDefault"), System.Drawing.Image)
        Me.cmdMain.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.cmdMain.ImagePressed = CType(resources.GetObject("cmdMain.ImagePressed"), System.Drawing.Image)
        Me.cmdMain.Location = New System.Drawing.Point(22, 199)
        Me.cmdMain.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.cmdMain.Name = "cmdMain"
        Me.cmdMain.PressedBackColor = System.Drawing.Color.Empty
        Me.cmdMain.PressedBorderColor = System.Drawing.Color.Empty
        Me.cmdMain.Size = New System.Drawing.Size(83, 27)
        Me.cmdMain.TabIndex = 77
        Me.cmdMain.TextDefault = "Accept"
        Me.cmdMain.TextLocation = New System.Drawing.Point(-1, 5)
        Me.cmdMain.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgClear
        '
        Me.imgClear.AutoTransparent = False
        Me.imgClear.BackColor = System.Drawing.Color.Transparent
        Me.imgClear.BorderColor = System.Drawing.Color.Empty
        Me.imgClear.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgClear.Checked = False
        Me.imgClear.FocusedColor = System.Drawing.Color.Empty
        Me.imgClear.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgClear.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgClear.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgClear.ImageDefault = CType(resources.GetObject("imgClear.ImageDefault"), System.Drawing.Image)
        Me.imgClear.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgClear.ImagePressed = CType(resources.GetObject("imgClear.ImagePressed"), System.Drawing.Image)
        Me.imgClear.Location = New System.Drawing.Point(119, 199)
        Me.imgClear.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgClear.Name = "imgClear"
        Me.imgClear.PressedBackColor = System.Drawing.Color.Empty
        Me.imgClear.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgClear.Size = New System.Drawing.Size(83, 27)
        Me.imgClear.TabIndex = 79
        Me.imgClear.TextDefault = "Clear"
        Me.imgClear.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgClear.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgLoad
        '
        Me.imgLoad.AutoTransparent = False
        Me.imgLoad.BackColor = System.Drawing.Color.Transparent
        Me.imgLoad.BorderColor = System.Drawing.Color.Empty
        Me.imgLoad.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgLoad.Checked = False
        Me.imgLoad.FocusedColor = System.Drawing.Color.Empty
        Me.imgLoad.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoad.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgLoad.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgLoad.ImageDefault = CType(resources.GetObject("imgLoad.ImageDefault"), System.Drawing.Image)
        Me.imgLoad.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoad.ImagePressed = CType(resources.GetObject("imgLoad.ImagePressed"), System.Drawing.Image)
        Me.imgLoad.Location = New System.Drawing.Point(10, 6)
        Me.imgLoad.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoad.Name = "imgLoad"
        Me.imgLoad.PressedBackColor = System.Drawing.Color.Empty
        Me.imgLoad.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgLoad.Size = New System.Drawing.Size(23, 23)
        Me.imgLoad.TabIndex = 80
        Me.imgLoad.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgLoad.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgSave
        '
        Me.imgSave.AutoTransparent = False
        Me.imgSave.BackColor = System.Drawing.Color.Transparent
        Me.imgSave.BorderColor = System.Drawing.Color.Empty
        Me.imgSave.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgSave.Checked = False
        Me.imgSave.FocusedColor = System.Drawing.Color.Empty
        Me.imgSave.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgSave.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgSave.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgSave.ImageDefault = CType(resources.GetObject("imgSave.ImageDefault"), System.Drawing.Image)
        Me.imgSave.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgSave.ImagePressed = CType(resources.GetObject("imgSave.ImagePressed"), System.Drawing.Image)
        Me.imgSave.Location = New System.Drawing.Point(52, 6)
        Me.imgSave.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgSave.Name = "imgSave"
        Me.imgSave.PressedBackColor = System.Drawing.Color.Empty
        Me.imgSave.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgSave.Size = New System.Drawing.Size(23, 23)
        Me.imgSave.TabIndex = 82
        Me.imgSave.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgSave.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgCancel
        '
        Me.imgCancel.AutoTransparent = False
        Me.imgCancel.BackColor = System.Drawing.Color.Transparent
        Me.imgCancel.BorderColor = System.Drawing.Color.Empty
        Me.imgCancel.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgCancel.Checked = False
        Me.imgCancel.FocusedColor = System.Drawing.Color.Empty
        Me.imgCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCancel.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCancel.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCancel.ImageDefault = CType(resources.GetObject("imgCancel.ImageDefault"), System.Drawing.Image)
        Me.imgCancel.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCancel.ImagePressed = CType(resources.GetObject("imgCancel.ImagePressed"), System.Drawing.Image)
        Me.imgCancel.Location = New System.Drawing.Point(216, 199)
        Me.imgCancel.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCancel.Name = "imgCancel"
        Me.imgCancel.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCancel.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCancel.Size = New System.Drawing.Size(83, 27)
        Me.imgCancel.TabIndex = 84
        Me.imgCancel.TextDefault = "Cancel"
        Me.imgCancel.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgCancel.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'frmSignature
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(320, 240)
        Me.ControlBox = False
        Me.Controls.Add(Me.imgCancel)
        Me.Controls.Add(Me.imgSave)
        Me.Controls.Add(Me.imgLoad)
        Me.Controls.Add(Me.imgClear)
        Me.Controls.Add(Me.cmdMain)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.InkBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSignature"
        Me.Text = "Sign"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents InkBox1 As Resco.Controls.OutlookControls.InkBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdMain As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgClear As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgLoad As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgSave As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgCancel As Resco.Controls.OutlookControls.ImageButton
End Class
