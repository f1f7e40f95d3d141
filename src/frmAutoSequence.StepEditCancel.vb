' Cancelling a step edit plays the main form's click sound, then hides all four step editing
' panels.
Partial Public Class frmAutoSequence
    Inherits System.Windows.Forms.Form

#Region "Step definition"

    Private Sub imgEditCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgEditCancel.Click
        frmMain.sndKeyClick.Play()
        ' hide edit panels
        pnlStepConfig.Visible = False
        ' Every panel is hidden whichever one was showing, so cancel needs no record of the open
        ' panel.
        pnlStepRfMeasure.Visible = False
        pnlStepLoadCurve.Visible = False
        pnlStepCqm.Visible = False
    End Sub


#End Region


End Class
