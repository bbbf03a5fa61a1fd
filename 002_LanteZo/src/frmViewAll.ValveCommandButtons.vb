Partial Class frmViewAll
    Inherits System.Windows.Forms.Form

    Private Sub btn_cfmCal_0_Click(sender As Object, e As EventArgs) Handles btn_cfmCal_0.Click
        frmCommunications.gbCommandButtons.Enabled = False   ' shut off all communications except the command clicked
        ' The field updates below run only after CallButtomCommand returns, so they show whatever
        ' it left in the shared CfmCal0 values. If it leaves them untouched, the previous values
        ' reappear.
        CallButtomCommand("cfmCal=0")
        ' If CallButtomCommand throws, this line is skipped and the command group on
        ' frmCommunications stays disabled.
        frmCommunications.gbCommandButtons.Enabled = True
        ' The cfmCal=0 reply fills the channel 1_2 fields and cfmCal=1 fills the channel 3_4
        ' fields, so the two calibration groups never share text boxes.
        cmbo_CfmCal0.Text = CfmCal0
        txt_CfmCal0Ch1_2LowHz.Text = CfmCal0Ch1_2LowHz
        txt_CfmCal0Ch1_2LowCfm.Text = CfmCal0Ch1_2LowCfm
        txt_CfmCal0Ch1_2HighHz.Text = CfmCal0Ch1_2HighHz
        txt_CfmCal0Ch1_2HighCfm.Text = CfmCal0Ch1_2HighCfm
    End Sub

    Private Sub btn_cfmCal_1_Click(sender As Object, e As EventArgs) Handles btn_cfmCal_1.Click
        frmCommunications.gbCommandButtons.Enabled = False   ' shut off all communications except the command clicked
        CallButtomCommand("cfmCal=1")
        frmCommunications.gbCommandButtons.Enabled = True
        cmbo_CfmCal1.Text = CfmCal1
        txt_CfmCal1Ch3_4LowHz.Text = CfmCal1Ch3_4LowHz
        txt_CfmCal1Ch3_4LowCfm.Text = CfmCal1Ch3_4LowCfm
        txt_CfmCal1Ch3_4HighHz.Text = CfmCal1Ch3_4HighHz
        txt_CfmCal1Ch3_4HighCfm.Text = CfmCal1Ch3_4HighCfm
    End Sub

    Private Sub btn_eSn_Click(sender As Object, e As EventArgs) Handles btn_eSn.Click
        frmCommunications.gbCommandButtons.Enabled = False   ' shut off all communications except the command clicked
        ' Only txt_ElecSerialNumber is refreshed by this command; other fields keep their current
        ' text.
        CallButtomCommand("eSn")
        frmCommunications.gbCommandButtons.Enabled = True
        txt_ElecSerialNumber.Text = ElecSerialNumber
    End Sub

    Private Sub btn_fArea_Click(sender As Object, e As EventArgs) Handles btn_fArea.Click
        frmCommunications.gbCommandButtons.Enabled = False   ' shut off all communications except the command clicked
        CallButtomCommand("fArea")
        frmCommunications.gbCommandButtons.Enabled = True
        txt_DuctArea.Text = DuctArea
    End Sub

    Private Sub btn_fCut_Click(sender As Object, e As EventArgs) Handles btn_fCut.Click
        frmCommunications.gbCommandButtons.Enabled = False   ' shut off all communications except the command clicked
        CallButtomCommand("fCut")
        frmCommunications.gbCommandButtons.Enabled = True
        txt_Hi_LoCutoffRatio1_2.Text = Hi_LoCutoffRatio1_2
        txt_Hi_LoCutoffRatio3_4.Text = Hi_LoCutoffRatio3_4
        txt_MinFreq1_2.Text = MinFreq1_2
        txt_MinFreq3_4.Text = MinFreq3_4
    End Sub

    Private Sub btn_filtc_Click(sender As Object, e As EventArgs) Handles btn_filtc.Click
        frmCommunications.gbCommandButtons.Enabled = False   ' shut off all communications except the command clicked
        CallButtomCommand("filtc")
        frmCommunications.gbCommandButtons.Enabled = True
        txt_CfmFilter.Text = CfmFilter
        txt_AO1Filter.Text = AO1Filter
    End Sub

    Private Sub btn_flUnits_Click(sender As Object, e As EventArgs) Handles btn_flUnits.Click
        frmCommunications.gbCommandButtons.Enabled = False   ' shut off all communications except the command clicked
        CallButtomCommand("flUnits")
        frmCommunications.gbCommandButtons.Enabled = True
        cmbo_flUnitsBacnet.Text = flUnitsBacnet
        cmbo_flUnitsDisplay.Text = flUnitsDisplay
    End Sub

    Private Sub btn_ftune_Click(sender As Object, e As EventArgs) Handles btn_ftune.Click
        frmCommunications.gbCommandButtons.Enabled = False   ' shut off all communications except the command clicked
        CallButtomCommand("ftune")
        frmCommunications.gbCommandButtons.Enabled = True
        txt_FtuneFilterMax.Text = FtuneFilterMax
        txt_FtunefAtFilterMax.Text = FtunefAtFilterMax
    End Sub

    Private Sub btn_macAddr_Click(sender As Object, e As EventArgs) Handles btn_macAddr.Click
        frmCommunications.gbCommandButtons.Enabled = False   ' shut off all communications except the command clicked
        CallButtomCommand("macAddr")
        frmCommunications.gbCommandButtons.Enabled = True
        txt_macAddress.Text = macAddress
    End Sub

    Private Sub btn_lfecOff_Click(sender As Object, e As EventArgs) Handles btn_lfecOff.Click
        frmCommunications.gbCommandButtons.Enabled = False   ' shut off all communications except the command clicked
        CallButtomCommand("lfecOff")
        frmCommunications.gbCommandButtons.Enabled = True
        txt_lfecOff1.Text = lfecOff1
        txt_lfecOff2.Text = lfecOff2
        txt_lfecOff3.Text = lfecOff3
        txt_lfecOff4.Text = lfecOff4
    End Sub

    Private Sub btn_lfecOn_Click(sender As Object, e As EventArgs) Handles btn_lfecOn.Click
        frmCommunications.gbCommandButtons.Enabled = False   ' shut off all communications except the command clicked
        CallButtomCommand("lfecOn")
        frmCommunications.gbCommandButtons.Enabled = True
        txt_lfecOn1.Text = lfecOn1
        txt_lfecOn2.Text = lfecOn2
        txt_lfecOn3.Text = lfecOn3
        txt_lfecOn4.Text = lfecOn4
    End Sub

    Private Sub btn_MaxCfm_Click(sender As Object, e As EventArgs) Handles btn_MaxCfm.Click
        frmCommunications.gbCommandButtons.Enabled = False   ' shut off all communications except the command clicked
        CallButtomCommand("MaxCfm")
        frmCommunications.gbCommandButtons.Enabled = True
        txt_maxCfm1_2.Text = maxCfm1_2
        txt_maxCfm3_4.Text = maxCfm3_4
        txt_maxCfmLocal.Text = maxCfmLocal
        txt_maxCfmSystem.Text = maxCfmSystem
    End Sub

    Private Sub btn_mfrDate_Click(sender As Object, e As EventArgs) Handles btn_mfrDate.Click
        frmCommunications.gbCommandButtons.Enabled = False  ' shut off all communications except the command clicked
        CallButtomCommand("mfrDate")
        frmCommunications.gbCommandButtons.Enabled = True
        ' The same CLng rule applies on the read side: DevMfrDate must hold a whole number after
        ' the command, or this line throws and the field is not updated.
        txt_DevMfrDate.Text = UnixTimestampToDateTime(CLng(DevMfrDate)) ' convert the unix time value to a value VB can display
    End Sub

    Private Sub btn_modelString_Click(sender As Object, e As EventArgs) Handles btn_modelString.Click
        frmCommunications.gbCommandButtons.Enabled = False   ' shut off all communications except the command clicked
        CallButtomCommand("modelString")
        frmCommunications.gbCommandButtons.Enabled = True
        txt_DevModelString.Text = DevModelString
    End Sub

    Private Sub btn_tagString_Click(sender As Object, e As EventArgs) Handles btn_tagString.Click
        frmCommunications.gbCommandButtons.Enabled = False   ' shut off all communications except the command clicked
        CallButtomCommand("tagString")
        frmCommunications.gbCommandButtons.Enabled = True
        txt_DevTagString.Text = DevTagString
    End Sub

    Private Sub btnGetAll_Click(sender As Object, e As EventArgs) Handles btnGetAll.Click
        ' Clearing first means any field GetAll does not refill stays blank instead of showing a
        ' value from an earlier read.
        ClearAll()
        GetAll()
    End Sub

    Private Sub btn_Write_actCh_Click(sender As Object, e As EventArgs) Handles btn_Write_actCh.Click
        ' The edited value goes through the shared v1 slot and has to be set before Write_actCh
        ' runs. The readback below then replaces the user's text with ActiveChannels.
        v1 = cmbo_actCh.Text
        Write_actCh()
        ' Every line after this one runs only once the wait ends, so the fields show the shared
        ' values as they stand at that moment.
        WaitTicker(10)  ' delay before rading back things for the user to see if they got written
        ' Nothing in this handler turns the button back on, so it sends one write and then stays
        ' off.
        btn_Write_actCh.Enabled = False
        cmbo_actCh.Text = ActiveChannels   ' repopulate the value to the user to confirm
    End Sub

    Private Sub btn_Write_adjCfm_Click(sender As Object, e As EventArgs) Handles btn_Write_adjCfm.Click
        v1 = txt_adjCfm0.Text
        v2 = txt_adjCfm1.Text
        Write_adjCfm()
        WaitTicker(10)  ' delay before rading back things for the user to see if they got written
        btn_Write_adjCfm.Enabled = False
        txt_adjCfm0.Text = adjCfm0
        txt_adjCfm1.Text = adjCfm1
    End Sub

    Private Sub btn_Write_aoCfg_Click(sender As Object, e As EventArgs) Handles btn_Write_aoCfg.Click
        ' Units goes in v2 and Mode in v3. The readback sets Mode before Units, which is harmless
        ' because each control is set on its own.
        v1 = cmbo_AoCfg1.Text
        v2 = cmbo_AoCfg1Units.Text
        v3 = cmbo_AoCfg1Mode.Text
        v4 = txt_AoCfg1UserSetting.Text
        Write_aoCfg()
        WaitTicker(10)  ' delay before rading back things for the user to see if they got written
        btn_Write_aoCfg.Enabled = False
        cmbo_AoCfg1.Text = AoCfg1
        cmbo_AoCfg1Mode.Text = AoCfg1Mode
        cmbo_AoCfg1Units.Text = AoCfg1Units
        txt_AoCfg1UserSetting.Text = AoCfg1UserSetting
    End Sub

    Private Sub btn_Write_aoScale_Click(sender As Object, e As EventArgs) Handles btn_Write_aoScale.Click
        ' Eight values travel in v1 to v8, and the slot each one lands in is set only by this
        ' order. Swapping two lines would pass a calibration point in the wrong slot with no error
        ' here.
        v1 = txt_AoScale1.Text
        v2 = txt_AoScale1FullScaleOutput.Text
        v3 = txt_AoScale1Cal1x.Text
        v4 = txt_AoScale1Cal1y.Text
        v5 = txt_AoScale1Cal2x.Text
        v6 = txt_AoScale1Cal2y.Text
        v7 = txt_AoScale1MinOutput.Text
        v8 = txt_AoScale1MaxOutput.Text
        Write_aoScale()
        WaitTicker(10)  ' delay before rading back things for the user to see if they got written
        btn_Write_aoScale.Enabled = False
        txt_AoScale1.Text = aoScale1
        txt_AoScale1FullScaleOutput.Text = aoScale1FullScaleOutput
        txt_AoScale1Cal1x.Text = aoScale1Cal1x
        txt_AoScale1Cal1y.Text = aoScale1Cal1y
        txt_AoScale1Cal2x.Text = aoScale1Cal2x
        txt_AoScale1Cal2y.Text = aoScale1Cal2y
        txt_AoScale1MinOutput.Text = aoScale1MinOutput
        ' VB identifiers are not case sensitive, so the lowercase o in aoScale1Maxoutput does not
        ' make it a separate variable.
        txt_AoScale1MaxOutput.Text = aoScale1Maxoutput
    End Sub

    Private Sub btn_Write_bacBaud_Click(sender As Object, e As EventArgs) Handles btn_Write_bacBaud.Click
        v1 = cmbo_BACnetSpeed.Text
        ' Speed, object name and description share one write, so all three are sent even when only
        ' one was edited.
        v2 = txt_BACnetDeviceObjectName.Text
        v3 = txt_BACnetDeviceObjectDescription.Text
        Write_bacBaud()
        WaitTicker(10)  ' delay before rading back things for the user to see if they got written
        btn_Write_bacBaud.Enabled = False
        cmbo_BACnetSpeed.Text = BACnetSpeed
        txt_BACnetDeviceObjectName.Text = BACnetDeviceObjectName
        txt_BACnetDeviceObjectDescription.Text = BACnetDeviceObjectDescription
    End Sub

    Private Sub btn_Write_BacDevId_Click(sender As Object, e As EventArgs) Handles btn_Write_BacDevId.Click
        v1 = txt_BACnetDeviceId.Text
        Write_bacDevId()
        WaitTicker(10)  ' delay before rading back things for the user to see if they got written
        btn_Write_BacDevId.Enabled = False
        txt_BACnetDeviceId.Text = BACnetDeviceId
    End Sub

    Private Sub btn_Write_cfmCal_0_Click(sender As Object, e As EventArgs) Handles btn_Write_cfmCal_0.Click
        ' Five fields go out as v1 to v5: the combo text first, then the low Hz and Cfm pair, then
        ' the high pair.
        v1 = cmbo_CfmCal0.Text
        v2 = txt_CfmCal0Ch1_2LowHz.Text
        v3 = txt_CfmCal0Ch1_2LowCfm.Text
        v4 = txt_CfmCal0Ch1_2HighHz.Text
        v5 = txt_CfmCal0Ch1_2HighCfm.Text
        Write_cfmCal_0()
        WaitTicker(10)  ' delay before rading back things for the user to see if they got written
        btn_Write_cfmCal_0.Enabled = False
        cmbo_CfmCal0.Text = CfmCal0
        txt_CfmCal0Ch1_2LowHz.Text = CfmCal0Ch1_2LowHz
        txt_CfmCal0Ch1_2LowCfm.Text = CfmCal0Ch1_2LowCfm
        txt_CfmCal0Ch1_2HighHz.Text = CfmCal0Ch1_2HighHz
        txt_CfmCal0Ch1_2HighCfm.Text = CfmCal0Ch1_2HighCfm
    End Sub

    Private Sub btn_Write_cfmCal_1_Click(sender As Object, e As EventArgs) Handles btn_Write_cfmCal_1.Click
        ' This is the same five-slot layout as the cfmCal_0 write, but for the channel 3_4 fields.
        v1 = cmbo_CfmCal1.Text
        v2 = txt_CfmCal1Ch3_4LowHz.Text
        v3 = txt_CfmCal1Ch3_4LowCfm.Text
        v4 = txt_CfmCal1Ch3_4HighHz.Text
        v5 = txt_CfmCal1Ch3_4HighCfm.Text
        Write_cfmCal_1()
        WaitTicker(10)  ' delay before rading back things for the user to see if they got written
        btn_Write_cfmCal_1.Enabled = False
        cmbo_CfmCal1.Text = CfmCal1
        txt_CfmCal1Ch3_4LowHz.Text = CfmCal1Ch3_4LowHz
        txt_CfmCal1Ch3_4LowCfm.Text = CfmCal1Ch3_4LowCfm
        txt_CfmCal1Ch3_4HighHz.Text = CfmCal1Ch3_4HighHz
        txt_CfmCal1Ch3_4HighCfm.Text = CfmCal1Ch3_4HighCfm
    End Sub

    Private Sub btn_Write_eSn_Click(sender As Object, e As EventArgs) Handles btn_Write_eSn.Click
        v1 = txt_ElecSerialNumber.Text
        Write_eSn()
        WaitTicker(10)  ' delay before rading back things for the user to see if they got written
        btn_Write_eSn.Enabled = False
        txt_ElecSerialNumber.Text = ElecSerialNumber
    End Sub

    Private Sub btn_Write_fArea_Click(sender As Object, e As EventArgs) Handles btn_Write_fArea.Click
        ' The text is passed as typed, with no numeric check in this handler, so whatever is in
        ' the box reaches Write_fArea.
        v1 = txt_DuctArea.Text
        Write_fArea()
        WaitTicker(10)  ' delay before rading back things for the user to see if they got written
        btn_Write_fArea.Enabled = False
        txt_DuctArea.Text = DuctArea
    End Sub

    Private Sub btn_Write_fCut_Click(sender As Object, e As EventArgs) Handles btn_Write_fCut.Click
        ' Both cutoff ratios and both minimum frequencies are written together, and all four boxes
        ' are overwritten by the readback.
        v1 = txt_Hi_LoCutoffRatio1_2.Text
        v2 = txt_Hi_LoCutoffRatio3_4.Text
        v3 = txt_MinFreq1_2.Text
        v4 = txt_MinFreq3_4.Text
        Write_fCut()
        WaitTicker(10)  ' delay before rading back things for the user to see if they got written
        btn_Write_fCut.Enabled = False
        txt_Hi_LoCutoffRatio1_2.Text = Hi_LoCutoffRatio1_2
        txt_Hi_LoCutoffRatio3_4.Text = Hi_LoCutoffRatio3_4
        txt_MinFreq1_2.Text = MinFreq1_2
        txt_MinFreq3_4.Text = MinFreq3_4
    End Sub

    Private Sub btn_Write_filtc_Click(sender As Object, e As EventArgs) Handles btn_Write_filtc.Click
        v1 = txt_CfmFilter.Text
        v2 = txt_AO1Filter.Text
        Write_filtc()
        WaitTicker(10)  ' delay before rading back things for the user to see if they got written
        btn_Write_filtc.Enabled = False
        txt_CfmFilter.Text = CfmFilter
        txt_AO1Filter.Text = AO1Filter
    End Sub

    Private Sub btn_Write_flshCnt_Click(sender As Object, e As EventArgs) Handles btn_Write_flshCnt.Click
        ' The typed count is passed through v1, and the box afterwards shows FlashCount as read
        ' back, not the entry.
        v1 = txt_FlashCount.Text
        Write_flshCnt()
        WaitTicker(10)  ' delay before rading back things for the user to see if they got written
        btn_Write_flshCnt.Enabled = False
        txt_FlashCount.Text = FlashCount
    End Sub

    Private Sub btn_Write_flUnits_Click(sender As Object, e As EventArgs) Handles btn_Write_flUnits.Click
        v1 = cmbo_flUnitsBacnet.Text
        v2 = cmbo_flUnitsDisplay.Text
        Write_flUnits()
        WaitTicker(10)  ' delay before rading back things for the user to see if they got written
        btn_Write_flUnits.Enabled = False
        cmbo_flUnitsBacnet.Text = flUnitsBacnet
        cmbo_flUnitsDisplay.Text = flUnitsDisplay
    End Sub

    Private Sub btn_Write_ftune_Click(sender As Object, e As EventArgs) Handles btn_Write_ftune.Click
        v1 = txt_FtuneFilterMax.Text
        v2 = txt_FtunefAtFilterMax.Text
        Write_ftune()
        WaitTicker(10)  ' delay before rading back things for the user to see if they got written
        btn_Write_ftune.Enabled = False
        txt_FtuneFilterMax.Text = FtuneFilterMax
        txt_FtunefAtFilterMax.Text = FtunefAtFilterMax
    End Sub

    Private Sub btn_Write_macAddr_Click(sender As Object, e As EventArgs) Handles btn_Write_macAddr.Click
        ' The address text is staged unchanged in v1. Any formatting rules are left to
        ' Write_macAddr and the device, and the readback shows what was accepted.
        v1 = txt_macAddress.Text
        Write_macAddr()
        WaitTicker(10)  ' delay before rading back things for the user to see if they got written
        btn_Write_macAddr.Enabled = False
        txt_macAddress.Text = macAddress
    End Sub

    Private Sub btn_Write_lfecOn_Click(sender As Object, e As EventArgs) Handles btn_Write_lfecOn.Click
        ' The four on values and the four off values use separate writes, so editing one set does
        ' not send the other.
        v1 = txt_lfecOn1.Text
        v2 = txt_lfecOn2.Text
        v3 = txt_lfecOn3.Text
        v4 = txt_lfecOn4.Text
        Write_lfecOn()
        WaitTicker(10)  ' delay before rading back things for the user to see if they got written
        btn_Write_lfecOn.Enabled = False
        txt_lfecOn1.Text = lfecOn1
        txt_lfecOn2.Text = lfecOn2
        txt_lfecOn3.Text = lfecOn3
        txt_lfecOn4.Text = lfecOn4
    End Sub

    Private Sub btn_Write_lfecOff_Click(sender As Object, e As EventArgs) Handles btn_Write_lfecOff.Click
        v1 = txt_lfecOff1.Text
        v2 = txt_lfecOff2.Text
        v3 = txt_lfecOff3.Text
        v4 = txt_lfecOff4.Text
        Write_lfecOff()
        WaitTicker(10)  ' delay before rading back things for the user to see if they got written
        btn_Write_lfecOff.Enabled = False
        txt_lfecOff1.Text = lfecOff1
        txt_lfecOff2.Text = lfecOff2
        txt_lfecOff3.Text = lfecOff3
        txt_lfecOff4.Text = lfecOff4
    End Sub

    Private Sub btn_Write_maxCfm_Click(sender As Object, e As EventArgs) Handles btn_Write_maxCfm.Click
        ' All four maximum values go out in one write; leaving a box empty still sends its empty
        ' text in its slot.
        v1 = txt_maxCfm1_2.Text
        v2 = txt_maxCfm3_4.Text
        v3 = txt_maxCfmLocal.Text
        v4 = txt_maxCfmSystem.Text
        Write_maxCfm()
        WaitTicker(10)  ' delay before rading back things for the user to see if they got written
        btn_Write_maxCfm.Enabled = False
        txt_maxCfm1_2.Text = maxCfm1_2
        txt_maxCfm3_4.Text = maxCfm3_4
        txt_maxCfmLocal.Text = maxCfmLocal
        txt_maxCfmSystem.Text = maxCfmSystem
    End Sub

    Private Sub btn_Write_mfrDate_Click(sender As Object, e As EventArgs) Handles btn_Write_mfrDate.Click
        ' CDate reads the text using the current culture's date format and throws
        ' InvalidCastException on text it cannot parse. A malformed entry therefore stops this
        ' handler before Write_mfrDate is called.
        v1 = DateTimeToUnixTimestamp(CDate(txt_DevMfrDate.Text))
        ' v1 holds the converted number here, not the text, so the readback below has to convert
        ' back for display.
        Write_mfrDate()
        WaitTicker(10)  ' delay before rading back things for the user to see if they got written
        btn_Write_mfrDate.Enabled = False
        ' CLng throws if DevMfrDate is empty or not numeric. A bad readback therefore ends the
        ' handler with an exception, and the field keeps the text the user typed.
        txt_DevMfrDate.Text = UnixTimestampToDateTime(CLng(DevMfrDate))   ' convert the unix time value to a value VB can display
    End Sub

    Private Sub btn_Write_modelString_Click(sender As Object, e As EventArgs) Handles btn_Write_modelString.Click
        v1 = txt_DevModelString.Text
        Write_modelString()
        WaitTicker(10)  ' delay before rading back things for the user to see if they got written
        btn_Write_modelString.Enabled = False
        txt_DevModelString.Text = DevModelString
    End Sub

    Private Sub btn_Write_tagString_Click(sender As Object, e As EventArgs) Handles btn_Write_tagString.Click
        v1 = txt_DevTagString.Text
        Write_tagString()
        WaitTicker(10)  ' delay before rading back things for the user to see if they got written
        btn_Write_tagString.Enabled = False
        txt_DevTagString.Text = DevTagString
    End Sub

End Class
