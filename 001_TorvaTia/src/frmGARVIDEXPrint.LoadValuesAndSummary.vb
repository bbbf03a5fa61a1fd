' Fills the print form's text boxes with device settings copied from either the converter form or
' the viewer form, then turns those boxes into the commissioning summary labels. Both loaders read
' the source form's boxes of the same names and write this form's GARVIDEX6 boxes plus a second
' UIAVT6 set for a few identity fields, so the two loaders differ only in where they read from.
' The summary step reads nothing but this form's own boxes, so it must run after one of the
' loaders for the labels to match the source form; run earlier, it formats whatever the boxes
' already hold. Numeric boxes go through Val in the summary, so blank or non-numeric text counts
' as zero there.
Partial Public Class frmGARVIDEXPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies each setting as raw text, with no parsing or checks, so an empty or malformed source
    ''' box arrives here unchanged and only matters later when loadConfigSummary applies Val to it.
    ''' Calling this after loadViewerValues overwrites every box that method set, since both write
    ''' the same boxes.
    ''' </summary>
    Private Sub loadConverterValues()
        ' Using the class name as a value yields the Visual Basic default instance of the
        ' converter form, which is created on first use if it does not exist yet, so this reads
        ' whatever that instance currently holds whether or not its window is open.
        Dim f As frmGARVIDEXConverter = frmGARVIDEXConverter
        tbGARVIDEX6_TransmitterVersion.Text = f.tbGARVIDEX6_TransmitterVersion.Text
        tbGARVIDEX6_CompileDate.Text = f.tbGARVIDEX6_CompileDate.Text
        tbGARVIDEX6_DisplayVersion.Text = f.tbGARVIDEX6_DisplayVersion.Text
        tbGARVIDEX6_CpuIdNumber.Text = f.tbGARVIDEX6_CpuIdNumber.Text
        tbGARVIDEX6_CpuType.Text = f.tbGARVIDEX6_CpuType.Text
        tbGARVIDEX6_macAddress.Text = f.tbGARVIDEX6_macAddress.Text
        tbGARVIDEX6_DevTagString.Text = f.tbGARVIDEX6_DevTagString.Text
        tbGARVIDEX6_DevModelString.Text = f.tbGARVIDEX6_DevModelString.Text
        tbGARVIDEX6_DevMfrDate.Text = f.tbGARVIDEX6_DevMfrDate.Text
        tbGARVIDEX6_BACnetDeviceId.Text = f.tbGARVIDEX6_BACnetDeviceId.Text
        tbGARVIDEX6_ElecSerialNumber.Text = f.tbGARVIDEX6_ElecSerialNumber.Text
        tbGARVIDEX6_ActiveChannels.Text = f.tbGARVIDEX6_ActiveChannels.Text
        tbGARVIDEX6_BTTagNumber.Text = f.tbGARVIDEX6_BTTagNumber.Text
        tbGARVIDEX6_bleEnabled.Text = f.tbGARVIDEX6_bleEnabled.Text
        tbGARVIDEX6_bleConfigured.Text = f.tbGARVIDEX6_bleConfigured.Text
        tbGARVIDEX6_bleRequestsTimeout.Text = f.tbGARVIDEX6_bleRequestsTimeout.Text
        tbGARVIDEX6_resetBluetoothTimeout.Text = f.tbGARVIDEX6_resetBluetoothTimeout.Text
        tbGARVIDEX6_AccuNetId.Text = f.tbGARVIDEX6_AccuNetId.Text
        tbGARVIDEX6_aoScale1.Text = f.tbGARVIDEX6_aoScale1.Text
        tbGARVIDEX6_aoScale1FullScaleOutput.Text = f.tbGARVIDEX6_aoScale1FullScaleOutput.Text
        tbGARVIDEX6_aoScale1Cal1x.Text = f.tbGARVIDEX6_aoScale1Cal1x.Text
        tbGARVIDEX6_aoScale1Cal1y.Text = f.tbGARVIDEX6_aoScale1Cal1y.Text
        tbGARVIDEX6_aoScale1Cal2x.Text = f.tbGARVIDEX6_aoScale1Cal2x.Text
        tbGARVIDEX6_aoScale1Cal2y.Text = f.tbGARVIDEX6_aoScale1Cal2y.Text
        tbGARVIDEX6_aoScale1MinOutput.Text = f.tbGARVIDEX6_aoScale1MinOutput.Text
        tbGARVIDEX6_aoScale1MaxOutput.Text = f.tbGARVIDEX6_aoScale1MaxOutput.Text
        tbGARVIDEX6_AoCfg1.Text = f.tbGARVIDEX6_AoCfg1.Text
        tbGARVIDEX6_AoCfg1Units.Text = f.tbGARVIDEX6_AoCfg1Units.Text
        tbGARVIDEX6_AoCfg1Mode.Text = f.tbGARVIDEX6_AoCfg1Mode.Text
        tbGARVIDEX6_AoCfg1UserSetting.Text = f.tbGARVIDEX6_AoCfg1UserSetting.Text
        tbGARVIDEX6_LFECCutDisable_1_2.Text = f.tbGARVIDEX6_LFECCutDisable_1_2.Text
        tbGARVIDEX6_LFECCutEnable_1_2.Text = f.tbGARVIDEX6_LFECCutEnable_1_2.Text
        tbGARVIDEX6_LFECCutDisable_3_4.Text = f.tbGARVIDEX6_LFECCutDisable_3_4.Text
        tbGARVIDEX6_LFECCutEnable_3_4.Text = f.tbGARVIDEX6_LFECCutEnable_3_4.Text
        tbGARVIDEX6_HzToDisableLFEC1SideFlow.Text = f.tbGARVIDEX6_HzToDisableLFEC1SideFlow.Text
        tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow.Text = f.tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow.Text
        tbGARVIDEX6_lfecOff1.Text = f.tbGARVIDEX6_lfecOff1.Text
        tbGARVIDEX6_lfecOff2.Text = f.tbGARVIDEX6_lfecOff2.Text
        tbGARVIDEX6_lfecOff3.Text = f.tbGARVIDEX6_lfecOff3.Text
        tbGARVIDEX6_lfecOff4.Text = f.tbGARVIDEX6_lfecOff4.Text
        tbGARVIDEX6_lfecOn1.Text = f.tbGARVIDEX6_lfecOn1.Text
        tbGARVIDEX6_lfecOn2.Text = f.tbGARVIDEX6_lfecOn2.Text
        tbGARVIDEX6_lfecOn3.Text = f.tbGARVIDEX6_lfecOn3.Text
        tbGARVIDEX6_lfecOn4.Text = f.tbGARVIDEX6_lfecOn4.Text
        tbGARVIDEX6_adjCfm0.Text = f.tbGARVIDEX6_adjCfm0.Text
        tbGARVIDEX6_CfmCal0.Text = f.tbGARVIDEX6_CfmCal0.Text
        tbGARVIDEX6_CfmCal0Ch1_2LowHz.Text = f.tbGARVIDEX6_CfmCal0Ch1_2LowHz.Text
        tbGARVIDEX6_CfmCal0Ch1_2LowCfm.Text = f.tbGARVIDEX6_CfmCal0Ch1_2LowCfm.Text
        tbGARVIDEX6_CfmCal0Ch1_2HighHz.Text = f.tbGARVIDEX6_CfmCal0Ch1_2HighHz.Text
        tbGARVIDEX6_CfmCal0Ch1_2HighCfm.Text = f.tbGARVIDEX6_CfmCal0Ch1_2HighCfm.Text
        tbGARVIDEX6_maxCfm1_2.Text = f.tbGARVIDEX6_maxCfm1_2.Text
        tbGARVIDEX6_adjCfm1.Text = f.tbGARVIDEX6_adjCfm1.Text
        tbGARVIDEX6_CfmCal1.Text = f.tbGARVIDEX6_CfmCal1.Text
        tbGARVIDEX6_CfmCal1Ch3_4LowHz.Text = f.tbGARVIDEX6_CfmCal1Ch3_4LowHz.Text
        tbGARVIDEX6_CfmCal1Ch3_4LowCfm.Text = f.tbGARVIDEX6_CfmCal1Ch3_4LowCfm.Text
        tbGARVIDEX6_CfmCal1Ch3_4HighHz.Text = f.tbGARVIDEX6_CfmCal1Ch3_4HighHz.Text
        tbGARVIDEX6_CfmCal1Ch3_4HighCfm.Text = f.tbGARVIDEX6_CfmCal1Ch3_4HighCfm.Text
        tbGARVIDEX6_maxCfm3_4.Text = f.tbGARVIDEX6_maxCfm3_4.Text
        tbGARVIDEX6_DuctArea.Text = f.tbGARVIDEX6_DuctArea.Text
        tbGARVIDEX6_Hi_LoCutoffRatio1_2.Text = f.tbGARVIDEX6_Hi_LoCutoffRatio1_2.Text
        tbGARVIDEX6_Hi_LoCutoffRatio3_4.Text = f.tbGARVIDEX6_Hi_LoCutoffRatio3_4.Text
        tbGARVIDEX6_MinFreq1_2.Text = f.tbGARVIDEX6_MinFreq1_2.Text
        tbGARVIDEX6_MinFreq3_4.Text = f.tbGARVIDEX6_MinFreq3_4.Text
        tbGARVIDEX6_CfmFilter.Text = f.tbGARVIDEX6_CfmFilter.Text
        tbGARVIDEX6_Ao1Filter.Text = f.tbGARVIDEX6_Ao1Filter.Text
        tbGARVIDEX6_flUnitsBacnet.Text = f.tbGARVIDEX6_flUnitsBacnet.Text
        tbGARVIDEX6_flUnitsDisplay.Text = f.tbGARVIDEX6_flUnitsDisplay.Text
        tbGARVIDEX6_FtuneFilterMax.Text = f.tbGARVIDEX6_FtuneFilterMax.Text
        tbGARVIDEX6_FtunefAtFilterMax.Text = f.tbGARVIDEX6_FtunefAtFilterMax.Text
        tbGARVIDEX6_BACnetSpeed.Text = f.tbGARVIDEX6_BACnetSpeed.Text
        tbGARVIDEX6_BACnetDeviceObjectName.Text = f.tbGARVIDEX6_BACnetDeviceObjectName.Text
        tbGARVIDEX6_BACnetDeviceObjectDescription.Text = f.tbGARVIDEX6_BACnetDeviceObjectDescription.Text
        tbGARVIDEX6_FlashCount.Text = f.tbGARVIDEX6_FlashCount.Text
        tbGARVIDEX6_demoMode.Text = f.tbGARVIDEX6_demoMode.Text
        ' This reads the same source box as the tbGARVIDEX6_DevTagString copy above, so both boxes
        ' start equal.
        tbUIAVT6_DevTagString.Text = f.tbGARVIDEX6_DevTagString.Text
        ' This line and the next three copy source boxes already read above into the UIAVT6 boxes,
        ' so each pair starts out equal just like the tag string pair; the text is copied once, so
        ' later edits to one box do not carry over to the other.
        tbUIAVT6_BTTagNumber.Text = f.tbGARVIDEX6_BTTagNumber.Text
        tbUIAVT6_macAddress.Text = f.tbGARVIDEX6_macAddress.Text
        tbUIAVT6_BACnetDeviceObjectName.Text = f.tbGARVIDEX6_BACnetDeviceObjectName.Text
        tbUIAVT6_BACnetDeviceObjectDescription.Text = f.tbGARVIDEX6_BACnetDeviceObjectDescription.Text
        ' Clearing the local variable only drops this method's reference; the default instance of
        ' the converter form stays alive and keeps its values.
        f = Nothing
    End Sub
    ''' <summary>
    ''' Mirrors loadConverterValues line for line, writing the same boxes in the same order but
    ''' reading the viewer form's default instance, so whichever of the two loaders runs last
    ''' decides what the print form shows.
    ''' </summary>
    Private Sub loadViewerValues()
        Dim f As frmGARVIDEXViewer = frmGARVIDEXViewer
        tbGARVIDEX6_TransmitterVersion.Text = f.tbGARVIDEX6_TransmitterVersion.Text
        tbGARVIDEX6_CompileDate.Text = f.tbGARVIDEX6_CompileDate.Text
        tbGARVIDEX6_DisplayVersion.Text = f.tbGARVIDEX6_DisplayVersion.Text
        tbGARVIDEX6_CpuIdNumber.Text = f.tbGARVIDEX6_CpuIdNumber.Text
        tbGARVIDEX6_CpuType.Text = f.tbGARVIDEX6_CpuType.Text
        tbGARVIDEX6_macAddress.Text = f.tbGARVIDEX6_macAddress.Text
        tbGARVIDEX6_DevTagString.Text = f.tbGARVIDEX6_DevTagString.Text
        tbGARVIDEX6_DevModelString.Text = f.tbGARVIDEX6_DevModelString.Text
        tbGARVIDEX6_DevMfrDate.Text = f.tbGARVIDEX6_DevMfrDate.Text
        tbGARVIDEX6_BACnetDeviceId.Text = f.tbGARVIDEX6_BACnetDeviceId.Text
        tbGARVIDEX6_ElecSerialNumber.Text = f.tbGARVIDEX6_ElecSerialNumber.Text
        tbGARVIDEX6_ActiveChannels.Text = f.tbGARVIDEX6_ActiveChannels.Text
        tbGARVIDEX6_BTTagNumber.Text = f.tbGARVIDEX6_BTTagNumber.Text
        tbGARVIDEX6_bleEnabled.Text = f.tbGARVIDEX6_bleEnabled.Text
        tbGARVIDEX6_bleConfigured.Text = f.tbGARVIDEX6_bleConfigured.Text
        tbGARVIDEX6_bleRequestsTimeout.Text = f.tbGARVIDEX6_bleRequestsTimeout.Text
        tbGARVIDEX6_resetBluetoothTimeout.Text = f.tbGARVIDEX6_resetBluetoothTimeout.Text
        tbGARVIDEX6_AccuNetId.Text = f.tbGARVIDEX6_AccuNetId.Text
        tbGARVIDEX6_aoScale1.Text = f.tbGARVIDEX6_aoScale1.Text
        tbGARVIDEX6_aoScale1FullScaleOutput.Text = f.tbGARVIDEX6_aoScale1FullScaleOutput.Text
        tbGARVIDEX6_aoScale1Cal1x.Text = f.tbGARVIDEX6_aoScale1Cal1x.Text
        tbGARVIDEX6_aoScale1Cal1y.Text = f.tbGARVIDEX6_aoScale1Cal1y.Text
        tbGARVIDEX6_aoScale1Cal2x.Text = f.tbGARVIDEX6_aoScale1Cal2x.Text
        tbGARVIDEX6_aoScale1Cal2y.Text = f.tbGARVIDEX6_aoScale1Cal2y.Text
        tbGARVIDEX6_aoScale1MinOutput.Text = f.tbGARVIDEX6_aoScale1MinOutput.Text
        tbGARVIDEX6_aoScale1MaxOutput.Text = f.tbGARVIDEX6_aoScale1MaxOutput.Text
        tbGARVIDEX6_AoCfg1.Text = f.tbGARVIDEX6_AoCfg1.Text
        tbGARVIDEX6_AoCfg1Units.Text = f.tbGARVIDEX6_AoCfg1Units.Text
        tbGARVIDEX6_AoCfg1Mode.Text = f.tbGARVIDEX6_AoCfg1Mode.Text
        tbGARVIDEX6_AoCfg1UserSetting.Text = f.tbGARVIDEX6_AoCfg1UserSetting.Text
        tbGARVIDEX6_LFECCutDisable_1_2.Text = f.tbGARVIDEX6_LFECCutDisable_1_2.Text
        tbGARVIDEX6_LFECCutEnable_1_2.Text = f.tbGARVIDEX6_LFECCutEnable_1_2.Text
        tbGARVIDEX6_LFECCutDisable_3_4.Text = f.tbGARVIDEX6_LFECCutDisable_3_4.Text
        tbGARVIDEX6_LFECCutEnable_3_4.Text = f.tbGARVIDEX6_LFECCutEnable_3_4.Text
        tbGARVIDEX6_HzToDisableLFEC1SideFlow.Text = f.tbGARVIDEX6_HzToDisableLFEC1SideFlow.Text
        tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow.Text = f.tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow.Text
        tbGARVIDEX6_lfecOff1.Text = f.tbGARVIDEX6_lfecOff1.Text
        tbGARVIDEX6_lfecOff2.Text = f.tbGARVIDEX6_lfecOff2.Text
        tbGARVIDEX6_lfecOff3.Text = f.tbGARVIDEX6_lfecOff3.Text
        tbGARVIDEX6_lfecOff4.Text = f.tbGARVIDEX6_lfecOff4.Text
        tbGARVIDEX6_lfecOn1.Text = f.tbGARVIDEX6_lfecOn1.Text
        tbGARVIDEX6_lfecOn2.Text = f.tbGARVIDEX6_lfecOn2.Text
        tbGARVIDEX6_lfecOn3.Text = f.tbGARVIDEX6_lfecOn3.Text
        tbGARVIDEX6_lfecOn4.Text = f.tbGARVIDEX6_lfecOn4.Text
        tbGARVIDEX6_adjCfm0.Text = f.tbGARVIDEX6_adjCfm0.Text
        tbGARVIDEX6_CfmCal0.Text = f.tbGARVIDEX6_CfmCal0.Text
        tbGARVIDEX6_CfmCal0Ch1_2LowHz.Text = f.tbGARVIDEX6_CfmCal0Ch1_2LowHz.Text
        tbGARVIDEX6_CfmCal0Ch1_2LowCfm.Text = f.tbGARVIDEX6_CfmCal0Ch1_2LowCfm.Text
        tbGARVIDEX6_CfmCal0Ch1_2HighHz.Text = f.tbGARVIDEX6_CfmCal0Ch1_2HighHz.Text
        tbGARVIDEX6_CfmCal0Ch1_2HighCfm.Text = f.tbGARVIDEX6_CfmCal0Ch1_2HighCfm.Text
        tbGARVIDEX6_maxCfm1_2.Text = f.tbGARVIDEX6_maxCfm1_2.Text
        tbGARVIDEX6_adjCfm1.Text = f.tbGARVIDEX6_adjCfm1.Text
        tbGARVIDEX6_CfmCal1.Text = f.tbGARVIDEX6_CfmCal1.Text
        tbGARVIDEX6_CfmCal1Ch3_4LowHz.Text = f.tbGARVIDEX6_CfmCal1Ch3_4LowHz.Text
        tbGARVIDEX6_CfmCal1Ch3_4LowCfm.Text = f.tbGARVIDEX6_CfmCal1Ch3_4LowCfm.Text
        tbGARVIDEX6_CfmCal1Ch3_4HighHz.Text = f.tbGARVIDEX6_CfmCal1Ch3_4HighHz.Text
        tbGARVIDEX6_CfmCal1Ch3_4HighCfm.Text = f.tbGARVIDEX6_CfmCal1Ch3_4HighCfm.Text
        tbGARVIDEX6_maxCfm3_4.Text = f.tbGARVIDEX6_maxCfm3_4.Text
        tbGARVIDEX6_DuctArea.Text = f.tbGARVIDEX6_DuctArea.Text
        tbGARVIDEX6_Hi_LoCutoffRatio1_2.Text = f.tbGARVIDEX6_Hi_LoCutoffRatio1_2.Text
        tbGARVIDEX6_Hi_LoCutoffRatio3_4.Text = f.tbGARVIDEX6_Hi_LoCutoffRatio3_4.Text
        tbGARVIDEX6_MinFreq1_2.Text = f.tbGARVIDEX6_MinFreq1_2.Text
        tbGARVIDEX6_MinFreq3_4.Text = f.tbGARVIDEX6_MinFreq3_4.Text
        tbGARVIDEX6_CfmFilter.Text = f.tbGARVIDEX6_CfmFilter.Text
        tbGARVIDEX6_Ao1Filter.Text = f.tbGARVIDEX6_Ao1Filter.Text
        tbGARVIDEX6_flUnitsBacnet.Text = f.tbGARVIDEX6_flUnitsBacnet.Text
        tbGARVIDEX6_flUnitsDisplay.Text = f.tbGARVIDEX6_flUnitsDisplay.Text
        tbGARVIDEX6_FtuneFilterMax.Text = f.tbGARVIDEX6_FtuneFilterMax.Text
        tbGARVIDEX6_FtunefAtFilterMax.Text = f.tbGARVIDEX6_FtunefAtFilterMax.Text
        tbGARVIDEX6_BACnetSpeed.Text = f.tbGARVIDEX6_BACnetSpeed.Text
        tbGARVIDEX6_BACnetDeviceObjectName.Text = f.tbGARVIDEX6_BACnetDeviceObjectName.Text
        tbGARVIDEX6_BACnetDeviceObjectDescription.Text = f.tbGARVIDEX6_BACnetDeviceObjectDescription.Text
        tbGARVIDEX6_FlashCount.Text = f.tbGARVIDEX6_FlashCount.Text
        tbGARVIDEX6_demoMode.Text = f.tbGARVIDEX6_demoMode.Text
        ' As in the converter loader, these five UIAVT6 boxes reuse the viewer's tag, Bluetooth
        ' tag, MAC address and BACnet name and description boxes that were already copied into the
        ' GARVIDEX6 set.
        tbUIAVT6_DevTagString.Text = f.tbGARVIDEX6_DevTagString.Text
        tbUIAVT6_BTTagNumber.Text = f.tbGARVIDEX6_BTTagNumber.Text
        tbUIAVT6_macAddress.Text = f.tbGARVIDEX6_macAddress.Text
        tbUIAVT6_BACnetDeviceObjectName.Text = f.tbGARVIDEX6_BACnetDeviceObjectName.Text
        tbUIAVT6_BACnetDeviceObjectDescription.Text = f.tbGARVIDEX6_BACnetDeviceObjectDescription.Text
        f = Nothing
    End Sub

    ''' <summary>
    ''' Builds the commissioning summary labels purely from this form's own boxes, so it reflects
    ''' whichever loader ran last. Text fields go straight across, the mode code becomes a word,
    ''' frequencies are rounded to whole numbers and airflow values pass through
    ''' convertCfmToUiUnits; only the channels 1-2 calibration points are summarized, not the
    ''' channels 3-4 ones.
    ''' </summary>
    Private Sub loadConfigSummary()
        lblCommisheSn.Text = tbGARVIDEX6_ElecSerialNumber.Text
        lblCommishTagName.Text = tbGARVIDEX6_DevTagString.Text
        lblCommishModelNumber.Text = tbGARVIDEX6_DevModelString.Text
        ' The units code is handed as raw text to the routine on frmAVCPrint rather than decoded
        ' here, so the label shows whatever that routine returns for it.
        lblCommishaoCfg1.Text = frmAVCPrint.outputUnitsConvert(tbGARVIDEX6_AoCfg1Units.Text)
        ' Matches the raw text exactly: codes other than 0, 1 and 2, including blank or padded
        ' text such as " 1", fall through every case, and with no fallback branch the data-source
        ' label keeps whatever text it held before.
        Select Case tbGARVIDEX6_AoCfg1Mode.Text
            Case "0"
                lblCommishaoDataSource1.Text = "MANUAL"
            Case "1"
                lblCommishaoDataSource1.Text = "AIRFLOW MEASUREMENT"
            Case "2"
                lblCommishaoDataSource1.Text = "ACCUNET"
        End Select
        lblCommishaoScale1_FullScaleOutput.Text = convertCfmToUiUnits(tbGARVIDEX6_aoScale1FullScaleOutput.Text)
        ' Val followed by Format with "#0" rounds to a whole number with no decimals, so "59.7"
        ' prints as "60" and an empty box prints as "0".
        lblCommishfpmCalLoHz.Text = Format(Val(tbGARVIDEX6_CfmCal0Ch1_2LowHz.Text), "#0")
        ' Each calibration point pairs a frequency with an airflow; only the airflow half goes
        ' through the unit conversion, while the frequency stays as a plain rounded number.
        lblCommishfpmCalLoFpm.Text = convertCfmToUiUnits(tbGARVIDEX6_CfmCal0Ch1_2LowCfm.Text)
        lblCommishfpmCalhighHz.Text = Format(Val(tbGARVIDEX6_CfmCal0Ch1_2HighHz.Text), "#0")
        lblCommishfpmCalHighFpm.Text = convertCfmToUiUnits(tbGARVIDEX6_CfmCal0Ch1_2HighCfm.Text)
        lblCommishbacdeviceobjectDescription.Text = tbGARVIDEX6_BACnetDeviceObjectDescription.Text
        lblCommishbacDeviceobjectName.Text = tbGARVIDEX6_BACnetDeviceObjectName.Text
        lblCommishbacDevId.Text = tbGARVIDEX6_BACnetDeviceId.Text
        lblCommishmacAddr.Text = tbGARVIDEX6_macAddress.Text
        lblCommishbacBaud.Text = tbGARVIDEX6_BACnetSpeed.Text
        ' Only the channels 1-2 adjustment value is shown; the adjCfm1 box is filled by the
        ' loaders but does not appear in the summary.
        lblCommishAdjVol1.Text = convertCfmToUiUnits(tbGARVIDEX6_adjCfm0.Text)
        ' Val gives 0 when the box is empty or not a number, so a blank channel count prints
        ' only the channels 1-2 maximum. Val always uses a period as the decimal separator.
        If Val(tbGARVIDEX6_ActiveChannels.Text) > 2 Then
            ' The sum is numeric, so the converter receives a Double here instead of the box text
            ' it is given on the other summary lines.
            lblCommishMaxCfm.Text = convertCfmToUiUnits(Val(tbGARVIDEX6_maxCfm1_2.Text) + Val(tbGARVIDEX6_maxCfm3_4.Text))
        Else
            lblCommishMaxCfm.Text = convertCfmToUiUnits(Val(tbGARVIDEX6_maxCfm1_2.Text))
        End If
    End Sub

    Private Sub tbGARVIDEX6_CfmCal1Ch3_4LowCfm_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub lblCommisheSn_Click(sender As Object, e As EventArgs) Handles lblCommisheSn.Click

    End Sub
End Class
