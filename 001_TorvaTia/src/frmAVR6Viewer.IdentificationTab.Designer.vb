Partial Class frmAVR6Viewer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.tbAVC6_vavCfg3CfmAlarmLowerLimit = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3CfmAlarmUpperLimit = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3CfmAlarmEnable = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3CfmDevAlarmInDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3CfmDevAlarmOutDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3CfmDevAlarmLowerLimit = New System.Windows.Forms.TextBox()
        Me.Label1298 = New System.Windows.Forms.Label()
        Me.Label1299 = New System.Windows.Forms.Label()
        Me.Label1300 = New System.Windows.Forms.Label()
        Me.Label1301 = New System.Windows.Forms.Label()
        Me.Label1302 = New System.Windows.Forms.Label()
        Me.Label1303 = New System.Windows.Forms.Label()
        Me.Label1304 = New System.Windows.Forms.Label()
        Me.Label1305 = New System.Windows.Forms.Label()
        Me.Label1306 = New System.Windows.Forms.Label()
        Me.Label1307 = New System.Windows.Forms.Label()
        Me.Label1308 = New System.Windows.Forms.Label()
        Me.Label1309 = New System.Windows.Forms.Label()
        Me.Label1310 = New System.Windows.Forms.Label()
        Me.Label1311 = New System.Windows.Forms.Label()
        Me.Label1312 = New System.Windows.Forms.Label()
        Me.Label1313 = New System.Windows.Forms.Label()
        Me.Label1314 = New System.Windows.Forms.Label()
        Me.Label1315 = New System.Windows.Forms.Label()
        Me.Label1316 = New System.Windows.Forms.Label()
        Me.Label1317 = New System.Windows.Forms.Label()
        Me.Label1318 = New System.Windows.Forms.Label()
        Me.Label1319 = New System.Windows.Forms.Label()
        Me.Label1320 = New System.Windows.Forms.Label()
        Me.Label1321 = New System.Windows.Forms.Label()
        Me.Label1322 = New System.Windows.Forms.Label()
        Me.Label1323 = New System.Windows.Forms.Label()
        Me.Label1324 = New System.Windows.Forms.Label()
        Me.Label1325 = New System.Windows.Forms.Label()
        Me.Label1326 = New System.Windows.Forms.Label()
        Me.Label1327 = New System.Windows.Forms.Label()
        Me.Label1328 = New System.Windows.Forms.Label()
        Me.Label1329 = New System.Windows.Forms.Label()
        Me.Label1330 = New System.Windows.Forms.Label()
        Me.Label1331 = New System.Windows.Forms.Label()
        Me.Label1332 = New System.Windows.Forms.Label()
        Me.Label1333 = New System.Windows.Forms.Label()
        Me.Label1334 = New System.Windows.Forms.Label()
        Me.Label1335 = New System.Windows.Forms.Label()
        Me.Label1336 = New System.Windows.Forms.Label()
        Me.Label1337 = New System.Windows.Forms.Label()
        Me.Label1338 = New System.Windows.Forms.Label()
        Me.Label1339 = New System.Windows.Forms.Label()
        Me.Label1340 = New System.Windows.Forms.Label()
        Me.Label1341 = New System.Windows.Forms.Label()
        Me.Label1342 = New System.Windows.Forms.Label()
        Me.Label1343 = New System.Windows.Forms.Label()
        Me.Label1344 = New System.Windows.Forms.Label()
        Me.Label1345 = New System.Windows.Forms.Label()
        Me.Label1346 = New System.Windows.Forms.Label()
        Me.Label1347 = New System.Windows.Forms.Label()
        Me.Label1348 = New System.Windows.Forms.Label()
        Me.Label1349 = New System.Windows.Forms.Label()
        Me.Label1350 = New System.Windows.Forms.Label()
        Me.Label1351 = New System.Windows.Forms.Label()
        Me.Label1352 = New System.Windows.Forms.Label()
        Me.Label1353 = New System.Windows.Forms.Label()
        Me.Label1354 = New System.Windows.Forms.Label()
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
        Me.btnCreateOutputFile = New System.Windows.Forms.Button()
        Me.cbEncryptOutputFile = New System.Windows.Forms.CheckBox()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.gbAVC6Config.SuspendLayout()
        Me.tcAVC6.SuspendLayout()
        Me.tpAVC6_ID.SuspendLayout()
        Me.tpAVC6_AI.SuspendLayout()
        Me.tcAVC6_aiScale.SuspendLayout()
        Me.tpAVC6_aiScale1.SuspendLayout()
        Me.tpAVC6_aiScale2.SuspendLayout()
        Me.tpAVC6_aiScale3.SuspendLayout()
        Me.tpAVC6_aiScale4.SuspendLayout()
        Me.tpAVC6_AO.SuspendLayout()
        Me.tcAVC6_AnalogOut.SuspendLayout()
        Me.tpAVC6_aoScale1.SuspendLayout()
        Me.tpAVC6_aoScale2.SuspendLayout()
        Me.tpAVC6_aoScale3.SuspendLayout()
        Me.tpAVC6_aoCfg1.SuspendLayout()
        Me.tpAVC6_aoCfg2.SuspendLayout()
        Me.tpAVC6_aoCfg3.SuspendLayout()
        Me.tpAVC6_DI.SuspendLayout()
        Me.tpAVC6_Alarms.SuspendLayout()
        Me.tcAVC6_Alarms.SuspendLayout()
        Me.tpAVC6_cfmAlrm.SuspendLayout()
        Me.tpAVC6_devAlrm.SuspendLayout()
        Me.tpAVC6_LFEC.SuspendLayout()
        Me.tpAVC6_Actuator.SuspendLayout()
        Me.tpAVC6_CFM.SuspendLayout()
        Me.tcAVC6_CFM.SuspendLayout()
        Me.tpAVC6_CFMCh1.SuspendLayout()
        Me.tpAVC6_CFMCh2.SuspendLayout()
        Me.tpAVC6_DisplayUnits.SuspendLayout()
        Me.tpAVC6_BACnet.SuspendLayout()
        Me.tpAVC6_ControlSettings.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.tcAVC6_HoodStateTable.SuspendLayout()
        Me.tpAVC6_RelayOutput.SuspendLayout()
        Me.tpAVC6_vavCfg0.SuspendLayout()
        Me.tpAVC6_vavCfg1.SuspendLayout()
        Me.tpAVC6_vavCfg2.SuspendLayout()
        Me.tpAVC6_vavCfg3.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbAVC6Config
        '
        Me.gbAVC6Config.Controls.Add(Me.tcAVC6)
        Me.gbAVC6Config.Location = New System.Drawing.Point(12, 27)
        Me.gbAVC6Config.Name = "gbAVC6Config"
        Me.gbAVC6Config.Size = New System.Drawing.Size(529, 704)
        Me.gbAVC6Config.TabIndex = 2
        Me.gbAVC6Config.TabStop = False
        Me.gbAVC6Config.Text = "AVR6000 Configuration"
        '
        'tcAVC6
        '
        Me.tcAVC6.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.tcAVC6.Controls.Add(Me.tpAVC6_ID)
        Me.tcAVC6.Controls.Add(Me.tpAVC6_AI)
        Me.tcAVC6.Controls.Add(Me.tpAVC6_AO)
        Me.tcAVC6.Controls.Add(Me.tpAVC6_DI)
        Me.tcAVC6.Controls.Add(Me.tpAVC6_Alarms)
        Me.tcAVC6.Controls.Add(Me.tpAVC6_LFEC)
        Me.tcAVC6.Controls.Add(Me.tpAVC6_Actuator)
        Me.tcAVC6.Controls.Add(Me.tpAVC6_CFM)
        Me.tcAVC6.Controls.Add(Me.tpAVC6_DisplayUnits)
        Me.tcAVC6.Controls.Add(Me.tpAVC6_BACnet)
        Me.tcAVC6.Controls.Add(Me.tpAVC6_ControlSettings)
        Me.tcAVC6.Controls.Add(Me.TabPage1)
        Me.tcAVC6.Location = New System.Drawing.Point(6, 14)
        Me.tcAVC6.Multiline = True
        Me.tcAVC6.Name = "tcAVC6"
        Me.tcAVC6.SelectedIndex = 0
        Me.tcAVC6.ShowToolTips = True
        Me.tcAVC6.Size = New System.Drawing.Size(517, 690)
        Me.tcAVC6.TabIndex = 1
        '
        'tpAVC6_ID
        '
        Me.tpAVC6_ID.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_DevModelString)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_ModelOptions)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_BTTagNumber)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_bleEnabled)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_ActiveChannels)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_bleConfigured)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_bleRequestsTimeout)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_resetBluetoothTimeout)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_ElecSerialNumber)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_BACnetDeviceId)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_DevMfrDate)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_DevTagString)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_macAddress)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_CpuType)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_CpuIdNumber)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_DisplayVersion)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_CompileDate)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_TransmitterVersion)
        Me.tpAVC6_ID.Controls.Add(Me.Label21)
        Me.tpAVC6_ID.Controls.Add(Me.Label25)
        Me.tpAVC6_ID.Controls.Add(Me.Label826)
        Me.tpAVC6_ID.Controls.Add(Me.cbAVC6_actuatorType)
        Me.tpAVC6_ID.Controls.Add(Me.Label26)
        Me.tpAVC6_ID.Controls.Add(Me.Label27)
        Me.tpAVC6_ID.Controls.Add(Me.Label28)
        Me.tpAVC6_ID.Controls.Add(Me.Label29)
        Me.tpAVC6_ID.Controls.Add(Me.Label22)
        Me.tpAVC6_ID.Controls.Add(Me.Label30)
        Me.tpAVC6_ID.Controls.Add(Me.Label24)
        Me.tpAVC6_ID.Controls.Add(Me.Label31)
        Me.tpAVC6_ID.Controls.Add(Me.Label32)
        Me.tpAVC6_ID.Controls.Add(Me.Label830)
        Me.tpAVC6_ID.Controls.Add(Me.Label48)
        Me.tpAVC6_ID.Controls.Add(Me.Label69)
        Me.tpAVC6_ID.Controls.Add(Me.Label70)
        Me.tpAVC6_ID.Controls.Add(Me.Label72)
        Me.tpAVC6_ID.Controls.Add(Me.Label23)
        Me.tpAVC6_ID.Controls.Add(Me.Label68)
        Me.tpAVC6_ID.Controls.Add(Me.Label684)
        Me.tpAVC6_ID.Controls.Add(Me.Label71)
        Me.tpAVC6_ID.Controls.Add(Me.Label685)
        Me.tpAVC6_ID.Controls.Add(Me.Label759)
        Me.tpAVC6_ID.Controls.Add(Me.Label762)
        Me.tpAVC6_ID.Controls.Add(Me.Label814)
        Me.tpAVC6_ID.Controls.Add(Me.Label815)
        Me.tpAVC6_ID.Controls.Add(Me.Label816)
        Me.tpAVC6_ID.Controls.Add(Me.Label817)
        Me.tpAVC6_ID.Controls.Add(Me.Label818)
        Me.tpAVC6_ID.Controls.Add(Me.Label819)
        Me.tpAVC6_ID.Controls.Add(Me.Label825)
        Me.tpAVC6_ID.Controls.Add(Me.Label827)
        Me.tpAVC6_ID.Controls.Add(Me.Label828)
        Me.tpAVC6_ID.Controls.Add(Me.Label829)
        Me.tpAVC6_ID.Controls.Add(Me.Label1580)
        Me.tpAVC6_ID.Controls.Add(Me.Label1581)
        Me.tpAVC6_ID.Location = New System.Drawing.Point(4, 49)
        Me.tpAVC6_ID.Name = "tpAVC6_ID"
        Me.tpAVC6_ID.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_ID.Size = New System.Drawing.Size(509, 637)
        Me.tpAVC6_ID.TabIndex = 0
        Me.tpAVC6_ID.Text = "Device Identification"
        '
        'tbAVC6_DevModelString
        '
        Me.tbAVC6_DevModelString.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_DevModelString.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_DevModelString.Location = New System.Drawing.Point(169, 223)
        Me.tbAVC6_DevModelString.Name = "tbAVC6_DevModelString"
        Me.tbAVC6_DevModelString.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_DevModelString.TabIndex = 31
        Me.tbAVC6_DevModelString.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_ModelOptions
        '
        Me.tbAVC6_ModelOptions.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_ModelOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_ModelOptions.Location = New System.Drawing.Point(280, 223)
        Me.tbAVC6_ModelOptions.Name = "tbAVC6_ModelOptions"
        Me.tbAVC6_ModelOptions.Size = New System.Drawing.Size(54, 20)
        Me.tbAVC6_ModelOptions.TabIndex = 64
        Me.tbAVC6_ModelOptions.Visible = False
        '
        'tbAVC6_BTTagNumber
        '
        Me.tbAVC6_BTTagNumber.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_BTTagNumber.Location = New System.Drawing.Point(169, 354)
        Me.tbAVC6_BTTagNumber.Name = "tbAVC6_BTTagNumber"
        Me.tbAVC6_BTTagNumber.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_BTTagNumber.TabIndex = 20
        Me.tbAVC6_BTTagNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_bleEnabled
        '
        Me.tbAVC6_bleEnabled.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_bleEnabled.Location = New System.Drawing.Point(169, 380)
        Me.tbAVC6_bleEnabled.Name = "tbAVC6_bleEnabled"
        Me.tbAVC6_bleEnabled.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_bleEnabled.TabIndex = 21
        Me.tbAVC6_bleEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_ActiveChannels
        '
        Me.tbAVC6_ActiveChannels.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_ActiveChannels.Location = New System.Drawing.Point(169, 328)
        Me.tbAVC6_ActiveChannels.Name = "tbAVC6_ActiveChannels"
        Me.tbAVC6_ActiveChannels.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_ActiveChannels.TabIndex = 58
        Me.tbAVC6_ActiveChannels.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_bleConfigured
        '
        Me.tbAVC6_bleConfigured.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_bleConfigured.Location = New System.Drawing.Point(169, 406)
        Me.tbAVC6_bleConfigured.Name = "tbAVC6_bleConfigured"
        Me.tbAVC6_bleConfigured.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_bleConfigured.TabIndex = 22
        Me.tbAVC6_bleConfigured.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_bleRequestsTimeout
        '
        Me.tbAVC6_bleRequestsTimeout.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_bleRequestsTimeout.Location = New System.Drawing.Point(169, 432)
        Me.tbAVC6_bleRequestsTimeout.Name = "tbAVC6_bleRequestsTimeout"
        Me.tbAVC6_bleRequestsTimeout.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_bleRequestsTimeout.TabIndex = 23
        Me.tbAVC6_bleRequestsTimeout.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_resetBluetoothTimeout
        '
        Me.tbAVC6_resetBluetoothTimeout.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_resetBluetoothTimeout.Location = New System.Drawing.Point(169, 458)
        Me.tbAVC6_resetBluetoothTimeout.Name = "tbAVC6_resetBluetoothTimeout"
        Me.tbAVC6_resetBluetoothTimeout.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_resetBluetoothTimeout.TabIndex = 44
        Me.tbAVC6_resetBluetoothTimeout.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_ElecSerialNumber
        '
        Me.tbAVC6_ElecSerialNumber.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_ElecSerialNumber.Location = New System.Drawing.Point(169, 302)
        Me.tbAVC6_ElecSerialNumber.Name = "tbAVC6_ElecSerialNumber"
        Me.tbAVC6_ElecSerialNumber.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_ElecSerialNumber.TabIndex = 34
        Me.tbAVC6_ElecSerialNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_BACnetDeviceId
        '
        Me.tbAVC6_BACnetDeviceId.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_BACnetDeviceId.Location = New System.Drawing.Point(169, 276)
        Me.tbAVC6_BACnetDeviceId.Name = "tbAVC6_BACnetDeviceId"
        Me.tbAVC6_BACnetDeviceId.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_BACnetDeviceId.TabIndex = 33
        Me.tbAVC6_BACnetDeviceId.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_DevMfrDate
        '
        Me.tbAVC6_DevMfrDate.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_DevMfrDate.Location = New System.Drawing.Point(169, 250)
        Me.tbAVC6_DevMfrDate.Name = "tbAVC6_DevMfrDate"
        Me.tbAVC6_DevMfrDate.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_DevMfrDate.TabIndex = 32
        Me.tbAVC6_DevMfrDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_DevTagString
        '
        Me.tbAVC6_DevTagString.Location = New System.Drawing.Point(169, 197)
        Me.tbAVC6_DevTagString.Name = "tbAVC6_DevTagString"
        Me.tbAVC6_DevTagString.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_DevTagString.TabIndex = 30
        Me.tbAVC6_DevTagString.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_macAddress
        '
        Me.tbAVC6_macAddress.Location = New System.Drawing.Point(169, 171)
        Me.tbAVC6_macAddress.Name = "tbAVC6_macAddress"
        Me.tbAVC6_macAddress.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_macAddress.TabIndex = 24
        Me.tbAVC6_macAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_CpuType
        '
        Me.tbAVC6_CpuType.Location = New System.Drawing.Point(169, 145)
        Me.tbAVC6_CpuType.Name = "tbAVC6_CpuType"
        Me.tbAVC6_CpuType.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_CpuType.TabIndex = 19
        Me.tbAVC6_CpuType.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_CpuIdNumber
        '
        Me.tbAVC6_CpuIdNumber.Location = New System.Drawing.Point(169, 119)
        Me.tbAVC6_CpuIdNumber.Name = "tbAVC6_CpuIdNumber"
        Me.tbAVC6_CpuIdNumber.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_CpuIdNumber.TabIndex = 18
        Me.tbAVC6_CpuIdNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_DisplayVersion
        '
        Me.tbAVC6_DisplayVersion.BackColor = System.Drawing.Color.Gainsboro
        Me.tbAVC6_DisplayVersion.Location = New System.Drawing.Point(169, 93)
        Me.tbAVC6_DisplayVersion.Name = "tbAVC6_DisplayVersion"
        Me.tbAVC6_DisplayVersion.ReadOnly = True
        Me.tbAVC6_DisplayVersion.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_DisplayVersion.TabIndex = 17
        Me.tbAVC6_DisplayVersion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_CompileDate
        '
        Me.tbAVC6_CompileDate.BackColor = System.Drawing.Color.Gainsboro
        Me.tbAVC6_CompileDate.Location = New System.Drawing.Point(169, 67)
        Me.tbAVC6_CompileDate.Name = "tbAVC6_CompileDate"
        Me.tbAVC6_CompileDate.ReadOnly = True
        Me.tbAVC6_CompileDate.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_CompileDate.TabIndex = 16
        Me.tbAVC6_CompileDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_TransmitterVersion
        '
        Me.tbAVC6_TransmitterVersion.BackColor = System.Drawing.Color.Gainsboro
        Me.tbAVC6_TransmitterVersion.Location = New System.Drawing.Point(169, 41)
        Me.tbAVC6_TransmitterVersion.Name = "tbAVC6_TransmitterVersion"
        Me.tbAVC6_TransmitterVersion.ReadOnly = True
        Me.tbAVC6_TransmitterVersion.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_TransmitterVersion.TabIndex = 15
        Me.tbAVC6_TransmitterVersion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(75, 461)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(89, 13)
        Me.Label21.TabIndex = 65
        Me.Label21.Text = "BT Auto-Refresh:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(82, 96)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(82, 13)
        Me.Label25.TabIndex = 61
        Me.Label25.Text = "Display Version:"
        '
        'Label826
        '
        Me.Label826.AutoSize = True
        Me.Label826.Location = New System.Drawing.Point(87, 357)
        Me.Label826.Name = "Label826"
        Me.Label826.Size = New System.Drawing.Size(77, 13)
        Me.Label826.TabIndex = 3
        Me.Label826.Text = "BT Tag Name:"
        '
        'cbAVC6_actuatorType
        '
        Me.cbAVC6_actuatorType.BackColor = System.Drawing.SystemColors.Window
        Me.cbAVC6_actuatorType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAVC6_actuatorType.FormattingEnabled = True
        Me.cbAVC6_actuatorType.Items.AddRange(New Object() {"03", "05", "07"})
        Me.cbAVC6_actuatorType.Location = New System.Drawing.Point(230, 223)
        Me.cbAVC6_actuatorType.Name = "cbAVC6_actuatorType"
        Me.cbAVC6_actuatorType.Size = New System.Drawing.Size(42, 21)
        Me.cbAVC6_actuatorType.TabIndex = 63
        Me.cbAVC6_actuatorType.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(86, 70)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(78, 13)
        Me.Label26.TabIndex = 60
        Me.Label26.Text = "Firmware Date:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(340, 328)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(142, 13)
        Me.Label27.TabIndex = 59
        Me.Label27.Text = "(Number of Active Channels)"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(77, 331)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(87, 13)
        Me.Label28.TabIndex = 57
        Me.Label28.Text = "Active Channels:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(340, 302)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(116, 13)
        Me.Label29.TabIndex = 56
        Me.Label29.Text = "(Device Serial Number)"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(56, 435)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(108, 13)
        Me.Label22.TabIndex = 64
        Me.Label22.Text = "BT Request Timeout:"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(340, 276)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(100, 13)
        Me.Label30.TabIndex = 55
        Me.Label30.Text = "(BACnet Device ID)"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(98, 383)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(66, 13)
        Me.Label24.TabIndex = 62
        Me.Label24.Text = "BT Enabled:"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(340, 250)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(133, 13)
        Me.Label31.TabIndex = 54
        Me.Label31.Text = "(Date of Mfr [since epoch])"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(340, 226)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(82, 13)
        Me.Label32.TabIndex = 53
        Me.Label32.Text = "(Model Number)"
        '
        'Label830
        '
        Me.Label830.AutoSize = True
        Me.Label830.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label830.Location = New System.Drawing.Point(341, 458)
        Me.Label830.Name = "Label830"
        Me.Label830.Size = New System.Drawing.Size(132, 13)
        Me.Label830.TabIndex = 45
        Me.Label830.Text = "(BT Auto Refresh Time [s])"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(341, 197)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(120, 13)
        Me.Label48.TabIndex = 52
        Me.Label48.Text = "(User Configured Name)"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(341, 432)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(130, 13)
        Me.Label69.TabIndex = 43
        Me.Label69.Text = "(BT Requests Timeout [s])"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(341, 406)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(104, 13)
        Me.Label70.TabIndex = 42
        Me.Label70.Text = "(BT Configured Flag)"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(341, 354)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(80, 13)
        Me.Label72.TabIndex = 40
        Me.Label72.Text = "(BT Tag Name)"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(86, 409)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(78, 13)
        Me.Label23.TabIndex = 63
        Me.Label23.Text = "BT Configured:"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(340, 171)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(113, 13)
        Me.Label68.TabIndex = 46
        Me.Label68.Text = "(MAC Address [1-127])"
        '
        'Label684
        '
        Me.Label684.AutoSize = True
        Me.Label684.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label684.Location = New System.Drawing.Point(341, 145)
        Me.Label684.Name = "Label684"
        Me.Label684.Size = New System.Drawing.Size(62, 13)
        Me.Label684.TabIndex = 39
        Me.Label684.Text = "(CPU Type)"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(340, 380)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(92, 13)
        Me.Label71.TabIndex = 41
        Me.Label71.Text = "(BT Enabled Flag)"
        '
        'Label685
        '
        Me.Label685.AutoSize = True
        Me.Label685.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label685.Location = New System.Drawing.Point(341, 119)
        Me.Label685.Name = "Label685"
        Me.Label685.Size = New System.Drawing.Size(49, 13)
        Me.Label685.TabIndex = 38
        Me.Label685.Text = "(CPU ID)"
        '
        'Label759
        '
        Me.Label759.AutoSize = True
        Me.Label759.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label759.Location = New System.Drawing.Point(341, 93)
        Me.Label759.Name = "Label759"
        Me.Label759.Size = New System.Drawing.Size(85, 13)
        Me.Label759.TabIndex = 37
        Me.Label759.Text = "(Display Version)"
        '
        'Label762
        '
        Me.Label762.AutoSize = True
        Me.Label762.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label762.Location = New System.Drawing.Point(341, 67)
        Me.Label762.Name = "Label762"
        Me.Label762.Size = New System.Drawing.Size(119, 13)
        Me.Label762.TabIndex = 36
        Me.Label762.Text = "(Firmware Version Time)"
        '
        'Label814
        '
        Me.Label814.AutoSize = True
        Me.Label814.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label814.Location = New System.Drawing.Point(340, 41)
        Me.Label814.Name = "Label814"
        Me.Label814.Size = New System.Drawing.Size(140, 13)
        Me.Label814.TabIndex = 35
        Me.Label814.Text = "(Firmware Version and Date)"
        '
        'Label815
        '
        Me.Label815.AutoSize = True
        Me.Label815.Location = New System.Drawing.Point(88, 305)
        Me.Label815.Name = "Label815"
        Me.Label815.Size = New System.Drawing.Size(76, 13)
        Me.Label815.TabIndex = 14
        Me.Label815.Text = "Serial Number:"
        '
        'Label816
        '
        Me.Label816.AutoSize = True
        Me.Label816.Location = New System.Drawing.Point(104, 279)
        Me.Label816.Name = "Label816"
        Me.Label816.Size = New System.Drawing.Size(60, 13)
        Me.Label816.TabIndex = 13
        Me.Label816.Text = "BACnet ID:"
        '
        'Label817
        '
        Me.Label817.AutoSize = True
        Me.Label817.Location = New System.Drawing.Point(105, 253)
        Me.Label817.Name = "Label817"
        Me.Label817.Size = New System.Drawing.Size(59, 13)
        Me.Label817.TabIndex = 12
        Me.Label817.Text = "MFR Date:"
        '
        'Label818
        '
        Me.Label818.AutoSize = True
        Me.Label818.Location = New System.Drawing.Point(125, 226)
        Me.Label818.Name = "Label818"
        Me.Label818.Size = New System.Drawing.Size(39, 13)
        Me.Label818.TabIndex = 11
        Me.Label818.Text = "Model:"
        '
        'Label819
        '
        Me.Label819.AutoSize = True
        Me.Label819.Location = New System.Drawing.Point(98, 200)
        Me.Label819.Name = "Label819"
        Me.Label819.Size = New System.Drawing.Size(66, 13)
        Me.Label819.TabIndex = 10
        Me.Label819.Text = "Device Tag:"
        '
        'Label825
        '
        Me.Label825.AutoSize = True
        Me.Label825.Location = New System.Drawing.Point(90, 174)
        Me.Label825.Name = "Label825"
        Me.Label825.Size = New System.Drawing.Size(74, 13)
        Me.Label825.TabIndex = 4
        Me.Label825.Text = "MAC Address:"
        '
        'Label827
        '
        Me.Label827.AutoSize = True
        Me.Label827.Location = New System.Drawing.Point(105, 148)
        Me.Label827.Name = "Label827"
        Me.Label827.Size = New System.Drawing.Size(59, 13)
        Me.Label827.TabIndex = 2
        Me.Label827.Text = "CPU Type:"
        '
        'Label828
        '
        Me.Label828.AutoSize = True
        Me.Label828.Location = New System.Drawing.Point(118, 122)
        Me.Label828.Name = "Label828"
        Me.Label828.Size = New System.Drawing.Size(46, 13)
        Me.Label828.TabIndex = 1
        Me.Label828.Text = "CPU ID:"
        '
        'Label829
        '
        Me.Label829.AutoSize = True
        Me.Label829.Location = New System.Drawing.Point(74, 44)
        Me.Label829.Name = "Label829"
        Me.Label829.Size = New System.Drawing.Size(90, 13)
        Me.Label829.TabIndex = 0
        Me.Label829.Text = "Firmware Version:"
        '
        'Label1580
        '
        Me.Label1580.BackColor = System.Drawing.Color.Cornsilk
        Me.Label1580.Location = New System.Drawing.Point(271, 226)
        Me.Label1580.Name = "Label1580"
        Me.Label1580.Size = New System.Drawing.Size(10, 13)
        Me.Label1580.TabIndex = 37
        Me.Label1580.Text = "-"
        Me.Label1580.Visible = False
        '
        'Label1581
        '
        Me.Label1581.BackColor = System.Drawing.Color.Cornsilk
        Me.Label1581.Location = New System.Drawing.Point(222, 226)
        Me.Label1581.Name = "Label1581"
        Me.Label1581.Size = New System.Drawing.Size(10, 13)
        Me.Label1581.TabIndex = 65
        Me.Label1581.Text = "-"
        Me.Label1581.Visible = False
        '
        'tpAVC6_AI
        '
        Me.tpAVC6_AI.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_AI.Controls.Add(Me.tcAVC6_aiScale)
        Me.tpAVC6_AI.Location = New System.Drawing.Point(4, 49)
        Me.tpAVC6_AI.Name = "tpAVC6_AI"
        Me.tpAVC6_AI.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_AI.Size = New System.Drawing.Size(509, 637)
        Me.tpAVC6_AI.TabIndex = 1
        Me.tpAVC6_AI.Text = "Analog Input"
        '
        'tcAVC6_aiScale
        '
        Me.tcAVC6_aiScale.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.tcAVC6_aiScale.Controls.Add(Me.tpAVC6_aiScale1)
        Me.tcAVC6_aiScale.Controls.Add(Me.tpAVC6_aiScale2)
        Me.tcAVC6_aiScale.Controls.Add(Me.tpAVC6_aiScale3)
        Me.tcAVC6_aiScale.Controls.Add(Me.tpAVC6_aiScale4)
        Me.tcAVC6_aiScale.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.tcAVC6_aiScale.Location = New System.Drawing.Point(4, 2)
        Me.tcAVC6_aiScale.Multiline = True
        Me.tcAVC6_aiScale.Name = "tcAVC6_aiScale"
        Me.tcAVC6_aiScale.SelectedIndex = 0
        Me.tcAVC6_aiScale.Size = New System.Drawing.Size(502, 634)
        Me.tcAVC6_aiScale.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.tcAVC6_aiScale.TabIndex = 0
        '
        'tpAVC6_aiScale1
        '
        Me.tpAVC6_aiScale1.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label831)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_Vref)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label832)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label833)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_PrimaryCal2y)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label834)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label835)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label836)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label837)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label838)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label839)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label840)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label841)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label842)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label843)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label844)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label845)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label846)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label847)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label848)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label849)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_MaxInput)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_MinInput)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_SecondaryCal2y)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_SecondaryCal2x)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_SecondaryCal1y)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_TypeP4)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_TypeP3)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_TypeP2)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_TypeP1)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_Type)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_PrimaryCal2x)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_PrimaryCal1y)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_PrimaryCal1x)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_FullScaleInput)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_SecondaryCal1x)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label850)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label851)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label852)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label853)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label854)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label855)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label856)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label857)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label858)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label859)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label860)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label861)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label862)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label863)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label864)
        Me.tpAVC6_aiScale1.Location = New System.Drawing.Point(4, 25)
        Me.tpAVC6_aiScale1.Name = "tpAVC6_aiScale1"
        Me.tpAVC6_aiScale1.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_aiScale1.Size = New System.Drawing.Size(494, 605)
        Me.tpAVC6_aiScale1.TabIndex = 0
        Me.tpAVC6_aiScale1.Text = "Analog Input 1 Scale"
        Me.tpAVC6_aiScale1.ToolTipText = "AI-1 Configuration"
        '
        'Label831
        '
        Me.Label831.AutoSize = True
        Me.Label831.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label831.Location = New System.Drawing.Point(280, 45)
        Me.Label831.Name = "Label831"
        Me.Label831.Size = New System.Drawing.Size(104, 13)
        Me.Label831.TabIndex = 81
        Me.Label831.Text = "(Analog Input VREF)"
        '
        'tbAVC6_aiScale1_Vref
        '
        Me.tbAVC6_aiScale1_Vref.Location = New System.Drawing.Point(162, 42)
        Me.tbAVC6_aiScale1_Vref.Name = "tbAVC6_aiScale1_Vref"
        Me.tbAVC6_aiScale1_Vref.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_Vref.TabIndex = 80
        Me.tbAVC6_aiScale1_Vref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label832
        '
        Me.Label832.AutoSize = True
        Me.Label832.Location = New System.Drawing.Point(115, 45)
        Me.Label832.Name = "Label832"
        Me.Label832.Size = New System.Drawing.Size(38, 13)
        Me.Label832.TabIndex = 79
        Me.Label832.Text = "VREF:"
        '
        'Label833
        '
        Me.Label833.AutoSize = True
        Me.Label833.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label833.Location = New System.Drawing.Point(280, 152)
        Me.Label833.Name = "Label833"
        Me.Label833.Size = New System.Drawing.Size(153, 13)
        Me.Label833.TabIndex = 78
        Me.Label833.Text = "(Primary Point 2 - Y Coordinate)"
        '
        'tbAVC6_aiScale1_PrimaryCal2y
        '
        Me.tbAVC6_aiScale1_PrimaryCal2y.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_aiScale1_PrimaryCal2y.Location = New System.Drawing.Point(162, 146)
        Me.tbAVC6_aiScale1_PrimaryCal2y.Name = "tbAVC6_aiScale1_PrimaryCal2y"
        Me.tbAVC6_aiScale1_PrimaryCal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_PrimaryCal2y.TabIndex = 77
        Me.tbAVC6_aiScale1_PrimaryCal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label834
        '
        Me.Label834.AutoSize = True
        Me.Label834.Location = New System.Drawing.Point(19, 147)
        Me.Label834.Name = "Label834"
        Me.Label834.Size = New System.Drawing.Size(137, 13)
        Me.Label834.TabIndex = 76
        Me.Label834.Text = "Primary Calibration Point 2y:"
        '
        'Label835
        '
        Me.Label835.AutoSize = True
        Me.Label835.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label835.Location = New System.Drawing.Point(280, 438)
        Me.Label835.Name = "Label835"
        Me.Label835.Size = New System.Drawing.Size(206, 13)
        Me.Label835.TabIndex = 70
        Me.Label835.Text = "(Max. Input on the Analog Input 1 channel)"
        '
        'Label836
        '
        Me.Label836.AutoSize = True
        Me.Label836.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label836.Location = New System.Drawing.Point(280, 412)
        Me.Label836.Name = "Label836"
        Me.Label836.Size = New System.Drawing.Size(206, 13)
        Me.Label836.TabIndex = 69
        Me.Label836.Text = "(Min. Input on the Analog Input 1 channel)"
        '
        'Label837
        '
        Me.Label837.AutoSize = True
        Me.Label837.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label837.Location = New System.Drawing.Point(280, 386)
        Me.Label837.Name = "Label837"
        Me.Label837.Size = New System.Drawing.Size(170, 13)
        Me.Label837.TabIndex = 68
        Me.Label837.Text = "(Secondary Point 2 - Y Coordinate)"
        '
        'Label838
        '
        Me.Label838.AutoSize = True
        Me.Label838.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label838.Location = New System.Drawing.Point(280, 360)
        Me.Label838.Name = "Label838"
        Me.Label838.Size = New System.Drawing.Size(170, 13)
        Me.Label838.TabIndex = 67
        Me.Label838.Text = "(Secondary Point 2 - X Coordinate)"
        '
        'Label839
        '
        Me.Label839.AutoSize = True
        Me.Label839.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label839.Location = New System.Drawing.Point(280, 334)
        Me.Label839.Name = "Label839"
        Me.Label839.Size = New System.Drawing.Size(170, 13)
        Me.Label839.TabIndex = 66
        Me.Label839.Text = "(Secondary Point 1 - Y Coordinate)"
        '
        'Label840
        '
        Me.Label840.AutoSize = True
        Me.Label840.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label840.Location = New System.Drawing.Point(280, 282)
        Me.Label840.Name = "Label840"
        Me.Label840.Size = New System.Drawing.Size(166, 13)
        Me.Label840.TabIndex = 64
        Me.Label840.Text = "(Parameter 4 for the Analog Input)"
        '
        'Label841
        '
        Me.Label841.AutoSize = True
        Me.Label841.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label841.Location = New System.Drawing.Point(280, 256)
        Me.Label841.Name = "Label841"
        Me.Label841.Size = New System.Drawing.Size(166, 13)
        Me.Label841.TabIndex = 63
        Me.Label841.Text = "(Parameter 3 for the Analog Input)"
        '
        'Label842
        '
        Me.Label842.AutoSize = True
        Me.Label842.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label842.Location = New System.Drawing.Point(280, 230)
        Me.Label842.Name = "Label842"
        Me.Label842.Size = New System.Drawing.Size(166, 13)
        Me.Label842.TabIndex = 62
        Me.Label842.Text = "(Parameter 2 for the Analog Input)"
        '
        'Label843
        '
        Me.Label843.AutoSize = True
        Me.Label843.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label843.Location = New System.Drawing.Point(280, 204)
        Me.Label843.Name = "Label843"
        Me.Label843.Size = New System.Drawing.Size(166, 13)
        Me.Label843.TabIndex = 61
        Me.Label843.Text = "(Parameter 1 for the Analog Input)"
        '
        'Label844
        '
        Me.Label844.AutoSize = True
        Me.Label844.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label844.Location = New System.Drawing.Point(280, 178)
        Me.Label844.Name = "Label844"
        Me.Label844.Size = New System.Drawing.Size(197, 13)
        Me.Label844.TabIndex = 60
        Me.Label844.Text = "(Type of Input [Volts, Amps, Ohms, etc.])"
        '
        'Label845
        '
        Me.Label845.AutoSize = True
        Me.Label845.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label845.Location = New System.Drawing.Point(280, 126)
        Me.Label845.Name = "Label845"
        Me.Label845.Size = New System.Drawing.Size(153, 13)
        Me.Label845.TabIndex = 59
        Me.Label845.Text = "(Primary Point 2 - X Coordinate)"
        '
        'Label846
        '
        Me.Label846.AutoSize = True
        Me.Label846.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label846.Location = New System.Drawing.Point(280, 100)
        Me.Label846.Name = "Label846"
        Me.Label846.Size = New System.Drawing.Size(153, 13)
        Me.Label846.TabIndex = 58
        Me.Label846.Text = "(Primary Point 1 - Y Coordinate)"
        '
        'Label847
        '
        Me.Label847.AutoSize = True
    End Sub

End Class
