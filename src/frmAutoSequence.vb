' Declares the controls and a few form-level fields of a Windows Forms form, as one part of a
' partial class that the compiler merges with the class's other declarations into a single Form
' subclass. Every control field is declared WithEvents, so handlers anywhere in the class can
' attach with Handles clauses, and assigning a different control to a field moves those handlers
' onto the new instance. The DesignerGenerated attribute marks the class as one the Windows Forms
' designer maintains. Besides the controls, the class keeps a public string array, a remembered
' control, an integer index and a Graphics reference, all starting as Nothing or zero until code
' assigns them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAutoSequence
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' ComboBox6 through Label34 keep numbered default names. Code and Handles clauses refer to
    ''' them by exactly these names, so renaming one means updating every reference and handler that
    ''' uses it.
    ''' </summary>
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    ''' <summary>
    ''' ImageButton comes from a control library outside System.Windows.Forms, so the project must
    ''' reference that library for this field and the many like it to compile.
    ''' </summary>
    Friend WithEvents ImageButton1 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declaring the three tab pages as fields does not put them inside TabControl5. They show only
    ''' after being added to its TabPages collection, and their order there sets the tab order.
    ''' </summary>
    Friend WithEvents TabControl5 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents Label34 As System.Windows.Forms.Label
    ''' <summary>
    ''' Friend makes these controls reachable from any code in the same assembly, not only from this
    ''' form, so other code can read or change the radio buttons' checked state directly.
    ''' </summary>
    Friend WithEvents pnlInsertStep As System.Windows.Forms.Panel
    Friend WithEvents optInsertAfter As System.Windows.Forms.RadioButton
    Friend WithEvents optInsertBefore As System.Windows.Forms.RadioButton
    Friend WithEvents optInsertEnd As System.Windows.Forms.RadioButton
    Friend WithEvents optInsertBeginning As System.Windows.Forms.RadioButton
    Friend WithEvents lblNewStepLocation As System.Windows.Forms.Label
    Friend WithEvents imgEditStep As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgDeleteStep As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgInsertStep As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgStartAutoSequence As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgSaveSequence As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgLoadSequence As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgNewSequence As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgInsertOk As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgInsertCancel As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgEditCancel As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgEditOk As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgStepNum As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgStepOhms As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgLastLoad As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgFirstLoad As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgDeleteLoad As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgClearList As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgAddLoad As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgSaveList As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgLoadList As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgSinglePower As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMultiPowerStepNum As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMultiPowerStepWatts As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMultiPowerEnd As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMultiPowerStart As Resco.Controls.OutlookControls.ImageButton
    ''' <summary>
    ''' The nine numbered imgMeasCont buttons, like the nine lblS6Z labels further down, are
    ''' separate fields rather than an array. Code that treats them as a set must name each one; for
    ''' example, hiding all of them takes nine separate statements or a hand-built list.
    ''' </summary>
    Friend WithEvents imgMeasCont9 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeasCont8 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeasCont7 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents imgMeasCont6 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeasCont5 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeasCont4 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeasCont3 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeasCont2 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeasCont1 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents pnlAllMeasCont As System.Windows.Forms.Panel
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents lblS6Z9Cont As System.Windows.Forms.Label
    Friend WithEvents lblS6Z8Cont As System.Windows.Forms.Label
    Friend WithEvents lblS6Z7Cont As System.Windows.Forms.Label
    Friend WithEvents lblS6Z6Cont As System.Windows.Forms.Label
    Friend WithEvents lblS6Z5Cont As System.Windows.Forms.Label
    Friend WithEvents lblS6Z4Cont As System.Windows.Forms.Label
    Friend WithEvents lblS6Z3Cont As System.Windows.Forms.Label
    Friend WithEvents lblS6Z2Cont As System.Windows.Forms.Label
    Friend WithEvents lblS6Z1Cont As System.Windows.Forms.Label
    ''' <summary>
    ''' The sixteen help buttons, imgHelp1 to imgHelp16, are each declared WithEvents on their own.
    ''' A click reaches code only if some handler lists that particular button in its Handles clause
    ''' or is attached to it with AddHandler.
    ''' </summary>
    Friend WithEvents imgHelp16 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp15 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp14 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp13 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp12 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp11 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp10 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp9 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp8 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp7 As Resco.Controls.OutlookControls.ImageButton
    ''' <summary>
    ''' Visual Basic identifiers are case-insensitive, so imgHelp6 and imghelp6 name this same
    ''' field. Declaring another field with either spelling would clash with it.
    ''' </summary>
    Friend WithEvents imghelp6 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp5 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp4 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp3 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp2 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp1 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents cboToleranceType As System.Windows.Forms.ComboBox
    Friend WithEvents pnlToleranceEqual As System.Windows.Forms.Panel
    Friend WithEvents pnlDutControl As System.Windows.Forms.Panel
    Friend WithEvents imgDutSetupHelp As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents pnlDutSetupModel As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cboDutOutput As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cboBRIRODORMan As System.Windows.Forms.ComboBox
    Friend WithEvents cboCqmBaudRate As System.Windows.Forms.ComboBox
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents cboCqmDutSetup As System.Windows.Forms.ComboBox
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents optCqmDetectMilatro As System.Windows.Forms.RadioButton
    Friend WithEvents optCqmDetectOperator As System.Windows.Forms.RadioButton
    Friend WithEvents chkCqmAutoAdvance As System.Windows.Forms.CheckBox
    Friend WithEvents chkCqmAutoCapture As System.Windows.Forms.CheckBox
    Friend WithEvents pnlPrintMenu As System.Windows.Forms.Panel
    Friend WithEvents imgSequencePrintCancel As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents imgSequencePrintDetails As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgSequencePrint As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgEditBack As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgCopyStep As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImgAutostartTriad As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents pnlDutUpdate As System.Windows.Forms.Panel
    ''' <summary>
    ''' A ProgressBar's Value must stay between its Minimum and Maximum. Setting it outside that
    ''' range throws ArgumentOutOfRangeException, so progress counts fed to this bar need clamping
    ''' or matching bounds.
    ''' </summary>
    Friend WithEvents pgbConfigureDUT As System.Windows.Forms.ProgressBar
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents pnlConnecting As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents pctLeakage3NewLB As System.Windows.Forms.PictureBox
    Friend WithEvents pctLeakage2NewLB As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' The array is declared without a size, so it is Nothing until code assigns one. Indexing it
    ''' or reading its Length before then throws NullReferenceException. Because it is Public, code
    ''' outside the form can replace or change it at any time.
    ''' </summary>
    Public AutoSequence() As String

    ''' <summary>
    ''' Dim at class level is Private, so only this form's code sees this field. It starts as
    ''' Nothing and holds only a reference, so it reflects later changes to whichever control it
    ''' points at.
    ''' </summary>
    Dim SourceControl As Control

    'DUT Setup variables

    Dim ScreenIndex As Int32

    'Auto Cqm Test Variables

    'Printing Variables
    ''' <summary>
    ''' Graphics implements IDisposable and holds a native resource. Whatever code creates the
    ''' object stored here is responsible for disposing it. Replacing the reference alone does not
    ''' release the old one.
    ''' </summary>
    Private PrintGraphics As Drawing.Graphics

End Class
