''' <summary>
''' Lets the user view and edit the controller's flow alarm, setpoint deviation alarm, actuator
''' fault and re-beep settings. RefreshScreenData fills the controls from the shared AVC5_ values
''' and clears every yellow edit highlight. It runs on load, on each activation and after every
''' write, so unsent edits are overwritten whenever it runs. Key and check events call ShowUpdate or
''' paint controls yellow, and they reveal the Update Screen and Update Controller buttons.
''' UpdateControllerAlarms reads the controls, places values into v1 through v7, calls the matching
''' Write_ routine for each alarm group with a pause after each, then refreshes the screen.
''' KeyPress, TextChanged and LostFocus handlers restrict typed characters and clamp values to fixed
''' ranges.
''' </summary>
Public Class frmAVC_Alarms

#Region "Control Window Events"

    ''' <summary>
    ''' Saves DisableControllerDataRequests and AutopollEnable, forces them to True and False for
    ''' the whole write sequence, then puts back their earlier values. When the NoAVC5000 compile
    ''' constant is defined, nothing is sent.
    ''' </summary>
    Private Sub cmdUpdateController_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateController.Click
        Dim DisableControllerDataRequestsSaved, AutopollEnabledSaved As Boolean
#If NoAVC5000 Then
#Else
        DisableControllerDataRequestsSaved = DisableControllerDataRequests
        AutopollEnabledSaved = AutopollEnable
        DisableControllerDataRequests = True
        AutopollEnable = False

        UpdateControllerAlarms()

        DisableControllerDataRequests = DisableControllerDataRequestsSaved
        AutopollEnable = AutopollEnabledSaved
#End If
        ' This is set after the write attempt whether or not a device was available, and also when
        ' NoAVC5000 skipped the write entirely.
        NeedToCommitToFlash = True
        If My.Settings.CloseWindowAfterUpdate Then Me.Close()
    End Sub

#End Region

    ''' <summary>
    ''' Sends the edited settings in a fixed sequence. The flow alarm is always sent, actuator
    ''' limits only when their group box is visible, the re-beep set only above the firmware-level
    ''' threshold, and the deviation alarm only when FWVersionMajor exceeds 3. With no device
    ''' available nothing is written and AutopollEnable is cleared. In both cases the highlights are
    ''' cleared and the screen is re-read.
    ''' </summary>
    Private Sub UpdateControllerAlarms()
        Dim FlowAlarmInDelay, FlowAlarmOutDelay As Integer
        Dim CfmPolarity As String
        Dim Lo, Hi, Ideadband, Odeadband As Integer
        If DeviceAvailable = True Then
            ' Polarity index 0 sends "0", and any other index, including -1 when nothing is
            ' selected, sends "1". The same string goes to both the flow alarm and the deviation
            ' alarm.
            If cmboFlowAlarmPolarity.SelectedIndex = 0 Then
                CfmPolarity = "0"
            Else
                CfmPolarity = "1"
            End If

            ' Index 0 is the case RefreshScreenData shows when neither alarm is on. Choosing it
            ' unchecks both alarms, so the CheckState values sent below are 0. Unchecking fires
            ' their CheckedChanged handlers, which paint them yellow and disable their group
            ' boxes; the resets further down clear the colour.
            If cmboAlarmSelect.SelectedIndex = 0 Then
                chkFlowAlarmActive.CheckState = CheckState.Unchecked
                chkSetpointDeviationAlarmActive.CheckState = CheckState.Unchecked
            End If

            ' Val returns a Double that is rounded on assignment to Integer, half to even, so
            ' "12.5" becomes 12 and "13.5" becomes 14. Non-numeric text gives 0.
            FlowAlarmInDelay = Val(txtFlowAlarmInDelay.Text) * 1
            FlowAlarmOutDelay = Val(txtFlowAlarmOutDelay.Text) * 1
            ' Str puts a leading space before non-negative numbers, so an out-delay of 30 is
            ' placed as " 30". The out-delay goes into v1 and the in-delay into v2, the same order
            ' the deviation alarm uses below.
            v1 = Str(FlowAlarmOutDelay)
            v2 = Str(FlowAlarmInDelay)
            ' Thresholds are converted from the displayed units before sending; RefreshScreenData
            ' converts the stored values back with ConvertCfmToUiUnits.
            v3 = ConvertUiUnitsToCfm(txtFlowAlarmLowerThreshold.Text)
            v4 = ConvertUiUnitsToCfm(txtFlowAlarmUpperThreshold.Text)
            v5 = CfmPolarity
            ' CheckState converts to 0 for Unchecked and 1 for Checked.
            v6 = chkFlowAlarmActive.CheckState
            v7 = Nothing
            Write_AVC5_cfmAlrm()
            ' Each write is followed by WaitTicker and a sleep of SleepX milliseconds before the
            ' next group is written.
            WaitTicker(10)
            System.Threading.Thread.Sleep(SleepX)
            If gbActuatorFaultAlarmSettings.Visible = True Then
                ' Only the deviation percent and the in-delay come from the form; the two stored
                ' limits are sent back unchanged.
                v1 = AVC5_actLimit_lo
                v2 = AVC5_actLimit_hi
                v3 = txtActuatorFaultDev.Text
                v4 = txtActuatorFaultInDelay.Text
                Write_AVC5_actLimit()
                WaitTicker(10)
                System.Threading.Thread.Sleep(SleepX)
            End If
            ' The re-beep settings are written only when the firmware level reads above this
            ' threshold. The first three values are the stored ones, so only the two re-beep
            ' minute fields change. With the re-beep box unchecked, the expiry text is "0".
            If Val(FirmwareLevelTest) > 5000000045.0 Then
                v1 = AVC5_doSetValue
                v2 = AVC5_doSetMinVolHighFvDevPercent
                v3 = AVC5_doSetMinVolHighFvTimeout
                v4 = txtReBeepIntMins.Text
                v5 = txtReBeepExpMins.Text
                v6 = Nothing
                Write_AVC5_doSet()
                WaitTicker(10)
            End If
            If FWVersionMajor > 3.0 Then
                'get the set point deviation alarm values , if applicable firmware
                'api: avc5.devalrm=lo,hi
                Ideadband = (Val(txtDevAlarmPercentSetPoint.Text)) * 1
                ' Together with Ideadband, the single percent is sent as a symmetric band: 15
                ' gives v3 = -15 and v4 = 15. Val reads empty or non-numeric text, such as a
                ' lone minus, as 0.
                Odeadband = (Val(txtDevAlarmPercentSetPoint.Text)) * -1
                ' Lo holds the in-delay and Hi the out-delay. They go into v2 and v1 respectively,
                ' matching the flow alarm order above.
                Lo = Val(txtDevAlarmInDelay.Text) * 1
                Hi = Val(txtDevAlarmOutDelay.Text) * 1
                v1 = Str(Hi)
                v2 = Str(Lo)
                v3 = Odeadband
                v4 = Ideadband
                v5 = CfmPolarity
                v6 = chkSetpointDeviationAlarmActive.CheckState
                v7 = Nothing
                Write_AVC5_devAlrm()
                System.Threading.Thread.Sleep(SleepX)
            End If
        Else
            AutopollEnable = False
        End If
        ' The highlights and update buttons are reset before RefreshScreenData re-reads the
        ' values, whether or not a write took place.
        txtFlowAlarmInDelay.BackColor = Color.White
        txtFlowAlarmOutDelay.BackColor = Color.White
        txtFlowAlarmUpperThreshold.BackColor = Color.White
        txtFlowAlarmLowerThreshold.BackColor = Color.White
        chkFlowAlarmActive.BackColor = Color.Transparent
        cmboFlowAlarmPolarity.BackColor = Color.White
        cmboAlarmSelect.BackColor = Color.White
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False
        txtDevAlarmInDelay.BackColor = Color.White
        txtDevAlarmOutDelay.BackColor = Color.White
        txtDevAlarmPercentSetPoint.BackColor = Color.White
        chkSetpointDeviationAlarmActive.BackColor = Color.Transparent
        chkActuatorFaultAlarmEnable.BackColor = Color.Transparent
        txtActuatorFaultDev.BackColor = Color.White
        txtActuatorFaultInDelay.BackColor = Color.White
        RefreshScreenData()
    End Sub

    ''' <summary>
    ''' Copies the shared AVC5_ values into the controls. Setting check boxes and combo boxes fires
    ''' their change handlers, which highlight controls, show the update buttons and overwrite some
    ''' text boxes. The text assignments made after each check state change, and the block of resets
    ''' at the end, undo those side effects.
    ''' </summary>
    Friend Sub RefreshScreenData()
        If DeviceAvailable = True Then
            System.Threading.Thread.Sleep(SleepX)

            txtFlowAlarmStatus.Text = AVC5_cfmAlrmStatus

            ' Format with "0" shows the delay as a whole number, so a stored "12.6" appears as
            ' "13".
            txtFlowAlarmInDelay.Text = Format((Val(AVC5_cfmAlrmIndelay) / 1), "0")
            txtFlowAlarmOutDelay.Text = Format((Val(AVC5_cfmAlrmOutDelay) / 1), "0")
            txtFlowAlarmUpperThreshold.Text = ConvertCfmToUiUnits(AVC5_cfmAlrmUpperThreshold)
            Label11.Text = UiUnitsText
            txtFlowAlarmLowerThreshold.Text = ConvertCfmToUiUnits(AVC5_cfmAlrmLowerthreshold)
            Label10.Text = UiUnitsText
            ' Assigning a nonzero number makes Checked True. A change fires
            ' chkFlowAlarmActive_CheckedChanged, which enables or disables gbFlowAlarms to match
            ' and highlights the box until the resets at the end.
            chkFlowAlarmActive.Checked = Val(AVC5_cfmAlrmEnabled)
            ' A polarity that reads as the number zero (or an empty string) shows "Relay Not
            ' Energized". Any other number shows "Relay Energized".
            If Val(AVC5_cfmAlrmPolarity) <> 0 Then
                cmboFlowAlarmPolarity.SelectedIndex = 1
            Else
                cmboFlowAlarmPolarity.SelectedIndex = 0
            End If

            If FWVersionMajor > 3.0 Then
                txtDevAlarmInDelay.Text = Format((Val(AVC5_devAlrmIndelay) / 1), "0")
                txtDevAlarmOutDelay.Text = Format((Val(AVC5_devAlrmOutDelay) / 1), "0")
                ' Only the upper threshold is shown, as the single percent that
                ' UpdateControllerAlarms sends back as a symmetric band.
                txtDevAlarmPercentSetPoint.Text = AVC5_devAlrmUpperThreshold
                chkSetpointDeviationAlarmActive.Checked = Val(AVC5_devAlrmEnabled)
            End If
        Else
            AutopollEnable = False
        End If

        ' The combo shows Enabled when either alarm is on. Setting SelectedItem fires
        ' SelectedIndexChanged, which updates AVC_AlarmsEnabledStatus and the enabled state of
        ' pnlAlarmSettings. This block and those below run even without a device, showing whatever
        ' AVC5_ values are held.
        If AVC5_cfmAlrmEnabled > 0 Or AVC5_devAlrmEnabled > 0 Then
            cmboAlarmSelect.SelectedItem = "Enabled"

        Else
            cmboAlarmSelect.SelectedItem = "Disabled"

        End If

        txtActuatorFaultInDelay.Text = AVC5_actLimit_ActuatorFaultInDelay

        ' A deviation percent of 0 stands for a disabled actuator fault alarm. Changing the check
        ' state fires chkActuatorFaultAlarmEnable_CheckedChanged, which writes 0 or 10 into
        ' txtActuatorFaultDev; the stored percent assigned just after replaces that default.
        If Val(AVC5_actLimit_ActuatorDeviationFaultPercent) = 0 Then
            chkActuatorFaultAlarmEnable.CheckState = CheckState.Unchecked
            txtActuatorFaultDev.Enabled = False
            txtActuatorFaultInDelay.Enabled = False
        Else
            chkActuatorFaultAlarmEnable.CheckState = CheckState.Checked
            txtActuatorFaultDev.Enabled = True
            txtActuatorFaultInDelay.Enabled = True
        End If
        txtActuatorFaultDev.Text = AVC5_actLimit_ActuatorDeviationFaultPercent

        ' An expiry of 0 means re-beep is off. As with the actuator box, the CheckedChanged
        ' handler puts "0" or "10" into txtReBeepExpMins, and the assignments below overwrite it
        ' with the stored values.
        If Val(AVC5_doSetReBeepExpMins) = 0 Then
            chkReBeepEnable.CheckState = CheckState.Unchecked
            txtReBeepIntMins.Enabled = False
            txtReBeepExpMins.Enabled = False
        Else
            chkReBeepEnable.CheckState = CheckState.Checked
            txtReBeepIntMins.Enabled = True
            txtReBeepExpMins.Enabled = True
        End If

        txtReBeepIntMins.Text = AVC5_doSetReBeepIntervalMins
        txtReBeepExpMins.Text = AVC5_doSetReBeepExpMins

        ' These resets must come last, because the check box and combo changes above can paint
        ' controls yellow and show the update buttons.
        txtDevAlarmInDelay.BackColor = Color.White
        txtDevAlarmOutDelay.BackColor = Color.White
        txtDevAlarmPercentSetPoint.BackColor = Color.White
        chkSetpointDeviationAlarmActive.BackColor = Color.Transparent
        txtFlowAlarmInDelay.BackColor = Color.White
        txtFlowAlarmOutDelay.BackColor = Color.White
        txtFlowAlarmUpperThreshold.BackColor = Color.White
        txtFlowAlarmLowerThreshold.BackColor = Color.White
        chkFlowAlarmActive.BackColor = Color.Transparent
        cmboFlowAlarmPolarity.BackColor = Color.White
        cmboAlarmSelect.BackColor = Color.White
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False
        txtActuatorFaultDev.BackColor = Color.White
        txtActuatorFaultInDelay.BackColor = Color.White
        chkActuatorFaultAlarmEnable.BackColor = Color.Transparent

        chkReBeepEnable.BackColor = Color.Transparent
        txtReBeepIntMins.BackColor = Color.White
        txtReBeepExpMins.BackColor = Color.White
    End Sub

#Region "Control Menu Events"

    Private Sub RefreshToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RefreshToolStripMenuItem.Click
        RefreshScreenData()
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub ControllerInrofmationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControllerInrofmationToolStripMenuItem.Click
        frmAVC_SelectFormToDisplay.Show()
    End Sub

    ''' <summary>
    ''' Discards pending edits by hiding the buttons and re-reading the stored values.
    ''' </summary>
    Private Sub cmdUpdateScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateScreen.Click
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False
        RefreshScreenData()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

#End Region
    ''' <summary>
    ''' KeyDown fires for every key, including arrows and Tab, so any key press in these fields
    ''' marks them as edited.
    ''' </summary>
    Private Sub txtFlowAlarmInDelay_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtFlowAlarmInDelay.KeyDown
        ShowUpdate(sender)
    End Sub
    Private Sub txtFlowAlarmOutDelay_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtFlowAlarmOutDelay.KeyDown
        ShowUpdate(sender)
    End Sub
    Private Sub txtFlowAlarmUpperThreshold_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtFlowAlarmUpperThreshold.KeyDown
        ShowUpdate(sender)
    End Sub
    Private Sub txtFlowAlarmLowerThreshold_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtFlowAlarmLowerThreshold.KeyDown
        ShowUpdate(sender)
    End Sub
    ''' <summary>
    ''' SelectionChangeCommitted fires only on user changes, so the selection made in
    ''' RefreshScreenData does not highlight the combo.
    ''' </summary>
    Private Sub cmboAlarmSelect_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cmboAlarmSelect.SelectionChangeCommitted
        ShowUpdate(sender)
    End Sub

#Region "Control Level Events"

    ''' <summary>
    ''' Activation fires each time the form regains focus, so switching away and back re-reads the
    ''' values and replaces any unsent edits.
    ''' </summary>
    Private Sub frmAlarms_Activated(sender As Object, e As System.EventArgs) Handles MyBase.Activated
        RefreshScreenData()
    End Sub

    Private Sub frmAlarms_Deactivate(sender As Object, e As System.EventArgs) Handles MyBase.Deactivate

    End Sub

    Private Sub frmAVC_Alarms_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' On close, calls the AVC5_vavCfg routine that matches AVC5_avSet1_Mode for modes 0 to 3; any
    ''' other mode calls none. WaitTicker(20) runs in every case.
    ''' </summary>
    Private Sub frmAVC_Alarms_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        Select Case (AVC5_avSet1_Mode)
            Case (0)
                AVC5_vavCfg_0()
            Case (1)
                AVC5_vavCfg_1()
            Case (2)
                AVC5_vavCfg_2()
            Case (3)
                AVC5_vavCfg_3()
        End Select
        WaitTicker(20)
    End Sub

    Private Sub frmAlarms_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Location = GetRelativePosition()
        RefreshScreenData()

        ' The setpoint deviation controls are usable only when the firmware major version is above
        ' 3, the same test that gates reading and writing them.
        If Val(FWVersionMajor) > 3.0 Then
            gbSetpointDeviationAlarms.Enabled = True
            chkSetpointDeviationAlarmActive.Visible = True
        Else
            gbSetpointDeviationAlarms.Enabled = False
            chkSetpointDeviationAlarmActive.Visible = False
        End If
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False
    End Sub

#End Region

    ''' <summary>
    ''' Keeps UpdateController visible exactly when cmdUpdateController is, so every place that
    ''' shows or hides the button also affects UpdateController.
    ''' </summary>
    Private Sub cmdUpdateController_VisibleChanged(sender As System.Object, e As System.EventArgs) Handles cmdUpdateController.VisibleChanged
        UpdateController.Visible = cmdUpdateController.Visible
    End Sub

    ''' <summary>
    ''' Unlike cmdUpdateController_Click, this calls UpdateControllerAlarms without suspending
    ''' DisableControllerDataRequests and AutopollEnable. It also sets no NeedToCommitToFlash and
    ''' never closes the form.
    ''' </summary>
    Private Sub UpdateController_Click(sender As System.Object, e As System.EventArgs) Handles UpdateController.Click
        UpdateControllerAlarms()
    End Sub

    Private Sub RefreshScreen_Click(sender As System.Object, e As System.EventArgs) Handles RefreshScreen.Click
        RefreshScreenData()
    End Sub

    ''' <summary>
    ''' Both a click and a key on the polarity combo count as an edit, even if the selection is left
    ''' unchanged.
    ''' </summary>
    Private Sub cmboFlowAlarmPolarity_Click(sender As System.Object, e As System.EventArgs) Handles cmboFlowAlarmPolarity.Click
        ShowUpdate(sender)
    End Sub

    Private Sub cmboFlowAlarmPolarity_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmboFlowAlarmPolarity.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtDevAlarmInDelay_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDevAlarmInDelay.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtDevAlarmOutDelay_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDevAlarmOutDelay.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtDevAlarmPercentSetPoint_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDevAlarmPercentSetPoint.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtDevAlarmPercentSetPoint_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDevAlarmPercentSetPoint.KeyPress
        ' Enter (13), Backspace (8) and the minus sign (45) pass. Any other character passes only
        ' if it is a digit; otherwise the form beeps and drops it. Minus is accepted at any
        ' position, and Val stops reading at it, so "1-2" reads as 1.
        If Asc(e.KeyChar) <> 13 And Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 45 Then
            If IsNumeric(e.KeyChar) Then
            Else
                Beep()
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub txtDevAlarmPercentSetPoint_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDevAlarmPercentSetPoint.LostFocus
        ' Caps the percent at 500 when focus leaves, the same bound TextChanged enforces while
        ' typing.
        If Val(txtDevAlarmPercentSetPoint.Text) > 500 Then
            txtDevAlarmPercentSetPoint.Text = "500"
        End If
    End Sub

    Private Sub txtDevAlarmPercentSetPoint_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDevAlarmPercentSetPoint.TextChanged
        ' Setting Text raises TextChanged again, but Val then reads 500, so the handler stops
        ' after one extra pass. For example, typing 7 after "80" gives "807", which becomes "500".
        If Val(txtDevAlarmPercentSetPoint.Text) > 500 Then
            txtDevAlarmPercentSetPoint.Text = "500"
        End If
    End Sub

    Private Sub txtFlowAlarmInDelay_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFlowAlarmInDelay.KeyPress
        If Asc(e.KeyChar) <> 13 And Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 45 Then
            If IsNumeric(e.KeyChar) Then
            Else
                Beep()
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub txtFlowAlarmInDelay_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFlowAlarmInDelay.TextChanged
        ' Delays are capped at 600, and the integer is converted to the string "600" on
        ' assignment. Negative values typed with the minus key are not raised here.
        If Val(txtFlowAlarmInDelay.Text) > 600 Then
            txtFlowAlarmInDelay.Text = 600
        End If
    End Sub

    Private Sub txtFlowAlarmOutDelay_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFlowAlarmOutDelay.KeyPress
        If Asc(e.KeyChar) <> 13 And Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 45 Then
            If IsNumeric(e.KeyChar) Then
            Else
                Beep()
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub txtFlowAlarmOutDelay_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFlowAlarmOutDelay.TextChanged
        If Val(txtFlowAlarmOutDelay.Text) > 600 Then
            txtFlowAlarmOutDelay.Text = 600
        End If
    End Sub

    Private Sub txtFlowAlarmUpperThreshold_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFlowAlarmUpperThreshold.KeyPress
        ' When UiUnits is nonzero the period (46) is also allowed, so decimal thresholds can be
        ' typed; with UiUnits 0 only whole numbers are accepted.
        If UiUnits <> 0 Then
            If Asc(e.KeyChar) <> 13 And Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 45 And Asc(e.KeyChar) <> 46 Then
                If IsNumeric(e.KeyChar) Then
                Else
                    Beep()
                    e.Handled = True
                End If
            End If
        Else
            If Asc(e.KeyChar) <> 13 And Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 45 Then
                If IsNumeric(e.KeyChar) Then
                Else
                    Beep()
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    Private Sub txtFlowAlarmUpperThreshold_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFlowAlarmUpperThreshold.TextChanged
        ' The upper threshold is capped at 9000 and has no lower bound here.
        If Val(txtFlowAlarmUpperThreshold.Text) > 9000 Then
            txtFlowAlarmUpperThreshold.Text = 9000
        End If
    End Sub

    Private Sub txtFlowAlarmLowerThreshold_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFlowAlarmLowerThreshold.KeyPress
        If UiUnits <> 0 Then
            If Asc(e.KeyChar) <> 13 And Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 45 And Asc(e.KeyChar) <> 46 Then
                If IsNumeric(e.KeyChar) Then
                Else
                    Beep()
                    e.Handled = True
                End If
            End If
        Else
            If Asc(e.KeyChar) <> 13 And Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 45 Then
                If IsNumeric(e.KeyChar) Then
                Else
                    Beep()
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    Private Sub txtFlowAlarmLowerThreshold_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFlowAlarmLowerThreshold.TextChanged
        ' Holds the lower threshold within 0 to 9000: "-5" resets the text to "0" and "9500"
        ' becomes "9000". A lone "-" reads as 0 and is left as typed.
        If Val(txtFlowAlarmLowerThreshold.Text) < 0 Then
            txtFlowAlarmLowerThreshold.Text = 0
        End If
        If Val(txtFlowAlarmLowerThreshold.Text) > 9000 Then
            txtFlowAlarmLowerThreshold.Text = 9000
        End If
    End Sub

    Private Sub txtDevAlarmInDelay_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDevAlarmInDelay.KeyPress
        If Asc(e.KeyChar) <> 13 And Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 45 Then
            If IsNumeric(e.KeyChar) Then
            Else
                Beep()
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub txtDevAlarmInDelay_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDevAlarmInDelay.TextChanged
        If Val(txtDevAlarmInDelay.Text) > 600 Then
            txtDevAlarmInDelay.Text = 600
        End If
    End Sub

    Private Sub txtDevAlarmOutDelay_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDevAlarmOutDelay.KeyPress
        If Asc(e.KeyChar) <> 13 And Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 45 Then
            If IsNumeric(e.KeyChar) Then
            Else
                Beep()
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub txtDevAlarmOutDelay_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDevAlarmOutDelay.TextChanged
        If Val(txtDevAlarmOutDelay.Text) > 600 Then
            txtDevAlarmOutDelay.Text = 600
        End If
    End Sub

    Private Sub cmboAlarmSelect_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmboAlarmSelect.SelectedIndexChanged
        ' Index 0 disables pnlAlarmSettings and any other index enables it, since a nonzero number
        ' converts to True.
        AVC_AlarmsEnabledStatus = cmboAlarmSelect.SelectedIndex
        pnlAlarmSettings.Enabled = AVC_AlarmsEnabledStatus
    End Sub

    Private Sub chkFlowAlarmActive_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkFlowAlarmActive.CheckedChanged

        ' The group box follows the check box: Unchecked (0) disables it, and Checked enables it.
        gbFlowAlarms.Enabled = chkFlowAlarmActive.CheckState
        ShowUpdate(sender)

    End Sub

    Private Sub chkSetpointDeviationAlarmActive_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkSetpointDeviationAlarmActive.CheckedChanged
        gbSetpointDeviationAlarms.Enabled = chkSetpointDeviationAlarmActive.CheckState
        ShowUpdate(sender)
    End Sub

    ''' <summary>
    ''' Marks the edited control yellow through late binding, so sender must expose BackColor.
    ''' Update Screen appears whenever a device is available, while Update Controller is withheld
    ''' when both debug check boxes on frmCommunications are ticked. Without a device, neither
    ''' button becomes visible.
    ''' </summary>
    Friend Sub ShowUpdate(ByVal sender As Object)
        sender.BackColor = Color.Yellow
        If DeviceAvailable Then
            cmdUpdateScreen.Visible = True
            If frmCommunications.chkDebugMode.Checked And frmCommunications.chkDebugModeV.Checked Then
            Else
                cmdUpdateController.Visible = True
            End If
        End If
    End Sub

    Private Sub chkActuatorFaultAlarmEnable_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkActuatorFaultAlarmEnable.CheckedChanged

        ' Unchecking sets the deviation to 0, which RefreshScreenData reads as disabled, and
        ' disables both fields; checking puts in a default of 10. A disabled field cannot take
        ' focus, so the LostFocus clamp does not lift the 0 to 5. Unlike ShowUpdate, this shows
        ' Update Controller regardless of the debug check boxes.
        If chkActuatorFaultAlarmEnable.CheckState = CheckState.Unchecked Then
            txtActuatorFaultDev.Text = 0
            txtActuatorFaultDev.BackColor = Color.Yellow
            txtActuatorFaultDev.Enabled = False
            txtActuatorFaultInDelay.Enabled = False
            If DeviceAvailable Then
                cmdUpdateScreen.Visible = True
                cmdUpdateController.Visible = True
            End If
        Else
            txtActuatorFaultDev.Text = 10
            txtActuatorFaultDev.BackColor = Color.Yellow
            txtActuatorFaultDev.Enabled = True
            txtActuatorFaultInDelay.Enabled = True
            If DeviceAvailable Then
                cmdUpdateScreen.Visible = True
                cmdUpdateController.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Click follows the user toggling the box, not code setting CheckState, so the box is
    ''' highlighted only for user edits.
    ''' </summary>
    Private Sub chkActuatorFaultAlarmEnable_Click(sender As System.Object, e As System.EventArgs) Handles chkActuatorFaultAlarmEnable.Click
        chkActuatorFaultAlarmEnable.BackColor = Color.Yellow
    End Sub

    Private Sub txtActuatorFaultDev_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtActuatorFaultDev.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtActuatorFaultDev_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtActuatorFaultDev.KeyPress
        CheckForNumericKey(e)
    End Sub

    Private Sub txtActuatorFaultDev_LostFocus(sender As System.Object, e As System.EventArgs) Handles txtActuatorFaultDev.LostFocus
        ' Clamps the deviation percent to the range 5 through 100 when focus leaves; empty text
        ' reads as 0 and becomes 5.
        If Val(txtActuatorFaultDev.Text) < 5 Then
            txtActuatorFaultDev.Text = 5
        End If
        If Val(txtActuatorFaultDev.Text) > 100 Then
            txtActuatorFaultDev.Text = 100
        End If
    End Sub

    Private Sub txtActuatorFaultDev_TextChanged(sender As Object, e As System.EventArgs) Handles txtActuatorFaultDev.TextChanged

    End Sub

    Private Sub txtActuatorFaultInDelay_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtActuatorFaultInDelay.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtActuatorFaultInDelay_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtActuatorFaultInDelay.KeyPress
        CheckForNumericKey(e)
    End Sub

    Private Sub txtActuatorFaultInDelay_TextChanged(sender As Object, e As System.EventArgs) Handles txtActuatorFaultInDelay.TextChanged

    End Sub

    ''' <summary>
    ''' Accepts Enter (13), Backspace (8) and digits, and beeps and discards anything else. Unlike
    ''' the per-field handlers above, it rejects the minus sign. e is late bound and must carry
    ''' KeyChar and Handled.
    ''' </summary>
    Friend Sub CheckForNumericKey(e As Object)
        If Asc(e.KeyChar) <> 13 And Asc(e.KeyChar) <> 8 Then
            If IsNumeric(e.KeyChar) Then
            Else
                Beep()
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub chkReBeepEnable_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkReBeepEnable.CheckedChanged
        ' Unchecking sets the expiry to "0", the value RefreshScreenData treats as re-beep off,
        ' while checking supplies "10". Update Controller follows the same debug check box rule as
        ' ShowUpdate.
        If chkReBeepEnable.CheckState = CheckState.Unchecked Then
            txtReBeepExpMins.Text = "0"
            txtReBeepExpMins.BackColor = Color.Yellow
            txtReBeepExpMins.Enabled = False
            txtReBeepIntMins.Enabled = False
            If DeviceAvailable Then
                cmdUpdateScreen.Visible = True
                If frmCommunications.chkDebugMode.Checked And frmCommunications.chkDebugModeV.Checked Then
                Else
                    cmdUpdateController.Visible = True
                End If
            End If
        Else
            txtReBeepExpMins.Text = "10"
            txtReBeepExpMins.BackColor = Color.Yellow
            txtReBeepExpMins.Enabled = True
            txtReBeepIntMins.Enabled = True
            If DeviceAvailable Then
                cmdUpdateScreen.Visible = True
                If frmCommunications.chkDebugMode.Checked And frmCommunications.chkDebugModeV.Checked Then
                Else
                    cmdUpdateController.Visible = True
                End If
            End If
        End If
    End Sub

    Private Sub chkReBeepEnable_Click(sender As System.Object, e As System.EventArgs) Handles chkReBeepEnable.Click
        chkReBeepEnable.BackColor = Color.Yellow
    End Sub

    Private Sub txtReBeepIntMins_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtReBeepIntMins.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtReBeepIntMins_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtReBeepIntMins.KeyPress
        CheckForNumericKey(e)
    End Sub

    Private Sub txtReBeepIntMins_TextChanged(sender As Object, e As System.EventArgs) Handles txtReBeepIntMins.TextChanged

    End Sub

    Private Sub txtReBeepExpMins_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtReBeepExpMins.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtReBeepExpMins_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtReBeepExpMins.KeyPress
        CheckForNumericKey(e)
    End Sub

    Private Sub txtReBeepExpMins_TextChanged(sender As Object, e As System.EventArgs) Handles txtReBeepExpMins.TextChanged

    End Sub
End Class
