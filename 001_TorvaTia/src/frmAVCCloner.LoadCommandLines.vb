' Builds, when the form loads, the set of configuration command lines needed to clone a
' controller, taking every value from the text boxes of frmAVCViewer. The load handler first works
' out a mode from the viewer's mode text. It shows that mode in lblMode and calls initFHMode or
' initStptMode. It then assembles one "key=value,value,..." string per setting group into
' class-level variables, and finally puts all of them at the front of outputList. The handler
' needs frmAVCViewer to already hold the values, and reads isCreatingCloneFile, avMode,
' AVC6_FhDisplayMode and outputList as shared state.
Partial Public Class frmAVCCloner
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the form's Load event fires. The mode label and mode init routine are handled
    ''' before the command strings are built, and outputList is filled only at the end, after every
    ''' string variable has its value.
    ''' </summary>
    Private Sub frmAVCCloner_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' When isCreatingCloneFile is True, avMode is not reread from the viewer and keeps
        ' whatever value it already had; if that is Nothing, the Else branch below hides the mode
        ' labels.
        If Not isCreatingCloneFile Then
            ' Val reads the leading number of the text and returns 0 when none is found. So "4"
            ' gives 4 (fume hood), "2.5" gives 2.5 (setpoint), and blank or "abc" gives 0, which
            ' also counts as setpoint.
            avMode = Val(frmAVCViewer.tbAVC6_avSet1_Mode.Text)

        End If
        ' Values of 3 and above select fume-hood mode; the Nothing test comes first with AndAlso
        ' so a missing mode is never compared.
        If (Not avMode Is Nothing) AndAlso (avMode >= 3) Then
            lblMode.Text = "Fume Hood"
            initFHMode()
        ElseIf (Not avMode Is Nothing) AndAlso (avMode < 3) Then
            lblMode.Text = "Setpoint"
            initStptMode()
        Else
            ' Reached only when avMode is Nothing: both the mode value and its caption are hidden,
            ' and neither init routine runs.
            lblMode.Visible = False
            lblModeLabel.Visible = False

        End If

        ' Each assignment below is one command line: a fixed key, then the viewer's text box
        ' contents joined by commas in a fixed order, copied as typed with no trimming, quoting or
        ' validation. All of them are built whatever mode was chosen above.
        With frmAVCViewer
            ' Combines transmitter version, compile date and display version. Text boxes holding
            ' A, B and C give "version= A,B,C", keeping the space after the equals sign as
            ' written.
            versionOut = "version= " + .tbAVC6_TransmitterVersion.Text + "," + .tbAVC6_CompileDate.Text + "," + .tbAVC6_DisplayVersion.Text
            ' Digital input lines use index 0 and 1, matching the diCfg0 and diCfg1 text boxes.
            ' The fields are active-to-inactive delay, inactive-to-active delay, enable, then the
            ' LCD message.
            di0cfgOut = "diCfg=0," + .tbAVC6_diCfg0ActiveInactiveDelay.Text + "," + .tbAVC6_diCfg0InactiveActiveDelay.Text + "," + .tbAVC6_diCfg0Enable.Text + "," + .tbAVC6_diCfg0LcdMessage.Text
            di1cfgOut = "diCfg=1," + .tbAVC6_diCfg1ActiveInactiveDelay.Text + "," + .tbAVC6_diCfg1InactiveActiveDelay.Text + "," + .tbAVC6_diCfg1Enable.Text + "," + .tbAVC6_diCfg1LcdMessage.Text
            actLimitOut = "actLimit=" + .tbAVC6_actLimit_lo.Text + "," + .tbAVC6_actLimit_hi.Text + "," + .tbAVC6_actLimit_ActuatorDeviationFaultPercent.Text + "," + .tbAVC6_actLimit_ActuatorFaultInDelay.Text
            ' Each analog input scale line carries 17 values after its index: full scale, Vref,
            ' two primary calibration points as x,y pairs, type with four type parameters, two
            ' secondary calibration points, then min and max input.
            aiScale1Out = "aiScale=1," + .tbAVC6_aiScale1_FullScaleInput.Text + "," + .tbAVC6_aiScale1_Vref.Text + "," + .tbAVC6_aiScale1_PrimaryCal1x.Text + "," + .tbAVC6_aiScale1_PrimaryCal1y.Text + "," + .tbAVC6_aiScale1_PrimaryCal2x.Text + "," + .tbAVC6_aiScale1_PrimaryCal2y.Text + "," + .tbAVC6_aiScale1_Type.Text + "," + .tbAVC6_aiScale1_TypeP1.Text + "," + .tbAVC6_aiScale1_TypeP2.Text + "," + .tbAVC6_aiScale1_TypeP3.Text + "," + .tbAVC6_aiScale1_TypeP4.Text + "," + .tbAVC6_aiScale1_SecondaryCal1x.Text + "," + .tbAVC6_aiScale1_SecondaryCal1y.Text + "," + .tbAVC6_aiScale1_SecondaryCal2x.Text + "," + .tbAVC6_aiScale1_SecondaryCal2y.Text + "," + .tbAVC6_aiScale1_MinInput.Text + "," + .tbAVC6_aiScale1_MaxInput.Text
            aiScale2Out = "aiScale=2," + .tbAVC6_aiScale2_FullScaleInput.Text + "," + .tbAVC6_aiScale2_Vref.Text + "," + .tbAVC6_aiScale2_PrimaryCal1x.Text + "," + .tbAVC6_aiScale2_PrimaryCal1y.Text + "," + .tbAVC6_aiScale2_PrimaryCal2x.Text + "," + .tbAVC6_aiScale2_PrimaryCal2y.Text + "," + .tbAVC6_aiScale2_Type.Text + "," + .tbAVC6_aiScale2_TypeP1.Text + "," + .tbAVC6_aiScale2_TypeP2.Text + "," + .tbAVC6_aiScale2_TypeP3.Text + "," + .tbAVC6_aiScale2_TypeP4.Text + "," + .tbAVC6_aiScale2_SecondaryCal1x.Text + "," + .tbAVC6_aiScale2_SecondaryCal1y.Text + "," + .tbAVC6_aiScale2_SecondaryCal2x.Text + "," + .tbAVC6_aiScale2_SecondaryCal2y.Text + "," + .tbAVC6_aiScale2_MinInput.Text + "," + .tbAVC6_aiScale2_MaxInput.Text
            aiScale3Out = "aiScale=3," + .tbAVC6_aiScale3_FullScaleInput.Text + "," + .tbAVC6_aiScale3_Vref.Text + "," + .tbAVC6_aiScale3_PrimaryCal1x.Text + "," + .tbAVC6_aiScale3_PrimaryCal1y.Text + "," + .tbAVC6_aiScale3_PrimaryCal2x.Text + "," + .tbAVC6_aiScale3_PrimaryCal2y.Text + "," + .tbAVC6_aiScale3_Type.Text + "," + .tbAVC6_aiScale3_TypeP1.Text + "," + .tbAVC6_aiScale3_TypeP2.Text + "," + .tbAVC6_aiScale3_TypeP3.Text + "," + .tbAVC6_aiScale3_TypeP4.Text + "," + .tbAVC6_aiScale3_SecondaryCal1x.Text + "," + .tbAVC6_aiScale3_SecondaryCal1y.Text + "," + .tbAVC6_aiScale3_SecondaryCal2x.Text + "," + .tbAVC6_aiScale3_SecondaryCal2y.Text + "," + .tbAVC6_aiScale3_MinInput.Text + "," + .tbAVC6_aiScale3_MaxInput.Text
            aiScale4Out = "aiScale=4," + .tbAVC6_aiScale4_FullScaleInput.Text + "," + .tbAVC6_aiScale4_Vref.Text + "," + .tbAVC6_aiScale4_PrimaryCal1x.Text + "," + .tbAVC6_aiScale4_PrimaryCal1y.Text + "," + .tbAVC6_aiScale4_PrimaryCal2x.Text + "," + .tbAVC6_aiScale4_PrimaryCal2y.Text + "," + .tbAVC6_aiScale4_Type.Text + "," + .tbAVC6_aiScale4_TypeP1.Text + "," + .tbAVC6_aiScale4_TypeP2.Text + "," + .tbAVC6_aiScale4_TypeP3.Text + "," + .tbAVC6_aiScale4_TypeP4.Text + "," + .tbAVC6_aiScale4_SecondaryCal1x.Text + "," + .tbAVC6_aiScale4_SecondaryCal1y.Text + "," + .tbAVC6_aiScale4_SecondaryCal2x.Text + "," + .tbAVC6_aiScale4_SecondaryCal2y.Text + "," + .tbAVC6_aiScale4_MinInput.Text + "," + .tbAVC6_aiScale4_MaxInput.Text
            ' Analog output configs are numbered 1 to 4, unlike the digital input and set-name
            ' lines, which start at 0.
            aoCfg1Out = "aoCfg=1," + .tbAVC6_AoCfg1Units.Text + "," + .tbAVC6_AoCfg1Mode.Text + "," + .tbAVC6_AoCfg1UserSetting.Text
            aoCfg2Out = "aoCfg=2," + .tbAVC6_AoCfg2Units.Text + "," + .tbAVC6_AoCfg2Mode.Text + "," + .tbAVC6_AoCfg2UserSetting.Text
            aoCfg3Out = "aoCfg=3," + .tbAVC6_AoCfg3Units.Text + "," + .tbAVC6_AoCfg3Mode.Text + "," + .tbAVC6_AoCfg3UserSetting.Text
            aoCfg4Out = "aoCfg=4," + .tbAVC6_AoCfg4Units.Text + "," + .tbAVC6_AoCfg4Mode.Text + "," + .tbAVC6_AoCfg4UserSetting.Text
            ' Analog output scale lines hold seven values after the index: full-scale output, two
            ' calibration x,y pairs, then min and max output.
            aoScale1Out = "aoScale=1," + .tbAVC6_aoScale1FullScaleOutput.Text + "," + .tbAVC6_aoScale1Cal1x.Text + "," + .tbAVC6_aoScale1Cal1y.Text + "," + .tbAVC6_aoScale1Cal2x.Text + "," + .tbAVC6_aoScale1Cal2y.Text + "," + .tbAVC6_aoScale1MinOutput.Text + "," + .tbAVC6_aoScale1MaxOutput.Text
            aoScale2Out = "aoScale=2," + .tbAVC6_aoScale2FullScaleOutput.Text + "," + .tbAVC6_aoScale2Cal1x.Text + "," + .tbAVC6_aoScale2Cal1y.Text + "," + .tbAVC6_aoScale2Cal2x.Text + "," + .tbAVC6_aoScale2Cal2y.Text + "," + .tbAVC6_aoScale2MinOutput.Text + "," + .tbAVC6_aoScale2MaxOutput.Text
            aoScale3Out = "aoScale=3," + .tbAVC6_aoScale3FullScaleOutput.Text + "," + .tbAVC6_aoScale3Cal1x.Text + "," + .tbAVC6_aoScale3Cal1y.Text + "," + .tbAVC6_aoScale3Cal2x.Text + "," + .tbAVC6_aoScale3Cal2y.Text + "," + .tbAVC6_aoScale3MinOutput.Text + "," + .tbAVC6_aoScale3MaxOutput.Text
            aoScale4Out = "aoScale=4," + .tbAVC6_aoScale4FullScaleOutput.Text + "," + .tbAVC6_aoScale4Cal1x.Text + "," + .tbAVC6_aoScale4Cal1y.Text + "," + .tbAVC6_aoScale4Cal2x.Text + "," + .tbAVC6_aoScale4Cal2y.Text + "," + .tbAVC6_aoScale4MinOutput.Text + "," + .tbAVC6_aoScale4MaxOutput.Text
            ' All four cavSet values go on a single line in text-box order 1 to 4, not as one line
            ' per set.
            cavSetOut = "cavSet=" + .tbAVC6_cavSet1.Text + "," + .tbAVC6_cavSet2.Text + "," + .tbAVC6_cavSet3.Text + "," + .tbAVC6_cavSet4.Text
            ' Carries a single value with no index.
            cfmBiasSetOut = "cfmBiasSet=" + .tbAVC6_cfmBiasSetValue.Text
            ' The name lines are numbered from 0 while the text boxes are numbered from 1. So
            ' cavSetName=0 carries tbAVC6_cavSetName1, and so on up to cavSetName=3, which carries
            ' tbAVC6_cavSetName4.
            cavSetName0Out = "cavSetName=0," + .tbAVC6_cavSetName1.Text
            cavSetName1Out = "cavSetName=1," + .tbAVC6_cavSetName2.Text
            cavSetName2Out = "cavSetName=2," + .tbAVC6_cavSetName3.Text
            cavSetName3Out = "cavSetName=3," + .tbAVC6_cavSetName4.Text
            ' Each vavCfg index from 0 to 3 produces six lines that share the index and differ in
            ' the sub-key after it: set, cfmalrm, cfmdev, fvalrm, fvdev and sashalrm. The set line
            ' holds setpoint plus min and max volume; each alarm line holds in delay, out delay,
            ' lower limit, upper limit and enable.
            vavCfg0Out1 = "vavCfg= 0,set," + .tbAVC6_vavCfg0Setpoint.Text + "," + .tbAVC6_vavCfg0CfmMinVol.Text + "," + .tbAVC6_vavCfg0CfmMaxVol.Text
            vavCfg0Out2 = "vavCfg= 0,cfmalrm," + .tbAVC6_vavCfg0CfmAlarmInDelay.Text + "," + .tbAVC6_vavCfg0CfmAlarmOutDelay.Text + "," + .tbAVC6_vavCfg0CfmAlarmLowerLimit.Text + "," + .tbAVC6_vavCfg0CfmAlarmUpperLimit.Text + "," + .tbAVC6_vavCfg0CfmAlarmEnable.Text
            vavCfg0Out3 = "vavCfg= 0,cfmdev," + .tbAVC6_vavCfg0CfmDevAlarmInDelay.Text + "," + .tbAVC6_vavCfg0CfmDevAlarmOutDelay.Text + "," + .tbAVC6_vavCfg0CfmDevAlarmLowerLimit.Text + "," + .tbAVC6_vavCfg0CfmDevAlarmUpperLimit.Text + "," + .tbAVC6_vavCfg0CfmDevAlarmEnable.Text
            vavCfg0Out4 = "vavCfg= 0,fvalrm," + .tbAVC6_vavCfg0FvAlarmInDelay.Text + "," + .tbAVC6_vavCfg0FvAlarmOutDelay.Text + "," + .tbAVC6_vavCfg0FvAlarmLowerLimit.Text + "," + .tbAVC6_vavCfg0FvAlarmUpperLimit.Text + "," + .tbAVC6_vavCfg0FvAlarmEnable.Text
            vavCfg0Out5 = "vavCfg= 0,fvdev," + .tbAVC6_vavCfg0FvDevAlarmInDelay.Text + "," + .tbAVC6_vavCfg0FvDevAlarmOutDelay.Text + "," + .tbAVC6_vavCfg0FvDevAlarmLowerLimit.Text + "," + .tbAVC6_vavCfg0FvDevAlarmUpperLimit.Text + "," + .tbAVC6_vavCfg0FvDevAlarmEnable.Text
            ' Sashalrm is the only one of the six with an extra value: the RelayInverted setting,
            ' appended after enable.
            vavCfg0Out6 = "vavCfg= 0,sashalrm," + .tbAVC6_vavCfg0SashPositionAlarmInDelay.Text + "," + .tbAVC6_vavCfg0SashPositionAlarmOutDelay.Text + "," + .tbAVC6_vavCfg0SashPositionAlarmLowerLimit.Text + "," + .tbAVC6_vavCfg0SashPositionAlarmUpperLimit.Text + "," + .tbAVC6_vavCfg0SashPositionAlarmEnable.Text + "," + .tbAVC6_vavCfg0RelayInverted.Text
            ' Index 1 repeats the index 0 layout field for field but reads the vavCfg1 text boxes;
            ' indexes 2 and 3 below follow the same pattern.
            vavCfg1Out1 = "vavCfg= 1,set," + .tbAVC6_vavCfg1Setpoint.Text + "," + .tbAVC6_vavCfg1CfmMinVol.Text + "," + .tbAVC6_vavCfg1CfmMaxVol.Text
            vavCfg1Out2 = "vavCfg= 1,cfmalrm," + .tbAVC6_vavCfg1CfmAlarmInDelay.Text + "," + .tbAVC6_vavCfg1CfmAlarmOutDelay.Text + "," + .tbAVC6_vavCfg1CfmAlarmLowerLimit.Text + "," + .tbAVC6_vavCfg1CfmAlarmUpperLimit.Text + "," + .tbAVC6_vavCfg1CfmAlarmEnable.Text
            vavCfg1Out3 = "vavCfg= 1,cfmdev," + .tbAVC6_vavCfg1CfmDevAlarmInDelay.Text + "," + .tbAVC6_vavCfg1CfmDevAlarmOutDelay.Text + "," + .tbAVC6_vavCfg1CfmDevAlarmLowerLimit.Text + "," + .tbAVC6_vavCfg1CfmDevAlarmUpperLimit.Text + "," + .tbAVC6_vavCfg1CfmDevAlarmEnable.Text
            vavCfg1Out4 = "vavCfg= 1,fvalrm," + .tbAVC6_vavCfg1FvAlarmInDelay.Text + "," + .tbAVC6_vavCfg1FvAlarmOutDelay.Text + "," + .tbAVC6_vavCfg1FvAlarmLowerLimit.Text + "," + .tbAVC6_vavCfg1FvAlarmUpperLimit.Text + "," + .tbAVC6_vavCfg1FvAlarmEnable.Text
            vavCfg1Out5 = "vavCfg= 1,fvdev," + .tbAVC6_vavCfg1FvDevAlarmInDelay.Text + "," + .tbAVC6_vavCfg1FvDevAlarmOutDelay.Text + "," + .tbAVC6_vavCfg1FvDevAlarmLowerLimit.Text + "," + .tbAVC6_vavCfg1FvDevAlarmUpperLimit.Text + "," + .tbAVC6_vavCfg1FvDevAlarmEnable.Text
            vavCfg1Out6 = "vavCfg= 1,sashalrm," + .tbAVC6_vavCfg1SashPositionAlarmInDelay.Text + "," + .tbAVC6_vavCfg1SashPositionAlarmOutDelay.Text + "," + .tbAVC6_vavCfg1SashPositionAlarmLowerLimit.Text + "," + .tbAVC6_vavCfg1SashPositionAlarmUpperLimit.Text + "," + .tbAVC6_vavCfg1SashPositionAlarmEnable.Text + "," + .tbAVC6_vavCfg1RelayInverted.Text
            vavCfg2Out1 = "vavCfg= 2,set," + .tbAVC6_vavCfg2Setpoint.Text + "," + .tbAVC6_vavCfg2CfmMinVol.Text + "," + .tbAVC6_vavCfg2CfmMaxVol.Text
            vavCfg2Out2 = "vavCfg= 2,cfmalrm," + .tbAVC6_vavCfg2CfmAlarmInDelay.Text + "," + .tbAVC6_vavCfg2CfmAlarmOutDelay.Text + "," + .tbAVC6_vavCfg2CfmAlarmLowerLimit.Text + "," + .tbAVC6_vavCfg2CfmAlarmUpperLimit.Text + "," + .tbAVC6_vavCfg2CfmAlarmEnable.Text
            vavCfg2Out3 = "vavCfg= 2,cfmdev," + .tbAVC6_vavCfg2CfmDevAlarmInDelay.Text + "," + .tbAVC6_vavCfg2CfmDevAlarmOutDelay.Text + "," + .tbAVC6_vavCfg2CfmDevAlarmLowerLimit.Text + "," + .tbAVC6_vavCfg2CfmDevAlarmUpperLimit.Text + "," + .tbAVC6_vavCfg2CfmDevAlarmEnable.Text
            vavCfg2Out4 = "vavCfg= 2,fvalrm," + .tbAVC6_vavCfg2FvAlarmInDelay.Text + "," + .tbAVC6_vavCfg2FvAlarmOutDelay.Text + "," + .tbAVC6_vavCfg2FvAlarmLowerLimit.Text + "," + .tbAVC6_vavCfg2FvAlarmUpperLimit.Text + "," + .tbAVC6_vavCfg2FvAlarmEnable.Text
            vavCfg2Out5 = "vavCfg= 2,fvdev," + .tbAVC6_vavCfg2FvDevAlarmInDelay.Text + "," + .tbAVC6_vavCfg2FvDevAlarmOutDelay.Text + "," + .tbAVC6_vavCfg2FvDevAlarmLowerLimit.Text + "," + .tbAVC6_vavCfg2FvDevAlarmUpperLimit.Text + "," + .tbAVC6_vavCfg2FvDevAlarmEnable.Text
            vavCfg2Out6 = "vavCfg= 2,sashalrm," + .tbAVC6_vavCfg2SashPositionAlarmInDelay.Text + "," + .tbAVC6_vavCfg2SashPositionAlarmOutDelay.Text + "," + .tbAVC6_vavCfg2SashPositionAlarmLowerLimit.Text + "," + .tbAVC6_vavCfg2SashPositionAlarmUpperLimit.Text + "," + .tbAVC6_vavCfg2SashPositionAlarmEnable.Text + "," + .tbAVC6_vavCfg2RelayInverted.Text
            vavCfg3Out1 = "vavCfg= 3,set," + .tbAVC6_vavCfg3Setpoint.Text + "," + .tbAVC6_vavCfg3CfmMinVol.Text + "," + .tbAVC6_vavCfg3CfmMaxVol.Text
            vavCfg3Out2 = "vavCfg= 3,cfmalrm," + .tbAVC6_vavCfg3CfmAlarmInDelay.Text + "," + .tbAVC6_vavCfg3CfmAlarmOutDelay.Text + "," + .tbAVC6_vavCfg3CfmAlarmLowerLimit.Text + "," + .tbAVC6_vavCfg3CfmAlarmUpperLimit.Text + "," + .tbAVC6_vavCfg3CfmAlarmEnable.Text
            vavCfg3Out3 = "vavCfg= 3,cfmdev," + .tbAVC6_vavCfg3CfmDevAlarmInDelay.Text + "," + .tbAVC6_vavCfg3CfmDevAlarmOutDelay.Text + "," + .tbAVC6_vavCfg3CfmDevAlarmLowerLimit.Text + "," + .tbAVC6_vavCfg3CfmDevAlarmUpperLimit.Text + "," + .tbAVC6_vavCfg3CfmDevAlarmEnable.Text
            vavCfg3Out4 = "vavCfg= 3,fvalrm," + .tbAVC6_vavCfg3FvAlarmInDelay.Text + "," + .tbAVC6_vavCfg3FvAlarmOutDelay.Text + "," + .tbAVC6_vavCfg3FvAlarmLowerLimit.Text + "," + .tbAVC6_vavCfg3FvAlarmUpperLimit.Text + "," + .tbAVC6_vavCfg3FvAlarmEnable.Text
            vavCfg3Out5 = "vavCfg= 3,fvdev," + .tbAVC6_vavCfg3FvDevAlarmInDelay.Text + "," + .tbAVC6_vavCfg3FvDevAlarmOutDelay.Text + "," + .tbAVC6_vavCfg3FvDevAlarmLowerLimit.Text + "," + .tbAVC6_vavCfg3FvDevAlarmUpperLimit.Text + "," + .tbAVC6_vavCfg3FvDevAlarmEnable.Text
            vavCfg3Out6 = "vavCfg= 3,sashalrm," + .tbAVC6_vavCfg3SashPositionAlarmInDelay.Text + "," + .tbAVC6_vavCfg3SashPositionAlarmOutDelay.Text + "," + .tbAVC6_vavCfg3SashPositionAlarmLowerLimit.Text + "," + .tbAVC6_vavCfg3SashPositionAlarmUpperLimit.Text + "," + .tbAVC6_vavCfg3SashPositionAlarmEnable.Text + "," + .tbAVC6_vavCfg3RelayInverted.Text
            ' The key written out is flSafeSet, whatever the variable and text box are called;
            ' only the key string reaches the output.
            bacNetOutDefaultBACnetStpt = "flSafeSet=" + .tbAVC6_flSafeSet_bacNETDefaultStpt.Text
            ' Holds the value and its text, then the enable flags for Di1 and Di2, then the states
            ' for Di1 and Di2, in that order.
            bacNetOutBACnetFHStpt = "BACnetFHSetpoint=" + .tbAVC6_BACnetFHSetpointValue.Text + "," + .tbAVC6_BACnetFHSetpointText.Text + "," + .tbAVC6_BACnetFHSetpointDi1Enabled.Text + "," + .tbAVC6_BACnetFHSetpointDi2Enabled.Text + "," + .tbAVC6_BACnetFHSetpointDi1State.Text + "," + .tbAVC6_BACnetFHSetpointDi2State.Text
            ' The last value comes from AVC6_FhDisplayMode directly rather than from a viewer text
            ' box, so it must already hold its value when Load runs.
            flUnitsOut = "flUnits=" + .tbAVC6_BacNetVolUnits.Text + "," + .tbAVC6_BacNetVelUnits.Text + "," + .tbAVC6_DisplayVolUnits.Text + "," + .tbAVC6_DisplayVelUnits.Text + "," + AVC6_FhDisplayMode
            ' Out delay comes before in delay here, the reverse of the vavCfg alarm lines. It is
            ' followed by lower and upper thresholds, polarity, enabled and status.
            devAlrmOut = "devAlrm=" + .tbAVC6_devAlrmOutDelay.Text + "," + .tbAVC6_devAlrmInDelay.Text + "," + .tbAVC6_devAlrmLowerThreshold.Text + "," + .tbAVC6_devAlrmUpperThreshold.Text + "," + .tbAVC6_devAlrmPolarity.Text + "," + .tbAVC6_devAlrmEnabled.Text + "," + .tbAVC6_devAlrmStatus.Text
            ' Seven filter values, pairing displayed and Ao filters for Cfm, Fv and FaceOpenArea,
            ' then DisplayedFvSecondFilter last.
            filterOut = "filtc=" + .tbAVC6_DisplayedCfmFilter.Text + "," + .tbAVC6_AoCfmFilter.Text + "," + .tbAVC6_DisplayedFvFilter.Text + "," + .tbAVC6_AOFvFilter.Text + "," + .tbAVC6_DisplayedFaceOpenAreaFilter.Text + "," + .tbAVC6_AoFaceOpenAreaFilter.Text + "," + .tbAVC6_DisplayedFvSecondFilter.Text
            actLimitOut = "actLimit=" + .tbAVC6_actLimit_lo.Text + "," + .tbAVC6_actLimit_hi.Text + "," + .tbAVC6_actLimit_ActuatorDeviationFaultPercent.Text + "," + .tbAVC6_actLimit_ActuatorFaultInDelay.Text
            ' Only the first six dimension text boxes pass through ConvertToLinearDeviceUnits, and
            ' its returned text is what gets joined. Sash mode, open-area adjust, sensor fault
            ' enable, the four raw open limits and VertSashSensors are passed as typed.
            sashDefOut = "sashDef=" + ConvertToLinearDeviceUnits(.tbAVC6_sashDefMaxVertWidthFt.Text) + "," + ConvertToLinearDeviceUnits(.tbAVC6_sashDefMaxVertHeightFt.Text) + "," + ConvertToLinearDeviceUnits(.tbAVC6_sashDefAirFoilSlotHeightFt.Text) + "," + ConvertToLinearDeviceUnits(.tbAVC6_sashDefBypassSlotHeightFt.Text) + "," + ConvertToLinearDeviceUnits(.tbAVC6_sashDefMaxHorzWidthFt.Text) + "," + ConvertToLinearDeviceUnits(.tbAVC6_sashDefMaxHorzHeightFt.Text) + "," + .tbAVC6_sashDefSashMode.Text + "," + .tbAVC6_sashDefFvOpenAreaAdjust.Text + "," + .tbAVC6_sashDefSashSensorFaultEnable.Text + "," + .tbAVC6_sashDefMaxVertOpenRaw.Text + "," + .tbAVC6_sashDefMinVertOpenRaw.Text + "," + .tbAVC6_sashDefMaxHorzOpenRaw.Text + "," + .tbAVC6_sashDefMinHorzOpenRaw.Text + "," + .tbAVC6_sashDefVertSashSensors.Text
            ' Four purge values in the order HowPurge, PurgeAct, PurgeCfm, PurgeActive.
            purgeOut = "purgeCfg=" + .tbAVC6_purgeCfgHowPurge.Text + "," + .tbAVC6_purgeCfgPurgeAct.Text + "," + .tbAVC6_purgeCfgPurgeCfm.Text + "," + .tbAVC6_purgeCfgPurgeActive.Text
            ' Last line of the output. Its six values run from the set value through the
            ' min-volume high-Fv deviation percent and timeout, the re-beep interval and expiry
            ' minutes, to the sash-closed LED colour.
            doSet = "doSet=" + .tbAVC6_doSetValue.Text + "," + .tbAVC6_doSetMinVolHighFvDevPercent.Text + "," + .tbAVC6_doSetMinVolHighFvTimeout.Text + "," + .tbAVC6_doSetReBeepIntervalMins.Text + "," + .tbAVC6_doSetReBeepExpMins.Text + "," + .tbAVC6_doSetSashClosedLedColor.Text

        End With

        ' Inserting at index 0 places these 54 lines, in this array order, ahead of anything
        ' outputList already holds. The array order differs from the build order above:
        ' cfmBiasSetOut follows the four cavSetName lines, and actLimitOut sits after filterOut.
        ' Reordering this array is what changes the line order in the output.
        Call outputList.InsertRange(0, {versionOut, di0cfgOut, di1cfgOut, aiScale1Out, aiScale2Out, aiScale3Out, aiScale4Out, aoCfg1Out, aoCfg2Out, aoCfg3Out, aoCfg4Out, aoScale1Out, aoScale2Out, aoScale3Out, aoScale4Out, cavSetOut, cavSetName0Out, cavSetName1Out, cavSetName2Out, cavSetName3Out, cfmBiasSetOut, vavCfg0Out1, vavCfg0Out2, vavCfg0Out3, vavCfg0Out4, vavCfg0Out5, vavCfg0Out6, vavCfg1Out1, vavCfg1Out2, vavCfg1Out3, vavCfg1Out4, vavCfg1Out5, vavCfg1Out6, vavCfg2Out1, vavCfg2Out2, vavCfg2Out3, vavCfg2Out4, vavCfg2Out5, vavCfg2Out6, vavCfg3Out1, vavCfg3Out2, vavCfg3Out3, vavCfg3Out4, vavCfg3Out5, vavCfg3Out6, bacNetOutDefaultBACnetStpt, bacNetOutBACnetFHStpt, flUnitsOut, devAlrmOut, filterOut, actLimitOut, sashDefOut, purgeOut, doSet})

    End Sub
End Class
