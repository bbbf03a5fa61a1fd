' Fills the read-only labels of the controller parameters form from values already read into
' shared variables, converting some of them for display on the way. Analog inputs, analog outputs,
' alarm limits and filters, sash geometry, digital inputs, VAV setpoints, control loop tuning,
' device identity, commissioning details, BACnet settings and sensor calibration are each written
' in one pass inside RefreshFHScreen. Unit conversion and code-to-text translation go through the
' form's helper functions, and the rest are copied as they stand. Nothing is read back from the
' labels, so a call only shows whatever the variables hold at that moment, and it should follow
' the load of those variables.
Partial Class frmViewControllerParameters
    Inherits System.Windows.Forms.Form

#Region "RefreshFHScreen"
	''' <summary>
	''' Rewrites every label unconditionally, so calling it again after new values arrive replaces
	''' the old text, except where a Select Case has no matching branch and leaves that label's
	''' previous text in place.
	''' </summary>
	Private Sub RefreshFHScreen()
		' Input 1
		Me.lblInputFullScale1.Text = AVC5_aiScale1_FullScaleInput
		Me.lblInputVrefVolts1.Text = AVC5_aiScale1_Vref
		Me.lblADCHwdPinMin1.Text = AVC5_aiScale1_PrimaryCal1x
		Me.lblConnectorHwdInputMin1.Text = AVC5_aiScale1_PrimaryCal1y
		Me.lblADCHwdPinMax1.Text = AVC5_aiScale1_PrimaryCal2x
		Me.lblConnectorHwdInputMax1.Text = AVC5_aiScale1_PrimaryCal2y
		Me.lblInputType1.Text = AVC5_aiScale1_Type
		Me.lblInputMin1.Text = AVC5_aiScale1_TypeP1
		Me.lblInputScaledMin1.Text = AVC5_aiScale1_TypeP2
		Me.lblInputMax1.Text = AVC5_aiScale1_TypeP3
		Me.lblInputScaledMax1.Text = AVC5_aiScale1_TypeP4
		Me.lblLowCalPoint1_1_1.Text = AVC5_aiScale1_SecondaryCal1x
		Me.lblLowCalPoint1_2_1.Text = AVC5_aiScale1_SecondaryCal1y
		Me.lblHighCalPoint2_1_1.Text = AVC5_aiScale1_SecondaryCal2x
		Me.lblHighCalPoint2_2_1.Text = AVC5_aiScale1_SecondaryCal2y
		Me.lblMinInputRail1.Text = AVC5_aiScale1_MinInput
		Me.lblMaxInputRail1.Text = AVC5_aiScale1_MaxInput

		' Input 2
		Me.lblInputFullScale2.Text = AVC5_aiScale2_FullScaleInput
		Me.lblInputVrefVolts2.Text = AVC5_aiScale2_Vref
		Me.lblADCHwdPinMin2.Text = AVC5_aiScale2_PrimaryCal1x
		Me.lblConnectorHwdInputMin2.Text = AVC5_aiScale2_PrimaryCal1y
		Me.lblADCHwdPinMax2.Text = AVC5_aiScale2_PrimaryCal2x
		Me.lblConnectorHwdInputMax2.Text = AVC5_aiScale2_PrimaryCal2y
		Me.lblInputType2.Text = AVC5_aiScale2_Type
		Me.lblInputMin2.Text = AVC5_aiScale2_TypeP1
		Me.lblInputScaledMin2.Text = AVC5_aiScale2_TypeP2
		Me.lblInputMax2.Text = AVC5_aiScale2_TypeP3
		Me.lblInputScaledMax2.Text = AVC5_aiScale2_TypeP4
		Me.lblLowCalPoint1_1_2.Text = AVC5_aiScale2_SecondaryCal1x
		Me.lblLowCalPoint1_2_2.Text = AVC5_aiScale2_SecondaryCal1y
		Me.lblHighCalPoint2_1_2.Text = AVC5_aiScale2_SecondaryCal2x
		Me.lblHighCalPoint2_2_2.Text = AVC5_aiScale2_SecondaryCal2y
		Me.lblMinInputRail2.Text = AVC5_aiScale2_MinInput
		Me.lblMaxInputRail2.Text = AVC5_aiScale2_MaxInput

		' Input 3
		Me.lblInputFullScale3.Text = AVC5_aiScale3_FullScaleInput
		Me.lblInputVrefVolts3.Text = AVC5_aiScale3_Vref
		Me.lblADCHwdPinMin3.Text = AVC5_aiScale3_PrimaryCal1x
		Me.lblConnectorHwdInputMin3.Text = AVC5_aiScale3_PrimaryCal1y
		Me.lblADCHwdPinMax3.Text = AVC5_aiScale3_PrimaryCal2x
		Me.lblConnectorHwdInputMax3.Text = AVC5_aiScale3_PrimaryCal2y
		Me.lblInputType3.Text = AVC5_aiScale3_Type
		Me.lblInputMin3.Text = AVC5_aiScale3_TypeP1
		Me.lblInputScaledMin3.Text = AVC5_aiScale3_TypeP2
		Me.lblInputMax3.Text = AVC5_aiScale3_TypeP3
		Me.lblInputScaledMax3.Text = AVC5_aiScale3_TypeP4
		Me.lblLowCalPoint1_1_3.Text = AVC5_aiScale3_SecondaryCal1x
		Me.lblLowCalPoint1_2_3.Text = AVC5_aiScale3_SecondaryCal1y
		Me.lblHighCalPoint2_1_3.Text = AVC5_aiScale3_SecondaryCal2x
		Me.lblHighCalPoint2_2_3.Text = AVC5_aiScale3_SecondaryCal2y
		Me.lblMinInputRail3.Text = AVC5_aiScale3_MinInput
		Me.lblMaxInputRail3.Text = AVC5_aiScale3_MaxInput

		' Input 4
		Me.lblInputFullScale4.Text = AVC5_aiScale4_FullScaleInput
		Me.lblInputVrefVolts4.Text = AVC5_aiScale4_Vref
		Me.lblADCHwdPinMin4.Text = AVC5_aiScale4_PrimaryCal1x
		Me.lblConnectorHwdInputMin4.Text = AVC5_aiScale4_PrimaryCal1y
		Me.lblADCHwdPinMax4.Text = AVC5_aiScale4_PrimaryCal2x
		Me.lblConnectorHwdInputMax4.Text = AVC5_aiScale4_PrimaryCal2y
		Me.lblInputType4.Text = AVC5_aiScale4_Type
		Me.lblInputMin4.Text = AVC5_aiScale4_TypeP1
		Me.lblInputScaledMin4.Text = AVC5_aiScale4_TypeP2
		Me.lblInputMax4.Text = AVC5_aiScale4_TypeP3
		Me.lblInputScaledMax4.Text = AVC5_aiScale4_TypeP4
		Me.lblLowCalPoint1_1_4.Text = AVC5_aiScale4_SecondaryCal1x
		Me.lblLowCalPoint1_2_4.Text = AVC5_aiScale4_SecondaryCal1y
		Me.lblHighCalPoint2_1_4.Text = AVC5_aiScale4_SecondaryCal2x
		Me.lblHighCalPoint2_2_4.Text = AVC5_aiScale4_SecondaryCal2y
		Me.lblMinInputRail4.Text = AVC5_aiScale4_MinInput
		Me.lblMaxInputRail4.Text = AVC5_aiScale4_MaxInput

		' Output 1
		Me.lblSignalSource1.Text = AoCfgModeConverter(AVC5_AoCfg1Mode)
		Me.lblSignalType1.Text = AVC5_AoCfg1
		Me.lblFsOutput1.Text = ConvertCfmToUiUnits(AVC5_aoScale1FullScaleOutput)
		' The stored filter value is shown as its complement in percent, so 0.75 gives (1 - 0.75)
		' * 100 = 25 and the text "25%"; the same two shared filter values appear on all three
		' outputs.
		Me.lblAirflowVolumeFilter1.Text = ((1 - AVC5_AoCfmFilter) * 100).ToString & "%"
		Me.lblFaceVelocityFilter1.Text = ((1 - AVC5_AOFvFilter) * 100).ToString & "%"
		Me.lblCalPoint1_1_1.Text = AVC5_aoScale1Cal1x
		Me.lblCalPoint1_2_1.Text = AVC5_aoScale1Cal1y
		Me.lblCalPoint2_1_1.Text = AVC5_aoScale1Cal2x
		Me.lblCalPoint2_2_1.Text = AVC5_aoScale1Cal2y
		Me.lblMinOutputClamp1.Text = AVC5_aoScale1MinOutput
		Me.lblMaxOutputClamp1.Text = AVC5_aoScale1Maxoutput

		' Output 2
		Me.lblSignalSource2.Text = AoCfgModeConverter(AVC5_AoCfg2Mode)
		Me.lblSignalType2.Text = AVC5_AoCfg2
		Me.lblFsOutput2.Text = ConvertCfmToUiUnits(AVC5_aoScale2FullScaleOutput)
		' Outputs 2 and 3 repeat the Output 1 layout with their own variables, but the two filter
		' labels read the same shared filter values as Output 1.
		Me.lblAirflowVolumeFilter2.Text = ((1 - AVC5_AoCfmFilter) * 100).ToString & "%"
		Me.lblFaceVelocityFilter2.Text = ((1 - AVC5_AOFvFilter) * 100).ToString & "%"
		Me.lblCalPoint1_1_2.Text = AVC5_aoScale2Cal1x
		Me.lblCalPoint1_2_2.Text = AVC5_aoScale2Cal1y
		Me.lblCalPoint2_1_2.Text = AVC5_aoScale2Cal2x
		Me.lblCalPoint2_2_2.Text = AVC5_aoScale2Cal2y
		Me.lblMinOutputClamp2.Text = AVC5_aoScale2MinOutput
		Me.lblMaxOutputClamp2.Text = AVC5_aoScale2Maxoutput

		' Output 3
		Me.lblSignalSource3.Text = AoCfgModeConverter(AVC5_AoCfg3Mode)
		Me.lblSignalType3.Text = AVC5_AoCfg3
		Me.lblFsOutput3.Text = ConvertCfmToUiUnits(AVC5_aoScale3FullScaleOutput)
		Me.lblAirflowVolumeFilter3.Text = ((1 - AVC5_AoCfmFilter) * 100).ToString & "%"
		Me.lblFaceVelocityFilter3.Text = ((1 - AVC5_AOFvFilter) * 100).ToString & "%"
		Me.lblCalPoint1_1_3.Text = AVC5_aoScale3Cal1x
		Me.lblCalPoint1_2_3.Text = AVC5_aoScale3Cal1y
		Me.lblCalPoint2_1_3.Text = AVC5_aoScale3Cal2x
		Me.lblCalPoint2_2_3.Text = AVC5_aoScale3Cal2y
		Me.lblMinOutputClamp3.Text = AVC5_aoScale3MinOutput
		Me.lblMaxOutputClamp3.Text = AVC5_aoScale3Maxoutput

		' Face Velocity Alarm Setup
		Me.lblLowVelOpenOpen.Text = ConvertFpmToUiVelUnits(AVC5_vavCfg0FvAlarmLowerLimit)
		Me.lblHighVelOpenOpen.Text = ConvertFpmToUiVelUnits(AVC5_vavCfg0FvAlarmUpperLimit)
		Me.lblFaceVelSetpointDevOpenOpen.Text = AVC5_vavCfg0FvDevAlarmUpperLimit
		Me.lblLowVolOpenOpen.Text = ConvertCfmToUiUnits(AVC5_vavCfg0CfmAlarmLowerLimit)
		Me.lblHighVolOpenOpen.Text = ConvertCfmToUiUnits(AVC5_vavCfg0CfmAlarmUpperLimit)
		Me.lblVolSetpointDevOpenOpen.Text = AVC5_vavCfg0CfmDevAlarmUpperLimit
		Me.lblSashPositionAlarmOpenOpen.Text = AVC5_vavCfg0SashPositionAlarmUpperLimit

		' Configuration 1 feeds the ClosedOpen labels.
		Me.lblLowVelClosedOpen.Text = ConvertFpmToUiVelUnits(AVC5_vavCfg1FvAlarmLowerLimit)
		Me.lblHighVelClosedOpen.Text = ConvertFpmToUiVelUnits(AVC5_vavCfg1FvAlarmUpperLimit)
		Me.lblFaceVelSetpointDevClosedOpen.Text = AVC5_vavCfg1FvDevAlarmUpperLimit
		Me.lblLowVolClosedOpen.Text = ConvertCfmToUiUnits(AVC5_vavCfg1CfmAlarmLowerLimit)
		Me.lblHighVolClosedOpen.Text = ConvertCfmToUiUnits(AVC5_vavCfg1CfmAlarmUpperLimit)
		Me.lblVolSetpointDevClosedOpen.Text = AVC5_vavCfg1CfmDevAlarmUpperLimit
		Me.lblSashPositionAlarmClosedOpen.Text = AVC5_vavCfg1SashPositionAlarmUpperLimit

		' Configuration 2 feeds the OpenClosed labels.
		Me.lblLowVelOpenClosed.Text = ConvertFpmToUiVelUnits(AVC5_vavCfg2FvAlarmLowerLimit)
		Me.lblHighVelOpenClosed.Text = ConvertFpmToUiVelUnits(AVC5_vavCfg2FvAlarmUpperLimit)
		Me.lblFaceVelSetpointDevOpenClosed.Text = AVC5_vavCfg2FvDevAlarmUpperLimit
		Me.lblLowVolOpenClosed.Text = ConvertCfmToUiUnits(AVC5_vavCfg2CfmAlarmLowerLimit)
		Me.lblHighVolOpenClosed.Text = ConvertCfmToUiUnits(AVC5_vavCfg2CfmAlarmUpperLimit)
		Me.lblVolSetpointDevOpenClosed.Text = AVC5_vavCfg2CfmDevAlarmUpperLimit
		Me.lblSashPositionAlarmOpenClosed.Text = AVC5_vavCfg2SashPositionAlarmUpperLimit

		' Configuration 3 feeds the ClosedClosed labels.
		Me.lblLowVelClosedClosed.Text = ConvertFpmToUiVelUnits(AVC5_vavCfg3FvAlarmLowerLimit)
		Me.lblHighVelClosedClosed.Text = ConvertFpmToUiVelUnits(AVC5_vavCfg3FvAlarmUpperLimit)
		Me.lblFaceVelSetpointDevClosedClosed.Text = AVC5_vavCfg3FvDevAlarmUpperLimit
		Me.lblLowVolClosedClosed.Text = ConvertCfmToUiUnits(AVC5_vavCfg3CfmAlarmLowerLimit)
		Me.lblHighVolClosedClosed.Text = ConvertCfmToUiUnits(AVC5_vavCfg3CfmAlarmUpperLimit)
		Me.lblVolSetpointDevClosedClosed.Text = AVC5_vavCfg3CfmDevAlarmUpperLimit
		Me.lblSashPositionAlarmClosedClosed.Text = AVC5_vavCfg3SashPositionAlarmUpperLimit
		' Alarm Filters
		Me.lblVolAlarmEnableState.Text = TestIfEnabled(AVC5_vavCfg0CfmAlarmEnable) 'Enable/disable state for Volume Alarm
		Me.lblVolAlarmInDelay.Text = AVC5_vavCfg0CfmAlarmInDelay 'In Delay time for VAV configuration Volume Alarm
		Me.lblVolAlarmOutDelay.Text = AVC5_vavCfg0CfmAlarmOutDelay 'Out Delay time for VAV configuration Volume Alarm
		Me.lblVolSetpointDeviationAlarmEnableState.Text = TestIfEnabled(AVC5_vavCfg0CfmDevAlarmEnable) 'Enable/disable state for Volume Set point deviation alarm
		Me.lblSetpointVolDevAlarmInDelay.Text = AVC5_vavCfg0CfmDevAlarmInDelay 'In Delay time for Volume deviation setpoint alarm
		Me.lblSetpointVolDevAlarmOutDelay.Text = AVC5_vavCfg0CfmDevAlarmOutDelay 'Out Delay time for Volume deviation setpoint alarm
		Me.lblVelAlarmEnableState.Text = TestIfEnabled(AVC5_vavCfg0FvAlarmEnable) 'Enable/disable state for velocity alarm
		Me.lblVelAlarmInDelay.Text = AVC5_vavCfg0FvAlarmInDelay 'In Delay time for velocity alarm
		Me.lblVelAlarmOutDelay.Text = AVC5_vavCfg0FvAlarmOutDelay 'Out Delay time for velocity alarm
		Me.lblVelSetpointDeviationAlarmEnableState.Text = TestIfEnabled(AVC5_vavCfg0FvDevAlarmEnable) 'Enable/disable state for velocity deviation setpoint alarm
		Me.lblSetpointVelDevAlarmInDelay.Text = AVC5_vavCfg0FvDevAlarmInDelay 'In Delay time for velocity deviation setpoint alarm
		Me.lblSetpointVelDevAlarmOutDelay.Text = AVC5_vavCfg0FvDevAlarmOutDelay 'Out Delay time for velocity deviation setpoint alarm
		Me.lblSashPositionAlarmEnableState.Text = TestIfEnabled(AVC5_vavCfg0SashPositinAlarmEnable) 'Enable/disable state for Sash position alarm
		Me.lblSashPositionAlarmInDelay.Text = AVC5_vavCfg0SashPositionAlarmIndelay 'In Delay time for Sash position alarm
		Me.lblSashPositionAlarmOutDelay.Text = AVC5_vavCfg0SashPositionAlarmOutDelay 'Out Delay time for Sash position alarm

		' Alarm Relay Config
		Select Case AVC5_cfmAlrmPolarity
			Case "1"
				Me.lblAlarmRelayNormalCondition.Text = "Relay Energized"
			Case Else
				Me.lblAlarmRelayNormalCondition.Text = "Relay Not Energized"
		End Select

		' Modes 0 to 3 are the only ones handled, so an out-of-range mode leaves the label showing
		' whatever it held before.
		Select Case AVC5_sashDefSashMode
			Case 0
				Me.lblSashConfiguration.Text = "No Sash Inputs - CAV (DI-1 / DI-2)"
			Case 1
				Me.lblSashConfiguration.Text = "Vertical Sash Input Only"
			Case 2
				Me.lblSashConfiguration.Text = "Horizontal Sash Input Only"
			Case 3
				Me.lblSashConfiguration.Text = "Vertical and Horizontal Sash Inputs"
		End Select
		' Sash dimensions are stored in feet and multiplied by 12 to get inches, then formatted to
		' one decimal before unit conversion, so 4.5 ft becomes 54 and the string "54.0".
		Me.lblMaxVertSashOpenWidth.Text = ConvertInToUi(Format(AVC5_sashDefMaxVertWidthFt * 12, "0.0"))
		Me.lblMaxVertSashOpenHeight.Text = ConvertInToUi(Format(AVC5_sashDefMaxVertHeightFt * 12, "0.0"))
		Me.lblMaxHorzSashOpenWidth.Text = ConvertInToUi(Format(AVC5_sashDefMaxHorzWidthFt * 12, "0.0"))
		Me.lblMaxHorzSashOpenHeight.Text = ConvertInToUi(Format(AVC5_sashDefMaxHorzHeightFt * 12, "0.0"))
		Me.lblBypassOpeningHeight.Text = ConvertInToUi(Format(AVC5_sashDefBypassSlotHeightFt * 12, "0.0"))
		Me.lblAirfoilSlotHeight.Text = ConvertInToUi(Format(AVC5_sashDefAirFoilSlotHeightFt * 12, "0.0"))

		' DI Config
		Me.lbldi0CfgActiveInactiveDelay.Text = AVC5_diCfg0ActiveInactiveDelay
		Me.lbldi0CfgInactiveActiveDelay.Text = AVC5_diCfg0InactiveActiveDelay
		' Val returns a number and the comparison with "1" is numeric, so "1" or "1.0" shows
		' Enabled, while an empty or non-numeric flag gives 0 and shows Disabled.
		If Val(AVC5_diCfg0Enable) = "1" Then
			Me.Label421.Text = "DI-1 = Enabled"
		Else
			Me.Label421.Text = "DI-1 = Disabled"
		End If
		Me.lbldi0CfgLcdMessage.Text = AVC5_diCfg0LcdMessage
		Me.lbldi1CfgActiveInactiveDelay.Text = AVC5_diCfg1ActiveInactiveDelay
		Me.lbldi1CfgInactiveActiveDelay.Text = AVC5_diCfg1InactiveActiveDelay
		' DI-2 follows the same rule using its own enable flag.
		If Val(AVC5_diCfg1Enable) = "1" Then
			Me.Label97.Text = "DI-2 = Enabled"
		Else
			Me.Label97.Text = "DI-2 = Disabled"
		End If
		Me.lbldi1CfgLcdMessage.Text = AVC5_diCfg1LcdMessage

		' VAV Configuration Setup
		Me.lbl_vav0_Cfg_cfmMinVol.Text = ConvertCfmToUiUnits(AVC5_vavCfg0CfmMinVol)
		Me.lbl_vav0_Cfg_cfmMaxVol.Text = ConvertCfmToUiUnits(AVC5_vavCfg0CfmMaxVol)
		Me.lbl_vav1_Cfg_cfmMinVol.Text = ConvertCfmToUiUnits(AVC5_vavCfg1CfmMinVol)
		Me.lbl_vav1_Cfg_cfmMaxVol.Text = ConvertCfmToUiUnits(AVC5_vavCfg1CfmMaxVol)
		Me.lbl_vav2_Cfg_cfmMinVol.Text = ConvertCfmToUiUnits(AVC5_vavCfg2CfmMinVol)
		Me.lbl_vav2_Cfg_cfmMaxVol.Text = ConvertCfmToUiUnits(AVC5_vavCfg2CfmMaxVol)
		Me.lbl_vav3_Cfg_cfmMinVol.Text = ConvertCfmToUiUnits(AVC5_vavCfg3CfmMinVol)
		Me.lbl_vav3_Cfg_cfmMaxVol.Text = ConvertCfmToUiUnits(AVC5_vavCfg3CfmMaxVol)

		' With no sash inputs (mode 0), the setpoints are read as volumes and the heading says
		' Volume; any other mode reads the same variables as face velocities, so the units shown
		' for a setpoint depend on the sash mode.
		If Val(AVC5_sashDefSashMode) = 0 Then
			Me.Label83.Text = "Volume"
			Me.lbl_vav0_cfg_setpoint.Text = ConvertCfmToUiUnits(AVC5_vavCfg0Setpoint)
			Me.lbl_vav1_cfg_setpoint.Text = ConvertCfmToUiUnits(AVC5_vavCfg1Setpoint)
			Me.lbl_vav2_cfg_setpoint.Text = ConvertCfmToUiUnits(AVC5_vavCfg2Setpoint)
			Me.lbl_vav3_cfg_setpoint.Text = ConvertCfmToUiUnits(AVC5_vavCfg3Setpoint)
		Else
			Me.Label83.Text = "Face Velocity"
			Me.lbl_vav0_cfg_setpoint.Text = ConvertFpmToUiVelUnits(AVC5_vavCfg0Setpoint)
			Me.lbl_vav1_cfg_setpoint.Text = ConvertFpmToUiVelUnits(AVC5_vavCfg1Setpoint)
			Me.lbl_vav2_cfg_setpoint.Text = ConvertFpmToUiVelUnits(AVC5_vavCfg2Setpoint)
			Me.lbl_vav3_cfg_setpoint.Text = ConvertFpmToUiVelUnits(AVC5_vavCfg3Setpoint)
		End If

			' Val turns the address into a number and "#0" shows it as a whole number, so a
			' non-numeric address shows 0.
			Me.lblMacAddress.Text = Format(Val(macAddress), "#0")
			Me.lblInstanceNumber.Text = BACnetDeviceId
			Me.lblBacnetDefaultSetpoint.Text = ConvertFpmToUiVelUnits(AVC5_flSafeSet_bacNETDefaultStpt)
			Me.lblSetpointOffset.Text = ConvertCfmToUiUnits(AVC5_cfmBiasSetValue)
			' Deadband and P are stored as fractions and shown times 100 with no decimals, so 0.05
			' shows as "5".
			Me.lblDeadband.Text = Format(Val(AVC5_flPid_DeadBand) * 100, "#0")
			Me.lblCloseValveSetpoint.Text = ConvertCfmToUiUnits(AVC5_flPid_MinFlow)
			Me.lblPidP.Text = Format(Val(AVC5_flPid_P) * 100, "#0")
			' The integral term is scaled by 10000, so 0.0003 shows as "3".
			Me.lblPidI.Text = Format(Val(AVC5_flPid_I) * 10000, "#0")
			' Valve limits are shown as whole numbers with no unit conversion.
			Me.lblValveUpperLimit.Text = Format(Val(AVC5_actLimit_hi), "#0")
			Me.lvlValveLowerLimit.Text = Format(Val(AVC5_actLimit_lo), "#0")
			' Adjustment factors become whole percentages here, so 1.05 shows "105 %", while the
			' commissioning label further down uses two decimals.
			Me.lblAdjVol0FH.Text = Format(Val(adjCfm0) * 100, "#0") & " %"
			Me.lblAdjVol1FH.Text = Format(Val(adjCfm1) * 100, "#0") & " %"
			' The maximum volume is formatted as a whole number with a trailing space before
			' conversion, and the unit text is appended afterwards.
			Me.lblMaxCfm1_2FH.Text = ConvertCfmToUiUnits(Format(Val(maxCfm1_2), "#0 ")) & " " & UiUnitsText
			Me.lblMaxCfm3_4FH.Text = ConvertCfmToUiUnits(Format(Val(maxCfm3_4), "#0 ")) & " " & UiUnitsText

			' Device identity values are copied raw and reused again for the commissioning labels
			' below.
			Me.lblEsnFH.Text = ElecSerialNumber
			Me.lblMfgDateFH.Text = DevMfrDate
			Me.lblTagNameFH.Text = DevTagString
			Me.lblModelNumberFH.Text = DevModelString
			Me.lblFlashWriteCounterFH.Text = FlashCount
			Me.lblFWRevisionFH.Text = TransmitterVersion
			Me.lblDisplayVersionFH.Text = DisplayVersion
			' Each hardware status is passed through BoardInstalled to get its display text.
			Me.lblSysInfo1BACnetBoardStateFH.Text = BoardInstalled(BACnetBoardStatus)
			Me.lblSysInfo1USBSwitchStateFH.Text = BoardInstalled(UsbPowerStatus)
			Me.lblSysInfo1DaughterBoardStateFH.Text = BoardInstalled(AccunetBoardStatus)
			Me.lblSysInfo1ACPowerStateFH.Text = BoardInstalled(AcPowerStatus)
			Me.lblSysInfo1DisplayConnectedFH.Text = BoardInstalled(DisplayStatus)
			Me.lblCommisheSnFH.Text = ElecSerialNumber
			Me.lblCommishTagNameFH.Text = DevTagString
			Me.lblCommishModelNumberFH.Text = DevModelString
			' Same factor as lblAdjVol0FH but formatted "#0.00", so 1.05 shows "105.00 %".
			Me.lblCommishadjVol1FH.Text = Format(Val(adjCfm0) * 100, "#0.00") & " %"
			' With more than two active channels, both channel pairs are summed before formatting,
			' so 800 and 600 give "1400 "; otherwise only the first pair is shown.
			If ActiveChannels > 2 Then
				Me.lblCommishMaxCfmFH.Text = ConvertCfmToUiUnits(Format(Val(maxCfm1_2) + Val(maxCfm3_4), "#0 ")) & " " & UiUnitsText
			Else
				Me.lblCommishMaxCfmFH.Text = ConvertCfmToUiUnits(Format(Val(maxCfm1_2), "#0 ")) & " " & UiUnitsText
			End If

			' Commissioning calibration shows the channel 1-2 high and low points raw, and the
			' same four values are repeated on the main labels further down.
			Me.lblCommishfpmCalHighFpmFH.Text = CfmCal0Ch1_2HighCfm
			Me.lblCommishfpmCalHighHzFH.Text = CfmCal0Ch1_2HighHz
			Me.lblCommishfpmCalLoFpmFH.Text = CfmCal0Ch1_2LowCfm
			Me.lblCommishfpmCalLoHzFH.Text = CfmCal0Ch1_2LowHz

			' Only a board status of exactly 1 shows the baud rate; any other status replaces both
			' labels with a not-installed message.
			If BACnetBoardStatus = 1 Then
				Me.lblCommishbacBaudFH.Text = BACnetSpeed
				Me.lblCommishBACnetFH.Text = "BACnet"
			Else
				Me.lblCommishbacBaudFH.Text = "BACnet Hardware Not Installed"
				Me.lblCommishBACnetFH.Text = "BACnet - Hardware Not Installed"
			End If


			Me.lblCommishmacAddrFH.Text = macAddress
			Me.lblCommishbacDeviceObjectNameFH.Text = BACnetDeviceObjectName
			Me.lblCommishbacDeviceObjectDescriptionFH.Text = BACnetDeviceObjectDescription
			Me.lblCommishbacDevIdFH.Text = BACnetDeviceId


			' Unlike the Output section above, the commissioning view shows the raw mode code and
			' unit setting, and gives the full scale as a whole number without unit conversion.
			Me.lblCommishaoCfg1FH.Text = AVC5_AoCfg1Units
			Me.lblCommishaoDataSource1FH.Text = AVC5_AoCfg1Mode
			Me.lblCommishaoScale1_FullScaleOutputFH.Text = Format(Val(AVC5_aoScale1FullScaleOutput), "#0")
			Me.lblCommishaoCfg2FH.Text = AVC5_AoCfg2Units
			Me.lblCommishaoDataSource2Fh.Text = AVC5_AoCfg2Mode
			Me.lblCommishaoScale2_FullScaleOutputFH.Text = Format(Val(AVC5_aoScale2FullScaleOutput), "#0")
			Me.lblFlUnitsVolDisplayFH.Text = flUnitsDisplay
			Me.lblActiveChannelsFH.Text = ActiveChannels
			' Volume units are translated by VolUnitConverter, while velocity units are mapped
			' inline.
			Me.lblBACnetVolUnitsFH.Text = VolUnitConverter(AVC5_BacNetVolUnits)
			' Only codes 0, 1 and 2 are handled, so any other code leaves the previous text.
			Select Case AVC5_BacNetVelUnits
				Case 0
					Me.lblBACnetVelUnitsFH.Text = "FPM"
				Case 1
					Me.lblBACnetVelUnitsFH.Text = "MPM"
				Case 2
					Me.lblBACnetVelUnitsFH.Text = "MPS"
			End Select
			' This conversion is the last write to lblFlUnitsVolDisplayFH, so its result is the
			' text that stays on screen.
			Me.lblFlUnitsVolDisplayFH.Text = VolUnitConverter(AVC5_DisplayVolUnits)
			' Display velocity units handle only codes 0 and 1, and 1 maps to MPS here, whereas in
			' the BACnet mapping above 1 is MPM.
			Select Case AVC5_DisplayVelUnits
				Case (0)
					Me.lblFlUnits1VelDisplayFH.Text = "FPM"
				Case (1)
					Me.lblFlUnits1VelDisplayFH.Text = "MPS"
			End Select
			Me.lblMacAddrFH.Text = macAddress
			' Same board status test as the commissioning BACnet labels, applied to the main
			' BACnet labels.
			If BACnetBoardStatus = 1 Then
				Me.lblBACnetBaudFH.Text = BACnetSpeed
				Me.lblBACnetFH.Text = "BACnet"
			Else
				Me.lblBACnetBaudFH.Text = "BACnet Hardware Not Installed"
				Me.lblBACnetFH.Text = "BACnet - Hardware Not Installed"
			End If

			Me.lblBACnetDevObjNameFH.Text = BACnetDeviceObjectName
			Me.lblBACnetDevObjDescFH.Text = BACnetDeviceObjectDescription
			Me.lblBACnetDevIDFH.Text = BACnetDeviceId


			' Main calibration labels show the same channel 1-2 points as the commissioning
			' section.
			Me.lblFpmCalHighFpmFH.Text = CfmCal0Ch1_2HighCfm
			Me.lblFpmCalHighHzFH.Text = CfmCal0Ch1_2HighHz
			Me.lblFpmCalLoFpmFH.Text = CfmCal0Ch1_2LowCfm
			Me.lblFpmCalLoHzFH.Text = CfmCal0Ch1_2LowHz
			' The on and off values for all four sensors are copied as stored.
			Me.lblSensorOn1FH.Text = lfecOn1
			Me.lblSensorOn2FH.Text = lfecOn2
			Me.lblSensorOn3FH.Text = lfecOn3
			Me.lblSensorOn4FH.Text = lfecOn4
			Me.lblSensorOff1FH.Text = lfecOff1
			Me.lblSensorOff2FH.Text = lfecOff2
			Me.lblSensorOff3FH.Text = lfecOff3
			Me.lblSensorOff4FH.Text = lfecOff4

	End Sub
#End Region
End Class
