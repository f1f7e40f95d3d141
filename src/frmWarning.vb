''' <summary>
''' A warning popup: lblWarning over an OK button that closes it. While it is up, frmRunSequence
''' holds back its own "Unrecognized Response" box (frmRunSequence.PagingAndCqmAuto.vb reads
''' Visible).
''' </summary>
Public Class frmWarning

    Private Sub imgOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgOK.Click
        frmMain.sndKeyClick.Play()
        Me.Hide()
    End Sub

End Class
