' Fills this form's text boxes, and one combo box, with a snapshot of the values a viewer form
' shows, by copying each control's Text string as it stands. There are two routes.
' loadViewerValues writes out every source and target pair from frmAVCViewer. loadAVR6ViewerValues
' walks a viewer's control tree and finds targets by name at run time. Both only read from the
' viewer and only write to this form, and they keep no state of their own, so calling either again
' simply refreshes the copy. Neither parses nor checks the strings, so empty or odd values arrive
' unchanged.
Partial Public Class frmAVCPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies a fixed list of fields from frmAVCViewer, first onto the same-named tbAVC6_ and
    ''' cbAVC6_ controls here, then again onto a small set of tbUI_ boxes. Every value is read from
    ''' the viewer, never from this form, so the two blocks don't depend on each other. Because each
    ''' pair is written out by hand, a field added to the viewer is not copied until a matching line
    ''' is added here; the AVR6 route avoids that by matching names at run time.
    ''' </summary>
    Private Sub loadViewerValues()
        ' The With target is evaluated once, and every leading-dot name below reads from that same
        ' frmAVCViewer object. Whatever its boxes hold at call time is what gets copied, so an
        ' empty viewer box empties the matching box here rather than leaving an older value in
        ' place.
        With frmAVCViewer
            ' Each line is a plain string assignment, with no trimming, parsing or range check. A
            ' TextBox raises its TextChanged event only when the assigned string differs from its
            ' current one, so repeating the copy with unchanged values raises nothing.
            tbAVC6_TransmitterVersion.Text = .tbAVC6_TransmitterVersion.Text
            tbAVC6_CompileDate.Text = .tbAVC6_CompileDate.Text
            tbAVC6_DisplayVersion.Text = .tbAVC6_DisplayVersion.Text
            tbAVC6_CpuIdNumber.Text = .tbAVC6_CpuIdNumber.Text
            tbAVC6_CpuType.Text = .tbAVC6_CpuType.Text
            tbAVC6_macAddress.Text = .tbAVC6_macAddress.Text
            tbAVC6_cavSetName1.Text = .tbAVC6_cavSetName1.Text
            tbAVC6_cavSetName2.Text = .tbAVC6_cavSetName2.Text
            tbAVC6_cavSetName3.Text = .tbAVC6_cavSetName3.Text
            tbAVC6_cavSetName4.Text = .tbAVC6_cavSetName4.Text
            tbAVC6_DevTagString.Text = .tbAVC6_DevTagString.Text
            tbAVC6_DevModelString.Text = .tbAVC6_DevModelString.Text
            ' cbAVC6_actuatorType is the only combo box in this list. Only its Text is copied, not
            ' the viewer's selected index or item list, so what appears here depends on how this
            ' form's combo box treats a Text that is assigned directly.
            cbAVC6_actuatorType.Text = .cbAVC6_actuatorType.Text
            tbAVC6_ModelOptions.Text = .tbAVC6_ModelOptions.Text
            tbAVC6_DevMfrDate.Text = .tbAVC6_DevMfrDate.Text
            ' The viewer's boxes are only read, never written. Editing this form after the copy
            ' leaves the viewer unchanged, and the viewer's later edits show up here only after
            ' another call.
            tbAVC6_BACnetDeviceId.Text = .tbAVC6_BACnetDeviceId.Text
            tbAVC6_ElecSerialNumber.Text = .tbAVC6_ElecSerialNumber.Text
            tbAVC6_ActiveChannels.Text = .tbAVC6_ActiveChannels.Text
            tbAVC6_BTTagNumber.Text = .tbAVC6_BTTagNumber.Text
            tbAVC6_bleEnabled.Text = .tbAVC6_bleEnabled.Text
            tbAVC6_bleConfigured.Text = .tbAVC6_bleConfigured.Text
            tbAVC6_bleRequestsTimeout.Text = .tbAVC6_bleRequestsTimeout.Text
            tbAVC6_resetBluetoothTimeout.Text = .tbAVC6_resetBluetoothTimeout.Text
            tbAVC6_AccuNetId.Text = .tbAVC6_AccuNetId.Text
            ' Four tbAVC6_aiScale blocks follow. Each has the same seventeen fields in the same
            ' order: FullScaleInput, Vref, four PrimaryCal values, Type with TypeP1 to TypeP4,
            ' four SecondaryCal values, and MinInput and MaxInput. They differ only in the digit
            ' after aiScale, so keeping them parallel means editing all four together.
            tbAVC6_aiScale1_FullScaleInput.Text = .tbAVC6_aiScale1_FullScaleInput.Text
            tbAVC6_aiScale1_Vref.Text = .tbAVC6_aiScale1_Vref.Text
            tbAVC6_aiScale1_PrimaryCal1x.Text = .tbAVC6_aiScale1_PrimaryCal1x.Text
            tbAVC6_aiScale1_PrimaryCal1y.Text = .tbAVC6_aiScale1_PrimaryCal1y.Text
            tbAVC6_aiScale1_PrimaryCal2x.Text = .tbAVC6_aiScale1_PrimaryCal2x.Text
            tbAVC6_aiScale1_PrimaryCal2y.Text = .tbAVC6_aiScale1_PrimaryCal2y.Text
            tbAVC6_aiScale1_Type.Text = .tbAVC6_aiScale1_Type.Text
            tbAVC6_aiScale1_TypeP1.Text = .tbAVC6_aiScale1_TypeP1.Text
            tbAVC6_aiScale1_TypeP2.Text = .tbAVC6_aiScale1_TypeP2.Text
            tbAVC6_aiScale1_TypeP3.Text = .tbAVC6_aiScale1_TypeP3.Text
            tbAVC6_aiScale1_TypeP4.Text = .tbAVC6_aiScale1_TypeP4.Text
            tbAVC6_aiScale1_SecondaryCal1x.Text = .tbAVC6_aiScale1_SecondaryCal1x.Text
            tbAVC6_aiScale1_SecondaryCal1y.Text = .tbAVC6_aiScale1_SecondaryCal1y.Text
            tbAVC6_aiScale1_SecondaryCal2x.Text = .tbAVC6_aiScale1_SecondaryCal2x.Text
            tbAVC6_aiScale1_SecondaryCal2y.Text = .tbAVC6_aiScale1_SecondaryCal2y.Text
            tbAVC6_aiScale1_MinInput.Text = .tbAVC6_aiScale1_MinInput.Text
            tbAVC6_aiScale1_MaxInput.Text = .tbAVC6_aiScale1_MaxInput.Text
            ' Second aiScale block. Both sides of each line must carry the same digit; a mismatch
            ' would put one scale's value in another scale's box without any error.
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
            ' Four tbAVC6_aoScale blocks of eight fields each follow: the block's own box,
            ' FullScaleOutput, Cal1x, Cal1y, Cal2x, Cal2y, MinOutput and MaxOutput. Unlike the
            ' aiScale names, these have no underscore between the scale number and the field name.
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
            ' Four tbAVC6_AoCfg blocks of four fields each follow: the block's own box, Units,
            ' Mode and UserSetting. They are numbered 1 to 4, while the diCfg and vavCfg blocks
            ' after them count from 0.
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
            ' Two diCfg blocks, numbered 0 and 1, with four fields each. Their LcdMessage boxes
            ' are copied a second time, into tbUI_ boxes, at the end of the method.
            tbAVC6_diCfg0ActiveInactiveDelay.Text = .tbAVC6_diCfg0ActiveInactiveDelay.Text
            tbAVC6_diCfg0InactiveActiveDelay.Text = .tbAVC6_diCfg0InactiveActiveDelay.Text
            tbAVC6_diCfg0Enable.Text = .tbAVC6_diCfg0Enable.Text
            tbAVC6_diCfg0LcdMessage.Text = .tbAVC6_diCfg0LcdMessage.Text
            tbAVC6_diCfg1ActiveInactiveDelay.Text = .tbAVC6_diCfg1ActiveInactiveDelay.Text
            tbAVC6_diCfg1InactiveActiveDelay.Text = .tbAVC6_diCfg1InactiveActiveDelay.Text
            tbAVC6_diCfg1Enable.Text = .tbAVC6_diCfg1Enable.Text
            tbAVC6_diCfg1LcdMessage.Text = .tbAVC6_diCfg1LcdMessage.Text
            ' These cavSet1 to cavSet4 values are separate from the cavSetName1 to cavSetName4
            ' boxes near the top. Only the name boxes are also copied into tbUI_ boxes.
            tbAVC6_cavSet1.Text = .tbAVC6_cavSet1.Text
            tbAVC6_cavSet2.Text = .tbAVC6_cavSet2.Text
            tbAVC6_cavSet3.Text = .tbAVC6_cavSet3.Text
            tbAVC6_cavSet4.Text = .tbAVC6_cavSet4.Text
            ' KiCal and KpCal each carry five fields in the same order: LowDp, LowIntegral,
            ' HighDp, HighIntegral and Filter.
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
            ' The doSet fields are copied as displayed text. Any formatting or units the viewer
            ' put into the strings are carried over unchanged.
            tbAVC6_doSetValue.Text = .tbAVC6_doSetValue.Text
            tbAVC6_doSetMinVolHighFvDevPercent.Text = .tbAVC6_doSetMinVolHighFvDevPercent.Text
            tbAVC6_doSetMinVolHighFvTimeout.Text = .tbAVC6_doSetMinVolHighFvTimeout.Text
            tbAVC6_doSetReBeepIntervalMins.Text = .tbAVC6_doSetReBeepIntervalMins.Text
            tbAVC6_doSetReBeepExpMins.Text = .tbAVC6_doSetReBeepExpMins.Text
            tbAVC6_doSetSashClosedLedColor.Text = .tbAVC6_doSetSashClosedLedColor.Text
            ' Four vavCfg blocks, numbered 0 to 3, follow with twenty-nine fields each. Each block
            ' starts with Setpoint, CfmMinVol and CfmMaxVol. Then come five alarm groups, Cfm,
            ' CfmDev, Fv, FvDev and SashPosition, each with InDelay, OutDelay, LowerLimit,
            ' UpperLimit and Enable. RelayInverted comes last.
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
            ' vavCfg1 block, with the same twenty-nine fields in the same order as vavCfg0.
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
            ' vavCfg2 block, with the same layout again.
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
            ' vavCfg3 is the last numbered vavCfg block. After it come single, unnumbered alarm
            ' groups.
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
            ' cfmAlrm and devAlrm each hold seven fields in the same order: OutDelay, InDelay,
            ' LowerThreshold, UpperThreshold, Polarity, Enabled and Status. Status is copied like
            ' the settings, so this form shows whatever status text the viewer displayed at the
            ' moment of the call.
            tbAVC6_cfmAlrmOutDelay.Text = .tbAVC6_cfmAlrmOutDelay.Text
            tbAVC6_cfmAlrmInDelay.Text = .tbAVC6_cfmAlrmInDelay.Text
            tbAVC6_cfmAlrmLowerThreshold.Text = .tbAVC6_cfmAlrmLowerThreshold.Text
            tbAVC6_cfmAlrmUpperThreshold.Text = .tbAVC6_cfmAlrmUpperThreshold.Text
            tbAVC6_cfmAlrmPolarity.Text = .tbAVC6_cfmAlrmPolarity.Text
            tbAVC6_cfmAlrmEnabled.Text = .tbAVC6_cfmAlrmEnabled.Text
            tbAVC6_cfmAlrmStatus.Text = .tbAVC6_cfmAlrmStatus.Text
            ' devAlrm group, with the same seven fields and order as cfmAlrm.
            tbAVC6_devAlrmOutDelay.Text = .tbAVC6_devAlrmOutDelay.Text
            tbAVC6_devAlrmInDelay.Text = .tbAVC6_devAlrmInDelay.Text
            tbAVC6_devAlrmLowerThreshold.Text = .tbAVC6_devAlrmLowerThreshold.Text
            tbAVC6_devAlrmUpperThreshold.Text = .tbAVC6_devAlrmUpperThreshold.Text
            tbAVC6_devAlrmPolarity.Text = .tbAVC6_devAlrmPolarity.Text
            tbAVC6_devAlrmEnabled.Text = .tbAVC6_devAlrmEnabled.Text
            tbAVC6_devAlrmStatus.Text = .tbAVC6_devAlrmStatus.Text
            ' EnrgConsAlrm group of seven fields. Its InDelay and OutDelay come last rather than
            ' first, as they do in cfmAlrm and devAlrm.
            tbAVC6_EnrgConsAlrmState.Text = .tbAVC6_EnrgConsAlrmState.Text
            tbAVC6_EnrgConsAlrmEnabled.Text = .tbAVC6_EnrgConsAlrmEnabled.Text
            tbAVC6_EnrgConsAlrmSensorDigitalInput.Text = .tbAVC6_EnrgConsAlrmSensorDigitalInput.Text
            tbAVC6_EnrgConsAlrmPresenceDetectedState.Text = .tbAVC6_EnrgConsAlrmPresenceDetectedState.Text
            tbAVC6_EnrgConsAlrmSashMaxOpenTrigger.Text = .tbAVC6_EnrgConsAlrmSashMaxOpenTrigger.Text
            tbAVC6_EnrgConsAlrmInDelay.Text = .tbAVC6_EnrgConsAlrmInDelay.Text
            tbAVC6_EnrgConsAlrmOutDelay.Text = .tbAVC6_EnrgConsAlrmOutDelay.Text
            ' The sashDef fields, including the four Raw open values, are copied exactly as
            ' displayed. Nothing here converts between the Raw values and the Ft values.
            tbAVC6_sashDefMaxVertWidthFt.Text = .tbAVC6_sashDefMaxVertWidthFt.Text
            tbAVC6_sashDefMaxVertHeightFt.Text = .tbAVC6_sashDefMaxVertHeightFt.Text
            tbAVC6_sashDefAirFoilSlotHeightFt.Text = .tbAVC6_sashDefAirFoilSlotHeightFt.Text
            tbAVC6_sashDefBypassSlotHeightFt.Text = .tbAVC6_sashDefBypassSlotHeightFt.Text
            tbAVC6_sashDefMaxHorzWidthFt.Text = .tbAVC6_sashDefMaxHorzWidthFt.Text
            tbAVC6_sashDefMaxHorzHeightFt.Text = .tbAVC6_sashDefMaxHorzHeightFt.Text
            tbAVC6_sashDefSashMode.Text = .tbAVC6_sashDefSashMode.Text
            tbAVC6_sashDefFvOpenAreaAdjust.Text = .tbAVC6_sashDefFvOpenAreaAdjust.Text
            tbAVC6_sashDefMaxVertOpenRaw.Text = .tbAVC6_sashDefMaxVertOpenRaw.Text
            tbAVC6_sashDefMinVertOpenRaw.Text = .tbAVC6_sashDefMinVertOpenRaw.Text
            tbAVC6_sashDefMaxHorzOpenRaw.Text = .tbAVC6_sashDefMaxHorzOpenRaw.Text
            tbAVC6_sashDefMinHorzOpenRaw.Text = .tbAVC6_sashDefMinHorzOpenRaw.Text
            tbAVC6_sashDefSashSensorFaultEnable.Text = .tbAVC6_sashDefSashSensorFaultEnable.Text
            tbAVC6_sashDefVertSashSensors.Text = .tbAVC6_sashDefVertSashSensors.Text
            ' avSet2 and avSet3 contribute one field each here. avSet1_Mode is copied much later,
            ' just before FlashCount.
            tbAVC6_avSet2_oosMinSashPercent.Text = .tbAVC6_avSet2_oosMinSashPercent.Text
            tbAVC6_avSet3_oosVolCtrlStpt.Text = .tbAVC6_avSet3_oosVolCtrlStpt.Text
            ' LFEC settings: cut disable and enable for the 1_2 and 3_4 pairs, the Hz and
            ' valve-percent fields, then lfecOff1 to lfecOff4 and lfecOn1 to lfecOn4.
            tbAVC6_LFECCutDisable_1_2.Text = .tbAVC6_LFECCutDisable_1_2.Text
            tbAVC6_LFECCutEnable_1_2.Text = .tbAVC6_LFECCutEnable_1_2.Text
            tbAVC6_LFECCutDisable_3_4.Text = .tbAVC6_LFECCutDisable_3_4.Text
            tbAVC6_LFECCutEnable_3_4.Text = .tbAVC6_LFECCutEnable_3_4.Text
            tbAVC6_HzToDisableLFEC1SideFlow.Text = .tbAVC6_HzToDisableLFEC1SideFlow.Text
            tbAVC6_ValvePercentToDisableLFEC1SideFlow.Text = .tbAVC6_ValvePercentToDisableLFEC1SideFlow.Text
            tbAVC6_lfecOff1.Text = .tbAVC6_lfecOff1.Text
            tbAVC6_lfecOff2.Text = .tbAVC6_lfecOff2.Text
            tbAVC6_lfecOff3.Text = .tbAVC6_lfecOff3.Text
            tbAVC6_lfecOff4.Text = .tbAVC6_lfecOff4.Text
            tbAVC6_lfecOn1.Text = .tbAVC6_lfecOn1.Text
            tbAVC6_lfecOn2.Text = .tbAVC6_lfecOn2.Text
            tbAVC6_lfecOn3.Text = .tbAVC6_lfecOn3.Text
            tbAVC6_lfecOn4.Text = .tbAVC6_lfecOn4.Text
            ' actLimit low and high, its two fault fields, and then the actOvr enable and
            ' position.
            tbAVC6_actLimit_lo.Text = .tbAVC6_actLimit_lo.Text
            tbAVC6_actLimit_hi.Text = .tbAVC6_actLimit_hi.Text
            tbAVC6_actLimit_ActuatorDeviationFaultPercent.Text = .tbAVC6_actLimit_ActuatorDeviationFaultPercent.Text
            tbAVC6_actLimit_ActuatorFaultInDelay.Text = .tbAVC6_actLimit_ActuatorFaultInDelay.Text
            tbAVC6_actOvr_Enabled.Text = .tbAVC6_actOvr_Enabled.Text
            tbAVC6_actOvr_Position.Text = .tbAVC6_actOvr_Position.Text
            ' The vlvId1 group covers vlvId1, adjCfm0, CfmCal0 with its Ch1_2 low and high Hz and
            ' Cfm points, and maxCfm1_2. vlvId numbers 1 and 2 pair with adjCfm and CfmCal indexes
            ' 0 and 1.
            tbAVC6_vlvId1.Text = .tbAVC6_vlvId1.Text
            tbAVC6_adjCfm0.Text = .tbAVC6_adjCfm0.Text
            tbAVC6_cfmBiasSetValue.Text = .tbAVC6_cfmBiasSetValue.Text
            tbAVC6_CfmCal0.Text = .tbAVC6_CfmCal0.Text
            tbAVC6_CfmCal0Ch1_2LowHz.Text = .tbAVC6_CfmCal0Ch1_2LowHz.Text
            tbAVC6_CfmCal0Ch1_2LowCfm.Text = .tbAVC6_CfmCal0Ch1_2LowCfm.Text
            tbAVC6_CfmCal0Ch1_2HighHz.Text = .tbAVC6_CfmCal0Ch1_2HighHz.Text
            tbAVC6_CfmCal0Ch1_2HighCfm.Text = .tbAVC6_CfmCal0Ch1_2HighCfm.Text
            tbAVC6_maxCfm1_2.Text = .tbAVC6_maxCfm1_2.Text
            ' The vlvId2 group has the same shape as the vlvId1 group, but uses adjCfm1, CfmCal1
            ' and the Ch3_4 and 3_4 suffixes.
            tbAVC6_vlvId2.Text = .tbAVC6_vlvId2.Text
            tbAVC6_adjCfm1.Text = .tbAVC6_adjCfm1.Text
            tbAVC6_cfmBiasSetValue.Text = .tbAVC6_cfmBiasSetValue.Text
            tbAVC6_CfmCal1.Text = .tbAVC6_CfmCal1.Text
            tbAVC6_CfmCal1Ch3_4LowHz.Text = .tbAVC6_CfmCal1Ch3_4LowHz.Text
            tbAVC6_CfmCal1Ch3_4LowCfm.Text = .tbAVC6_CfmCal1Ch3_4LowCfm.Text
            tbAVC6_CfmCal1Ch3_4HighHz.Text = .tbAVC6_CfmCal1Ch3_4HighHz.Text
            tbAVC6_CfmCal1Ch3_4HighCfm.Text = .tbAVC6_CfmCal1Ch3_4HighCfm.Text
            tbAVC6_maxCfm3_4.Text = .tbAVC6_maxCfm3_4.Text
            ' DuctArea, then a Hi_LoCutoffRatio and a MinFreq for each of the 1_2 and 3_4 pairs,
            ' then flFactor.
            tbAVC6_DuctArea.Text = .tbAVC6_DuctArea.Text
            tbAVC6_Hi_LoCutoffRatio1_2.Text = .tbAVC6_Hi_LoCutoffRatio1_2.Text
            tbAVC6_Hi_LoCutoffRatio3_4.Text = .tbAVC6_Hi_LoCutoffRatio3_4.Text
            tbAVC6_MinFreq1_2.Text = .tbAVC6_MinFreq1_2.Text
            tbAVC6_MinFreq3_4.Text = .tbAVC6_MinFreq3_4.Text
            tbAVC6_flFactor.Text = .tbAVC6_flFactor.Text
            ' Each Displayed filter has an Ao counterpart, except DisplayedFvSecondFilter. The Fv
            ' counterpart is spelled AOFvFilter, with a capital O.
            tbAVC6_DisplayedCfmFilter.Text = .tbAVC6_DisplayedCfmFilter.Text
            tbAVC6_AoCfmFilter.Text = .tbAVC6_AoCfmFilter.Text
            tbAVC6_DisplayedFvFilter.Text = .tbAVC6_DisplayedFvFilter.Text
            tbAVC6_AOFvFilter.Text = .tbAVC6_AOFvFilter.Text
            tbAVC6_DisplayedFaceOpenAreaFilter.Text = .tbAVC6_DisplayedFaceOpenAreaFilter.Text
            tbAVC6_AoFaceOpenAreaFilter.Text = .tbAVC6_AoFaceOpenAreaFilter.Text
            tbAVC6_DisplayedFvSecondFilter.Text = .tbAVC6_DisplayedFvSecondFilter.Text
            ' flPid fields: the three gains, Action, DeadBand, BacPrioLvl and MinFlow.
            tbAVC6_flPid_P.Text = .tbAVC6_flPid_P.Text
            tbAVC6_flPid_I.Text = .tbAVC6_flPid_I.Text
            tbAVC6_flPid_D.Text = .tbAVC6_flPid_D.Text
            tbAVC6_flPid_Action.Text = .tbAVC6_flPid_Action.Text
            tbAVC6_flPid_DeadBand.Text = .tbAVC6_flPid_DeadBand.Text
            tbAVC6_flPid_BacPrioLvl.Text = .tbAVC6_flPid_BacPrioLvl.Text
            tbAVC6_flPid_MinFlow.Text = .tbAVC6_flPid_MinFlow.Text
            ' Volume and velocity unit boxes for BACnet and for display, plus the display mode and
            ' the two Ftune fields, all copied as text.
            tbAVC6_BacNetVolUnits.Text = .tbAVC6_BacNetVolUnits.Text
            tbAVC6_BacNetVelUnits.Text = .tbAVC6_BacNetVelUnits.Text
            tbAVC6_DisplayVolUnits.Text = .tbAVC6_DisplayVolUnits.Text
            tbAVC6_DisplayVelUnits.Text = .tbAVC6_DisplayVelUnits.Text
            tbAVC6_FhDisplayMode.Text = .tbAVC6_FhDisplayMode.Text
            tbAVC6_FtuneFilterMax.Text = .tbAVC6_FtuneFilterMax.Text
            tbAVC6_FtunefAtFilterMax.Text = .tbAVC6_FtunefAtFilterMax.Text
            ' BACnet speed, device object name and description, and the FHSetpoint fields. The
            ' object name, the description and FHSetpointText also go to tbUI_ boxes at the end.
            tbAVC6_BACnetSpeed.Text = .tbAVC6_BACnetSpeed.Text
            tbAVC6_BACnetDeviceObjectName.Text = .tbAVC6_BACnetDeviceObjectName.Text
            tbAVC6_BACnetDeviceObjectDescription.Text = .tbAVC6_BACnetDeviceObjectDescription.Text
            tbAVC6_BACnetFHSetpointValue.Text = .tbAVC6_BACnetFHSetpointValue.Text
            tbAVC6_BACnetFHSetpointText.Text = .tbAVC6_BACnetFHSetpointText.Text
            tbAVC6_BACnetFHSetpointDi1Enabled.Text = .tbAVC6_BACnetFHSetpointDi1Enabled.Text
            tbAVC6_BACnetFHSetpointDi2Enabled.Text = .tbAVC6_BACnetFHSetpointDi2Enabled.Text
            tbAVC6_BACnetFHSetpointDi1State.Text = .tbAVC6_BACnetFHSetpointDi1State.Text
            tbAVC6_BACnetFHSetpointDi2State.Text = .tbAVC6_BACnetFHSetpointDi2State.Text
            tbAVC6_flSafeSet_bacNETDefaultStpt.Text = .tbAVC6_flSafeSet_bacNETDefaultStpt.Text
            ' purgeCfg fields. purgeCfgPurgeActive is copied as whatever state text the viewer
            ' showed at call time.
            tbAVC6_purgeCfgHowPurge.Text = .tbAVC6_purgeCfgHowPurge.Text
            tbAVC6_purgeCfgPurgeAct.Text = .tbAVC6_purgeCfgPurgeAct.Text
            tbAVC6_purgeCfgPurgeCfm.Text = .tbAVC6_purgeCfgPurgeCfm.Text
            tbAVC6_purgeCfgPurgeActive.Text = .tbAVC6_purgeCfgPurgeActive.Text
            ' avSet1_Mode and FlashCount close the first block of copies into same-named controls.
            tbAVC6_avSet1_Mode.Text = .tbAVC6_avSet1_Mode.Text
            tbAVC6_FlashCount.Text = .tbAVC6_FlashCount.Text

            ' Fourteen fields are copied again, into tbUI_ boxes. Each reads from the viewer's
            ' tbAVC6_ box, not from this form's freshly filled copy, so removing a line from the
            ' first block does not blank its tbUI_ twin. A tbUI_ name is "tbUI_" plus the viewer
            ' name without its leading "tb", the same rule loadAVR6ViewerValues applies.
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
            tbUI_AVC6_diCfg0LcdMessage.Text = .tbAVC6_diCfg0LcdMessage.Text
            tbUI_AVC6_diCfg1LcdMessage.Text = .tbAVC6_diCfg1LcdMessage.Text

        End With
    End Sub

    ''' <summary>
    ''' Copies frmAVR6Viewer's text boxes onto the boxes of the same name here, and the user info
    ''' boxes, as loadViewerValues does for frmAVCViewer. The AVR6 screen has only part of those
    ''' fields, so the copy goes by name.
    ''' </summary>
    Private Sub loadAVR6ViewerValues(ByVal parent As Control)
        ' Walks the tree depth-first. Each child of parent is checked, and then its own children
        ' are visited by the recursive call at the end of the loop body. This reaches text boxes
        ' inside panels, group boxes or tab pages at any depth. A Nothing parent throws at
        ' parent.Controls.
        For Each source As Control In parent.Controls
            ' Only TextBox controls whose names start with tbAVC6_ act as sources. Combo boxes
            ' such as cbAVC6_actuatorType, labels and other controls are skipped as sources, but
            ' the walk still descends into them. The one-argument String.StartsWith used here is
            ' case-sensitive and culture-aware.
            If TypeOf source Is TextBox AndAlso source.Name.StartsWith("tbAVC6_") Then
                ' Gathers targets from two searches of this whole form, nested containers
                ' included: controls with the source's exact name, and its tbUI_ twin.
                ' Substring(2) drops the "tb", so "tbAVC6_vlvId1" gives "AVC6_vlvId1" and thus
                ' "tbUI_AVC6_vlvId1". The prefix check guarantees at least seven characters, so
                ' Substring can't throw. A search with no match returns an empty array, so fields
                ' this form lacks are skipped without error.
                For Each target As Control In Controls.Find(source.Name, True).Concat(Controls.Find("tbUI_" & source.Name.Substring(2), True))
                    ' Every match is written, so if this form has more than one control with the
                    ' name, all of them get the text. Text is defined on Control, so a matching
                    ' target is set even if it isn't a TextBox. If two sources share a name, the
                    ' one visited later wins.
                    target.Text = source.Text
                Next
            End If
            ' Recursion runs for every control, text boxes included. A control with no children
            ' ends its call at once, which is what stops the walk at the leaves.
            loadAVR6ViewerValues(source)
        Next
    End Sub

End Class
