Partial Class frmGARVIDEXPrint
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.gbUserInfo = New System.Windows.Forms.GroupBox()
        Me.tbUIAVT6_BACnetDeviceObjectDescription = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tbUIAVT6_BACnetDeviceObjectName = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tbUIAVT6_macAddress = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tbUIAVT6_BTTagNumber = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.tbUIAVT6_DevTagString = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.gbIdentification = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_CpuIdNumber = New System.Windows.Forms.TextBox()
        Me.Label827 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_ActiveChannels = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_BTTagNumber = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_bleEnabled = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_macAddress = New System.Windows.Forms.TextBox()
        Me.Label828 = New System.Windows.Forms.Label()
        Me.Label825 = New System.Windows.Forms.Label()
        Me.Label824 = New System.Windows.Forms.Label()
        Me.Label759 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_CpuType = New System.Windows.Forms.TextBox()
        Me.Label762 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label814 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_ElecSerialNumber = New System.Windows.Forms.TextBox()
        Me.Label826 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_BACnetDeviceId = New System.Windows.Forms.TextBox()
        Me.Label684 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_DevMfrDate = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_bleConfigured = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_DevModelString = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_DevTagString = New System.Windows.Forms.TextBox()
        Me.Label830 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_DisplayVersion = New System.Windows.Forms.TextBox()
        Me.Label685 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_CompileDate = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_bleRequestsTimeout = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_TransmitterVersion = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label815 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_resetBluetoothTimeout = New System.Windows.Forms.TextBox()
        Me.Label816 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_AccuNetId = New System.Windows.Forms.TextBox()
        Me.Label817 = New System.Windows.Forms.Label()
        Me.Label818 = New System.Windows.Forms.Label()
        Me.Label819 = New System.Windows.Forms.Label()
        Me.Label829 = New System.Windows.Forms.Label()
        Me.gbAoScale = New System.Windows.Forms.GroupBox()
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
        Me.gbAoCfg = New System.Windows.Forms.GroupBox()
        Me.Label1031 = New System.Windows.Forms.Label()
        Me.Label1032 = New System.Windows.Forms.Label()
        Me.Label1033 = New System.Windows.Forms.Label()
        Me.Label1034 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_AoCfg1UserSetting = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_AoCfg1Mode = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_AoCfg1Units = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_AoCfg1 = New System.Windows.Forms.TextBox()
        Me.Label1035 = New System.Windows.Forms.Label()
        Me.Label1036 = New System.Windows.Forms.Label()
        Me.Label1037 = New System.Windows.Forms.Label()
        Me.Label1038 = New System.Windows.Forms.Label()
        Me.gbLFEC = New System.Windows.Forms.GroupBox()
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
        Me.gbCFMCh1 = New System.Windows.Forms.GroupBox()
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
        Me.gbCFMCh2 = New System.Windows.Forms.GroupBox()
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
        Me.gbFlow = New System.Windows.Forms.GroupBox()
        Me.Label1508 = New System.Windows.Forms.Label()
        Me.Label1510 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_flUnitsDisplay = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_flUnitsBacnet = New System.Windows.Forms.TextBox()
        Me.Label1531 = New System.Windows.Forms.Label()
        Me.Label1533 = New System.Windows.Forms.Label()
        Me.gbBACnet = New System.Windows.Forms.GroupBox()
        Me.tbGARVIDEX6_BACnetDeviceObjectDescription = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_BACnetDeviceObjectName = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_BACnetSpeed = New System.Windows.Forms.TextBox()
        Me.Label1566 = New System.Windows.Forms.Label()
        Me.Label1567 = New System.Windows.Forms.Label()
        Me.Label1568 = New System.Windows.Forms.Label()
        Me.Label1575 = New System.Windows.Forms.Label()
        Me.Label1576 = New System.Windows.Forms.Label()
        Me.Label1577 = New System.Windows.Forms.Label()
        Me.gbControl = New System.Windows.Forms.GroupBox()
        Me.Label1504 = New System.Windows.Forms.Label()
        Me.Label1505 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_FtunefAtFilterMax = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_FtuneFilterMax = New System.Windows.Forms.TextBox()
        Me.Label1523 = New System.Windows.Forms.Label()
        Me.Label1524 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_Ao1Filter = New System.Windows.Forms.TextBox()
        Me.tbGARVIDEX6_CfmFilter = New System.Windows.Forms.TextBox()
        Me.Label1535 = New System.Windows.Forms.Label()
        Me.Label1536 = New System.Windows.Forms.Label()
        Me.Label1550 = New System.Windows.Forms.Label()
        Me.Label1551 = New System.Windows.Forms.Label()
        Me.Label1530 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_DuctArea = New System.Windows.Forms.TextBox()
        Me.Label1557 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_demoMode = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label629 = New System.Windows.Forms.Label()
        Me.tbGARVIDEX6_FlashCount = New System.Windows.Forms.TextBox()
        Me.Label812 = New System.Windows.Forms.Label()
        Me.gbConfigSummary = New System.Windows.Forms.GroupBox()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.lblCommishMaxCfm = New System.Windows.Forms.Label()
        Me.lblCommishAdjVol1 = New System.Windows.Forms.Label()
        Me.lblCommishBACnet = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.lblCommishaoScale1_FullScaleOutput = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.lblCommishaoDataSource1 = New System.Windows.Forms.Label()
        Me.lblCommishaoCfg1 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.lblCommishModelNumber = New System.Windows.Forms.Label()
        Me.lblCommishTagName = New System.Windows.Forms.Label()
        Me.lblCommisheSn = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.lblCommishbacDevId = New System.Windows.Forms.Label()
        Me.lblCommishbacdeviceobjectDescription = New System.Windows.Forms.Label()
        Me.lblCommishbacDeviceobjectName = New System.Windows.Forms.Label()
        Me.lblCommishbacBaud = New System.Windows.Forms.Label()
        Me.lblCommishmacAddr = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.lblCommishfpmCalLoHz = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblCommishfpmCalHighFpm = New System.Windows.Forms.Label()
        Me.lblCommishfpmCalhighHz = New System.Windows.Forms.Label()
        Me.lblCommishfpmCalLoFpm = New System.Windows.Forms.Label()
        Me.gbUserInfo.SuspendLayout()
        Me.gbIdentification.SuspendLayout()
        Me.gbAoScale.SuspendLayout()
        Me.gbAoCfg.SuspendLayout()
        Me.gbLFEC.SuspendLayout()
        Me.gbCFMCh1.SuspendLayout()
        Me.gbCFMCh2.SuspendLayout()
        Me.gbFlow.SuspendLayout()
        Me.gbBACnet.SuspendLayout()
        Me.gbControl.SuspendLayout()
        Me.gbConfigSummary.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(198, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Label2"
        Me.Label2.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(397, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'gbUserInfo
        '
        Me.gbUserInfo.Controls.Add(Me.tbUIAVT6_BACnetDeviceObjectDescription)
        Me.gbUserInfo.Controls.Add(Me.Label3)
        Me.gbUserInfo.Controls.Add(Me.Label4)
        Me.gbUserInfo.Controls.Add(Me.tbUIAVT6_BACnetDeviceObjectName)
        Me.gbUserInfo.Controls.Add(Me.Label5)
        Me.gbUserInfo.Controls.Add(Me.Label6)
        Me.gbUserInfo.Controls.Add(Me.Label7)
        Me.gbUserInfo.Controls.Add(Me.tbUIAVT6_macAddress)
        Me.gbUserInfo.Controls.Add(Me.Label8)
        Me.gbUserInfo.Controls.Add(Me.tbUIAVT6_BTTagNumber)
        Me.gbUserInfo.Controls.Add(Me.Label11)
        Me.gbUserInfo.Controls.Add(Me.Label12)
        Me.gbUserInfo.Controls.Add(Me.Label13)
        Me.gbUserInfo.Controls.Add(Me.tbUIAVT6_DevTagString)
        Me.gbUserInfo.Controls.Add(Me.Label14)
        Me.gbUserInfo.Location = New System.Drawing.Point(113, 729)
        Me.gbUserInfo.Name = "gbUserInfo"
        Me.gbUserInfo.Size = New System.Drawing.Size(543, 173)
        Me.gbUserInfo.TabIndex = 9
        Me.gbUserInfo.TabStop = False
        Me.gbUserInfo.Text = "Information"
        Me.gbUserInfo.Visible = False
        '
        'tbUIAVT6_BACnetDeviceObjectDescription
        '
        Me.tbUIAVT6_BACnetDeviceObjectDescription.Location = New System.Drawing.Point(199, 123)
        Me.tbUIAVT6_BACnetDeviceObjectDescription.Name = "tbUIAVT6_BACnetDeviceObjectDescription"
        Me.tbUIAVT6_BACnetDeviceObjectDescription.Size = New System.Drawing.Size(138, 20)
        Me.tbUIAVT6_BACnetDeviceObjectDescription.TabIndex = 94
        Me.tbUIAVT6_BACnetDeviceObjectDescription.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(343, 126)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(142, 13)
        Me.Label3.TabIndex = 93
        Me.Label3.Text = "(BACnet Device Description)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(71, 126)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(122, 13)
        Me.Label4.TabIndex = 92
        Me.Label4.Text = "Device Obj. Description:"
        '
        'tbUIAVT6_BACnetDeviceObjectName
        '
        Me.tbUIAVT6_BACnetDeviceObjectName.Location = New System.Drawing.Point(199, 97)
        Me.tbUIAVT6_BACnetDeviceObjectName.Name = "tbUIAVT6_BACnetDeviceObjectName"
        Me.tbUIAVT6_BACnetDeviceObjectName.Size = New System.Drawing.Size(138, 20)
        Me.tbUIAVT6_BACnetDeviceObjectName.TabIndex = 91
        Me.tbUIAVT6_BACnetDeviceObjectName.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(343, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(115, 13)
        Me.Label5.TabIndex = 90
        Me.Label5.Text = "(BACnet Device name)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(85, 100)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(109, 13)
        Me.Label6.TabIndex = 89
        Me.Label6.Text = "Device Object Name:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(342, 74)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(113, 13)
        Me.Label7.TabIndex = 88
        Me.Label7.Text = "(MAC Address [1-127])"
        '
        'tbUIAVT6_macAddress
        '
        Me.tbUIAVT6_macAddress.Location = New System.Drawing.Point(199, 71)
        Me.tbUIAVT6_macAddress.Name = "tbUIAVT6_macAddress"
        Me.tbUIAVT6_macAddress.Size = New System.Drawing.Size(138, 20)
        Me.tbUIAVT6_macAddress.TabIndex = 87
        Me.tbUIAVT6_macAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(120, 74)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(74, 13)
        Me.Label8.TabIndex = 86
        Me.Label8.Text = "MAC Address:"
        '
        'tbUIAVT6_BTTagNumber
        '
        Me.tbUIAVT6_BTTagNumber.BackColor = System.Drawing.SystemColors.Window
        Me.tbUIAVT6_BTTagNumber.Location = New System.Drawing.Point(199, 45)
        Me.tbUIAVT6_BTTagNumber.Name = "tbUIAVT6_BTTagNumber"
        Me.tbUIAVT6_BTTagNumber.Size = New System.Drawing.Size(138, 20)
        Me.tbUIAVT6_BTTagNumber.TabIndex = 84
        Me.tbUIAVT6_BTTagNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(117, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(77, 13)
        Me.Label11.TabIndex = 83
        Me.Label11.Text = "BT Tag Name:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(343, 48)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 13)
        Me.Label12.TabIndex = 85
        Me.Label12.Text = "(BT Tag Name)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(343, 22)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(120, 13)
        Me.Label13.TabIndex = 82
        Me.Label13.Text = "(User Configured Name)"
        '
        'tbUIAVT6_DevTagString
        '
        Me.tbUIAVT6_DevTagString.Location = New System.Drawing.Point(199, 19)
        Me.tbUIAVT6_DevTagString.Name = "tbUIAVT6_DevTagString"
        Me.tbUIAVT6_DevTagString.Size = New System.Drawing.Size(138, 20)
        Me.tbUIAVT6_DevTagString.TabIndex = 81
        Me.tbUIAVT6_DevTagString.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(128, 22)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(66, 13)
        Me.Label14.TabIndex = 80
        Me.Label14.Text = "Device Tag:"
        '
        'gbIdentification
        '
        Me.gbIdentification.Controls.Add(Me.Label21)
        Me.gbIdentification.Controls.Add(Me.Label25)
        Me.gbIdentification.Controls.Add(Me.Label26)
        Me.gbIdentification.Controls.Add(Me.tbGARVIDEX6_CpuIdNumber)
        Me.gbIdentification.Controls.Add(Me.Label827)
        Me.gbIdentification.Controls.Add(Me.Label27)
        Me.gbIdentification.Controls.Add(Me.tbGARVIDEX6_ActiveChannels)
        Me.gbIdentification.Controls.Add(Me.Label22)
        Me.gbIdentification.Controls.Add(Me.Label28)
        Me.gbIdentification.Controls.Add(Me.Label29)
        Me.gbIdentification.Controls.Add(Me.Label71)
        Me.gbIdentification.Controls.Add(Me.Label30)
        Me.gbIdentification.Controls.Add(Me.Label31)
        Me.gbIdentification.Controls.Add(Me.Label72)
        Me.gbIdentification.Controls.Add(Me.Label32)
        Me.gbIdentification.Controls.Add(Me.tbGARVIDEX6_BTTagNumber)
        Me.gbIdentification.Controls.Add(Me.Label48)
        Me.gbIdentification.Controls.Add(Me.Label23)
        Me.gbIdentification.Controls.Add(Me.Label68)
        Me.gbIdentification.Controls.Add(Me.tbGARVIDEX6_bleEnabled)
        Me.gbIdentification.Controls.Add(Me.tbGARVIDEX6_macAddress)
        Me.gbIdentification.Controls.Add(Me.Label828)
        Me.gbIdentification.Controls.Add(Me.Label825)
        Me.gbIdentification.Controls.Add(Me.Label824)
        Me.gbIdentification.Controls.Add(Me.Label759)
        Me.gbIdentification.Controls.Add(Me.tbGARVIDEX6_CpuType)
        Me.gbIdentification.Controls.Add(Me.Label762)
        Me.gbIdentification.Controls.Add(Me.Label67)
        Me.gbIdentification.Controls.Add(Me.Label814)
        Me.gbIdentification.Controls.Add(Me.Label24)
        Me.gbIdentification.Controls.Add(Me.tbGARVIDEX6_ElecSerialNumber)
        Me.gbIdentification.Controls.Add(Me.Label826)
        Me.gbIdentification.Controls.Add(Me.tbGARVIDEX6_BACnetDeviceId)
        Me.gbIdentification.Controls.Add(Me.Label684)
        Me.gbIdentification.Controls.Add(Me.tbGARVIDEX6_DevMfrDate)
        Me.gbIdentification.Controls.Add(Me.tbGARVIDEX6_bleConfigured)
        Me.gbIdentification.Controls.Add(Me.tbGARVIDEX6_DevModelString)
        Me.gbIdentification.Controls.Add(Me.Label70)
        Me.gbIdentification.Controls.Add(Me.tbGARVIDEX6_DevTagString)
        Me.gbIdentification.Controls.Add(Me.Label830)
        Me.gbIdentification.Controls.Add(Me.tbGARVIDEX6_DisplayVersion)
        Me.gbIdentification.Controls.Add(Me.Label685)
        Me.gbIdentification.Controls.Add(Me.tbGARVIDEX6_CompileDate)
        Me.gbIdentification.Controls.Add(Me.tbGARVIDEX6_bleRequestsTimeout)
        Me.gbIdentification.Controls.Add(Me.tbGARVIDEX6_TransmitterVersion)
        Me.gbIdentification.Controls.Add(Me.Label69)
        Me.gbIdentification.Controls.Add(Me.Label815)
        Me.gbIdentification.Controls.Add(Me.tbGARVIDEX6_resetBluetoothTimeout)
        Me.gbIdentification.Controls.Add(Me.Label816)
        Me.gbIdentification.Controls.Add(Me.tbGARVIDEX6_AccuNetId)
        Me.gbIdentification.Controls.Add(Me.Label817)
        Me.gbIdentification.Controls.Add(Me.Label818)
        Me.gbIdentification.Controls.Add(Me.Label819)
        Me.gbIdentification.Controls.Add(Me.Label829)
        Me.gbIdentification.Location = New System.Drawing.Point(671, 12)
        Me.gbIdentification.Name = "gbIdentification"
        Me.gbIdentification.Size = New System.Drawing.Size(543, 507)
        Me.gbIdentification.TabIndex = 10
        Me.gbIdentification.TabStop = False
        Me.gbIdentification.Text = "Device Identification"
        Me.gbIdentification.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(105, 438)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(89, 13)
        Me.Label21.TabIndex = 119
        Me.Label21.Text = "BT Auto-Refresh:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(112, 74)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(82, 13)
        Me.Label25.TabIndex = 115
        Me.Label25.Text = "Display Version:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(116, 48)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(78, 13)
        Me.Label26.TabIndex = 114
        Me.Label26.Text = "Firmware Date:"
        '
        'tbGARVIDEX6_CpuIdNumber
        '
        Me.tbGARVIDEX6_CpuIdNumber.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_CpuIdNumber.Location = New System.Drawing.Point(199, 279)
        Me.tbGARVIDEX6_CpuIdNumber.Name = "tbGARVIDEX6_CpuIdNumber"
        Me.tbGARVIDEX6_CpuIdNumber.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_CpuIdNumber.TabIndex = 87
        Me.tbGARVIDEX6_CpuIdNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label827
        '
        Me.Label827.AutoSize = True
        Me.Label827.Location = New System.Drawing.Point(135, 308)
        Me.Label827.Name = "Label827"
        Me.Label827.Size = New System.Drawing.Size(59, 13)
        Me.Label827.TabIndex = 68
        Me.Label827.Text = "CPU Type:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(342, 256)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(142, 13)
        Me.Label27.TabIndex = 113
        Me.Label27.Text = "(Number of Active Channels)"
        '
        'tbGARVIDEX6_ActiveChannels
        '
        Me.tbGARVIDEX6_ActiveChannels.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_ActiveChannels.Location = New System.Drawing.Point(199, 253)
        Me.tbGARVIDEX6_ActiveChannels.Name = "tbGARVIDEX6_ActiveChannels"
        Me.tbGARVIDEX6_ActiveChannels.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_ActiveChannels.TabIndex = 86
        Me.tbGARVIDEX6_ActiveChannels.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(86, 412)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(108, 13)
        Me.Label22.TabIndex = 118
        Me.Label22.Text = "BT Request Timeout:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(107, 256)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(87, 13)
        Me.Label28.TabIndex = 112
        Me.Label28.Text = "Active Channels:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(342, 230)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(116, 13)
        Me.Label29.TabIndex = 111
        Me.Label29.Text = "(Device Serial Number)"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(342, 360)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(92, 13)
        Me.Label71.TabIndex = 101
        Me.Label71.Text = "(BT Enabled Flag)"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(342, 204)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(100, 13)
        Me.Label30.TabIndex = 110
        Me.Label30.Text = "(BACnet Device ID)"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(342, 178)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(133, 13)
        Me.Label31.TabIndex = 109
        Me.Label31.Text = "(Date of Mfr [since epoch])"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(343, 334)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(80, 13)
        Me.Label72.TabIndex = 100
        Me.Label72.Text = "(BT Tag Name)"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(343, 152)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(82, 13)
        Me.Label32.TabIndex = 108
        Me.Label32.Text = "(Model Number)"
        '
        'tbGARVIDEX6_BTTagNumber
        '
        Me.tbGARVIDEX6_BTTagNumber.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_BTTagNumber.Location = New System.Drawing.Point(199, 331)
        Me.tbGARVIDEX6_BTTagNumber.Name = "tbGARVIDEX6_BTTagNumber"
        Me.tbGARVIDEX6_BTTagNumber.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_BTTagNumber.TabIndex = 89
        Me.tbGARVIDEX6_BTTagNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(343, 126)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(120, 13)
        Me.Label48.TabIndex = 107
        Me.Label48.Text = "(User Configured Name)"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(116, 386)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(78, 13)
        Me.Label23.TabIndex = 117
        Me.Label23.Text = "BT Configured:"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(342, 100)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(113, 13)
        Me.Label68.TabIndex = 105
        Me.Label68.Text = "(MAC Address [1-127])"
        '
        'tbGARVIDEX6_bleEnabled
        '
        Me.tbGARVIDEX6_bleEnabled.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_bleEnabled.Location = New System.Drawing.Point(199, 357)
        Me.tbGARVIDEX6_bleEnabled.Name = "tbGARVIDEX6_bleEnabled"
        Me.tbGARVIDEX6_bleEnabled.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_bleEnabled.TabIndex = 90
        Me.tbGARVIDEX6_bleEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_macAddress
        '
        Me.tbGARVIDEX6_macAddress.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_macAddress.Location = New System.Drawing.Point(199, 97)
        Me.tbGARVIDEX6_macAddress.Name = "tbGARVIDEX6_macAddress"
        Me.tbGARVIDEX6_macAddress.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_macAddress.TabIndex = 80
        Me.tbGARVIDEX6_macAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label828
        '
        Me.Label828.AutoSize = True
        Me.Label828.Location = New System.Drawing.Point(148, 282)
        Me.Label828.Name = "Label828"
        Me.Label828.Size = New System.Drawing.Size(46, 13)
        Me.Label828.TabIndex = 67
        Me.Label828.Text = "CPU ID:"
        '
        'Label825
        '
        Me.Label825.AutoSize = True
        Me.Label825.Location = New System.Drawing.Point(120, 100)
        Me.Label825.Name = "Label825"
        Me.Label825.Size = New System.Drawing.Size(74, 13)
        Me.Label825.TabIndex = 70
        Me.Label825.Text = "MAC Address:"
        '
        'Label824
        '
        Me.Label824.AutoSize = True
        Me.Label824.Location = New System.Drawing.Point(118, 464)
        Me.Label824.Name = "Label824"
        Me.Label824.Size = New System.Drawing.Size(76, 13)
        Me.Label824.TabIndex = 71
        Me.Label824.Text = "AimAccunetId:"
        '
        'Label759
        '
        Me.Label759.AutoSize = True
        Me.Label759.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label759.Location = New System.Drawing.Point(343, 74)
        Me.Label759.Name = "Label759"
        Me.Label759.Size = New System.Drawing.Size(85, 13)
        Me.Label759.TabIndex = 97
        Me.Label759.Text = "(Display Version)"
        '
        'tbGARVIDEX6_CpuType
        '
        Me.tbGARVIDEX6_CpuType.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_CpuType.Location = New System.Drawing.Point(199, 305)
        Me.tbGARVIDEX6_CpuType.Name = "tbGARVIDEX6_CpuType"
        Me.tbGARVIDEX6_CpuType.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_CpuType.TabIndex = 88
        Me.tbGARVIDEX6_CpuType.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label762
        '
        Me.Label762.AutoSize = True
        Me.Label762.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label762.Location = New System.Drawing.Point(343, 48)
        Me.Label762.Name = "Label762"
        Me.Label762.Size = New System.Drawing.Size(119, 13)
        Me.Label762.TabIndex = 96
        Me.Label762.Text = "(Firmware Version Time)"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(343, 464)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(69, 13)
        Me.Label67.TabIndex = 106
        Me.Label67.Text = "(AccuNet ID)"
        '
        'Label814
        '
        Me.Label814.AutoSize = True
        Me.Label814.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label814.Location = New System.Drawing.Point(342, 22)
        Me.Label814.Name = "Label814"
        Me.Label814.Size = New System.Drawing.Size(140, 13)
        Me.Label814.TabIndex = 95
        Me.Label814.Text = "(Firmware Version and Date)"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(128, 360)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(66, 13)
        Me.Label24.TabIndex = 116
        Me.Label24.Text = "BT Enabled:"
        '
        'tbGARVIDEX6_ElecSerialNumber
        '
        Me.tbGARVIDEX6_ElecSerialNumber.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_ElecSerialNumber.Location = New System.Drawing.Point(199, 227)
        Me.tbGARVIDEX6_ElecSerialNumber.Name = "tbGARVIDEX6_ElecSerialNumber"
        Me.tbGARVIDEX6_ElecSerialNumber.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_ElecSerialNumber.TabIndex = 85
        Me.tbGARVIDEX6_ElecSerialNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label826
        '
        Me.Label826.AutoSize = True
        Me.Label826.Location = New System.Drawing.Point(117, 334)
        Me.Label826.Name = "Label826"
        Me.Label826.Size = New System.Drawing.Size(77, 13)
        Me.Label826.TabIndex = 69
        Me.Label826.Text = "BT Tag Name:"
        '
        'tbGARVIDEX6_BACnetDeviceId
        '
        Me.tbGARVIDEX6_BACnetDeviceId.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_BACnetDeviceId.Location = New System.Drawing.Point(199, 201)
        Me.tbGARVIDEX6_BACnetDeviceId.Name = "tbGARVIDEX6_BACnetDeviceId"
        Me.tbGARVIDEX6_BACnetDeviceId.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_BACnetDeviceId.TabIndex = 84
        Me.tbGARVIDEX6_BACnetDeviceId.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label684
        '
        Me.Label684.AutoSize = True
        Me.Label684.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label684.Location = New System.Drawing.Point(343, 308)
        Me.Label684.Name = "Label684"
        Me.Label684.Size = New System.Drawing.Size(62, 13)
        Me.Label684.TabIndex = 99
        Me.Label684.Text = "(CPU Type)"
        '
        'tbGARVIDEX6_DevMfrDate
        '
        Me.tbGARVIDEX6_DevMfrDate.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_DevMfrDate.Location = New System.Drawing.Point(199, 175)
        Me.tbGARVIDEX6_DevMfrDate.Name = "tbGARVIDEX6_DevMfrDate"
        Me.tbGARVIDEX6_DevMfrDate.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_DevMfrDate.TabIndex = 83
        Me.tbGARVIDEX6_DevMfrDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_bleConfigured
        '
        Me.tbGARVIDEX6_bleConfigured.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_bleConfigured.Location = New System.Drawing.Point(199, 383)
        Me.tbGARVIDEX6_bleConfigured.Name = "tbGARVIDEX6_bleConfigured"
        Me.tbGARVIDEX6_bleConfigured.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_bleConfigured.TabIndex = 91
        Me.tbGARVIDEX6_bleConfigured.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_DevModelString
        '
        Me.tbGARVIDEX6_DevModelString.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_DevModelString.Location = New System.Drawing.Point(199, 149)
        Me.tbGARVIDEX6_DevModelString.Name = "tbGARVIDEX6_DevModelString"
        Me.tbGARVIDEX6_DevModelString.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_DevModelString.TabIndex = 82
        Me.tbGARVIDEX6_DevModelString.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(343, 386)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(104, 13)
        Me.Label70.TabIndex = 102
        Me.Label70.Text = "(BT Configured Flag)"
        '
        'tbGARVIDEX6_DevTagString
        '
        Me.tbGARVIDEX6_DevTagString.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_DevTagString.Location = New System.Drawing.Point(199, 123)
        Me.tbGARVIDEX6_DevTagString.Name = "tbGARVIDEX6_DevTagString"
        Me.tbGARVIDEX6_DevTagString.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_DevTagString.TabIndex = 81
        Me.tbGARVIDEX6_DevTagString.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label830
        '
        Me.Label830.AutoSize = True
        Me.Label830.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label830.Location = New System.Drawing.Point(343, 438)
        Me.Label830.Name = "Label830"
        Me.Label830.Size = New System.Drawing.Size(132, 13)
        Me.Label830.TabIndex = 104
        Me.Label830.Text = "(BT Auto Refresh Time [s])"
        '
        'tbGARVIDEX6_DisplayVersion
        '
        Me.tbGARVIDEX6_DisplayVersion.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_DisplayVersion.Location = New System.Drawing.Point(199, 71)
        Me.tbGARVIDEX6_DisplayVersion.Name = "tbGARVIDEX6_DisplayVersion"
        Me.tbGARVIDEX6_DisplayVersion.ReadOnly = True
        Me.tbGARVIDEX6_DisplayVersion.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_DisplayVersion.TabIndex = 79
        Me.tbGARVIDEX6_DisplayVersion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label685
        '
        Me.Label685.AutoSize = True
        Me.Label685.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label685.Location = New System.Drawing.Point(343, 282)
        Me.Label685.Name = "Label685"
        Me.Label685.Size = New System.Drawing.Size(49, 13)
        Me.Label685.TabIndex = 98
        Me.Label685.Text = "(CPU ID)"
        '
        'tbGARVIDEX6_CompileDate
        '
        Me.tbGARVIDEX6_CompileDate.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_CompileDate.Location = New System.Drawing.Point(199, 45)
        Me.tbGARVIDEX6_CompileDate.Name = "tbGARVIDEX6_CompileDate"
        Me.tbGARVIDEX6_CompileDate.ReadOnly = True
        Me.tbGARVIDEX6_CompileDate.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_CompileDate.TabIndex = 78
        Me.tbGARVIDEX6_CompileDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_bleRequestsTimeout
        '
        Me.tbGARVIDEX6_bleRequestsTimeout.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_bleRequestsTimeout.Location = New System.Drawing.Point(199, 409)
        Me.tbGARVIDEX6_bleRequestsTimeout.Name = "tbGARVIDEX6_bleRequestsTimeout"
        Me.tbGARVIDEX6_bleRequestsTimeout.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_bleRequestsTimeout.TabIndex = 92
        Me.tbGARVIDEX6_bleRequestsTimeout.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_TransmitterVersion
        '
        Me.tbGARVIDEX6_TransmitterVersion.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_TransmitterVersion.Location = New System.Drawing.Point(199, 19)
        Me.tbGARVIDEX6_TransmitterVersion.Name = "tbGARVIDEX6_TransmitterVersion"
        Me.tbGARVIDEX6_TransmitterVersion.ReadOnly = True
        Me.tbGARVIDEX6_TransmitterVersion.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_TransmitterVersion.TabIndex = 77
        Me.tbGARVIDEX6_TransmitterVersion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(343, 412)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(130, 13)
        Me.Label69.TabIndex = 103
        Me.Label69.Text = "(BT Requests Timeout [s])"
        '
        'Label815
        '
        Me.Label815.AutoSize = True
        Me.Label815.Location = New System.Drawing.Point(118, 230)
        Me.Label815.Name = "Label815"
        Me.Label815.Size = New System.Drawing.Size(76, 13)
        Me.Label815.TabIndex = 76
        Me.Label815.Text = "Serial Number:"
        '
        'tbGARVIDEX6_resetBluetoothTimeout
        '
        Me.tbGARVIDEX6_resetBluetoothTimeout.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_resetBluetoothTimeout.Location = New System.Drawing.Point(199, 435)
        Me.tbGARVIDEX6_resetBluetoothTimeout.Name = "tbGARVIDEX6_resetBluetoothTimeout"
        Me.tbGARVIDEX6_resetBluetoothTimeout.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_resetBluetoothTimeout.TabIndex = 93
        Me.tbGARVIDEX6_resetBluetoothTimeout.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label816
        '
        Me.Label816.AutoSize = True
        Me.Label816.Location = New System.Drawing.Point(134, 204)
        Me.Label816.Name = "Label816"
        Me.Label816.Size = New System.Drawing.Size(60, 13)
        Me.Label816.TabIndex = 75
        Me.Label816.Text = "BACnet ID:"
        '
        'tbGARVIDEX6_AccuNetId
        '
        Me.tbGARVIDEX6_AccuNetId.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_AccuNetId.Location = New System.Drawing.Point(199, 461)
        Me.tbGARVIDEX6_AccuNetId.Name = "tbGARVIDEX6_AccuNetId"
        Me.tbGARVIDEX6_AccuNetId.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_AccuNetId.TabIndex = 94
        Me.tbGARVIDEX6_AccuNetId.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label817
        '
        Me.Label817.AutoSize = True
        Me.Label817.Location = New System.Drawing.Point(135, 178)
        Me.Label817.Name = "Label817"
        Me.Label817.Size = New System.Drawing.Size(59, 13)
        Me.Label817.TabIndex = 74
        Me.Label817.Text = "MFR Date:"
        '
        'Label818
        '
        Me.Label818.AutoSize = True
        Me.Label818.Location = New System.Drawing.Point(155, 152)
        Me.Label818.Name = "Label818"
        Me.Label818.Size = New System.Drawing.Size(39, 13)
        Me.Label818.TabIndex = 73
        Me.Label818.Text = "Model:"
        '
        'Label819
        '
        Me.Label819.AutoSize = True
        Me.Label819.Location = New System.Drawing.Point(128, 126)
        Me.Label819.Name = "Label819"
        Me.Label819.Size = New System.Drawing.Size(66, 13)
        Me.Label819.TabIndex = 72
        Me.Label819.Text = "Device Tag:"
        '
        'Label829
        '
        Me.Label829.AutoSize = True
        Me.Label829.Location = New System.Drawing.Point(104, 22)
        Me.Label829.Name = "Label829"
        Me.Label829.Size = New System.Drawing.Size(90, 13)
        Me.Label829.TabIndex = 66
        Me.Label829.Text = "Firmware Version:"
        '
        'gbAoScale
        '
        Me.gbAoScale.Controls.Add(Me.Label967)
        Me.gbAoScale.Controls.Add(Me.tbGARVIDEX6_aoScale1Cal2y)
        Me.gbAoScale.Controls.Add(Me.Label968)
        Me.gbAoScale.Controls.Add(Me.Label969)
        Me.gbAoScale.Controls.Add(Me.Label970)
        Me.gbAoScale.Controls.Add(Me.Label971)
        Me.gbAoScale.Controls.Add(Me.Label972)
        Me.gbAoScale.Controls.Add(Me.Label973)
        Me.gbAoScale.Controls.Add(Me.Label974)
        Me.gbAoScale.Controls.Add(Me.Label975)
        Me.gbAoScale.Controls.Add(Me.tbGARVIDEX6_aoScale1)
        Me.gbAoScale.Controls.Add(Me.tbGARVIDEX6_aoScale1MaxOutput)
        Me.gbAoScale.Controls.Add(Me.tbGARVIDEX6_aoScale1MinOutput)
        Me.gbAoScale.Controls.Add(Me.tbGARVIDEX6_aoScale1Cal2x)
        Me.gbAoScale.Controls.Add(Me.tbGARVIDEX6_aoScale1Cal1y)
        Me.gbAoScale.Controls.Add(Me.tbGARVIDEX6_aoScale1Cal1x)
        Me.gbAoScale.Controls.Add(Me.tbGARVIDEX6_aoScale1FullScaleOutput)
        Me.gbAoScale.Controls.Add(Me.Label976)
        Me.gbAoScale.Controls.Add(Me.Label977)
        Me.gbAoScale.Controls.Add(Me.Label978)
        Me.gbAoScale.Controls.Add(Me.Label979)
        Me.gbAoScale.Controls.Add(Me.Label980)
        Me.gbAoScale.Controls.Add(Me.Label981)
        Me.gbAoScale.Controls.Add(Me.Label982)
        Me.gbAoScale.Location = New System.Drawing.Point(801, 625)
        Me.gbAoScale.Name = "gbAoScale"
        Me.gbAoScale.Size = New System.Drawing.Size(543, 541)
        Me.gbAoScale.TabIndex = 10
        Me.gbAoScale.TabStop = False
        Me.gbAoScale.Text = "Analog Output 1 Scale"
        Me.gbAoScale.Visible = False
        '
        'Label967
        '
        Me.Label967.AutoSize = True
        Me.Label967.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label967.Location = New System.Drawing.Point(317, 155)
        Me.Label967.Name = "Label967"
        Me.Label967.Size = New System.Drawing.Size(116, 13)
        Me.Label967.TabIndex = 221
        Me.Label967.Text = "(Point 2 - Y Coordinate)"
        '
        'tbGARVIDEX6_aoScale1Cal2y
        '
        Me.tbGARVIDEX6_aoScale1Cal2y.Location = New System.Drawing.Point(199, 149)
        Me.tbGARVIDEX6_aoScale1Cal2y.Name = "tbGARVIDEX6_aoScale1Cal2y"
        Me.tbGARVIDEX6_aoScale1Cal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbGARVIDEX6_aoScale1Cal2y.TabIndex = 225
        Me.tbGARVIDEX6_aoScale1Cal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label968
        '
        Me.Label968.AutoSize = True
        Me.Label968.Location = New System.Drawing.Point(98, 149)
        Me.Label968.Name = "Label968"
        Me.Label968.Size = New System.Drawing.Size(100, 13)
        Me.Label968.TabIndex = 219
        Me.Label968.Text = "Calibration Point 2y:"
        '
        'Label969
        '
        Me.Label969.AutoSize = True
        Me.Label969.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label969.Location = New System.Drawing.Point(317, 22)
        Me.Label969.Name = "Label969"
        Me.Label969.Size = New System.Drawing.Size(134, 13)
        Me.Label969.TabIndex = 217
        Me.Label969.Text = "(Scaling for Analog Output)"
        '
        'Label970
        '
        Me.Label970.AutoSize = True
        Me.Label970.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label970.Location = New System.Drawing.Point(317, 207)
        Me.Label970.Name = "Label970"
        Me.Label970.Size = New System.Drawing.Size(155, 13)
        Me.Label970.TabIndex = 216
        Me.Label970.Text = "(Maximum Value on the Output)"
        '
        'Label971
        '
        Me.Label971.AutoSize = True
        Me.Label971.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label971.Location = New System.Drawing.Point(317, 181)
        Me.Label971.Name = "Label971"
        Me.Label971.Size = New System.Drawing.Size(152, 13)
        Me.Label971.TabIndex = 215
        Me.Label971.Text = "(Minimum Value on the Output)"
        '
        'Label972
        '
        Me.Label972.AutoSize = True
        Me.Label972.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label972.Location = New System.Drawing.Point(317, 129)
        Me.Label972.Name = "Label972"
        Me.Label972.Size = New System.Drawing.Size(116, 13)
        Me.Label972.TabIndex = 214
        Me.Label972.Text = "(Point 2 - X Coordinate)"
        '
        'Label973
        '
        Me.Label973.AutoSize = True
        Me.Label973.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label973.Location = New System.Drawing.Point(317, 103)
        Me.Label973.Name = "Label973"
        Me.Label973.Size = New System.Drawing.Size(116, 13)
        Me.Label973.TabIndex = 213
        Me.Label973.Text = "(Point 1 - Y Coordinate)"
        '
        'Label974
        '
        Me.Label974.AutoSize = True
        Me.Label974.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label974.Location = New System.Drawing.Point(317, 77)
        Me.Label974.Name = "Label974"
        Me.Label974.Size = New System.Drawing.Size(116, 13)
        Me.Label974.TabIndex = 212
        Me.Label974.Text = "(Point 1 - X Coordinate)"
        '
        'Label975
        '
        Me.Label975.AutoSize = True
        Me.Label975.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label975.Location = New System.Drawing.Point(317, 48)
        Me.Label975.Name = "Label975"
        Me.Label975.Size = New System.Drawing.Size(130, 13)
        Me.Label975.TabIndex = 211
        Me.Label975.Text = "(Analog Output Full Scale)"
        '
        'tbGARVIDEX6_aoScale1
        '
        Me.tbGARVIDEX6_aoScale1.Location = New System.Drawing.Point(199, 19)
        Me.tbGARVIDEX6_aoScale1.Name = "tbGARVIDEX6_aoScale1"
        Me.tbGARVIDEX6_aoScale1.Size = New System.Drawing.Size(112, 20)
        Me.tbGARVIDEX6_aoScale1.TabIndex = 218
        Me.tbGARVIDEX6_aoScale1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_aoScale1MaxOutput
        '
        Me.tbGARVIDEX6_aoScale1MaxOutput.Location = New System.Drawing.Point(199, 201)
        Me.tbGARVIDEX6_aoScale1MaxOutput.Name = "tbGARVIDEX6_aoScale1MaxOutput"
        Me.tbGARVIDEX6_aoScale1MaxOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbGARVIDEX6_aoScale1MaxOutput.TabIndex = 227
        Me.tbGARVIDEX6_aoScale1MaxOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_aoScale1MinOutput
        '
        Me.tbGARVIDEX6_aoScale1MinOutput.Location = New System.Drawing.Point(199, 175)
        Me.tbGARVIDEX6_aoScale1MinOutput.Name = "tbGARVIDEX6_aoScale1MinOutput"
        Me.tbGARVIDEX6_aoScale1MinOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbGARVIDEX6_aoScale1MinOutput.TabIndex = 226
        Me.tbGARVIDEX6_aoScale1MinOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_aoScale1Cal2x
        '
        Me.tbGARVIDEX6_aoScale1Cal2x.Location = New System.Drawing.Point(199, 123)
        Me.tbGARVIDEX6_aoScale1Cal2x.Name = "tbGARVIDEX6_aoScale1Cal2x"
        Me.tbGARVIDEX6_aoScale1Cal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbGARVIDEX6_aoScale1Cal2x.TabIndex = 224
        Me.tbGARVIDEX6_aoScale1Cal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_aoScale1Cal1y
        '
        Me.tbGARVIDEX6_aoScale1Cal1y.Location = New System.Drawing.Point(199, 97)
        Me.tbGARVIDEX6_aoScale1Cal1y.Name = "tbGARVIDEX6_aoScale1Cal1y"
        Me.tbGARVIDEX6_aoScale1Cal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbGARVIDEX6_aoScale1Cal1y.TabIndex = 223
        Me.tbGARVIDEX6_aoScale1Cal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_aoScale1Cal1x
        '
        Me.tbGARVIDEX6_aoScale1Cal1x.Location = New System.Drawing.Point(199, 71)
        Me.tbGARVIDEX6_aoScale1Cal1x.Name = "tbGARVIDEX6_aoScale1Cal1x"
        Me.tbGARVIDEX6_aoScale1Cal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbGARVIDEX6_aoScale1Cal1x.TabIndex = 222
        Me.tbGARVIDEX6_aoScale1Cal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_aoScale1FullScaleOutput
        '
        Me.tbGARVIDEX6_aoScale1FullScaleOutput.Location = New System.Drawing.Point(199, 45)
        Me.tbGARVIDEX6_aoScale1FullScaleOutput.Name = "tbGARVIDEX6_aoScale1FullScaleOutput"
        Me.tbGARVIDEX6_aoScale1FullScaleOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbGARVIDEX6_aoScale1FullScaleOutput.TabIndex = 220
        Me.tbGARVIDEX6_aoScale1FullScaleOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label976
        '
        Me.Label976.AutoSize = True
        Me.Label976.Location = New System.Drawing.Point(107, 48)
        Me.Label976.Name = "Label976"
        Me.Label976.Size = New System.Drawing.Size(91, 13)
        Me.Label976.TabIndex = 204
        Me.Label976.Text = "Full Scale Output:"
        '
        'Label977
        '
        Me.Label977.AutoSize = True
        Me.Label977.Location = New System.Drawing.Point(98, 74)
        Me.Label977.Name = "Label977"
        Me.Label977.Size = New System.Drawing.Size(100, 13)
        Me.Label977.TabIndex = 205
        Me.Label977.Text = "Calibration Point 1x:"
        '
        'Label978
        '
        Me.Label978.AutoSize = True
        Me.Label978.Location = New System.Drawing.Point(98, 100)
        Me.Label978.Name = "Label978"
        Me.Label978.Size = New System.Drawing.Size(100, 13)
        Me.Label978.TabIndex = 206
        Me.Label978.Text = "Calibration Point 1y:"
        '
        'Label979
        '
        Me.Label979.AutoSize = True
        Me.Label979.Location = New System.Drawing.Point(98, 125)
        Me.Label979.Name = "Label979"
        Me.Label979.Size = New System.Drawing.Size(100, 13)
        Me.Label979.TabIndex = 207
        Me.Label979.Text = "Calibration Point 2x:"
        '
        'Label980
        '
        Me.Label980.AutoSize = True
        Me.Label980.Location = New System.Drawing.Point(112, 178)
        Me.Label980.Name = "Label980"
        Me.Label980.Size = New System.Drawing.Size(86, 13)
        Me.Label980.TabIndex = 208
        Me.Label980.Text = "Minimum Output:"
        '
        'Label981
        '
        Me.Label981.AutoSize = True
        Me.Label981.Location = New System.Drawing.Point(109, 204)
        Me.Label981.Name = "Label981"
        Me.Label981.Size = New System.Drawing.Size(89, 13)
        Me.Label981.TabIndex = 209
        Me.Label981.Text = "Maximum Output:"
        '
        'Label982
        '
        Me.Label982.AutoSize = True
        Me.Label982.Location = New System.Drawing.Point(81, 22)
        Me.Label982.Name = "Label982"
        Me.Label982.Size = New System.Drawing.Size(117, 13)
        Me.Label982.TabIndex = 210
        Me.Label982.Text = "Analog Output 1 Scale:"
        '
        'gbAoCfg
        '
        Me.gbAoCfg.Controls.Add(Me.Label1031)
        Me.gbAoCfg.Controls.Add(Me.Label1032)
        Me.gbAoCfg.Controls.Add(Me.Label1033)
        Me.gbAoCfg.Controls.Add(Me.Label1034)
        Me.gbAoCfg.Controls.Add(Me.tbGARVIDEX6_AoCfg1UserSetting)
        Me.gbAoCfg.Controls.Add(Me.tbGARVIDEX6_AoCfg1Mode)
        Me.gbAoCfg.Controls.Add(Me.tbGARVIDEX6_AoCfg1Units)
        Me.gbAoCfg.Controls.Add(Me.tbGARVIDEX6_AoCfg1)
        Me.gbAoCfg.Controls.Add(Me.Label1035)
        Me.gbAoCfg.Controls.Add(Me.Label1036)
        Me.gbAoCfg.Controls.Add(Me.Label1037)
        Me.gbAoCfg.Controls.Add(Me.Label1038)
        Me.gbAoCfg.Location = New System.Drawing.Point(113, 581)
        Me.gbAoCfg.Name = "gbAoCfg"
        Me.gbAoCfg.Size = New System.Drawing.Size(543, 142)
        Me.gbAoCfg.TabIndex = 10
        Me.gbAoCfg.TabStop = False
        Me.gbAoCfg.Text = "Analog Output 1 Configuration"
        Me.gbAoCfg.Visible = False
        '
        'Label1031
        '
        Me.Label1031.AutoSize = True
        Me.Label1031.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1031.Location = New System.Drawing.Point(305, 100)
        Me.Label1031.Name = "Label1031"
        Me.Label1031.Size = New System.Drawing.Size(196, 13)
        Me.Label1031.TabIndex = 24
        Me.Label1031.Text = "(The User Setting for the 1st analog out)"
        '
        'Label1032
        '
        Me.Label1032.AutoSize = True
        Me.Label1032.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1032.Location = New System.Drawing.Point(305, 74)
        Me.Label1032.Name = "Label1032"
        Me.Label1032.Size = New System.Drawing.Size(164, 13)
        Me.Label1032.TabIndex = 22
        Me.Label1032.Text = "(The mode for the 1st analog out)"
        '
        'Label1033
        '
        Me.Label1033.AutoSize = True
        Me.Label1033.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1033.Location = New System.Drawing.Point(305, 48)
        Me.Label1033.Name = "Label1033"
        Me.Label1033.Size = New System.Drawing.Size(160, 13)
        Me.Label1033.TabIndex = 20
        Me.Label1033.Text = "(The units for the 1st analog out)"
        '
        'Label1034
        '
        Me.Label1034.AutoSize = True
        Me.Label1034.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1034.Location = New System.Drawing.Point(305, 22)
        Me.Label1034.Name = "Label1034"
        Me.Label1034.Size = New System.Drawing.Size(48, 13)
        Me.Label1034.TabIndex = 18
        Me.Label1034.Text = "(AoCfg1)"
        '
        'tbGARVIDEX6_AoCfg1UserSetting
        '
        Me.tbGARVIDEX6_AoCfg1UserSetting.Location = New System.Drawing.Point(199, 97)
        Me.tbGARVIDEX6_AoCfg1UserSetting.Name = "tbGARVIDEX6_AoCfg1UserSetting"
        Me.tbGARVIDEX6_AoCfg1UserSetting.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_AoCfg1UserSetting.TabIndex = 23
        Me.tbGARVIDEX6_AoCfg1UserSetting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_AoCfg1Mode
        '
        Me.tbGARVIDEX6_AoCfg1Mode.Location = New System.Drawing.Point(199, 71)
        Me.tbGARVIDEX6_AoCfg1Mode.Name = "tbGARVIDEX6_AoCfg1Mode"
        Me.tbGARVIDEX6_AoCfg1Mode.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_AoCfg1Mode.TabIndex = 21
        Me.tbGARVIDEX6_AoCfg1Mode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_AoCfg1Units
        '
        Me.tbGARVIDEX6_AoCfg1Units.Location = New System.Drawing.Point(199, 45)
        Me.tbGARVIDEX6_AoCfg1Units.Name = "tbGARVIDEX6_AoCfg1Units"
        Me.tbGARVIDEX6_AoCfg1Units.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_AoCfg1Units.TabIndex = 19
        Me.tbGARVIDEX6_AoCfg1Units.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_AoCfg1
        '
        Me.tbGARVIDEX6_AoCfg1.Location = New System.Drawing.Point(199, 19)
        Me.tbGARVIDEX6_AoCfg1.Name = "tbGARVIDEX6_AoCfg1"
        Me.tbGARVIDEX6_AoCfg1.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_AoCfg1.TabIndex = 17
        Me.tbGARVIDEX6_AoCfg1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1035
        '
        Me.Label1035.AutoSize = True
        Me.Label1035.Location = New System.Drawing.Point(93, 100)
        Me.Label1035.Name = "Label1035"
        Me.Label1035.Size = New System.Drawing.Size(100, 13)
        Me.Label1035.TabIndex = 16
        Me.Label1035.Text = "AoCfg1UserSetting:"
        '
        'Label1036
        '
        Me.Label1036.AutoSize = True
        Me.Label1036.Location = New System.Drawing.Point(121, 74)
        Me.Label1036.Name = "Label1036"
        Me.Label1036.Size = New System.Drawing.Size(72, 13)
        Me.Label1036.TabIndex = 15
        Me.Label1036.Text = "AoCfg1Mode:"
        '
        'Label1037
        '
        Me.Label1037.AutoSize = True
        Me.Label1037.Location = New System.Drawing.Point(124, 48)
        Me.Label1037.Name = "Label1037"
        Me.Label1037.Size = New System.Drawing.Size(69, 13)
        Me.Label1037.TabIndex = 14
        Me.Label1037.Text = "AoCfg1Units:"
        '
        'Label1038
        '
        Me.Label1038.AutoSize = True
        Me.Label1038.Location = New System.Drawing.Point(148, 22)
        Me.Label1038.Name = "Label1038"
        Me.Label1038.Size = New System.Drawing.Size(45, 13)
        Me.Label1038.TabIndex = 13
        Me.Label1038.Text = "AoCfg1:"
        '
        'gbLFEC
        '
        Me.gbLFEC.Controls.Add(Me.Label1526)
        Me.gbLFEC.Controls.Add(Me.Label1527)
        Me.gbLFEC.Controls.Add(Me.Label1528)
        Me.gbLFEC.Controls.Add(Me.Label1529)
        Me.gbLFEC.Controls.Add(Me.tbGARVIDEX6_MinFreq3_4)
        Me.gbLFEC.Controls.Add(Me.tbGARVIDEX6_MinFreq1_2)
        Me.gbLFEC.Controls.Add(Me.tbGARVIDEX6_Hi_LoCutoffRatio3_4)
        Me.gbLFEC.Controls.Add(Me.tbGARVIDEX6_Hi_LoCutoffRatio1_2)
        Me.gbLFEC.Controls.Add(Me.Label1553)
        Me.gbLFEC.Controls.Add(Me.Label1554)
        Me.gbLFEC.Controls.Add(Me.Label1555)
        Me.gbLFEC.Controls.Add(Me.Label1556)
        Me.gbLFEC.Controls.Add(Me.Label1428)
        Me.gbLFEC.Controls.Add(Me.Label1429)
        Me.gbLFEC.Controls.Add(Me.Label1430)
        Me.gbLFEC.Controls.Add(Me.Label1431)
        Me.gbLFEC.Controls.Add(Me.Label1432)
        Me.gbLFEC.Controls.Add(Me.Label1433)
        Me.gbLFEC.Controls.Add(Me.Label1434)
        Me.gbLFEC.Controls.Add(Me.Label1435)
        Me.gbLFEC.Controls.Add(Me.Label1436)
        Me.gbLFEC.Controls.Add(Me.Label1438)
        Me.gbLFEC.Controls.Add(Me.Label1439)
        Me.gbLFEC.Controls.Add(Me.Label1440)
        Me.gbLFEC.Controls.Add(Me.Label1441)
        Me.gbLFEC.Controls.Add(Me.Label1442)
        Me.gbLFEC.Controls.Add(Me.tbGARVIDEX6_lfecOff2)
        Me.gbLFEC.Controls.Add(Me.tbGARVIDEX6_lfecOff1)
        Me.gbLFEC.Controls.Add(Me.tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow)
        Me.gbLFEC.Controls.Add(Me.tbGARVIDEX6_HzToDisableLFEC1SideFlow)
        Me.gbLFEC.Controls.Add(Me.tbGARVIDEX6_LFECCutEnable_3_4)
        Me.gbLFEC.Controls.Add(Me.tbGARVIDEX6_LFECCutDisable_3_4)
        Me.gbLFEC.Controls.Add(Me.tbGARVIDEX6_LFECCutEnable_1_2)
        Me.gbLFEC.Controls.Add(Me.tbGARVIDEX6_LFECCutDisable_1_2)
        Me.gbLFEC.Controls.Add(Me.tbGARVIDEX6_lfecOn4)
        Me.gbLFEC.Controls.Add(Me.tbGARVIDEX6_lfecOn3)
        Me.gbLFEC.Controls.Add(Me.tbGARVIDEX6_lfecOn2)
        Me.gbLFEC.Controls.Add(Me.tbGARVIDEX6_lfecOn1)
        Me.gbLFEC.Controls.Add(Me.tbGARVIDEX6_lfecOff4)
        Me.gbLFEC.Controls.Add(Me.tbGARVIDEX6_lfecOff3)
        Me.gbLFEC.Controls.Add(Me.Label1443)
        Me.gbLFEC.Controls.Add(Me.Label1444)
        Me.gbLFEC.Controls.Add(Me.Label1445)
        Me.gbLFEC.Controls.Add(Me.Label1446)
        Me.gbLFEC.Controls.Add(Me.Label1447)
        Me.gbLFEC.Controls.Add(Me.Label1448)
        Me.gbLFEC.Controls.Add(Me.Label1449)
        Me.gbLFEC.Controls.Add(Me.Label1450)
        Me.gbLFEC.Controls.Add(Me.Label1451)
        Me.gbLFEC.Controls.Add(Me.Label1452)
        Me.gbLFEC.Controls.Add(Me.Label1453)
        Me.gbLFEC.Controls.Add(Me.Label1454)
        Me.gbLFEC.Controls.Add(Me.Label1455)
        Me.gbLFEC.Controls.Add(Me.Label1437)
        Me.gbLFEC.Location = New System.Drawing.Point(1368, 476)
        Me.gbLFEC.Name = "gbLFEC"
        Me.gbLFEC.Size = New System.Drawing.Size(543, 507)
        Me.gbLFEC.TabIndex = 10
        Me.gbLFEC.TabStop = False
        Me.gbLFEC.Text = "LFEC"
        Me.gbLFEC.Visible = False
        '
        'Label1526
        '
        Me.Label1526.AutoSize = True
        Me.Label1526.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1526.Location = New System.Drawing.Point(293, 467)
        Me.Label1526.Name = "Label1526"
        Me.Label1526.Size = New System.Drawing.Size(169, 13)
        Me.Label1526.TabIndex = 122
        Me.Label1526.Text = "(Minimum frequency for channel 2)"
        '
        'Label1527
        '
        Me.Label1527.AutoSize = True
        Me.Label1527.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1527.Location = New System.Drawing.Point(293, 441)
        Me.Label1527.Name = "Label1527"
        Me.Label1527.Size = New System.Drawing.Size(169, 13)
        Me.Label1527.TabIndex = 121
        Me.Label1527.Text = "(Minimum frequency for channel 1)"
        '
        'Label1528
        '
        Me.Label1528.AutoSize = True
        Me.Label1528.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1528.Location = New System.Drawing.Point(293, 415)
        Me.Label1528.Name = "Label1528"
        Me.Label1528.Size = New System.Drawing.Size(129, 13)
        Me.Label1528.TabIndex = 120
        Me.Label1528.Text = "(Cutoff ratio for channel 2)"
        '
        'Label1529
        '
        Me.Label1529.AutoSize = True
        Me.Label1529.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1529.Location = New System.Drawing.Point(293, 389)
        Me.Label1529.Name = "Label1529"
        Me.Label1529.Size = New System.Drawing.Size(129, 13)
        Me.Label1529.TabIndex = 119
        Me.Label1529.Text = "(Cutoff ratio for channel 1)"
        '
        'tbGARVIDEX6_MinFreq3_4
        '
        Me.tbGARVIDEX6_MinFreq3_4.Location = New System.Drawing.Point(199, 464)
        Me.tbGARVIDEX6_MinFreq3_4.Name = "tbGARVIDEX6_MinFreq3_4"
        Me.tbGARVIDEX6_MinFreq3_4.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_MinFreq3_4.TabIndex = 118
        Me.tbGARVIDEX6_MinFreq3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_MinFreq1_2
        '
        Me.tbGARVIDEX6_MinFreq1_2.Location = New System.Drawing.Point(199, 438)
        Me.tbGARVIDEX6_MinFreq1_2.Name = "tbGARVIDEX6_MinFreq1_2"
        Me.tbGARVIDEX6_MinFreq1_2.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_MinFreq1_2.TabIndex = 117
        Me.tbGARVIDEX6_MinFreq1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_Hi_LoCutoffRatio3_4
        '
        Me.tbGARVIDEX6_Hi_LoCutoffRatio3_4.Location = New System.Drawing.Point(199, 412)
        Me.tbGARVIDEX6_Hi_LoCutoffRatio3_4.Name = "tbGARVIDEX6_Hi_LoCutoffRatio3_4"
        Me.tbGARVIDEX6_Hi_LoCutoffRatio3_4.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_Hi_LoCutoffRatio3_4.TabIndex = 116
        Me.tbGARVIDEX6_Hi_LoCutoffRatio3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_Hi_LoCutoffRatio1_2
        '
        Me.tbGARVIDEX6_Hi_LoCutoffRatio1_2.Location = New System.Drawing.Point(199, 386)
        Me.tbGARVIDEX6_Hi_LoCutoffRatio1_2.Name = "tbGARVIDEX6_Hi_LoCutoffRatio1_2"
        Me.tbGARVIDEX6_Hi_LoCutoffRatio1_2.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_Hi_LoCutoffRatio1_2.TabIndex = 115
        Me.tbGARVIDEX6_Hi_LoCutoffRatio1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1553
        '
        Me.Label1553.AutoSize = True
        Me.Label1553.Location = New System.Drawing.Point(128, 467)
        Me.Label1553.Name = "Label1553"
        Me.Label1553.Size = New System.Drawing.Size(72, 13)
        Me.Label1553.TabIndex = 114
        Me.Label1553.Text = "Min Freq 3_4:"
        '
        'Label1554
        '
        Me.Label1554.AutoSize = True
        Me.Label1554.Location = New System.Drawing.Point(128, 441)
        Me.Label1554.Name = "Label1554"
        Me.Label1554.Size = New System.Drawing.Size(72, 13)
        Me.Label1554.TabIndex = 113
        Me.Label1554.Text = "Min Freq 1_2:"
        '
        'Label1555
        '
        Me.Label1555.AutoSize = True
        Me.Label1555.Location = New System.Drawing.Point(82, 415)
        Me.Label1555.Name = "Label1555"
        Me.Label1555.Size = New System.Drawing.Size(118, 13)
        Me.Label1555.TabIndex = 112
        Me.Label1555.Text = "Hi_Lo Cutoff Ratio 3_4:"
        '
        'Label1556
        '
        Me.Label1556.AutoSize = True
        Me.Label1556.Location = New System.Drawing.Point(82, 389)
        Me.Label1556.Name = "Label1556"
        Me.Label1556.Size = New System.Drawing.Size(118, 13)
        Me.Label1556.TabIndex = 111
        Me.Label1556.Text = "Hi_Lo Cutoff Ratio 1_2:"
        '
        'Label1428
        '
        Me.Label1428.AutoSize = True
        Me.Label1428.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1428.Location = New System.Drawing.Point(293, 357)
        Me.Label1428.Name = "Label1428"
        Me.Label1428.Size = New System.Drawing.Size(146, 26)
        Me.Label1428.TabIndex = 104
        Me.Label1428.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz rises above this)"
        '
        'Label1429
        '
        Me.Label1429.AutoSize = True
        Me.Label1429.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1429.Location = New System.Drawing.Point(293, 331)
        Me.Label1429.Name = "Label1429"
        Me.Label1429.Size = New System.Drawing.Size(146, 26)
        Me.Label1429.TabIndex = 103
        Me.Label1429.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz rises above this)"
        '
        'Label1430
        '
        Me.Label1430.AutoSize = True
        Me.Label1430.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1430.Location = New System.Drawing.Point(293, 305)
        Me.Label1430.Name = "Label1430"
        Me.Label1430.Size = New System.Drawing.Size(146, 26)
        Me.Label1430.TabIndex = 102
        Me.Label1430.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz rises above this)"
        '
        'Label1431
        '
        Me.Label1431.AutoSize = True
        Me.Label1431.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1431.Location = New System.Drawing.Point(293, 279)
        Me.Label1431.Name = "Label1431"
        Me.Label1431.Size = New System.Drawing.Size(146, 26)
        Me.Label1431.TabIndex = 101
        Me.Label1431.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz rises above this)"
        '
        'Label1432
        '
        Me.Label1432.AutoSize = True
        Me.Label1432.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1432.Location = New System.Drawing.Point(293, 201)
        Me.Label1432.Name = "Label1432"
        Me.Label1432.Size = New System.Drawing.Size(142, 26)
        Me.Label1432.TabIndex = 99
        Me.Label1432.Text = "(If On, this will stop reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz falls below this)"
        '
        'Label1433
        '
        Me.Label1433.AutoSize = True
        Me.Label1433.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1433.Location = New System.Drawing.Point(293, 227)
        Me.Label1433.Name = "Label1433"
        Me.Label1433.Size = New System.Drawing.Size(142, 26)
        Me.Label1433.TabIndex = 97
        Me.Label1433.Text = "(If On, this will stop reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz falls below this)"
        '
        'Label1434
        '
        Me.Label1434.AutoSize = True
        Me.Label1434.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1434.Location = New System.Drawing.Point(293, 253)
        Me.Label1434.Name = "Label1434"
        Me.Label1434.Size = New System.Drawing.Size(142, 26)
        Me.Label1434.TabIndex = 95
        Me.Label1434.Text = "(If On, this will stop reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz falls below this)"
        '
        'Label1435
        '
        Me.Label1435.AutoSize = True
        Me.Label1435.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1435.Location = New System.Drawing.Point(293, 100)
        Me.Label1435.Name = "Label1435"
        Me.Label1435.Size = New System.Drawing.Size(184, 13)
        Me.Label1435.TabIndex = 92
        Me.Label1435.Text = "(Turns on LFEC if Hz rises above this)"
        '
        'Label1436
        '
        Me.Label1436.AutoSize = True
        Me.Label1436.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1436.Location = New System.Drawing.Point(293, 74)
        Me.Label1436.Name = "Label1436"
        Me.Label1436.Size = New System.Drawing.Size(179, 13)
        Me.Label1436.TabIndex = 91
        Me.Label1436.Text = "(Turns off LFEC if Hz falls below this)"
        '
        'Label1438
        '
        Me.Label1438.AutoSize = True
        Me.Label1438.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1438.Location = New System.Drawing.Point(293, 175)
        Me.Label1438.Name = "Label1438"
        Me.Label1438.Size = New System.Drawing.Size(142, 26)
        Me.Label1438.TabIndex = 82
        Me.Label1438.Text = "(If On, this will stop reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz falls below this)"
        '
        'Label1439
        '
        Me.Label1439.AutoSize = True
        Me.Label1439.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1439.Location = New System.Drawing.Point(293, 149)
        Me.Label1439.Name = "Label1439"
        Me.Label1439.Size = New System.Drawing.Size(196, 26)
        Me.Label1439.TabIndex = 80
        Me.Label1439.Text = "(Will disable LFEC if valve % is over this " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[combined with total Hz])"
        '
        'Label1440
        '
        Me.Label1440.AutoSize = True
        Me.Label1440.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1440.Location = New System.Drawing.Point(293, 123)
        Me.Label1440.Name = "Label1440"
        Me.Label1440.Size = New System.Drawing.Size(201, 26)
        Me.Label1440.TabIndex = 79
        Me.Label1440.Text = "(Will disable LFEC if total Hz exceeds this" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[combined with valve %])"
        '
        'Label1441
        '
        Me.Label1441.AutoSize = True
        Me.Label1441.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1441.Location = New System.Drawing.Point(293, 48)
        Me.Label1441.Name = "Label1441"
        Me.Label1441.Size = New System.Drawing.Size(184, 13)
        Me.Label1441.TabIndex = 78
        Me.Label1441.Text = "(Turns on LFEC if Hz rises above this)"
        '
        'Label1442
        '
        Me.Label1442.AutoSize = True
        Me.Label1442.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1442.Location = New System.Drawing.Point(293, 22)
        Me.Label1442.Name = "Label1442"
        Me.Label1442.Size = New System.Drawing.Size(179, 13)
        Me.Label1442.TabIndex = 77
        Me.Label1442.Text = "(Turns off LFEC if Hz falls below this)"
        '
        'tbGARVIDEX6_lfecOff2
        '
        Me.tbGARVIDEX6_lfecOff2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_lfecOff2.Location = New System.Drawing.Point(199, 201)
        Me.tbGARVIDEX6_lfecOff2.Name = "tbGARVIDEX6_lfecOff2"
        Me.tbGARVIDEX6_lfecOff2.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_lfecOff2.TabIndex = 89
        Me.tbGARVIDEX6_lfecOff2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_lfecOff1
        '
        Me.tbGARVIDEX6_lfecOff1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_lfecOff1.Location = New System.Drawing.Point(199, 175)
        Me.tbGARVIDEX6_lfecOff1.Name = "tbGARVIDEX6_lfecOff1"
        Me.tbGARVIDEX6_lfecOff1.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_lfecOff1.TabIndex = 88
        Me.tbGARVIDEX6_lfecOff1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow
        '
        Me.tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow.Location = New System.Drawing.Point(199, 149)
        Me.tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow.Name = "tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow"
        Me.tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow.TabIndex = 87
        Me.tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_HzToDisableLFEC1SideFlow
        '
        Me.tbGARVIDEX6_HzToDisableLFEC1SideFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_HzToDisableLFEC1SideFlow.Location = New System.Drawing.Point(199, 123)
        Me.tbGARVIDEX6_HzToDisableLFEC1SideFlow.Name = "tbGARVIDEX6_HzToDisableLFEC1SideFlow"
        Me.tbGARVIDEX6_HzToDisableLFEC1SideFlow.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_HzToDisableLFEC1SideFlow.TabIndex = 86
        Me.tbGARVIDEX6_HzToDisableLFEC1SideFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_LFECCutEnable_3_4
        '
        Me.tbGARVIDEX6_LFECCutEnable_3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_LFECCutEnable_3_4.Location = New System.Drawing.Point(199, 97)
        Me.tbGARVIDEX6_LFECCutEnable_3_4.Name = "tbGARVIDEX6_LFECCutEnable_3_4"
        Me.tbGARVIDEX6_LFECCutEnable_3_4.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_LFECCutEnable_3_4.TabIndex = 85
        Me.tbGARVIDEX6_LFECCutEnable_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_LFECCutDisable_3_4
        '
        Me.tbGARVIDEX6_LFECCutDisable_3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_LFECCutDisable_3_4.Location = New System.Drawing.Point(199, 71)
        Me.tbGARVIDEX6_LFECCutDisable_3_4.Name = "tbGARVIDEX6_LFECCutDisable_3_4"
        Me.tbGARVIDEX6_LFECCutDisable_3_4.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_LFECCutDisable_3_4.TabIndex = 84
        Me.tbGARVIDEX6_LFECCutDisable_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_LFECCutEnable_1_2
        '
        Me.tbGARVIDEX6_LFECCutEnable_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_LFECCutEnable_1_2.Location = New System.Drawing.Point(199, 45)
        Me.tbGARVIDEX6_LFECCutEnable_1_2.Name = "tbGARVIDEX6_LFECCutEnable_1_2"
        Me.tbGARVIDEX6_LFECCutEnable_1_2.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_LFECCutEnable_1_2.TabIndex = 83
        Me.tbGARVIDEX6_LFECCutEnable_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_LFECCutDisable_1_2
        '
        Me.tbGARVIDEX6_LFECCutDisable_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_LFECCutDisable_1_2.Location = New System.Drawing.Point(199, 19)
        Me.tbGARVIDEX6_LFECCutDisable_1_2.Name = "tbGARVIDEX6_LFECCutDisable_1_2"
        Me.tbGARVIDEX6_LFECCutDisable_1_2.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_LFECCutDisable_1_2.TabIndex = 81
        Me.tbGARVIDEX6_LFECCutDisable_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_lfecOn4
        '
        Me.tbGARVIDEX6_lfecOn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_lfecOn4.Location = New System.Drawing.Point(199, 357)
        Me.tbGARVIDEX6_lfecOn4.Name = "tbGARVIDEX6_lfecOn4"
        Me.tbGARVIDEX6_lfecOn4.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_lfecOn4.TabIndex = 100
        Me.tbGARVIDEX6_lfecOn4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_lfecOn3
        '
        Me.tbGARVIDEX6_lfecOn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_lfecOn3.Location = New System.Drawing.Point(199, 331)
        Me.tbGARVIDEX6_lfecOn3.Name = "tbGARVIDEX6_lfecOn3"
        Me.tbGARVIDEX6_lfecOn3.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_lfecOn3.TabIndex = 98
        Me.tbGARVIDEX6_lfecOn3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_lfecOn2
        '
        Me.tbGARVIDEX6_lfecOn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_lfecOn2.Location = New System.Drawing.Point(199, 305)
        Me.tbGARVIDEX6_lfecOn2.Name = "tbGARVIDEX6_lfecOn2"
        Me.tbGARVIDEX6_lfecOn2.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_lfecOn2.TabIndex = 96
        Me.tbGARVIDEX6_lfecOn2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_lfecOn1
        '
        Me.tbGARVIDEX6_lfecOn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_lfecOn1.Location = New System.Drawing.Point(199, 279)
        Me.tbGARVIDEX6_lfecOn1.Name = "tbGARVIDEX6_lfecOn1"
        Me.tbGARVIDEX6_lfecOn1.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_lfecOn1.TabIndex = 94
        Me.tbGARVIDEX6_lfecOn1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_lfecOff4
        '
        Me.tbGARVIDEX6_lfecOff4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_lfecOff4.Location = New System.Drawing.Point(199, 253)
        Me.tbGARVIDEX6_lfecOff4.Name = "tbGARVIDEX6_lfecOff4"
        Me.tbGARVIDEX6_lfecOff4.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_lfecOff4.TabIndex = 93
        Me.tbGARVIDEX6_lfecOff4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_lfecOff3
        '
        Me.tbGARVIDEX6_lfecOff3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_lfecOff3.Location = New System.Drawing.Point(199, 227)
        Me.tbGARVIDEX6_lfecOff3.Name = "tbGARVIDEX6_lfecOff3"
        Me.tbGARVIDEX6_lfecOff3.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_lfecOff3.TabIndex = 90
        Me.tbGARVIDEX6_lfecOff3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1443
        '
        Me.Label1443.AutoSize = True
        Me.Label1443.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1443.Location = New System.Drawing.Point(101, 360)
        Me.Label1443.Name = "Label1443"
        Me.Label1443.Size = New System.Drawing.Size(99, 13)
        Me.Label1443.TabIndex = 76
        Me.Label1443.Text = "Sensor 4 On Value:"
        '
        'Label1444
        '
        Me.Label1444.AutoSize = True
        Me.Label1444.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1444.Location = New System.Drawing.Point(101, 334)
        Me.Label1444.Name = "Label1444"
        Me.Label1444.Size = New System.Drawing.Size(99, 13)
        Me.Label1444.TabIndex = 75
        Me.Label1444.Text = "Sensor 3 On Value:"
        '
        'Label1445
        '
        Me.Label1445.AutoSize = True
        Me.Label1445.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1445.Location = New System.Drawing.Point(101, 308)
        Me.Label1445.Name = "Label1445"
        Me.Label1445.Size = New System.Drawing.Size(99, 13)
        Me.Label1445.TabIndex = 74
        Me.Label1445.Text = "Sensor 2 On Value:"
        '
        'Label1446
        '
        Me.Label1446.AutoSize = True
        Me.Label1446.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1446.Location = New System.Drawing.Point(101, 282)
        Me.Label1446.Name = "Label1446"
        Me.Label1446.Size = New System.Drawing.Size(99, 13)
        Me.Label1446.TabIndex = 73
        Me.Label1446.Text = "Sensor 1 On Value:"
        '
        'Label1447
        '
        Me.Label1447.AutoSize = True
        Me.Label1447.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1447.Location = New System.Drawing.Point(101, 256)
        Me.Label1447.Name = "Label1447"
        Me.Label1447.Size = New System.Drawing.Size(99, 13)
        Me.Label1447.TabIndex = 72
        Me.Label1447.Text = "Sensor 4 Off Value:"
        '
        'Label1448
        '
        Me.Label1448.AutoSize = True
        Me.Label1448.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1448.Location = New System.Drawing.Point(101, 230)
        Me.Label1448.Name = "Label1448"
        Me.Label1448.Size = New System.Drawing.Size(99, 13)
        Me.Label1448.TabIndex = 71
        Me.Label1448.Text = "Sensor 3 Off Value:"
        '
        'Label1449
        '
        Me.Label1449.AutoSize = True
        Me.Label1449.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1449.Location = New System.Drawing.Point(101, 204)
        Me.Label1449.Name = "Label1449"
        Me.Label1449.Size = New System.Drawing.Size(99, 13)
        Me.Label1449.TabIndex = 70
        Me.Label1449.Text = "Sensor 2 Off Value:"
        '
        'Label1450
        '
        Me.Label1450.AutoSize = True
        Me.Label1450.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1450.Location = New System.Drawing.Point(101, 178)
        Me.Label1450.Name = "Label1450"
        Me.Label1450.Size = New System.Drawing.Size(99, 13)
        Me.Label1450.TabIndex = 69
        Me.Label1450.Text = "Sensor 1 Off Value:"
        '
        'Label1451
        '
        Me.Label1451.AutoSize = True
        Me.Label1451.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1451.Location = New System.Drawing.Point(74, 126)
        Me.Label1451.Name = "Label1451"
        Me.Label1451.Size = New System.Drawing.Size(126, 13)
        Me.Label1451.TabIndex = 67
        Me.Label1451.Text = "Hz To Disable Side Flow:"
        '
        'Label1452
        '
        Me.Label1452.AutoSize = True
        Me.Label1452.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1452.Location = New System.Drawing.Point(35, 100)
        Me.Label1452.Name = "Label1452"
        Me.Label1452.Size = New System.Drawing.Size(165, 13)
        Me.Label1452.TabIndex = 66
        Me.Label1452.Text = "Channel 3/4 LFEC Cutoff Enable:"
        '
        'Label1453
        '
        Me.Label1453.AutoSize = True
        Me.Label1453.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1453.Location = New System.Drawing.Point(33, 74)
        Me.Label1453.Name = "Label1453"
        Me.Label1453.Size = New System.Drawing.Size(167, 13)
        Me.Label1453.TabIndex = 65
        Me.Label1453.Text = "Channel 3/4 LFEC Cutoff Disable:"
        '
        'Label1454
        '
        Me.Label1454.AutoSize = True
        Me.Label1454.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1454.Location = New System.Drawing.Point(32, 48)
        Me.Label1454.Name = "Label1454"
        Me.Label1454.Size = New System.Drawing.Size(168, 13)
        Me.Label1454.TabIndex = 64
        Me.Label1454.Text = "Channel 1/2 LFEC Cutoff Enable :"
        '
        'Label1455
        '
        Me.Label1455.AutoSize = True
        Me.Label1455.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1455.Location = New System.Drawing.Point(33, 22)
        Me.Label1455.Name = "Label1455"
        Me.Label1455.Size = New System.Drawing.Size(167, 13)
        Me.Label1455.TabIndex = 63
        Me.Label1455.Text = "Channel 1/2 LFEC Cutoff Disable:"
        '
        'Label1437
        '
        Me.Label1437.AutoSize = True
        Me.Label1437.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1437.Location = New System.Drawing.Point(49, 152)
        Me.Label1437.Name = "Label1437"
        Me.Label1437.Size = New System.Drawing.Size(151, 13)
        Me.Label1437.TabIndex = 68
        Me.Label1437.Text = "Valve % To Disable Side Flow:"
        '
        'gbCFMCh1
        '
        Me.gbCFMCh1.Controls.Add(Me.Label1468)
        Me.gbCFMCh1.Controls.Add(Me.tbGARVIDEX6_maxCfm1_2)
        Me.gbCFMCh1.Controls.Add(Me.Label1469)
        Me.gbCFMCh1.Controls.Add(Me.Label1470)
        Me.gbCFMCh1.Controls.Add(Me.tbGARVIDEX6_CfmCal0Ch1_2HighCfm)
        Me.gbCFMCh1.Controls.Add(Me.Label1471)
        Me.gbCFMCh1.Controls.Add(Me.Label1472)
        Me.gbCFMCh1.Controls.Add(Me.tbGARVIDEX6_CfmCal0Ch1_2HighHz)
        Me.gbCFMCh1.Controls.Add(Me.Label1473)
        Me.gbCFMCh1.Controls.Add(Me.Label1474)
        Me.gbCFMCh1.Controls.Add(Me.tbGARVIDEX6_CfmCal0Ch1_2LowCfm)
        Me.gbCFMCh1.Controls.Add(Me.Label1475)
        Me.gbCFMCh1.Controls.Add(Me.Label1476)
        Me.gbCFMCh1.Controls.Add(Me.tbGARVIDEX6_CfmCal0Ch1_2LowHz)
        Me.gbCFMCh1.Controls.Add(Me.Label1477)
        Me.gbCFMCh1.Controls.Add(Me.Label1478)
        Me.gbCFMCh1.Controls.Add(Me.tbGARVIDEX6_adjCfm0)
        Me.gbCFMCh1.Controls.Add(Me.Label1481)
        Me.gbCFMCh1.Controls.Add(Me.Label1483)
        Me.gbCFMCh1.Controls.Add(Me.tbGARVIDEX6_CfmCal0)
        Me.gbCFMCh1.Controls.Add(Me.Label1485)
        Me.gbCFMCh1.Location = New System.Drawing.Point(1368, 249)
        Me.gbCFMCh1.Name = "gbCFMCh1"
        Me.gbCFMCh1.Size = New System.Drawing.Size(543, 221)
        Me.gbCFMCh1.TabIndex = 10
        Me.gbCFMCh1.TabStop = False
        Me.gbCFMCh1.Text = "Airflow Calibration Channel 1"
        Me.gbCFMCh1.Visible = False
        '
        'Label1468
        '
        Me.Label1468.AutoSize = True
        Me.Label1468.Location = New System.Drawing.Point(138, 178)
        Me.Label1468.Name = "Label1468"
        Me.Label1468.Size = New System.Drawing.Size(55, 13)
        Me.Label1468.TabIndex = 50
        Me.Label1468.Text = "Max CFM:"
        '
        'tbGARVIDEX6_maxCfm1_2
        '
        Me.tbGARVIDEX6_maxCfm1_2.Location = New System.Drawing.Point(199, 175)
        Me.tbGARVIDEX6_maxCfm1_2.Name = "tbGARVIDEX6_maxCfm1_2"
        Me.tbGARVIDEX6_maxCfm1_2.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_maxCfm1_2.TabIndex = 46
        Me.tbGARVIDEX6_maxCfm1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1469
        '
        Me.Label1469.AutoSize = True
        Me.Label1469.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1469.Location = New System.Drawing.Point(305, 178)
        Me.Label1469.Name = "Label1469"
        Me.Label1469.Size = New System.Drawing.Size(133, 13)
        Me.Label1469.TabIndex = 49
        Me.Label1469.Text = "(Channel 1 Maximum CFM)"
        '
        'Label1470
        '
        Me.Label1470.AutoSize = True
        Me.Label1470.Location = New System.Drawing.Point(136, 152)
        Me.Label1470.Name = "Label1470"
        Me.Label1470.Size = New System.Drawing.Size(57, 13)
        Me.Label1470.TabIndex = 48
        Me.Label1470.Text = "High CFM:"
        '
        'tbGARVIDEX6_CfmCal0Ch1_2HighCfm
        '
        Me.tbGARVIDEX6_CfmCal0Ch1_2HighCfm.Location = New System.Drawing.Point(199, 149)
        Me.tbGARVIDEX6_CfmCal0Ch1_2HighCfm.Name = "tbGARVIDEX6_CfmCal0Ch1_2HighCfm"
        Me.tbGARVIDEX6_CfmCal0Ch1_2HighCfm.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_CfmCal0Ch1_2HighCfm.TabIndex = 44
        Me.tbGARVIDEX6_CfmCal0Ch1_2HighCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1471
        '
        Me.Label1471.AutoSize = True
        Me.Label1471.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1471.Location = New System.Drawing.Point(305, 152)
        Me.Label1471.Name = "Label1471"
        Me.Label1471.Size = New System.Drawing.Size(109, 13)
        Me.Label1471.TabIndex = 47
        Me.Label1471.Text = "(Channel 1 high CFM)"
        '
        'Label1472
        '
        Me.Label1472.AutoSize = True
        Me.Label1472.Location = New System.Drawing.Point(145, 126)
        Me.Label1472.Name = "Label1472"
        Me.Label1472.Size = New System.Drawing.Size(48, 13)
        Me.Label1472.TabIndex = 45
        Me.Label1472.Text = "High Hz:"
        '
        'tbGARVIDEX6_CfmCal0Ch1_2HighHz
        '
        Me.tbGARVIDEX6_CfmCal0Ch1_2HighHz.Location = New System.Drawing.Point(199, 123)
        Me.tbGARVIDEX6_CfmCal0Ch1_2HighHz.Name = "tbGARVIDEX6_CfmCal0Ch1_2HighHz"
        Me.tbGARVIDEX6_CfmCal0Ch1_2HighHz.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_CfmCal0Ch1_2HighHz.TabIndex = 43
        Me.tbGARVIDEX6_CfmCal0Ch1_2HighHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1473
        '
        Me.Label1473.AutoSize = True
        Me.Label1473.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1473.Location = New System.Drawing.Point(305, 126)
        Me.Label1473.Name = "Label1473"
        Me.Label1473.Size = New System.Drawing.Size(100, 13)
        Me.Label1473.TabIndex = 42
        Me.Label1473.Text = "(Channel 1 high Hz)"
        '
        'Label1474
        '
        Me.Label1474.AutoSize = True
        Me.Label1474.Location = New System.Drawing.Point(138, 100)
        Me.Label1474.Name = "Label1474"
        Me.Label1474.Size = New System.Drawing.Size(55, 13)
        Me.Label1474.TabIndex = 41
        Me.Label1474.Text = "Low CFM:"
        '
        'tbGARVIDEX6_CfmCal0Ch1_2LowCfm
        '
        Me.tbGARVIDEX6_CfmCal0Ch1_2LowCfm.Location = New System.Drawing.Point(199, 97)
        Me.tbGARVIDEX6_CfmCal0Ch1_2LowCfm.Name = "tbGARVIDEX6_CfmCal0Ch1_2LowCfm"
        Me.tbGARVIDEX6_CfmCal0Ch1_2LowCfm.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_CfmCal0Ch1_2LowCfm.TabIndex = 40
        Me.tbGARVIDEX6_CfmCal0Ch1_2LowCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1475
        '
        Me.Label1475.AutoSize = True
        Me.Label1475.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1475.Location = New System.Drawing.Point(307, 100)
        Me.Label1475.Name = "Label1475"
        Me.Label1475.Size = New System.Drawing.Size(105, 13)
        Me.Label1475.TabIndex = 37
        Me.Label1475.Text = "(Channel 1 low CFM)"
        '
        'Label1476
        '
        Me.Label1476.AutoSize = True
        Me.Label1476.Location = New System.Drawing.Point(147, 74)
        Me.Label1476.Name = "Label1476"
        Me.Label1476.Size = New System.Drawing.Size(46, 13)
        Me.Label1476.TabIndex = 36
        Me.Label1476.Text = "Low Hz:"
        '
        'tbGARVIDEX6_CfmCal0Ch1_2LowHz
        '
        Me.tbGARVIDEX6_CfmCal0Ch1_2LowHz.Location = New System.Drawing.Point(199, 71)
        Me.tbGARVIDEX6_CfmCal0Ch1_2LowHz.Name = "tbGARVIDEX6_CfmCal0Ch1_2LowHz"
        Me.tbGARVIDEX6_CfmCal0Ch1_2LowHz.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_CfmCal0Ch1_2LowHz.TabIndex = 39
        Me.tbGARVIDEX6_CfmCal0Ch1_2LowHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1477
        '
        Me.Label1477.AutoSize = True
        Me.Label1477.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1477.Location = New System.Drawing.Point(305, 74)
        Me.Label1477.Name = "Label1477"
        Me.Label1477.Size = New System.Drawing.Size(96, 13)
        Me.Label1477.TabIndex = 34
        Me.Label1477.Text = "(Channel 1 low Hz)"
        '
        'Label1478
        '
        Me.Label1478.AutoSize = True
        Me.Label1478.Location = New System.Drawing.Point(140, 48)
        Me.Label1478.Name = "Label1478"
        Me.Label1478.Size = New System.Drawing.Size(53, 13)
        Me.Label1478.TabIndex = 33
        Me.Label1478.Text = "CFMCal0:"
        '
        'tbGARVIDEX6_adjCfm0
        '
        Me.tbGARVIDEX6_adjCfm0.Location = New System.Drawing.Point(199, 19)
        Me.tbGARVIDEX6_adjCfm0.Name = "tbGARVIDEX6_adjCfm0"
        Me.tbGARVIDEX6_adjCfm0.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_adjCfm0.TabIndex = 35
        Me.tbGARVIDEX6_adjCfm0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1481
        '
        Me.Label1481.AutoSize = True
        Me.Label1481.Location = New System.Drawing.Point(106, 22)
        Me.Label1481.Name = "Label1481"
        Me.Label1481.Size = New System.Drawing.Size(87, 13)
        Me.Label1481.TabIndex = 30
        Me.Label1481.Text = "CFM Adjustment:"
        '
        'Label1483
        '
        Me.Label1483.AutoSize = True
        Me.Label1483.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1483.Location = New System.Drawing.Point(305, 22)
        Me.Label1483.Name = "Label1483"
        Me.Label1483.Size = New System.Drawing.Size(119, 13)
        Me.Label1483.TabIndex = 31
        Me.Label1483.Text = "(CFM Adjustment value)"
        '
        'tbGARVIDEX6_CfmCal0
        '
        Me.tbGARVIDEX6_CfmCal0.Location = New System.Drawing.Point(199, 45)
        Me.tbGARVIDEX6_CfmCal0.Name = "tbGARVIDEX6_CfmCal0"
        Me.tbGARVIDEX6_CfmCal0.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_CfmCal0.TabIndex = 38
        Me.tbGARVIDEX6_CfmCal0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1485
        '
        Me.Label1485.AutoSize = True
        Me.Label1485.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1485.Location = New System.Drawing.Point(305, 48)
        Me.Label1485.Name = "Label1485"
        Me.Label1485.Size = New System.Drawing.Size(96, 13)
        Me.Label1485.TabIndex = 32
        Me.Label1485.Text = "(CFM Calibration 0)"
        '
        'gbCFMCh2
        '
        Me.gbCFMCh2.Controls.Add(Me.Label1486)
        Me.gbCFMCh2.Controls.Add(Me.Label1487)
        Me.gbCFMCh2.Controls.Add(Me.Label1488)
        Me.gbCFMCh2.Controls.Add(Me.Label1489)
        Me.gbCFMCh2.Controls.Add(Me.Label1490)
        Me.gbCFMCh2.Controls.Add(Me.Label1492)
        Me.gbCFMCh2.Controls.Add(Me.Label1494)
        Me.gbCFMCh2.Controls.Add(Me.Label1495)
        Me.gbCFMCh2.Controls.Add(Me.tbGARVIDEX6_maxCfm3_4)
        Me.gbCFMCh2.Controls.Add(Me.Label1496)
        Me.gbCFMCh2.Controls.Add(Me.tbGARVIDEX6_CfmCal1Ch3_4HighCfm)
        Me.gbCFMCh2.Controls.Add(Me.Label1497)
        Me.gbCFMCh2.Controls.Add(Me.tbGARVIDEX6_CfmCal1Ch3_4HighHz)
        Me.gbCFMCh2.Controls.Add(Me.Label1498)
        Me.gbCFMCh2.Controls.Add(Me.tbGARVIDEX6_CfmCal1Ch3_4LowCfm)
        Me.gbCFMCh2.Controls.Add(Me.Label1499)
        Me.gbCFMCh2.Controls.Add(Me.tbGARVIDEX6_CfmCal1Ch3_4LowHz)
        Me.gbCFMCh2.Controls.Add(Me.Label1500)
        Me.gbCFMCh2.Controls.Add(Me.tbGARVIDEX6_adjCfm1)
        Me.gbCFMCh2.Controls.Add(Me.Label1502)
        Me.gbCFMCh2.Controls.Add(Me.tbGARVIDEX6_CfmCal1)
        Me.gbCFMCh2.Location = New System.Drawing.Point(1368, 11)
        Me.gbCFMCh2.Name = "gbCFMCh2"
        Me.gbCFMCh2.Size = New System.Drawing.Size(543, 225)
        Me.gbCFMCh2.TabIndex = 10
        Me.gbCFMCh2.TabStop = False
        Me.gbCFMCh2.Text = "Airflow Calibration Channel 2"
        Me.gbCFMCh2.Visible = False
        '
        'Label1486
        '
        Me.Label1486.AutoSize = True
        Me.Label1486.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1486.Location = New System.Drawing.Point(305, 178)
        Me.Label1486.Name = "Label1486"
        Me.Label1486.Size = New System.Drawing.Size(133, 13)
        Me.Label1486.TabIndex = 83
        Me.Label1486.Text = "(Channel 2 Maximum CFM)"
        '
        'Label1487
        '
        Me.Label1487.AutoSize = True
        Me.Label1487.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1487.Location = New System.Drawing.Point(305, 152)
        Me.Label1487.Name = "Label1487"
        Me.Label1487.Size = New System.Drawing.Size(109, 13)
        Me.Label1487.TabIndex = 82
        Me.Label1487.Text = "(Channel 2 high CFM)"
        '
        'Label1488
        '
        Me.Label1488.AutoSize = True
        Me.Label1488.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1488.Location = New System.Drawing.Point(305, 126)
        Me.Label1488.Name = "Label1488"
        Me.Label1488.Size = New System.Drawing.Size(100, 13)
        Me.Label1488.TabIndex = 81
        Me.Label1488.Text = "(Channel 2 high Hz)"
        '
        'Label1489
        '
        Me.Label1489.AutoSize = True
        Me.Label1489.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1489.Location = New System.Drawing.Point(307, 100)
        Me.Label1489.Name = "Label1489"
        Me.Label1489.Size = New System.Drawing.Size(105, 13)
        Me.Label1489.TabIndex = 80
        Me.Label1489.Text = "(Channel 2 low CFM)"
        '
        'Label1490
        '
        Me.Label1490.AutoSize = True
        Me.Label1490.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1490.Location = New System.Drawing.Point(305, 74)
        Me.Label1490.Name = "Label1490"
        Me.Label1490.Size = New System.Drawing.Size(96, 13)
        Me.Label1490.TabIndex = 79
        Me.Label1490.Text = "(Channel 2 low Hz)"
        '
        'Label1492
        '
        Me.Label1492.AutoSize = True
        Me.Label1492.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1492.Location = New System.Drawing.Point(305, 22)
        Me.Label1492.Name = "Label1492"
        Me.Label1492.Size = New System.Drawing.Size(119, 13)
        Me.Label1492.TabIndex = 77
        Me.Label1492.Text = "(CFM Adjustment value)"
        '
        'Label1494
        '
        Me.Label1494.AutoSize = True
        Me.Label1494.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1494.Location = New System.Drawing.Point(305, 48)
        Me.Label1494.Name = "Label1494"
        Me.Label1494.Size = New System.Drawing.Size(96, 13)
        Me.Label1494.TabIndex = 78
        Me.Label1494.Text = "(CFM Calibration 1)"
        '
        'Label1495
        '
        Me.Label1495.AutoSize = True
        Me.Label1495.Location = New System.Drawing.Point(138, 178)
        Me.Label1495.Name = "Label1495"
        Me.Label1495.Size = New System.Drawing.Size(55, 13)
        Me.Label1495.TabIndex = 76
        Me.Label1495.Text = "Max CFM:"
        '
        'tbGARVIDEX6_maxCfm3_4
        '
        Me.tbGARVIDEX6_maxCfm3_4.Location = New System.Drawing.Point(199, 175)
        Me.tbGARVIDEX6_maxCfm3_4.Name = "tbGARVIDEX6_maxCfm3_4"
        Me.tbGARVIDEX6_maxCfm3_4.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_maxCfm3_4.TabIndex = 75
        Me.tbGARVIDEX6_maxCfm3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1496
        '
        Me.Label1496.AutoSize = True
        Me.Label1496.Location = New System.Drawing.Point(136, 152)
        Me.Label1496.Name = "Label1496"
        Me.Label1496.Size = New System.Drawing.Size(57, 13)
        Me.Label1496.TabIndex = 74
        Me.Label1496.Text = "High CFM:"
        '
        'tbGARVIDEX6_CfmCal1Ch3_4HighCfm
        '
        Me.tbGARVIDEX6_CfmCal1Ch3_4HighCfm.Location = New System.Drawing.Point(199, 149)
        Me.tbGARVIDEX6_CfmCal1Ch3_4HighCfm.Name = "tbGARVIDEX6_CfmCal1Ch3_4HighCfm"
        Me.tbGARVIDEX6_CfmCal1Ch3_4HighCfm.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_CfmCal1Ch3_4HighCfm.TabIndex = 73
        Me.tbGARVIDEX6_CfmCal1Ch3_4HighCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1497
        '
        Me.Label1497.AutoSize = True
        Me.Label1497.Location = New System.Drawing.Point(145, 126)
        Me.Label1497.Name = "Label1497"
        Me.Label1497.Size = New System.Drawing.Size(48, 13)
        Me.Label1497.TabIndex = 72
        Me.Label1497.Text = "High Hz:"
        '
        'tbGARVIDEX6_CfmCal1Ch3_4HighHz
        '
        Me.tbGARVIDEX6_CfmCal1Ch3_4HighHz.Location = New System.Drawing.Point(199, 123)
        Me.tbGARVIDEX6_CfmCal1Ch3_4HighHz.Name = "tbGARVIDEX6_CfmCal1Ch3_4HighHz"
        Me.tbGARVIDEX6_CfmCal1Ch3_4HighHz.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_CfmCal1Ch3_4HighHz.TabIndex = 71
        Me.tbGARVIDEX6_CfmCal1Ch3_4HighHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1498
        '
        Me.Label1498.AutoSize = True
        Me.Label1498.Location = New System.Drawing.Point(138, 100)
        Me.Label1498.Name = "Label1498"
        Me.Label1498.Size = New System.Drawing.Size(55, 13)
        Me.Label1498.TabIndex = 70
        Me.Label1498.Text = "Low CFM:"
        '
        'tbGARVIDEX6_CfmCal1Ch3_4LowCfm
        '
        Me.tbGARVIDEX6_CfmCal1Ch3_4LowCfm.Location = New System.Drawing.Point(199, 97)
        Me.tbGARVIDEX6_CfmCal1Ch3_4LowCfm.Name = "tbGARVIDEX6_CfmCal1Ch3_4LowCfm"
        Me.tbGARVIDEX6_CfmCal1Ch3_4LowCfm.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_CfmCal1Ch3_4LowCfm.TabIndex = 69
        Me.tbGARVIDEX6_CfmCal1Ch3_4LowCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1499
        '
        Me.Label1499.AutoSize = True
        Me.Label1499.Location = New System.Drawing.Point(147, 74)
        Me.Label1499.Name = "Label1499"
        Me.Label1499.Size = New System.Drawing.Size(46, 13)
        Me.Label1499.TabIndex = 68
        Me.Label1499.Text = "Low Hz:"
        '
        'tbGARVIDEX6_CfmCal1Ch3_4LowHz
        '
        Me.tbGARVIDEX6_CfmCal1Ch3_4LowHz.Location = New System.Drawing.Point(199, 71)
        Me.tbGARVIDEX6_CfmCal1Ch3_4LowHz.Name = "tbGARVIDEX6_CfmCal1Ch3_4LowHz"
        Me.tbGARVIDEX6_CfmCal1Ch3_4LowHz.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_CfmCal1Ch3_4LowHz.TabIndex = 67
        Me.tbGARVIDEX6_CfmCal1Ch3_4LowHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1500
        '
        Me.Label1500.AutoSize = True
        Me.Label1500.Location = New System.Drawing.Point(140, 48)
        Me.Label1500.Name = "Label1500"
        Me.Label1500.Size = New System.Drawing.Size(53, 13)
        Me.Label1500.TabIndex = 66
        Me.Label1500.Text = "CFMCal1:"
        '
        'tbGARVIDEX6_adjCfm1
        '
        Me.tbGARVIDEX6_adjCfm1.Location = New System.Drawing.Point(199, 19)
        Me.tbGARVIDEX6_adjCfm1.Name = "tbGARVIDEX6_adjCfm1"
        Me.tbGARVIDEX6_adjCfm1.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_adjCfm1.TabIndex = 64
        Me.tbGARVIDEX6_adjCfm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1502
        '
        Me.Label1502.AutoSize = True
        Me.Label1502.Location = New System.Drawing.Point(106, 22)
        Me.Label1502.Name = "Label1502"
        Me.Label1502.Size = New System.Drawing.Size(87, 13)
        Me.Label1502.TabIndex = 63
        Me.Label1502.Text = "CFM Adjustment:"
        '
        'tbGARVIDEX6_CfmCal1
        '
        Me.tbGARVIDEX6_CfmCal1.Location = New System.Drawing.Point(199, 45)
        Me.tbGARVIDEX6_CfmCal1.Name = "tbGARVIDEX6_CfmCal1"
        Me.tbGARVIDEX6_CfmCal1.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_CfmCal1.TabIndex = 65
        Me.tbGARVIDEX6_CfmCal1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gbFlow
        '
        Me.gbFlow.Controls.Add(Me.Label1508)
        Me.gbFlow.Controls.Add(Me.Label1510)
        Me.gbFlow.Controls.Add(Me.tbGARVIDEX6_flUnitsDisplay)
        Me.gbFlow.Controls.Add(Me.tbGARVIDEX6_flUnitsBacnet)
        Me.gbFlow.Controls.Add(Me.Label1531)
        Me.gbFlow.Controls.Add(Me.Label1533)
        Me.gbFlow.Location = New System.Drawing.Point(113, 447)
        Me.gbFlow.Name = "gbFlow"
        Me.gbFlow.Size = New System.Drawing.Size(543, 90)
        Me.gbFlow.TabIndex = 10
        Me.gbFlow.TabStop = False
        Me.gbFlow.Text = "Units"
        Me.gbFlow.Visible = False
        '
        'Label1508
        '
        Me.Label1508.AutoSize = True
        Me.Label1508.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1508.Location = New System.Drawing.Point(305, 48)
        Me.Label1508.Name = "Label1508"
        Me.Label1508.Size = New System.Drawing.Size(132, 13)
        Me.Label1508.TabIndex = 142
        Me.Label1508.Text = "(Units for attached display)"
        '
        'Label1510
        '
        Me.Label1510.AutoSize = True
        Me.Label1510.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1510.Location = New System.Drawing.Point(305, 22)
        Me.Label1510.Name = "Label1510"
        Me.Label1510.Size = New System.Drawing.Size(91, 13)
        Me.Label1510.TabIndex = 141
        Me.Label1510.Text = "(Units for BACnet)"
        '
        'tbGARVIDEX6_flUnitsDisplay
        '
        Me.tbGARVIDEX6_flUnitsDisplay.Location = New System.Drawing.Point(199, 45)
        Me.tbGARVIDEX6_flUnitsDisplay.Name = "tbGARVIDEX6_flUnitsDisplay"
        Me.tbGARVIDEX6_flUnitsDisplay.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_flUnitsDisplay.TabIndex = 140
        Me.tbGARVIDEX6_flUnitsDisplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_flUnitsBacnet
        '
        Me.tbGARVIDEX6_flUnitsBacnet.Location = New System.Drawing.Point(199, 19)
        Me.tbGARVIDEX6_flUnitsBacnet.Name = "tbGARVIDEX6_flUnitsBacnet"
        Me.tbGARVIDEX6_flUnitsBacnet.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_flUnitsBacnet.TabIndex = 139
        Me.tbGARVIDEX6_flUnitsBacnet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1531
        '
        Me.Label1531.AutoSize = True
        Me.Label1531.Location = New System.Drawing.Point(120, 22)
        Me.Label1531.Name = "Label1531"
        Me.Label1531.Size = New System.Drawing.Size(73, 13)
        Me.Label1531.TabIndex = 137
        Me.Label1531.Text = "BACnet Units:"
        '
        'Label1533
        '
        Me.Label1533.AutoSize = True
        Me.Label1533.Location = New System.Drawing.Point(122, 48)
        Me.Label1533.Name = "Label1533"
        Me.Label1533.Size = New System.Drawing.Size(71, 13)
        Me.Label1533.TabIndex = 138
        Me.Label1533.Text = "Display Units:"
        '
        'gbBACnet
        '
        Me.gbBACnet.Controls.Add(Me.tbGARVIDEX6_BACnetDeviceObjectDescription)
        Me.gbBACnet.Controls.Add(Me.tbGARVIDEX6_BACnetDeviceObjectName)
        Me.gbBACnet.Controls.Add(Me.tbGARVIDEX6_BACnetSpeed)
        Me.gbBACnet.Controls.Add(Me.Label1566)
        Me.gbBACnet.Controls.Add(Me.Label1567)
        Me.gbBACnet.Controls.Add(Me.Label1568)
        Me.gbBACnet.Controls.Add(Me.Label1575)
        Me.gbBACnet.Controls.Add(Me.Label1576)
        Me.gbBACnet.Controls.Add(Me.Label1577)
        Me.gbBACnet.Location = New System.Drawing.Point(113, 297)
        Me.gbBACnet.Name = "gbBACnet"
        Me.gbBACnet.Size = New System.Drawing.Size(543, 121)
        Me.gbBACnet.TabIndex = 10
        Me.gbBACnet.TabStop = False
        Me.gbBACnet.Text = "BACnet"
        Me.gbBACnet.Visible = False
        '
        'tbGARVIDEX6_BACnetDeviceObjectDescription
        '
        Me.tbGARVIDEX6_BACnetDeviceObjectDescription.Location = New System.Drawing.Point(199, 71)
        Me.tbGARVIDEX6_BACnetDeviceObjectDescription.Name = "tbGARVIDEX6_BACnetDeviceObjectDescription"
        Me.tbGARVIDEX6_BACnetDeviceObjectDescription.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_BACnetDeviceObjectDescription.TabIndex = 23
        Me.tbGARVIDEX6_BACnetDeviceObjectDescription.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_BACnetDeviceObjectName
        '
        Me.tbGARVIDEX6_BACnetDeviceObjectName.Location = New System.Drawing.Point(199, 45)
        Me.tbGARVIDEX6_BACnetDeviceObjectName.Name = "tbGARVIDEX6_BACnetDeviceObjectName"
        Me.tbGARVIDEX6_BACnetDeviceObjectName.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_BACnetDeviceObjectName.TabIndex = 22
        Me.tbGARVIDEX6_BACnetDeviceObjectName.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_BACnetSpeed
        '
        Me.tbGARVIDEX6_BACnetSpeed.Location = New System.Drawing.Point(199, 19)
        Me.tbGARVIDEX6_BACnetSpeed.Name = "tbGARVIDEX6_BACnetSpeed"
        Me.tbGARVIDEX6_BACnetSpeed.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_BACnetSpeed.TabIndex = 21
        Me.tbGARVIDEX6_BACnetSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1566
        '
        Me.Label1566.AutoSize = True
        Me.Label1566.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1566.Location = New System.Drawing.Point(305, 74)
        Me.Label1566.Name = "Label1566"
        Me.Label1566.Size = New System.Drawing.Size(142, 13)
        Me.Label1566.TabIndex = 20
        Me.Label1566.Text = "(BACnet Device Description)"
        '
        'Label1567
        '
        Me.Label1567.AutoSize = True
        Me.Label1567.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1567.Location = New System.Drawing.Point(305, 48)
        Me.Label1567.Name = "Label1567"
        Me.Label1567.Size = New System.Drawing.Size(115, 13)
        Me.Label1567.TabIndex = 19
        Me.Label1567.Text = "(BACnet Device name)"
        '
        'Label1568
        '
        Me.Label1568.AutoSize = True
        Me.Label1568.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1568.Location = New System.Drawing.Point(305, 22)
        Me.Label1568.Name = "Label1568"
        Me.Label1568.Size = New System.Drawing.Size(103, 13)
        Me.Label1568.TabIndex = 18
        Me.Label1568.Text = "(BACnet Baud Rate)"
        '
        'Label1575
        '
        Me.Label1575.AutoSize = True
        Me.Label1575.Location = New System.Drawing.Point(71, 74)
        Me.Label1575.Name = "Label1575"
        Me.Label1575.Size = New System.Drawing.Size(122, 13)
        Me.Label1575.TabIndex = 17
        Me.Label1575.Text = "Device Obj. Description:"
        '
        'Label1576
        '
        Me.Label1576.AutoSize = True
        Me.Label1576.Location = New System.Drawing.Point(84, 48)
        Me.Label1576.Name = "Label1576"
        Me.Label1576.Size = New System.Drawing.Size(109, 13)
        Me.Label1576.TabIndex = 16
        Me.Label1576.Text = "Device Object Name:"
        '
        'Label1577
        '
        Me.Label1577.AutoSize = True
        Me.Label1577.Location = New System.Drawing.Point(152, 22)
        Me.Label1577.Name = "Label1577"
        Me.Label1577.Size = New System.Drawing.Size(41, 13)
        Me.Label1577.TabIndex = 15
        Me.Label1577.Text = "Speed:"
        '
        'gbControl
        '
        Me.gbControl.Controls.Add(Me.Label1504)
        Me.gbControl.Controls.Add(Me.Label1505)
        Me.gbControl.Controls.Add(Me.tbGARVIDEX6_FtunefAtFilterMax)
        Me.gbControl.Controls.Add(Me.tbGARVIDEX6_FtuneFilterMax)
        Me.gbControl.Controls.Add(Me.Label1523)
        Me.gbControl.Controls.Add(Me.Label1524)
        Me.gbControl.Controls.Add(Me.tbGARVIDEX6_Ao1Filter)
        Me.gbControl.Controls.Add(Me.tbGARVIDEX6_CfmFilter)
        Me.gbControl.Controls.Add(Me.Label1535)
        Me.gbControl.Controls.Add(Me.Label1536)
        Me.gbControl.Controls.Add(Me.Label1550)
        Me.gbControl.Controls.Add(Me.Label1551)
        Me.gbControl.Controls.Add(Me.Label1530)
        Me.gbControl.Controls.Add(Me.tbGARVIDEX6_DuctArea)
        Me.gbControl.Controls.Add(Me.Label1557)
        Me.gbControl.Controls.Add(Me.Label9)
        Me.gbControl.Controls.Add(Me.tbGARVIDEX6_demoMode)
        Me.gbControl.Controls.Add(Me.Label10)
        Me.gbControl.Controls.Add(Me.Label629)
        Me.gbControl.Controls.Add(Me.tbGARVIDEX6_FlashCount)
        Me.gbControl.Controls.Add(Me.Label812)
        Me.gbControl.Location = New System.Drawing.Point(113, 7)
        Me.gbControl.Name = "gbControl"
        Me.gbControl.Size = New System.Drawing.Size(543, 248)
        Me.gbControl.TabIndex = 10
        Me.gbControl.TabStop = False
        Me.gbControl.Text = "Control Settings"
        Me.gbControl.Visible = False
        '
        'Label1504
        '
        Me.Label1504.AutoSize = True
        Me.Label1504.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1504.Location = New System.Drawing.Point(305, 178)
        Me.Label1504.Name = "Label1504"
        Me.Label1504.Size = New System.Drawing.Size(109, 13)
        Me.Label1504.TabIndex = 138
        Me.Label1504.Text = "(Ftune F at Filter Max)"
        '
        'Label1505
        '
        Me.Label1505.AutoSize = True
        Me.Label1505.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1505.Location = New System.Drawing.Point(305, 152)
        Me.Label1505.Name = "Label1505"
        Me.Label1505.Size = New System.Drawing.Size(88, 13)
        Me.Label1505.TabIndex = 137
        Me.Label1505.Text = "(Ftune Filter Max)"
        '
        'tbGARVIDEX6_FtunefAtFilterMax
        '
        Me.tbGARVIDEX6_FtunefAtFilterMax.Location = New System.Drawing.Point(199, 175)
        Me.tbGARVIDEX6_FtunefAtFilterMax.Name = "tbGARVIDEX6_FtunefAtFilterMax"
        Me.tbGARVIDEX6_FtunefAtFilterMax.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_FtunefAtFilterMax.TabIndex = 134
        Me.tbGARVIDEX6_FtunefAtFilterMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_FtuneFilterMax
        '
        Me.tbGARVIDEX6_FtuneFilterMax.Location = New System.Drawing.Point(199, 149)
        Me.tbGARVIDEX6_FtuneFilterMax.Name = "tbGARVIDEX6_FtuneFilterMax"
        Me.tbGARVIDEX6_FtuneFilterMax.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_FtuneFilterMax.TabIndex = 133
        Me.tbGARVIDEX6_FtuneFilterMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1523
        '
        Me.Label1523.AutoSize = True
        Me.Label1523.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1523.Location = New System.Drawing.Point(305, 126)
        Me.Label1523.Name = "Label1523"
        Me.Label1523.Size = New System.Drawing.Size(100, 13)
        Me.Label1523.TabIndex = 130
        Me.Label1523.Text = "(Analog Out 1 Filter)"
        '
        'Label1524
        '
        Me.Label1524.AutoSize = True
        Me.Label1524.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1524.Location = New System.Drawing.Point(305, 100)
        Me.Label1524.Name = "Label1524"
        Me.Label1524.Size = New System.Drawing.Size(60, 13)
        Me.Label1524.TabIndex = 129
        Me.Label1524.Text = "(CFM Filter)"
        '
        'tbGARVIDEX6_Ao1Filter
        '
        Me.tbGARVIDEX6_Ao1Filter.Location = New System.Drawing.Point(199, 123)
        Me.tbGARVIDEX6_Ao1Filter.Name = "tbGARVIDEX6_Ao1Filter"
        Me.tbGARVIDEX6_Ao1Filter.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_Ao1Filter.TabIndex = 128
        Me.tbGARVIDEX6_Ao1Filter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_CfmFilter
        '
        Me.tbGARVIDEX6_CfmFilter.Location = New System.Drawing.Point(199, 97)
        Me.tbGARVIDEX6_CfmFilter.Name = "tbGARVIDEX6_CfmFilter"
        Me.tbGARVIDEX6_CfmFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_CfmFilter.TabIndex = 127
        Me.tbGARVIDEX6_CfmFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1535
        '
        Me.Label1535.AutoSize = True
        Me.Label1535.Location = New System.Drawing.Point(82, 178)
        Me.Label1535.Name = "Label1535"
        Me.Label1535.Size = New System.Drawing.Size(111, 13)
        Me.Label1535.TabIndex = 125
        Me.Label1535.Text = "FTune F At Filter Max:"
        '
        'Label1536
        '
        Me.Label1536.AutoSize = True
        Me.Label1536.Location = New System.Drawing.Point(104, 152)
        Me.Label1536.Name = "Label1536"
        Me.Label1536.Size = New System.Drawing.Size(89, 13)
        Me.Label1536.TabIndex = 124
        Me.Label1536.Text = "FTune Filter Max:"
        '
        'Label1550
        '
        Me.Label1550.AutoSize = True
        Me.Label1550.Location = New System.Drawing.Point(137, 126)
        Me.Label1550.Name = "Label1550"
        Me.Label1550.Size = New System.Drawing.Size(56, 13)
        Me.Label1550.TabIndex = 122
        Me.Label1550.Text = "AO1 Filter:"
        '
        'Label1551
        '
        Me.Label1551.AutoSize = True
        Me.Label1551.Location = New System.Drawing.Point(136, 100)
        Me.Label1551.Name = "Label1551"
        Me.Label1551.Size = New System.Drawing.Size(57, 13)
        Me.Label1551.TabIndex = 121
        Me.Label1551.Text = "CFM Filter:"
        '
        'Label1530
        '
        Me.Label1530.AutoSize = True
        Me.Label1530.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1530.Location = New System.Drawing.Point(305, 74)
        Me.Label1530.Name = "Label1530"
        Me.Label1530.Size = New System.Drawing.Size(91, 13)
        Me.Label1530.TabIndex = 109
        Me.Label1530.Text = "(Area of the Duct)"
        '
        'tbGARVIDEX6_DuctArea
        '
        Me.tbGARVIDEX6_DuctArea.Location = New System.Drawing.Point(199, 71)
        Me.tbGARVIDEX6_DuctArea.Name = "tbGARVIDEX6_DuctArea"
        Me.tbGARVIDEX6_DuctArea.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_DuctArea.TabIndex = 108
        Me.tbGARVIDEX6_DuctArea.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1557
        '
        Me.Label1557.AutoSize = True
        Me.Label1557.Location = New System.Drawing.Point(135, 74)
        Me.Label1557.Name = "Label1557"
        Me.Label1557.Size = New System.Drawing.Size(58, 13)
        Me.Label1557.TabIndex = 107
        Me.Label1557.Text = "Duct Area:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(305, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(227, 13)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "(Whether the GARVIDEX will produce random values)"
        '
        'tbGARVIDEX6_demoMode
        '
        Me.tbGARVIDEX6_demoMode.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_demoMode.Location = New System.Drawing.Point(199, 45)
        Me.tbGARVIDEX6_demoMode.Name = "tbGARVIDEX6_demoMode"
        Me.tbGARVIDEX6_demoMode.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_demoMode.TabIndex = 19
        Me.tbGARVIDEX6_demoMode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(125, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Demo Mode:"
        '
        'Label629
        '
        Me.Label629.AutoSize = True
        Me.Label629.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label629.Location = New System.Drawing.Point(305, 22)
        Me.Label629.Name = "Label629"
        Me.Label629.Size = New System.Drawing.Size(189, 13)
        Me.Label629.TabIndex = 17
        Me.Label629.Text = "(Number of Times Flash was written to)"
        '
        'tbGARVIDEX6_FlashCount
        '
        Me.tbGARVIDEX6_FlashCount.Location = New System.Drawing.Point(199, 19)
        Me.tbGARVIDEX6_FlashCount.Name = "tbGARVIDEX6_FlashCount"
        Me.tbGARVIDEX6_FlashCount.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_FlashCount.TabIndex = 16
        Me.tbGARVIDEX6_FlashCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label812
        '
        Me.Label812.AutoSize = True
        Me.Label812.Location = New System.Drawing.Point(125, 22)
        Me.Label812.Name = "Label812"
        Me.Label812.Size = New System.Drawing.Size(68, 13)
        Me.Label812.TabIndex = 15
        Me.Label812.Text = "Flash Writes:"
        '
        'gbConfigSummary
        '
        Me.gbConfigSummary.Controls.Add(Me.Label134)
        Me.gbConfigSummary.Controls.Add(Me.Label141)
        Me.gbConfigSummary.Controls.Add(Me.lblCommishMaxCfm)
        Me.gbConfigSummary.Controls.Add(Me.lblCommishAdjVol1)
        Me.gbConfigSummary.Controls.Add(Me.lblCommishBACnet)
        Me.gbConfigSummary.Controls.Add(Me.Label143)
        Me.gbConfigSummary.Controls.Add(Me.lblCommishaoScale1_FullScaleOutput)
        Me.gbConfigSummary.Controls.Add(Me.Label145)
        Me.gbConfigSummary.Controls.Add(Me.Label146)
        Me.gbConfigSummary.Controls.Add(Me.lblCommishaoDataSource1)
        Me.gbConfigSummary.Controls.Add(Me.lblCommishaoCfg1)
        Me.gbConfigSummary.Controls.Add(Me.Label117)
        Me.gbConfigSummary.Controls.Add(Me.Label121)
        Me.gbConfigSummary.Controls.Add(Me.Label139)
        Me.gbConfigSummary.Controls.Add(Me.lblCommishModelNumber)
        Me.gbConfigSummary.Controls.Add(Me.lblCommishTagName)
        Me.gbConfigSummary.Controls.Add(Me.lblCommisheSn)
        Me.gbConfigSummary.Controls.Add(Me.Label15)
        Me.gbConfigSummary.Controls.Add(Me.Label73)
        Me.gbConfigSummary.Controls.Add(Me.Label76)
        Me.gbConfigSummary.Controls.Add(Me.Label79)
        Me.gbConfigSummary.Controls.Add(Me.Label80)
        Me.gbConfigSummary.Controls.Add(Me.lblCommishbacDevId)
        Me.gbConfigSummary.Controls.Add(Me.lblCommishbacdeviceobjectDescription)
        Me.gbConfigSummary.Controls.Add(Me.lblCommishbacDeviceobjectName)
        Me.gbConfigSummary.Controls.Add(Me.lblCommishbacBaud)
        Me.gbConfigSummary.Controls.Add(Me.lblCommishmacAddr)
        Me.gbConfigSummary.Controls.Add(Me.Label58)
        Me.gbConfigSummary.Controls.Add(Me.Label60)
        Me.gbConfigSummary.Controls.Add(Me.Label62)
        Me.gbConfigSummary.Controls.Add(Me.Label63)
        Me.gbConfigSummary.Controls.Add(Me.lblCommishfpmCalLoHz)
        Me.gbConfigSummary.Controls.Add(Me.Label16)
        Me.gbConfigSummary.Controls.Add(Me.lblCommishfpmCalHighFpm)
        Me.gbConfigSummary.Controls.Add(Me.lblCommishfpmCalhighHz)
        Me.gbConfigSummary.Controls.Add(Me.lblCommishfpmCalLoFpm)
        Me.gbConfigSummary.Location = New System.Drawing.Point(57, 917)
        Me.gbConfigSummary.Name = "gbConfigSummary"
        Me.gbConfigSummary.Size = New System.Drawing.Size(781, 833)
        Me.gbConfigSummary.TabIndex = 11
        Me.gbConfigSummary.TabStop = False
        Me.gbConfigSummary.Text = "Configuration Summary"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(251, 382)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(102, 16)
        Me.Label134.TabIndex = 290
        Me.Label134.Text = "Balancer Offset:"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(190, 402)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(163, 16)
        Me.Label141.TabIndex = 289
        Me.Label141.Text = "Full Scale Volume Range:"
        '
        'lblCommishMaxCfm
        '
        Me.lblCommishMaxCfm.AutoSize = True
        Me.lblCommishMaxCfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishMaxCfm.Location = New System.Drawing.Point(359, 402)
        Me.lblCommishMaxCfm.Name = "lblCommishMaxCfm"
        Me.lblCommishMaxCfm.Size = New System.Drawing.Size(56, 16)
        Me.lblCommishMaxCfm.TabIndex = 288
        Me.lblCommishMaxCfm.Text = "maxCfm"
        '
        'lblCommishAdjVol1
        '
        Me.lblCommishAdjVol1.AutoSize = True
        Me.lblCommishAdjVol1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishAdjVol1.Location = New System.Drawing.Point(359, 382)
        Me.lblCommishAdjVol1.Name = "lblCommishAdjVol1"
        Me.lblCommishAdjVol1.Size = New System.Drawing.Size(54, 16)
        Me.lblCommishAdjVol1.TabIndex = 287
        Me.lblCommishAdjVol1.Text = "adjVol1"
        '
        'lblCommishBACnet
        '
        Me.lblCommishBACnet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishBACnet.Location = New System.Drawing.Point(216, 269)
        Me.lblCommishBACnet.Name = "lblCommishBACnet"
        Me.lblCommishBACnet.Size = New System.Drawing.Size(291, 16)
        Me.lblCommishBACnet.TabIndex = 286
        Me.lblCommishBACnet.Text = "BACnet"
        Me.lblCommishBACnet.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(258, 149)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(97, 17)
        Me.Label143.TabIndex = 285
        Me.Label143.Text = "AO Full Scale:"
        '
        'lblCommishaoScale1_FullScaleOutput
        '
        Me.lblCommishaoScale1_FullScaleOutput.AutoSize = True
        Me.lblCommishaoScale1_FullScaleOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishaoScale1_FullScaleOutput.Location = New System.Drawing.Point(361, 149)
        Me.lblCommishaoScale1_FullScaleOutput.Name = "lblCommishaoScale1_FullScaleOutput"
        Me.lblCommishaoScale1_FullScaleOutput.Size = New System.Drawing.Size(175, 17)
        Me.lblCommishaoScale1_FullScaleOutput.TabIndex = 284
        Me.lblCommishaoScale1_FullScaleOutput.Text = "aoScale1_FullScaleOutput"
        Me.lblCommishaoScale1_FullScaleOutput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(231, 132)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(124, 17)
        Me.Label145.TabIndex = 283
        Me.Label145.Text = "AO Signal Source:"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(244, 113)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(111, 17)
        Me.Label146.TabIndex = 282
        Me.Label146.Text = "AO Signal Type:"
        '
        'lblCommishaoDataSource1
        '
        Me.lblCommishaoDataSource1.AutoSize = True
        Me.lblCommishaoDataSource1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishaoDataSource1.Location = New System.Drawing.Point(361, 132)
        Me.lblCommishaoDataSource1.Name = "lblCommishaoDataSource1"
        Me.lblCommishaoDataSource1.Size = New System.Drawing.Size(107, 17)
        Me.lblCommishaoDataSource1.TabIndex = 281
        Me.lblCommishaoDataSource1.Text = "aoDataSource1"
        Me.lblCommishaoDataSource1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCommishaoCfg1
        '
        Me.lblCommishaoCfg1.AutoSize = True
        Me.lblCommishaoCfg1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishaoCfg1.Location = New System.Drawing.Point(361, 113)
        Me.lblCommishaoCfg1.Name = "lblCommishaoCfg1"
        Me.lblCommishaoCfg1.Size = New System.Drawing.Size(53, 17)
        Me.lblCommishaoCfg1.TabIndex = 280
        Me.lblCommishaoCfg1.Text = "aoCfg1"
        Me.lblCommishaoCfg1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(251, 96)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(104, 17)
        Me.Label117.TabIndex = 279
        Me.Label117.Text = "Model Number:"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(277, 79)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(78, 17)
        Me.Label121.TabIndex = 278
        Me.Label121.Text = "Tag Name:"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(318, 62)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(37, 17)
        Me.Label139.TabIndex = 277
        Me.Label139.Text = "eSn:"
        '
        'lblCommishModelNumber
        '
        Me.lblCommishModelNumber.AutoSize = True
        Me.lblCommishModelNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishModelNumber.Location = New System.Drawing.Point(361, 96)
        Me.lblCommishModelNumber.Name = "lblCommishModelNumber"
        Me.lblCommishModelNumber.Size = New System.Drawing.Size(96, 17)
        Me.lblCommishModelNumber.TabIndex = 276
        Me.lblCommishModelNumber.Text = "ModelNumber"
        Me.lblCommishModelNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCommishTagName
        '
        Me.lblCommishTagName.AutoSize = True
        Me.lblCommishTagName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishTagName.Location = New System.Drawing.Point(361, 79)
        Me.lblCommishTagName.Name = "lblCommishTagName"
        Me.lblCommishTagName.Size = New System.Drawing.Size(70, 17)
        Me.lblCommishTagName.TabIndex = 275
        Me.lblCommishTagName.Text = "TagName"
        Me.lblCommishTagName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCommisheSn
        '
        Me.lblCommisheSn.AutoSize = True
        Me.lblCommisheSn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommisheSn.Location = New System.Drawing.Point(361, 62)
        Me.lblCommisheSn.Name = "lblCommisheSn"
        Me.lblCommisheSn.Size = New System.Drawing.Size(33, 17)
        Me.lblCommisheSn.TabIndex = 274
        Me.lblCommisheSn.Text = "eSn"
        Me.lblCommisheSn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(237, 351)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(118, 16)
        Me.Label15.TabIndex = 273
        Me.Label15.Text = "BACnet Device ID:"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(173, 335)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(182, 16)
        Me.Label73.TabIndex = 272
        Me.Label73.Text = "BACnet Dev. Obj. Description"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(201, 318)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(154, 16)
        Me.Label76.TabIndex = 271
        Me.Label76.Text = "BACnet Dev. Obj. Name:"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(232, 301)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(123, 16)
        Me.Label79.TabIndex = 270
        Me.Label79.Text = "BACnet Baud Rate:"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(213, 285)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(142, 16)
        Me.Label80.TabIndex = 269
        Me.Label80.Text = "BACnet MAC Address:"
        '
        'lblCommishbacDevId
        '
        Me.lblCommishbacDevId.AutoSize = True
        Me.lblCommishbacDevId.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishbacDevId.Location = New System.Drawing.Point(361, 352)
        Me.lblCommishbacDevId.Name = "lblCommishbacDevId"
        Me.lblCommishbacDevId.Size = New System.Drawing.Size(67, 16)
        Me.lblCommishbacDevId.TabIndex = 268
        Me.lblCommishbacDevId.Text = "bacDevId"
        '
        'lblCommishbacdeviceobjectDescription
        '
        Me.lblCommishbacdeviceobjectDescription.AutoSize = True
        Me.lblCommishbacdeviceobjectDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishbacdeviceobjectDescription.Location = New System.Drawing.Point(361, 335)
        Me.lblCommishbacdeviceobjectDescription.Name = "lblCommishbacdeviceobjectDescription"
        Me.lblCommishbacdeviceobjectDescription.Size = New System.Drawing.Size(177, 16)
        Me.lblCommishbacdeviceobjectDescription.TabIndex = 267
        Me.lblCommishbacdeviceobjectDescription.Text = "bacdeviceobjectDescription"
        '
        'lblCommishbacDeviceobjectName
        '
        Me.lblCommishbacDeviceobjectName.AutoSize = True
        Me.lblCommishbacDeviceobjectName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishbacDeviceobjectName.Location = New System.Drawing.Point(361, 318)
        Me.lblCommishbacDeviceobjectName.Name = "lblCommishbacDeviceobjectName"
        Me.lblCommishbacDeviceobjectName.Size = New System.Drawing.Size(148, 16)
        Me.lblCommishbacDeviceobjectName.TabIndex = 266
        Me.lblCommishbacDeviceobjectName.Text = "bacDeviceobjectName"
        '
        'lblCommishbacBaud
        '
        Me.lblCommishbacBaud.AutoSize = True
        Me.lblCommishbacBaud.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishbacBaud.Location = New System.Drawing.Point(361, 301)
        Me.lblCommishbacBaud.Name = "lblCommishbacBaud"
        Me.lblCommishbacBaud.Size = New System.Drawing.Size(192, 16)
        Me.lblCommishbacBaud.TabIndex = 265
        Me.lblCommishbacBaud.Text = "BACnet Hardware Not Installed"
        '
        'lblCommishmacAddr
        '
        Me.lblCommishmacAddr.AutoSize = True
        Me.lblCommishmacAddr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishmacAddr.Location = New System.Drawing.Point(361, 285)
        Me.lblCommishmacAddr.Name = "lblCommishmacAddr"
        Me.lblCommishmacAddr.Size = New System.Drawing.Size(63, 16)
        Me.lblCommishmacAddr.TabIndex = 264
        Me.lblCommishmacAddr.Text = "macAddr"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(287, 196)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(68, 16)
        Me.Label58.TabIndex = 263
        Me.Label58.Text = "Cal Lo Hz:"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(242, 246)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(113, 16)
        Me.Label60.TabIndex = 262
        Me.Label60.Text = "Cal High Velocity:"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(275, 230)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(81, 16)
        Me.Label62.TabIndex = 261
        Me.Label62.Text = "Cal High Hz:"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(255, 213)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(100, 16)
        Me.Label63.TabIndex = 260
        Me.Label63.Text = "Cal Lo Velocity:"
        '
        'lblCommishfpmCalLoHz
        '
        Me.lblCommishfpmCalLoHz.AutoSize = True
        Me.lblCommishfpmCalLoHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishfpmCalLoHz.Location = New System.Drawing.Point(361, 196)
        Me.lblCommishfpmCalLoHz.Name = "lblCommishfpmCalLoHz"
        Me.lblCommishfpmCalLoHz.Size = New System.Drawing.Size(81, 16)
        Me.lblCommishfpmCalLoHz.TabIndex = 259
        Me.lblCommishfpmCalLoHz.Text = "fpmCalLoHz"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(296, 176)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(161, 16)
        Me.Label16.TabIndex = 258
        Me.Label16.Text = "Sensor 1-2 Calibration"
        '
        'lblCommishfpmCalHighFpm
        '
        Me.lblCommishfpmCalHighFpm.AutoSize = True
        Me.lblCommishfpmCalHighFpm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishfpmCalHighFpm.Location = New System.Drawing.Point(361, 247)
        Me.lblCommishfpmCalHighFpm.Name = "lblCommishfpmCalHighFpm"
        Me.lblCommishfpmCalHighFpm.Size = New System.Drawing.Size(105, 16)
        Me.lblCommishfpmCalHighFpm.TabIndex = 257
        Me.lblCommishfpmCalHighFpm.Text = "fpmCalHighFpm"
        '
        'lblCommishfpmCalhighHz
        '
        Me.lblCommishfpmCalhighHz.AutoSize = True
        Me.lblCommishfpmCalhighHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishfpmCalhighHz.Location = New System.Drawing.Point(362, 230)
        Me.lblCommishfpmCalhighHz.Name = "lblCommishfpmCalhighHz"
        Me.lblCommishfpmCalhighHz.Size = New System.Drawing.Size(91, 16)
        Me.lblCommishfpmCalhighHz.TabIndex = 256
        Me.lblCommishfpmCalhighHz.Text = "fpmCalhighHz"
        '
        'lblCommishfpmCalLoFpm
        '
        Me.lblCommishfpmCalLoFpm.AutoSize = True
        Me.lblCommishfpmCalLoFpm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishfpmCalLoFpm.Location = New System.Drawing.Point(361, 213)
        Me.lblCommishfpmCalLoFpm.Name = "lblCommishfpmCalLoFpm"
        Me.lblCommishfpmCalLoFpm.Size = New System.Drawing.Size(92, 16)
        Me.lblCommishfpmCalLoFpm.TabIndex = 255
        Me.lblCommishfpmCalLoFpm.Text = "fpmCalLoFpm"
        '
        'frmGARVIDEXPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(1386, 616)
        Me.Controls.Add(Me.gbConfigSummary)
        Me.Controls.Add(Me.gbControl)
        Me.Controls.Add(Me.gbBACnet)
        Me.Controls.Add(Me.gbFlow)
        Me.Controls.Add(Me.gbCFMCh2)
        Me.Controls.Add(Me.gbCFMCh1)
        Me.Controls.Add(Me.gbLFEC)
        Me.Controls.Add(Me.gbAoCfg)
        Me.Controls.Add(Me.gbAoScale)
        Me.Controls.Add(Me.gbIdentification)
        Me.Controls.Add(Me.gbUserInfo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmGARVIDEXPrint"
        Me.Opacity = 0R
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "frmGARVIDEXPrint"
        Me.gbUserInfo.ResumeLayout(False)
        Me.gbUserInfo.PerformLayout()
        Me.gbIdentification.ResumeLayout(False)
        Me.gbIdentification.PerformLayout()
        Me.gbAoScale.ResumeLayout(False)
        Me.gbAoScale.PerformLayout()
        Me.gbAoCfg.ResumeLayout(False)
        Me.gbAoCfg.PerformLayout()
        Me.gbLFEC.ResumeLayout(False)
        Me.gbLFEC.PerformLayout()
        Me.gbCFMCh1.ResumeLayout(False)
        Me.gbCFMCh1.PerformLayout()
        Me.gbCFMCh2.ResumeLayout(False)
        Me.gbCFMCh2.PerformLayout()
        Me.gbFlow.ResumeLayout(False)
        Me.gbFlow.PerformLayout()
        Me.gbBACnet.ResumeLayout(False)
        Me.gbBACnet.PerformLayout()
        Me.gbControl.ResumeLayout(False)
        Me.gbControl.PerformLayout()
        Me.gbConfigSummary.ResumeLayout(False)
        Me.gbConfigSummary.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
