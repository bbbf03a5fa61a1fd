Partial Class frmGARVIDEXConverter
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1031 = New System.Windows.Forms.Label()
        Me.Label1032 = New System.Windows.Forms.Label()
        Me.Label1033 = New System.Windows.Forms.Label()
        Me.tpGARVIDEX6_aoCfg1 = New System.Windows.Forms.TabPage()
        Me.Label1034 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_AoCfg1UserSetting = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_AoCfg1Mode = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_AoCfg1Units = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_AoCfg1 = New System.Windows.Forms.TextBox()
        Me.Label1035 = New System.Windows.Forms.Label()
        Me.Label1036 = New System.Windows.Forms.Label()
        Me.Label1037 = New System.Windows.Forms.Label()
        Me.Label1038 = New System.Windows.Forms.Label()
        Me.gbGARVIDEX6Config = New System.Windows.Forms.GroupBox()
        Me.tcGARVIDEX6 = New System.Windows.Forms.TabControl()
        Me.tpGARVIDEX6_ID = New System.Windows.Forms.TabPage()
        Me.tbGARVIDEX6_ModelOptions = New System.Windows.Forms.TextBox()
        Me.cbGARVIDEX6_actuatorType = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_DevModelString = New System.Windows.Forms.TextBox()
        Me.Label1580 = New System.Windows.Forms.Label()
        Me.Label1581 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.gbGARVIDEXNewParams = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_CpuIdNumber = New System.Windows.Forms.TextBox()
        Me.Label827 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label828 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_CpuType = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label684 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label685 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_AccuNetId = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_resetBluetoothTimeout = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_bleRequestsTimeout = New System.Windows.Forms.TextBox()
        Me.Label830 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_bleConfigured = New System.Windows.Forms.TextBox()
        Me.Label826 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label824 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_bleEnabled = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_BTTagNumber = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_ActiveChannels = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_macAddress = New System.Windows.Forms.TextBox()
        Me.Label825 = New System.Windows.Forms.Label()
        Me.Label759 = New System.Windows.Forms.Label()
        Me.Label762 = New System.Windows.Forms.Label()
        Me.Label814 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_ElecSerialNumber = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_BACnetDeviceId = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_DevMfrDate = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_DevTagString = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_DisplayVersion = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_CompileDate = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_TransmitterVersion = New System.Windows.Forms.TextBox()
        Me.Label815 = New System.Windows.Forms.Label()
        Me.Label816 = New System.Windows.Forms.Label()
        Me.Label817 = New System.Windows.Forms.Label()
        Me.Label819 = New System.Windows.Forms.Label()
        Me.Label829 = New System.Windows.Forms.Label()
        Me.tpAVC6_AO = New System.Windows.Forms.TabPage()
        Me.tcGARVIDEX6_AnalogOut = New System.Windows.Forms.TabControl()
        Me.tpGARVIDEX6_aoScale1 = New System.Windows.Forms.TabPage()
        Me.Label967 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_aoScale1Cal2y = New System.Windows.Forms.TextBox()
        Me.Label968 = New System.Windows.Forms.Label()
        Me.Label969 = New System.Windows.Forms.Label()
        Me.Label970 = New System.Windows.Forms.Label()
        Me.Label971 = New System.Windows.Forms.Label()
        Me.Label972 = New System.Windows.Forms.Label()
        Me.Label973 = New System.Windows.Forms.Label()
        Me.Label974 = New System.Windows.Forms.Label()
        Me.Label975 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_aoScale1 = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_aoScale1MaxOutput = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_aoScale1MinOutput = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_aoScale1Cal2x = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_aoScale1Cal1y = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_aoScale1Cal1x = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_aoScale1FullScaleOutput = New System.Windows.Forms.TextBox()
        Me.Label976 = New System.Windows.Forms.Label()
        Me.Label977 = New System.Windows.Forms.Label()
        Me.Label978 = New System.Windows.Forms.Label()
        Me.Label979 = New System.Windows.Forms.Label()
        Me.Label980 = New System.Windows.Forms.Label()
        Me.Label981 = New System.Windows.Forms.Label()
        Me.Label982 = New System.Windows.Forms.Label()
        Me.tpGARVIDEX6_LFEC = New System.Windows.Forms.TabPage()
        Me.Label1526 = New System.Windows.Forms.Label()
        Me.Label1527 = New System.Windows.Forms.Label()
        Me.Label1528 = New System.Windows.Forms.Label()
        Me.Label1529 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_MinFreq3_4 = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_MinFreq1_2 = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_Hi_LoCutoffRatio3_4 = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_Hi_LoCutoffRatio1_2 = New System.Windows.Forms.TextBox()
        Me.Label1553 = New System.Windows.Forms.Label()
        Me.Label1554 = New System.Windows.Forms.Label()
        Me.Label1555 = New System.Windows.Forms.Label()
        Me.Label1556 = New System.Windows.Forms.Label()
        Me.Label1428 = New System.Windows.Forms.Label()
        Me.Label1429 = New System.Windows.Forms.Label()
        Me.Label1430 = New System.Windows.Forms.Label()
        Me.Label1431 = New System.Windows.Forms.Label()
        Me.Label1432 = New System.Windows.Forms.Label()
        Me.Label1433 = New System.Windows.Forms.Label()
        Me.Label1434 = New System.Windows.Forms.Label()
        Me.Label1435 = New System.Windows.Forms.Label()
        Me.Label1436 = New System.Windows.Forms.Label()
        Me.Label1438 = New System.Windows.Forms.Label()
        Me.Label1439 = New System.Windows.Forms.Label()
        Me.Label1440 = New System.Windows.Forms.Label()
        Me.Label1441 = New System.Windows.Forms.Label()
        Me.Label1442 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_lfecOff2 = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_lfecOff1 = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_HzToDisableLFEC1SideFlow = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_LFECCutEnable_3_4 = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_LFECCutDisable_3_4 = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_LFECCutEnable_1_2 = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_LFECCutDisable_1_2 = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_lfecOn4 = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_lfecOn3 = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_lfecOn2 = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_lfecOn1 = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_lfecOff4 = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_lfecOff3 = New System.Windows.Forms.TextBox()
        Me.Label1443 = New System.Windows.Forms.Label()
        Me.Label1444 = New System.Windows.Forms.Label()
        Me.Label1445 = New System.Windows.Forms.Label()
        Me.Label1446 = New System.Windows.Forms.Label()
        Me.Label1447 = New System.Windows.Forms.Label()
        Me.Label1448 = New System.Windows.Forms.Label()
        Me.Label1449 = New System.Windows.Forms.Label()
        Me.Label1450 = New System.Windows.Forms.Label()
        Me.Label1451 = New System.Windows.Forms.Label()
        Me.Label1452 = New System.Windows.Forms.Label()
        Me.Label1453 = New System.Windows.Forms.Label()
        Me.Label1454 = New System.Windows.Forms.Label()
        Me.Label1455 = New System.Windows.Forms.Label()
        Me.Label1437 = New System.Windows.Forms.Label()
        Me.tpGARVIDEX6_CFM = New System.Windows.Forms.TabPage()
        Me.tcGARVIDEX6_CFM = New System.Windows.Forms.TabControl()
        Me.tpGARVIDEX6_CFMCh1 = New System.Windows.Forms.TabPage()
        Me.Label1468 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_maxCfm1_2 = New System.Windows.Forms.TextBox()
        Me.Label1469 = New System.Windows.Forms.Label()
        Me.Label1470 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_CfmCal0Ch1_2HighCfm = New System.Windows.Forms.TextBox()
        Me.Label1471 = New System.Windows.Forms.Label()
        Me.Label1472 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_CfmCal0Ch1_2HighHz = New System.Windows.Forms.TextBox()
        Me.Label1473 = New System.Windows.Forms.Label()
        Me.Label1474 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_CfmCal0Ch1_2LowCfm = New System.Windows.Forms.TextBox()
        Me.Label1475 = New System.Windows.Forms.Label()
        Me.Label1476 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_CfmCal0Ch1_2LowHz = New System.Windows.Forms.TextBox()
        Me.Label1477 = New System.Windows.Forms.Label()
        Me.Label1478 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_adjCfm0 = New System.Windows.Forms.TextBox()
        Me.Label1481 = New System.Windows.Forms.Label()
        Me.Label1483 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_CfmCal0 = New System.Windows.Forms.TextBox()
        Me.Label1485 = New System.Windows.Forms.Label()
        Me.tpGARVIDEX6_CFMCh2 = New System.Windows.Forms.TabPage()
        Me.Label1486 = New System.Windows.Forms.Label()
        Me.Label1487 = New System.Windows.Forms.Label()
        Me.Label1488 = New System.Windows.Forms.Label()
        Me.Label1489 = New System.Windows.Forms.Label()
        Me.Label1490 = New System.Windows.Forms.Label()
        Me.Label1492 = New System.Windows.Forms.Label()
        Me.Label1494 = New System.Windows.Forms.Label()
        Me.Label1495 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_maxCfm3_4 = New System.Windows.Forms.TextBox()
        Me.Label1496 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_CfmCal1Ch3_4HighCfm = New System.Windows.Forms.TextBox()
        Me.Label1497 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_CfmCal1Ch3_4HighHz = New System.Windows.Forms.TextBox()
        Me.Label1498 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_CfmCal1Ch3_4LowCfm = New System.Windows.Forms.TextBox()
        Me.Label1499 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_CfmCal1Ch3_4LowHz = New System.Windows.Forms.TextBox()
        Me.Label1500 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_adjCfm1 = New System.Windows.Forms.TextBox()
        Me.Label1502 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_CfmCal1 = New System.Windows.Forms.TextBox()
        Me.tpGARVIDEX6_Flow = New System.Windows.Forms.TabPage()
        Me.Label1508 = New System.Windows.Forms.Label()
        Me.Label1510 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_flUnitsDisplay = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_flUnitsBacnet = New System.Windows.Forms.TextBox()
        Me.Label1531 = New System.Windows.Forms.Label()
        Me.Label1533 = New System.Windows.Forms.Label()
        Me.tpGARVIDEX6_BACnet = New System.Windows.Forms.TabPage()
        Me.tbGARVIDEX6_BACnetDeviceObjectDescription = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_BACnetDeviceObjectName = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_BACnetSpeed = New System.Windows.Forms.TextBox()
        Me.Label1566 = New System.Windows.Forms.Label()
        Me.Label1567 = New System.Windows.Forms.Label()
        Me.Label1568 = New System.Windows.Forms.Label()
        Me.Label1575 = New System.Windows.Forms.Label()
        Me.Label1576 = New System.Windows.Forms.Label()
        Me.Label1577 = New System.Windows.Forms.Label()
        Me.tpGARVIDEX6_ControlSettings = New System.Windows.Forms.TabPage()
        Me.Label1504 = New System.Windows.Forms.Label()
        Me.Label1505 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_FtunefAtFilterMax = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_FtuneFilterMax = New System.Windows.Forms.TextBox()
        Me.Label1523 = New System.Windows.Forms.Label()
        Me.Label1524 = New System.Windows.Forms.Label()
        Me.Label1530 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_Ao1Filter = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_CfmFilter = New System.Windows.Forms.TextBox()
        Me.Label1535 = New System.Windows.Forms.Label()
        Me.Label1536 = New System.Windows.Forms.Label()
        Me.Label1550 = New System.Windows.Forms.Label()
        Me.Label1551 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_DuctArea = New System.Windows.Forms.TextBox()
        Me.Label1557 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_demoMode = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label629 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_FlashCount = New System.Windows.Forms.TextBox()
        Me.Label812 = New System.Windows.Forms.Label()
        Me.Label1493 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX3_FlashCount = New System.Windows.Forms.TextBox()
        Me.Label1503 = New System.Windows.Forms.Label()
        Me.tpGARVIDEX3_ControlSettings = New System.Windows.Forms.TabPage()
        Me.Label750 = New System.Windows.Forms.Label()
        Me.Label751 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX3_FtunefAtFilterMax = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_FtuneFilterMax = New System.Windows.Forms.TextBox()
        Me.Label733 = New System.Windows.Forms.Label()
        Me.Label734 = New System.Windows.Forms.Label()
        Me.Label740 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX3_Ao1Filter = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_CfmFilter = New System.Windows.Forms.TextBox()
        Me.Label711 = New System.Windows.Forms.Label()
        Me.Label712 = New System.Windows.Forms.Label()
        Me.Label691 = New System.Windows.Forms.Label()
        Me.Label692 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX3_DuctArea = New System.Windows.Forms.TextBox()
        Me.Label633 = New System.Windows.Forms.Label()
        Me.Label689 = New System.Windows.Forms.Label()
        Me.Label686 = New System.Windows.Forms.Label()
        Me.Label682 = New System.Windows.Forms.Label()
        Me.btnCreateOutputFile = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.cbEncryptOutputFile = New System.Windows.Forms.CheckBox()
        Me.cbSyncPages = New System.Windows.Forms.CheckBox()
        Me.Label1604 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label539 = New System.Windows.Forms.Label()
        Me.Label540 = New System.Windows.Forms.Label()
        Me.Label541 = New System.Windows.Forms.Label()
        Me.Label542 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX3_AoCfg1UserSetting = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_AoCfg1Mode = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_AoCfg1Units = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_AoCfg1 = New System.Windows.Forms.TextBox()
        Me.Label538 = New System.Windows.Forms.Label()
        Me.Label537 = New System.Windows.Forms.Label()
        Me.Label536 = New System.Windows.Forms.Label()
        Me.Label535 = New System.Windows.Forms.Label()
        Me.tpGARVIDEX3_aoCfg1 = New System.Windows.Forms.TabPage()
        Me.tbGARVIDEX3_macAddress = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_CpuType = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_CpuIdNumber = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_DisplayVersion = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_CompileDate = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_TransmitterVersion = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_DevTagString = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label637 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tpGARVIDEX3_ID = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1601 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1600 = New System.Windows.Forms.Label()
        Me.Label642 = New System.Windows.Forms.Label()
        Me.Label643 = New System.Windows.Forms.Label()
        Me.Label644 = New System.Windows.Forms.Label()
        Me.Label1588 = New System.Windows.Forms.Label()
        Me.Label1589 = New System.Windows.Forms.Label()
        Me.Label1590 = New System.Windows.Forms.Label()
        Me.Label1591 = New System.Windows.Forms.Label()
        Me.Label1592 = New System.Windows.Forms.Label()
        Me.Label1598 = New System.Windows.Forms.Label()
        Me.Label1602 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX3_ActiveChannels = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_ElecSerialNumber = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_BACnetDeviceId = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_DevMfrDate = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_DevModelString = New System.Windows.Forms.TextBox()
        Me.tcGARVIDEX3 = New System.Windows.Forms.TabControl()
        Me.tpAVC5_AO = New System.Windows.Forms.TabPage()
        Me.tcGARVIDEX3_AnalogOut = New System.Windows.Forms.TabControl()
        Me.tpGARVIDEX3_aoScale1 = New System.Windows.Forms.TabPage()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX3_aoScale1Cal2y = New System.Windows.Forms.TextBox()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX3_aoScale1 = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_aoScale1MaxOutput = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_aoScale1MinOutput = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_aoScale1Cal2x = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_aoScale1Cal1y = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_aoScale1Cal1x = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_aoScale1FullScaleOutput = New System.Windows.Forms.TextBox()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.tpGARVIDEX3_LFEC = New System.Windows.Forms.TabPage()
        Me.Label736 = New System.Windows.Forms.Label()
        Me.Label737 = New System.Windows.Forms.Label()
        Me.Label738 = New System.Windows.Forms.Label()
        Me.Label739 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX3_MinFreq3_4 = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_MinFreq1_2 = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_Hi_LoCutoffRatio3_4 = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_Hi_LoCutoffRatio1_2 = New System.Windows.Forms.TextBox()
        Me.Label694 = New System.Windows.Forms.Label()
        Me.Label635 = New System.Windows.Forms.Label()
        Me.Label636 = New System.Windows.Forms.Label()
        Me.Label634 = New System.Windows.Forms.Label()
        Me.Label527 = New System.Windows.Forms.Label()
        Me.Label526 = New System.Windows.Forms.Label()
        Me.Label525 = New System.Windows.Forms.Label()
        Me.Label524 = New System.Windows.Forms.Label()
        Me.Label523 = New System.Windows.Forms.Label()
        Me.Label522 = New System.Windows.Forms.Label()
        Me.Label521 = New System.Windows.Forms.Label()
        Me.Label531 = New System.Windows.Forms.Label()
        Me.Label532 = New System.Windows.Forms.Label()
        Me.Label528 = New System.Windows.Forms.Label()
        Me.Label529 = New System.Windows.Forms.Label()
        Me.Label530 = New System.Windows.Forms.Label()
        Me.Label533 = New System.Windows.Forms.Label()
        Me.Label534 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX3_lfecOff2 = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_lfecOff1 = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_ValvePercentToDisableLFEC1SideFlow = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_HzToDisableLFEC1SideFlow = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_LFECCutEnable_3_4 = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_LFECCutDisable_3_4 = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_LFECCutEnable_1_2 = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_LFECCutDisable_1_2 = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_lfecOn4 = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_lfecOn3 = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_lfecOn2 = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_lfecOn1 = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_lfecOff4 = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_lfecOff3 = New System.Windows.Forms.TextBox()
        Me.Label513 = New System.Windows.Forms.Label()
        Me.Label514 = New System.Windows.Forms.Label()
        Me.Label515 = New System.Windows.Forms.Label()
        Me.Label516 = New System.Windows.Forms.Label()
        Me.Label517 = New System.Windows.Forms.Label()
        Me.Label518 = New System.Windows.Forms.Label()
        Me.Label494 = New System.Windows.Forms.Label()
        Me.Label495 = New System.Windows.Forms.Label()
        Me.Label510 = New System.Windows.Forms.Label()
        Me.Label487 = New System.Windows.Forms.Label()
        Me.Label493 = New System.Windows.Forms.Label()
        Me.Label486 = New System.Windows.Forms.Label()
        Me.Label485 = New System.Windows.Forms.Label()
        Me.Label509 = New System.Windows.Forms.Label()
        Me.tpGARVIDEX3_CFM = New System.Windows.Forms.TabPage()
        Me.tcGARVIDEX3_CFM = New System.Windows.Forms.TabControl()
        Me.tpGARVIDEX3_CFMCh1 = New System.Windows.Forms.TabPage()
        Me.Label741 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX3_maxCfm1_2 = New System.Windows.Forms.TextBox()
        Me.Label742 = New System.Windows.Forms.Label()
        Me.Label626 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX3_CfmCal0Ch1_2HighCfm = New System.Windows.Forms.TextBox()
        Me.Label627 = New System.Windows.Forms.Label()
        Me.Label624 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX3_CfmCal0Ch1_2HighHz = New System.Windows.Forms.TextBox()
        Me.Label625 = New System.Windows.Forms.Label()
        Me.Label622 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX3_CfmCal0Ch1_2LowCfm = New System.Windows.Forms.TextBox()
        Me.Label623 = New System.Windows.Forms.Label()
        Me.Label620 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX3_CfmCal0Ch1_2LowHz = New System.Windows.Forms.TextBox()
        Me.Label621 = New System.Windows.Forms.Label()
        Me.Label619 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX3_adjCfm0 = New System.Windows.Forms.TextBox()
        Me.Label681 = New System.Windows.Forms.Label()
        Me.Label690 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX3_CfmCal0 = New System.Windows.Forms.TextBox()
        Me.Label687 = New System.Windows.Forms.Label()
        Me.tpGARVIDEX3_CFMCh2 = New System.Windows.Forms.TabPage()
        Me.Label805 = New System.Windows.Forms.Label()
        Me.Label806 = New System.Windows.Forms.Label()
        Me.Label807 = New System.Windows.Forms.Label()
        Me.Label808 = New System.Windows.Forms.Label()
        Me.Label809 = New System.Windows.Forms.Label()
        Me.Label811 = New System.Windows.Forms.Label()
        Me.Label813 = New System.Windows.Forms.Label()
        Me.Label743 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX3_maxCfm3_4 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX3_CfmCal1Ch3_4HighCfm = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX3_CfmCal1Ch3_4HighHz = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX3_CfmCal1Ch3_4LowCfm = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX3_CfmCal1Ch3_4LowHz = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX3_adjCfm1 = New System.Windows.Forms.TextBox()
        Me.Label628 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX3_CfmCal1 = New System.Windows.Forms.TextBox()
        Me.tpGARVIDEX3_Flow = New System.Windows.Forms.TabPage()
        Me.Label747 = New System.Windows.Forms.Label()
        Me.Label749 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX3_flUnitsDisplay = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_flUnitsBacnet = New System.Windows.Forms.TextBox()
        Me.Label717 = New System.Windows.Forms.Label()
        Me.Label708 = New System.Windows.Forms.Label()
        Me.tpGARVIDEX3_BACnet = New System.Windows.Forms.TabPage()
        Me.tbGARVIDEX3_BACnetDeviceObjectDescription = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_BACnetDeviceObjectName = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX3_BACnetSpeed = New System.Windows.Forms.TextBox()
        Me.Label706 = New System.Windows.Forms.Label()
        Me.Label710 = New System.Windows.Forms.Label()
        Me.Label719 = New System.Windows.Forms.Label()
        Me.gbGARVIDEX3Config = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainMenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrentPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AllPagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectPagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigurationSummaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConvertNewFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewHelpInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.tpGARVIDEX6_aoCfg1.SuspendLayout()
        Me.gbGARVIDEX6Config.SuspendLayout()
        Me.tcGARVIDEX6.SuspendLayout()
        Me.tpGARVIDEX6_ID.SuspendLayout()
        Me.gbGARVIDEXNewParams.SuspendLayout()
        Me.tpAVC6_AO.SuspendLayout()
        Me.tcGARVIDEX6_AnalogOut.SuspendLayout()
        Me.tpGARVIDEX6_aoScale1.SuspendLayout()
        Me.tpGARVIDEX6_LFEC.SuspendLayout()
        Me.tpGARVIDEX6_CFM.SuspendLayout()
        Me.tcGARVIDEX6_CFM.SuspendLayout()
        Me.tpGARVIDEX6_CFMCh1.SuspendLayout()
        Me.tpGARVIDEX6_CFMCh2.SuspendLayout()
        Me.tpGARVIDEX6_Flow.SuspendLayout()
        Me.tpGARVIDEX6_BACnet.SuspendLayout()
        Me.tpGARVIDEX6_ControlSettings.SuspendLayout()
        Me.tpGARVIDEX3_ControlSettings.SuspendLayout()
        Me.tpGARVIDEX3_aoCfg1.SuspendLayout()
        Me.tpGARVIDEX3_ID.SuspendLayout()
        Me.tcGARVIDEX3.SuspendLayout()
        Me.tpAVC5_AO.SuspendLayout()
        Me.tcGARVIDEX3_AnalogOut.SuspendLayout()
        Me.tpGARVIDEX3_aoScale1.SuspendLayout()
        Me.tpGARVIDEX3_LFEC.SuspendLayout()
        Me.tpGARVIDEX3_CFM.SuspendLayout()
        Me.tcGARVIDEX3_CFM.SuspendLayout()
        Me.tpGARVIDEX3_CFMCh1.SuspendLayout()
        Me.tpGARVIDEX3_CFMCh2.SuspendLayout()
        Me.tpGARVIDEX3_Flow.SuspendLayout()
        Me.tpGARVIDEX3_BACnet.SuspendLayout()
        Me.gbGARVIDEX3Config.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1031
        '
        Me.Label1031.AutoSize = True
        Me.Label1031.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1031.Location = New System.Drawing.Point(268, 96)
        Me.Label1031.Name = "Label1031"
        Me.Label1031.Size = New System.Drawing.Size(196, 13)
        Me.Label1031.TabIndex = 12
        Me.Label1031.Text = "(The User Setting for the 1st analog out)"
        '
        'Label1032
        '
        Me.Label1032.AutoSize = True
        Me.Label1032.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1032.Location = New System.Drawing.Point(268, 70)
        Me.Label1032.Name = "Label1032"
        Me.Label1032.Size = New System.Drawing.Size(164, 13)
        Me.Label1032.TabIndex = 11
        Me.Label1032.Text = "(The mode for the 1st analog out)"
        '
        'Label1033
        '
        Me.Label1033.AutoSize = True
        Me.Label1033.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1033.Location = New System.Drawing.Point(268, 44)
        Me.Label1033.Name = "Label1033"
        Me.Label1033.Size = New System.Drawing.Size(160, 13)
        Me.Label1033.TabIndex = 10
        Me.Label1033.Text = "(The units for the 1st analog out)"
        '
        'tpGARVIDEX6_aoCfg1
        '
        Me.tpGARVIDEX6_aoCfg1.BackColor = System.Drawing.Color.Cornsilk
        Me.tpGARVIDEX6_aoCfg1.Controls.Add(Me.Label1031)
        Me.tpGARVIDEX6_aoCfg1.Controls.Add(Me.Label1032)
        Me.tpGARVIDEX6_aoCfg1.Controls.Add(Me.Label1033)
        Me.tpGARVIDEX6_aoCfg1.Controls.Add(Me.Label1034)
        Me.tpGARVIDEX6_aoCfg1.Controls.Add(Me.tbGARVIDEX6_AoCfg1UserSetting)
        Me.tpGARVIDEX6_aoCfg1.Controls.Add(Me.tbGARVIDEX6_AoCfg1Mode)
        Me.tpGARVIDEX6_aoCfg1.Controls.Add(Me.tbGARVIDEX6_AoCfg1Units)
        Me.tpGARVIDEX6_aoCfg1.Controls.Add(Me.tbGARVIDEX6_AoCfg1)
        Me.tpGARVIDEX6_aoCfg1.Controls.Add(Me.Label1035)
        Me.tpGARVIDEX6_aoCfg1.Controls.Add(Me.Label1036)
        Me.tpGARVIDEX6_aoCfg1.Controls.Add(Me.Label1037)
        Me.tpGARVIDEX6_aoCfg1.Controls.Add(Me.Label1038)
        Me.tpGARVIDEX6_aoCfg1.Location = New System.Drawing.Point(4, 25)
        Me.tpGARVIDEX6_aoCfg1.Name = "tpGARVIDEX6_aoCfg1"
        Me.tpGARVIDEX6_aoCfg1.Padding = New System.Windows.Forms.Padding(3)
        Me.tpGARVIDEX6_aoCfg1.Size = New System.Drawing.Size(494, 619)
        Me.tpGARVIDEX6_aoCfg1.TabIndex = 4
        Me.tpGARVIDEX6_aoCfg1.Text = "Analog Output 1 Configuration"
        '
        'Label1034
        '
        Me.Label1034.AutoSize = True
        Me.Label1034.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1034.Location = New System.Drawing.Point(268, 18)
        Me.Label1034.Name = "Label1034"
        Me.Label1034.Size = New System.Drawing.Size(48, 13)
        Me.Label1034.TabIndex = 9
        Me.Label1034.Text = "(AoCfg1)"
        '
        'tbGARVIDEX6_AoCfg1UserSetting
        '
        Me.tbGARVIDEX6_AoCfg1UserSetting.Location = New System.Drawing.Point(162, 93)
        Me.tbGARVIDEX6_AoCfg1UserSetting.Name = "tbGARVIDEX6_AoCfg1UserSetting"
        Me.tbGARVIDEX6_AoCfg1UserSetting.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_AoCfg1UserSetting.TabIndex = 11
        Me.tbGARVIDEX6_AoCfg1UserSetting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_AoCfg1Mode
        '
        Me.tbGARVIDEX6_AoCfg1Mode.Location = New System.Drawing.Point(162, 67)
        Me.tbGARVIDEX6_AoCfg1Mode.Name = "tbGARVIDEX6_AoCfg1Mode"
        Me.tbGARVIDEX6_AoCfg1Mode.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_AoCfg1Mode.TabIndex = 10
        Me.tbGARVIDEX6_AoCfg1Mode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_AoCfg1Units
        '
        Me.tbGARVIDEX6_AoCfg1Units.Location = New System.Drawing.Point(162, 41)
        Me.tbGARVIDEX6_AoCfg1Units.Name = "tbGARVIDEX6_AoCfg1Units"
        Me.tbGARVIDEX6_AoCfg1Units.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_AoCfg1Units.TabIndex = 9
        Me.tbGARVIDEX6_AoCfg1Units.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_AoCfg1
        '
        Me.tbGARVIDEX6_AoCfg1.Location = New System.Drawing.Point(162, 15)
        Me.tbGARVIDEX6_AoCfg1.Name = "tbGARVIDEX6_AoCfg1"
        Me.tbGARVIDEX6_AoCfg1.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_AoCfg1.TabIndex = 8
        Me.tbGARVIDEX6_AoCfg1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1035
        '
        Me.Label1035.AutoSize = True
        Me.Label1035.Location = New System.Drawing.Point(56, 96)
        Me.Label1035.Name = "Label1035"
        Me.Label1035.Size = New System.Drawing.Size(100, 13)
        Me.Label1035.TabIndex = 3
        Me.Label1035.Text = "AoCfg1UserSetting:"
        '
        'Label1036
        '
        Me.Label1036.AutoSize = True
        Me.Label1036.Location = New System.Drawing.Point(84, 70)
        Me.Label1036.Name = "Label1036"
        Me.Label1036.Size = New System.Drawing.Size(72, 13)
        Me.Label1036.TabIndex = 2
        Me.Label1036.Text = "AoCfg1Mode:"
        '
        'Label1037
        '
        Me.Label1037.AutoSize = True
        Me.Label1037.Location = New System.Drawing.Point(87, 44)
        Me.Label1037.Name = "Label1037"
        Me.Label1037.Size = New System.Drawing.Size(69, 13)
        Me.Label1037.TabIndex = 1
        Me.Label1037.Text = "AoCfg1Units:"
        '
        'Label1038
        '
        Me.Label1038.AutoSize = True
        Me.Label1038.Location = New System.Drawing.Point(111, 18)
        Me.Label1038.Name = "Label1038"
        Me.Label1038.Size = New System.Drawing.Size(45, 13)
        Me.Label1038.TabIndex = 0
        Me.Label1038.Text = "AoCfg1:"
        '
        'gbGARVIDEX6Config
        '
        Me.gbGARVIDEX6Config.Controls.Add(Me.tcGARVIDEX6)
        Me.gbGARVIDEX6Config.Location = New System.Drawing.Point(637, 27)
        Me.gbGARVIDEX6Config.Name = "gbGARVIDEX6Config"
        Me.gbGARVIDEX6Config.Size = New System.Drawing.Size(529, 704)
        Me.gbGARVIDEX6Config.TabIndex = 36
        Me.gbGARVIDEX6Config.TabStop = False
        Me.gbGARVIDEX6Config.Text = "GARVIDEX6000 Configuration"
        '
        'tcGARVIDEX6
        '
        Me.tcGARVIDEX6.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.tcGARVIDEX6.Controls.Add(Me.tpGARVIDEX6_ID)
        Me.tcGARVIDEX6.Controls.Add(Me.tpAVC6_AO)
        Me.tcGARVIDEX6.Controls.Add(Me.tpGARVIDEX6_LFEC)
        Me.tcGARVIDEX6.Controls.Add(Me.tpGARVIDEX6_CFM)
        Me.tcGARVIDEX6.Controls.Add(Me.tpGARVIDEX6_Flow)
        Me.tcGARVIDEX6.Controls.Add(Me.tpGARVIDEX6_BACnet)
        Me.tcGARVIDEX6.Controls.Add(Me.tpGARVIDEX6_ControlSettings)
        Me.tcGARVIDEX6.Location = New System.Drawing.Point(6, 14)
        Me.tcGARVIDEX6.Multiline = True
        Me.tcGARVIDEX6.Name = "tcGARVIDEX6"
        Me.tcGARVIDEX6.SelectedIndex = 0
        Me.tcGARVIDEX6.ShowToolTips = True
        Me.tcGARVIDEX6.Size = New System.Drawing.Size(517, 677)
        Me.tcGARVIDEX6.TabIndex = 1
        '
        'tpGARVIDEX6_ID
        '
        Me.tpGARVIDEX6_ID.BackColor = System.Drawing.Color.Cornsilk
        Me.tpGARVIDEX6_ID.Controls.Add(Me.tbGARVIDEX6_ModelOptions)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.cbGARVIDEX6_actuatorType)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label7)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.tbGARVIDEX6_DevModelString)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label1580)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label1581)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label8)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.gbGARVIDEXNewParams)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label25)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label26)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label27)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.tbGARVIDEX6_ActiveChannels)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label28)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label29)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label30)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label31)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label48)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label68)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.tbGARVIDEX6_macAddress)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label825)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label759)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label762)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label814)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.tbGARVIDEX6_ElecSerialNumber)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.tbGARVIDEX6_BACnetDeviceId)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.tbGARVIDEX6_DevMfrDate)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.tbGARVIDEX6_DevTagString)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.tbGARVIDEX6_DisplayVersion)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.tbGARVIDEX6_CompileDate)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.tbGARVIDEX6_TransmitterVersion)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label815)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label816)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label817)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label819)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label829)
        Me.tpGARVIDEX6_ID.Location = New System.Drawing.Point(4, 49)
        Me.tpGARVIDEX6_ID.Name = "tpGARVIDEX6_ID"
        Me.tpGARVIDEX6_ID.Padding = New System.Windows.Forms.Padding(3)
        Me.tpGARVIDEX6_ID.Size = New System.Drawing.Size(509, 624)
        Me.tpGARVIDEX6_ID.TabIndex = 0
        Me.tpGARVIDEX6_ID.Text = "Device Identification"
        '
        'tbGARVIDEX6_ModelOptions
        '
        Me.tbGARVIDEX6_ModelOptions.BackColor = System.Drawing.Color.Gold
        Me.tbGARVIDEX6_ModelOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_ModelOptions.Location = New System.Drawing.Point(280, 171)
        Me.tbGARVIDEX6_ModelOptions.Name = "tbGARVIDEX6_ModelOptions"
        Me.tbGARVIDEX6_ModelOptions.Size = New System.Drawing.Size(54, 20)
        Me.tbGARVIDEX6_ModelOptions.TabIndex = 77
        '
        'cbGARVIDEX6_actuatorType
        '
        Me.cbGARVIDEX6_actuatorType.BackColor = System.Drawing.Color.Gold
        Me.cbGARVIDEX6_actuatorType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbGARVIDEX6_actuatorType.FormattingEnabled = True
        Me.cbGARVIDEX6_actuatorType.Items.AddRange(New Object() {"02", "03", "04", "05", "07"})
        Me.cbGARVIDEX6_actuatorType.Location = New System.Drawing.Point(230, 171)
        Me.cbGARVIDEX6_actuatorType.Name = "cbGARVIDEX6_actuatorType"
        Me.cbGARVIDEX6_actuatorType.Size = New System.Drawing.Size(42, 21)
        Me.cbGARVIDEX6_actuatorType.TabIndex = 76
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(340, 174)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(82, 13)
        Me.Label7.TabIndex = 75
        Me.Label7.Text = "(Model Number)"
        '
        'tbGARVIDEX6_DevModelString
        '
        Me.tbGARVIDEX6_DevModelString.BackColor = System.Drawing.Color.Gold
        Me.tbGARVIDEX6_DevModelString.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_DevModelString.Location = New System.Drawing.Point(169, 171)
        Me.tbGARVIDEX6_DevModelString.Name = "tbGARVIDEX6_DevModelString"
        Me.tbGARVIDEX6_DevModelString.Size = New System.Drawing.Size(55, 20)
        Me.tbGARVIDEX6_DevModelString.TabIndex = 73
        Me.tbGARVIDEX6_DevModelString.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1580
        '
        Me.Label1580.BackColor = System.Drawing.Color.Cornsilk
        Me.Label1580.Location = New System.Drawing.Point(271, 174)
        Me.Label1580.Name = "Label1580"
        Me.Label1580.Size = New System.Drawing.Size(10, 13)
        Me.Label1580.TabIndex = 74
        Me.Label1580.Text = "-"
        '
        'Label1581
        '
        Me.Label1581.BackColor = System.Drawing.Color.Cornsilk
        Me.Label1581.Location = New System.Drawing.Point(222, 174)
        Me.Label1581.Name = "Label1581"
        Me.Label1581.Size = New System.Drawing.Size(10, 13)
        Me.Label1581.TabIndex = 78
        Me.Label1581.Text = "-"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(125, 174)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 72
        Me.Label8.Text = "Model:"
        '
        'gbGARVIDEXNewParams
        '
        Me.gbGARVIDEXNewParams.Controls.Add(Me.Label21)
        Me.gbGARVIDEXNewParams.Controls.Add(Me.tbGARVIDEX6_CpuIdNumber)
        Me.gbGARVIDEXNewParams.Controls.Add(Me.Label827)
        Me.gbGARVIDEXNewParams.Controls.Add(Me.Label22)
        Me.gbGARVIDEXNewParams.Controls.Add(Me.Label71)
        Me.gbGARVIDEXNewParams.Controls.Add(Me.Label72)
        Me.gbGARVIDEXNewParams.Controls.Add(Me.Label23)
        Me.gbGARVIDEXNewParams.Controls.Add(Me.Label828)
        Me.gbGARVIDEXNewParams.Controls.Add(Me.tbGARVIDEX6_CpuType)
        Me.gbGARVIDEXNewParams.Controls.Add(Me.Label24)
        Me.gbGARVIDEXNewParams.Controls.Add(Me.Label684)
        Me.gbGARVIDEXNewParams.Controls.Add(Me.Label70)
        Me.gbGARVIDEXNewParams.Controls.Add(Me.Label685)
        Me.gbGARVIDEXNewParams.Controls.Add(Me.Label69)
        Me.gbGARVIDEXNewParams.Controls.Add(Me.tbGARVIDEX6_AccuNetId)
        Me.gbGARVIDEXNewParams.Controls.Add(Me.tbGARVIDEX6_resetBluetoothTimeout)
        Me.gbGARVIDEXNewParams.Controls.Add(Me.tbGARVIDEX6_bleRequestsTimeout)
        Me.gbGARVIDEXNewParams.Controls.Add(Me.Label830)
        Me.gbGARVIDEXNewParams.Controls.Add(Me.tbGARVIDEX6_bleConfigured)
        Me.gbGARVIDEXNewParams.Controls.Add(Me.Label826)
        Me.gbGARVIDEXNewParams.Controls.Add(Me.Label67)
        Me.gbGARVIDEXNewParams.Controls.Add(Me.Label824)
        Me.gbGARVIDEXNewParams.Controls.Add(Me.tbGARVIDEX6_bleEnabled)
        Me.gbGARVIDEXNewParams.Controls.Add(Me.tbGARVIDEX6_BTTagNumber)
        Me.gbGARVIDEXNewParams.Location = New System.Drawing.Point(34, 390)
        Me.gbGARVIDEXNewParams.Name = "gbGARVIDEXNewParams"
        Me.gbGARVIDEXNewParams.Size = New System.Drawing.Size(497, 252)
        Me.gbGARVIDEXNewParams.TabIndex = 62
        Me.gbGARVIDEXNewParams.TabStop = False
        Me.gbGARVIDEXNewParams.Text = "New Parameters"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(69, 178)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(89, 13)
        Me.Label21.TabIndex = 65
        Me.Label21.Text = "BT Auto-Refresh:"
        '
        'tbGARVIDEX6_CpuIdNumber
        '
        Me.tbGARVIDEX6_CpuIdNumber.BackColor = System.Drawing.Color.Gold
        Me.tbGARVIDEX6_CpuIdNumber.Location = New System.Drawing.Point(163, 19)
        Me.tbGARVIDEX6_CpuIdNumber.Name = "tbGARVIDEX6_CpuIdNumber"
        Me.tbGARVIDEX6_CpuIdNumber.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_CpuIdNumber.TabIndex = 25
        Me.tbGARVIDEX6_CpuIdNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label827
        '
        Me.Label827.AutoSize = True
        Me.Label827.Location = New System.Drawing.Point(99, 48)
        Me.Label827.Name = "Label827"
        Me.Label827.Size = New System.Drawing.Size(59, 13)
        Me.Label827.TabIndex = 2
        Me.Label827.Text = "CPU Type:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(50, 152)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(108, 13)
        Me.Label22.TabIndex = 64
        Me.Label22.Text = "BT Request Timeout:"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(306, 100)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(92, 13)
        Me.Label71.TabIndex = 41
        Me.Label71.Text = "(BT Enabled Flag)"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(307, 74)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(80, 13)
        Me.Label72.TabIndex = 40
        Me.Label72.Text = "(BT Tag Name)"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(80, 126)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(78, 13)
        Me.Label23.TabIndex = 63
        Me.Label23.Text = "BT Configured:"
        '
        'Label828
        '
        Me.Label828.AutoSize = True
        Me.Label828.Location = New System.Drawing.Point(112, 22)
        Me.Label828.Name = "Label828"
        Me.Label828.Size = New System.Drawing.Size(46, 13)
        Me.Label828.TabIndex = 1
        Me.Label828.Text = "CPU ID:"
        '
        'tbGARVIDEX6_CpuType
        '
        Me.tbGARVIDEX6_CpuType.BackColor = System.Drawing.Color.Gold
        Me.tbGARVIDEX6_CpuType.Location = New System.Drawing.Point(163, 45)
        Me.tbGARVIDEX6_CpuType.Name = "tbGARVIDEX6_CpuType"
        Me.tbGARVIDEX6_CpuType.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_CpuType.TabIndex = 26
        Me.tbGARVIDEX6_CpuType.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(92, 100)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(66, 13)
        Me.Label24.TabIndex = 62
        Me.Label24.Text = "BT Enabled:"
        '
        'Label684
        '
        Me.Label684.AutoSize = True
        Me.Label684.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label684.Location = New System.Drawing.Point(307, 48)
        Me.Label684.Name = "Label684"
        Me.Label684.Size = New System.Drawing.Size(62, 13)
        Me.Label684.TabIndex = 39
        Me.Label684.Text = "(CPU Type)"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(307, 126)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(104, 13)
        Me.Label70.TabIndex = 42
        Me.Label70.Text = "(BT Configured Flag)"
        '
        'Label685
        '
        Me.Label685.AutoSize = True
        Me.Label685.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label685.Location = New System.Drawing.Point(307, 22)
        Me.Label685.Name = "Label685"
        Me.Label685.Size = New System.Drawing.Size(49, 13)
        Me.Label685.TabIndex = 38
        Me.Label685.Text = "(CPU ID)"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(307, 152)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(130, 13)
        Me.Label69.TabIndex = 43
        Me.Label69.Text = "(BT Requests Timeout [s])"
        '
        'tbGARVIDEX6_AccuNetId
        '
        Me.tbGARVIDEX6_AccuNetId.BackColor = System.Drawing.Color.Gold
        Me.tbGARVIDEX6_AccuNetId.Location = New System.Drawing.Point(163, 201)
        Me.tbGARVIDEX6_AccuNetId.Name = "tbGARVIDEX6_AccuNetId"
        Me.tbGARVIDEX6_AccuNetId.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_AccuNetId.TabIndex = 32
        Me.tbGARVIDEX6_AccuNetId.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_resetBluetoothTimeout
        '
        Me.tbGARVIDEX6_resetBluetoothTimeout.BackColor = System.Drawing.Color.Gold
        Me.tbGARVIDEX6_resetBluetoothTimeout.Location = New System.Drawing.Point(163, 175)
        Me.tbGARVIDEX6_resetBluetoothTimeout.Name = "tbGARVIDEX6_resetBluetoothTimeout"
        Me.tbGARVIDEX6_resetBluetoothTimeout.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_resetBluetoothTimeout.TabIndex = 31
        Me.tbGARVIDEX6_resetBluetoothTimeout.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_bleRequestsTimeout
        '
        Me.tbGARVIDEX6_bleRequestsTimeout.BackColor = System.Drawing.Color.Gold
        Me.tbGARVIDEX6_bleRequestsTimeout.Location = New System.Drawing.Point(163, 149)
        Me.tbGARVIDEX6_bleRequestsTimeout.Name = "tbGARVIDEX6_bleRequestsTimeout"
        Me.tbGARVIDEX6_bleRequestsTimeout.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_bleRequestsTimeout.TabIndex = 30
        Me.tbGARVIDEX6_bleRequestsTimeout.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label830
        '
        Me.Label830.AutoSize = True
        Me.Label830.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label830.Location = New System.Drawing.Point(307, 178)
        Me.Label830.Name = "Label830"
        Me.Label830.Size = New System.Drawing.Size(132, 13)
        Me.Label830.TabIndex = 45
        Me.Label830.Text = "(BT Auto Refresh Time [s])"
        '
        'tbGARVIDEX6_bleConfigured
        '
        Me.tbGARVIDEX6_bleConfigured.BackColor = System.Drawing.Color.Gold
        Me.tbGARVIDEX6_bleConfigured.Location = New System.Drawing.Point(163, 123)
        Me.tbGARVIDEX6_bleConfigured.Name = "tbGARVIDEX6_bleConfigured"
        Me.tbGARVIDEX6_bleConfigured.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_bleConfigured.TabIndex = 29
        Me.tbGARVIDEX6_bleConfigured.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label826
        '
        Me.Label826.AutoSize = True
        Me.Label826.Location = New System.Drawing.Point(81, 74)
        Me.Label826.Name = "Label826"
        Me.Label826.Size = New System.Drawing.Size(77, 13)
        Me.Label826.TabIndex = 3
        Me.Label826.Text = "BT Tag Name:"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
    
End Class
