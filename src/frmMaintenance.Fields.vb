' Declares the state for the maintenance form: public flags and relay values, private flags, an
' empty calibration-offset table, and two pairs of load and power lookup arrays, along with the
' constructor and disposal. Each load array has the same length as its power array.
#Region " Using "

Imports OpenNETCF.Net.Ftp

#End Region

Partial Public Class frmMaintenance
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Public FanControl As Boolean = True
    Public RestartTimer As Boolean = True
    ''' <summary>
    ''' Starts with two elements, both zero.
    ''' </summary>
    Public RelayValues() As Integer = {0, 0}
    Private SkipSend As Boolean = False

    Private SaveCal As Boolean = False

#Region " Statement Locals "

    ''' <summary>
    ''' Created empty and named "CalibrationOffsets"; no columns are defined here.
    ''' </summary>
    Private dtCalibration As New DataTable("CalibrationOffsets")

    ''' <summary>
    ''' Holds 13 descriptions, the same count as PowerSetup.
    ''' </summary>
    Private LoadSetup() As String = {"Four Parallel 4 Ohm Resistors", _
                                    "Four Parallel 8 Ohm Resistors", _
                                    "Four Parallel 16 Ohm Resistors", _
                                    "Four Parallel 32 Ohm Resistors", _
                                    "Four Parallel 64 Ohm Resistors", _
                                    "Four Parallel 100 Ohm Resistors", _
                                    "Four Parallel 200 Ohm Resistors", _
                                    "Four Parallel 400 Ohm Resistors", _
                                    "Four Parallel 800 Ohm Resistors", _
                                    "One 400 Ohm Resistor", _
                                    "One 800 Ohm Resistor", _
                                    "One 1600 Ohm Resistor", _
                                    "One 3200 Ohm Resistor"}

    ''' <summary>
    ''' Holds 10 descriptions, the same count as PowerSetupAuto.
    ''' </summary>
    Private LoadSetupAuto() As String = {"Four RP-0100-04 Resistors", _
                                        "Four RP-0200-04 Resistors", _
                                        "Four RP-0400-04 Resistors", _
                                        "Four RP-0800-04 Resistors", _
                                        "One RP-0100-03 Resistor", _
                                        "One RP-0200-03 Resistor", _
                                        "One RP-0400-03 Resistor", _
                                        "One RP-0800-03 Resistor", _
                                        "One RP-1600-03 Resistor", _
                                        "One RP-3200-03 Resistor"}

    ''' <summary>
    ''' Power values are stored as strings; after the first three, every entry is "300".
    ''' </summary>
    Private PowerSetup() As String = {"32", "48", "100", "300", "300", "300", _
                                            "300", "300", "300", "300", "300", "300", "300"}
    Private PowerSetupAuto() As String = {"300", "300", "300", "300", "300", "300", _
                                            "300", "300", "300", "300"}

    Private AbortBurnIn As Boolean = False

#End Region

    ''' <summary>
    ''' InitializeComponent creates the designer controls, so it must run before anything touches
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the designer added no components, so this check prevents a
        ' null reference.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose runs whether or not disposing is True.
        MyBase.Dispose(disposing)
    End Sub

End Class
