<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMessage
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents pctSaving As System.Windows.Forms.PictureBox
    Friend WithEvents pctSaveSucces As System.Windows.Forms.PictureBox

    Private Sub InitializeComponent()
        Me.lblMessage = New System.Windows.Forms.Label
        Me.pctSaving = New System.Windows.Forms.PictureBox
        Me.pctSaveSucces = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        Me.ClientSize = New System.Drawing.Size(320, 240)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmMessage"
        Me.ResumeLayout(False)
    End Sub
End Class
