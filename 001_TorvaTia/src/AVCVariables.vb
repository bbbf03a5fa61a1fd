''' <summary>
''' One shared copy of every field exists for the whole application, and Friend makes each one
''' readable and writable from anywhere in the assembly. A value set for a controller stays until
''' something overwrites it. It is not cleared between reads of different controllers.
''' </summary>
Module AVCVariables
    ''' <summary>actuator ranges </summary>
    Friend AVC5_actLimit_lo As String

    ''' <summary>
    ''' An XML summary applies only to the declaration that directly follows it. Each summary in
    ''' this module therefore documents one field, not the whole group under it.
    ''' </summary>
    Friend AVC5_actLimit_hi As String

    ''' <summary>
    ''' The percent and delay values sit beside the lo and hi limits as plain text, with no unit,
    ''' range or number format fixed here, so code that reads them must convert first. With Option
    ''' Strict Off, comparing one of these strings to a number converts the string to Double, so
    ''' "10" &lt; 9 is False. Comparing two of these strings to each other compares text, so "10"
    ''' &lt; "9" is True.
    ''' </summary>
    Friend AVC5_actLimit_ActuatorDeviationFaultPercent As String
    Friend AVC5_actLimit_ActuatorFaultInDelay As String

    ''' <summary>
    ''' The AVC6 fields repeat the AVC5 names with only the prefix changed. Fields cannot be indexed
    ''' by controller number. Code that serves both controllers either branches on the controller
    ''' and names each field, or builds the name as text and looks it up by reflection on the
    ''' module, where a misspelt name fails only at run time.
    ''' </summary>
    Friend AVC6_actLimit_lo As String
    Friend AVC6_actLimit_hi As String

    ''' <summary>
    ''' As with AVC5, a field that has never been assigned is Nothing. CDbl or CInt on text that is
    ''' not a number throws InvalidCastException. Both follow the current culture, so a value
    ''' written with a comma as decimal separator can convert differently on a machine with other
    ''' regional settings.
    ''' </summary>
    Friend AVC6_actLimit_ActuatorDeviationFaultPercent As String
    Friend AVC6_actLimit_ActuatorFaultInDelay As String

    ''' <summary>Actuator Overrides</summary>
    Friend AVC5_actOvr_Enabled As String
    ''' <summary>
    ''' Enabled and Position are stored separately, and nothing here ties one to the other. Setting
    ''' Position does not set Enabled, and a Position value stays in place after Enabled changes
    ''' until something overwrites it.
    ''' </summary>
    Friend AVC5_actOvr_Position As String

    ''' <summary>
    ''' The AVC6 override pair mirrors AVC5 and is independent of it, so writing one controller's
    ''' override leaves the other's untouched.
    ''' </summary>
    Friend AVC6_actOvr_Enabled As String
    Friend AVC6_actOvr_Position As String

    ''' <summary>
    ''' Analog input scales are numbered 1 to 4. Each block has the same 17 fields for each
    ''' controller, so a field added to one block belongs in all eight blocks.
    ''' </summary>
    Friend AVC5_aiScale1_FullScaleInput As String
    ''' <summary>
    ''' Within a block the fields are one FullScaleInput and one Vref, a primary calibration of two
    ''' x,y points, a Type with four numbered parameters, a secondary calibration of two more x,y
    ''' points, and a min and max input. A point's x and y are separate strings, so code that
    ''' changes one point must write both halves.
    ''' </summary>
    Friend AVC5_aiScale1_Vref As String
    Friend AVC5_aiScale1_PrimaryCal1x As String
    Friend AVC5_aiScale1_PrimaryCal1y As String
    Friend AVC5_aiScale1_PrimaryCal2x As String
    Friend AVC5_aiScale1_PrimaryCal2y As String
    Friend AVC5_aiScale1_Type As String
    ''' <summary>
    ''' TypeP1 to TypeP4 are numbered from 1, like the scales themselves, unlike the groups in this
    ''' module that start at 0.
    ''' </summary>
    Friend AVC5_aiScale1_TypeP1 As String
    Friend AVC5_aiScale1_TypeP2 As String
    Friend AVC5_aiScale1_TypeP3 As String
    Friend AVC5_aiScale1_TypeP4 As String
    Friend AVC5_aiScale1_SecondaryCal1x As String
    Friend AVC5_aiScale1_SecondaryCal1y As String
    Friend AVC5_aiScale1_SecondaryCal2x As String
    Friend AVC5_aiScale1_SecondaryCal2y As String
    ''' <summary>
    ''' MinInput and MaxInput are two independent strings. Nothing here checks that the minimum is
    ''' below the maximum or that either holds numeric text.
    ''' </summary>
    Friend AVC5_aiScale1_MinInput As String
    Friend AVC5_aiScale1_MaxInput As String

    ''' <summary>
    ''' The blocks interleave by scale number: AVC5 scale 1, AVC6 scale 1, AVC5 scale 2 and so on.
    ''' The scale digit sits in the middle of each name, after aiScale and before the underscore, so
    ''' a text search for one controller's scale must include both the prefix and the digit.
    ''' </summary>
    Friend AVC6_aiScale1_FullScaleInput As String
    Friend AVC6_aiScale1_Vref As String
    Friend AVC6_aiScale1_PrimaryCal1x As String
    Friend AVC6_aiScale1_PrimaryCal1y As String
    Friend AVC6_aiScale1_PrimaryCal2x As String
    Friend AVC6_aiScale1_PrimaryCal2y As String
    Friend AVC6_aiScale1_Type As String
    Friend AVC6_aiScale1_TypeP1 As String
    Friend AVC6_aiScale1_TypeP2 As String
    Friend AVC6_aiScale1_TypeP3 As String
    Friend AVC6_aiScale1_TypeP4 As String
    Friend AVC6_aiScale1_SecondaryCal1x As String
    Friend AVC6_aiScale1_SecondaryCal1y As String
    Friend AVC6_aiScale1_SecondaryCal2x As String
    Friend AVC6_aiScale1_SecondaryCal2y As String
    Friend AVC6_aiScale1_MinInput As String
    Friend AVC6_aiScale1_MaxInput As String

    ''' <summary>
    ''' Scale 2 for AVC5 matches scale 1 suffix for suffix, so a routine written for scale 1 carries
    ''' over by changing only the digit after aiScale.
    ''' </summary>
    Friend AVC5_aiScale2_FullScaleInput As String
    Friend AVC5_aiScale2_Vref As String
    Friend AVC5_aiScale2_PrimaryCal1x As String
    Friend AVC5_aiScale2_PrimaryCal1y As String
    Friend AVC5_aiScale2_PrimaryCal2x As String
    Friend AVC5_aiScale2_PrimaryCal2y As String
    Friend AVC5_aiScale2_Type As String
    Friend AVC5_aiScale2_TypeP1 As String
    Friend AVC5_aiScale2_TypeP2 As String
    Friend AVC5_aiScale2_TypeP3 As String
    Friend AVC5_aiScale2_TypeP4 As String
    Friend AVC5_aiScale2_SecondaryCal1x As String
    Friend AVC5_aiScale2_SecondaryCal1y As String
    Friend AVC5_aiScale2_SecondaryCal2x As String
    Friend AVC5_aiScale2_SecondaryCal2y As String
    Friend AVC5_aiScale2_MinInput As String
    Friend AVC5_aiScale2_MaxInput As String

    Friend AVC6_aiScale2_FullScaleInput As String
    Friend AVC6_aiScale2_Vref As String
    Friend AVC6_aiScale2_PrimaryCal1x As String
    Friend AVC6_aiScale2_PrimaryCal1y As String
    Friend AVC6_aiScale2_PrimaryCal2x As String
    Friend AVC6_aiScale2_PrimaryCal2y As String
    Friend AVC6_aiScale2_Type As String
    Friend AVC6_aiScale2_TypeP1 As String
    Friend AVC6_aiScale2_TypeP2 As String
    Friend AVC6_aiScale2_TypeP3 As String
    Friend AVC6_aiScale2_TypeP4 As String
    Friend AVC6_aiScale2_SecondaryCal1x As String
    Friend AVC6_aiScale2_SecondaryCal1y As String
    Friend AVC6_aiScale2_SecondaryCal2x As String
    Friend AVC6_aiScale2_SecondaryCal2y As String
    Friend AVC6_aiScale2_MinInput As String
    Friend AVC6_aiScale2_MaxInput As String

    ''' <summary>
    ''' Copying code between blocks touches two parts of each name, the prefix and the digit.
    ''' Missing either one still compiles, because the other name also exists, and the value lands
    ''' in another block's field.
    ''' </summary>
    Friend AVC5_aiScale3_FullScaleInput As String
    Friend AVC5_aiScale3_Vref As String
    Friend AVC5_aiScale3_PrimaryCal1x As String
    Friend AVC5_aiScale3_PrimaryCal1y As String
    Friend AVC5_aiScale3_PrimaryCal2x As String
    Friend AVC5_aiScale3_PrimaryCal2y As String
    Friend AVC5_aiScale3_Type As String
    Friend AVC5_aiScale3_TypeP1 As String
    Friend AVC5_aiScale3_TypeP2 As String
    Friend AVC5_aiScale3_TypeP3 As String
    Friend AVC5_aiScale3_TypeP4 As String
    Friend AVC5_aiScale3_SecondaryCal1x As String
    Friend AVC5_aiScale3_SecondaryCal1y As String
    Friend AVC5_aiScale3_SecondaryCal2x As String
    Friend AVC5_aiScale3_SecondaryCal2y As String
    Friend AVC5_aiScale3_MinInput As String
    Friend AVC5_aiScale3_MaxInput As String

    Friend AVC6_aiScale3_FullScaleInput As String
    Friend AVC6_aiScale3_Vref As String
    Friend AVC6_aiScale3_PrimaryCal1x As String
    Friend AVC6_aiScale3_PrimaryCal1y As String
    Friend AVC6_aiScale3_PrimaryCal2x As String
    Friend AVC6_aiScale3_PrimaryCal2y As String
    Friend AVC6_aiScale3_Type As String
    Friend AVC6_aiScale3_TypeP1 As String
    Friend AVC6_aiScale3_TypeP2 As String
    Friend AVC6_aiScale3_TypeP3 As String
    Friend AVC6_aiScale3_TypeP4 As String
    Friend AVC6_aiScale3_SecondaryCal1x As String
    Friend AVC6_aiScale3_SecondaryCal1y As String
    Friend AVC6_aiScale3_SecondaryCal2x As String
    Friend AVC6_aiScale3_SecondaryCal2y As String
    Friend AVC6_aiScale3_MinInput As String
    Friend AVC6_aiScale3_MaxInput As String

    ''' <summary>
    ''' Scale 4 is the last analog input scale for each controller. There is no scale 0 and no scale
    ''' 5, so a loop that builds these names must run from 1 to 4.
    ''' </summary>
    Friend AVC5_aiScale4_FullScaleInput As String
    Friend AVC5_aiScale4_Vref As String
    Friend AVC5_aiScale4_PrimaryCal1x As String
    Friend AVC5_aiScale4_PrimaryCal1y As String
    Friend AVC5_aiScale4_PrimaryCal2x As String
    Friend AVC5_aiScale4_PrimaryCal2y As String
    Friend AVC5_aiScale4_Type As String
    Friend AVC5_aiScale4_TypeP1 As String
    Friend AVC5_aiScale4_TypeP2 As String
    Friend AVC5_aiScale4_TypeP3 As String
    Friend AVC5_aiScale4_TypeP4 As String
    Friend AVC5_aiScale4_SecondaryCal1x As String
    Friend AVC5_aiScale4_SecondaryCal1y As String
    Friend AVC5_aiScale4_SecondaryCal2x As String
    Friend AVC5_aiScale4_SecondaryCal2y As String
    Friend AVC5_aiScale4_MinInput As String
    Friend AVC5_aiScale4_MaxInput As String

    ''' <summary>
    ''' AVC6 scale 4 closes the analog input group. Each controller ends up with 68 analog input
    ''' fields, four blocks of 17.
    ''' </summary>
    Friend AVC6_aiScale4_FullScaleInput As String
    Friend AVC6_aiScale4_Vref As String
    Friend AVC6_aiScale4_PrimaryCal1x As String
    Friend AVC6_aiScale4_PrimaryCal1y As String
    Friend AVC6_aiScale4_PrimaryCal2x As String
    Friend AVC6_aiScale4_PrimaryCal2y As String
    Friend AVC6_aiScale4_Type As String
    Friend AVC6_aiScale4_TypeP1 As String
    Friend AVC6_aiScale4_TypeP2 As String
    Friend AVC6_aiScale4_TypeP3 As String
    Friend AVC6_aiScale4_TypeP4 As String
    Friend AVC6_aiScale4_SecondaryCal1x As String
    Friend AVC6_aiScale4_SecondaryCal1y As String
    Friend AVC6_aiScale4_SecondaryCal2x As String
    Friend AVC6_aiScale4_SecondaryCal2y As String
    Friend AVC6_aiScale4_MinInput As String
    Friend AVC6_aiScale4_MaxInput As String

    ''' <summary>AO Config</summary>
    Friend AVC5_AoCfg1 As String
    ''' <summary>
    ''' Analog output configs are numbered 1 to 4, matching aiScale and aoScale. The vavCfg, diCfg
    ''' and cavSetName groups start at 0 instead.
    ''' </summary>
    Friend AVC5_AoCfg1Units As String
    ''' <summary>
    ''' Each analog output config block holds four strings: the config value under the bare name,
    ''' then Units, Mode and UserSetting. Changing the bare value does not change its three
    ''' companions, so code that switches a mode must write every field it depends on.
    ''' </summary>
    Friend AVC5_AoCfg1Mode As String
    Friend AVC5_AoCfg1UserSetting As String

    ''' <summary>
    ''' Each AVC6 block follows the AVC5 block with the same number, so the two controllers' copies
    ''' of one output sit next to each other.
    ''' </summary>
    Friend AVC6_AoCfg1 As String
    Friend AVC6_AoCfg1Units As String
    Friend AVC6_AoCfg1Mode As String
    Friend AVC6_AoCfg1UserSetting As String

    Friend AVC5_AoCfg2 As String
    Friend AVC5_AoCfg2Units As String
    Friend AVC5_AoCfg2Mode As String
    Friend AVC5_AoCfg2UserSetting As String

    Friend AVC6_AoCfg2 As String
    Friend AVC6_AoCfg2Units As String
    Friend AVC6_AoCfg2Mode As String

    ''' <summary>
    ''' The blank line above has no effect. This field still belongs to the AVC6 output 2 block,
    ''' which has the same four fields as every other output config block.
    ''' </summary>
    Friend AVC6_AoCfg2UserSetting As String

    Friend AVC5_AoCfg3 As String
    Friend AVC5_AoCfg3Units As String
    Friend AVC5_AoCfg3Mode As String
    Friend AVC5_AoCfg3UserSetting As String

    Friend AVC6_AoCfg3 As String
    Friend AVC6_AoCfg3Units As String
    Friend AVC6_AoCfg3Mode As String
    Friend AVC6_AoCfg3UserSetting As String

    Friend AVC5_AoCfg4 As String
    Friend AVC5_AoCfg4Units As String
    Friend AVC5_AoCfg4Mode As String
    Friend AVC5_AoCfg4UserSetting As String

    Friend AVC6_AoCfg4 As String
    Friend AVC6_AoCfg4Units As String
    Friend AVC6_AoCfg4Mode As String

    ''' <summary>
    ''' As with output 2, the blank line does not split the block. This field completes AVC6 output
    ''' 4, giving each controller 16 output config fields.
    ''' </summary>
    Friend AVC6_AoCfg4UserSetting As String

    ''' <summary>AO Scale details</summary>
    Friend AVC5_aoScale1 As String
    ''' <summary>
    ''' Each analog output scale block has the same eight fields for each controller, numbered 1 to
    ''' 4.
    ''' </summary>
    Friend AVC5_aoScale1FullScaleOutput As String
    ''' <summary>
    ''' Output scales have a single calibration of two x,y points, Cal1 and Cal2, with no Primary or
    ''' Secondary part as the analog input scales have. Code that moves values between an input
    ''' scale and an output scale cannot rely on matching suffixes.
    ''' </summary>
    Friend AVC5_aoScale1Cal1x As String
    Friend AVC5_aoScale1Cal1y As String
    Friend AVC5_aoScale1Cal2x As String
    Friend AVC5_aoScale1Cal2y As String
    ''' <summary>
    ''' MinOutput and the Maxoutput field below are independent strings, and nothing here keeps them
    ''' in order.
    ''' </summary>
    Friend AVC5_aoScale1MinOutput As String
    ''' <summary>
    ''' VB identifiers are case-insensitive, so a reference written as MaxOutput resolves to this
    ''' Maxoutput field, and the same holds for every Maxoutput below.
    ''' </summary>
    Friend AVC5_aoScale1Maxoutput As String

    ''' <summary>
    ''' As with AoCfg, each output scale block starts with a field under the bare name, here
    ''' AVC6_aoScale1, held apart from its seven suffixed fields.
    ''' </summary>
    Friend AVC6_aoScale1 As String
    Friend AVC6_aoScale1FullScaleOutput As String
    Friend AVC6_aoScale1Cal1x As String
    Friend AVC6_aoScale1Cal1y As String
    Friend AVC6_aoScale1Cal2x As String
    Friend AVC6_aoScale1Cal2y As String
    Friend AVC6_aoScale1MinOutput As String
    Friend AVC6_aoScale1Maxoutput As String

    Friend AVC5_aoScale2 As String
    Friend AVC5_aoScale2FullScaleOutput As String
    Friend AVC5_aoScale2Cal1x As String
    Friend AVC5_aoScale2Cal1y As String
    Friend AVC5_aoScale2Cal2x As String
    Friend AVC5_aoScale2Cal2y As String
    Friend AVC5_aoScale2MinOutput As String
    Friend AVC5_aoScale2Maxoutput As String

    Friend AVC6_aoScale2 As String
    Friend AVC6_aoScale2FullScaleOutput As String
    Friend AVC6_aoScale2Cal1x As String
    Friend AVC6_aoScale2Cal1y As String
    Friend AVC6_aoScale2Cal2x As String
    Friend AVC6_aoScale2Cal2y As String
    Friend AVC6_aoScale2MinOutput As String
    Friend AVC6_aoScale2Maxoutput As String

    ''' <summary>
    ''' Output scales 2, 3 and 4 interleave by scale number as the input scales do. Each has eight
    ''' fields per controller, so each controller has 32 output scale fields.
    ''' </summary>
    Friend AVC5_aoScale3 As String
    Friend AVC5_aoScale3FullScaleOutput As String
    Friend AVC5_aoScale3Cal1x As String
    Friend AVC5_aoScale3Cal1y As String
    Friend AVC5_aoScale3Cal2x As String
    Friend AVC5_aoScale3Cal2y As String
    Friend AVC5_aoScale3MinOutput As String
    Friend AVC5_aoScale3Maxoutput As String

    Friend AVC6_aoScale3 As String
    Friend AVC6_aoScale3FullScaleOutput As String
    Friend AVC6_aoScale3Cal1x As String
    Friend AVC6_aoScale3Cal1y As String
    Friend AVC6_aoScale3Cal2x As String
    Friend AVC6_aoScale3Cal2y As String
    Friend AVC6_aoScale3MinOutput As String
    Friend AVC6_aoScale3Maxoutput As String

    Friend AVC5_aoScale4 As String
    Friend AVC5_aoScale4FullScaleOutput As String
    Friend AVC5_aoScale4Cal1x As String
    Friend AVC5_aoScale4Cal1y As String
    Friend AVC5_aoScale4Cal2x As String
    Friend AVC5_aoScale4Cal2y As String
    Friend AVC5_aoScale4MinOutput As String
    Friend AVC5_aoScale4Maxoutput As String

    ''' <summary>
    ''' AVC6 scale 4 is the last output scale block. Output scale 4 and output config 4 share a
    ''' digit, but nothing in this module ties the two blocks together.
    ''' </summary>
    Friend AVC6_aoScale4 As String
    Friend AVC6_aoScale4FullScaleOutput As String
    Friend AVC6_aoScale4Cal1x As String
    Friend AVC6_aoScale4Cal1y As String
    Friend AVC6_aoScale4Cal2x As String
    Friend AVC6_aoScale4Cal2y As String
    Friend AVC6_aoScale4MinOutput As String
    Friend AVC6_aoScale4Maxoutput As String

    ''' <summary>essential value settings</summary>
    Friend AVC5_avSet1_Mode As String
    ''' <summary>
    ''' Each avSet number carries a different suffix: Mode, oosMinSashPercent and oosVolCtrlStpt.
    ''' The digit labels three distinct settings and does not index copies of one setting.
    ''' </summary>
    Friend AVC5_avSet2_oosMinSashPercent As String
    Friend AVC5_avSet3_oosVolCtrlStpt As String

    ''' <summary>
    ''' AVC6 repeats the same three settings, and each digit lines up with the AVC5 field that has
    ''' the same suffix.
    ''' </summary>
    Friend AVC6_avSet1_Mode As String
    Friend AVC6_avSet2_oosMinSashPercent As String
    Friend AVC6_avSet3_oosVolCtrlStpt As String

    ''' <summary>
    ''' Value and Text are two separate strings. Writing one does not update the other, so code that
    ''' changes the setpoint must write both if they are meant to agree.
    ''' </summary>
    Friend AVC5_BACnetFHSetpointValue As String
    Friend AVC5_BACnetFHSetpointText As String

    ''' <summary>
    ''' These flags are numbered Di1 and Di2, while the diCfg blocks below are numbered 0 and 1.
    ''' Nothing in this module says which diCfg block a Di1 or Di2 field matches, so check where
    ''' both are filled before pairing them.
    ''' </summary>
    Friend AVC5_BACnetFHSetpointDi1Enabled As String
    Friend AVC5_BACnetFHSetpointDi2Enabled As String
    Friend AVC5_BACnetFHSetpointDi1State As String
    Friend AVC5_BACnetFHSetpointDi2State As String

    ''' <summary>
    ''' Enabled and State are kept apart for each input, so an input's State field can hold a value
    ''' whatever its Enabled field holds.
    ''' </summary>
    Friend AVC6_BACnetFHSetpointValue As String
    Friend AVC6_BACnetFHSetpointText As String

    Friend AVC6_BACnetFHSetpointDi1Enabled As String
    Friend AVC6_BACnetFHSetpointDi2Enabled As String
    Friend AVC6_BACnetFHSetpointDi1State As String
    Friend AVC6_BACnetFHSetpointDi2State As String

    ''' <summary>Flow Setpoint address' tts_id=106</summary>
    Friend AVC5_cavSet1 As String
    ''' <summary>
    ''' Each controller has four flow setpoint fields, cavSet1 to cavSet4, with no sub-fields. Any
    ''' unit or format comes from the code that assigns them.
    ''' </summary>
    Friend AVC5_cavSet2 As String
    Friend AVC5_cavSet3 As String
    Friend AVC5_cavSet4 As String

    ''' <summary>
    ''' The AVC6 setpoints use the same 1 to 4 numbering and are independent of the AVC5 ones.
    ''' </summary>
    Friend AVC6_cavSet1 As String
    Friend AVC6_cavSet2 As String
    Friend AVC6_cavSet3 As String
    Friend AVC6_cavSet4 As String

    ''' <summary>
    ''' Setpoint names are numbered 0 to 3, while the cavSet fields above are numbered 1 to 4.
    ''' Nothing in this module links a name to a setpoint, so do not assume cavSetName0 belongs to
    ''' cavSet1 without checking where both are filled.
    ''' </summary>
    Friend AVC5_cavSetName0 As String
    ''' <summary>
    ''' The names are declared in pairs, AVC5 then AVC6 for each number. Most groups here instead
    ''' list a whole AVC5 block before the AVC6 block.
    ''' </summary>
    Friend AVC6_cavSetName0 As String

    Friend AVC5_cavSetName1 As String
    Friend AVC6_cavSetName1 As String

    Friend AVC5_cavSetName2 As String
    Friend AVC6_cavSetName2 As String

    Friend AVC5_cavSetName3 As String
    Friend AVC6_cavSetName3 As String

    ''' <summary>CFM Alarm Settings</summary>
    Friend AVC5_cfmAlrmOutDelay As String
    ''' <summary>
    ''' The seven alarm fields keep settings and state side by side: delays, thresholds, polarity
    ''' and the enabled flag next to Status. All are plain strings in one shared place, so a write
    ''' that refreshes Status alone leaves the settings from whatever last wrote them, and the
    ''' reverse.
    ''' </summary>
    Friend AVC5_cfmAlrmIndelay As String
    ''' <summary>
    ''' Lowerthreshold and UpperThreshold are independent strings. Comparing them to each other with
    ''' &lt; or &gt; compares text, so "100" &lt; "20" is True. Converting both to numbers first
    ''' gives numeric order.
    ''' </summary>
    Friend AVC5_cfmAlrmLowerthreshold As String
    Friend AVC5_cfmAlrmUpperThreshold As String
    Friend AVC5_cfmAlrmPolarity As String
    Friend AVC5_cfmAlrmEnabled As String
    Friend AVC5_cfmAlrmStatus As String

    ''' <summary>
    ''' AVC6 repeats the seven alarm fields with the same casing, Indelay and Lowerthreshold
    ''' included.
    ''' </summary>
    Friend AVC6_cfmAlrmOutDelay As String
    Friend AVC6_cfmAlrmIndelay As String
    Friend AVC6_cfmAlrmLowerthreshold As String
    Friend AVC6_cfmAlrmUpperThreshold As String
    Friend AVC6_cfmAlrmPolarity As String
    Friend AVC6_cfmAlrmEnabled As String
    Friend AVC6_cfmAlrmStatus As String

    ''' <summary>
    ''' There is one bias value per controller, with no enable or status companion in this module.
    ''' </summary>
    Friend AVC5_cfmBiasSetValue As String

    Friend AVC6_cfmBiasSetValue As String

    ''' <summary>Deviation Alarm Settings</summary>
    Friend AVC5_devAlrmOutDelay As String
    ''' <summary>
    ''' The deviation alarm has the same seven suffixes as the CFM alarm above, in the same order.
    ''' Code that handles both can share one routine in which only the cfmAlrm or devAlrm part of
    ''' the name differs.
    ''' </summary>
    Friend AVC5_devAlrmIndelay As String
    Friend AVC5_devAlrmLowerthreshold As String
    Friend AVC5_devAlrmUpperThreshold As String
    Friend AVC5_devAlrmPolarity As String
    Friend AVC5_devAlrmEnabled As String
    Friend AVC5_devAlrmStatus As String

    ''' <summary>
    ''' The AVC6 deviation alarm mirrors the AVC5 block field for field.
    ''' </summary>
    Friend AVC6_devAlrmOutDelay As String
    Friend AVC6_devAlrmIndelay As String
    Friend AVC6_devAlrmLowerthreshold As String
    Friend AVC6_devAlrmUpperThreshold As String
    Friend AVC6_devAlrmPolarity As String
    Friend AVC6_devAlrmEnabled As String
    Friend AVC6_devAlrmStatus As String

    ''' <summary>DI Config tts_id=120</summary>
    Friend AVC5_diCfg0ActiveInactiveDelay As String
    ''' <summary>
    ''' The two delays are named for opposite transitions, ActiveInactive and InactiveActive, and
    ''' are stored apart. Swapping the two names in an assignment still compiles and silently
    ''' exchanges the values.
    ''' </summary>
    Friend AVC5_diCfg0InactiveActiveDelay As String
    Friend AVC5_diCfg0Enable As String
    ''' <summary>
    ''' No length or character limit is applied to LcdMessage or any other field here. A String
    ''' field accepts any text assigned to it.
    ''' </summary>
    Friend AVC5_diCfg0LcdMessage As String

    ''' <summary>
    ''' Digital input configs are numbered from 0. Only inputs 0 and 1 have fields, for each
    ''' controller.
    ''' </summary>
    Friend AVC6_diCfg0ActiveInactiveDelay As String
    Friend AVC6_diCfg0InactiveActiveDelay As String
    Friend AVC6_diCfg0Enable As String
    Friend AVC6_diCfg0LcdMessage As String

    ''' <summary>
    ''' AVC5 input 1 comes after AVC6 input 0, so this group is ordered by input number first and
    ''' controller second.
    ''' </summary>
    Friend AVC5_diCfg1ActiveInactiveDelay As String
    Friend AVC5_diCfg1InactiveActiveDelay As String
    Friend AVC5_diCfg1Enable As String
    Friend AVC5_diCfg1LcdMessage As String

    Friend AVC6_diCfg1ActiveInactiveDelay As String
    Friend AVC6_diCfg1InactiveActiveDelay As String
    Friend AVC6_diCfg1Enable As String
    Friend AVC6_diCfg1LcdMessage As String

    '' Flow Control PID Calibration tts_id=137

    Friend AVC5_KiCalLowDp As String
    Friend AVC5_KiCalLowIntegral As String
    Friend AVC5_KiCalHighDp As String
    Friend AVC5_KiCalHighIntegral As String
    Friend AVC5_KiCalFilter As String

    ''' <summary>
    ''' The AVC6 Ki block uses the same five suffixes in the same order as AVC5.
    ''' </summary>
    Friend AVC6_KiCalLowDp As String
    Friend AVC6_KiCalLowIntegral As String
    Friend AVC6_KiCalHighDp As String
    Friend AVC6_KiCalHighIntegral As String
    Friend AVC6_KiCalFilter As String

    ''' <summary>
    ''' The Kp blocks reuse the Ki suffixes exactly, so moving code from one to the other means
    ''' changing only the Ki or Kp part. Both names exist, so a missed change still compiles and
    ''' writes to the other block.
    ''' </summary>
    Friend AVC5_KpCalLowDp As String
    Friend AVC5_KpCalLowIntegral As String
    Friend AVC5_KpCalHighDp As String
    Friend AVC5_KpCalHighIntegral As String
    Friend AVC5_KpCalFilter As String

    Friend AVC6_KpCalLowDp As String
    Friend AVC6_KpCalLowIntegral As String
    Friend AVC6_KpCalHighDp As String
    Friend AVC6_KpCalHighIntegral As String
    Friend AVC6_KpCalFilter As String

    ''' <summary>Digital Output Config tts_id=101</summary>

    Friend AVC5_doSetValue As String
    ''' <summary>
    ''' There are six fields per controller here, starting with the bare doSetValue. Percent,
    ''' timeout, interval and colour values are all text, so any unit a name suggests is neither
    ''' checked nor converted by this module.
    ''' </summary>
    Friend AVC5_doSetMinVolHighFvDevPercent As String
    Friend AVC5_doSetMinVolHighFvTimeout As String
    Friend AVC5_doSetReBeepIntervalMins As String
    Friend AVC5_doSetReBeepExpMins As String
    Friend AVC5_doSetSashClosedLedColor As String

    ''' <summary>
    ''' AVC6 holds the same six digital output settings in the same order.
    ''' </summary>
    Friend AVC6_doSetValue As String
    Friend AVC6_doSetMinVolHighFvDevPercent As String
    Friend AVC6_doSetMinVolHighFvTimeout As String
    Friend AVC6_doSetReBeepIntervalMins As String
    Friend AVC6_doSetReBeepExpMins As String
    Friend AVC6_doSetSashClosedLedColor As String

    '' Energy Conservation Alarm Config

    Friend AVC5_EnrgConsAlrmState As String
    ''' <summary>
    ''' This group spells InDelay and OutDelay with a capital D, unlike the Indelay of the alarm
    ''' groups above. Either casing resolves in code, but a case-sensitive text search for one
    ''' spelling misses the other.
    ''' </summary>
    Friend AVC5_EnrgConsAlrmEnabled As String
    Friend AVC5_EnrgConsAlrmSensorDigitalInput As String
    Friend AVC5_EnrgConsAlrmPresenceDetectedState As String
    Friend AVC5_EnrgConsAlrmSashMaxOpenTrigger As String
    Friend AVC5_EnrgConsAlrmInDelay As String
    Friend AVC5_EnrgConsAlrmOutDelay As String

    ''' <summary>
    ''' The AVC6 group mirrors the seven AVC5 fields, State included.
    ''' </summary>
    Friend AVC6_EnrgConsAlrmState As String
    Friend AVC6_EnrgConsAlrmEnabled As String
    Friend AVC6_EnrgConsAlrmSensorDigitalInput As String
    Friend AVC6_EnrgConsAlrmPresenceDetectedState As String
    Friend AVC6_EnrgConsAlrmSashMaxOpenTrigger As String
    Friend AVC6_EnrgConsAlrmInDelay As String
    Friend AVC6_EnrgConsAlrmOutDelay As String

    ''' <summary>
    ''' There is one flFactor per controller, declared as a pair like the setpoint names.
    ''' </summary>
    Friend AVC5_flFactor As String
    Friend AVC6_flFactor As String

    ''' <summary>Flow Filter Settings tts_id=142</summary>
    Friend AVC5_DisplayedCfmFilter

    ''' <summary>
    ''' This field and the other filter fields in this group have no As clause. They are therefore
    ''' Object, not String, which compiles only with Option Strict Off. They stay Nothing until
    ''' assigned, and any value type can be stored in them, so reading one as text goes through
    ''' late-bound conversion.
    ''' </summary>
    Friend AVC5_AoCfmFilter

    ''' <summary>
    ''' The filters come as Displayed and AO pairs for Cfm, Fv and FaceOpenArea, plus a single
    ''' DisplayedFvSecondFilter with no AO partner, which gives seven Object fields per controller.
    ''' The AO part is written Ao in some names and AO in others, and both resolve the same way.
    ''' </summary>
    Friend AVC5_DisplayedFvFilter

    Friend AVC5_AOFvFilter

    Friend AVC5_DisplayedFaceOpenAreaFilter

    Friend AVC5_AoFaceOpenAreaFilter

    Friend AVC5_DisplayedFvSecondFilter

    ''' <summary>
    ''' The AVC6 filter fields are Object too, with the same seven names. Assigning a number stores
    ''' a boxed number, and comparing two of these fields with = under Option Strict Off uses
    ''' late-bound comparison of whatever types they hold.
    ''' </summary>
    Friend AVC6_DisplayedCfmFilter

    Friend AVC6_AoCfmFilter

    Friend AVC6_DisplayedFvFilter

    Friend AVC6_AOFvFilter

    Friend AVC6_DisplayedFaceOpenAreaFilter

    Friend AVC6_AoFaceOpenAreaFilter

    Friend AVC6_DisplayedFvSecondFilter

    ''' <summary>
    ''' Each controller's flPid block holds seven strings, and the AVC6 block uses the same suffixes
    ''' in the same order. BacPrioLvl and DeadBand are text like the rest, so any numeric range they
    ''' need is not enforced here.
    ''' </summary>
    Friend AVC5_flPid_P As String
    Friend AVC5_flPid_I As String
    Friend AVC5_flPid_D As String
    Friend AVC5_flPid_Action As String
    Friend AVC5_flPid_DeadBand As String
    Friend AVC5_flPid_BacPrioLvl As String
    Friend AVC5_flPid_MinFlow As String

    Friend AVC6_flPid_P As String
    Friend AVC6_flPid_I As String
    Friend AVC6_flPid_D As String
    Friend AVC6_flPid_Action As String
    Friend AVC6_flPid_DeadBand As String
    Friend AVC6_flPid_BacPrioLvl As String
    Friend AVC6_flPid_MinFlow As String

    ''' <summary>Flow Safe Set bacNETDefaultStpt= 144 tts_id</summary>
    Friend AVC5_flSafeSet_bacNETDefaultStpt As String

    ''' <summary>
    ''' This is the AVC6 copy of the BACnet default setpoint. Each controller has only this one
    ''' flSafeSet field.
    ''' </summary>
    Friend AVC6_flSafeSet_bacNETDefaultStpt As String

    ''' <summary>
    ''' BACnet units and display units are held separately for volume and velocity, so the two can
    ''' differ. This module does no conversion between them.
    ''' </summary>
    Friend AVC5_BacNetVolUnits As String
    Friend AVC5_BacNetVelUnits As String
    Friend AVC5_DisplayVolUnits As String
    Friend AVC5_DisplayVelUnits As String
    Friend AVC5_FhDisplayMode As String

    ''' <summary>
    ''' AVC6 keeps its own four unit fields and display mode, which are independent of AVC5.
    ''' </summary>
    Friend AVC6_BacNetVolUnits As String
    Friend AVC6_BacNetVelUnits As String
    Friend AVC6_DisplayVolUnits As String
    Friend AVC6_DisplayVelUnits As String
    Friend AVC6_FhDisplayMode As String


    ''' <summary>Purge Config tts_id=145</summary>
    Friend AVC5_purgeCfgHowPurge As String
    ''' <summary>
    ''' There are four purge fields per controller. PurgeActive sits among HowPurge, PurgeAct and
    ''' PurgeCfm, and each of the four is written independently of the others.
    ''' </summary>
    Friend AVC5_purgeCfgPurgeAct As String
    Friend AVC5_purgeCfgPurgeCfm As String
    Friend AVC5_purgeCfgPurgeActive As String

    Friend AVC6_purgeCfgHowPurge As String
    Friend AVC6_purgeCfgPurgeAct As String
    Friend AVC6_purgeCfgPurgeCfm As String
    Friend AVC6_purgeCfgPurgeActive As String

    ''' <summary>Sash default values</summary>
    Friend AVC5_sashDefMaxVertWidthFt As String
    ''' <summary>
    ''' The fields ending in Ft and those ending in Raw are separate strings. Nothing here converts
    ''' one set into the other or checks that they agree.
    ''' </summary>
    Friend AVC5_sashDefMaxVertHeightFt As String
    Friend AVC5_sashDefAirFoilSlotHeightFt As String
    Friend AVC5_sashDefBypassSlotHeightFt As String
    Friend AVC5_sashDefMaxHorzWidthFt As String
    Friend AVC5_sashDefMaxHorzHeightFt As String
    Friend AVC5_sashDefSashMode As String
    Friend AVC5_sashDefFvOpenAreaAdjust As String
    Friend AVC5_sashDefSashSensorFaultEnable As String
    ''' <summary>
    ''' Each direction has a max and a min raw open value as separate strings, and nothing checks
    ''' that the min is below the max.
    ''' </summary>
    Friend AVC5_sashDefMaxVertOpenRaw As String
    Friend AVC5_sashDefMinVertOpenRaw As String
    Friend AVC5_sashDefMaxHorzOpenRaw As String
    Friend AVC5_sashDefMinHorzOpenRaw As String
    ''' <summary>
    ''' VertSashSensors has no horizontal counterpart, which leaves this block with 14 fields per
    ''' controller.
    ''' </summary>
    Friend AVC5_sashDefVertSashSensors As String

    ''' <summary>
    ''' The AVC6 sash defaults repeat the same 14 fields in the same order.
    ''' </summary>
    Friend AVC6_sashDefMaxVertWidthFt As String
    Friend AVC6_sashDefMaxVertHeightFt As String
    Friend AVC6_sashDefAirFoilSlotHeightFt As String
    Friend AVC6_sashDefBypassSlotHeightFt As String
    Friend AVC6_sashDefMaxHorzWidthFt As String
    Friend AVC6_sashDefMaxHorzHeightFt As String
    Friend AVC6_sashDefSashMode As String
    Friend AVC6_sashDefFvOpenAreaAdjust As String
    Friend AVC6_sashDefSashSensorFaultEnable As String
    Friend AVC6_sashDefMaxVertOpenRaw As String
    Friend AVC6_sashDefMinVertOpenRaw As String
    Friend AVC6_sashDefMaxHorzOpenRaw As String
    Friend AVC6_sashDefMinHorzOpenRaw As String
    Friend AVC6_sashDefVertSashSensors As String

    ''' <summary>
    ''' This field has no AVC5_ or AVC6_ prefix, so both controllers share the one value. It also
    ''' has no As clause, which makes it Object rather than String.
    ''' </summary>
    Friend tempOffset


    ''' <summary>VAV Configuration</summary>
    Friend AVC5_vavCfg0Setpoint As String
    ''' <summary>
    ''' The vavCfg blocks are numbered 0 to 3. Each controller's block holds a setpoint, minimum and
    ''' maximum volume, five alarm groups and a relay-inverted flag, which makes 29 fields. Keep all
    ''' eight blocks identical in shape.
    ''' </summary>
    Friend AVC5_vavCfg0CfmMinVol As String
    ''' <summary>
    ''' Setpoint, CfmMinVol and CfmMaxVol are three separate strings. Nothing here keeps the
    ''' setpoint between the two volumes.
    ''' </summary>
    Friend AVC5_vavCfg0CfmMaxVol As String

    ''' <summary>
    ''' Each of the five alarm groups (Cfm, CfmDev, Fv, FvDev, SashPosition) has an in delay, an out
    ''' delay, a lower limit, an upper limit and an enable flag. The limits are held as separate
    ''' strings, and nothing here requires the lower limit to be below the upper one.
    ''' </summary>
    Friend AVC5_vavCfg0CfmAlarmInDelay As String
    Friend AVC5_vavCfg0CfmAlarmOutDelay As String
    Friend AVC5_vavCfg0CfmAlarmLowerLimit As String
    Friend AVC5_vavCfg0CfmAlarmUpperLimit As String
    Friend AVC5_vavCfg0CfmAlarmEnable As String

    Friend AVC5_vavCfg0CfmDevAlarmInDelay As String
    Friend AVC5_vavCfg0CfmDevAlarmOutDelay As String
    Friend AVC5_vavCfg0CfmDevAlarmLowerLimit As String
    Friend AVC5_vavCfg0CfmDevAlarmUpperLimit As String
    Friend AVC5_vavCfg0CfmDevAlarmEnable As String

    Friend AVC5_vavCfg0FvAlarmInDelay As String
    Friend AVC5_vavCfg0FvAlarmOutDelay As String
    Friend AVC5_vavCfg0FvAlarmLowerLimit As String
    Friend AVC5_vavCfg0FvAlarmUpperLimit As String
    Friend AVC5_vavCfg0FvAlarmEnable As String

    Friend AVC5_vavCfg0FvDevAlarmInDelay As String
    Friend AVC5_vavCfg0FvDevAlarmOutDelay As String
    Friend AVC5_vavCfg0FvDevAlarmLowerLimit As String
    Friend AVC5_vavCfg0FvDevAlarmUpperLimit As String
    Friend AVC5_vavCfg0FvDevAlarmEnable As String

    ''' <summary>
    ''' Indelay here and InDelay in the groups above refer to different fields. They cannot clash,
    ''' and a reference written in either casing reaches the field declared in that block.
    ''' </summary>
    Friend AVC5_vavCfg0SashPositionAlarmIndelay As String
    Friend AVC5_vavCfg0SashPositionAlarmOutDelay As String
    Friend AVC5_vavCfg0SashPositionAlarmLowerLimit As String
    Friend AVC5_vavCfg0SashPositionAlarmUpperLimit As String
    ''' <summary>
    ''' Code reaching this field must use the spelling SashPositin exactly as declared. Unlike a
    ''' casing difference, a different letter in the name does not resolve to it. The same spelling
    ''' is used in every vavCfg block for both controllers.
    ''' </summary>
    Friend AVC5_vavCfg0SashPositinAlarmEnable As String

    ''' <summary>
    ''' RelayInverted closes each vavCfg block and is the only field outside the setpoint, volume
    ''' and alarm groups.
    ''' </summary>
    Friend AVC5_vavCfg0RelayInverted As String


    ''' <summary>
    ''' This is the AVC6 copy of vavCfg0, field for field, including the SashPositin spelling and
    ''' the Indelay casing.
    ''' </summary>
    Friend AVC6_vavCfg0Setpoint As String
    ''' <summary>
    ''' Each AVC6 block follows directly after the AVC5 block with the same number, so vavCfg0 for
    ''' both controllers comes before vavCfg1 for either.
    ''' </summary>
    Friend AVC6_vavCfg0CfmMinVol As String
    Friend AVC6_vavCfg0CfmMaxVol As String

    Friend AVC6_vavCfg0CfmAlarmInDelay As String
    Friend AVC6_vavCfg0CfmAlarmOutDelay As String
    Friend AVC6_vavCfg0CfmAlarmLowerLimit As String
    Friend AVC6_vavCfg0CfmAlarmUpperLimit As String
    Friend AVC6_vavCfg0CfmAlarmEnable As String

    Friend AVC6_vavCfg0CfmDevAlarmInDelay As String
    Friend AVC6_vavCfg0CfmDevAlarmOutDelay As String
    Friend AVC6_vavCfg0CfmDevAlarmLowerLimit As String
    Friend AVC6_vavCfg0CfmDevAlarmUpperLimit As String
    Friend AVC6_vavCfg0CfmDevAlarmEnable As String

    Friend AVC6_vavCfg0FvAlarmInDelay As String
    Friend AVC6_vavCfg0FvAlarmOutDelay As String
    Friend AVC6_vavCfg0FvAlarmLowerLimit As String
    Friend AVC6_vavCfg0FvAlarmUpperLimit As String
    Friend AVC6_vavCfg0FvAlarmEnable As String

    Friend AVC6_vavCfg0FvDevAlarmInDelay As String
    Friend AVC6_vavCfg0FvDevAlarmOutDelay As String
    Friend AVC6_vavCfg0FvDevAlarmLowerLimit As String
    Friend AVC6_vavCfg0FvDevAlarmUpperLimit As String
    Friend AVC6_vavCfg0FvDevAlarmEnable As String

    Friend AVC6_vavCfg0SashPositionAlarmIndelay As String
    Friend AVC6_vavCfg0SashPositionAlarmOutDelay As String
    Friend AVC6_vavCfg0SashPositionAlarmLowerLimit As String
    Friend AVC6_vavCfg0SashPositionAlarmUpperLimit As String
    Friend AVC6_vavCfg0SashPositinAlarmEnable As String

    Friend AVC6_vavCfg0RelayInverted As String

    ''' <summary>
    ''' This is vavCfg1. It has the same 29 fields as vavCfg0, in the same order.
    ''' </summary>
    Friend AVC5_vavCfg1Setpoint As String
    Friend AVC5_vavCfg1CfmMinVol As String
    Friend AVC5_vavCfg1CfmMaxVol As String

    Friend AVC5_vavCfg1CfmAlarmInDelay As String
    Friend AVC5_vavCfg1CfmAlarmOutDelay As String
    Friend AVC5_vavCfg1CfmAlarmLowerLimit As String
    Friend AVC5_vavCfg1CfmAlarmUpperLimit As String
    Friend AVC5_vavCfg1CfmAlarmEnable As String

    Friend AVC5_vavCfg1CfmDevAlarmInDelay As String
    Friend AVC5_vavCfg1CfmDevAlarmOutDelay As String
    Friend AVC5_vavCfg1CfmDevAlarmLowerLimit As String
    Friend AVC5_vavCfg1CfmDevAlarmUpperLimit As String
    Friend AVC5_vavCfg1CfmDevAlarmEnable As String

    Friend AVC5_vavCfg1FvAlarmInDelay As String
    Friend AVC5_vavCfg1FvAlarmOutDelay As String
    Friend AVC5_vavCfg1FvAlarmLowerLimit As String
    Friend AVC5_vavCfg1FvAlarmUpperLimit As String
    Friend AVC5_vavCfg1FvAlarmEnable As String

    Friend AVC5_vavCfg1FvDevAlarmInDelay As String
    Friend AVC5_vavCfg1FvDevAlarmOutDelay As String
    Friend AVC5_vavCfg1FvDevAlarmLowerLimit As String
    Friend AVC5_vavCfg1FvDevAlarmUpperLimit As String
    Friend AVC5_vavCfg1FvDevAlarmEnable As String

    Friend AVC5_vavCfg1SashPositionAlarmIndelay As String
    Friend AVC5_vavCfg1SashPositionAlarmOutDelay As String
    Friend AVC5_vavCfg1SashPositionAlarmLowerLimit As String
    Friend AVC5_vavCfg1SashPositionAlarmUpperLimit As String
    Friend AVC5_vavCfg1SashPositinAlarmEnable As String

    Friend AVC5_vavCfg1RelayInverted As String


    ''' <summary>
    ''' AVC6 vavCfg1 completes block 1. Together the four numbered blocks for both controllers hold
    ''' 232 fields.
    ''' </summary>
    Friend AVC6_vavCfg1Setpoint As String
    Friend AVC6_vavCfg1CfmMinVol As String
    Friend AVC6_vavCfg1CfmMaxVol As String

    Friend AVC6_vavCfg1CfmAlarmInDelay As String
    Friend AVC6_vavCfg1CfmAlarmOutDelay As String
    Friend AVC6_vavCfg1CfmAlarmLowerLimit As String
    Friend AVC6_vavCfg1CfmAlarmUpperLimit As String
    Friend AVC6_vavCfg1CfmAlarmEnable As String

    Friend AVC6_vavCfg1CfmDevAlarmInDelay As String
    Friend AVC6_vavCfg1CfmDevAlarmOutDelay As String
    Friend AVC6_vavCfg1CfmDevAlarmLowerLimit As String
    Friend AVC6_vavCfg1CfmDevAlarmUpperLimit As String
    Friend AVC6_vavCfg1CfmDevAlarmEnable As String

    Friend AVC6_vavCfg1FvAlarmInDelay As String
    Friend AVC6_vavCfg1FvAlarmOutDelay As String
    Friend AVC6_vavCfg1FvAlarmLowerLimit As String
    Friend AVC6_vavCfg1FvAlarmUpperLimit As String
    Friend AVC6_vavCfg1FvAlarmEnable As String

    Friend AVC6_vavCfg1FvDevAlarmInDelay As String
    Friend AVC6_vavCfg1FvDevAlarmOutDelay As String
    Friend AVC6_vavCfg1FvDevAlarmLowerLimit As String
    Friend AVC6_vavCfg1FvDevAlarmUpperLimit As String
    Friend AVC6_vavCfg1FvDevAlarmEnable As String

    Friend AVC6_vavCfg1SashPositionAlarmIndelay As String
    Friend AVC6_vavCfg1SashPositionAlarmOutDelay As String
    Friend AVC6_vavCfg1SashPositionAlarmLowerLimit As String
    Friend AVC6_vavCfg1SashPositionAlarmUpperLimit As String
    Friend AVC6_vavCfg1SashPositinAlarmEnable As String

    Friend AVC6_vavCfg1RelayInverted As String

    ''' <summary>
    ''' This is vavCfg2. It has the same 29 fields as vavCfg0.
    ''' </summary>
    Friend AVC5_vavCfg2Setpoint As String
    Friend AVC5_vavCfg2CfmMinVol As String
    Friend AVC5_vavCfg2CfmMaxVol As String

    Friend AVC5_vavCfg2CfmAlarmInDelay As String
    Friend AVC5_vavCfg2CfmAlarmOutDelay As String
    Friend AVC5_vavCfg2CfmAlarmLowerLimit As String
    Friend AVC5_vavCfg2CfmAlarmUpperLimit As String
    Friend AVC5_vavCfg2CfmAlarmEnable As String

    Friend AVC5_vavCfg2CfmDevAlarmInDelay As String
    Friend AVC5_vavCfg2CfmDevAlarmOutDelay As String
    Friend AVC5_vavCfg2CfmDevAlarmLowerLimit As String
    Friend AVC5_vavCfg2CfmDevAlarmUpperLimit As String
    Friend AVC5_vavCfg2CfmDevAlarmEnable As String

    Friend AVC5_vavCfg2FvAlarmInDelay As String
    Friend AVC5_vavCfg2FvAlarmOutDelay As String
    Friend AVC5_vavCfg2FvAlarmLowerLimit As String
    Friend AVC5_vavCfg2FvAlarmUpperLimit As String
    Friend AVC5_vavCfg2FvAlarmEnable As String

    Friend AVC5_vavCfg2FvDevAlarmInDelay As String
    Friend AVC5_vavCfg2FvDevAlarmOutDelay As String
    Friend AVC5_vavCfg2FvDevAlarmLowerLimit As String
    Friend AVC5_vavCfg2FvDevAlarmUpperLimit As String
    Friend AVC5_vavCfg2FvDevAlarmEnable As String

    Friend AVC5_vavCfg2SashPositionAlarmIndelay As String
    Friend AVC5_vavCfg2SashPositionAlarmOutDelay As String
    Friend AVC5_vavCfg2SashPositionAlarmLowerLimit As String
    Friend AVC5_vavCfg2SashPositionAlarmUpperLimit As String
    Friend AVC5_vavCfg2SashPositinAlarmEnable As String

    Friend AVC5_vavCfg2RelayInverted As String

    Friend AVC6_vavCfg2Setpoint As String
    Friend AVC6_vavCfg2CfmMinVol As String
    Friend AVC6_vavCfg2CfmMaxVol As String

    Friend AVC6_vavCfg2CfmAlarmInDelay As String
    Friend AVC6_vavCfg2CfmAlarmOutDelay As String
    Friend AVC6_vavCfg2CfmAlarmLowerLimit As String
    Friend AVC6_vavCfg2CfmAlarmUpperLimit As String
    Friend AVC6_vavCfg2CfmAlarmEnable As String

    Friend AVC6_vavCfg2CfmDevAlarmInDelay As String
    Friend AVC6_vavCfg2CfmDevAlarmOutDelay As String
    Friend AVC6_vavCfg2CfmDevAlarmLowerLimit As String
    Friend AVC6_vavCfg2CfmDevAlarmUpperLimit As String
    Friend AVC6_vavCfg2CfmDevAlarmEnable As String

    Friend AVC6_vavCfg2FvAlarmInDelay As String
    Friend AVC6_vavCfg2FvAlarmOutDelay As String
    Friend AVC6_vavCfg2FvAlarmLowerLimit As String
    Friend AVC6_vavCfg2FvAlarmUpperLimit As String
    Friend AVC6_vavCfg2FvAlarmEnable As String

    Friend AVC6_vavCfg2FvDevAlarmInDelay As String
    Friend AVC6_vavCfg2FvDevAlarmOutDelay As String
    Friend AVC6_vavCfg2FvDevAlarmLowerLimit As String
    Friend AVC6_vavCfg2FvDevAlarmUpperLimit As String
    Friend AVC6_vavCfg2FvDevAlarmEnable As String

    Friend AVC6_vavCfg2SashPositionAlarmIndelay As String
    Friend AVC6_vavCfg2SashPositionAlarmOutDelay As String
    Friend AVC6_vavCfg2SashPositionAlarmLowerLimit As String
    Friend AVC6_vavCfg2SashPositionAlarmUpperLimit As String
    Friend AVC6_vavCfg2SashPositinAlarmEnable As String

    Friend AVC6_vavCfg2RelayInverted As String

    ''' <summary>
    ''' This is vavCfg3, the last block. An added mode needs a new block for both controllers.
    ''' </summary>
    Friend AVC5_vavCfg3Setpoint As String
    Friend AVC5_vavCfg3CfmMinVol As String
    Friend AVC5_vavCfg3CfmMaxVol As String

    Friend AVC5_vavCfg3CfmAlarmInDelay As String
    Friend AVC5_vavCfg3CfmAlarmOutDelay As String
    Friend AVC5_vavCfg3CfmAlarmLowerLimit As String
    Friend AVC5_vavCfg3CfmAlarmUpperLimit As String
    Friend AVC5_vavCfg3CfmAlarmEnable As String

    Friend AVC5_vavCfg3CfmDevAlarmInDelay As String
    Friend AVC5_vavCfg3CfmDevAlarmOutDelay As String
    Friend AVC5_vavCfg3CfmDevAlarmLowerLimit As String
    Friend AVC5_vavCfg3CfmDevAlarmUpperLimit As String
    Friend AVC5_vavCfg3CfmDevAlarmEnable As String

    Friend AVC5_vavCfg3FvAlarmInDelay As String
    Friend AVC5_vavCfg3FvAlarmOutDelay As String
    Friend AVC5_vavCfg3FvAlarmLowerLimit As String
    Friend AVC5_vavCfg3FvAlarmUpperLimit As String
    Friend AVC5_vavCfg3FvAlarmEnable As String

    Friend AVC5_vavCfg3FvDevAlarmInDelay As String
    Friend AVC5_vavCfg3FvDevAlarmOutDelay As String
    Friend AVC5_vavCfg3FvDevAlarmLowerLimit As String
    Friend AVC5_vavCfg3FvDevAlarmUpperLimit As String
    Friend AVC5_vavCfg3FvDevAlarmEnable As String

    Friend AVC5_vavCfg3SashPositionAlarmIndelay As String
    Friend AVC5_vavCfg3SashPositionAlarmOutDelay As String
    Friend AVC5_vavCfg3SashPositionAlarmLowerLimit As String
    Friend AVC5_vavCfg3SashPositionAlarmUpperLimit As String
    Friend AVC5_vavCfg3SashPositinAlarmEnable As String

    Friend AVC5_vavCfg3RelayInverted As String

    ''' <summary>
    ''' AVC6 vavCfg3 is the last VAV block. Code that builds names from vavCfg plus a digit must
    ''' stop at 3, because no vavCfg4 field exists.
    ''' </summary>
    Friend AVC6_vavCfg3Setpoint As String
    Friend AVC6_vavCfg3CfmMinVol As String
    Friend AVC6_vavCfg3CfmMaxVol As String

    Friend AVC6_vavCfg3CfmAlarmInDelay As String
    Friend AVC6_vavCfg3CfmAlarmOutDelay As String
    Friend AVC6_vavCfg3CfmAlarmLowerLimit As String
    Friend AVC6_vavCfg3CfmAlarmUpperLimit As String
    Friend AVC6_vavCfg3CfmAlarmEnable As String

    Friend AVC6_vavCfg3CfmDevAlarmInDelay As String
    Friend AVC6_vavCfg3CfmDevAlarmOutDelay As String
    Friend AVC6_vavCfg3CfmDevAlarmLowerLimit As String
    Friend AVC6_vavCfg3CfmDevAlarmUpperLimit As String
    Friend AVC6_vavCfg3CfmDevAlarmEnable As String

    Friend AVC6_vavCfg3FvAlarmInDelay As String
    Friend AVC6_vavCfg3FvAlarmOutDelay As String
    Friend AVC6_vavCfg3FvAlarmLowerLimit As String
    Friend AVC6_vavCfg3FvAlarmUpperLimit As String
    Friend AVC6_vavCfg3FvAlarmEnable As String

    Friend AVC6_vavCfg3FvDevAlarmInDelay As String
    Friend AVC6_vavCfg3FvDevAlarmOutDelay As String
    Friend AVC6_vavCfg3FvDevAlarmLowerLimit As String
    Friend AVC6_vavCfg3FvDevAlarmUpperLimit As String
    Friend AVC6_vavCfg3FvDevAlarmEnable As String

    Friend AVC6_vavCfg3SashPositionAlarmIndelay As String
    Friend AVC6_vavCfg3SashPositionAlarmOutDelay As String
    Friend AVC6_vavCfg3SashPositionAlarmLowerLimit As String
    Friend AVC6_vavCfg3SashPositionAlarmUpperLimit As String
    Friend AVC6_vavCfg3SashPositinAlarmEnable As String

    Friend AVC6_vavCfg3RelayInverted As String

    ''' <summary>
    ''' The valve ids alternate between controllers here instead of being grouped by prefix.
    ''' Declaration order inside a module has no effect, so this ordering carries no meaning.
    ''' </summary>
    Friend AVC5_vlvId1 As String
    ''' <summary>
    ''' Each controller has two valve ids, numbered 1 and 2. Like the other fields they are strings,
    ''' so an id such as "007" keeps its leading zeros, while CInt on it gives 7.
    ''' </summary>
    Friend AVC6_vlvId1 As String
    Friend AVC5_vlvId2 As String
    Friend AVC6_vlvId2 As String

End Module
