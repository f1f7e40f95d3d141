Imports CommonCode.CommonCode
Imports System.Windows.Forms
Imports System
Imports System.Data.OleDb

Partial Public Class frmCQM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' From a panel the menu opened this returns to the CQM menu; from the menu it returns to the
    ''' main screen. This handler never hides or closes this form, so it stays loaded behind the
    ''' main screen along with its sequence state.
    ''' </summary>
    Private Sub cmdMain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMain.Click
        frmMain.sndKeyClick.Play()
        If pnlCQMMenu.Visible = False Then
            pnlInsertStep.Visible = False
            pnlManualCQM.Visible = False
            pnlCQMConfig.Visible = False
            pnlAutoCqm.Visible = False
            pnlCqmAutoSequence.Visible = False
            pnlCQMMenu.Visible = True
            Exit Sub
        End If
        ' The mode is switched before the main form is shown, so anything that reads SystemMode
        ' while it appears already sees Main.
        frmMain.SystemMode = frmMain.Mode.Main
        ' The debounce timer is enabled before the switch, so it is already running when the main
        ' screen comes up.
        frmMain.tmrDebounce.Enabled = True
        ' This shows the shared frmMain instance rather than creating a new main form.
        frmMain.Show()
    End Sub

End Class
