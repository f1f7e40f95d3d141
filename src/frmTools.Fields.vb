' Holds the form's state (network and server reachability flags, a setup step counter with its
' instruction text, pending update file names and sizes, and public flags), plus a constructor
' that builds the designer controls and a Dispose override that frees them.
Partial Public Class frmTools
    Inherits System.Windows.Forms.Form

    Dim _remoteServerReachable As Boolean = False
    Dim _internetReachable As Boolean = False
    Dim _networkConnected As Boolean = False
    Dim RemoteSetupIndex As Integer = 0
    ''' <summary>
    ''' New String(3) makes four elements, indexes 0 to 3, and the last is empty, so only three
    ''' carry instruction text.
    ''' </summary>
    Dim RemoteSetupString() As String = New String(3) {"Start the CERHost application from your PC." & vbCrLf & "Then press Next.", _
                            "On your PC, select File|Connect from the main menu.", _
                            "Wait a few seconds for the BRIRODOR-2400 to show up in the list. Then select BRIRODOR-2400 and then press OK in the Connect box. Press Finish Below", ""}
    Public CalUpdated As Boolean = False
    Dim UpdateFirmwareFile As String = ""
    Dim UpdateSoftwareFile As String = ""
    Dim UpdateOsFile As String = ""
    Dim UpdateFirmwareSize As UInt64 = 0
    Dim UpdateSoftwareSize As UInt64 = 0
    Dim UpdateOsSize As UInt64 = 0
    Public SaveNeeded As Boolean = False
    Public TerminalData As String = ""
    Dim TimeZoneChanged As Boolean = False
    Public ComoInput As String = ""
    Dim LoadCompEdit As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The component container is released only when disposing is True, and is skipped if it is
        ' Nothing.
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

End Class
