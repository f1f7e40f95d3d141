Partial Public Class frmRunSequence
    Inherits System.Windows.Forms.Form

#Region "UI CODE" '****************************************************

    ''' <summary>
    ''' Returns the screen to its base state: the load panel and every connection picture hidden,
    ''' and all option buttons unchecked. Nothing is toggled, so calling it twice leaves the same
    ''' result.
    ''' </summary>
    Private Sub HideOptions()
        'Even if the panels are not visible we need to set the image buttons false 
        'so they will activate when their button is pressed.

        pnlLoadConfig.Visible = False
        imgLoad.Checked = False
        imgLeakageSelect.Checked = False
        imgRange.Checked = False
        imgPulsed.Checked = False
        imgAveraging.Checked = False
        imgDisplayMode.Checked = False
        imgShowConnection.Checked = False

        ' Both the original and the NewLB leakage pictures are hidden, so whichever set was last
        ' shown is cleared.
        pctLeakage1a.Visible = False
        pctLeakage1B.Visible = False
        pctLeakage2.Visible = False
        pctLeakage2NewLB.Visible = False
        pctLeakage3.Visible = False
        pctLeakage3NewLB.Visible = False
        pctRfMeasure.Visible = False

    End Sub

#End Region

    Public Sub ShowTestResults()
    End Sub

    Private Function GetRfMeasurement() As String()
        Return Split(frmMain.BrirodorWrite("Read:ALL?"), ",")
    End Function

    Private Sub imgStartCurve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub UpdateLoadValue()
    End Sub

    Private Sub UpdateLoadConfig()
    End Sub

    Private Sub UpdateMeasureMode()
    End Sub

    Private Sub ConfigureDORLERIAGenerator()
    End Sub

End Class
