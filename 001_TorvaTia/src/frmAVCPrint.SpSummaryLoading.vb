' Fills the setpoint configuration summary on this print form from the tbAVC6_ fields and AVC5_
' values of the same form, sorted into sections for the model header, setpoint input, analog
' input, dry contact, BACnet, PID and limits, two analog outputs, low flow limits, flow sensors
' and alarms. The owner form's Name decides only how the model number is built, and the converter
' path also reads a text box size on that owner. Numbers are read with Val, so blank or
' non-numeric text counts as 0, and airflow values go through convertCfmToUiUnits before display.
' The fields must hold the device data before this runs, because each label is copied once and is
' not refreshed afterwards.
Partial Public Class frmAVCPrint
    Inherits Form

    ''' <summary>
    ''' Sets the print date and fills every summary label; coded values that match no case leave
    ''' their label or radio buttons unchanged.
    ''' </summary>
    Private Sub loadSetpointConfigSummary()
        'Print date on Converter or Viewer

        lblSPPrintDate.Text = Now


        'Populate the form with data from either the Converter or Viewer form
        'Set the data fields according to the data received
        If Owner.Name = "frmAVCConverter" Then
            ' The width of the converter's model text box picks the format: at 165 wide the model
            ' string prints as it is, and at 55 wide it is joined to the actuator type and options
            ' with hyphens, so "AB", "C" and "D" print as "AB-C-D"; any other width leaves the
            ' label unchanged.
            If My.Forms.frmAVCConverter.tbAVC6_DevModelString.Size = New System.Drawing.Size(165, 20) Then
                lblSPModelNumber.Text = tbAVC6_DevModelString.Text

            ElseIf My.Forms.frmAVCConverter.tbAVC6_DevModelString.Size = New System.Drawing.Size(55, 20) Then
                lblSPModelNumber.Text = tbAVC6_DevModelString.Text & "-" & cbAVC6_actuatorType.Text & "-" & tbAVC6_ModelOptions.Text

            End If

        ElseIf Owner.Name = "frmAVCViewer" Or Owner.Name = "frmAVR6Viewer" Then
            ' Viewer owners always print the model string as it is.
            lblSPModelNumber.Text = tbAVC6_DevModelString.Text
        End If

        lblSPTag.Text = tbAVC6_DevTagString.Text

        ' The manufacture date text is handed over as a Unix timestamp and printed as the date it
        ' converts to.
        lblSPDateOfMfg.Text = UnixTimestampToDateTime(tbAVC6_DevMfrDate.Text)

        lblSPEsn.Text = tbAVC6_ElecSerialNumber.Text

        lblSPVer.Text = tbAVC6_TransmitterVersion.Text

        ' With more than two active channels, full scale is the sum of both sensor pairs: 1200
        ' plus 800 prints "2000"; otherwise only channels 1 and 2 count.
        If Val(tbAVC6_ActiveChannels.Text) > 2 Then
            lblSPAvcFullScale.Text = Val(tbAVC6_maxCfm1_2.Text) + Val(tbAVC6_maxCfm3_4.Text)
        Else
            lblSPAvcFullScale.Text = Val(tbAVC6_maxCfm1_2.Text)
        End If

        'Set Setpoint Input Type
        Select Case tbAVC6_avSet1_Mode.Text
            ' Exactly one radio button ends up checked for modes 1 to 3; any other mode leaves
            ' them as they were.
            Case "1"
                rbSPAnalogInput.Checked = True
                rbSPBacnetInput.Checked = False
                rbSPDryContactInput.Checked = False
            Case "2"
                rbSPAnalogInput.Checked = False
                rbSPBacnetInput.Checked = True
                rbSPDryContactInput.Checked = False
            Case "3"
                rbSPAnalogInput.Checked = False
                rbSPBacnetInput.Checked = False
                rbSPDryContactInput.Checked = True
        End Select

        ''Set the Analog Input Parameters
        lblSPAISignalType.Text = convertAiType(tbAVC6_aiScale1_Type.Text)
        ' "#0.00" always prints two decimals, so a value of 2 prints as "2.00" and a blank value
        ' as "0.00".
        lblSPAIInMin.Text = Format(Val(AVC5_aiScale1_SecondaryCal1x), "#0.00")
        lblSPAIInMax.Text = Format(Val(AVC5_aiScale1_SecondaryCal2x), "#0.00")
        ' The airflow points are formatted to two decimals first, and that string is what goes to
        ' the unit conversion.
        lblSPAIInAfVolMin.Text = convertCfmToUiUnits(Format(Val(AVC5_aiScale1_SecondaryCal1y), "#0.00"))
        lblSPAIInAfMax.Text = convertCfmToUiUnits(Format(Val(AVC5_aiScale1_SecondaryCal2y), "#0.00"))
        lblSPAIInAfSetpointMin.Text = convertCfmToUiUnits(Val(tbAVC6_aiScale1_MinInput.Text))
        lblSPAIInAfSetpointMax.Text = convertCfmToUiUnits(Val(tbAVC6_aiScale1_MaxInput.Text))

        ''Set the Dry Contact Input Parameters
        lblSPDiOpenOpen.Text = convertCfmToUiUnits(Format(Val(AVC5_cavSet1), "#0"))
        lblSPDiOpenClosed.Text = convertCfmToUiUnits(Format(Val(AVC5_cavSet3), "#0"))
        lblSPDiClosedOpen.Text = convertCfmToUiUnits(Format(Val(AVC5_cavSet2), "#0"))
        lblSPDiClosedClosed.Text = convertCfmToUiUnits(Format(Val(AVC5_cavSet4), "#0"))

        'Set the Bacnet Setpoint Parameters
        lblSPMacAddress.Text = tbAVC6_macAddress.Text
        lblSPDataRate.Text = tbAVC6_BACnetSpeed.Text

        ' The string code is compared with the integer cases, so "3" selects "CMH"; a code with no
        ' case leaves the label unchanged.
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

        ' PID and Limits
        lblSPSetpointOffset.Text = convertCfmToUiUnits(tbAVC6_cfmBiasSetValue.Text)
        lblSPDeadband.Text = Format(Val(tbAVC6_flPid_DeadBand.Text) * 100, "#0")
        lblSPCloseValveSetpoint.Text = convertCfmToUiUnits(tbAVC6_flPid_MinFlow.Text)
        lblSPPidP.Text = Format(Val(tbAVC6_flPid_P.Text) * 100, "#0")
        lblSPPidI.Text = Format(Val(tbAVC6_flPid_I.Text) * 10000, "#0")
        lblSPValveUpperLimit.Text = Format(Val(tbAVC6_actLimit_hi.Text), "#0")
        lvlSPValveLowerLimit.Text = Format(Val(tbAVC6_actLimit_lo.Text), "#0")
        ' These limits read the same analog input min and max fields as the setpoint range above,
        ' passed as raw text instead of through Val.
        lblSPMinVolLimit.Text = convertCfmToUiUnits(tbAVC6_aiScale1_MinInput.Text)
        lblSPMaxVolLimit.Text = convertCfmToUiUnits(tbAVC6_aiScale1_MaxInput.Text)

        'Set the Analog Output 1 Parameters
        Select Case tbAVC6_AoCfg1Mode.Text
            ' Mode 0 prints the fixed user output, for example "OFF at 50%"; modes 1 to 5 name the
            ' signal source.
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

        ' The stored filter value is the weight of the new reading, so the printout shows its
        ' complement. A stored 0.2 prints as (1 - 0.2) * 100 = "80%". The airflow filter is
        ' converted implicitly, so blank text throws; the face velocity filter, which an AVR6
        ' file does not hold, is read with Val.
        lblSPAo1AirflowVolumeFilter.Text = ((1 - tbAVC6_AoCfmFilter.Text) * 100) & "%"
        ' A blank face velocity filter reads as 0 and prints "100%".
        lblSPAo1FaceVelocityFilter.Text = ((1 - Val(tbAVC6_AOFvFilter.Text)) * 100) & "%"
        lblSPAo1SignalType.Text = outputUnitsConvert(tbAVC6_AoCfg1Units.Text)
        ' The "0" format rounds to a whole number, so 9.6 prints "10".
        lblSPAo1FSOutput.Text = Format(Val(tbAVC6_aoScale1FullScaleOutput.Text), "0")

        'Set the Analog Output 2 Parameters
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

        ' Output 2 reads the same two filter fields as output 1, so both outputs always print the
        ' same filter percentages.
        lblSPAo2AirflowVolumeFilter.Text = ((1 - tbAVC6_AoCfmFilter.Text) * 100) & "%"
        lblSPAo2FaceVelocityFilter.Text = ((1 - Val(tbAVC6_AOFvFilter.Text)) * 100) & "%"
        lblSPAo2SignalType.Text = outputUnitsConvert(tbAVC6_AoCfg2Units.Text)
        lblSPAo2FSOutput.Text = Format(Val(tbAVC6_aoScale2FullScaleOutput.Text), "0")


        'Set the Low Flow Limit Parameters
        lblSPSensorOn1.Text = tbAVC6_lfecOn1.Text
        ' Low flow on and off values for all four sensors are copied as raw text with no unit
        ' conversion.
        lblSPSensorOn2.Text = tbAVC6_lfecOn2.Text
        lblSPSensorOn3.Text = tbAVC6_lfecOn3.Text
        lblSPSensorOn4.Text = tbAVC6_lfecOn4.Text
        lblSPSensorOff1.Text = tbAVC6_lfecOff1.Text
        lblSPSensorOff2.Text = tbAVC6_lfecOff2.Text
        lblSPSensorOff3.Text = tbAVC6_lfecOff3.Text
        lblSPSensorOff4.Text = tbAVC6_lfecOff4.Text
        ' The second valve panel uses the same more-than-two-channels test as the full scale sum,
        ' so channels 3 and 4 only appear when they count toward it.
        If Val(tbAVC6_ActiveChannels.Text) > 2 Then
            pnlSecondValve.Visible = True
        Else
            pnlSecondValve.Visible = False
        End If

        'Set the Flow Sensor Parameters
        lblSPSensor1_2FullScale.Text = convertCfmToUiUnits(tbAVC6_maxCfm1_2.Text)
        lblSPSensor3_4FullScale.Text = convertCfmToUiUnits(tbAVC6_maxCfm3_4.Text)
        lblSPSensor1_2CalLowCfm.Text = convertCfmToUiUnits(tbAVC6_CfmCal0Ch1_2LowCfm.Text)
        lblSPSensor1_2CalHighCfm.Text = convertCfmToUiUnits(tbAVC6_CfmCal0Ch1_2HighCfm.Text)
        lblSPSensor1_2CalLowHz.Text = Format(Val(tbAVC6_CfmCal0Ch1_2LowHz.Text), "#0")
        lblSPSensor1_2CalHighHz.Text = Format(Val(tbAVC6_CfmCal0Ch1_2HighHz.Text), "#0")
        ' Percent adjust is scaled by 100 and rounded, so 0.03 prints "3".
        lblSPSensor1_2PercentAdj.Text = Format(Val(tbAVC6_adjCfm0.Text) * 100, "#0")
        lblSPSensor3_4CalLowCfm.Text = convertCfmToUiUnits(tbAVC6_CfmCal1Ch3_4LowCfm.Text)
        lblSPSensor3_4CalHighCfm.Text = convertCfmToUiUnits(tbAVC6_CfmCal1Ch3_4HighCfm.Text)
        lblSPSensor3_4CalLowHz.Text = Format(Val(tbAVC6_CfmCal1Ch3_4LowHz.Text), "#0")
        lblSPSensor3_4CalHighHz.Text = Format(Val(tbAVC6_CfmCal1Ch3_4HighHz.Text), "#0")
        lblSPSensor3_4PercentAdj.Text = Format(Val(tbAVC6_adjCfm1.Text) * 100, "#0")

        'Set the Alarm Parameters
        lblSPHighFlowAlarm.Text = convertCfmToUiUnits(tbAVC6_cfmAlrmUpperThreshold.Text)
        lblSPLowFlowAlarm.Text = convertCfmToUiUnits(tbAVC6_cfmAlrmLowerThreshold.Text)
        lblSPFlowAlarmInDelay.Text = tbAVC6_cfmAlrmInDelay.Text
        lblSPFlowAlarmOutDelay.Text = tbAVC6_cfmAlrmOutDelay.Text
        ' Any value above zero prints "Enabled"; blank or non-numeric text reads as 0 and prints
        ' "Disabled".
        If Val(tbAVC6_cfmAlrmEnabled.Text) > 0 Then
            lblSPFlowAlarmState.Text = "Enabled"
        Else
            lblSPFlowAlarmState.Text = "Disabled"
        End If
        ' The deviation threshold and its delays print as stored, without the airflow unit
        ' conversion used for the flow alarm limits.
        lblSPStptDeviation.Text = tbAVC6_devAlrmUpperThreshold.Text
        lblSPStptDeviationInDelay.Text = tbAVC6_devAlrmInDelay.Text
        lblSPStptDeviationOutDelay.Text = tbAVC6_devAlrmOutDelay.Text
        If Val(tbAVC6_devAlrmEnabled.Text) > 0 Then
            lblSPStptDeviationAlarmState.Text = "Enabled"
        Else
            lblSPStptDeviationAlarmState.Text = "Disabled"
        End If


    End Sub
End Class
