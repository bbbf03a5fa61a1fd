''' <summary>
''' Shows and edits a controller's BACnet settings: device instance, MAC address, baud rate, volume
''' and velocity units, default priority with its relinquish flag, default setpoint, and the device
''' object name and description. RefreshScreenData fills the controls from shared global values and
''' clears all highlights. The edit handlers mark a changed control yellow and show the update
''' buttons when a device is available. cmdUpdateController stages values in the shared v1–v7 slots
''' and calls the Write_ routines one after another, then refreshes the screen. cmdUpdateScreen
''' discards edits by reloading from the globals.
''' </summary>
Public Class frmAVC_BACnetCommunicationsTools

    Private Sub frmBACnetCommunicationsTools_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub


    Private Sub frmBACnetCommunicationsTools_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Position comes from GetRelativePosition before anything is drawn; the AVC4000 check
        ' below hides the velocity-units picker and its label for that model only.
        Me.Location = GetRelativePosition()

        If DeviceType = "AVC4000" Then
            Label3.Visible = False
            CmboVelUnits.Visible = False
        Else
            Label3.Visible = True
            CmboVelUnits.Visible = True
        End If
       
        ' Loading ends with a full refresh, so the form opens with no highlights and both update
        ' buttons hidden.
        RefreshScreenData()
    End Sub

    ''' <summary>
    ''' Reloads every control from the globals and resets all highlights and both update buttons.
    ''' Setting SelectedIndex and CheckState here raises the velocity-units and relinquish change
    ''' handlers, which turn controls yellow and may show the buttons. The color resets and button
    ''' hiding at the end must therefore stay after every assignment.
    ''' </summary>
    Friend Sub RefreshScreenData()
     

        ' The name and description fields are shown and filled only when the firmware level value
        ' is at least 9,000,000,000; otherwise all four controls are hidden and keep their old
        ' text.
        If Val(FirmwareLevelTest) >= 9000000000.0# Then
            lblbacDevObjName.Visible = True
            lblbacDevObjDescription.Visible = True
            txtbacDevObjName.Visible = True
            txtbacDevObjDescription.Visible = True

            txtbacDevObjName.Text = BACnetDeviceObjectName
            txtbacDevObjDescription.Text = BACnetDeviceObjectDescription
        Else

            lblbacDevObjName.Visible = False
            lblbacDevObjDescription.Visible = False
            txtbacDevObjName.Visible = False
            txtbacDevObjDescription.Visible = False
        End If

        txtBACnetDefaultSetpoint.Enabled = True


        ' Firmware with a major version below 1.5 hides and disables the device-instance box; its
        ' text is still filled below either way.
        If FWVersionMajor < 1.5 Then
            txtbacDevId.Visible = False
            Label2.Visible = False
            txtbacDevId.Enabled = False
        Else
            txtbacDevId.Visible = True
            Label2.Visible = True
            txtbacDevId.Enabled = True
        End If

        txtbacDevId.Text = BACnetDeviceId
        CmboUnits.SelectedIndex = Val(AVC5_BacNetVolUnits)
        CmboVelUnits.SelectedIndex = Val(AVC5_BacNetVelUnits)

        txtBACnetMACAddress.Text = macAddress

        Dim greatestCommonMultiplier As Double

        ' Speeds are matched as multiples of 9600 to a combo index. For example, 19200 gives 2,
        ' which selects index 1, and 115200 gives 12, which selects index 4. A speed of zero maps
        ' to index 5. Any other ratio leaves the index unchanged.
        greatestCommonMultiplier = BACnetSpeed / 9600


        If greatestCommonMultiplier = 0.0# Then
            cmboBacBaud.SelectedIndex = 5
        ElseIf greatestCommonMultiplier = 1.0# Then
            cmboBacBaud.SelectedIndex = 0
        ElseIf greatestCommonMultiplier = 2.0# Then
            cmboBacBaud.SelectedIndex = 1
        ElseIf greatestCommonMultiplier = 4.0# Then
            cmboBacBaud.SelectedIndex = 2
        ElseIf greatestCommonMultiplier = 8.0# Then
            cmboBacBaud.SelectedIndex = 3
        ElseIf greatestCommonMultiplier = 12.0# Then
            cmboBacBaud.SelectedIndex = 4
        End If

        ' After the index mapping, the combo also tries to select the item equal to the raw speed
        ' value.
        cmboBacBaud.SelectedItem = BACnetSpeed

        ' A stored priority below 1 means relinquished, and its magnitude is the priority level.
        ' For example, -8 selects index 7 (priority 8) and ticks Relinquish. A positive 8 selects
        ' the same index with Relinquish cleared.
        If AVC5_flPid_BacPrioLvl < 1.0# Then
            cmboActuatorDefaultPriority.SelectedIndex = (AVC5_flPid_BacPrioLvl * -1) - 1
            lblStatus.Text = "Current Status: Relinquished"
            txtRelinquish.CheckState = CheckState.Checked
            lblStatus.ForeColor = Color.Red
            lblPriorityReleased.Visible = True
        Else
            cmboActuatorDefaultPriority.SelectedIndex = AVC5_flPid_BacPrioLvl - 1
            lblStatus.Text = "Current Status: Active"
            txtRelinquish.CheckState = CheckState.Unchecked
            lblStatus.ForeColor = Color.Black
            lblPriorityReleased.Visible = False
        End If


        ' The default setpoint is shown rounded to a whole number by the "0" format.
        txtBACnetDefaultSetpoint.Text = Format(Val(AVC5_flSafeSet_bacNETDefaultStpt), "0")


        txtBACnetDefaultSetpoint.BackColor = Color.White
        cmboBacBaud.BackColor = Color.White
        cmboActuatorDefaultPriority.BackColor = Color.White
        CmboUnits.BackColor = Color.White
        CmboVelUnits.BackColor = Color.White
        cmboBacBaud.BackColor = Color.White
        txtRelinquish.BackColor = Color.White
        txtbacDevId.BackColor = Color.White
        txtbacDevObjName.BackColor = Color.White
        txtbacDevObjDescription.BackColor = Color.White
        txtBACnetMACAddress.BackColor = Color.White

        cmdUpdateController.Visible = False
        cmdUpdateScreen.Visible = False
    End Sub

    ''' <summary>
    ''' The same pattern is used by every edit handler below: highlight the control, then show
    ''' Update Controller unless both debug checkboxes on frmCommunications are ticked. Update
    ''' Screen appears whenever a device is available.
    ''' </summary>
    Private Sub CmboUnits_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmboUnits.SelectionChangeCommitted
        CmboUnits.BackColor = Color.Yellow
        If DeviceAvailable = True Then

            If Not (frmCommunications.chkDebugMode.Checked And frmCommunications.chkDebugModeV.Checked) Then cmdUpdateController.Visible = True
            cmdUpdateScreen.Visible = True
        Else
            cmdUpdateController.Visible = False
        End If
    End Sub

    Private Sub cmboBacBaud_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmboBacBaud.SelectionChangeCommitted
        cmboBacBaud.BackColor = Color.Yellow
        If DeviceAvailable = True Then
            If Not (frmCommunications.chkDebugMode.Checked And frmCommunications.chkDebugModeV.Checked) Then cmdUpdateController.Visible = True
            cmdUpdateScreen.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Controller data requests and autopolling are switched off only while the writes run. Their
    ''' earlier values are then restored, so the settings the user had before the click are kept.
    ''' </summary>
    Private Sub cmdUpdateController_Click(sender As Object, e As EventArgs) Handles cmdUpdateController.Click


        Dim savedDisableRequests As Boolean = DisableControllerDataRequests
        Dim savedAutopoll As Boolean = AutopollEnable


        DisableControllerDataRequests = True
        AutopollEnable = False

        UpdateController()

        DisableControllerDataRequests = savedDisableRequests
        AutopollEnable = savedAutopoll

        If My.Settings.CloseWindowAfterUpdate Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Each write is preceded by loading the shared v1–v7 slots and followed by WaitTicker(10). The
    ''' order matters, because the slots are reused by the next write.
    ''' </summary>
    Private Sub UpdateController()

        ' The instance number is written only if its text differs from the stored value and the
        ' user confirms with OK. On OK the identification form's label is also updated to the new
        ' number.
        If txtbacDevId.Text <> BACnetDeviceId Then
            Dim newDeviceId As String = txtbacDevId.Text
            Dim response As Object
            response = openMessageForm("Please Confirm:" & vbNewLine & vbNewLine & "The BACnet Device Object Instance Number will be changed from " & CStr(BACnetDeviceId) & " to " _
                & txtbacDevId.Text & vbNewLine & vbNewLine & "WARNING: This will increment the BACnet Database Version Number" & vbNewLine & vbNewLine, PublicMessageOptions.OKCANCEL, "Warning")
            If response = vbOK Then
                v1 = newDeviceId
                Write_bacDevId()
                WaitTicker(10)
                frmAVC_Identification.lblbacDevId.Text = newDeviceId
            End If
        End If

       
        ' The MAC address is written on every update, whether or not it was edited.
        v1 = txtBACnetMACAddress.Text
        Write_macAddr()
        WaitTicker(10)

      
        ' Only the two BACnet unit indexes come from this form. The display units and display mode
        ' are passed through from their current globals so that those fields keep their values.
        v1 = CmboUnits.SelectedIndex
        v2 = CmboVelUnits.SelectedIndex
        v3 = AVC5_DisplayVolUnits
        v4 = AVC5_DisplayVelUnits
        v5 = AVC5_FhDisplayMode

        Write_AVC5_flUnits()
        WaitTicker(10)

        Write_flUnits()
        WaitTicker(10)

        ' Baud text, object name and description are staged together for Write_bacBaud.
        v1 = cmboBacBaud.Text
        v2 = txtbacDevObjName.Text
        v3 = txtbacDevObjDescription.Text

        Write_bacBaud()
        WaitTicker(10)

        Dim priorityLevel As Integer

        ' This is the reverse of the load mapping. Index 7 becomes priority 8, and a ticked
        ' Relinquish sends -8.
        priorityLevel = cmboActuatorDefaultPriority.SelectedIndex + 1

        If txtRelinquish.CheckState = CheckState.Checked Then
            priorityLevel = priorityLevel * -1
        End If

        ' The PID write needs every PID field, so the current P, I, D, action, deadband and
        ' minimum flow are resent unchanged and only the priority slot carries the form's value.
        v1 = AVC5_flPid_P
        v2 = AVC5_flPid_I
        v3 = AVC5_flPid_D
        v4 = AVC5_flPid_Action
        v5 = AVC5_flPid_DeadBand
        v6 = priorityLevel
        v7 = AVC5_flPid_MinFlow

        Write_AVC5_flPid()
        WaitTicker(10)

        v1 = Val(txtBACnetDefaultSetpoint.Text)

        Write_AVC5_flSafeSet()
        WaitTicker(10)

        ' Refreshing reloads from the globals and hides both update buttons.
        RefreshScreenData()
    End Sub

    Private Sub cmboActuatorDefaultPriority_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmboActuatorDefaultPriority.SelectionChangeCommitted
        ' Priority 6 (index 5) is not accepted. Choosing it restores the stored priority and
        ' status text and clears the highlight. Update Controller is hidden only if the baud and
        ' volume-unit combos are also unhighlighted.
        If cmboActuatorDefaultPriority.SelectedIndex + 1 <> 6 Then
            cmboActuatorDefaultPriority.BackColor = Color.Yellow
            If DeviceAvailable = True Then
                If Not (frmCommunications.chkDebugMode.Checked And frmCommunications.chkDebugModeV.Checked) Then cmdUpdateController.Visible = True
                cmdUpdateScreen.Visible = True
            Else
                cmdUpdateController.Visible = False
            End If
        Else

            If AVC5_flPid_BacPrioLvl < 1.0# Then
                cmboActuatorDefaultPriority.SelectedIndex = (AVC5_flPid_BacPrioLvl * -1) - 1
                lblStatus.Text = "Current Status: Relinquished"
            Else
                cmboActuatorDefaultPriority.SelectedIndex = AVC5_flPid_BacPrioLvl - 1
                lblStatus.Text = "Current Status: Active"
            End If

            If cmboBacBaud.BackColor = Color.White And CmboUnits.BackColor = Color.White Then cmdUpdateController.Visible = False
            cmboActuatorDefaultPriority.BackColor = Color.White

        End If
    End Sub

    Private Sub txtRelinquish_CheckStateChanged(sender As Object, e As EventArgs) Handles txtRelinquish.CheckStateChanged
        txtRelinquish.BackColor = Color.Yellow
        If DeviceAvailable = True Then
            If Not (frmCommunications.chkDebugMode.Checked And frmCommunications.chkDebugModeV.Checked) Then cmdUpdateController.Visible = True
            cmdUpdateScreen.Visible = True
        Else
            cmdUpdateController.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Filtering is done by CheckForNumericKey; the text copy is not used further.
    ''' </summary>
    Private Sub txtbacDevId_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtbacDevId.KeyPress
        Dim tempstr As String
        tempstr = txtbacDevId.Text
        CheckForNumericKey(e)
    End Sub

    Private Sub txtbacDevId_KeyUp(sender As Object, e As KeyEventArgs) Handles txtbacDevId.KeyUp
        ' The highlight and buttons appear only when the value lies strictly between 0 and
        ' 4194303, so 1 through 4194302. Out-of-range text changes nothing here.
        If (Val(txtbacDevId.Text) > 0) And (Val(txtbacDevId.Text) < 4194303) Then
            txtbacDevId.BackColor = Color.Yellow
            If DeviceAvailable = True Then
                If Not (frmCommunications.chkDebugMode.Checked And frmCommunications.chkDebugModeV.Checked) Then cmdUpdateController.Visible = True
                cmdUpdateScreen.Visible = True
            Else
                cmdUpdateController.Visible = False
            End If
        End If
    End Sub


    Private Sub txtbacDevId_MouseUp(sender As Object, e As MouseEventArgs) Handles txtbacDevId.MouseUp
        ' A click with no selection selects the whole instance number so it can be retyped.
        If txtbacDevId.SelectionLength = 0 Then txtbacDevId.SelectAll()
    End Sub

    Private Sub CmboVelUnits_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmboVelUnits.SelectedIndexChanged

        CmboVelUnits.BackColor = Color.Yellow
        If DeviceAvailable = True Then
            If Not (frmCommunications.chkDebugMode.Checked And frmCommunications.chkDebugModeV.Checked) Then cmdUpdateController.Visible = True
            cmdUpdateScreen.Visible = True
        Else
            cmdUpdateController.Visible = False
        End If
    End Sub

    Private Sub txtBACnetDefaultSetpoint_KeyDown(sender As Object, e As KeyEventArgs) Handles txtBACnetDefaultSetpoint.KeyDown
        TestForSerialPort1Open(sender)
    End Sub


    Private Sub txtBACnetDefaultSetpoint_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtBACnetDefaultSetpoint.KeyPress
        CheckForNumericKey(e)
    End Sub

    ''' <summary>
    ''' sender is late-bound, so any control with a BackColor can be highlighted. Unlike most
    ''' handlers, this one does not hide Update Controller when no device is available.
    ''' </summary>
    Public Sub TestForSerialPort1Open(ByVal sender As Object)
        sender.BackColor = Color.Yellow
        If DeviceAvailable = True Then
            If Not (frmCommunications.chkDebugMode.Checked And frmCommunications.chkDebugModeV.Checked) Then cmdUpdateController.Visible = True
            cmdUpdateScreen.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Enter (13), Backspace (8) and characters IsNumeric accepts pass through. Any other key beeps
    ''' and is marked handled, so it never reaches the text box.
    ''' </summary>
    Friend Sub CheckForNumericKey(ByVal e As Object)
        If (Asc(e.KeyChar) <> 13) And (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            Beep()
            e.Handled = True
        End If
    End Sub


    Private Sub txtbacDevObjName_KeyDown(sender As Object, e As KeyEventArgs) Handles txtbacDevObjName.KeyDown
        TestForSerialPort1Open(sender)

    End Sub

    Private Sub txtbacDevObjName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtbacDevObjName.KeyPress
        CheckForCommaKey(e)
    End Sub

    Private Sub txtbacDevObjDescription_KeyDown(sender As Object, e As KeyEventArgs) Handles txtbacDevObjDescription.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txtbacDevObjDescription_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtbacDevObjDescription.KeyPress
        CheckForCommaKey(e)
    End Sub

    ''' <summary>
    ''' Commas are blocked in the object name and description by marking the key handled, with a
    ''' beep.
    ''' </summary>
    Friend Sub CheckForCommaKey(ByVal e As Object)
        If e.KeyChar = "," Then
            Beep()
            e.Handled = True
        End If
    End Sub

    Private Sub txtBACnetMACAddress_KeyDown(sender As Object, e As KeyEventArgs) Handles txtBACnetMACAddress.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txtBACnetMACAddress_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBACnetMACAddress.KeyPress
        CheckForNumericKey(e)

    End Sub

    Private Sub txtBACnetMACAddress_KeyUp(sender As Object, e As KeyEventArgs) Handles txtBACnetMACAddress.KeyUp
        ' The MAC address is highlighted only for values 1 through 127; zero or 128 and above
        ' leave the control unchanged.
        If (Val(txtBACnetMACAddress.Text) > 0) And (Val(txtBACnetMACAddress.Text) < 128) Then
            txtBACnetMACAddress.BackColor = Color.Yellow
            If DeviceAvailable = True Then
                If Not (frmCommunications.chkDebugMode.Checked And frmCommunications.chkDebugModeV.Checked) Then cmdUpdateController.Visible = True
                cmdUpdateScreen.Visible = True
            Else
                cmdUpdateController.Visible = False
            End If
        End If
    End Sub


    Private Sub txtBACnetMACAddress_TextChanged(sender As Object, e As EventArgs) Handles txtBACnetMACAddress.TextChanged

    End Sub

    Private Sub txtbacDevObjName_TextChanged(sender As Object, e As EventArgs) Handles txtbacDevObjName.TextChanged

    End Sub

    ''' <summary>
    ''' Reloads the stored values, discarding unsent edits, then hides both buttons.
    ''' </summary>
    Private Sub cmdUpdateScreen_Click(sender As Object, e As EventArgs) Handles cmdUpdateScreen.Click
        RefreshScreenData()
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False
    End Sub

    Private Sub cmboBacBaud_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmboBacBaud.SelectedIndexChanged

    End Sub

    Private Sub txtBACnetDefaultSetpoint_TextChanged(sender As Object, e As EventArgs) Handles txtBACnetDefaultSetpoint.TextChanged

    End Sub
End Class
