' Switches the tmrRead timer on when the form gains input focus and off when it loses focus, so
' the timer runs only while focused.
Partial Public Class frmPower
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Private Sub frmPower_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus
        tmrRead.Enabled = True
    End Sub

    Private Sub frmPower_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.LostFocus
        tmrRead.Enabled = False
    End Sub

#End Region

End Class
