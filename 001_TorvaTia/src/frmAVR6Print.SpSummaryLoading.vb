' Fills the setpoint-configuration summary page of this print form by copying device settings from
' text boxes and several AVC5_ values into labels, radio buttons and a panel. A single method does
' all the work in one pass. Airflow figures go through convertCfmToUiUnits, analog input types
' through convertAiType and output units through outputUnitsConvert before they are shown. Stored
' fractions such as PID gains, deadband, filters and percent adjustments become whole numbers or
' percentages here. The form needs an Owner before the call, because the model-number branch reads
' Owner.Name.
Imports TorvaTia.Public_Functions
Imports TorvaTia.uiFunctionality_Common
Imports TorvaTia.General_Window_Functionality
Imports TorvaTia.CheckFunctionByUnitType

Partial Public Class frmAVR6Print
    Inherits System.Windows.Forms.Form

    Private Sub loadSetpointConfigSummary()
        lblSPPrintDate.Text = Now
        ' The model number source depends on which form opened this one. With any other owner the
        ' label keeps its previous text.
        If Owner.Name = "frmAVCConverter" Then
            ' The size of frmAVCConverter's model box picks the format. A 165x20 box gives the
            ' string as is. A 55x20 box gives the base string joined by hyphens to the actuator
            ' type and options. Any other size leaves the label unchanged.
            If frmAVCConverter.tbAVC6_DevModelString.Size = New Size(165, 20) Then
                lblSPModelNumber.Text = tbAVC6_DevModelString.Text
            ElseIf frmAVCConverter.tbAVC6_DevModelString.Size = New Size(55, 20) Then
                lblSPModelNumber.Text = tbAVC6_DevModelString.Text & "-" & cbAVC6_actuatorType.Text & "-" & tbAVC6_ModelOptions.Text
            End If

        ElseIf Owner.Name = "frmAVCViewer" Then
            lblSPModelNumber.Text = tbAVC6_DevModelString.Text
        End If

        lblSPTag.Text = tbAVC6_DevTagString.Text
        ' The manufacture date is held as Unix timestamp text and converted to a date for display.
        lblSPDateOfMfg.Text = UnixTimestampToDateTime(tbAVC6_DevMfrDate.Text)
        lblSPEsn.Text = tbAVC6_ElecSerialNumber.Text
        lblSPVer.Text = tbAVC6_TransmitterVersion.Text
        ' More than two active channels means a second sensor pair is in use, so full scale is the
        ' sum of both pairs. For example, 500 and 300 give 800. Val yields 0 for empty or
        ' non-numeric text, which falls to the single-pair branch.
        If Val(tbAVC6_ActiveChannels.Text) > 2 Then
            lblSPAvcFullScale.Text = Val(tbAVC6_maxCfm1_2.Text) + Val(tbAVC6_maxCfm3_4.Text)
        Else
            lblSPAvcFullScale.Text = Val(tbAVC6_maxCfm1_2.Text)
        End If
        ' Modes 1, 2 and 3 each check exactly one input button. Any other value leaves all three
        ' buttons as they were.
        Select Case tbAVC6_avSet1_Mode.Text
            Case 1
                rbSPAnalogInput.Checked = True
                rbSPBacnetInput.Checked = False
                rbSPDryContactInput.Checked = False
            Case 2
                rbSPAnalogInput.Checked = False
                rbSPBacnetInput.Checked = True
                rbSPDryContactInput.Checked = False
            Case 3
                rbSPAnalogInput.Checked = False
                rbSPBacnetInput.Checked = False
                rbSPDryContactInput.Checked = True
        End Select
        lblSPAISignalType.Text = convertAiType(tbAVC6_aiScale1_Type.Text)
        ' The x calibration points are printed as plain numbers with two decimals. The y points
        ' are airflow values and pass through unit conversion.
        lblSPAIInMin.Text = Format(Val(AVC5_aiScale1_SecondaryCal1x), "#0.00")
        lblSPAIInMax.Text = Format(Val(AVC5_aiScale1_SecondaryCal2x), "#0.00")
        lblSPAIInAfVolMin.Text = convertCfmToUiUnits(Format(Val(AVC5_aiScale1_SecondaryCal1y), "#0.00"))
        lblSPAIInAfMax.Text = convertCfmToUiUnits(Format(Val(AVC5_aiScale1_SecondaryCal2y), "#0.00"))
        lblSPAIInAfSetpointMin.Text = convertCfmToUiUnits(Val(tbAVC6_aiScale1_MinInput.Text))
        lblSPAIInAfSetpointMax.Text = convertCfmToUiUnits(Val(tbAVC6_aiScale1_MaxInput.Text))
        ' The four labels take cavSet1, cavSet3, cavSet2 and cavSet4 in that order. Settings 2 and
        ' 3 are therefore placed crosswise to their numbering, so keep this pairing when editing.
        lblSPDiOpenOpen.Text = convertCfmToUiUnits(Format(Val(AVC5_cavSet1), "#0"))
        lblSPDiOpenClosed.Text = convertCfmToUiUnits(Format(Val(AVC5_cavSet3), "#0"))
        lblSPDiClosedOpen.Text = convertCfmToUiUnits(Format(Val(AVC5_cavSet2), "#0"))
        lblSPDiClosedClosed.Text = convertCfmToUiUnits(Format(Val(AVC5_cavSet4), "#0"))

        lblSPMacAddress.Text = tbAVC6_macAddress.Text
        lblSPDataRate.Text = tbAVC6_BACnetSpeed.Text
        ' Unit codes 0 to 5 each pick one abbreviation. Any other code leaves the label unchanged.
        Select Case tbAVC6_BacNetVolUnits.Text
            Case 0
                lblSPAfVolUnits.Text = "CFM"
            Case 1
                lblSPAfVolUnits.Text = "CMS"
            Case 2
                lblSPAfVolUnits.Text = "CMM"
            Case 3
                lblSPAfVolUnits.Text = "CMH"
            Case 4
                lblSPAfVolUnits.Text = "LPS"
            Case 5
                lblSPAfVolUnits.Text = "LPM"

        End Select

        lblSPBacnetDefaultSetpoint.Text = convertCfmToUiUnits(Val(tbAVC6_flSafeSet_bacNETDefaultStpt.Text))
        lblSPInstanceNumber.Text = tbAVC6_BACnetDeviceId.Text
        lblSPPrioLevel.Text = tbAVC6_flPid_BacPrioLvl.Text
        lblSPBACnetPassword.Text = tbAVC6_CpuType.Text
        lblSPSetpointOffset.Text = convertCfmToUiUnits(tbAVC6_cfmBiasSetValue.Text)
        lblSPDeadband.Text = Format(Val(tbAVC6_flPid_DeadBand.Text) * 100, "#0")
        lblSPCloseValveSetpoint.Text = convertCfmToUiUnits(tbAVC6_flPid_MinFlow.Text)
        lblSPPidP.Text = Format(Val(tbAVC6_flPid_P.Text) * 100, "#0")
        lblSPPidI.Text = Format(Val(tbAVC6_flPid_I.Text) * 10000, "#0")
        lblSPValveUpperLimit.Text = Format(Val(tbAVC6_actLimit_hi.Text), "#0")
        lvlSPValveLowerLimit.Text = Format(Val(tbAVC6_actLimit_lo.Text), "#0")
        lblSPMinVolLimit.Text = convertCfmToUiUnits(tbAVC6_aiScale1_MinInput.Text)
        lblSPMaxVolLimit.Text = convertCfmToUiUnits(tbAVC6_aiScale1_MaxInput.Text)
        ' Mode 0 means the output is off at a fixed user percentage, e.g. "OFF at 50%". Modes 1 to
        ' 5 name the signal source, and any other mode leaves the label unchanged.
        Select Case tbAVC6_AoCfg1Mode.Text
            Case 0
                lblSPAo1SignalSource.Text = "OFF at " & tbAVC6_AoCfg1UserSetting.Text & "%"
            Case 1
                lblSPAo1SignalSource.Text = "Measured Airflow"
            Case 2
                lblSPAo1SignalSource.Text = "Face Velocity"
            Case 3
                lblSPAo1SignalSource.Text = "Sash % Open"
            Case 4
                lblSPAo1SignalSource.Text = "Actuator Feedback"
            Case 5
                lblSPAo1SignalSource.Text = "AccuNet"
        End Select

        ' Filters are shown as (1 - factor) x 100 percent, so 0.75 prints as "25%". Unlike the Val
        ' calls, this text is converted implicitly, so empty or non-numeric text raises an
        ' exception instead of becoming 0.
        lblSPAo1AirflowVolumeFilter.Text = (1 - tbAVC6_AoCfmFilter.Text) * 100 & "%"
        lblSPAo1FaceVelocityFilter.Text = (1 - tbAVC6_AOFvFilter.Text) * 100 & "%"
        lblSPAo1SignalType.Text = outputUnitsConvert(tbAVC6_AoCfg1Units.Text)
        lblSPAo1FSOutput.Text = Format(Val(tbAVC6_aoScale1FullScaleOutput.Text), "0")

        Select Case tbAVC6_AoCfg2Mode.Text
            Case 0
                lblSPAo2SignalSource.Text = "OFF at " & tbAVC6_AoCfg2UserSetting.Text & "%"
            Case 1
                lblSPAo2SignalSource.Text = "Measured Airflow"
            Case 2
                lblSPAo2SignalSource.Text = "Face Velocity"
            Case 3
                lblSPAo2SignalSource.Text = "Sash % Open"
            Case 4
                lblSPAo2SignalSource.Text = "Actuator Feedback"
            Case 5
                lblSPAo2SignalSource.Text = "AccuNet"
        End Select

        ' Output 2 reads the same two filter boxes as output 1, so both outputs always print
        ' identical filter percentages.
        lblSPAo2AirflowVolumeFilter.Text = (1 - tbAVC6_AoCfmFilter.Text) * 100 & "%"
        lblSPAo2FaceVelocityFilter.Text = (1 - tbAVC6_AOFvFilter.Text) * 100 & "%"
        lblSPAo2SignalType.Text = outputUnitsConvert(tbAVC6_AoCfg2Units.Text)
        lblSPAo2FSOutput.Text = Format(Val(tbAVC6_aoScale2FullScaleOutput.Text), "0")
        lblSPSensorOn1.Text = tbAVC6_lfecOn1.Text
        lblSPSensorOn2.Text = tbAVC6_lfecOn2.Text
        lblSPSensorOn3.Text = tbAVC6_lfecOn3.Text
        lblSPSensorOn4.Text = tbAVC6_lfecOn4.Text
        lblSPSensorOff1.Text = tbAVC6_lfecOff1.Text
        lblSPSensorOff2.Text = tbAVC6_lfecOff2.Text
        lblSPSensorOff3.Text = tbAVC6_lfecOff3.Text
        lblSPSensorOff4.Text = tbAVC6_lfecOff4.Text
        ' The second-valve panel uses the same channel test as the full-scale sum, so it shows
        ' only when that sum includes the second pair.
        If Val(tbAVC6_ActiveChannels.Text) > 2 Then
            pnlSecondValve.Visible = True
        Else
            pnlSecondValve.Visible = False
        End If
        lblSPSensor1_2FullScale.Text = convertCfmToUiUnits(tbAVC6_maxCfm1_2.Text)
        lblSPSensor3_4FullScale.Text = convertCfmToUiUnits(tbAVC6_maxCfm3_4.Text)
        lblSPSensor1_2CalLowCfm.Text = convertCfmToUiUnits(tbAVC6_CfmCal0Ch1_2LowCfm.Text)
        lblSPSensor1_2CalHighCfm.Text = convertCfmToUiUnits(tbAVC6_CfmCal0Ch1_2HighCfm.Text)
        ' Calibration frequencies are rounded to whole numbers. The percent adjustment is a stored
        ' fraction scaled by 100, so 0.02 prints as "2".
        lblSPSensor1_2CalLowHz.Text = Format(Val(tbAVC6_CfmCal0Ch1_2LowHz.Text), "#0")
        lblSPSensor1_2CalHighHz.Text = Format(Val(tbAVC6_CfmCal0Ch1_2HighHz.Text), "#0")
        lblSPSensor1_2PercentAdj.Text = Format(Val(tbAVC6_adjCfm0.Text) * 100, "#0")
        lblSPSensor3_4CalLowCfm.Text = convertCfmToUiUnits(tbAVC6_CfmCal1Ch3_4LowCfm.Text)
        lblSPSensor3_4CalHighCfm.Text = convertCfmToUiUnits(tbAVC6_CfmCal1Ch3_4HighCfm.Text)
        lblSPSensor3_4CalLowHz.Text = Format(Val(tbAVC6_CfmCal1Ch3_4LowHz.Text), "#0")
        lblSPSensor3_4CalHighHz.Text = Format(Val(tbAVC6_CfmCal1Ch3_4HighHz.Text), "#0")
        lblSPSensor3_4PercentAdj.Text = Format(Val(tbAVC6_adjCfm1.Text) * 100, "#0")
        lblSPHighFlowAlarm.Text = convertCfmToUiUnits(tbAVC6_cfmAlrmUpperThreshold.Text)
        lblSPLowFlowAlarm.Text = convertCfmToUiUnits(tbAVC6_cfmAlrmLowerThreshold.Text)
        lblSPFlowAlarmInDelay.Text = tbAVC6_cfmAlrmInDelay.Text
        lblSPFlowAlarmOutDelay.Text = tbAVC6_cfmAlrmOutDelay.Text
        ' Any positive value counts as enabled. Zero, negative, empty or non-numeric text shows
        ' "Disabled".
        If Val(tbAVC6_cfmAlrmEnabled.Text) > 0 Then
            lblSPFlowAlarmState.Text = "Enabled"
        Else
            lblSPFlowAlarmState.Text = "Disabled"
        End If
        ' The deviation threshold and its delays are copied verbatim, without unit conversion.
        lblSPStptDeviation.Text = tbAVC6_devAlrmUpperThreshold.Text
        lblSPStptDeviationInDelay.Text = tbAVC6_devAlrmInDelay.Text
        lblSPStptDeviationOutDelay.Text = tbAVC6_devAlrmOutDelay.Text
        ' This uses the same rule as the flow alarm: a positive value is enabled, and anything
        ' else is disabled.
        If Val(tbAVC6_devAlrmEnabled.Text) > 0 Then
            lblSPStptDeviationAlarmState.Text = "Enabled"
        Else
            lblSPStptDeviationAlarmState.Text = "Disabled"
        End If
    End Sub

End Class
