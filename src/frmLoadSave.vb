Public Class frmLoadSave
    Public FilePath As String
    Public FileType As String
    Public FilterType As Integer
    Public FullFilename As String
    Public LastPath As String
    Public RootPath As String
    Public SaveMode As Boolean
    Public StartPath As String

    Public Sub UpdateFileList()
    End Sub
End Class
