Imports OpenNETCF.WindowsCE
Imports System.Net.Dns
Imports System.Net.NetworkInformation

Imports System.Net.Sockets
Imports System.Runtime.InteropServices


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTools
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pnlTools1 As System.Windows.Forms.Panel
    Friend WithEvents imgOpenFile As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents pnlTools0 As System.Windows.Forms.Panel
    Friend WithEvents imgPageNext As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgPagePrev As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents optTools1 As System.Windows.Forms.RadioButton
    Friend WithEvents optTools0 As System.Windows.Forms.RadioButton
    Friend WithEvents imgCursor As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents pnlTerminal As System.Windows.Forms.Panel
    Friend WithEvents imgTerminalHelp As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgTerminalExit As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgTerminalSetup As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents txtTerminal As System.Windows.Forms.TextBox
    Friend WithEvents imgTerminalClear As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgTerminalSave As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgTerminalShow As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents pnlTerminalSetup As System.Windows.Forms.Panel
    Friend WithEvents imgTerminalSetupCancel As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgTerminalSetupOK As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents chkTerminalLocalEcho As OpenNETCF.Windows.Forms.CheckBox2
    Friend WithEvents cboTerminalHandShaking As System.Windows.Forms.ComboBox
    Friend WithEvents cboTerminalParity As System.Windows.Forms.ComboBox
    Friend WithEvents cboTerminalStopBits As System.Windows.Forms.ComboBox
    Friend WithEvents cboTerminalDataBits As System.Windows.Forms.ComboBox
    Friend WithEvents cboTerminalBaudRate As System.Windows.Forms.ComboBox
    Friend WithEvents imgRevLog As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents pnlRevisionLog As System.Windows.Forms.Panel
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents txtRevFirmware As System.Windows.Forms.TextBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents imgRevLogExit As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents txtRevSoftware As System.Windows.Forms.TextBox
    Friend WithEvents txtRevOS As System.Windows.Forms.TextBox
    Friend WithEvents pnlTools2 As System.Windows.Forms.Panel
    Friend WithEvents ImageButton1 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton2 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton3 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgLoadConfig As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton5 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButton6 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents optTools2 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlLoadConfig As System.Windows.Forms.Panel
    Friend WithEvents imgLoadConfigAdd As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgLoadConfigOpen As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgLoadConfigSave As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents optLoadConfigImpedance As System.Windows.Forms.RadioButton
    Friend WithEvents optLoadConfigResistance As System.Windows.Forms.RadioButton
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents imgLoadConfigDelete As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents alLoadConfigTable As Resco.Controls.AdvancedList.AdvancedList
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents imgLoadConfigHelp As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgLoadConfigEdit As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgLoadConfigExit As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents pnlLoadCompensationNew As System.Windows.Forms.Panel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents imgLoadCompImpedance As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgLoadCompOhms As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgLoadCompCancel As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgLoadCompOK As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents imgTerminalLoad As Resco.Controls.OutlookControls.ImageButton
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handler can write to txtTerminal
    ''' directly. A slow serial read inside Tick stalls the whole screen until it returns.
    ''' </summary>
    Friend WithEvents tmrTerminalRead As System.Windows.Forms.Timer

    ''' <summary>
    ''' FileSize is signed, unlike the ULong Update*Size fields, so moving a value between the two
    ''' is checked for range.
    ''' </summary>
    Private FileSize As Long

#Region " Declarations "

    ''' <summary>
    ''' These decimal control codes are meant for the dwIoControlCode argument of KernelIoControl,
    ''' a 32-bit DWORD declared Int32.
    ''' </summary>
    Private Const IOCTRL_HAL_REBOOT = 16842812
    Private Const IOCTL_HAL_GET_HIVE_CLEAN_FLAG = 16842948
    ''' <summary>
    ''' VB reads this hex literal as a negative Integer (-2147483647) with the same 32-bit pattern
    ''' as the Win32 predefined key handle. It reaches RegFlushKey's Integer hKey unchanged, so do
    ''' not widen it to Long, or the value stops matching.
    ''' </summary>
    Public Const HKEY_CURRENT_USER As Integer = &H80000001
    Public Const HKEY_LOCAL_MACHINE As Integer = &H80000002
    ''' <summary>
    ''' KEY_WRITE is an access mask. A key opened with only this mask can be written but not read.
    ''' </summary>
    Public Const KEY_WRITE As Integer = &H20006
    ''' <summary>
    ''' REG_SZ marks a registry value as a null-terminated string. Writing non-text data under this
    ''' type would misreport the value.
    ''' </summary>
    Public Const REG_SZ As Integer = 1

    ''' <summary>
    ''' These values mirror wininet.h and go as Int32 arguments to the W-suffixed WinInet
    ''' declarations. The strings in those declarations are passed as Unicode.
    ''' </summary>
    Private Const FTP_TRANSFER_TYPE_UNKNOWN As Int32 = &H0
    Private Const FTP_TRANSFER_TYPE_ASCII As Int32 = &H1
    ''' <summary>
    ''' Binary mode (2) moves bytes unchanged. ASCII mode (1) lets the transfer rewrite line
    ''' endings, which would corrupt firmware, software and OS images.
    ''' </summary>
    Private Const FTP_TRANSFER_TYPE_BINARY As Int32 = &H2
    ''' <summary>
    ''' These are the standard well-known ports, used when a server runs on its default port.
    ''' </summary>
    Private Const INTERNET_DEFAULT_HTTP_PORT As Int32 = 80
    ''' <summary>
    ''' The service value tells InternetConnectW which protocol to use. FTP is 1 and HTTP is 3;
    ''' other values do not select these services.
    ''' </summary>
    Private Const INTERNET_SERVICE_FTP As Int32 = 1
    Private Const INTERNET_SERVICE_HTTP As Int32 = 3
    ''' <summary>
    ''' This is a bit flag for the lFlags argument of InternetConnectW. In passive mode the client
    ''' opens the data connection itself, which is the mode that works when the device sits behind
    ''' NAT or a firewall.
    ''' </summary>
    Private Const INTERNET_FLAG_PASSIVE As Int32 = &H8000000        ' used for FTP connections
    Private Const INTERNET_OPEN_TYPE_PRECONFIG As Int32 = 0         ' use registry configuration
    Private Const INTERNET_OPEN_TYPE_DIRECT As Int32 = 1            ' direct to net
    Private Const INTERNET_OPEN_TYPE_PROXY As Int32 = 3             ' via named proxy
    Private Const INTERNET_OPEN_TYPE_PRECONFIG_WITH_NO_AUTOPROXY As Int32 = 4
    ''' <summary>
    ''' MAX_PATH counts characters, including the terminating null. This is the fixed length of the
    ''' file name field in WIN32_FIND_DATA.
    ''' </summary>
    Private Const MAX_PATH = 260


    ' Remote Setup Declarations ------------------------------------------------------------------------------------------
    ' --------------------------------------------------------------------------------------------------------------------

#End Region


#Region " Network Declarations "

    ''' <summary>
    ''' This is a compile-time constant, so switching between passive and active FTP takes a
    ''' rebuild, not a setting.
    ''' </summary>
    Private Const PassiveConnection As Boolean = True

    ' French Network Declarations ----------------------------------------------------------------------------------------
    ' ----------------------------------------------------------------------------------------------------------------
#End Region

#Region " Update Declarations "
    ' Update Firmware Variables -----------------------------------------
    ' Variables indicating that setup have been updated -----------------
    ' Terminal ----------------------------------------------------------
    ' Time Change

    ' Como State Flags
#End Region

#Region " Load Configuration Declarations "
#End Region


#Region " Internet Functions "
    '----------------------------------------------------------------------------
    ' Function:     InternetCloseHandle
    ' Parameters:   Internet Handle
    ' Return:       Zero for failure, non-zero for success
    ' Description:  Closes any open internet handle
    '               Wininet.h
    ' -------------------------------------------------------------------------
    ' InternetCloseHandle is answered by the wininet stand-in (stubs/WinInet.vb).


    '----------------------------------------------------------------------------
    '  Currently used FTP Commands
    ' -------------------------------------------------------------------------
    Private Declare Function InternetFindNextFile Lib "wininet.dll" Alias "InternetFindNextFileW" (ByVal hFind As Int32, ByRef lpvFindData As WIN32_FIND_DATA) As Boolean

    '----------------------------------------------------------------------------
    ' Function:     InternetConnect
    ' Parameters:   Session Handle (hInternetSession)
    '               Name of Host to Connect to (sServerName)
    '               Listening Port (nServerPort)
    '               User Name (sUserName)
    '               Password (sPassword)
    '               Service (lService)
    '               Flags (lFlags)
    '               Context - Application-defined value that identifies the
    '                         application context for the operation (lContext)
    ' Return:       Connect Handle for success, zero for failure
    ' Description:  Returns a connection handle to an FTP server
    '               Wininet.h
    ' -------------------------------------------------------------------------
    ' InternetConnectW is answered by the wininet stand-in (stubs/WinInet.vb).

    '----------------------------------------------------------------------------
    ' Function:     InternetOpen
    ' Parameters:   Agent - The name of the application or entity calling
    '               the Internet functions (sAgent)
    '               AccessType - If 0 then use registry setting
    '                            If 1 then direct
    '                            If 3 then proxy (lAccessType)
    '               Name of proxy - ONLY if AccessType is 3 (sProxyName)
    '               Proxy Bypass List - ONLY if AccessType is 3 (sProxyBypass)
    '               Flags (lFlags)
    ' Return:       Handle for success, null for failure
    ' Description:  Initialize an application's use of WinInet
    '               DLL functions.
    '               Wininet.h
    ' -------------------------------------------------------------------------
    ' InternetOpenW is answered by the wininet stand-in (stubs/WinInet.vb).

    '----------------------------------------------------------------------------
    ' Function:     FtpGetFile
    ' Parameters:   Connected handle (hConnect)
    '               Remote File Name (lpszRemoteFile)
    '               Name of file to be copied (lpszNewFile)
    '               flags (fFailIfExists)
    '               Attributes of new file (dwFlagsAndAttributes).
    '                   If file exists and fFailIfExists is false,
    '                   the function combines the existing file attributes
    '                   with the attributes specified by dwFlagsAndAttributes
    '               Conect flags (dwFlags)
    '               Application-defined value (dwContext)
    ' Return:       TRUE for success, FALSE for failure
    ' Description:  Retrieves a file from the remote FTP server and stores it
    '               in the local directory
    '               Wininet.h
    ' -------------------------------------------------------------------------
    Private Declare Function FtpGetFileW Lib "wininet.dll" (ByVal hConnect As Int32, ByVal lpszRemoteFile As String, ByVal lpszNewFile As String, ByVal fFailIfExists As Int32, ByVal dwFlagsAndAttributes As Int32, ByVal dwFlags As Int32, ByRef dwContext As Int32) As Boolean

    '----------------------------------------------------------------------------
    ' Function:     FtpSetCurrentDirectory
    ' Parameters:   Connect handle (hFtpSession)
    '               Name of the new working directory (lpszDirectory)
    ' Return:       TRUE for success, FALSE for failure
    ' Description:  Changes the working directory on the remote server
    '               Wininet.h
    ' -------------------------------------------------------------------------
    Private Declare Function FtpSetCurrentDirectoryW Lib "wininet.dll" (ByVal hFtpSession As Int32, ByVal lpszDirectory As String) As Boolean

    '----------------------------------------------------------------------------
    ' Function:     FtpGetCurrentDirectory
    ' Parameters:   Connect handle (hFtpSession)
    '               Pointer to a zero-terminated string that specifies the current directory (lpszCurrentDirectory)
    '               Pointer to a DWORD that contains the length of the lpszCurrentDirectory buffer (lpdwCurrentDirectory)
    ' Return:       TRUE for success, FALSE for failure
    ' Description:  Retrieves the current directory for the specified File Transfer Protocol (FTP) session
    '               Wininet.h
    ' -------------------------------------------------------------------------
    Private Declare Function FtpGetCurrentDirectoryW Lib "wininet.dll" (ByVal hFtpSession As Int32, ByVal lpszCurrentDirectory As String, ByRef lpdwCurrentDirectory As Int32) As Boolean

    '----------------------------------------------------------------------------
    ' Function:     FtpFindFirstFile
    ' Parameters:   Connect handle (hConnect)
    '               Search File (searchFile)
    '               WIN32_FIND_DATA (findFileData)
    '               Optional flags and conditions (flags)
    '               Optional search - must be zero (context)
    ' Return:       TRUE for success, FALSE for failure
    ' Description:  Upon Connection, this returns the first file under a folder
    '               or the file
    '               For Embedded C Gurus - SOME ALIAS NEEDED BECAUSE OF
    '               'FindFirstFileW' in WinBase.h
    ' -------------------------------------------------------------------------
    Private Declare Function FtpFindFirstFileW Lib "wininet.dll" (ByVal hConnect As Int32, ByVal searchFile As String, ByRef findFileData As WIN32_FIND_DATA, ByVal flags As Int32, ByVal context As Int32) As Int32


    '----------------------------------------------------------------------------
    ' Function:     InternetGetLastResponseInfoW
    ' Parameters:   Pointer to a buffer that contains the returned error number (lpdwError)
    '               Pointer to a buffer that receives additional error information (lpszBuffer)
    '               Pointer to a DWORD that contains the length of the lpszBuffer buffer (lpdwBufferLength)
    ' Return:       TRUE for success, FALSE for failure
    ' Description:  Retrieves descriptive text that accompanies the last error
    '               that occurred
    '               Wininet.h
    ' -------------------------------------------------------------------------
    Private Declare Function InternetGetLastResponseInfoW Lib "wininet.dll" (ByRef lpdwError As Int32, ByVal lpszBuffer As String, ByRef lpdwBufferLength As Int32) As Boolean

#End Region


    ''' <summary>
    ''' The adapter name is passed as a Unicode string, and it must name an adapter that exists on
    ''' the device for the call to act on it.
    ''' </summary>
    <DllImport("netui.dll", EntryPoint:="AdapterIPProperties")> _
    Private Shared Function AdapterIPProperties(ByVal hWndOwner As IntPtr, ByVal szAdaptername As String) As Integer
    End Function


    ''' <summary>
    ''' On the Compact Framework, strings are always marshaled as Unicode and Boolean as a 4-byte
    ''' Win32 BOOL. The window handle comes back through phWnd, so it is valid only when the call
    ''' succeeds.
    ''' </summary>
    <DllImport("netui.dll", EntryPoint:="CreatePropertySheet")> _
    Private Shared Function CreatePropertySheet(ByRef phWnd As IntPtr, ByVal hWndOwner As IntPtr, ByVal szAdaptername As String, ByVal fWireless As Boolean) As Integer
    End Function

    ''' <summary>
    ''' fReFresh is marshaled as a 4-byte BOOL, the same as the Boolean flags on the other netui
    ''' imports.
    ''' </summary>
    <DllImport("netui.dll", EntryPoint:="RefreshIPCfgDialog")> _
    Private Shared Function RefreshIPCfgDialog(ByVal hWndOwner As IntPtr, ByVal fReFresh As Boolean) As Integer
    End Function


    ''' <summary>
    ''' The created window handle is returned through phWnd, not as the function result. The Integer
    ''' result reports the outcome.
    ''' </summary>
    <DllImport("netui.dll", EntryPoint:="AddNetUISystrayIcon")> _
    Private Shared Function AddNetUISystrayIcon(ByVal DeviceName As String, ByVal fWireless As Boolean, ByRef phWnd As IntPtr) As Integer
    End Function

    ''' <summary>
    ''' CopyFileEx is synchronous: it returns only after the copy ends and calls the progress
    ''' routine on the calling thread between chunks. A copy started from a UI handler therefore
    ''' holds the form until it finishes, and the delegate passed in need only live for the call. A
    ''' zero return means the copy failed.
    ''' </summary>
    <DllImport("coredll.dll", EntryPoint:="CopyFileEx")> _
    Private Shared Function CopyFileEx(ByVal lpExistingFileName As String, ByVal lpNewFileName As String, ByVal lpProgressRoutine As CopyProgressRoutine, ByVal lpData As Integer, ByVal lpBool As Integer, ByVal dwCopyFlags As Integer) As Integer
    End Function


    ''' <summary>
    ''' The return value is True when the kernel handled the control code.
    ''' </summary>
    Public Declare Function KernelIoControl Lib "coredll" (ByVal dwIoControlCode As Int32, ByVal lpInBuf As String, ByVal nInBufSize As Int32, ByVal lpOutBuf As String, ByVal lnOutBufferSize As Int32, ByRef lpBytesReturned As Int32) As Boolean
    ''' <summary>
    ''' RegFlushKey writes pending changes under the key to persistent storage. It takes hKey as
    ''' Integer, to match the HKEY constants above, and returns zero on success, not a Boolean.
    ''' </summary>
    Public Declare Function RegFlushKey Lib "coredll.dll" (ByVal hKey As Integer) As Integer


End Class
