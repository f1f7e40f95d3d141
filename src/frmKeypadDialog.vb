' Designer-generated part of a keypad dialog form that declares its image buttons, a combo box and
' a text box, plus two public settings the caller can set. Construction runs the designer setup,
' and disposal releases the component container before handing off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmKeypadDialog
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods marked with Handles attach to these buttons, and re-attaches
    ''' them whenever a field is reassigned.
    ''' </summary>
    Friend WithEvents imgShift As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgCapsLock As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgBackSpace As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgDelete As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgRightArrow As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgLeftArrow As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgSpace As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgShiftUnderscore As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgUnderScore As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgBackSlash As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents cboNetworkPath As System.Windows.Forms.ComboBox
    Friend WithEvents txtNetworkPath As System.Windows.Forms.TextBox

    Public EnableBackSlash As Boolean = False
    ''' <summary>
    ''' Defaults to a one-element array holding an empty string rather than Nothing, so Length is 1
    ''' and index 0 is readable.
    ''' </summary>
    Public NetworkPaths() As String = {""}

    ''' <summary>
    ''' The control fields above stay Nothing until InitializeComponent assigns them, so it must run
    ''' before any other use of them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False on the finalizer path, where managed objects must not be touched, and
        ' components is Nothing if no container was ever created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths so the base form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
