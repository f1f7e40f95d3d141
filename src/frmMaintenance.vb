<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMaintenance
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is declared WithEvents so a method of this class can attach to its events
    ''' with a Handles clause. Renaming a field means renaming it in every such clause, or the build
    ''' fails.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' TabPage2's controls exist whether or not the page is selected. Code can read or set them
    ''' while another tab is showing; they are only not drawn until their page comes up.
    ''' </summary>
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents lblLoadTemp As System.Windows.Forms.Label
    ''' <summary>
    ''' Friend lets any code in the same assembly reach these fields, not just this form. Renaming
    ''' one, or changing its type, can break callers outside this class as well as Handles clauses
    ''' inside it.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' RadioButtons that share a parent container and keep AutoCheck on clear each other, so at
    ''' most one of optHighRange and optLowRange reads Checked = True. CheckedChanged fires on both:
    ''' the button being cleared and the one being set.
    ''' </summary>
    Friend WithEvents optHighRange As System.Windows.Forms.RadioButton
    Friend WithEvents optLowRange As System.Windows.Forms.RadioButton
    Friend WithEvents lblmV As System.Windows.Forms.Label
    ''' <summary>
    ''' The number in a name such as Label5 says nothing about the label's text, position or tab.
    ''' Those come from its properties, so the name is no guide to what the label shows.
    ''' </summary>
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' Code cannot rely on pages being numbered in order. The existing note on TabPage1 covers
    ''' that, and the same holds for TabPage4.
    ''' </summary>
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    ''' <summary>
    ''' ImageButton comes from the Resco toolkit, not Windows Forms, so its events and properties
    ''' follow that library.
    ''' </summary>
    Friend WithEvents imgLoad As Resco.Controls.OutlookControls.ImageButton
    ''' <summary>
    ''' Assigning a different control to a WithEvents field such as lblmV1 unhooks its
    ''' Handles-clause handlers from the old instance and hooks them to the new one. Assigning
    ''' Nothing unhooks them all.
    ''' </summary>
    Friend WithEvents lblmV1 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents lblWatts As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each of these ImageButtons is a separate field. Any handler is bound to one field by name
    ''' through Handles, so a new button needs both a field and a clause before a tap reaches any
    ''' code.
    ''' </summary>
    Friend WithEvents imgReadTemp As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgWarnTemp As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMaxTemp As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMinTemp As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgFanControl As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgExit As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHighGain As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHighZero As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgLowGain As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgLowZero As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgAutoZero As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgReadHighGain As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgReadHighZero As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgReadLowGain As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgReadLowZero As Resco.Controls.OutlookControls.ImageButton
    ''' <summary>
    ''' cmdMain uses a cmd prefix where its neighbours use img, but it is the same Resco ImageButton
    ''' type and takes events the same way.
    ''' </summary>
    Friend WithEvents cmdMain As Resco.Controls.OutlookControls.ImageButton
    ''' <summary>
    ''' This is the Resco NumericUpDown, not the Windows Forms control of the same name. Value
    ''' handling follows the Resco type.
    ''' </summary>
    Friend WithEvents nudBackLight As Resco.Controls.NumericUpDown.NumericUpDown
    ''' <summary>
    ''' Visual Basic identifiers are case-insensitive, so nudFanspeed, nudFanSpeed and NUDFANSPEED
    ''' all name this one field. imgFanSpeed is a different field because its prefix differs.
    ''' </summary>
    Friend WithEvents nudFanspeed As Resco.Controls.NumericUpDown.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' tchSetCalDate is a Resco TouchDateTimePicker, so how it holds and reports its date follows
    ''' that library, not the Windows Forms DateTimePicker.
    ''' </summary>
    Friend WithEvents tchSetCalDate As Resco.Controls.OutlookControls.TouchDateTimePicker
    Friend WithEvents imgCalDateToday As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents imgSetSerial As Resco.Controls.OutlookControls.ImageButton
    ''' <summary>
    ''' Setting Visible to False on a Panel hides every control inside it, and setting Enabled to
    ''' False disables them all. pnlRefresh can therefore show, hide or block its contents as one
    ''' unit.
    ''' </summary>
    Friend WithEvents pnlRefresh As System.Windows.Forms.Panel
    Friend WithEvents Label35 As System.Windows.Forms.Label
    ''' <summary>
    ''' ProgressBar.Value must stay between Minimum and Maximum, which are 0 and 100 by default.
    ''' Setting it outside that range throws ArgumentOutOfRangeException. For example, 7 steps done
    ''' of 5 gives 140, which throws unless the value is clamped first.
    ''' </summary>
    Friend WithEvents pgbRefresh As System.Windows.Forms.ProgressBar
    Friend WithEvents imgFanSpeed As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgBackLight As Resco.Controls.OutlookControls.ImageButton
    ''' <summary>
    ''' Field declaration order has no runtime effect. Tab order comes from the order of the
    ''' TabControl's TabPages collection, not from where TabPage1 is declared.
    ''' </summary>
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' CheckBox1 through CheckBox32 are thirty-two boxes declared out of numeric order. Nothing
    ''' here ties a box to a position, so code must not assume that declaration order matches the
    ''' number in the name.
    ''' </summary>
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents imgRlyWrite As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgRlyRead As Resco.Controls.OutlookControls.ImageButton
    ''' <summary>
    ''' CheckBox.Checked is a Boolean. CheckedChanged is raised only when the value actually
    ''' changes, so setting Checked = True on a box that is already checked raises no event.
    ''' </summary>
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Setting Checked on all thirty-two boxes from code raises CheckedChanged once for each box
    ''' whose state changes. Boxes already in the target state raise nothing.
    ''' </summary>
    Friend WithEvents imgRlySetAll As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgRlyClrAll As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Each imgLoadN here is declared right before a LabelN, but nothing in these declarations
    ''' links a button to a label. Any pairing comes from where they are placed and from the code
    ''' that uses them.
    ''' </summary>
    Friend WithEvents imgLoad6 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents imgLoad5 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents imgLoad4 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents imgLoad3 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents imgLoad2 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents imgLoad1 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents imgLoad13 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents imgLoad12 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents imgLoad11 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents imgLoad10 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents imgLoad9 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents imgLoad8 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents imgLoad7 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label44 As System.Windows.Forms.Label
    ''' <summary>
    ''' imgLoad0 is declared after imgLoad7 but is one of fourteen buttons, imgLoad0 through
    ''' imgLoad13. Any code that indexes them by number has to count from zero.
    ''' </summary>
    Friend WithEvents imgLoad0 As Resco.Controls.OutlookControls.ImageButton
    ''' <summary>
    ''' Labels 51 through 73 are declared in swapped pairs, such as 72 before 73 and 70 before 71.
    ''' As with the check boxes, that order carries no meaning at run time.
    ''' </summary>
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    ''' <summary>
    ''' lblLoadActual is a Label, and its Text changes only when code assigns it.
    ''' </summary>
    Friend WithEvents lblLoadActual As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    ''' <summary>
    ''' These four spin boxes are Resco NumericUpDown controls. Their range and step are whatever
    ''' the designer sets, not anything fixed by these declarations.
    ''' </summary>
    Friend WithEvents nudCalZeroLow As Resco.Controls.NumericUpDown.NumericUpDown
    Friend WithEvents nudCalGainHigh As Resco.Controls.NumericUpDown.NumericUpDown
    Friend WithEvents nudCalZeroHigh As Resco.Controls.NumericUpDown.NumericUpDown
    Friend WithEvents nudCalGainLow As Resco.Controls.NumericUpDown.NumericUpDown
    ''' <summary>
    ''' Like every control, lblStatus must be changed on the thread that created it. Code running on
    ''' another thread has to route the update through Invoke.
    ''' </summary>
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' CheckedChanged on chkEnableOffsets fires when Checked is set from code as well as when it is
    ''' tapped. A handler on it therefore also runs whenever code sets Checked to a different value.
    ''' </summary>
    Friend WithEvents chkEnableOffsets As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' DataGrid1 is a System.Windows.Forms.DataGrid, which draws its rows from whatever object is
    ''' assigned to DataSource. With no source assigned it shows an empty grid.
    ''' </summary>
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents imgOffsetWrite As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgOffsetRead As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents lblOffsetName As System.Windows.Forms.Label
    ''' <summary>
    ''' txtOffsetValue.Text is always a string, and it is empty when cleared. Converting it to a
    ''' number must handle bad input: for example, Double.Parse("") and Double.Parse("abc") both
    ''' throw FormatException.
    ''' </summary>
    Friend WithEvents txtOffsetValue As System.Windows.Forms.TextBox
    Friend WithEvents lblCalOffset As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents imgOffsetOpen As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgOffsetSave As Resco.Controls.OutlookControls.ImageButton
    ''' <summary>
    ''' TabPage8 and its controls are reachable from code even while another page is selected, the
    ''' same as every other TabPage here.
    ''' </summary>
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents imgBurnInStart As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgBurnInCycles As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    ''' <summary>
    ''' ComboBox.SelectedIndex is -1 and SelectedItem is Nothing until an item is chosen or set.
    ''' Code that reads cboBurnInLoad before that must handle the -1 case, or an index lookup will
    ''' fail.
    ''' </summary>
    Friend WithEvents cboBurnInLoad As System.Windows.Forms.ComboBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents pnlBurnInStatus As System.Windows.Forms.Panel
    Friend WithEvents imgAbortBurnIn As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents lblCyclesRemaining As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents imgBurnInOffTime As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents imgBurnInOnTime As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents lblBurnInInstructions As System.Windows.Forms.Label
    ''' <summary>
    ''' cboBurnInOutput has the same no-selection case as cboBurnInLoad: SelectedIndex is -1 until
    ''' something is picked or assigned.
    ''' </summary>
    Friend WithEvents cboBurnInOutput As System.Windows.Forms.ComboBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents lblTimeRemaining As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents lblBurnInWatts As System.Windows.Forms.Label
    Friend WithEvents lblBurnInMa As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents imgTestFootSwitch As Resco.Controls.OutlookControls.ImageButton
    ''' <summary>
    ''' The Auto-suffixed controls, such as cboBurnInLoadAuto, lblBurnInWattsAuto and
    ''' imgAbortBurnInAuto, are declared as fields separate from their unsuffixed counterparts.
    ''' Writing to lblBurnInWatts does nothing to lblBurnInWattsAuto, so code that wants both to
    ''' agree has to set both.
    ''' </summary>
    Friend WithEvents pnlBurnInAuto As System.Windows.Forms.Panel
    Friend WithEvents lblBurnInInstructionsAuto As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents cboBurnInLoadAuto As System.Windows.Forms.ComboBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    ''' <summary>
    ''' Hiding pnlBurnInStatusAuto hides every control inside it. Because of that, a label inside it
    ''' can hold a new Text while nothing is shown on screen.
    ''' </summary>
    Friend WithEvents pnlBurnInStatusAuto As System.Windows.Forms.Panel
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents lblBurnInWattsAuto As System.Windows.Forms.Label
    Friend WithEvents lblBurnInMaAuto As System.Windows.Forms.Label
    Friend WithEvents lblTimeRemainingAuto As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents imgAbortBurnInAuto As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents lblCyclesRemainingAuto As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents imgBurnInStartAuto As Resco.Controls.OutlookControls.ImageButton
    ''' <summary>
    ''' optBurnInAuto and optBurnInManual follow the same RadioButton rule as the range buttons. If
    ''' they share a parent with AutoCheck on, checking one clears the other and both raise
    ''' CheckedChanged.
    ''' </summary>
    Friend WithEvents optBurnInAuto As System.Windows.Forms.RadioButton
    Friend WithEvents optBurnInManual As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' pnlBurnInManual is its own Panel. Toggling its Visible or Enabled affects only the controls
    ''' it contains, not those in pnlBurnInAuto.
    ''' </summary>
    Friend WithEvents pnlBurnInManual As System.Windows.Forms.Panel
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread. A Tick handler can update labels
    ''' directly, but the screen stays unresponsive for as long as the handler runs.
    ''' </summary>
    Friend WithEvents tmrRead As System.Windows.Forms.Timer
    ''' <summary>
    ''' imgAccessCode is a Resco ImageButton like the others, so its tap reaches code only through a
    ''' handler bound to this field.
    ''' </summary>
    Friend WithEvents imgAccessCode As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label84 As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckState on chkFlashDriveDisabled has a third value, Indeterminate, only when ThreeState
    ''' is turned on. Otherwise Checked fully describes its state.
    ''' </summary>
    Friend WithEvents chkFlashDriveDisabled As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' imgLoadBankGeneration is the last field declared. Its position gives it no special place in
    ''' layout or tab order.
    ''' </summary>
    Friend WithEvents imgLoadBankGeneration As Resco.Controls.OutlookControls.ImageButton

End Class
