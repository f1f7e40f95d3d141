''' <summary>
''' A custom message box form that shows a prompt with one of three button sets and returns a
''' MsgBoxResult. GalveviaMsgbox fills the shared default form instance, reveals only the images
''' that match the style and blocks on ShowDialog. One MouseUp handler serves every image: it uses
''' the image's Tag to pick a result from the response table, and setting DialogResult ends the
''' dialog.
''' </summary>
Public Class GalveviaMessageBox

    ''' <summary>
    ''' Indexed by button Tag: 0 Abort, 1 Cancel, 2 Ignore, 3 No, 4 Ok, 5 Retry, 6 Yes.
    ''' </summary>
    Private MsgBoxResponse() As MsgBoxResult = {MsgBoxResult.Abort, MsgBoxResult.Cancel, MsgBoxResult.Ignore, _
                                                MsgBoxResult.No, MsgBoxResult.Ok, MsgBoxResult.Retry, _
                                                MsgBoxResult.Yes}

    Private Sub GalveviaMessageBox_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        imgYes.Top = imgOK.Top
        imgNo.Top = imgOK.Top
    End Sub

    Public Shared Function GalveviaMsgbox(ByVal Prompt As String, Optional ByVal ButtonStyle As MsgBoxStyle = MsgBoxStyle.OkOnly, _
                                     Optional ByVal Title As String = "") As MsgBoxResult

        GalveviaMessageBox.Text = Title
        GalveviaMessageBox.txtMessage.Text = Prompt
        GalveviaMessageBox.txtMessage.ReadOnly = True

        ' The default instance is reused across calls, so earlier visibility must be cleared
        ' first.
        GalveviaMessageBox.imgYes.Visible = False
        GalveviaMessageBox.imgNo.Visible = False
        GalveviaMessageBox.imgOK.Visible = False
        GalveviaMessageBox.imgOKonly.Visible = False
        GalveviaMessageBox.imgCancel.Visible = False
        Select Case ButtonStyle
            Case MsgBoxStyle.YesNo
                GalveviaMessageBox.imgYes.Visible = True
                GalveviaMessageBox.imgNo.Visible = True
            Case MsgBoxStyle.OkCancel
                GalveviaMessageBox.imgOK.Visible = True
                GalveviaMessageBox.imgCancel.Visible = True
            ' Any other style, YesNoCancel included, gets the single OK image.
            Case Else
                GalveviaMessageBox.imgOKonly.Visible = True
        End Select

        Dim Response As MsgBoxResult = GalveviaMessageBox.ShowDialog
        GalveviaMessageBox.Hide()
        Return Response
    End Function

    Private Sub imgOK_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgOK.MouseUp, imgOKonly.MouseUp, imgCancel.MouseUp, imgYes.MouseUp, imgNo.MouseUp
        frmMain.sndKeyClick.Play()
        ' A Tag that is not an integer from 0 to 6 throws here.
        Me.DialogResult = MsgBoxResponse(CInt(CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag))
    End Sub

End Class
