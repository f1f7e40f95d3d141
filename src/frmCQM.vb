' Declares the designer half of a partial Windows Forms class: button, label, panel and text
' fields for saving, loading, printing and running a step sequence; an insert-step panel with four
' position options; a run panel with step navigation, pass/fail and adjustment buttons; and a step
' setup/edit panel. It also holds the sequence state arrays and defaults that the rest of the
' class shares. The constructor calls InitializeComponent, and Dispose releases the components
' container before the base form cleans up.
Imports Resco.Controls.AdvancedList
Imports System
Imports System.Math

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCQM
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container can be Nothing when no designer components were created, and it
        ' is released only on an explicit dispose, not from a finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs whatever the value of disposing, so the base form always gets its own cleanup.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers elsewhere in the partial class attach to these controls with
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents imgPrintAutoSequence As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgLoadSequence As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgSaveSequence As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgCqmAutoSequence As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents lblSequenceName As System.Windows.Forms.Label
    Friend WithEvents pnlInsertStep As System.Windows.Forms.Panel
    Friend WithEvents imgInsertCancel As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgInsertOk As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents optInsertAfter As System.Windows.Forms.RadioButton
    Friend WithEvents optInsertBefore As System.Windows.Forms.RadioButton
    Friend WithEvents optInsertEnd As System.Windows.Forms.RadioButton
    Friend WithEvents optInsertBeginning As System.Windows.Forms.RadioButton
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents pnlRunSequence As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents imgRunOpenCqm As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgRunZero As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgRunOhmsChange As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgRunCqm As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgRunPercentChange As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgRunPercentDown As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgRunOhmsDown As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgRunPercentUp As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgRunOhmsUp As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents imgNextStep As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgPrevious As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgAbortSequence As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents lblCqmStepNum As System.Windows.Forms.Label
    Friend WithEvents txtRunCqmInstructions As System.Windows.Forms.TextBox
    Friend WithEvents pnlSetupCqmStep As System.Windows.Forms.Panel
    Friend WithEvents imgCqmSetupOpen As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgCqmSetup As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblCqmStepSetup As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents imgEditOk As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgEditCancel As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents txtInstructions As System.Windows.Forms.TextBox
    Friend WithEvents chkAllowEdit As System.Windows.Forms.CheckBox
    Friend WithEvents pnlAllowUserEdit As OpenNETCF.Windows.Forms.GroupBox
    Friend WithEvents chkStepFail As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents chkStepPass As Resco.Controls.OutlookControls.ImageButton

    ''' <summary>
    ''' Has no size until something assigns it, so it is Nothing before then.
    ''' </summary>
    Public AutoSequence() As String
    Dim AutoSequenceResults() As String
    ''' <summary>
    ''' Upper bound 6 gives seven slots (indices 0 to 6), the same count as DefaultSequenceStep.
    ''' </summary>
    Dim SequenceStep(6) As String
    ''' <summary>
    ''' Seven entries that line up index for index with SequenceStep, with an empty string at index
    ''' 0.
    ''' </summary>
    Dim DefaultSequenceStep() As String = {"", "120", "1", "0", "0", "0", "0"}
    ''' <summary>
    ''' Starts at 0, the first position in a zero-based sequence array.
    ''' </summary>
    Dim SequenceIndex As Integer = 0
    Dim TempText As String
    ''' <summary>
    ''' Stored as text rather than a number, starting at "0".
    ''' </summary>
    Public LastCQM As String = "0"
    Dim DefaultRow As New Row
    ''' <summary>
    ''' Holds 28 entries: the values 120 to 142 with 123 left out, then six further values. The line
    ''' continuation keeps it a single array literal.
    ''' </summary>
    Dim DefaultSequence() As String = {"120", "121", "122", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", _
            "138", "139", "140", "141", "142", "60", "100", "30", "10", "3", "24"}

    ''' <summary>
    ''' Must call InitializeComponent before the WithEvents control fields are used, since nothing
    ''' else in this file creates them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
