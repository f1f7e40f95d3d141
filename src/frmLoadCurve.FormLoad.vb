' Manages the load-curve screen: its startup layout and defaults, navigation back to the main
' form, and adding or deleting entries in the load-resistance list. The Load handler positions and
' shows panels, sets initial list and combo selections, adds the "Load" and "Power" columns to dt,
' and copies DefaultLoadCurve into LoadCurveConfig before UpdateLoadConfig runs. The add handler
' gets a value from the shared number pad on frmMain and inserts it so the list stays in ascending
' numeric order.
Imports System
Imports System.Windows.Forms
Imports OpenNETCF.IO.Serial
Imports Microsoft.WindowsCE.Forms
Imports System.Runtime.InteropServices
Imports MILATRO.SerialComm
Imports O2S.Components.PDF4NET
Imports O2S.Components.PDF4NET.DOM
Imports O2S.Components.PDF4NET.PDFFile
Imports O2S.Components.PDF4NET.PDFValueObjects
Imports System.Runtime.InteropServices.Marshal
Imports System.Drawing.Printing
Imports System.Net.Sockets
Imports System.Net.IPAddress
Imports edtFTPnetCF
Imports System.Resources


Partial Public Class frmLoadCurve
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works as a two-level Back: from the curve menu it returns to frmMain, and from the graph or
    ''' config panels it returns to the curve menu.
    ''' </summary>
    Private Sub cmdMain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMain.Click
        frmMain.sndKeyClick.Play()
        lblFileName.Visible = False
        If pnlCurveMenu.Visible = True Then
            frmMain.SystemMode = SystemStates.modeMain
            frmMain.tmrDebounce.Enabled = True
            frmMain.Show()


        Else


            pnlCurveMenu.Visible = True
            pnlCurveGraph.Visible = False
            pnlCurveConfig.Visible = False
        End If

        ' The BRIRODOR port is closed on both paths, so any screen left through this button leaves
        ' that port shut.
        If frmMain.comBRIRODOR.IsOpen = True Then

            frmMain.comBRIRODOR.Close()
        End If

    End Sub

    Private Sub frmLoadCurve_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Width = 320
        Height = 240
        pnlStepLoads.Left = 2
        pnlStepLoads.Top = 22
        pnlTableLoads.Left = 2
        pnlTableLoads.Top = 22
        pnlConfig.Left = 0
        pnlConfig.Top = 0
        pnlConfig.Visible = True

        pnlCurveMenu.Visible = True
        pnlCurveMenu.Top = 0
        pnlCurveMenu.Left = 0
        pnlCurveConfig.Visible = False
        pnlCurveConfig.Top = 0
        pnlCurveConfig.Left = 0

        pnlCurveGraph.Top = 0
        pnlCurveGraph.Left = 0
        pnlCurveGraph.Visible = False

        pnlMultiPowerSteps.Left = 4
        pnlMultiPowerSteps.Top = 21
        pnlMultiPowerList.Left = 4
        pnlMultiPowerList.Top = 21

        pnlActivate.Top = 20
        pnlActivate.Left = 57
        pnlDeactivate.Top = 20
        pnlDeactivate.Left = 57
        pnlSetBRIRODOR.Top = 20
        pnlSetBRIRODOR.Left = 57
        pnlLoadCurveTriggerDelay.Left = 57
        pnlLoadCurveTriggerDelay.Top = 20

        pnlDutSetupManual.Top = 29
        pnlDutSetupManual.Left = 3

        pnlDutSetupModel.Left = 3
        pnlDutSetupModel.Top = 29

        DataGrid1.Top = 0

        ' The child-count checks keep the indexed accesses to DataGrid1.Controls in range.
        If DataGrid1.Controls.Count > 1 Then
            DataGrid1.Controls(1).Width = 25
        End If
        If DataGrid1.Controls.Count > 0 Then
            DataGrid1.Controls(0).Height = 25
        End If

        ' Setting SelectedIndex to 0 assumes each of these lists and combos already holds at least
        ' one item.
        lstLoadList.SelectedIndex = 0
        lstPowerList.SelectedIndex = 0

        cboDutOutput.SelectedIndex = 0
        cboDutFootSwitch.SelectedIndex = 0
        cboDutBaudRate.SelectedIndex = 0

        cboBRIRODORMan.SelectedIndex = 0
        cboBRIRODORModel.SelectedIndex = 0
        cboDutSetup.SelectedIndex = 0

        optPowerWatts.Checked = True

        optPowerWatts.Visible = False
        optPowerAmps.Visible = False

        ' The columns are added to dt here, so this must not run twice on the same table, or
        ' adding a duplicate column name fails.
        dt.Columns.Add("Load", System.Type.GetType("System.String"))
        dt.Columns.Add("Power", System.Type.GetType("System.String"))

        Dim I As Integer


        ' UBound(LoadCurveConfig) sets the loop range, so DefaultLoadCurve needs at least as many
        ' elements. UpdateLoadConfig only runs after every slot has been filled.
        For I = 0 To UBound(LoadCurveConfig)

            LoadCurveConfig(I) = DefaultLoadCurve(I)


        Next

        UpdateLoadConfig()

    End Sub

    Private Sub optStepLoads_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optStepLoads.CheckedChanged

        frmMain.sndOptSelect.Play()
        pnlTableLoads.Visible = False
        pnlStepLoads.Visible = True

    End Sub

    Private Sub optTableLoads_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTableLoads.CheckedChanged

        frmMain.sndOptSelect.Play()
        pnlTableLoads.Visible = True
        pnlStepLoads.Visible = False

    End Sub

    Private Sub imgaddload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAddLoad.Click

        Dim N As Integer

        frmMain.sndKeyClick.Play()
        frmMain.fNumPad.lblNumPad.Text = "Enter New Load Resistance"
        Dim NumString As String = "", InsertLoc As Integer
        frmMain.fNumPad.SettingLimit = 6400

        ' If the pad is cancelled, NumString stays empty and the list is left unchanged.
        If frmMain.fNumPad.ShowDialog = DialogResult.OK Then _
                  NumString = frmMain.fNumPad.txtNumPad.Text

        frmMain.fNumPad.Hide()
        If NumString <> "" Then
            If lstLoadList.Items.Count > 0 Then
                ' Finds the first entry greater than the new value and inserts the new value in
                ' front of it. With the list 10, 50, 100, the value 75 stops at N=2 and goes at
                ' index 2. The value 200 never stops, so the last pass sets InsertLoc to 3 and it
                ' is appended. An equal value, such as 50, lands after the existing 50, so
                ' duplicates are kept.
                For N = 0 To (lstLoadList.Items.Count - 1)
                    InsertLoc = N
                    ' CDec makes the comparison numeric rather than textual, so "100" sorts after
                    ' "50".
                    If CDec(NumString) < CDec(lstLoadList.Items.Item(N)) Then
                        Exit For
                    Else
                        If N = lstLoadList.Items.Count - 1 Then InsertLoc = lstLoadList.Items.Count
                    End If
                Next

                lstLoadList.Items.Insert(InsertLoc, NumString)
                lstLoadList.SelectedIndex = InsertLoc
            Else
                lstLoadList.Items.Add(NumString)
                lstLoadList.SelectedIndex = lstLoadList.Items.Count - 1
            End If
        End If

    End Sub

    Private Sub imgdeleteload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgDeleteLoad.Click


        ' Deleting needs a selection, so a warning is shown instead.
        If lstLoadList.SelectedIndex = -1 Then
            frmMain.sndError.Play()


            GalveviaMsgbox("You must select a load to delete", MsgBoxStyle.OkOnly, "Delete Load")
            Exit Sub
        End If

        Dim SelectedNum As Integer = lstLoadList.SelectedIndex
        frmMain.sndKeyClick.Play()
        lstLoadList.Items.RemoveAt(SelectedNum)

        If lstLoadList.Items.Count = 0 Then
            Exit Sub
        Else
            ' The selection stays at the same position. If the last item was removed, it moves to
            ' the new last item. For example, removing index 2 of 3 items selects index 1.
            If SelectedNum > lstLoadList.Items.Count - 1 Then
                lstLoadList.SelectedIndex = lstLoadList.Items.Count - 1
            Else
                lstLoadList.SelectedIndex = SelectedNum
            End If
        End If

    End Sub


End Class
