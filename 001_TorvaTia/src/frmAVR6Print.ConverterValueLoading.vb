' Fills this form's controls with a snapshot of the values currently shown on frmAVCConverter:
' identity, input and output scaling, alarm, sash, flow tuning, BACnet and purge settings. The
' single method loadConverterValues copies each source control's Text into a matching control
' here, and the tbUI_ boxes at the end receive a second copy of selected strings. Data moves one
' way only, from the converter form into this form, as plain strings with no parsing, conversion
' or validation. Because the result is a copy taken at call time, the method has to run after the
' converter form holds the values to show, and again whenever those values change.
Partial Class frmAVR6Print
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds its result purely by assignment: each line reads a Text property from frmAVCConverter
    ''' and writes it to a control on this form. Nothing here reads a value back from this form, so
    ''' the lines do not depend on each other and their order carries no data. Strings are copied as
    ''' displayed, so a source box showing "12.50" arrives as "12.50", not as a reformatted number.
    ''' A source control left empty produces an empty target. Setting Text raises TextChanged on
    ''' each target whose value actually changes, so any handlers attached to these controls run
    ''' during this method.
    ''' </summary>
    Private Sub loadConverterValues()

        ' The With block evaluates frmAVCConverter once, and every leading-dot reference below
        ' reads from that same object. If a control is renamed or removed on either form, the
        ' matching line here has to change with it, because both sides are referenced by name.
        With frmAVCConverter
            ' Identity and firmware strings are copied first. They are plain text on both sides,
            ' so values such as a version or compile date keep the exact formatting the converter
            ' form used.
            tbAVC6_TransmitterVersion.Text = .tbAVC6_TransmitterVersion.Text
            tbAVC6_CompileDate.Text = .tbAVC6_CompileDate.Text
            tbAVC6_DisplayVersion.Text = .tbAVC6_DisplayVersion.Text
            tbAVC6_CpuIdNumber.Text = .tbAVC6_CpuIdNumber.Text
            tbAVC6_CpuType.Text = .tbAVC6_CpuType.Text
            tbAVC6_macAddress.Text = .tbAVC6_macAddress.Text
            ' The four cavSetName strings are copied here into the tbAVC6_ boxes and copied again
            ' near the end into the tbUI_ boxes. Both copies read from the source control, not
            ' from each other.
            tbAVC6_cavSetName1.Text = .tbAVC6_cavSetName1.Text
            tbAVC6_cavSetName2.Text = .tbAVC6_cavSetName2.Text
            tbAVC6_cavSetName3.Text = .tbAVC6_cavSetName3.Text
            tbAVC6_cavSetName4.Text = .tbAVC6_cavSetName4.Text
            tbAVC6_DevTagString.Text = .tbAVC6_DevTagString.Text
            tbAVC6_DevModelString.Text = .tbAVC6_DevModelString.Text
            ' This line targets a combo box on both sides, yet only its Text moves across. The
            ' source's item list and selected index are not copied, so this control shows the same
            ' words, but its own list is whatever this form already holds.
            cbAVC6_actuatorType.Text = .cbAVC6_actuatorType.Text
            tbAVC6_ModelOptions.Text = .tbAVC6_ModelOptions.Text
            tbAVC6_DevMfrDate.Text = .tbAVC6_DevMfrDate.Text
            ' Numeric identifiers such as the BACnet device id travel as text. Any range or format
            ' rule on them belongs to whatever filled the source box, because this method applies
            ' none.
            tbAVC6_BACnetDeviceId.Text = .tbAVC6_BACnetDeviceId.Text
            tbAVC6_ElecSerialNumber.Text = .tbAVC6_ElecSerialNumber.Text
            tbAVC6_ActiveChannels.Text = .tbAVC6_ActiveChannels.Text
            tbAVC6_BTTagNumber.Text = .tbAVC6_BTTagNumber.Text
            ' The ble flags and timeouts are copied as the strings the source displays, for
            ' example "True" or "1". They are never converted to Boolean or Integer here, so the
            ' printed value matches the converter screen character for character.
            tbAVC6_bleEnabled.Text = .tbAVC6_bleEnabled.Text
            tbAVC6_bleConfigured.Text = .tbAVC6_bleConfigured.Text
            tbAVC6_bleRequestsTimeout.Text = .tbAVC6_bleRequestsTimeout.Text
            tbAVC6_resetBluetoothTimeout.Text = .tbAVC6_resetBluetoothTimeout.Text
            ' tbAVC6_AccuNetId closes the identity group. The scaling blocks that follow have a
            ' fixed field layout per channel.
            tbAVC6_AccuNetId.Text = .tbAVC6_AccuNetId.Text
            ' First of four analog-input scale blocks, numbered 1 to 4, each copying the same 17
            ' fields in the same order. To add a field to one channel, add it to all four so the
            ' printed channels stay aligned.
            tbAVC6_aiScale1_FullScaleInput.Text = .tbAVC6_aiScale1_FullScaleInput.Text
            tbAVC6_aiScale1_Vref.Text = .tbAVC6_aiScale1_Vref.Text
            ' Primary calibration arrives as two x/y points (Cal1x/Cal1y, Cal2x/Cal2y). Each
            ' coordinate is a separate string, and no slope or offset is computed from them here.
            tbAVC6_aiScale1_PrimaryCal1x.Text = .tbAVC6_aiScale1_PrimaryCal1x.Text
            tbAVC6_aiScale1_PrimaryCal1y.Text = .tbAVC6_aiScale1_PrimaryCal1y.Text
            tbAVC6_aiScale1_PrimaryCal2x.Text = .tbAVC6_aiScale1_PrimaryCal2x.Text
            tbAVC6_aiScale1_PrimaryCal2y.Text = .tbAVC6_aiScale1_PrimaryCal2y.Text
            ' Type and its four parameters TypeP1 to TypeP4 are copied as opaque text. This method
            ' does not interpret which parameters a given Type uses.
            tbAVC6_aiScale1_Type.Text = .tbAVC6_aiScale1_Type.Text
            tbAVC6_aiScale1_TypeP1.Text = .tbAVC6_aiScale1_TypeP1.Text
            tbAVC6_aiScale1_TypeP2.Text = .tbAVC6_aiScale1_TypeP2.Text
            tbAVC6_aiScale1_TypeP3.Text = .tbAVC6_aiScale1_TypeP3.Text
            tbAVC6_aiScale1_TypeP4.Text = .tbAVC6_aiScale1_TypeP4.Text
            ' The secondary calibration uses the same two-point x/y layout as the primary one and
            ' is copied the same way, field by field.
            tbAVC6_aiScale1_SecondaryCal1x.Text = .tbAVC6_aiScale1_SecondaryCal1x.Text
            tbAVC6_aiScale1_SecondaryCal1y.Text = .tbAVC6_aiScale1_SecondaryCal1y.Text
            tbAVC6_aiScale1_SecondaryCal2x.Text = .tbAVC6_aiScale1_SecondaryCal2x.Text
            tbAVC6_aiScale1_SecondaryCal2y.Text = .tbAVC6_aiScale1_SecondaryCal2y.Text
            ' MinInput and MaxInput are copied independently. Nothing checks that the minimum is
            ' below the maximum, so the form shows whatever pair the source holds.
            tbAVC6_aiScale1_MinInput.Text = .tbAVC6_aiScale1_MinInput.Text
            tbAVC6_aiScale1_MaxInput.Text = .tbAVC6_aiScale1_MaxInput.Text

            ' Channel 2 repeats the channel 1 layout exactly, with only the digit in each control
            ' name changed. The blocks for channels 3 and 4 follow the same pattern.
            tbAVC6_aiScale2_FullScaleInput.Text = .tbAVC6_aiScale2_FullScaleInput.Text
            tbAVC6_aiScale2_Vref.Text = .tbAVC6_aiScale2_Vref.Text
            tbAVC6_aiScale2_PrimaryCal1x.Text = .tbAVC6_aiScale2_PrimaryCal1x.Text
            tbAVC6_aiScale2_PrimaryCal1y.Text = .tbAVC6_aiScale2_PrimaryCal1y.Text
            tbAVC6_aiScale2_PrimaryCal2x.Text = .tbAVC6_aiScale2_PrimaryCal2x.Text
            tbAVC6_aiScale2_PrimaryCal2y.Text = .tbAVC6_aiScale2_PrimaryCal2y.Text
            tbAVC6_aiScale2_Type.Text = .tbAVC6_aiScale2_Type.Text
            tbAVC6_aiScale2_TypeP1.Text = .tbAVC6_aiScale2_TypeP1.Text
            tbAVC6_aiScale2_TypeP2.Text = .tbAVC6_aiScale2_TypeP2.Text
            tbAVC6_aiScale2_TypeP3.Text = .tbAVC6_aiScale2_TypeP3.Text
            tbAVC6_aiScale2_TypeP4.Text = .tbAVC6_aiScale2_TypeP4.Text
            tbAVC6_aiScale2_SecondaryCal1x.Text = .tbAVC6_aiScale2_SecondaryCal1x.Text
            tbAVC6_aiScale2_SecondaryCal1y.Text = .tbAVC6_aiScale2_SecondaryCal1y.Text
            tbAVC6_aiScale2_SecondaryCal2x.Text = .tbAVC6_aiScale2_SecondaryCal2x.Text
            tbAVC6_aiScale2_SecondaryCal2y.Text = .tbAVC6_aiScale2_SecondaryCal2y.Text
            tbAVC6_aiScale2_MinInput.Text = .tbAVC6_aiScale2_MinInput.Text
            tbAVC6_aiScale2_MaxInput.Text = .tbAVC6_aiScale2_MaxInput.Text

            tbAVC6_aiScale3_FullScaleInput.Text = .tbAVC6_aiScale3_FullScaleInput.Text
            tbAVC6_aiScale3_Vref.Text = .tbAVC6_aiScale3_Vref.Text
            tbAVC6_aiScale3_PrimaryCal1x.Text = .tbAVC6_aiScale3_PrimaryCal1x.Text
            tbAVC6_aiScale3_PrimaryCal1y.Text = .tbAVC6_aiScale3_PrimaryCal1y.Text
            tbAVC6_aiScale3_PrimaryCal2x.Text = .tbAVC6_aiScale3_PrimaryCal2x.Text
            tbAVC6_aiScale3_PrimaryCal2y.Text = .tbAVC6_aiScale3_PrimaryCal2y.Text
            tbAVC6_aiScale3_Type.Text = .tbAVC6_aiScale3_Type.Text
            tbAVC6_aiScale3_TypeP1.Text = .tbAVC6_aiScale3_TypeP1.Text
            tbAVC6_aiScale3_TypeP2.Text = .tbAVC6_aiScale3_TypeP2.Text
            tbAVC6_aiScale3_TypeP3.Text = .tbAVC6_aiScale3_TypeP3.Text
            tbAVC6_aiScale3_TypeP4.Text = .tbAVC6_aiScale3_TypeP4.Text
            tbAVC6_aiScale3_SecondaryCal1x.Text = .tbAVC6_aiScale3_SecondaryCal1x.Text
            tbAVC6_aiScale3_SecondaryCal1y.Text = .tbAVC6_aiScale3_SecondaryCal1y.Text
            tbAVC6_aiScale3_SecondaryCal2x.Text = .tbAVC6_aiScale3_SecondaryCal2x.Text
            tbAVC6_aiScale3_SecondaryCal2y.Text = .tbAVC6_aiScale3_SecondaryCal2y.Text
            tbAVC6_aiScale3_MinInput.Text = .tbAVC6_aiScale3_MinInput.Text
            tbAVC6_aiScale3_MaxInput.Text = .tbAVC6_aiScale3_MaxInput.Text

            tbAVC6_aiScale4_FullScaleInput.Text = .tbAVC6_aiScale4_FullScaleInput.Text
            tbAVC6_aiScale4_Vref.Text = .tbAVC6_aiScale4_Vref.Text
            tbAVC6_aiScale4_PrimaryCal1x.Text = .tbAVC6_aiScale4_PrimaryCal1x.Text
            tbAVC6_aiScale4_PrimaryCal1y.Text = .tbAVC6_aiScale4_PrimaryCal1y.Text
            tbAVC6_aiScale4_PrimaryCal2x.Text = .tbAVC6_aiScale4_PrimaryCal2x.Text
            tbAVC6_aiScale4_PrimaryCal2y.Text = .tbAVC6_aiScale4_PrimaryCal2y.Text
            tbAVC6_aiScale4_Type.Text = .tbAVC6_aiScale4_Type.Text
            tbAVC6_aiScale4_TypeP1.Text = .tbAVC6_aiScale4_TypeP1.Text
            tbAVC6_aiScale4_TypeP2.Text = .tbAVC6_aiScale4_TypeP2.Text
            tbAVC6_aiScale4_TypeP3.Text = .tbAVC6_aiScale4_TypeP3.Text
            tbAVC6_aiScale4_TypeP4.Text = .tbAVC6_aiScale4_TypeP4.Text
            tbAVC6_aiScale4_SecondaryCal1x.Text = .tbAVC6_aiScale4_SecondaryCal1x.Text
            tbAVC6_aiScale4_SecondaryCal1y.Text = .tbAVC6_aiScale4_SecondaryCal1y.Text
            tbAVC6_aiScale4_SecondaryCal2x.Text = .tbAVC6_aiScale4_SecondaryCal2x.Text
            tbAVC6_aiScale4_SecondaryCal2y.Text = .tbAVC6_aiScale4_SecondaryCal2y.Text
            tbAVC6_aiScale4_MinInput.Text = .tbAVC6_aiScale4_MinInput.Text
            tbAVC6_aiScale4_MaxInput.Text = .tbAVC6_aiScale4_MaxInput.Text

            ' Four analog-output scale blocks, numbered 1 to 4, each with 8 fields: the scale
            ' itself, full-scale output, two x/y calibration points, and a min/max output pair.
            ' Like the input blocks, they are copied verbatim.
            tbAVC6_aoScale1.Text = .tbAVC6_aoScale1.Text
            tbAVC6_aoScale1FullScaleOutput.Text = .tbAVC6_aoScale1FullScaleOutput.Text
            tbAVC6_aoScale1Cal1x.Text = .tbAVC6_aoScale1Cal1x.Text
            tbAVC6_aoScale1Cal1y.Text = .tbAVC6_aoScale1Cal1y.Text
            tbAVC6_aoScale1Cal2x.Text = .tbAVC6_aoScale1Cal2x.Text
            tbAVC6_aoScale1Cal2y.Text = .tbAVC6_aoScale1Cal2y.Text
            tbAVC6_aoScale1MinOutput.Text = .tbAVC6_aoScale1MinOutput.Text
            tbAVC6_aoScale1MaxOutput.Text = .tbAVC6_aoScale1MaxOutput.Text

            tbAVC6_aoScale2.Text = .tbAVC6_aoScale2.Text
            tbAVC6_aoScale2FullScaleOutput.Text = .tbAVC6_aoScale2FullScaleOutput.Text
            tbAVC6_aoScale2Cal1x.Text = .tbAVC6_aoScale2Cal1x.Text
            tbAVC6_aoScale2Cal1y.Text = .tbAVC6_aoScale2Cal1y.Text
            tbAVC6_aoScale2Cal2x.Text = .tbAVC6_aoScale2Cal2x.Text
            tbAVC6_aoScale2Cal2y.Text = .tbAVC6_aoScale2Cal2y.Text
            tbAVC6_aoScale2MinOutput.Text = .tbAVC6_aoScale2MinOutput.Text
            tbAVC6_aoScale2MaxOutput.Text = .tbAVC6_aoScale2MaxOutput.Text

            tbAVC6_aoScale3.Text = .tbAVC6_aoScale3.Text
            tbAVC6_aoScale3FullScaleOutput.Text = .tbAVC6_aoScale3FullScaleOutput.Text
            tbAVC6_aoScale3Cal1x.Text = .tbAVC6_aoScale3Cal1x.Text
            tbAVC6_aoScale3Cal1y.Text = .tbAVC6_aoScale3Cal1y.Text
            tbAVC6_aoScale3Cal2x.Text = .tbAVC6_aoScale3Cal2x.Text
            tbAVC6_aoScale3Cal2y.Text = .tbAVC6_aoScale3Cal2y.Text
            tbAVC6_aoScale3MinOutput.Text = .tbAVC6_aoScale3MinOutput.Text
            tbAVC6_aoScale3MaxOutput.Text = .tbAVC6_aoScale3MaxOutput.Text

            tbAVC6_aoScale4.Text = .tbAVC6_aoScale4.Text
            tbAVC6_aoScale4FullScaleOutput.Text = .tbAVC6_aoScale4FullScaleOutput.Text
            tbAVC6_aoScale4Cal1x.Text = .tbAVC6_aoScale4Cal1x.Text
            tbAVC6_aoScale4Cal1y.Text = .tbAVC6_aoScale4Cal1y.Text
            tbAVC6_aoScale4Cal2x.Text = .tbAVC6_aoScale4Cal2x.Text
            tbAVC6_aoScale4Cal2y.Text = .tbAVC6_aoScale4Cal2y.Text
            tbAVC6_aoScale4MinOutput.Text = .tbAVC6_aoScale4MinOutput.Text
            tbAVC6_aoScale4MaxOutput.Text = .tbAVC6_aoScale4MaxOutput.Text

            ' The four AoCfg groups carry 4 fields each (value, units, mode and user setting).
            ' Units stay a separate string, so a value and its units are never combined into one
            ' display here.
            tbAVC6_AoCfg1.Text = .tbAVC6_AoCfg1.Text
            tbAVC6_AoCfg1Units.Text = .tbAVC6_AoCfg1Units.Text
            tbAVC6_AoCfg1Mode.Text = .tbAVC6_AoCfg1Mode.Text
            tbAVC6_AoCfg1UserSetting.Text = .tbAVC6_AoCfg1UserSetting.Text

            tbAVC6_AoCfg2.Text = .tbAVC6_AoCfg2.Text
            tbAVC6_AoCfg2Units.Text = .tbAVC6_AoCfg2Units.Text
            tbAVC6_AoCfg2Mode.Text = .tbAVC6_AoCfg2Mode.Text
            tbAVC6_AoCfg2UserSetting.Text = .tbAVC6_AoCfg2UserSetting.Text

            tbAVC6_AoCfg3.Text = .tbAVC6_AoCfg3.Text
            tbAVC6_AoCfg3Units.Text = .tbAVC6_AoCfg3Units.Text
            tbAVC6_AoCfg3Mode.Text = .tbAVC6_AoCfg3Mode.Text
            tbAVC6_AoCfg3UserSetting.Text = .tbAVC6_AoCfg3UserSetting.Text

            tbAVC6_AoCfg4.Text = .tbAVC6_AoCfg4.Text
            tbAVC6_AoCfg4Units.Text = .tbAVC6_AoCfg4Units.Text
            tbAVC6_AoCfg4Mode.Text = .tbAVC6_AoCfg4Mode.Text
            tbAVC6_AoCfg4UserSetting.Text = .tbAVC6_AoCfg4UserSetting.Text

            ' The digital-input groups are numbered from 0 (diCfg0, diCfg1), unlike the 1-based
            ' scale blocks above. Copy the names exactly as the source form spells them, not by a
            ' consistent numbering rule.
            tbAVC6_diCfg0ActiveInactiveDelay.Text = .tbAVC6_diCfg0ActiveInactiveDelay.Text
            tbAVC6_diCfg0InactiveActiveDelay.Text = .tbAVC6_diCfg0InactiveActiveDelay.Text
            tbAVC6_diCfg0Enable.Text = .tbAVC6_diCfg0Enable.Text
            ' These LCD message strings are copied again at the end into
            ' tbUI_AVC6_diCfg0LcdMessage and tbUI_AVC6_diCfg1LcdMessage.
            tbAVC6_diCfg0LcdMessage.Text = .tbAVC6_diCfg0LcdMessage.Text

            tbAVC6_diCfg1ActiveInactiveDelay.Text = .tbAVC6_diCfg1ActiveInactiveDelay.Text
            tbAVC6_diCfg1InactiveActiveDelay.Text = .tbAVC6_diCfg1InactiveActiveDelay.Text
            tbAVC6_diCfg1Enable.Text = .tbAVC6_diCfg1Enable.Text
            tbAVC6_diCfg1LcdMessage.Text = .tbAVC6_diCfg1LcdMessage.Text


            ' The cavSet values are copied separately from the cavSetName strings above. Pairing a
            ' name with its value is left to how this form lays the controls out.
            tbAVC6_cavSet1.Text = .tbAVC6_cavSet1.Text
            tbAVC6_cavSet2.Text = .tbAVC6_cavSet2.Text
            tbAVC6_cavSet3.Text = .tbAVC6_cavSet3.Text
            tbAVC6_cavSet4.Text = .tbAVC6_cavSet4.Text

            ' The Ki and Kp calibration sets each carry a low point (Dp, Integral), a high point
            ' and a filter, five fields apiece. They are copied as strings, with no check that low
            ' is below high.
            tbAVC6_KiCalLowDp.Text = .tbAVC6_KiCalLowDp.Text
            tbAVC6_KiCalLowIntegral.Text = .tbAVC6_KiCalLowIntegral.Text
            tbAVC6_KiCalHighDp.Text = .tbAVC6_KiCalHighDp.Text
            tbAVC6_KiCalHighIntegral.Text = .tbAVC6_KiCalHighIntegral.Text
            tbAVC6_KiCalFilter.Text = .tbAVC6_KiCalFilter.Text
            tbAVC6_KpCalLowDp.Text = .tbAVC6_KpCalLowDp.Text
            tbAVC6_KpCalLowIntegral.Text = .tbAVC6_KpCalLowIntegral.Text
            tbAVC6_KpCalHighDp.Text = .tbAVC6_KpCalHighDp.Text
            tbAVC6_KpCalHighIntegral.Text = .tbAVC6_KpCalHighIntegral.Text
            tbAVC6_KpCalFilter.Text = .tbAVC6_KpCalFilter.Text

            ' The doSet settings mix percentages, timeouts in minutes and an LED colour. All of
            ' them pass through as text, so the units are only those implied by the source labels.
            tbAVC6_doSetValue.Text = .tbAVC6_doSetValue.Text
            tbAVC6_doSetMinVolHighFvDevPercent.Text = .tbAVC6_doSetMinVolHighFvDevPercent.Text
            tbAVC6_doSetMinVolHighFvTimeout.Text = .tbAVC6_doSetMinVolHighFvTimeout.Text
            tbAVC6_doSetReBeepIntervalMins.Text = .tbAVC6_doSetReBeepIntervalMins.Text
            tbAVC6_doSetReBeepExpMins.Text = .tbAVC6_doSetReBeepExpMins.Text
            tbAVC6_doSetSashClosedLedColor.Text = .tbAVC6_doSetSashClosedLedColor.Text

            ' Four vavCfg blocks, numbered 0 to 3, each copying 29 fields in the same order:
            ' setpoint, min/max volume, four alarm families (Cfm, CfmDev, Fv, FvDev) with in/out
            ' delays, limits and enable, the sash-position alarm, and RelayInverted. Keep the four
            ' blocks identical in shape when editing.
            tbAVC6_vavCfg0Setpoint.Text = .tbAVC6_vavCfg0Setpoint.Text
            tbAVC6_vavCfg0CfmMinVol.Text = .tbAVC6_vavCfg0CfmMinVol.Text
            tbAVC6_vavCfg0CfmMaxVol.Text = .tbAVC6_vavCfg0CfmMaxVol.Text
            ' Each alarm family follows the pattern InDelay, OutDelay, LowerLimit, UpperLimit,
            ' Enable. Limits are copied as displayed, so a lower limit above the upper one would
            ' be shown unchanged.
            tbAVC6_vavCfg0CfmAlarmInDelay.Text = .tbAVC6_vavCfg0CfmAlarmInDelay.Text
            tbAVC6_vavCfg0CfmAlarmOutDelay.Text = .tbAVC6_vavCfg0CfmAlarmOutDelay.Text
            tbAVC6_vavCfg0CfmAlarmLowerLimit.Text = .tbAVC6_vavCfg0CfmAlarmLowerLimit.Text
            tbAVC6_vavCfg0CfmAlarmUpperLimit.Text = .tbAVC6_vavCfg0CfmAlarmUpperLimit.Text
            tbAVC6_vavCfg0CfmAlarmEnable.Text = .tbAVC6_vavCfg0CfmAlarmEnable.Text
            tbAVC6_vavCfg0CfmDevAlarmInDelay.Text = .tbAVC6_vavCfg0CfmDevAlarmInDelay.Text
            tbAVC6_vavCfg0CfmDevAlarmOutDelay.Text = .tbAVC6_vavCfg0CfmDevAlarmOutDelay.Text
            tbAVC6_vavCfg0CfmDevAlarmLowerLimit.Text = .tbAVC6_vavCfg0CfmDevAlarmLowerLimit.Text
            tbAVC6_vavCfg0CfmDevAlarmUpperLimit.Text = .tbAVC6_vavCfg0CfmDevAlarmUpperLimit.Text
            tbAVC6_vavCfg0CfmDevAlarmEnable.Text = .tbAVC6_vavCfg0CfmDevAlarmEnable.Text
            tbAVC6_vavCfg0FvAlarmInDelay.Text = .tbAVC6_vavCfg0FvAlarmInDelay.Text
            tbAVC6_vavCfg0FvAlarmOutDelay.Text = .tbAVC6_vavCfg0FvAlarmOutDelay.Text
            tbAVC6_vavCfg0FvAlarmLowerLimit.Text = .tbAVC6_vavCfg0FvAlarmLowerLimit.Text
            tbAVC6_vavCfg0FvAlarmUpperLimit.Text = .tbAVC6_vavCfg0FvAlarmUpperLimit.Text
            tbAVC6_vavCfg0FvAlarmEnable.Text = .tbAVC6_vavCfg0FvAlarmEnable.Text
            tbAVC6_vavCfg0FvDevAlarmInDelay.Text = .tbAVC6_vavCfg0FvDevAlarmInDelay.Text
            tbAVC6_vavCfg0FvDevAlarmOutDelay.Text = .tbAVC6_vavCfg0FvDevAlarmOutDelay.Text
            tbAVC6_vavCfg0FvDevAlarmLowerLimit.Text = .tbAVC6_vavCfg0FvDevAlarmLowerLimit.Text
            tbAVC6_vavCfg0FvDevAlarmUpperLimit.Text = .tbAVC6_vavCfg0FvDevAlarmUpperLimit.Text
            tbAVC6_vavCfg0FvDevAlarmEnable.Text = .tbAVC6_vavCfg0FvDevAlarmEnable.Text
            tbAVC6_vavCfg0SashPositionAlarmInDelay.Text = .tbAVC6_vavCfg0SashPositionAlarmInDelay.Text
            tbAVC6_vavCfg0SashPositionAlarmOutDelay.Text = .tbAVC6_vavCfg0SashPositionAlarmOutDelay.Text
            tbAVC6_vavCfg0SashPositionAlarmLowerLimit.Text = .tbAVC6_vavCfg0SashPositionAlarmLowerLimit.Text
            tbAVC6_vavCfg0SashPositionAlarmUpperLimit.Text = .tbAVC6_vavCfg0SashPositionAlarmUpperLimit.Text
            tbAVC6_vavCfg0SashPositionAlarmEnable.Text = .tbAVC6_vavCfg0SashPositionAlarmEnable.Text
            tbAVC6_vavCfg0RelayInverted.Text = .tbAVC6_vavCfg0RelayInverted.Text


            ' Block 1 repeats the block 0 layout with the index digit changed. Blocks 2 and 3
            ' below follow the same pattern.
            tbAVC6_vavCfg1Setpoint.Text = .tbAVC6_vavCfg1Setpoint.Text
            tbAVC6_vavCfg1CfmMinVol.Text = .tbAVC6_vavCfg1CfmMinVol.Text
            tbAVC6_vavCfg1CfmMaxVol.Text = .tbAVC6_vavCfg1CfmMaxVol.Text
            tbAVC6_vavCfg1CfmAlarmInDelay.Text = .tbAVC6_vavCfg1CfmAlarmInDelay.Text
            tbAVC6_vavCfg1CfmAlarmOutDelay.Text = .tbAVC6_vavCfg1CfmAlarmOutDelay.Text
            tbAVC6_vavCfg1CfmAlarmLowerLimit.Text = .tbAVC6_vavCfg1CfmAlarmLowerLimit.Text
            tbAVC6_vavCfg1CfmAlarmUpperLimit.Text = .tbAVC6_vavCfg1CfmAlarmUpperLimit.Text
            tbAVC6_vavCfg1CfmAlarmEnable.Text = .tbAVC6_vavCfg1CfmAlarmEnable.Text
            tbAVC6_vavCfg1CfmDevAlarmInDelay.Text = .tbAVC6_vavCfg1CfmDevAlarmInDelay.Text
            tbAVC6_vavCfg1CfmDevAlarmOutDelay.Text = .tbAVC6_vavCfg1CfmDevAlarmOutDelay.Text
            tbAVC6_vavCfg1CfmDevAlarmLowerLimit.Text = .tbAVC6_vavCfg1CfmDevAlarmLowerLimit.Text
            tbAVC6_vavCfg1CfmDevAlarmUpperLimit.Text = .tbAVC6_vavCfg1CfmDevAlarmUpperLimit.Text
            tbAVC6_vavCfg1CfmDevAlarmEnable.Text = .tbAVC6_vavCfg1CfmDevAlarmEnable.Text
            tbAVC6_vavCfg1FvAlarmInDelay.Text = .tbAVC6_vavCfg1FvAlarmInDelay.Text
            tbAVC6_vavCfg1FvAlarmOutDelay.Text = .tbAVC6_vavCfg1FvAlarmOutDelay.Text
            tbAVC6_vavCfg1FvAlarmLowerLimit.Text = .tbAVC6_vavCfg1FvAlarmLowerLimit.Text
            tbAVC6_vavCfg1FvAlarmUpperLimit.Text = .tbAVC6_vavCfg1FvAlarmUpperLimit.Text
            tbAVC6_vavCfg1FvAlarmEnable.Text = .tbAVC6_vavCfg1FvAlarmEnable.Text
            tbAVC6_vavCfg1FvDevAlarmInDelay.Text = .tbAVC6_vavCfg1FvDevAlarmInDelay.Text
            tbAVC6_vavCfg1FvDevAlarmOutDelay.Text = .tbAVC6_vavCfg1FvDevAlarmOutDelay.Text
            tbAVC6_vavCfg1FvDevAlarmLowerLimit.Text = .tbAVC6_vavCfg1FvDevAlarmLowerLimit.Text
            tbAVC6_vavCfg1FvDevAlarmUpperLimit.Text = .tbAVC6_vavCfg1FvDevAlarmUpperLimit.Text
            tbAVC6_vavCfg1FvDevAlarmEnable.Text = .tbAVC6_vavCfg1FvDevAlarmEnable.Text
            tbAVC6_vavCfg1SashPositionAlarmInDelay.Text = .tbAVC6_vavCfg1SashPositionAlarmInDelay.Text
            tbAVC6_vavCfg1SashPositionAlarmOutDelay.Text = .tbAVC6_vavCfg1SashPositionAlarmOutDelay.Text
            tbAVC6_vavCfg1SashPositionAlarmLowerLimit.Text = .tbAVC6_vavCfg1SashPositionAlarmLowerLimit.Text
            tbAVC6_vavCfg1SashPositionAlarmUpperLimit.Text = .tbAVC6_vavCfg1SashPositionAlarmUpperLimit.Text
            tbAVC6_vavCfg1SashPositionAlarmEnable.Text = .tbAVC6_vavCfg1SashPositionAlarmEnable.Text
            tbAVC6_vavCfg1RelayInverted.Text = .tbAVC6_vavCfg1RelayInverted.Text


            tbAVC6_vavCfg2Setpoint.Text = .tbAVC6_vavCfg2Setpoint.Text
            tbAVC6_vavCfg2CfmMinVol.Text = .tbAVC6_vavCfg2CfmMinVol.Text
            tbAVC6_vavCfg2CfmMaxVol.Text = .tbAVC6_vavCfg2CfmMaxVol.Text
            tbAVC6_vavCfg2CfmAlarmInDelay.Text = .tbAVC6_vavCfg2CfmAlarmInDelay.Text
            tbAVC6_vavCfg2CfmAlarmOutDelay.Text = .tbAVC6_vavCfg2CfmAlarmOutDelay.Text
            tbAVC6_vavCfg2CfmAlarmLowerLimit.Text = .tbAVC6_vavCfg2CfmAlarmLowerLimit.Text
            tbAVC6_vavCfg2CfmAlarmUpperLimit.Text = .tbAVC6_vavCfg2CfmAlarmUpperLimit.Text
            tbAVC6_vavCfg2CfmAlarmEnable.Text = .tbAVC6_vavCfg2CfmAlarmEnable.Text
            tbAVC6_vavCfg2CfmDevAlarmInDelay.Text = .tbAVC6_vavCfg2CfmDevAlarmInDelay.Text
            tbAVC6_vavCfg2CfmDevAlarmOutDelay.Text = .tbAVC6_vavCfg2CfmDevAlarmOutDelay.Text
            tbAVC6_vavCfg2CfmDevAlarmLowerLimit.Text = .tbAVC6_vavCfg2CfmDevAlarmLowerLimit.Text
            tbAVC6_vavCfg2CfmDevAlarmUpperLimit.Text = .tbAVC6_vavCfg2CfmDevAlarmUpperLimit.Text
            tbAVC6_vavCfg2CfmDevAlarmEnable.Text = .tbAVC6_vavCfg2CfmDevAlarmEnable.Text
            tbAVC6_vavCfg2FvAlarmInDelay.Text = .tbAVC6_vavCfg2FvAlarmInDelay.Text
            tbAVC6_vavCfg2FvAlarmOutDelay.Text = .tbAVC6_vavCfg2FvAlarmOutDelay.Text
            tbAVC6_vavCfg2FvAlarmLowerLimit.Text = .tbAVC6_vavCfg2FvAlarmLowerLimit.Text
            tbAVC6_vavCfg2FvAlarmUpperLimit.Text = .tbAVC6_vavCfg2FvAlarmUpperLimit.Text
            tbAVC6_vavCfg2FvAlarmEnable.Text = .tbAVC6_vavCfg2FvAlarmEnable.Text
            tbAVC6_vavCfg2FvDevAlarmInDelay.Text = .tbAVC6_vavCfg2FvDevAlarmInDelay.Text
            tbAVC6_vavCfg2FvDevAlarmOutDelay.Text = .tbAVC6_vavCfg2FvDevAlarmOutDelay.Text
            tbAVC6_vavCfg2FvDevAlarmLowerLimit.Text = .tbAVC6_vavCfg2FvDevAlarmLowerLimit.Text
            tbAVC6_vavCfg2FvDevAlarmUpperLimit.Text = .tbAVC6_vavCfg2FvDevAlarmUpperLimit.Text
            tbAVC6_vavCfg2FvDevAlarmEnable.Text = .tbAVC6_vavCfg2FvDevAlarmEnable.Text
            tbAVC6_vavCfg2SashPositionAlarmInDelay.Text = .tbAVC6_vavCfg2SashPositionAlarmInDelay.Text
            tbAVC6_vavCfg2SashPositionAlarmOutDelay.Text = .tbAVC6_vavCfg2SashPositionAlarmOutDelay.Text
            tbAVC6_vavCfg2SashPositionAlarmLowerLimit.Text = .tbAVC6_vavCfg2SashPositionAlarmLowerLimit.Text
            tbAVC6_vavCfg2SashPositionAlarmUpperLimit.Text = .tbAVC6_vavCfg2SashPositionAlarmUpperLimit.Text
            tbAVC6_vavCfg2SashPositionAlarmEnable.Text = .tbAVC6_vavCfg2SashPositionAlarmEnable.Text
            tbAVC6_vavCfg2RelayInverted.Text = .tbAVC6_vavCfg2RelayInverted.Text

            tbAVC6_vavCfg3Setpoint.Text = .tbAVC6_vavCfg3Setpoint.Text
            tbAVC6_vavCfg3CfmMinVol.Text = .tbAVC6_vavCfg3CfmMinVol.Text
            tbAVC6_vavCfg3CfmMaxVol.Text = .tbAVC6_vavCfg3CfmMaxVol.Text
            tbAVC6_vavCfg3CfmAlarmInDelay.Text = .tbAVC6_vavCfg3CfmAlarmInDelay.Text
            tbAVC6_vavCfg3CfmAlarmOutDelay.Text = .tbAVC6_vavCfg3CfmAlarmOutDelay.Text
            tbAVC6_vavCfg3CfmAlarmLowerLimit.Text = .tbAVC6_vavCfg3CfmAlarmLowerLimit.Text
            tbAVC6_vavCfg3CfmAlarmUpperLimit.Text = .tbAVC6_vavCfg3CfmAlarmUpperLimit.Text
            tbAVC6_vavCfg3CfmAlarmEnable.Text = .tbAVC6_vavCfg3CfmAlarmEnable.Text
            tbAVC6_vavCfg3CfmDevAlarmInDelay.Text = .tbAVC6_vavCfg3CfmDevAlarmInDelay.Text
            tbAVC6_vavCfg3CfmDevAlarmOutDelay.Text = .tbAVC6_vavCfg3CfmDevAlarmOutDelay.Text
            tbAVC6_vavCfg3CfmDevAlarmLowerLimit.Text = .tbAVC6_vavCfg3CfmDevAlarmLowerLimit.Text
            tbAVC6_vavCfg3CfmDevAlarmUpperLimit.Text = .tbAVC6_vavCfg3CfmDevAlarmUpperLimit.Text
            tbAVC6_vavCfg3CfmDevAlarmEnable.Text = .tbAVC6_vavCfg3CfmDevAlarmEnable.Text
            tbAVC6_vavCfg3FvAlarmInDelay.Text = .tbAVC6_vavCfg3FvAlarmInDelay.Text
            tbAVC6_vavCfg3FvAlarmOutDelay.Text = .tbAVC6_vavCfg3FvAlarmOutDelay.Text
            tbAVC6_vavCfg3FvAlarmLowerLimit.Text = .tbAVC6_vavCfg3FvAlarmLowerLimit.Text
            tbAVC6_vavCfg3FvAlarmUpperLimit.Text = .tbAVC6_vavCfg3FvAlarmUpperLimit.Text
            tbAVC6_vavCfg3FvAlarmEnable.Text = .tbAVC6_vavCfg3FvAlarmEnable.Text
            tbAVC6_vavCfg3FvDevAlarmInDelay.Text = .tbAVC6_vavCfg3FvDevAlarmInDelay.Text
            tbAVC6_vavCfg3FvDevAlarmOutDelay.Text = .tbAVC6_vavCfg3FvDevAlarmOutDelay.Text
            tbAVC6_vavCfg3FvDevAlarmLowerLimit.Text = .tbAVC6_vavCfg3FvDevAlarmLowerLimit.Text
            tbAVC6_vavCfg3FvDevAlarmUpperLimit.Text = .tbAVC6_vavCfg3FvDevAlarmUpperLimit.Text
            tbAVC6_vavCfg3FvDevAlarmEnable.Text = .tbAVC6_vavCfg3FvDevAlarmEnable.Text
            tbAVC6_vavCfg3SashPositionAlarmInDelay.Text = .tbAVC6_vavCfg3SashPositionAlarmInDelay.Text
            tbAVC6_vavCfg3SashPositionAlarmOutDelay.Text = .tbAVC6_vavCfg3SashPositionAlarmOutDelay.Text
            tbAVC6_vavCfg3SashPositionAlarmLowerLimit.Text = .tbAVC6_vavCfg3SashPositionAlarmLowerLimit.Text
            tbAVC6_vavCfg3SashPositionAlarmUpperLimit.Text = .tbAVC6_vavCfg3SashPositionAlarmUpperLimit.Text
            tbAVC6_vavCfg3SashPositionAlarmEnable.Text = .tbAVC6_vavCfg3SashPositionAlarmEnable.Text
            tbAVC6_vavCfg3RelayInverted.Text = .tbAVC6_vavCfg3RelayInverted.Text

            ' The standalone cfm and dev alarm groups include Polarity and Status as well as the
            ' thresholds. Status is copied as it stood on the source at call time, so it can be
            ' out of date until this method runs again.
            tbAVC6_cfmAlrmOutDelay.Text = .tbAVC6_cfmAlrmOutDelay.Text
            tbAVC6_cfmAlrmInDelay.Text = .tbAVC6_cfmAlrmInDelay.Text
            tbAVC6_cfmAlrmLowerThreshold.Text = .tbAVC6_cfmAlrmLowerThreshold.Text
            tbAVC6_cfmAlrmUpperThreshold.Text = .tbAVC6_cfmAlrmUpperThreshold.Text
            tbAVC6_cfmAlrmPolarity.Text = .tbAVC6_cfmAlrmPolarity.Text
            tbAVC6_cfmAlrmEnabled.Text = .tbAVC6_cfmAlrmEnabled.Text
            tbAVC6_cfmAlrmStatus.Text = .tbAVC6_cfmAlrmStatus.Text

            tbAVC6_devAlrmOutDelay.Text = .tbAVC6_devAlrmOutDelay.Text
            tbAVC6_devAlrmInDelay.Text = .tbAVC6_devAlrmInDelay.Text
            tbAVC6_devAlrmLowerThreshold.Text = .tbAVC6_devAlrmLowerThreshold.Text
            tbAVC6_devAlrmUpperThreshold.Text = .tbAVC6_devAlrmUpperThreshold.Text
            tbAVC6_devAlrmPolarity.Text = .tbAVC6_devAlrmPolarity.Text
            tbAVC6_devAlrmEnabled.Text = .tbAVC6_devAlrmEnabled.Text
            tbAVC6_devAlrmStatus.Text = .tbAVC6_devAlrmStatus.Text


            ' The energy-conservation alarm group copies state, enable, the sensor digital input,
            ' the presence-detected state, the sash trigger and both delays as text.
            tbAVC6_EnrgConsAlrmState.Text = .tbAVC6_EnrgConsAlrmState.Text
            tbAVC6_EnrgConsAlrmEnabled.Text = .tbAVC6_EnrgConsAlrmEnabled.Text
            tbAVC6_EnrgConsAlrmSensorDigitalInput.Text = .tbAVC6_EnrgConsAlrmSensorDigitalInput.Text
            tbAVC6_EnrgConsAlrmPresenceDetectedState.Text = .tbAVC6_EnrgConsAlrmPresenceDetectedState.Text
            tbAVC6_EnrgConsAlrmSashMaxOpenTrigger.Text = .tbAVC6_EnrgConsAlrmSashMaxOpenTrigger.Text
            tbAVC6_EnrgConsAlrmInDelay.Text = .tbAVC6_EnrgConsAlrmInDelay.Text
            tbAVC6_EnrgConsAlrmOutDelay.Text = .tbAVC6_EnrgConsAlrmOutDelay.Text

            ' Sash dimensions in feet and the raw open/closed readings are copied without any
            ' arithmetic. No open area is derived from width and height here; only the source's
            ' strings appear.
            tbAVC6_sashDefMaxVertWidthFt.Text = .tbAVC6_sashDefMaxVertWidthFt.Text
            tbAVC6_sashDefMaxVertHeightFt.Text = .tbAVC6_sashDefMaxVertHeightFt.Text
            tbAVC6_sashDefAirFoilSlotHeightFt.Text = .tbAVC6_sashDefAirFoilSlotHeightFt.Text
            tbAVC6_sashDefBypassSlotHeightFt.Text = .tbAVC6_sashDefBypassSlotHeightFt.Text
            tbAVC6_sashDefMaxHorzWidthFt.Text = .tbAVC6_sashDefMaxHorzWidthFt.Text
            tbAVC6_sashDefMaxHorzHeightFt.Text = .tbAVC6_sashDefMaxHorzHeightFt.Text
            tbAVC6_sashDefSashMode.Text = .tbAVC6_sashDefSashMode.Text
            tbAVC6_sashDefFvOpenAreaAdjust.Text = .tbAVC6_sashDefFvOpenAreaAdjust.Text
            ' The raw min/max open readings for the vertical and horizontal sash sit beside the
            ' foot measurements. Both are copied independently, so a mismatch between them is
            ' shown as is.
            tbAVC6_sashDefMaxVertOpenRaw.Text = .tbAVC6_sashDefMaxVertOpenRaw.Text
            tbAVC6_sashDefMinVertOpenRaw.Text = .tbAVC6_sashDefMinVertOpenRaw.Text
            tbAVC6_sashDefMaxHorzOpenRaw.Text = .tbAVC6_sashDefMaxHorzOpenRaw.Text
            tbAVC6_sashDefMinHorzOpenRaw.Text = .tbAVC6_sashDefMinHorzOpenRaw.Text
            tbAVC6_sashDefSashSensorFaultEnable.Text = .tbAVC6_sashDefSashSensorFaultEnable.Text
            tbAVC6_sashDefVertSashSensors.Text = .tbAVC6_sashDefVertSashSensors.Text


            '---------------------------------------
            tbAVC6_avSet2_oosMinSashPercent.Text = .tbAVC6_avSet2_oosMinSashPercent.Text
            ' From here the out-of-service sash and volume setpoints and the LFEC cut thresholds
            ' are copied. The cut settings are split by channel pair (1_2 and 3_4).
            tbAVC6_avSet3_oosVolCtrlStpt.Text = .tbAVC6_avSet3_oosVolCtrlStpt.Text
            tbAVC6_LFECCutDisable_1_2.Text = .tbAVC6_LFECCutDisable_1_2.Text
            tbAVC6_LFECCutEnable_1_2.Text = .tbAVC6_LFECCutEnable_1_2.Text
            tbAVC6_LFECCutDisable_3_4.Text = .tbAVC6_LFECCutDisable_3_4.Text
            tbAVC6_LFECCutEnable_3_4.Text = .tbAVC6_LFECCutEnable_3_4.Text
            '--------------------------------------------------
            tbAVC6_HzToDisableLFEC1SideFlow.Text = .tbAVC6_HzToDisableLFEC1SideFlow.Text
            ' The lfecOff and lfecOn values are copied in two runs, all four Off values and then
            ' all four On values. Their order here has no effect, since each line is independent.
            tbAVC6_ValvePercentToDisableLFEC1SideFlow.Text = .tbAVC6_ValvePercentToDisableLFEC1SideFlow.Text
            tbAVC6_lfecOff1.Text = .tbAVC6_lfecOff1.Text
            tbAVC6_lfecOff2.Text = .tbAVC6_lfecOff2.Text
            tbAVC6_lfecOff3.Text = .tbAVC6_lfecOff3.Text
            tbAVC6_lfecOff4.Text = .tbAVC6_lfecOff4.Text
            tbAVC6_lfecOn1.Text = .tbAVC6_lfecOn1.Text
            tbAVC6_lfecOn2.Text = .tbAVC6_lfecOn2.Text
            tbAVC6_lfecOn3.Text = .tbAVC6_lfecOn3.Text
            tbAVC6_lfecOn4.Text = .tbAVC6_lfecOn4.Text


            ' Actuator limits, fault settings and the override state are copied next, followed by
            ' the first valve id, which is copied again at the end into tbUI_AVC6_vlvId1.
            tbAVC6_actLimit_lo.Text = .tbAVC6_actLimit_lo.Text
            tbAVC6_actLimit_hi.Text = .tbAVC6_actLimit_hi.Text
            tbAVC6_actLimit_ActuatorDeviationFaultPercent.Text = .tbAVC6_actLimit_ActuatorDeviationFaultPercent.Text
            tbAVC6_actLimit_ActuatorFaultInDelay.Text = .tbAVC6_actLimit_ActuatorFaultInDelay.Text
            tbAVC6_actOvr_Enabled.Text = .tbAVC6_actOvr_Enabled.Text
            tbAVC6_actOvr_Position.Text = .tbAVC6_actOvr_Position.Text
            tbAVC6_vlvId1.Text = .tbAVC6_vlvId1.Text
            tbAVC6_adjCfm0.Text = .tbAVC6_adjCfm0.Text
            tbAVC6_cfmBiasSetValue.Text = .tbAVC6_cfmBiasSetValue.Text

            ' CfmCal0 holds the calibration for channels 1_2, with a low and a high Hz/cfm point.
            ' The next pairing, CfmCal1 with Ch3_4, shows that the index and the channel pair are
            ' numbered differently.
            tbAVC6_CfmCal0.Text = .tbAVC6_CfmCal0.Text
            tbAVC6_CfmCal0Ch1_2LowHz.Text = .tbAVC6_CfmCal0Ch1_2LowHz.Text
            tbAVC6_CfmCal0Ch1_2LowCfm.Text = .tbAVC6_CfmCal0Ch1_2LowCfm.Text
            tbAVC6_CfmCal0Ch1_2HighHz.Text = .tbAVC6_CfmCal0Ch1_2HighHz.Text
            tbAVC6_CfmCal0Ch1_2HighCfm.Text = .tbAVC6_CfmCal0Ch1_2HighCfm.Text


            ' maxCfm1_2 and vlvId2 begin the second channel pair's settings. vlvId2 is also
            ' mirrored into tbUI_AVC6_vlvId2 at the end.
            tbAVC6_maxCfm1_2.Text = .tbAVC6_maxCfm1_2.Text
            tbAVC6_vlvId2.Text = .tbAVC6_vlvId2.Text
            tbAVC6_adjCfm1.Text = .tbAVC6_adjCfm1.Text
            tbAVC6_cfmBiasSetValue.Text = .tbAVC6_cfmBiasSetValue.Text

            ' CfmCal1 repeats the CfmCal0 layout for channels 3_4: one low and one high Hz/cfm
            ' point, copied verbatim.
            tbAVC6_CfmCal1.Text = .tbAVC6_CfmCal1.Text
            tbAVC6_CfmCal1Ch3_4LowHz.Text = .tbAVC6_CfmCal1Ch3_4LowHz.Text
            tbAVC6_CfmCal1Ch3_4LowCfm.Text = .tbAVC6_CfmCal1Ch3_4LowCfm.Text
            tbAVC6_CfmCal1Ch3_4HighHz.Text = .tbAVC6_CfmCal1Ch3_4HighHz.Text
            tbAVC6_CfmCal1Ch3_4HighCfm.Text = .tbAVC6_CfmCal1Ch3_4HighCfm.Text


            tbAVC6_maxCfm3_4.Text = .tbAVC6_maxCfm3_4.Text
            ' Duct area, cutoff ratios and minimum frequencies per channel pair are copied as
            ' text. No ratio is recomputed from the Hz/cfm points above.
            tbAVC6_DuctArea.Text = .tbAVC6_DuctArea.Text
            tbAVC6_Hi_LoCutoffRatio1_2.Text = .tbAVC6_Hi_LoCutoffRatio1_2.Text
            tbAVC6_Hi_LoCutoffRatio3_4.Text = .tbAVC6_Hi_LoCutoffRatio3_4.Text
            tbAVC6_MinFreq1_2.Text = .tbAVC6_MinFreq1_2.Text
            tbAVC6_MinFreq3_4.Text = .tbAVC6_MinFreq3_4.Text
            tbAVC6_flFactor.Text = .tbAVC6_flFactor.Text

            ' Display and analog-output filters are kept as separate fields for cfm, Fv and face
            ' open area. Each is copied on its own, so the two filters for the same quantity may
            ' differ.
            tbAVC6_DisplayedCfmFilter.Text = .tbAVC6_DisplayedCfmFilter.Text
            tbAVC6_AoCfmFilter.Text = .tbAVC6_AoCfmFilter.Text
            tbAVC6_DisplayedFvFilter.Text = .tbAVC6_DisplayedFvFilter.Text
            tbAVC6_AOFvFilter.Text = .tbAVC6_AOFvFilter.Text
            tbAVC6_DisplayedFaceOpenAreaFilter.Text = .tbAVC6_DisplayedFaceOpenAreaFilter.Text
            tbAVC6_AoFaceOpenAreaFilter.Text = .tbAVC6_AoFaceOpenAreaFilter.Text
            tbAVC6_DisplayedFvSecondFilter.Text = .tbAVC6_DisplayedFvSecondFilter.Text


            ' The flPid group copies P, I, D, action, dead band, BACnet priority level and minimum
            ' flow. These are tuning values passed through as strings, with no range checks here.
            tbAVC6_flPid_P.Text = .tbAVC6_flPid_P.Text
            tbAVC6_flPid_I.Text = .tbAVC6_flPid_I.Text
            tbAVC6_flPid_D.Text = .tbAVC6_flPid_D.Text
            tbAVC6_flPid_Action.Text = .tbAVC6_flPid_Action.Text
            tbAVC6_flPid_DeadBand.Text = .tbAVC6_flPid_DeadBand.Text
            tbAVC6_flPid_BacPrioLvl.Text = .tbAVC6_flPid_BacPrioLvl.Text
            tbAVC6_flPid_MinFlow.Text = .tbAVC6_flPid_MinFlow.Text


            ' BACnet and display units are copied as text, separately from the values they
            ' describe.
            tbAVC6_BacNetVolUnits.Text = .tbAVC6_BacNetVolUnits.Text
            tbAVC6_BacNetVelUnits.Text = .tbAVC6_BacNetVelUnits.Text

            tbAVC6_DisplayVolUnits.Text = .tbAVC6_DisplayVolUnits.Text
            tbAVC6_FhDisplayMode.Text = .tbAVC6_FhDisplayMode.Text


            tbAVC6_FtuneFilterMax.Text = .tbAVC6_FtuneFilterMax.Text
            tbAVC6_FtunefAtFilterMax.Text = .tbAVC6_FtunefAtFilterMax.Text
            ' BACnet speed and the device object name and description follow. The name and
            ' description are mirrored into tbUI_ boxes at the end.
            tbAVC6_BACnetSpeed.Text = .tbAVC6_BACnetSpeed.Text
            tbAVC6_BACnetDeviceObjectName.Text = .tbAVC6_BACnetDeviceObjectName.Text
            tbAVC6_BACnetDeviceObjectDescription.Text = .tbAVC6_BACnetDeviceObjectDescription.Text

            ' The BACnet FH setpoint group copies its value, its text, and the enable flag and
            ' state for both digital inputs. The setpoint text is also mirrored into
            ' tbUI_AVC6_BACnetFHSetpointText.
            tbAVC6_BACnetFHSetpointValue.Text = .tbAVC6_BACnetFHSetpointValue.Text
            tbAVC6_BACnetFHSetpointText.Text = .tbAVC6_BACnetFHSetpointText.Text
            tbAVC6_BACnetFHSetpointDi1Enabled.Text = .tbAVC6_BACnetFHSetpointDi1Enabled.Text
            tbAVC6_BACnetFHSetpointDi2Enabled.Text = .tbAVC6_BACnetFHSetpointDi2Enabled.Text
            tbAVC6_BACnetFHSetpointDi1State.Text = .tbAVC6_BACnetFHSetpointDi1State.Text
            tbAVC6_BACnetFHSetpointDi2State.Text = .tbAVC6_BACnetFHSetpointDi2State.Text


            tbAVC6_flSafeSet_bacNETDefaultStpt.Text = .tbAVC6_flSafeSet_bacNETDefaultStpt.Text

            ' Purge configuration, avSet1 mode and the flash count close the main copy. FlashCount
            ' is copied like any other string, as it read on the source.
            tbAVC6_purgeCfgHowPurge.Text = .tbAVC6_purgeCfgHowPurge.Text
            tbAVC6_purgeCfgPurgeAct.Text = .tbAVC6_purgeCfgPurgeAct.Text
            tbAVC6_purgeCfgPurgeCfm.Text = .tbAVC6_purgeCfgPurgeCfm.Text
            tbAVC6_purgeCfgPurgeActive.Text = .tbAVC6_purgeCfgPurgeActive.Text
            tbAVC6_avSet1_Mode.Text = .tbAVC6_avSet1_Mode.Text
            tbAVC6_FlashCount.Text = .tbAVC6_FlashCount.Text

            ' The tbUI_ boxes get a second copy of identity and label strings, taken again from
            ' the source's tbAVC6_ controls, not from this form's boxes filled above. Both copies
            ' match right after this method returns, but editing one later does not update the
            ' other. For example, tbAVC6_vlvId1 and tbUI_AVC6_vlvId1 both receive the source's
            ' vlvId1 text.
            tbUI_AVC6_DevTagString.Text = .tbAVC6_DevTagString.Text
            tbUI_AVC6_BTTagNumber.Text = .tbAVC6_BTTagNumber.Text
            tbUI_AVC6_macAddress.Text = .tbAVC6_macAddress.Text
            tbUI_AVC6_cavSetName1.Text = .tbAVC6_cavSetName1.Text
            tbUI_AVC6_cavSetName2.Text = .tbAVC6_cavSetName2.Text
            tbUI_AVC6_cavSetName3.Text = .tbAVC6_cavSetName3.Text
            tbUI_AVC6_cavSetName4.Text = .tbAVC6_cavSetName4.Text
            tbUI_AVC6_BACnetDeviceObjectName.Text = .tbAVC6_BACnetDeviceObjectName.Text
            tbUI_AVC6_BACnetDeviceObjectDescription.Text = .tbAVC6_BACnetDeviceObjectDescription.Text
            tbUI_AVC6_BACnetFHSetpointText.Text = .tbAVC6_BACnetFHSetpointText.Text
            tbUI_AVC6_vlvId1.Text = .tbAVC6_vlvId1.Text
            tbUI_AVC6_vlvId2.Text = .tbAVC6_vlvId2.Text
            ' The two LCD messages complete the mirrored set. The source's diCfg0 and diCfg1
            ' messages each end up in two places on this form.
            tbUI_AVC6_diCfg0LcdMessage.Text = .tbAVC6_diCfg0LcdMessage.Text
            tbUI_AVC6_diCfg1LcdMessage.Text = .tbAVC6_diCfg1LcdMessage.Text


        End With

    End Sub



End Class
