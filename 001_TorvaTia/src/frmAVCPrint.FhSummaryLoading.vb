' Fills the fume hood configuration summary on the print form by reading device settings from the
' form's tbAVC6_ text boxes and writing display text into the lblFH labels and a few numbered
' labels. Coded values become descriptions through Select Case blocks, airflow and velocity
' figures pass through convertCfmToUiUnits and convertFpmToUiVelUnits, and stored fractions are
' scaled into percentages or whole numbers. The source text boxes must already be filled before
' loadFumehoodConfigSummary runs, and Owner must be set because the model number format depends on
' it. Some conversions use CType to Double, which throws on non-numeric text and stops the summary
' partway through.
Partial Public Class frmAVCPrint
    Inherits Form

    Private Sub loadFumehoodConfigSummary()
        ' Assigning Now to a String property converts it with the current culture's date and time
        ' format.
        lblFHPrintDate.Text = Now

        ' The text is compared against integer cases, so it is converted to a number first. A code
        ' outside 0 to 3 matches no case, and the label keeps whatever text it already had; the
        ' same holds for every Select Case below that has no Case Else.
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


        ' The model number format depends on which form opened this one, so Owner must be
        ' non-null. Owners with other names leave lblFHModelNumber unchanged.
        If Owner.Name = "frmAVCConverter" Then

            ' The size of the converter's model text box acts as a layout flag. At 165 wide, the
            ' full model string is shown as is; at 55 wide, the short model string is joined with
            ' the converter's selected actuator type and this form's option text, separated by
            ' dashes.
            If frmAVCConverter.tbAVC6_DevModelString.Size = New Size(165, 20) Then
                ' The text is taken from this form's own model text box, not from the converter's.
                lblFHModelNumber.Text = tbAVC6_DevModelString.Text
            ElseIf frmAVCConverter.tbAVC6_DevModelString.Size = New Size(55, 20) Then
                lblFHModelNumber.Text = tbAVC6_DevModelString.Text & "-" & frmAVCConverter.cbAVC6_actuatorType.SelectedItem & "-" & tbAVC6_ModelOptions.Text

            End If

        ElseIf Owner.Name = "frmAVCViewer" Or Owner.Name = "frmAVR6Viewer" Then

            lblFHModelNumber.Text = tbAVC6_DevModelString.Text

        End If


        lblFHTag.Text = tbAVC6_DevTagString.Text
        lblFHDateOfMfg.Text = UnixTimestampToDateTime(tbAVC6_DevMfrDate.Text)
        lblFHEsn.Text = tbAVC6_ElecSerialNumber.Text
        lblFHVer.Text = tbAVC6_TransmitterVersion.Text

        ' With more than two active channels, the full scale is the sum of both channel-pair
        ' maximums, so 1000 and 800 give 1800; otherwise only the first pair counts. Val turns
        ' non-numeric text into 0 instead of throwing.
        If Val(tbAVC6_ActiveChannels.Text) > 2 Then
            lblFHAvcFullScale.Text = Val(tbAVC6_maxCfm1_2.Text) + Val(tbAVC6_maxCfm3_4.Text)
        Else
            lblFHAvcFullScale.Text = Val(tbAVC6_maxCfm1_2.Text)
        End If

        ' Only the exact setting "Inch" selects inch captions, and any other value falls through
        ' to centimetres. The six unit captions always change together.
        Select Case My.Settings.LinearUiUnits

            Case "Inch"
                Label225.Text = "Inch"
                Label226.Text = "Inch"
                Label227.Text = "Inch"
                Label228.Text = "Inch"
                Label229.Text = "Inch"
                Label230.Text = "Inch"
            Case Else
                Label225.Text = "cm"
                Label226.Text = "cm"
                Label227.Text = "cm"
                Label228.Text = "cm"
                Label229.Text = "cm"
                Label230.Text = "cm"

        End Select

        ' The sash mode also decides, further down, whether the four setpoints are shown as volume
        ' or as velocity.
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

        ' Sash dimensions are copied as stored, with no unit conversion.
        lblFHMaxVertSashOpenWidth.Text = tbAVC6_sashDefMaxVertWidthFt.Text
        lblFHMaxVertSashOpenHeight.Text = tbAVC6_sashDefMaxVertHeightFt.Text
        lblFHMaxHorzSashOpenWidth.Text = tbAVC6_sashDefMaxHorzWidthFt.Text
        lblFHMaxHorzSashOpenHeight.Text = tbAVC6_sashDefMaxHorzHeightFt.Text

        lblFHBypassOpeningHeight.Text = tbAVC6_sashDefBypassSlotHeightFt.Text
        lblFHAirfoilSlotHeight.Text = tbAVC6_sashDefAirFoilSlotHeightFt.Text

        ' The bias value goes through the same volume conversion as the other airflow figures.
        lblFHSetpointOffset.Text = convertCfmToUiUnits(tbAVC6_cfmBiasSetValue.Text)

        ' The deadband is stored as a fraction and shown as a whole percent, so 0.05 displays as
        ' "5".
        lblFHDeadband.Text = Format(Val(tbAVC6_flPid_DeadBand.Text) * 100, "#0")
        lblFHCloseValveSetpoint.Text = convertCfmToUiUnits(Val(tbAVC6_flPid_MinFlow.Text))
        lblFHPidP.Text = Format(Val(tbAVC6_flPid_P.Text) * 100, "#0")
        ' The integral gain is scaled by 10000 rather than 100, so 0.0012 displays as "12".
        lblFHPidI.Text = Format(Val(tbAVC6_flPid_I.Text) * 10000, "#0")
        lblFHValveUpperLimit.Text = Format(Val(tbAVC6_actLimit_hi.Text), "#0")
        lvlFHValveLowerLimit.Text = Format(Val(tbAVC6_actLimit_lo.Text), "#0")

        ' In mode 0, the output is off and held at the user setting, so a setting of 50 reads "OFF
        ' at 50%".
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

        ' Filters are stored as a retained fraction and shown as the remaining percentage, so 0.75
        ' gives (1 - 0.75) * 100 = "25%". CType throws if the text is not numeric.
        lblFHAo1AirflowVolumeFilter.Text = ((1 - CType(tbAVC6_AoCfmFilter.Text, Double)) * 100).ToString & "%"
        lblFHAo1FaceVelocityFilter.Text = ((1 - CType(tbAVC6_AOFvFilter.Text, Double)) * 100).ToString & "%"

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

        ' Both analog outputs read the same two filter text boxes, so the AO-2 filter labels
        ' always match AO-1.
        lblFHAo2AirflowVolumeFilter.Text = ((1 - CType(tbAVC6_AoCfmFilter.Text, Double)) * 100).ToString & "%"
        lblFHAo2FaceVelocityFilter.Text = ((1 - CType(tbAVC6_AOFvFilter.Text, Double)) * 100).ToString & "%"

        lblFHAo2SignalType.Text = outputUnitsConvert(tbAVC6_AoCfg2Units.Text)
        lblFHAo2FSOutput.Text = Format(Val(tbAVC6_aoScale2FullScaleOutput.Text), "0")

        ' The cases are strings with a leading space, so only text stored in exactly that form
        ' matches. A plain "1", for example, leaves lblFHPurgeConfig unchanged.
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


        ' With fewer than three channels, only the first adjustment is shown. Otherwise the two
        ' adjustments are averaged: 0.5 and 0.25 give (50 + 25) / 2 = "37.5%".
        If CType(tbAVC6_ActiveChannels.Text, Double) < 3.0 Then

            lblFHFieldCalVolOffset.Text = Val(CType(tbAVC6_adjCfm0.Text, Double) * 100) & "%"

        Else

            lblFHFieldCalVolOffset.Text = (Val(CType(tbAVC6_adjCfm0.Text, Double) * 100) + Val(CType(tbAVC6_adjCfm1.Text, Double) * 100)) / 2 & "%"

        End If


        ' The open-area adjustment is shown with one decimal place.
        lblFHFieldCalVelOffset.Text = Format(Val(tbAVC6_sashDefFvOpenAreaAdjust.Text), "0.0")


        lblFHMacAddress.Text = tbAVC6_macAddress.Text

        lblFHDataRate.Text = tbAVC6_BACnetSpeed.Text

        ' Volume unit codes 0 to 5 map to abbreviations, while the velocity units further down are
        ' copied as raw text.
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

        lblFHBacnetDefaultSetpoint.Text = convertCfmToUiUnits(Val(tbAVC6_flSafeSet_bacNETDefaultStpt.Text))

        lblFHInstanceNumber.Text = tbAVC6_BACnetDeviceId.Text
        lblFHAfVelUnits.Text = tbAVC6_BacNetVelUnits.Text

        ' Sash mode 0 means no sash inputs, so the four configuration setpoints are treated as
        ' airflow volumes. Any other mode treats them as face velocities.
        If Val(tbAVC6_sashDefSashMode.Text) = 0 Then
            lblFH_vav0_cfg_setpoint.Text = convertCfmToUiUnits(tbAVC6_vavCfg0Setpoint.Text)
            lblFH_vav1_cfg_setpoint.Text = convertCfmToUiUnits(tbAVC6_vavCfg1Setpoint.Text)
            lblFH_vav2_cfg_setpoint.Text = convertCfmToUiUnits(tbAVC6_vavCfg2Setpoint.Text)
            lblFH_vav3_cfg_setpoint.Text = convertCfmToUiUnits(tbAVC6_vavCfg3Setpoint.Text)
        Else
            lblFH_vav0_cfg_setpoint.Text = convertFpmToUiVelUnits(tbAVC6_vavCfg0Setpoint.Text)
            lblFH_vav1_cfg_setpoint.Text = convertFpmToUiVelUnits(tbAVC6_vavCfg1Setpoint.Text)
            lblFH_vav2_cfg_setpoint.Text = convertFpmToUiVelUnits(tbAVC6_vavCfg2Setpoint.Text)
            lblFH_vav3_cfg_setpoint.Text = convertFpmToUiVelUnits(tbAVC6_vavCfg3Setpoint.Text)
        End If


        ' Minimum and maximum volumes are always airflow, whatever the sash mode.
        lblFH_vav0_Cfg_cfmMinVol.Text = convertCfmToUiUnits(tbAVC6_vavCfg0CfmMinVol.Text)
        lblFH_vav0_Cfg_cfmMaxVol.Text = convertCfmToUiUnits(tbAVC6_vavCfg0CfmMaxVol.Text)
        lblFH_vav1_Cfg_cfmMinVol.Text = convertCfmToUiUnits(tbAVC6_vavCfg1CfmMinVol.Text)
        lblFH_vav1_Cfg_cfmMaxVol.Text = convertCfmToUiUnits(tbAVC6_vavCfg1CfmMaxVol.Text)
        lblFH_vav2_Cfg_cfmMinVol.Text = convertCfmToUiUnits(tbAVC6_vavCfg2CfmMinVol.Text)
        lblFH_vav2_Cfg_cfmMaxVol.Text = convertCfmToUiUnits(tbAVC6_vavCfg2CfmMaxVol.Text)
        lblFH_vav3_Cfg_cfmMinVol.Text = convertCfmToUiUnits(tbAVC6_vavCfg3CfmMinVol.Text)
        lblFH_vav3_Cfg_cfmMaxVol.Text = convertCfmToUiUnits(tbAVC6_vavCfg3CfmMaxVol.Text)

        lblFHdi0CfgActiveInactiveDelay.Text = tbAVC6_diCfg0ActiveInactiveDelay.Text
        lblFHdi0CfgInactiveActiveDelay.Text = tbAVC6_diCfg0InactiveActiveDelay.Text

        ' Val returns a Double, which is compared with the string "1" after conversion, so only a
        ' value of exactly 1 counts as enabled.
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

        ' The analog input scale limits are displayed as airflow volume limits.
        lblFHMinVolLimit.Text = convertCfmToUiUnits(tbAVC6_aiScale1_MinInput.Text)
        lblFHMaxVolLimit.Text = convertCfmToUiUnits(tbAVC6_aiScale1_MaxInput.Text)

        ' Each of the four blocks covers one configuration index (0 to 3) and one open/closed
        ' combination in the label names. Velocity and volume limits are converted to UI units,
        ' while deviation and sash position limits are copied unconverted.
        lblFHLowVelOpenOpen.Text = convertFpmToUiVelUnits(tbAVC6_vavCfg0FvAlarmLowerLimit.Text)
        lblFHHighVelOpenOpen.Text = convertFpmToUiVelUnits(tbAVC6_vavCfg0FvAlarmUpperLimit.Text)
        lblFHFaceVelSetpointDevOpenOpen.Text = tbAVC6_vavCfg0FvDevAlarmUpperLimit.Text
        lblFHLowVolOpenOpen.Text = convertCfmToUiUnits(tbAVC6_vavCfg0CfmAlarmLowerLimit.Text)
        lblFHHighVolOpenOpen.Text = convertCfmToUiUnits(tbAVC6_vavCfg0CfmAlarmUpperLimit.Text)
        lblFHVolSetpointDevOpenOpen.Text = tbAVC6_vavCfg0CfmDevAlarmUpperLimit.Text
        lblFHSashPositionAlarmOpenOpen.Text = tbAVC6_vavCfg0SashPositionAlarmUpperLimit.Text

        lblFHLowVelClosedOpen.Text = convertFpmToUiVelUnits(tbAVC6_vavCfg1FvAlarmLowerLimit.Text)
        lblFHHighVelClosedOpen.Text = convertFpmToUiVelUnits(tbAVC6_vavCfg1FvAlarmUpperLimit.Text)
        lblFHFaceVelSetpointDevClosedOpen.Text = tbAVC6_vavCfg1FvDevAlarmUpperLimit.Text
        lblFHLowVolClosedOpen.Text = convertCfmToUiUnits(tbAVC6_vavCfg1CfmAlarmLowerLimit.Text)
        lblFHHighVolClosedOpen.Text = convertCfmToUiUnits(tbAVC6_vavCfg1CfmAlarmUpperLimit.Text)
        lblFHVolSetpointDevClosedOpen.Text = tbAVC6_vavCfg1CfmDevAlarmUpperLimit.Text
        lblFHSashPositionAlarmClosedOpen.Text = tbAVC6_vavCfg1SashPositionAlarmUpperLimit.Text

        lblFHLowVelOpenClosed.Text = convertFpmToUiVelUnits(tbAVC6_vavCfg2FvAlarmLowerLimit.Text)
        lblFHHighVelOpenClosed.Text = convertFpmToUiVelUnits(tbAVC6_vavCfg2FvAlarmUpperLimit.Text)
        lblFHFaceVelSetpointDevOpenClosed.Text = tbAVC6_vavCfg2FvDevAlarmUpperLimit.Text
        lblFHLowVolOpenClosed.Text = convertCfmToUiUnits(tbAVC6_vavCfg2CfmAlarmLowerLimit.Text)
        lblFHHighVolOpenClosed.Text = convertCfmToUiUnits(tbAVC6_vavCfg2CfmAlarmUpperLimit.Text)
        lblFHVolSetpointDevOpenClosed.Text = tbAVC6_vavCfg2CfmDevAlarmUpperLimit.Text
        lblFHSashPositionAlarmOpenClosed.Text = tbAVC6_vavCfg2SashPositionAlarmUpperLimit.Text


        lblFHLowVelClosedClosed.Text = convertFpmToUiVelUnits(tbAVC6_vavCfg3FvAlarmLowerLimit.Text)
        lblFHHighVelClosedClosed.Text = convertFpmToUiVelUnits(tbAVC6_vavCfg3FvAlarmUpperLimit.Text)
        lblFHFaceVelSetpointDevClosedClosed.Text = tbAVC6_vavCfg3FvDevAlarmUpperLimit.Text
        lblFHLowVolClosedClosed.Text = convertCfmToUiUnits(tbAVC6_vavCfg3CfmAlarmLowerLimit.Text)
        lblFHHighVolClosedClosed.Text = convertCfmToUiUnits(tbAVC6_vavCfg3CfmAlarmUpperLimit.Text)
        lblFHVolSetpointDevClosedClosed.Text = tbAVC6_vavCfg3CfmDevAlarmUpperLimit.Text
        lblFHSashPositionAlarmClosedClosed.Text = tbAVC6_vavCfg3SashPositionAlarmUpperLimit.Text

        ' The enable states and delays for every alarm type are taken from configuration 0 only,
        ' not from configurations 1 to 3.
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

        ' Only the exact text "1" means the relay is energized in the normal condition; any other
        ' text reads as not energized.
        If tbAVC6_cfmAlrmPolarity.Text = "1" Then

            lblFHAlarmRelayNormalCondition.Text = "Relay Energized"

        Else

            lblFHAlarmRelayNormalCondition.Text = "Relay Not Energized"

        End If

        ' The same enable fields as in the DI-1 and DI-2 checks above are shown again, this time
        ' through TestIfEnabled.
        lblFHDi1EnableDisable.Text = TestIfEnabled(tbAVC6_diCfg0Enable.Text)
        lblFHDi2EnableDisable.Text = TestIfEnabled(tbAVC6_diCfg1Enable.Text)



    End Sub

End Class
