' Holds the program's shared state: fixed prompt captions and return codes, registry value names,
' model code strings, and many mutable fields for controller readings, settings and mode flags.
' The only executable code is the shared constructor of PublicMessageOptions, which fills its
' caption arrays before any of them is first read. The remaining fields start with their type
' defaults, except MaxFlashWrites and saveArray. Option Strict Off lets fields declared without a
' type become Object and be used late-bound. Option Explicit On still requires every variable to
' be declared.
Option Strict Off
Option Explicit On


''' <summary>
''' Members of a Module are implicitly Shared and can be named without qualification anywhere in the
''' project, so each field below is one process-wide value that any code can read or overwrite.
''' </summary>
Module Mod1_PublicVars

    ''' <summary>
    ''' Each field is typed Object but holds a String array: OKONLY through PREVIOUSSTANDARDCANCEL
    ''' hold button captions, and CRITICAL, EXCLAMATION and INFORMATION each hold one word. Because
    ''' the fields are Public Shared and not ReadOnly, any code can replace an array for the rest of
    ''' the run.
    ''' </summary>
    Friend Structure PublicMessageOptions ' action items
        Public Shared OKONLY As Object
        Public Shared OKCANCEL As Object
        Public Shared YESNO As Object
        Public Shared YESNOCANCEL As Object
        Public Shared PREVIOUSSTANDARDCANCEL As Object
        Public Shared CRITICAL As Object
        Public Shared EXCLAMATION As Object
        Public Shared INFORMATION As Object

        ''' <summary>
        ''' Runs once, before the first access to any shared member of the structure. As a result,
        ''' reading OKCANCEL through the structure yields {"OK", "Cancel"}, never Nothing.
        ''' </summary>
        Shared Sub New()
            OKONLY = New String() {"OK"}

            OKCANCEL = New String() {"OK", "Cancel"}

            YESNO = New String() {"Yes", "No"}

            YESNOCANCEL = New String() {"Yes", "No", "Cancel"}

            PREVIOUSSTANDARDCANCEL = New String() {"Previous", "Standard", "Cancel"}

            CRITICAL = New String() {"CRITICAL"}
            EXCLAMATION = New String() {"EXCLAMATION"}
            INFORMATION = New String() {"INFORMATION"}
        End Sub
    End Structure


    ''' <summary>
    ''' Each caption used in PublicMessageOptions has its own distinct code: OK 1, Cancel 2, Yes 3,
    ''' No 4, Previous 5 and Standard 6. No code is 0, so a zero Integer matches none of them.
    ''' </summary>
    Friend Structure PublicMessageReturn
        Public Const OK As Integer = 1
        Public Const CANCEL As Integer = 2
        Public Const YES As Integer = 3
        Public Const NO As Integer = 4
        Public Const PREVIOUS As Integer = 5
        Public Const STANDARD As Integer = 6
    End Structure
    ''' <summary>
    ''' The path lies under HKEY_CURRENT_USER, so values stored there are kept separately for each
    ''' Windows user. The constants that follow are value names beneath this key.
    ''' </summary>
    Friend Const REGISTRYPATH As String = "HKEY_CURRENT_USER\Software\Valdarel LLC.\AccuValve Insight"
    Friend Const PRODUCT_KEY As String = "Product Key"
    Friend Const USER_KEY As String = "User Level"
    Friend Const VALID_KEY As String = "Valid Key"
    Friend Const INSTALL_KEY As String = "File Updated Installed"
    Friend Const SERIAL As String = "Serial"
    Friend Const OLD_PRODUCT_KEY As String = "Old Product Key"

    Friend DashboardMaximized As Boolean
    Friend SnipIt As Boolean
    ''' <summary>
    ''' Point is a structure, so ParentLocation starts at (0,0) rather than Nothing.
    ''' </summary>
    Friend ParentLocation As Point

    Friend Const CURRENTCONFIGFILESNAME As String = "AVC6_and_GARVIDEX6_Standard_Default_Files_EVALUATION_03122019"

    ''' <summary>
    ''' Model codes are plain strings. The default binary comparison is case-sensitive, so "garvidex6000"
    ''' will not match.
    ''' </summary>
    Friend Const GARVIDEX3000 As String = "GARVIDEX3000"
    Friend Const GARVIDEX4000 As String = "GARVIDEX4000"
    Friend Const GARVIDEX6000 As String = "GARVIDEX6000"
    Friend Const AVC2000 As String = "AVC2000"
    Friend Const AVC4000 As String = "AVC4000"
    Friend Const AVC5000 As String = "AVC5000"
    Friend Const AVC6000 As String = "AVC6000"

    Public FlashCount As Integer
    ''' <summary>
    ''' This is the only numeric field with an initializer. FlashCount and the other counters start
    ''' at 0, while MaxFlashWrites starts at 9999.
    ''' </summary>
    Public MaxFlashWrites As Integer = 9999
    Public TotalWaitSeconds As Integer
    Public SleepX As Integer
    Public OffLineMode As Boolean
    Public ForceCloseFromMainUI As Boolean
    Public DebugModeFlag As Boolean
    Public DebugModeVFlag As Boolean
    ''' <summary>
    ''' Declared without a type, so under Option Strict Off it is Object and starts as Nothing.
    ''' Arithmetic or comparison on it is resolved at run time. The same applies to CommPort,
    ''' CommBaud, the three Communications color fields, MessageResponse, macAddress, v1 to v19 and
    ''' the three units fields.
    ''' </summary>
    Public TotalSeconds
    Public NeedToCommitToFlash As Boolean
    Public WriteToFlashMax As Boolean
    Public AutopollEnable As Boolean
    Public ForceRegistrationForm As Boolean
    Public FormIsResizing As Boolean
    Public ValidKeyPressed As Boolean
    Public PollForData As Boolean
    Public UseFileEncryption As Boolean
    Public ResponceString As String
    Public CloneController As Boolean
    Public AVTupdateAvailable As Boolean
    Public DisableToolTips As Boolean
    Public CommPort
    Public CommBaud
    Public UserLevel As String
    Public CommunicationsErrorColor
    Public CommunicationsNormalColor
    Public CommunicationsColor
    ''' <summary>
    ''' ValidKeyPosFloat contains the characters of ValidKeyPosInt plus a period, and ValidKeySn
    ''' contains those digits plus V and T. All three are fixed character strings.
    ''' </summary>
    Public Const ValidKeyPosInt As String = "0123456789"
    Public Const ValidKeyPosFloat As String = ".0123456789"
    Public Const ValidKeySn As String = "VT0123456789"
    Public ViewParameterSettings As String
    Public MessageResponse
    ''' <summary>
    ''' Declared without bounds, so the array is Nothing until a ReDim or an assignment. Indexing it
    ''' before then throws NullReferenceException.
    ''' </summary>
    Public ActiveMeasuredValue() As Double
    Public TotalFlowCfmAverage As Double
    Public TotalFlowCfmAverageMin As Double
    Public TotalFlowCfmAverageMax As Double
    Public BypassMsgBoxPrompt As Boolean
    Public DeviceType As String
    Public DisplayHelpFromCommunications As Boolean
    Public PollForDataPrior As Boolean
    Public CommDoUntilResponseTime As Integer

    Public FactoryMode As Boolean

    Public ShowAllComm As Boolean

    Public CalibrationMode As Boolean
    Public LogRx As Boolean
    Public LogTx As Boolean
    Public LogRxErrors As Boolean

    Public SplashScreenDisplayed As Boolean

    Public ProductKey As String
    ''' <summary>
    ''' False until set, just as ProductKey is Nothing until assigned.
    ''' </summary>
    Public KeyValid As Boolean

    ' from Controller
    Public sMBserial As String
    Public TransmitterVersion As String
    Public TransmitterCompileDate As String
    Public DisplayVersion As String

    Public FtuneFilterMax As Double
    Public FtunefAtFilterMax As Double
    Public Hi_LoCutoffRatio1_2 As Double  'added/revised 05/10/18
    Public Hi_LoCutoffRatio3_4 As Double
    Public MinFreq1_2 As Double   '03/01/20
    Public MinFreq3_4 As Double   '03/01/20

    Public UsbValidFrames As Integer
    Public UsbInvalidFrames As Integer

    Public BACnetBoardStatus As Integer             'Bacnet board Avail. (1) or Not-avail(0)
    Public UsbPowerStatus As Integer                'Yes(1) or No(2)
    Public AccunetBoardStatus As Integer
    Public AcPowerStatus As Integer
    Public DisplayStatus As Integer
    ''' <summary>
    ''' Friend limits this field to the same assembly, while its neighbouring status fields are
    ''' Public.
    ''' </summary>
    Friend BluetoothBoardStatus As Integer

    Public lfecOn1 As Integer
    Public lfecOn2 As Integer
    Public lfecOn3 As Integer
    Public lfecOn4 As Integer
    Public lfecOff1 As Integer
    Public lfecOff2 As Integer
    Public lfecOff3 As Integer
    Public lfecOff4 As Integer
    Public LFECCutDisable1_2 As Double
    Public LFECCutEnable1_2 As Double
    Public LFECCutDisable3_4 As Double
    Public LFECCutEnable3_4 As Double
    Public HzToDisableLFEC1SideFlow As Double
    Public ValvePercentToDisableLFEC1SideFlow As Double
    Public DemoModeCurrentState As Integer
    Public maxCfm1_2 As Double
    Public maxCfm3_4 As Double
    Public maxCfmLocal As Double
    Public maxCfmSystem As Double
    ' Cpu Information
    Public CpuIdNumber As String
    Public CpuPassword As String
    Public CpuTypeNumber As Integer
    ' Analog Output 1 Config
    Public AoCfg1 As String
    Public AoCfg1Mode As Integer
    Public AoCfg1Units As String
    Public AoCfg1UserSetting As Double
    Public AoPoll1 As String
    Public AoPoll1Value As Double
    ' Cfm Calibration Setup
    Public ElecSerialNumber As String
    Public ActiveChannels As Integer
    Public CfmCal0 As Integer
    Public CfmCal0Ch1_2LowHz As Integer
    Public CfmCal0Ch1_2LowCfm As Integer
    Public CfmCal0Ch1_2HighHz As Integer
    Public CfmCal0Ch1_2HighCfm As Integer
    '=================================
    Public CfmCal1 As Integer
    Public CfmCal1Ch3_4LowHz As Integer
    Public CfmCal1Ch3_4LowCfm As Integer
    Public CfmCal1Ch3_4HighHz As Integer
    Public CfmCal1Ch3_4HighCfm As Integer
    Public flUnitsBacnet As Integer
    Public flUnitsDisplay As Integer
    Public RawHz1 As Integer
    Public RawHz2 As Integer
    Public RawHz3 As Integer
    Public RawHz4 As Integer
    Public macAddress
    Public adjCfm0 As Double
    Public adjCfm1 As Double
    Public aoScale1 As String
    Public aoScale1FullScaleOutput As Double
    Public aoScale1Cal1x As Double
    Public aoScale1Cal1y As Double
    Public aoScale1Cal2x As Double
    Public aoScale1Cal2y As Double
    Public aoScale1MinOutput As Double
    Public aoScale1Maxoutput As Double
    Public DuctArea As Double
    Public TotalFlowCfm As Double
    Public DevTagString As String
    Public DevModelString As String
    Public DevMfrDate As String

    Public BACnetSpeed As String
    Public BACnetDeviceObjectName As String
    Public BACnetDeviceObjectDescription As String
    Public BACnetInterfaceUp As Integer
    Public BACnetValidFrames As Integer
    Public BACnetInvalidFrames As Integer
    Public BACnetUnwantedFrames As Integer
    Public flashDirty As Integer
    Public BACnetDeviceId As Integer

    Public CfmFilter As Double
    Public AO1Filter As Double
    'System Setup Parameters
    Public v1
    Public v2
    Public v3
    Public v4
    Public v5
    Public v6
    Public v7
    Public v8
    Public v9
    Public V10
    Public v11
    Public v12
    Public v13
    Public v14
    Public v15
    Public v16
    Public v17
    Public v18
    Public v19

    Public VolumeUnits
    Public DuctAreaUnits
    Public DuctSizeUnits

    ' AccuNet Variables
    Public AccuNetTotalFlowCfm As Double
    Public AccuNetId As String
    Public AccuNetCpuId As String
    Public AccuNetCpuType As String                 'Primary Cpu or Backup Cpu
    Public AccuNetEsn As String
    Public AccuNetFlDirty As String
    Public AccuNetFlshCnt As Double
    Public AccuNetHostEsn As String
    Public AccuNetName As String                    'ToolTag name
    Public AccuNetNodeMap1 As String
    Public AccuNetNodeMap2 As String
    Public AccuNetNodeMap3 As String
    Public AccuNetNodeMap4 As String
    Public AccuNetSum1 As String                    'Summation Element Status for total 
    Public AccuNetSum2 As String
    Public AccuNetTotalizerTotal As Double          'TFCFM value for total  
    Public AccuNetVarOut As String
    Public AccuNetVersion As String                 'Software version 
    Public AccuNetStatus As String                  'AccunetLive 

    Public RequestAimTotalizerList As Boolean
    Public AimTotalizerListing As String            'this is the listing of totalizers
    Public GenerateNewAccunetConfigurationFile As Boolean
    Public AccuNetNetworkFileName As String         'this is just the file name

    Public DeviceAvailable As Boolean
    ''' <summary>
    ''' Created when the module initializes, so the list starts empty rather than Nothing.
    ''' saveString, by contrast, starts as Nothing. List(Of String) is not synchronized, so
    ''' concurrent writers to this single shared instance would need their own locking.
    ''' </summary>
    Public saveArray As New List(Of String)
    Public saveString As String

    ''' <summary>
    ''' Like the other String fields, this is Nothing until assigned.
    ''' </summary>
    Public GARVIDEXFirmwareLevelTest As String
End Module
