''' <summary>
''' Holds two parallel sets of device settings, mostly one User_ and one Factory_ field per setting,
''' as module-level Friend fields that any form or module in the assembly can read or write without
''' an instance. Nothing here initializes them, so strings start as Nothing and numbers as zero
''' until other code assigns them. No ordering or locking is enforced, so a reader depends on other
''' code having filled a field first.
''' </summary>
Module SharedVariables
    ' Stores variables shared between forms and modules
    'USER CALIBRATIONS

    Friend User_ActiveChannels As String
    Friend Factory_ActiveChannels As String
    ''' <summary>
    ''' With one As clause after a comma list, every name in the list takes that type, so both
    ''' fields on each of these lines are Double.
    ''' </summary>
    Friend User_adjCfm0, User_adjCfm1 As Double
    Friend Factory_adjCfm0, Factory_adjCfm1 As Double
    Friend User_AccuNetId As String
    Friend Factory_AccunNetId As String

    Friend User_BACnetSpeed As String
    Friend User_BACnetDeviceObjectName As String
    Friend User_BACnetDeviceObjectDescription As String
    Friend Factory_BACnetSpeed As String
    Friend Factory_BACnetDeviceObjectName As String
    Friend Factory_BACnetDeviceObjectDescription As String

    ''' <summary>
    ''' Unlike the string BACnet fields above, these are Integer, so they read as 0 rather than
    ''' Nothing before being set.
    ''' </summary>
    Friend User_BACnetDeviceId As Integer
    Friend Factory_BACnetDeviceId As Integer
    ''' <summary>
    ''' These Factory_ fields have no User_ counterpart in this module, and the ble and timeout
    ''' values are strings, so any numeric or boolean use needs a conversion by the caller.
    ''' </summary>
    Friend Factory_BTTagNumber As String
    Friend Factory_bleEnabled As String
    Friend Factory_bleConfigured As String
    Friend Factory_bleRequestsTimeout As String
    Friend Factory_resetBluetoothTimeout As String


    ''' <summary>
    ''' The calibration points are Integer while limits such as maxCfm and MinFreq are Double, so
    ''' moving values between them needs a conversion.
    ''' </summary>
    Friend User_CfmCal0 As Integer
    Friend User_CfmCal0Ch1_2LowHz, User_CfmCal0Ch1_2LowCfm As Integer
    Friend User_CfmCal0Ch1_2HighHz, User_CfmCal0Ch1_2HighCfm As Integer
    Friend Factory_CfmCal0 As Integer
    Friend Factory_CfmCal0Ch1_2LowHz, Factory_CfmCal0Ch1_2LowCfm As Integer
    Friend Factory_CfmCal0Ch1_2HighHz, Factory_CfmCal0Ch1_2HighCfm As Integer

    Friend User_CfmCal1 As Integer
    Friend User_CfmCal1Ch3_4LowHz, User_CfmCal1Ch3_4LowCfm As Integer
    Friend User_CfmCal1Ch3_4HighHz, User_CfmCal1Ch3_4HighCfm As Integer
    Friend Factory_CfmCal1 As Integer
    Friend Factory_CfmCal1Ch3_4LowHz, Factory_CfmCal1Ch3_4LowCfm As Integer
    Friend Factory_CfmCal1Ch3_4HighHz, Factory_CfmCal1Ch3_4HighCfm As Integer

    Friend User_CpuIdNumber As String
    Friend Factory_CpuIdNumber As String
    Friend User_CpuPassword As String
    Friend Factory_CpuPassword As String
    Friend User_eSn As String
    Friend Factory_eSn As String

    Friend User_DuctArea As Double
    Friend Factory_DuctArea As Double
    Friend User_Hi_LoCutoffRatio1_2, User_Hi_LoCutoffRatio3_4 As Double
    Friend User_MinFreq1_2, User_MinFreq3_4 As Double
    Friend Factory_Hi_LoCutoffRatio1_2, Factory_Hi_LoCutoffRatio3_4 As Double
    Friend Factory_MinFreq1_2, Factory_MinFreq3_4 As Double

    Friend User_FlashCount As Integer
    Friend Factory_FlashCount As Integer

    Friend User_FtunFilterMax, User_FtunefAtFilterMax As Double
    Friend Factory_FtunFilterMax, Factory_FtunefAtFilterMax As Double
    Friend User_LFECCutDisable1_2, User_LFECCutEnable1_2 As Double
    Friend User_LFECCutDisable3_4, User_LFECCutEnable3_4 As Double
    Friend User_HzToDisableLFEC1SideFlow, User_ValvePercentToDisableLFEC1SideFlow As Double
    Friend Factory_LFECCutDisable1_2, Factory_LFECCutEnable1_2 As Double
    Friend Factory_LFECCutDisable3_4, Factory_LFECCutEnable3_4 As Double
    Friend Factory_HzToDisableLFEC1SideFlow, Factory_ValvePercentToDisableLFEC1SideFlow As Double

    Friend User_lfecOff1, User_lfecOff2 As Integer
    Friend User_lfecOff3, User_lfecOff4 As Integer
    Friend Factory_lfecOff1, Factory_lfecOff2 As Integer
    Friend Factory_lfecOff3, Factory_lfecOff4 As Integer

    Friend User_lfecOn1, User_lfecOn2 As Integer
    Friend User_lfecOn3, User_lfecOn4 As Integer
    Friend Factory_lfecOn1, Factory_lfecOn2 As Integer
    Friend Factory_lfecOn3, Factory_lfecOn4 As Integer

    ''' <summary>
    ''' With no As clause, these fields are typed Object and accept any assigned value, with late
    ''' binding on use.
    ''' </summary>
    Friend User_macAddress
    Friend Factory_macAddress

    Friend User_maxCfm1_2, User_maxCfm3_4 As Double
    Friend Factory_maxCfm1_2, Factory_maxCfm3_4 As Double

    Friend User_DevMfrDate As String
    Friend Factory_DevMfrDate As String
    Friend User_DevModelString As String
    Friend Factory_DevModelString As String
    Friend User_DevTagString As String
    Friend Factory_DevTagString As String


    ''' <summary>
    ''' These are strings with Factory_ counterparts below, and they stay Nothing until assigned.
    ''' </summary>
    Friend User_BoardVersion As String
    Friend User_CompileDate As String
    Friend User_DisplayVersion As String

    Friend Factory_BoardVersion As String
    Friend Factory_CompileDate As String
    Friend Factory_DisplayVersion As String

End Module
