' Fills the fume hood configuration summary on a print form by copying device settings from the
' form's tbAVC6_ text boxes into display labels, in one pass with no shared state beyond those
' controls. Numeric mode codes become descriptive text through Select Case blocks. Airflow and
' velocity values go through Public_Functions conversions into the user's chosen units, and
' fractions are scaled into whole-number or percent text. The text boxes must already hold the
' device values and the form's Owner must be set before the method runs, because the model-number
' branch reads Owner.Name.
Imports System.Drawing.Printing
Partial Public Class frmAVR6Print
    Inherits Form

    ''' <summary>
    ''' Labels are overwritten only where a branch matches, so an unmatched code leaves that label
    ''' showing whatever text it had before.
    ''' </summary>
    Private Sub loadFumehoodConfigSummary()
        ' Now is converted implicitly to a string, so the printed date and time use the current
        ' culture's format.
        lblFHPrintDate.Text = Now
        ' Text is compared with integer cases through late-bound numeric conversion, so "2"
        ' selects the BACnet text. Values outside 0 to 3 match no case.
        Select Case tbAVC6_avSet1_Mode.Text
            Case 0
                lblFHModeOfOperation.Text = "ANALOG INPUT (AI-1)"
            Case 1
                lblFHModeOfOperation.Text = "DRY CONTACT INPUT (DI-1, DI-2)"
            Case 2
                lblFHModeOfOperation.Text = "COMMUNICATIONS (BACnet)"
            Case 3
                lblFHModeOfOperation.Text = "FUME HOOD"
        End Select

        ' The model string is built differently depending on which form opened this one. An owner
        ' with any other name leaves the label unchanged.
        If Owner.Name = "frmAVCConverter" Then
            ' The size of the converter form's model box picks the format. At 165x20 the box text
            ' is used as it is. At 55x20 it is joined with the actuator type and options, so "A",
            ' "B" and "C" give "A-B-C". Any other size sets nothing.
            If frmAVCConverter.tbAVC6_DevModelString.Size = New Size(165, 20) Then
                lblFHModelNumber.Text = tbAVC6_DevModelString.Text
            ElseIf frmAVCConverter.tbAVC6_DevModelString.Size = New Size(55, 20) Then
                lblFHModelNumber.Text = tbAVC6_DevModelString.Text + "-" & frmAVCConverter.cbAVC6_actuatorType.SelectedItem & "-" & tbAVC6_ModelOptions.Text
            End If
        ElseIf Owner.Name = "frmAVCViewer" Then
            lblFHModelNumber.Text = tbAVC6_DevModelString.Text
        End If


        lblFHTag.Text = tbAVC6_DevTagString.Text
        ' The manufacturing date is stored as a Unix timestamp in text and converted for display.
        lblFHDateOfMfg.Text = Public_Functions.UnixTimestampToDateTime(tbAVC6_DevMfrDate.Text)
        lblFHEsn.Text = tbAVC6_ElecSerialNumber.Text
        lblFHVer.Text = tbAVC6_TransmitterVersion.Text
        ' With more than two active channels, the second channel pair's maximum is added, so 500
        ' and 300 give a full scale of 800. Val turns empty or non-numeric text into 0.
        If Val(tbAVC6_ActiveChannels.Text) > 2 Then
            lblFHAvcFullScale.Text = Val(tbAVC6_maxCfm1_2.Text) + Val(tbAVC6_maxCfm3_4.Text)
        Else
            lblFHAvcFullScale.Text = Val(tbAVC6_maxCfm1_2.Text)
        End If
        ' Only the exact setting "Inch" selects inches; any other value shows cm on all six unit
        ' captions. The sash dimensions below are copied without any conversion.
        If My.Settings.LinearUiUnits = "Inch" Then
            Label225.Text = "Inch"
            Label226.Text = "Inch"
            Label227.Text = "Inch"
            Label228.Text = "Inch"
            Label229.Text = "Inch"
            Label230.Text = "Inch"
        Else
            Label225.Text = "cm"
            Label226.Text = "cm"
            Label227.Text = "cm"
            Label228.Text = "cm"
            Label229.Text = "cm"
            Label230.Text = "cm"
        End If

        ' The same sash mode value also decides, further down, whether the four vav setpoints are
        ' shown as volume or as velocity.
        Select Case tbAVC6_sashDefSashMode.Text
            Case 0
                lblFHSashConfiguration.Text = "No Sash Inputs - CAV (DI-1 / DI-2)"
            Case 1
                lblFHSashConfiguration.Text = "Vertical Sash Input Only"
            Case 2
                lblFHSashConfiguration.Text = "Horizontal Sash Input Only"
            Case 3
                lblFHSashConfiguration.Text = "Vertical and Horizontal Sash Inputs"
        End Select

        lblFHMaxVertSashOpenWidth.Text = tbAVC6_sashDefMaxVertWidthFt.Text
        lblFHMaxVertSashOpenHeight.Text = tbAVC6_sashDefMaxVertHeightFt.Text
        lblFHMaxHorzSashOpenWidth.Text = tbAVC6_sashDefMaxHorzWidthFt.Text
        lblFHMaxHorzSashOpenHeight.Text = tbAVC6_sashDefMaxHorzHeightFt.Text
        lblFHBypassOpeningHeight.Text = tbAVC6_sashDefBypassSlotHeightFt.Text
        lblFHAirfoilSlotHeight.Text = tbAVC6_sashDefAirFoilSlotHeightFt.Text
        lblFHSetpointOffset.Text = Public_Functions.convertCfmToUiUnits(tbAVC6_cfmBiasSetValue.Text)
        ' Deadband is held as a fraction and shown as a whole percent, so 0.05 prints as "5".
        lblFHDeadband.Text = Format(Val(tbAVC6_flPid_DeadBand.Text) * 100, "#0")
        lblFHCloseValveSetpoint.Text = Public_Functions.convertCfmToUiUnits(Val(tbAVC6_flPid_MinFlow.Text))
        lblFHPidP.Text = Format(Val(tbAVC6_flPid_P.Text) * 100, "#0")
        ' The integral gain is scaled by 10000 instead of 100, so 0.0025 prints as "25".
        lblFHPidI.Text = Format(Val(tbAVC6_flPid_I.Text) * 10000, "#0")
        lblFHValveUpperLimit.Text = Format(Val(tbAVC6_actLimit_hi.Text), "#0")
        lvlFHValveLowerLimit.Text = Format(Val(tbAVC6_actLimit_lo.Text), "#0")

        ' Mode 0 includes the fixed output level, so a user setting of "50" prints "OFF at 50%".
        Select Case tbAVC6_AoCfg1Mode.Text
            Case 0
                lblFHAo1SignalSource.Text = "OFF at " + tbAVC6_AoCfg1UserSetting.Text + "%"
            Case 1
                lblFHAo1SignalSource.Text = "Measured Airflow"
            Case 2
                lblFHAo1SignalSource.Text = "Face Velocity"
            Case 3
                lblFHAo1SignalSource.Text = "Sash % Open"
            Case 4
                lblFHAo1SignalSource.Text = "Actuator Feedback"
            Case 5
                lblFHAo1SignalSource.Text = "AccuNet"
        End Select

        ' The filter value is a fraction and the complement is shown as a percent: 0.75 becomes
        ' (1.0 - 0.75) * 100 = 25, printed as "25%". Unlike Val, this implicit conversion needs
        ' numeric text.
        lblFHAo1AirflowVolumeFilter.Text = ((1.0 - tbAVC6_AoCfmFilter.Text) * 100) & "%"
        lblFHAo1FaceVelocityFilter.Text = ((1.0 - tbAVC6_AOFvFilter.Text) * 100) & "%"
        lblFHAo1SignalType.Text = outputUnitsConvert(tbAVC6_AoCfg1Units.Text)
        lblFHAo1FSOutput.Text = Format(Val(tbAVC6_aoScale1FullScaleOutput.Text), "0")

        Select Case tbAVC6_AoCfg2Mode.Text
            Case 0
                lblFHAo2SignalSource.Text = "OFF at " + tbAVC6_AoCfg2UserSetting.Text + "%"
            Case 1
                lblFHAo2SignalSource.Text = "Measured Airflow"
            Case 2
                lblFHAo2SignalSource.Text = "Face Velocity"
            Case 3
                lblFHAo2SignalSource.Text = "Sash % Open"
            Case 4
                lblFHAo2SignalSource.Text = "Actuator Feedback"
            Case 5
                lblFHAo2SignalSource.Text = "AccuNet"
        End Select

        ' Both analog outputs read the same two filter boxes, so AO-2's filter percentages always
        ' match AO-1's.
        lblFHAo2AirflowVolumeFilter.Text = ((1.0 - tbAVC6_AoCfmFilter.Text) * 100) & "%"
        lblFHAo2FaceVelocityFilter.Text = ((1.0 - tbAVC6_AOFvFilter.Text) * 100) & "%"
        lblFHAo2SignalType.Text = outputUnitsConvert(tbAVC6_AoCfg2Units.Text)
        lblFHAo2FSOutput.Text = Format(Val(tbAVC6_aoScale2FullScaleOutput.Text), "0")

        ' The cases here are strings with a leading space and are compared as text. "1" without
        ' the space matches nothing and leaves the label unchanged.
        Select Case tbAVC6_purgeCfgHowPurge.Text
            Case " 0"
                lblFHPurgeConfig.Text = "Purge Disabled"
            Case " 1"
                lblFHPurgeConfig.Text = "Purge using actuator override at " + Format(Val(tbAVC6_purgeCfgPurgeAct.Text), "0") + "%"
            Case " 2"
                lblFHPurgeConfig.Text = "Purge using Airflow setpoint override  =" + tbAVC6_purgeCfgPurgeCfm.Text
            Case " 3"
                lblFHPurgeConfig.Text = "Purge Using Airflow Max Vol (DI Select)"
        End Select

        ' Text is compared with 3 numerically. One or two channels show the first offset as a
        ' percent. With three or more, the two offsets are averaged, so 0.5 and 0.25 give (50 +
        ' 25) / 2 = 37.5, printed as "37.5%".
        If tbAVC6_ActiveChannels.Text < 3 Then
            lblFHFieldCalVolOffset.Text = (Val(tbAVC6_adjCfm0.Text * 100)) & "%"
        Else
            lblFHFieldCalVolOffset.Text = ((Val(tbAVC6_adjCfm0.Text * 100) + Val(tbAVC6_adjCfm1.Text * 100)) / 2) & "%"
        End If

        ' The open-area adjustment is rounded to one decimal place.
        lblFHFieldCalVelOffset.Text = Format(Val(tbAVC6_sashDefFvOpenAreaAdjust.Text), "0.0")
        lblFHMacAddress.Text = tbAVC6_macAddress.Text
        lblFHDataRate.Text = tbAVC6_BACnetSpeed.Text


        ' The BACnet volume unit code maps to an abbreviation. The velocity unit code below is
        ' shown as raw text without mapping.
        Select Case tbAVC6_BacNetVolUnits.Text
            Case 0
                lblFHAfVolUnits.Text = "CFM"
            Case 1
                lblFHAfVolUnits.Text = "CMS"
            Case 2
                lblFHAfVolUnits.Text = "CMM"
            Case 3
                lblFHAfVolUnits.Text = "CMH"
            Case 4
                lblFHAfVolUnits.Text = "LPS"
            Case 5
                lblFHAfVolUnits.Text = "LPM"
        End Select

        lblFHBacnetDefaultSetpoint.Text = Public_Functions.convertCfmToUiUnits(Val(tbAVC6_flSafeSet_bacNETDefaultStpt.Text))
        lblFHInstanceNumber.Text = tbAVC6_BACnetDeviceId.Text
        lblFHAfVelUnits.Text = tbAVC6_BacNetVelUnits.Text

        ' A sash mode of 0 means no sash inputs, so the four setpoints are treated as airflow
        ' volumes. Any other mode treats them as face velocities and converts them to velocity
        ' units.
        If Val(tbAVC6_sashDefSashMode.Text) = 0 Then
            lblFH_vav0_cfg_setpoint.Text = Public_Functions.convertCfmToUiUnits(tbAVC6_vavCfg0Setpoint.Text)
            lblFH_vav1_cfg_setpoint.Text = Public_Functions.convertCfmToUiUnits(tbAVC6_vavCfg1Setpoint.Text)
            lblFH_vav2_cfg_setpoint.Text = Public_Functions.convertCfmToUiUnits(tbAVC6_vavCfg2Setpoint.Text)
            lblFH_vav3_cfg_setpoint.Text = Public_Functions.convertCfmToUiUnits(tbAVC6_vavCfg3Setpoint.Text)
        Else
            lblFH_vav0_cfg_setpoint.Text = Public_Functions.convertFpmToUiVelUnits(tbAVC6_vavCfg0Setpoint.Text)
            lblFH_vav1_cfg_setpoint.Text = Public_Functions.convertFpmToUiVelUnits(tbAVC6_vavCfg1Setpoint.Text)
            lblFH_vav2_cfg_setpoint.Text = Public_Functions.convertFpmToUiVelUnits(tbAVC6_vavCfg2Setpoint.Text)
            lblFH_vav3_cfg_setpoint.Text = Public_Functions.convertFpmToUiVelUnits(tbAVC6_vavCfg3Setpoint.Text)
        End If

        ' Minimum and maximum volumes are always converted as airflow, whatever the sash mode.
        lblFH_vav0_Cfg_cfmMinVol.Text = Public_Functions.convertCfmToUiUnits(tbAVC6_vavCfg0CfmMinVol.Text)
        lblFH_vav0_Cfg_cfmMaxVol.Text = Public_Functions.convertCfmToUiUnits(tbAVC6_vavCfg0CfmMaxVol.Text)
        lblFH_vav1_Cfg_cfmMinVol.Text = Public_Functions.convertCfmToUiUnits(tbAVC6_vavCfg1CfmMinVol.Text)
        lblFH_vav1_Cfg_cfmMaxVol.Text = Public_Functions.convertCfmToUiUnits(tbAVC6_vavCfg1CfmMaxVol.Text)
        lblFH_vav2_Cfg_cfmMinVol.Text = Public_Functions.convertCfmToUiUnits(tbAVC6_vavCfg2CfmMinVol.Text)
        lblFH_vav2_Cfg_cfmMaxVol.Text = Public_Functions.convertCfmToUiUnits(tbAVC6_vavCfg2CfmMaxVol.Text)
        lblFH_vav3_Cfg_cfmMinVol.Text = Public_Functions.convertCfmToUiUnits(tbAVC6_vavCfg3CfmMinVol.Text)
        lblFH_vav3_Cfg_cfmMaxVol.Text = Public_Functions.convertCfmToUiUnits(tbAVC6_vavCfg3CfmMaxVol.Text)

        lblFHdi0CfgActiveInactiveDelay.Text = tbAVC6_diCfg0ActiveInactiveDelay.Text
        lblFHdi0CfgInactiveActiveDelay.Text = tbAVC6_diCfg0InactiveActiveDelay.Text
        ' Val returns a Double, and "1" is converted to a number for the comparison, so "1" and
        ' "1.0" both count as enabled.
        If Val(tbAVC6_diCfg0Enable.Text) = "1" Then
            Label175.Text = "DI-1 = Enabled"
        Else
            Label175.Text = "DI-1 = Disabled"
        End If

        lblFHdi0CfgLcdMessage.Text = tbAVC6_diCfg0LcdMessage.Text
        lblFHdi1CfgActiveInactiveDelay.Text = tbAVC6_diCfg1ActiveInactiveDelay.Text
        lblFHdi1CfgInactiveActiveDelay.Text = tbAVC6_diCfg1InactiveActiveDelay.Text
        If Val(tbAVC6_diCfg1Enable.Text) = "1" Then
            Label176.Text = "DI-2 = Enabled"
        Else
            Label176.Text = "DI-2 = Disabled"
        End If

        lblFHdi1CfgLcdMessage.Text = tbAVC6_diCfg1LcdMessage.Text

        ' The analog input's minimum and maximum scale inputs are shown as volume limits in the
        ' user's airflow units.
        lblFHMinVolLimit.Text = Public_Functions.convertCfmToUiUnits(tbAVC6_aiScale1_MinInput.Text)
        lblFHMaxVolLimit.Text = Public_Functions.convertCfmToUiUnits(tbAVC6_aiScale1_MaxInput.Text)

        ' The four vavCfg blocks, 0 to 3, fill the OpenOpen, ClosedOpen, OpenClosed and
        ' ClosedClosed label sets in that order. In each block, the low and high limits are
        ' converted to UI units, while the deviation and sash position limits are copied as raw
        ' text.
        lblFHLowVelOpenOpen.Text = Public_Functions.convertFpmToUiVelUnits(tbAVC6_vavCfg0FvAlarmLowerLimit.Text)
        lblFHHighVelOpenOpen.Text = Public_Functions.convertFpmToUiVelUnits(tbAVC6_vavCfg0FvAlarmUpperLimit.Text)
        lblFHFaceVelSetpointDevOpenOpen.Text = tbAVC6_vavCfg0FvDevAlarmUpperLimit.Text
        lblFHLowVolOpenOpen.Text = Public_Functions.convertCfmToUiUnits(tbAVC6_vavCfg0CfmAlarmLowerLimit.Text)
        lblFHHighVolOpenOpen.Text = Public_Functions.convertCfmToUiUnits(tbAVC6_vavCfg0CfmAlarmUpperLimit.Text)
        lblFHVolSetpointDevOpenOpen.Text = tbAVC6_vavCfg0CfmDevAlarmUpperLimit.Text
        lblFHSashPositionAlarmOpenOpen.Text = tbAVC6_vavCfg0SashPositionAlarmUpperLimit.Text

        lblFHLowVelClosedOpen.Text = Public_Functions.convertFpmToUiVelUnits(tbAVC6_vavCfg1FvAlarmLowerLimit.Text)
        lblFHHighVelClosedOpen.Text = Public_Functions.convertFpmToUiVelUnits(tbAVC6_vavCfg1FvAlarmUpperLimit.Text)
        lblFHFaceVelSetpointDevClosedOpen.Text = tbAVC6_vavCfg1FvDevAlarmUpperLimit.Text
        lblFHLowVolClosedOpen.Text = Public_Functions.convertCfmToUiUnits(tbAVC6_vavCfg1CfmAlarmLowerLimit.Text)
        lblFHHighVolClosedOpen.Text = Public_Functions.convertCfmToUiUnits(tbAVC6_vavCfg1CfmAlarmUpperLimit.Text)
        lblFHVolSetpointDevClosedOpen.Text = tbAVC6_vavCfg1CfmDevAlarmUpperLimit.Text
        lblFHSashPositionAlarmClosedOpen.Text = tbAVC6_vavCfg1SashPositionAlarmUpperLimit.Text

        lblFHLowVelOpenClosed.Text = Public_Functions.convertFpmToUiVelUnits(tbAVC6_vavCfg2FvAlarmLowerLimit.Text)
        lblFHHighVelOpenClosed.Text = Public_Functions.convertFpmToUiVelUnits(tbAVC6_vavCfg2FvAlarmUpperLimit.Text)
        lblFHFaceVelSetpointDevOpenClosed.Text = tbAVC6_vavCfg2FvDevAlarmUpperLimit.Text
        lblFHLowVolOpenClosed.Text = Public_Functions.convertCfmToUiUnits(tbAVC6_vavCfg2CfmAlarmLowerLimit.Text)
        lblFHHighVolOpenClosed.Text = Public_Functions.convertCfmToUiUnits(tbAVC6_vavCfg2CfmAlarmUpperLimit.Text)
        lblFHVolSetpointDevOpenClosed.Text = tbAVC6_vavCfg2CfmDevAlarmUpperLimit.Text
        lblFHSashPositionAlarmOpenClosed.Text = tbAVC6_vavCfg2SashPositionAlarmUpperLimit.Text

        lblFHLowVelClosedClosed.Text = Public_Functions.convertFpmToUiVelUnits(tbAVC6_vavCfg3FvAlarmLowerLimit.Text)
        lblFHHighVelClosedClosed.Text = Public_Functions.convertFpmToUiVelUnits(tbAVC6_vavCfg3FvAlarmUpperLimit.Text)
        lblFHFaceVelSetpointDevClosedClosed.Text = tbAVC6_vavCfg3FvDevAlarmUpperLimit.Text
        lblFHLowVolClosedClosed.Text = Public_Functions.convertCfmToUiUnits(tbAVC6_vavCfg3CfmAlarmLowerLimit.Text)
        lblFHHighVolClosedClosed.Text = Public_Functions.convertCfmToUiUnits(tbAVC6_vavCfg3CfmAlarmUpperLimit.Text)
        lblFHVolSetpointDevClosedClosed.Text = tbAVC6_vavCfg3CfmDevAlarmUpperLimit.Text
        lblFHSashPositionAlarmClosedClosed.Text = tbAVC6_vavCfg3SashPositionAlarmUpperLimit.Text

        ' Alarm enable states and delays are taken only from vavCfg0. TestIfEnabled turns each
        ' stored flag into display text.
        lblFHVolAlarmEnableState.Text = TestIfEnabled(tbAVC6_vavCfg0CfmAlarmEnable.Text)
        lblFHVolAlarmInDelay.Text = tbAVC6_vavCfg0CfmAlarmInDelay.Text
        lblFHVolAlarmOutDelay.Text = tbAVC6_vavCfg0CfmAlarmOutDelay.Text
        lblFHVolSetpointDeviationAlarmEnableState.Text = TestIfEnabled(tbAVC6_vavCfg0CfmDevAlarmEnable.Text)
        lblFHSetpointVolDevAlarmInDelay.Text = tbAVC6_vavCfg0CfmDevAlarmInDelay.Text
        lblFHSetpointVolDevAlarmOutDelay.Text = tbAVC6_vavCfg0CfmDevAlarmOutDelay.Text
        lblFHVelAlarmEnableState.Text = TestIfEnabled(tbAVC6_vavCfg0FvAlarmEnable.Text)
        lblFHVelAlarmInDelay.Text = tbAVC6_vavCfg0FvAlarmInDelay.Text
        lblFHVelAlarmOutDelay.Text = tbAVC6_vavCfg0FvAlarmOutDelay.Text
        lblFHVelSetpointDeviationAlarmEnableState.Text = TestIfEnabled(tbAVC6_vavCfg0FvDevAlarmEnable.Text)
        lblFHSetpointVelDevAlarmInDelay.Text = tbAVC6_vavCfg0FvDevAlarmInDelay.Text
        lblFHSetpointVelDevAlarmOutDelay.Text = tbAVC6_vavCfg0FvDevAlarmOutDelay.Text
        lblFHSashPositionAlarmEnableState.Text = TestIfEnabled(tbAVC6_vavCfg0SashPositionAlarmEnable.Text)
        lblFHSashPositionAlarmInDelay.Text = tbAVC6_vavCfg0SashPositionAlarmInDelay.Text
        lblFHSashPositionAlarmOutDelay.Text = tbAVC6_vavCfg0SashPositionAlarmOutDelay.Text

        ' This is an exact string comparison, so "1.0" or " 1" shows "Relay Not Energized".
        If tbAVC6_cfmAlrmPolarity.Text = "1" Then
            lblFHAlarmRelayNormalCondition.Text = "Relay Energized"
        Else
            lblFHAlarmRelayNormalCondition.Text = "Relay Not Energized"
        End If

        ' The DI enable flags are shown a second time here through TestIfEnabled, separately from
        ' the Label175 and Label176 captions set above.
        lblFHDi1EnableDisable.Text = TestIfEnabled(tbAVC6_diCfg0Enable.Text)
        lblFHDi2EnableDisable.Text = TestIfEnabled(tbAVC6_diCfg1Enable.Text)
    End Sub
End Class
