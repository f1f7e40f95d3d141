' Declares six private Label controls on the frmTools form, marked WithEvents so that methods can
' bind to their events with Handles clauses.
Partial Public Class frmTools
    Inherits System.Windows.Forms.Form

    Private WithEvents Label27 As System.Windows.Forms.Label
    Private WithEvents Label26 As System.Windows.Forms.Label
    Private WithEvents Label25 As System.Windows.Forms.Label
    Private WithEvents Label24 As System.Windows.Forms.Label
    Private WithEvents Label21 As System.Windows.Forms.Label
    Private WithEvents Label28 As System.Windows.Forms.Label
End Class
