''' <summary>
''' Shows and edits the transmitter's BACnet MAC address, baud rate, device instance and units.
''' Edits turn fields yellow and reveal the update buttons; only the yellow fields are written.
''' </summary>
Public Class frmBacNetConfiguration

    Private Sub frmBacNetConfiguration_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Location = GetRelativePosition()
        RefreshScreenData()
    End Sub

    ''' <summary>
    ''' Reads the four values from the device, pausing between requests, then shows them, turns
    ''' every field white and hides both buttons, so afterwards no field is marked as edited.
    ''' </summary>
    Friend Sub RefreshScreenData()
        macAddr()
        WaitTicker(10)
        bacBaud()
        WaitTicker(10)
        bacDevId()
        WaitTicker(10)
        flUnits()
        WaitTicker(10)

        txtBACnetMACAddress.Text = macAddress
        ' A speed of 0 is a disabled port.
        cmboBacBaud.SelectedItem = If(Val(BACnetSpeed) = 0, "Disable", BACnetSpeed)
        txtbacDevId.Text = BACnetDeviceId
        ' The units code read from the device is used directly as the list index, so code 2
        ' selects the third entry.
        cmboBacNetUnits.SelectedIndex = Val(flUnitsBacnet)

        txtBACnetMACAddress.BackColor = Color.White
        cmboBacBaud.BackColor = Color.White
        txtbacDevId.BackColor = Color.White
        cmboBacNetUnits.BackColor = Color.White
        btnCancel.Visible = False
        cmdUpdateController.Visible = False
    End Sub

    Private Sub cmdUpdateController_Click(sender As Object, e As EventArgs) Handles cmdUpdateController.Click
        ' Refreshing after the write re-reads the device, so the screen shows what it now holds
        ' rather than what was typed.
        SendToTransmitter()
        RefreshScreenData()
        If My.Settings.CloseWindowAfterUpdate Then
            Me.Close()
        End If
    End Sub

    Public Sub SendToTransmitter()
        ' Nothing is written unless the port is open or offline mode is on; each write puts its
        ' arguments in the shared v1 to v3 before its call.
        If (frmCommunications.SerialPort1.IsOpen Or OffLineMode = True) Then
            If txtBACnetMACAddress.BackColor = Color.Yellow Then
                v1 = txtBACnetMACAddress.Text
                Write_macAddr()
                WaitTicker(10)
            End If
            If cmboBacBaud.BackColor = Color.Yellow Then
                ' "Disable" is sent as 0. The object name and description are sent back as read.
                v1 = Val(cmboBacBaud.Text)
                v2 = BACnetDeviceObjectName
                v3 = BACnetDeviceObjectDescription
                Write_bacBaud()
                WaitTicker(10)
            End If
            If txtbacDevId.BackColor = Color.Yellow Then
                v1 = txtbacDevId.Text
                Write_bacDevId()
                WaitTicker(10)
            End If
            If cmboBacNetUnits.BackColor = Color.Yellow Then
                ' The display units are sent back as read.
                v1 = cmboBacNetUnits.SelectedIndex
                v2 = flUnitsDisplay
                Write_flUnits()
                WaitTicker(10)
            End If
        End If
    End Sub

    Private Sub frmBacNetConfiguration_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' A visible update button means there are unsent edits; answer 2 keeps the window open,
        ' answer 3 writes them before closing, and any other answer closes without writing.
        If cmdUpdateController.Visible = True Then
            Dim msgResult = openMessageForm("Update Transmitter?", PublicMessageOptions.YESNOCANCEL, "")
            If msgResult = 2 Then
                e.Cancel = True
            ElseIf msgResult = 3 Then
                SendToTransmitter()
            End If
        End If
    End Sub

    Friend Sub ShowUpdate(sender As Object)
        ' Yellow is the only marker SendToTransmitter checks, so every field passed here is
        ' written on the next update.
        sender.BackColor = Color.Yellow
        ' The update button appears only when a device is available or offline mode is on; Cancel
        ' appears in either case.
        If (DeviceAvailable = True Or OffLineMode = True) Then
            cmdUpdateController.Visible = True
        End If
        btnCancel.Visible = True
    End Sub

    Private Sub cmboBacBaud_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmboBacBaud.SelectionChangeCommitted, cmboBacNetUnits.SelectionChangeCommitted
        ShowUpdate(sender)
    End Sub

    Private Sub txtBACnetMACAddress_KeyUp(sender As Object, e As KeyEventArgs) Handles txtBACnetMACAddress.KeyUp
        ' Only addresses 1 to 127 mark the field; a field already yellow stays yellow whatever is
        ' typed later.
        If (Val(txtBACnetMACAddress.Text) > 0) And (Val(txtBACnetMACAddress.Text) < 128) Then ShowUpdate(sender)
    End Sub

    Private Sub txtbacDevId_KeyUp(sender As Object, e As KeyEventArgs) Handles txtbacDevId.KeyUp
        ' A change is marked only for instance numbers 1 to 4194302.
        If (Val(txtbacDevId.Text) > 0) And (Val(txtbacDevId.Text) < 4194303) Then ShowUpdate(sender)
    End Sub

    Private Sub txtBACnetMACAddress_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtBACnetMACAddress.KeyPress, txtbacDevId.KeyPress
        ' Only Enter, Backspace and digits are accepted.
        If (Asc(e.KeyChar) <> 13) And (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            Beep()
            e.Handled = True
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Re-reading from the device discards the edits and clears the yellow marks.
        RefreshScreenData()
    End Sub
End Class
