''' <summary>
''' A configuration window for two digital input channels, 0 and 1, each with an enable choice, two
''' delay values and an LCD message. On load it checks firmware and device type, then
''' RefreshScreenData copies the shared AVC5_diCfg values into the controls. Any edit turns the
''' control yellow and shows the update buttons through ShowUpdate or the enable-combo handlers.
''' cmdUpdateController pauses polling, and UpdateController writes each channel through the shared
''' v1 to v4 variables before restoring the polling flags. cmdUpdateScreen drops the edits by
''' reloading the stored values.
''' </summary>
Public Class frmAVC_DiConfig
    Private Sub FrmDiConfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Position window in middle of parent window
        Dim p As New Point
        p = GetRelativePosition()
        Me.Location = New Point(p.X, p.Y)

        ' This must run before the check below, because the check reads FirmwareLevelTest.
        Call GetFirmwareVersion()

        ' And binds tighter than Or, so the form is accepted when the firmware level lies inside
        ' the inclusive FHM start-to-end range, or when the device is an AVC4000; any other
        ' controller gets the message and the form is closed.
        If Not ((Val(FirmwareLevelTest) >= AVC5_FirmwareLevelFHMStart) And (Val(FirmwareLevelTest) <= AVC5_FirmwareLevelFHMEnd) Or (DeviceType = "AVC4000")) Then
            Dim MsgText() As String
            MsgText = PublicMessageOptions.INFORMATION
            Dim retmessage
            retmessage = openMessageForm("This Controller Does Not Support AFC5000 Functions", MsgText, "AFC5000 Functions Not Support ")
            Me.Close()
        End If

        Call RefreshScreenData()
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False
    End Sub

    Friend Sub RefreshScreenData()
        Dim lshColor As Color

        Try

            If DeviceAvailable Then

                txtdi0CfgActiveInactiveDelay.Text = AVC5_diCfg0ActiveInactiveDelay
                txtdi0CfgInactiveActiveDelay.Text = AVC5_diCfg0InactiveActiveDelay
                ' The numeric enable value picks the combo entry directly, so "1" selects index 1.
                ' Changing the index here raises the SelectedIndexChanged handler, which paints
                ' the combo yellow; the white reset at the end of this method undoes that.
                cmbodi0CfgEnable.SelectedIndex = Val(AVC5_diCfg0Enable)

                txtdi0CfgLcdMessage.Text = AVC5_diCfg0LcdMessage

                txtdi1CfgActiveInactiveDelay.Text = AVC5_diCfg1ActiveInactiveDelay
                txtdi1CfgInactiveActiveDelay.Text = AVC5_diCfg1InactiveActiveDelay
                cmbodi1CfgEnable.SelectedIndex = Val(AVC5_diCfg1Enable)

                txtdi1CfgLcdMessage.Text = AVC5_diCfg1LcdMessage

                ' A zero enable value disables the channel's delay and message boxes, matching the
                ' rule the combo handlers apply for index 0.
                txtdi0CfgActiveInactiveDelay.Enabled = AVC5_diCfg0Enable
                txtdi0CfgInactiveActiveDelay.Enabled = AVC5_diCfg0Enable
                txtdi0CfgLcdMessage.Enabled = AVC5_diCfg0Enable

                txtdi1CfgActiveInactiveDelay.Enabled = AVC5_diCfg1Enable
                txtdi1CfgInactiveActiveDelay.Enabled = AVC5_diCfg1Enable
                txtdi1CfgLcdMessage.Enabled = AVC5_diCfg1Enable

                ' On an AVC4000 the message boxes are locked and show "----". UpdateController
                ' reads that text back as v4 when it writes.
                If DeviceType = "AVC4000" Then
                    Label6.Enabled = False
                    txtdi0CfgLcdMessage.Enabled = False
                    txtdi0CfgLcdMessage.Text = "----"

                    txtdi1CfgLcdMessage.Enabled = False
                    txtdi1CfgLcdMessage.Text = "----"
                End If

            End If

        Catch ex As Exception
            ' Only an exception whose message contains this text closes the port and the
            ' communications form; any other error is shown only in debug mode.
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

        ' These resets sit outside the Try, so the edit highlights are cleared even when reading
        ' the device failed.
        txtdi0CfgActiveInactiveDelay.BackColor = Color.White
        txtdi0CfgInactiveActiveDelay.BackColor = Color.White
        txtdi0CfgLcdMessage.BackColor = Color.White
        cmbodi0CfgEnable.BackColor = Color.White

        txtdi1CfgActiveInactiveDelay.BackColor = Color.White
        txtdi1CfgInactiveActiveDelay.BackColor = Color.White
        txtdi1CfgLcdMessage.BackColor = Color.White
        cmbodi1CfgEnable.BackColor = Color.White

    End Sub

    ''' <summary>
    ''' The current DisableControllerDataRequests and AutopollEnable values are saved, both flags
    ''' are forced to the paused state for the writes, and the saved values are restored afterwards,
    ''' so polling comes back as it was before.
    ''' </summary>
    Private Sub cmdUpdateController_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateController.Click

        Dim wasRunningDisable As Boolean = DisableControllerDataRequests
        Dim wasRunningAutopoll As Boolean = AutopollEnable
        DisableControllerDataRequests = True
        AutopollEnable = False

        Call UpdateController()

        DisableControllerDataRequests = wasRunningDisable
        AutopollEnable = wasRunningAutopoll

        ' This marks that the written values still have to be committed to flash elsewhere.
        NeedToCommitToFlash = True

        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False

        txtdi0CfgActiveInactiveDelay.BackColor = Color.White
        txtdi0CfgInactiveActiveDelay.BackColor = Color.White
        txtdi0CfgLcdMessage.BackColor = Color.White
        cmbodi0CfgEnable.BackColor = Color.White

        txtdi1CfgActiveInactiveDelay.BackColor = Color.White
        txtdi1CfgInactiveActiveDelay.BackColor = Color.White
        txtdi1CfgLcdMessage.BackColor = Color.White
        cmbodi1CfgEnable.BackColor = Color.White

        ' When this setting is on, the form closes straight after a successful update.
        If My.Settings.CloseWindowAfterUpdate Then Me.Close()
        Call RefreshScreenData()
    End Sub

    ''' <summary>
    ''' Each channel's four control values are loaded into the shared v1 to v4 variables just before
    ''' its write call. Channel 1 then overwrites them, so the order of load, then write, then load
    ''' again must be kept.
    ''' </summary>
    Private Sub UpdateController()

        Try

            If DeviceAvailable Then

                v1 = txtdi0CfgActiveInactiveDelay.Text
                v2 = txtdi0CfgInactiveActiveDelay.Text
                ' The combo index is sent as the enable value, so index 0 writes a disabled
                ' channel.
                v3 = cmbodi0CfgEnable.SelectedIndex
                v4 = txtdi0CfgLcdMessage.Text

                Write_AVC5diCfg0()
                ' A short pause separates the two writes and follows the last one.
                WaitTicker(10)

                v1 = txtdi1CfgActiveInactiveDelay.Text
                v2 = txtdi1CfgInactiveActiveDelay.Text
                v3 = cmbodi1CfgEnable.SelectedIndex
                v4 = txtdi1CfgLcdMessage.Text

                Write_AVC5diCfg1()
                WaitTicker(10)

            End If

        Catch ex As Exception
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

    ''' <summary>
    ''' KeyDown fires for any key, arrows included, so even moving the caret marks the field as
    ''' changed.
    ''' </summary>
    Private Sub txtdi0CfgActiveInactiveDelay_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdi0CfgActiveInactiveDelay.KeyDown
        Call ShowUpdate(sender)
    End Sub

    Private Sub txtdi0CfgInactiveActiveDelay_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdi0CfgInactiveActiveDelay.KeyDown
        Call ShowUpdate(sender)
    End Sub

    Private Sub txtdi0CfgLcdMessage_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdi0CfgLcdMessage.KeyDown
        Call ShowUpdate(sender)
    End Sub

    ''' <summary>
    ''' Choosing index 0 disables this channel's delay and message boxes, and any other index
    ''' enables them. The buttons and enabling only react while a device is available.
    ''' </summary>
    Private Sub cmbodi0CfgEnable_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbodi0CfgEnable.SelectedIndexChanged
        cmbodi0CfgEnable.BackColor = Color.Yellow

        If DeviceAvailable Then

            cmdUpdateScreen.Visible = True
            ' The update-controller button stays hidden only when both debug checkboxes on the
            ' communications form are checked; the update-screen button is shown either way.
            If Not (frmCommunications.chkDebugMode.Checked And frmCommunications.chkDebugModeV.Checked) Then
                cmdUpdateController.Visible = True

            End If
            txtdi0CfgActiveInactiveDelay.Enabled = (cmbodi0CfgEnable.SelectedIndex <> 0)
            txtdi0CfgInactiveActiveDelay.Enabled = (cmbodi0CfgEnable.SelectedIndex <> 0)
            txtdi0CfgLcdMessage.Enabled = (cmbodi0CfgEnable.SelectedIndex <> 0)
        End If
    End Sub

    Private Sub txtdi1CfgActiveInactiveDelay_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdi1CfgActiveInactiveDelay.KeyDown
        Call ShowUpdate(sender)
    End Sub

    Private Sub txtdi1CfgInactiveActiveDelay_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdi1CfgInactiveActiveDelay.KeyDown
        Call ShowUpdate(sender)
    End Sub

    Private Sub txtdi1CfgLcdMessage_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdi1CfgLcdMessage.KeyDown
        Call ShowUpdate(sender)
    End Sub

    Private Sub cmbodi1CfgEnable_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbodi1CfgEnable.SelectedIndexChanged
        cmbodi1CfgEnable.BackColor = Color.Yellow

        If DeviceAvailable Then

            cmdUpdateScreen.Visible = True
            If Not (frmCommunications.chkDebugMode.Checked And frmCommunications.chkDebugModeV.Checked) Then
                cmdUpdateController.Visible = True

            End If
            txtdi1CfgActiveInactiveDelay.Enabled = (cmbodi1CfgEnable.SelectedIndex <> 0)
            txtdi1CfgInactiveActiveDelay.Enabled = (cmbodi1CfgEnable.SelectedIndex <> 0)
            txtdi1CfgLcdMessage.Enabled = (cmbodi1CfgEnable.SelectedIndex <> 0)
        End If
    End Sub

    ''' <summary>
    ''' Hides both buttons and reloads the stored values, which throws away any unsent edits.
    ''' </summary>
    Private Sub cmdUpdateScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateScreen.Click
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False

        Call RefreshScreenData()
    End Sub

    ''' <summary>
    ''' The delay boxes accept digits only, through CheckForNumericKey.
    ''' </summary>
    Private Sub txtdi0CfgActiveInactiveDelay_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdi0CfgActiveInactiveDelay.KeyPress
        CheckForNumericKey(e)
    End Sub

    Private Sub txtdi0CfgInactiveActiveDelay_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdi0CfgInactiveActiveDelay.KeyPress
        CheckForNumericKey(e)
    End Sub

    Private Sub txtdi1CfgActiveInactiveDelay_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdi1CfgActiveInactiveDelay.KeyPress
        CheckForNumericKey(e)
    End Sub

    Private Sub txtdi1CfgInactiveActiveDelay_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdi1CfgInactiveActiveDelay.KeyPress
        CheckForNumericKey(e)
    End Sub

    ''' <summary>
    ''' The message is capped at 8 characters. Typing "ABCDEFGHI" becomes "ABCDEFGH" with a beep,
    ''' and the caret is moved back to the end of the text.
    ''' </summary>
    Private Sub txtdi0CfgLcdMessage_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdi0CfgLcdMessage.KeyUp
        If txtdi0CfgLcdMessage.TextLength > 8 Then
            Beep()
            txtdi0CfgLcdMessage.Text = Mid(txtdi0CfgLcdMessage.Text, 1, 8)
            txtdi0CfgLcdMessage.Select(txtdi0CfgLcdMessage.Text.Length, 0)
            e.Handled = True
        End If
    End Sub

    Private Sub txtdi1CfgLcdMessage_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdi1CfgLcdMessage.KeyUp
        If txtdi1CfgLcdMessage.TextLength > 8 Then
            Beep()
            txtdi1CfgLcdMessage.Text = Mid(txtdi1CfgLcdMessage.Text, 1, 8)
            txtdi1CfgLcdMessage.Select(txtdi1CfgLcdMessage.Text.Length, 0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' sender is late-bound, so any control with a BackColor can be passed. Yellow marks it as
    ''' changed until the next refresh or update paints it white.
    ''' </summary>
    Friend Sub ShowUpdate(ByVal sender As Object)
        sender.BackColor = Color.Yellow

        If DeviceAvailable Then

            cmdUpdateScreen.Visible = True
            If Not (frmCommunications.chkDebugMode.Checked And frmCommunications.chkDebugModeV.Checked) Then
                cmdUpdateController.Visible = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Enter (13), Backspace (8) and any character IsNumeric accepts pass through. Anything else,
    ''' such as "a", beeps and is discarded by setting Handled, while "5" gets through.
    ''' </summary>
    Friend Sub CheckForNumericKey(ByVal e)
        If ((Asc(e.KeyChar) <> 13) And (Asc(e.KeyChar) <> 8) And (Not IsNumeric(e.KeyChar))) Then
            Beep()
            e.Handled = True
        End If
    End Sub

End Class
