Partial Class frmAVCViewer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'Label1507
        '
        Me.Label1507.TabIndex = 84
        Me.Label1507.Text = "(Velocity units for attached display)"
        '
        'Label1508
        '
        Me.Label1508.AutoSize = True
        Me.Label1508.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1508.Location = New System.Drawing.Point(268, 22)
        Me.Label1508.Name = "Label1508"
        Me.Label1508.Size = New System.Drawing.Size(168, 13)
        Me.Label1508.TabIndex = 83
        Me.Label1508.Text = "(Volume units for attached display)"
        '
        'tbAVC6_DisplayVelUnits
        '
        Me.tbAVC6_DisplayVelUnits.Location = New System.Drawing.Point(162, 45)
        Me.tbAVC6_DisplayVelUnits.Name = "tbAVC6_DisplayVelUnits"
        Me.tbAVC6_DisplayVelUnits.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_DisplayVelUnits.TabIndex = 77
        Me.tbAVC6_DisplayVelUnits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_DisplayVolUnits
        '
        Me.tbAVC6_DisplayVolUnits.Location = New System.Drawing.Point(162, 19)
        Me.tbAVC6_DisplayVolUnits.Name = "tbAVC6_DisplayVolUnits"
        Me.tbAVC6_DisplayVolUnits.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_DisplayVolUnits.TabIndex = 76
        Me.tbAVC6_DisplayVolUnits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1532
        '
        Me.Label1532.AutoSize = True
        Me.Label1532.Location = New System.Drawing.Point(45, 48)
        Me.Label1532.Name = "Label1532"
        Me.Label1532.Size = New System.Drawing.Size(111, 13)
        Me.Label1532.TabIndex = 28
        Me.Label1532.Text = "Display Velocity Units:"
        '
        'Label1533
        '
        Me.Label1533.AutoSize = True
        Me.Label1533.Location = New System.Drawing.Point(47, 22)
        Me.Label1533.Name = "Label1533"
        Me.Label1533.Size = New System.Drawing.Size(109, 13)
        Me.Label1533.TabIndex = 27
        Me.Label1533.Text = "Display Volume Units:"
        '
        'tpAVC6_BACnet
        '
        Me.tpAVC6_BACnet.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1512)
        Me.tpAVC6_BACnet.Controls.Add(Me.tbAVC6_flPid_BacPrioLvl)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1539)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1509)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1510)
        Me.tpAVC6_BACnet.Controls.Add(Me.tbAVC6_BacNetVelUnits)
        Me.tpAVC6_BACnet.Controls.Add(Me.tbAVC6_BacNetVolUnits)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1531)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1534)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1558)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1559)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1560)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1561)
        Me.tpAVC6_BACnet.Controls.Add(Me.tbAVC6_flSafeSet_bacNETDefaultStpt)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1562)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1563)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1564)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1565)
        Me.tpAVC6_BACnet.Controls.Add(Me.tbAVC6_BACnetFHSetpointDi2State)
        Me.tpAVC6_BACnet.Controls.Add(Me.tbAVC6_BACnetFHSetpointDi1State)
        Me.tpAVC6_BACnet.Controls.Add(Me.tbAVC6_BACnetFHSetpointDi2Enabled)
        Me.tpAVC6_BACnet.Controls.Add(Me.tbAVC6_BACnetFHSetpointDi1Enabled)
        Me.tpAVC6_BACnet.Controls.Add(Me.tbAVC6_BACnetFHSetpointText)
        Me.tpAVC6_BACnet.Controls.Add(Me.tbAVC6_BACnetFHSetpointValue)
        Me.tpAVC6_BACnet.Controls.Add(Me.tbAVC6_BACnetDeviceObjectDescription)
        Me.tpAVC6_BACnet.Controls.Add(Me.tbAVC6_BACnetDeviceObjectName)
        Me.tpAVC6_BACnet.Controls.Add(Me.tbAVC6_BACnetSpeed)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1566)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1567)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1568)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1569)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1570)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1571)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1572)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1573)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1574)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1575)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1576)
        Me.tpAVC6_BACnet.Controls.Add(Me.Label1577)
        Me.tpAVC6_BACnet.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC6_BACnet.Name = "tpAVC6_BACnet"
        Me.tpAVC6_BACnet.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_BACnet.Size = New System.Drawing.Size(509, 613)
        Me.tpAVC6_BACnet.TabIndex = 11
        Me.tpAVC6_BACnet.Text = "BACnet"
        Me.tpAVC6_BACnet.ToolTipText = "BACnet Relevant Settings"
        '
        'Label1512
        '
        Me.Label1512.AutoSize = True
        Me.Label1512.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1512.Location = New System.Drawing.Point(275, 338)
        Me.Label1512.Name = "Label1512"
        Me.Label1512.Size = New System.Drawing.Size(145, 13)
        Me.Label1512.TabIndex = 94
        Me.Label1512.Text = "(FL Pid BACnet Priority Level)"
        '
        'tbAVC6_flPid_BacPrioLvl
        '
        Me.tbAVC6_flPid_BacPrioLvl.Location = New System.Drawing.Point(169, 335)
        Me.tbAVC6_flPid_BacPrioLvl.Name = "tbAVC6_flPid_BacPrioLvl"
        Me.tbAVC6_flPid_BacPrioLvl.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_flPid_BacPrioLvl.TabIndex = 93
        Me.tbAVC6_flPid_BacPrioLvl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1539
        '
        Me.Label1539.AutoSize = True
        Me.Label1539.Location = New System.Drawing.Point(24, 338)
        Me.Label1539.Name = "Label1539"
        Me.Label1539.Size = New System.Drawing.Size(139, 13)
        Me.Label1539.TabIndex = 92
        Me.Label1539.Text = "FLPid BACnet Priority Level:"
        '
        'Label1509
        '
        Me.Label1509.AutoSize = True
        Me.Label1509.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1509.Location = New System.Drawing.Point(275, 312)
        Me.Label1509.Name = "Label1509"
        Me.Label1509.Size = New System.Drawing.Size(131, 13)
        Me.Label1509.TabIndex = 88
        Me.Label1509.Text = "(Velocity Units for BACnet)"
        '
        'Label1510
        '
        Me.Label1510.AutoSize = True
        Me.Label1510.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1510.Location = New System.Drawing.Point(275, 286)
        Me.Label1510.Name = "Label1510"
        Me.Label1510.Size = New System.Drawing.Size(127, 13)
        Me.Label1510.TabIndex = 87
        Me.Label1510.Text = "(Volume units for BACnet)"
        '
        'tbAVC6_BacNetVelUnits
        '
        Me.tbAVC6_BacNetVelUnits.Location = New System.Drawing.Point(169, 309)
        Me.tbAVC6_BacNetVelUnits.Name = "tbAVC6_BacNetVelUnits"
        Me.tbAVC6_BacNetVelUnits.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_BacNetVelUnits.TabIndex = 86
        Me.tbAVC6_BacNetVelUnits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_BacNetVolUnits
        '
        Me.tbAVC6_BacNetVolUnits.Location = New System.Drawing.Point(169, 283)
        Me.tbAVC6_BacNetVolUnits.Name = "tbAVC6_BacNetVolUnits"
        Me.tbAVC6_BacNetVolUnits.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_BacNetVolUnits.TabIndex = 85
        Me.tbAVC6_BacNetVolUnits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1531
        '
        Me.Label1531.AutoSize = True
        Me.Label1531.Location = New System.Drawing.Point(52, 286)
        Me.Label1531.Name = "Label1531"
        Me.Label1531.Size = New System.Drawing.Size(111, 13)
        Me.Label1531.TabIndex = 83
        Me.Label1531.Text = "BACnet Volume Units:"
        '
        'Label1534
        '
        Me.Label1534.AutoSize = True
        Me.Label1534.Location = New System.Drawing.Point(50, 312)
        Me.Label1534.Name = "Label1534"
        Me.Label1534.Size = New System.Drawing.Size(113, 13)
        Me.Label1534.TabIndex = 84
        Me.Label1534.Text = "BACnet Velocity Units:"
        '
        'Label1558
        '
        Me.Label1558.AutoSize = True
        Me.Label1558.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1558.Location = New System.Drawing.Point(275, 234)
        Me.Label1558.Name = "Label1558"
        Me.Label1558.Size = New System.Drawing.Size(157, 13)
        Me.Label1558.TabIndex = 32
        Me.Label1558.Text = "(Fume hood digital input 2 state)"
        '
        'Label1559
        '
        Me.Label1559.AutoSize = True
        Me.Label1559.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1559.Location = New System.Drawing.Point(275, 208)
        Me.Label1559.Name = "Label1559"
        Me.Label1559.Size = New System.Drawing.Size(157, 13)
        Me.Label1559.TabIndex = 31
        Me.Label1559.Text = "(Fume hood digital input 1 state)"
        '
        'Label1560
        '
        Me.Label1560.AutoSize = True
        Me.Label1560.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1560.Location = New System.Drawing.Point(275, 182)
        Me.Label1560.Name = "Label1560"
        Me.Label1560.Size = New System.Drawing.Size(172, 13)
        Me.Label1560.TabIndex = 30
        Me.Label1560.Text = "(Fume hood digital input 2 enabled)"
        '
        'Label1561
        '
        Me.Label1561.AutoSize = True
        Me.Label1561.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1561.Location = New System.Drawing.Point(275, 260)
        Me.Label1561.Name = "Label1561"
        Me.Label1561.Size = New System.Drawing.Size(153, 13)
        Me.Label1561.TabIndex = 29
        Me.Label1561.Text = "(BACnet Default Flow Setpoint)"
        '
        'tbAVC6_flSafeSet_bacNETDefaultStpt
        '
        Me.tbAVC6_flSafeSet_bacNETDefaultStpt.Location = New System.Drawing.Point(169, 257)
        Me.tbAVC6_flSafeSet_bacNETDefaultStpt.Name = "tbAVC6_flSafeSet_bacNETDefaultStpt"
        Me.tbAVC6_flSafeSet_bacNETDefaultStpt.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_flSafeSet_bacNETDefaultStpt.TabIndex = 28
        Me.tbAVC6_flSafeSet_bacNETDefaultStpt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1562
        '
        Me.Label1562.AutoSize = True
        Me.Label1562.Location = New System.Drawing.Point(77, 260)
        Me.Label1562.Name = "Label1562"
        Me.Label1562.Size = New System.Drawing.Size(86, 13)
        Me.Label1562.TabIndex = 27
        Me.Label1562.Text = "Default Setpoint:"
        '
        'Label1563
        '
        Me.Label1563.AutoSize = True
        Me.Label1563.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1563.Location = New System.Drawing.Point(275, 156)
        Me.Label1563.Name = "Label1563"
        Me.Label1563.Size = New System.Drawing.Size(172, 13)
        Me.Label1563.TabIndex = 23
        Me.Label1563.Text = "(Fume hood digital input 1 enabled)"
        '
        'Label1564
        '
        Me.Label1564.AutoSize = True
        Me.Label1564.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1564.Location = New System.Drawing.Point(275, 130)
        Me.Label1564.Name = "Label1564"
        Me.Label1564.Size = New System.Drawing.Size(126, 13)
        Me.Label1564.TabIndex = 22
        Me.Label1564.Text = "(Fume hood setpoint text)"
        '
        'Label1565
        '
        Me.Label1565.AutoSize = True
        Me.Label1565.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1565.Location = New System.Drawing.Point(275, 104)
        Me.Label1565.Name = "Label1565"
        Me.Label1565.Size = New System.Drawing.Size(106, 13)
        Me.Label1565.TabIndex = 21
        Me.Label1565.Text = "(Fume hood setpoint)"
        '
        'tbAVC6_BACnetFHSetpointDi2State
        '
        Me.tbAVC6_BACnetFHSetpointDi2State.Location = New System.Drawing.Point(169, 231)
        Me.tbAVC6_BACnetFHSetpointDi2State.Name = "tbAVC6_BACnetFHSetpointDi2State"
        Me.tbAVC6_BACnetFHSetpointDi2State.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_BACnetFHSetpointDi2State.TabIndex = 20
        Me.tbAVC6_BACnetFHSetpointDi2State.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_BACnetFHSetpointDi1State
        '
        Me.tbAVC6_BACnetFHSetpointDi1State.Location = New System.Drawing.Point(169, 205)
        Me.tbAVC6_BACnetFHSetpointDi1State.Name = "tbAVC6_BACnetFHSetpointDi1State"
        Me.tbAVC6_BACnetFHSetpointDi1State.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_BACnetFHSetpointDi1State.TabIndex = 19
        Me.tbAVC6_BACnetFHSetpointDi1State.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_BACnetFHSetpointDi2Enabled
        '
        Me.tbAVC6_BACnetFHSetpointDi2Enabled.Location = New System.Drawing.Point(169, 179)
        Me.tbAVC6_BACnetFHSetpointDi2Enabled.Name = "tbAVC6_BACnetFHSetpointDi2Enabled"
        Me.tbAVC6_BACnetFHSetpointDi2Enabled.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_BACnetFHSetpointDi2Enabled.TabIndex = 18
        Me.tbAVC6_BACnetFHSetpointDi2Enabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_BACnetFHSetpointDi1Enabled
        '
        Me.tbAVC6_BACnetFHSetpointDi1Enabled.Location = New System.Drawing.Point(169, 153)
        Me.tbAVC6_BACnetFHSetpointDi1Enabled.Name = "tbAVC6_BACnetFHSetpointDi1Enabled"
        Me.tbAVC6_BACnetFHSetpointDi1Enabled.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_BACnetFHSetpointDi1Enabled.TabIndex = 17
        Me.tbAVC6_BACnetFHSetpointDi1Enabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_BACnetFHSetpointText
        '
        Me.tbAVC6_BACnetFHSetpointText.Location = New System.Drawing.Point(169, 127)
        Me.tbAVC6_BACnetFHSetpointText.Name = "tbAVC6_BACnetFHSetpointText"
        Me.tbAVC6_BACnetFHSetpointText.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_BACnetFHSetpointText.TabIndex = 16
        Me.tbAVC6_BACnetFHSetpointText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_BACnetFHSetpointValue
        '
        Me.tbAVC6_BACnetFHSetpointValue.Location = New System.Drawing.Point(169, 101)
        Me.tbAVC6_BACnetFHSetpointValue.Name = "tbAVC6_BACnetFHSetpointValue"
        Me.tbAVC6_BACnetFHSetpointValue.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_BACnetFHSetpointValue.TabIndex = 15
        Me.tbAVC6_BACnetFHSetpointValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'Label1569
        '
        Me.Label1569.AutoSize = True
        Me.Label1569.Location = New System.Drawing.Point(46, 234)
        Me.Label1569.Name = "Label1569"
        Me.Label1569.Size = New System.Drawing.Size(117, 13)
        Me.Label1569.TabIndex = 8
        Me.Label1569.Text = "FH Setpoint DI-2 State:"
        '
        'Label1570
        '
        Me.Label1570.AutoSize = True
        Me.Label1570.Location = New System.Drawing.Point(46, 208)
        Me.Label1570.Name = "Label1570"
        Me.Label1570.Size = New System.Drawing.Size(117, 13)
        Me.Label1570.TabIndex = 7
        Me.Label1570.Text = "FH Setpoint DI-1 State:"
        '
        'Label1571
        '
        Me.Label1571.AutoSize = True
        Me.Label1571.Location = New System.Drawing.Point(32, 182)
        Me.Label1571.Name = "Label1571"
        Me.Label1571.Size = New System.Drawing.Size(131, 13)
        Me.Label1571.TabIndex = 6
        Me.Label1571.Text = "FH Setpoint DI-2 Enabled:"
        '
        'Label1572
        '
        Me.Label1572.AutoSize = True
        Me.Label1572.Location = New System.Drawing.Point(32, 156)
        Me.Label1572.Name = "Label1572"
        Me.Label1572.Size = New System.Drawing.Size(131, 13)
        Me.Label1572.TabIndex = 5
        Me.Label1572.Text = "FH Setpoint DI-1 Enabled:"
        '
        'Label1573
        '
        Me.Label1573.AutoSize = True
        Me.Label1573.Location = New System.Drawing.Point(73, 130)
        Me.Label1573.Name = "Label1573"
        Me.Label1573.Size = New System.Drawing.Size(90, 13)
        Me.Label1573.TabIndex = 4
        Me.Label1573.Text = "FH Setpoint Text:"
        '
        'Label1574
        '
        Me.Label1574.AutoSize = True
        Me.Label1574.Location = New System.Drawing.Point(67, 104)
        Me.Label1574.Name = "Label1574"
        Me.Label1574.Size = New System.Drawing.Size(96, 13)
        Me.Label1574.TabIndex = 3
        Me.Label1574.Text = "FH Setpoint Value:"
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
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1535)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1536)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1518)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1519)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1520)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1521)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1522)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1523)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1524)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1525)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.tbAVC6_DisplayedFvSecondFilter)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.tbAVC6_AoFaceOpenAreaFilter)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.tbAVC6_DisplayedFaceOpenAreaFilter)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.tbAVC6_AOFvFilter)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.tbAVC6_DisplayedFvFilter)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.tbAVC6_AoCfmFilter)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.tbAVC6_DisplayedCfmFilter)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.tbAVC6_flFactor)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1545)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1546)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1547)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1548)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1549)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1550)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1551)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1552)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1511)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1513)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1514)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1515)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1516)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1517)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.tbAVC6_flPid_MinFlow)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.tbAVC6_flPid_DeadBand)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.tbAVC6_flPid_Action)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.tbAVC6_flPid_D)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.tbAVC6_flPid_I)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.tbAVC6_flPid_P)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1538)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1540)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1541)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1542)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1543)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1544)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label629)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.tbAVC6_FlashCount)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label812)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1586)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.tbAVC6_avSet1_Mode)
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1587)
        Me.tpAVC6_ControlSettings.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC6_ControlSettings.Name = "tpAVC6_ControlSettings"
        Me.tpAVC6_ControlSettings.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_ControlSettings.Size = New System.Drawing.Size(509, 613)
        Me.tpAVC6_ControlSettings.TabIndex = 13
        Me.tpAVC6_ControlSettings.Text = "Control Settings"
        '
        'Label1504
        '
        Me.Label1504.AutoSize = True
        Me.Label1504.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1504.Location = New System.Drawing.Point(275, 486)
        Me.Label1504.Name = "Label1504"
        Me.Label1504.Size = New System.Drawing.Size(109, 13)
        Me.Label1504.TabIndex = 122
        Me.Label1504.Text = "(Ftune F at Filter Max)"
        '
        'Label1505
        '
        Me.Label1505.AutoSize = True
        Me.Label1505.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1505.Location = New System.Drawing.Point(275, 460)
        Me.Label1505.Name = "Label1505"
        Me.Label1505.Size = New System.Drawing.Size(88, 13)
        Me.Label1505.TabIndex = 121
        Me.Label1505.Text = "(Ftune Filter Max)"
        '
        'tbAVC6_FtunefAtFilterMax
        '
        Me.tbAVC6_FtunefAtFilterMax.Location = New System.Drawing.Point(169, 483)
        Me.tbAVC6_FtunefAtFilterMax.Name = "tbAVC6_FtunefAtFilterMax"
        Me.tbAVC6_FtunefAtFilterMax.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_FtunefAtFilterMax.TabIndex = 120
        Me.tbAVC6_FtunefAtFilterMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_FtuneFilterMax
        '
        Me.tbAVC6_FtuneFilterMax.Location = New System.Drawing.Point(169, 457)
        Me.tbAVC6_FtuneFilterMax.Name = "tbAVC6_FtuneFilterMax"
        Me.tbAVC6_FtuneFilterMax.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_FtuneFilterMax.TabIndex = 119
        Me.tbAVC6_FtuneFilterMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1535
        '
        Me.Label1535.AutoSize = True
        Me.Label1535.Location = New System.Drawing.Point(52, 486)
        Me.Label1535.Name = "Label1535"
        Me.Label1535.Size = New System.Drawing.Size(111, 13)
        Me.Label1535.TabIndex = 118
        Me.Label1535.Text = "FTune F At Filter Max:"
        '
        'Label1536
        '
        Me.Label1536.AutoSize = True
        Me.Label1536.Location = New System.Drawing.Point(74, 460)
        Me.Label1536.Name = "Label1536"
        Me.Label1536.Size = New System.Drawing.Size(89, 13)
        Me.Label1536.TabIndex = 117
        Me.Label1536.Text = "FTune Filter Max:"
        '
        'Label1518
        '
        Me.Label1518.AutoSize = True
        Me.Label1518.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1518.Location = New System.Drawing.Point(275, 434)
        Me.Label1518.Name = "Label1518"
        Me.Label1518.Size = New System.Drawing.Size(142, 13)
        Me.Label1518.TabIndex = 116
        Me.Label1518.Text = "(Face Velocity Second Filter)"
        '
        'Label1519
        '
        Me.Label1519.AutoSize = True
        Me.Label1519.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1519.Location = New System.Drawing.Point(275, 408)
        Me.Label1519.Name = "Label1519"
        Me.Label1519.Size = New System.Drawing.Size(145, 13)
        Me.Label1519.TabIndex = 115
        Me.Label1519.Text = "(Analog Out Open Area Filter)"
        '
        'Label1520
        '
        Me.Label1520.AutoSize = True
        Me.Label1520.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1520.Location = New System.Drawing.Point(275, 382)
        Me.Label1520.Name = "Label1520"
        Me.Label1520.Size = New System.Drawing.Size(116, 13)
        Me.Label1520.TabIndex = 114
        Me.Label1520.Text = "(Face Open Area Filter)"
        '
        'Label1521
        '
        Me.Label1521.AutoSize = True
        Me.Label1521.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1521.Location = New System.Drawing.Point(275, 356)
        Me.Label1521.Name = "Label1521"
        Me.Label1521.Size = New System.Drawing.Size(158, 13)
        Me.Label1521.TabIndex = 113
        Me.Label1521.Text = "(Analog Out Face Velocity Filter)"
        '
        'Label1522
        '
        Me.Label1522.AutoSize = True
        Me.Label1522.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1522.Location = New System.Drawing.Point(275, 330)
        Me.Label1522.Name = "Label1522"
        Me.Label1522.Size = New System.Drawing.Size(102, 13)
        Me.Label1522.TabIndex = 112
        Me.Label1522.Text = "(Face Velocity Filter)"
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
        'tbAVC6_DisplayedFvSecondFilter
        '
        Me.tbAVC6_DisplayedFvSecondFilter.Location = New System.Drawing.Point(169, 431)
        Me.tbAVC6_DisplayedFvSecondFilter.Name = "tbAVC6_DisplayedFvSecondFilter"
        Me.tbAVC6_DisplayedFvSecondFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_DisplayedFvSecondFilter.TabIndex = 108
        Me.tbAVC6_DisplayedFvSecondFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoFaceOpenAreaFilter
        '
        Me.tbAVC6_AoFaceOpenAreaFilter.Location = New System.Drawing.Point(169, 405)
        Me.tbAVC6_AoFaceOpenAreaFilter.Name = "tbAVC6_AoFaceOpenAreaFilter"
        Me.tbAVC6_AoFaceOpenAreaFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoFaceOpenAreaFilter.TabIndex = 107
        Me.tbAVC6_AoFaceOpenAreaFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_DisplayedFaceOpenAreaFilter
        '
        Me.tbAVC6_DisplayedFaceOpenAreaFilter.Location = New System.Drawing.Point(169, 379)
        Me.tbAVC6_DisplayedFaceOpenAreaFilter.Name = "tbAVC6_DisplayedFaceOpenAreaFilter"
        Me.tbAVC6_DisplayedFaceOpenAreaFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_DisplayedFaceOpenAreaFilter.TabIndex = 106
        Me.tbAVC6_DisplayedFaceOpenAreaFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AOFvFilter
        '
        Me.tbAVC6_AOFvFilter.Location = New System.Drawing.Point(169, 353)
        Me.tbAVC6_AOFvFilter.Name = "tbAVC6_AOFvFilter"
        Me.tbAVC6_AOFvFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AOFvFilter.TabIndex = 105
        Me.tbAVC6_AOFvFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_DisplayedFvFilter
        '
        Me.tbAVC6_DisplayedFvFilter.Location = New System.Drawing.Point(169, 327)
        Me.tbAVC6_DisplayedFvFilter.Name = "tbAVC6_DisplayedFvFilter"
        Me.tbAVC6_DisplayedFvFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_DisplayedFvFilter.TabIndex = 104
        Me.tbAVC6_DisplayedFvFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'Label1545
        '
        Me.Label1545.AutoSize = True
        Me.Label1545.Location = New System.Drawing.Point(26, 434)
        Me.Label1545.Name = "Label1545"
        Me.Label1545.Size = New System.Drawing.Size(137, 13)
        Me.Label1545.TabIndex = 100
        Me.Label1545.Text = "Displayed FV Second Filter:"
        '
        'Label1546
        '
        Me.Label1546.AutoSize = True
        Me.Label1546.Location = New System.Drawing.Point(32, 408)
        Me.Label1546.Name = "Label1546"
        Me.Label1546.Size = New System.Drawing.Size(131, 13)
        Me.Label1546.TabIndex = 99
        Me.Label1546.Text = "AO Face Open Area Filter:"
        '
        'Label1547
        '
        Me.Label1547.AutoSize = True
        Me.Label1547.Location = New System.Drawing.Point(1, 383)
        Me.Label1547.Name = "Label1547"
        Me.Label1547.Size = New System.Drawing.Size(162, 13)
        Me.Label1547.TabIndex = 98
        Me.Label1547.Text = "Displayed Face Open Area Filter:"
        '
        'Label1548
        '
        Me.Label1548.AutoSize = True
        Me.Label1548.Location = New System.Drawing.Point(97, 356)
        Me.Label1548.Name = "Label1548"
        Me.Label1548.Size = New System.Drawing.Size(66, 13)
        Me.Label1548.TabIndex = 97
        Me.Label1548.Text = "AO FV Filter:"
        '
        'Label1549
        '
        Me.Label1549.AutoSize = True
        Me.Label1549.Location = New System.Drawing.Point(66, 330)
        Me.Label1549.Name = "Label1549"
        Me.Label1549.Size = New System.Drawing.Size(97, 13)
        Me.Label1549.TabIndex = 96
        Me.Label1549.Text = "Displayed FV Filter:"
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
        'tbAVC6_FlashCount
        '
        Me.tbAVC6_FlashCount.Location = New System.Drawing.Point(169, 67)
        Me.tbAVC6_FlashCount.Name = "tbAVC6_FlashCount"
        Me.tbAVC6_FlashCount.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_FlashCount.TabIndex = 4
        Me.tbAVC6_FlashCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'Label1586
        '
        Me.Label1586.AutoSize = True
        Me.Label1586.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1586.Location = New System.Drawing.Point(275, 41)
        Me.Label1586.Name = "Label1586"
        Me.Label1586.Size = New System.Drawing.Size(200, 26)
        Me.Label1586.TabIndex = 2
        Me.Label1586.Text = "[0 = Analog Input 1, 1 = Digital Input 1/2," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 3 = FH Mode, 4 = Hibernate Mode]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'tbAVC6_avSet1_Mode
        '
        Me.tbAVC6_avSet1_Mode.Location = New System.Drawing.Point(169, 41)
        Me.tbAVC6_avSet1_Mode.Name = "tbAVC6_avSet1_Mode"
        Me.tbAVC6_avSet1_Mode.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_avSet1_Mode.TabIndex = 1
        Me.tbAVC6_avSet1_Mode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'tpAVC6_EPI
        '
        Me.tpAVC6_EPI.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_EPI.Controls.Add(Me.Label1099)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1100)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1101)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1102)

    End Sub

End Class
