<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GalveviaMessageBox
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GalveviaMessageBox))
        Me.txtMessage = New System.Windows.Forms.TextBox
        Me.imgOK = New Resco.Controls.OutlookControls.ImageButton
        Me.imgCancel = New Resco.Controls.OutlookControls.ImageButton
        Me.imgOKonly = New Resco.Controls.OutlookControls.ImageButton
        Me.imgYes = New Resco.Controls.OutlookControls.ImageButton
        Me.imgNo = New Resco.Controls.OutlookControls.ImageButton
        Me.SuspendLayout()
        '
        'txtMessage
        '
        Me.txtMessage.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMessage.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtMessage.Location = New System.Drawing.Point(12, 11)
        Me.txtMessage.Multiline = True
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.ReadOnly = True
        Me.txtMessage.Size = New System.Drawing.Size(215, 99)
        Me.txtMessage.TabIndex = 0
        Me.txtMessage.Text = "txtMessage"
        '
        'imgOK
        '
        Me.imgOK.AutoTransparent = False
        Me.imgOK.BackColor = System.Drawing.Color.Transparent
        Me.imgOK.BorderColor = System.Drawing.Color.Empty
        Me.imgOK.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.NormalButton
        Me.imgOK.Checked = False
        Me.imgOK.FocusedColor = System.Drawing.Color.Empty
        Me.imgOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgOK.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgOK.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgOK.ImageDefault = CType(resources.GetObject("imgOK.ImageDefault"), System.Drawing.Image)
        Me.imgOK.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgOK.ImagePressed = CType(resources.GetObject("imgOK.ImagePressed"), System.Drawing.Image)
        Me.imgOK.Location = New System.Drawing.Point(39, 117)
        Me.imgOK.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgOK.Name = "imgOK"
        Me.imgOK.PressedBackColor = System.Drawing.Color.Empty
        Me.imgOK.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgOK.Size = New System.Drawing.Size(61, 27)
        Me.imgOK.TabIndex = 91
        Me.imgOK.Tag = "4"
        Me.imgOK.TextDefault = "OK"
        Me.imgOK.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgOK.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgCancel
        '
        Me.imgCancel.AutoTransparent = False
        Me.imgCancel.BackColor = System.Drawing.Color.Transparent
        Me.imgCancel.BorderColor = System.Drawing.Color.Empty
        Me.imgCancel.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.NormalButton
        Me.imgCancel.Checked = False
        Me.imgCancel.FocusedColor = System.Drawing.Color.Empty
        Me.imgCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCancel.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCancel.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCancel.ImageDefault = CType(resources.GetObject("imgCancel.ImageDefault"), System.Drawing.Image)
        Me.imgCancel.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCancel.ImagePressed = CType(resources.GetObject("imgCancel.ImagePressed"), System.Drawing.Image)
        Me.imgCancel.Location = New System.Drawing.Point(138, 117)
        Me.imgCancel.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCancel.Name = "imgCancel"
        Me.imgCancel.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCancel.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCancel.Size = New System.Drawing.Size(61, 27)
        Me.imgCancel.TabIndex = 92
        Me.imgCancel.Tag = "1"
        Me.imgCancel.TextDefault = "Cancel"
        Me.imgCancel.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgCancel.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgOKonly
        '
        Me.imgOKonly.AutoTransparent = False
        Me.imgOKonly.BackColor = System.Drawing.Color.Transparent
        Me.imgOKonly.BorderColor = System.Drawing.Color.Empty
        Me.imgOKonly.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.NormalButton
        Me.imgOKonly.Checked = False
        Me.imgOKonly.FocusedColor = System.Drawing.Color.Empty
        Me.imgOKonly.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgOKonly.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgOKonly.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgOKonly.ImageDefault = CType(resources.GetObject("imgOKonly.ImageDefault"), System.Drawing.Image)
        Me.imgOKonly.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgOKonly.ImagePressed = CType(resources.GetObject("imgOKonly.ImagePressed"), System.Drawing.Image)
        Me.imgOKonly.Location = New System.Drawing.Point(90, 117)
        Me.imgOKonly.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgOKonly.Name = "imgOKonly"
        Me.imgOKonly.PressedBackColor = System.Drawing.Color.Empty
        Me.imgOKonly.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgOKonly.Size = New System.Drawing.Size(61, 27)
        Me.imgOKonly.TabIndex = 93
        Me.imgOKonly.Tag = "4"
        Me.imgOKonly.TextDefault = "OK"
        Me.imgOKonly.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgOKonly.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgYes
        '
        Me.imgYes.AutoTransparent = False
        Me.imgYes.BackColor = System.Drawing.Color.Transparent
        Me.imgYes.BorderColor = System.Drawing.Color.Empty
        Me.imgYes.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.NormalButton
        Me.imgYes.Checked = False
        Me.imgYes.FocusedColor = System.Drawing.Color.Empty
        Me.imgYes.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgYes.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgYes.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgYes.ImageDefault = CType(resources.GetObject("imgYes.ImageDefault"), System.Drawing.Image)
        Me.imgYes.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgYes.ImagePressed = CType(resources.GetObject("imgYes.ImagePressed"), System.Drawing.Image)
        Me.imgYes.Location = New System.Drawing.Point(39, 80)
        Me.imgYes.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgYes.Name = "imgYes"
        Me.imgYes.PressedBackColor = System.Drawing.Color.Empty
        Me.imgYes.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgYes.Size = New System.Drawing.Size(61, 27)
        Me.imgYes.TabIndex = 94
        Me.imgYes.Tag = "6"
        Me.imgYes.TextDefault = "Yes"
        Me.imgYes.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgYes.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgNo
        '
        Me.imgNo.AutoTransparent = False
        Me.imgNo.BackColor = System.Drawing.Color.Transparent
        Me.imgNo.BorderColor = System.Drawing.Color.Empty
        Me.imgNo.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.NormalButton
        Me.imgNo.Checked = False
        Me.imgNo.FocusedColor = System.Drawing.Color.Empty
        Me.imgNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgNo.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgNo.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgNo.ImageDefault = CType(resources.GetObject("imgNo.ImageDefault"), System.Drawing.Image)
        Me.imgNo.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgNo.ImagePressed = CType(resources.GetObject("imgNo.ImagePressed"), System.Drawing.Image)
        Me.imgNo.Location = New System.Drawing.Point(138, 74)
        Me.imgNo.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgNo.Name = "imgNo"
        Me.imgNo.PressedBackColor = System.Drawing.Color.Empty
        Me.imgNo.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgNo.Size = New System.Drawing.Size(61, 27)
        Me.imgNo.TabIndex = 95
        Me.imgNo.Tag = "3"
        Me.imgNo.TextDefault = "No"
        Me.imgNo.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgNo.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'GalveviaMessageBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(238, 155)
        Me.ControlBox = False
        Me.Controls.Add(Me.imgNo)
        Me.Controls.Add(Me.imgYes)
        Me.Controls.Add(Me.txtMessage)
        Me.Controls.Add(Me.imgOKonly)
        Me.Controls.Add(Me.imgCancel)
        Me.Controls.Add(Me.imgOK)
        Me.Location = New System.Drawing.Point(40, 30)
        Me.Name = "GalveviaMessageBox"
        Me.Text = "GalveviaMessageBox"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtMessage As System.Windows.Forms.TextBox
    Friend WithEvents imgOK As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgCancel As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgOKonly As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgYes As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgNo As Resco.Controls.OutlookControls.ImageButton
End Class
