Public Class frmTransferFiles

    ''' <summary>
    ''' The instrument's folders live under InstrumentPath; the USB flash drive is the \Hard Disk2
    ''' folder (frmTools.LookForFlashDrive), where each folder keeps the same name.
    ''' </summary>
    Private Const InstrumentPath As String = "\Hard Disk\BRIRODOR-2400\"
    Private Const FlashDrivePath As String = "\Hard Disk2\"

    Private Function SourceFolder() As String
        If optFromFlash.Checked Then Return FlashDrivePath & cboFolder.Text
        Return InstrumentPath & cboFolder.Text
    End Function

    Private Function DestinationFolder() As String
        If optFromFlash.Checked Then Return InstrumentPath & cboFolder.Text
        Return FlashDrivePath & cboFolder.Text
    End Function

    ''' <summary>Lists the files of the chosen folder on the side they are copied from.</summary>
    Public Sub RefreshFileList()
        Dim di As New IO.DirectoryInfo(SourceFolder())

        lstFiles.Items.Clear()
        lblTransfer.Text = "To: " & DestinationFolder()
        lblStatus.Text = ""
        If Not di.Exists Then Exit Sub
        For Each fCurrentFile As IO.FileInfo In di.GetFiles()
            lstFiles.Items.Add(fCurrentFile.Name)
        Next
    End Sub

    Private Sub frmTransferFiles_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cboFolder.SelectedIndex = 0
    End Sub

    Private Sub optToFlash_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles optToFlash.Click, optFromFlash.Click
        frmMain.sndOptSelect.Play()
        RefreshFileList()
    End Sub

    Private Sub cboFolder_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFolder.SelectedIndexChanged
        frmMain.sndOptSelect.Play()
        RefreshFileList()
    End Sub

    Private Sub imgSelectAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgSelectAll.Click
        frmMain.sndKeyClick.Play()
        For i As Integer = 0 To lstFiles.Items.Count - 1
            lstFiles.SetSelected(i, True)
        Next
    End Sub

    Private Sub imgCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgCopy.Click
        Dim Copied As Integer = 0

        If lstFiles.SelectedItems.Count = 0 Then
            frmMain.sndError.Play()
            GalveviaMessageBox.GalveviaMsgbox("Please select the files to copy", MsgBoxStyle.OkOnly, "Transfer Files")
            Exit Sub
        End If
        frmMain.sndKeyClick.Play()

        Try
            IO.Directory.CreateDirectory(DestinationFolder())
            For Each FileName As String In lstFiles.SelectedItems
                ' Answering No leaves the existing file untouched.
                If IO.File.Exists(DestinationFolder() & "\" & FileName) Then
                    frmMain.sndQuestion.Play()
                    If GalveviaMessageBox.GalveviaMsgbox(FileName & " already exists." & vbNewLine & "Are you sure you want to overwrite it?", MsgBoxStyle.YesNo, "Transfer Files") = MsgBoxResult.No Then Continue For
                End If
                lblStatus.Text = "Copying " & FileName
                Me.Refresh()
                IO.File.Copy(SourceFolder() & "\" & FileName, DestinationFolder() & "\" & FileName, True)
                Copied += 1
            Next
            lblStatus.Text = Copied & " file(s) copied"
        Catch ex As Exception
            frmMain.sndError.Play()
            lblStatus.Text = Copied & " file(s) copied"
            GalveviaMessageBox.GalveviaMsgbox("The following error has occurred:" & vbNewLine & ex.Message, MsgBoxStyle.OkOnly, "Transfer Files")
        End Try
    End Sub

    Private Sub imgExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgExit.Click
        frmMain.sndKeyClick.Play()
        Me.Hide()
        frmMain.fToolsScreen.Show()
    End Sub

End Class
