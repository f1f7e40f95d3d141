' Declares the controls of a Windows Forms form as WithEvents fields in a designer-generated
' partial class, so handler methods in other parts of the class can bind to their events through
' Handles clauses. The controls fall into groups: three panels that each hold a label and three
' image buttons, three combo boxes with their labels, a pair of radio buttons, and a panel holding
' a label and a progress bar. Option Strict Off applies to this file only and permits late binding
' and implicit narrowing conversions here.
Option Strict Off
Option Explicit On 

Imports OpenNETCF.IO
Imports OpenNETCF.IO.Serial
Imports System.Math
Imports System.Windows.Forms
Imports mySettings
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmLoadCurve
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a new object to a WithEvents field detaches its Handles-bound handlers from the
    ''' old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents imgDutSetupHelp As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents pnlFilterSpeed As System.Windows.Forms.Panel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents imgFilterSlow As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgFilterMedium As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgFilterFast As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents pnlInputRange As System.Windows.Forms.Panel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents imgInput100 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgInput1000 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgInputAuto As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents pnlInputMode As System.Windows.Forms.Panel
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents imgModeContinuous As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgModePulsed As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgModeAuto As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents cboInputMode As System.Windows.Forms.ComboBox
    Friend WithEvents cboInputFilter As System.Windows.Forms.ComboBox
    Friend WithEvents cboInputRange As System.Windows.Forms.ComboBox
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents cboDutMode As System.Windows.Forms.ComboBox
    Friend WithEvents pnlLoadCurveTriggerDelay As System.Windows.Forms.Panel
    Friend WithEvents lblLoadCurveTriggerDelay As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    ''' <summary>
    ''' If both radio buttons share a parent container, WinForms lets only one of them be checked at
    ''' a time.
    ''' </summary>
    Friend WithEvents optPowerWatts As System.Windows.Forms.RadioButton
    Friend WithEvents optPowerAmps As System.Windows.Forms.RadioButton
    Friend WithEvents pnlDutUpdate As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting Value outside the Minimum to Maximum range throws ArgumentException.
    ''' </summary>
    Friend WithEvents pgbConfigureDUT As System.Windows.Forms.ProgressBar

  ''' <summary>
  ''' Starts as Nothing and keeps its last value for the form's lifetime.
  ''' </summary>
  Private TempText As String
  ''' <summary>
  ''' A Const is inlined where it is used, so changing it means rebuilding.
  ''' </summary>
  Private Const ReadingDelay As Integer = 2500


End Class
