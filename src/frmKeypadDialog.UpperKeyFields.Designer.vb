Partial Class frmKeypadDialog
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblKeyPad As System.Windows.Forms.Label
    Friend WithEvents txtKeyPad As System.Windows.Forms.TextBox
    Friend WithEvents ImageButton1 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton2 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton3 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton4 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton5 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton6 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton7 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton8 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton9 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton10 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton11 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton12 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton13 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton14 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton15 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton16 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton17 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton18 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton19 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton20 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton21 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton22 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton23 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton24 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton25 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton26 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgNumPadCancel As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgNumPadClear As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgNumPadEnter As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton27 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton28 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton29 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton30 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton31 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton32 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton33 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton34 As Resco.Controls.OutlookControls.ImageButton
End Class
