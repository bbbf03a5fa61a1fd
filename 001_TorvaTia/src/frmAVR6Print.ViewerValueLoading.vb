' Fills this print form's fields by copying the displayed text of matching controls on
' frmAVCViewer, so the print layout shows what the viewer holds at that moment. The single method
' loadViewerValues does all the work in one With block. Each line reads a viewer control's Text
' and writes it into the control of the same name here, with no parsing, conversion or checking. A
' last group fills the tbUI_ fields from the viewer's tbAVC6_ fields rather than from any tbUI_
' source. The result is a snapshot, so the method has to run again whenever the viewer changes
' before printing.
Partial Class frmAVR6Print
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments and returns nothing; its only effect is to overwrite the Text of this
    ''' form's controls. Each control is assigned on its own, so a second call simply replaces every
    ''' value with the viewer's current text. If any line throws, for example because there is no
    ''' viewer object, the copy stops there. Fields before that point keep their new text and fields
    ''' after it keep their old text.
    ''' </summary>
    Private Sub loadViewerValues()
        'This loads all the dialog I/O fields from the ref's in the Viewer fomr

        With frmAVCViewer
            ' Version and compile-date text are copied as they are, including an empty string if
            ' the viewer never filled the field, so nothing is reformatted for printing. The
            ' not-writable marker is only a note: assigning Text from code works even on a TextBox
            ' whose ReadOnly is set, so the marker changes nothing in this method.
            tbAVC6_TransmitterVersion.Text = .tbAVC6_TransmitterVersion.Text  'not writable
            tbAVC6_CompileDate.Text = .tbAVC6_CompileDate.Text   'not writable
            tbAVC6_DisplayVersion.Text = .tbAVC6_DisplayVersion.Text    'not writable

            ' The identity fields are copied as plain strings; the CPU id and MAC address are not
            ' validated or normalised, so any separators or letter case used on the viewer are
            ' printed unchanged.
            tbAVC6_CpuIdNumber.Text = .tbAVC6_CpuIdNumber.Text
            tbAVC6_CpuType.Text = .tbAVC6_CpuType.Text
            tbAVC6_macAddress.Text = .tbAVC6_macAddress.Text

            ' These four set names pair with tbAVC6_cavSet1 to tbAVC6_cavSet4 further down. All
            ' four are also copied again into the tbUI_ name fields at the end, so the same viewer
            ' text lands in two controls on this form.
            tbAVC6_cavSetName1.Text = .tbAVC6_cavSetName1.Text
            tbAVC6_cavSetName2.Text = .tbAVC6_cavSetName2.Text
            tbAVC6_cavSetName3.Text = .tbAVC6_cavSetName3.Text
            tbAVC6_cavSetName4.Text = .tbAVC6_cavSetName4.Text

            ' Lines with the not-writable marker and lines without it are copied in exactly the
            ' same way; the marker filters nothing, so adding or removing it has no effect on what
            ' is printed.
            tbAVC6_DevTagString.Text = .tbAVC6_DevTagString.Text    '   not writable
            tbAVC6_DevModelString.Text = .tbAVC6_DevModelString.Text    'not writable
            ' This is the one combo box in the copy. On a ComboBox, setting Text also looks for a
            ' matching list entry, so whether the copied value shows as the viewer has it can
            ' depend on this combo having the same items and drop-down style as the viewer's.
            cbAVC6_actuatorType.Text = .cbAVC6_actuatorType.Text    '   not writable
            tbAVC6_ModelOptions.Text = .tbAVC6_ModelOptions.Text    '   not writable
            tbAVC6_DevMfrDate.Text = .tbAVC6_DevMfrDate.Text    '   not writable
            ' The BACnet device id is copied as text with no numeric or range check; a value that
            ' is empty or non-numeric on the viewer arrives the same way on the print form.
            tbAVC6_BACnetDeviceId.Text = .tbAVC6_BACnetDeviceId.Text
            tbAVC6_ElecSerialNumber.Text = .tbAVC6_ElecSerialNumber.Text    '   not writable
            tbAVC6_ActiveChannels.Text = .tbAVC6_ActiveChannels.Text    '   not writable
            ' The Bluetooth fields, including flag fields such as tbAVC6_bleEnabled, arrive as
            ' whatever text the viewer shows; no True/False or 0/1 conversion is made, so the
            ' print uses the viewer's spelling.
            tbAVC6_BTTagNumber.Text = .tbAVC6_BTTagNumber.Text
            tbAVC6_bleEnabled.Text = .tbAVC6_bleEnabled.Text
            tbAVC6_bleConfigured.Text = .tbAVC6_bleConfigured.Text
            ' The two timeout fields are copied as text with no unit or range applied, so a blank
            ' timeout on the viewer prints blank.
            tbAVC6_bleRequestsTimeout.Text = .tbAVC6_bleRequestsTimeout.Text
            tbAVC6_resetBluetoothTimeout.Text = .tbAVC6_resetBluetoothTimeout.Text

            ' Order of assignments does not matter here: each line reads only from the viewer and
            ' writes only its own field, so lines can be regrouped or reordered without changing
            ' the result.
            tbAVC6_AccuNetId.Text = .tbAVC6_AccuNetId.Text

            ' The four aiScale blocks each copy the same 17 fields, with only the index changing
            ' from 1 to 4. A field added to one scale needs a matching line in every block and a
            ' matching control on both forms. Otherwise that field on the print form keeps
            ' whatever text its control already had.
            tbAVC6_aiScale1_FullScaleInput.Text = .tbAVC6_aiScale1_FullScaleInput.Text   '   not writable
            tbAVC6_aiScale1_Vref.Text = .tbAVC6_aiScale1_Vref.Text   '   not writable
            tbAVC6_aiScale1_PrimaryCal1x.Text = .tbAVC6_aiScale1_PrimaryCal1x.Text   '   not writable
            tbAVC6_aiScale1_PrimaryCal1y.Text = .tbAVC6_aiScale1_PrimaryCal1y.Text   '   not writable
            tbAVC6_aiScale1_PrimaryCal2x.Text = .tbAVC6_aiScale1_PrimaryCal2x.Text   '   not writable
            tbAVC6_aiScale1_PrimaryCal2y.Text = .tbAVC6_aiScale1_PrimaryCal2y.Text   '   not writable
            tbAVC6_aiScale1_Type.Text = .tbAVC6_aiScale1_Type.Text   '   not writable
            tbAVC6_aiScale1_TypeP1.Text = .tbAVC6_aiScale1_TypeP1.Text   '   not writable
            tbAVC6_aiScale1_TypeP2.Text = .tbAVC6_aiScale1_TypeP2.Text   '   not writable
            tbAVC6_aiScale1_TypeP3.Text = .tbAVC6_aiScale1_TypeP3.Text   '   not writable
            tbAVC6_aiScale1_TypeP4.Text = .tbAVC6_aiScale1_TypeP4.Text   '   not writable
            tbAVC6_aiScale1_SecondaryCal1x.Text = .tbAVC6_aiScale1_SecondaryCal1x.Text   '   not writable
            tbAVC6_aiScale1_SecondaryCal1y.Text = .tbAVC6_aiScale1_SecondaryCal1y.Text   '   not writable
            tbAVC6_aiScale1_SecondaryCal2x.Text = .tbAVC6_aiScale1_SecondaryCal2x.Text   '   not writable
            tbAVC6_aiScale1_SecondaryCal2y.Text = .tbAVC6_aiScale1_SecondaryCal2y.Text   '   not writable
            tbAVC6_aiScale1_MinInput.Text = .tbAVC6_aiScale1_MinInput.Text   '   not writable
            tbAVC6_aiScale1_MaxInput.Text = .tbAVC6_aiScale1_MaxInput.Text   '   not writable

            ' Scale 2 follows the layout of scale 1 line for line; comparing blocks side by side
            ' is the quickest way to check that no field was skipped for one index.
            tbAVC6_aiScale2_FullScaleInput.Text = .tbAVC6_aiScale2_FullScaleInput.Text   '   not writable
            tbAVC6_aiScale2_Vref.Text = .tbAVC6_aiScale2_Vref.Text   '   not writable
            tbAVC6_aiScale2_PrimaryCal1x.Text = .tbAVC6_aiScale2_PrimaryCal1x.Text   '   not writable
            tbAVC6_aiScale2_PrimaryCal1y.Text = .tbAVC6_aiScale2_PrimaryCal1y.Text   '   not writable
            tbAVC6_aiScale2_PrimaryCal2x.Text = .tbAVC6_aiScale2_PrimaryCal2x.Text   '   not writable
            tbAVC6_aiScale2_PrimaryCal2y.Text = .tbAVC6_aiScale2_PrimaryCal2y.Text   '   not writable
            tbAVC6_aiScale2_Type.Text = .tbAVC6_aiScale2_Type.Text   '   not writable
            tbAVC6_aiScale2_TypeP1.Text = .tbAVC6_aiScale2_TypeP1.Text   '   not writable
            tbAVC6_aiScale2_TypeP2.Text = .tbAVC6_aiScale2_TypeP2.Text   '   not writable
            tbAVC6_aiScale2_TypeP3.Text = .tbAVC6_aiScale2_TypeP3.Text   '   not writable
            tbAVC6_aiScale2_TypeP4.Text = .tbAVC6_aiScale2_TypeP4.Text   '   not writable
            tbAVC6_aiScale2_SecondaryCal1x.Text = .tbAVC6_aiScale2_SecondaryCal1x.Text   '   not writable
            tbAVC6_aiScale2_SecondaryCal1y.Text = .tbAVC6_aiScale2_SecondaryCal1y.Text   '   not writable
            tbAVC6_aiScale2_SecondaryCal2x.Text = .tbAVC6_aiScale2_SecondaryCal2x.Text   '   not writable
            tbAVC6_aiScale2_SecondaryCal2y.Text = .tbAVC6_aiScale2_SecondaryCal2y.Text   '   not writable
            tbAVC6_aiScale2_MinInput.Text = .tbAVC6_aiScale2_MinInput.Text   '   not writable
            tbAVC6_aiScale2_MaxInput.Text = .tbAVC6_aiScale2_MaxInput.Text   '   not writable

            ' Scale 3 keeps the same 17-field order; the Type field is followed by its four TypeP
            ' parameters, and the secondary calibration points follow the primary ones as x/y
            ' pairs.
            tbAVC6_aiScale3_FullScaleInput.Text = .tbAVC6_aiScale3_FullScaleInput.Text   '   not writable
            tbAVC6_aiScale3_Vref.Text = .tbAVC6_aiScale3_Vref.Text   '   not writable
            tbAVC6_aiScale3_PrimaryCal1x.Text = .tbAVC6_aiScale3_PrimaryCal1x.Text   '   not writable
            tbAVC6_aiScale3_PrimaryCal1y.Text = .tbAVC6_aiScale3_PrimaryCal1y.Text   '   not writable
            tbAVC6_aiScale3_PrimaryCal2x.Text = .tbAVC6_aiScale3_PrimaryCal2x.Text   '   not writable
            tbAVC6_aiScale3_PrimaryCal2y.Text = .tbAVC6_aiScale3_PrimaryCal2y.Text   '   not writable
            tbAVC6_aiScale3_Type.Text = .tbAVC6_aiScale3_Type.Text   '   not writable
            tbAVC6_aiScale3_TypeP1.Text = .tbAVC6_aiScale3_TypeP1.Text   '   not writable
            tbAVC6_aiScale3_TypeP2.Text = .tbAVC6_aiScale3_TypeP2.Text   '   not writable
            tbAVC6_aiScale3_TypeP3.Text = .tbAVC6_aiScale3_TypeP3.Text   '   not writable
            tbAVC6_aiScale3_TypeP4.Text = .tbAVC6_aiScale3_TypeP4.Text   '   not writable
            tbAVC6_aiScale3_SecondaryCal1x.Text = .tbAVC6_aiScale3_SecondaryCal1x.Text   '   not writable
            tbAVC6_aiScale3_SecondaryCal1y.Text = .tbAVC6_aiScale3_SecondaryCal1y.Text   '   not writable
            tbAVC6_aiScale3_SecondaryCal2x.Text = .tbAVC6_aiScale3_SecondaryCal2x.Text   '   not writable
            tbAVC6_aiScale3_SecondaryCal2y.Text = .tbAVC6_aiScale3_SecondaryCal2y.Text   '   not writable
            tbAVC6_aiScale3_MinInput.Text = .tbAVC6_aiScale3_MinInput.Text   '   not writable
            tbAVC6_aiScale3_MaxInput.Text = .tbAVC6_aiScale3_MaxInput.Text   '   not writable

            ' Scale 4 is the last analogue input block and, like the others, ends at MaxInput,
            ' giving 68 aiScale lines across the four blocks.
            tbAVC6_aiScale4_FullScaleInput.Text = .tbAVC6_aiScale4_FullScaleInput.Text   '   not writable
            tbAVC6_aiScale4_Vref.Text = .tbAVC6_aiScale4_Vref.Text   '   not writable
            tbAVC6_aiScale4_PrimaryCal1x.Text = .tbAVC6_aiScale4_PrimaryCal1x.Text   '   not writable
            tbAVC6_aiScale4_PrimaryCal1y.Text = .tbAVC6_aiScale4_PrimaryCal1y.Text   '   not writable
            tbAVC6_aiScale4_PrimaryCal2x.Text = .tbAVC6_aiScale4_PrimaryCal2x.Text   '   not writable
            tbAVC6_aiScale4_PrimaryCal2y.Text = .tbAVC6_aiScale4_PrimaryCal2y.Text   '   not writable
            tbAVC6_aiScale4_Type.Text = .tbAVC6_aiScale4_Type.Text   '   not writable
            tbAVC6_aiScale4_TypeP1.Text = .tbAVC6_aiScale4_TypeP1.Text   '   not writable
            tbAVC6_aiScale4_TypeP2.Text = .tbAVC6_aiScale4_TypeP2.Text   '   not writable
            tbAVC6_aiScale4_TypeP3.Text = .tbAVC6_aiScale4_TypeP3.Text   '   not writable
            tbAVC6_aiScale4_TypeP4.Text = .tbAVC6_aiScale4_TypeP4.Text   '   not writable
            tbAVC6_aiScale4_SecondaryCal1x.Text = .tbAVC6_aiScale4_SecondaryCal1x.Text   '   not writable
            tbAVC6_aiScale4_SecondaryCal1y.Text = .tbAVC6_aiScale4_SecondaryCal1y.Text   '   not writable
            tbAVC6_aiScale4_SecondaryCal2x.Text = .tbAVC6_aiScale4_SecondaryCal2x.Text   '   not writable
            tbAVC6_aiScale4_SecondaryCal2y.Text = .tbAVC6_aiScale4_SecondaryCal2y.Text   '   not writable
            tbAVC6_aiScale4_MinInput.Text = .tbAVC6_aiScale4_MinInput.Text   '   not writable
            tbAVC6_aiScale4_MaxInput.Text = .tbAVC6_aiScale4_MaxInput.Text   '   not writable

            ' The four aoScale blocks copy eight fields each: the scale field itself,
            ' FullScaleOutput, two calibration points as x/y pairs, and the min and max output.
            ' Unlike the aiScale names there is no underscore before the field part, so a search
            ' for the aiScale pattern will not find these.
            tbAVC6_aoScale1.Text = .tbAVC6_aoScale1.Text   '   not writable
            tbAVC6_aoScale1FullScaleOutput.Text = .tbAVC6_aoScale1FullScaleOutput.Text   '   not writable
            tbAVC6_aoScale1Cal1x.Text = .tbAVC6_aoScale1Cal1x.Text   '   not writable
            tbAVC6_aoScale1Cal1y.Text = .tbAVC6_aoScale1Cal1y.Text   '   not writable
            tbAVC6_aoScale1Cal2x.Text = .tbAVC6_aoScale1Cal2x.Text   '   not writable
            tbAVC6_aoScale1Cal2y.Text = .tbAVC6_aoScale1Cal2y.Text   '   not writable
            tbAVC6_aoScale1MinOutput.Text = .tbAVC6_aoScale1MinOutput.Text   '   not writable
            tbAVC6_aoScale1MaxOutput.Text = .tbAVC6_aoScale1MaxOutput.Text   '   not writable

            ' Output scale 2 repeats the eight-field layout of scale 1; a new output-scale field
            ' has to be added to all four blocks.
            tbAVC6_aoScale2.Text = .tbAVC6_aoScale2.Text   '   not writable
            tbAVC6_aoScale2FullScaleOutput.Text = .tbAVC6_aoScale2FullScaleOutput.Text   '   not writable
            tbAVC6_aoScale2Cal1x.Text = .tbAVC6_aoScale2Cal1x.Text   '   not writable
            tbAVC6_aoScale2Cal1y.Text = .tbAVC6_aoScale2Cal1y.Text   '   not writable
            tbAVC6_aoScale2Cal2x.Text = .tbAVC6_aoScale2Cal2x.Text   '   not writable
            tbAVC6_aoScale2Cal2y.Text = .tbAVC6_aoScale2Cal2y.Text   '   not writable
            tbAVC6_aoScale2MinOutput.Text = .tbAVC6_aoScale2MinOutput.Text   '   not writable
            tbAVC6_aoScale2MaxOutput.Text = .tbAVC6_aoScale2MaxOutput.Text   '   not writable

            tbAVC6_aoScale3.Text = .tbAVC6_aoScale3.Text   '   not writable
            tbAVC6_aoScale3FullScaleOutput.Text = .tbAVC6_aoScale3FullScaleOutput.Text   '   not writable
            tbAVC6_aoScale3Cal1x.Text = .tbAVC6_aoScale3Cal1x.Text   '   not writable
            tbAVC6_aoScale3Cal1y.Text = .tbAVC6_aoScale3Cal1y.Text   '   not writable
            tbAVC6_aoScale3Cal2x.Text = .tbAVC6_aoScale3Cal2x.Text   '   not writable
            tbAVC6_aoScale3Cal2y.Text = .tbAVC6_aoScale3Cal2y.Text   '   not writable
            tbAVC6_aoScale3MinOutput.Text = .tbAVC6_aoScale3MinOutput.Text   '   not writable
            tbAVC6_aoScale3MaxOutput.Text = .tbAVC6_aoScale3MaxOutput.Text   '   not writable

            tbAVC6_aoScale4.Text = .tbAVC6_aoScale4.Text   '   not writable
            tbAVC6_aoScale4FullScaleOutput.Text = .tbAVC6_aoScale4FullScaleOutput.Text   '   not writable
            tbAVC6_aoScale4Cal1x.Text = .tbAVC6_aoScale4Cal1x.Text   '   not writable
            tbAVC6_aoScale4Cal1y.Text = .tbAVC6_aoScale4Cal1y.Text   '   not writable
            tbAVC6_aoScale4Cal2x.Text = .tbAVC6_aoScale4Cal2x.Text   '   not writable
            tbAVC6_aoScale4Cal2y.Text = .tbAVC6_aoScale4Cal2y.Text   '   not writable
            tbAVC6_aoScale4MinOutput.Text = .tbAVC6_aoScale4MinOutput.Text   '   not writable
            tbAVC6_aoScale4MaxOutput.Text = .tbAVC6_aoScale4MaxOutput.Text   '   not writable

            ' The AoCfg blocks copy four fields per output, indexed 1 to 4 like the aoScale
            ' blocks. Each block first copies the bare AoCfgN field, then its Units, Mode and
            ' UserSetting.
            tbAVC6_AoCfg1.Text = .tbAVC6_AoCfg1.Text    '   not writable
            tbAVC6_AoCfg1Units.Text = .tbAVC6_AoCfg1Units.Text    '   not writable
            tbAVC6_AoCfg1Mode.Text = .tbAVC6_AoCfg1Mode.Text    '   not writable
            tbAVC6_AoCfg1UserSetting.Text = .tbAVC6_AoCfg1UserSetting.Text    '   not writable

            tbAVC6_AoCfg2.Text = .tbAVC6_AoCfg2.Text    '   not writable
            tbAVC6_AoCfg2Units.Text = .tbAVC6_AoCfg2Units.Text    '   not writable
            tbAVC6_AoCfg2Mode.Text = .tbAVC6_AoCfg2Mode.Text    '   not writable
            tbAVC6_AoCfg2UserSetting.Text = .tbAVC6_AoCfg2UserSetting.Text    '   not writable

            tbAVC6_AoCfg3.Text = .tbAVC6_AoCfg3.Text    '   not writable
            tbAVC6_AoCfg3Units.Text = .tbAVC6_AoCfg3Units.Text    '   not writable
            tbAVC6_AoCfg3Mode.Text = .tbAVC6_AoCfg3Mode.Text    '   not writable
            tbAVC6_AoCfg3UserSetting.Text = .tbAVC6_AoCfg3UserSetting.Text    '   not writable

            tbAVC6_AoCfg4.Text = .tbAVC6_AoCfg4.Text    '   not writable
            tbAVC6_AoCfg4Units.Text = .tbAVC6_AoCfg4Units.Text    '   not writable
            tbAVC6_AoCfg4Mode.Text = .tbAVC6_AoCfg4Mode.Text    '   not writable
            tbAVC6_AoCfg4UserSetting.Text = .tbAVC6_AoCfg4UserSetting.Text    '   not writable

            ' The digital input blocks are numbered from 0, not from 1 as the scale blocks are, so
            ' a further input would be diCfg2. Each block copies four fields, and the LcdMessage
            ' text is copied again into a tbUI_ field at the end of the method.
            tbAVC6_diCfg0ActiveInactiveDelay.Text = .tbAVC6_diCfg0ActiveInactiveDelay.Text
            tbAVC6_diCfg0InactiveActiveDelay.Text = .tbAVC6_diCfg0InactiveActiveDelay.Text
            tbAVC6_diCfg0Enable.Text = .tbAVC6_diCfg0Enable.Text
            tbAVC6_diCfg0LcdMessage.Text = .tbAVC6_diCfg0LcdMessage.Text

            tbAVC6_diCfg1ActiveInactiveDelay.Text = .tbAVC6_diCfg1ActiveInactiveDelay.Text
            tbAVC6_diCfg1InactiveActiveDelay.Text = .tbAVC6_diCfg1InactiveActiveDelay.Text
            tbAVC6_diCfg1Enable.Text = .tbAVC6_diCfg1Enable.Text
            tbAVC6_diCfg1LcdMessage.Text = .tbAVC6_diCfg1LcdMessage.Text

            ' These pair with the cavSetName fields near the top. Neither group is checked, so a
            ' set with no name, or a name with no value, is copied as it stands and an empty
            ' viewer field prints empty.
            tbAVC6_cavSet1.Text = .tbAVC6_cavSet1.Text
            tbAVC6_cavSet2.Text = .tbAVC6_cavSet2.Text
            tbAVC6_cavSet3.Text = .tbAVC6_cavSet3.Text
            tbAVC6_cavSet4.Text = .tbAVC6_cavSet4.Text

            ' The Ki and Kp calibration lines mirror each other with five fields apiece: LowDp,
            ' LowIntegral, HighDp, HighIntegral and Filter. They are copied as text with no
            ' parsing, so numbers keep the viewer's own decimal formatting.
            tbAVC6_KiCalLowDp.Text = .tbAVC6_KiCalLowDp.Text   '   not writable
            tbAVC6_KiCalLowIntegral.Text = .tbAVC6_KiCalLowIntegral.Text   '   not writable
            tbAVC6_KiCalHighDp.Text = .tbAVC6_KiCalHighDp.Text   '   not writable
            tbAVC6_KiCalHighIntegral.Text = .tbAVC6_KiCalHighIntegral.Text   '   not writable
            tbAVC6_KiCalFilter.Text = .tbAVC6_KiCalFilter.Text   '   not writable
            tbAVC6_KpCalLowDp.Text = .tbAVC6_KpCalLowDp.Text   '   not writable
            tbAVC6_KpCalLowIntegral.Text = .tbAVC6_KpCalLowIntegral.Text   '   not writable
            tbAVC6_KpCalHighDp.Text = .tbAVC6_KpCalHighDp.Text   '   not writable
            tbAVC6_KpCalHighIntegral.Text = .tbAVC6_KpCalHighIntegral.Text   '   not writable
            tbAVC6_KpCalFilter.Text = .tbAVC6_KpCalFilter.Text   '   not writable
            ' The doSet fields carry no not-writable marker but are copied the same way as every
            ' other field. The sash-closed LED colour is taken as the viewer's text, not as a
            ' colour value.
            tbAVC6_doSetValue.Text = .tbAVC6_doSetValue.Text
            tbAVC6_doSetMinVolHighFvDevPercent.Text = .tbAVC6_doSetMinVolHighFvDevPercent.Text
            tbAVC6_doSetMinVolHighFvTimeout.Text = .tbAVC6_doSetMinVolHighFvTimeout.Text
            tbAVC6_doSetReBeepIntervalMins.Text = .tbAVC6_doSetReBeepIntervalMins.Text
            tbAVC6_doSetReBeepExpMins.Text = .tbAVC6_doSetReBeepExpMins.Text
            tbAVC6_doSetSashClosedLedColor.Text = .tbAVC6_doSetSashClosedLedColor.Text

            ' Each vavCfg block copies 29 fields in a fixed order. First come the setpoint and the
            ' min and max volume. Then come five alarm groups (Cfm, CfmDev, Fv, FvDev,
            ' SashPosition) of five fields each, and finally RelayInverted. Blocks are numbered 0
            ' to 3, so the four blocks give 116 lines.
            tbAVC6_vavCfg0Setpoint.Text = .tbAVC6_vavCfg0Setpoint.Text
            tbAVC6_vavCfg0CfmMinVol.Text = .tbAVC6_vavCfg0CfmMinVol.Text
            tbAVC6_vavCfg0CfmMaxVol.Text = .tbAVC6_vavCfg0CfmMaxVol.Text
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

            ' Block 1 repeats block 0 with the index raised by one. A field added to the vavCfg
            ' layout needs the same edit in all four blocks, or that field keeps stale text on the
            ' print form for any block that was missed.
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

            ' Block 2 keeps the alarm groups in the same order; inside each group the fields run
            ' InDelay, OutDelay, LowerLimit, UpperLimit, then Enable.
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

            ' Block 3 is the last vavCfg block; a fifth block would follow the same 29-line
            ' pattern with index 4.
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

            ' The cfm and dev alarm groups copy seven fields each. They start with OutDelay before
            ' InDelay, then the two thresholds, Polarity, Enabled and Status. That order differs
            ' from the vavCfg alarm groups, but order has no effect on the result.
            tbAVC6_cfmAlrmOutDelay.Text = .tbAVC6_cfmAlrmOutDelay.Text   '   not writable
            tbAVC6_cfmAlrmInDelay.Text = .tbAVC6_cfmAlrmInDelay.Text   '   not writable
            tbAVC6_cfmAlrmLowerThreshold.Text = .tbAVC6_cfmAlrmLowerThreshold.Text   '   not writable
            tbAVC6_cfmAlrmUpperThreshold.Text = .tbAVC6_cfmAlrmUpperThreshold.Text   '   not writable
            tbAVC6_cfmAlrmPolarity.Text = .tbAVC6_cfmAlrmPolarity.Text   '   not writable
            tbAVC6_cfmAlrmEnabled.Text = .tbAVC6_cfmAlrmEnabled.Text   '   not writable
            tbAVC6_cfmAlrmStatus.Text = .tbAVC6_cfmAlrmStatus.Text   '   not writable

            ' The dev alarm group mirrors the cfm alarm group field for field, so a field added to
            ' one usually needs its twin in the other.
            tbAVC6_devAlrmOutDelay.Text = .tbAVC6_devAlrmOutDelay.Text   '   not writable
            tbAVC6_devAlrmInDelay.Text = .tbAVC6_devAlrmInDelay.Text   '   not writable
            tbAVC6_devAlrmLowerThreshold.Text = .tbAVC6_devAlrmLowerThreshold.Text   '   not writable
            tbAVC6_devAlrmUpperThreshold.Text = .tbAVC6_devAlrmUpperThreshold.Text   '   not writable
            tbAVC6_devAlrmPolarity.Text = .tbAVC6_devAlrmPolarity.Text   '   not writable
            tbAVC6_devAlrmEnabled.Text = .tbAVC6_devAlrmEnabled.Text   '   not writable
            tbAVC6_devAlrmStatus.Text = .tbAVC6_devAlrmStatus.Text   '   not writable

            ' The EnrgCons alarm group mixes state and settings across seven fields and has no
            ' not-writable markers. State text such as tbAVC6_EnrgConsAlrmState is captured as it
            ' stood when the method ran and can differ from the viewer if the viewer updates
            ' before printing.
            tbAVC6_EnrgConsAlrmState.Text = .tbAVC6_EnrgConsAlrmState.Text
            tbAVC6_EnrgConsAlrmEnabled.Text = .tbAVC6_EnrgConsAlrmEnabled.Text
            tbAVC6_EnrgConsAlrmSensorDigitalInput.Text = .tbAVC6_EnrgConsAlrmSensorDigitalInput.Text
            tbAVC6_EnrgConsAlrmPresenceDetectedState.Text = .tbAVC6_EnrgConsAlrmPresenceDetectedState.Text
            tbAVC6_EnrgConsAlrmSashMaxOpenTrigger.Text = .tbAVC6_EnrgConsAlrmSashMaxOpenTrigger.Text
            tbAVC6_EnrgConsAlrmInDelay.Text = .tbAVC6_EnrgConsAlrmInDelay.Text
            tbAVC6_EnrgConsAlrmOutDelay.Text = .tbAVC6_EnrgConsAlrmOutDelay.Text

            ' The sashDef group copies 14 fields: dimensions in feet, the sash mode, the open-area
            ' adjustment, four raw open limits, and two unmarked fields at the end. All are copied
            ' as text, so no unit conversion happens between the viewer and the print.
            tbAVC6_sashDefMaxVertWidthFt.Text = .tbAVC6_sashDefMaxVertWidthFt.Text   '   not writable
            tbAVC6_sashDefMaxVertHeightFt.Text = .tbAVC6_sashDefMaxVertHeightFt.Text   '   not writable
            tbAVC6_sashDefAirFoilSlotHeightFt.Text = .tbAVC6_sashDefAirFoilSlotHeightFt.Text   '   not writable
            tbAVC6_sashDefBypassSlotHeightFt.Text = .tbAVC6_sashDefBypassSlotHeightFt.Text   '   not writable
            tbAVC6_sashDefMaxHorzWidthFt.Text = .tbAVC6_sashDefMaxHorzWidthFt.Text   '   not writable
            tbAVC6_sashDefMaxHorzHeightFt.Text = .tbAVC6_sashDefMaxHorzHeightFt.Text   '   not writable
            tbAVC6_sashDefSashMode.Text = .tbAVC6_sashDefSashMode.Text   '   not writable
            tbAVC6_sashDefFvOpenAreaAdjust.Text = .tbAVC6_sashDefFvOpenAreaAdjust.Text   '   not writable
            tbAVC6_sashDefMaxVertOpenRaw.Text = .tbAVC6_sashDefMaxVertOpenRaw.Text   '   not writable
            tbAVC6_sashDefMinVertOpenRaw.Text = .tbAVC6_sashDefMinVertOpenRaw.Text   '   not writable
            tbAVC6_sashDefMaxHorzOpenRaw.Text = .tbAVC6_sashDefMaxHorzOpenRaw.Text   '   not writable
            tbAVC6_sashDefMinHorzOpenRaw.Text = .tbAVC6_sashDefMinHorzOpenRaw.Text   '   not writable
            tbAVC6_sashDefSashSensorFaultEnable.Text = .tbAVC6_sashDefSashSensorFaultEnable.Text
            tbAVC6_sashDefVertSashSensors.Text = .tbAVC6_sashDefVertSashSensors.Text

            ' Only one field each from avSet2 and avSet3 is copied here, while avSet1 appears on
            ' its own further down, so the avSet fields are spread across the method rather than
            ' grouped.
            tbAVC6_avSet2_oosMinSashPercent.Text = .tbAVC6_avSet2_oosMinSashPercent.Text
            tbAVC6_avSet3_oosVolCtrlStpt.Text = .tbAVC6_avSet3_oosVolCtrlStpt.Text


            ' The LFEC cut fields come in pairs for channels 1_2 and 3_4, and the two side-flow
            ' fields after them carry no marker; all six are plain text copies.
            tbAVC6_LFECCutDisable_1_2.Text = .tbAVC6_LFECCutDisable_1_2.Text   '   not writable
            tbAVC6_LFECCutEnable_1_2.Text = .tbAVC6_LFECCutEnable_1_2.Text   '   not writable
            tbAVC6_LFECCutDisable_3_4.Text = .tbAVC6_LFECCutDisable_3_4.Text   '   not writable
            tbAVC6_LFECCutEnable_3_4.Text = .tbAVC6_LFECCutEnable_3_4.Text   '   not writable
            tbAVC6_HzToDisableLFEC1SideFlow.Text = .tbAVC6_HzToDisableLFEC1SideFlow.Text
            tbAVC6_ValvePercentToDisableLFEC1SideFlow.Text = .tbAVC6_ValvePercentToDisableLFEC1SideFlow.Text

            ' lfecOff and lfecOn each have four lines, indexed 1 to 4, and are copied as two
            ' separate runs; a fifth index would need a line in each run.
            tbAVC6_lfecOff1.Text = .tbAVC6_lfecOff1.Text   '   not writable
            tbAVC6_lfecOff2.Text = .tbAVC6_lfecOff2.Text   '   not writable
            tbAVC6_lfecOff3.Text = .tbAVC6_lfecOff3.Text   '   not writable
            tbAVC6_lfecOff4.Text = .tbAVC6_lfecOff4.Text   '   not writable

            tbAVC6_lfecOn1.Text = .tbAVC6_lfecOn1.Text   '   not writable
            tbAVC6_lfecOn2.Text = .tbAVC6_lfecOn2.Text   '   not writable
            tbAVC6_lfecOn3.Text = .tbAVC6_lfecOn3.Text   '   not writable
            tbAVC6_lfecOn4.Text = .tbAVC6_lfecOn4.Text   '   not writable

            ' The actuator limits are copied as text without checking that lo is below hi; any
            ' ordering rule between them is not enforced in this method.
            tbAVC6_actLimit_lo.Text = .tbAVC6_actLimit_lo.Text
            tbAVC6_actLimit_hi.Text = .tbAVC6_actLimit_hi.Text
            tbAVC6_actLimit_ActuatorDeviationFaultPercent.Text = .tbAVC6_actLimit_ActuatorDeviationFaultPercent.Text
            tbAVC6_actLimit_ActuatorFaultInDelay.Text = .tbAVC6_actLimit_ActuatorFaultInDelay.Text

            ' The override flag and position are copied as the viewer shows them at the moment of
            ' the call; the print form does not follow later changes.
            tbAVC6_actOvr_Enabled.Text = .tbAVC6_actOvr_Enabled.Text   '   not writable
            tbAVC6_actOvr_Position.Text = .tbAVC6_actOvr_Position.Text   '   not writable

            ' The two valve groups run in parallel with offset indices. vlvId1 goes with adjCfm0,
            ' CfmCal0 and channels 1_2, while vlvId2 goes with adjCfm1, CfmCal1 and channels 3_4.
            ' Keep that pairing when editing either group.
            tbAVC6_vlvId1.Text = .tbAVC6_vlvId1.Text   '   not writable
            tbAVC6_adjCfm0.Text = .tbAVC6_adjCfm0.Text   '   not writable
            tbAVC6_cfmBiasSetValue.Text = .tbAVC6_cfmBiasSetValue.Text   '   not writable
            tbAVC6_CfmCal0.Text = .tbAVC6_CfmCal0.Text   '   not writable
            tbAVC6_CfmCal0Ch1_2LowHz.Text = .tbAVC6_CfmCal0Ch1_2LowHz.Text   '   not writable
            tbAVC6_CfmCal0Ch1_2LowCfm.Text = .tbAVC6_CfmCal0Ch1_2LowCfm.Text   '   not writable
            tbAVC6_CfmCal0Ch1_2HighHz.Text = .tbAVC6_CfmCal0Ch1_2HighHz.Text   '   not writable
            tbAVC6_CfmCal0Ch1_2HighCfm.Text = .tbAVC6_CfmCal0Ch1_2HighCfm.Text   '   not writable
            tbAVC6_maxCfm1_2.Text = .tbAVC6_maxCfm1_2.Text   '   not writable

            tbAVC6_vlvId2.Text = .tbAVC6_vlvId2.Text   '   not writable
            tbAVC6_adjCfm1.Text = .tbAVC6_adjCfm1.Text   '   not writable
            tbAVC6_cfmBiasSetValue.Text = .tbAVC6_cfmBiasSetValue.Text   '   not writable
            tbAVC6_CfmCal1.Text = .tbAVC6_CfmCal1.Text   '   not writable
            tbAVC6_CfmCal1Ch3_4LowHz.Text = .tbAVC6_CfmCal1Ch3_4LowHz.Text   '   not writable
            tbAVC6_CfmCal1Ch3_4LowCfm.Text = .tbAVC6_CfmCal1Ch3_4LowCfm.Text   '   not writable
            tbAVC6_CfmCal1Ch3_4HighHz.Text = .tbAVC6_CfmCal1Ch3_4HighHz.Text   '   not writable
            tbAVC6_CfmCal1Ch3_4HighCfm.Text = .tbAVC6_CfmCal1Ch3_4HighCfm.Text   '   not writable
            tbAVC6_maxCfm3_4.Text = .tbAVC6_maxCfm3_4.Text   '   not writable

            ' Duct area, cutoff ratios, minimum frequencies and the filter fields are copied as
            ' plain text; the ratios and frequencies again come in 1_2 and 3_4 pairs matching the
            ' valve groups above.
            tbAVC6_DuctArea.Text = .tbAVC6_DuctArea.Text
            tbAVC6_Hi_LoCutoffRatio1_2.Text = .tbAVC6_Hi_LoCutoffRatio1_2.Text
            tbAVC6_Hi_LoCutoffRatio3_4.Text = .tbAVC6_Hi_LoCutoffRatio3_4.Text
            tbAVC6_MinFreq1_2.Text = .tbAVC6_MinFreq1_2.Text
            tbAVC6_MinFreq3_4.Text = .tbAVC6_MinFreq3_4.Text
            tbAVC6_flFactor.Text = .tbAVC6_flFactor.Text
            tbAVC6_DisplayedCfmFilter.Text = .tbAVC6_DisplayedCfmFilter.Text
            tbAVC6_AoCfmFilter.Text = .tbAVC6_AoCfmFilter.Text
            tbAVC6_DisplayedFvFilter.Text = .tbAVC6_DisplayedFvFilter.Text
            tbAVC6_AOFvFilter.Text = .tbAVC6_AOFvFilter.Text
            tbAVC6_DisplayedFaceOpenAreaFilter.Text = .tbAVC6_DisplayedFaceOpenAreaFilter.Text
            tbAVC6_AoFaceOpenAreaFilter.Text = .tbAVC6_AoFaceOpenAreaFilter.Text
            tbAVC6_DisplayedFvSecondFilter.Text = .tbAVC6_DisplayedFvSecondFilter.Text

            tbAVC6_flPid_P.Text = .tbAVC6_flPid_P.Text
            tbAVC6_flPid_I.Text = .tbAVC6_flPid_I.Text
            tbAVC6_flPid_D.Text = .tbAVC6_flPid_D.Text
            tbAVC6_flPid_Action.Text = .tbAVC6_flPid_Action.Text
            tbAVC6_flPid_DeadBand.Text = .tbAVC6_flPid_DeadBand.Text
            tbAVC6_flPid_BacPrioLvl.Text = .tbAVC6_flPid_BacPrioLvl.Text
            tbAVC6_flPid_MinFlow.Text = .tbAVC6_flPid_MinFlow.Text

            ' Unit and display-mode fields are copied as text only; no other printed value is
            ' converted to match them, so the print shows the viewer's display rather than a
            ' recalculated number.
            tbAVC6_BacNetVolUnits.Text = .tbAVC6_BacNetVolUnits.Text
            tbAVC6_BacNetVelUnits.Text = .tbAVC6_BacNetVelUnits.Text
            tbAVC6_DisplayVolUnits.Text = .tbAVC6_DisplayVolUnits.Text
            tbAVC6_DisplayVelUnits.Text = .tbAVC6_DisplayVelUnits.Text
            tbAVC6_FhDisplayMode.Text = .tbAVC6_FhDisplayMode.Text
            tbAVC6_FtuneFilterMax.Text = .tbAVC6_FtuneFilterMax.Text
            tbAVC6_FtunefAtFilterMax.Text = .tbAVC6_FtunefAtFilterMax.Text
            tbAVC6_BACnetSpeed.Text = .tbAVC6_BACnetSpeed.Text
            ' The object name, object description and setpoint text are copied here and again into
            ' tbUI_ fields at the end, so the print form holds each of them twice from one viewer
            ' source.
            tbAVC6_BACnetDeviceObjectName.Text = .tbAVC6_BACnetDeviceObjectName.Text
            tbAVC6_BACnetDeviceObjectDescription.Text = .tbAVC6_BACnetDeviceObjectDescription.Text
            tbAVC6_BACnetFHSetpointValue.Text = .tbAVC6_BACnetFHSetpointValue.Text
            tbAVC6_BACnetFHSetpointText.Text = .tbAVC6_BACnetFHSetpointText.Text
            tbAVC6_BACnetFHSetpointDi1Enabled.Text = .tbAVC6_BACnetFHSetpointDi1Enabled.Text
            tbAVC6_BACnetFHSetpointDi2Enabled.Text = .tbAVC6_BACnetFHSetpointDi2Enabled.Text
            tbAVC6_BACnetFHSetpointDi1State.Text = .tbAVC6_BACnetFHSetpointDi1State.Text
            tbAVC6_BACnetFHSetpointDi2State.Text = .tbAVC6_BACnetFHSetpointDi2State.Text

            ' The BACnet default setpoint stands on its own and, like the other setpoint fields,
            ' gets no range check here.
            tbAVC6_flSafeSet_bacNETDefaultStpt.Text = .tbAVC6_flSafeSet_bacNETDefaultStpt.Text

            ' The purge group copies four fields, including tbAVC6_purgeCfgPurgeActive, whose text
            ' reflects the viewer only at the time of the call.
            tbAVC6_purgeCfgHowPurge.Text = .tbAVC6_purgeCfgHowPurge.Text
            tbAVC6_purgeCfgPurgeAct.Text = .tbAVC6_purgeCfgPurgeAct.Text
            tbAVC6_purgeCfgPurgeCfm.Text = .tbAVC6_purgeCfgPurgeCfm.Text
            tbAVC6_purgeCfgPurgeActive.Text = .tbAVC6_purgeCfgPurgeActive.Text

            ' avSet1_Mode is copied apart from avSet2 and avSet3 above, so a search for the avSet
            ' fields has to cover both places.
            tbAVC6_avSet1_Mode.Text = .tbAVC6_avSet1_Mode.Text

            ' The flash count is the last tbAVC6_ field copied. Like the rest it is neither
            ' incremented nor checked here; the print form only shows the viewer's value.
            tbAVC6_FlashCount.Text = .tbAVC6_FlashCount.Text

            'Both of these were overwritten ty the user fields when the file was first applied to the Viewer
            '  There were no tbUI*** fields in the init dialog file. So we just copy back the original resource strings
            tbUI_AVC6_DevTagString.Text = .tbAVC6_DevTagString.Text
            ' From here on each tbUI_ field is filled from the viewer's tbAVC6_ twin, not from a
            ' viewer tbUI_ field. Right after this method, each tbUI_ field equals the tbAVC6_
            ' field copied earlier for the same name. Any later edit to one of a pair on this form
            ' is not mirrored to the other.
            tbUI_AVC6_BTTagNumber.Text = .tbAVC6_BTTagNumber.Text
            tbUI_AVC6_macAddress.Text = .tbAVC6_macAddress.Text
            tbUI_AVC6_cavSetName1.Text = .tbAVC6_cavSetName1.Text
            tbUI_AVC6_cavSetName2.Text = .tbAVC6_cavSetName2.Text
            tbUI_AVC6_cavSetName3.Text = .tbAVC6_cavSetName3.Text
            tbUI_AVC6_cavSetName4.Text = .tbAVC6_cavSetName4.Text
            ' The three BACnet text fields get their tbUI_ copies from the same viewer controls
            ' that filled tbAVC6_BACnetDeviceObjectName, tbAVC6_BACnetDeviceObjectDescription and
            ' tbAVC6_BACnetFHSetpointText.
            tbUI_AVC6_BACnetDeviceObjectName.Text = .tbAVC6_BACnetDeviceObjectName.Text
            tbUI_AVC6_BACnetDeviceObjectDescription.Text = .tbAVC6_BACnetDeviceObjectDescription.Text
            tbUI_AVC6_BACnetFHSetpointText.Text = .tbAVC6_BACnetFHSetpointText.Text
            ' The two valve ids feed tbUI_ fields even though their tbAVC6_ sources carry the
            ' not-writable marker; the marker plays no part in which fields get a tbUI_ copy.
            tbUI_AVC6_vlvId1.Text = .tbAVC6_vlvId1.Text
            tbUI_AVC6_vlvId2.Text = .tbAVC6_vlvId2.Text
            ' This group has 14 tbUI_ lines in all, and each has a tbAVC6_ twin filled earlier in
            ' the method from the same viewer control.
            tbUI_AVC6_diCfg0LcdMessage.Text = .tbAVC6_diCfg0LcdMessage.Text
            tbUI_AVC6_diCfg1LcdMessage.Text = .tbAVC6_diCfg1LcdMessage.Text

        End With

    End Sub

End Class
