<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLoadSave
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblLoadSaveTitle As System.Windows.Forms.Label
    Friend WithEvents lblPath As System.Windows.Forms.Label
    Friend WithEvents txtFileName As System.Windows.Forms.TextBox
    Friend WithEvents cboPdfFilter As System.Windows.Forms.ComboBox
    Friend WithEvents cboPdfResultsFilter As System.Windows.Forms.ComboBox
    Friend WithEvents cboSeqFilter As System.Windows.Forms.ComboBox

    Private Sub InitializeComponent()
        Me.lblLoadSaveTitle = New System.Windows.Forms.Label
        Me.lblPath = New System.Windows.Forms.Label
        Me.txtFileName = New System.Windows.Forms.TextBox
        Me.cboPdfFilter = New System.Windows.Forms.ComboBox
        Me.cboPdfResultsFilter = New System.Windows.Forms.ComboBox
        Me.cboSeqFilter = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        Me.ClientSize = New System.Drawing.Size(320, 240)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmLoadSave"
        Me.ResumeLayout(False)
    End Sub
End Class
