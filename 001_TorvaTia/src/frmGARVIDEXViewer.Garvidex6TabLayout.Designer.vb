Partial Class frmGARVIDEXViewer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGARVIDEXViewer))
        Me.gbGARVIDEX6Config = New System.Windows.Forms.GroupBox()
        Me.tcGARVIDEX6 = New System.Windows.Forms.TabControl()
        Me.tpGARVIDEX6_ID = New System.Windows.Forms.TabPage()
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
        Me.tpGARVIDEX6_aoCfg1 = New System.Windows.Forms.TabPage()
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
        Me.btnCreateOutputFile = New System.Windows.Forms.Button()
        Me.cbEncryptOutputFile = New System.Windows.Forms.CheckBox()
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
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.gbGARVIDEX6Config.SuspendLayout()
        Me.tcGARVIDEX6.SuspendLayout()
        Me.tpGARVIDEX6_ID.SuspendLayout()
        Me.tpAVC6_AO.SuspendLayout()
        Me.tcGARVIDEX6_AnalogOut.SuspendLayout()
        Me.tpGARVIDEX6_aoScale1.SuspendLayout()
        Me.tpGARVIDEX6_aoCfg1.SuspendLayout()
        Me.tpGARVIDEX6_LFEC.SuspendLayout()
        Me.tpGARVIDEX6_CFM.SuspendLayout()
        Me.tcGARVIDEX6_CFM.SuspendLayout()
        Me.tpGARVIDEX6_CFMCh1.SuspendLayout()
        Me.tpGARVIDEX6_CFMCh2.SuspendLayout()
        Me.tpGARVIDEX6_Flow.SuspendLayout()
        Me.tpGARVIDEX6_BACnet.SuspendLayout()
        Me.tpGARVIDEX6_ControlSettings.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbGARVIDEX6Config
        '
        Me.gbGARVIDEX6Config.Controls.Add(Me.tcGARVIDEX6)
        Me.gbGARVIDEX6Config.Location = New System.Drawing.Point(12, 27)
        Me.gbGARVIDEX6Config.Name = "gbGARVIDEX6Config"
        Me.gbGARVIDEX6Config.Size = New System.Drawing.Size(529, 567)
        Me.gbGARVIDEX6Config.TabIndex = 37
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
        Me.tcGARVIDEX6.Size = New System.Drawing.Size(517, 549)
        Me.tcGARVIDEX6.TabIndex = 1
        '
        'tpGARVIDEX6_ID
        '
        Me.tpGARVIDEX6_ID.BackColor = System.Drawing.Color.Cornsilk
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label21)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label25)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label26)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.tbGARVIDEX6_CpuIdNumber)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label827)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label27)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.tbGARVIDEX6_ActiveChannels)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label22)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label28)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label29)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label71)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label30)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label31)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label72)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label32)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.tbGARVIDEX6_BTTagNumber)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label48)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label23)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label68)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.tbGARVIDEX6_bleEnabled)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.tbGARVIDEX6_macAddress)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label828)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label825)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label824)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label759)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.tbGARVIDEX6_CpuType)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label762)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label67)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label814)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label24)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.tbGARVIDEX6_ElecSerialNumber)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label826)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.tbGARVIDEX6_BACnetDeviceId)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label684)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.tbGARVIDEX6_DevMfrDate)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.tbGARVIDEX6_bleConfigured)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.tbGARVIDEX6_DevModelString)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label70)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.tbGARVIDEX6_DevTagString)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label830)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.tbGARVIDEX6_DisplayVersion)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label685)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.tbGARVIDEX6_CompileDate)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.tbGARVIDEX6_bleRequestsTimeout)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.tbGARVIDEX6_TransmitterVersion)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label69)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label815)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.tbGARVIDEX6_resetBluetoothTimeout)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label816)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.tbGARVIDEX6_AccuNetId)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label817)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label818)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label819)
        Me.tpGARVIDEX6_ID.Controls.Add(Me.Label829)
        Me.tpGARVIDEX6_ID.Location = New System.Drawing.Point(4, 49)
        Me.tpGARVIDEX6_ID.Name = "tpGARVIDEX6_ID"
        Me.tpGARVIDEX6_ID.Padding = New System.Windows.Forms.Padding(3)
        Me.tpGARVIDEX6_ID.Size = New System.Drawing.Size(509, 496)
        Me.tpGARVIDEX6_ID.TabIndex = 0
        Me.tpGARVIDEX6_ID.Text = "Device Identification"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(75, 446)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(89, 13)
        Me.Label21.TabIndex = 65
        Me.Label21.Text = "BT Auto-Refresh:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(82, 82)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(82, 13)
        Me.Label25.TabIndex = 61
        Me.Label25.Text = "Display Version:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(86, 56)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(78, 13)
        Me.Label26.TabIndex = 60
        Me.Label26.Text = "Firmware Date:"
        '
        'tbGARVIDEX6_CpuIdNumber
        '
        Me.tbGARVIDEX6_CpuIdNumber.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_CpuIdNumber.Location = New System.Drawing.Point(169, 287)
        Me.tbGARVIDEX6_CpuIdNumber.Name = "tbGARVIDEX6_CpuIdNumber"
        Me.tbGARVIDEX6_CpuIdNumber.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_CpuIdNumber.TabIndex = 25
        Me.tbGARVIDEX6_CpuIdNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label827
        '
        Me.Label827.AutoSize = True
        Me.Label827.Location = New System.Drawing.Point(105, 316)
        Me.Label827.Name = "Label827"
        Me.Label827.Size = New System.Drawing.Size(59, 13)
        Me.Label827.TabIndex = 2
        Me.Label827.Text = "CPU Type:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(312, 264)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(142, 13)
        Me.Label27.TabIndex = 59
        Me.Label27.Text = "(Number of Active Channels)"
        '
        'tbGARVIDEX6_ActiveChannels
        '
        Me.tbGARVIDEX6_ActiveChannels.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_ActiveChannels.Location = New System.Drawing.Point(169, 261)
        Me.tbGARVIDEX6_ActiveChannels.Name = "tbGARVIDEX6_ActiveChannels"
        Me.tbGARVIDEX6_ActiveChannels.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_ActiveChannels.TabIndex = 24
        Me.tbGARVIDEX6_ActiveChannels.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(56, 420)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(108, 13)
        Me.Label22.TabIndex = 64
        Me.Label22.Text = "BT Request Timeout:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(77, 264)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(87, 13)
        Me.Label28.TabIndex = 57
        Me.Label28.Text = "Active Channels:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(312, 238)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(116, 13)
        Me.Label29.TabIndex = 56
        Me.Label29.Text = "(Device Serial Number)"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(312, 368)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(92, 13)
        Me.Label71.TabIndex = 41
        Me.Label71.Text = "(BT Enabled Flag)"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(312, 212)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(100, 13)
        Me.Label30.TabIndex = 55
        Me.Label30.Text = "(BACnet Device ID)"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(312, 186)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(133, 13)
        Me.Label31.TabIndex = 54
        Me.Label31.Text = "(Date of Mfr [since epoch])"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(313, 342)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(80, 13)
        Me.Label72.TabIndex = 40
        Me.Label72.Text = "(BT Tag Name)"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(313, 160)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(82, 13)
        Me.Label32.TabIndex = 53
        Me.Label32.Text = "(Model Number)"
        '
        'tbGARVIDEX6_BTTagNumber
        '
        Me.tbGARVIDEX6_BTTagNumber.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_BTTagNumber.Location = New System.Drawing.Point(169, 339)
        Me.tbGARVIDEX6_BTTagNumber.Name = "tbGARVIDEX6_BTTagNumber"
        Me.tbGARVIDEX6_BTTagNumber.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_BTTagNumber.TabIndex = 27
        Me.tbGARVIDEX6_BTTagNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(313, 134)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(120, 13)
        Me.Label48.TabIndex = 52
        Me.Label48.Text = "(User Configured Name)"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(86, 394)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(78, 13)
        Me.Label23.TabIndex = 63
        Me.Label23.Text = "BT Configured:"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(312, 108)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(113, 13)
        Me.Label68.TabIndex = 46
        Me.Label68.Text = "(MAC Address [1-127])"
        '
        'tbGARVIDEX6_bleEnabled
        '
        Me.tbGARVIDEX6_bleEnabled.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_bleEnabled.Location = New System.Drawing.Point(169, 365)
        Me.tbGARVIDEX6_bleEnabled.Name = "tbGARVIDEX6_bleEnabled"
        Me.tbGARVIDEX6_bleEnabled.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_bleEnabled.TabIndex = 28
        Me.tbGARVIDEX6_bleEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_macAddress
        '
        Me.tbGARVIDEX6_macAddress.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_macAddress.Location = New System.Drawing.Point(169, 105)
        Me.tbGARVIDEX6_macAddress.Name = "tbGARVIDEX6_macAddress"
        Me.tbGARVIDEX6_macAddress.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_macAddress.TabIndex = 18
        Me.tbGARVIDEX6_macAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label828
        '
        Me.Label828.AutoSize = True
        Me.Label828.Location = New System.Drawing.Point(118, 290)
        Me.Label828.Name = "Label828"
        Me.Label828.Size = New System.Drawing.Size(46, 13)
        Me.Label828.TabIndex = 1
        Me.Label828.Text = "CPU ID:"
        '
        'Label825
        '
        Me.Label825.AutoSize = True
        Me.Label825.Location = New System.Drawing.Point(90, 108)
        Me.Label825.Name = "Label825"
        Me.Label825.Size = New System.Drawing.Size(74, 13)
        Me.Label825.TabIndex = 4
        Me.Label825.Text = "MAC Address:"
        '
        'Label824
        '
        Me.Label824.AutoSize = True
        Me.Label824.Location = New System.Drawing.Point(88, 472)
        Me.Label824.Name = "Label824"
        Me.Label824.Size = New System.Drawing.Size(76, 13)
        Me.Label824.TabIndex = 5
        Me.Label824.Text = "AimAccunetId:"
        '
        'Label759
        '
        Me.Label759.AutoSize = True
        Me.Label759.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label759.Location = New System.Drawing.Point(313, 82)
        Me.Label759.Name = "Label759"
        Me.Label759.Size = New System.Drawing.Size(85, 13)
        Me.Label759.TabIndex = 37
        Me.Label759.Text = "(Display Version)"
        '
        'tbGARVIDEX6_CpuType
        '
        Me.tbGARVIDEX6_CpuType.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_CpuType.Location = New System.Drawing.Point(169, 313)
        Me.tbGARVIDEX6_CpuType.Name = "tbGARVIDEX6_CpuType"
        Me.tbGARVIDEX6_CpuType.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_CpuType.TabIndex = 26
        Me.tbGARVIDEX6_CpuType.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label762
        '
        Me.Label762.AutoSize = True
        Me.Label762.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label762.Location = New System.Drawing.Point(313, 56)
        Me.Label762.Name = "Label762"
        Me.Label762.Size = New System.Drawing.Size(119, 13)
        Me.Label762.TabIndex = 36
        Me.Label762.Text = "(Firmware Version Time)"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(313, 472)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(69, 13)
        Me.Label67.TabIndex = 47
        Me.Label67.Text = "(AccuNet ID)"
        '
        'Label814
        '
        Me.Label814.AutoSize = True
        Me.Label814.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label814.Location = New System.Drawing.Point(312, 30)
        Me.Label814.Name = "Label814"
        Me.Label814.Size = New System.Drawing.Size(140, 13)
        Me.Label814.TabIndex = 35
        Me.Label814.Text = "(Firmware Version and Date)"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(98, 368)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(66, 13)
        Me.Label24.TabIndex = 62
        Me.Label24.Text = "BT Enabled:"
        '
        'tbGARVIDEX6_ElecSerialNumber
        '
        Me.tbGARVIDEX6_ElecSerialNumber.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_ElecSerialNumber.Location = New System.Drawing.Point(169, 235)
        Me.tbGARVIDEX6_ElecSerialNumber.Name = "tbGARVIDEX6_ElecSerialNumber"
        Me.tbGARVIDEX6_ElecSerialNumber.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_ElecSerialNumber.TabIndex = 23
        Me.tbGARVIDEX6_ElecSerialNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label826
        '
        Me.Label826.AutoSize = True
        Me.Label826.Location = New System.Drawing.Point(87, 342)
        Me.Label826.Name = "Label826"
        Me.Label826.Size = New System.Drawing.Size(77, 13)
        Me.Label826.TabIndex = 3
        Me.Label826.Text = "BT Tag Name:"
        '
        'tbGARVIDEX6_BACnetDeviceId
        '
        Me.tbGARVIDEX6_BACnetDeviceId.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_BACnetDeviceId.Location = New System.Drawing.Point(169, 209)
        Me.tbGARVIDEX6_BACnetDeviceId.Name = "tbGARVIDEX6_BACnetDeviceId"
        Me.tbGARVIDEX6_BACnetDeviceId.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_BACnetDeviceId.TabIndex = 22
        Me.tbGARVIDEX6_BACnetDeviceId.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label684
        '
        Me.Label684.AutoSize = True
        Me.Label684.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label684.Location = New System.Drawing.Point(313, 316)
        Me.Label684.Name = "Label684"
        Me.Label684.Size = New System.Drawing.Size(62, 13)
        Me.Label684.TabIndex = 39
        Me.Label684.Text = "(CPU Type)"
        '
        'tbGARVIDEX6_DevMfrDate
        '
        Me.tbGARVIDEX6_DevMfrDate.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_DevMfrDate.Location = New System.Drawing.Point(169, 183)
        Me.tbGARVIDEX6_DevMfrDate.Name = "tbGARVIDEX6_DevMfrDate"
        Me.tbGARVIDEX6_DevMfrDate.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_DevMfrDate.TabIndex = 21
        Me.tbGARVIDEX6_DevMfrDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_bleConfigured
        '
        Me.tbGARVIDEX6_bleConfigured.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_bleConfigured.Location = New System.Drawing.Point(169, 391)
        Me.tbGARVIDEX6_bleConfigured.Name = "tbGARVIDEX6_bleConfigured"
        Me.tbGARVIDEX6_bleConfigured.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_bleConfigured.TabIndex = 29
        Me.tbGARVIDEX6_bleConfigured.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_DevModelString
        '
        Me.tbGARVIDEX6_DevModelString.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_DevModelString.Location = New System.Drawing.Point(169, 157)
        Me.tbGARVIDEX6_DevModelString.Name = "tbGARVIDEX6_DevModelString"
        Me.tbGARVIDEX6_DevModelString.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_DevModelString.TabIndex = 20
        Me.tbGARVIDEX6_DevModelString.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(313, 394)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(104, 13)
        Me.Label70.TabIndex = 42
        Me.Label70.Text = "(BT Configured Flag)"
        '
        'tbGARVIDEX6_DevTagString
        '
        Me.tbGARVIDEX6_DevTagString.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_DevTagString.Location = New System.Drawing.Point(169, 131)
        Me.tbGARVIDEX6_DevTagString.Name = "tbGARVIDEX6_DevTagString"
        Me.tbGARVIDEX6_DevTagString.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_DevTagString.TabIndex = 19
        Me.tbGARVIDEX6_DevTagString.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label830
        '
        Me.Label830.AutoSize = True
        Me.Label830.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label830.Location = New System.Drawing.Point(313, 446)
        Me.Label830.Name = "Label830"
        Me.Label830.Size = New System.Drawing.Size(132, 13)
        Me.Label830.TabIndex = 45
        Me.Label830.Text = "(BT Auto Refresh Time [s])"
        '
        'tbGARVIDEX6_DisplayVersion
        '
        Me.tbGARVIDEX6_DisplayVersion.BackColor = System.Drawing.Color.Gainsboro
        Me.tbGARVIDEX6_DisplayVersion.Location = New System.Drawing.Point(169, 79)
        Me.tbGARVIDEX6_DisplayVersion.Name = "tbGARVIDEX6_DisplayVersion"
        Me.tbGARVIDEX6_DisplayVersion.ReadOnly = True
        Me.tbGARVIDEX6_DisplayVersion.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_DisplayVersion.TabIndex = 17
        Me.tbGARVIDEX6_DisplayVersion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label685
        '
        Me.Label685.AutoSize = True
        Me.Label685.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label685.Location = New System.Drawing.Point(313, 290)
        Me.Label685.Name = "Label685"
        Me.Label685.Size = New System.Drawing.Size(49, 13)
        Me.Label685.TabIndex = 38
        Me.Label685.Text = "(CPU ID)"
        '
        'tbGARVIDEX6_CompileDate
        '
        Me.tbGARVIDEX6_CompileDate.BackColor = System.Drawing.Color.Gainsboro
        Me.tbGARVIDEX6_CompileDate.Location = New System.Drawing.Point(169, 53)
        Me.tbGARVIDEX6_CompileDate.Name = "tbGARVIDEX6_CompileDate"
        Me.tbGARVIDEX6_CompileDate.ReadOnly = True
        Me.tbGARVIDEX6_CompileDate.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_CompileDate.TabIndex = 16
        Me.tbGARVIDEX6_CompileDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_bleRequestsTimeout
        '
        Me.tbGARVIDEX6_bleRequestsTimeout.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_bleRequestsTimeout.Location = New System.Drawing.Point(169, 417)
        Me.tbGARVIDEX6_bleRequestsTimeout.Name = "tbGARVIDEX6_bleRequestsTimeout"
        Me.tbGARVIDEX6_bleRequestsTimeout.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_bleRequestsTimeout.TabIndex = 30
        Me.tbGARVIDEX6_bleRequestsTimeout.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_TransmitterVersion
        '
        Me.tbGARVIDEX6_TransmitterVersion.BackColor = System.Drawing.Color.Gainsboro
        Me.tbGARVIDEX6_TransmitterVersion.Location = New System.Drawing.Point(169, 27)
        Me.tbGARVIDEX6_TransmitterVersion.Name = "tbGARVIDEX6_TransmitterVersion"
        Me.tbGARVIDEX6_TransmitterVersion.ReadOnly = True
        Me.tbGARVIDEX6_TransmitterVersion.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_TransmitterVersion.TabIndex = 15
        Me.tbGARVIDEX6_TransmitterVersion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(313, 420)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(130, 13)
        Me.Label69.TabIndex = 43
        Me.Label69.Text = "(BT Requests Timeout [s])"
        '
        'Label815
        '
        Me.Label815.AutoSize = True
        Me.Label815.Location = New System.Drawing.Point(88, 238)
        Me.Label815.Name = "Label815"
        Me.Label815.Size = New System.Drawing.Size(76, 13)
        Me.Label815.TabIndex = 14
        Me.Label815.Text = "Serial Number:"
        '
        'tbGARVIDEX6_resetBluetoothTimeout
        '
        Me.tbGARVIDEX6_resetBluetoothTimeout.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_resetBluetoothTimeout.Location = New System.Drawing.Point(169, 443)
        Me.tbGARVIDEX6_resetBluetoothTimeout.Name = "tbGARVIDEX6_resetBluetoothTimeout"
        Me.tbGARVIDEX6_resetBluetoothTimeout.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_resetBluetoothTimeout.TabIndex = 31
        Me.tbGARVIDEX6_resetBluetoothTimeout.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label816
        '
        Me.Label816.AutoSize = True
        Me.Label816.Location = New System.Drawing.Point(104, 212)
        Me.Label816.Name = "Label816"
        Me.Label816.Size = New System.Drawing.Size(60, 13)
        Me.Label816.TabIndex = 13
        Me.Label816.Text = "BACnet ID:"
        '
        'tbGARVIDEX6_AccuNetId
        '
        Me.tbGARVIDEX6_AccuNetId.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_AccuNetId.Location = New System.Drawing.Point(169, 469)
        Me.tbGARVIDEX6_AccuNetId.Name = "tbGARVIDEX6_AccuNetId"
        Me.tbGARVIDEX6_AccuNetId.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_AccuNetId.TabIndex = 32
        Me.tbGARVIDEX6_AccuNetId.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label817
        '
        Me.Label817.AutoSize = True
        Me.Label817.Location = New System.Drawing.Point(105, 186)
        Me.Label817.Name = "Label817"
        Me.Label817.Size = New System.Drawing.Size(59, 13)
        Me.Label817.TabIndex = 12
        Me.Label817.Text = "MFR Date:"
        '
        'Label818
        '
        Me.Label818.AutoSize = True
        Me.Label818.Location = New System.Drawing.Point(125, 160)
        Me.Label818.Name = "Label818"
        Me.Label818.Size = New System.Drawing.Size(39, 13)
        Me.Label818.TabIndex = 11
        Me.Label818.Text = "Model:"
        '
        'Label819
        '
        Me.Label819.AutoSize = True
        Me.Label819.Location = New System.Drawing.Point(98, 134)
        Me.Label819.Name = "Label819"
        Me.Label819.Size = New System.Drawing.Size(66, 13)
        Me.Label819.TabIndex = 10
        Me.Label819.Text = "Device Tag:"
        '
        'Label829
        '
        Me.Label829.AutoSize = True
        Me.Label829.Location = New System.Drawing.Point(74, 30)
        Me.Label829.Name = "Label829"
        Me.Label829.Size = New System.Drawing.Size(90, 13)
        Me.Label829.TabIndex = 0
        Me.Label829.Text = "Firmware Version:"
        '
        'tpAVC6_AO
        '
        Me.tpAVC6_AO.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_AO.Controls.Add(Me.tcGARVIDEX6_AnalogOut)
        Me.tpAVC6_AO.Location = New System.Drawing.Point(4, 49)
        Me.tpAVC6_AO.Name = "tpAVC6_AO"
        Me.tpAVC6_AO.Size = New System.Drawing.Size(509, 496)
        Me.tpAVC6_AO.TabIndex = 2
        Me.tpAVC6_AO.Text = "Analog Output"
        '
        'tcGARVIDEX6_AnalogOut
        '
        Me.tcGARVIDEX6_AnalogOut.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.tcGARVIDEX6_AnalogOut.Controls.Add(Me.tpGARVIDEX6_aoScale1)
        Me.tcGARVIDEX6_AnalogOut.Controls.Add(Me.tpGARVIDEX6_aoCfg1)
        Me.tcGARVIDEX6_AnalogOut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.tcGARVIDEX6_AnalogOut.Location = New System.Drawing.Point(3, 1)
        Me.tcGARVIDEX6_AnalogOut.Multiline = True
        Me.tcGARVIDEX6_AnalogOut.Name = "tcGARVIDEX6_AnalogOut"
        Me.tcGARVIDEX6_AnalogOut.SelectedIndex = 0
        Me.tcGARVIDEX6_AnalogOut.Size = New System.Drawing.Size(502, 648)
        Me.tcGARVIDEX6_AnalogOut.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.tcGARVIDEX6_AnalogOut.TabIndex = 1
        '
        'tpGARVIDEX6_aoScale1
        '
        Me.tpGARVIDEX6_aoScale1.BackColor = System.Drawing.Color.Cornsilk
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.Label967)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.tbGARVIDEX6_aoScale1Cal2y)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.Label968)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.Label969)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.Label970)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.Label971)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.Label972)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.Label973)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.Label974)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.Label975)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.tbGARVIDEX6_aoScale1)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.tbGARVIDEX6_aoScale1MaxOutput)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.tbGARVIDEX6_aoScale1MinOutput)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.tbGARVIDEX6_aoScale1Cal2x)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.tbGARVIDEX6_aoScale1Cal1y)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.tbGARVIDEX6_aoScale1Cal1x)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.tbGARVIDEX6_aoScale1FullScaleOutput)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.Label976)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.Label977)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.Label978)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.Label979)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.Label980)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.Label981)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.Label982)
        Me.tpGARVIDEX6_aoScale1.Location = New System.Drawing.Point(4, 25)
        Me.tpGARVIDEX6_aoScale1.Name = "tpGARVIDEX6_aoScale1"
        Me.tpGARVIDEX6_aoScale1.Padding = New System.Windows.Forms.Padding(3)
        Me.tpGARVIDEX6_aoScale1.Size = New System.Drawing.Size(494, 619)
        Me.tpGARVIDEX6_aoScale1.TabIndex = 0
        Me.tpGARVIDEX6_aoScale1.Text = "Analog Output 1 Scale"
        '
        'Label967
        '
        Me.Label967.AutoSize = True
        Me.Label967.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label967.Location = New System.Drawing.Point(280, 151)
        Me.Label967.Name = "Label967"
        Me.Label967.Size = New System.Drawing.Size(116, 13)
        Me.Label967.TabIndex = 198
        Me.Label967.Text = "(Point 2 - Y Coordinate)"
        '
        'tbGARVIDEX6_aoScale1Cal2y
        '
        Me.tbGARVIDEX6_aoScale1Cal2y.Location = New System.Drawing.Point(162, 145)
        Me.tbGARVIDEX6_aoScale1Cal2y.Name = "tbGARVIDEX6_aoScale1Cal2y"
        Me.tbGARVIDEX6_aoScale1Cal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbGARVIDEX6_aoScale1Cal2y.TabIndex = 201
        Me.tbGARVIDEX6_aoScale1Cal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label968
        '
        Me.Label968.AutoSize = True
        Me.Label968.Location = New System.Drawing.Point(61, 145)
        Me.Label968.Name = "Label968"
        Me.Label968.Size = New System.Drawing.Size(100, 13)
        Me.Label968.TabIndex = 196
        Me.Label968.Text = "Calibration Point 2y:"
        '
        'Label969
        '
        Me.Label969.AutoSize = True
        Me.Label969.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label969.Location = New System.Drawing.Point(280, 18)
        Me.Label969.Name = "Label969"
        Me.Label969.Size = New System.Drawing.Size(134, 13)
        Me.Label969.TabIndex = 195
        Me.Label969.Text = "(Scaling for Analog Output)"
        '
        'Label970
        '
        Me.Label970.AutoSize = True
        Me.Label970.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label970.Location = New System.Drawing.Point(280, 203)
        Me.Label970.Name = "Label970"
        Me.Label970.Size = New System.Drawing.Size(155, 13)
        Me.Label970.TabIndex = 194
        Me.Label970.Text = "(Maximum Value on the Output)"
        '
        'Label971
        '
        Me.Label971.AutoSize = True
        Me.Label971.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label971.Location = New System.Drawing.Point(280, 177)
        Me.Label971.Name = "Label971"
        Me.Label971.Size = New System.Drawing.Size(152, 13)
        Me.Label971.TabIndex = 193
        Me.Label971.Text = "(Minimum Value on the Output)"
        '
        'Label972
        '
        Me.Label972.AutoSize = True
        Me.Label972.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label972.Location = New System.Drawing.Point(280, 125)
        Me.Label972.Name = "Label972"
        Me.Label972.Size = New System.Drawing.Size(116, 13)
        Me.Label972.TabIndex = 192
        Me.Label972.Text = "(Point 2 - X Coordinate)"
        '
        'Label973
        '
        Me.Label973.AutoSize = True
        Me.Label973.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label973.Location = New System.Drawing.Point(280, 99)
        Me.Label973.Name = "Label973"
        Me.Label973.Size = New System.Drawing.Size(116, 13)
        Me.Label973.TabIndex = 191
        Me.Label973.Text = "(Point 1 - Y Coordinate)"
        '
        'Label974
        '
        Me.Label974.AutoSize = True
        Me.Label974.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label974.Location = New System.Drawing.Point(280, 73)
        Me.Label974.Name = "Label974"
        Me.Label974.Size = New System.Drawing.Size(116, 13)
        Me.Label974.TabIndex = 190
        Me.Label974.Text = "(Point 1 - X Coordinate)"
        '
        'Label975
        '
        Me.Label975.AutoSize = True
        Me.Label975.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label975.Location = New System.Drawing.Point(280, 44)
        Me.Label975.Name = "Label975"
        Me.Label975.Size = New System.Drawing.Size(130, 13)
        Me.Label975.TabIndex = 189
        Me.Label975.Text = "(Analog Output Full Scale)"
        '
        'tbGARVIDEX6_aoScale1
        '
        Me.tbGARVIDEX6_aoScale1.Location = New System.Drawing.Point(162, 15)
        Me.tbGARVIDEX6_aoScale1.Name = "tbGARVIDEX6_aoScale1"
        Me.tbGARVIDEX6_aoScale1.Size = New System.Drawing.Size(112, 20)
        Me.tbGARVIDEX6_aoScale1.TabIndex = 196
        Me.tbGARVIDEX6_aoScale1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_aoScale1MaxOutput
        '
        Me.tbGARVIDEX6_aoScale1MaxOutput.Location = New System.Drawing.Point(162, 197)
        Me.tbGARVIDEX6_aoScale1MaxOutput.Name = "tbGARVIDEX6_aoScale1MaxOutput"
        Me.tbGARVIDEX6_aoScale1MaxOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbGARVIDEX6_aoScale1MaxOutput.TabIndex = 203
        Me.tbGARVIDEX6_aoScale1MaxOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_aoScale1MinOutput
        '
        Me.tbGARVIDEX6_aoScale1MinOutput.Location = New System.Drawing.Point(162, 171)
        Me.tbGARVIDEX6_aoScale1MinOutput.Name = "tbGARVIDEX6_aoScale1MinOutput"
        Me.tbGARVIDEX6_aoScale1MinOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbGARVIDEX6_aoScale1MinOutput.TabIndex = 202
        Me.tbGARVIDEX6_aoScale1MinOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_aoScale1Cal2x
        '
        Me.tbGARVIDEX6_aoScale1Cal2x.Location = New System.Drawing.Point(162, 119)
        Me.tbGARVIDEX6_aoScale1Cal2x.Name = "tbGARVIDEX6_aoScale1Cal2x"
        Me.tbGARVIDEX6_aoScale1Cal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbGARVIDEX6_aoScale1Cal2x.TabIndex = 200
        Me.tbGARVIDEX6_aoScale1Cal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_aoScale1Cal1y
        '
        Me.tbGARVIDEX6_aoScale1Cal1y.Location = New System.Drawing.Point(162, 93)
        Me.tbGARVIDEX6_aoScale1Cal1y.Name = "tbGARVIDEX6_aoScale1Cal1y"
        Me.tbGARVIDEX6_aoScale1Cal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbGARVIDEX6_aoScale1Cal1y.TabIndex = 199
        Me.tbGARVIDEX6_aoScale1Cal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_aoScale1Cal1x
        '
        Me.tbGARVIDEX6_aoScale1Cal1x.Location = New System.Drawing.Point(162, 67)
        Me.tbGARVIDEX6_aoScale1Cal1x.Name = "tbGARVIDEX6_aoScale1Cal1x"
        Me.tbGARVIDEX6_aoScale1Cal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbGARVIDEX6_aoScale1Cal1x.TabIndex = 198
        Me.tbGARVIDEX6_aoScale1Cal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_aoScale1FullScaleOutput
        '
        Me.tbGARVIDEX6_aoScale1FullScaleOutput.Location = New System.Drawing.Point(162, 41)
        Me.tbGARVIDEX6_aoScale1FullScaleOutput.Name = "tbGARVIDEX6_aoScale1FullScaleOutput"
        Me.tbGARVIDEX6_aoScale1FullScaleOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbGARVIDEX6_aoScale1FullScaleOutput.TabIndex = 197
        Me.tbGARVIDEX6_aoScale1FullScaleOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label976
        '
        Me.Label976.AutoSize = True
        Me.Label976.Location = New System.Drawing.Point(70, 44)
        Me.Label976.Name = "Label976"
        Me.Label976.Size = New System.Drawing.Size(91, 13)
        Me.Label976.TabIndex = 175
        Me.Label976.Text = "Full Scale Output:"
        '
        'Label977
        '
        Me.Label977.AutoSize = True
        Me.Label977.Location = New System.Drawing.Point(61, 70)
        Me.Label977.Name = "Label977"
        Me.Label977.Size = New System.Drawing.Size(100, 13)
        Me.Label977.TabIndex = 176
        Me.Label977.Text = "Calibration Point 1x:"
        '
        'Label978
        '
        Me.Label978.AutoSize = True
        Me.Label978.Location = New System.Drawing.Point(61, 96)
        Me.Label978.Name = "Label978"
        Me.Label978.Size = New System.Drawing.Size(100, 13)
        Me.Label978.TabIndex = 177
        Me.Label978.Text = "Calibration Point 1y:"
        '
        'Label979
        '
        Me.Label979.AutoSize = True
        Me.Label979.Location = New System.Drawing.Point(61, 121)
        Me.Label979.Name = "Label979"
        Me.Label979.Size = New System.Drawing.Size(100, 13)
        Me.Label979.TabIndex = 178
        Me.Label979.Text = "Calibration Point 2x:"
        '
        'Label980
        '
        Me.Label980.AutoSize = True
        Me.Label980.Location = New System.Drawing.Point(75, 174)
        Me.Label980.Name = "Label980"
        Me.Label980.Size = New System.Drawing.Size(86, 13)
        Me.Label980.TabIndex = 179
        Me.Label980.Text = "Minimum Output:"
        '
        'Label981
        '
        Me.Label981.AutoSize = True
        Me.Label981.Location = New System.Drawing.Point(72, 200)
        Me.Label981.Name = "Label981"
        Me.Label981.Size = New System.Drawing.Size(89, 13)
        Me.Label981.TabIndex = 180
        Me.Label981.Text = "Maximum Output:"
        '
        'Label982
        '
        Me.Label982.AutoSize = True
        Me.Label982.Location = New System.Drawing.Point(44, 18)
        Me.Label982.Name = "Label982"
        Me.Label982.Size = New System.Drawing.Size(117, 13)
        Me.Label982.TabIndex = 181
        Me.Label982.Text = "Analog Output 1 Scale:"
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
        'tpGARVIDEX6_LFEC
        '
        Me.tpGARVIDEX6_LFEC.BackColor = System.Drawing.Color.Cornsilk
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1526)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1527)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1528)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1529)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_MinFreq3_4)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_MinFreq1_2)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_Hi_LoCutoffRatio3_4)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_Hi_LoCutoffRatio1_2)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1553)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1554)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1555)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1556)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1428)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1429)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1430)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1431)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1432)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1433)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1434)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1435)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1436)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1438)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1439)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1440)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1441)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1442)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_lfecOff2)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_lfecOff1)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_HzToDisableLFEC1SideFlow)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_LFECCutEnable_3_4)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_LFECCutDisable_3_4)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_LFECCutEnable_1_2)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_LFECCutDisable_1_2)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_lfecOn4)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_lfecOn3)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_lfecOn2)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_lfecOn1)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_lfecOff4)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_lfecOff3)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1443)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1444)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1445)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1446)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1447)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1448)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1449)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1450)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1451)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1452)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1453)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1454)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1455)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1437)
        Me.tpGARVIDEX6_LFEC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tpGARVIDEX6_LFEC.Location = New System.Drawing.Point(4, 49)
        Me.tpGARVIDEX6_LFEC.Name = "tpGARVIDEX6_LFEC"
        Me.tpGARVIDEX6_LFEC.Padding = New System.Windows.Forms.Padding(3)
        Me.tpGARVIDEX6_LFEC.Size = New System.Drawing.Size(509, 496)
        Me.tpGARVIDEX6_LFEC.TabIndex = 5
        Me.tpGARVIDEX6_LFEC.Text = "LFEC"
        '
        'Label1526
        '
        Me.Label1526.AutoSize = True
        Me.Label1526.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1526.Location = New System.Drawing.Point(264, 471)
        Me.Label1526.Name = "Label1526"
        Me.Label1526.Size = New System.Drawing.Size(169, 13)
        Me.Label1526.TabIndex = 74
        Me.Label1526.Text = "(Minimum frequency for channel 2)"
        '
        'Label1527
        '
        Me.Label1527.AutoSize = True
        Me.Label1527.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1527.Location = New System.Drawing.Point(264, 445)
        Me.Label1527.Name = "Label1527"
        Me.Label1527.Size = New System.Drawing.Size(169, 13)
        Me.Label1527.TabIndex = 73
        Me.Label1527.Text = "(Minimum frequency for channel 1)"
        '
        'Label1528
        '
        Me.Label1528.AutoSize = True
        Me.Label1528.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1528.Location = New System.Drawing.Point(264, 419)
        Me.Label1528.Name = "Label1528"
        Me.Label1528.Size = New System.Drawing.Size(129, 13)
        Me.Label1528.TabIndex = 72
        Me.Label1528.Text = "(Cutoff ratio for channel 2)"
        '
        'Label1529
        '
        Me.Label1529.AutoSize = True
        Me.Label1529.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1529.Location = New System.Drawing.Point(264, 393)
        Me.Label1529.Name = "Label1529"
        Me.Label1529.Size = New System.Drawing.Size(129, 13)
        Me.Label1529.TabIndex = 71
        Me.Label1529.Text = "(Cutoff ratio for channel 1)"
        '
        'tbGARVIDEX6_MinFreq3_4
        '
        Me.tbGARVIDEX6_MinFreq3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_MinFreq3_4.Location = New System.Drawing.Point(170, 468)
        Me.tbGARVIDEX6_MinFreq3_4.Name = "tbGARVIDEX6_MinFreq3_4"
        Me.tbGARVIDEX6_MinFreq3_4.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_MinFreq3_4.TabIndex = 70
        Me.tbGARVIDEX6_MinFreq3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_MinFreq1_2
        '
        Me.tbGARVIDEX6_MinFreq1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_MinFreq1_2.Location = New System.Drawing.Point(170, 442)
        Me.tbGARVIDEX6_MinFreq1_2.Name = "tbGARVIDEX6_MinFreq1_2"
        Me.tbGARVIDEX6_MinFreq1_2.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_MinFreq1_2.TabIndex = 69
        Me.tbGARVIDEX6_MinFreq1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_Hi_LoCutoffRatio3_4
        '
        Me.tbGARVIDEX6_Hi_LoCutoffRatio3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_Hi_LoCutoffRatio3_4.Location = New System.Drawing.Point(170, 416)
        Me.tbGARVIDEX6_Hi_LoCutoffRatio3_4.Name = "tbGARVIDEX6_Hi_LoCutoffRatio3_4"
        Me.tbGARVIDEX6_Hi_LoCutoffRatio3_4.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_Hi_LoCutoffRatio3_4.TabIndex = 68
        Me.tbGARVIDEX6_Hi_LoCutoffRatio3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_Hi_LoCutoffRatio1_2
        '
        Me.tbGARVIDEX6_Hi_LoCutoffRatio1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_Hi_LoCutoffRatio1_2.Location = New System.Drawing.Point(170, 390)
        Me.tbGARVIDEX6_Hi_LoCutoffRatio1_2.Name = "tbGARVIDEX6_Hi_LoCutoffRatio1_2"
        Me.tbGARVIDEX6_Hi_LoCutoffRatio1_2.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_Hi_LoCutoffRatio1_2.TabIndex = 67
        Me.tbGARVIDEX6_Hi_LoCutoffRatio1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1553
        '
        Me.Label1553.AutoSize = True
        Me.Label1553.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1553.Location = New System.Drawing.Point(99, 471)
        Me.Label1553.Name = "Label1553"
        Me.Label1553.Size = New System.Drawing.Size(72, 13)
        Me.Label1553.TabIndex = 66
        Me.Label1553.Text = "Min Freq 3_4:"
        '
        'Label1554
        '
        Me.Label1554.AutoSize = True
        Me.Label1554.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1554.Location = New System.Drawing.Point(99, 445)
        Me.Label1554.Name = "Label1554"
        Me.Label1554.Size = New System.Drawing.Size(72, 13)
        Me.Label1554.TabIndex = 65
        Me.Label1554.Text = "Min Freq 1_2:"
        '
        'Label1555
        '
        Me.Label1555.AutoSize = True
        Me.Label1555.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1555.Location = New System.Drawing.Point(53, 419)
        Me.Label1555.Name = "Label1555"
        Me.Label1555.Size = New System.Drawing.Size(118, 13)
        Me.Label1555.TabIndex = 64
        Me.Label1555.Text = "Hi_Lo Cutoff Ratio 3_4:"
        '
        'Label1556
        '
        Me.Label1556.AutoSize = True
        Me.Label1556.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1556.Location = New System.Drawing.Point(53, 393)
        Me.Label1556.Name = "Label1556"
        Me.Label1556.Size = New System.Drawing.Size(118, 13)
        Me.Label1556.TabIndex = 63
        Me.Label1556.Text = "Hi_Lo Cutoff Ratio 1_2:"
        '
        'Label1428
        '
        Me.Label1428.AutoSize = True
        Me.Label1428.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1428.Location = New System.Drawing.Point(264, 364)
        Me.Label1428.Name = "Label1428"
        Me.Label1428.Size = New System.Drawing.Size(146, 26)
        Me.Label1428.TabIndex = 62
        Me.Label1428.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz rises above this)"
        '
        'Label1429
        '
        Me.Label1429.AutoSize = True
        Me.Label1429.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1429.Location = New System.Drawing.Point(264, 338)
        Me.Label1429.Name = "Label1429"
        Me.Label1429.Size = New System.Drawing.Size(146, 26)
        Me.Label1429.TabIndex = 61
        Me.Label1429.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz rises above this)"
        '
        'Label1430
        '
        Me.Label1430.AutoSize = True
        Me.Label1430.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1430.Location = New System.Drawing.Point(264, 312)
        Me.Label1430.Name = "Label1430"
        Me.Label1430.Size = New System.Drawing.Size(146, 26)
        Me.Label1430.TabIndex = 60
        Me.Label1430.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz rises above this)"
        '
        'Label1431
        '
        Me.Label1431.AutoSize = True
        Me.Label1431.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1431.Location = New System.Drawing.Point(264, 286)
        Me.Label1431.Name = "Label1431"
        Me.Label1431.Size = New System.Drawing.Size(146, 26)
        Me.Label1431.TabIndex = 59
        Me.Label1431.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz rises above this)"
        '
        'Label1432
        '
        Me.Label1432.AutoSize = True
        Me.Label1432.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1432.Location = New System.Drawing.Point(264, 208)
        Me.Label1432.Name = "Label1432"
        Me.Label1432.Size = New System.Drawing.Size(142, 26)
        Me.Label1432.TabIndex = 58
        Me.Label1432.Text = "(If On, this will stop reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz falls below this)"
        '
        'Label1433
        '
        Me.Label1433.AutoSize = True
        Me.Label1433.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1433.Location = New System.Drawing.Point(264, 234)
        Me.Label1433.Name = "Label1433"
        Me.Label1433.Size = New System.Drawing.Size(142, 26)
        Me.Label1433.TabIndex = 57
        Me.Label1433.Text = "(If On, this will stop reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz falls below this)"
        '
        'Label1434
        '
        Me.Label1434.AutoSize = True
        Me.Label1434.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1434.Location = New System.Drawing.Point(264, 260)
        Me.Label1434.Name = "Label1434"
        Me.Label1434.Size = New System.Drawing.Size(142, 26)
        Me.Label1434.TabIndex = 56
        Me.Label1434.Text = "(If On, this will stop reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz falls below this)"
        '
        'Label1435
        '
        Me.Label1435.AutoSize = True
        Me.Label1435.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1435.Location = New System.Drawing.Point(264, 107)
        Me.Label1435.Name = "Label1435"
        Me.Label1435.Size = New System.Drawing.Size(184, 13)
        Me.Label1435.TabIndex = 55
        Me.Label1435.Text = "(Turns on LFEC if Hz rises above this)"
        '
        'Label1436
        '
        Me.Label1436.AutoSize = True
        Me.Label1436.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1436.Location = New System.Drawing.Point(264, 81)
        Me.Label1436.Name = "Label1436"
        Me.Label1436.Size = New System.Drawing.Size(179, 13)
        Me.Label1436.TabIndex = 54
        Me.Label1436.Text = "(Turns off LFEC if Hz falls below this)"
        '
        'Label1438
        '
        Me.Label1438.AutoSize = True
        Me.Label1438.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1438.Location = New System.Drawing.Point(264, 182)
        Me.Label1438.Name = "Label1438"
        Me.Label1438.Size = New System.Drawing.Size(142, 26)
        Me.Label1438.TabIndex = 46
        Me.Label1438.Text = "(If On, this will stop reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz falls below this)"
        '
        'Label1439
        '
        Me.Label1439.AutoSize = True
        Me.Label1439.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1439.Location = New System.Drawing.Point(264, 156)
        Me.Label1439.Name = "Label1439"
        Me.Label1439.Size = New System.Drawing.Size(196, 26)
        Me.Label1439.TabIndex = 45
        Me.Label1439.Text = "(Will disable LFEC if valve % is over this " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[combined with total Hz])"
        '
        'Label1440
        '
        Me.Label1440.AutoSize = True
        Me.Label1440.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1440.Location = New System.Drawing.Point(264, 130)
        Me.Label1440.Name = "Label1440"
        Me.Label1440.Size = New System.Drawing.Size(201, 26)
        Me.Label1440.TabIndex = 44
        Me.Label1440.Text = "(Will disable LFEC if total Hz exceeds this" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[combined with valve %])"
        '
        'Label1441
        '
        Me.Label1441.AutoSize = True
        Me.Label1441.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1441.Location = New System.Drawing.Point(264, 55)
        Me.Label1441.Name = "Label1441"
        Me.Label1441.Size = New System.Drawing.Size(184, 13)
        Me.Label1441.TabIndex = 41
        Me.Label1441.Text = "(Turns on LFEC if Hz rises above this)"
        '
        'Label1442
        '
        Me.Label1442.AutoSize = True
        Me.Label1442.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1442.Location = New System.Drawing.Point(264, 29)
        Me.Label1442.Name = "Label1442"
        Me.Label1442.Size = New System.Drawing.Size(179, 13)
        Me.Label1442.TabIndex = 40
        Me.Label1442.Text = "(Turns off LFEC if Hz falls below this)"
        '
        'tbGARVIDEX6_lfecOff2
        '
        Me.tbGARVIDEX6_lfecOff2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_lfecOff2.Location = New System.Drawing.Point(170, 208)
        Me.tbGARVIDEX6_lfecOff2.Name = "tbGARVIDEX6_lfecOff2"
        Me.tbGARVIDEX6_lfecOff2.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_lfecOff2.TabIndex = 53
        Me.tbGARVIDEX6_lfecOff2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_lfecOff1
        '
        Me.tbGARVIDEX6_lfecOff1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_lfecOff1.Location = New System.Drawing.Point(170, 182)
        Me.tbGARVIDEX6_lfecOff1.Name = "tbGARVIDEX6_lfecOff1"
        Me.tbGARVIDEX6_lfecOff1.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_lfecOff1.TabIndex = 52
        Me.tbGARVIDEX6_lfecOff1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow
        '
        Me.tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow.Location = New System.Drawing.Point(170, 156)
        Me.tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow.Name = "tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow"
        Me.tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow.TabIndex = 51
        Me.tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_HzToDisableLFEC1SideFlow
        '
        Me.tbGARVIDEX6_HzToDisableLFEC1SideFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_HzToDisableLFEC1SideFlow.Location = New System.Drawing.Point(170, 130)
        Me.tbGARVIDEX6_HzToDisableLFEC1SideFlow.Name = "tbGARVIDEX6_HzToDisableLFEC1SideFlow"
        Me.tbGARVIDEX6_HzToDisableLFEC1SideFlow.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_HzToDisableLFEC1SideFlow.TabIndex = 50
        Me.tbGARVIDEX6_HzToDisableLFEC1SideFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_LFECCutEnable_3_4
        '
        Me.tbGARVIDEX6_LFECCutEnable_3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_LFECCutEnable_3_4.Location = New System.Drawing.Point(170, 104)
        Me.tbGARVIDEX6_LFECCutEnable_3_4.Name = "tbGARVIDEX6_LFECCutEnable_3_4"
        Me.tbGARVIDEX6_LFECCutEnable_3_4.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_LFECCutEnable_3_4.TabIndex = 49
        Me.tbGARVIDEX6_LFECCutEnable_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_LFECCutDisable_3_4
        '
        Me.tbGARVIDEX6_LFECCutDisable_3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_LFECCutDisable_3_4.Location = New System.Drawing.Point(170, 78)
        Me.tbGARVIDEX6_LFECCutDisable_3_4.Name = "tbGARVIDEX6_LFECCutDisable_3_4"
        Me.tbGARVIDEX6_LFECCutDisable_3_4.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_LFECCutDisable_3_4.TabIndex = 48
        Me.tbGARVIDEX6_LFECCutDisable_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_LFECCutEnable_1_2
        '
        Me.tbGARVIDEX6_LFECCutEnable_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_LFECCutEnable_1_2.Location = New System.Drawing.Point(170, 52)
        Me.tbGARVIDEX6_LFECCutEnable_1_2.Name = "tbGARVIDEX6_LFECCutEnable_1_2"
        Me.tbGARVIDEX6_LFECCutEnable_1_2.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_LFECCutEnable_1_2.TabIndex = 47
        Me.tbGARVIDEX6_LFECCutEnable_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_LFECCutDisable_1_2
        '
        Me.tbGARVIDEX6_LFECCutDisable_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_LFECCutDisable_1_2.Location = New System.Drawing.Point(170, 26)
        Me.tbGARVIDEX6_LFECCutDisable_1_2.Name = "tbGARVIDEX6_LFECCutDisable_1_2"
        Me.tbGARVIDEX6_LFECCutDisable_1_2.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_LFECCutDisable_1_2.TabIndex = 46
        Me.tbGARVIDEX6_LFECCutDisable_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_lfecOn4
        '
        Me.tbGARVIDEX6_lfecOn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_lfecOn4.Location = New System.Drawing.Point(170, 364)
        Me.tbGARVIDEX6_lfecOn4.Name = "tbGARVIDEX6_lfecOn4"
        Me.tbGARVIDEX6_lfecOn4.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_lfecOn4.TabIndex = 59
        Me.tbGARVIDEX6_lfecOn4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_lfecOn3
        '
        Me.tbGARVIDEX6_lfecOn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_lfecOn3.Location = New System.Drawing.Point(170, 338)
        Me.tbGARVIDEX6_lfecOn3.Name = "tbGARVIDEX6_lfecOn3"
        Me.tbGARVIDEX6_lfecOn3.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_lfecOn3.TabIndex = 58
        Me.tbGARVIDEX6_lfecOn3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_lfecOn2
        '
        Me.tbGARVIDEX6_lfecOn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_lfecOn2.Location = New System.Drawing.Point(170, 312)
        Me.tbGARVIDEX6_lfecOn2.Name = "tbGARVIDEX6_lfecOn2"
        Me.tbGARVIDEX6_lfecOn2.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_lfecOn2.TabIndex = 57
        Me.tbGARVIDEX6_lfecOn2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_lfecOn1
        '
        Me.tbGARVIDEX6_lfecOn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_lfecOn1.Location = New System.Drawing.Point(170, 286)
        Me.tbGARVIDEX6_lfecOn1.Name = "tbGARVIDEX6_lfecOn1"
        Me.tbGARVIDEX6_lfecOn1.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_lfecOn1.TabIndex = 56
        Me.tbGARVIDEX6_lfecOn1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_lfecOff4
        '
        Me.tbGARVIDEX6_lfecOff4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_lfecOff4.Location = New System.Drawing.Point(170, 260)
        Me.tbGARVIDEX6_lfecOff4.Name = "tbGARVIDEX6_lfecOff4"
        Me.tbGARVIDEX6_lfecOff4.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_lfecOff4.TabIndex = 55
        Me.tbGARVIDEX6_lfecOff4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_lfecOff3
        '
        Me.tbGARVIDEX6_lfecOff3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_lfecOff3.Location = New System.Drawing.Point(170, 234)
        Me.tbGARVIDEX6_lfecOff3.Name = "tbGARVIDEX6_lfecOff3"
        Me.tbGARVIDEX6_lfecOff3.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_lfecOff3.TabIndex = 54
        Me.tbGARVIDEX6_lfecOff3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1443
        '
        Me.Label1443.AutoSize = True
        Me.Label1443.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1443.Location = New System.Drawing.Point(72, 367)
        Me.Label1443.Name = "Label1443"
        Me.Label1443.Size = New System.Drawing.Size(99, 13)
        Me.Label1443.TabIndex = 13
        Me.Label1443.Text = "Sensor 4 On Value:"
        '
        'Label1444
        '
        Me.Label1444.AutoSize = True
        Me.Label1444.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1444.Location = New System.Drawing.Point(72, 341)
        Me.Label1444.Name = "Label1444"
        Me.Label1444.Size = New System.Drawing.Size(99, 13)
        Me.Label1444.TabIndex = 12
        Me.Label1444.Text = "Sensor 3 On Value:"
        '
        'Label1445
        '
        Me.Label1445.AutoSize = True
        Me.Label1445.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1445.Location = New System.Drawing.Point(72, 315)
        Me.Label1445.Name = "Label1445"
        Me.Label1445.Size = New System.Drawing.Size(99, 13)
        Me.Label1445.TabIndex = 11
        Me.Label1445.Text = "Sensor 2 On Value:"
        '
        'Label1446
        '
        Me.Label1446.AutoSize = True
        Me.Label1446.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1446.Location = New System.Drawing.Point(72, 289)
        Me.Label1446.Name = "Label1446"
        Me.Label1446.Size = New System.Drawing.Size(99, 13)
        Me.Label1446.TabIndex = 10
        Me.Label1446.Text = "Sensor 1 On Value:"
        '
        'Label1447
        '
        Me.Label1447.AutoSize = True
        Me.Label1447.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1447.Location = New System.Drawing.Point(72, 263)
        Me.Label1447.Name = "Label1447"
        Me.Label1447.Size = New System.Drawing.Size(99, 13)
        Me.Label1447.TabIndex = 9
        Me.Label1447.Text = "Sensor 4 Off Value:"
        '
        'Label1448
        '
        Me.Label1448.AutoSize = True
        Me.Label1448.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1448.Location = New System.Drawing.Point(72, 237)
        Me.Label1448.Name = "Label1448"
        Me.Label1448.Size = New System.Drawing.Size(99, 13)
        Me.Label1448.TabIndex = 8
        Me.Label1448.Text = "Sensor 3 Off Value:"
        '
        'Label1449
        '
        Me.Label1449.AutoSize = True
        Me.Label1449.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1449.Location = New System.Drawing.Point(72, 211)
        Me.Label1449.Name = "Label1449"
        Me.Label1449.Size = New System.Drawing.Size(99, 13)
        Me.Label1449.TabIndex = 7
        Me.Label1449.Text = "Sensor 2 Off Value:"
        '
        'Label1450
        '
        Me.Label1450.AutoSize = True
        Me.Label1450.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1450.Location = New System.Drawing.Point(72, 185)
        Me.Label1450.Name = "Label1450"
        Me.Label1450.Size = New System.Drawing.Size(99, 13)
        Me.Label1450.TabIndex = 6
        Me.Label1450.Text = "Sensor 1 Off Value:"
        '
        'Label1451
        '
        Me.Label1451.AutoSize = True
        Me.Label1451.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1451.Location = New System.Drawing.Point(45, 133)
        Me.Label1451.Name = "Label1451"
        Me.Label1451.Size = New System.Drawing.Size(126, 13)
        Me.Label1451.TabIndex = 4
        Me.Label1451.Text = "Hz To Disable Side Flow:"
        '
        'Label1452
        '
        Me.Label1452.AutoSize = True
        Me.Label1452.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1452.Location = New System.Drawing.Point(6, 107)
        Me.Label1452.Name = "Label1452"
        Me.Label1452.Size = New System.Drawing.Size(165, 13)
        Me.Label1452.TabIndex = 3
        Me.Label1452.Text = "Channel 3/4 LFEC Cutoff Enable:"
        '
        'Label1453
        '
        Me.Label1453.AutoSize = True
        Me.Label1453.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1453.Location = New System.Drawing.Point(4, 81)
        Me.Label1453.Name = "Label1453"
        Me.Label1453.Size = New System.Drawing.Size(167, 13)
        Me.Label1453.TabIndex = 2
        Me.Label1453.Text = "Channel 3/4 LFEC Cutoff Disable:"
        '
        'Label1454
        '
        Me.Label1454.AutoSize = True
        Me.Label1454.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1454.Location = New System.Drawing.Point(3, 55)
        Me.Label1454.Name = "Label1454"
        Me.Label1454.Size = New System.Drawing.Size(168, 13)
        Me.Label1454.TabIndex = 1
        Me.Label1454.Text = "Channel 1/2 LFEC Cutoff Enable :"
        '
        'Label1455
        '
        Me.Label1455.AutoSize = True
        Me.Label1455.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1455.Location = New System.Drawing.Point(4, 29)
        Me.Label1455.Name = "Label1455"
        Me.Label1455.Size = New System.Drawing.Size(167, 13)
        Me.Label1455.TabIndex = 0
        Me.Label1455.Text = "Channel 1/2 LFEC Cutoff Disable:"
        '
        'Label1437
        '
        Me.Label1437.AutoSize = True
        Me.Label1437.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1437.Location = New System.Drawing.Point(20, 159)
        Me.Label1437.Name = "Label1437"
        Me.Label1437.Size = New System.Drawing.Size(151, 13)
        Me.Label1437.TabIndex = 5
        Me.Label1437.Text = "Valve % To Disable Side Flow:"
        '
        'tpGARVIDEX6_CFM
        '
        Me.tpGARVIDEX6_CFM.BackColor = System.Drawing.Color.Cornsilk
        Me.tpGARVIDEX6_CFM.Controls.Add(Me.tcGARVIDEX6_CFM)
        Me.tpGARVIDEX6_CFM.Location = New System.Drawing.Point(4, 49)
        Me.tpGARVIDEX6_CFM.Name = "tpGARVIDEX6_CFM"
        Me.tpGARVIDEX6_CFM.Padding = New System.Windows.Forms.Padding(3)
        Me.tpGARVIDEX6_CFM.Size = New System.Drawing.Size(509, 496)
        Me.tpGARVIDEX6_CFM.TabIndex = 9
        Me.tpGARVIDEX6_CFM.Text = "Airflow Calibration"
        '
        'tcGARVIDEX6_CFM
        '
        Me.tcGARVIDEX6_CFM.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.tcGARVIDEX6_CFM.Controls.Add(Me.tpGARVIDEX6_CFMCh1)
        Me.tcGARVIDEX6_CFM.Controls.Add(Me.tpGARVIDEX6_CFMCh2)
        Me.tcGARVIDEX6_CFM.Location = New System.Drawing.Point(0, 0)
        Me.tcGARVIDEX6_CFM.Name = "tcGARVIDEX6_CFM"
        Me.tcGARVIDEX6_CFM.SelectedIndex = 0
        Me.tcGARVIDEX6_CFM.Size = New System.Drawing.Size(509, 648)
        Me.tcGARVIDEX6_CFM.TabIndex = 0
        '
        'tpGARVIDEX6_CFMCh1
        '
        Me.tpGARVIDEX6_CFMCh1.BackColor = System.Drawing.Color.Cornsilk
        Me.tpGARVIDEX6_CFMCh1.Controls.Add(Me.Label1468)
        Me.tpGARVIDEX6_CFMCh1.Controls.Add(Me.tbGARVIDEX6_maxCfm1_2)
        Me.tpGARVIDEX6_CFMCh1.Controls.Add(Me.Label1469)
        Me.tpGARVIDEX6_CFMCh1.Controls.Add(Me.Label1470)
        Me.tpGARVIDEX6_CFMCh1.Controls.Add(Me.tbGARVIDEX6_CfmCal0Ch1_2HighCfm)
        Me.tpGARVIDEX6_CFMCh1.Controls.Add(Me.Label1471)
        Me.tpGARVIDEX6_CFMCh1.Controls.Add(Me.Label1472)
        Me.tpGARVIDEX6_CFMCh1.Controls.Add(Me.tbGARVIDEX6_CfmCal0Ch1_2HighHz)
        Me.tpGARVIDEX6_CFMCh1.Controls.Add(Me.Label1473)
        Me.tpGARVIDEX6_CFMCh1.Controls.Add(Me.Label1474)
        Me.tpGARVIDEX6_CFMCh1.Controls.Add(Me.tbGARVIDEX6_CfmCal0Ch1_2LowCfm)
        Me.tpGARVIDEX6_CFMCh1.Controls.Add(Me.Label1475)
        Me.tpGARVIDEX6_CFMCh1.Controls.Add(Me.Label1476)
        Me.tpGARVIDEX6_CFMCh1.Controls.Add(Me.tbGARVIDEX6_CfmCal0Ch1_2LowHz)
        Me.tpGARVIDEX6_CFMCh1.Controls.Add(Me.Label1477)
        Me.tpGARVIDEX6_CFMCh1.Controls.Add(Me.Label1478)
        Me.tpGARVIDEX6_CFMCh1.Controls.Add(Me.tbGARVIDEX6_adjCfm0)
        Me.tpGARVIDEX6_CFMCh1.Controls.Add(Me.Label1481)
        Me.tpGARVIDEX6_CFMCh1.Controls.Add(Me.Label1483)
        Me.tpGARVIDEX6_CFMCh1.Controls.Add(Me.tbGARVIDEX6_CfmCal0)
        Me.tpGARVIDEX6_CFMCh1.Controls.Add(Me.Label1485)
        Me.tpGARVIDEX6_CFMCh1.Location = New System.Drawing.Point(4, 25)
        Me.tpGARVIDEX6_CFMCh1.Name = "tpGARVIDEX6_CFMCh1"
        Me.tpGARVIDEX6_CFMCh1.Padding = New System.Windows.Forms.Padding(3)
        Me.tpGARVIDEX6_CFMCh1.Size = New System.Drawing.Size(501, 619)
        Me.tpGARVIDEX6_CFMCh1.TabIndex = 0
        Me.tpGARVIDEX6_CFMCh1.Text = "Airflow Calibration Channel 1"
        Me.tpGARVIDEX6_CFMCh1.ToolTipText = "Sensors 1 and 2"
        '
        'Label1468
        '
        Me.Label1468.AutoSize = True
        Me.Label1468.Location = New System.Drawing.Point(104, 175)
        Me.Label1468.Name = "Label1468"
        Me.Label1468.Size = New System.Drawing.Size(55, 13)
        Me.Label1468.TabIndex = 29
        Me.Label1468.Text = "Max CFM:"
        '
        'tbGARVIDEX6_maxCfm1_2
        '
        Me.tbGARVIDEX6_maxCfm1_2.Location = New System.Drawing.Point(165, 172)
        Me.tbGARVIDEX6_maxCfm1_2.Name = "tbGARVIDEX6_maxCfm1_2"
        Me.tbGARVIDEX6_maxCfm1_2.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_maxCfm1_2.TabIndex = 23
        Me.tbGARVIDEX6_maxCfm1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1469
        '
        Me.Label1469.AutoSize = True
        Me.Label1469.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1469.Location = New System.Drawing.Point(271, 175)
        Me.Label1469.Name = "Label1469"
        Me.Label1469.Size = New System.Drawing.Size(133, 13)
        Me.Label1469.TabIndex = 27
        Me.Label1469.Text = "(Channel 1 Maximum CFM)"
        '
        'Label1470
        '
        Me.Label1470.AutoSize = True
        Me.Label1470.Location = New System.Drawing.Point(102, 149)
        Me.Label1470.Name = "Label1470"
        Me.Label1470.Size = New System.Drawing.Size(57, 13)
        Me.Label1470.TabIndex = 26
        Me.Label1470.Text = "High CFM:"
        '
        'tbGARVIDEX6_CfmCal0Ch1_2HighCfm
        '
        Me.tbGARVIDEX6_CfmCal0Ch1_2HighCfm.Location = New System.Drawing.Point(165, 146)
        Me.tbGARVIDEX6_CfmCal0Ch1_2HighCfm.Name = "tbGARVIDEX6_CfmCal0Ch1_2HighCfm"
        Me.tbGARVIDEX6_CfmCal0Ch1_2HighCfm.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_CfmCal0Ch1_2HighCfm.TabIndex = 22
        Me.tbGARVIDEX6_CfmCal0Ch1_2HighCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1471
        '
        Me.Label1471.AutoSize = True
        Me.Label1471.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1471.Location = New System.Drawing.Point(271, 149)
        Me.Label1471.Name = "Label1471"
        Me.Label1471.Size = New System.Drawing.Size(109, 13)
        Me.Label1471.TabIndex = 24
        Me.Label1471.Text = "(Channel 1 high CFM)"
        '
        'Label1472
        '
        Me.Label1472.AutoSize = True
        Me.Label1472.Location = New System.Drawing.Point(111, 123)
        Me.Label1472.Name = "Label1472"
        Me.Label1472.Size = New System.Drawing.Size(48, 13)
        Me.Label1472.TabIndex = 23
        Me.Label1472.Text = "High Hz:"
        '
        'tbGARVIDEX6_CfmCal0Ch1_2HighHz
        '
        Me.tbGARVIDEX6_CfmCal0Ch1_2HighHz.Location = New System.Drawing.Point(165, 120)
        Me.tbGARVIDEX6_CfmCal0Ch1_2HighHz.Name = "tbGARVIDEX6_CfmCal0Ch1_2HighHz"
        Me.tbGARVIDEX6_CfmCal0Ch1_2HighHz.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_CfmCal0Ch1_2HighHz.TabIndex = 21
        Me.tbGARVIDEX6_CfmCal0Ch1_2HighHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1473
        '
        Me.Label1473.AutoSize = True
        Me.Label1473.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1473.Location = New System.Drawing.Point(271, 123)
        Me.Label1473.Name = "Label1473"
        Me.Label1473.Size = New System.Drawing.Size(100, 13)
        Me.Label1473.TabIndex = 21
        Me.Label1473.Text = "(Channel 1 high Hz)"
        '
        'Label1474
        '
        Me.Label1474.AutoSize = True
        Me.Label1474.Location = New System.Drawing.Point(104, 97)
        Me.Label1474.Name = "Label1474"
        Me.Label1474.Size = New System.Drawing.Size(55, 13)
        Me.Label1474.TabIndex = 20
        Me.Label1474.Text = "Low CFM:"
        '
        'tbGARVIDEX6_CfmCal0Ch1_2LowCfm
        '
        Me.tbGARVIDEX6_CfmCal0Ch1_2LowCfm.Location = New System.Drawing.Point(165, 94)
        Me.tbGARVIDEX6_CfmCal0Ch1_2LowCfm.Name = "tbGARVIDEX6_CfmCal0Ch1_2LowCfm"
        Me.tbGARVIDEX6_CfmCal0Ch1_2LowCfm.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_CfmCal0Ch1_2LowCfm.TabIndex = 20
        Me.tbGARVIDEX6_CfmCal0Ch1_2LowCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1475
        '
        Me.Label1475.AutoSize = True
        Me.Label1475.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1475.Location = New System.Drawing.Point(273, 97)
        Me.Label1475.Name = "Label1475"
        Me.Label1475.Size = New System.Drawing.Size(105, 13)
        Me.Label1475.TabIndex = 18
        Me.Label1475.Text = "(Channel 1 low CFM)"
        '
        'Label1476
        '
        Me.Label1476.AutoSize = True
        Me.Label1476.Location = New System.Drawing.Point(113, 71)
        Me.Label1476.Name = "Label1476"
        Me.Label1476.Size = New System.Drawing.Size(46, 13)
        Me.Label1476.TabIndex = 17
        Me.Label1476.Text = "Low Hz:"
        '
        'tbGARVIDEX6_CfmCal0Ch1_2LowHz
        '
        Me.tbGARVIDEX6_CfmCal0Ch1_2LowHz.Location = New System.Drawing.Point(165, 68)
        Me.tbGARVIDEX6_CfmCal0Ch1_2LowHz.Name = "tbGARVIDEX6_CfmCal0Ch1_2LowHz"
        Me.tbGARVIDEX6_CfmCal0Ch1_2LowHz.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_CfmCal0Ch1_2LowHz.TabIndex = 19
        Me.tbGARVIDEX6_CfmCal0Ch1_2LowHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1477
        '
        Me.Label1477.AutoSize = True
        Me.Label1477.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1477.Location = New System.Drawing.Point(271, 71)
        Me.Label1477.Name = "Label1477"
        Me.Label1477.Size = New System.Drawing.Size(96, 13)
        Me.Label1477.TabIndex = 15
        Me.Label1477.Text = "(Channel 1 low Hz)"
        '
        'Label1478
        '
        Me.Label1478.AutoSize = True
        Me.Label1478.Location = New System.Drawing.Point(106, 45)
        Me.Label1478.Name = "Label1478"
        Me.Label1478.Size = New System.Drawing.Size(53, 13)
        Me.Label1478.TabIndex = 14
        Me.Label1478.Text = "CFMCal0:"
        '
        'tbGARVIDEX6_adjCfm0
        '
        Me.tbGARVIDEX6_adjCfm0.Location = New System.Drawing.Point(165, 16)
        Me.tbGARVIDEX6_adjCfm0.Name = "tbGARVIDEX6_adjCfm0"
        Me.tbGARVIDEX6_adjCfm0.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_adjCfm0.TabIndex = 17
        Me.tbGARVIDEX6_adjCfm0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1481
        '
        Me.Label1481.AutoSize = True
        Me.Label1481.Location = New System.Drawing.Point(72, 19)
        Me.Label1481.Name = "Label1481"
        Me.Label1481.Size = New System.Drawing.Size(87, 13)
        Me.Label1481.TabIndex = 0
        Me.Label1481.Text = "CFM Adjustment:"
        '
        'Label1483
        '
        Me.Label1483.AutoSize = True
        Me.Label1483.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1483.Location = New System.Drawing.Point(271, 19)
        Me.Label1483.Name = "Label1483"
        Me.Label1483.Size = New System.Drawing.Size(119, 13)
        Me.Label1483.TabIndex = 5
        Me.Label1483.Text = "(CFM Adjustment value)"
        '
        'tbGARVIDEX6_CfmCal0
        '
        Me.tbGARVIDEX6_CfmCal0.Location = New System.Drawing.Point(165, 42)
        Me.tbGARVIDEX6_CfmCal0.Name = "tbGARVIDEX6_CfmCal0"
        Me.tbGARVIDEX6_CfmCal0.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_CfmCal0.TabIndex = 18
        Me.tbGARVIDEX6_CfmCal0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1485
        '
        Me.Label1485.AutoSize = True
        Me.Label1485.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1485.Location = New System.Drawing.Point(271, 45)
        Me.Label1485.Name = "Label1485"
        Me.Label1485.Size = New System.Drawing.Size(96, 13)
        Me.Label1485.TabIndex = 8
        Me.Label1485.Text = "(CFM Calibration 0)"
        '
        'tpGARVIDEX6_CFMCh2
        '
        Me.tpGARVIDEX6_CFMCh2.BackColor = System.Drawing.Color.Cornsilk
        Me.tpGARVIDEX6_CFMCh2.Controls.Add(Me.Label1486)
        Me.tpGARVIDEX6_CFMCh2.Controls.Add(Me.Label1487)
        Me.tpGARVIDEX6_CFMCh2.Controls.Add(Me.Label1488)
        Me.tpGARVIDEX6_CFMCh2.Controls.Add(Me.Label1489)
        Me.tpGARVIDEX6_CFMCh2.Controls.Add(Me.Label1490)
        Me.tpGARVIDEX6_CFMCh2.Controls.Add(Me.Label1492)
        Me.tpGARVIDEX6_CFMCh2.Controls.Add(Me.Label1494)
        Me.tpGARVIDEX6_CFMCh2.Controls.Add(Me.Label1495)
        Me.tpGARVIDEX6_CFMCh2.Controls.Add(Me.tbGARVIDEX6_maxCfm3_4)
        Me.tpGARVIDEX6_CFMCh2.Controls.Add(Me.Label1496)
        Me.tpGARVIDEX6_CFMCh2.Controls.Add(Me.tbGARVIDEX6_CfmCal1Ch3_4HighCfm)
        Me.tpGARVIDEX6_CFMCh2.Controls.Add(Me.Label1497)
        Me.tpGARVIDEX6_CFMCh2.Controls.Add(Me.tbGARVIDEX6_CfmCal1Ch3_4HighHz)
        Me.tpGARVIDEX6_CFMCh2.Controls.Add(Me.Label1498)
        Me.tpGARVIDEX6_CFMCh2.Controls.Add(Me.tbGARVIDEX6_CfmCal1Ch3_4LowCfm)
        Me.tpGARVIDEX6_CFMCh2.Controls.Add(Me.Label1499)
        Me.tpGARVIDEX6_CFMCh2.Controls.Add(Me.tbGARVIDEX6_CfmCal1Ch3_4LowHz)
        Me.tpGARVIDEX6_CFMCh2.Controls.Add(Me.Label1500)
        Me.tpGARVIDEX6_CFMCh2.Controls.Add(Me.tbGARVIDEX6_adjCfm1)
        Me.tpGARVIDEX6_CFMCh2.Controls.Add(Me.Label1502)
        Me.tpGARVIDEX6_CFMCh2.Controls.Add(Me.tbGARVIDEX6_CfmCal1)
        Me.tpGARVIDEX6_CFMCh2.Location = New System.Drawing.Point(4, 25)
        Me.tpGARVIDEX6_CFMCh2.Name = "tpGARVIDEX6_CFMCh2"
        Me.tpGARVIDEX6_CFMCh2.Padding = New System.Windows.Forms.Padding(3)
        Me.tpGARVIDEX6_CFMCh2.Size = New System.Drawing.Size(501, 619)
        Me.tpGARVIDEX6_CFMCh2.TabIndex = 1
        Me.tpGARVIDEX6_CFMCh2.Text = "Airflow Calibration Channel 2"
        Me.tpGARVIDEX6_CFMCh2.ToolTipText = "Sensors 3 and 4"
        '
        'Label1486
        '
        Me.Label1486.AutoSize = True
        Me.Label1486.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1486.Location = New System.Drawing.Point(271, 175)
        Me.Label1486.Name = "Label1486"
        Me.Label1486.Size = New System.Drawing.Size(133, 13)
        Me.Label1486.TabIndex = 62
        Me.Label1486.Text = "(Channel 2 Maximum CFM)"
        '
        'Label1487
        '
        Me.Label1487.AutoSize = True
        Me.Label1487.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1487.Location = New System.Drawing.Point(271, 149)
        Me.Label1487.Name = "Label1487"
        Me.Label1487.Size = New System.Drawing.Size(109, 13)
        Me.Label1487.TabIndex = 61
        Me.Label1487.Text = "(Channel 2 high CFM)"
        '
        'Label1488
        '
        Me.Label1488.AutoSize = True
        Me.Label1488.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1488.Location = New System.Drawing.Point(271, 123)
        Me.Label1488.Name = "Label1488"
        Me.Label1488.Size = New System.Drawing.Size(100, 13)
        Me.Label1488.TabIndex = 60
        Me.Label1488.Text = "(Channel 2 high Hz)"
        '
        'Label1489
        '
        Me.Label1489.AutoSize = True
        Me.Label1489.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1489.Location = New System.Drawing.Point(273, 97)
        Me.Label1489.Name = "Label1489"
        Me.Label1489.Size = New System.Drawing.Size(105, 13)
        Me.Label1489.TabIndex = 59
        Me.Label1489.Text = "(Channel 2 low CFM)"
        '
        'Label1490
        '
        Me.Label1490.AutoSize = True
        Me.Label1490.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1490.Location = New System.Drawing.Point(271, 71)
        Me.Label1490.Name = "Label1490"
        Me.Label1490.Size = New System.Drawing.Size(96, 13)
        Me.Label1490.TabIndex = 58
        Me.Label1490.Text = "(Channel 2 low Hz)"
        '
        'Label1492
        '
        Me.Label1492.AutoSize = True
        Me.Label1492.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1492.Location = New System.Drawing.Point(271, 19)
        Me.Label1492.Name = "Label1492"
        Me.Label1492.Size = New System.Drawing.Size(119, 13)
        Me.Label1492.TabIndex = 55
        Me.Label1492.Text = "(CFM Adjustment value)"
        '
        'Label1494
        '
        Me.Label1494.AutoSize = True
        Me.Label1494.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1494.Location = New System.Drawing.Point(271, 45)
        Me.Label1494.Name = "Label1494"
        Me.Label1494.Size = New System.Drawing.Size(96, 13)
        Me.Label1494.TabIndex = 57
        Me.Label1494.Text = "(CFM Calibration 1)"
        '
        'Label1495
        '
        Me.Label1495.AutoSize = True
        Me.Label1495.Location = New System.Drawing.Point(104, 175)
        Me.Label1495.Name = "Label1495"
        Me.Label1495.Size = New System.Drawing.Size(55, 13)
        Me.Label1495.TabIndex = 53
        Me.Label1495.Text = "Max CFM:"
        '
        'tbGARVIDEX6_maxCfm3_4
        '
        Me.tbGARVIDEX6_maxCfm3_4.Location = New System.Drawing.Point(165, 172)
        Me.tbGARVIDEX6_maxCfm3_4.Name = "tbGARVIDEX6_maxCfm3_4"
        Me.tbGARVIDEX6_maxCfm3_4.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_maxCfm3_4.TabIndex = 52
        Me.tbGARVIDEX6_maxCfm3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1496
        '
        Me.Label1496.AutoSize = True
        Me.Label1496.Location = New System.Drawing.Point(102, 149)
        Me.Label1496.Name = "Label1496"
        Me.Label1496.Size = New System.Drawing.Size(57, 13)
        Me.Label1496.TabIndex = 50
        Me.Label1496.Text = "High CFM:"
        '
        'tbGARVIDEX6_CfmCal1Ch3_4HighCfm
        '
        Me.tbGARVIDEX6_CfmCal1Ch3_4HighCfm.Location = New System.Drawing.Point(165, 146)
        Me.tbGARVIDEX6_CfmCal1Ch3_4HighCfm.Name = "tbGARVIDEX6_CfmCal1Ch3_4HighCfm"
        Me.tbGARVIDEX6_CfmCal1Ch3_4HighCfm.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_CfmCal1Ch3_4HighCfm.TabIndex = 49
        Me.tbGARVIDEX6_CfmCal1Ch3_4HighCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1497
        '
        Me.Label1497.AutoSize = True
        Me.Label1497.Location = New System.Drawing.Point(111, 123)
        Me.Label1497.Name = "Label1497"
        Me.Label1497.Size = New System.Drawing.Size(48, 13)
        Me.Label1497.TabIndex = 47
        Me.Label1497.Text = "High Hz:"
        '
        'tbGARVIDEX6_CfmCal1Ch3_4HighHz
        '
        Me.tbGARVIDEX6_CfmCal1Ch3_4HighHz.Location = New System.Drawing.Point(165, 120)
        Me.tbGARVIDEX6_CfmCal1Ch3_4HighHz.Name = "tbGARVIDEX6_CfmCal1Ch3_4HighHz"
        Me.tbGARVIDEX6_CfmCal1Ch3_4HighHz.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_CfmCal1Ch3_4HighHz.TabIndex = 46
        Me.tbGARVIDEX6_CfmCal1Ch3_4HighHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1498
        '
        Me.Label1498.AutoSize = True
        Me.Label1498.Location = New System.Drawing.Point(104, 97)
        Me.Label1498.Name = "Label1498"
        Me.Label1498.Size = New System.Drawing.Size(55, 13)
        Me.Label1498.TabIndex = 44
        Me.Label1498.Text = "Low CFM:"
        '
        'tbGARVIDEX6_CfmCal1Ch3_4LowCfm
        '
        Me.tbGARVIDEX6_CfmCal1Ch3_4LowCfm.Location = New System.Drawing.Point(165, 94)
        Me.tbGARVIDEX6_CfmCal1Ch3_4LowCfm.Name = "tbGARVIDEX6_CfmCal1Ch3_4LowCfm"
        Me.tbGARVIDEX6_CfmCal1Ch3_4LowCfm.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_CfmCal1Ch3_4LowCfm.TabIndex = 43
        Me.tbGARVIDEX6_CfmCal1Ch3_4LowCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1499
        '
        Me.Label1499.AutoSize = True
        Me.Label1499.Location = New System.Drawing.Point(113, 71)
        Me.Label1499.Name = "Label1499"
        Me.Label1499.Size = New System.Drawing.Size(46, 13)
        Me.Label1499.TabIndex = 41
        Me.Label1499.Text = "Low Hz:"
        '
        'tbGARVIDEX6_CfmCal1Ch3_4LowHz
        '
        Me.tbGARVIDEX6_CfmCal1Ch3_4LowHz.Location = New System.Drawing.Point(165, 68)
        Me.tbGARVIDEX6_CfmCal1Ch3_4LowHz.Name = "tbGARVIDEX6_CfmCal1Ch3_4LowHz"
        Me.tbGARVIDEX6_CfmCal1Ch3_4LowHz.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_CfmCal1Ch3_4LowHz.TabIndex = 40
        Me.tbGARVIDEX6_CfmCal1Ch3_4LowHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1500
        '
        Me.Label1500.AutoSize = True
        Me.Label1500.Location = New System.Drawing.Point(106, 45)
        Me.Label1500.Name = "Label1500"
        Me.Label1500.Size = New System.Drawing.Size(53, 13)
        Me.Label1500.TabIndex = 38
        Me.Label1500.Text = "CFMCal1:"
        '
        'tbGARVIDEX6_adjCfm1
        '
        Me.tbGARVIDEX6_adjCfm1.Location = New System.Drawing.Point(165, 16)
        Me.tbGARVIDEX6_adjCfm1.Name = "tbGARVIDEX6_adjCfm1"
        Me.tbGARVIDEX6_adjCfm1.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_adjCfm1.TabIndex = 35
        Me.tbGARVIDEX6_adjCfm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1502
        '
        Me.Label1502.AutoSize = True
        Me.Label1502.Location = New System.Drawing.Point(72, 19)
        Me.Label1502.Name = "Label1502"
        Me.Label1502.Size = New System.Drawing.Size(87, 13)
        Me.Label1502.TabIndex = 28
        Me.Label1502.Text = "CFM Adjustment:"
        '
        'tbGARVIDEX6_CfmCal1
        '
        Me.tbGARVIDEX6_CfmCal1.Location = New System.Drawing.Point(165, 42)
        Me.tbGARVIDEX6_CfmCal1.Name = "tbGARVIDEX6_CfmCal1"
        Me.tbGARVIDEX6_CfmCal1.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_CfmCal1.TabIndex = 37
        Me.tbGARVIDEX6_CfmCal1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tpGARVIDEX6_Flow
        '
        Me.tpGARVIDEX6_Flow.AutoScroll = True
        Me.tpGARVIDEX6_Flow.AutoScrollMargin = New System.Drawing.Size(0, 20)
        Me.tpGARVIDEX6_Flow.BackColor = System.Drawing.Color.Cornsilk
        Me.tpGARVIDEX6_Flow.Controls.Add(Me.Label1508)
        Me.tpGARVIDEX6_Flow.Controls.Add(Me.Label1510)
        Me.tpGARVIDEX6_Flow.Controls.Add(Me.tbGARVIDEX6_flUnitsDisplay)
        Me.tpGARVIDEX6_Flow.Controls.Add(Me.tbGARVIDEX6_flUnitsBacnet)
        Me.tpGARVIDEX6_Flow.Controls.Add(Me.Label1531)
        Me.tpGARVIDEX6_Flow.Controls.Add(Me.Label1533)
        Me.tpGARVIDEX6_Flow.Location = New System.Drawing.Point(4, 49)
        Me.tpGARVIDEX6_Flow.Name = "tpGARVIDEX6_Flow"
        Me.tpGARVIDEX6_Flow.Padding = New System.Windows.Forms.Padding(3)
        Me.tpGARVIDEX6_Flow.Size = New System.Drawing.Size(509, 496)
        Me.tpGARVIDEX6_Flow.TabIndex = 10
        Me.tpGARVIDEX6_Flow.Text = "Units"
        Me.tpGARVIDEX6_Flow.ToolTipText = "Flow Relevant Settings"
        '
        'Label1508
        '
        Me.Label1508.AutoSize = True
        Me.Label1508.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1508.Location = New System.Drawing.Point(296, 44)
        Me.Label1508.Name = "Label1508"
        Me.Label1508.Size = New System.Drawing.Size(132, 13)
        Me.Label1508.TabIndex = 112
        Me.Label1508.Text = "(Units for attached display)"
        '
        'Label1510
        '
        Me.Label1510.AutoSize = True
        Me.Label1510.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1510.Location = New System.Drawing.Point(296, 18)
        Me.Label1510.Name = "Label1510"
        Me.Label1510.Size = New System.Drawing.Size(91, 13)
        Me.Label1510.TabIndex = 111
        Me.Label1510.Text = "(Units for BACnet)"
        '
        'tbGARVIDEX6_flUnitsDisplay
        '
        Me.tbGARVIDEX6_flUnitsDisplay.Location = New System.Drawing.Point(190, 41)
        Me.tbGARVIDEX6_flUnitsDisplay.Name = "tbGARVIDEX6_flUnitsDisplay"
        Me.tbGARVIDEX6_flUnitsDisplay.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_flUnitsDisplay.TabIndex = 110
        Me.tbGARVIDEX6_flUnitsDisplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_flUnitsBacnet
        '
        Me.tbGARVIDEX6_flUnitsBacnet.Location = New System.Drawing.Point(190, 15)
        Me.tbGARVIDEX6_flUnitsBacnet.Name = "tbGARVIDEX6_flUnitsBacnet"
        Me.tbGARVIDEX6_flUnitsBacnet.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_flUnitsBacnet.TabIndex = 109
        Me.tbGARVIDEX6_flUnitsBacnet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1531
        '
        Me.Label1531.AutoSize = True
        Me.Label1531.Location = New System.Drawing.Point(111, 18)
        Me.Label1531.Name = "Label1531"
        Me.Label1531.Size = New System.Drawing.Size(73, 13)
        Me.Label1531.TabIndex = 107
        Me.Label1531.Text = "BACnet Units:"
        '
        'Label1533
        '
        Me.Label1533.AutoSize = True
        Me.Label1533.Location = New System.Drawing.Point(113, 44)
        Me.Label1533.Name = "Label1533"
        Me.Label1533.Size = New System.Drawing.Size(71, 13)
        Me.Label1533.TabIndex = 108
        Me.Label1533.Text = "Display Units:"
        '
        'tpGARVIDEX6_BACnet
        '
        Me.tpGARVIDEX6_BACnet.BackColor = System.Drawing.Color.Cornsilk
        Me.tpGARVIDEX6_BACnet.Controls.Add(Me.tbGARVIDEX6_BACnetDeviceObjectDescription)
        Me.tpGARVIDEX6_BACnet.Controls.Add(Me.tbGARVIDEX6_BACnetDeviceObjectName)
        Me.tpGARVIDEX6_BACnet.Controls.Add(Me.tbGARVIDEX6_BACnetSpeed)
        Me.tpGARVIDEX6_BACnet.Controls.Add(Me.Label1566)
        Me.tpGARVIDEX6_BACnet.Controls.Add(Me.Label1567)
        Me.tpGARVIDEX6_BACnet.Controls.Add(Me.Label1568)
        Me.tpGARVIDEX6_BACnet.Controls.Add(Me.Label1575)
        Me.tpGARVIDEX6_BACnet.Controls.Add(Me.Label1576)
        Me.tpGARVIDEX6_BACnet.Controls.Add(Me.Label1577)
        Me.tpGARVIDEX6_BACnet.Location = New System.Drawing.Point(4, 49)
        Me.tpGARVIDEX6_BACnet.Name = "tpGARVIDEX6_BACnet"
        Me.tpGARVIDEX6_BACnet.Padding = New System.Windows.Forms.Padding(3)
        Me.tpGARVIDEX6_BACnet.Size = New System.Drawing.Size(509, 496)
        Me.tpGARVIDEX6_BACnet.TabIndex = 11
        Me.tpGARVIDEX6_BACnet.Text = "BACnet"
        Me.tpGARVIDEX6_BACnet.ToolTipText = "BACnet Relevant Settings"
        '
        'tbGARVIDEX6_BACnetDeviceObjectDescription
        '
        Me.tbGARVIDEX6_BACnetDeviceObjectDescription.Location = New System.Drawing.Point(169, 93)
        Me.tbGARVIDEX6_BACnetDeviceObjectDescription.Name = "tbGARVIDEX6_BACnetDeviceObjectDescription"
        Me.tbGARVIDEX6_BACnetDeviceObjectDescription.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_BACnetDeviceObjectDescription.TabIndex = 14
        Me.tbGARVIDEX6_BACnetDeviceObjectDescription.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_BACnetDeviceObjectName
        '
        Me.tbGARVIDEX6_BACnetDeviceObjectName.Location = New System.Drawing.Point(169, 67)
        Me.tbGARVIDEX6_BACnetDeviceObjectName.Name = "tbGARVIDEX6_BACnetDeviceObjectName"
        Me.tbGARVIDEX6_BACnetDeviceObjectName.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_BACnetDeviceObjectName.TabIndex = 13
        Me.tbGARVIDEX6_BACnetDeviceObjectName.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_BACnetSpeed
        '
        Me.tbGARVIDEX6_BACnetSpeed.Location = New System.Drawing.Point(169, 41)
        Me.tbGARVIDEX6_BACnetSpeed.Name = "tbGARVIDEX6_BACnetSpeed"
        Me.tbGARVIDEX6_BACnetSpeed.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_BACnetSpeed.TabIndex = 12
        Me.tbGARVIDEX6_BACnetSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1566
        '
        Me.Label1566.AutoSize = True
        Me.Label1566.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1566.Location = New System.Drawing.Point(275, 96)
        Me.Label1566.Name = "Label1566"
        Me.Label1566.Size = New System.Drawing.Size(142, 13)
        Me.Label1566.TabIndex = 11
        Me.Label1566.Text = "(BACnet Device Description)"
        '
        'Label1567
        '
        Me.Label1567.AutoSize = True
        Me.Label1567.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1567.Location = New System.Drawing.Point(275, 70)
        Me.Label1567.Name = "Label1567"
        Me.Label1567.Size = New System.Drawing.Size(115, 13)
        Me.Label1567.TabIndex = 10
        Me.Label1567.Text = "(BACnet Device name)"
        '
        'Label1568
        '
        Me.Label1568.AutoSize = True
        Me.Label1568.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1568.Location = New System.Drawing.Point(275, 44)
        Me.Label1568.Name = "Label1568"
        Me.Label1568.Size = New System.Drawing.Size(103, 13)
        Me.Label1568.TabIndex = 9
        Me.Label1568.Text = "(BACnet Baud Rate)"
        '
        'Label1575
        '
        Me.Label1575.AutoSize = True
        Me.Label1575.Location = New System.Drawing.Point(41, 96)
        Me.Label1575.Name = "Label1575"
        Me.Label1575.Size = New System.Drawing.Size(122, 13)
        Me.Label1575.TabIndex = 2
        Me.Label1575.Text = "Device Obj. Description:"
        '
        'Label1576
        '
        Me.Label1576.AutoSize = True
        Me.Label1576.Location = New System.Drawing.Point(54, 70)
        Me.Label1576.Name = "Label1576"
        Me.Label1576.Size = New System.Drawing.Size(109, 13)
        Me.Label1576.TabIndex = 1
        Me.Label1576.Text = "Device Object Name:"
        '
        'Label1577
        '
        Me.Label1577.AutoSize = True
        Me.Label1577.Location = New System.Drawing.Point(122, 44)
        Me.Label1577.Name = "Label1577"
        Me.Label1577.Size = New System.Drawing.Size(41, 13)
        Me.Label1577.TabIndex = 0
        Me.Label1577.Text = "Speed:"
        '
        'tpGARVIDEX6_ControlSettings
        '
        Me.tpGARVIDEX6_ControlSettings.BackColor = System.Drawing.Color.Cornsilk
        Me.tpGARVIDEX6_ControlSettings.Controls.Add(Me.Label1504)
        Me.tpGARVIDEX6_ControlSettings.Controls.Add(Me.Label1505)
        Me.tpGARVIDEX6_ControlSettings.Controls.Add(Me.tbGARVIDEX6_FtunefAtFilterMax)
        Me.tpGARVIDEX6_ControlSettings.Controls.Add(Me.tbGARVIDEX6_FtuneFilterMax)
        Me.tpGARVIDEX6_ControlSettings.Controls.Add(Me.Label1523)
        Me.tpGARVIDEX6_ControlSettings.Controls.Add(Me.Label1524)
        Me.tpGARVIDEX6_ControlSettings.Controls.Add(Me.Label1530)
        Me.tpGARVIDEX6_ControlSettings.Controls.Add(Me.tbGARVIDEX6_Ao1Filter)
        Me.tpGARVIDEX6_ControlSettings.Controls.Add(Me.tbGARVIDEX6_CfmFilter)
        Me.tpGARVIDEX6_ControlSettings.Controls.Add(Me.Label1535)
        Me.tpGARVIDEX6_ControlSettings.Controls.Add(Me.Label1536)
        Me.tpGARVIDEX6_ControlSettings.Controls.Add(Me.Label1550)
        Me.tpGARVIDEX6_ControlSettings.Controls.Add(Me.Label1551)
        Me.tpGARVIDEX6_ControlSettings.Controls.Add(Me.tbGARVIDEX6_DuctArea)
        Me.tpGARVIDEX6_ControlSettings.Controls.Add(Me.Label1557)
        Me.tpGARVIDEX6_ControlSettings.Controls.Add(Me.Label9)
        Me.tpGARVIDEX6_ControlSettings.Controls.Add(Me.tbGARVIDEX6_demoMode)
        Me.tpGARVIDEX6_ControlSettings.Controls.Add(Me.Label10)
        Me.tpGARVIDEX6_ControlSettings.Controls.Add(Me.Label629)
        Me.tpGARVIDEX6_ControlSettings.Controls.Add(Me.tbGARVIDEX6_FlashCount)
        Me.tpGARVIDEX6_ControlSettings.Controls.Add(Me.Label812)
        Me.tpGARVIDEX6_ControlSettings.Location = New System.Drawing.Point(4, 49)
        Me.tpGARVIDEX6_ControlSettings.Name = "tpGARVIDEX6_ControlSettings"
        Me.tpGARVIDEX6_ControlSettings.Padding = New System.Windows.Forms.Padding(3)
        Me.tpGARVIDEX6_ControlSettings.Size = New System.Drawing.Size(509, 496)
        Me.tpGARVIDEX6_ControlSettings.TabIndex = 13
        Me.tpGARVIDEX6_ControlSettings.Text = "Control Settings"
        '
        'Label1504
        '
        Me.Label1504.AutoSize = True
        Me.Label1504.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1504.Location = New System.Drawing.Point(275, 200)
        Me.Label1504.Name = "Label1504"
        Me.Label1504.Size = New System.Drawing.Size(109, 13)
        Me.Label1504.TabIndex = 108
        Me.Label1504.Text = "(Ftune F at Filter Max)"
        '
        'Label1505
        '
        Me.Label1505.AutoSize = True
        Me.Label1505.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1505.Location = New System.Drawing.Point(275, 174)
        Me.Label1505.Name = "Label1505"
        Me.Label1505.Size = New System.Drawing.Size(88, 13)
        Me.Label1505.TabIndex = 107
        Me.Label1505.Text = "(Ftune Filter Max)"
        '
        'tbGARVIDEX6_FtunefAtFilterMax
        '
        Me.tbGARVIDEX6_FtunefAtFilterMax.Location = New System.Drawing.Point(169, 197)
        Me.tbGARVIDEX6_FtunefAtFilterMax.Name = "tbGARVIDEX6_FtunefAtFilterMax"
        Me.tbGARVIDEX6_FtunefAtFilterMax.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_FtunefAtFilterMax.TabIndex = 104
        Me.tbGARVIDEX6_FtunefAtFilterMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_FtuneFilterMax
        '
        Me.tbGARVIDEX6_FtuneFilterMax.Location = New System.Drawing.Point(169, 171)
        Me.tbGARVIDEX6_FtuneFilterMax.Name = "tbGARVIDEX6_FtuneFilterMax"
        Me.tbGARVIDEX6_FtuneFilterMax.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_FtuneFilterMax.TabIndex = 103
        Me.tbGARVIDEX6_FtuneFilterMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1523
        '
        Me.Label1523.AutoSize = True
        Me.Label1523.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1523.Location = New System.Drawing.Point(275, 148)
        Me.Label1523.Name = "Label1523"
        Me.Label1523.Size = New System.Drawing.Size(100, 13)
        Me.Label1523.TabIndex = 100
        Me.Label1523.Text = "(Analog Out 1 Filter)"
        '
        'Label1524
        '
        Me.Label1524.AutoSize = True
        Me.Label1524.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1524.Location = New System.Drawing.Point(275, 122)
        Me.Label1524.Name = "Label1524"
        Me.Label1524.Size = New System.Drawing.Size(60, 13)
        Me.Label1524.TabIndex = 99
        Me.Label1524.Text = "(CFM Filter)"
        '
        'Label1530
        '
        Me.Label1530.AutoSize = True
        Me.Label1530.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1530.Location = New System.Drawing.Point(275, 96)
        Me.Label1530.Name = "Label1530"
        Me.Label1530.Size = New System.Drawing.Size(91, 13)
        Me.Label1530.TabIndex = 98
        Me.Label1530.Text = "(Area of the Duct)"
        '
        'tbGARVIDEX6_Ao1Filter
        '
        Me.tbGARVIDEX6_Ao1Filter.Location = New System.Drawing.Point(169, 145)
        Me.tbGARVIDEX6_Ao1Filter.Name = "tbGARVIDEX6_Ao1Filter"
        Me.tbGARVIDEX6_Ao1Filter.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_Ao1Filter.TabIndex = 97
        Me.tbGARVIDEX6_Ao1Filter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_CfmFilter
        '
        Me.tbGARVIDEX6_CfmFilter.Location = New System.Drawing.Point(169, 119)
        Me.tbGARVIDEX6_CfmFilter.Name = "tbGARVIDEX6_CfmFilter"
        Me.tbGARVIDEX6_CfmFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_CfmFilter.TabIndex = 96
        Me.tbGARVIDEX6_CfmFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1535
        '
        Me.Label1535.AutoSize = True
        Me.Label1535.Location = New System.Drawing.Point(52, 200)
        Me.Label1535.Name = "Label1535"
        Me.Label1535.Size = New System.Drawing.Size(111, 13)
        Me.Label1535.TabIndex = 94
        Me.Label1535.Text = "FTune F At Filter Max:"
        '
        'Label1536
        '
        Me.Label1536.AutoSize = True
        Me.Label1536.Location = New System.Drawing.Point(74, 174)
        Me.Label1536.Name = "Label1536"
        Me.Label1536.Size = New System.Drawing.Size(89, 13)
        Me.Label1536.TabIndex = 93
        Me.Label1536.Text = "FTune Filter Max:"
        '
        'Label1550
        '
        Me.Label1550.AutoSize = True
        Me.Label1550.Location = New System.Drawing.Point(107, 148)
        Me.Label1550.Name = "Label1550"
        Me.Label1550.Size = New System.Drawing.Size(56, 13)
        Me.Label1550.TabIndex = 91
        Me.Label1550.Text = "AO1 Filter:"
        '
        'Label1551
        '
        Me.Label1551.AutoSize = True
        Me.Label1551.Location = New System.Drawing.Point(106, 122)
        Me.Label1551.Name = "Label1551"
        Me.Label1551.Size = New System.Drawing.Size(57, 13)
        Me.Label1551.TabIndex = 90
        Me.Label1551.Text = "CFM Filter:"
        '
        'tbGARVIDEX6_DuctArea
        '
        Me.tbGARVIDEX6_DuctArea.Location = New System.Drawing.Point(169, 93)
        Me.tbGARVIDEX6_DuctArea.Name = "tbGARVIDEX6_DuctArea"
        Me.tbGARVIDEX6_DuctArea.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_DuctArea.TabIndex = 89
        Me.tbGARVIDEX6_DuctArea.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1557
        '
        Me.Label1557.AutoSize = True
        Me.Label1557.Location = New System.Drawing.Point(105, 96)
        Me.Label1557.Name = "Label1557"
        Me.Label1557.Size = New System.Drawing.Size(58, 13)
        Me.Label1557.TabIndex = 88
        Me.Label1557.Text = "Duct Area:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(275, 70)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(227, 13)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "(Whether the GARVIDEX will produce random values)"
        '
        'tbGARVIDEX6_demoMode
        '
        Me.tbGARVIDEX6_demoMode.BackColor = System.Drawing.SystemColors.Window
        Me.tbGARVIDEX6_demoMode.Location = New System.Drawing.Point(169, 67)
        Me.tbGARVIDEX6_demoMode.Name = "tbGARVIDEX6_demoMode"
        Me.tbGARVIDEX6_demoMode.ReadOnly = True
        Me.tbGARVIDEX6_demoMode.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_demoMode.TabIndex = 13
        Me.tbGARVIDEX6_demoMode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(95, 70)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 13)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Demo Mode:"
        '
        'Label629
        '
        Me.Label629.AutoSize = True
        Me.Label629.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label629.Location = New System.Drawing.Point(275, 44)
        Me.Label629.Name = "Label629"
        Me.Label629.Size = New System.Drawing.Size(189, 13)
        Me.Label629.TabIndex = 5
        Me.Label629.Text = "(Number of Times Flash was written to)"
        '
        'tbGARVIDEX6_FlashCount
        '
        Me.tbGARVIDEX6_FlashCount.Location = New System.Drawing.Point(169, 41)
        Me.tbGARVIDEX6_FlashCount.Name = "tbGARVIDEX6_FlashCount"
        Me.tbGARVIDEX6_FlashCount.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_FlashCount.TabIndex = 4
        Me.tbGARVIDEX6_FlashCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label812
        '
        Me.Label812.AutoSize = True
        Me.Label812.Location = New System.Drawing.Point(95, 44)
        Me.Label812.Name = "Label812"
        Me.Label812.Size = New System.Drawing.Size(68, 13)
        Me.Label812.TabIndex = 3
        Me.Label812.Text = "Flash Writes:"
        '
        'btnCreateOutputFile
        '
        Me.btnCreateOutputFile.Location = New System.Drawing.Point(384, 600)
        Me.btnCreateOutputFile.Name = "btnCreateOutputFile"
        Me.btnCreateOutputFile.Size = New System.Drawing.Size(151, 40)
        Me.btnCreateOutputFile.TabIndex = 45
        Me.btnCreateOutputFile.Text = "Create Converted Config File"
        Me.btnCreateOutputFile.UseVisualStyleBackColor = True
        '
        'cbEncryptOutputFile
        '
        Me.cbEncryptOutputFile.AutoSize = True
        Me.cbEncryptOutputFile.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbEncryptOutputFile.Location = New System.Drawing.Point(250, 623)
        Me.cbEncryptOutputFile.Name = "cbEncryptOutputFile"
        Me.cbEncryptOutputFile.Size = New System.Drawing.Size(116, 17)
        Me.cbEncryptOutputFile.TabIndex = 44
        Me.cbEncryptOutputFile.Text = "Encrypt Output File"
        Me.cbEncryptOutputFile.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbEncryptOutputFile.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(554, 24)
        Me.MenuStrip1.TabIndex = 46
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MainMenuToolStripMenuItem, Me.PrintToolStripMenuItem, Me.ConvertNewFileToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'MainMenuToolStripMenuItem
        '
        Me.MainMenuToolStripMenuItem.Name = "MainMenuToolStripMenuItem"
        Me.MainMenuToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.MainMenuToolStripMenuItem.Text = "Main Menu"
        Me.MainMenuToolStripMenuItem.Visible = False
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CurrentPageToolStripMenuItem, Me.AllPagesToolStripMenuItem, Me.SelectPagesToolStripMenuItem, Me.ConfigurationSummaryToolStripMenuItem})
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.PrintToolStripMenuItem.Text = "Print..."
        '
        'CurrentPageToolStripMenuItem
        '
        Me.CurrentPageToolStripMenuItem.Name = "CurrentPageToolStripMenuItem"
        Me.CurrentPageToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.CurrentPageToolStripMenuItem.Text = "Current Page"
        '
        'AllPagesToolStripMenuItem
        '
        Me.AllPagesToolStripMenuItem.Name = "AllPagesToolStripMenuItem"
        Me.AllPagesToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.AllPagesToolStripMenuItem.Text = "All Pages"
        '
        'SelectPagesToolStripMenuItem
        '
        Me.SelectPagesToolStripMenuItem.Name = "SelectPagesToolStripMenuItem"
        Me.SelectPagesToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.SelectPagesToolStripMenuItem.Text = "Select Pages"
        '
        'ConfigurationSummaryToolStripMenuItem
        '
        Me.ConfigurationSummaryToolStripMenuItem.Name = "ConfigurationSummaryToolStripMenuItem"
        Me.ConfigurationSummaryToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ConfigurationSummaryToolStripMenuItem.Text = "Configuration Summary"
        '
        'ConvertNewFileToolStripMenuItem
        '
        Me.ConvertNewFileToolStripMenuItem.Name = "ConvertNewFileToolStripMenuItem"
        Me.ConvertNewFileToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.ConvertNewFileToolStripMenuItem.Text = "View New File"
        Me.ConvertNewFileToolStripMenuItem.Visible = False
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.ViewHelpInformationToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ViewHelpInformationToolStripMenuItem
        '
        Me.ViewHelpInformationToolStripMenuItem.Name = "ViewHelpInformationToolStripMenuItem"
        Me.ViewHelpInformationToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.ViewHelpInformationToolStripMenuItem.Text = "View Help Information"
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'frmGARVIDEXViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Cornsilk
        Me.ClientSize = New System.Drawing.Size(554, 650)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.btnCreateOutputFile)
        Me.Controls.Add(Me.cbEncryptOutputFile)
        Me.Controls.Add(Me.gbGARVIDEX6Config)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGARVIDEXViewer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GARVIDEX Config File Viewer"
        Me.gbGARVIDEX6Config.ResumeLayout(False)
        Me.tcGARVIDEX6.ResumeLayout(False)
        Me.tpGARVIDEX6_ID.ResumeLayout(False)
        Me.tpGARVIDEX6_ID.PerformLayout()
        Me.tpAVC6_AO.ResumeLayout(False)
        Me.tcGARVIDEX6_AnalogOut.ResumeLayout(False)
        Me.tpGARVIDEX6_aoScale1.ResumeLayout(False)
        Me.tpGARVIDEX6_aoScale1.PerformLayout()
        Me.tpGARVIDEX6_aoCfg1.ResumeLayout(False)
        Me.tpGARVIDEX6_aoCfg1.PerformLayout()
        Me.tpGARVIDEX6_LFEC.ResumeLayout(False)
        Me.tpGARVIDEX6_LFEC.PerformLayout()
        Me.tpGARVIDEX6_CFM.ResumeLayout(False)
        Me.tcGARVIDEX6_CFM.ResumeLayout(False)
        Me.tpGARVIDEX6_CFMCh1.ResumeLayout(False)
        Me.tpGARVIDEX6_CFMCh1.PerformLayout()
        Me.tpGARVIDEX6_CFMCh2.ResumeLayout(False)
        Me.tpGARVIDEX6_CFMCh2.PerformLayout()
        Me.tpGARVIDEX6_Flow.ResumeLayout(False)
        Me.tpGARVIDEX6_Flow.PerformLayout()
        Me.tpGARVIDEX6_BACnet.ResumeLayout(False)
        Me.tpGARVIDEX6_BACnet.PerformLayout()
        Me.tpGARVIDEX6_ControlSettings.ResumeLayout(False)
        Me.tpGARVIDEX6_ControlSettings.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
