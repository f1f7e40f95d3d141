Imports OpenNETCF.WindowsCE
Imports Microsoft.Win32
Imports Microsoft.VisualBasic

Public Class frmDateTime
    ''' <summary>
    ''' Set when the time zone selection changes and cleared after loading or saving, so the restart
    ''' warning appears only after a real choice by the user.
    ''' </summary>
    Private TimeZoneChanged As Boolean = False

    Private Sub imgInsertCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgInsertCancel.Click
        frmMain.sndKeyClick.Play()
        Me.Hide()
        frmMain.fToolsScreen.Show()
    End Sub

    Private Sub imgInsertOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgInsertOk.Click
        frmMain.sndKeyClick.Play()
        SetDateTimeInfo()
        ' Values are saved before the tools screen is shown. Cancel skips this and writes nothing.
        Me.Hide()
        frmMain.fToolsScreen.Show()
    End Sub

    ' This sub retrieves the Time and Date Information 
    Public Sub GetDateTimeInfo()
        ' Registry Object
        Dim rkey As RegistryKey
        Dim intIndex As Integer
        Dim strLocalTimeZone As String = ""
        ' TimeZone Information Structure
        Dim tzCurrentInfo As New TimeZoneInformation
        ' Retrieve the Current TimeZone Settings
        Dim tstate As TimeZoneState = DateTimeHelper.GetTimeZoneInformation(tzCurrentInfo)
        ' TimeZone Collection Class - Holds all of the Time Zone Information
        Dim tzCollection As New TimeZoneCollection
        ' Load the Time Zone Collection Class
        tzCollection.Initialize()
        ' Loop through each TimeZoneInformation Structure and Find the Current Time Zone
        For Each tzCurrentTimeZone As TimeZoneInformation In tzCollection
            ' Matched on StandardName because that is what GetTimeZoneInformation returns. If
            ' nothing matches, strLocalTimeZone stays empty and the combo box selection is left as
            ' it was.
            If tzCurrentTimeZone.StandardName.Equals(tzCurrentInfo.StandardName) Then
                ' Retrieve the Current TimeZone Name
                strLocalTimeZone = tzCurrentTimeZone.DisplayName
                Exit For
            End If
        Next
        ' Search the Combo Box for the TimeZone where Found set the ComboBox to the Found Value
        For intIndex = 0 To cboTimeZones.Items.Count - 1
            ' The items are filled in Load, so this must run after the form has loaded or no item
            ' will match.
            If cboTimeZones.Items(intIndex).ToString() = strLocalTimeZone Then
                cboTimeZones.SelectedIndex = intIndex
                cboTimeZones.Text = strLocalTimeZone
                Exit For
            End If
        Next
        ' Retrieve Current System Registry Setting for AutoDST
        rkey = Registry.LocalMachine.CreateSubKey("Software\Microsoft\Clock")
        ' Update the Auto-Adjust for Daylight Savings Time
        If rkey.GetValue("AutoDST") = 1 Then
            ' Only a stored value of 1 checks the box. chkAutoDST is hidden, so whatever is read
            ' here is what SetDateTimeInfo writes back.
            chkAutoDST.Checked = True
        Else
            chkAutoDST.Checked = False
        End If
        rkey.Close()
        ' Both pickers start at the same local time. When saving, only the date part of tchSetDate
        ' and the time part of tchSetTime are used.
        tchSetDate.Value = OpenNETCF.WindowsCE.DateTimeHelper.LocalTime

        tchSetTime.Value = OpenNETCF.WindowsCE.DateTimeHelper.LocalTime
        ' Setting SelectedIndex above raises SelectedIndexChanged, which sets the flag; clearing
        ' it here keeps loading the screen from counting as a time zone change.
        TimeZoneChanged = False
    End Sub

    ' This sub Saves the Time and Date Information 
    Public Sub SetDateTimeInfo()
        Dim rkey As RegistryKey
        ' TimeZone Information Structure
        Dim tzCurrentInfo As New TimeZoneInformation
        ' Retrieve the Current TimeZone Settings
        Dim tstate As TimeZoneState = DateTimeHelper.GetTimeZoneInformation(tzCurrentInfo)
        ' TimeZone Collection Class - Holds all of the Time Zone Information
        Dim tzCollection As New TimeZoneCollection
        ' Load the Time Zone Collection Class
        tzCollection.Initialize()
        ' Retrieving the selected Time Zone and then Loop through each TimeZoneInformation Structure 
        ' and Find the Current Time Zone.
        If cboTimeZones.SelectedIndex >= 0 Then
            For Each tzCurrentTimeZone As TimeZoneInformation In tzCollection
                ' The combo box items are the DisplayName values added in Load. If no entry
                ' matches, the time zone is left unchanged.
                If tzCurrentTimeZone.DisplayName.Equals(cboTimeZones.Items(cboTimeZones.SelectedIndex).ToString()) Then
                    ' Set the Current Time Zone
                    OpenNETCF.WindowsCE.DateTimeHelper.SetTimeZoneInformation(tzCurrentTimeZone)
                End If
            Next
        End If
        ' Open the Registry Key
        rkey = Registry.LocalMachine.CreateSubKey("Software\Microsoft\Clock")
        ' Update the Registry AutoDST Value
        If chkAutoDST.Checked = True Then
            rkey.SetValue("AutoDST", 1)
        Else
            rkey.SetValue("AutoDST", 0)
        End If
        rkey.Close()
        ' Set the New Date and Time: the date part of tchSetDate and the time part of tchSetTime,
        ' seconds included.
        OpenNETCF.WindowsCE.DateTimeHelper.LocalTime = New DateTime(tchSetDate.Value.Year, tchSetDate.Value.Month, tchSetDate.Value.Day, tchSetTime.Value.Hour, tchSetTime.Value.Minute, tchSetTime.Value.Second)
        ' Now Retrieve the Top Labels and Update Them With The New Time and Date
        frmMain.lblTime.Text = Format(OpenNETCF.WindowsCE.DateTimeHelper.LocalTime, "h:mm tt")
        ' The clock is read after LocalTime has been set, so the labels show the new value.
        frmMain.lblDate.Text = Format(OpenNETCF.WindowsCE.DateTimeHelper.LocalTime, "MM/dd/yyyy")
        ' Also Tell the User Must Cycle Power
        If TimeZoneChanged = True Then
            frmMain.sndQuestion.Play()
            GalveviaMessageBox.GalveviaMsgbox("You have to cycle power before the time zone change goes into affect.", vbOKOnly, "Time Zone Change")
            ' Reset Time Zone Changed Flag
            TimeZoneChanged = False
        End If
    End Sub

    Private Sub frmDateTime_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' TimeZone Information Structure
        Dim tzCurrentInfo As New TimeZoneInformation
        ' TimeZone Collection Class - Holds all of the Time Zone Information
        Dim tzCollection As New TimeZoneCollection
        ' Load the Time Zone Collection Class
        tzCollection.Initialize()
        ' Loop through each TimeZoneInformation Structure and add to combo box
        For Each tzCurrentTimeZone As TimeZoneInformation In tzCollection
            ' Add time zone to combo box
            cboTimeZones.Items.Add(tzCurrentTimeZone.DisplayName)
        Next

    End Sub

    Private Sub tchSetDate_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles tchSetTime.CloseUp, tchSetDate.CloseUp
        frmMain.sndKeyClick.Play()
        imgInsertOk.Visible = True
        imgInsertCancel.Visible = True
    End Sub

    Private Sub tchSetDate_MouseDown(ByVal sender As Object, ByVal e As _
    System.Windows.Forms.MouseEventArgs) Handles tchSetTime.MouseDown, tchSetDate.MouseDown
        frmMain.sndTabSelect.Play()
        ' The buttons stay hidden while a picker is open and come back on CloseUp.
        imgInsertOk.Visible = False
        imgInsertCancel.Visible = False
    End Sub

    Private Sub cboTimeZones_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTimeZones.SelectedIndexChanged
        frmMain.sndOptSelect.Play()
        TimeZoneChanged = True

    End Sub

    Private Sub chkAutoDST_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAutoDST.Click
        frmMain.sndOptSelect.Play()
    End Sub

End Class
