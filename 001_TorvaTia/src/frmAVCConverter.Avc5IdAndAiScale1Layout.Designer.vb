Partial Class frmAVCConverter
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()


        Label10.Size = New System.Drawing.Size(74, 13)
        Label10.TabIndex = 100
        Label10.Text = "(CAV 0 Name)"
        '
        'Label640
        '
        Label640.AutoSize = True
        Label640.Enabled = False
        Label640.Location = New System.Drawing.Point(85, 494)
        Label640.Name = "Label640"
        Label640.Size = New System.Drawing.Size(78, 13)
        Label640.TabIndex = 85
        Label640.Text = "BT Configured:"
        Label640.Visible = False
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Enabled = False
        Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.Location = New System.Drawing.Point(314, 572)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(69, 13)
        Label11.TabIndex = 99
        Label11.Text = "(AccuNet ID)"
        Label11.Visible = False
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Enabled = False
        Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label13.Location = New System.Drawing.Point(314, 520)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(130, 13)
        Label13.TabIndex = 96
        Label13.Text = "(BT Requests Timeout [s])"
        Label13.Visible = False
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.Location = New System.Drawing.Point(313, 155)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(113, 13)
        Label12.TabIndex = 98
        Label12.Text = "(MAC Address [1-127])"
        '
        'Label639
        '
        Label639.AutoSize = True
        Label639.Enabled = False
        Label639.Location = New System.Drawing.Point(55, 520)
        Label639.Name = "Label639"
        Label639.Size = New System.Drawing.Size(108, 13)
        Label639.TabIndex = 86
        Label639.Text = "BT Request Timeout:"
        Label639.Visible = False
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label17.Location = New System.Drawing.Point(314, 129)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(62, 13)
        Label17.TabIndex = 92
        Label17.Text = "(CPU Type)"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Enabled = False
        Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.Location = New System.Drawing.Point(314, 494)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(104, 13)
        Label14.TabIndex = 95
        Label14.Text = "(BT Configured Flag)"
        Label14.Visible = False
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label18.Location = New System.Drawing.Point(314, 103)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(49, 13)
        Label18.TabIndex = 91
        Label18.Text = "(CPU ID)"
        '
        'Label638
        '
        Label638.AutoSize = True
        Label638.Enabled = False
        Label638.Location = New System.Drawing.Point(74, 546)
        Label638.Name = "Label638"
        Label638.Size = New System.Drawing.Size(89, 13)
        Label638.TabIndex = 87
        Label638.Text = "BT Auto-Refresh:"
        Label638.Visible = False
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label19.Location = New System.Drawing.Point(314, 77)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(85, 13)
        Label19.TabIndex = 90
        Label19.Text = "(Display Version)"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Enabled = False
        Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label15.Location = New System.Drawing.Point(313, 468)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(92, 13)
        Label15.TabIndex = 94
        Label15.Text = "(BT Enabled Flag)"
        Label15.Visible = False
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label20.Location = New System.Drawing.Point(314, 51)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(119, 13)
        Label20.TabIndex = 89
        Label20.Text = "(Firmware Version Time)"
        '
        'Label1603
        '
        Label1603.AutoSize = True
        Label1603.Enabled = False
        Label1603.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1603.Location = New System.Drawing.Point(314, 546)
        Label1603.Name = "Label1603"
        Label1603.Size = New System.Drawing.Size(132, 13)
        Label1603.TabIndex = 97
        Label1603.Text = "(BT Auto Refresh Time [s])"
        Label1603.Visible = False
        '
        'Label637
        '
        Label637.AutoSize = True
        Label637.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label637.Location = New System.Drawing.Point(313, 25)
        Label637.Name = "Label637"
        Label637.Size = New System.Drawing.Size(140, 13)
        Label637.TabIndex = 88
        Label637.Text = "(Firmware Version and Date)"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Enabled = False
        Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label16.Location = New System.Drawing.Point(314, 442)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(80, 13)
        Label16.TabIndex = 93
        Label16.Text = "(BT Tag Name)"
        Label16.Visible = False
        '
        'Label642
        '
        Label642.AutoSize = True
        Label642.Location = New System.Drawing.Point(81, 77)
        Label642.Name = "Label642"
        Label642.Size = New System.Drawing.Size(82, 13)
        Label642.TabIndex = 83
        Label642.Text = "Display Version:"
        '
        'Label643
        '
        Label643.AutoSize = True
        Label643.Location = New System.Drawing.Point(85, 51)
        Label643.Name = "Label643"
        Label643.Size = New System.Drawing.Size(78, 13)
        Label643.TabIndex = 82
        Label643.Text = "Firmware Date:"
        '
        'Label644
        '
        Label644.AutoSize = True
        Label644.Location = New System.Drawing.Point(76, 416)
        Label644.Name = "Label644"
        Label644.Size = New System.Drawing.Size(87, 13)
        Label644.TabIndex = 81
        Label644.Text = "Active Channels:"
        '
        'Label1588
        '
        Label1588.AutoSize = True
        Label1588.Location = New System.Drawing.Point(87, 390)
        Label1588.Name = "Label1588"
        Label1588.Size = New System.Drawing.Size(76, 13)
        Label1588.TabIndex = 80
        Label1588.Text = "Serial Number:"
        '
        'Label1589
        '
        Label1589.AutoSize = True
        Label1589.Location = New System.Drawing.Point(103, 364)
        Label1589.Name = "Label1589"
        Label1589.Size = New System.Drawing.Size(60, 13)
        Label1589.TabIndex = 79
        Label1589.Text = "BACnet ID:"
        '
        'Label1590
        '
        Label1590.AutoSize = True
        Label1590.Location = New System.Drawing.Point(104, 338)
        Label1590.Name = "Label1590"
        Label1590.Size = New System.Drawing.Size(59, 13)
        Label1590.TabIndex = 78
        Label1590.Text = "MFR Date:"
        '
        'Label1591
        '
        Label1591.AutoSize = True
        Label1591.Location = New System.Drawing.Point(124, 311)
        Label1591.Name = "Label1591"
        Label1591.Size = New System.Drawing.Size(39, 13)
        Label1591.TabIndex = 77
        Label1591.Text = "Model:"
        '
        'Label1592
        '
        Label1592.AutoSize = True
        Label1592.Location = New System.Drawing.Point(97, 285)
        Label1592.Name = "Label1592"
        Label1592.Size = New System.Drawing.Size(66, 13)
        Label1592.TabIndex = 76
        Label1592.Text = "Device Tag:"
        '
        'Label1593
        '
        Label1593.AutoSize = True
        Label1593.Location = New System.Drawing.Point(82, 259)
        Label1593.Name = "Label1593"
        Label1593.Size = New System.Drawing.Size(81, 13)
        Label1593.TabIndex = 75
        Label1593.Text = "cavSetName=3"
        '
        'Label1594
        '
        Label1594.AutoSize = True
        Label1594.Location = New System.Drawing.Point(82, 233)
        Label1594.Name = "Label1594"
        Label1594.Size = New System.Drawing.Size(81, 13)
        Label1594.TabIndex = 74
        Label1594.Text = "cavSetName=2"
        '
        'Label1595
        '
        Label1595.AutoSize = True
        Label1595.Location = New System.Drawing.Point(82, 207)
        Label1595.Name = "Label1595"
        Label1595.Size = New System.Drawing.Size(81, 13)
        Label1595.TabIndex = 73
        Label1595.Text = "cavSetName=1"
        '
        'Label1596
        '
        Label1596.AutoSize = True
        Label1596.Location = New System.Drawing.Point(82, 181)
        Label1596.Name = "Label1596"
        Label1596.Size = New System.Drawing.Size(81, 13)
        Label1596.TabIndex = 72
        Label1596.Text = "cavSetName=0"
        '
        'Label1597
        '
        Label1597.AutoSize = True
        Label1597.Enabled = False
        Label1597.Location = New System.Drawing.Point(87, 572)
        Label1597.Name = "Label1597"
        Label1597.Size = New System.Drawing.Size(76, 13)
        Label1597.TabIndex = 71
        Label1597.Text = "AimAccunetId:"
        Label1597.Visible = False
        '
        'Label1598
        '
        Label1598.AutoSize = True
        Label1598.Location = New System.Drawing.Point(89, 155)
        Label1598.Name = "Label1598"
        Label1598.Size = New System.Drawing.Size(74, 13)
        Label1598.TabIndex = 70
        Label1598.Text = "MAC Address:"
        '
        'Label1600
        '
        Label1600.AutoSize = True
        Label1600.Location = New System.Drawing.Point(104, 129)
        Label1600.Name = "Label1600"
        Label1600.Size = New System.Drawing.Size(59, 13)
        Label1600.TabIndex = 68
        Label1600.Text = "CPU Type:"
        '
        'Label1601
        '
        Label1601.AutoSize = True
        Label1601.Location = New System.Drawing.Point(117, 103)
        Label1601.Name = "Label1601"
        Label1601.Size = New System.Drawing.Size(46, 13)
        Label1601.TabIndex = 67
        Label1601.Text = "CPU ID:"
        '
        'Label1602
        '
        Label1602.AutoSize = True
        Label1602.Location = New System.Drawing.Point(73, 25)
        Label1602.Name = "Label1602"
        Label1602.Size = New System.Drawing.Size(90, 13)
        Label1602.TabIndex = 66
        Label1602.Text = "Firmware Version:"
        '
        'tbAVC5_ActiveChannels
        '
        tbAVC5_ActiveChannels.Location = New System.Drawing.Point(169, 413)
        tbAVC5_ActiveChannels.Name = "tbAVC5_ActiveChannels"
        tbAVC5_ActiveChannels.ReadOnly = True
        tbAVC5_ActiveChannels.Size = New System.Drawing.Size(138, 20)
        tbAVC5_ActiveChannels.TabIndex = 58
        tbAVC5_ActiveChannels.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_ElecSerialNumber
        '
        tbAVC5_ElecSerialNumber.Location = New System.Drawing.Point(169, 387)
        tbAVC5_ElecSerialNumber.Name = "tbAVC5_ElecSerialNumber"
        tbAVC5_ElecSerialNumber.ReadOnly = True
        tbAVC5_ElecSerialNumber.Size = New System.Drawing.Size(138, 20)
        tbAVC5_ElecSerialNumber.TabIndex = 34
        tbAVC5_ElecSerialNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_BACnetDeviceId
        '
        tbAVC5_BACnetDeviceId.Location = New System.Drawing.Point(169, 361)
        tbAVC5_BACnetDeviceId.Name = "tbAVC5_BACnetDeviceId"
        tbAVC5_BACnetDeviceId.ReadOnly = True
        tbAVC5_BACnetDeviceId.Size = New System.Drawing.Size(138, 20)
        tbAVC5_BACnetDeviceId.TabIndex = 33
        tbAVC5_BACnetDeviceId.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_DevMfrDate
        '
        tbAVC5_DevMfrDate.Location = New System.Drawing.Point(169, 335)
        tbAVC5_DevMfrDate.Name = "tbAVC5_DevMfrDate"
        tbAVC5_DevMfrDate.ReadOnly = True
        tbAVC5_DevMfrDate.Size = New System.Drawing.Size(138, 20)
        tbAVC5_DevMfrDate.TabIndex = 32
        tbAVC5_DevMfrDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_DevModelString
        '
        tbAVC5_DevModelString.Location = New System.Drawing.Point(169, 308)
        tbAVC5_DevModelString.Name = "tbAVC5_DevModelString"
        tbAVC5_DevModelString.ReadOnly = True
        tbAVC5_DevModelString.Size = New System.Drawing.Size(138, 20)
        tbAVC5_DevModelString.TabIndex = 31
        tbAVC5_DevModelString.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_DevTagString
        '
        tbAVC5_DevTagString.Location = New System.Drawing.Point(169, 282)
        tbAVC5_DevTagString.Name = "tbAVC5_DevTagString"
        tbAVC5_DevTagString.ReadOnly = True
        tbAVC5_DevTagString.Size = New System.Drawing.Size(138, 20)
        tbAVC5_DevTagString.TabIndex = 30
        tbAVC5_DevTagString.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_cavSetName4
        '
        tbAVC5_cavSetName4.Location = New System.Drawing.Point(169, 256)
        tbAVC5_cavSetName4.Name = "tbAVC5_cavSetName4"
        tbAVC5_cavSetName4.ReadOnly = True
        tbAVC5_cavSetName4.Size = New System.Drawing.Size(138, 20)
        tbAVC5_cavSetName4.TabIndex = 29
        tbAVC5_cavSetName4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_cavSetName3
        '
        tbAVC5_cavSetName3.Location = New System.Drawing.Point(169, 230)
        tbAVC5_cavSetName3.Name = "tbAVC5_cavSetName3"
        tbAVC5_cavSetName3.ReadOnly = True
        tbAVC5_cavSetName3.Size = New System.Drawing.Size(138, 20)
        tbAVC5_cavSetName3.TabIndex = 28
        tbAVC5_cavSetName3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_cavSetName2
        '
        tbAVC5_cavSetName2.Location = New System.Drawing.Point(169, 204)
        tbAVC5_cavSetName2.Name = "tbAVC5_cavSetName2"
        tbAVC5_cavSetName2.ReadOnly = True
        tbAVC5_cavSetName2.Size = New System.Drawing.Size(138, 20)
        tbAVC5_cavSetName2.TabIndex = 27
        tbAVC5_cavSetName2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_cavSetName1
        '
        tbAVC5_cavSetName1.Location = New System.Drawing.Point(169, 178)
        tbAVC5_cavSetName1.Name = "tbAVC5_cavSetName1"
        tbAVC5_cavSetName1.ReadOnly = True
        tbAVC5_cavSetName1.Size = New System.Drawing.Size(138, 20)
        tbAVC5_cavSetName1.TabIndex = 26
        tbAVC5_cavSetName1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_AccunetId
        '
        tbAVC5_AccunetId.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        tbAVC5_AccunetId.Enabled = False
        tbAVC5_AccunetId.Location = New System.Drawing.Point(169, 569)
        tbAVC5_AccunetId.Name = "tbAVC5_AccunetId"
        tbAVC5_AccunetId.ReadOnly = True
        tbAVC5_AccunetId.Size = New System.Drawing.Size(138, 20)
        tbAVC5_AccunetId.TabIndex = 25
        tbAVC5_AccunetId.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC5_AccunetId.Visible = False
        '
        'tbAVC5_macAddress
        '
        tbAVC5_macAddress.Location = New System.Drawing.Point(169, 152)
        tbAVC5_macAddress.Name = "tbAVC5_macAddress"
        tbAVC5_macAddress.ReadOnly = True
        tbAVC5_macAddress.Size = New System.Drawing.Size(138, 20)
        tbAVC5_macAddress.TabIndex = 24
        tbAVC5_macAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_CpuType
        '
        tbAVC5_CpuType.Location = New System.Drawing.Point(169, 126)
        tbAVC5_CpuType.Name = "tbAVC5_CpuType"
        tbAVC5_CpuType.ReadOnly = True
        tbAVC5_CpuType.Size = New System.Drawing.Size(138, 20)
        tbAVC5_CpuType.TabIndex = 19
        tbAVC5_CpuType.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_CpuIdNumber
        '
        tbAVC5_CpuIdNumber.Location = New System.Drawing.Point(169, 100)
        tbAVC5_CpuIdNumber.Name = "tbAVC5_CpuIdNumber"
        tbAVC5_CpuIdNumber.ReadOnly = True
        tbAVC5_CpuIdNumber.Size = New System.Drawing.Size(138, 20)
        tbAVC5_CpuIdNumber.TabIndex = 18
        tbAVC5_CpuIdNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_DisplayVersion
        '
        tbAVC5_DisplayVersion.Location = New System.Drawing.Point(169, 74)
        tbAVC5_DisplayVersion.Name = "tbAVC5_DisplayVersion"
        tbAVC5_DisplayVersion.ReadOnly = True
        tbAVC5_DisplayVersion.Size = New System.Drawing.Size(138, 20)
        tbAVC5_DisplayVersion.TabIndex = 17
        tbAVC5_DisplayVersion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_CompileDate
        '
        tbAVC5_CompileDate.Location = New System.Drawing.Point(169, 48)
        tbAVC5_CompileDate.Name = "tbAVC5_CompileDate"
        tbAVC5_CompileDate.ReadOnly = True
        tbAVC5_CompileDate.Size = New System.Drawing.Size(138, 20)
        tbAVC5_CompileDate.TabIndex = 16
        tbAVC5_CompileDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_TransmitterVersion
        '
        tbAVC5_TransmitterVersion.Location = New System.Drawing.Point(169, 22)
        tbAVC5_TransmitterVersion.Name = "tbAVC5_TransmitterVersion"
        tbAVC5_TransmitterVersion.ReadOnly = True
        tbAVC5_TransmitterVersion.Size = New System.Drawing.Size(138, 20)
        tbAVC5_TransmitterVersion.TabIndex = 15
        tbAVC5_TransmitterVersion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tpAVC5_AI
        '
        tpAVC5_AI.BackColor = System.Drawing.Color.Cornsilk
        tpAVC5_AI.Controls.Add(Me.tcAVC5_aiScale)
        tpAVC5_AI.Location = New System.Drawing.Point(4, 73)
        tpAVC5_AI.Name = "tpAVC5_AI"
        tpAVC5_AI.Padding = New System.Windows.Forms.Padding(3)
        tpAVC5_AI.Size = New System.Drawing.Size(509, 600)
        tpAVC5_AI.TabIndex = 1
        tpAVC5_AI.Text = "Analog Input"
        '
        'tcAVC5_aiScale
        '
        tcAVC5_aiScale.Appearance = System.Windows.Forms.TabAppearance.Buttons
        tcAVC5_aiScale.Controls.Add(Me.tpAVC5_aiScale1)
        tcAVC5_aiScale.Controls.Add(Me.tpAVC5_aiScale2)
        tcAVC5_aiScale.Controls.Add(Me.tpAVC5_aiScale3)
        tcAVC5_aiScale.Controls.Add(Me.tpAVC5_aiScale4)
        tcAVC5_aiScale.ImeMode = System.Windows.Forms.ImeMode.NoControl
        tcAVC5_aiScale.Location = New System.Drawing.Point(4, 0)
        tcAVC5_aiScale.Multiline = True
        tcAVC5_aiScale.Name = "tcAVC5_aiScale"
        tcAVC5_aiScale.SelectedIndex = 0
        tcAVC5_aiScale.Size = New System.Drawing.Size(502, 648)
        tcAVC5_aiScale.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        tcAVC5_aiScale.TabIndex = 0
        '
        'tpAVC5_aiScale1
        '
        tpAVC5_aiScale1.BackColor = System.Drawing.Color.Cornsilk
        tpAVC5_aiScale1.Controls.Add(Label785)
        tpAVC5_aiScale1.Controls.Add(tbAVC5_aiScale1_Vref)
        tpAVC5_aiScale1.Controls.Add(Label786)
        tpAVC5_aiScale1.Controls.Add(Label93)
        tpAVC5_aiScale1.Controls.Add(tbAVC5_aiScale1_PrimaryCal2y)
        tpAVC5_aiScale1.Controls.Add(Label94)
        tpAVC5_aiScale1.Controls.Add(Label78)
        tpAVC5_aiScale1.Controls.Add(Label79)
        tpAVC5_aiScale1.Controls.Add(Label80)
        tpAVC5_aiScale1.Controls.Add(Label81)
        tpAVC5_aiScale1.Controls.Add(Label82)
        tpAVC5_aiScale1.Controls.Add(Label83)
        tpAVC5_aiScale1.Controls.Add(Label84)
        tpAVC5_aiScale1.Controls.Add(Label85)
        tpAVC5_aiScale1.Controls.Add(Label86)
        tpAVC5_aiScale1.Controls.Add(Label87)
        tpAVC5_aiScale1.Controls.Add(Label88)
        tpAVC5_aiScale1.Controls.Add(Label89)
        tpAVC5_aiScale1.Controls.Add(Label90)
        tpAVC5_aiScale1.Controls.Add(Label91)
        tpAVC5_aiScale1.Controls.Add(Label92)
        tpAVC5_aiScale1.Controls.Add(tbAVC5_aiScale1_MaxInput)
        tpAVC5_aiScale1.Controls.Add(tbAVC5_aiScale1_MinInput)
        tpAVC5_aiScale1.Controls.Add(tbAVC5_aiScale1_SecondaryCal2y)
        tpAVC5_aiScale1.Controls.Add(tbAVC5_aiScale1_SecondaryCal2x)
        tpAVC5_aiScale1.Controls.Add(tbAVC5_aiScale1_SecondaryCal1y)
        tpAVC5_aiScale1.Controls.Add(tbAVC5_aiScale1_TypeP4)
        tpAVC5_aiScale1.Controls.Add(tbAVC5_aiScale1_TypeP3)
        tpAVC5_aiScale1.Controls.Add(tbAVC5_aiScale1_TypeP2)
        tpAVC5_aiScale1.Controls.Add(tbAVC5_aiScale1_TypeP1)
        tpAVC5_aiScale1.Controls.Add(tbAVC5_aiScale1_Type)
        tpAVC5_aiScale1.Controls.Add(tbAVC5_aiScale1_PrimaryCal2x)
        tpAVC5_aiScale1.Controls.Add(tbAVC5_aiScale1_PrimaryCal1y)
        tpAVC5_aiScale1.Controls.Add(tbAVC5_aiScale1_PrimaryCal1x)
        tpAVC5_aiScale1.Controls.Add(tbAVC5_aiScale1_FullScaleInput)
        tpAVC5_aiScale1.Controls.Add(tbAVC5_aiScale1_SecondaryCal1x)
        tpAVC5_aiScale1.Controls.Add(Label33)
        tpAVC5_aiScale1.Controls.Add(Label47)
        tpAVC5_aiScale1.Controls.Add(Label46)
        tpAVC5_aiScale1.Controls.Add(Label34)
        tpAVC5_aiScale1.Controls.Add(Label45)
        tpAVC5_aiScale1.Controls.Add(Label44)
        tpAVC5_aiScale1.Controls.Add(Label35)
        tpAVC5_aiScale1.Controls.Add(Label43)
        tpAVC5_aiScale1.Controls.Add(Label42)
        tpAVC5_aiScale1.Controls.Add(Label36)
        tpAVC5_aiScale1.Controls.Add(Label41)
        tpAVC5_aiScale1.Controls.Add(Label40)
        tpAVC5_aiScale1.Controls.Add(Label37)
        tpAVC5_aiScale1.Controls.Add(Label39)
        tpAVC5_aiScale1.Controls.Add(Label38)
        tpAVC5_aiScale1.Location = New System.Drawing.Point(4, 25)
        tpAVC5_aiScale1.Name = "tpAVC5_aiScale1"
        tpAVC5_aiScale1.Padding = New System.Windows.Forms.Padding(3)
        tpAVC5_aiScale1.Size = New System.Drawing.Size(494, 619)
        tpAVC5_aiScale1.TabIndex = 0
        tpAVC5_aiScale1.Text = "Analog Input 1 Scale"
        tpAVC5_aiScale1.ToolTipText = "AI-1 Configuration"
        '
        'Label785
        '
        Label785.AutoSize = True
        Label785.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label785.Location = New System.Drawing.Point(280, 45)
        Label785.Name = "Label785"
        Label785.Size = New System.Drawing.Size(104, 13)
        Label785.TabIndex = 81
        Label785.Text = "(Analog Input VREF)"
        '
        'tbAVC5_aiScale1_Vref
        '
        tbAVC5_aiScale1_Vref.Location = New System.Drawing.Point(162, 42)
        tbAVC5_aiScale1_Vref.Name = "tbAVC5_aiScale1_Vref"
        tbAVC5_aiScale1_Vref.ReadOnly = True
        tbAVC5_aiScale1_Vref.Size = New System.Drawing.Size(112, 20)
        tbAVC5_aiScale1_Vref.TabIndex = 80
        tbAVC5_aiScale1_Vref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label786
        '
        Label786.AutoSize = True
        Label786.Location = New System.Drawing.Point(115, 45)
        Label786.Name = "Label786"
        Label786.Size = New System.Drawing.Size(38, 13)
        Label786.TabIndex = 79
        Label786.Text = "VREF:"
        '
        'Label93
        '
        Label93.AutoSize = True
        Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label93.Location = New System.Drawing.Point(280, 152)
        Label93.Name = "Label93"
        Label93.Size = New System.Drawing.Size(153, 13)
        Label93.TabIndex = 78
        Label93.Text = "(Primary Point 2 - Y Coordinate)"
        '
        'tbAVC5_aiScale1_PrimaryCal2y
        '
        tbAVC5_aiScale1_PrimaryCal2y.BackColor = System.Drawing.SystemColors.Control
        tbAVC5_aiScale1_PrimaryCal2y.Location = New System.Drawing.Point(162, 146)
        tbAVC5_aiScale1_PrimaryCal2y.Name = "tbAVC5_aiScale1_PrimaryCal2y"
        tbAVC5_aiScale1_PrimaryCal2y.ReadOnly = True
        tbAVC5_aiScale1_PrimaryCal2y.Size = New System.Drawing.Size(112, 20)
        tbAVC5_aiScale1_PrimaryCal2y.TabIndex = 77
        tbAVC5_aiScale1_PrimaryCal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label94
        '
        Label94.AutoSize = True
        Label94.Location = New System.Drawing.Point(19, 147)
        Label94.Name = "Label94"
        Label94.Size = New System.Drawing.Size(137, 13)
        Label94.TabIndex = 76
        Label94.Text = "Primary Calibration Point 2y:"
        '
        'Label78
        '
        Label78.AutoSize = True
        Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label78.Location = New System.Drawing.Point(280, 438)
        Label78.Name = "Label78"
        Label78.Size = New System.Drawing.Size(209, 13)
        Label78.TabIndex = 70
        Label78.Text = "(Max. Input on the Analog Input 1 channel)"
        '
        'Label79
        '
        Label79.AutoSize = True
        Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label79.Location = New System.Drawing.Point(280, 412)
        Label79.Name = "Label79"
        Label79.Size = New System.Drawing.Size(206, 13)
        Label79.TabIndex = 69
        Label79.Text = "(Min. Input on the Analog Input 1 channel)"
        '
        'Label80
        '
        Label80.AutoSize = True
        Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label80.Location = New System.Drawing.Point(280, 386)
        Label80.Name = "Label80"
        Label80.Size = New System.Drawing.Size(170, 13)
        Label80.TabIndex = 68
        Label80.Text = "(Secondary Point 2 - Y Coordinate)"
        '
        'Label81
        '
        Label81.AutoSize = True
        Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label81.Location = New System.Drawing.Point(280, 360)
        Label81.Name = "Label81"
        Label81.Size = New System.Drawing.Size(170, 13)
        Label81.TabIndex = 67
        Label81.Text = "(Secondary Point 2 - X Coordinate)"
        '
        'Label82
        '
        Label82.AutoSize = True
        Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label82.Location = New System.Drawing.Point(280, 334)
        Label82.Name = "Label82"
        Label82.Size = New System.Drawing.Size(170, 13)
        Label82.TabIndex = 66
        Label82.Text = "(Secondary Point 1 - Y Coordinate)"
        '
        'Label83
        '
        Label83.AutoSize = True
        Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label83.Location = New System.Drawing.Point(280, 282)
        Label83.Name = "Label83"
        Label83.Size = New System.Drawing.Size(166, 13)
        Label83.TabIndex = 64
        Label83.Text = "(Parameter 4 for the Analog Input)"
        '
        'Label84
        '
        Label84.AutoSize = True
        Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label84.Location = New System.Drawing.Point(280, 256)
        Label84.Name = "Label84"
        Label84.Size = New System.Drawing.Size(166, 13)
        Label84.TabIndex = 63
        Label84.Text = "(Parameter 3 for the Analog Input)"
        '
        'Label85
        '
        Label85.AutoSize = True
        Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label85.Location = New System.Drawing.Point(280, 230)
        Label85.Name = "Label85"
        Label85.Size = New System.Drawing.Size(166, 13)
        Label85.TabIndex = 62
        Label85.Text = "(Parameter 2 for the Analog Input)"
        '
        'Label86
        '
        Label86.AutoSize = True
        Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label86.Location = New System.Drawing.Point(280, 204)
        Label86.Name = "Label86"
        Label86.Size = New System.Drawing.Size(166, 13)
        Label86.TabIndex = 61
        Label86.Text = "(Parameter 1 for the Analog Input)"
        '
        'Label87
        '
        Label87.AutoSize = True
        Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label87.Location = New System.Drawing.Point(280, 178)
        Label87.Name = "Label87"
        Label87.Size = New System.Drawing.Size(197, 13)
        Label87.TabIndex = 60
        Label87.Text = "(Type of Input [Volts, Amps, Ohms, etc.])"
        '
        'Label88
        '
        Label88.AutoSize = True
        Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label88.Location = New System.Drawing.Point(280, 126)
        Label88.Name = "Label88"
        Label88.Size = New System.Drawing.Size(153, 13)
        Label88.TabIndex = 59
        Label88.Text = "(Primary Point 2 - X Coordinate)"
        '
        'Label89
        '
        Label89.AutoSize = True
        Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label89.Location = New System.Drawing.Point(280, 100)
        Label89.Name = "Label89"
        Label89.Size = New System.Drawing.Size(153, 13)
        Label89.TabIndex = 58
        Label89.Text = "(Primary Point 1 - Y Coordinate)"
        '
        'Label90
        '
        Label90.AutoSize = True
        Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label90.Location = New System.Drawing.Point(280, 74)
        Label90.Name = "Label90"
        Label90.Size = New System.Drawing.Size(153, 13)
        Label90.TabIndex = 57
        Label90.Text = "(Primary Point 1 - X Coordinate)"
        '
        'Label91
        '
        Label91.AutoSize = True
        Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label91.Location = New System.Drawing.Point(280, 19)
        Label91.Name = "Label91"
        Label91.Size = New System.Drawing.Size(122, 13)
        Label91.TabIndex = 56
        Label91.Text = "(Analog Input Full Scale)"
        '
        'Label92
        '
        Label92.AutoSize = True
        Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label92.Location = New System.Drawing.Point(280, 308)
        Label92.Name = "Label92"
        Label92.Size = New System.Drawing.Size(170, 13)
        Label92.TabIndex = 65
        Label92.Text = "(Secondary Point 1 - X Coordinate)"
        '
        'tbAVC5_aiScale1_MaxInput
        '
        tbAVC5_aiScale1_MaxInput.Location = New System.Drawing.Point(162, 432)
        tbAVC5_aiScale1_MaxInput.Name = "tbAVC5_aiScale1_MaxInput"
        tbAVC5_aiScale1_MaxInput.ReadOnly = True
        tbAVC5_aiScale1_MaxInput.Size = New System.Drawing.Size(112, 20)
        tbAVC5_aiScale1_MaxInput.TabIndex = 46
        tbAVC5_aiScale1_MaxInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale1_MinInput
        '
        tbAVC5_aiScale1_MinInput.Location = New System.Drawing.Point(162, 406)
        tbAVC5_aiScale1_MinInput.Name = "tbAVC5_aiScale1_MinInput"
        tbAVC5_aiScale1_MinInput.ReadOnly = True
        tbAVC5_aiScale1_MinInput.Size = New System.Drawing.Size(112, 20)
        tbAVC5_aiScale1_MinInput.TabIndex = 45
        tbAVC5_aiScale1_MinInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale1_SecondaryCal2y
        '
        tbAVC5_aiScale1_SecondaryCal2y.Location = New System.Drawing.Point(162, 380)
        tbAVC5_aiScale1_SecondaryCal2y.Name = "tbAVC5_aiScale1_SecondaryCal2y"
        tbAVC5_aiScale1_SecondaryCal2y.ReadOnly = True
        tbAVC5_aiScale1_SecondaryCal2y.Size = New System.Drawing.Size(112, 20)
        tbAVC5_aiScale1_SecondaryCal2y.TabIndex = 44
        tbAVC5_aiScale1_SecondaryCal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale1_SecondaryCal2x
        '
        tbAVC5_aiScale1_SecondaryCal2x.Location = New System.Drawing.Point(162, 354)
        tbAVC5_aiScale1_SecondaryCal2x.Name = "tbAVC5_aiScale1_SecondaryCal2x"
        tbAVC5_aiScale1_SecondaryCal2x.ReadOnly = True
        tbAVC5_aiScale1_SecondaryCal2x.Size = New System.Drawing.Size(112, 20)
        tbAVC5_aiScale1_SecondaryCal2x.TabIndex = 43
        tbAVC5_aiScale1_SecondaryCal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale1_SecondaryCal1y
        '
        tbAVC5_aiScale1_SecondaryCal1y.Location = New System.Drawing.Point(162, 328)
        tbAVC5_aiScale1_SecondaryCal1y.Name = "tbAVC5_aiScale1_SecondaryCal1y"
        tbAVC5_aiScale1_SecondaryCal1y.ReadOnly = True
        tbAVC5_aiScale1_SecondaryCal1y.Size = New System.Drawing.Size(112, 20)
        tbAVC5_aiScale1_SecondaryCal1y.TabIndex = 42
        tbAVC5_aiScale1_SecondaryCal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale1_TypeP4
        '
        tbAVC5_aiScale1_TypeP4.Location = New System.Drawing.Point(162, 276)
        tbAVC5_aiScale1_TypeP4.Name = "tbAVC5_aiScale1_TypeP4"
        tbAVC5_aiScale1_TypeP4.ReadOnly = True
        tbAVC5_aiScale1_TypeP4.Size = New System.Drawing.Size(112, 20)
        tbAVC5_aiScale1_TypeP4.TabIndex = 41
        tbAVC5_aiScale1_TypeP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale1_TypeP3
        '
        tbAVC5_aiScale1_TypeP3.Location = New System.Drawing.Point(162, 250)
        tbAVC5_aiScale1_TypeP3.Name = "tbAVC5_aiScale1_TypeP3"
        tbAVC5_aiScale1_TypeP3.ReadOnly = True
        tbAVC5_aiScale1_TypeP3.Size = New System.Drawing.Size(112, 20)
        tbAVC5_aiScale1_TypeP3.TabIndex = 40
        tbAVC5_aiScale1_TypeP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale1_TypeP2
        '
        tbAVC5_aiScale1_TypeP2.Location = New System.Drawing.Point(162, 224)
        tbAVC5_aiScale1_TypeP2.Name = "tbAVC5_aiScale1_TypeP2"
        tbAVC5_aiScale1_TypeP2.ReadOnly = True
        tbAVC5_aiScale1_TypeP2.Size = New System.Drawing.Size(112, 20)
        tbAVC5_aiScale1_TypeP2.TabIndex = 39
        tbAVC5_aiScale1_TypeP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale1_TypeP1
        '
        tbAVC5_aiScale1_TypeP1.Location = New System.Drawing.Point(162, 198)
        tbAVC5_aiScale1_TypeP1.Name = "tbAVC5_aiScale1_TypeP1"
        tbAVC5_aiScale1_TypeP1.ReadOnly = True
        tbAVC5_aiScale1_TypeP1.Size = New System.Drawing.Size(112, 20)
        tbAVC5_aiScale1_TypeP1.TabIndex = 38
        tbAVC5_aiScale1_TypeP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale1_Type
        '
        tbAVC5_aiScale1_Type.Location = New System.Drawing.Point(162, 172)
        tbAVC5_aiScale1_Type.Name = "tbAVC5_aiScale1_Type"
        tbAVC5_aiScale1_Type.ReadOnly = True
        tbAVC5_aiScale1_Type.Size = New System.Drawing.Size(112, 20)
        tbAVC5_aiScale1_Type.TabIndex = 37
        tbAVC5_aiScale1_Type.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale1_PrimaryCal2x
        '
        tbAVC5_aiScale1_PrimaryCal2x.Location = New System.Drawing.Point(162, 120)
        tbAVC5_aiScale1_PrimaryCal2x.Name = "tbAVC5_aiScale1_PrimaryCal2x"
        tbAVC5_aiScale1_PrimaryCal2x.ReadOnly = True
        tbAVC5_aiScale1_PrimaryCal2x.Size = New System.Drawing.Size(112, 20)
        tbAVC5_aiScale1_PrimaryCal2x.TabIndex = 36
        tbAVC5_aiScale1_PrimaryCal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale1_PrimaryCal1y
        '
        tbAVC5_aiScale1_PrimaryCal1y.Location = New System.Drawing.Point(162, 94)
        tbAVC5_aiScale1_PrimaryCal1y.Name = "tbAVC5_aiScale1_PrimaryCal1y"
        tbAVC5_aiScale1_PrimaryCal1y.ReadOnly = True
        tbAVC5_aiScale1_PrimaryCal1y.Size = New System.Drawing.Size(112, 20)
        tbAVC5_aiScale1_PrimaryCal1y.TabIndex = 35
        tbAVC5_aiScale1_PrimaryCal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale1_PrimaryCal1x
        '
        tbAVC5_aiScale1_PrimaryCal1x.Location = New System.Drawing.Point(162, 68)
        tbAVC5_aiScale1_PrimaryCal1x.Name = "tbAVC5_aiScale1_PrimaryCal1x"
        tbAVC5_aiScale1_PrimaryCal1x.ReadOnly = True
        tbAVC5_aiScale1_PrimaryCal1x.Size = New System.Drawing.Size(112, 20)
        tbAVC5_aiScale1_PrimaryCal1x.TabIndex = 34
        tbAVC5_aiScale1_PrimaryCal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale1_FullScaleInput
        '
        tbAVC5_aiScale1_FullScaleInput.Location = New System.Drawing.Point(162, 16)
        tbAVC5_aiScale1_FullScaleInput.Name = "tbAVC5_aiScale1_FullScaleInput"
        tbAVC5_aiScale1_FullScaleInput.ReadOnly = True
        tbAVC5_aiScale1_FullScaleInput.Size = New System.Drawing.Size(112, 20)
        tbAVC5_aiScale1_FullScaleInput.TabIndex = 33
        tbAVC5_aiScale1_FullScaleInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale1_SecondaryCal1x
        '
        tbAVC5_aiScale1_SecondaryCal1x.Location = New System.Drawing.Point(162, 302)
        tbAVC5_aiScale1_SecondaryCal1x.Name = "tbAVC5_aiScale1_SecondaryCal1x"
        tbAVC5_aiScale1_SecondaryCal1x.ReadOnly = True
        tbAVC5_aiScale1_SecondaryCal1x.Size = New System.Drawing.Size(112, 20)
        tbAVC5_aiScale1_SecondaryCal1x.TabIndex = 32
        tbAVC5_aiScale1_SecondaryCal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.Location = New System.Drawing.Point(75, 435)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(81, 13)
        Label33.TabIndex = 31
        Label33.Text = "Maximum Input:"
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.Location = New System.Drawing.Point(70, 19)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(83, 13)
        Label47.TabIndex = 17
        Label47.Text = "Full Scale Input:"
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.Location = New System.Drawing.Point(16, 71)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(137, 13)
        Label46.TabIndex = 18
        Label46.Text = "Primary Calibration Point 1x:"
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.Location = New System.Drawing.Point(75, 409)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(78, 13)
        Label34.TabIndex = 30
        Label34.Text = "Minimum Input:"
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.Location = New System.Drawing.Point(16, 97)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(137, 13)
        Label45.TabIndex = 19
        Label45.Text = "Primary Calibration Point 1y:"
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.Location = New System.Drawing.Point(19, 121)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(137, 13)
        Label44.TabIndex = 20
        Label44.Text = "Primary Calibration Point 2x:"
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.Location = New System.Drawing.Point(2, 383)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(154, 13)
        Label35.TabIndex = 29
        Label35.Text = "Secondary Calibration Point 2y:"
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.Location = New System.Drawing.Point(119, 175)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(34, 13)
        Label43.TabIndex = 21
        Label43.Text = "Type:"
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.Location = New System.Drawing.Point(59, 201)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(94, 13)
        Label42.TabIndex = 22
        Label42.Text = "Type Parameter 1:"
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.Location = New System.Drawing.Point(2, 357)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(154, 13)
        Label36.TabIndex = 28
        Label36.Text = "Secondary Calibration Point 2x:"
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.Location = New System.Drawing.Point(59, 227)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(94, 13)
        Label41.TabIndex = 23
        Label41.Text = "Type Parameter 2:"
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.Location = New System.Drawing.Point(59, 253)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(94, 13)
        Label40.TabIndex = 24
        Label40.Text = "Type Parameter 3:"
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.Location = New System.Drawing.Point(2, 331)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(154, 13)
        Label37.TabIndex = 27
        Label37.Text = "Secondary Calibration Point 1y:"
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.Location = New System.Drawing.Point(59, 279)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(94, 13)
        Label39.TabIndex = 25
        Label39.Text = "Type Parameter 4:"
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.Location = New System.Drawing.Point(2, 306)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(154, 13)
        Label38.TabIndex = 26
        Label38.Text = "Secondary Calibration Point 1x:"
        '
        'tpAVC5_aiScale2
        '
        tpAVC5_aiScale2.BackColor = System.Drawing.Color.Cornsilk
        tpAVC5_aiScale2.Controls.Add(Label787)
        tpAVC5_aiScale2.Controls.Add(tbAVC5_aiScale2_Vref)
        tpAVC5_aiScale2.Controls.Add(Label788)
        tpAVC5_aiScale2.Controls.Add(Label73)
        tpAVC5_aiScale2.Controls.Add(tbAVC5_aiScale2_PrimaryCal2y)
        tpAVC5_aiScale2.Controls.Add(Label74)
        tpAVC5_aiScale2.Controls.Add(Label75)
        tpAVC5_aiScale2.Controls.Add(Label76)
        tpAVC5_aiScale2.Controls.Add(Label77)
        tpAVC5_aiScale2.Controls.Add(Label95)
        tpAVC5_aiScale2.Controls.Add(Label96)
        tpAVC5_aiScale2.Controls.Add(Label97)
        tpAVC5_aiScale2.Controls.Add(Label98)
        tpAVC5_aiScale2.Controls.Add(Label99)

    End Sub

End Class
