' Stand-in for EnterpriseDT.Net.Ftp (edtFTPnet, an FTP client library that cannot be had), with only
' the members the program uses.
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

    Public Class ExFTPConnection
        Public Event BytesTransferred As BytesTransferredHandler

        Public Property LicenseKey As String
        Public Property LicenseOwner As String
        Public Property Password As String
        Public Property ServerAddress As String
        Public Property UserName As String
        Public ReadOnly Property IsConnected As Boolean

        Public Sub Connect()
            Throw New NotImplementedException()
        End Sub

        Public Sub Close()
        End Sub

        Public Sub ChangeWorkingDirectory(ByVal dir As String)
        End Sub

        Public Function GetFiles() As String()
            Return New String() {}
        End Function

        Public Function GetFileInfos() As FTPFile()
            Return New FTPFile() {}
        End Function

        Public Sub DownloadFile(ByVal localPath As String, ByVal remoteFile As String)
        End Sub
    End Class

End Namespace
