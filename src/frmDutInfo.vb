''' <summary>
''' Collects details about the device under test. Each text box is filled through frmMain's shared
''' keypad dialog, using the box's Tag as the prompt. The signature picture is filled from the ink
''' image of the signature dialog. Tapping the Done image closes the form with OK.
''' </summary>
Public Class frmDutInfo


    Private Sub imgDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgDone.Click
        frmMain.sndKeyClick.Play()
        ' Setting DialogResult closes this form when it was shown modally and returns OK to the
        ' caller of ShowDialog.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' One handler serves all five boxes, and sender picks the target. The keypad is cleared first,
    ''' and the box is overwritten only on OK, so Cancel keeps the old text.
    ''' </summary>
    Private Sub txtDutIdNumber_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDutIdNumber.Click, txtDutManuf.Click, txtDutModel.Click, txtDutSerialNum.Click, txtDutTestedBy.Click
        frmMain.fDutInfo.Focus()
        frmMain.sndKeyClick.Play()
        frmMain.fKeyPad.lblKeyPad.Text = DirectCast(sender, TextBox).Tag
        frmMain.fKeyPad.txtKeyPad.Text = ""
        If frmMain.fKeyPad.ShowDialog() = DialogResult.OK Then
            DirectCast(sender, TextBox).Text = DirectCast(frmMain.fKeyPad.txtKeyPad.Text, String)
        End If
        frmMain.fKeyPad.Hide()
        frmMain.fDutInfo.Show()
    End Sub

    Private Sub pctDutSignature_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctDutSignature.Click
        frmMain.sndKeyClick.Play()
        If frmMain.fSignature.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim oldImage As Image = Me.pctDutSignature.Image
            ' The ink image is copied, and the previous bitmap is disposed only after the swap.
            Me.pctDutSignature.Image = New Bitmap(frmMain.fSignature.InkBox1.Image)
            If oldImage IsNot Nothing Then oldImage.Dispose()
        End If
    End Sub

    Private Sub frmDutInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Width = 320
        Me.Height = 240
    End Sub

    Private Sub pnlSignature_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlSignature.Paint
        ' On a 100-pixel-wide panel, the border covers pixels 1 to 99 and stays inside the edge.
        Dim rect As New Rectangle(1, 1, DirectCast(sender, Panel).Width - 2, DirectCast(sender, Panel).Height - 2)
        Dim myPen As New System.Drawing.Pen(Drawing.Color.Black, 1)
        e.Graphics.DrawRectangle(myPen, rect)
        myPen.Dispose()
    End Sub
End Class
