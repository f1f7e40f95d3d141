<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWarning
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
        Me.lblWarning = New System.Windows.Forms.Label
        Me.imgOK = New Resco.Controls.OutlookControls.ImageButton
        Me.SuspendLayout()
        '
        'lblWarning
        '
        Me.lblWarning.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblWarning.ForeColor = System.Drawing.Color.Red
        Me.lblWarning.Location = New System.Drawing.Point(10, 20)
        Me.lblWarning.Name = "lblWarning"
        Me.lblWarning.Size = New System.Drawing.Size(300, 170)
        Me.lblWarning.Text = "Warning"
        Me.lblWarning.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imgOK
        '
        Me.imgOK.AutoTransparent = False
        Me.imgOK.BackColor = System.Drawing.Color.Transparent
        Me.imgOK.BorderColor = System.Drawing.Color.DarkGray
        Me.imgOK.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.AutoSize
        Me.imgOK.Checked = False
        Me.imgOK.FocusedColor = System.Drawing.Color.Empty
        Me.imgOK.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.imgOK.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgOK.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgOK.Location = New System.Drawing.Point(110, 200)
        Me.imgOK.Name = "imgOK"
        Me.imgOK.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgOK.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgOK.Size = New System.Drawing.Size(100, 30)
        Me.imgOK.TabIndex = 0
        Me.imgOK.TextDefault = "OK"
        '
        'frmWarning
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(320, 240)
        Me.ControlBox = False
        Me.Controls.Add(Me.imgOK)
        Me.Controls.Add(Me.lblWarning)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWarning"
        Me.Text = "Warning"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblWarning As System.Windows.Forms.Label
    Friend WithEvents imgOK As Resco.Controls.OutlookControls.ImageButton
End Class
