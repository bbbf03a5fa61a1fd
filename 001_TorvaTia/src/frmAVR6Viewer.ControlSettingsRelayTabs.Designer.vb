Partial Class frmAVR6Viewer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'Label1533
        '
        Me.Label1533.Location = New System.Drawing.Point(83, 22)
        Me.Label1533.Name = "Label1533"
        Me.Label1533.Size = New System.Drawing.Size(71, 13)
        Me.Label1533.TabIndex = 27
        Me.Label1533.Text = "Display Units:"
        '
        'tpAVC6_BACnet
        '
        Me.tpAVC6_BACnet.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_BACnet.Controls.Add(Me.tbAVC6_BacNetVolUnits)
        Me.tpAVC6_BACnet.Controls.Add(Me.tbAVC6_BACnetDeviceObjectDescription)
        Me.tpAVC6_BACnet.Controls.Add(Me.tbAVC6_BACnetDeviceObjectName)
        Me.tpAVC6_BACnet.Controls.Add(Me.tbAVC6_BACnetSpeed)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1510)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1531)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1566)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1567)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1568)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1575)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1576)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1577)
        Me.tpAVC6_BACnet.Location = New System.Drawing.Point(4, 49)
        Me.tpAVC6_BACnet.Name = "tpAVC6_BACnet"
        Me.tpAVC6_BACnet.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_BACnet.Size = New System.Drawing.Size(509, 637)
        Me.tpAVC6_BACnet.TabIndex = 11
        Me.tpAVC6_BACnet.Text = "BACnet"
        Me.tpAVC6_BACnet.ToolTipText = "BACnet Relevant Settings"
        '
        'tbAVC6_BacNetVolUnits
        '
        Me.tbAVC6_BacNetVolUnits.Location = New System.Drawing.Point(169, 101)
        Me.tbAVC6_BacNetVolUnits.Name = "tbAVC6_BacNetVolUnits"
        Me.tbAVC6_BacNetVolUnits.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_BacNetVolUnits.TabIndex = 85
        Me.tbAVC6_BacNetVolUnits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_BACnetDeviceObjectDescription
        '
        Me.tbAVC6_BACnetDeviceObjectDescription.Location = New System.Drawing.Point(169, 75)
        Me.tbAVC6_BACnetDeviceObjectDescription.Name = "tbAVC6_BACnetDeviceObjectDescription"
        Me.tbAVC6_BACnetDeviceObjectDescription.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_BACnetDeviceObjectDescription.TabIndex = 14
        Me.tbAVC6_BACnetDeviceObjectDescription.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_BACnetDeviceObjectName
        '
        Me.tbAVC6_BACnetDeviceObjectName.Location = New System.Drawing.Point(169, 49)
        Me.tbAVC6_BACnetDeviceObjectName.Name = "tbAVC6_BACnetDeviceObjectName"
        Me.tbAVC6_BACnetDeviceObjectName.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_BACnetDeviceObjectName.TabIndex = 13
        Me.tbAVC6_BACnetDeviceObjectName.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_BACnetSpeed
        '
        Me.tbAVC6_BACnetSpeed.Location = New System.Drawing.Point(169, 23)
        Me.tbAVC6_BACnetSpeed.Name = "tbAVC6_BACnetSpeed"
        Me.tbAVC6_BACnetSpeed.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_BACnetSpeed.TabIndex = 12
        Me.tbAVC6_BACnetSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1510
        '
        Me.Label1510.AutoSize = True
        Me.Label1510.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1510.Location = New System.Drawing.Point(275, 104)
        Me.Label1510.Name = "Label1510"
        Me.Label1510.Size = New System.Drawing.Size(127, 13)
        Me.Label1510.TabIndex = 87
        Me.Label1510.Text = "(Volume units for BACnet)"
        '
        'Label1531
        '
        Me.Label1531.AutoSize = True
        Me.Label1531.Location = New System.Drawing.Point(52, 104)
        Me.Label1531.Name = "Label1531"
        Me.Label1531.Size = New System.Drawing.Size(111, 13)
        Me.Label1531.TabIndex = 83
        Me.Label1531.Text = "BACnet Volume Units:"
        '
        'Label1566
        '
        Me.Label1566.AutoSize = True
        Me.Label1566.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1566.Location = New System.Drawing.Point(275, 78)
        Me.Label1566.Name = "Label1566"
        Me.Label1566.Size = New System.Drawing.Size(142, 13)
        Me.Label1566.TabIndex = 11
        Me.Label1566.Text = "(BACnet Device Description)"
        '
        'Label1567
        '
        Me.Label1567.AutoSize = True
        Me.Label1567.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1567.Location = New System.Drawing.Point(275, 52)
        Me.Label1567.Name = "Label1567"
        Me.Label1567.Size = New System.Drawing.Size(115, 13)
        Me.Label1567.TabIndex = 10
        Me.Label1567.Text = "(BACnet Device name)"
        '
        'Label1568
        '
        Me.Label1568.AutoSize = True
        Me.Label1568.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1568.Location = New System.Drawing.Point(275, 26)
        Me.Label1568.Name = "Label1568"
        Me.Label1568.Size = New System.Drawing.Size(103, 13)
        Me.Label1568.TabIndex = 9
        Me.Label1568.Text = "(BACnet Baud Rate)"
        '
        'Label1575
        '
        Me.Label1575.AutoSize = True
        Me.Label1575.Location = New System.Drawing.Point(41, 78)
        Me.Label1575.Name = "Label1575"
        Me.Label1575.Size = New System.Drawing.Size(122, 13)
        Me.Label1575.TabIndex = 2
        Me.Label1575.Text = "Device Obj. Description:"
        '
        'Label1576
        '
        Me.Label1576.AutoSize = True
        Me.Label1576.Location = New System.Drawing.Point(54, 52)
        Me.Label1576.Name = "Label1576"
        Me.Label1576.Size = New System.Drawing.Size(109, 13)
        Me.Label1576.TabIndex = 1
        Me.Label1576.Text = "Device Object Name:"
        '
        'Label1577
        '
        Me.Label1577.AutoSize = True
        Me.Label1577.Location = New System.Drawing.Point(122, 26)
        Me.Label1577.Name = "Label1577"
        Me.Label1577.Size = New System.Drawing.Size(41, 13)
        Me.Label1577.TabIndex = 0
        Me.Label1577.Text = "Speed:"
        '
        'tpAVC6_ControlSettings
        '
        Me.tpAVC6_ControlSettings.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1504)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1505)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.tbAVC6_FtunefAtFilterMax)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.tbAVC6_FtuneFilterMax)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.tbAVC6_AoFaceOpenAreaFilter)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.tbAVC6_DisplayedFaceOpenAreaFilter)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.tbAVC6_AoCfmFilter)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.tbAVC6_DisplayedCfmFilter)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.tbAVC6_flFactor)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.tbAVC6_flPid_MinFlow)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.tbAVC6_flPid_DeadBand)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.tbAVC6_flPid_Action)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.tbAVC6_flPid_D)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.tbAVC6_flPid_I)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.tbAVC6_flPid_P)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.tbAVC6_FlashCount)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.tbAVC6_avSet1_Mode)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1535)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1536)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1519)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1520)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1523)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1524)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1525)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1546)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1547)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1550)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1551)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1552)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1511)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1513)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1514)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1515)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1516)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1517)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1538)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1540)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1541)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1542)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1543)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1544)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label629)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label812)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1587)
        Me.tpAVC6_ControlSettings.Location = New System.Drawing.Point(4, 49)
        Me.tpAVC6_ControlSettings.Name = "tpAVC6_ControlSettings"
        Me.tpAVC6_ControlSettings.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_ControlSettings.Size = New System.Drawing.Size(509, 637)
        Me.tpAVC6_ControlSettings.TabIndex = 13
        Me.tpAVC6_ControlSettings.Text = "Control Settings"
        '
        'Label1504
        '
        Me.Label1504.AutoSize = True
        Me.Label1504.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1504.Location = New System.Drawing.Point(275, 408)
        Me.Label1504.Name = "Label1504"
        Me.Label1504.Size = New System.Drawing.Size(109, 13)
        Me.Label1504.TabIndex = 122
        Me.Label1504.Text = "(Ftune F at Filter Max)"
        '
        'Label1505
        '
        Me.Label1505.AutoSize = True
        Me.Label1505.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1505.Location = New System.Drawing.Point(275, 382)
        Me.Label1505.Name = "Label1505"
        Me.Label1505.Size = New System.Drawing.Size(88, 13)
        Me.Label1505.TabIndex = 121
        Me.Label1505.Text = "(Ftune Filter Max)"
        '
        'tbAVC6_FtunefAtFilterMax
        '
        Me.tbAVC6_FtunefAtFilterMax.Location = New System.Drawing.Point(169, 405)
        Me.tbAVC6_FtunefAtFilterMax.Name = "tbAVC6_FtunefAtFilterMax"
        Me.tbAVC6_FtunefAtFilterMax.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_FtunefAtFilterMax.TabIndex = 120
        Me.tbAVC6_FtunefAtFilterMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_FtuneFilterMax
        '
        Me.tbAVC6_FtuneFilterMax.Location = New System.Drawing.Point(169, 379)
        Me.tbAVC6_FtuneFilterMax.Name = "tbAVC6_FtuneFilterMax"
        Me.tbAVC6_FtuneFilterMax.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_FtuneFilterMax.TabIndex = 119
        Me.tbAVC6_FtuneFilterMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoFaceOpenAreaFilter
        '
        Me.tbAVC6_AoFaceOpenAreaFilter.Location = New System.Drawing.Point(169, 353)
        Me.tbAVC6_AoFaceOpenAreaFilter.Name = "tbAVC6_AoFaceOpenAreaFilter"
        Me.tbAVC6_AoFaceOpenAreaFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoFaceOpenAreaFilter.TabIndex = 107
        Me.tbAVC6_AoFaceOpenAreaFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_DisplayedFaceOpenAreaFilter
        '
        Me.tbAVC6_DisplayedFaceOpenAreaFilter.Location = New System.Drawing.Point(169, 327)
        Me.tbAVC6_DisplayedFaceOpenAreaFilter.Name = "tbAVC6_DisplayedFaceOpenAreaFilter"
        Me.tbAVC6_DisplayedFaceOpenAreaFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_DisplayedFaceOpenAreaFilter.TabIndex = 106
        Me.tbAVC6_DisplayedFaceOpenAreaFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfmFilter
        '
        Me.tbAVC6_AoCfmFilter.Location = New System.Drawing.Point(169, 301)
        Me.tbAVC6_AoCfmFilter.Name = "tbAVC6_AoCfmFilter"
        Me.tbAVC6_AoCfmFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfmFilter.TabIndex = 103
        Me.tbAVC6_AoCfmFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_DisplayedCfmFilter
        '
        Me.tbAVC6_DisplayedCfmFilter.Location = New System.Drawing.Point(169, 275)
        Me.tbAVC6_DisplayedCfmFilter.Name = "tbAVC6_DisplayedCfmFilter"
        Me.tbAVC6_DisplayedCfmFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_DisplayedCfmFilter.TabIndex = 102
        Me.tbAVC6_DisplayedCfmFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_flFactor
        '
        Me.tbAVC6_flFactor.Location = New System.Drawing.Point(169, 249)
        Me.tbAVC6_flFactor.Name = "tbAVC6_flFactor"
        Me.tbAVC6_flFactor.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_flFactor.TabIndex = 101
        Me.tbAVC6_flFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_flPid_MinFlow
        '
        Me.tbAVC6_flPid_MinFlow.Location = New System.Drawing.Point(169, 223)
        Me.tbAVC6_flPid_MinFlow.Name = "tbAVC6_flPid_MinFlow"
        Me.tbAVC6_flPid_MinFlow.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_flPid_MinFlow.TabIndex = 85
        Me.tbAVC6_flPid_MinFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_flPid_DeadBand
        '
        Me.tbAVC6_flPid_DeadBand.Location = New System.Drawing.Point(169, 197)
        Me.tbAVC6_flPid_DeadBand.Name = "tbAVC6_flPid_DeadBand"
        Me.tbAVC6_flPid_DeadBand.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_flPid_DeadBand.TabIndex = 83
        Me.tbAVC6_flPid_DeadBand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_flPid_Action
        '
        Me.tbAVC6_flPid_Action.Location = New System.Drawing.Point(169, 171)
        Me.tbAVC6_flPid_Action.Name = "tbAVC6_flPid_Action"
        Me.tbAVC6_flPid_Action.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_flPid_Action.TabIndex = 82
        Me.tbAVC6_flPid_Action.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_flPid_D
        '
        Me.tbAVC6_flPid_D.Location = New System.Drawing.Point(169, 145)
        Me.tbAVC6_flPid_D.Name = "tbAVC6_flPid_D"
        Me.tbAVC6_flPid_D.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_flPid_D.TabIndex = 81
        Me.tbAVC6_flPid_D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_flPid_I
        '
        Me.tbAVC6_flPid_I.Location = New System.Drawing.Point(169, 119)
        Me.tbAVC6_flPid_I.Name = "tbAVC6_flPid_I"
        Me.tbAVC6_flPid_I.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_flPid_I.TabIndex = 80
        Me.tbAVC6_flPid_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_flPid_P
        '
        Me.tbAVC6_flPid_P.Location = New System.Drawing.Point(169, 93)
        Me.tbAVC6_flPid_P.Name = "tbAVC6_flPid_P"
        Me.tbAVC6_flPid_P.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_flPid_P.TabIndex = 79
        Me.tbAVC6_flPid_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_FlashCount
        '
        Me.tbAVC6_FlashCount.Location = New System.Drawing.Point(169, 67)
        Me.tbAVC6_FlashCount.Name = "tbAVC6_FlashCount"
        Me.tbAVC6_FlashCount.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_FlashCount.TabIndex = 4
        Me.tbAVC6_FlashCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_avSet1_Mode
        '
        Me.tbAVC6_avSet1_Mode.Location = New System.Drawing.Point(169, 41)
        Me.tbAVC6_avSet1_Mode.Name = "tbAVC6_avSet1_Mode"
        Me.tbAVC6_avSet1_Mode.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_avSet1_Mode.TabIndex = 1
        Me.tbAVC6_avSet1_Mode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1535
        '
        Me.Label1535.AutoSize = True
        Me.Label1535.Location = New System.Drawing.Point(52, 408)
        Me.Label1535.Name = "Label1535"
        Me.Label1535.Size = New System.Drawing.Size(111, 13)
        Me.Label1535.TabIndex = 118
        Me.Label1535.Text = "FTune F At Filter Max:"
        '
        'Label1536
        '
        Me.Label1536.AutoSize = True
        Me.Label1536.Location = New System.Drawing.Point(74, 382)
        Me.Label1536.Name = "Label1536"
        Me.Label1536.Size = New System.Drawing.Size(89, 13)
        Me.Label1536.TabIndex = 117
        Me.Label1536.Text = "FTune Filter Max:"
        '
        'Label1519
        '
        Me.Label1519.AutoSize = True
        Me.Label1519.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1519.Location = New System.Drawing.Point(275, 356)
        Me.Label1519.Name = "Label1519"
        Me.Label1519.Size = New System.Drawing.Size(145, 13)
        Me.Label1519.TabIndex = 115
        Me.Label1519.Text = "(Analog Out Open Area Filter)"
        '
        'Label1520
        '
        Me.Label1520.AutoSize = True
        Me.Label1520.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1520.Location = New System.Drawing.Point(275, 330)
        Me.Label1520.Name = "Label1520"
        Me.Label1520.Size = New System.Drawing.Size(116, 13)
        Me.Label1520.TabIndex = 114
        Me.Label1520.Text = "(Face Open Area Filter)"
        '
        'Label1523
        '
        Me.Label1523.AutoSize = True
        Me.Label1523.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1523.Location = New System.Drawing.Point(275, 304)
        Me.Label1523.Name = "Label1523"
        Me.Label1523.Size = New System.Drawing.Size(100, 13)
        Me.Label1523.TabIndex = 111
        Me.Label1523.Text = "(Analog Out 1 Filter)"
        '
        'Label1524
        '
        Me.Label1524.AutoSize = True
        Me.Label1524.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1524.Location = New System.Drawing.Point(275, 278)
        Me.Label1524.Name = "Label1524"
        Me.Label1524.Size = New System.Drawing.Size(60, 13)
        Me.Label1524.TabIndex = 110
        Me.Label1524.Text = "(CFM Filter)"
        '
        'Label1525
        '
        Me.Label1525.AutoSize = True
        Me.Label1525.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1525.Location = New System.Drawing.Point(275, 252)
        Me.Label1525.Name = "Label1525"
        Me.Label1525.Size = New System.Drawing.Size(68, 13)
        Me.Label1525.TabIndex = 109
        Me.Label1525.Text = "(Flow Factor)"
        '
        'Label1546
        '
        Me.Label1546.AutoSize = True
        Me.Label1546.Location = New System.Drawing.Point(32, 356)
        Me.Label1546.Name = "Label1546"
        Me.Label1546.Size = New System.Drawing.Size(131, 13)
        Me.Label1546.TabIndex = 99
        Me.Label1546.Text = "AO Face Open Area Filter:"
        '
        'Label1547
        '
        Me.Label1547.AutoSize = True
        Me.Label1547.Location = New System.Drawing.Point(1, 331)
        Me.Label1547.Name = "Label1547"
        Me.Label1547.Size = New System.Drawing.Size(162, 13)
        Me.Label1547.TabIndex = 98
        Me.Label1547.Text = "Displayed Face Open Area Filter:"
        '
        'Label1550
        '
        Me.Label1550.AutoSize = True
        Me.Label1550.Location = New System.Drawing.Point(107, 304)
        Me.Label1550.Name = "Label1550"
        Me.Label1550.Size = New System.Drawing.Size(56, 13)
        Me.Label1550.TabIndex = 95
        Me.Label1550.Text = "AO1 Filter:"
        '
        'Label1551
        '
        Me.Label1551.AutoSize = True
        Me.Label1551.Location = New System.Drawing.Point(57, 279)
        Me.Label1551.Name = "Label1551"
        Me.Label1551.Size = New System.Drawing.Size(106, 13)
        Me.Label1551.TabIndex = 94
        Me.Label1551.Text = "Displayed CFM Filter:"
        '
        'Label1552
        '
        Me.Label1552.AutoSize = True
        Me.Label1552.Location = New System.Drawing.Point(98, 252)
        Me.Label1552.Name = "Label1552"
        Me.Label1552.Size = New System.Drawing.Size(65, 13)
        Me.Label1552.TabIndex = 93
        Me.Label1552.Text = "Flow Factor:"
        '
        'Label1511
        '
        Me.Label1511.AutoSize = True
        Me.Label1511.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1511.Location = New System.Drawing.Point(275, 226)
        Me.Label1511.Name = "Label1511"
        Me.Label1511.Size = New System.Drawing.Size(112, 13)
        Me.Label1511.TabIndex = 92
        Me.Label1511.Text = "(FL Pid Minimum Flow)"
        '
        'Label1513
        '
        Me.Label1513.AutoSize = True
        Me.Label1513.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1513.Location = New System.Drawing.Point(275, 200)
        Me.Label1513.Name = "Label1513"
        Me.Label1513.Size = New System.Drawing.Size(97, 13)
        Me.Label1513.TabIndex = 90
        Me.Label1513.Text = "(FL Pid DeadBand)"
        '
        'Label1514
        '
        Me.Label1514.AutoSize = True
        Me.Label1514.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1514.Location = New System.Drawing.Point(275, 174)
        Me.Label1514.Name = "Label1514"
        Me.Label1514.Size = New System.Drawing.Size(76, 13)
        Me.Label1514.TabIndex = 89
        Me.Label1514.Text = "(FL Pid Action)"
        '
        'Label1515
        '
        Me.Label1515.AutoSize = True
        Me.Label1515.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1515.Location = New System.Drawing.Point(275, 148)
        Me.Label1515.Name = "Label1515"
        Me.Label1515.Size = New System.Drawing.Size(54, 13)
        Me.Label1515.TabIndex = 88
        Me.Label1515.Text = "(FL Pid D)"
        '
        'Label1516
        '
        Me.Label1516.AutoSize = True
        Me.Label1516.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1516.Location = New System.Drawing.Point(275, 122)
        Me.Label1516.Name = "Label1516"
        Me.Label1516.Size = New System.Drawing.Size(49, 13)
        Me.Label1516.TabIndex = 87
        Me.Label1516.Text = "(FL Pid I)"
        '
        'Label1517
        '
        Me.Label1517.AutoSize = True
        Me.Label1517.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1517.Location = New System.Drawing.Point(275, 96)
        Me.Label1517.Name = "Label1517"
        Me.Label1517.Size = New System.Drawing.Size(53, 13)
        Me.Label1517.TabIndex = 86
        Me.Label1517.Text = "(FL Pid P)"
        '
        'Label1538
        '
        Me.Label1538.AutoSize = True
        Me.Label1538.Location = New System.Drawing.Point(57, 226)
        Me.Label1538.Name = "Label1538"
        Me.Label1538.Size = New System.Drawing.Size(106, 13)
        Me.Label1538.TabIndex = 78
        Me.Label1538.Text = "FLPid Minimum Flow:"
        '
        'Label1540
        '
        Me.Label1540.AutoSize = True
        Me.Label1540.Location = New System.Drawing.Point(72, 200)
        Me.Label1540.Name = "Label1540"
        Me.Label1540.Size = New System.Drawing.Size(91, 13)
        Me.Label1540.TabIndex = 76
        Me.Label1540.Text = "FLPid DeadBand:"
        '
        'Label1541
        '
        Me.Label1541.AutoSize = True
        Me.Label1541.Location = New System.Drawing.Point(93, 174)
        Me.Label1541.Name = "Label1541"
        Me.Label1541.Size = New System.Drawing.Size(70, 13)
        Me.Label1541.TabIndex = 75
        Me.Label1541.Text = "FLPid Action:"
        '
        'Label1542
        '
        Me.Label1542.AutoSize = True
        Me.Label1542.Location = New System.Drawing.Point(115, 148)
        Me.Label1542.Name = "Label1542"
        Me.Label1542.Size = New System.Drawing.Size(48, 13)
        Me.Label1542.TabIndex = 74
        Me.Label1542.Text = "FLPid D:"
        '
        'Label1543
        '
        Me.Label1543.AutoSize = True
        Me.Label1543.Location = New System.Drawing.Point(120, 122)
        Me.Label1543.Name = "Label1543"
        Me.Label1543.Size = New System.Drawing.Size(43, 13)
        Me.Label1543.TabIndex = 73
        Me.Label1543.Text = "FLPid I:"
        '
        'Label1544
        '
        Me.Label1544.AutoSize = True
        Me.Label1544.Location = New System.Drawing.Point(116, 96)
        Me.Label1544.Name = "Label1544"
        Me.Label1544.Size = New System.Drawing.Size(47, 13)
        Me.Label1544.TabIndex = 72
        Me.Label1544.Text = "FLPid P:"
        '
        'Label629
        '
        Me.Label629.AutoSize = True
        Me.Label629.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label629.Location = New System.Drawing.Point(275, 70)
        Me.Label629.Name = "Label629"
        Me.Label629.Size = New System.Drawing.Size(189, 13)
        Me.Label629.TabIndex = 5
        Me.Label629.Text = "(Number of Times Flash was written to)"
        '
        'Label812
        '
        Me.Label812.AutoSize = True
        Me.Label812.Location = New System.Drawing.Point(95, 70)
        Me.Label812.Name = "Label812"
        Me.Label812.Size = New System.Drawing.Size(68, 13)
        Me.Label812.TabIndex = 3
        Me.Label812.Text = "Flash Writes:"
        '
        'Label1587
        '
        Me.Label1587.AutoSize = True
        Me.Label1587.Location = New System.Drawing.Point(92, 44)
        Me.Label1587.Name = "Label1587"
        Me.Label1587.Size = New System.Drawing.Size(71, 13)
        Me.Label1587.TabIndex = 0
        Me.Label1587.Text = "Airflow Mode:"
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Cornsilk
        Me.TabPage1.Controls.Add(Me.tcAVC6_HoodStateTable)
        Me.TabPage1.Location = New System.Drawing.Point(4, 49)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(509, 637)
        Me.TabPage1.TabIndex = 14
        Me.TabPage1.Text = "Setpoint Table"
        '
        'tcAVC6_HoodStateTable
        '
        Me.tcAVC6_HoodStateTable.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.tcAVC6_HoodStateTable.Controls.Add(Me.tpAVC6_RelayOutput)
        Me.tcAVC6_HoodStateTable.Controls.Add(Me.tpAVC6_vavCfg0)
        Me.tcAVC6_HoodStateTable.Controls.Add(Me.tpAVC6_vavCfg1)
        Me.tcAVC6_HoodStateTable.Controls.Add(Me.tpAVC6_vavCfg2)
        Me.tcAVC6_HoodStateTable.Controls.Add(Me.tpAVC6_vavCfg3)
        Me.tcAVC6_HoodStateTable.Location = New System.Drawing.Point(0, 2)
        Me.tcAVC6_HoodStateTable.Name = "tcAVC6_HoodStateTable"
        Me.tcAVC6_HoodStateTable.SelectedIndex = 0
        Me.tcAVC6_HoodStateTable.Size = New System.Drawing.Size(509, 630)
        Me.tcAVC6_HoodStateTable.TabIndex = 0
        '
        'tpAVC6_RelayOutput
        '
        Me.tpAVC6_RelayOutput.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1530)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.tbAVC6_DuctArea)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1557)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1087)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1088)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1089)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1090)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1091)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1092)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.tbAVC6_doSetSashClosedLedColor)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.tbAVC6_doSetReBeepExpMins)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.tbAVC6_doSetReBeepIntervalMins)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.tbAVC6_doSetMinVolHighFvTimeout)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.tbAVC6_doSetMinVolHighFvDevPercent)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.tbAVC6_doSetValue)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1093)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1094)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1095)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1096)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1097)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1098)
        Me.tpAVC6_RelayOutput.Location = New System.Drawing.Point(4, 25)
        Me.tpAVC6_RelayOutput.Name = "tpAVC6_RelayOutput"
        Me.tpAVC6_RelayOutput.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_RelayOutput.Size = New System.Drawing.Size(501, 601)
        Me.tpAVC6_RelayOutput.TabIndex = 0
        Me.tpAVC6_RelayOutput.Text = "Relay Output"
        '
        'Label1530
        '
        Me.Label1530.AutoSize = True
        Me.Label1530.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1530.Location = New System.Drawing.Point(271, 179)
        Me.Label1530.Name = "Label1530"
        Me.Label1530.Size = New System.Drawing.Size(91, 13)
        Me.Label1530.TabIndex = 87
        Me.Label1530.Text = "(Area of the Duct)"
        '
        'tbAVC6_DuctArea
        '
        Me.tbAVC6_DuctArea.Location = New System.Drawing.Point(165, 176)
        Me.tbAVC6_DuctArea.Name = "tbAVC6_DuctArea"
        Me.tbAVC6_DuctArea.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_DuctArea.TabIndex = 86
        Me.tbAVC6_DuctArea.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1557
        '
        Me.Label1557.AutoSize = True
        Me.Label1557.Location = New System.Drawing.Point(101, 179)
        Me.Label1557.Name = "Label1557"
        Me.Label1557.Size = New System.Drawing.Size(58, 13)
        Me.Label1557.TabIndex = 85
        Me.Label1557.Text = "Duct Area:"
        '
        'Label1087
        '
        Me.Label1087.AutoSize = True
        Me.Label1087.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1087.Location = New System.Drawing.Point(271, 153)
        Me.Label1087.Name = "Label1087"
        Me.Label1087.Size = New System.Drawing.Size(123, 13)
        Me.Label1087.TabIndex = 84
        Me.Label1087.Text = "(Sash Closed LED Color)"
        '
        'Label1088
        '
        Me.Label1088.AutoSize = True
        Me.Label1088.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1088.Location = New System.Drawing.Point(271, 127)
        Me.Label1088.Name = "Label1088"
        Me.Label1088.Size = New System.Drawing.Size(141, 13)
        Me.Label1088.TabIndex = 83
        Me.Label1088.Text = "(ReBeep Expiration Minutes)"
        '
        'Label1089
        '
        Me.Label1089.AutoSize = True
        Me.Label1089.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1089.Location = New System.Drawing.Point(271, 101)
        Me.Label1089.Name = "Label1089"
        Me.Label1089.Size = New System.Drawing.Size(130, 13)
        Me.Label1089.TabIndex = 82
        Me.Label1089.Text = "(ReBeep Interval Minutes)"
        '
        'Label1090
        '
        Me.Label1090.AutoSize = True
        Me.Label1090.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1090.Location = New System.Drawing.Point(271, 75)
        Me.Label1090.Name = "Label1090"
        Me.Label1090.Size = New System.Drawing.Size(132, 13)
        Me.Label1090.TabIndex = 81
        Me.Label1090.Text = "(Min. Vol. High FV timeout)"
        '
        'Label1091
        '
        Me.Label1091.AutoSize = True
        Me.Label1091.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1091.Location = New System.Drawing.Point(271, 49)
        Me.Label1091.Name = "Label1091"
        Me.Label1091.Size = New System.Drawing.Size(154, 13)
        Me.Label1091.TabIndex = 80
        Me.Label1091.Text = "(Min. Vol. High FV Deviation %)"
        '
        'Label1092
        '
        Me.Label1092.AutoSize = True
        Me.Label1092.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1092.Location = New System.Drawing.Point(271, 23)
        Me.Label1092.Name = "Label1092"
        Me.Label1092.Size = New System.Drawing.Size(92, 13)
        Me.Label1092.TabIndex = 79
        Me.Label1092.Text = "(Digital Out Value)"
        '
        'tbAVC6_doSetSashClosedLedColor
        '
        Me.tbAVC6_doSetSashClosedLedColor.Location = New System.Drawing.Point(165, 150)
        Me.tbAVC6_doSetSashClosedLedColor.Name = "tbAVC6_doSetSashClosedLedColor"
        Me.tbAVC6_doSetSashClosedLedColor.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_doSetSashClosedLedColor.TabIndex = 78
        Me.tbAVC6_doSetSashClosedLedColor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_doSetReBeepExpMins
        '
        Me.tbAVC6_doSetReBeepExpMins.Location = New System.Drawing.Point(165, 124)
        Me.tbAVC6_doSetReBeepExpMins.Name = "tbAVC6_doSetReBeepExpMins"
        Me.tbAVC6_doSetReBeepExpMins.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_doSetReBeepExpMins.TabIndex = 77
        Me.tbAVC6_doSetReBeepExpMins.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_doSetReBeepIntervalMins
        '
        Me.tbAVC6_doSetReBeepIntervalMins.Location = New System.Drawing.Point(165, 98)
        Me.tbAVC6_doSetReBeepIntervalMins.Name = "tbAVC6_doSetReBeepIntervalMins"
        Me.tbAVC6_doSetReBeepIntervalMins.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_doSetReBeepIntervalMins.TabIndex = 76
        Me.tbAVC6_doSetReBeepIntervalMins.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_doSetMinVolHighFvTimeout
        '
        Me.tbAVC6_doSetMinVolHighFvTimeout.Location = New System.Drawing.Point(165, 72)
        Me.tbAVC6_doSetMinVolHighFvTimeout.Name = "tbAVC6_doSetMinVolHighFvTimeout"
        Me.tbAVC6_doSetMinVolHighFvTimeout.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_doSetMinVolHighFvTimeout.TabIndex = 75
        Me.tbAVC6_doSetMinVolHighFvTimeout.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_doSetMinVolHighFvDevPercent
        '
        Me.tbAVC6_doSetMinVolHighFvDevPercent.Location = New System.Drawing.Point(165, 46)
        Me.tbAVC6_doSetMinVolHighFvDevPercent.Name = "tbAVC6_doSetMinVolHighFvDevPercent"
        Me.tbAVC6_doSetMinVolHighFvDevPercent.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_doSetMinVolHighFvDevPercent.TabIndex = 74
        Me.tbAVC6_doSetMinVolHighFvDevPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_doSetValue
        '
        Me.tbAVC6_doSetValue.Location = New System.Drawing.Point(165, 20)
        Me.tbAVC6_doSetValue.Name = "tbAVC6_doSetValue"
        Me.tbAVC6_doSetValue.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_doSetValue.TabIndex = 73
        Me.tbAVC6_doSetValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1093
        '
        Me.Label1093.AutoSize = True
        Me.Label1093.Location = New System.Drawing.Point(39, 153)
        Me.Label1093.Name = "Label1093"
        Me.Label1093.Size = New System.Drawing.Size(120, 13)
        Me.Label1093.TabIndex = 72
        Me.Label1093.Text = "Sash Closed LED Color:"
        '
        'Label1094
        '
        Me.Label1094.AutoSize = True
        Me.Label1094.Location = New System.Drawing.Point(21, 127)
        Me.Label1094.Name = "Label1094"
        Me.Label1094.Size = New System.Drawing.Size(138, 13)
        Me.Label1094.TabIndex = 71
        Me.Label1094.Text = "ReBeep Expiration Minutes:"
        '
        'Label1095
        '
        Me.Label1095.AutoSize = True
        Me.Label1095.Location = New System.Drawing.Point(32, 101)
        Me.Label1095.Name = "Label1095"
        Me.Label1095.Size = New System.Drawing.Size(127, 13)
        Me.Label1095.TabIndex = 70
        Me.Label1095.Text = "ReBeep Interval Minutes:"
        '
        'Label1096
        '
        Me.Label1096.AutoSize = True
        Me.Label1096.Location = New System.Drawing.Point(26, 75)
        Me.Label1096.Name = "Label1096"
        Me.Label1096.Size = New System.Drawing.Size(133, 13)
        Me.Label1096.TabIndex = 69
        Me.Label1096.Text = "Min. Vol. High FV Timeout:"
        '
        'Label1097
        '
        Me.Label1097.AutoSize = True
        Me.Label1097.Location = New System.Drawing.Point(8, 49)
        Me.Label1097.Name = "Label1097"
        Me.Label1097.Size = New System.Drawing.Size(151, 13)
        Me.Label1097.TabIndex = 68
        Me.Label1097.Text = "Min. Vol. High FV Deviation %:"
        '
        'Label1098
        '
        Me.Label1098.AutoSize = True
        Me.Label1098.Location = New System.Drawing.Point(70, 23)
        Me.Label1098.Name = "Label1098"
        Me.Label1098.Size = New System.Drawing.Size(89, 13)
        Me.Label1098.TabIndex = 67
        Me.Label1098.Text = "Digital Out Value:"
        '
        'tpAVC6_vavCfg0
        '
        Me.tpAVC6_vavCfg0.AutoScroll = True
        Me.tpAVC6_vavCfg0.AutoScrollMargin = New System.Drawing.Size(0, 20)
        Me.tpAVC6_vavCfg0.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1119)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1120)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0RelayInverted)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0SashPositionAlarmEnable)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0SashPositionAlarmUpperLimit)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmDevAlarmUpperLimit)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmMaxVol)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0Setpoint)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmMinVol)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmAlarmInDelay)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmAlarmOutDelay)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmAlarmLowerLimit)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmAlarmUpperLimit)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmAlarmEnable)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmDevAlarmInDelay)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmDevAlarmOutDelay)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmDevAlarmLowerLimit)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmDevAlarmEnable)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0FvAlarmInDelay)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0FvAlarmOutDelay)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0FvAlarmLowerLimit)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0FvAlarmUpperLimit)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0SashPositionAlarmLowerLimit)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0FvAlarmEnable)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0SashPositionAlarmOutDelay)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0FvDevAlarmInDelay)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0SashPositionAlarmInDelay)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0FvDevAlarmOutDelay)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0FvDevAlarmEnable)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0FvDevAlarmLowerLimit)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0FvDevAlarmUpperLimit)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1121)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1122)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1123)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1124)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1125)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1126)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1127)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1128)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1129)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1130)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1131)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1132)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1133)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1134)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1135)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1136)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1137)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1138)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1139)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1140)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1141)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1142)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1143)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1144)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1145)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1146)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1147)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1148)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1149)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1150)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1151)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1152)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1153)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1154)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1155)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1156)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1157)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1158)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1159)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1160)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1161)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1162)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1163)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1164)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1165)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1166)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1167)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1168)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1169)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1170)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1171)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1172)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1173)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1174)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1175)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1176)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1177)
        Me.tpAVC6_vavCfg0.Location = New System.Drawing.Point(4, 25)
        Me.tpAVC6_vavCfg0.Name = "tpAVC6_vavCfg0"
        Me.tpAVC6_vavCfg0.Size = New System.Drawing.Size(501, 588)
        Me.tpAVC6_vavCfg0.TabIndex = 4
        Me.tpAVC6_vavCfg0.Text = "Mode 1"
        '
        'Label1119
        '
        Me.Label1119.AutoSize = True
        Me.Label1119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1119.Location = New System.Drawing.Point(268, 746)
        Me.Label1119.Name = "Label1119"
        Me.Label1119.Size = New System.Drawing.Size(107, 13)
        Me.Label1119.TabIndex = 401
        Me.Label1119.Text = "(Inverts Alarm States)"
        '
        'Label1120
        '
        Me.Label1120.AutoSize = True
        Me.Label1120.Location = New System.Drawing.Point(80, 746)
        Me.Label1120.Name = "Label1120"
        Me.Label1120.Size = New System.Drawing.Size(79, 13)
        Me.Label1120.TabIndex = 400
        Me.Label1120.Text = "Relay Inverted:"
        Me.Label1120.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg0RelayInverted
        '
        Me.tbAVC6_vavCfg0RelayInverted.Location = New System.Drawing.Point(162, 743)
        Me.tbAVC6_vavCfg0RelayInverted.Name = "tbAVC6_vavCfg0RelayInverted"
        Me.tbAVC6_vavCfg0RelayInverted.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0RelayInverted.TabIndex = 399
        Me.tbAVC6_vavCfg0RelayInverted.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    End Sub

End Class
