' Stand-in for wininet.dll (Windows' internet client library): InternetOpenW, InternetConnectW and InternetCloseHandle, as the connection check of Tools > System Version > Update System calls them. A connection is a real TCP connection to the FTP update server MILATRO_FTP_SERVER names (EnterpriseDT.vb), whatever host and port the caller names: here that server stands for the internet too.
Public Module WinInet

    ' Every open handle (a session's or a connection's) and the connections it closes.
    Private ReadOnly Opened As New Dictionary(Of Integer, List(Of Net.Sockets.TcpClient))
    ' 0 and 1 mean failure to the caller: handles start at 2.
    Private LastHandle As Integer = 1
    Private Const TimeoutMs As Integer = 2000

    Public Function InternetOpenW(ByVal sAgent As String, ByVal lAccessType As Int32, ByVal sProxyName As String, ByVal sProxyBypass As String, ByVal lFlags As Int32) As Int32
        LastHandle += 1
        Opened(LastHandle) = New List(Of Net.Sockets.TcpClient)
        Return LastHandle
    End Function

    ''' <summary>Connects to the update server within TimeoutMs: the connection's handle, or 0 when it cannot be reached.</summary>
    Public Function InternetConnectW(ByVal hInternetSession As Int32, ByVal sServerName As String, ByVal nServerPort As Int32, ByVal sUserName As String, ByVal sPassword As String, ByVal lService As Int32, ByVal lFlags As Int32, ByVal lContext As Int32) As Int32
        If Not Opened.ContainsKey(hInternetSession) Then Return 0
        Dim server As New Uri("ftp://" & EnterpriseDT.Net.Ftp.ExFTPConnection.Server())
        Dim client As New Net.Sockets.TcpClient()
        Try
            If client.ConnectAsync(server.Host, server.Port).Wait(TimeoutMs) Then
                LastHandle += 1
                Opened(LastHandle) = New List(Of Net.Sockets.TcpClient) From {client}
                Opened(hInternetSession).Add(client)
                Return LastHandle
            End If
        Catch ex As AggregateException
            ' refused or not found
        End Try
        client.Close()
        Return 0
    End Function

    ''' <summary>Closes a handle with its connections (a session's: all made through it); 0 for a handle not open.</summary>
    Public Function InternetCloseHandle(ByRef hInet As Int32) As Int32
        If Not Opened.ContainsKey(hInet) Then Return 0
        For Each client As Net.Sockets.TcpClient In Opened(hInet)
            client.Close()
        Next
        Opened.Remove(hInet)
        Return 1
    End Function

End Module
