' Reacts to edits and mode changes on the setpoint input form. Each key press in a configuration
' text box and each selection of a purge radio button goes through TestForSerialPort1Open, which
' paints the edited control yellow and, when a device is available, shows the update buttons.
' Command buttons open other configuration windows by name through ShowUiWindow. The two mode
' check boxes mirror each other, rebuild the enabled input choices with ConfigModesAvailable and
' then call ModeChangeAlert. ModeChangeAlert uses its AlertUser counter to turn successive calls
' into a save prompt, then a load prompt, and finally a screen refresh and close. FormLoading must
' be True while code sets the check boxes, or those settings start the prompts.
Option Explicit On
Imports System.Threading

Partial Public Class frmAVC_SelectSetpointInput
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The key in e is never read, so every key that reaches KeyDown marks the box, even one that
    ''' leaves the text unchanged.
    ''' </summary>
    Private Sub txtBypassSlotHeight_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBypassSlotHeight.KeyDown
        ' sender is the text box itself, so the highlight lands on the control the user typed in
        ' rather than on a fixed one.
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txtAirfoilSlotHeight_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAirfoilSlotHeight.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    ''' <summary>
    ''' The vav0 to vav3 handlers that follow all use this same pattern: one call, passing the
    ''' edited box, with no per-field logic.
    ''' </summary>
    Private Sub txt_vav0_cfg_setpoint_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav0_cfg_setpoint.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav0_Cfg_cfmMinVol_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav0_Cfg_cfmMinVol.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav0_Cfg_cfmMaxVol_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav0_Cfg_cfmMaxVol.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav0_Cfg_fvAlarm_lower_limit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav0_Cfg_fvAlarm_lower_limit.KeyDown
        TestForSerialPort1Open(sender)
    End Sub


    Private Sub txt_vav0_Cfg_fvAlarm_upper_limit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav0_Cfg_fvAlarm_upper_limit.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav0_Cfg_fvdevAlarm_Percent_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav0_Cfg_cfmAlarm_lower_limit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav0_Cfg_cfmAlarm_lower_limit.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav0_Cfg_cfmAlarm_upper_limit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav0_Cfg_cfmAlarm_upper_limit.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav0_Cfg_cfmDevalarm_Percent_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav0_Cfg_sashpositionalarm_Percent_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav1_cfg_setpoint_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav1_cfg_setpoint.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav1_Cfg_sashpositionalarm_Percent_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav1_Cfg_fvdevAlarm_Percent_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav1_Cfg_fvAlarm_upper_limit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav1_Cfg_fvAlarm_upper_limit.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav1_Cfg_fvAlarm_lower_limit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav1_Cfg_fvAlarm_lower_limit.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav1_Cfg_cfmMinVol_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav1_Cfg_cfmMinVol.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav1_Cfg_cfmMaxVol_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav1_Cfg_cfmMaxVol.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav1_Cfg_cfmDevalarm_Percent_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav1_Cfg_cfmAlarm_upper_limit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav1_Cfg_cfmAlarm_upper_limit.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav1_Cfg_cfmAlarm_lower_limit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav1_Cfg_cfmAlarm_lower_limit.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav2_Cfg_cfmAlarm_lower_limit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav2_Cfg_cfmAlarm_lower_limit.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav2_Cfg_cfmAlarm_upper_limit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav2_Cfg_cfmAlarm_upper_limit.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav2_Cfg_cfmDevalarm_Percent_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav2_Cfg_cfmMaxVol_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav2_Cfg_cfmMaxVol.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav2_Cfg_cfmMinVol_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav2_Cfg_cfmMinVol.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav2_Cfg_fvAlarm_lower_limit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav2_Cfg_fvAlarm_lower_limit.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav2_Cfg_fvAlarm_upper_limit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav2_Cfg_fvAlarm_upper_limit.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav2_Cfg_fvdevAlarm_Percent_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav2_cfg_setpoint_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav2_cfg_setpoint.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav3_Cfg_cfmAlarm_lower_limit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav3_Cfg_cfmAlarm_lower_limit.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav3_Cfg_cfmAlarm_upper_limit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav3_Cfg_cfmAlarm_upper_limit.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav3_Cfg_cfmDevalarm_Percent_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav3_Cfg_cfmMaxVol_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav3_Cfg_cfmMaxVol.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav3_Cfg_cfmMinVol_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav3_Cfg_cfmMinVol.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav3_Cfg_fvAlarm_lower_limit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav3_Cfg_fvAlarm_lower_limit.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav3_Cfg_fvAlarm_upper_limit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav3_Cfg_fvAlarm_upper_limit.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav3_Cfg_fvdevAlarm_Percent_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav3_cfg_setpoint_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav3_cfg_setpoint.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    ''' <summary>
    ''' The txtvav0123 boxes take the same highlight path as the per-channel boxes, so a key press
    ''' in any of them also reveals the update buttons.
    ''' </summary>
    Private Sub txtvav0123_Cfg_fvAlarm_indelay_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtvav0123_Cfg_fvAlarm_indelay.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txtvav0123_Cfg_cfmAlarm_enable_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtvav0123_Cfg_cfmAlarm_enable.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txtvav0123_Cfg_cfmAlarm_indelay_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtvav0123_Cfg_cfmAlarm_indelay.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txtvav0123_Cfg_cfmAlarm_outdelay_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtvav0123_Cfg_cfmAlarm_outdelay.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txtvav0123_Cfg_cfmDevalarm_enable_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtvav0123_Cfg_cfmDevalarm_enable.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txtvav0123_Cfg_cfmDevalarm_indelay_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtvav0123_Cfg_cfmDevalarm_indelay.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txtvav0123_Cfg_cfmDevalarm_outdelay_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtvav0123_Cfg_cfmDevalarm_outdelay.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txtvav0123_Cfg_fvAlarm_enable_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtvav0123_Cfg_fvAlarm_enable.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txtvav0123_Cfg_fvAlarm_outdelay_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtvav0123_Cfg_fvAlarm_outdelay.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txtvav0123_Cfg_fvdevAlarm_enable_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtvav0123_Cfg_fvdevAlarm_enable.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txtvav0123_Cfg_fvdevAlarm_indelay_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtvav0123_Cfg_fvdevAlarm_indelay.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txtvav0123_Cfg_fvdevAlarm_outdelay_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtvav0123_Cfg_fvdevAlarm_outdelay.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txtvav0123_Cfg_sashpositionalarm_enable_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtvav0123_Cfg_sashpositionalarm_enable.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txtvav0123_Cfg_sashpositionalarm_indelay_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtvav0123_Cfg_sashpositionalarm_indelay.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txtvav0123_Cfg_sashpositionalarm_outdelay_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtvav0123_Cfg_sashpositionalarm_outdelay.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    ''' <summary>
    ''' The sash position upper-limit boxes for all four channels follow the same single-call
    ''' pattern.
    ''' </summary>
    Private Sub txt_vav0_Cfg_sashpositionalarm_upper_limit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav0_Cfg_sashpositionalarm_upper_limit.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav1_Cfg_sashpositionalarm_upper_limit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav1_Cfg_sashpositionalarm_upper_limit.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav2_Cfg_sashpositionalarm_upper_limit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav2_Cfg_sashpositionalarm_upper_limit.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav3_Cfg_sashpositionalarm_upper_limit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav3_Cfg_sashpositionalarm_upper_limit.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav0_Cfg_cfmDevalarm_lower_limit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav0_Cfg_cfmDevalarm_lower_limit.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav1_Cfg_cfmDevalarm_lower_limit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav1_Cfg_cfmDevalarm_lower_limit.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav2_Cfg_cfmDevalarm_lower_limit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav2_Cfg_cfmDevalarm_lower_limit.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav3_Cfg_cfmDevalarm_lower_limit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav3_Cfg_cfmDevalarm_lower_limit.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav0_Cfg_fvdevAlarm_lower_limit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav0_Cfg_fvdevAlarm_lower_limit.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav1_Cfg_fvdevAlarm_lower_limit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav1_Cfg_fvdevAlarm_lower_limit.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav2_Cfg_fvdevAlarm_lower_limit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav2_Cfg_fvdevAlarm_lower_limit.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav3_Cfg_fvdevAlarm_lower_limit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav3_Cfg_fvdevAlarm_lower_limit.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txt_vav0_Cfg_cfmDevalarm_upper_limit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_vav0_Cfg_cfmDevalarm_upper_limit.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    ''' <summary>
    ''' Radio buttons in one container raise CheckedChanged both for the newly selected button and
    ''' for the one being cleared. The Else branch therefore removes the highlight from the previous
    ''' choice, while the Then branch records the new one.
    ''' </summary>
    Private Sub rbPurgeDisabled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbPurgeDisabled.CheckedChanged
        If rbPurgeDisabled.Checked Then
            ' The purge method is stored as a digit string. The four purge buttons map to "0",
            ' "1", "2" and "3" in the order they appear here.
            PurgeCfgHowPurgeTemp = "0"
            ' TestForSerialPort1Open then paints this button yellow, matching the text box
            ' highlight.
            Call TestForSerialPort1Open(sender)
        Else
            rbPurgeDisabled.BackColor = Color.Transparent
        End If
    End Sub

    Private Sub rbPurgeUsingActuatorOverride_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbPurgeUsingActuatorOverride.CheckedChanged
        If rbPurgeUsingActuatorOverride.Checked Then
            PurgeCfgHowPurgeTemp = "1"
            Call TestForSerialPort1Open(sender)
        Else
            rbPurgeUsingActuatorOverride.BackColor = Color.Transparent
        End If
    End Sub

    Private Sub rbPurgeUsingCfmOverride_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbPurgeUsingCfmOverride.CheckedChanged
        If rbPurgeUsingCfmOverride.Checked Then
            PurgeCfgHowPurgeTemp = "2"
            ' TestForSerialPort1Open sets the same color on sender, so this explicit Yellow
            ' changes nothing. All four purge buttons end up highlighted alike.
            rbPurgeUsingCfmOverride.BackColor = Color.Yellow
            Call TestForSerialPort1Open(sender)
        Else
            rbPurgeUsingCfmOverride.BackColor = Color.Transparent
        End If
    End Sub


    ''' <summary>
    ''' Selecting this button records "3"; clearing it only drops the highlight and leaves
    ''' PurgeCfgHowPurgeTemp to whichever button was selected instead.
    ''' </summary>
    Private Sub rbPurgeUsingFSCFM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbPurgeUsingFSCFM.CheckedChanged
        If rbPurgeUsingFSCFM.Checked Then
            PurgeCfgHowPurgeTemp = "3"
            Call TestForSerialPort1Open(sender)
        Else
            rbPurgeUsingFSCFM.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' The purge actuator and purge cfm boxes use the same highlight path as the channel boxes.
    ''' </summary>
    Private Sub txtpurgeCfgPurgeAct_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpurgeCfgPurgeAct.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txtpurgeCfgPurgeCfm_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpurgeCfgPurgeCfm.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    ''' <summary>
    ''' cmdCalVert and cmdCalibrateSash pass the same window name, so both buttons lead to one
    ''' calibration form.
    ''' </summary>
    Private Sub cmdCalVert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalVert.Click
        ShowUiWindow("frmAVC_CalibrateSash", 0, 0)
    End Sub

    Private Sub cmdConfigureFumeHoodType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfigureFumeHoodType.Click
        ShowUiWindow("frmAVC_ConfigureFumehoodType", 0, 0)
    End Sub

    Private Sub cmdCalibrateSash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalibrateSash.Click
        ShowUiWindow("frmAVC_CalibrateSash", 0, 0)
    End Sub

    Private Sub cmdConfigurePurgeMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfigurePurgeMode.Click
        ShowUiWindow("frmAVC_ConfigurePurgeMode", 0, 0)
    End Sub

    Private Sub cmdConfigureControlSetpoints_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfigureControlSetpoints.Click
        ShowUiWindow("frmAVC_ConfigureControlSetpoints", 0, 0)
    End Sub

    Private Sub cmdConfigureAlarms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfigureAlarms.Click
        ShowUiWindow("frmAVC_ConfigureAlarms", 0, 0)
    End Sub

    Private Sub cmdShowMasterTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdShowMasterTable.Click
        ShowUiWindow("frmAVC_FhmMasterTable", 0, 0)
    End Sub

    ''' <summary>
    ''' Marks a control as edited and decides which update buttons to offer. sender is typed Object,
    ''' so BackColor is resolved by late binding at run time. Any control with a BackColor property
    ''' works; a sender without one raises a run-time error. No port is opened or tested here;
    ''' availability comes only from the DeviceAvailable flag.
    ''' </summary>
    Sub TestForSerialPort1Open(ByVal sender As Object)

        sender.BackColor = Color.Yellow
        ' With no device available, only the highlight is applied and both buttons keep their
        ' current visibility, so edits made offline do not reveal them.
        If DeviceAvailable Then
            cmdUpdateScreen.Visible = True
            ' If either debug check box on frmCommunications is checked, the controller write
            ' button is hidden and only the screen update button is offered. Clearing both debug
            ' boxes makes the write button reappear on the next edit.
            If frmCommunications.chkDebugMode.Checked Or frmCommunications.chkDebugModeV.Checked Then
                cmdUpdateControllerAo.Visible = False
            Else
                cmdUpdateControllerAo.Visible = True
            End If
        End If
    End Sub

    Private Sub cmdFaceVelocityAdjust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFaceVelocityAdjust.Click
        ShowUiWindow("frmAVC_VelAdjust", 0, 0)
    End Sub

    ''' <summary>
    ''' Sets the mode check boxes and input radio buttons from AVC5_avSet1_Mode, which is compared
    ''' with the string "3". Values "0", "1" and "2" select setpoint mode with its three inputs
    ''' enabled; "3" selects fume hood mode; a value matching neither case leaves the controls as
    ''' they were. Changing CheckState raises the CheckedChanged handlers below, so ModeChangeAlert
    ''' stays quiet only if FormLoading is True during this call.
    ''' </summary>
    Friend Sub ConfigInputModeSelectbox()
        Select Case AVC5_avSet1_Mode
            Case Is < "3"
                chkSetpointModeSelect.CheckState = CheckState.Checked

                rbAnalogInput.Enabled = True
                rbDryContactInput.Enabled = True
                rbCommunicationsBacnet.Enabled = True

                chkFumeHoodModeSelect.CheckState = CheckState.Unchecked
                rbFumehoodMode.Enabled = False
            Case "3"
                chkSetpointModeSelect.CheckState = CheckState.Unchecked

                rbAnalogInput.Enabled = False
                rbDryContactInput.Enabled = False
                rbCommunicationsBacnet.Enabled = False

                chkFumeHoodModeSelect.CheckState = CheckState.Checked
                rbFumehoodMode.Enabled = True
        End Select
        ' This runs after the cases, so on an AVC4000 the fume hood box still shows the mode just
        ' set but the user cannot toggle it.
        If DeviceType = "AVC4000" Then
            chkFumeHoodModeSelect.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Enables the input choices that fit the current mode, taking chkFumeHoodModeSelect as the
    ''' only source. In fume hood mode, only rbFumehoodMode is enabled and selected. Otherwise
    ''' rbAnalogInput is selected as the default and the other two setpoint inputs are enabled, so
    ''' an earlier choice among them is replaced each time this runs.
    ''' </summary>
    Friend Sub ConfigModesAvailable()
        If chkFumeHoodModeSelect.Checked Then
            rbFumehoodMode.Enabled = True
            rbFumehoodMode.Checked = True

            rbAnalogInput.Enabled = False
            rbDryContactInput.Enabled = False
            rbCommunicationsBacnet.Enabled = False
        Else
            rbAnalogInput.Enabled = True
            rbAnalogInput.Checked = True

            rbDryContactInput.Enabled = True
            rbCommunicationsBacnet.Enabled = True

            rbFumehoodMode.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Walks the user through a mode change over successive calls, counted in AlertUser. The first
    ''' call offers to save the current configuration and the second requires loading a
    ''' configuration file. The call that pushes the count past 2 resets the counter, refreshes the
    ''' screen and closes the form. When FormLoading is True, none of this runs and the form is
    ''' simply re-enabled.
    ''' </summary>
    Friend Sub ModeChangeAlert()
        ' AV and openMessageFormResult are Object, so the comparisons with 3, 2, 5 and 6 below are
        ' late-bound.
        Dim AV As Object
        Dim openMessageFormResult As Object
        Dim openMessageOptionText As String

        If FormLoading = False Then
            ' The form is disabled while prompts and disk work run, so further clicks and key
            ' presses cannot start another mode change partway through.
            Enabled = False
            Cursor.Current = Cursors.WaitCursor
            ' A single user toggle reaches this twice. chkFumeHoodModeSelect_CheckedChanged flips
            ' chkSetpointModeSelect, whose handler calls here (AlertUser 0 to 1, save prompt).
            ' That handler also sets chkFumeHoodModeSelect to the value it already holds, which
            ' raises nothing. Control then returns and the outer handler calls here again (1 to 2,
            ' load prompt).
            AlertUser += 1
            Select Case AlertUser
                Case 1
                    If DeviceAvailable Then
                        Me.Cursor = Cursors.WaitCursor
                        AV = openMessageForm("Save The Current Configuration To Disk?", PublicMessageOptions.YESNO, "Save Controller Configuration")
                        ' Only a result of 3 starts the save; any other result just restores the
                        ' cursor. ControlBox is cleared so the form cannot be closed from its
                        ' title bar while the save runs synchronously on this thread.
                        If AV = 3 Then
                            ' Thread.Sleep blocks the UI thread for SleepX milliseconds before the
                            ' save begins.
                            Thread.Sleep(SleepX)
                            ControlBox = False
                            ProgressBar1.Value = 0
                            ProgressBar1.Visible = True
                            lblDiskAction.Text = "Saving Configuration To Disk, Please Wait"
                            lblDiskAction.Visible = True
                            lblDiskAction.BringToFront()
                            AVC_Save_Config_To_Disk()
                            ProgressBar1.Value = 0
                            ProgressBar1.Visible = False
                            lblDiskAction.Visible = False
                            ControlBox = True
                        Else
                            Me.Cursor = Cursors.Default
                        End If
                    Else
                        ' Without a device the step still counts, so the next call moves on to the
                        ' load prompt even though nothing was saved.
                        openMessageForm("Connect to Controller First", PublicMessageOptions.EXCLAMATION, "Controller Not Connected")
                    End If
                    Me.Cursor = Cursors.Default
                Case 2
                    If DeviceAvailable Then
                        openMessageOptionText = "When changing modes, you are required to select a configuration file." +
                                               vbCrLf + vbCrLf +
                                               "You have the option of either selecting a previously saved " + vbCrLf +
                                               "     configuration file or a Factory-Standard configuration file." + vbCrLf + vbCrLf + vbCrLf +
                                               "Select a file from the Factory-Standard Default Configration Files?"
                        openMessageFormResult = openMessageForm(openMessageOptionText, PublicMessageOptions.PREVIOUSSTANDARDCANCEL, "")

                        ' A result of 2 closes the form, but Me.Close does not leave this method.
                        ' Execution continues through the progress display, and only the <> 2 test
                        ' further down keeps the read from running.
                        If openMessageFormResult = 2 Then
                            Me.Cursor = Cursors.Default
                            Enabled = True
                            Me.Close()
                        ElseIf openMessageFormResult = 5 Then
                            StartupDirectory = "\Custom Configuration Files"
                        ElseIf openMessageFormResult = 6 Then
                            StartupDirectory = "\Default Configuration Files"
                        End If

                        Me.Cursor = Cursors.WaitCursor
                        Thread.Sleep(SleepX)
                        ControlBox = False
                        ProgressBar1.Value = 0
                        ProgressBar1.Visible = True
                        lblDiskAction.Text = "Loading Configuration From Disk, Please Wait"
                        lblDiskAction.Visible = True
                        lblDiskAction.BringToFront()
                        ' Enabled is set False again because the result-2 branch above may have
                        ' re-enabled the form.
                        Enabled = False
                        ' For result 2 the read is skipped, but the progress bar and label are
                        ' still shown and hidden around this block.
                        If openMessageFormResult <> 2 Then
                            GARVIDEX_Read_Config_From_Disk()
                        End If
                        Enabled = True
                        ProgressBar1.Value = 0
                        ProgressBar1.Visible = False
                        lblDiskAction.Visible = False
                        ControlBox = True
                    Else
                        Me.Cursor = Cursors.Default
                        openMessageForm("Connect to Controller First", PublicMessageOptions.EXCLAMATION, "Controller Not Connected")
                    End If
                    Me.Cursor = Cursors.Default
            End Select
            ' This is reached on the call after the load prompt. The counter resets to 0, so the
            ' next mode change starts again at the save prompt. Both update buttons are hidden,
            ' undoing what TestForSerialPort1Open showed.
            If AlertUser > 2 Then
                AlertUser = 0
                cmdUpdateScreen.Visible = False
                cmdUpdateControllerAo.Visible = False
                ' FormLoading is held True around RefreshScreenData, so check box changes made
                ' while refreshing call ModeChangeAlert without reopening the prompts or advancing
                ' the counter.
                FormLoading = True
                RefreshScreenData()
                FormLoading = False
                frmAVC_Main.Select()
                Enabled = True
                Me.Close()
            End If

        End If
        ' These lines run on every path, including when FormLoading is True and after Me.Close, so
        ' the form is not left disabled or with a wait cursor.
        Enabled = True
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Keeps the two check boxes opposite. Setting chkSetpointModeSelect raises its CheckedChanged,
    ''' which tries to set this box to the value it already holds, so the mirroring stops after one
    ''' round instead of looping.
    ''' </summary>
    Private Sub chkFumeHoodModeSelect_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFumeHoodModeSelect.CheckedChanged
        chkSetpointModeSelect.Checked = Not chkFumeHoodModeSelect.Checked
        ConfigModesAvailable()
        ModeChangeAlert()
    End Sub

    ''' <summary>
    ''' This mirrors the handler above. Whichever box changes, ModeChangeAlert is reached twice,
    ''' once from each handler, with this one's call coming first when the other box was changed.
    ''' </summary>
    Private Sub chkSetpointModeSelect_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSetpointModeSelect.CheckedChanged
        chkFumeHoodModeSelect.Checked = Not chkSetpointModeSelect.Checked
        ConfigModesAvailable()
        ModeChangeAlert()

    End Sub

    ''' <summary>
    ''' Click is raised after the box has toggled, so Unchecked here means the user just cleared a
    ''' checked box. The check is put back, which raises CheckedChanged and its mirroring, and
    ''' ModeChangeAlert is then called once more. The user can therefore switch modes only by
    ''' checking the other box.
    ''' </summary>
    Private Sub chkSetpointModeSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSetpointModeSelect.Click
        If chkSetpointModeSelect.CheckState = CheckState.Unchecked Then
            chkSetpointModeSelect.CheckState = CheckState.Checked
            ModeChangeAlert()
        End If
    End Sub

    ''' <summary>
    ''' Applies the same guard to the fume hood box: clearing it by clicking is undone, and the
    ''' extra ModeChangeAlert call advances AlertUser.
    ''' </summary>
    Private Sub chkFumeHoodModeSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFumeHoodModeSelect.Click
        If chkFumeHoodModeSelect.CheckState = CheckState.Unchecked Then
            chkFumeHoodModeSelect.CheckState = CheckState.Checked
            ModeChangeAlert()
        End If
    End Sub

End Class
