Imports System.IO

Public Class frmSignature

    ''' <summary>
    ''' Accept leaves the ink in InkBox1 so the caller can still read it after the dialog returns
    ''' OK.
    ''' </summary>
    Private Sub cmdMain_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMain.Click
        frmMain.sndKeyClick.Play()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub imgClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgClear.Click
        frmMain.sndKeyClick.Play()
        Me.InkBox1.Image = Nothing
        Me.InkBox1.Clear()
    End Sub

    Private Sub imgLoad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgLoad.Click
        frmMain.sndKeyClick.Play()
        Dim Filename As String = ""
        'Set the default path
        frmMain.fLoadSave.lblPath.Text = "\Users"
        ' fLoadSave is one dialog shared through frmMain, so every setting is reassigned here
        ' rather than relying on what the last caller left.
        frmMain.fLoadSave.StartPath = "\Users"
        'set the action
        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select Signature to Open"
        frmMain.fLoadSave.FileType = ".jpg"
        frmMain.fLoadSave.SaveMode = False
        'set the return path
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath
        ' Refreshed only after the path and file type are set, so the list matches them.
        frmMain.fLoadSave.UpdateFileList()
        'open the form
        If frmMain.fLoadSave.ShowDialog() = DialogResult.OK Then
            Filename = frmMain.fLoadSave.FullFilename
        End If
        'clean up
        frmMain.fLoadSave.Hide()
        Me.Show()
        ' This runs before the empty-name check, so the shared dialog is put back to its
        ' configuration defaults even when the user cancels.
        frmMain.fLoadSave.lblPath.Text = "\Configuration"
        frmMain.fLoadSave.FilePath = "\Hard Disk\BRIRODOR-2400\Configuration\"

        If Filename = "" Then
            Exit Sub
        End If
        'read the file into the display window
        Try
            ' A load failure only reports the exception, and the current signature stays as it
            ' was.
            ' Read and written through File, like every other file of the program: GDI+ given a
            ' path opens it by itself, outside the program's file system layer.
            Dim image As New Bitmap(New MemoryStream(File.ReadAllBytes(Filename)))
            Me.InkBox1.Image = image
        Catch ex As Exception
            GalveviaMsgbox(ex.ToString, MsgBoxStyle.OkOnly, "Error Opening File")
        End Try

    End Sub

    Private Sub imgSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgSave.Click
        frmMain.sndKeyClick.Play()
        Dim Filename As String = ""
        'Set the default path
        frmMain.fLoadSave.lblPath.Text = "\Users"
        frmMain.fLoadSave.StartPath = "\Users"
        'set the action
        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select Directory and Enter Filename"
        frmMain.fLoadSave.FileType = ".jpg"
        frmMain.fLoadSave.SaveMode = True
        'set the return path
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath
        frmMain.fLoadSave.UpdateFileList()
        'open the form
        If frmMain.fLoadSave.ShowDialog() = DialogResult.OK Then
            Filename = frmMain.fLoadSave.FullFilename
        End If
        'clean up
        frmMain.fLoadSave.Hide()
        Me.Show()
        frmMain.fLoadSave.lblPath.Text = "\Configuration"
        frmMain.fLoadSave.FilePath = "\Hard Disk\BRIRODOR-2400\Configuration\"
        'Save the file
        If Filename = "" Then
            Exit Sub
        End If
        If File.Exists(Filename) Then
            frmMain.sndQuestion.Play()
            ' 4 is MsgBoxStyle.YesNo and 7 is MsgBoxResult.No, so a No answer leaves the existing
            ' file untouched.
            If GalveviaMsgbox("This file already Exists." & vbNewLine & "Are you sure you want to overwrite it?", 4, "") = 7 Then
                Exit Sub
            End If
        End If
        Dim bmpTemp As Bitmap
        bmpTemp = InkBox1.Image
        Using SignatureFile As Stream = File.Create(Filename)
            bmpTemp.Save(SignatureFile, Drawing.Imaging.ImageFormat.Jpeg)
        End Using
    End Sub

    Private Sub imgCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgCancel.Click
        frmMain.sndKeyClick.Play()
        Me.InkBox1.Image = Nothing
        Me.InkBox1.Clear()
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub
End Class
