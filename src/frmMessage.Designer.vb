<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMessage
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
        Me.lblMessage = New System.Windows.Forms.Label
        Me.pctSaving = New System.Windows.Forms.PictureBox
        Me.pctSaveSucces = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'lblMessage
        '
        Me.lblMessage.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblMessage.Location = New System.Drawing.Point(10, 40)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(300, 160)
        Me.lblMessage.Text = "Please Wait!"
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pctSaving
        '
        Me.pctSaving.Location = New System.Drawing.Point(136, 82)
        Me.pctSaving.Name = "pctSaving"
        Me.pctSaving.Size = New System.Drawing.Size(48, 48)
        Me.pctSaving.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'pctSaveSucces
        '
        Me.pctSaveSucces.Location = New System.Drawing.Point(136, 82)
        Me.pctSaveSucces.Name = "pctSaveSucces"
        Me.pctSaveSucces.Size = New System.Drawing.Size(48, 48)
        Me.pctSaveSucces.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pctSaveSucces.Visible = False
        '
        'frmMessage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(320, 240)
        Me.ControlBox = False
        Me.Controls.Add(Me.pctSaveSucces)
        Me.Controls.Add(Me.pctSaving)
        Me.Controls.Add(Me.lblMessage)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMessage"
        Me.Text = "Message"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents pctSaving As System.Windows.Forms.PictureBox
    Friend WithEvents pctSaveSucces As System.Windows.Forms.PictureBox
End Class
