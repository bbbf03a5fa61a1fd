Option Explicit On

Public Class frmAVC_PIDControlInput

    ''' <summary>
    ''' One flag per editable field. Indices 0–3 and 5–7 are used, in the order offset, deadband, P,
    ''' I, upper limit, lower limit and minimum flow. False marks an edit that has not been sent,
    ''' and RefreshScreenData will not overwrite that field.
    ''' </summary>
    Private OkTc(10) As Boolean      'Text coloring flag
    ''' <summary>
    ''' Values 1–7 follow the same field order as the Select in the Activated handler. The click
    ''' handlers below set it, and it starts at 1 so the setpoint offset gets focus first.
    ''' </summary>
    Public PIDInputSelector As Integer = 1
    Private Sub frmAVC_PIDControlInput_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated     'The form has become active
        ' Any value outside 1–7 leaves focus where it was.
        Select Case PIDInputSelector
            Case 1
                txtSetpointOffset.Focus()
            Case 2
                txtControlDeadband.Focus()
            Case 3
                txtPidP.Focus()
            Case 4
                txtPidI.Focus()
            Case 5
                txtUpperLimit.Focus()
            Case 6
                txtLowerLimit.Focus()
            Case 7
                txtClosedValveMinCfmMinSetpoint.Focus()
        End Select
    End Sub

    ''' <summary>
    ''' Empty; no state is saved when focus leaves the form.
    ''' </summary>
    Private Sub frmPIDControlInput_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate    'Form has become deactive
    End Sub

    Private Sub frmPIDControlInput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load     'Form loading
        Dim A As Integer                                    'Generic counter
        Me.Location = GetRelativePosition()                 'Postrion the window near the main window

        ' All flags must be True before the first refresh, otherwise RefreshScreenData would skip
        ' those fields and leave them blank.
        For A = 0 To 10                                     'Make all fields normal text column
            OkTc(A) = True
        Next A

        RefreshScreenData()                                 'Load data into fields

        ' The buttons stay hidden until a KeyDown handler marks a field as edited.
        cmdUpdateScreen.Visible = False                     'Make buttons invisible
        cmdUpdateController.Visible = False
    End Sub

    Private Sub cmdUpdateController_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateController.Click      'Send data to controller
        Dim DisableTempflag As Boolean                                      'Temp variables
        Dim AutoPollTemp As Boolean
        Dim A As Integer                                                    'Generic counter

        'Save temp flags
        DisableTempflag = DisableControllerDataRequests                     'Save triggering variables
        AutoPollTemp = AutopollEnable
        DisableControllerDataRequests = True                                'Disable triggering
        AutopollEnable = False
        'AVC prjSetCfmBias, unit set to Counts and Value set to bias
        v1 = ConvertUiUnitsToCfm(txtSetpointOffset.Text)
        'Send the cfm bias to the controller
        Write_AVC5_cfmBiasSet()
        WaitTicker(10)

        'Make sure we have a valid value
        If Val(txtControlDeadband.Text) > MaxFlowControlDeadband Then txtControlDeadband.Text = MaxFlowControlDeadband
        If Val(txtControlDeadband.Text) < 0 Then txtControlDeadband.Text = 0

        'ENH control deadband is a percent in the controller, convert from insight to controller percent
        v1 = Trim(Str(Val(txtPidP.Text) / 100))
        v2 = Trim(Str(Val(txtPidI.Text) / 10000))
        ' D has no scaling and no edit tracking on this form; its textbox text is passed as it is.
        v3 = txtPidD.Text
        ' Action and BACnet priority are not editable here; their cached values are sent back
        ' unchanged so the write carries every parameter.
        v4 = AVC5_flPid_Action
        ' Same percent scaling as the gains: a deadband of 5 is sent as 0.05.
        v5 = Trim(Str(Val(txtControlDeadband.Text) / 100))
        v6 = AVC5_flPid_BacPrioLvl
        ' The minimum flow is converted from display units to cfm, the same as the offset.
        v7 = ConvertUiUnitsToCfm(txtClosedValveMinCfmMinSetpoint.Text)
        Write_AVC5_flPid()
        WaitTicker(10)

        ' Limits are sent as the raw text the Validating handlers left in the fields, with no unit
        ' conversion.
        v1 = txtLowerLimit.Text
        v2 = txtUpperLimit.Text

        'these vars are not changed here but needed to send all parameters
        v3 = AVC5_actLimit_ActuatorDeviationFaultPercent
        v4 = AVC5_actLimit_ActuatorFaultInDelay

        Write_AVC5_actLimit()
        WaitTicker(10)


        ' Set after all three writes; nothing on this form clears it.
        NeedToCommitToFlash = True

        cmdUpdateController.Visible = False
        cmdUpdateScreen.Visible = False

        ' Every field now matches what was sent, so the edit flags are cleared, and the next
        ' refresh reloads all fields.
        For A = 0 To 10                                             'Make all inputs normal text color
            OkTc(A) = True
        Next A

        txtSetpointOffset.BackColor = Color.White
        txtControlDeadband.BackColor = Color.White
        txtPidP.BackColor = Color.White
        txtPidI.BackColor = Color.White

        txtUpperLimit.BackColor = Color.White
        txtLowerLimit.BackColor = Color.White
        txtClosedValveMinCfmMinSetpoint.BackColor = Color.White

        ' Restored before the optional Close, so polling state is back to normal even when the
        ' window goes away.
        DisableControllerDataRequests = DisableTempflag             'Restore triggering data
        AutopollEnable = AutoPollTemp

        If My.Settings.CloseWindowAfterUpdate = True Then
            Close()
        End If
    End Sub

    ''' <summary>
    ''' Any key, including navigation keys, counts as an edit. The field is marked yellow and its
    ''' flag is cleared even with no device, but the buttons only appear when DeviceAvailable is
    ''' True.
    ''' </summary>
    Private Sub txtSetpointOffset_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSetpointOffset.KeyDown ' Field has changed

        OkTc(0) = False
        txtSetpointOffset.BackColor = Color.Yellow
        If DeviceAvailable Then
            ' Update Controller stays hidden only when both debug checkboxes on the communications
            ' form are checked; Update Screen is shown in either case.
            If Not (frmCommunications.chkDebugMode.Checked And frmCommunications.chkDebugModeV.Checked) Then cmdUpdateController.Visible = True
            cmdUpdateScreen.Visible = True
        End If


    End Sub

    ''' <summary>
    ''' Same pattern as the setpoint offset, using flag 1.
    ''' </summary>
    Private Sub txtControlDeadband_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtControlDeadband.KeyDown ' Field has changed

        OkTc(1) = False
        txtControlDeadband.BackColor = Color.Yellow
        If DeviceAvailable Then
            cmdUpdateScreen.Visible = True
            If Not (frmCommunications.chkDebugMode.Checked And frmCommunications.chkDebugModeV.Checked) Then cmdUpdateController.Visible = True
        End If



    End Sub

    ''' <summary>
    ''' Same pattern, using flag 2.
    ''' </summary>
    Private Sub txtPidP_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPidP.KeyDown    ' Field has changed

        OkTc(2) = False
        txtPidP.BackColor = Color.Yellow
        If DeviceAvailable Then
            cmdUpdateScreen.Visible = True
            If Not (frmCommunications.chkDebugMode.Checked And frmCommunications.chkDebugModeV.Checked) Then cmdUpdateController.Visible = True
        End If


    End Sub

    ''' <summary>
    ''' Same pattern, using flag 3.
    ''' </summary>
    Private Sub txtPidI_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPidI.KeyDown       ' Field has changed

        OkTc(3) = False
        txtPidI.BackColor = Color.Yellow
        If DeviceAvailable Then
            cmdUpdateScreen.Visible = True
            If Not (frmCommunications.chkDebugMode.Checked And frmCommunications.chkDebugModeV.Checked) Then cmdUpdateController.Visible = True
        End If


    End Sub

    ''' <summary>
    ''' Same pattern, using flag 5.
    ''' </summary>
    Private Sub txtUpperLimit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUpperLimit.KeyDown ' Field has changed

        OkTc(5) = False
        txtUpperLimit.BackColor = Color.Yellow
        If DeviceAvailable Then
            cmdUpdateScreen.Visible = True
            If Not (frmCommunications.chkDebugMode.Checked And frmCommunications.chkDebugModeV.Checked) Then cmdUpdateController.Visible = True
        End If


    End Sub

    ''' <summary>
    ''' Same pattern, using flag 6.
    ''' </summary>
    Private Sub txtLowerLimit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLowerLimit.KeyDown   ' Field has changed

        OkTc(6) = False
        txtLowerLimit.BackColor = Color.Yellow
        If DeviceAvailable Then
            cmdUpdateScreen.Visible = True
            If Not (frmCommunications.chkDebugMode.Checked And frmCommunications.chkDebugModeV.Checked) Then cmdUpdateController.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Discards unsent edits: setting every flag True lets the refresh reload each field from the
    ''' cached controller values.
    ''' </summary>
    Private Sub cmdUpdateScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateScreen.Click   'Reset Screen data
        Dim A As Integer                                            'Generic counter

        For A = 0 To 10
            OkTc(A) = True
        Next A

        RefreshScreenData()
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False
    End Sub

    ''' <summary>
    ''' Friend, so other forms can call it to push newly polled values onto this screen. Only fields
    ''' whose OkTc flag is True are rewritten.
    ''' </summary>
    Friend Sub RefreshScreenData()                          'Refresh Screen data

        Try

            Label8.Text = UiUnitsText
            Label15.Text = UiUnitsText
            ' Modes 4 and 3 lock the offset field. When a device is available and flag 0 is True,
            ' the White set below replaces this Silver.
            If AVC5_avSet1_Mode = 4 Then
                txtSetpointOffset.Enabled = False
                txtSetpointOffset.ReadOnly = True
                txtSetpointOffset.BackColor = Color.Silver
            ElseIf AVC5_avSet1_Mode = 3 Then
                txtSetpointOffset.Enabled = False
                txtSetpointOffset.ReadOnly = True
                txtSetpointOffset.BackColor = Color.Silver
            Else
                ' This runs before the per-field checks, so an edited offset field loses its
                ' yellow on any refresh while its flag stays False.
                txtSetpointOffset.Enabled = True
                txtSetpointOffset.ReadOnly = False
                txtSetpointOffset.BackColor = System.Drawing.Color.WhiteSmoke
            End If
            ' With no device, the fields keep their previous text.
            If DeviceAvailable Then

                If OkTc(0) Then                                             'Load data into fields
                    'AVC5 Setpoint Offset value is stored as counts with applied unit as result
                    'we want to display cfm -> convert back cfm to counts instead of reading the counts through comms
                    txtSetpointOffset.Text = ConvertCfmToUiUnits(AVC5_cfmBiasSetValue)
                    txtSetpointOffset.BackColor = Color.White
                End If
                If OkTc(1) Then
                    'ENH control deadband is a percent in the controller, convert to insight percent
                    txtControlDeadband.Text = Trim(Str(Val(AVC5_flPid_DeadBand) * 100))
                    txtControlDeadband.BackColor = Color.White
                End If
                If OkTc(2) Then

                ' The stored gain is scaled by 100, and by 10000 for I, to undo the division done
                ' on write; for example, 1.5 is shown as 150.
                txtPidP.Text = Trim(Str(Format(Val(AVC5_flPid_P) * 100, "#.00")))
                
                    txtPidP.BackColor = Color.White
                End If
                If OkTc(3) Then
                txtPidI.Text = Trim(Str(Format(Val(AVC5_flPid_I) * 10000, "#.00")))
                    txtPidI.BackColor = Color.White
                End If

                If OkTc(5) Then
                    ' Int drops the fraction, so a stored 37.8 is shown as 37.
                    txtUpperLimit.Text = Int(AVC5_actLimit_hi)
                    txtUpperLimit.BackColor = Color.White
                End If
                If OkTc(6) Then
                    txtLowerLimit.Text = Int(AVC5_actLimit_lo)
                    txtLowerLimit.BackColor = Color.White
                End If

                If OkTc(7) Then
                    ' Closed Valve Min Cfm Min Setpoint
                    txtClosedValveMinCfmMinSetpoint.Text = ConvertCfmToUiUnits(AVC5_flPid_MinFlow)
                    txtClosedValveMinCfmMinSetpoint.BackColor = Color.White
                End If


            End If


        Catch e As Exception                                            'Error trapping
            ' Only this specific device error closes the port and the communications form, after
            ' telling the user to restart. Other errors are silent unless DebugModeFlag is set.
            If InStr(e.Message, "A device attached to the system") Then
                CloseCommPort()
                MsgBox(e.Message)
                MsgBox("The Insight Program Must Be Restarted", MsgBoxStyle.Critical)
                frmCommunications.Close()
            End If
            ' Independent of the check above, so in debug mode a device error produces all four
            ' message boxes.
            If DebugModeFlag Then
                MsgBox(e.Message)
                MsgBox(e.StackTrace)
            End If
        End Try

    End Sub
    ''' <summary>
    ''' Uses Click, while the other fields use MouseClick; either way the field gets focus back on
    ''' reactivation.
    ''' </summary>
    Private Sub txtClosedValveMinCfmMinSetpoint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClosedValveMinCfmMinSetpoint.Click
        PIDInputSelector = 7
    End Sub

    ''' <summary>
    ''' Uses flag 7 and otherwise follows the same pattern as the other KeyDown handlers.
    ''' </summary>
    Private Sub txtClosedValveMinCfmMinSetpoint_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClosedValveMinCfmMinSetpoint.KeyDown
        'ENH Closed Valve Min Cfm Min Setpoint

        OkTc(7) = False
        txtClosedValveMinCfmMinSetpoint.BackColor = Color.Yellow
        If DeviceAvailable Then
            cmdUpdateScreen.Visible = True
            If Not (frmCommunications.chkDebugMode.Checked And frmCommunications.chkDebugModeV.Checked) Then cmdUpdateController.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Lets through Enter (13), Backspace (8) and characters IsNumeric accepts. A lone decimal
    ''' point fails IsNumeric, so only whole numbers can be typed; pasted text does not pass through
    ''' this check.
    ''' </summary>
    Private Sub txtControlDeadband_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtControlDeadband.KeyPress          'Input checking and menu control
        If (Asc(e.KeyChar) <> 13) And (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            Beep()
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Also allows the minus sign (45), because the offset may be negative; the other fields reject
    ''' it.
    ''' </summary>
    Private Sub txtSetpointOffset_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSetpointOffset.KeyPress   'Input checking and menu control
        If (Asc(e.KeyChar) <> 13) And (Asc(e.KeyChar) <> 8) And (Asc(e.KeyChar) <> 45) AndAlso Not IsNumeric(e.KeyChar) Then
            Beep()
            e.Handled = True
        End If
    End Sub

    Private Sub txtPidP_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPidP.KeyPress            'Input checking and menu control
        If (Asc(e.KeyChar) <> 13) And (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            Beep()
            e.Handled = True
        End If
    End Sub

    Private Sub txtPidI_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPidI.KeyPress        'Input checking and menu control
        If (Asc(e.KeyChar) <> 13) And (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            Beep()
            e.Handled = True
        End If
    End Sub
    Private Sub txtUpperLimit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUpperLimit.KeyPress    'Input checking and menu control
        If (Asc(e.KeyChar) <> 13) And (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            Beep()
            e.Handled = True
        End If
    End Sub

    Private Sub txtLowerLimit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLowerLimit.KeyPress    'Input checking and menu control
        If (Asc(e.KeyChar) <> 13) And (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            Beep()
            e.Handled = True
        End If
    End Sub


    Private Sub txtClosedValveMinCfmMinSetpoint_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtClosedValveMinCfmMinSetpoint.KeyPress    'Input checking and menu control
        If (Asc(e.KeyChar) <> 13) And (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            Beep()
            e.Handled = True
        End If
    End Sub

    Private Sub txtLowerLimit_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtLowerLimit.MouseClick       'Field selection
        PIDInputSelector = 6
    End Sub

    ''' <summary>
    ''' Runs when focus leaves the field. A lower limit at or above the upper limit becomes the
    ''' upper limit minus 1; for example, lower 80 with upper 60 gives 59. The zero floor sits in
    ''' the ElseIf, so an upper limit of 0 leaves the lower limit at -1.
    ''' </summary>
    Private Sub txtLowerLimit_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtLowerLimit.Validating     'Input value conditioning
        ' These corrections set Text directly without raising KeyDown, so a correction alone does
        ' not mark the field yellow.
        If Val(txtLowerLimit.Text) >= Val(txtUpperLimit.Text) Then
            txtLowerLimit.Text = Val(txtUpperLimit.Text) - 1
        ElseIf Val(txtLowerLimit.Text) <= 0 Then
            txtLowerLimit.Text = 0
        End If
    End Sub

    Private Sub txtUpperLimit_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtUpperLimit.MouseClick         'Field SElection
        PIDInputSelector = 5
    End Sub

    ''' <summary>
    ''' An upper limit at or below the lower limit becomes the lower limit plus 1; for example,
    ''' upper 10 with lower 20 gives 21. The cap of 100 applies only in the ElseIf, so a lower limit
    ''' of 100 pushes the upper limit to 101.
    ''' </summary>
    Private Sub txtUpperLimit_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtUpperLimit.Validating      'Inputy value conditioning
        If Val(txtUpperLimit.Text) <= Val(txtLowerLimit.Text) Then
            txtUpperLimit.Text = Val(txtLowerLimit.Text) + 1
        ElseIf Val(txtUpperLimit.Text) >= 100 Then
            txtUpperLimit.Text = 100
        End If

    End Sub

    Private Sub txtPidI_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtPidI.MouseClick      'Field selection
        PIDInputSelector = 4
    End Sub

    ''' <summary>
    ''' No work; edits are tracked through KeyDown and OkTc instead.
    ''' </summary>
    Private Sub txtPidI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPidI.TextChanged

    End Sub

    Private Sub txtSetpointOffset_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtSetpointOffset.MouseClick   'Field Selection
        PIDInputSelector = 1
    End Sub

    Private Sub txtControlDeadband_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtControlDeadband.MouseClick     'Field Selection
        PIDInputSelector = 2
    End Sub

    Private Sub txtPidP_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtPidP.MouseClick      'Field Selection
        PIDInputSelector = 3
    End Sub

    ''' <summary>
    ''' No work; see the KeyDown handler for this field.
    ''' </summary>
    Private Sub txtClosedValveMinCfmMinSetpoint_TextChanged(sender As Object, e As EventArgs) Handles txtClosedValveMinCfmMinSetpoint.TextChanged

    End Sub

    ''' <summary>
    ''' No work; see the KeyDown handler for this field.
    ''' </summary>
    Private Sub txtSetpointOffset_TextChanged(sender As Object, e As EventArgs) Handles txtSetpointOffset.TextChanged

    End Sub
End Class
