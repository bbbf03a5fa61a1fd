''' <summary>
''' Every list here is a module field built from My.Forms default instances. VB runs all of the
''' module's field initializers together the first time any member is used. Touching even one
''' list therefore creates the default instances of frmAVCConverter, frmAVCViewer,
''' frmGARVIDEXConverter and frmGARVIDEXViewer. If one of those form constructors throws, the module
''' cannot start, and every later use of any member here throws TypeInitializationException. The
''' lists hold the controls of the form instances that existed at that moment. My.Forms keeps
''' default instances per thread and replaces one after its form is disposed, and a replacement
''' instance has its own controls that these lists do not hold.
''' </summary>
Module Control_Lists
#Region "AVC 6 Converter"
    'Put all fields into a collection list based on the NV RAM table in the config tool files
    Friend AVC6ConverterIdentificationList As New List(Of Control) From {
        My.Forms.frmAVCConverter.tbAVC6_TransmitterVersion,
        My.Forms.frmAVCConverter.tbAVC6_CompileDate,
        My.Forms.frmAVCConverter.tbAVC6_DisplayVersion,
        My.Forms.frmAVCConverter.tbAVC6_CpuIdNumber,
        My.Forms.frmAVCConverter.tbAVC6_CpuType,
        My.Forms.frmAVCConverter.tbAVC6_macAddress,
        My.Forms.frmAVCConverter.tbAVC6_cavSetName1,
        My.Forms.frmAVCConverter.tbAVC6_cavSetName2,
        My.Forms.frmAVCConverter.tbAVC6_cavSetName3,
        My.Forms.frmAVCConverter.tbAVC6_cavSetName4,
        My.Forms.frmAVCConverter.tbAVC6_DevTagString,
        My.Forms.frmAVCConverter.tbAVC6_DevModelString,
        My.Forms.frmAVCConverter.cbAVC6_actuatorType,
        My.Forms.frmAVCConverter.tbAVC6_ModelOptions,
        My.Forms.frmAVCConverter.tbAVC6_DevMfrDate,
        My.Forms.frmAVCConverter.tbAVC6_BACnetDeviceId,
        My.Forms.frmAVCConverter.tbAVC6_ElecSerialNumber,
        My.Forms.frmAVCConverter.tbAVC6_ActiveChannels,
        My.Forms.frmAVCConverter.tbAVC6_BTTagNumber,
        My.Forms.frmAVCConverter.tbAVC6_bleEnabled,
        My.Forms.frmAVCConverter.tbAVC6_bleConfigured,
        My.Forms.frmAVCConverter.tbAVC6_bleRequestsTimeout,
        My.Forms.frmAVCConverter.tbAVC6_resetBluetoothTimeout,
        My.Forms.frmAVCConverter.tbAVC6_AccuNetId
    }

    ''' <summary>
    ''' Holds 68 entries in four scale blocks of 17. Each block keeps the same field order:
    ''' FullScaleInput, Vref, four primary calibration points, Type, its four parameters, four
    ''' secondary calibration points, then MinInput and MaxInput. Field k of scale n sits at index
    ''' 17*(n-1)+k, so aiScale3_Vref is at 17*2+1 = 35. Adding or removing one field shifts every
    ''' later index in this list and every later position in a walk over the master list. Any code
    ''' that reads these entries by position has to change with it.
    ''' </summary>
    Friend AVC6ConverterAIList As New List(Of Control) From {
        My.Forms.frmAVCConverter.tbAVC6_aiScale1_FullScaleInput,
        My.Forms.frmAVCConverter.tbAVC6_aiScale1_Vref,
        My.Forms.frmAVCConverter.tbAVC6_aiScale1_PrimaryCal1x,
        My.Forms.frmAVCConverter.tbAVC6_aiScale1_PrimaryCal1y,
        My.Forms.frmAVCConverter.tbAVC6_aiScale1_PrimaryCal2x,
        My.Forms.frmAVCConverter.tbAVC6_aiScale1_PrimaryCal2y,
        My.Forms.frmAVCConverter.tbAVC6_aiScale1_Type,
        My.Forms.frmAVCConverter.tbAVC6_aiScale1_TypeP1,
        My.Forms.frmAVCConverter.tbAVC6_aiScale1_TypeP2,
        My.Forms.frmAVCConverter.tbAVC6_aiScale1_TypeP3,
        My.Forms.frmAVCConverter.tbAVC6_aiScale1_TypeP4,
        My.Forms.frmAVCConverter.tbAVC6_aiScale1_SecondaryCal1x,
        My.Forms.frmAVCConverter.tbAVC6_aiScale1_SecondaryCal1y,
        My.Forms.frmAVCConverter.tbAVC6_aiScale1_SecondaryCal2x,
        My.Forms.frmAVCConverter.tbAVC6_aiScale1_SecondaryCal2y,
        My.Forms.frmAVCConverter.tbAVC6_aiScale1_MinInput,
        My.Forms.frmAVCConverter.tbAVC6_aiScale1_MaxInput,
        My.Forms.frmAVCConverter.tbAVC6_aiScale2_FullScaleInput,
        My.Forms.frmAVCConverter.tbAVC6_aiScale2_Vref,
        My.Forms.frmAVCConverter.tbAVC6_aiScale2_PrimaryCal1x,
        My.Forms.frmAVCConverter.tbAVC6_aiScale2_PrimaryCal1y,
        My.Forms.frmAVCConverter.tbAVC6_aiScale2_PrimaryCal2x,
        My.Forms.frmAVCConverter.tbAVC6_aiScale2_PrimaryCal2y,
        My.Forms.frmAVCConverter.tbAVC6_aiScale2_Type,
        My.Forms.frmAVCConverter.tbAVC6_aiScale2_TypeP1,
        My.Forms.frmAVCConverter.tbAVC6_aiScale2_TypeP2,
        My.Forms.frmAVCConverter.tbAVC6_aiScale2_TypeP3,
        My.Forms.frmAVCConverter.tbAVC6_aiScale2_TypeP4,
        My.Forms.frmAVCConverter.tbAVC6_aiScale2_SecondaryCal1x,
        My.Forms.frmAVCConverter.tbAVC6_aiScale2_SecondaryCal1y,
        My.Forms.frmAVCConverter.tbAVC6_aiScale2_SecondaryCal2x,
        My.Forms.frmAVCConverter.tbAVC6_aiScale2_SecondaryCal2y,
        My.Forms.frmAVCConverter.tbAVC6_aiScale2_MinInput,
        My.Forms.frmAVCConverter.tbAVC6_aiScale2_MaxInput,
        My.Forms.frmAVCConverter.tbAVC6_aiScale3_FullScaleInput,
        My.Forms.frmAVCConverter.tbAVC6_aiScale3_Vref,
        My.Forms.frmAVCConverter.tbAVC6_aiScale3_PrimaryCal1x,
        My.Forms.frmAVCConverter.tbAVC6_aiScale3_PrimaryCal1y,
        My.Forms.frmAVCConverter.tbAVC6_aiScale3_PrimaryCal2x,
        My.Forms.frmAVCConverter.tbAVC6_aiScale3_PrimaryCal2y,
        My.Forms.frmAVCConverter.tbAVC6_aiScale3_Type,
        My.Forms.frmAVCConverter.tbAVC6_aiScale3_TypeP1,
        My.Forms.frmAVCConverter.tbAVC6_aiScale3_TypeP2,
        My.Forms.frmAVCConverter.tbAVC6_aiScale3_TypeP3,
        My.Forms.frmAVCConverter.tbAVC6_aiScale3_TypeP4,
        My.Forms.frmAVCConverter.tbAVC6_aiScale3_SecondaryCal1x,
        My.Forms.frmAVCConverter.tbAVC6_aiScale3_SecondaryCal1y,
        My.Forms.frmAVCConverter.tbAVC6_aiScale3_SecondaryCal2x,
        My.Forms.frmAVCConverter.tbAVC6_aiScale3_SecondaryCal2y,
        My.Forms.frmAVCConverter.tbAVC6_aiScale3_MinInput,
        My.Forms.frmAVCConverter.tbAVC6_aiScale3_MaxInput,
        My.Forms.frmAVCConverter.tbAVC6_aiScale4_FullScaleInput,
        My.Forms.frmAVCConverter.tbAVC6_aiScale4_Vref,
        My.Forms.frmAVCConverter.tbAVC6_aiScale4_PrimaryCal1x,
        My.Forms.frmAVCConverter.tbAVC6_aiScale4_PrimaryCal1y,
        My.Forms.frmAVCConverter.tbAVC6_aiScale4_PrimaryCal2x,
        My.Forms.frmAVCConverter.tbAVC6_aiScale4_PrimaryCal2y,
        My.Forms.frmAVCConverter.tbAVC6_aiScale4_Type,
        My.Forms.frmAVCConverter.tbAVC6_aiScale4_TypeP1,
        My.Forms.frmAVCConverter.tbAVC6_aiScale4_TypeP2,
        My.Forms.frmAVCConverter.tbAVC6_aiScale4_TypeP3,
        My.Forms.frmAVCConverter.tbAVC6_aiScale4_TypeP4,
        My.Forms.frmAVCConverter.tbAVC6_aiScale4_SecondaryCal1x,
        My.Forms.frmAVCConverter.tbAVC6_aiScale4_SecondaryCal1y,
        My.Forms.frmAVCConverter.tbAVC6_aiScale4_SecondaryCal2x,
        My.Forms.frmAVCConverter.tbAVC6_aiScale4_SecondaryCal2y,
        My.Forms.frmAVCConverter.tbAVC6_aiScale4_MinInput,
        My.Forms.frmAVCConverter.tbAVC6_aiScale4_MaxInput
    }

    ''' <summary>
    ''' Holds 48 entries in two runs. The four scale blocks of 8 come first, at indices 0 to 31, and
    ''' the four AoCfg blocks of 4 follow, at 32 to 47. The scale block and config block of the same
    ''' output are not next to each other. Output 2's scale starts at 8, while its AoCfg2 block
    ''' starts at 32 + 4 = 36. Code that works by position needs one offset for scales and a
    ''' separate one for configs, not a single stride per output.
    ''' </summary>
    Friend AVC6ConverterAOList As New List(Of Control) From {
        My.Forms.frmAVCConverter.tbAVC6_aoScale1,
        My.Forms.frmAVCConverter.tbAVC6_aoScale1FullScaleOutput,
        My.Forms.frmAVCConverter.tbAVC6_aoScale1Cal1x,
        My.Forms.frmAVCConverter.tbAVC6_aoScale1Cal1y,
        My.Forms.frmAVCConverter.tbAVC6_aoScale1Cal2x,
        My.Forms.frmAVCConverter.tbAVC6_aoScale1Cal2y,
        My.Forms.frmAVCConverter.tbAVC6_aoScale1MinOutput,
        My.Forms.frmAVCConverter.tbAVC6_aoScale1MaxOutput,
        My.Forms.frmAVCConverter.tbAVC6_aoScale2,
        My.Forms.frmAVCConverter.tbAVC6_aoScale2FullScaleOutput,
        My.Forms.frmAVCConverter.tbAVC6_aoScale2Cal1x,
        My.Forms.frmAVCConverter.tbAVC6_aoScale2Cal1y,
        My.Forms.frmAVCConverter.tbAVC6_aoScale2Cal2x,
        My.Forms.frmAVCConverter.tbAVC6_aoScale2Cal2y,
        My.Forms.frmAVCConverter.tbAVC6_aoScale2MinOutput,
        My.Forms.frmAVCConverter.tbAVC6_aoScale2MaxOutput,
        My.Forms.frmAVCConverter.tbAVC6_aoScale3,
        My.Forms.frmAVCConverter.tbAVC6_aoScale3FullScaleOutput,
        My.Forms.frmAVCConverter.tbAVC6_aoScale3Cal1x,
        My.Forms.frmAVCConverter.tbAVC6_aoScale3Cal1y,
        My.Forms.frmAVCConverter.tbAVC6_aoScale3Cal2x,
        My.Forms.frmAVCConverter.tbAVC6_aoScale3Cal2y,
        My.Forms.frmAVCConverter.tbAVC6_aoScale3MinOutput,
        My.Forms.frmAVCConverter.tbAVC6_aoScale3MaxOutput,
        My.Forms.frmAVCConverter.tbAVC6_aoScale4,
        My.Forms.frmAVCConverter.tbAVC6_aoScale4FullScaleOutput,
        My.Forms.frmAVCConverter.tbAVC6_aoScale4Cal1x,
        My.Forms.frmAVCConverter.tbAVC6_aoScale4Cal1y,
        My.Forms.frmAVCConverter.tbAVC6_aoScale4Cal2x,
        My.Forms.frmAVCConverter.tbAVC6_aoScale4Cal2y,
        My.Forms.frmAVCConverter.tbAVC6_aoScale4MinOutput,
        My.Forms.frmAVCConverter.tbAVC6_aoScale4MaxOutput,
        My.Forms.frmAVCConverter.tbAVC6_AoCfg1,
        My.Forms.frmAVCConverter.tbAVC6_AoCfg1Units,
        My.Forms.frmAVCConverter.tbAVC6_AoCfg1Mode,
        My.Forms.frmAVCConverter.tbAVC6_AoCfg1UserSetting,
        My.Forms.frmAVCConverter.tbAVC6_AoCfg2,
        My.Forms.frmAVCConverter.tbAVC6_AoCfg2Units,
        My.Forms.frmAVCConverter.tbAVC6_AoCfg2Mode,
        My.Forms.frmAVCConverter.tbAVC6_AoCfg2UserSetting,
        My.Forms.frmAVCConverter.tbAVC6_AoCfg3,
        My.Forms.frmAVCConverter.tbAVC6_AoCfg3Units,
        My.Forms.frmAVCConverter.tbAVC6_AoCfg3Mode,
        My.Forms.frmAVCConverter.tbAVC6_AoCfg3UserSetting,
        My.Forms.frmAVCConverter.tbAVC6_AoCfg4,
        My.Forms.frmAVCConverter.tbAVC6_AoCfg4Units,
        My.Forms.frmAVCConverter.tbAVC6_AoCfg4Mode,
        My.Forms.frmAVCConverter.tbAVC6_AoCfg4UserSetting
    }

    ''' <summary>
    ''' Holds 12 entries: two diCfg blocks of four, each in the order ActiveInactiveDelay,
    ''' InactiveActiveDelay, Enable, LcdMessage, then cavSet1 to cavSet4 at indices 8 to 11. The
    ''' cavSetName1 to 4 fields are not here but in the identification list, at indices 6 to 9. The
    ''' GARVIDEX6 forms have no DI list and no cavSet entries, so nothing in their master lists
    ''' corresponds to this one. As master-list position 3, it covers flattened positions 140 to
    ''' 151.
    ''' </summary>
    Friend AVC6ConverterDIList As New List(Of Control) From {
        My.Forms.frmAVCConverter.tbAVC6_diCfg0ActiveInactiveDelay,
        My.Forms.frmAVCConverter.tbAVC6_diCfg0InactiveActiveDelay,
        My.Forms.frmAVCConverter.tbAVC6_diCfg0Enable,
        My.Forms.frmAVCConverter.tbAVC6_diCfg0LcdMessage,
        My.Forms.frmAVCConverter.tbAVC6_diCfg1ActiveInactiveDelay,
        My.Forms.frmAVCConverter.tbAVC6_diCfg1InactiveActiveDelay,
        My.Forms.frmAVCConverter.tbAVC6_diCfg1Enable,
        My.Forms.frmAVCConverter.tbAVC6_diCfg1LcdMessage,
        My.Forms.frmAVCConverter.tbAVC6_cavSet1,
        My.Forms.frmAVCConverter.tbAVC6_cavSet2,
        My.Forms.frmAVCConverter.tbAVC6_cavSet3,
        My.Forms.frmAVCConverter.tbAVC6_cavSet4
    }

    ''' <summary>
    ''' Besides the doSet fields, this list carries the KiCal and KpCal groups of 5 fields each
    ''' and DuctArea, 17 entries in all. Membership follows the settings table rather than the
    ''' name prefix. On the GARVIDEX6 forms, DuctArea sits in the flow list instead.
    ''' </summary>
    Friend AVC6ConverterDOList As New List(Of Control) From {
        My.Forms.frmAVCConverter.tbAVC6_KiCalLowDp,
        My.Forms.frmAVCConverter.tbAVC6_KiCalLowIntegral,
        My.Forms.frmAVCConverter.tbAVC6_KiCalHighDp,
        My.Forms.frmAVCConverter.tbAVC6_KiCalHighIntegral,
        My.Forms.frmAVCConverter.tbAVC6_KiCalFilter,
        My.Forms.frmAVCConverter.tbAVC6_KpCalLowDp,
        My.Forms.frmAVCConverter.tbAVC6_KpCalLowIntegral,
        My.Forms.frmAVCConverter.tbAVC6_KpCalHighDp,
        My.Forms.frmAVCConverter.tbAVC6_KpCalHighIntegral,
        My.Forms.frmAVCConverter.tbAVC6_KpCalFilter,
        My.Forms.frmAVCConverter.tbAVC6_doSetValue,
        My.Forms.frmAVCConverter.tbAVC6_doSetMinVolHighFvDevPercent,
        My.Forms.frmAVCConverter.tbAVC6_doSetMinVolHighFvTimeout,
        My.Forms.frmAVCConverter.tbAVC6_doSetReBeepIntervalMins,
        My.Forms.frmAVCConverter.tbAVC6_doSetReBeepExpMins,
        My.Forms.frmAVCConverter.tbAVC6_doSetSashClosedLedColor,
        My.Forms.frmAVCConverter.tbAVC6_DuctArea
    }

    ''' <summary>
    ''' Holds 116 entries in four vavCfg blocks of 29. Each block has Setpoint, CfmMinVol and
    ''' CfmMaxVol, then five alarm groups (Cfm, CfmDev, Fv, FvDev, SashPosition) of five fields
    ''' each, and ends with RelayInverted. Each alarm group runs InDelay, OutDelay, LowerLimit,
    ''' UpperLimit, Enable. Block n starts at 29*n, so vavCfg2FvAlarmEnable is at 58 + 3 + 2*5 + 4 =
    ''' 75. This is the longest sub-list, covering flattened positions 169 to 284 of the master
    ''' list.
    ''' </summary>
    Friend AVC6ConverterVavList As New List(Of Control) From {
        My.Forms.frmAVCConverter.tbAVC6_vavCfg0Setpoint,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg0CfmMinVol,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg0CfmMaxVol,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg0CfmAlarmInDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg0CfmAlarmOutDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg0CfmAlarmLowerLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg0CfmAlarmUpperLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg0CfmAlarmEnable,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg0CfmDevAlarmInDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg0CfmDevAlarmOutDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg0CfmDevAlarmLowerLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg0CfmDevAlarmUpperLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg0CfmDevAlarmEnable,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg0FvAlarmInDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg0FvAlarmOutDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg0FvAlarmLowerLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg0FvAlarmUpperLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg0FvAlarmEnable,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg0FvDevAlarmInDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg0FvDevAlarmOutDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg0FvDevAlarmLowerLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg0FvDevAlarmUpperLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg0FvDevAlarmEnable,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg0SashPositionAlarmInDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg0SashPositionAlarmOutDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg0SashPositionAlarmLowerLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg0SashPositionAlarmUpperLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg0SashPositionAlarmEnable,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg0RelayInverted,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg1Setpoint,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg1CfmMinVol,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg1CfmMaxVol,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg1CfmAlarmInDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg1CfmAlarmOutDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg1CfmAlarmLowerLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg1CfmAlarmUpperLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg1CfmAlarmEnable,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg1CfmDevAlarmInDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg1CfmDevAlarmOutDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg1CfmDevAlarmLowerLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg1CfmDevAlarmUpperLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg1CfmDevAlarmEnable,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg1FvAlarmInDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg1FvAlarmOutDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg1FvAlarmLowerLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg1FvAlarmUpperLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg1FvAlarmEnable,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg1FvDevAlarmInDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg1FvDevAlarmOutDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg1FvDevAlarmLowerLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg1FvDevAlarmUpperLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg1FvDevAlarmEnable,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg1SashPositionAlarmInDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg1SashPositionAlarmOutDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg1SashPositionAlarmLowerLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg1SashPositionAlarmUpperLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg1SashPositionAlarmEnable,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg1RelayInverted,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg2Setpoint,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg2CfmMinVol,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg2CfmMaxVol,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg2CfmAlarmInDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg2CfmAlarmOutDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg2CfmAlarmLowerLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg2CfmAlarmUpperLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg2CfmAlarmEnable,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg2CfmDevAlarmInDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg2CfmDevAlarmOutDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg2CfmDevAlarmLowerLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg2CfmDevAlarmUpperLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg2CfmDevAlarmEnable,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg2FvAlarmInDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg2FvAlarmOutDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg2FvAlarmLowerLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg2FvAlarmUpperLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg2FvAlarmEnable,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg2FvDevAlarmInDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg2FvDevAlarmOutDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg2FvDevAlarmLowerLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg2FvDevAlarmUpperLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg2FvDevAlarmEnable,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg2SashPositionAlarmInDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg2SashPositionAlarmOutDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg2SashPositionAlarmLowerLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg2SashPositionAlarmUpperLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg2SashPositionAlarmEnable,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg2RelayInverted,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg3Setpoint,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg3CfmMinVol,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg3CfmMaxVol,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg3CfmAlarmInDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg3CfmAlarmOutDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg3CfmAlarmLowerLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg3CfmAlarmUpperLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg3CfmAlarmEnable,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg3CfmDevAlarmInDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg3CfmDevAlarmOutDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg3CfmDevAlarmLowerLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg3CfmDevAlarmUpperLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg3CfmDevAlarmEnable,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg3FvAlarmInDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg3FvAlarmOutDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg3FvAlarmLowerLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg3FvAlarmUpperLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg3FvAlarmEnable,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg3FvDevAlarmInDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg3FvDevAlarmOutDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg3FvDevAlarmLowerLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg3FvDevAlarmUpperLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg3FvDevAlarmEnable,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg3SashPositionAlarmInDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg3SashPositionAlarmOutDelay,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg3SashPositionAlarmLowerLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg3SashPositionAlarmUpperLimit,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg3SashPositionAlarmEnable,
        My.Forms.frmAVCConverter.tbAVC6_vavCfg3RelayInverted
    }

    ''' <summary>
    ''' Holds seven entries in the order OutDelay, InDelay, LowerThreshold, UpperThreshold,
    ''' Polarity, Enabled, Status. Here and in the deviation alarm list the out delay comes first.
    ''' The vav alarm groups and the energy alarm list put InDelay first, so the two delays do not
    ''' share an index across those lists. As master-list position 6, it starts right after the vav
    ''' list, at flattened position 285.
    ''' </summary>
    Friend AVC6ConverterCfmAlarmList As New List(Of Control) From {
        My.Forms.frmAVCConverter.tbAVC6_cfmAlrmOutDelay,
        My.Forms.frmAVCConverter.tbAVC6_cfmAlrmInDelay,
        My.Forms.frmAVCConverter.tbAVC6_cfmAlrmLowerThreshold,
        My.Forms.frmAVCConverter.tbAVC6_cfmAlrmUpperThreshold,
        My.Forms.frmAVCConverter.tbAVC6_cfmAlrmPolarity,
        My.Forms.frmAVCConverter.tbAVC6_cfmAlrmEnabled,
        My.Forms.frmAVCConverter.tbAVC6_cfmAlrmStatus
    }

    ''' <summary>
    ''' Has the same seven-slot shape as the CFM alarm list, with its own controls: 0 is OutDelay, 1
    ''' is InDelay, 4 is Polarity and 6 is Status. The two lists sit next to each other as
    ''' master-list positions 6 and 7. A count across the master list therefore reaches
    ''' devAlrmOutDelay at 285 + 7 = 292 and ends this list at 298.
    ''' </summary>
    Friend AVC6ConverterDevAlarmList As New List(Of Control) From {
        My.Forms.frmAVCConverter.tbAVC6_devAlrmOutDelay,
        My.Forms.frmAVCConverter.tbAVC6_devAlrmInDelay,
        My.Forms.frmAVCConverter.tbAVC6_devAlrmLowerThreshold,
        My.Forms.frmAVCConverter.tbAVC6_devAlrmUpperThreshold,
        My.Forms.frmAVCConverter.tbAVC6_devAlrmPolarity,
        My.Forms.frmAVCConverter.tbAVC6_devAlrmEnabled,
        My.Forms.frmAVCConverter.tbAVC6_devAlrmStatus
    }

    ''' <summary>
    ''' Holds seven entries like the two alarm lists above, but with no threshold or polarity
    ''' fields. Its delays come last, as InDelay then OutDelay at indices 5 and 6, the reverse of
    ''' those lists. The first five entries are state, enable, sensor input, presence state and sash
    ''' trigger fields. As master-list position 8, it covers flattened positions 299 to 305.
    ''' </summary>
    Friend AVC6ConverterEnrgAlarmList As New List(Of Control) From {
        My.Forms.frmAVCConverter.tbAVC6_EnrgConsAlrmState,
        My.Forms.frmAVCConverter.tbAVC6_EnrgConsAlrmEnabled,
        My.Forms.frmAVCConverter.tbAVC6_EnrgConsAlrmSensorDigitalInput,
        My.Forms.frmAVCConverter.tbAVC6_EnrgConsAlrmPresenceDetectedState,
        My.Forms.frmAVCConverter.tbAVC6_EnrgConsAlrmSashMaxOpenTrigger,
        My.Forms.frmAVCConverter.tbAVC6_EnrgConsAlrmInDelay,
        My.Forms.frmAVCConverter.tbAVC6_EnrgConsAlrmOutDelay
    }

    ''' <summary>
    ''' Holds 16 entries: 14 sashDef fields, then avSet2_oosMinSashPercent and avSet3_oosVolCtrlStpt
    ''' at indices 14 and 15. The first six entries are the same TextBox objects held by
    ''' AVCConverterLinearTextBoxes, in the same order. A list stores references, so a change made
    ''' to one of those controls through either list shows through both. A loop that visits both
    ''' lists handles those six twice.
    ''' </summary>
    Friend AVC6ConverterSashList As New List(Of Control) From {
        My.Forms.frmAVCConverter.tbAVC6_sashDefMaxVertWidthFt,
        My.Forms.frmAVCConverter.tbAVC6_sashDefMaxVertHeightFt,
        My.Forms.frmAVCConverter.tbAVC6_sashDefAirFoilSlotHeightFt,
        My.Forms.frmAVCConverter.tbAVC6_sashDefBypassSlotHeightFt,
        My.Forms.frmAVCConverter.tbAVC6_sashDefMaxHorzWidthFt,
        My.Forms.frmAVCConverter.tbAVC6_sashDefMaxHorzHeightFt,
        My.Forms.frmAVCConverter.tbAVC6_sashDefSashMode,
        My.Forms.frmAVCConverter.tbAVC6_sashDefFvOpenAreaAdjust,
        My.Forms.frmAVCConverter.tbAVC6_sashDefSashSensorFaultEnable,
        My.Forms.frmAVCConverter.tbAVC6_sashDefMaxVertOpenRaw,
        My.Forms.frmAVCConverter.tbAVC6_sashDefMinVertOpenRaw,
        My.Forms.frmAVCConverter.tbAVC6_sashDefMaxHorzOpenRaw,
        My.Forms.frmAVCConverter.tbAVC6_sashDefMinHorzOpenRaw,
        My.Forms.frmAVCConverter.tbAVC6_sashDefVertSashSensors,
        My.Forms.frmAVCConverter.tbAVC6_avSet2_oosMinSashPercent,
        My.Forms.frmAVCConverter.tbAVC6_avSet3_oosVolCtrlStpt
    }

    ''' <summary>
    ''' Holds 18 entries. Indices 0 to 3 are the cut disable/enable pairs, 1_2 then 3_4. Indices 4
    ''' and 5 are the two one-side-flow thresholds, 6 to 9 are lfecOff1 to 4 and 10 to 13 are
    ''' lfecOn1 to 4. Indices 14 to 17 are the cutoff ratios and minimum frequencies, each as a 1_2
    ''' then 3_4 pair. Of the sub-lists, only the LFEC one has the same length, 18, on all four
    ''' forms.
    ''' </summary>
    Friend AVC6ConverterLFECList As New List(Of Control) From {
        My.Forms.frmAVCConverter.tbAVC6_LFECCutDisable_1_2,
        My.Forms.frmAVCConverter.tbAVC6_LFECCutEnable_1_2,
        My.Forms.frmAVCConverter.tbAVC6_LFECCutDisable_3_4,
        My.Forms.frmAVCConverter.tbAVC5_LFECCutEnable_3_4,
        My.Forms.frmAVCConverter.tbAVC6_HzToDisableLFEC1SideFlow,
        My.Forms.frmAVCConverter.tbAVC6_ValvePercentToDisableLFEC1SideFlow,
        My.Forms.frmAVCConverter.tbAVC6_lfecOff1,
        My.Forms.frmAVCConverter.tbAVC6_lfecOff2,
        My.Forms.frmAVCConverter.tbAVC6_lfecOff3,
        My.Forms.frmAVCConverter.tbAVC6_lfecOff4,
        My.Forms.frmAVCConverter.tbAVC6_lfecOn1,
        My.Forms.frmAVCConverter.tbAVC6_lfecOn2,
        My.Forms.frmAVCConverter.tbAVC6_lfecOn3,
        My.Forms.frmAVCConverter.tbAVC6_lfecOn4,
        My.Forms.frmAVCConverter.tbAVC6_Hi_LoCutoffRatio1_2,
        My.Forms.frmAVCConverter.tbAVC6_Hi_LoCutoffRatio3_4,
        My.Forms.frmAVCConverter.tbAVC6_MinFreq1_2,
        My.Forms.frmAVCConverter.tbAVC6_MinFreq3_4
    }

    ''' <summary>
    ''' Holds six entries: the four actLimit fields at indices 0 to 3, then actOvr_Enabled and
    ''' actOvr_Position at 4 and 5. The actuator type control is not here; it sits in the
    ''' identification list at index 12. As master-list position 11, it covers flattened positions
    ''' 340 to 345, and it has no counterpart in the GARVIDEX6 master lists.
    ''' </summary>
    Friend AVC6ConverterActList As New List(Of Control) From {
        My.Forms.frmAVCConverter.tbAVC6_actLimit_lo,
        My.Forms.frmAVCConverter.tbAVC6_actLimit_hi,
        My.Forms.frmAVCConverter.tbAVC6_actLimit_ActuatorDeviationFaultPercent,
        My.Forms.frmAVCConverter.tbAVC6_actLimit_ActuatorFaultInDelay,
        My.Forms.frmAVCConverter.tbAVC6_actOvr_Enabled,
        My.Forms.frmAVCConverter.tbAVC6_actOvr_Position
    }

    ''' <summary>
    ''' Two groups in channel-pair order, 1_2 then 3_4. The first group holds 9 entries because
    ''' it also carries cfmBiasSetValue, and the second holds 8, so 17 in all. The GARVIDEX6 CFM
    ''' lists have neither the vlvId entries nor cfmBiasSetValue and hold 14.
    ''' </summary>
    Friend AVC6ConverterCFMList As New List(Of Control) From {
        My.Forms.frmAVCConverter.tbAVC6_vlvId1,
        My.Forms.frmAVCConverter.tbAVC6_adjCfm0,
        My.Forms.frmAVCConverter.tbAVC6_cfmBiasSetValue,
        My.Forms.frmAVCConverter.tbAVC6_CfmCal0,
        My.Forms.frmAVCConverter.tbAVC6_CfmCal0Ch1_2LowHz,
        My.Forms.frmAVCConverter.tbAVC6_CfmCal0Ch1_2LowCfm,
        My.Forms.frmAVCConverter.tbAVC6_CfmCal0Ch1_2HighHz,
        My.Forms.frmAVCConverter.tbAVC6_CfmCal0Ch1_2HighCfm,
        My.Forms.frmAVCConverter.tbAVC6_maxCfm1_2,
        My.Forms.frmAVCConverter.tbAVC6_vlvId2,
        My.Forms.frmAVCConverter.tbAVC6_adjCfm1,
        My.Forms.frmAVCConverter.tbAVC6_CfmCal1,
        My.Forms.frmAVCConverter.tbAVC6_CfmCal1Ch3_4LowHz,
        My.Forms.frmAVCConverter.tbAVC6_CfmCal1Ch3_4LowCfm,
        My.Forms.frmAVCConverter.tbAVC6_CfmCal1Ch3_4HighHz,
        My.Forms.frmAVCConverter.tbAVC6_CfmCal1Ch3_4HighCfm,
        My.Forms.frmAVCConverter.tbAVC6_maxCfm3_4
    }

    ''' <summary>
    ''' Holds 15 entries. Index 0 is flFactor. Indices 1 to 6 alternate Displayed and Ao filters for
    ''' Cfm, Fv and FaceOpenArea, and 7 is DisplayedFvSecondFilter. Indices 8 to 11 are the BACnet
    ''' units pair and then the display units pair, each volume before velocity. FhDisplayMode is at
    ''' 12 and the two Ftune entries at 13 and 14. The GARVIDEX6 flow lists have single filter and
    ''' units fields instead and share only the Ftune pair with this list, at positions 5 and 6.
    ''' </summary>
    Friend AVC6ConverterFlowList As New List(Of Control) From {
        My.Forms.frmAVCConverter.tbAVC6_flFactor,
        My.Forms.frmAVCConverter.tbAVC6_DisplayedCfmFilter,
        My.Forms.frmAVCConverter.tbAVC6_AoCfmFilter,
        My.Forms.frmAVCConverter.tbAVC6_DisplayedFvFilter,
        My.Forms.frmAVCConverter.tbAVC6_AOFvFilter,
        My.Forms.frmAVCConverter.tbAVC6_DisplayedFaceOpenAreaFilter,
        My.Forms.frmAVCConverter.tbAVC6_AoFaceOpenAreaFilter,
        My.Forms.frmAVCConverter.tbAVC6_DisplayedFvSecondFilter,
        My.Forms.frmAVCConverter.tbAVC6_BacNetVolUnits,
        My.Forms.frmAVCConverter.tbAVC6_BacNetVelUnits,
        My.Forms.frmAVCConverter.tbAVC6_DisplayVolUnits,
        My.Forms.frmAVCConverter.tbAVC6_DisplayVelUnits,
        My.Forms.frmAVCConverter.tbAVC6_FhDisplayMode,
        My.Forms.frmAVCConverter.tbAVC6_FtuneFilterMax,
        My.Forms.frmAVCConverter.tbAVC6_FtunefAtFilterMax
    }

    ''' <summary>
    ''' flSafeSet_bacNETDefaultStpt sits at the end of this list, not with the flow fields,
    ''' giving 10 entries. The GARVIDEX6 BACnet lists keep only the first three of these, in the same
    ''' order.
    ''' </summary>
    Friend AVC6ConverterBACnetList As New List(Of Control) From {
        My.Forms.frmAVCConverter.tbAVC6_BACnetSpeed,
        My.Forms.frmAVCConverter.tbAVC6_BACnetDeviceObjectName,
        My.Forms.frmAVCConverter.tbAVC6_BACnetDeviceObjectDescription,
        My.Forms.frmAVCConverter.tbAVC6_BACnetFHSetpointValue,
        My.Forms.frmAVCConverter.tbAVC6_BACnetFHSetpointText,
        My.Forms.frmAVCConverter.tbAVC6_BACnetFHSetpointDi1Enabled,
        My.Forms.frmAVCConverter.tbAVC6_BACnetFHSetpointDi2Enabled,
        My.Forms.frmAVCConverter.tbAVC6_BACnetFHSetpointDi1State,
        My.Forms.frmAVCConverter.tbAVC6_BACnetFHSetpointDi2State,
        My.Forms.frmAVCConverter.tbAVC6_flSafeSet_bacNETDefaultStpt
    }

    ''' <summary>
    ''' Four entries. The GARVIDEX6 forms have no purge list, so their master lists have 7 sub-lists
    ''' against 17 here.
    ''' </summary>
    Friend AVC6ConverterPurgeList As New List(Of Control) From {
        My.Forms.frmAVCConverter.tbAVC6_purgeCfgHowPurge,
        My.Forms.frmAVCConverter.tbAVC6_purgeCfgPurgeAct,
        My.Forms.frmAVCConverter.tbAVC6_purgeCfgPurgeCfm,
        My.Forms.frmAVCConverter.tbAVC6_purgeCfgPurgeActive
    }

    ''' <summary>
    ''' Holds nine entries: avSet1_Mode, FlashCount, then the seven flPid fields at indices 2 to 8.
    ''' It is the last of the 17 sub-lists and must stay declared above AVC6ConverterMasterList,
    ''' because initializers run in textual order. The master list covers 401 controls, and this
    ''' list holds flattened positions 392 to 400. The master list keeps the list objects
    ''' themselves. Add or Remove on a sub-list shows through both. Assigning a new List to one of
    ''' these Friend fields leaves the master list holding the old one.
    ''' </summary>
    Friend AVC6ConverterControlList As New List(Of Control) From {
        My.Forms.frmAVCConverter.tbAVC6_avSet1_Mode,
        My.Forms.frmAVCConverter.tbAVC6_FlashCount,
        My.Forms.frmAVCConverter.tbAVC6_flPid_P,
        My.Forms.frmAVCConverter.tbAVC6_flPid_I,
        My.Forms.frmAVCConverter.tbAVC6_flPid_D,
        My.Forms.frmAVCConverter.tbAVC6_flPid_Action,
        My.Forms.frmAVCConverter.tbAVC6_flPid_DeadBand,
        My.Forms.frmAVCConverter.tbAVC6_flPid_BacPrioLvl,
        My.Forms.frmAVCConverter.tbAVC6_flPid_MinFlow
    }

    'Put each of the lists above within a master list for the application
    Friend AVC6ConverterMasterList As New List(Of List(Of Control)) From {
        AVC6ConverterIdentificationList, AVC6ConverterAIList, AVC6ConverterAOList, AVC6ConverterDIList, AVC6ConverterDOList,
        AVC6ConverterVavList, AVC6ConverterCfmAlarmList, AVC6ConverterDevAlarmList, AVC6ConverterEnrgAlarmList, AVC6ConverterSashList,
        AVC6ConverterLFECList, AVC6ConverterActList, AVC6ConverterCFMList, AVC6ConverterFlowList, AVC6ConverterBACnetList,
        AVC6ConverterPurgeList, AVC6ConverterControlList
    }
#End Region

#Region "AVC 6 Viewer"
    'Put all fields into a collection list based on the NV RAM table in the config tool files
    Friend AVC6ViewerIdentificationList As New List(Of Control) From {
        My.Forms.frmAVCViewer.tbAVC6_TransmitterVersion,
        My.Forms.frmAVCViewer.tbAVC6_CompileDate,
        My.Forms.frmAVCViewer.tbAVC6_DisplayVersion,
        My.Forms.frmAVCViewer.tbAVC6_CpuIdNumber,
        My.Forms.frmAVCViewer.tbAVC6_CpuType,
        My.Forms.frmAVCViewer.tbAVC6_macAddress,
        My.Forms.frmAVCViewer.tbAVC6_cavSetName1,
        My.Forms.frmAVCViewer.tbAVC6_cavSetName2,
        My.Forms.frmAVCViewer.tbAVC6_cavSetName3,
        My.Forms.frmAVCViewer.tbAVC6_cavSetName4,
        My.Forms.frmAVCViewer.tbAVC6_DevTagString,
        My.Forms.frmAVCViewer.tbAVC6_DevModelString,
        My.Forms.frmAVCViewer.cbAVC6_actuatorType,
        My.Forms.frmAVCViewer.tbAVC6_ModelOptions,
        My.Forms.frmAVCViewer.tbAVC6_DevMfrDate,
        My.Forms.frmAVCViewer.tbAVC6_BACnetDeviceId,
        My.Forms.frmAVCViewer.tbAVC6_ElecSerialNumber,
        My.Forms.frmAVCViewer.tbAVC6_ActiveChannels,
        My.Forms.frmAVCViewer.tbAVC6_BTTagNumber,
        My.Forms.frmAVCViewer.tbAVC6_bleEnabled,
        My.Forms.frmAVCViewer.tbAVC6_bleConfigured,
        My.Forms.frmAVCViewer.tbAVC6_bleRequestsTimeout,
        My.Forms.frmAVCViewer.tbAVC6_resetBluetoothTimeout,
        My.Forms.frmAVCViewer.tbAVC6_AccuNetId
    }

    ''' <summary>
    ''' Has the same 68-entry, 17-per-scale layout as AVC6ConverterAIList, but built from the viewer
    ''' form's controls. Index k here and index k there are different controls with the same field
    ''' name, so the two lists line up entry for entry. For example, index 52 is aiScale4_Vref in
    ''' both: 17*3 + 1. Changing the order of one list without the other breaks that alignment.
    ''' </summary>
    Friend AVC6ViewerAIList As New List(Of Control) From {
        My.Forms.frmAVCViewer.tbAVC6_aiScale1_FullScaleInput,
        My.Forms.frmAVCViewer.tbAVC6_aiScale1_Vref,
        My.Forms.frmAVCViewer.tbAVC6_aiScale1_PrimaryCal1x,
        My.Forms.frmAVCViewer.tbAVC6_aiScale1_PrimaryCal1y,
        My.Forms.frmAVCViewer.tbAVC6_aiScale1_PrimaryCal2x,
        My.Forms.frmAVCViewer.tbAVC6_aiScale1_PrimaryCal2y,
        My.Forms.frmAVCViewer.tbAVC6_aiScale1_Type,
        My.Forms.frmAVCViewer.tbAVC6_aiScale1_TypeP1,
        My.Forms.frmAVCViewer.tbAVC6_aiScale1_TypeP2,
        My.Forms.frmAVCViewer.tbAVC6_aiScale1_TypeP3,
        My.Forms.frmAVCViewer.tbAVC6_aiScale1_TypeP4,
        My.Forms.frmAVCViewer.tbAVC6_aiScale1_SecondaryCal1x,
        My.Forms.frmAVCViewer.tbAVC6_aiScale1_SecondaryCal1y,
        My.Forms.frmAVCViewer.tbAVC6_aiScale1_SecondaryCal2x,
        My.Forms.frmAVCViewer.tbAVC6_aiScale1_SecondaryCal2y,
        My.Forms.frmAVCViewer.tbAVC6_aiScale1_MinInput,
        My.Forms.frmAVCViewer.tbAVC6_aiScale1_MaxInput,
        My.Forms.frmAVCViewer.tbAVC6_aiScale2_FullScaleInput,
        My.Forms.frmAVCViewer.tbAVC6_aiScale2_Vref,
        My.Forms.frmAVCViewer.tbAVC6_aiScale2_PrimaryCal1x,
        My.Forms.frmAVCViewer.tbAVC6_aiScale2_PrimaryCal1y,
        My.Forms.frmAVCViewer.tbAVC6_aiScale2_PrimaryCal2x,
        My.Forms.frmAVCViewer.tbAVC6_aiScale2_PrimaryCal2y,
        My.Forms.frmAVCViewer.tbAVC6_aiScale2_Type,
        My.Forms.frmAVCViewer.tbAVC6_aiScale2_TypeP1,
        My.Forms.frmAVCViewer.tbAVC6_aiScale2_TypeP2,
        My.Forms.frmAVCViewer.tbAVC6_aiScale2_TypeP3,
        My.Forms.frmAVCViewer.tbAVC6_aiScale2_TypeP4,
        My.Forms.frmAVCViewer.tbAVC6_aiScale2_SecondaryCal1x,
        My.Forms.frmAVCViewer.tbAVC6_aiScale2_SecondaryCal1y,
        My.Forms.frmAVCViewer.tbAVC6_aiScale2_SecondaryCal2x,
        My.Forms.frmAVCViewer.tbAVC6_aiScale2_SecondaryCal2y,
        My.Forms.frmAVCViewer.tbAVC6_aiScale2_MinInput,
        My.Forms.frmAVCViewer.tbAVC6_aiScale2_MaxInput,
        My.Forms.frmAVCViewer.tbAVC6_aiScale3_FullScaleInput,
        My.Forms.frmAVCViewer.tbAVC6_aiScale3_Vref,
        My.Forms.frmAVCViewer.tbAVC6_aiScale3_PrimaryCal1x,
        My.Forms.frmAVCViewer.tbAVC6_aiScale3_PrimaryCal1y,
        My.Forms.frmAVCViewer.tbAVC6_aiScale3_PrimaryCal2x,
        My.Forms.frmAVCViewer.tbAVC6_aiScale3_PrimaryCal2y,
        My.Forms.frmAVCViewer.tbAVC6_aiScale3_Type,
        My.Forms.frmAVCViewer.tbAVC6_aiScale3_TypeP1,
        My.Forms.frmAVCViewer.tbAVC6_aiScale3_TypeP2,
        My.Forms.frmAVCViewer.tbAVC6_aiScale3_TypeP3,
        My.Forms.frmAVCViewer.tbAVC6_aiScale3_TypeP4,
        My.Forms.frmAVCViewer.tbAVC6_aiScale3_SecondaryCal1x,
        My.Forms.frmAVCViewer.tbAVC6_aiScale3_SecondaryCal1y,
        My.Forms.frmAVCViewer.tbAVC6_aiScale3_SecondaryCal2x,
        My.Forms.frmAVCViewer.tbAVC6_aiScale3_SecondaryCal2y,
        My.Forms.frmAVCViewer.tbAVC6_aiScale3_MinInput,
        My.Forms.frmAVCViewer.tbAVC6_aiScale3_MaxInput,
        My.Forms.frmAVCViewer.tbAVC6_aiScale4_FullScaleInput,
        My.Forms.frmAVCViewer.tbAVC6_aiScale4_Vref,
        My.Forms.frmAVCViewer.tbAVC6_aiScale4_PrimaryCal1x,
        My.Forms.frmAVCViewer.tbAVC6_aiScale4_PrimaryCal1y,
        My.Forms.frmAVCViewer.tbAVC6_aiScale4_PrimaryCal2x,
        My.Forms.frmAVCViewer.tbAVC6_aiScale4_PrimaryCal2y,
        My.Forms.frmAVCViewer.tbAVC6_aiScale4_Type,
        My.Forms.frmAVCViewer.tbAVC6_aiScale4_TypeP1,
        My.Forms.frmAVCViewer.tbAVC6_aiScale4_TypeP2,
        My.Forms.frmAVCViewer.tbAVC6_aiScale4_TypeP3,
        My.Forms.frmAVCViewer.tbAVC6_aiScale4_TypeP4,
        My.Forms.frmAVCViewer.tbAVC6_aiScale4_SecondaryCal1x,
        My.Forms.frmAVCViewer.tbAVC6_aiScale4_SecondaryCal1y,
        My.Forms.frmAVCViewer.tbAVC6_aiScale4_SecondaryCal2x,
        My.Forms.frmAVCViewer.tbAVC6_aiScale4_SecondaryCal2y,
        My.Forms.frmAVCViewer.tbAVC6_aiScale4_MinInput,
        My.Forms.frmAVCViewer.tbAVC6_aiScale4_MaxInput
    }

    ''' <summary>
    ''' Has the same 48-entry layout as the converter AO list: scale blocks at 0 to 31, then AoCfg
    ''' blocks at 32 to 47. AoCfg3Mode, for example, is at 32 + 2*4 + 2 = 42 in both lists. As
    ''' master-list position 2 of the viewer master list, it covers flattened positions 92 to 139,
    ''' the same range as its converter counterpart.
    ''' </summary>
    Friend AVC6ViewerAOList As New List(Of Control) From {
        My.Forms.frmAVCViewer.tbAVC6_aoScale1,
        My.Forms.frmAVCViewer.tbAVC6_aoScale1FullScaleOutput,
        My.Forms.frmAVCViewer.tbAVC6_aoScale1Cal1x,
        My.Forms.frmAVCViewer.tbAVC6_aoScale1Cal1y,
        My.Forms.frmAVCViewer.tbAVC6_aoScale1Cal2x,
        My.Forms.frmAVCViewer.tbAVC6_aoScale1Cal2y,
        My.Forms.frmAVCViewer.tbAVC6_aoScale1MinOutput,
        My.Forms.frmAVCViewer.tbAVC6_aoScale1MaxOutput,
        My.Forms.frmAVCViewer.tbAVC6_aoScale2,
        My.Forms.frmAVCViewer.tbAVC6_aoScale2FullScaleOutput,
        My.Forms.frmAVCViewer.tbAVC6_aoScale2Cal1x,
        My.Forms.frmAVCViewer.tbAVC6_aoScale2Cal1y,
        My.Forms.frmAVCViewer.tbAVC6_aoScale2Cal2x,
        My.Forms.frmAVCViewer.tbAVC6_aoScale2Cal2y,
        My.Forms.frmAVCViewer.tbAVC6_aoScale2MinOutput,
        My.Forms.frmAVCViewer.tbAVC6_aoScale2MaxOutput,
        My.Forms.frmAVCViewer.tbAVC6_aoScale3,
        My.Forms.frmAVCViewer.tbAVC6_aoScale3FullScaleOutput,
        My.Forms.frmAVCViewer.tbAVC6_aoScale3Cal1x,
        My.Forms.frmAVCViewer.tbAVC6_aoScale3Cal1y,
        My.Forms.frmAVCViewer.tbAVC6_aoScale3Cal2x,
        My.Forms.frmAVCViewer.tbAVC6_aoScale3Cal2y,
        My.Forms.frmAVCViewer.tbAVC6_aoScale3MinOutput,
        My.Forms.frmAVCViewer.tbAVC6_aoScale3MaxOutput,
        My.Forms.frmAVCViewer.tbAVC6_aoScale4,
        My.Forms.frmAVCViewer.tbAVC6_aoScale4FullScaleOutput,
        My.Forms.frmAVCViewer.tbAVC6_aoScale4Cal1x,
        My.Forms.frmAVCViewer.tbAVC6_aoScale4Cal1y,
        My.Forms.frmAVCViewer.tbAVC6_aoScale4Cal2x,
        My.Forms.frmAVCViewer.tbAVC6_aoScale4Cal2y,
        My.Forms.frmAVCViewer.tbAVC6_aoScale4MinOutput,
        My.Forms.frmAVCViewer.tbAVC6_aoScale4MaxOutput,
        My.Forms.frmAVCViewer.tbAVC6_AoCfg1,
        My.Forms.frmAVCViewer.tbAVC6_AoCfg1Units,
        My.Forms.frmAVCViewer.tbAVC6_AoCfg1Mode,
        My.Forms.frmAVCViewer.tbAVC6_AoCfg1UserSetting,
        My.Forms.frmAVCViewer.tbAVC6_AoCfg2,
        My.Forms.frmAVCViewer.tbAVC6_AoCfg2Units,
        My.Forms.frmAVCViewer.tbAVC6_AoCfg2Mode,
        My.Forms.frmAVCViewer.tbAVC6_AoCfg2UserSetting,
        My.Forms.frmAVCViewer.tbAVC6_AoCfg3,
        My.Forms.frmAVCViewer.tbAVC6_AoCfg3Units,
        My.Forms.frmAVCViewer.tbAVC6_AoCfg3Mode,
        My.Forms.frmAVCViewer.tbAVC6_AoCfg3UserSetting,
        My.Forms.frmAVCViewer.tbAVC6_AoCfg4,
        My.Forms.frmAVCViewer.tbAVC6_AoCfg4Units,
        My.Forms.frmAVCViewer.tbAVC6_AoCfg4Mode,
        My.Forms.frmAVCViewer.tbAVC6_AoCfg4UserSetting
    }

    ''' <summary>
    ''' Holds 12 entries in the converter DI order, two diCfg blocks of four and then the four
    ''' cavSet entries. diCfg1Enable is at 4 + 2 = 6 in both this list and the converter one, and
    ''' cavSet1 is at 8. The entries are typed as Control, so Text and Enabled can be used directly.
    ''' TextBox-only members need a cast, which fails at run time for an entry of any other control
    ''' type.
    ''' </summary>
    Friend AVC6ViewerDIList As New List(Of Control) From {
        My.Forms.frmAVCViewer.tbAVC6_diCfg0ActiveInactiveDelay,
        My.Forms.frmAVCViewer.tbAVC6_diCfg0InactiveActiveDelay,
        My.Forms.frmAVCViewer.tbAVC6_diCfg0Enable,
        My.Forms.frmAVCViewer.tbAVC6_diCfg0LcdMessage,
        My.Forms.frmAVCViewer.tbAVC6_diCfg1ActiveInactiveDelay,
        My.Forms.frmAVCViewer.tbAVC6_diCfg1InactiveActiveDelay,
        My.Forms.frmAVCViewer.tbAVC6_diCfg1Enable,
        My.Forms.frmAVCViewer.tbAVC6_diCfg1LcdMessage,
        My.Forms.frmAVCViewer.tbAVC6_cavSet1,
        My.Forms.frmAVCViewer.tbAVC6_cavSet2,
        My.Forms.frmAVCViewer.tbAVC6_cavSet3,
        My.Forms.frmAVCViewer.tbAVC6_cavSet4
    }

    ''' <summary>
    ''' Holds 17 entries in the converter DO order. The KiCal group is at indices 0 to 4, KpCal at 5
    ''' to 9, the six doSet fields at 10 to 15, and DuctArea last at 16. As viewer master-list
    ''' position 4, it covers flattened positions 152 to 168. DuctArea's place here, not in the flow
    ''' list, means the AVC6 and GARVIDEX6 lists differ in where that field is found.
    ''' </summary>
    Friend AVC6ViewerDOList As New List(Of Control) From {
        My.Forms.frmAVCViewer.tbAVC6_KiCalLowDp,
        My.Forms.frmAVCViewer.tbAVC6_KiCalLowIntegral,
        My.Forms.frmAVCViewer.tbAVC6_KiCalHighDp,
        My.Forms.frmAVCViewer.tbAVC6_KiCalHighIntegral,
        My.Forms.frmAVCViewer.tbAVC6_KiCalFilter,
        My.Forms.frmAVCViewer.tbAVC6_KpCalLowDp,
        My.Forms.frmAVCViewer.tbAVC6_KpCalLowIntegral,
        My.Forms.frmAVCViewer.tbAVC6_KpCalHighDp,
        My.Forms.frmAVCViewer.tbAVC6_KpCalHighIntegral,
        My.Forms.frmAVCViewer.tbAVC6_KpCalFilter,
        My.Forms.frmAVCViewer.tbAVC6_doSetValue,
        My.Forms.frmAVCViewer.tbAVC6_doSetMinVolHighFvDevPercent,
        My.Forms.frmAVCViewer.tbAVC6_doSetMinVolHighFvTimeout,
        My.Forms.frmAVCViewer.tbAVC6_doSetReBeepIntervalMins,
        My.Forms.frmAVCViewer.tbAVC6_doSetReBeepExpMins,
        My.Forms.frmAVCViewer.tbAVC6_doSetSashClosedLedColor,
        My.Forms.frmAVCViewer.tbAVC6_DuctArea
    }

    ''' <summary>
    ''' Holds 116 entries with the same 29-per-block layout as the converter vav list, so a vav
    ''' field has the same offset in either. vavCfg3RelayInverted is the last entry, at 29*3 + 28 =
    ''' 115. vavCfg1Setpoint starts the second block at 29. Each block's five alarm groups keep
    ''' InDelay before OutDelay, as on the converter side.
    ''' </summary>
    Friend AVC6ViewerVavList As New List(Of Control) From {
        My.Forms.frmAVCViewer.tbAVC6_vavCfg0Setpoint,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg0CfmMinVol,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg0CfmMaxVol,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg0CfmAlarmInDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg0CfmAlarmOutDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg0CfmAlarmLowerLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg0CfmAlarmUpperLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg0CfmAlarmEnable,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg0CfmDevAlarmInDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg0CfmDevAlarmOutDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg0CfmDevAlarmLowerLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg0CfmDevAlarmUpperLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg0CfmDevAlarmEnable,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg0FvAlarmInDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg0FvAlarmOutDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg0FvAlarmLowerLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg0FvAlarmUpperLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg0FvAlarmEnable,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg0FvDevAlarmInDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg0FvDevAlarmOutDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg0FvDevAlarmLowerLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg0FvDevAlarmUpperLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg0FvDevAlarmEnable,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg0SashPositionAlarmInDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg0SashPositionAlarmOutDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg0SashPositionAlarmLowerLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg0SashPositionAlarmUpperLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg0SashPositionAlarmEnable,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg0RelayInverted,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg1Setpoint,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg1CfmMinVol,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg1CfmMaxVol,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg1CfmAlarmInDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg1CfmAlarmOutDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg1CfmAlarmLowerLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg1CfmAlarmUpperLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg1CfmAlarmEnable,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg1CfmDevAlarmInDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg1CfmDevAlarmOutDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg1CfmDevAlarmLowerLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg1CfmDevAlarmUpperLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg1CfmDevAlarmEnable,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg1FvAlarmInDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg1FvAlarmOutDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg1FvAlarmLowerLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg1FvAlarmUpperLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg1FvAlarmEnable,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg1FvDevAlarmInDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg1FvDevAlarmOutDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg1FvDevAlarmLowerLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg1FvDevAlarmUpperLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg1FvDevAlarmEnable,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg1SashPositionAlarmInDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg1SashPositionAlarmOutDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg1SashPositionAlarmLowerLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg1SashPositionAlarmUpperLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg1SashPositionAlarmEnable,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg1RelayInverted,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg2Setpoint,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg2CfmMinVol,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg2CfmMaxVol,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg2CfmAlarmInDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg2CfmAlarmOutDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg2CfmAlarmLowerLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg2CfmAlarmUpperLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg2CfmAlarmEnable,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg2CfmDevAlarmInDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg2CfmDevAlarmOutDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg2CfmDevAlarmLowerLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg2CfmDevAlarmUpperLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg2CfmDevAlarmEnable,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg2FvAlarmInDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg2FvAlarmOutDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg2FvAlarmLowerLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg2FvAlarmUpperLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg2FvAlarmEnable,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg2FvDevAlarmInDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg2FvDevAlarmOutDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg2FvDevAlarmLowerLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg2FvDevAlarmUpperLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg2FvDevAlarmEnable,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg2SashPositionAlarmInDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg2SashPositionAlarmOutDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg2SashPositionAlarmLowerLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg2SashPositionAlarmUpperLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg2SashPositionAlarmEnable,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg2RelayInverted,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg3Setpoint,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg3CfmMinVol,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg3CfmMaxVol,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg3CfmAlarmInDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg3CfmAlarmOutDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg3CfmAlarmLowerLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg3CfmAlarmUpperLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg3CfmAlarmEnable,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg3CfmDevAlarmInDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg3CfmDevAlarmOutDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg3CfmDevAlarmLowerLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg3CfmDevAlarmUpperLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg3CfmDevAlarmEnable,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg3FvAlarmInDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg3FvAlarmOutDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg3FvAlarmLowerLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg3FvAlarmUpperLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg3FvAlarmEnable,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg3FvDevAlarmInDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg3FvDevAlarmOutDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg3FvDevAlarmLowerLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg3FvDevAlarmUpperLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg3FvDevAlarmEnable,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg3SashPositionAlarmInDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg3SashPositionAlarmOutDelay,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg3SashPositionAlarmLowerLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg3SashPositionAlarmUpperLimit,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg3SashPositionAlarmEnable,
        My.Forms.frmAVCViewer.tbAVC6_vavCfg3RelayInverted
    }

    ''' <summary>
    ''' Has the same seven-slot order as the converter CFM alarm list, with OutDelay at 0 and
    ''' InDelay at 1, and Status last at 6. It is viewer master-list position 6, right after the vav
    ''' list. It starts at flattened position 285 and ends at 291.
    ''' </summary>
    Friend AVC6ViewerCfmAlarmList As New List(Of Control) From {
        My.Forms.frmAVCViewer.tbAVC6_cfmAlrmOutDelay,
        My.Forms.frmAVCViewer.tbAVC6_cfmAlrmInDelay,
        My.Forms.frmAVCViewer.tbAVC6_cfmAlrmLowerThreshold,
        My.Forms.frmAVCViewer.tbAVC6_cfmAlrmUpperThreshold,
        My.Forms.frmAVCViewer.tbAVC6_cfmAlrmPolarity,
        My.Forms.frmAVCViewer.tbAVC6_cfmAlrmEnabled,
        My.Forms.frmAVCViewer.tbAVC6_cfmAlrmStatus
    }

    ''' <summary>
    ''' Has the same seven-slot order as the CFM alarm lists, with its own deviation alarm controls:
    ''' OutDelay at 0, InDelay at 1, thresholds at 2 and 3, Polarity at 4, Enabled at 5 and Status
    ''' at 6. As viewer master-list position 7, it covers flattened positions 292 to 298.
    ''' </summary>
    Friend AVC6ViewerDevAlarmList As New List(Of Control) From {
        My.Forms.frmAVCViewer.tbAVC6_devAlrmOutDelay,
        My.Forms.frmAVCViewer.tbAVC6_devAlrmInDelay,
        My.Forms.frmAVCViewer.tbAVC6_devAlrmLowerThreshold,
        My.Forms.frmAVCViewer.tbAVC6_devAlrmUpperThreshold,
        My.Forms.frmAVCViewer.tbAVC6_devAlrmPolarity,
        My.Forms.frmAVCViewer.tbAVC6_devAlrmEnabled,
        My.Forms.frmAVCViewer.tbAVC6_devAlrmStatus
    }

    ''' <summary>
    ''' Holds seven entries in the converter energy alarm order, with InDelay at 5 and OutDelay at
    ''' 6. That is the reverse of the two alarm lists above, so index 0 here is a state field rather
    ''' than a delay. As viewer master-list position 8, it covers flattened positions 299 to 305.
    ''' </summary>
    Friend AVC6ViewerEnrgAlarmList As New List(Of Control) From {
        My.Forms.frmAVCViewer.tbAVC6_EnrgConsAlrmState,
        My.Forms.frmAVCViewer.tbAVC6_EnrgConsAlrmEnabled,
        My.Forms.frmAVCViewer.tbAVC6_EnrgConsAlrmSensorDigitalInput,
        My.Forms.frmAVCViewer.tbAVC6_EnrgConsAlrmPresenceDetectedState,
        My.Forms.frmAVCViewer.tbAVC6_EnrgConsAlrmSashMaxOpenTrigger,
        My.Forms.frmAVCViewer.tbAVC6_EnrgConsAlrmInDelay,
        My.Forms.frmAVCViewer.tbAVC6_EnrgConsAlrmOutDelay
    }

    ''' <summary>
    ''' Holds 16 entries in the converter sash order, with the two avSet entries at 14 and 15. The
    ''' first six are the same TextBox objects as AVCViewerLinearTextBoxes, in the same order. A
    ''' change to one of them through either list is the same control. A loop over both lists
    ''' reaches those six twice.
    ''' </summary>
    Friend AVC6ViewerSashList As New List(Of Control) From {
        My.Forms.frmAVCViewer.tbAVC6_sashDefMaxVertWidthFt,
        My.Forms.frmAVCViewer.tbAVC6_sashDefMaxVertHeightFt,
        My.Forms.frmAVCViewer.tbAVC6_sashDefAirFoilSlotHeightFt,
        My.Forms.frmAVCViewer.tbAVC6_sashDefBypassSlotHeightFt,
        My.Forms.frmAVCViewer.tbAVC6_sashDefMaxHorzWidthFt,
        My.Forms.frmAVCViewer.tbAVC6_sashDefMaxHorzHeightFt,
        My.Forms.frmAVCViewer.tbAVC6_sashDefSashMode,
        My.Forms.frmAVCViewer.tbAVC6_sashDefFvOpenAreaAdjust,
        My.Forms.frmAVCViewer.tbAVC6_sashDefSashSensorFaultEnable,
        My.Forms.frmAVCViewer.tbAVC6_sashDefMaxVertOpenRaw,
        My.Forms.frmAVCViewer.tbAVC6_sashDefMinVertOpenRaw,
        My.Forms.frmAVCViewer.tbAVC6_sashDefMaxHorzOpenRaw,
        My.Forms.frmAVCViewer.tbAVC6_sashDefMinHorzOpenRaw,
        My.Forms.frmAVCViewer.tbAVC6_sashDefVertSashSensors,
        My.Forms.frmAVCViewer.tbAVC6_avSet2_oosMinSashPercent,
        My.Forms.frmAVCViewer.tbAVC6_avSet3_oosVolCtrlStpt
    }

    ''' <summary>
    ''' Has the same 18-slot LFEC layout as the converter list. The cut pairs are at 0 to 3, the
    ''' one-side-flow thresholds at 4 and 5, Off1 to 4 at 6 to 9, On1 to 4 at 10 to 13, and the
    ''' ratio and frequency pairs at 14 to 17. As viewer master-list position 10, it covers
    ''' flattened positions 322 to 339.
    ''' </summary>
    Friend AVC6ViewerLFECList As New List(Of Control) From {
        My.Forms.frmAVCViewer.tbAVC6_LFECCutDisable_1_2,
        My.Forms.frmAVCViewer.tbAVC6_LFECCutEnable_1_2,
        My.Forms.frmAVCViewer.tbAVC6_LFECCutDisable_3_4,
        My.Forms.frmAVCViewer.tbAVC6_LFECCutEnable_3_4,
        My.Forms.frmAVCViewer.tbAVC6_HzToDisableLFEC1SideFlow,
        My.Forms.frmAVCViewer.tbAVC6_ValvePercentToDisableLFEC1SideFlow,
        My.Forms.frmAVCViewer.tbAVC6_lfecOff1,
        My.Forms.frmAVCViewer.tbAVC6_lfecOff2,
        My.Forms.frmAVCViewer.tbAVC6_lfecOff3,
        My.Forms.frmAVCViewer.tbAVC6_lfecOff4,
        My.Forms.frmAVCViewer.tbAVC6_lfecOn1,
        My.Forms.frmAVCViewer.tbAVC6_lfecOn2,
        My.Forms.frmAVCViewer.tbAVC6_lfecOn3,
        My.Forms.frmAVCViewer.tbAVC6_lfecOn4,
        My.Forms.frmAVCViewer.tbAVC6_Hi_LoCutoffRatio1_2,
        My.Forms.frmAVCViewer.tbAVC6_Hi_LoCutoffRatio3_4,
        My.Forms.frmAVCViewer.tbAVC6_MinFreq1_2,
        My.Forms.frmAVCViewer.tbAVC6_MinFreq3_4
    }

    ''' <summary>
    ''' Holds six entries: the four actLimit fields, then actOvr_Enabled at 4 and actOvr_Position at
    ''' 5. The viewer's actuator type control sits in the viewer identification list at index 12, as
    ''' on the converter. As viewer master-list position 11, this list covers flattened positions
    ''' 340 to 345.
    ''' </summary>
    Friend AVC6ViewerActList As New List(Of Control) From {
        My.Forms.frmAVCViewer.tbAVC6_actLimit_lo,
        My.Forms.frmAVCViewer.tbAVC6_actLimit_hi,
        My.Forms.frmAVCViewer.tbAVC6_actLimit_ActuatorDeviationFaultPercent,
        My.Forms.frmAVCViewer.tbAVC6_actLimit_ActuatorFaultInDelay,
        My.Forms.frmAVCViewer.tbAVC6_actOvr_Enabled,
        My.Forms.frmAVCViewer.tbAVC6_actOvr_Position
    }

    ''' <summary>
    ''' Holds 17 entries in the converter CFM order. The channel-pair 1_2 group fills indices 0 to
    ''' 8, with cfmBiasSetValue at 2 and maxCfm1_2 at 8. The 3_4 group starts with vlvId2 at 9 and
    ''' ends with maxCfm3_4 at 16. Because the first group is one longer, the same field in the two
    ''' groups is 9 apart for vlvId and adjCfm but 8 apart from CfmCal onward.
    ''' </summary>
    Friend AVC6ViewerCFMList As New List(Of Control) From {
        My.Forms.frmAVCViewer.tbAVC6_vlvId1,
        My.Forms.frmAVCViewer.tbAVC6_adjCfm0,
        My.Forms.frmAVCViewer.tbAVC6_cfmBiasSetValue,
        My.Forms.frmAVCViewer.tbAVC6_CfmCal0,
        My.Forms.frmAVCViewer.tbAVC6_CfmCal0Ch1_2LowHz,
        My.Forms.frmAVCViewer.tbAVC6_CfmCal0Ch1_2LowCfm,
        My.Forms.frmAVCViewer.tbAVC6_CfmCal0Ch1_2HighHz,
        My.Forms.frmAVCViewer.tbAVC6_CfmCal0Ch1_2HighCfm,
        My.Forms.frmAVCViewer.tbAVC6_maxCfm1_2,
        My.Forms.frmAVCViewer.tbAVC6_vlvId2,
        My.Forms.frmAVCViewer.tbAVC6_adjCfm1,
        My.Forms.frmAVCViewer.tbAVC6_CfmCal1,
        My.Forms.frmAVCViewer.tbAVC6_CfmCal1Ch3_4LowHz,
        My.Forms.frmAVCViewer.tbAVC6_CfmCal1Ch3_4LowCfm,
        My.Forms.frmAVCViewer.tbAVC6_CfmCal1Ch3_4HighHz,
        My.Forms.frmAVCViewer.tbAVC6_CfmCal1Ch3_4HighCfm,
        My.Forms.frmAVCViewer.tbAVC6_maxCfm3_4
    }

    ''' <summary>
    ''' Holds 15 entries in the converter flow order: flFactor at 0, the Displayed/Ao filter entries
    ''' and DisplayedFvSecondFilter at 1 to 7, the four units fields at 8 to 11, FhDisplayMode at
    ''' 12, and the Ftune pair at 13 and 14. As viewer master-list position 13, it covers flattened
    ''' positions 363 to 377.
    ''' </summary>
    Friend AVC6ViewerFlowList As New List(Of Control) From {
        My.Forms.frmAVCViewer.tbAVC6_flFactor,
        My.Forms.frmAVCViewer.tbAVC6_DisplayedCfmFilter,
        My.Forms.frmAVCViewer.tbAVC6_AoCfmFilter,
        My.Forms.frmAVCViewer.tbAVC6_DisplayedFvFilter,
        My.Forms.frmAVCViewer.tbAVC6_AOFvFilter,
        My.Forms.frmAVCViewer.tbAVC6_DisplayedFaceOpenAreaFilter,
        My.Forms.frmAVCViewer.tbAVC6_AoFaceOpenAreaFilter,
        My.Forms.frmAVCViewer.tbAVC6_DisplayedFvSecondFilter,
        My.Forms.frmAVCViewer.tbAVC6_BacNetVolUnits,
        My.Forms.frmAVCViewer.tbAVC6_BacNetVelUnits,
        My.Forms.frmAVCViewer.tbAVC6_DisplayVolUnits,
        My.Forms.frmAVCViewer.tbAVC6_DisplayVelUnits,
        My.Forms.frmAVCViewer.tbAVC6_FhDisplayMode,
        My.Forms.frmAVCViewer.tbAVC6_FtuneFilterMax,
        My.Forms.frmAVCViewer.tbAVC6_FtunefAtFilterMax
    }

    ''' <summary>
    ''' Holds ten entries in the converter BACnet order. Speed and the device object name and
    ''' description are at 0 to 2, the six FHSetpoint fields at 3 to 8, and
    ''' flSafeSet_bacNETDefaultStpt at 9. The two Di Enabled entries come before the two Di State
    ''' entries, not interleaved per input. As viewer master-list position 14, it covers flattened
    ''' positions 378 to 387.
    ''' </summary>
    Friend AVC6ViewerBACnetList As New List(Of Control) From {
        My.Forms.frmAVCViewer.tbAVC6_BACnetSpeed,
        My.Forms.frmAVCViewer.tbAVC6_BACnetDeviceObjectName,
        My.Forms.frmAVCViewer.tbAVC6_BACnetDeviceObjectDescription,
        My.Forms.frmAVCViewer.tbAVC6_BACnetFHSetpointValue,
        My.Forms.frmAVCViewer.tbAVC6_BACnetFHSetpointText,
        My.Forms.frmAVCViewer.tbAVC6_BACnetFHSetpointDi1Enabled,
        My.Forms.frmAVCViewer.tbAVC6_BACnetFHSetpointDi2Enabled,
        My.Forms.frmAVCViewer.tbAVC6_BACnetFHSetpointDi1State,
        My.Forms.frmAVCViewer.tbAVC6_BACnetFHSetpointDi2State,
        My.Forms.frmAVCViewer.tbAVC6_flSafeSet_bacNETDefaultStpt
    }

    ''' <summary>
    ''' Holds four purge config entries, viewer master-list position 15 and flattened positions 388
    ''' to 391. No GARVIDEX6 list corresponds to it. Code that goes through the AVC6 and GARVIDEX6
    ''' master lists in step by position stops lining up after the BACnet list.
    ''' </summary>
    Friend AVC6ViewerPurgeList As New List(Of Control) From {
        My.Forms.frmAVCViewer.tbAVC6_purgeCfgHowPurge,
        My.Forms.frmAVCViewer.tbAVC6_purgeCfgPurgeAct,
        My.Forms.frmAVCViewer.tbAVC6_purgeCfgPurgeCfm,
        My.Forms.frmAVCViewer.tbAVC6_purgeCfgPurgeActive
    }

    ''' <summary>
    ''' Holds nine entries, avSet1_Mode and FlashCount and then the seven flPid fields. It is the
    ''' last of the 17 viewer sub-lists, at flattened positions 392 to 400 of 401. Like every list
    ''' gathered into AVC6ViewerMasterList, it must stay declared above that master list. A list
    ''' declared below it would still be Nothing when the master list is built.
    ''' </summary>
    Friend AVC6ViewerControlList As New List(Of Control) From {
        My.Forms.frmAVCViewer.tbAVC6_avSet1_Mode,
        My.Forms.frmAVCViewer.tbAVC6_FlashCount,
        My.Forms.frmAVCViewer.tbAVC6_flPid_P,
        My.Forms.frmAVCViewer.tbAVC6_flPid_I,
        My.Forms.frmAVCViewer.tbAVC6_flPid_D,
        My.Forms.frmAVCViewer.tbAVC6_flPid_Action,
        My.Forms.frmAVCViewer.tbAVC6_flPid_DeadBand,
        My.Forms.frmAVCViewer.tbAVC6_flPid_BacPrioLvl,
        My.Forms.frmAVCViewer.tbAVC6_flPid_MinFlow
    }

    'Put each of the lists above within a master list for the application
    Friend AVC6ViewerMasterList As New List(Of List(Of Control)) From {
        AVC6ViewerIdentificationList, AVC6ViewerAIList, AVC6ViewerAOList, AVC6ViewerDIList, AVC6ViewerDOList,
        AVC6ViewerVavList, AVC6ViewerCfmAlarmList, AVC6ViewerDevAlarmList, AVC6ViewerEnrgAlarmList, AVC6ViewerSashList,
        AVC6ViewerLFECList, AVC6ViewerActList, AVC6ViewerCFMList, AVC6ViewerFlowList, AVC6ViewerBACnetList,
        AVC6ViewerPurgeList, AVC6ViewerControlList
    }
#End Region

#Region "GARVIDEX 6 Converter"
    'Put all fields into a collection list based on the NV RAM table in the config tool files
    Friend GARVIDEX6ConverterIdentificationList As New List(Of Control) From {
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_TransmitterVersion,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_CompileDate,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_DisplayVersion,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_CpuIdNumber,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_CpuType,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_macAddress,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_DevTagString,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_DevModelString,
        My.Forms.frmGARVIDEXConverter.cbGARVIDEX6_actuatorType,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_ModelOptions,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_DevMfrDate,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_BACnetDeviceId,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_ElecSerialNumber,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_ActiveChannels,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_BTTagNumber,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_bleEnabled,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_bleConfigured,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_bleRequestsTimeout,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_resetBluetoothTimeout,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_AccuNetId
    }

    ''' <summary>
    ''' Holds 12 entries: one scale block of 8, then one AoCfg block of 4. Its first eight entries
    ''' follow the AVC6 scale-block order, but AoCfg1 is at index 8 here, while in the AVC6 AO lists
    ''' index 8 is aoScale2 and AoCfg1 is at 32. Only indices 0 to 7 line up between the two device
    ''' families. As GARVIDEX6 master-list position 1, it covers flattened positions 20 to 31.
    ''' </summary>
    Friend GARVIDEX6ConverterAOList As New List(Of Control) From {
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_aoScale1,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_aoScale1FullScaleOutput,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_aoScale1Cal1x,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_aoScale1Cal1y,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_aoScale1Cal2x,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_aoScale1Cal2y,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_aoScale1MinOutput,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_aoScale1MaxOutput,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_AoCfg1,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_AoCfg1Units,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_AoCfg1Mode,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_AoCfg1UserSetting
    }

    ''' <summary>
    ''' Has the 18-slot LFEC layout of the AVC6 lists: cut pairs at 0 to 3, one-side-flow thresholds
    ''' at 4 and 5, Off1 to 4 at 6 to 9, On1 to 4 at 10 to 13, and the ratio and frequency pairs at
    ''' 14 to 17. As converter master-list position 2, after the 20 identification and 12 AO
    ''' entries, it covers flattened positions 32 to 49.
    ''' </summary>
    Friend GARVIDEX6ConverterLFECList As New List(Of Control) From {
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_LFECCutDisable_1_2,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_LFECCutEnable_1_2,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_LFECCutDisable_3_4,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX3_LFECCutEnable_3_4,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_HzToDisableLFEC1SideFlow,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_lfecOff1,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_lfecOff2,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_lfecOff3,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_lfecOff4,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_lfecOn1,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_lfecOn2,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_lfecOn3,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_lfecOn4,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_Hi_LoCutoffRatio1_2,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_Hi_LoCutoffRatio3_4,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_MinFreq1_2,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_MinFreq3_4
    }

    ''' <summary>
    ''' Holds 14 entries in two channel-pair groups of 7. Each group runs adjCfm, CfmCal, low Hz,
    ''' low Cfm, high Hz, high Cfm, maxCfm. The 3_4 group starts at index 7, so a field in the
    ''' second group is always its first-group index plus 7; maxCfm3_4 is at 6 + 7 = 13. As
    ''' converter master-list position 3, it covers flattened positions 50 to 63.
    ''' </summary>
    Friend GARVIDEX6ConverterCFMList As New List(Of Control) From {
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_adjCfm0,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_CfmCal0,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_CfmCal0Ch1_2LowHz,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_CfmCal0Ch1_2LowCfm,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_CfmCal0Ch1_2HighHz,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_CfmCal0Ch1_2HighCfm,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_maxCfm1_2,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_adjCfm1,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_CfmCal1,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_CfmCal1Ch3_4LowHz,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_CfmCal1Ch3_4LowCfm,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_CfmCal1Ch3_4HighHz,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_CfmCal1Ch3_4HighCfm,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_maxCfm3_4
    }

    ''' <summary>
    ''' Holds seven entries. DuctArea is at 0, the single CfmFilter and Ao1Filter at 1 and 2, the
    ''' BACnet and display units fields at 3 and 4, and the Ftune pair at 5 and 6. As converter
    ''' master-list position 4, it covers flattened positions 64 to 70.
    ''' </summary>
    Friend GARVIDEX6ConverterFlowList As New List(Of Control) From {
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_DuctArea,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_CfmFilter,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_Ao1Filter,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_flUnitsBacnet,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_flUnitsDisplay,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_FtuneFilterMax,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_FtunefAtFilterMax
    }

    ''' <summary>
    ''' Holds three entries, speed then the device object name and description, at indices 0 to 2.
    ''' It has no setpoint or default setpoint fields. As converter master-list position 5, it
    ''' covers flattened positions 71 to 73, and the control list that follows ends the 76-control
    ''' total at 75.
    ''' </summary>
    Friend GARVIDEX6ConverterBACnetList As New List(Of Control) From {
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_BACnetSpeed,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_BACnetDeviceObjectName,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_BACnetDeviceObjectDescription
    }

    ''' <summary>
    ''' This list and the others gathered into GARVIDEX6ConverterMasterList must stay declared above
    ''' it. Field initializers run top to bottom, so a list declared later would still be
    ''' Nothing when the master list is built. demoMode appears only on the GARVIDEX6 forms.
    ''' </summary>
    Friend GARVIDEX6ConverterControlList As New List(Of Control) From {
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_FlashCount,
        My.Forms.frmGARVIDEXConverter.tbGARVIDEX6_demoMode
    }

    'Put each of the lists above within a master list for the application
    Friend GARVIDEX6ConverterMasterList As New List(Of List(Of Control)) From {
        GARVIDEX6ConverterIdentificationList, GARVIDEX6ConverterAOList, GARVIDEX6ConverterLFECList,
        GARVIDEX6ConverterCFMList, GARVIDEX6ConverterFlowList, GARVIDEX6ConverterBACnetList,
        GARVIDEX6ConverterControlList
    }

#End Region

#Region "GARVIDEX 6 Viewer"
    'Put all fields into a collection list based on the NV RAM table in the config tool files
    Friend GARVIDEX6ViewerIdentificationList As New List(Of Control) From {
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_TransmitterVersion,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_CompileDate,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_DisplayVersion,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_CpuIdNumber,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_CpuType,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_macAddress,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_DevTagString,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_DevModelString,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_DevMfrDate,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_BACnetDeviceId,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_ElecSerialNumber,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_ActiveChannels,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_BTTagNumber,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_bleEnabled,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_bleConfigured,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_bleRequestsTimeout,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_resetBluetoothTimeout,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_AccuNetId
    }

    ''' <summary>
    ''' Same 12 entries and order as GARVIDEX6ConverterAOList. The viewer identification list above
    ''' has 18 entries against the converter's 20, since it has no actuatorType or ModelOptions
    ''' entry. The first lists of the two GARVIDEX6 master lists therefore do not line up field for
    ''' field, while the later ones do.
    ''' </summary>
    Friend GARVIDEX6ViewerAOList As New List(Of Control) From {
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_aoScale1,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_aoScale1FullScaleOutput,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_aoScale1Cal1x,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_aoScale1Cal1y,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_aoScale1Cal2x,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_aoScale1Cal2y,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_aoScale1MinOutput,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_aoScale1MaxOutput,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_AoCfg1,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_AoCfg1Units,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_AoCfg1Mode,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_AoCfg1UserSetting
    }

    ''' <summary>
    ''' Same 18 LFEC entries and positions as GARVIDEX6ConverterLFECList.
    ''' </summary>
    Friend GARVIDEX6ViewerLFECList As New List(Of Control) From {
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_LFECCutDisable_1_2,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_LFECCutEnable_1_2,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_LFECCutDisable_3_4,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_LFECCutEnable_3_4,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_HzToDisableLFEC1SideFlow,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_lfecOff1,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_lfecOff2,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_lfecOff3,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_lfecOff4,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_lfecOn1,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_lfecOn2,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_lfecOn3,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_lfecOn4,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_Hi_LoCutoffRatio1_2,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_Hi_LoCutoffRatio3_4,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_MinFreq1_2,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_MinFreq3_4
    }

    ''' <summary>
    ''' Same 14 entries as GARVIDEX6ConverterCFMList, two channel-pair groups of 7.
    ''' </summary>
    Friend GARVIDEX6ViewerCFMList As New List(Of Control) From {
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_adjCfm0,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_CfmCal0,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_CfmCal0Ch1_2LowHz,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_CfmCal0Ch1_2LowCfm,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_CfmCal0Ch1_2HighHz,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_CfmCal0Ch1_2HighCfm,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_maxCfm1_2,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_adjCfm1,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_CfmCal1,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_CfmCal1Ch3_4LowHz,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_CfmCal1Ch3_4LowCfm,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_CfmCal1Ch3_4HighHz,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_CfmCal1Ch3_4HighCfm,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_maxCfm3_4
    }

    ''' <summary>
    ''' Same 7 entries as GARVIDEX6ConverterFlowList, starting with DuctArea.
    ''' </summary>
    Friend GARVIDEX6ViewerFlowList As New List(Of Control) From {
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_DuctArea,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_CfmFilter,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_Ao1Filter,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_flUnitsBacnet,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_flUnitsDisplay,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_FtuneFilterMax,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_FtunefAtFilterMax
    }

    ''' <summary>
    ''' Holds three entries, the same field names and order as GARVIDEX6ConverterBACnetList, but
    ''' taken from the viewer form's default instance. The entries are different controls from the
    ''' converter's. As viewer master-list position 5, and because the viewer identification list is
    ''' two shorter, this list covers flattened positions 69 to 71 of the viewer's 74 controls.
    ''' </summary>
    Friend GARVIDEX6ViewerBACnetList As New List(Of Control) From {
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_BACnetSpeed,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_BACnetDeviceObjectName,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_BACnetDeviceObjectDescription
    }

    ''' <summary>
    ''' Like the others gathered into GARVIDEX6ViewerMasterList, this list must stay declared above
    ''' it, or the master list would be built with a Nothing entry in its place.
    ''' </summary>
    Friend GARVIDEX6ViewerControlList As New List(Of Control) From {
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_FlashCount,
        My.Forms.frmGARVIDEXViewer.tbGARVIDEX6_demoMode
    }

    'Put each of the lists above within a master list for the application
    Friend GARVIDEX6ViewerMasterList As New List(Of List(Of Control)) From {
        GARVIDEX6ViewerIdentificationList, GARVIDEX6ViewerAOList, GARVIDEX6ViewerLFECList,
        GARVIDEX6ViewerCFMList, GARVIDEX6ViewerFlowList, GARVIDEX6ViewerBACnetList,
        GARVIDEX6ViewerControlList
    }

#End Region

    ''' <summary>
    ''' Holds 12 labels in two groups of six, the lblAVC5 group at indices 0 to 5 and the lblAVC6
    ''' group at 6 to 11. Each group has the same dimension order, so a dimension's AVC6 label is
    ''' its AVC5 index plus 6. That order differs from the LinearTextBoxes lists. The
    ''' AirfoilSlotHeight label is at 0 here, or 6 for AVC6, while its text box is at index 2 there.
    ''' No index pairs a label and a text box of the same dimension.
    ''' </summary>
    Friend AVCConverterUnitLabels As New List(Of Label) From {
        My.Forms.frmAVCConverter.lblAVC5_AirfoilSlotHeightUnits,
        My.Forms.frmAVCConverter.lblAVC5_BypassSlotHeightUnits,
        My.Forms.frmAVCConverter.lblAVC5_MaxHorzSashHeightUnits,
        My.Forms.frmAVCConverter.lblAVC5_MaxHorzSashWidthUnits,
        My.Forms.frmAVCConverter.lblAVC5_MaxVertSashHeightUnits,
        My.Forms.frmAVCConverter.lblAVC5_MaxVertSashWidthUnits,
        My.Forms.frmAVCConverter.lblAVC6_AirfoilSlotHeightUnits,
        My.Forms.frmAVCConverter.lblAVC6_BypassSlotHeightUnits,
        My.Forms.frmAVCConverter.lblAVC6_MaxHorzSashHeightUnits,
        My.Forms.frmAVCConverter.lblAVC6_MaxHorzSashWidthUnits,
        My.Forms.frmAVCConverter.lblAVC6_MaxVertSashHeightUnits,
        My.Forms.frmAVCConverter.lblAVC6_MaxVertSashWidthUnits
    }

    ''' <summary>
    ''' Holds six lblAVC6 labels in the same dimension order as the second half of
    ''' AVCConverterUnitLabels. A viewer index i corresponds to converter index i + 6, so
    ''' MaxVertSashWidth is at 5 here and 11 there. Being typed as Label, the entries can use Label
    ''' members with no cast.
    ''' </summary>
    Friend AVCViewerUnitLabels As New List(Of Label) From {
        My.Forms.frmAVCViewer.lblAVC6_AirfoilSlotHeightUnits,
        My.Forms.frmAVCViewer.lblAVC6_BypassSlotHeightUnits,
        My.Forms.frmAVCViewer.lblAVC6_MaxHorzSashHeightUnits,
        My.Forms.frmAVCViewer.lblAVC6_MaxHorzSashWidthUnits,
        My.Forms.frmAVCViewer.lblAVC6_MaxVertSashHeightUnits,
        My.Forms.frmAVCViewer.lblAVC6_MaxVertSashWidthUnits
    }

    ''' <summary>
    ''' Holds the six sash dimension text boxes in the same order as the first six entries of
    ''' AVC6ConverterSashList, and they are the same objects. The list is typed as TextBox, so
    ''' callers can use TextBox members on each entry directly, unlike the Control-typed lists.
    ''' MaxVertWidth is at 0, AirFoilSlotHeight at 2 and MaxHorzHeight at 5.
    ''' </summary>
    Friend AVCConverterLinearTextBoxes As New List(Of TextBox) From {
        My.Forms.frmAVCConverter.tbAVC6_sashDefMaxVertWidthFt,
        My.Forms.frmAVCConverter.tbAVC6_sashDefMaxVertHeightFt,
        My.Forms.frmAVCConverter.tbAVC6_sashDefAirFoilSlotHeightFt,
        My.Forms.frmAVCConverter.tbAVC6_sashDefBypassSlotHeightFt,
        My.Forms.frmAVCConverter.tbAVC6_sashDefMaxHorzWidthFt,
        My.Forms.frmAVCConverter.tbAVC6_sashDefMaxHorzHeightFt
    }

    ''' <summary>
    ''' Holds the viewer's six sash dimension text boxes, the same objects as the first six entries
    ''' of AVC6ViewerSashList and in the same order as AVCConverterLinearTextBoxes. An index here
    ''' and the same index in the converter list name the same dimension on the two forms. Like the
    ''' other lists, it is built from the viewer default instance that exists when the module first
    ''' initializes.
    ''' </summary>
    Friend AVCViewerLinearTextBoxes As New List(Of TextBox) From {
        My.Forms.frmAVCViewer.tbAVC6_sashDefMaxVertWidthFt,
        My.Forms.frmAVCViewer.tbAVC6_sashDefMaxVertHeightFt,
        My.Forms.frmAVCViewer.tbAVC6_sashDefAirFoilSlotHeightFt,
        My.Forms.frmAVCViewer.tbAVC6_sashDefBypassSlotHeightFt,
        My.Forms.frmAVCViewer.tbAVC6_sashDefMaxHorzWidthFt,
        My.Forms.frmAVCViewer.tbAVC6_sashDefMaxHorzHeightFt
    }
End Module
