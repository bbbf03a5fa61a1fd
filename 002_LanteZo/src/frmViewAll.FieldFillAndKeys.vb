' Reads the controller's settings into this form, blanks them again, and tracks which setting
' groups the user has edited. GetAll works through the groups in a fixed order. For each group it
' either runs a named command through CallButtomCommand or calls an Aim request followed by
' WaitTicker, then copies the shared variables those calls leave behind into the matching
' controls. ClearAll blanks the same controls and turns off every write button. The key and
' selection handlers turn a group's write button back on once the user types in or picks a value
' for that group. Filling a control from code raises neither KeyDown nor SelectionChangeCommitted,
' so neither GetAll nor ClearAll enables a button by itself.
Imports System
Imports BLELibrary
Imports NationalInstruments.UI
Imports NationalInstruments.UI.WindowsForms
Imports Microsoft.VisualBasic.Logging
Partial Public Class frmViewAll
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets every control that GetAll fills and disables every write button, the Aim property
    ''' buttons included. After a clear, a button is enabled again only through an edit handler.
    ''' Text boxes get an empty string and combo boxes lose their selection. Nothing is sent to the
    ''' controller here; only the form changes.
    ''' </summary>
    Sub ClearAll()
        ' Ao Configuration
        txt_lfecCut1.Text = ""                      'lfecCut
        txt_lfecCut2.Text = ""                      'lfecCut
        txt_lfecCut3.Text = ""                      'lfecCut
        txt_lfecCut4.Text = ""                      'lfecCut
        txt_lfecCut5.Text = ""                      'lfecCut
        txt_lfecCut6.Text = ""                      'lfecCut

        ' The trailing tags name the command whose values each control shows. GetAll fills the
        ' same controls right after the command of that name, so a control added to one list
        ' belongs in the other as well.
        cmbo_actCh.SelectedItem = Nothing           ' actCh
        txt_AoScale1.Text = ""                      ' aoScale
        txt_AoScale1FullScaleOutput.Text = ""       ' aoScale
        txt_AoScale1Cal1x.Text = ""                 ' aoScale
        txt_AoScale1Cal1y.Text = ""                 ' aoScale
        txt_AoScale1Cal2x.Text = ""                 ' aoScale
        txt_AoScale1Cal2y.Text = ""                 ' aoScale
        txt_AoScale1MinOutput.Text = ""             ' aoScale
        txt_AoScale1MaxOutput.Text = ""             ' aoScale
        txt_FlashCount.Text = ""                    ' flshCnt
        txt_adjCfm0.Text = ""                       'adjCfm
        txt_adjCfm1.Text = ""                       'adjCfm
        cmbo_AoCfg1.SelectedItem = Nothing          ' aoCfg
        cmbo_AoCfg1Mode.SelectedItem = Nothing      ' aoCfg
        ' AoCfg1Units is reset both by Text and by SelectedItem because GetAll fills it through
        ' Text. The text it receives there need not be one of the list items, so clearing only the
        ' selection could leave text behind.
        cmbo_AoCfg1Units.Text = ""                  ' aoCfg
        txt_AoCfg1UserSetting.Text = ""             ' aoCfg
        cmbo_AoCfg1Units.SelectedItem = Nothing     ' aoCfg

        'General Configuration
        cmbo_BACnetSpeed.SelectedItem = Nothing           ' bacBaud
        txt_BACnetDeviceObjectName.Text = ""              ' bacBaud
        txt_BACnetDeviceObjectDescription.Text = ""       ' bacBaud
        txt_BACnetDeviceId.Text = ""                      ' bacDevId
        cmbo_CfmCal0.SelectedItem = Nothing               'cfmCal=0
        txt_CfmCal0Ch1_2LowHz.Text = ""                   'cfmCal=0
        txt_CfmCal0Ch1_2LowCfm.Text = ""                  'cfmCal=0
        txt_CfmCal0Ch1_2HighHz.Text = ""                  'cfmCal=0
        txt_CfmCal0Ch1_2HighCfm.Text = ""                 'cfmCal=0
        cmbo_CfmCal1.SelectedItem = Nothing               'cfmCal=1
        txt_CfmCal1Ch3_4LowHz.Text = ""                   'cfmCal=1
        txt_CfmCal1Ch3_4LowCfm.Text = ""                  'cfmCal=1
        txt_CfmCal1Ch3_4HighHz.Text = ""                  'cfmCal=1
        txt_CfmCal1Ch3_4HighCfm.Text = ""                 'cfmCal=1

        txt_ElecSerialNumber.Text = ""              ' eSn
        txt_DuctArea.Text = ""                      ' fArea
        txt_Hi_LoCutoffRatio1_2.Text = ""           ' fCut
        txt_Hi_LoCutoffRatio3_4.Text = ""           ' fCut
        txt_MinFreq1_2.Text = ""                    ' fCut
        txt_MinFreq3_4.Text = ""                    ' fCut
        txt_CfmFilter.Text = ""                     ' filtc
        txt_AO1Filter.Text = ""                     ' filtc
        cmbo_flUnitsBacnet.SelectedItem = Nothing   ' flUnits
        cmbo_flUnitsDisplay.SelectedItem = Nothing  ' flUnits
        txt_FtuneFilterMax.Text = ""                ' ftune
        txt_FtunefAtFilterMax.Text = ""             ' ftune
        txt_macAddress.Text = ""                    ' macAddr
        txt_lfecOff1.Text = ""                      ' lfecOff
        txt_lfecOff2.Text = ""                      ' lfecOff
        txt_lfecOff3.Text = ""                      ' lfecOff
        txt_lfecOff4.Text = ""                      ' lfecOff
        txt_lfecOn1.Text = ""                       ' lfecOn
        txt_lfecOn2.Text = ""                       ' lfecOn
        txt_lfecOn3.Text = ""                       ' lfecOn
        txt_lfecOn4.Text = ""                       ' lfecOn
        txt_maxCfm1_2.Text = ""                     ' maxCfm
        txt_maxCfm3_4.Text = ""                     ' maxCfm
        txt_maxCfmLocal.Text = ""                   ' maxCfm
        txt_maxCfmSystem.Text = ""                  ' maxCfm
        txt_DevMfrDate.Text = ""                    ' mfrDate
        txt_DevModelString.Text = ""                ' modelString
        txt_DevTagString.Text = ""                  ' tagString

        'Disable Aox disabled fields when clearing values. User must manually enable
        btn_Write_lfecCut.Enabled = False
        ' The actCh, AoCfg1 and BACnetSpeed combos are the three with SelectionChangeCommitted
        ' handlers below, which is how their write buttons come back on in this file. Their
        ' selections are reset here next to the buttons they control.
        cmbo_actCh.SelectedItem = Nothing
        btn_Write_actCh.Enabled = False
        btn_Write_aoScale.Enabled = False
        btn_Write_flshCnt.Enabled = False
        btn_Write_adjCfm.Enabled = False
        cmbo_AoCfg1.SelectedItem = Nothing
        btn_Write_aoCfg.Enabled = False
        btn_Write_aoCfg.Enabled = False
        cmbo_BACnetSpeed.SelectedItem = Nothing
        btn_Write_bacBaud.Enabled = False
        btn_Write_bacBaud.Enabled = False
        btn_Write_BacDevId.Enabled = False
        btn_Write_cfmCal_0.Enabled = False
        btn_Write_cfmCal_1.Enabled = False
        btn_Write_eSn.Enabled = False
        btn_Write_fArea.Enabled = False
        btn_Write_fCut.Enabled = False
        btn_Write_filtc.Enabled = False
        btn_Write_flUnits.Enabled = False
        btn_Write_ftune.Enabled = False
        btn_Write_macAddr.Enabled = False
        btn_Write_lfecOff.Enabled = False
        btn_Write_lfecOn.Enabled = False
        btn_Write_maxCfm.Enabled = False
        btn_Write_mfrDate.Enabled = False
        btn_Write_modelString.Enabled = False
        btn_Write_tagString.Enabled = False


        'Clear Properties
        txtAimAccunetId.Text = ""
        txtAimCpuId.Text = ""
        txtAimCpuType.Text = ""
        txtAimEsn.Text = ""
        txtAimFlDirty.Text = ""
        txtAimFlshCnt.Text = ""
        txtAimHostEsn.Text = ""
        txtAimName.Text = ""
        txtAimNodeMap1.Text = ""
        txtAimNodeMap2.Text = ""
        txtAimNodeMap3.Text = ""
        txtAimNodeMap4.Text = ""
        txtAimProbeV1.Text = ""
        txtAimProbeV2.Text = ""
        txtAimProbeV3.Text = ""
        txtAimSum1.Text = ""
        txtAimSum2.Text = ""
        txtAimVarOut.Text = ""
        txtAimVersion.Text = ""
        cmboAimTotalizerMode.SelectedItem = Nothing
        txtAimTotalizerMode1.Text = ""
        txtAimTotalizerMode2.Text = ""
        ' The Aim write buttons are turned off with the rest. No key or selection handler in this
        ' file enables them again.
        btnWriteAimAccunetId.Enabled = False
        btnWriteAimEsn.Enabled = False
        btnWriteAimFlshCnt.Enabled = False
        btnWriteAimHostEsn.Enabled = False
        btnWriteAimName.Enabled = False
        btnWriteAimTotalizer.Enabled = False

    End Sub

    ''' <summary>
    ''' Reads every setting group from the controller and shows it, following the same order in
    ''' which ClearAll lists the controls. Each step copies values the moment its request returns,
    ''' so steps must stay paired with the copies that follow them. GetAll leaves write buttons
    ''' alone: a button enabled by an earlier edit stays enabled after a fresh read, and a disabled
    ''' one stays disabled.
    ''' </summary>
    Sub GetAll()

        ' The command buttons on frmCommunications are locked for the whole read so no other
        ' command can be sent mid-sequence. They are unlocked only on the last line and there is
        ' no Try/Finally, so an exception from any step leaves the group locked.
        frmCommunications.gbCommandButtons.Enabled = False


        'Ao Configuration
        CallButtomCommand("lfecCut")
        txt_lfecCut1.Text = LFECCutDisable1_2
        txt_lfecCut2.Text = LFECCutEnable1_2
        txt_lfecCut3.Text = LFECCutDisable3_4
        txt_lfecCut4.Text = LFECCutEnable3_4
        txt_lfecCut5.Text = HzToDisableLFEC1SideFlow
        txt_lfecCut6.Text = ValvePercentToDisableLFEC1SideFlow

        CallButtomCommand("actCh")
        cmbo_actCh.Text = ActiveChannels

        CallButtomCommand("aoScale")
        txt_AoScale1.Text = aoScale1
        txt_AoScale1FullScaleOutput.Text = aoScale1FullScaleOutput
        txt_AoScale1Cal1x.Text = aoScale1Cal1x
        txt_AoScale1Cal1y.Text = aoScale1Cal1y
        txt_AoScale1Cal2x.Text = aoScale1Cal2x
        txt_AoScale1Cal2y.Text = aoScale1Cal2y
        txt_AoScale1MinOutput.Text = aoScale1MinOutput
        txt_AoScale1MaxOutput.Text = aoScale1Maxoutput

        CallButtomCommand("flshCnt")
        txt_FlashCount.Text = FlashCount

        CallButtomCommand("adjCfm")
        txt_adjCfm0.Text = adjCfm0
        txt_adjCfm1.Text = adjCfm1

        CallButtomCommand("aoCfg")
        cmbo_AoCfg1.Text = AoCfg1
        cmbo_AoCfg1Mode.Text = AoCfg1Mode
        cmbo_AoCfg1Units.Text = AoCfg1Units
        txt_AoCfg1UserSetting.Text = AoCfg1UserSetting

        'General Configuration
        CallButtomCommand("bacBaud")
        cmbo_BACnetSpeed.Text = BACnetSpeed
        txt_BACnetDeviceObjectName.Text = BACnetDeviceObjectName
        txt_BACnetDeviceObjectDescription.Text = BACnetDeviceObjectDescription

        CallButtomCommand("bacDevId")
        txt_BACnetDeviceId.Text = BACnetDeviceId

        ' cfmCal=0 and cfmCal=1 are separate commands, one for the channel 1_2 pair and one for
        ' 3_4. Each fills its own combo and its own low and high Hz/Cfm boxes.
        CallButtomCommand("cfmCal=0")
        cmbo_CfmCal0.Text = CfmCal0
        txt_CfmCal0Ch1_2LowHz.Text = CfmCal0Ch1_2LowHz
        txt_CfmCal0Ch1_2LowCfm.Text = CfmCal0Ch1_2LowCfm
        txt_CfmCal0Ch1_2HighHz.Text = CfmCal0Ch1_2HighHz
        txt_CfmCal0Ch1_2HighCfm.Text = CfmCal0Ch1_2HighCfm

        CallButtomCommand("cfmCal=1")
        cmbo_CfmCal1.Text = CfmCal1
        txt_CfmCal1Ch3_4LowHz.Text = CfmCal1Ch3_4LowHz
        txt_CfmCal1Ch3_4LowCfm.Text = CfmCal1Ch3_4LowCfm
        txt_CfmCal1Ch3_4HighHz.Text = CfmCal1Ch3_4HighHz
        txt_CfmCal1Ch3_4HighCfm.Text = CfmCal1Ch3_4HighCfm

        CallButtomCommand("eSn")
        txt_ElecSerialNumber.Text = ElecSerialNumber

        CallButtomCommand("fArea")
        txt_DuctArea.Text = DuctArea

        CallButtomCommand("fCut")
        txt_Hi_LoCutoffRatio1_2.Text = Hi_LoCutoffRatio1_2
        txt_Hi_LoCutoffRatio3_4.Text = Hi_LoCutoffRatio3_4
        txt_MinFreq1_2.Text = MinFreq1_2
        txt_MinFreq3_4.Text = MinFreq3_4

        CallButtomCommand("filtc")
        txt_CfmFilter.Text = CfmFilter
        txt_AO1Filter.Text = AO1Filter

        CallButtomCommand("flUnits")
        cmbo_flUnitsBacnet.Text = flUnitsBacnet
        cmbo_flUnitsDisplay.Text = flUnitsDisplay

        CallButtomCommand("ftune")
        txt_FtuneFilterMax.Text = FtuneFilterMax
        txt_FtunefAtFilterMax.Text = FtunefAtFilterMax

        CallButtomCommand("macAddr")
        txt_macAddress.Text = macAddress

        CallButtomCommand("lfecOff")
        txt_lfecOff1.Text = lfecOff1
        txt_lfecOff2.Text = lfecOff2
        txt_lfecOff3.Text = lfecOff3
        txt_lfecOff4.Text = lfecOff4

        CallButtomCommand("lfecOn")
        txt_lfecOn1.Text = lfecOn1
        txt_lfecOn2.Text = lfecOn2
        txt_lfecOn3.Text = lfecOn3
        txt_lfecOn4.Text = lfecOn4

        CallButtomCommand("maxCfm")
        txt_maxCfm1_2.Text = maxCfm1_2
        txt_maxCfm3_4.Text = maxCfm3_4
        txt_maxCfmLocal.Text = maxCfmLocal
        txt_maxCfmSystem.Text = maxCfmSystem

        CallButtomCommand("mfrDate")
        ' The manufacture date is the only value converted before display. DevMfrDate goes through
        ' UnixTimestampToDateTime and the box shows the result, while every other field shows its
        ' value as read.
        txt_DevMfrDate.Text = UnixTimestampToDateTime(DevMfrDate)

        CallButtomCommand("modelString")
        txt_DevModelString.Text = DevModelString

        CallButtomCommand("tagString")
        txt_DevTagString.Text = DevTagString

        ' Added Insight 7 Properties
        AimAccunetId()
        WaitTicker(10)
        txtAimAccunetId.Text = AccuNetId

        AimCpuId()
        WaitTicker(10)
        txtAimCpuId.Text = AccuNetCpuId

        AimCpuType()
        WaitTicker(10)
        txtAimCpuType.Text = AccuNetCpuType


        AimEsn()
        WaitTicker(10)
        txtAimEsn.Text = AccuNetEsn

        AimFlDirty()
        WaitTicker(10)
        txtAimFlDirty.Text = AccuNetFlDirty

        AimFlshCnt()
        WaitTicker(10)
        txtAimFlshCnt.Text = AccuNetFlshCnt

        AimHostEsn()
        WaitTicker(10)
        txtAimHostEsn.Text = AccuNetHostEsn

        AimName()
        WaitTicker(10)
        txtAimName.Text = AccuNetName

        ' A single AimNodeMap request feeds four boxes and AimSum below feeds two, each behind one
        ' wait.
        AimNodeMap()
        WaitTicker(10)
        txtAimNodeMap1.Text = AccuNetNodeMap1
        txtAimNodeMap2.Text = AccuNetNodeMap2
        txtAimNodeMap3.Text = AccuNetNodeMap3
        txtAimNodeMap4.Text = AccuNetNodeMap4

        AimSum()
        WaitTicker(10)
        txtAimSum1.Text = AccuNetSum1
        txtAimSum2.Text = AccuNetSum2

        AimVarOut()
        WaitTicker(10)
        txtAimVarOut.Text = AccuNetVarOut

        AimVersion()
        WaitTicker(10)
        txtAimVersion.Text = AccuNetVersion

        ' Reached only when every step above has returned, which unlocks the command group again.
        frmCommunications.gbCommandButtons.Enabled = True

    End Sub

    ''' <summary>
    ''' Only blanks the form. GetAll is not rerun, so the fields stay empty until the next read.
    ''' </summary>
    Private Sub btnClearAll_Click(sender As Object, e As EventArgs) Handles btnClearAll.Click
        ClearAll()
    End Sub

    'Below Could probably be done as a single function but I decided not to get that fancy and instead, spend my time at the beach
    'Disable the a field when clearing values and enable it whenever it is updated. 
    'User must manually disable write button after sending updated values to controller
    Private Sub cmbo_actCh_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmbo_actCh.SelectionChangeCommitted
        ' SelectionChangeCommitted fires only for a user's choice, made by mouse or keyboard.
        ' Assigning Text or SelectedItem in code, as GetAll and ClearAll do, leaves the actCh
        ' button as it was.
        btn_Write_actCh.Enabled = True
    End Sub

    ''' <summary>
    ''' Only the AoCfg1 combo enables btn_Write_aoCfg here. The Mode and Units combos and the
    ''' UserSetting box, which the same aoCfg command fills, have no handler in this file.
    ''' </summary>
    Private Sub cmbo_AoCfg1_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmbo_AoCfg1.SelectionChangeCommitted
        btn_Write_aoCfg.Enabled = True
    End Sub

    ''' <summary>
    ''' Any key except Tab marks the tag string as edited, even one that changes nothing: pressing
    ''' Left Arrow or Shift in the box enables btn_Write_tagString. Tab is left out so that moving
    ''' focus through the form does not count as an edit. Text pasted with the mouse raises no
    ''' KeyDown and leaves the button off.
    ''' </summary>
    Private Sub txt_DevTagString_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_DevTagString.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_tagString.Enabled = True
        End If
    End Sub

    Private Sub txt_DevModelString_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_DevModelString.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_modelString.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The box shows the date after UnixTimestampToDateTime, not the raw value read, so an edit
    ''' here is made on that converted text.
    ''' </summary>
    Private Sub txt_DevMfrDate_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_DevMfrDate.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_mfrDate.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' This is the controller's flash count box. The Aim flash count has its own box and
    ''' btnWriteAimFlshCnt, which this handler does not touch.
    ''' </summary>
    Private Sub txt_FlashCount_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_FlashCount.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_flshCnt.Enabled = True
        End If
    End Sub

    Private Sub txt_DuctArea_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_DuctArea.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_fArea.Enabled = True
        End If
    End Sub

    Private Sub txt_ElecSerialNumber_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_ElecSerialNumber.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_eSn.Enabled = True
        End If
    End Sub

    Private Sub txt_BACnetDeviceId_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_BACnetDeviceId.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_BacDevId.Enabled = True
        End If
    End Sub

    Private Sub txt_macAddress_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_macAddress.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_macAddr.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' adjCfm0 and adjCfm1 share btn_Write_adjCfm, so a key in either box enables it; the adjCfm1
    ''' handler sits further down.
    ''' </summary>
    Private Sub txt_adjCfm0_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_adjCfm0.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_adjCfm.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' All eight aoScale boxes share btn_Write_aoScale. Each has its own handler below doing the
    ''' same thing, so editing any one of them arms the whole group.
    ''' </summary>
    Private Sub txt_AoScale1_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_AoScale1.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_aoScale.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' This method has no Handles clause, so it runs only if attached with AddHandler. The four
    ''' cfmCal=0 boxes each have a bound handler below that enables the same button.
    ''' </summary>
    Private Sub txt_CfmCal0_KeyDown(sender As Object, e As KeyEventArgs)
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_cfmCal_0.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Also has no Handles clause. The cfmCal=1 boxes are bound to their own handlers further down.
    ''' </summary>
    Private Sub txt_CfmCal1_KeyDown(sender As Object, e As KeyEventArgs)
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_cfmCal_1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The fCut group has four boxes (two cutoff ratios and two minimum frequencies), and a key in
    ''' any of them enables btn_Write_fCut.
    ''' </summary>
    Private Sub txt_Hi_LoCutoffRatio1_2_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_Hi_LoCutoffRatio1_2.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_fCut.Enabled = True
        End If
    End Sub

    Private Sub txt_CfmFilter_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_CfmFilter.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_filtc.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Has no Handles clause, like txt_flUnitsDisplay_KeyDown below. The flUnits controls are combo
    ''' boxes cleared by SelectedItem, and no handler in this file is bound to them.
    ''' </summary>
    Private Sub txt_flUnitsBacnet_KeyDown(sender As Object, e As KeyEventArgs)
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_flUnits.Enabled = True
        End If
    End Sub

    Private Sub txt_FtuneFilterMax_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_FtuneFilterMax.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_ftune.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Of the six lfecCut boxes, only txt_lfecCut1 is bound to a handler here. Likewise, the
    ''' lfecOff, lfecOn and maxCfm handlers below are each bound to the first box of their group.
    ''' </summary>
    Private Sub txt_lfecCut1_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_lfecCut1.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_lfecCut.Enabled = True
        End If
    End Sub

    Private Sub txt_lfecOff1_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_lfecOff1.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_lfecOff.Enabled = True
        End If
    End Sub

    Private Sub txt_lfecOn1_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_lfecOn1.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_lfecOn.Enabled = True
        End If
    End Sub

    Private Sub txt_maxCfm1_2_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_maxCfm1_2.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_maxCfm.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' A committed speed choice enables btn_Write_bacBaud. The device object name and description
    ''' boxes, which the same bacBaud command fills, have no handler here.
    ''' </summary>
    Private Sub cmbo_BACnetSpeed_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmbo_BACnetSpeed.SelectionChangeCommitted
        btn_Write_bacBaud.Enabled = True
    End Sub

    ''' <summary>
    ''' Second adjCfm box, enabling the same shared button as txt_adjCfm0.
    ''' </summary>
    Private Sub txt_adjCfm1_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_adjCfm1.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_adjCfm.Enabled = True
        End If
    End Sub

    Private Sub txt_AoScale1FullScaleOutput_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_AoScale1FullScaleOutput.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_aoScale.Enabled = True
        End If
    End Sub

    Private Sub txt_AoScale1Cal1x_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_AoScale1Cal1x.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_aoScale.Enabled = True
        End If
    End Sub

    Private Sub txt_AoScale1Cal1y_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_AoScale1Cal1y.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_aoScale.Enabled = True
        End If
    End Sub

    Private Sub txt_AoScale1Cal2x_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_AoScale1Cal2x.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_aoScale.Enabled = True
        End If
    End Sub

    Private Sub txt_AoScale1Cal2y_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_AoScale1Cal2y.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_aoScale.Enabled = True
        End If
    End Sub

    Private Sub txt_AoScale1MinOutput_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_AoScale1MinOutput.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_aoScale.Enabled = True
        End If
    End Sub

    Private Sub txt_AoScale1MaxOutput_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_AoScale1MaxOutput.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_aoScale.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The four cfmCal=0 boxes for channels 1_2 all enable btn_Write_cfmCal_0, and the four
    ''' cfmCal=1 boxes for 3_4 enable btn_Write_cfmCal_1, keeping the two calibration sets apart.
    ''' </summary>
    Private Sub txt_CfmCal0Ch1_2LowHz_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_CfmCal0Ch1_2LowHz.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_cfmCal_0.Enabled = True
        End If
    End Sub

    Private Sub txt_CfmCal0Ch1_2LowCfm_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_CfmCal0Ch1_2LowCfm.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_cfmCal_0.Enabled = True
        End If
    End Sub

    Private Sub txt_CfmCal0Ch1_2HighHz_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_CfmCal0Ch1_2HighHz.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_cfmCal_0.Enabled = True
        End If
    End Sub

    Private Sub txt_CfmCal0Ch1_2HighCfm_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_CfmCal0Ch1_2HighCfm.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_cfmCal_0.Enabled = True
        End If
    End Sub

    Private Sub txt_CfmCal1Ch3_4LowHz_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_CfmCal1Ch3_4LowHz.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_cfmCal_1.Enabled = True
        End If
    End Sub

    Private Sub txt_CfmCal1Ch3_4LowHz_TextChanged(sender As Object, e As EventArgs) Handles txt_CfmCal1Ch3_4LowHz.TextChanged
    End Sub

    Private Sub txt_CfmCal1Ch3_4LowCfm_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_CfmCal1Ch3_4LowCfm.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_cfmCal_1.Enabled = True
        End If
    End Sub

    Private Sub txt_CfmCal1Ch3_4HighHz_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_CfmCal1Ch3_4HighHz.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_cfmCal_1.Enabled = True
        End If
    End Sub

    Private Sub txt_CfmCal1Ch3_4HighCfm_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_CfmCal1Ch3_4HighCfm.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_cfmCal_1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Remaining fCut boxes; a key in any of them enables the one fCut button, like the 1_2 ratio
    ''' box above.
    ''' </summary>
    Private Sub txt_Hi_LoCutoffRatio3_4_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_Hi_LoCutoffRatio3_4.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_fCut.Enabled = True
        End If
    End Sub

    Private Sub txt_MinFreq1_2_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_MinFreq1_2.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_fCut.Enabled = True
        End If
    End Sub

    Private Sub txt_MinFreq3_4_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_MinFreq3_4.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_fCut.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Second filtc box; together with txt_CfmFilter it enables btn_Write_filtc.
    ''' </summary>
    Private Sub txt_AO1Filter_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_AO1Filter.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_filtc.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Has no Handles clause, the same as txt_flUnitsBacnet_KeyDown.
    ''' </summary>
    Private Sub txt_flUnitsDisplay_KeyDown(sender As Object, e As KeyEventArgs)
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_flUnits.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Second ftune box; a key here or in txt_FtuneFilterMax enables the single btn_Write_ftune.
    ''' </summary>
    Private Sub txt_FtunefAtFilterMax_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_FtunefAtFilterMax.KeyDown
        If Not e.KeyCode = Keys.Tab Then
            btn_Write_ftune.Enabled = True
        End If
    End Sub

End Class
