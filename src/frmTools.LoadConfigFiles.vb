' Loads, saves and edits a load-compensation table and sets a terminal load resistance. Both file
' handlers set up the main form's shared load/save dialog with the same extension and paths, then
' show it. Save writes a header line, a versions line and one comma-joined line per table row.
' Load checks the header, tolerates a missing versions line and splits each later line back into a
' row. A timer polls a measurement, and the load-resistance handler pauses it while its number pad
' is open.
Imports System.IO
Imports OpenNETCF.Net
Imports OpenNETCF.Net.Ftp
Imports System.Runtime.InteropServices
Partial Public Class frmTools
    Inherits System.Windows.Forms.Form

#Region "Enums"

  ''' <summary>
  ''' Two 32-bit halves of a 64-bit time value, low half first; field order matters if the layout is
  ''' passed to native code.
  ''' </summary>
  Private Structure FILETIME
#Region "Declarations"
    Public dwLowDateTime As Integer
    Public dwHighDateTime As Integer
#End Region
  End Structure

  ''' <summary>
  ''' Field order follows the Win32 find-data record, including the three FILETIME fields in
  ''' sequence.
  ''' </summary>
  Private Structure WIN32_FIND_DATA
#Region "Declarations"
    Public dwFileAttributes As Integer
    Public ftCreationTime As FILETIME
    Public ftLastAccessTime As FILETIME
    Public ftLastWriteTime As FILETIME
    Public nFileSizeHigh As Integer
    Public nFileSizeLow As Integer
    Public dwReserved0 As Integer
    Public dwReserved1 As Integer
    Public cFileName As String
    Public cAlternate As String
#End Region
  End Structure

#End Region

  Public Delegate Sub UpdateProgressBarDelegate(ByVal byteCount As Long)

  Private Sub imgLoadConfigOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgLoadConfigOpen.Click
    frmMain.sndKeyClick.Play()
    Dim filename As String = ""
    With frmMain
      .fLoadSave.lblLoadSaveTitle.Text = "Select File to Load"
      .fLoadSave.FileType = ".cmp"
      .fLoadSave.lblPath.Text = "\Configuration"
      .fLoadSave.StartPath = "\Configuration"
      .fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
      .fLoadSave.LastPath = .fLoadSave.StartPath
      .fLoadSave.SaveMode = False
      .fLoadSave.UpdateFileList()
      If .fLoadSave.ShowDialog() = DialogResult.OK Then filename = .fLoadSave.FullFilename
      .fLoadSave.Hide()
    End With

    ' An empty name means the dialog did not return OK, so nothing is read.
    If filename = "" Then Exit Sub

    Try
      Using SR As New IO.StreamReader(filename)
        Dim S As String, X As Integer
        S = SR.ReadLine()
        ' The table is cleared only after this header check, so a wrong file leaves the current
        ' rows intact.
        If Not S = "BRIRODOR-2400 Load Compensation List" Then
          GalveviaMessageBox.GalveviaMsgbox("Error Reading Load List", MsgBoxStyle.OkOnly, "")
          Exit Sub
        End If

        'Clear the table
        alLoadConfigTable.DataRows.Clear()

        Dim newRow As Resco.Controls.AdvancedList.Row
        S = SR.ReadLine()
        ' InStr returns 0 when the text is missing, so a file without a versions line jumps to
        ' startRead and keeps its second line as data.
        If InStr(S, "Versions: ", CompareMethod.Text) < 1 Then
          GoTo startRead
        End If

readNext:
        S = SR.ReadLine()
startRead:
        If S <> Nothing Then
          newRow = New Resco.Controls.AdvancedList.Row
          newRow.SelectedTemplateIndex = 2
          newRow.TemplateIndex = 1
          ' Fields are split on every comma with no quoting, so "10,20,x" becomes three cells.
          newRow.StringData = Split(S, ",")
          alLoadConfigTable.DataRows.Add(newRow)
        End If
        If S IsNot Nothing Then GoTo readNext
        SR.Close()

      End Using
    Catch ex As Exception
      ' An exception part way through leaves the rows already added in the table.
      GalveviaMessageBox.GalveviaMsgbox("The file could not be read:", MsgBoxStyle.OkOnly, "")
    End Try
  End Sub

  Private Sub imgLoadConfigSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgLoadConfigSave.Click
    frmMain.sndKeyClick.Play()

    Dim filename As String = ""
    With frmMain
      .fLoadSave.lblLoadSaveTitle.Text = "Select Directory and Enter Filename"
      .fLoadSave.FileType = ".cmp"
      .fLoadSave.SaveMode = True
      .fLoadSave.lblPath.Text = "\Configuration"
      .fLoadSave.StartPath = "\Configuration"
      .fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
      .fLoadSave.LastPath = .fLoadSave.StartPath
      .fLoadSave.UpdateFileList()
      If .fLoadSave.ShowDialog() = DialogResult.OK Then filename = .fLoadSave.FullFilename
      .fLoadSave.Hide()
      Me.Show()
    End With

    If filename = "" Then Exit Sub

    If File.Exists(filename) Then
      frmMain.sndQuestion.Play()
      If GalveviaMessageBox.GalveviaMsgbox("This file already Exists." & vbNewLine & "Are you sure you want to overwrite it?", MsgBoxStyle.YesNo, "") = MsgBoxResult.No Then Exit Sub
    End If

    Using SW As New StreamWriter(filename)
      SW.WriteLine("BRIRODOR-2400 Load Compensation List")
      ' The leading "Versions: ," lets load recognise and skip this line by its prefix.
      SW.WriteLine("Versions: ," & frmMain.fToolsScreen.lblFirmware.Text & "," & frmMain.fToolsScreen.lblSoftware.Text & "," & frmMain.fToolsScreen.lblOsVersion.Text & "," & frmMain.lblSerialNumber.Text & "," & frmMain.lblCalDueDate.Text)
      Dim X As Integer
      For X = 0 To alLoadConfigTable.DataRows.Count - 1
        ' Joining with commas mirrors the Split in the load handler.
        SW.WriteLine(Join(alLoadConfigTable.DataRows.Item(X).StringData, ","))
      Next X
      SW.Close()
    End Using
  End Sub

  Private Sub tmrTerminalRead_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrTerminalRead.Tick
    ' Each tick sends the query and shows the device's reply as text.
    lblTerminalMeasurement.Text = CStr(frmMain.BrirodorWrite("read:ma?"))
  End Sub

  Private Sub imgTerminalLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgTerminalLoad.Click
    frmMain.sndKeyClick.Play()
    With frmMain
      .fNumPad.lblNumPad.Text = "Enter Load Resistance"
      .fNumPad.SettingLimit = 6400
      ' Polling stops while the number pad is open and resumes after the new value is sent,
      ' whether or not OK was pressed.
      tmrTerminalRead.Enabled = False
      If .fNumPad.ShowDialog() = DialogResult.OK Then
        CType(sender, Resco.Controls.OutlookControls.ImageButton).TextDefault = .fNumPad.txtNumPad.Text
        ' The typed value is sent unchanged, e.g. "conf:load:val 250".
        frmMain.BrirodorWrite("conf:load:val " & .fNumPad.txtNumPad.Text)
      End If
      .fNumPad.Hide()
      tmrTerminalRead.Enabled = True
    End With
  End Sub

  ''' <summary>
  ''' Parameters follow the shape of a file-copy progress callback: total and per-stream byte
  ''' counts, reason code, handles and user data.
  ''' </summary>
  Public Delegate Function CopyProgressRoutine( _
  ByVal TotalFileSize As Long, _
  ByVal TotalBytesTransferred As Long, _
  ByVal StreamSize As Long, _
  ByVal StreamBytesTransferred As Long, _
  ByVal dwStreamNumber As Integer, _
  ByVal dwCallbackReason As Integer, _
  ByVal hSourceFile As Integer, _
  ByVal hDestinationFile As Integer, _
  ByVal lpData As Integer) As Integer

End Class
