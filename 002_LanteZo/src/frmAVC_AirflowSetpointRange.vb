''' <summary>
''' Shows and edits the minimum and maximum airflow input range for analog scale 1, converting the
''' stored cfm values to display units when the window loads and each time it is activated. Typing
''' turns a box yellow, filters keys to digits and a dot, caps the maximum to the channel capacity,
''' and shows the update buttons only while min is below max. Writing stages the stored scale-1
''' settings together with the two edited values, pauses controller polling for the write, then
''' restores it. Shared module-level flags such as DeviceAvailable and AutopollEnable decide which
''' paths run.
''' </summary>
Public Class frmAVC_AirflowSetpointRange
    Private Const AllowedCharactersInt = "0123456789"
    Private Const AllowedCharactersFloat = "0123456789."

    Friend Sub RefreshScreenData()
        Try
            ' When no device is available the boxes keep their previous text and autopolling is
            ' switched off, but the backgrounds below are still reset to white, clearing any
            ' yellow edit marker.
            If DeviceAvailable Then
                cmdUpdateScreen.Visible = False
                cmdUpdateController.Visible = False

                txtAnalogInputMinInput.Text = ConvertCfmToUiUnits(AVC5_aiScale1_MinInput)
                txtAnalogInputMaxInput.Text = ConvertCfmToUiUnits(AVC5_aiScale1_MaxInput)
            Else
                AutopollEnable = False
            End If

            txtAnalogInputMaxInput.BackColor = Color.White
            txtAnalogInputMinInput.BackColor = Color.White

        Catch ex As Exception
            ' InStr returns the 1-based position of the text, or 0 when it is absent, and any
            ' nonzero position counts as True here; only this communications failure closes the
            ' port and the communications form, while other errors are shown only in debug mode.
            If InStr(ex.Message, "A device attached to the system") Then
                CloseCommPort()
                MsgBox(ex.Message)

                MsgBox("The Insight Program Must Be Restarted", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
                frmCommunications.Close()
            End If
            If DebugModeFlag Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If


        End Try

    End Sub

    Private Sub cmdUpdateScreen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdUpdateScreen.Click
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False
        RefreshScreenData()
    End Sub

    Private Sub cmdUpdateController_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdUpdateController.Click
        Dim aiScaleString As String
        Dim SaveStatus As Boolean
        Dim SaveAutoPoll As Boolean
        ' Both flags are saved and forced off so no background requests run while the scale is
        ' written; afterwards they are restored to their earlier values rather than simply
        ' re-enabled.
        SaveStatus = DisableControllerDataRequests
        SaveAutoPoll = AutopollEnable
        DisableControllerDataRequests = True
        AutopollEnable = False

        aiScaleString = "1"
        Dim sCommand As String = _
            "aiScale=" & aiScaleString & ", "

        ' Every stored scale-1 setting is passed through unchanged; only the last two values come
        ' from the text boxes, converted back from display units to cfm.
        v1 = AVC5_aiScale1_FullScaleInput
        v2 = AVC5_aiScale1_Vref
        v3 = AVC5_aiScale1_PrimaryCal1x
        v4 = AVC5_aiScale1_PrimaryCal1y
        v5 = AVC5_aiScale1_PrimaryCal2x
        v6 = AVC5_aiScale1_PrimaryCal2y
        v7 = AVC5_aiScale1_Type
        v8 = AVC5_aiScale1_TypeP1
        v9 = AVC5_aiScale1_TypeP2
        V10 = AVC5_aiScale1_TypeP3
        v11 = AVC5_aiScale1_TypeP4
        v12 = AVC5_aiScale1_SecondaryCal1x
        v13 = AVC5_aiScale1_SecondaryCal1y
        v14 = AVC5_aiScale1_SecondaryCal2x
        v15 = AVC5_aiScale1_SecondaryCal2y
        ' Val reads the leading number and ignores the rest, so "12.5.3" gives 12.5 and an empty
        ' box gives 0.
        v16 = ConvertUiUnitsToCfm(Val(txtAnalogInputMinInput.Text))
        v17 = ConvertUiUnitsToCfm(Val(txtAnalogInputMaxInput.Text))

        Write_AVC5_aiScale_1()
        NeedToCommitToFlash = True

        txtAnalogInputMaxInput.BackColor = Color.White
        txtAnalogInputMinInput.BackColor = Color.White
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False

        DisableControllerDataRequests = SaveStatus
        AutopollEnable = SaveAutoPoll

        ' The window closes only when the user setting asks for it; otherwise it stays open with
        ' the buttons hidden.
        If My.Settings.CloseWindowAfterUpdate Then
            Me.Close()
        End If

    End Sub

    Private Sub txtAnalogInputMinInput_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtAnalogInputMinInput.KeyPress
        KeyPressService(sender, e, AllowedCharactersFloat)
    End Sub

    Private Sub txtAnalogInputMinInput_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtAnalogInputMinInput.KeyUp
        txtAnalogInputMinInput.BackColor = Color.Yellow
        If DeviceAvailable Then
            ' The range must be strictly increasing: with min 10 and max 10 both buttons hide, and
            ' with min 5 and max 10 they show.
            If Val(txtAnalogInputMinInput.Text) < Val(txtAnalogInputMaxInput.Text) Then
                cmdUpdateScreen.Visible = True
                ' The write button stays hidden when both debug check boxes are checked, which
                ' leaves only the screen refresh option.
                If Not (frmCommunications.chkDebugMode.Checked And frmCommunications.chkDebugModeV.Checked) Then
                    cmdUpdateController.Visible = True
                End If
            Else
                cmdUpdateScreen.Visible = False
                cmdUpdateController.Visible = False
            End If

        End If

    End Sub

    Private Sub txtAnalogInputMaxInput_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtAnalogInputMaxInput.KeyPress
        KeyPressService(sender, e, AllowedCharactersFloat)
    End Sub

    Private Sub txtAnalogInputMaxInput_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtAnalogInputMaxInput.KeyUp
        txtAnalogInputMaxInput.BackColor = Color.Yellow
        ' The cap is applied before the button check below, so the buttons reflect the capped value.
        If ActiveChannels > 2 Then
            ' With more than two active channels the ceiling is the sum of both channel-pair
            ' limits, for example 500 plus 400 cfm gives a 900 cfm cap before conversion; a larger
            ' typed value is replaced by that cap.
            If Val(txtAnalogInputMaxInput.Text) > ConvertCfmToUiUnits(Val(maxCfm1_2) + Val(maxCfm3_4)) Then
                txtAnalogInputMaxInput.Text = ConvertCfmToUiUnits(Val(maxCfm1_2) + Val(maxCfm3_4))
            End If
        Else
            If Val(txtAnalogInputMaxInput.Text) > ConvertCfmToUiUnits(Val(maxCfm1_2)) Then
                txtAnalogInputMaxInput.Text = ConvertCfmToUiUnits(Val(maxCfm1_2))
            End If
        End If
        If DeviceAvailable Then
            If Val(txtAnalogInputMinInput.Text) < Val(txtAnalogInputMaxInput.Text) Then
                cmdUpdateScreen.Visible = True
                If Not (frmCommunications.chkDebugMode.Checked And frmCommunications.chkDebugModeV.Checked) Then
                    cmdUpdateController.Visible = True
                End If
            Else
                cmdUpdateScreen.Visible = False
                cmdUpdateController.Visible = False
            End If

        End If

    End Sub

    ''' <summary>
    ''' Each time the window regains focus with a device available, its boxes are reloaded from the
    ''' stored values, which discards edits that were not sent.
    ''' </summary>
    Private Sub frmAirflowSetpointRange_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated

        RefreshScreenData()

    End Sub

    Private Sub frmAirflowSetpointRange_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Me.Location = GetRelativePosition()
        RefreshScreenData()
        ' RefreshScreenData hides the buttons only when a device is available, so they are hidden
        ' here as well to cover the no-device case.
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False
    End Sub

    Private Sub txtAnalogInputMaxInput_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtAnalogInputMaxInput.TextChanged

    End Sub

    Private Sub KeyPressService(ByVal sender As Object, ByVal e As KeyPressEventArgs, ByVal charSet As String)

        ' Backspace is let through so entries can be edited; every other key outside the set is
        ' swallowed by marking the event handled.
        If charSet.Contains(e.KeyChar) OrElse e.KeyChar = ControlChars.Back Then
            'allowed chars (including back)
        Else
            e.Handled = True
        End If

    End Sub

    Private Sub txtAnalogInputMinInput_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtAnalogInputMinInput.TextChanged

    End Sub
End Class
