''' <summary>
''' Shows and edits six low-cutoff threshold settings for the controller. RefreshScreenData pauses
''' polling, calls lfecCut, and copies the resulting shared values into the text boxes. Any key
''' press in a box marks it yellow and shows cmdUpdateControllerView. That button's visibility acts
''' as the pending-edit flag. UpdateControllerThreshold copies the boxes into v1 to v6, calls
''' Write_lfecCut, and then clears the marks and the flag.
''' </summary>
Public Class frmLFECLowThresholdConfig

    Private Sub cmdUpdateScreen_Click(sender As Object, e As EventArgs) Handles cmdUpdateScreen.Click
        RefreshScreenData()
        ' Hiding cmdUpdateControllerView also hides UpdateController, through the VisibleChanged
        ' handler.
        cmdUpdateScreen.Visible = False
        cmdUpdateControllerView.Visible = False
    End Sub

    ''' <summary>
    ''' The poll flags are saved first. For the write, PollForData and Autopoll are turned off.
    ''' Both are then put back to what the caller had.
    ''' </summary>
    Private Sub cmdUpdateControllerView_Click(sender As Object, e As EventArgs) Handles cmdUpdateControllerView.Click
        Dim savePollForData As Boolean
        Dim saveAutoPoll As Boolean
        savePollForData = PollForData
        saveAutoPoll = AutopollEnable
        PollForData = False
        AutopollEnable = False

        UpdateControllerThreshold()

        PollForData = savePollForData
        AutopollEnable = saveAutoPoll

    End Sub

    Private Sub UpdateControllerThreshold()
        ' The order matters: v1 to v4 hold sensors 1_2 off and on, then sensors 3_4 off and on. v5
        ' holds the one-side Hz and v6 the one-side value. The text is passed exactly as typed.
        v1 = txtSensor1_2LfecOffAt.Text
        v2 = txtSensor1_2LfecOnAt.Text
        v3 = txtSensor3_4LfecOffAt.Text
        v4 = txtSensor3_4LfecOnAt.Text
        v5 = txtLFECCut_onesideHz.Text
        v6 = txtLFECCut_onesideValue.Text

        Write_lfecCut()
        ' Highlights are cleared only after this wait, so the boxes stay yellow until
        ' Write_lfecCut has returned and the pause has passed.
        WaitTicker(10)

        txtSensor1_2LfecOffAt.BackColor = Color.White
        txtSensor1_2LfecOnAt.BackColor = Color.White
        txtSensor3_4LfecOffAt.BackColor = Color.White
        txtSensor3_4LfecOnAt.BackColor = Color.White
        txtLFECCut_onesideHz.BackColor = Color.White
        txtLFECCut_onesideValue.BackColor = Color.White
        ' Hiding the button clears the pending-edit state, so the Activated handler resumes
        ' refreshing.
        cmdUpdateControllerView.Visible = False
    End Sub

    ''' <summary>
    ''' This runs on Load, on Activated while no edit is pending, and from Cancel or the menu.
    ''' Unsent edits are kept when the form regains focus.
    ''' </summary>
    Friend Sub RefreshScreenData()
        Try
            PollForData = False
            ' Polling is off while lfecCut runs. It is switched on again after the wait, whatever
            ' its value was before.
            lfecCut()
            WaitTicker(10)
            PollForData = True

            ' Each "off at" box shows a Disable value and each "on at" box shows an Enable value.
            txtSensor1_2LfecOffAt.Text = LFECCutDisable1_2
            txtSensor1_2LfecOnAt.Text = LFECCutEnable1_2
            txtSensor3_4LfecOffAt.Text = LFECCutDisable3_4
            txtSensor3_4LfecOnAt.Text = LFECCutEnable3_4
            txtLFECCut_onesideHz.Text = HzToDisableLFEC1SideFlow
            txtLFECCut_onesideValue.Text = ValvePercentToDisableLFEC1SideFlow
            ' The two one-side boxes are re-enabled on every refresh.
            txtLFECCut_onesideHz.Enabled = True
            txtLFECCut_onesideValue.Enabled = True

            txtSensor1_2LfecOffAt.BackColor = Color.White
            txtSensor1_2LfecOnAt.BackColor = Color.White
            txtSensor3_4LfecOffAt.BackColor = Color.White
            txtSensor3_4LfecOnAt.BackColor = Color.White
            txtLFECCut_onesideHz.BackColor = Color.White
            txtLFECCut_onesideValue.BackColor = Color.White
            cmdUpdateControllerView.Visible = False

        Catch ex As Exception
            ' With neither debug flag set, the exception is swallowed and the boxes keep whatever
            ' was filled in before the failure.
            If DebugModeFlag Then
                MsgBox(ex.ToString(), MsgBoxStyle.Exclamation, "ERROR")
                ' Answering Yes sets ForceCloseFromMainUI, then calls Application.Exit, then ends
                ' the process with End.
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            ' This check is separate from DebugModeFlag, so with both flags on the user sees all
            ' four boxes.
            If DebugModeVFlag Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

    Private Sub txtSensor1_2LfecOnAt_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSensor1_2LfecOnAt.KeyDown
        ' KeyDown also fires for keys that change nothing, such as arrow keys, so merely moving
        ' the caret marks the box as edited.
        txtSensor1_2LfecOnAt.BackColor = Color.Yellow
        cmdUpdateControllerView.Visible = True
    End Sub

    Private Sub txtSensor1_2LfecOffAt_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSensor1_2LfecOffAt.KeyDown
        txtSensor1_2LfecOffAt.BackColor = Color.Yellow
        cmdUpdateControllerView.Visible = True
    End Sub

    Private Sub txtSensor3_4LfecOnAt_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSensor3_4LfecOnAt.KeyDown
        txtSensor3_4LfecOnAt.BackColor = Color.Yellow
        cmdUpdateControllerView.Visible = True
    End Sub

    Private Sub txtSensor3_4LfecOffAt_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSensor3_4LfecOffAt.KeyDown
        txtSensor3_4LfecOffAt.BackColor = Color.Yellow
        cmdUpdateControllerView.Visible = True
    End Sub


    Private Sub frmLFECLowThresholdConfig_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' A visible update button means unsent edits exist, so the refresh is skipped to keep
        ' them.
        If Not cmdUpdateControllerView.Visible Then
            RefreshScreenData()
        End If
    End Sub


    Private Sub frmLFECLowThresholdConfig_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form is placed by GetRelativePosition before its title and data are set.
        Me.Location = GetRelativePosition()

        ' The device type is checked before the firmware test, so GARVIDEX4000 wins when both would
        ' match.
        If DeviceType = "GARVIDEX4000" Then
            ' For example, a device whose DeviceType is "GARVIDEX4000" gets this title without
            ' GARVIDEXFirmwareTest being called.
            Text = String.Format("{0} LFEC Low Cutoff Threshold", "GARVIDEX4000")
        ElseIf GARVIDEXFirmwareTest() Then
            Text = String.Format("{0} LFEC Low Cutoff Threshold", "GARVIDEX6000")
        Else
            Text = String.Format("{0} LFEC Low Cutoff Threshold", "GARVIDEX3000")
        End If

        RefreshScreenData()
        ' RefreshScreenData already hides cmdUpdateControllerView; only cmdUpdateScreen needs
        ' hiding here.
        cmdUpdateScreen.Visible = False
        cmdUpdateControllerView.Visible = False

    End Sub

    Private Sub cmdUpdateControllerView_VisibleChanged(sender As Object, e As EventArgs) Handles cmdUpdateControllerView.VisibleChanged
        ' UpdateController follows every show or hide of cmdUpdateControllerView, so both controls
        ' always appear together.
        UpdateController.Visible = cmdUpdateControllerView.Visible
    End Sub

    Private Sub UpdateController_Click(sender As Object, e As EventArgs) Handles UpdateController.Click
        ' This calls the write directly, without the poll-flag save and restore done by
        ' cmdUpdateControllerView_Click.
        UpdateControllerThreshold()
    End Sub

    Private Sub RefreshScreen_Click(sender As Object, e As EventArgs) Handles RefreshScreen.Click
        RefreshScreenData()

    End Sub

    Private Sub txtLFECCut_onesideHz_KeyDown(sender As Object, e As KeyEventArgs) Handles txtLFECCut_onesideHz.KeyDown
        txtLFECCut_onesideHz.BackColor = Color.Yellow
        cmdUpdateControllerView.Visible = True
    End Sub

    Private Sub txtLFECCut_onesideValue_KeyDown(sender As Object, e As KeyEventArgs) Handles txtLFECCut_onesideValue.KeyDown
        txtLFECCut_onesideValue.BackColor = Color.Yellow
        cmdUpdateControllerView.Visible = True

    End Sub


    ''' <summary>
    ''' The handler is empty, so text changes from code or paste are not marked as edits.
    ''' </summary>
    Private Sub txtLFECCut_onesideHz_TextChanged(sender As Object, e As EventArgs) Handles txtLFECCut_onesideHz.TextChanged

    End Sub
End Class
