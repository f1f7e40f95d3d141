Partial Class frmKeypadDialog
    Inherits System.Windows.Forms.Form

    Friend WithEvents ImageButton35 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton36 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents pnlCaps As System.Windows.Forms.Panel
    Friend WithEvents pnlLowerCase As System.Windows.Forms.Panel
    Friend WithEvents ImageButton37 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton38 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton39 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton40 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton41 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton42 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton43 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton44 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton45 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton46 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton47 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton48 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton49 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton50 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton51 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton52 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton53 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton54 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton55 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton56 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton57 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton58 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton59 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton60 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton61 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton62 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton63 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton64 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton65 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton66 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton67 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton68 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton69 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton70 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton71 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton72 As Resco.Controls.OutlookControls.ImageButton
End Class
