' Stand-in for OpenNETCF (the Smart Device Framework, a Windows CE library that cannot be had):
' the controls, the network information, the process list and the clock and time-zone helper that the
' program uses, with only those members. The clock and time zone are kept for the program alone; this
' machine's own clock is never changed.
Imports System.Collections.ObjectModel

Namespace OpenNETCF.Windows.Forms

    Public Class CheckBox2
        Inherits System.Windows.Forms.CheckBox
    End Class

    Public Class ColorDialog
        Inherits System.Windows.Forms.ColorDialog
    End Class

    Public Class GroupBox
        Inherits System.Windows.Forms.Panel

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Text <> "" Then TextRenderer.DrawText(e.Graphics, Text, Font, New Point(2, 0), ForeColor)
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub
    End Class

    ''' <summary>A progress bar that fills Value/Maximum of its width with BarColor and can show the value.</summary>
    Public Class ProgressBar2
        Inherits System.Windows.Forms.Panel

        Private mValue As Integer

        Public Property BarColor As Color = Color.Blue
        Public Property BarGradientColor As Color = Color.Blue
        Public Property Maximum As Integer = 100
        Public Property ShowPercentValueText As Boolean
        Public Property ShowValueText As Boolean

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint, True)
        End Sub

        Public Property Value As Integer
            Get
                Return mValue
            End Get
            Set(ByVal v As Integer)
                mValue = Math.Max(0, Math.Min(Maximum, v))
                Invalidate()
                Update()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            e.Graphics.Clear(BackColor)
            Dim w As Integer = If(Maximum > 0, CInt(CLng(Width) * mValue \ Maximum), 0)
            If w > 0 Then
                Using b As New Drawing2D.LinearGradientBrush(New Rectangle(0, 0, w, Height), BarColor, BarGradientColor, Drawing2D.LinearGradientMode.Vertical)
                    e.Graphics.FillRectangle(b, 0, 0, w, Height)
                End Using
            End If
            Dim txt As String = ""
            If ShowPercentValueText AndAlso Maximum > 0 Then
                txt = (mValue * 100 \ Maximum) & "%"
            ElseIf ShowValueText Then
                txt = mValue.ToString()
            End If
            If txt <> "" Then TextRenderer.DrawText(e.Graphics, txt, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class

End Namespace

Namespace OpenNETCF.WindowsCE

    Public Class DeviceStatusMonitor
    End Class

    Public Enum TimeZoneState
        Unknown
        Standard
        Daylight
    End Enum

    Public Class TimeZoneInformation
        Friend Zone As TimeZoneInfo

        Public Sub New()
        End Sub

        Friend Sub New(ByVal z As TimeZoneInfo)
            Zone = z
        End Sub

        ''' <summary>The offset from UTC and the zone's name, e.g. "(UTC-05:00) America/New_York".</summary>
        Public ReadOnly Property DisplayName As String
            Get
                If Zone Is Nothing Then Return ""
                Return "(UTC" & If(Zone.BaseUtcOffset < TimeSpan.Zero, "-", "+") & Zone.BaseUtcOffset.ToString("hh\:mm") & ") " & Zone.Id
            End Get
        End Property

        ''' <summary>The zone's own name: this machine's zone names are unique where their abbreviations are not.</summary>
        Public ReadOnly Property StandardName As String
            Get
                Return If(Zone Is Nothing, "", Zone.Id)
            End Get
        End Property
    End Class

    ''' <summary>This machine's time zones, the one the program's clock is set to among them.</summary>
    Public Class TimeZoneCollection
        Inherits Collection(Of TimeZoneInformation)

        Public Sub Initialize()
            Dim zones As New List(Of TimeZoneInfo)(TimeZoneInfo.GetSystemTimeZones())
            If Not zones.Exists(Function(z) z.Id = DateTimeHelper.Zone.Id) Then zones.Add(DateTimeHelper.Zone)
            zones.Sort(Function(a, b) If(a.BaseUtcOffset = b.BaseUtcOffset, String.CompareOrdinal(a.Id, b.Id), a.BaseUtcOffset.CompareTo(b.BaseUtcOffset)))
            Clear()
            For Each z As TimeZoneInfo In zones
                Add(New TimeZoneInformation(z))
            Next
        End Sub
    End Class

    ''' <summary>The program's own clock: an offset from this machine's UTC clock and a time zone.</summary>
    Public Class DateTimeHelper
        Private Shared mZone As TimeZoneInfo = TimeZoneInfo.Local
        Private Shared mOffset As TimeSpan = TimeSpan.Zero

        Friend Shared ReadOnly Property Zone As TimeZoneInfo
            Get
                Return mZone
            End Get
        End Property

        Public Shared Property LocalTime As Date
            Get
                Return TimeZoneInfo.ConvertTimeFromUtc(Date.UtcNow + mOffset, mZone)
            End Get
            Set(ByVal value As Date)
                ' Unlike the library, whose setter changes the device's clock, this setter only
                ' stores the gap between the given time and this machine's UTC clock. For example,
                ' setting 10:00 when the zone's time is 09:58 stores +2 minutes, so every later
                ' read runs two minutes ahead. The value's Kind is dropped so that
                ' ConvertTimeToUtc always takes it as time in the program's zone and does not
                ' throw for a Local or Utc value when that zone is another one.
                Dim utc As Date = TimeZoneInfo.ConvertTimeToUtc(Date.SpecifyKind(value, DateTimeKind.Unspecified), mZone)
                mOffset = utc - Date.UtcNow
            End Set
        End Property

        Public Shared Function GetTimeZoneInformation(ByRef tzi As TimeZoneInformation) As TimeZoneState
            tzi = New TimeZoneInformation(mZone)
            Return If(mZone.IsDaylightSavingTime(LocalTime), TimeZoneState.Daylight, TimeZoneState.Standard)
        End Function

        Public Shared Sub SetTimeZoneInformation(ByVal tzi As TimeZoneInformation)
            ' Only the program's zone changes here, not the device's as in the library. A null
            ' argument, or one made with the parameterless constructor (which holds no zone), is
            ' ignored and the zone stays as it was. Because the stored clock offset is kept in
            ' UTC, a new zone moves what LocalTime reads by the difference between the zones.
            If tzi IsNot Nothing AndAlso tzi.Zone IsNot Nothing Then mZone = tzi.Zone
        End Sub
    End Class

End Namespace

Namespace OpenNETCF.Net.NetworkInformation

    Public Class IPInterfaceProperties
    End Class

    Public Class PhysicalAddress
        Private ReadOnly mBytes As Byte()

        Friend Sub New(ByVal bytes As Byte())
            mBytes = bytes
        End Sub

        Public Overrides Function ToString() As String
            Return BitConverter.ToString(mBytes)
        End Function
    End Class

    ''' <summary>This machine's network adapters, read through the framework.</summary>
    Public Class NetworkInterface
        Private ReadOnly mNic As System.Net.NetworkInformation.NetworkInterface

        Private Sub New(ByVal nic As System.Net.NetworkInformation.NetworkInterface)
            mNic = nic
        End Sub

        Public Shared Function GetAllNetworkInterfaces() As NetworkInterface()
            Dim list As New List(Of NetworkInterface)
            For Each n As System.Net.NetworkInformation.NetworkInterface In System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
                ' The adapters bound to TCP/IP, as the device lists them.
                If n.NetworkInterfaceType <> System.Net.NetworkInformation.NetworkInterfaceType.Loopback AndAlso n.Supports(System.Net.NetworkInformation.NetworkInterfaceComponent.IPv4) Then
                    list.Add(New NetworkInterface(n))
                    ' The device's network stack keeps the DHCP gateway in the adapter's key, where the
                    ' program reads it: here it is this machine's adapter's gateway.
                    Dim gateway As String = "0.0.0.0"
                    For Each g As System.Net.NetworkInformation.GatewayIPAddressInformation In n.GetIPProperties().GatewayAddresses
                        If g.Address.AddressFamily = System.Net.Sockets.AddressFamily.InterNetwork Then gateway = g.Address.ToString() : Exit For
                    Next
                    Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Comm\" & n.Name & "\Parms\TCPIP", "DhcpDefaultGateway", New String() {gateway}, Microsoft.Win32.RegistryValueKind.MultiString)
                End If
            Next
            Return list.ToArray()
        End Function

        Public ReadOnly Property Name As String
            Get
                Return mNic.Name
            End Get
        End Property

        Private Function Unicast() As System.Net.NetworkInformation.UnicastIPAddressInformation
            For Each a As System.Net.NetworkInformation.UnicastIPAddressInformation In mNic.GetIPProperties().UnicastAddresses
                If a.Address.AddressFamily = System.Net.Sockets.AddressFamily.InterNetwork Then Return a
            Next
            Return Nothing
        End Function

        Public ReadOnly Property CurrentIpAddress As System.Net.IPAddress
            Get
                Dim a As System.Net.NetworkInformation.UnicastIPAddressInformation = Unicast()
                Return If(a Is Nothing, System.Net.IPAddress.Any, a.Address)
            End Get
        End Property

        Public ReadOnly Property CurrentSubnetMask As System.Net.IPAddress
            Get
                Dim a As System.Net.NetworkInformation.UnicastIPAddressInformation = Unicast()
                Return If(a Is Nothing OrElse a.IPv4Mask Is Nothing, System.Net.IPAddress.Any, a.IPv4Mask)
            End Get
        End Property

        ''' <summary>
        ''' The library's IPInterfaceProperties carries the adapter's addresses, such as its
        ''' gateways and DNS servers. Here it returns an object with no members.
        ''' </summary>
        Public Function GetIPProperties() As IPInterfaceProperties
            Return New IPInterfaceProperties
        End Function

        Public Function GetPhysicalAddress() As PhysicalAddress
            Return New PhysicalAddress(mNic.GetPhysicalAddress().GetAddressBytes())
        End Function

        ''' <summary>Renewing a lease is the network's business, not this program's: nothing to do here.</summary>
        Public Sub DhcpRenew()
        End Sub
    End Class

End Namespace

Namespace OpenNETCF.ToolHelp

    ''' <summary>The processes running on this machine.</summary>
    Public Class ProcessEntry
        Private ReadOnly mProcess As Process

        Private Sub New(ByVal p As Process)
            mProcess = p
        End Sub

        Public Shared Function GetProcesses() As ProcessEntry()
            Dim list As New List(Of ProcessEntry)
            For Each p As Process In Process.GetProcesses()
                list.Add(New ProcessEntry(p))
            Next
            Return list.ToArray()
        End Function

        Public ReadOnly Property ExeFile As String
            Get
                ' The name is built from the process name plus ".exe". The library instead reports
                ' the executable's file name from its process snapshot, so a process whose image
                ' has another extension is named differently here.
                Return mProcess.ProcessName & ".exe"
            End Get
        End Property

        Public Sub Kill()
            mProcess.Kill()
        End Sub
    End Class

End Namespace
