' Stand-in for EnterpriseDT.Net.Ftp (edtFTPnet, an FTP client library that cannot be had), with only
' the members the program uses, handing on to the framework's FtpWebRequest. The server it reaches is
' the one the MILATRO_FTP_SERVER environment variable names (host or host:port, this machine's
' 127.0.0.1 when it is not set); the ServerAddress the program sets is kept but never dialled.
Namespace EnterpriseDT.Net.Ftp

    Public Class BytesTransferredEventArgs
        Inherits EventArgs
        Public ReadOnly Property ByteCount As Long

        Public Sub New(ByVal count As Long)
            ByteCount = count
        End Sub
    End Class

    Public Delegate Sub BytesTransferredHandler(ByVal sender As Object, ByVal e As BytesTransferredEventArgs)

    Public Class FTPFile
        Public ReadOnly Property Name As String
        Public ReadOnly Property Size As Long

        Public Sub New(ByVal name As String, ByVal size As Long)
            Me.Name = name
            Me.Size = size
        End Sub
    End Class

    ''' <summary>An FTP session: each call is one FtpWebRequest in the current working directory.</summary>
    Public Class ExFTPConnection
        Public Event BytesTransferred As BytesTransferredHandler

        Private mDirectory As String = ""
        Private mConnected As Boolean

        Public Property LicenseKey As String
        Public Property LicenseOwner As String
        Public Property Password As String
        Public Property ServerAddress As String
        Public Property UserName As String

        Public ReadOnly Property IsConnected As Boolean
            Get
                Return mConnected
            End Get
        End Property

        ''' <summary>The server every session reaches (the wininet stand-in's too): MILATRO_FTP_SERVER, else this machine.</summary>
        Friend Shared Function Server() As String
            Dim name As String = Environment.GetEnvironmentVariable("MILATRO_FTP_SERVER")
            If String.IsNullOrEmpty(name) Then name = "127.0.0.1"
            Return name
        End Function

        Private Function Request(ByVal method As String, Optional ByVal file As String = "") As System.Net.FtpWebRequest
            Dim r As System.Net.FtpWebRequest = CType(System.Net.WebRequest.Create("ftp://" & Server() & "/" & mDirectory & file), System.Net.FtpWebRequest)
            r.Method = method
            r.Credentials = New System.Net.NetworkCredential(UserName, Password)
            r.UseBinary = True
            r.UsePassive = True
            Return r
        End Function

        Private Function ReadLines(ByVal method As String) As String()
            Using response As System.Net.WebResponse = Request(method).GetResponse(), _
                  reader As New IO.StreamReader(response.GetResponseStream())
                Return reader.ReadToEnd().Split(New String() {vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            End Using
        End Function

        ''' <summary>Logs in; throws when the server cannot be reached or refuses the user.</summary>
        Public Sub Connect()
            mDirectory = ""
            Request(System.Net.WebRequestMethods.Ftp.PrintWorkingDirectory).GetResponse().Close()
            mConnected = True
        End Sub

        Public Sub Close()
            mConnected = False
        End Sub

        ''' <summary>A path starting with "/" is taken from the top; any other from the current directory. Throws when it does not exist.</summary>
        Public Sub ChangeWorkingDirectory(ByVal dir As String)
            Dim previous As String = mDirectory
            If dir.StartsWith("/") Then mDirectory = ""
            mDirectory &= dir.Trim("/"c) & "/"
            Try
                ReadLines(System.Net.WebRequestMethods.Ftp.ListDirectory)
            Catch
                mDirectory = previous
                Throw
            End Try
        End Sub

        Public Function GetFiles() As String()
            Dim names() As String = ReadLines(System.Net.WebRequestMethods.Ftp.ListDirectory)
            For i As Integer = 0 To names.Length - 1
                names(i) = names(i).Substring(names(i).LastIndexOf("/"c) + 1)
            Next
            Return names
        End Function

        ''' <summary>Name and size of each entry, read from the server's Unix-style listing.</summary>
        Public Function GetFileInfos() As FTPFile()
            Dim list As New List(Of FTPFile)
            For Each line As String In ReadLines(System.Net.WebRequestMethods.Ftp.ListDirectoryDetails)
                ' permissions, links, owner, group, size, month, day, time or year, name
                Dim m As Text.RegularExpressions.Match = Text.RegularExpressions.Regex.Match(line, "^\S+\s+\S+\s+\S+\s+\S+\s+(\d+)\s+\S+\s+\S+\s+\S+\s(.+)$")
                If m.Success Then list.Add(New FTPFile(m.Groups(2).Value, CLng(m.Groups(1).Value)))
            Next
            Return list.ToArray()
        End Function

        ''' <summary>Copies remoteFile to localPath, raising BytesTransferred with the running total.</summary>
        Public Sub DownloadFile(ByVal localPath As String, ByVal remoteFile As String)
            Dim buffer(8191) As Byte
            Dim total As Long = 0
            Using response As System.Net.WebResponse = Request(System.Net.WebRequestMethods.Ftp.DownloadFile, remoteFile).GetResponse(), _
                  source As IO.Stream = response.GetResponseStream(), _
                  target As IO.FileStream = IO.File.Create(localPath)
                Dim count As Integer = source.Read(buffer, 0, buffer.Length)
                While count > 0
                    target.Write(buffer, 0, count)
                    total += count
                    RaiseEvent BytesTransferred(Me, New BytesTransferredEventArgs(total))
                    count = source.Read(buffer, 0, buffer.Length)
                End While
            End Using
        End Sub
    End Class

End Namespace
