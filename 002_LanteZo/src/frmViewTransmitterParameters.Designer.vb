Partial Class frmViewTransmitterParameters
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmViewTransmitterParameters))
        Me.tcTransmitterParameters = New System.Windows.Forms.TabControl()
        Me.TabAdjustment = New System.Windows.Forms.TabPage()
        Me.lblAdj_maxCfm3_4 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblAdj_adjVol0 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.lblAdj_maxCfm1_2 = New System.Windows.Forms.Label()
        Me.lblAdj_adjVol1 = New System.Windows.Forms.Label()
        Me.TabCalibration = New System.Windows.Forms.TabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.lblCal_fpmCalLoHz = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.lblCal_fpmCalHighFpm = New System.Windows.Forms.Label()
        Me.lblCal_fpmCalhighHz = New System.Windows.Forms.Label()
        Me.lblCal_fpmCalLoFpm = New System.Windows.Forms.Label()
        Me.lblCal_sensorOff4 = New System.Windows.Forms.Label()
        Me.lblCal_sensorOff3 = New System.Windows.Forms.Label()
        Me.lblCal_sensorOff2 = New System.Windows.Forms.Label()
        Me.lblCal_sensorOff1 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.lblCal_sensorOn4 = New System.Windows.Forms.Label()
        Me.lblCal_sensorOn3 = New System.Windows.Forms.Label()
        Me.lblCal_sensorOn2 = New System.Windows.Forms.Label()
        Me.lblCal_sensorOn1 = New System.Windows.Forms.Label()
        Me.TabConfiguration = New System.Windows.Forms.TabPage()
        Me.lblCfg_BACnet = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblCfg_flUnits1Display = New System.Windows.Forms.Label()
        Me.lblCfg_flUnits1 = New System.Windows.Forms.Label()
        Me.lblCfg_actCh = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.lblCfg_bacDevId = New System.Windows.Forms.Label()
        Me.lblCfg_bacdeviceobjectDescription = New System.Windows.Forms.Label()
        Me.lblCfg_bacDeviceobjectName = New System.Windows.Forms.Label()
        Me.lblCfg_bacBaud = New System.Windows.Forms.Label()
        Me.lblCfg_macAddr = New System.Windows.Forms.Label()
        Me.TabInformation = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblInfo_aoScale1_Maxoutput = New System.Windows.Forms.Label()
        Me.lblInfo_aoScale1_MinOutput = New System.Windows.Forms.Label()
        Me.lblInfo_aoScale1_Cal2y = New System.Windows.Forms.Label()
        Me.lblInfo_aoScale1_Cal2x = New System.Windows.Forms.Label()
        Me.lblInfo_aoScale1_Cal1y = New System.Windows.Forms.Label()
        Me.lblInfo_aoScale1_Cal1x = New System.Windows.Forms.Label()
        Me.lblInfo_aoScale1_FullScaleOutput = New System.Windows.Forms.Label()
        Me.lblInfo_aoOffValue1 = New System.Windows.Forms.Label()
        Me.lblInfo_aoDataSource1 = New System.Windows.Forms.Label()
        Me.lblInfo_aoCfg1 = New System.Windows.Forms.Label()
        Me.lblInfo_ModelNumber = New System.Windows.Forms.Label()
        Me.lblInfo_TagName = New System.Windows.Forms.Label()
        Me.lblInfo_FlashWriteCounter = New System.Windows.Forms.Label()
        Me.lblInfo_Mfgdate = New System.Windows.Forms.Label()
        Me.lblInfo_eSn = New System.Windows.Forms.Label()
        Me.lblInfo_display_version = New System.Windows.Forms.Label()
        Me.lblInfo_FWRevision = New System.Windows.Forms.Label()
        Me.lblInfo_sysInfo1DisplayConnected = New System.Windows.Forms.Label()
        Me.lblInfo_sysInfo1AcPowerState = New System.Windows.Forms.Label()
        Me.lblInfo_sysInfo1DaughterBoardState = New System.Windows.Forms.Label()
        Me.lblInfo_sysInfo1UsbSwitchState = New System.Windows.Forms.Label()
        Me.lblInfo_sysInfo1BACnetBoardState = New System.Windows.Forms.Label()
        Me.TabCommissioningPage = New System.Windows.Forms.TabPage()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.lblCommishBACnet = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.lblCommishaoScale1_FullScaleOutput = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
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
        Me.Label71 = New System.Windows.Forms.Label()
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
        Me.Label70 = New System.Windows.Forms.Label()
        Me.lblCommishfpmCalHighFpm = New System.Windows.Forms.Label()
        Me.lblCommishfpmCalhighHz = New System.Windows.Forms.Label()
        Me.lblCommishfpmCalLoFpm = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.lblCommishMaxCfm = New System.Windows.Forms.Label()
        Me.lblCommishAdjVol1 = New System.Windows.Forms.Label()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.PrintToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AllTabsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrentTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.lblDateTimeStamp = New System.Windows.Forms.Label()
        Me.tcTransmitterParameters.SuspendLayout()
        Me.TabAdjustment.SuspendLayout()
        Me.TabCalibration.SuspendLayout()
        Me.TabConfiguration.SuspendLayout()
        Me.TabInformation.SuspendLayout()
        Me.TabCommissioningPage.SuspendLayout()
        Me.MenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'tcTransmitterParameters
        '
        Me.tcTransmitterParameters.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.tcTransmitterParameters.Controls.Add(Me.TabAdjustment)
        Me.tcTransmitterParameters.Controls.Add(Me.TabCalibration)
        Me.tcTransmitterParameters.Controls.Add(Me.TabConfiguration)
        Me.tcTransmitterParameters.Controls.Add(Me.TabInformation)
        Me.tcTransmitterParameters.Controls.Add(Me.TabCommissioningPage)
        Me.tcTransmitterParameters.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcTransmitterParameters.Location = New System.Drawing.Point(12, 25)
        Me.tcTransmitterParameters.Name = "tcTransmitterParameters"
        Me.tcTransmitterParameters.SelectedIndex = 0
        Me.tcTransmitterParameters.Size = New System.Drawing.Size(712, 657)
        Me.tcTransmitterParameters.TabIndex = 6
        '
        'TabAdjustment
        '
        Me.TabAdjustment.BackColor = System.Drawing.Color.White
        Me.TabAdjustment.Controls.Add(Me.lblAdj_maxCfm3_4)
        Me.TabAdjustment.Controls.Add(Me.Label41)
        Me.TabAdjustment.Controls.Add(Me.Label36)
        Me.TabAdjustment.Controls.Add(Me.Label1)
        Me.TabAdjustment.Controls.Add(Me.lblAdj_adjVol0)
        Me.TabAdjustment.Controls.Add(Me.Panel5)
        Me.TabAdjustment.Controls.Add(Me.Label133)
        Me.TabAdjustment.Controls.Add(Me.Label127)
        Me.TabAdjustment.Controls.Add(Me.lblAdj_maxCfm1_2)
        Me.TabAdjustment.Controls.Add(Me.lblAdj_adjVol1)
        Me.TabAdjustment.Location = New System.Drawing.Point(4, 28)
        Me.TabAdjustment.Name = "TabAdjustment"
        Me.TabAdjustment.Padding = New System.Windows.Forms.Padding(3)
        Me.TabAdjustment.Size = New System.Drawing.Size(704, 625)
        Me.TabAdjustment.TabIndex = 0
        Me.TabAdjustment.Text = "Adjustment"
        '
        'lblAdj_maxCfm3_4
        '
        Me.lblAdj_maxCfm3_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAdj_maxCfm3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdj_maxCfm3_4.Location = New System.Drawing.Point(374, 314)
        Me.lblAdj_maxCfm3_4.Name = "lblAdj_maxCfm3_4"
        Me.lblAdj_maxCfm3_4.Size = New System.Drawing.Size(70, 25)
        Me.lblAdj_maxCfm3_4.TabIndex = 258
        Me.lblAdj_maxCfm3_4.Text = "maxCfm"
        Me.lblAdj_maxCfm3_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(374, 268)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(70, 22)
        Me.Label41.TabIndex = 257
        Me.Label41.Text = "3 - 4"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(303, 268)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(70, 22)
        Me.Label36.TabIndex = 256
        Me.Label36.Text = "1 - 2"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(303, 245)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(141, 23)
        Me.Label1.TabIndex = 255
        Me.Label1.Text = "Valve Sensor Pair"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAdj_adjVol0
        '
        Me.lblAdj_adjVol0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAdj_adjVol0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdj_adjVol0.Location = New System.Drawing.Point(303, 290)
        Me.lblAdj_adjVol0.Name = "lblAdj_adjVol0"
        Me.lblAdj_adjVol0.Size = New System.Drawing.Size(70, 24)
        Me.lblAdj_adjVol0.TabIndex = 254
        Me.lblAdj_adjVol0.Text = "adjVol0"
        Me.lblAdj_adjVol0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BackgroundImage = My.Resources.Resources.Valdarel_color_Logo_BG
        Me.Panel5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel5.Location = New System.Drawing.Point(3, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(172, 82)
        Me.Panel5.TabIndex = 253
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(199, 294)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(102, 16)
        Me.Label133.TabIndex = 169
        Me.Label133.Text = "Balancer Offset:"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(219, 319)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(82, 16)
        Me.Label127.TabIndex = 162
        Me.Label127.Text = "Max Volume"
        '
        'lblAdj_maxCfm1_2
        '
        Me.lblAdj_maxCfm1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAdj_maxCfm1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdj_maxCfm1_2.Location = New System.Drawing.Point(303, 314)
        Me.lblAdj_maxCfm1_2.Name = "lblAdj_maxCfm1_2"
        Me.lblAdj_maxCfm1_2.Size = New System.Drawing.Size(70, 25)
        Me.lblAdj_maxCfm1_2.TabIndex = 156
        Me.lblAdj_maxCfm1_2.Text = "maxCfm"
        Me.lblAdj_maxCfm1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAdj_adjVol1
        '
        Me.lblAdj_adjVol1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAdj_adjVol1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdj_adjVol1.Location = New System.Drawing.Point(374, 290)
        Me.lblAdj_adjVol1.Name = "lblAdj_adjVol1"
        Me.lblAdj_adjVol1.Size = New System.Drawing.Size(70, 24)
        Me.lblAdj_adjVol1.TabIndex = 148
        Me.lblAdj_adjVol1.Text = "adjVol1"
        Me.lblAdj_adjVol1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabCalibration
        '
        Me.TabCalibration.BackColor = System.Drawing.Color.White
        Me.TabCalibration.Controls.Add(Me.Panel4)
        Me.TabCalibration.Controls.Add(Me.Label99)
        Me.TabCalibration.Controls.Add(Me.Label100)
        Me.TabCalibration.Controls.Add(Me.Label101)
        Me.TabCalibration.Controls.Add(Me.Label102)
        Me.TabCalibration.Controls.Add(Me.Label53)
        Me.TabCalibration.Controls.Add(Me.Label119)
        Me.TabCalibration.Controls.Add(Me.Label120)
        Me.TabCalibration.Controls.Add(Me.Label123)
        Me.TabCalibration.Controls.Add(Me.Label124)
        Me.TabCalibration.Controls.Add(Me.Label84)
        Me.TabCalibration.Controls.Add(Me.Label85)
        Me.TabCalibration.Controls.Add(Me.Label86)
        Me.TabCalibration.Controls.Add(Me.lblCal_fpmCalLoHz)
        Me.TabCalibration.Controls.Add(Me.Label74)
        Me.TabCalibration.Controls.Add(Me.lblCal_fpmCalHighFpm)
        Me.TabCalibration.Controls.Add(Me.lblCal_fpmCalhighHz)
        Me.TabCalibration.Controls.Add(Me.lblCal_fpmCalLoFpm)
        Me.TabCalibration.Controls.Add(Me.lblCal_sensorOff4)
        Me.TabCalibration.Controls.Add(Me.lblCal_sensorOff3)
        Me.TabCalibration.Controls.Add(Me.lblCal_sensorOff2)
        Me.TabCalibration.Controls.Add(Me.lblCal_sensorOff1)
        Me.TabCalibration.Controls.Add(Me.Label67)
        Me.TabCalibration.Controls.Add(Me.Label68)
        Me.TabCalibration.Controls.Add(Me.lblCal_sensorOn4)
        Me.TabCalibration.Controls.Add(Me.lblCal_sensorOn3)
        Me.TabCalibration.Controls.Add(Me.lblCal_sensorOn2)
        Me.TabCalibration.Controls.Add(Me.lblCal_sensorOn1)
        Me.TabCalibration.Location = New System.Drawing.Point(4, 28)
        Me.TabCalibration.Name = "TabCalibration"
        Me.TabCalibration.Padding = New System.Windows.Forms.Padding(3)
        Me.TabCalibration.Size = New System.Drawing.Size(704, 625)
        Me.TabCalibration.TabIndex = 1
        Me.TabCalibration.Text = "Calibration"
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = My.Resources.Resources.Valdarel_color_Logo_BG
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel4.Location = New System.Drawing.Point(3, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(172, 82)
        Me.Panel4.TabIndex = 257
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(384, 433)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(83, 16)
        Me.Label99.TabIndex = 229
        Me.Label99.Text = "Sensor 4 Off:"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(384, 416)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(83, 16)
        Me.Label100.TabIndex = 228
        Me.Label100.Text = "Sensor 3 Off:"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(384, 399)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(83, 16)
        Me.Label101.TabIndex = 227
        Me.Label101.Text = "Sensor 2 Off:"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(384, 382)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(83, 16)
        Me.Label102.TabIndex = 226
        Me.Label102.Text = "Sensor 1 Off:"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(145, 433)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(84, 16)
        Me.Label53.TabIndex = 213
        Me.Label53.Text = "Sensor 4 On:"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(276, 261)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(68, 16)
        Me.Label119.TabIndex = 212
        Me.Label119.Text = "Cal Lo Hz:"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(231, 312)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(111, 16)
        Me.Label120.TabIndex = 211
        Me.Label120.Text = "Cal High Volume:"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(264, 295)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(81, 16)
        Me.Label123.TabIndex = 210
        Me.Label123.Text = "Cal High Hz:"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(244, 278)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(98, 16)
        Me.Label124.TabIndex = 209
        Me.Label124.Text = "Cal Lo Volume:"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(145, 416)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(84, 16)
        Me.Label84.TabIndex = 163
        Me.Label84.Text = "Sensor 3 On:"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(145, 399)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(84, 16)
        Me.Label85.TabIndex = 162
        Me.Label85.Text = "Sensor 2 On:"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(145, 382)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(84, 16)
        Me.Label86.TabIndex = 161
        Me.Label86.Text = "Sensor 1 On:"
        '
        'lblCal_fpmCalLoHz
        '
        Me.lblCal_fpmCalLoHz.AutoSize = True
        Me.lblCal_fpmCalLoHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCal_fpmCalLoHz.Location = New System.Drawing.Point(350, 261)
        Me.lblCal_fpmCalLoHz.Name = "lblCal_fpmCalLoHz"
        Me.lblCal_fpmCalLoHz.Size = New System.Drawing.Size(81, 16)
        Me.lblCal_fpmCalLoHz.TabIndex = 160
        Me.lblCal_fpmCalLoHz.Text = "fpmCalLoHz"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(274, 242)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(136, 16)
        Me.Label74.TabIndex = 159
        Me.Label74.Text = "Sensor Calibration"
        '
        'lblCal_fpmCalHighFpm
        '
        Me.lblCal_fpmCalHighFpm.AutoSize = True
        Me.lblCal_fpmCalHighFpm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCal_fpmCalHighFpm.Location = New System.Drawing.Point(350, 312)
        Me.lblCal_fpmCalHighFpm.Name = "lblCal_fpmCalHighFpm"
        Me.lblCal_fpmCalHighFpm.Size = New System.Drawing.Size(105, 16)
        Me.lblCal_fpmCalHighFpm.TabIndex = 158
        Me.lblCal_fpmCalHighFpm.Text = "fpmCalHighFpm"
        '
        'lblCal_fpmCalhighHz
        '
        Me.lblCal_fpmCalhighHz.AutoSize = True
        Me.lblCal_fpmCalhighHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCal_fpmCalhighHz.Location = New System.Drawing.Point(351, 295)
        Me.lblCal_fpmCalhighHz.Name = "lblCal_fpmCalhighHz"
        Me.lblCal_fpmCalhighHz.Size = New System.Drawing.Size(91, 16)
        Me.lblCal_fpmCalhighHz.TabIndex = 157
        Me.lblCal_fpmCalhighHz.Text = "fpmCalhighHz"
        '
        'lblCal_fpmCalLoFpm
        '
        Me.lblCal_fpmCalLoFpm.AutoSize = True
        Me.lblCal_fpmCalLoFpm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCal_fpmCalLoFpm.Location = New System.Drawing.Point(350, 278)
        Me.lblCal_fpmCalLoFpm.Name = "lblCal_fpmCalLoFpm"
        Me.lblCal_fpmCalLoFpm.Size = New System.Drawing.Size(92, 16)
        Me.lblCal_fpmCalLoFpm.TabIndex = 156
        Me.lblCal_fpmCalLoFpm.Text = "fpmCalLoFpm"
        '
        'lblCal_sensorOff4
        '
        Me.lblCal_sensorOff4.AutoSize = True
        Me.lblCal_sensorOff4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCal_sensorOff4.Location = New System.Drawing.Point(473, 433)
        Me.lblCal_sensorOff4.Name = "lblCal_sensorOff4"
        Me.lblCal_sensorOff4.Size = New System.Drawing.Size(72, 16)
        Me.lblCal_sensorOff4.TabIndex = 126
        Me.lblCal_sensorOff4.Text = "sensorOff4"
        '
        'lblCal_sensorOff3
        '
        Me.lblCal_sensorOff3.AutoSize = True
        Me.lblCal_sensorOff3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCal_sensorOff3.Location = New System.Drawing.Point(473, 416)
        Me.lblCal_sensorOff3.Name = "lblCal_sensorOff3"
        Me.lblCal_sensorOff3.Size = New System.Drawing.Size(72, 16)
        Me.lblCal_sensorOff3.TabIndex = 125
        Me.lblCal_sensorOff3.Text = "sensorOff3"
        '
        'lblCal_sensorOff2
        '
        Me.lblCal_sensorOff2.AutoSize = True
        Me.lblCal_sensorOff2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCal_sensorOff2.Location = New System.Drawing.Point(473, 399)
        Me.lblCal_sensorOff2.Name = "lblCal_sensorOff2"
        Me.lblCal_sensorOff2.Size = New System.Drawing.Size(72, 16)
        Me.lblCal_sensorOff2.TabIndex = 124
        Me.lblCal_sensorOff2.Text = "sensorOff2"
        '
        'lblCal_sensorOff1
        '
        Me.lblCal_sensorOff1.AutoSize = True
        Me.lblCal_sensorOff1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCal_sensorOff1.Location = New System.Drawing.Point(473, 382)
        Me.lblCal_sensorOff1.Name = "lblCal_sensorOff1"
        Me.lblCal_sensorOff1.Size = New System.Drawing.Size(72, 16)
        Me.lblCal_sensorOff1.TabIndex = 123
        Me.lblCal_sensorOff1.Text = "sensorOff1"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(389, 363)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(150, 16)
        Me.Label67.TabIndex = 116
        Me.Label67.Text = "SensorOff Threshold"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(145, 363)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(154, 16)
        Me.Label68.TabIndex = 115
        Me.Label68.Text = "Sensor On Threshold"
        '
        'lblCal_sensorOn4
        '
        Me.lblCal_sensorOn4.AutoSize = True
        Me.lblCal_sensorOn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCal_sensorOn4.Location = New System.Drawing.Point(235, 433)
        Me.lblCal_sensorOn4.Name = "lblCal_sensorOn4"
        Me.lblCal_sensorOn4.Size = New System.Drawing.Size(73, 16)
        Me.lblCal_sensorOn4.TabIndex = 108
        Me.lblCal_sensorOn4.Text = "sensorOn4"
        '
        'lblCal_sensorOn3
        '
        Me.lblCal_sensorOn3.AutoSize = True
        Me.lblCal_sensorOn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCal_sensorOn3.Location = New System.Drawing.Point(235, 416)
        Me.lblCal_sensorOn3.Name = "lblCal_sensorOn3"
        Me.lblCal_sensorOn3.Size = New System.Drawing.Size(73, 16)
        Me.lblCal_sensorOn3.TabIndex = 107
        Me.lblCal_sensorOn3.Text = "sensorOn3"
        '
        'lblCal_sensorOn2
        '
        Me.lblCal_sensorOn2.AutoSize = True
        Me.lblCal_sensorOn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCal_sensorOn2.Location = New System.Drawing.Point(235, 399)
        Me.lblCal_sensorOn2.Name = "lblCal_sensorOn2"
        Me.lblCal_sensorOn2.Size = New System.Drawing.Size(73, 16)
        Me.lblCal_sensorOn2.TabIndex = 106
        Me.lblCal_sensorOn2.Text = "sensorOn2"
        '
        'lblCal_sensorOn1
        '
        Me.lblCal_sensorOn1.AutoSize = True
        Me.lblCal_sensorOn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCal_sensorOn1.Location = New System.Drawing.Point(235, 382)
        Me.lblCal_sensorOn1.Name = "lblCal_sensorOn1"
        Me.lblCal_sensorOn1.Size = New System.Drawing.Size(73, 16)
        Me.lblCal_sensorOn1.TabIndex = 105
        Me.lblCal_sensorOn1.Text = "sensorOn1"
        '
        'TabConfiguration
        '
        Me.TabConfiguration.BackColor = System.Drawing.Color.White
        Me.TabConfiguration.Controls.Add(Me.lblCfg_BACnet)
        Me.TabConfiguration.Controls.Add(Me.Panel3)
        Me.TabConfiguration.Controls.Add(Me.Label35)
        Me.TabConfiguration.Controls.Add(Me.Label38)
        Me.TabConfiguration.Controls.Add(Me.Label40)
        Me.TabConfiguration.Controls.Add(Me.Label45)
        Me.TabConfiguration.Controls.Add(Me.Label47)
        Me.TabConfiguration.Controls.Add(Me.Label48)
        Me.TabConfiguration.Controls.Add(Me.Label49)
        Me.TabConfiguration.Controls.Add(Me.Label50)
        Me.TabConfiguration.Controls.Add(Me.Label6)
        Me.TabConfiguration.Controls.Add(Me.lblCfg_flUnits1Display)
        Me.TabConfiguration.Controls.Add(Me.lblCfg_flUnits1)
        Me.TabConfiguration.Controls.Add(Me.lblCfg_actCh)
        Me.TabConfiguration.Controls.Add(Me.Label37)
        Me.TabConfiguration.Controls.Add(Me.lblCfg_bacDevId)
        Me.TabConfiguration.Controls.Add(Me.lblCfg_bacdeviceobjectDescription)
        Me.TabConfiguration.Controls.Add(Me.lblCfg_bacDeviceobjectName)
        Me.TabConfiguration.Controls.Add(Me.lblCfg_bacBaud)
        Me.TabConfiguration.Controls.Add(Me.lblCfg_macAddr)
        Me.TabConfiguration.Location = New System.Drawing.Point(4, 28)
        Me.TabConfiguration.Name = "TabConfiguration"
        Me.TabConfiguration.Size = New System.Drawing.Size(704, 625)
        Me.TabConfiguration.TabIndex = 2
        Me.TabConfiguration.Text = "Configuration"
        '
        'lblCfg_BACnet
        '
        Me.lblCfg_BACnet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCfg_BACnet.Location = New System.Drawing.Point(220, 285)
        Me.lblCfg_BACnet.Name = "lblCfg_BACnet"
        Me.lblCfg_BACnet.Size = New System.Drawing.Size(240, 16)
        Me.lblCfg_BACnet.TabIndex = 255
        Me.lblCfg_BACnet.Text = "BACnet"
        Me.lblCfg_BACnet.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = My.Resources.Resources.Valdarel_color_Logo_BG
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(172, 82)
        Me.Panel3.TabIndex = 253
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(244, 164)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(90, 16)
        Me.Label35.TabIndex = 171
        Me.Label35.Text = "Display Units:"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(270, 301)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(64, 16)
        Me.Label38.TabIndex = 169
        Me.Label38.Text = "Vol Units:"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(227, 239)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(107, 16)
        Me.Label40.TabIndex = 167
        Me.Label40.Text = "Active Channels:"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(216, 400)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(118, 16)
        Me.Label45.TabIndex = 162
        Me.Label45.Text = "BACnet Device ID:"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(152, 384)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(182, 16)
        Me.Label47.TabIndex = 160
        Me.Label47.Text = "BACnet Dev. Obj. Description"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(180, 367)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(154, 16)
        Me.Label48.TabIndex = 159
        Me.Label48.Text = "BACnet Dev. Obj. Name:"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(211, 350)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(123, 16)
        Me.Label49.TabIndex = 158
        Me.Label49.Text = "BACnet Baud Rate:"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(192, 334)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(142, 16)
        Me.Label50.TabIndex = 157
        Me.Label50.Text = "BACnet MAC Address:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(287, 146)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(93, 16)
        Me.Label6.TabIndex = 156
        Me.Label6.Text = "Airflow Units"
        '
        'lblCfg_flUnits1Display
        '
        Me.lblCfg_flUnits1Display.AutoSize = True
        Me.lblCfg_flUnits1Display.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCfg_flUnits1Display.Location = New System.Drawing.Point(340, 164)
        Me.lblCfg_flUnits1Display.Name = "lblCfg_flUnits1Display"
        Me.lblCfg_flUnits1Display.Size = New System.Drawing.Size(97, 16)
        Me.lblCfg_flUnits1Display.TabIndex = 155
        Me.lblCfg_flUnits1Display.Text = "flUnits1Display"
        '
        'lblCfg_flUnits1
        '
        Me.lblCfg_flUnits1.AutoSize = True
        Me.lblCfg_flUnits1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCfg_flUnits1.Location = New System.Drawing.Point(340, 301)
        Me.lblCfg_flUnits1.Name = "lblCfg_flUnits1"
        Me.lblCfg_flUnits1.Size = New System.Drawing.Size(51, 16)
        Me.lblCfg_flUnits1.TabIndex = 153
        Me.lblCfg_flUnits1.Text = "flUnits1"
        '
        'lblCfg_actCh
        '
        Me.lblCfg_actCh.AutoSize = True
        Me.lblCfg_actCh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCfg_actCh.Location = New System.Drawing.Point(338, 239)
        Me.lblCfg_actCh.Name = "lblCfg_actCh"
        Me.lblCfg_actCh.Size = New System.Drawing.Size(104, 16)
        Me.lblCfg_actCh.TabIndex = 150
        Me.lblCfg_actCh.Text = "Active Channels"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(270, 217)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(126, 16)
        Me.Label37.TabIndex = 149
        Me.Label37.Text = "Application Type"
        '
        'lblCfg_bacDevId
        '
        Me.lblCfg_bacDevId.AutoSize = True
        Me.lblCfg_bacDevId.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCfg_bacDevId.Location = New System.Drawing.Point(340, 401)
        Me.lblCfg_bacDevId.Name = "lblCfg_bacDevId"
        Me.lblCfg_bacDevId.Size = New System.Drawing.Size(67, 16)
        Me.lblCfg_bacDevId.TabIndex = 143
        Me.lblCfg_bacDevId.Text = "bacDevId"
        '
        'lblCfg_bacdeviceobjectDescription
        '
        Me.lblCfg_bacdeviceobjectDescription.AutoSize = True
        Me.lblCfg_bacdeviceobjectDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCfg_bacdeviceobjectDescription.Location = New System.Drawing.Point(340, 384)
        Me.lblCfg_bacdeviceobjectDescription.Name = "lblCfg_bacdeviceobjectDescription"
        Me.lblCfg_bacdeviceobjectDescription.Size = New System.Drawing.Size(177, 16)
        Me.lblCfg_bacdeviceobjectDescription.TabIndex = 66
        Me.lblCfg_bacdeviceobjectDescription.Text = "bacdeviceobjectDescription"
        '
        'lblCfg_bacDeviceobjectName
        '
        Me.lblCfg_bacDeviceobjectName.AutoSize = True
        Me.lblCfg_bacDeviceobjectName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCfg_bacDeviceobjectName.Location = New System.Drawing.Point(340, 367)
        Me.lblCfg_bacDeviceobjectName.Name = "lblCfg_bacDeviceobjectName"
        Me.lblCfg_bacDeviceobjectName.Size = New System.Drawing.Size(148, 16)
        Me.lblCfg_bacDeviceobjectName.TabIndex = 65
        Me.lblCfg_bacDeviceobjectName.Text = "bacDeviceobjectName"
        '
        'lblCfg_bacBaud
        '
        Me.lblCfg_bacBaud.AutoSize = True
        Me.lblCfg_bacBaud.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCfg_bacBaud.Location = New System.Drawing.Point(340, 350)
        Me.lblCfg_bacBaud.Name = "lblCfg_bacBaud"
        Me.lblCfg_bacBaud.Size = New System.Drawing.Size(192, 16)
        Me.lblCfg_bacBaud.TabIndex = 64
        Me.lblCfg_bacBaud.Text = "BACnet Hardware Not Installed"
        '
        'lblCfg_macAddr
        '
        Me.lblCfg_macAddr.AutoSize = True
        Me.lblCfg_macAddr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCfg_macAddr.Location = New System.Drawing.Point(340, 334)
        Me.lblCfg_macAddr.Name = "lblCfg_macAddr"
        Me.lblCfg_macAddr.Size = New System.Drawing.Size(63, 16)
        Me.lblCfg_macAddr.TabIndex = 63
        Me.lblCfg_macAddr.Text = "macAddr"
        '
        'TabInformation
        '
        Me.TabInformation.BackColor = System.Drawing.Color.White
        Me.TabInformation.Controls.Add(Me.Panel2)
        Me.TabInformation.Controls.Add(Me.Label28)
        Me.TabInformation.Controls.Add(Me.Label29)
        Me.TabInformation.Controls.Add(Me.Label30)
        Me.TabInformation.Controls.Add(Me.Label31)
        Me.TabInformation.Controls.Add(Me.Label32)
        Me.TabInformation.Controls.Add(Me.Label33)
        Me.TabInformation.Controls.Add(Me.Label34)
        Me.TabInformation.Controls.Add(Me.Label20)
        Me.TabInformation.Controls.Add(Me.Label26)
        Me.TabInformation.Controls.Add(Me.Label11)
        Me.TabInformation.Controls.Add(Me.Label12)
        Me.TabInformation.Controls.Add(Me.Label13)
        Me.TabInformation.Controls.Add(Me.Label14)
        Me.TabInformation.Controls.Add(Me.Label15)
        Me.TabInformation.Controls.Add(Me.Label8)
        Me.TabInformation.Controls.Add(Me.Label9)
        Me.TabInformation.Controls.Add(Me.Label10)
        Me.TabInformation.Controls.Add(Me.Label7)
        Me.TabInformation.Controls.Add(Me.Label5)
        Me.TabInformation.Controls.Add(Me.Label4)
        Me.TabInformation.Controls.Add(Me.Label3)
        Me.TabInformation.Controls.Add(Me.Label2)
        Me.TabInformation.Controls.Add(Me.lblInfo_aoScale1_Maxoutput)
        Me.TabInformation.Controls.Add(Me.lblInfo_aoScale1_MinOutput)
        Me.TabInformation.Controls.Add(Me.lblInfo_aoScale1_Cal2y)
        Me.TabInformation.Controls.Add(Me.lblInfo_aoScale1_Cal2x)
        Me.TabInformation.Controls.Add(Me.lblInfo_aoScale1_Cal1y)
        Me.TabInformation.Controls.Add(Me.lblInfo_aoScale1_Cal1x)
        Me.TabInformation.Controls.Add(Me.lblInfo_aoScale1_FullScaleOutput)
        Me.TabInformation.Controls.Add(Me.lblInfo_aoOffValue1)
        Me.TabInformation.Controls.Add(Me.lblInfo_aoDataSource1)
        Me.TabInformation.Controls.Add(Me.lblInfo_aoCfg1)
        Me.TabInformation.Controls.Add(Me.lblInfo_ModelNumber)
        Me.TabInformation.Controls.Add(Me.lblInfo_TagName)
        Me.TabInformation.Controls.Add(Me.lblInfo_FlashWriteCounter)
        Me.TabInformation.Controls.Add(Me.lblInfo_Mfgdate)
        Me.TabInformation.Controls.Add(Me.lblInfo_eSn)
        Me.TabInformation.Controls.Add(Me.lblInfo_display_version)
        Me.TabInformation.Controls.Add(Me.lblInfo_FWRevision)
        Me.TabInformation.Controls.Add(Me.lblInfo_sysInfo1DisplayConnected)
        Me.TabInformation.Controls.Add(Me.lblInfo_sysInfo1AcPowerState)
        Me.TabInformation.Controls.Add(Me.lblInfo_sysInfo1DaughterBoardState)
        Me.TabInformation.Controls.Add(Me.lblInfo_sysInfo1UsbSwitchState)
        Me.TabInformation.Controls.Add(Me.lblInfo_sysInfo1BACnetBoardState)
        Me.TabInformation.Location = New System.Drawing.Point(4, 28)
        Me.TabInformation.Name = "TabInformation"
        Me.TabInformation.Size = New System.Drawing.Size(704, 625)
        Me.TabInformation.TabIndex = 3
        Me.TabInformation.Text = "Information"
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.Valdarel_color_Logo_BG
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(172, 82)
        Me.Panel2.TabIndex = 252
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(196, 556)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(132, 17)
        Me.Label28.TabIndex = 198
        Me.Label28.Text = "AO Cal Max Output:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(199, 537)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(129, 17)
        Me.Label29.TabIndex = 197
        Me.Label29.Text = "AO Cal Min Output:"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(253, 518)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(75, 17)
        Me.Label30.TabIndex = 196
        Me.Label30.Text = "AO Cal 2y:"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(254, 499)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(74, 17)
        Me.Label31.TabIndex = 195
        Me.Label31.Text = "AO Cal 2x:"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(253, 480)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(75, 17)
        Me.Label32.TabIndex = 194
        Me.Label32.Text = "AO Cal 1y:"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(254, 461)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(74, 17)
        Me.Label33.TabIndex = 193
        Me.Label33.Text = "AO Cal 1x:"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(231, 424)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(97, 17)
        Me.Label34.TabIndex = 192
        Me.Label34.Text = "AO Full Scale:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(218, 221)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(110, 17)
        Me.Label20.TabIndex = 187
        Me.Label20.Text = "Display Version:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(201, 204)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(127, 17)
        Me.Label26.TabIndex = 181
        Me.Label26.Text = "Firmware Revision:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(198, 335)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(130, 17)
        Me.Label11.TabIndex = 179
        Me.Label11.Text = "Display Connected:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(178, 316)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(150, 17)
        Me.Label12.TabIndex = 178
        Me.Label12.Text = "24v Power Connected:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(167, 297)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(161, 17)
        Me.Label13.TabIndex = 177
        Me.Label13.Text = "Accunet Board Installed:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(189, 278)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(139, 17)
        Me.Label14.TabIndex = 176
        Me.Label14.Text = "Usb Power Selected:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(171, 259)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(157, 17)
        Me.Label15.TabIndex = 175
        Me.Label15.Text = "BACnet Board Installed:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(167, 407)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(161, 17)
        Me.Label8.TabIndex = 174
        Me.Label8.Text = "AO Manual Mode Value:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(204, 388)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(124, 17)
        Me.Label9.TabIndex = 173
        Me.Label9.Text = "AO Signal Source:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(217, 369)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(111, 17)
        Me.Label10.TabIndex = 172
        Me.Label10.Text = "AO Signal Type:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(224, 151)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 17)
        Me.Label7.TabIndex = 171
        Me.Label7.Text = "Model Number:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(250, 134)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 17)
        Me.Label5.TabIndex = 170
        Me.Label5.Text = "Tag Name:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(255, 117)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 17)
        Me.Label4.TabIndex = 169
        Me.Label4.Text = "Mfg. Date:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(199, 168)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(129, 17)
        Me.Label3.TabIndex = 168
        Me.Label3.Text = "FlashWriteCounter:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(291, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 17)
        Me.Label2.TabIndex = 167
        Me.Label2.Text = "eSn:"
        '
        'lblInfo_aoScale1_Maxoutput
        '
        Me.lblInfo_aoScale1_Maxoutput.AutoSize = True
        Me.lblInfo_aoScale1_Maxoutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_aoScale1_Maxoutput.Location = New System.Drawing.Point(334, 556)
        Me.lblInfo_aoScale1_Maxoutput.Name = "lblInfo_aoScale1_Maxoutput"
        Me.lblInfo_aoScale1_Maxoutput.Size = New System.Drawing.Size(140, 17)
        Me.lblInfo_aoScale1_Maxoutput.TabIndex = 166
        Me.lblInfo_aoScale1_Maxoutput.Text = "aoScale1_Maxoutput"
        Me.lblInfo_aoScale1_Maxoutput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo_aoScale1_MinOutput
        '
        Me.lblInfo_aoScale1_MinOutput.AutoSize = True
        Me.lblInfo_aoScale1_MinOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_aoScale1_MinOutput.Location = New System.Drawing.Point(334, 537)
        Me.lblInfo_aoScale1_MinOutput.Name = "lblInfo_aoScale1_MinOutput"
        Me.lblInfo_aoScale1_MinOutput.Size = New System.Drawing.Size(140, 17)
        Me.lblInfo_aoScale1_MinOutput.TabIndex = 165
        Me.lblInfo_aoScale1_MinOutput.Text = "aoScale1_MinOutput"
        Me.lblInfo_aoScale1_MinOutput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo_aoScale1_Cal2y
        '
        Me.lblInfo_aoScale1_Cal2y.AutoSize = True
        Me.lblInfo_aoScale1_Cal2y.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_aoScale1_Cal2y.Location = New System.Drawing.Point(334, 518)
        Me.lblInfo_aoScale1_Cal2y.Name = "lblInfo_aoScale1_Cal2y"
        Me.lblInfo_aoScale1_Cal2y.Size = New System.Drawing.Size(110, 17)
        Me.lblInfo_aoScale1_Cal2y.TabIndex = 164
        Me.lblInfo_aoScale1_Cal2y.Text = "aoScale1_Cal2y"
        Me.lblInfo_aoScale1_Cal2y.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo_aoScale1_Cal2x
        '
        Me.lblInfo_aoScale1_Cal2x.AutoSize = True
        Me.lblInfo_aoScale1_Cal2x.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_aoScale1_Cal2x.Location = New System.Drawing.Point(334, 499)
        Me.lblInfo_aoScale1_Cal2x.Name = "lblInfo_aoScale1_Cal2x"
        Me.lblInfo_aoScale1_Cal2x.Size = New System.Drawing.Size(109, 17)
        Me.lblInfo_aoScale1_Cal2x.TabIndex = 163
        Me.lblInfo_aoScale1_Cal2x.Text = "aoScale1_Cal2x"
        Me.lblInfo_aoScale1_Cal2x.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo_aoScale1_Cal1y
        '
        Me.lblInfo_aoScale1_Cal1y.AutoSize = True
        Me.lblInfo_aoScale1_Cal1y.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_aoScale1_Cal1y.Location = New System.Drawing.Point(334, 480)
        Me.lblInfo_aoScale1_Cal1y.Name = "lblInfo_aoScale1_Cal1y"
        Me.lblInfo_aoScale1_Cal1y.Size = New System.Drawing.Size(110, 17)
        Me.lblInfo_aoScale1_Cal1y.TabIndex = 162
        Me.lblInfo_aoScale1_Cal1y.Text = "aoScale1_Cal1y"
        Me.lblInfo_aoScale1_Cal1y.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo_aoScale1_Cal1x
        '
        Me.lblInfo_aoScale1_Cal1x.AutoSize = True
        Me.lblInfo_aoScale1_Cal1x.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_aoScale1_Cal1x.Location = New System.Drawing.Point(334, 461)
        Me.lblInfo_aoScale1_Cal1x.Name = "lblInfo_aoScale1_Cal1x"
        Me.lblInfo_aoScale1_Cal1x.Size = New System.Drawing.Size(109, 17)
        Me.lblInfo_aoScale1_Cal1x.TabIndex = 161
        Me.lblInfo_aoScale1_Cal1x.Text = "aoScale1_Cal1x"
        Me.lblInfo_aoScale1_Cal1x.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo_aoScale1_FullScaleOutput
        '
        Me.lblInfo_aoScale1_FullScaleOutput.AutoSize = True
        Me.lblInfo_aoScale1_FullScaleOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_aoScale1_FullScaleOutput.Location = New System.Drawing.Point(334, 424)
        Me.lblInfo_aoScale1_FullScaleOutput.Name = "lblInfo_aoScale1_FullScaleOutput"
        Me.lblInfo_aoScale1_FullScaleOutput.Size = New System.Drawing.Size(175, 17)
        Me.lblInfo_aoScale1_FullScaleOutput.TabIndex = 160
        Me.lblInfo_aoScale1_FullScaleOutput.Text = "aoScale1_FullScaleOutput"
        Me.lblInfo_aoScale1_FullScaleOutput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo_aoOffValue1
        '
        Me.lblInfo_aoOffValue1.AutoSize = True
        Me.lblInfo_aoOffValue1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_aoOffValue1.Location = New System.Drawing.Point(334, 407)
        Me.lblInfo_aoOffValue1.Name = "lblInfo_aoOffValue1"
        Me.lblInfo_aoOffValue1.Size = New System.Drawing.Size(87, 17)
        Me.lblInfo_aoOffValue1.TabIndex = 157
        Me.lblInfo_aoOffValue1.Text = "aoOffValue1"
        Me.lblInfo_aoOffValue1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo_aoDataSource1
        '
        Me.lblInfo_aoDataSource1.AutoSize = True
        Me.lblInfo_aoDataSource1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_aoDataSource1.Location = New System.Drawing.Point(334, 388)
        Me.lblInfo_aoDataSource1.Name = "lblInfo_aoDataSource1"
        Me.lblInfo_aoDataSource1.Size = New System.Drawing.Size(107, 17)
        Me.lblInfo_aoDataSource1.TabIndex = 156
        Me.lblInfo_aoDataSource1.Text = "aoDataSource1"
        Me.lblInfo_aoDataSource1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo_aoCfg1
        '
        Me.lblInfo_aoCfg1.AutoSize = True
        Me.lblInfo_aoCfg1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_aoCfg1.Location = New System.Drawing.Point(334, 369)
        Me.lblInfo_aoCfg1.Name = "lblInfo_aoCfg1"
        Me.lblInfo_aoCfg1.Size = New System.Drawing.Size(53, 17)
        Me.lblInfo_aoCfg1.TabIndex = 155
        Me.lblInfo_aoCfg1.Text = "aoCfg1"
        Me.lblInfo_aoCfg1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo_ModelNumber
        '
        Me.lblInfo_ModelNumber.AutoSize = True
        Me.lblInfo_ModelNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_ModelNumber.Location = New System.Drawing.Point(334, 151)
        Me.lblInfo_ModelNumber.Name = "lblInfo_ModelNumber"
        Me.lblInfo_ModelNumber.Size = New System.Drawing.Size(96, 17)
        Me.lblInfo_ModelNumber.TabIndex = 154
        Me.lblInfo_ModelNumber.Text = "ModelNumber"
        Me.lblInfo_ModelNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo_TagName
        '
        Me.lblInfo_TagName.AutoSize = True
        Me.lblInfo_TagName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_TagName.Location = New System.Drawing.Point(334, 134)
        Me.lblInfo_TagName.Name = "lblInfo_TagName"
        Me.lblInfo_TagName.Size = New System.Drawing.Size(70, 17)
        Me.lblInfo_TagName.TabIndex = 153
        Me.lblInfo_TagName.Text = "TagName"
        Me.lblInfo_TagName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo_FlashWriteCounter
        '
        Me.lblInfo_FlashWriteCounter.AutoSize = True
        Me.lblInfo_FlashWriteCounter.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_FlashWriteCounter.Location = New System.Drawing.Point(334, 168)
        Me.lblInfo_FlashWriteCounter.Name = "lblInfo_FlashWriteCounter"
        Me.lblInfo_FlashWriteCounter.Size = New System.Drawing.Size(125, 17)
        Me.lblInfo_FlashWriteCounter.TabIndex = 149
        Me.lblInfo_FlashWriteCounter.Text = "FlashWriteCounter"
        Me.lblInfo_FlashWriteCounter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo_Mfgdate
        '
        Me.lblInfo_Mfgdate.AutoSize = True
        Me.lblInfo_Mfgdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_Mfgdate.Location = New System.Drawing.Point(334, 117)
        Me.lblInfo_Mfgdate.Name = "lblInfo_Mfgdate"
        Me.lblInfo_Mfgdate.Size = New System.Drawing.Size(59, 17)
        Me.lblInfo_Mfgdate.TabIndex = 148
        Me.lblInfo_Mfgdate.Text = "Mfgdate"
        Me.lblInfo_Mfgdate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo_eSn
        '
        Me.lblInfo_eSn.AutoSize = True
        Me.lblInfo_eSn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_eSn.Location = New System.Drawing.Point(334, 100)
        Me.lblInfo_eSn.Name = "lblInfo_eSn"
        Me.lblInfo_eSn.Size = New System.Drawing.Size(33, 17)
        Me.lblInfo_eSn.TabIndex = 84
        Me.lblInfo_eSn.Text = "eSn"
        Me.lblInfo_eSn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo_display_version
        '
        Me.lblInfo_display_version.AutoSize = True
        Me.lblInfo_display_version.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_display_version.Location = New System.Drawing.Point(334, 221)
        Me.lblInfo_display_version.Name = "lblInfo_display_version"
        Me.lblInfo_display_version.Size = New System.Drawing.Size(106, 17)
        Me.lblInfo_display_version.TabIndex = 78
        Me.lblInfo_display_version.Text = "display_version"
        Me.lblInfo_display_version.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo_FWRevision
        '
        Me.lblInfo_FWRevision.AutoSize = True
        Me.lblInfo_FWRevision.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_FWRevision.Location = New System.Drawing.Point(334, 204)
        Me.lblInfo_FWRevision.Name = "lblInfo_FWRevision"
        Me.lblInfo_FWRevision.Size = New System.Drawing.Size(83, 17)
        Me.lblInfo_FWRevision.TabIndex = 72
        Me.lblInfo_FWRevision.Text = "FWRevision"
        Me.lblInfo_FWRevision.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo_sysInfo1DisplayConnected
        '
        Me.lblInfo_sysInfo1DisplayConnected.AutoSize = True
        Me.lblInfo_sysInfo1DisplayConnected.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_sysInfo1DisplayConnected.Location = New System.Drawing.Point(334, 335)
        Me.lblInfo_sysInfo1DisplayConnected.Name = "lblInfo_sysInfo1DisplayConnected"
        Me.lblInfo_sysInfo1DisplayConnected.Size = New System.Drawing.Size(174, 17)
        Me.lblInfo_sysInfo1DisplayConnected.TabIndex = 69
        Me.lblInfo_sysInfo1DisplayConnected.Text = "sysInfo1DisplayConnected"
        Me.lblInfo_sysInfo1DisplayConnected.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo_sysInfo1AcPowerState
        '
        Me.lblInfo_sysInfo1AcPowerState.AutoSize = True
        Me.lblInfo_sysInfo1AcPowerState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_sysInfo1AcPowerState.Location = New System.Drawing.Point(334, 316)
        Me.lblInfo_sysInfo1AcPowerState.Name = "lblInfo_sysInfo1AcPowerState"
        Me.lblInfo_sysInfo1AcPowerState.Size = New System.Drawing.Size(148, 17)
        Me.lblInfo_sysInfo1AcPowerState.TabIndex = 68
        Me.lblInfo_sysInfo1AcPowerState.Text = "sysInfo1AcPowerState"
        Me.lblInfo_sysInfo1AcPowerState.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo_sysInfo1DaughterBoardState
        '
        Me.lblInfo_sysInfo1DaughterBoardState.AutoSize = True
        Me.lblInfo_sysInfo1DaughterBoardState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_sysInfo1DaughterBoardState.Location = New System.Drawing.Point(334, 297)
        Me.lblInfo_sysInfo1DaughterBoardState.Name = "lblInfo_sysInfo1DaughterBoardState"
        Me.lblInfo_sysInfo1DaughterBoardState.Size = New System.Drawing.Size(190, 17)
        Me.lblInfo_sysInfo1DaughterBoardState.TabIndex = 67
        Me.lblInfo_sysInfo1DaughterBoardState.Text = "sysInfo1DaughterBoardState"
        Me.lblInfo_sysInfo1DaughterBoardState.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo_sysInfo1UsbSwitchState
        '
        Me.lblInfo_sysInfo1UsbSwitchState.AutoSize = True
        Me.lblInfo_sysInfo1UsbSwitchState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_sysInfo1UsbSwitchState.Location = New System.Drawing.Point(334, 278)
        Me.lblInfo_sysInfo1UsbSwitchState.Name = "lblInfo_sysInfo1UsbSwitchState"
        Me.lblInfo_sysInfo1UsbSwitchState.Size = New System.Drawing.Size(158, 17)
        Me.lblInfo_sysInfo1UsbSwitchState.TabIndex = 66
        Me.lblInfo_sysInfo1UsbSwitchState.Text = "sysInfo1UsbSwitchState"
        Me.lblInfo_sysInfo1UsbSwitchState.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo_sysInfo1BACnetBoardState
        '
        Me.lblInfo_sysInfo1BACnetBoardState.AutoSize = True
        Me.lblInfo_sysInfo1BACnetBoardState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_sysInfo1BACnetBoardState.Location = New System.Drawing.Point(334, 259)
        Me.lblInfo_sysInfo1BACnetBoardState.Name = "lblInfo_sysInfo1BACnetBoardState"
        Me.lblInfo_sysInfo1BACnetBoardState.Size = New System.Drawing.Size(178, 17)
        Me.lblInfo_sysInfo1BACnetBoardState.TabIndex = 65
        Me.lblInfo_sysInfo1BACnetBoardState.Text = "sysInfo1BACnetBoardState"
        Me.lblInfo_sysInfo1BACnetBoardState.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabCommissioningPage
        '
        Me.TabCommissioningPage.BackColor = System.Drawing.Color.White
        Me.TabCommissioningPage.Controls.Add(Me.TextBox1)
        Me.TabCommissioningPage.Controls.Add(Me.lblCommishBACnet)
        Me.TabCommissioningPage.Controls.Add(Me.Label143)
        Me.TabCommissioningPage.Controls.Add(Me.lblCommishaoScale1_FullScaleOutput)
        Me.TabCommissioningPage.Controls.Add(Me.Panel1)
        Me.TabCommissioningPage.Controls.Add(Me.Label145)
        Me.TabCommissioningPage.Controls.Add(Me.Label146)
        Me.TabCommissioningPage.Controls.Add(Me.lblCommishaoDataSource1)
        Me.TabCommissioningPage.Controls.Add(Me.lblCommishaoCfg1)
        Me.TabCommissioningPage.Controls.Add(Me.Label117)
        Me.TabCommissioningPage.Controls.Add(Me.Label121)
        Me.TabCommissioningPage.Controls.Add(Me.Label139)
        Me.TabCommissioningPage.Controls.Add(Me.lblCommishModelNumber)
        Me.TabCommissioningPage.Controls.Add(Me.lblCommishTagName)
        Me.TabCommissioningPage.Controls.Add(Me.lblCommisheSn)
        Me.TabCommissioningPage.Controls.Add(Me.Label71)
        Me.TabCommissioningPage.Controls.Add(Me.Label73)
        Me.TabCommissioningPage.Controls.Add(Me.Label76)
        Me.TabCommissioningPage.Controls.Add(Me.Label79)
        Me.TabCommissioningPage.Controls.Add(Me.Label80)
        Me.TabCommissioningPage.Controls.Add(Me.lblCommishbacDevId)
        Me.TabCommissioningPage.Controls.Add(Me.lblCommishbacdeviceobjectDescription)
        Me.TabCommissioningPage.Controls.Add(Me.lblCommishbacDeviceobjectName)
        Me.TabCommissioningPage.Controls.Add(Me.lblCommishbacBaud)
        Me.TabCommissioningPage.Controls.Add(Me.lblCommishmacAddr)
        Me.TabCommissioningPage.Controls.Add(Me.Label58)
        Me.TabCommissioningPage.Controls.Add(Me.Label60)
        Me.TabCommissioningPage.Controls.Add(Me.Label62)
        Me.TabCommissioningPage.Controls.Add(Me.Label63)
        Me.TabCommissioningPage.Controls.Add(Me.lblCommishfpmCalLoHz)
        Me.TabCommissioningPage.Controls.Add(Me.Label70)
        Me.TabCommissioningPage.Controls.Add(Me.lblCommishfpmCalHighFpm)
        Me.TabCommissioningPage.Controls.Add(Me.lblCommishfpmCalhighHz)
        Me.TabCommissioningPage.Controls.Add(Me.lblCommishfpmCalLoFpm)
        Me.TabCommissioningPage.Controls.Add(Me.Label57)
        Me.TabCommissioningPage.Controls.Add(Me.Label134)
        Me.TabCommissioningPage.Controls.Add(Me.Label141)
        Me.TabCommissioningPage.Controls.Add(Me.lblCommishMaxCfm)
        Me.TabCommissioningPage.Controls.Add(Me.lblCommishAdjVol1)
        Me.TabCommissioningPage.Location = New System.Drawing.Point(4, 28)
        Me.TabCommissioningPage.Name = "TabCommissioningPage"
        Me.TabCommissioningPage.Padding = New System.Windows.Forms.Padding(3)
        Me.TabCommissioningPage.Size = New System.Drawing.Size(704, 625)
        Me.TabCommissioningPage.TabIndex = 4
        Me.TabCommissioningPage.Text = "Balancer Info"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(11, 350)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(685, 267)
        Me.TextBox1.TabIndex = 255
        Me.TextBox1.Text = "This text IS NOT saved to the device." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Use the Print Function and print to a PDF file t" & _
    "o save your notes."
        '
        'lblCommishBACnet
        '
        Me.lblCommishBACnet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishBACnet.Location = New System.Drawing.Point(328, 229)
        Me.lblCommishBACnet.Name = "lblCommishBACnet"
        Me.lblCommishBACnet.Size = New System.Drawing.Size(291, 16)
        Me.lblCommishBACnet.TabIndex = 254
        Me.lblCommishBACnet.Text = "BACnet"
        Me.lblCommishBACnet.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(370, 109)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(97, 17)
        Me.Label143.TabIndex = 253
        Me.Label143.Text = "AO Full Scale:"
        '
        'lblCommishaoScale1_FullScaleOutput
        '
        Me.lblCommishaoScale1_FullScaleOutput.AutoSize = True
        Me.lblCommishaoScale1_FullScaleOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishaoScale1_FullScaleOutput.Location = New System.Drawing.Point(473, 109)
        Me.lblCommishaoScale1_FullScaleOutput.Name = "lblCommishaoScale1_FullScaleOutput"
        Me.lblCommishaoScale1_FullScaleOutput.Size = New System.Drawing.Size(175, 17)
        Me.lblCommishaoScale1_FullScaleOutput.TabIndex = 252
        Me.lblCommishaoScale1_FullScaleOutput.Text = "aoScale1_FullScaleOutput"
        Me.lblCommishaoScale1_FullScaleOutput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.Valdarel_color_Logo_BG
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(172, 82)
        Me.Panel1.TabIndex = 251
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(343, 92)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(124, 17)
        Me.Label145.TabIndex = 249
        Me.Label145.Text = "AO Signal Source:"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(356, 73)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(111, 17)
        Me.Label146.TabIndex = 248
        Me.Label146.Text = "AO Signal Type:"
        '
        'lblCommishaoDataSource1
        '
        Me.lblCommishaoDataSource1.AutoSize = True
        Me.lblCommishaoDataSource1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishaoDataSource1.Location = New System.Drawing.Point(473, 92)
        Me.lblCommishaoDataSource1.Name = "lblCommishaoDataSource1"
        Me.lblCommishaoDataSource1.Size = New System.Drawing.Size(107, 17)
        Me.lblCommishaoDataSource1.TabIndex = 247
        Me.lblCommishaoDataSource1.Text = "aoDataSource1"
        Me.lblCommishaoDataSource1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCommishaoCfg1
        '
        Me.lblCommishaoCfg1.AutoSize = True
        Me.lblCommishaoCfg1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishaoCfg1.Location = New System.Drawing.Point(473, 73)
        Me.lblCommishaoCfg1.Name = "lblCommishaoCfg1"
        Me.lblCommishaoCfg1.Size = New System.Drawing.Size(53, 17)
        Me.lblCommishaoCfg1.TabIndex = 246
        Me.lblCommishaoCfg1.Text = "aoCfg1"
        Me.lblCommishaoCfg1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(363, 56)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(104, 17)
        Me.Label117.TabIndex = 245
        Me.Label117.Text = "Model Number:"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(389, 39)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(78, 17)
        Me.Label121.TabIndex = 244
        Me.Label121.Text = "Tag Name:"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(430, 22)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(37, 17)
        Me.Label139.TabIndex = 243
        Me.Label139.Text = "eSn:"
        '
        'lblCommishModelNumber
        '
        Me.lblCommishModelNumber.AutoSize = True
        Me.lblCommishModelNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishModelNumber.Location = New System.Drawing.Point(473, 56)
        Me.lblCommishModelNumber.Name = "lblCommishModelNumber"
        Me.lblCommishModelNumber.Size = New System.Drawing.Size(96, 17)
        Me.lblCommishModelNumber.TabIndex = 242
        Me.lblCommishModelNumber.Text = "ModelNumber"
        Me.lblCommishModelNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCommishTagName
        '
        Me.lblCommishTagName.AutoSize = True
        Me.lblCommishTagName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishTagName.Location = New System.Drawing.Point(473, 39)
        Me.lblCommishTagName.Name = "lblCommishTagName"
        Me.lblCommishTagName.Size = New System.Drawing.Size(70, 17)
        Me.lblCommishTagName.TabIndex = 241
        Me.lblCommishTagName.Text = "TagName"
        Me.lblCommishTagName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCommisheSn
        '
        Me.lblCommisheSn.AutoSize = True
        Me.lblCommisheSn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommisheSn.Location = New System.Drawing.Point(473, 22)
        Me.lblCommisheSn.Name = "lblCommisheSn"
        Me.lblCommisheSn.Size = New System.Drawing.Size(33, 17)
        Me.lblCommisheSn.TabIndex = 240
        Me.lblCommisheSn.Text = "eSn"
        Me.lblCommisheSn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(349, 311)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(118, 16)
        Me.Label71.TabIndex = 233
        Me.Label71.Text = "BACnet Device ID:"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(285, 295)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(182, 16)
        Me.Label73.TabIndex = 231
        Me.Label73.Text = "BACnet Dev. Obj. Description"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(313, 278)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(154, 16)
        Me.Label76.TabIndex = 230
        Me.Label76.Text = "BACnet Dev. Obj. Name:"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(344, 261)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(123, 16)
        Me.Label79.TabIndex = 229
        Me.Label79.Text = "BACnet Baud Rate:"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(325, 245)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(142, 16)
        Me.Label80.TabIndex = 228
        Me.Label80.Text = "BACnet MAC Address:"
        '
        'lblCommishbacDevId
        '
        Me.lblCommishbacDevId.AutoSize = True
        Me.lblCommishbacDevId.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishbacDevId.Location = New System.Drawing.Point(473, 312)
        Me.lblCommishbacDevId.Name = "lblCommishbacDevId"
        Me.lblCommishbacDevId.Size = New System.Drawing.Size(67, 16)
        Me.lblCommishbacDevId.TabIndex = 227
        Me.lblCommishbacDevId.Text = "bacDevId"
        '
        'lblCommishbacdeviceobjectDescription
        '
        Me.lblCommishbacdeviceobjectDescription.AutoSize = True
        Me.lblCommishbacdeviceobjectDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishbacdeviceobjectDescription.Location = New System.Drawing.Point(473, 295)
        Me.lblCommishbacdeviceobjectDescription.Name = "lblCommishbacdeviceobjectDescription"
        Me.lblCommishbacdeviceobjectDescription.Size = New System.Drawing.Size(177, 16)
        Me.lblCommishbacdeviceobjectDescription.TabIndex = 225
        Me.lblCommishbacdeviceobjectDescription.Text = "bacdeviceobjectDescription"
        '
        'lblCommishbacDeviceobjectName
        '
        Me.lblCommishbacDeviceobjectName.AutoSize = True
        Me.lblCommishbacDeviceobjectName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishbacDeviceobjectName.Location = New System.Drawing.Point(473, 278)
        Me.lblCommishbacDeviceobjectName.Name = "lblCommishbacDeviceobjectName"
        Me.lblCommishbacDeviceobjectName.Size = New System.Drawing.Size(148, 16)
        Me.lblCommishbacDeviceobjectName.TabIndex = 224
        Me.lblCommishbacDeviceobjectName.Text = "bacDeviceobjectName"
        '
        'lblCommishbacBaud
        '
        Me.lblCommishbacBaud.AutoSize = True
        Me.lblCommishbacBaud.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishbacBaud.Location = New System.Drawing.Point(473, 261)
        Me.lblCommishbacBaud.Name = "lblCommishbacBaud"
        Me.lblCommishbacBaud.Size = New System.Drawing.Size(192, 16)
        Me.lblCommishbacBaud.TabIndex = 223
        Me.lblCommishbacBaud.Text = "BACnet Hardware Not Installed"
        '
        'lblCommishmacAddr
        '
        Me.lblCommishmacAddr.AutoSize = True
        Me.lblCommishmacAddr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishmacAddr.Location = New System.Drawing.Point(473, 245)
        Me.lblCommishmacAddr.Name = "lblCommishmacAddr"
        Me.lblCommishmacAddr.Size = New System.Drawing.Size(63, 16)
        Me.lblCommishmacAddr.TabIndex = 222
        Me.lblCommishmacAddr.Text = "macAddr"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(399, 156)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(68, 16)
        Me.Label58.TabIndex = 221
        Me.Label58.Text = "Cal Lo Hz:"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(354, 206)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(113, 16)
        Me.Label60.TabIndex = 220
        Me.Label60.Text = "Cal High Velocity:"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(387, 190)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(81, 16)
        Me.Label62.TabIndex = 219
        Me.Label62.Text = "Cal High Hz:"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(367, 173)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(100, 16)
        Me.Label63.TabIndex = 218
        Me.Label63.Text = "Cal Lo Velocity:"
        '
        'lblCommishfpmCalLoHz
        '
        Me.lblCommishfpmCalLoHz.AutoSize = True
        Me.lblCommishfpmCalLoHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishfpmCalLoHz.Location = New System.Drawing.Point(473, 156)
        Me.lblCommishfpmCalLoHz.Name = "lblCommishfpmCalLoHz"
        Me.lblCommishfpmCalLoHz.Size = New System.Drawing.Size(81, 16)
        Me.lblCommishfpmCalLoHz.TabIndex = 217
        Me.lblCommishfpmCalLoHz.Text = "fpmCalLoHz"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(408, 136)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(161, 16)
        Me.Label70.TabIndex = 216
        Me.Label70.Text = "Sensor 1-2 Calibration"
        '
        'lblCommishfpmCalHighFpm
        '
        Me.lblCommishfpmCalHighFpm.AutoSize = True
        Me.lblCommishfpmCalHighFpm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishfpmCalHighFpm.Location = New System.Drawing.Point(473, 207)
        Me.lblCommishfpmCalHighFpm.Name = "lblCommishfpmCalHighFpm"
        Me.lblCommishfpmCalHighFpm.Size = New System.Drawing.Size(105, 16)
        Me.lblCommishfpmCalHighFpm.TabIndex = 215
        Me.lblCommishfpmCalHighFpm.Text = "fpmCalHighFpm"
        '
        'lblCommishfpmCalhighHz
        '
        Me.lblCommishfpmCalhighHz.AutoSize = True
        Me.lblCommishfpmCalhighHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishfpmCalhighHz.Location = New System.Drawing.Point(474, 190)
        Me.lblCommishfpmCalhighHz.Name = "lblCommishfpmCalhighHz"
        Me.lblCommishfpmCalhighHz.Size = New System.Drawing.Size(91, 16)
        Me.lblCommishfpmCalhighHz.TabIndex = 214
        Me.lblCommishfpmCalhighHz.Text = "fpmCalhighHz"
        '
        'lblCommishfpmCalLoFpm
        '
        Me.lblCommishfpmCalLoFpm.AutoSize = True
        Me.lblCommishfpmCalLoFpm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishfpmCalLoFpm.Location = New System.Drawing.Point(473, 173)
        Me.lblCommishfpmCalLoFpm.Name = "lblCommishfpmCalLoFpm"
        Me.lblCommishfpmCalLoFpm.Size = New System.Drawing.Size(92, 16)
        Me.lblCommishfpmCalLoFpm.TabIndex = 213
        Me.lblCommishfpmCalLoFpm.Text = "fpmCalLoFpm"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(6, 330)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(114, 17)
        Me.Label57.TabIndex = 193
        Me.Label57.Text = "FIELD NOTES:"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(100, 131)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(102, 16)
        Me.Label134.TabIndex = 191
        Me.Label134.Text = "Balancer Offset:"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(39, 151)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(163, 16)
        Me.Label141.TabIndex = 184
        Me.Label141.Text = "Full Scale Volume Range:"
        '
        'lblCommishMaxCfm
        '
        Me.lblCommishMaxCfm.AutoSize = True
        Me.lblCommishMaxCfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishMaxCfm.Location = New System.Drawing.Point(208, 151)
        Me.lblCommishMaxCfm.Name = "lblCommishMaxCfm"
        Me.lblCommishMaxCfm.Size = New System.Drawing.Size(56, 16)
        Me.lblCommishMaxCfm.TabIndex = 178
        Me.lblCommishMaxCfm.Text = "maxCfm"
        '
        'lblCommishAdjVol1
        '
        Me.lblCommishAdjVol1.AutoSize = True
        Me.lblCommishAdjVol1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishAdjVol1.Location = New System.Drawing.Point(208, 131)
        Me.lblCommishAdjVol1.Name = "lblCommishAdjVol1"
        Me.lblCommishAdjVol1.Size = New System.Drawing.Size(54, 16)
        Me.lblCommishAdjVol1.TabIndex = 170
        Me.lblCommishAdjVol1.Text = "adjVol1"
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
        Me.PrintDialog1.AllowPrintToFile = False
        Me.PrintDialog1.UseEXDialog = True
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem1})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(737, 24)
        Me.MenuStrip.TabIndex = 10
        Me.MenuStrip.Text = "MenuStrip1"
        '
        'PrintToolStripMenuItem1
        '
        Me.PrintToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AllTabsToolStripMenuItem, Me.CurrentTabToolStripMenuItem})
        Me.PrintToolStripMenuItem1.Name = "PrintToolStripMenuItem1"
        Me.PrintToolStripMenuItem1.Size = New System.Drawing.Size(44, 20)
        Me.PrintToolStripMenuItem1.Text = "Print"
        '
        'AllTabsToolStripMenuItem
        '
        Me.AllTabsToolStripMenuItem.Name = "AllTabsToolStripMenuItem"
        Me.AllTabsToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.AllTabsToolStripMenuItem.Text = "All Tabs"
        '
        'CurrentTabToolStripMenuItem
        '
        Me.CurrentTabToolStripMenuItem.Name = "CurrentTabToolStripMenuItem"
        Me.CurrentTabToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.CurrentTabToolStripMenuItem.Text = "Current Tab"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(24, 684)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(372, 13)
        Me.Label140.TabIndex = 12
        Me.Label140.Text = "GARVIDEX Airflow Transmitter               Valdarel LLC                www.valdarelllc.co" & _
    "m "
        '
        'lblDateTimeStamp
        '
        Me.lblDateTimeStamp.AutoSize = True
        Me.lblDateTimeStamp.Location = New System.Drawing.Point(571, 684)
        Me.lblDateTimeStamp.Name = "lblDateTimeStamp"
        Me.lblDateTimeStamp.Size = New System.Drawing.Size(51, 13)
        Me.lblDateTimeStamp.TabIndex = 11
        Me.lblDateTimeStamp.Text = "Label143"
        Me.lblDateTimeStamp.Visible = False
        '
        'frmViewTransmitterParameters
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(737, 706)
        Me.Controls.Add(Me.Label140)
        Me.Controls.Add(Me.lblDateTimeStamp)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.tcTransmitterParameters)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmViewTransmitterParameters"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "View GARVIDEX3000 Parameters"
        Me.tcTransmitterParameters.ResumeLayout(False)
        Me.TabAdjustment.ResumeLayout(False)
        Me.TabAdjustment.PerformLayout()
        Me.TabCalibration.ResumeLayout(False)
        Me.TabCalibration.PerformLayout()
        Me.TabConfiguration.ResumeLayout(False)
        Me.TabConfiguration.PerformLayout()
        Me.TabInformation.ResumeLayout(False)
        Me.TabInformation.PerformLayout()
        Me.TabCommissioningPage.ResumeLayout(False)
        Me.TabCommissioningPage.PerformLayout()
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
