Option Strict Off
Option Explicit On


''' <summary>
''' Controller (AVC) state shared by all forms: one process-wide copy of every value last read
''' from or written to the controller, held as the text of the reply field.
''' </summary>
Module Mod1_AVCPublicVars
    ''' <summary>
    ''' Each controller field holds reply text exactly as received, not a parsed number. Until first
    ''' set it is Nothing. Because Option Strict is Off, code elsewhere can use one as a number
    ''' through implicit conversion. That conversion follows the current culture's number format, so
    ''' a reply such as "12.5" is read with the local decimal separator.
    ''' </summary>
    Public AVC5_actLimit_lo As String
    Public AVC5_actLimit_hi As String
    Public AVC5_actLimit_ActuatorDeviationFaultPercent As String
    Public AVC5_actLimit_ActuatorFaultInDelay As String
    ''' <summary>
    ''' The override pair is kept as two separate texts, the enable flag and the position. Code that
    ''' applies an override has to set both for the stored state to describe it fully.
    ''' </summary>
    Public AVC5_actOvr_Enabled As String
    Public AVC5_actOvr_Position As String
    ''' <summary>
    ''' Analog inputs 1 to 4 each get a block of seventeen fields in the same order: full scale,
    ''' Vref, two primary calibration points, type with four type parameters, two secondary
    ''' calibration points, then min and max input. Code that walks the inputs by number must keep
    ''' the four blocks in step.
    ''' </summary>
    Public AVC5_aiScale1_FullScaleInput As String
    Public AVC5_aiScale1_Vref As String
    Public AVC5_aiScale1_PrimaryCal1x As String
    Public AVC5_aiScale1_PrimaryCal1y As String
    Public AVC5_aiScale1_PrimaryCal2x As String
    Public AVC5_aiScale1_PrimaryCal2y As String
    Public AVC5_aiScale1_Type As String
    Public AVC5_aiScale1_TypeP1 As String
    Public AVC5_aiScale1_TypeP2 As String
    Public AVC5_aiScale1_TypeP3 As String
    Public AVC5_aiScale1_TypeP4 As String
    Public AVC5_aiScale1_SecondaryCal1x As String
    Public AVC5_aiScale1_SecondaryCal1y As String
    Public AVC5_aiScale1_SecondaryCal2x As String
    Public AVC5_aiScale1_SecondaryCal2y As String
    Public AVC5_aiScale1_MinInput As String
    Public AVC5_aiScale1_MaxInput As String
    ''' <summary>
    ''' Input 2 repeats input 1's seventeen-field layout field for field, as do inputs 3 and 4
    ''' below.
    ''' </summary>
    Public AVC5_aiScale2_FullScaleInput As String
    Public AVC5_aiScale2_Vref As String
    Public AVC5_aiScale2_PrimaryCal1x As String
    Public AVC5_aiScale2_PrimaryCal1y As String
    Public AVC5_aiScale2_PrimaryCal2x As String
    Public AVC5_aiScale2_PrimaryCal2y As String
    Public AVC5_aiScale2_Type As String
    Public AVC5_aiScale2_TypeP1 As String
    Public AVC5_aiScale2_TypeP2 As String
    Public AVC5_aiScale2_TypeP3 As String
    Public AVC5_aiScale2_TypeP4 As String
    Public AVC5_aiScale2_SecondaryCal1x As String
    Public AVC5_aiScale2_SecondaryCal1y As String
    Public AVC5_aiScale2_SecondaryCal2x As String
    Public AVC5_aiScale2_SecondaryCal2y As String
    Public AVC5_aiScale2_MinInput As String
    Public AVC5_aiScale2_MaxInput As String
    Public AVC5_aiScale3_FullScaleInput As String
    Public AVC5_aiScale3_Vref As String
    Public AVC5_aiScale3_PrimaryCal1x As String
    Public AVC5_aiScale3_PrimaryCal1y As String
    Public AVC5_aiScale3_PrimaryCal2x As String
    Public AVC5_aiScale3_PrimaryCal2y As String
    Public AVC5_aiScale3_Type As String
    Public AVC5_aiScale3_TypeP1 As String
    Public AVC5_aiScale3_TypeP2 As String
    Public AVC5_aiScale3_TypeP3 As String
    Public AVC5_aiScale3_TypeP4 As String
    Public AVC5_aiScale3_SecondaryCal1x As String
    Public AVC5_aiScale3_SecondaryCal1y As String
    Public AVC5_aiScale3_SecondaryCal2x As String
    Public AVC5_aiScale3_SecondaryCal2y As String
    Public AVC5_aiScale3_MinInput As String
    Public AVC5_aiScale3_MaxInput As String
    Public AVC5_aiScale4_FullScaleInput As String
    Public AVC5_aiScale4_Vref As String
    Public AVC5_aiScale4_PrimaryCal1x As String
    Public AVC5_aiScale4_PrimaryCal1y As String
    Public AVC5_aiScale4_PrimaryCal2x As String
    Public AVC5_aiScale4_PrimaryCal2y As String
    Public AVC5_aiScale4_Type As String
    Public AVC5_aiScale4_TypeP1 As String
    Public AVC5_aiScale4_TypeP2 As String
    Public AVC5_aiScale4_TypeP3 As String
    Public AVC5_aiScale4_TypeP4 As String
    Public AVC5_aiScale4_SecondaryCal1x As String
    Public AVC5_aiScale4_SecondaryCal1y As String
    Public AVC5_aiScale4_SecondaryCal2x As String
    Public AVC5_aiScale4_SecondaryCal2y As String
    Public AVC5_aiScale4_MinInput As String
    Public AVC5_aiScale4_MaxInput As String
    ''' <summary>
    ''' Analog outputs 1 to 4 each have four configuration texts: the base value, units, mode and
    ''' user setting.
    ''' </summary>
    Public AVC5_AoCfg1 As String
    Public AVC5_AoCfg1Units As String
    Public AVC5_AoCfg1Mode As String
    Public AVC5_AoCfg1UserSetting As String
    Public AVC5_AoCfg2 As String
    Public AVC5_AoCfg2Units As String
    Public AVC5_AoCfg2Mode As String
    Public AVC5_AoCfg2UserSetting As String
    Public AVC5_AoCfg3 As String
    Public AVC5_AoCfg3Units As String
    Public AVC5_AoCfg3Mode As String
    Public AVC5_AoCfg3UserSetting As String
    Public AVC5_AoCfg4 As String
    Public AVC5_AoCfg4Units As String
    Public AVC5_AoCfg4Mode As String
    Public AVC5_AoCfg4UserSetting As String
    ''' <summary>
    ''' The scaling for each of the four analog outputs takes eight fields: the scale value, full
    ''' scale output, two calibration points as x and y, then min and max output. VB names are not
    ''' case sensitive, so Maxoutput and MaxOutput refer to the same member.
    ''' </summary>
    Public AVC5_aoScale1 As String
    Public AVC5_aoScale1FullScaleOutput As String
    Public AVC5_aoScale1Cal1x As String
    Public AVC5_aoScale1Cal1y As String
    Public AVC5_aoScale1Cal2x As String
    Public AVC5_aoScale1Cal2y As String
    Public AVC5_aoScale1MinOutput As String
    Public AVC5_aoScale1Maxoutput As String
    Public AVC5_aoScale2 As String
    Public AVC5_aoScale2FullScaleOutput As String
    Public AVC5_aoScale2Cal1x As String
    Public AVC5_aoScale2Cal1y As String
    Public AVC5_aoScale2Cal2x As String
    Public AVC5_aoScale2Cal2y As String
    Public AVC5_aoScale2MinOutput As String
    Public AVC5_aoScale2Maxoutput As String
    Public AVC5_aoScale3 As String
    Public AVC5_aoScale3FullScaleOutput As String
    Public AVC5_aoScale3Cal1x As String
    Public AVC5_aoScale3Cal1y As String
    Public AVC5_aoScale3Cal2x As String
    Public AVC5_aoScale3Cal2y As String
    Public AVC5_aoScale3MinOutput As String
    Public AVC5_aoScale3Maxoutput As String
    Public AVC5_aoScale4 As String
    Public AVC5_aoScale4FullScaleOutput As String
    Public AVC5_aoScale4Cal1x As String
    Public AVC5_aoScale4Cal1y As String
    Public AVC5_aoScale4Cal2x As String
    Public AVC5_aoScale4Cal2y As String
    Public AVC5_aoScale4MinOutput As String
    Public AVC5_aoScale4Maxoutput As String
    ''' <summary>
    ''' Each of the three avSet groups keeps a single field, whatever its suffix says.
    ''' </summary>
    Public AVC5_avSet1_Mode As String
    Public AVC5_avSet2_oosMinSashPercent As String
    Public AVC5_avSet3_oosVolCtrlStpt As String
    Public AVC5_BACnetFHSetpointValue As String
    Public AVC5_BACnetFHSetpointText As String
    Public AVC5_BACnetFHSetpointDi1Enabled As String
    Public AVC5_BACnetFHSetpointDi2Enabled As String
    Public AVC5_BACnetFHSetpointDi1State As String
    Public AVC5_BACnetFHSetpointDi2State As String
    ''' <summary>
    ''' Four cavSet values are declared here, but only names 1 to 3 sit beside them. The fourth
    ''' name, AVC5_cavSetName4, is declared further down with the poll values.
    ''' </summary>
    Public AVC5_cavSet1 As String
    Public AVC5_cavSet2 As String
    Public AVC5_cavSet3 As String
    Public AVC5_cavSet4 As String
    Public AVC5_cavSetName1 As String
    Public AVC5_cavSetName2 As String
    Public AVC5_cavSetName3 As String
    ''' <summary>
    ''' The cfm alarm and the dev alarm below it use the same seven-field shape: out and in delays,
    ''' lower and upper thresholds, polarity, enabled and status.
    ''' </summary>
    Public AVC5_cfmAlrmOutDelay As String
    Public AVC5_cfmAlrmIndelay As String
    Public AVC5_cfmAlrmLowerthreshold As String
    Public AVC5_cfmAlrmUpperThreshold As String
    Public AVC5_cfmAlrmPolarity As String
    Public AVC5_cfmAlrmEnabled As String
    Public AVC5_cfmAlrmStatus As String
    Public AVC5_cfmBiasSetValue As String
    Public AVC5_devAlrmOutDelay As String
    Public AVC5_devAlrmIndelay As String
    Public AVC5_devAlrmLowerthreshold As String
    Public AVC5_devAlrmUpperThreshold As String
    Public AVC5_devAlrmPolarity As String
    Public AVC5_devAlrmEnabled As String
    Public AVC5_devAlrmStatus As String
    ''' <summary>
    ''' The digital input configurations are numbered from 0, where the analog blocks start at 1.
    ''' Each has two transition delays, an enable and an LCD message text.
    ''' </summary>
    Public AVC5_diCfg0ActiveInactiveDelay As String
    Public AVC5_diCfg0InactiveActiveDelay As String
    Public AVC5_diCfg0Enable As String
    Public AVC5_diCfg0LcdMessage As String
    Public AVC5_diCfg1ActiveInactiveDelay As String
    Public AVC5_diCfg1InactiveActiveDelay As String
    Public AVC5_diCfg1Enable As String
    Public AVC5_diCfg1LcdMessage As String
    ''' <summary>
    ''' KiCal and KpCal share one shape: a low point given as dp and integral, a high point given
    ''' the same way, and a filter.
    ''' </summary>
    Public AVC5_KiCalLowDp As String
    Public AVC5_KiCalLowIntegral As String
    Public AVC5_KiCalHighDp As String
    Public AVC5_KiCalHighIntegral As String
    Public AVC5_KiCalFilter As String
    Public AVC5_KpCalLowDp As String
    Public AVC5_KpCalLowIntegral As String
    Public AVC5_KpCalHighDp As String
    Public AVC5_KpCalHighIntegral As String
    Public AVC5_KpCalFilter As String
    Public AVC5_doSetValue As String
    Public AVC5_doSetMinVolHighFvDevPercent As String
    Public AVC5_doSetMinVolHighFvTimeout As String
    Public AVC5_doSetReBeepIntervalMins As String
    Public AVC5_doSetReBeepExpMins As String
    Public AVC5_doSetSashClosedLedColor As String
    Public AVC5_EnrgConsAlrmState As String
    Public AVC5_EnrgConsAlrmEnabled As String
    Public AVC5_EnrgConsAlrmSensorDigitalInput As String
    Public AVC5_EnrgConsAlrmPresenceDetectedState As String
    Public AVC5_EnrgConsAlrmSashMaxOpenTrigger As String
    Public AVC5_EnrgConsAlrmInDelay As String
    Public AVC5_EnrgConsAlrmOutDelay As String
    Public AVC5_flFactor As String
    ''' <summary>
    ''' These seven filter fields are declared with no As clause. With Option Strict Off each is
    ''' therefore an Object, starts as Nothing, and keeps whatever type is last assigned. Any
    ''' arithmetic on them is late bound at run time.
    ''' </summary>
    Public AVC5_DisplayedCfmFilter
    Public AVC5_AoCfmFilter
    Public AVC5_DisplayedFvFilter
    Public AVC5_AOFvFilter
    Public AVC5_DisplayedFaceOpenAreaFilter
    Public AVC5_AoFaceOpenAreaFilter
    Public AVC5_DisplayedFvSecondFilter
    Public AVC5_flPid_P As String
    Public AVC5_flPid_I As String
    Public AVC5_flPid_D As String
    Public AVC5_flPid_Action As String
    Public AVC5_flPid_DeadBand As String
    Public AVC5_flPid_BacPrioLvl As String
    Public AVC5_flPid_MinFlow As String
    Public AVC5_flSafeSet_bacNETDefaultStpt As String
    Public AVC5_BacNetVolUnits As String
    Public AVC5_BacNetVelUnits As String
    Public AVC5_DisplayVolUnits As String
    Public AVC5_DisplayVelUnits As String
    Public AVC5_FhDisplayMode As String
    Public AVC5_purgeCfgHowPurge As String
    Public AVC5_purgeCfgPurgeAct As String
    Public AVC5_purgeCfgPurgeCfm As String
    Public AVC5_purgeCfgPurgeActive As String
    Public AVC5_sashDefMaxVertWidthFt As String
    Public AVC5_sashDefMaxVertHeightFt As String
    Public AVC5_sashDefAirFoilSlotHeightFt As String
    Public AVC5_sashDefBypassSlotHeightFt As String
    Public AVC5_sashDefMaxHorzWidthFt As String
    Public AVC5_sashDefMaxHorzHeightFt As String
    Public AVC5_sashDefSashMode As String
    Public AVC5_sashDefFvOpenAreaAdjust As String
    Public AVC5_sashDefSashSensorFaultEnable As String
    Public AVC5_sashDefMaxVertOpenRaw As String
    Public AVC5_sashDefMinVertOpenRaw As String
    Public AVC5_sashDefMaxHorzOpenRaw As String
    Public AVC5_sashDefMinHorzOpenRaw As String
    Public AVC5_sashDefVertSashSensors As String
    ''' <summary>
    ''' Volume configurations 0 to 3 each hold twenty-nine fields in one fixed order. The order is
    ''' setpoint, min and max volume, then four five-field alarm groups (cfm, cfm deviation, fv, fv
    ''' deviation, sash position), and finally relay inverted.
    ''' </summary>
    Public AVC5_vavCfg0Setpoint As String
    Public AVC5_vavCfg0CfmMinVol As String
    Public AVC5_vavCfg0CfmMaxVol As String
    Public AVC5_vavCfg0CfmAlarmInDelay As String
    Public AVC5_vavCfg0CfmAlarmOutDelay As String
    Public AVC5_vavCfg0CfmAlarmLowerLimit As String
    Public AVC5_vavCfg0CfmAlarmUpperLimit As String
    Public AVC5_vavCfg0CfmAlarmEnable As String
    Public AVC5_vavCfg0CfmDevAlarmInDelay As String
    Public AVC5_vavCfg0CfmDevAlarmOutDelay As String
    Public AVC5_vavCfg0CfmDevAlarmLowerLimit As String
    Public AVC5_vavCfg0CfmDevAlarmUpperLimit As String
    Public AVC5_vavCfg0CfmDevAlarmEnable As String
    Public AVC5_vavCfg0FvAlarmInDelay As String
    Public AVC5_vavCfg0FvAlarmOutDelay As String
    Public AVC5_vavCfg0FvAlarmLowerLimit As String
    Public AVC5_vavCfg0FvAlarmUpperLimit As String
    Public AVC5_vavCfg0FvAlarmEnable As String
    Public AVC5_vavCfg0FvDevAlarmInDelay As String
    Public AVC5_vavCfg0FvDevAlarmOutDelay As String
    Public AVC5_vavCfg0FvDevAlarmLowerLimit As String
    Public AVC5_vavCfg0FvDevAlarmUpperLimit As String
    Public AVC5_vavCfg0FvDevAlarmEnable As String
    Public AVC5_vavCfg0SashPositionAlarmIndelay As String
    Public AVC5_vavCfg0SashPositionAlarmOutDelay As String
    Public AVC5_vavCfg0SashPositionAlarmLowerLimit As String
    Public AVC5_vavCfg0SashPositionAlarmUpperLimit As String
    ''' <summary>
    ''' The sash position enable is spelled SashPositin in all four blocks, so a search for
    ''' SashPositionAlarm finds only the other four sash fields of each block.
    ''' </summary>
    Public AVC5_vavCfg0SashPositinAlarmEnable As String
    Public AVC5_vavCfg0RelayInverted As String
    Public AVC5_vavCfg1Setpoint As String
    Public AVC5_vavCfg1CfmMinVol As String
    Public AVC5_vavCfg1CfmMaxVol As String
    Public AVC5_vavCfg1CfmAlarmInDelay As String
    Public AVC5_vavCfg1CfmAlarmOutDelay As String
    Public AVC5_vavCfg1CfmAlarmLowerLimit As String
    Public AVC5_vavCfg1CfmAlarmUpperLimit As String
    Public AVC5_vavCfg1CfmAlarmEnable As String
    Public AVC5_vavCfg1CfmDevAlarmInDelay As String
    Public AVC5_vavCfg1CfmDevAlarmOutDelay As String
    Public AVC5_vavCfg1CfmDevAlarmLowerLimit As String
    Public AVC5_vavCfg1CfmDevAlarmUpperLimit As String
    Public AVC5_vavCfg1CfmDevAlarmEnable As String
    Public AVC5_vavCfg1FvAlarmInDelay As String
    Public AVC5_vavCfg1FvAlarmOutDelay As String
    Public AVC5_vavCfg1FvAlarmLowerLimit As String
    Public AVC5_vavCfg1FvAlarmUpperLimit As String
    Public AVC5_vavCfg1FvAlarmEnable As String
    Public AVC5_vavCfg1FvDevAlarmInDelay As String
    Public AVC5_vavCfg1FvDevAlarmOutDelay As String
    Public AVC5_vavCfg1FvDevAlarmLowerLimit As String
    Public AVC5_vavCfg1FvDevAlarmUpperLimit As String
    Public AVC5_vavCfg1FvDevAlarmEnable As String
    Public AVC5_vavCfg1SashPositionAlarmIndelay As String
    Public AVC5_vavCfg1SashPositionAlarmOutDelay As String
    Public AVC5_vavCfg1SashPositionAlarmLowerLimit As String
    Public AVC5_vavCfg1SashPositionAlarmUpperLimit As String
    Public AVC5_vavCfg1SashPositinAlarmEnable As String
    Public AVC5_vavCfg1RelayInverted As String
    Public AVC5_vavCfg2Setpoint As String
    Public AVC5_vavCfg2CfmMinVol As String
    Public AVC5_vavCfg2CfmMaxVol As String
    Public AVC5_vavCfg2CfmAlarmInDelay As String
    Public AVC5_vavCfg2CfmAlarmOutDelay As String
    Public AVC5_vavCfg2CfmAlarmLowerLimit As String
    Public AVC5_vavCfg2CfmAlarmUpperLimit As String
    Public AVC5_vavCfg2CfmAlarmEnable As String
    Public AVC5_vavCfg2CfmDevAlarmInDelay As String
    Public AVC5_vavCfg2CfmDevAlarmOutDelay As String
    Public AVC5_vavCfg2CfmDevAlarmLowerLimit As String
    Public AVC5_vavCfg2CfmDevAlarmUpperLimit As String
    Public AVC5_vavCfg2CfmDevAlarmEnable As String
    Public AVC5_vavCfg2FvAlarmInDelay As String
    Public AVC5_vavCfg2FvAlarmOutDelay As String
    Public AVC5_vavCfg2FvAlarmLowerLimit As String
    Public AVC5_vavCfg2FvAlarmUpperLimit As String
    Public AVC5_vavCfg2FvAlarmEnable As String
    Public AVC5_vavCfg2FvDevAlarmInDelay As String
    Public AVC5_vavCfg2FvDevAlarmOutDelay As String
    Public AVC5_vavCfg2FvDevAlarmLowerLimit As String
    Public AVC5_vavCfg2FvDevAlarmUpperLimit As String
    Public AVC5_vavCfg2FvDevAlarmEnable As String
    Public AVC5_vavCfg2SashPositionAlarmIndelay As String
    Public AVC5_vavCfg2SashPositionAlarmOutDelay As String
    Public AVC5_vavCfg2SashPositionAlarmLowerLimit As String
    Public AVC5_vavCfg2SashPositionAlarmUpperLimit As String
    Public AVC5_vavCfg2SashPositinAlarmEnable As String
    Public AVC5_vavCfg2RelayInverted As String
    Public AVC5_vavCfg3Setpoint As String
    Public AVC5_vavCfg3CfmMinVol As String
    Public AVC5_vavCfg3CfmMaxVol As String
    Public AVC5_vavCfg3CfmAlarmInDelay As String
    Public AVC5_vavCfg3CfmAlarmOutDelay As String
    Public AVC5_vavCfg3CfmAlarmLowerLimit As String
    Public AVC5_vavCfg3CfmAlarmUpperLimit As String
    Public AVC5_vavCfg3CfmAlarmEnable As String
    Public AVC5_vavCfg3CfmDevAlarmInDelay As String
    Public AVC5_vavCfg3CfmDevAlarmOutDelay As String
    Public AVC5_vavCfg3CfmDevAlarmLowerLimit As String
    Public AVC5_vavCfg3CfmDevAlarmUpperLimit As String
    Public AVC5_vavCfg3CfmDevAlarmEnable As String
    Public AVC5_vavCfg3FvAlarmInDelay As String
    Public AVC5_vavCfg3FvAlarmOutDelay As String
    Public AVC5_vavCfg3FvAlarmLowerLimit As String
    Public AVC5_vavCfg3FvAlarmUpperLimit As String
    Public AVC5_vavCfg3FvAlarmEnable As String
    Public AVC5_vavCfg3FvDevAlarmInDelay As String
    Public AVC5_vavCfg3FvDevAlarmOutDelay As String
    Public AVC5_vavCfg3FvDevAlarmLowerLimit As String
    Public AVC5_vavCfg3FvDevAlarmUpperLimit As String
    Public AVC5_vavCfg3FvDevAlarmEnable As String
    Public AVC5_vavCfg3SashPositionAlarmIndelay As String
    Public AVC5_vavCfg3SashPositionAlarmOutDelay As String
    Public AVC5_vavCfg3SashPositionAlarmLowerLimit As String
    Public AVC5_vavCfg3SashPositionAlarmUpperLimit As String
    Public AVC5_vavCfg3SashPositinAlarmEnable As String
    Public AVC5_vavCfg3RelayInverted As String
    Public AVC5_vlvId1 As String
    Public AVC5_vlvId2 As String

    ''' <summary>
    ''' The version and compile-time texts are kept as received. The parsed firmware numbers live in
    ''' the FWVersion integers further down.
    ''' </summary>
    Public AVC5_TransmitterVersion As String
    Public AVC5_TransmitterCompileTime As String
    Public AVC5_DisplayVersion As String

    Public AVC5_flowValue As String
    Public AVC5_diPollValue As String
    Public AVC5_diPollValueFiltered As String
    Public AVC5_setClkValue As String
    ''' <summary>
    ''' The fourth cavSet name is declared here, apart from names 1 to 3 near the cavSet values.
    ''' </summary>
    Public AVC5_cavSetName4 As String

    ''' <summary>
    ''' Each analog output has a poll pair: the polled item and its value.
    ''' </summary>
    Public AVC5_AoPoll1 As String
    Public AVC5_AoPoll1Value As String
    Public AVC5_AoPoll2 As String
    Public AVC5_AoPoll2Value As String
    Public AVC5_AoPoll3 As String
    Public AVC5_AoPoll3Value As String
    Public AVC5_AoPoll4 As String
    Public AVC5_AoPoll4Value As String

    ''' <summary>
    ''' The analog input poll fields drop the underscore after AVC5, so a search for AVC5_ misses
    ''' them. Each input has a raw reading and a scaled reading.
    ''' </summary>
    Public AVC5AiPoll1_Raw As String
    Public AVC5AiPoll1_Scaled As String
    Public AVC5AiPoll2_Raw As String
    Public AVC5AiPoll2_Scaled As String
    Public AVC5AiPoll3_Raw As String
    Public AVC5AiPoll3_Scaled As String
    Public AVC5AiPoll4_Raw As String
    Public AVC5AiPoll4_Scaled As String

    ''' <summary>pidFlow reply fields, in reply order.</summary>
    Public AVC5_pidFflowCfm As String
    ''' <summary>
    ''' AVC5_pidFflowCfm plus the eleven fields from here to SetpointMax make twelve. Code that
    ''' fills them from a split reply relies on this declared order matching the reply order.
    ''' </summary>
    Public AVC5_pidFflowSetpoint As String
    Public AVC5_pidFlowOutput As String
    Public AVC5_pidFlowIntegral As String
    Public AVC5_pidFlowFv As String
    Public AVC5_pidFlowSahaOpenPercent As String
    Public AVC5_pidFlowFv2 As String
    Public AVC5_pidFlowHoodTotalOpenArea As String
    Public AVC5_pidFlowGalarmStatus As String
    Public AVC5_pidFlowSetpointCmd As String
    Public AVC5_pidFlowSetpointMin As String
    Public AVC5_pidFlowSetpointMax As String

    ''' <summary>
    ''' Firmware version parts from the version reply, and FirmwareLevelTest, the four parts as
    ''' three digits each ("009000000014" for v9.0.0.014).
    ''' </summary>
    Public FWVersionMajor As Integer
    ''' <summary>
    ''' The four version parts are Integers and read 0 until a version reply is parsed.
    ''' </summary>
    Public FWVersionMinor As Integer
    Public FWVersionBeta As Integer
    Public FWVersionAlpha As Integer
    Public FirmwareLevelTest As String
    ''' <summary>
    ''' Until set, this holds Date's default value, the first instant of year 1. It compares earlier
    ''' than any real timestamp.
    ''' </summary>
    Public MeasuredDataTimestamp As Date

    ''' <summary>
    ''' Firmware levels, in the FirmwareLevelTest form, that carry the fume hood (FHM) functions:
    ''' every v9 (AVC6000) firmware.
    ''' </summary>
    Public Const AVC5_FirmwareLevelFHMStart As Double = 9000000000.0#
    ''' <summary>
    ''' Read as a number, "009000000014" is 9000000014, which lies inside this start and end.
    ''' "010000000000" is 10000000000, above the end. Any v8 text, such as "008..." , is below the
    ''' start.
    ''' </summary>
    Public Const AVC5_FirmwareLevelFHMEnd As Double = 9999999999.0#

    ''' <summary>While True, forms and timers send no data requests to the controller.</summary>
    Public DisableControllerDataRequests As Boolean
    ''' <summary>
    ''' These flags and counters start at False and 0, so the program begins outside hibernate mode
    ''' with no reboot pending.
    ''' </summary>
    Public AVC_HibernateMode As Boolean
    Public AVC_reboot As Integer
    Public AVC_AlarmsEnabledStatus As Integer
    ''' <summary>ShowUiWindow index for frmAVC_Airflow: 1 opens it without the sensor pair settings.</summary>
    Public AVC_AirflowFormIndex As Integer = 1
    ''' <summary>
    ''' Starts at 0.
    ''' </summary>
    Public TotalWaitSecondsPrior As Integer

    ''' <summary>Display scaling of the stored P and I tuning values, as for flPid P and I.</summary>
    Public Pmult As Double = 100
    ''' <summary>
    ''' Pmult and Imult are ordinary variables, not constants, so any module can change them at run
    ''' time. Every conversion that uses them then shifts together.
    ''' </summary>
    Public Imult As Double = 10000
    ''' <summary>The control deadband is a percent.</summary>
    Public MaxFlowControlDeadband As Double = 100

    ''' <summary>bleConfig1 reply fields.</summary>
    Public BTTagNumber As String
    ''' <summary>
    ''' The bluetooth tag, enabled and configured values are kept as reply text. The two timeouts
    ''' are Integers and start at 0.
    ''' </summary>
    Public bleEnabled As String
    Public bleConfigured As String
    Public bleRequestsTimeout As Integer
    Public resetBluetoothTimeout As Integer

    ''' <summary>
    ''' dataDump collection: while DataDumpInProgress, each received line is appended to
    ''' ddString, ended by Chr(13); saveArr holds the lines split from it.
    ''' </summary>
    Public DataDumpInProgress As Boolean
    ''' <summary>
    ''' Initialising to the empty string lets the first received line be appended right away,
    ''' without a Nothing check.
    ''' </summary>
    Public ddString As String = ""
    ''' <summary>
    ''' Starting as an empty array, not Nothing, means saveArr.Length reads 0 and a For Each loop
    ''' runs zero times before any dump has been split.
    ''' </summary>
    Public saveArr As String() = {}
    ''' <summary>
    ''' Starts at 0.
    ''' </summary>
    Public saveCount As Integer

    ''' <summary>
    ''' Product keys of the maker's test tunnel. No key is issued here: each holds a NUL character
    ''' and a number made new at every start, so no typed or stored key can equal it.
    ''' </summary>
    Public ReadOnly TestTunnelKey As String = vbNullChar & Guid.NewGuid().ToString("N")
    ''' <summary>
    ''' Both keys are fixed once, when the module is first used. The "N" format gives 32 hex digits
    ''' with no hyphens, so each key is 33 characters including the leading NUL. Each field calls
    ''' NewGuid separately, so the two keys differ from each other.
    ''' </summary>
    Public ReadOnly RecTestTunnelKey As String = vbNullChar & Guid.NewGuid().ToString("N")

    ''' <summary>The product number the connected unit reports (AVC5profinfoProductNumber).</summary>
    Public ReadOnly Property ProtoType As String
        Get
            ' Nothing is cached here. Each read of ProtoType looks the command up again by name
            ' and returns its current results, so the value follows whatever the polling table
            ' last stored.
            Return mod1_AVCPolllingTable.getpollCommandByName("AVC5profinfoProductNumber").getResults
        End Get
    End Property

    ''' <summary>Answers of openMessageForm, as frmQuestionBox numbers its buttons.</summary>
    Public Enum PublicMessageResults
        ''' <summary>
        ''' Only these two button numbers have names. A result holding any other number still fits
        ''' the enum type but matches neither member.
        ''' </summary>
        Canceled = 2
        Yes = 3
    End Enum

End Module
