Public Class frmLoadSave
    Public FilePath As String
    Public FileType As String
    Public FilterType As Integer
    Public FullFilename As String
    Public LastPath As String
    Public RootPath As String
    Public SaveMode As Boolean
    Public StartPath As String

    ''' <summary>
    ''' Called by every caller before ShowDialog, once RootPath, lblPath, FileType, SaveMode and
    ''' FilterType are set: the name of the last use is cleared and the folder is listed.
    ''' </summary>
    Public Sub UpdateFileList()
        txtFileName.Text = ""
        FullFilename = ""
        ListFolder()
    End Sub

    ''' <summary>
    ''' Lists the folder RootPath &amp; lblPath: its subfolders first, shown as "\name", then its
    ''' files with the FileType extension. FilterType 2 and 3 take the extension from their combo
    ''' (PDF or sequence, PDF or results); FilterType 4 lists the writable sequences (normal) or
    ''' the read-only ones that a secure save leaves (secure).
    ''' </summary>
    Private Sub ListFolder()
        cboPdfFilter.Visible = (FilterType = 2)
        cboPdfResultsFilter.Visible = (FilterType = 3)
        cboSeqFilter.Visible = (FilterType = 4)
        If FilterType = 2 Then FileType = IIf(cboPdfFilter.SelectedIndex = 0, ".pdf", ".seq")
        If FilterType = 3 Then FileType = IIf(cboPdfResultsFilter.SelectedIndex = 0, ".pdf", ".tst")
        imgUp.Enabled = (lblPath.Text <> "")
        lstFiles.Items.Clear()

        Dim Folder As New IO.DirectoryInfo(RootPath & lblPath.Text & "\")
        If Not Folder.Exists Then Exit Sub
        Dim Folders() As IO.DirectoryInfo = Folder.GetDirectories()
        Array.Sort(Folders, Function(a, b) String.Compare(a.Name, b.Name, True))
        For Each SubFolder As IO.DirectoryInfo In Folders
            lstFiles.Items.Add("\" & SubFolder.Name)
        Next
        Dim Files() As IO.FileInfo = Folder.GetFiles()
        Array.Sort(Files, Function(a, b) String.Compare(a.Name, b.Name, True))
        For Each Found As IO.FileInfo In Files
            If LCase(Found.Extension) <> LCase(FileType) Then Continue For
            If FilterType = 4 AndAlso ((Found.Attributes And IO.FileAttributes.ReadOnly) <> 0) <> (cboSeqFilter.SelectedIndex = 1) Then Continue For
            lstFiles.Items.Add(Found.Name)
        Next
    End Sub

    ''' <summary>A folder opens; a file becomes the name (picked to open, or to save over).</summary>
    Private Sub lstFiles_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstFiles.SelectedIndexChanged
        If lstFiles.SelectedIndex < 0 Then Exit Sub
        frmMain.sndKeyClick.Play()
        Dim Item As String = lstFiles.SelectedItem
        If Strings.Left(Item, 1) = "\" Then
            lblPath.Text = lblPath.Text & Item
            If Not SaveMode Then txtFileName.Text = ""
            ListFolder()
        Else
            txtFileName.Text = Item
        End If
    End Sub

    Private Sub imgUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgUp.Click
        If lblPath.Text = "" Then Exit Sub
        frmMain.sndKeyClick.Play()
        lblPath.Text = Strings.Left(lblPath.Text, InStrRev(lblPath.Text, "\") - 1)
        If Not SaveMode Then txtFileName.Text = ""
        ListFolder()
    End Sub

    Private Sub cboPdfFilter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPdfFilter.SelectedIndexChanged, cboPdfResultsFilter.SelectedIndexChanged, cboSeqFilter.SelectedIndexChanged
        ListFolder()
    End Sub

    ''' <summary>
    ''' In save mode a tap on the box types the name on the keypad.
    ''' </summary>
    Private Sub txtFileName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFileName.Click
        If Not SaveMode Then Exit Sub
        frmMain.sndKeyClick.Play()
        frmMain.fKeyPad.lblKeyPad.Text = "Enter Filename"
        frmMain.fKeyPad.txtKeyPad.Text = ""
        If frmMain.fKeyPad.ShowDialog() = DialogResult.OK Then
            txtFileName.Text = frmMain.fKeyPad.txtKeyPad.Text
        End If
        frmMain.fKeyPad.Hide()
    End Sub

    ''' <summary>
    ''' The name gets the FileType extension when it lacks it, e.g. "Bench" becomes "Bench.cqm",
    ''' and FullFilename is RootPath &amp; folder &amp; "\" &amp; name. An existing file is not
    ''' questioned here: the callers ask before they overwrite.
    ''' </summary>
    Private Sub imgOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgOK.Click
        If txtFileName.Text = "" Then
            frmMain.sndError.Play()
            Exit Sub
        End If
        frmMain.sndKeyClick.Play()
        If LCase(IO.Path.GetExtension(txtFileName.Text)) <> LCase(FileType) Then txtFileName.Text = txtFileName.Text & FileType
        FullFilename = RootPath & lblPath.Text & "\" & txtFileName.Text
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub imgCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgCancel.Click
        frmMain.sndKeyClick.Play()
        FullFilename = ""
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    ''' <summary>Seven callers that open never set SaveMode or FilterType: each use starts as an open.</summary>
    Private Sub frmLoadSave_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        SaveMode = False
        FilterType = 0
    End Sub
End Class
