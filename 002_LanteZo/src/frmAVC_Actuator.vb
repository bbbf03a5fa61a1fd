''' <summary>
''' Shows the controller's actuator output limits and override mode, and lets the user change and
''' send them. The OkTc flags decide, field by field, whether RefreshScreenData may overwrite a box
''' with device values. Edit handlers clear a flag and call ShowUpdate, which highlights the field
''' and reveals the update buttons. UpdateControllerActuator writes the limits and override through
''' the shared v1–v4 values, reads the PID flow back, then re-arms every flag and refreshes. A timer
''' refreshes the screen only while Auto is selected, so a Manual setting is not overwritten by
''' polling.
''' </summary>
Public Class frmAVC_Actuator
#Region "Variables"
    ''' <summary>
    ''' One flag per field: 0 max output, 1 min output, 2 override percent, 3 override mode. True
    ''' lets RefreshScreenData replace the field; False protects a pending user edit. Indices 4 to
    ''' 10 are re-armed but never read here.
    ''' </summary>
    Dim OkTc(10) As Boolean
#End Region

#Region "Mouse Handlers"
    Private Sub cmdUpdateController_Click(sender As Object, e As EventArgs) Handles cmdUpdateController.Click
        ' Saves the polling flags so they can be restored after the write.
        ' UpdateControllerActuator sets them to False/True itself, and the restore below replaces
        ' that with whatever was in effect before the click.
        Dim DisplayDisableCtrlDataReq As Boolean = DisableControllerDataRequests
        Dim DisplayPollEn As Boolean = AutopollEnable

        DisableControllerDataRequests = True
        AutopollEnable = False

        UpdateControllerActuator()

        DisableControllerDataRequests = DisplayDisableCtrlDataReq
        AutopollEnable = DisplayPollEn

        ' Marks the written values as needing a commit to flash. The context menu update path does
        ' not set this.
        NeedToCommitToFlash = True

        ' Clears the yellow edit highlight even when no device was available and nothing was
        ' written.
        txtActuatorMaxControlOut.BackColor = Color.White
        txtActuatorMinControlOut.BackColor = Color.White
        txtActuatorOverridePercent.BackColor = Color.White
        cmboActuatorOverrideSelect.BackColor = Color.White

        If My.Settings.CloseWindowAfterUpdate Then Me.Close()
    End Sub

    Private Sub UpdateControllerActuator()

        ' Without a device only autopoll is stopped. The flags are still re-armed and the screen
        ' refreshed, which then changes nothing because RefreshScreenData also requires
        ' DeviceAvailable.
        If DeviceAvailable Then
            DisableControllerDataRequests = True
            AutopollEnable = False

            'Write Updates
            'Limits; the fault percent and in-delay are not changed here but needed to send all parameters
            v1 = txtActuatorMinControlOut.Text
            v2 = txtActuatorMaxControlOut.Text
            v3 = AVC5_actLimit_ActuatorDeviationFaultPercent
            v4 = AVC5_actLimit_ActuatorFaultInDelay
            Write_AVC5_actLimit()
            WaitTicker(10)

            'Actuator
            v1 = cmboActuatorOverrideSelect.SelectedIndex
            ' Together with v1 above, the combo's index itself is sent as the override flag, so
            ' the item order must match the index frmActuator_Load chooses.
            v2 = txtActuatorOverridePercent.Text
            Write_AVC5_actOvr()
            WaitTicker(10)

            'Read PID
            AVC5pidFlow()
            WaitTicker(10)

            ' Polling is switched back on here unconditionally; cmdUpdateController_Click then
            ' overrides this with its saved values.
            DisableControllerDataRequests = False
            AutopollEnable = True
        Else
            AutopollEnable = False
        End If

        'Disable okTc
        For i = 0 To 10
            ' Re-arms all flags so the refresh below overwrites every field with values read back,
            ' including ones still highlighted yellow.
            okTc(i) = True
        Next i

        ' Hiding the button also hides the context menu item, through
        ' cmdUpdateController_VisibleChanged.
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False

        Call RefreshScreenData()

    End Sub

    Private Sub CloseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub RefreshToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshToolStripMenuItem.Click
        Call RefreshScreenData()
    End Sub

    Friend Sub RefreshScreenData()
        Try
            If DeviceAvailable Then
                ' Each field is overwritten only while its flag is True, so text the user is
                ' typing survives timer ticks.
                If okTc(0) Then
                    txtActuatorMaxControlOut.Text = AVC5_actLimit_hi
                    txtActuatorMaxControlOut.BackColor = Color.White
                End If

                If okTc(1) Then
                    txtActuatorMinControlOut.Text = AVC5_actLimit_lo
                    txtActuatorMinControlOut.BackColor = Color.White
                End If

                If okTc(2) Then
                    ' Int rounds down, e.g. a PID output of 42.7 shows as 42.
                    txtActuatorOverridePercent.Text = Int(AVC5_pidFlowOutput)
                    txtActuatorOverridePercent.BackColor = Color.White
                End If

                If okTc(3) Then
                    If AVC5_actOvr_Enabled Then
                        cmboActuatorOverrideSelect.SelectedItem = "Manual"
                        cmboActuatorOverrideSelect.BackColor = Color.White
                        ' In Manual mode the percent box shows the override position instead of
                        ' the PID output, but only while field 2 is not being edited.
                        If okTc(2) Then txtActuatorOverridePercent.Text = Val(AVC5_actOvr_Position)
                    Else
                        cmboActuatorOverrideSelect.SelectedItem = "Auto"
                        cmboActuatorOverrideSelect.BackColor = Color.White
                    End If
                End If

            End If
        Catch ex As Exception
            ' A message containing this text is treated as lost communication: the port is closed,
            ' the user is told to restart, and frmCommunications is closed. Other exceptions are
            ' shown only when DebugModeFlag is set.
            If InStr(ex.Message, "A device attached to the system") Then
                CloseCommPort()
                MsgBox(ex.Message)
                MsgBox("The Insight Program Must Be Restarted", MsgBoxStyle.Critical)
                frmCommunications.Close()
            End If
            If DebugModeFlag Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

    Private Sub ControllerInformationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ControllerInformationToolStripMenuItem.Click
        frmAVC_SelectFormToDisplay.Show()
    End Sub

    Private Sub cmdUpdateScreen_Click(sender As Object, e As EventArgs) Handles cmdUpdateScreen.Click
        'Restore OkTc Values
        ' Re-arm every field so the next refresh, from the timer or menu, replaces it with device
        ' values.
        For i = 0 To 10
            okTc(i) = True
        Next i

        ' With the flags re-armed, this discards pending edits and reloads device values; without
        ' a device the fields keep their text and highlight.
        Call RefreshScreenData()

        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub txtActuatorMaxControlOut_KeyDown(sender As Object, e As KeyEventArgs) Handles txtActuatorMaxControlOut.KeyDown
        okTc(0) = False
        Call ShowUpdate(sender)
    End Sub

    Private Sub txtActuatorMinControlOut_KeyDown(sender As Object, e As KeyEventArgs) Handles txtActuatorMinControlOut.KeyDown
        okTc(1) = False
        Call ShowUpdate(sender)
    End Sub

    Private Sub txtActuatorOverridePercent_KeyDown(sender As Object, e As KeyEventArgs) Handles txtActuatorOverridePercent.KeyDown
        okTc(2) = False
        Call ShowUpdate(sender)
    End Sub

    Private Sub cmboActuatorOverrideSelect_GotFocus(sender As Object, e As EventArgs) Handles cmboActuatorOverrideSelect.GotFocus
        ' Stops refreshes from changing the selection while the combo has focus, without
        ' highlighting it.
        okTc(3) = False
    End Sub

    Private Sub cmboActuatorOverrideSelect_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmboActuatorOverrideSelect.SelectionChangeCommitted
        okTc(3) = False
        Call ShowUpdate(sender)
    End Sub

    Private Sub frmActuator_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
    End Sub

    Private Sub frmActuator_Deactivate(sender As Object, e As EventArgs) Handles MyBase.Deactivate
    End Sub

    Private Sub frmActuator_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Location = GetRelativePosition()

        For i = 0 To 10
            okTc(i) = True
        Next i

        ' Index 1 for an enabled override, matching the Manual item RefreshScreenData selects.
        If AVC5_actOvr_Enabled > 0 Then
            cmboActuatorOverrideSelect.SelectedIndex = 1
        Else
            cmboActuatorOverrideSelect.SelectedIndex = 0
        End If

        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False

        Call RefreshScreenData()
    End Sub

#End Region

#Region "Context Menu Handlers"
#Region "Context Menu Processing Functions"
    Private Sub cmdUpdateController_VisibleChanged(sender As Object, e As EventArgs) Handles cmdUpdateController.VisibleChanged
        ' Keeps the context menu Update Controller item shown exactly when the button is.
        UpdateController.Visible = cmdUpdateController.Visible
    End Sub

#End Region

#Region "Menu Items Click Events"

    Private Sub RefreshScreen_Click(sender As Object, e As EventArgs) Handles RefreshScreen.Click
        RefreshScreenData()
    End Sub

    Private Sub UpdateController_Click(sender As Object, e As EventArgs) Handles UpdateController.Click
        ' Goes straight to the write, without saving and restoring the polling flags or setting
        ' NeedToCommitToFlash as cmdUpdateController_Click does.
        UpdateControllerActuator()
    End Sub
#End Region

#End Region

#Region "Screen Refresh Timer Handler"
    Private Sub tmrRefreshScreen_Tick(sender As Object, e As EventArgs) Handles tmrRefreshScreen.Tick
        ' In Manual mode the timer leaves the screen alone; only the menu, buttons or an update
        ' refresh it.
        If cmboActuatorOverrideSelect.SelectedItem = "Auto" Then
            Call RefreshScreenData()
        End If
    End Sub
#End Region

#Region "Exit Handlers ComboBoxes and TextsBoxes"


    Private Sub cmboActuatorOverrideSelect_LostFocus(sender As Object, e As EventArgs) Handles cmboActuatorOverrideSelect.LostFocus
        ' Re-arms refreshing only if no committed change turned the combo yellow; otherwise the
        ' edit stays protected until an update or screen refresh.
        If cmboActuatorOverrideSelect.BackColor = Color.White Then okTc(3) = True
    End Sub

#End Region

#Region "Update Screen Label Display"


    Friend Sub ShowUpdate(ByVal sender)
        ' sender is untyped, so BackColor is resolved late-bound at run time; any control passed
        ' in must have that property.
        sender.BackColor = Color.Yellow

        ' Without a device the field is still highlighted but the buttons stay hidden.
        If DeviceAvailable Then
            cmdUpdateScreen.Visible = True
            cmdUpdateController.Visible = True
        End If
    End Sub


#End Region

End Class
