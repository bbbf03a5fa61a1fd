<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmViewControllerParameters
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' DesignerGenerated makes the Visual Basic compiler call InitializeComponent from a
    ''' compiler-supplied default constructor, so every control field below is Nothing until that
    ''' call has run.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Same split as the adjustment labels on the other page set: lblMaxCfm1_2FH and lblMaxCfm3_4FH
    ''' against lblAdjVol0FH and lblAdjVol1FH.
    ''' </summary>
    Friend WithEvents lblMaxCfm3_4FH As System.Windows.Forms.Label
    ''' <summary>
    ''' The LabelNNN fields are named only by a number, and the numbers follow no page order. This
    ''' list jumps from Label381 back to Label288, and it places Label16 to Label21 among labels
    ''' numbered in the hundreds. To find where a numbered label sits, check its Parent at run time,
    ''' not its number or its position in this list.
    ''' </summary>
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents lblAdjVol0FH As System.Windows.Forms.Label
    ''' <summary>
    ''' Panel fields are numbered with gaps and out of order. They are declared as Panel15 to
    ''' Panel19, then Panel23, Panel29, Panel20, Panel26, Panel25, Panel27, Panel9 and Panel8. A
    ''' panel's number therefore tells nothing about the tab page it sits on.
    ''' </summary>
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents lblMaxCfm1_2FH As System.Windows.Forms.Label
    Friend WithEvents lblAdjVol1FH As System.Windows.Forms.Label
    ''' <summary>
    ''' TabPage fields are declared in this order: TabFHCalibration, TabFHConfiguration,
    ''' TabFHInformation, TabFHCommissioningPage, TabFHAlarms, TabFHInputs, TabFHOutputs and
    ''' TabOutputs. TabOutputs is the only one without FH in its name, and TabFHCommissioningPage is
    ''' the only one ending in Page. The order of these fields does not set the order of the tabs.
    ''' In Windows Forms that order comes from the sequence of each TabControl's TabPages
    ''' collection.
    ''' </summary>
    Friend WithEvents TabFHCalibration As System.Windows.Forms.TabPage
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    ''' <summary>
    ''' These four labels form two points, Lo and High, and each point has an Hz and an Fpm value.
    ''' They are declared out of pair order (LoHz, HighFpm, HighHz, LoFpm), so match them by name.
    ''' The commissioning set repeats all four as lblCommishfpmCalLoHzFH and its siblings, so a
    ''' change to one set normally needs the same change in the other.
    ''' </summary>
    Friend WithEvents lblFpmCalLoHzFH As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents lblFpmCalHighFpmFH As System.Windows.Forms.Label
    Friend WithEvents lblFpmCalHighHzFH As System.Windows.Forms.Label
    Friend WithEvents lblFpmCalLoFpmFH As System.Windows.Forms.Label
    ''' <summary>
    ''' The sensor labels come in two sets of four, Off and On, and each set is declared from 4 down
    ''' to 1. For example, lblSensorOff1FH and lblSensorOn1FH both carry index 1 but sit six lines
    ''' apart. Code that reaches them by index must keep the Off and On numbers aligned.
    ''' </summary>
    Friend WithEvents lblSensorOff4FH As System.Windows.Forms.Label
    Friend WithEvents lblSensorOff3FH As System.Windows.Forms.Label
    Friend WithEvents lblSensorOff2FH As System.Windows.Forms.Label
    Friend WithEvents lblSensorOff1FH As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents lblSensorOn4FH As System.Windows.Forms.Label
    Friend WithEvents lblSensorOn3FH As System.Windows.Forms.Label
    Friend WithEvents lblSensorOn2FH As System.Windows.Forms.Label
    Friend WithEvents lblSensorOn1FH As System.Windows.Forms.Label
    Friend WithEvents TabFHConfiguration As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The configuration set pairs lblMacAddrFH with BACnet baud, device ID, object name, object
    ''' description and units labels. The commissioning set repeats baud, device ID, object name,
    ''' object description and MAC address, using lower-case bac and mac and longer names such as
    ''' lblCommishbacDeviceObjectDescriptionFH for lblBACnetDevObjDescFH. lblActiveChannelsFH has no
    ''' lblCommish counterpart.
    ''' </summary>
    Friend WithEvents lblBACnetFH As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Vol and Vel unit labels are spread out. lblFlUnitsVolDisplayFH and lblBACnetVolUnitsFH
    ''' are declared here, while lblBACnetVelUnitsFH and lblFlUnits1VelDisplayFH are declared far
    ''' below, next to the commissioning output fields. Search for both Vol and Vel when changing
    ''' any units text.
    ''' </summary>
    Friend WithEvents lblFlUnitsVolDisplayFH As System.Windows.Forms.Label
    Friend WithEvents lblBACnetVolUnitsFH As System.Windows.Forms.Label
    Friend WithEvents lblActiveChannelsFH As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents lblBACnetDevIDFH As System.Windows.Forms.Label
    Friend WithEvents lblBACnetDevObjDescFH As System.Windows.Forms.Label
    Friend WithEvents lblBACnetDevObjNameFH As System.Windows.Forms.Label
    Friend WithEvents lblBACnetBaudFH As System.Windows.Forms.Label
    Friend WithEvents lblMacAddrFH As System.Windows.Forms.Label
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents TabFHInformation As System.Windows.Forms.TabPage
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label214 As System.Windows.Forms.Label
    ''' <summary>
    ''' lblAO has neither an FH suffix nor a digit, unlike the other output-related labels. Visual
    ''' Basic ignores case, so writing lblAo reaches this field. It is still a different field from
    ''' every lblAo1 and lblAo2 label.
    ''' </summary>
    Friend WithEvents lblAO As System.Windows.Forms.Label
    ''' <summary>
    ''' Three information-page value labels have a commissioning twin: lblModelNumberFH with
    ''' lblCommishModelNumberFH, lblTagNameFH with lblCommishTagNameFH, and lblEsnFH with
    ''' lblCommisheSnFH. The third pair is spelled differently in its stem, so a search for one name
    ''' does not find the other.
    ''' </summary>
    Friend WithEvents lblModelNumberFH As System.Windows.Forms.Label
    Friend WithEvents lblTagNameFH As System.Windows.Forms.Label
    Friend WithEvents lblFlashWriteCounterFH As System.Windows.Forms.Label
    Friend WithEvents lblMfgDateFH As System.Windows.Forms.Label
    Friend WithEvents lblEsnFH As System.Windows.Forms.Label
    Friend WithEvents lblDisplayVersionFH As System.Windows.Forms.Label
    Friend WithEvents lblFWRevisionFH As System.Windows.Forms.Label
    ''' <summary>
    ''' The five lblSysInfo1 labels share one prefix and are declared together. None of them has a
    ''' twin among the lblCommish fields, so the commissioning page set shows none of these states.
    ''' </summary>
    Friend WithEvents lblSysInfo1DisplayConnectedFH As System.Windows.Forms.Label
    Friend WithEvents lblSysInfo1ACPowerStateFH As System.Windows.Forms.Label
    Friend WithEvents lblSysInfo1DaughterBoardStateFH As System.Windows.Forms.Label
    Friend WithEvents lblSysInfo1USBSwitchStateFH As System.Windows.Forms.Label
    Friend WithEvents lblSysInfo1BACnetBoardStateFH As System.Windows.Forms.Label
    Friend WithEvents TabFHCommissioningPage As System.Windows.Forms.TabPage
    ''' <summary>
    ''' TextBox2 is the only TextBox among these fields; every other control here is a Label, Panel
    ''' or TabPage. Because it is declared WithEvents, any handler that names TextBox2 in a Handles
    ''' clause stays connected when the field is assigned a new TextBox.
    ''' </summary>
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents lblCommishBACnetFH As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents lblCommishModelNumberFH As System.Windows.Forms.Label
    Friend WithEvents lblCommishTagNameFH As System.Windows.Forms.Label
    Friend WithEvents lblCommisheSnFH As System.Windows.Forms.Label
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents lblCommishbacDevIdFH As System.Windows.Forms.Label
    Friend WithEvents lblCommishbacDeviceObjectDescriptionFH As System.Windows.Forms.Label
    Friend WithEvents lblCommishbacDeviceObjectNameFH As System.Windows.Forms.Label
    Friend WithEvents lblCommishbacBaudFH As System.Windows.Forms.Label
    Friend WithEvents lblCommishmacAddrFH As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents lblCommishfpmCalLoHzFH As System.Windows.Forms.Label
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents lblCommishfpmCalHighFpmFH As System.Windows.Forms.Label
    Friend WithEvents lblCommishfpmCalHighHzFH As System.Windows.Forms.Label
    Friend WithEvents lblCommishfpmCalLoFpmFH As System.Windows.Forms.Label
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents Label262 As System.Windows.Forms.Label
    ''' <summary>
    ''' The commissioning set has one lblCommishMaxCfmFH and one lblCommishadjVol1FH. The other page
    ''' set has two of each: lblMaxCfm1_2FH and lblMaxCfm3_4FH, and lblAdjVol0FH and lblAdjVol1FH.
    ''' So these values have no one-to-one copy between the two sets.
    ''' </summary>
    Friend WithEvents lblCommishMaxCfmFH As System.Windows.Forms.Label
    Friend WithEvents lblCommishadjVol1FH As System.Windows.Forms.Label
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    ''' <summary>
    ''' TabFHAlarms and TabFHInputs are each declared with a single panel right after them, Panel23
    ''' and Panel29. No value labels appear between the two page declarations.
    ''' </summary>
    Friend WithEvents TabFHAlarms As System.Windows.Forms.TabPage
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents TabFHInputs As System.Windows.Forms.TabPage
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Label368 to Label381 are fourteen consecutive numbers. Next come Label288 to Label291, and
    ''' then Label305 onward, so this run of numbered labels draws on at least three separate number
    ''' ranges.
    ''' </summary>
    Friend WithEvents Label368 As System.Windows.Forms.Label
    Friend WithEvents Label369 As System.Windows.Forms.Label
    Friend WithEvents Label370 As System.Windows.Forms.Label
    Friend WithEvents Label371 As System.Windows.Forms.Label
    Friend WithEvents Label372 As System.Windows.Forms.Label
    Friend WithEvents Label373 As System.Windows.Forms.Label
    Friend WithEvents Label374 As System.Windows.Forms.Label
    Friend WithEvents Label375 As System.Windows.Forms.Label
    Friend WithEvents Label376 As System.Windows.Forms.Label
    Friend WithEvents Label377 As System.Windows.Forms.Label
    Friend WithEvents Label378 As System.Windows.Forms.Label
    Friend WithEvents Label379 As System.Windows.Forms.Label
    Friend WithEvents Label380 As System.Windows.Forms.Label
    Friend WithEvents Label381 As System.Windows.Forms.Label
    Friend WithEvents Label288 As System.Windows.Forms.Label
    Friend WithEvents Label289 As System.Windows.Forms.Label
    Friend WithEvents Label290 As System.Windows.Forms.Label
    Friend WithEvents Label291 As System.Windows.Forms.Label
    Friend WithEvents Label305 As System.Windows.Forms.Label
    ''' <summary>
    ''' lblADCHwdPinMin1, lblInputVrefVolts1 and lblInputFullScale1 are the only value labels in
    ''' this run with a trailing index, and only index 1 exists. They are interleaved with Label305
    ''' to Label308: one numbered label before each value and one after the last.
    ''' </summary>
    Friend WithEvents lblADCHwdPinMin1 As System.Windows.Forms.Label
    Friend WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents lblInputVrefVolts1 As System.Windows.Forms.Label
    Friend WithEvents Label307 As System.Windows.Forms.Label
    Friend WithEvents lblInputFullScale1 As System.Windows.Forms.Label
    Friend WithEvents Label308 As System.Windows.Forms.Label
    Friend WithEvents Label309 As System.Windows.Forms.Label
    Friend WithEvents Label310 As System.Windows.Forms.Label
    Friend WithEvents Label311 As System.Windows.Forms.Label
    Friend WithEvents Label312 As System.Windows.Forms.Label
    Friend WithEvents Label313 As System.Windows.Forms.Label
    Friend WithEvents TabFHOutputs As System.Windows.Forms.TabPage
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Outputs follow the same trailing-digit scheme, 1 to 3, declared from 3 down to 1; this page
    ''' set has three output blocks, while TabOutputs has only lblAo1 and lblAo2 groups.
    ''' </summary>
    Friend WithEvents lblMaxOutputClamp3 As System.Windows.Forms.Label
    Friend WithEvents lblMinOutputClamp3 As System.Windows.Forms.Label
    ''' <summary>
    ''' In lblCalPointA_B_N, the last digit N is the output block, and A and B each run from 1 to 2.
    ''' That gives four CalPoint labels per block and twelve across the three blocks. For example,
    ''' lblCalPoint2_1_3 and lblCalPoint2_2_3 share A=2, and both belong to block 3.
    ''' </summary>
    Friend WithEvents lblCalPoint2_2_3 As System.Windows.Forms.Label
    Friend WithEvents lblCalPoint2_1_3 As System.Windows.Forms.Label
    Friend WithEvents lblCalPoint1_2_3 As System.Windows.Forms.Label
    Friend WithEvents lblCalPoint1_1_3 As System.Windows.Forms.Label
    Friend WithEvents lblFaceVelocityFilter3 As System.Windows.Forms.Label
    Friend WithEvents lblAirflowVolumeFilter3 As System.Windows.Forms.Label
    Friend WithEvents lblFsOutput3 As System.Windows.Forms.Label
    Friend WithEvents lblSignalType3 As System.Windows.Forms.Label
    Friend WithEvents lblSignalSource3 As System.Windows.Forms.Label
    Friend WithEvents lblMaxOutputClamp2 As System.Windows.Forms.Label
    Friend WithEvents lblMinOutputClamp2 As System.Windows.Forms.Label
    Friend WithEvents lblCalPoint2_2_2 As System.Windows.Forms.Label
    Friend WithEvents lblCalPoint2_1_2 As System.Windows.Forms.Label
    Friend WithEvents lblCalPoint1_2_2 As System.Windows.Forms.Label
    Friend WithEvents lblCalPoint1_1_2 As System.Windows.Forms.Label
    Friend WithEvents lblFaceVelocityFilter2 As System.Windows.Forms.Label
    Friend WithEvents lblAirflowVolumeFilter2 As System.Windows.Forms.Label
    Friend WithEvents lblFsOutput2 As System.Windows.Forms.Label
    Friend WithEvents lblSignalType2 As System.Windows.Forms.Label
    Friend WithEvents lblSignalSource2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Only block 1 interleaves numbered labels with its values. Each of its eleven values, from
    ''' lblMaxOutputClamp1 to lblSignalSource1, is followed by one of Label314 to Label324, making
    ''' eleven values and eleven numbered labels. Blocks 2 and 3 list their eleven values with
    ''' nothing in between.
    ''' </summary>
    Friend WithEvents lblMaxOutputClamp1 As System.Windows.Forms.Label
    Friend WithEvents Label314 As System.Windows.Forms.Label
    Friend WithEvents lblMinOutputClamp1 As System.Windows.Forms.Label
    Friend WithEvents Label315 As System.Windows.Forms.Label
    Friend WithEvents lblCalPoint2_2_1 As System.Windows.Forms.Label
    Friend WithEvents Label316 As System.Windows.Forms.Label
    Friend WithEvents lblCalPoint2_1_1 As System.Windows.Forms.Label
    Friend WithEvents Label317 As System.Windows.Forms.Label
    Friend WithEvents lblCalPoint1_2_1 As System.Windows.Forms.Label
    Friend WithEvents Label318 As System.Windows.Forms.Label
    Friend WithEvents lblCalPoint1_1_1 As System.Windows.Forms.Label
    Friend WithEvents Label319 As System.Windows.Forms.Label
    Friend WithEvents lblFaceVelocityFilter1 As System.Windows.Forms.Label
    Friend WithEvents Label320 As System.Windows.Forms.Label
    Friend WithEvents lblAirflowVolumeFilter1 As System.Windows.Forms.Label
    Friend WithEvents Label321 As System.Windows.Forms.Label
    Friend WithEvents lblFsOutput1 As System.Windows.Forms.Label
    Friend WithEvents Label322 As System.Windows.Forms.Label
    Friend WithEvents lblSignalType1 As System.Windows.Forms.Label
    Friend WithEvents Label323 As System.Windows.Forms.Label
    Friend WithEvents lblSignalSource1 As System.Windows.Forms.Label
    Friend WithEvents Label324 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label325 to Label328 follow the block-1 pairs. Together with them, the outputs section
    ''' declares Label314 through Label328, fifteen numbered labels in all.
    ''' </summary>
    Friend WithEvents Label325 As System.Windows.Forms.Label
    Friend WithEvents Label326 As System.Windows.Forms.Label
    Friend WithEvents Label327 As System.Windows.Forms.Label
    Friend WithEvents Label328 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents lblBACnetVelUnitsFH As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    ''' <summary>
    ''' lblCommishaoScale2_FullScaleOutput, lblCommishaoDataSource2 and lblCommishaoCfg2 have no FH
    ''' suffix. Fields with the same stems plus FH are declared a few lines below. They are separate
    ''' fields, so setting one member of a pair leaves the other unchanged.
    ''' </summary>
    Friend WithEvents lblCommishaoScale2_FullScaleOutput As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents lblCommishaoDataSource2 As System.Windows.Forms.Label
    Friend WithEvents lblCommishaoCfg2 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents lblCommishaoScale2_FullScaleOutputFH As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    ''' <summary>
    ''' Spelled Fh where its neighbours use FH; Visual Basic names are case-insensitive, so either
    ''' spelling reaches this field, but a case-sensitive text search will miss it.
    ''' </summary>
    Friend WithEvents lblCommishaoDataSource2Fh As System.Windows.Forms.Label
    Friend WithEvents lblCommishaoCfg2FH As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    ''' <summary>
    ''' The output-1 commissioning group (Scale1_FullScaleOutput, DataSource1 and Cfg1) exists only
    ''' in FH form. It therefore has three fields, against six for output 2.
    ''' </summary>
    Friend WithEvents lblCommishaoScale1_FullScaleOutputFH As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents lblCommishaoDataSource1FH As System.Windows.Forms.Label
    Friend WithEvents lblCommishaoCfg1FH As System.Windows.Forms.Label
    Friend WithEvents lblFlUnits1VelDisplayFH As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    ''' <summary>
    ''' TabOutputs is declared next to Panel27 and Panel9, with Panel8 further down. Its lblAo1 and
    ''' lblAo2 groups carry no FH suffix, unlike every output label on the TabFHOutputs side.
    ''' </summary>
    Friend WithEvents TabOutputs As System.Windows.Forms.TabPage
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Ao2 is declared before Ao1; the two groups use the same label set, so a field added to one
    ''' group normally has a twin in the other.
    ''' </summary>
    Friend WithEvents lblAo2FSOutput As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents lblAo2FaceVelocityFilter As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents lblAo2AirflowVolumeFilter As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblAo2SignalType As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents lblAo2SignalSource As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Each Ao group has five value labels, with the same stems as the block labels above:
    ''' FSOutput, FaceVelocityFilter, AirflowVolumeFilter, SignalType and SignalSource. It has no
    ''' clamp or CalPoint labels, so an Ao group has five values where each block has eleven.
    ''' </summary>
    Friend WithEvents lblAo1FSOutput As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents lblAo1FaceVelocityFilter As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents lblAo1AirflowVolumeFilter As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblAo1SignalType As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblAo1SignalSource As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    ''' <summary>
    ''' lblCfg_flUnits1VelDisplay matches lblFlUnits1VelDisplayFH in stem. With a Cfg_ prefix and no
    ''' FH suffix, it fits neither naming pattern, so a search on either pattern alone misses it.
    ''' </summary>
    Friend WithEvents lblCfg_flUnits1VelDisplay As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label

    ''' <summary>
    ''' Both flags start False, as every Boolean field does, and nothing in these declarations sets
    ''' them.
    ''' </summary>
    Private FormPrinted As Boolean
    ''' <summary>
    ''' Being Private, FormPrinted and PrintAllTabs can be reached from any Partial declaration of
    ''' frmViewControllerParameters but from no other type. The Friend control fields, by contrast,
    ''' can be read or replaced by any code in the same assembly.
    ''' </summary>
    Private PrintAllTabs As Boolean

End Class
