' Declares the designer-side half of a Windows Forms form: its control fields, a few private state
' fields, timing and Win32 constants, and two native function declarations. Every control field is
' Friend WithEvents, so any method of the class whose Handles clause names one is wired to that
' control's events, and the wiring follows the field when it is reassigned. SRCCOPY is the
' standard raster-operation code that BitBlt accepts, and EM_GETLINECOUNT is the edit-control
' message that asks for a line count, which can be sent through SendMessageAsLong.
Imports Resco.DetailView.System
Imports Resco.Controls.OutlookControls
Imports Resco.Controls.CommonControls
Imports System.Threading
Imports edtFTPnet
Imports Microsoft.WindowsCE.Forms
Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmRunSequence
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Six help buttons for the Cont group, declared from highest number to lowest; the order of
    ''' field declarations has no effect on layout or tab order.
    ''' </summary>
    Friend WithEvents imgHelpCont6 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelpCont5 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelpCont4 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelpCont3 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelpCont2 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelpCont1 As Resco.Controls.OutlookControls.ImageButton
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
    ''' imghelp6 differs from its neighbours only in case. Visual Basic names are case-insensitive,
    ''' so a reference written imgHelp6 resolves to this field, and a second field with that
    ''' spelling would collide with it.
    ''' </summary>
    Friend WithEvents imghelp6 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp5 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp4 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp3 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp2 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp1 As Resco.Controls.OutlookControls.ImageButton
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
    ''' <summary>
    ''' Nine labels numbered 1 through 9, the same range as imgMeasCont1 through imgMeasCont9 above.
    ''' </summary>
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
    ''' A Windows Forms timer raises Tick on the UI thread. Its handler can touch these controls
    ''' directly, but the form stays blocked while the handler runs. The timer does nothing until
    ''' Enabled is set or Start is called.
    ''' </summary>
    Friend WithEvents tmrAutoCapture As System.Windows.Forms.Timer
    Friend WithEvents imgCqmAutoTestStart As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents pnlCqmAutoRun As System.Windows.Forms.Panel
    Friend WithEvents lblCqmAutoStop As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents imgCqmAuto As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents imgCqmAutoStop As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgSequencePrintDetails As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents pnlLoadCurveTriggerDelay As System.Windows.Forms.Panel
    Friend WithEvents lblLoadCurveTriggerDelay As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents pnlDutUpdate As System.Windows.Forms.Panel
    ''' <summary>
    ''' Value must stay within Minimum through Maximum. Setting a value outside that range throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents pgbConfigureDUT As System.Windows.Forms.ProgressBar
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents pnlPdfMenu As System.Windows.Forms.Panel
    Friend WithEvents imgSequencePdfDetails As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgSequencePdfSummary As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgSequencePdfCancel As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents pctLeakage3NewLB As System.Windows.Forms.PictureBox
    Friend WithEvents pctLeakage2NewLB As System.Windows.Forms.PictureBox

    Private ScreenIndex As Integer
    Private HoldMode As Boolean
    Private TempLoad As String
    Private SourceControl As Control
    ''' <summary>
    ''' Public and declared without a size, so it is Nothing until an array is assigned. Check it
    ''' for Nothing before reading Length or indexing it.
    ''' </summary>
    Public AutoSequenceResults() As String

    'Printing stuff
    Private PrintGraphics As Graphics

    ''' <summary>
    ''' At 2500 ms each, four readings spend 4 × 2500 = 10,000 ms, which is ten seconds, in waits
    ''' alone.
    ''' </summary>
    Const ReadingDelay As Integer = 2500  'number of ms to wait for each reading
    ''' <summary>
    ''' Standard GDI raster-operation code that makes BitBlt copy the source rectangle to the
    ''' destination unchanged, without combining it with the pixels already there.
    ''' </summary>
    Const SRCCOPY As Integer = &HCC0020
    ''' <summary>
    ''' Win32 edit-control message whose reply is the number of lines in a multiline edit control,
    ''' wrapped lines included. An empty control still reports 1.
    ''' </summary>
    Const EM_GETLINECOUNT As Integer = &HBA

    ''' <summary>
    ''' Imported from coredll.dll, the Windows CE core library. It returns False when the copy
    ''' fails, and both device-context handles must remain valid for the whole call.
    ''' </summary>
    Public Declare Function BitBlt Lib "coredll.dll" (ByVal hdc As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean
    ''' <summary>
    ''' Bound to the ANSI entry point SendMessageA under the local name SendMessageAsLong, with
    ''' every argument and the result typed as Long.
    ''' </summary>
    Private Declare Function SendMessageAsLong Lib "user32" Alias "SendMessageA" (ByVal hWnd As Long, ByVal wMsg As Long, ByVal wParam As Long, ByVal lParam As Long) As Long
End Class
