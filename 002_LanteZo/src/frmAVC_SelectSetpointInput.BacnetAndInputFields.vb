' Handles input on the form's BACnet, setpoint and limit text boxes. Keystrokes go through one
' shared character filter, and edits are mirrored into matching labels. Changing the device ID or
' the units marks that field yellow and shows the update button when a device is available, unless
' both debug checkboxes on frmCommunications are checked. Three alarm color codes are mapped to
' label colors, and the BACnet config button sets a flag and runs the update handler before
' closing the form.
Partial Public Class frmAVC_SelectSetpointInput
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each of the three labels is set on its own: code 1 gives black, 2 green and 3 red. Any other
    ''' code leaves that label's current color as it was.
    ''' </summary>
    Public Sub SetAlarmTextColors()

        Select Case VolumeAlarmColor
            Case 1
                lblVolumeAlarms.ForeColor = Color.Black
            Case 2
                lblVolumeAlarms.ForeColor = Color.Green
            Case 3
                lblVolumeAlarms.ForeColor = Color.Red
        End Select
        Select Case VelocityAlarmColor
            Case 1
                lblVelocityAlarms.ForeColor = Color.Black
            Case 2
                lblVelocityAlarms.ForeColor = Color.Green
            Case 3
                lblVelocityAlarms.ForeColor = Color.Red
        End Select
        Select Case SashAlarmColor
            Case 1
                lblSashAlarms.ForeColor = Color.Black
            Case 2
                lblSashAlarms.ForeColor = Color.Green
            Case 3
                lblSashAlarms.ForeColor = Color.Red
        End Select

    End Sub

    Private Sub txtBACnetDefaultSetpoint_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtBACnetDefaultSetpoint.KeyPress
        KeyPressService(sender, e, AllowedCharactersFloat)
    End Sub

    ''' <summary>
    ''' The device ID box uses the same float character set as the setpoint boxes, so a decimal
    ''' point can still be typed here.
    ''' </summary>
    Private Sub txtbacDevId_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtbacDevId.KeyPress
        KeyPressService(sender, e, AllowedCharactersFloat)
    End Sub

    Private Sub txtbacDevId_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtbacDevId.KeyUp
        ' Val reads only the leading numeric part, so "12abc" counts as 12. Both bounds are
        ' exclusive: 0, 4194303 and anything higher leave the color and the button untouched.
        If Val(txtbacDevId.Text) > 0 And Val(txtbacDevId.Text) < 4194303 Then
            txtbacDevId.BackColor = Color.Yellow
            If deviceAvailable = True Then
                ' The empty Then branch means that when both debug boxes are checked, the button
                ' keeps whatever visibility it already had.
                If frmCommunications.chkDebugMode.Checked = True And frmCommunications.chkDebugModeV.Checked = True Then
                Else
                    cmdUpdateControllerAo.Visible = True
                End If

            Else
                cmdUpdateControllerAo.Visible = False
            End If
        End If
    End Sub

    Private Sub txtbacDevId_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles txtbacDevId.MouseUp
        ' The whole text is selected only when nothing is selected yet, so a range the user
        ' dragged over survives the mouse-up.
        If txtbacDevId.SelectionLength = 0 Then
            txtbacDevId.SelectAll()
        End If
    End Sub

    Private Sub CmboUnits_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles CmboUnits.SelectionChangeCommitted
        ' Same rule as the device ID box: mark the field as edited, then decide whether the update
        ' button may be shown.
        CmboUnits.BackColor = Color.Yellow
        If deviceAvailable = True Then
            If frmCommunications.chkDebugMode.Checked = True And frmCommunications.chkDebugModeV.Checked = True Then
            Else
                cmdUpdateControllerAo.Visible = True
            End If

        Else
            cmdUpdateControllerAo.Visible = False
        End If
    End Sub

    Private Sub txtDi00Setpoint_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtDi00Setpoint.KeyPress
        KeyPressService(sender, e, AllowedCharactersFloat)
    End Sub

    ''' <summary>
    ''' Every KeyPress handler in this file calls this. Keys found in charSet, and Backspace, pass
    ''' through. Any other key is marked handled, so the TextBox never inserts it.
    ''' </summary>
    Private Sub KeyPressService(sender As Object, e As System.Windows.Forms.KeyPressEventArgs, charSet As String) 'Allows only charSet and backspace keys
        If charSet.Contains(e.KeyChar) OrElse e.KeyChar = ControlChars.Back Then 'ControlChars.Back = Chr(8); if e.Handled goes to true, the keypress is stopped or ignored.
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub txtDi10Setpoint_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtDi10Setpoint.KeyPress
        KeyPressService(sender, e, AllowedCharactersFloat)
    End Sub

    Private Sub txtDi01Setpoint_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtDi01Setpoint.KeyPress
        KeyPressService(sender, e, AllowedCharactersFloat)
    End Sub

    Private Sub txtDi11Setpoint_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtDi11Setpoint.KeyPress
        KeyPressService(sender, e, AllowedCharactersFloat)
    End Sub

    Private Sub txtReinitDevice_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtReinitDevice.KeyPress
        KeyPressService(sender, e, AllowedCharactersFloat)
    End Sub

    Private Sub txtUVLMin_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtUVLMin.KeyDown
        ' KeyDown fires before KeyPress, so the serial port test runs with this box as sender
        ' before the character filter sees the key.
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txtUVLMin_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtUVLMin.KeyPress
        KeyPressService(sender, e, AllowedCharactersFloat)
    End Sub

    Private Sub txtUVLMax_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtUVLMax.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txtUVLMax_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtUVLMax.KeyPress

        KeyPressService(sender, e, AllowedCharactersFloat)

    End Sub

    Private Sub txtbacDevId_TextChanged(sender As Object, e As System.EventArgs) Handles txtbacDevId.TextChanged
        ' The label receives the raw text on every change, before any range check.
        lblbacDevId.Text = txtbacDevId.Text
    End Sub

    Private Sub txtBACnetDefaultSetpoint_TextChanged(sender As Object, e As System.EventArgs) Handles txtBACnetDefaultSetpoint.TextChanged
        Me.lblBACnetDefaultSetpoint.Text = txtBACnetDefaultSetpoint.Text
    End Sub

    Private Sub CmboUnits_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles CmboUnits.SelectedIndexChanged
        ' The label shows the newly selected unit as soon as the index changes, even before the
        ' selection is committed.
        lblBACnetUnits.Text = CmboUnits.SelectedItem
    End Sub

    Private Sub txtReinitDevice_TextChanged(sender As Object, e As System.EventArgs) Handles txtReinitDevice.TextChanged
        Me.lblReinitDevice.Text = txtReinitDevice.Text
    End Sub

    Private Sub txtvav0123_Cfg_cfmAlarm_enable_TextChanged(sender As Object, e As System.EventArgs) Handles txtvav0123_Cfg_cfmAlarm_enable.TextChanged

    End Sub

    Private Sub cmdConfigBACnet_Click(sender As Object, e As System.EventArgs) Handles cmdConfigBACnet.Click
        ' The flag is set first so that it already holds True while the update handler runs. That
        ' handler is called with Nothing for sender and arguments, and the form closes only after
        ' it returns.
        BACnetConfigPressed = True
        cmdUpdateControllerAo_Click(Nothing, Nothing)
        Me.Close()

    End Sub

    Private Sub txtUVLMin_TextChanged(sender As Object, e As System.EventArgs) Handles txtUVLMin.TextChanged

    End Sub
End Class
