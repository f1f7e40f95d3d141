<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPower
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents lblS6Z9Cont As System.Windows.Forms.Label
    Friend WithEvents lblS6Z8Cont As System.Windows.Forms.Label
    Friend WithEvents lblS6Z7Cont As System.Windows.Forms.Label
    Friend WithEvents lblS6Z6Cont As System.Windows.Forms.Label
    Friend WithEvents lblS6Z5Cont As System.Windows.Forms.Label
    Friend WithEvents lblS6Z4Cont As System.Windows.Forms.Label
    Friend WithEvents lblS6Z3Cont As System.Windows.Forms.Label
    Friend WithEvents lblS6Z2Cont As System.Windows.Forms.Label
    Friend WithEvents lblS6Z1Cont As System.Windows.Forms.Label
    Friend WithEvents imgGraphTissueResponse As Resco.Controls.OutlookControls.ImageButton
    ''' <summary>
    ''' Second chart, held apart from CompactChart1. Settings on one do not carry over to the other.
    ''' </summary>
    Friend WithEvents chtTissueResponse As Resco.Controls.CompactChart.CompactChart
    Friend WithEvents lblXaxisLabel As System.Windows.Forms.Label
    Friend WithEvents imgFootSwitchTrigger As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgFootSwitchConfigure As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents pnlFootSwitchConfig As System.Windows.Forms.Panel
    Friend WithEvents cboFootSwitchDuration As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cboFootSwitchSelect As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' Also a Forms timer on the UI thread. Setting Enabled to False stops further ticks, but a
    ''' tick already queued may still be delivered.
    ''' </summary>
    Friend WithEvents tmrFootSwitchDeactivate As System.Windows.Forms.Timer
    Friend WithEvents imgTissueFootSwitch As Resco.Controls.OutlookControls.ImageButton
    ''' <summary>
    ''' Same threading rules as the other two timers. All three share the UI thread, so none of
    ''' their handlers can run at the same time.
    ''' </summary>
    Friend WithEvents tmrKeyDelay As System.Windows.Forms.Timer
    Friend WithEvents pnlDutType As System.Windows.Forms.Panel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents imgDutIsolated As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgDutGndReferenced As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents lblRfMeasure As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents pnlMeasureDutType As System.Windows.Forms.Panel
    Friend WithEvents imgHelpDutType As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents imgOutputGndReferenced As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgOutputIsolated As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents lblRfMeasureGnd As System.Windows.Forms.Label
    Friend WithEvents pctLeakage2NewLB As System.Windows.Forms.PictureBox
    Friend WithEvents pctLeakage3NewLB As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Dim at class level declares a Private field: the 16 reading captions, in Read:ALL? order.
    ''' </summary>
    Dim ReadingArray As String() = {"mV RMS", "mA RMS", "Watts RMS", "mV Peak", "mV P-P", "mV P/P-P", "mV Pk+", "Crest Factor", "kHz", "Time On", "Time Off", "Time Cycle", "% Duty Cycle", "mV Cycle", "mA Cycle", "Watts Cycle"}
    ''' <summary>
    ''' Two-dimensional array, 5 by 5: row n holds the readings of the n+1 slot screen.
    ''' </summary>
    Public ScreenSetting(,) As Integer = New Integer(4, 4) {{1, 0, 0, 0, 0}, {1, 2, 0, 0, 0}, {1, 2, 3, 0, 0}, {1, 2, 3, 4, 0}, {1, 2, 3, 4, 7}}
    ''' <summary>
    ''' These Public arrays can be read and replaced from outside the form. They hold the same
    ''' tables as the sequence screens, and are filled at construction because the designer code
    ''' already raises handlers that index them. LeakageCommand has no power entry here: the
    ''' leakage buttons' Tag (0 to 3) indexes it and LeakageText alike.
    ''' </summary>
    Public LeakageCommand() As String = {"leak1a", "leak1b", "leak2", "leak3"}
    Public InputRangeText() As String = {"100 mV" & vbCrLf & " Range", "1000 mV" & vbCrLf & "  Range", "Auto Range"}
    Public AveragingText() As String = {"   Slow" & vbCrLf & "Averaging", "  Medium" & vbCrLf & "Averaging", "   Fast" & vbCrLf & "Averaging"}
    Public MeasureText() As String = {"Continuous" & vbCrLf & "Waveform", "   Pulsed" & vbCrLf & "Waveform"}
    Public LeakageText() As String = {"Leakage 1a", "Leakage 1b", "Leakage 2", "Leakage 3"}
    Public InputRangeCmd() As String = {"conf:input:range 100", "Conf:input:range 1000", "conf:input:range auto"}
    Public AveragingCmd() As String = {"conf:disp:aver slow", "Conf:disp:aver med", "conf:disp:aver fast"}
    Public MeasureModeCmd() As String = {"conf:input:mode cont", "Conf:input:mode pulsed"}
    Public MeasureSettings(8) As String
    ''' <summary>
    ''' Starts at 0 when the form is constructed, so index 0 is the screen in effect before anything
    ''' sets it.
    ''' </summary>
    Public ScreenIndex As Integer
    ''' <summary>
    ''' Starts False, so a new form begins out of hold.
    ''' </summary>
    Public HoldMode As Boolean
    ''' <summary>
    ''' String fields start as Nothing, not as an empty string. Comparing with = "" treats both the
    ''' same, but calling a method on a Nothing string throws.
    ''' </summary>
    Private TempLoad As String
    ''' <summary>
    ''' Starts as Nothing. Read it only after it has been set.
    ''' </summary>
    Private SourceControl As Control
    Private SourceID() As String
    ''' <summary>
    ''' The table both charts draw: columns "Reading" (X) and "mV", added in frmPower_Load.
    ''' </summary>
    Private dt As New DataTable
    Private StartPoint As Integer
    Private SkipNum As Integer
    Private ReturnedData As String
    ''' <summary>
    ''' Samples per section read from the capture: 128 sections of 256 make its 32768 samples.
    ''' </summary>
    Private NumSamples As Long = 256
    ''' <summary>
    ''' Starts False, so the form opens out of lamp-test mode.
    ''' </summary>
    Private LampTestMode As Boolean
    ''' <summary>
    ''' Integer, starts at 0 until a value is stored.
    ''' </summary>
    Private LastTissueCurrent As Integer
    ''' <summary>
    ''' Starts False.
    ''' </summary>
    Private Range1000 As Boolean
    ''' <summary>
    ''' The fields of the last Read:ALL?; until tmrRead's first reading, one field 0 (no power).
    ''' </summary>
    Private DataBlock() As String = {"0"}
    ''' <summary>
    ''' Long, so an offset past 2,147,483,647 does not overflow. Assigning it to an Integer would
    ''' overflow beyond that.
    ''' </summary>
    Private ReadingOffset As Long
    ''' <summary>
    ''' Long as well. A HScrollBar's Maximum is an Integer, so values above Integer.MaxValue
    ''' overflow when assigned to it.
    ''' </summary>
    Private GraphScrollMax As Long
    ''' <summary>
    ''' Starts False.
    ''' </summary>
    Private FileDataSource As Boolean
    Private FileDataName As String
    Private LoadFilename As String


    Public PreviousMode As Integer  ' Keep track of the mode we RF leakage coming from
    ''' <summary>
    ''' TissueResponse is Nothing until assigned; HelpText holds two entries per reading.
    ''' </summary>
    Public TissueResponse() As String
    Public HelpText() As String = {"mV RMS Description", "mV RMS", "mA RMS Description", "mA RMS", "Watts RMS Description", "Watts RMS", _
                                "mV Peak Description", "mV Peak", "mV Peak to Peak Description", "mV P-P", "mV Peak/mV P-P Description", "mV P/P-P", _
                                "mV Pk+ Description", "mV Pk+", "Crest Factor Description", "Crest Factor", "kHz Description", "kHz", _
                                "Time-On Description", "Time-On", "Time-Off Description", "Time-Off", "Time Cycle Description", "Time Cycle", _
                                "% Duty Cycle Description", "% Duty Cycle", "mV Cycle Description", "mV Cycle", "mA Cycle Description", "mA Cycle", _
                                "Watts Cycle Description", "Watts Cycle"}

End Class
