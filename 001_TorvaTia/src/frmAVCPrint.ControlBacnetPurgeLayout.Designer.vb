Partial Class frmAVCPrint
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Me.tbAVC6_flPid_DeadBand.Location = New System.Drawing.Point(199, 175)
        Me.tbAVC6_flPid_DeadBand.Name = "tbAVC6_flPid_DeadBand"
        Me.tbAVC6_flPid_DeadBand.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_flPid_DeadBand.TabIndex = 122
        Me.tbAVC6_flPid_DeadBand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_flPid_Action
        '
        Me.tbAVC6_flPid_Action.Location = New System.Drawing.Point(199, 149)
        Me.tbAVC6_flPid_Action.Name = "tbAVC6_flPid_Action"
        Me.tbAVC6_flPid_Action.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_flPid_Action.TabIndex = 121
        Me.tbAVC6_flPid_Action.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_flPid_D
        '
        Me.tbAVC6_flPid_D.Location = New System.Drawing.Point(199, 123)
        Me.tbAVC6_flPid_D.Name = "tbAVC6_flPid_D"
        Me.tbAVC6_flPid_D.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_flPid_D.TabIndex = 120
        Me.tbAVC6_flPid_D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_flPid_I
        '
        Me.tbAVC6_flPid_I.Location = New System.Drawing.Point(199, 97)
        Me.tbAVC6_flPid_I.Name = "tbAVC6_flPid_I"
        Me.tbAVC6_flPid_I.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_flPid_I.TabIndex = 119
        Me.tbAVC6_flPid_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_flPid_P
        '
        Me.tbAVC6_flPid_P.Location = New System.Drawing.Point(199, 71)
        Me.tbAVC6_flPid_P.Name = "tbAVC6_flPid_P"
        Me.tbAVC6_flPid_P.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_flPid_P.TabIndex = 118
        Me.tbAVC6_flPid_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_DisplayedFvSecondFilter
        '
        Me.tbAVC6_DisplayedFvSecondFilter.Location = New System.Drawing.Point(199, 435)
        Me.tbAVC6_DisplayedFvSecondFilter.Name = "tbAVC6_DisplayedFvSecondFilter"
        Me.tbAVC6_DisplayedFvSecondFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_DisplayedFvSecondFilter.TabIndex = 117
        Me.tbAVC6_DisplayedFvSecondFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoFaceOpenAreaFilter
        '
        Me.tbAVC6_AoFaceOpenAreaFilter.Location = New System.Drawing.Point(199, 409)
        Me.tbAVC6_AoFaceOpenAreaFilter.Name = "tbAVC6_AoFaceOpenAreaFilter"
        Me.tbAVC6_AoFaceOpenAreaFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoFaceOpenAreaFilter.TabIndex = 116
        Me.tbAVC6_AoFaceOpenAreaFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_DisplayedFaceOpenAreaFilter
        '
        Me.tbAVC6_DisplayedFaceOpenAreaFilter.Location = New System.Drawing.Point(199, 383)
        Me.tbAVC6_DisplayedFaceOpenAreaFilter.Name = "tbAVC6_DisplayedFaceOpenAreaFilter"
        Me.tbAVC6_DisplayedFaceOpenAreaFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_DisplayedFaceOpenAreaFilter.TabIndex = 115
        Me.tbAVC6_DisplayedFaceOpenAreaFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AOFvFilter
        '
        Me.tbAVC6_AOFvFilter.Location = New System.Drawing.Point(199, 357)
        Me.tbAVC6_AOFvFilter.Name = "tbAVC6_AOFvFilter"
        Me.tbAVC6_AOFvFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AOFvFilter.TabIndex = 114
        Me.tbAVC6_AOFvFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_DisplayedFvFilter
        '
        Me.tbAVC6_DisplayedFvFilter.Location = New System.Drawing.Point(199, 331)
        Me.tbAVC6_DisplayedFvFilter.Name = "tbAVC6_DisplayedFvFilter"
        Me.tbAVC6_DisplayedFvFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_DisplayedFvFilter.TabIndex = 113
        Me.tbAVC6_DisplayedFvFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfmFilter
        '
        Me.tbAVC6_AoCfmFilter.Location = New System.Drawing.Point(199, 305)
        Me.tbAVC6_AoCfmFilter.Name = "tbAVC6_AoCfmFilter"
        Me.tbAVC6_AoCfmFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfmFilter.TabIndex = 112
        Me.tbAVC6_AoCfmFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_DisplayedCfmFilter
        '
        Me.tbAVC6_DisplayedCfmFilter.Location = New System.Drawing.Point(199, 279)
        Me.tbAVC6_DisplayedCfmFilter.Name = "tbAVC6_DisplayedCfmFilter"
        Me.tbAVC6_DisplayedCfmFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_DisplayedCfmFilter.TabIndex = 111
        Me.tbAVC6_DisplayedCfmFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_flFactor
        '
        Me.tbAVC6_flFactor.Location = New System.Drawing.Point(199, 253)
        Me.tbAVC6_flFactor.Name = "tbAVC6_flFactor"
        Me.tbAVC6_flFactor.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_flFactor.TabIndex = 110
        Me.tbAVC6_flFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1531
        '
        Me.Label1531.AutoSize = True
        Me.Label1531.Location = New System.Drawing.Point(83, 307)
        Me.Label1531.Name = "Label1531"
        Me.Label1531.Size = New System.Drawing.Size(111, 13)
        Me.Label1531.TabIndex = 101
        Me.Label1531.Text = "BACnet Volume Units:"
        '
        'Label1534
        '
        Me.Label1534.AutoSize = True
        Me.Label1534.Location = New System.Drawing.Point(81, 333)
        Me.Label1534.Name = "Label1534"
        Me.Label1534.Size = New System.Drawing.Size(113, 13)
        Me.Label1534.TabIndex = 105
        Me.Label1534.Text = "BACnet Velocity Units:"
        '
        'Label1538
        '
        Me.Label1538.AutoSize = True
        Me.Label1538.Location = New System.Drawing.Point(87, 204)
        Me.Label1538.Name = "Label1538"
        Me.Label1538.Size = New System.Drawing.Size(106, 13)
        Me.Label1538.TabIndex = 104
        Me.Label1538.Text = "FLPid Minimum Flow:"
        '
        'Label1539
        '
        Me.Label1539.AutoSize = True
        Me.Label1539.Location = New System.Drawing.Point(55, 281)
        Me.Label1539.Name = "Label1539"
        Me.Label1539.Size = New System.Drawing.Size(139, 13)
        Me.Label1539.TabIndex = 103
        Me.Label1539.Text = "FLPid BACnet Priority Level:"
        '
        'Label1540
        '
        Me.Label1540.AutoSize = True
        Me.Label1540.Location = New System.Drawing.Point(102, 178)
        Me.Label1540.Name = "Label1540"
        Me.Label1540.Size = New System.Drawing.Size(91, 13)
        Me.Label1540.TabIndex = 102
        Me.Label1540.Text = "FLPid DeadBand:"
        '
        'Label1541
        '
        Me.Label1541.AutoSize = True
        Me.Label1541.Location = New System.Drawing.Point(123, 152)
        Me.Label1541.Name = "Label1541"
        Me.Label1541.Size = New System.Drawing.Size(70, 13)
        Me.Label1541.TabIndex = 100
        Me.Label1541.Text = "FLPid Action:"
        '
        'Label1542
        '
        Me.Label1542.AutoSize = True
        Me.Label1542.Location = New System.Drawing.Point(145, 126)
        Me.Label1542.Name = "Label1542"
        Me.Label1542.Size = New System.Drawing.Size(48, 13)
        Me.Label1542.TabIndex = 99
        Me.Label1542.Text = "FLPid D:"
        '
        'Label1543
        '
        Me.Label1543.AutoSize = True
        Me.Label1543.Location = New System.Drawing.Point(150, 100)
        Me.Label1543.Name = "Label1543"
        Me.Label1543.Size = New System.Drawing.Size(43, 13)
        Me.Label1543.TabIndex = 98
        Me.Label1543.Text = "FLPid I:"
        '
        'Label1544
        '
        Me.Label1544.AutoSize = True
        Me.Label1544.Location = New System.Drawing.Point(146, 74)
        Me.Label1544.Name = "Label1544"
        Me.Label1544.Size = New System.Drawing.Size(47, 13)
        Me.Label1544.TabIndex = 97
        Me.Label1544.Text = "FLPid P:"
        '
        'Label1545
        '
        Me.Label1545.AutoSize = True
        Me.Label1545.Location = New System.Drawing.Point(56, 438)
        Me.Label1545.Name = "Label1545"
        Me.Label1545.Size = New System.Drawing.Size(137, 13)
        Me.Label1545.TabIndex = 96
        Me.Label1545.Text = "Displayed FV Second Filter:"
        '
        'Label1546
        '
        Me.Label1546.AutoSize = True
        Me.Label1546.Location = New System.Drawing.Point(62, 412)
        Me.Label1546.Name = "Label1546"
        Me.Label1546.Size = New System.Drawing.Size(131, 13)
        Me.Label1546.TabIndex = 95
        Me.Label1546.Text = "AO Face Open Area Filter:"
        '
        'Label1547
        '
        Me.Label1547.AutoSize = True
        Me.Label1547.Location = New System.Drawing.Point(31, 387)
        Me.Label1547.Name = "Label1547"
        Me.Label1547.Size = New System.Drawing.Size(162, 13)
        Me.Label1547.TabIndex = 94
        Me.Label1547.Text = "Displayed Face Open Area Filter:"
        '
        'Label1548
        '
        Me.Label1548.AutoSize = True
        Me.Label1548.Location = New System.Drawing.Point(127, 360)
        Me.Label1548.Name = "Label1548"
        Me.Label1548.Size = New System.Drawing.Size(66, 13)
        Me.Label1548.TabIndex = 93
        Me.Label1548.Text = "AO FV Filter:"
        '
        'Label1549
        '
        Me.Label1549.AutoSize = True
        Me.Label1549.Location = New System.Drawing.Point(96, 334)
        Me.Label1549.Name = "Label1549"
        Me.Label1549.Size = New System.Drawing.Size(97, 13)
        Me.Label1549.TabIndex = 92
        Me.Label1549.Text = "Displayed FV Filter:"
        '
        'Label1550
        '
        Me.Label1550.AutoSize = True
        Me.Label1550.Location = New System.Drawing.Point(137, 308)
        Me.Label1550.Name = "Label1550"
        Me.Label1550.Size = New System.Drawing.Size(56, 13)
        Me.Label1550.TabIndex = 91
        Me.Label1550.Text = "AO1 Filter:"
        '
        'Label1551
        '
        Me.Label1551.AutoSize = True
        Me.Label1551.Location = New System.Drawing.Point(87, 283)
        Me.Label1551.Name = "Label1551"
        Me.Label1551.Size = New System.Drawing.Size(106, 13)
        Me.Label1551.TabIndex = 90
        Me.Label1551.Text = "Displayed CFM Filter:"
        '
        'Label1552
        '
        Me.Label1552.AutoSize = True
        Me.Label1552.Location = New System.Drawing.Point(128, 256)
        Me.Label1552.Name = "Label1552"
        Me.Label1552.Size = New System.Drawing.Size(65, 13)
        Me.Label1552.TabIndex = 89
        Me.Label1552.Text = "Flow Factor:"
        '
        'tbAVC6_DuctArea
        '
        Me.tbAVC6_DuctArea.Location = New System.Drawing.Point(199, 227)
        Me.tbAVC6_DuctArea.Name = "tbAVC6_DuctArea"
        Me.tbAVC6_DuctArea.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_DuctArea.TabIndex = 84
        Me.tbAVC6_DuctArea.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1557
        '
        Me.Label1557.AutoSize = True
        Me.Label1557.Location = New System.Drawing.Point(135, 230)
        Me.Label1557.Name = "Label1557"
        Me.Label1557.Size = New System.Drawing.Size(58, 13)
        Me.Label1557.TabIndex = 83
        Me.Label1557.Text = "Duct Area:"
        '
        'gbBACnet
        '
        Me.gbBACnet.BackColor = System.Drawing.SystemColors.Window
        Me.gbBACnet.Controls.Add(Me.Label1558)
        Me.gbBACnet.Controls.Add(Me.Label1559)
        Me.gbBACnet.Controls.Add(Me.Label1560)
        Me.gbBACnet.Controls.Add(Me.Label1561)
        Me.gbBACnet.Controls.Add(Me.tbAVC6_flSafeSet_bacNETDefaultStpt)
        Me.gbBACnet.Controls.Add(Me.Label1562)
        Me.gbBACnet.Controls.Add(Me.Label1563)
        Me.gbBACnet.Controls.Add(Me.Label1564)
        Me.gbBACnet.Controls.Add(Me.Label1565)
        Me.gbBACnet.Controls.Add(Me.tbAVC6_BACnetFHSetpointDi2State)
        Me.gbBACnet.Controls.Add(Me.tbAVC6_BACnetFHSetpointDi1State)
        Me.gbBACnet.Controls.Add(Me.tbAVC6_BACnetFHSetpointDi2Enabled)
        Me.gbBACnet.Controls.Add(Me.tbAVC6_BACnetFHSetpointDi1Enabled)
        Me.gbBACnet.Controls.Add(Me.Label1539)
        Me.gbBACnet.Controls.Add(Me.tbAVC6_BACnetFHSetpointText)
        Me.gbBACnet.Controls.Add(Me.tbAVC6_BACnetFHSetpointValue)
        Me.gbBACnet.Controls.Add(Me.tbAVC6_BACnetDeviceObjectDescription)
        Me.gbBACnet.Controls.Add(Me.Label1509)
        Me.gbBACnet.Controls.Add(Me.tbAVC6_BACnetDeviceObjectName)
        Me.gbBACnet.Controls.Add(Me.tbAVC6_BACnetSpeed)
        Me.gbBACnet.Controls.Add(Me.Label1510)
        Me.gbBACnet.Controls.Add(Me.Label1566)
        Me.gbBACnet.Controls.Add(Me.Label1567)
        Me.gbBACnet.Controls.Add(Me.tbAVC6_BacNetVelUnits)
        Me.gbBACnet.Controls.Add(Me.Label1568)
        Me.gbBACnet.Controls.Add(Me.Label1569)
        Me.gbBACnet.Controls.Add(Me.tbAVC6_BacNetVolUnits)
        Me.gbBACnet.Controls.Add(Me.Label1570)
        Me.gbBACnet.Controls.Add(Me.Label1531)
        Me.gbBACnet.Controls.Add(Me.Label1571)
        Me.gbBACnet.Controls.Add(Me.Label1572)
        Me.gbBACnet.Controls.Add(Me.Label1534)
        Me.gbBACnet.Controls.Add(Me.Label1573)
        Me.gbBACnet.Controls.Add(Me.tbAVC6_flPid_BacPrioLvl)
        Me.gbBACnet.Controls.Add(Me.Label1574)
        Me.gbBACnet.Controls.Add(Me.Label1575)
        Me.gbBACnet.Controls.Add(Me.Label1576)
        Me.gbBACnet.Controls.Add(Me.Label1577)
        Me.gbBACnet.Controls.Add(Me.Label1512)
        Me.gbBACnet.Location = New System.Drawing.Point(125, 96)
        Me.gbBACnet.Name = "gbBACnet"
        Me.gbBACnet.Size = New System.Drawing.Size(543, 378)
        Me.gbBACnet.TabIndex = 8
        Me.gbBACnet.TabStop = False
        Me.gbBACnet.Text = "BACnet"
        Me.gbBACnet.Visible = False
        '
        'Label1558
        '
        Me.Label1558.AutoSize = True
        Me.Label1558.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1558.Location = New System.Drawing.Point(305, 230)
        Me.Label1558.Name = "Label1558"
        Me.Label1558.Size = New System.Drawing.Size(157, 13)
        Me.Label1558.TabIndex = 62
        Me.Label1558.Text = "(Fume hood digital input 2 state)"
        '
        'Label1559
        '
        Me.Label1559.AutoSize = True
        Me.Label1559.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1559.Location = New System.Drawing.Point(305, 204)
        Me.Label1559.Name = "Label1559"
        Me.Label1559.Size = New System.Drawing.Size(157, 13)
        Me.Label1559.TabIndex = 61
        Me.Label1559.Text = "(Fume hood digital input 1 state)"
        '
        'Label1560
        '
        Me.Label1560.AutoSize = True
        Me.Label1560.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1560.Location = New System.Drawing.Point(305, 178)
        Me.Label1560.Name = "Label1560"
        Me.Label1560.Size = New System.Drawing.Size(172, 13)
        Me.Label1560.TabIndex = 60
        Me.Label1560.Text = "(Fume hood digital input 2 enabled)"
        '
        'Label1561
        '
        Me.Label1561.AutoSize = True
        Me.Label1561.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1561.Location = New System.Drawing.Point(305, 256)
        Me.Label1561.Name = "Label1561"
        Me.Label1561.Size = New System.Drawing.Size(153, 13)
        Me.Label1561.TabIndex = 59
        Me.Label1561.Text = "(BACnet Default Flow Setpoint)"
        '
        'tbAVC6_flSafeSet_bacNETDefaultStpt
        '
        Me.tbAVC6_flSafeSet_bacNETDefaultStpt.Location = New System.Drawing.Point(199, 253)
        Me.tbAVC6_flSafeSet_bacNETDefaultStpt.Name = "tbAVC6_flSafeSet_bacNETDefaultStpt"
        Me.tbAVC6_flSafeSet_bacNETDefaultStpt.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_flSafeSet_bacNETDefaultStpt.TabIndex = 58
        Me.tbAVC6_flSafeSet_bacNETDefaultStpt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1562
        '
        Me.Label1562.AutoSize = True
        Me.Label1562.Location = New System.Drawing.Point(107, 256)
        Me.Label1562.Name = "Label1562"
        Me.Label1562.Size = New System.Drawing.Size(86, 13)
        Me.Label1562.TabIndex = 57
        Me.Label1562.Text = "Default Setpoint:"
        '
        'Label1563
        '
        Me.Label1563.AutoSize = True
        Me.Label1563.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1563.Location = New System.Drawing.Point(305, 152)
        Me.Label1563.Name = "Label1563"
        Me.Label1563.Size = New System.Drawing.Size(172, 13)
        Me.Label1563.TabIndex = 56
        Me.Label1563.Text = "(Fume hood digital input 1 enabled)"
        '
        'Label1564
        '
        Me.Label1564.AutoSize = True
        Me.Label1564.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1564.Location = New System.Drawing.Point(305, 126)
        Me.Label1564.Name = "Label1564"
        Me.Label1564.Size = New System.Drawing.Size(126, 13)
        Me.Label1564.TabIndex = 55
        Me.Label1564.Text = "(Fume hood setpoint text)"
        '
        'Label1565
        '
        Me.Label1565.AutoSize = True
        Me.Label1565.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1565.Location = New System.Drawing.Point(305, 100)
        Me.Label1565.Name = "Label1565"
        Me.Label1565.Size = New System.Drawing.Size(106, 13)
        Me.Label1565.TabIndex = 54
        Me.Label1565.Text = "(Fume hood setpoint)"
        '
        'tbAVC6_BACnetFHSetpointDi2State
        '
        Me.tbAVC6_BACnetFHSetpointDi2State.Location = New System.Drawing.Point(199, 227)
        Me.tbAVC6_BACnetFHSetpointDi2State.Name = "tbAVC6_BACnetFHSetpointDi2State"
        Me.tbAVC6_BACnetFHSetpointDi2State.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_BACnetFHSetpointDi2State.TabIndex = 53
        Me.tbAVC6_BACnetFHSetpointDi2State.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_BACnetFHSetpointDi1State
        '
        Me.tbAVC6_BACnetFHSetpointDi1State.Location = New System.Drawing.Point(199, 201)
        Me.tbAVC6_BACnetFHSetpointDi1State.Name = "tbAVC6_BACnetFHSetpointDi1State"
        Me.tbAVC6_BACnetFHSetpointDi1State.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_BACnetFHSetpointDi1State.TabIndex = 52
        Me.tbAVC6_BACnetFHSetpointDi1State.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_BACnetFHSetpointDi2Enabled
        '
        Me.tbAVC6_BACnetFHSetpointDi2Enabled.Location = New System.Drawing.Point(199, 175)
        Me.tbAVC6_BACnetFHSetpointDi2Enabled.Name = "tbAVC6_BACnetFHSetpointDi2Enabled"
        Me.tbAVC6_BACnetFHSetpointDi2Enabled.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_BACnetFHSetpointDi2Enabled.TabIndex = 51
        Me.tbAVC6_BACnetFHSetpointDi2Enabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_BACnetFHSetpointDi1Enabled
        '
        Me.tbAVC6_BACnetFHSetpointDi1Enabled.Location = New System.Drawing.Point(199, 149)
        Me.tbAVC6_BACnetFHSetpointDi1Enabled.Name = "tbAVC6_BACnetFHSetpointDi1Enabled"
        Me.tbAVC6_BACnetFHSetpointDi1Enabled.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_BACnetFHSetpointDi1Enabled.TabIndex = 50
        Me.tbAVC6_BACnetFHSetpointDi1Enabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_BACnetFHSetpointText
        '
        Me.tbAVC6_BACnetFHSetpointText.Location = New System.Drawing.Point(199, 123)
        Me.tbAVC6_BACnetFHSetpointText.Name = "tbAVC6_BACnetFHSetpointText"
        Me.tbAVC6_BACnetFHSetpointText.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_BACnetFHSetpointText.TabIndex = 49
        Me.tbAVC6_BACnetFHSetpointText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_BACnetFHSetpointValue
        '
        Me.tbAVC6_BACnetFHSetpointValue.Location = New System.Drawing.Point(199, 97)
        Me.tbAVC6_BACnetFHSetpointValue.Name = "tbAVC6_BACnetFHSetpointValue"
        Me.tbAVC6_BACnetFHSetpointValue.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_BACnetFHSetpointValue.TabIndex = 48
        Me.tbAVC6_BACnetFHSetpointValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_BACnetDeviceObjectDescription
        '
        Me.tbAVC6_BACnetDeviceObjectDescription.Location = New System.Drawing.Point(199, 71)
        Me.tbAVC6_BACnetDeviceObjectDescription.Name = "tbAVC6_BACnetDeviceObjectDescription"
        Me.tbAVC6_BACnetDeviceObjectDescription.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_BACnetDeviceObjectDescription.TabIndex = 47
        Me.tbAVC6_BACnetDeviceObjectDescription.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_BACnetDeviceObjectName
        '
        Me.tbAVC6_BACnetDeviceObjectName.Location = New System.Drawing.Point(199, 45)
        Me.tbAVC6_BACnetDeviceObjectName.Name = "tbAVC6_BACnetDeviceObjectName"
        Me.tbAVC6_BACnetDeviceObjectName.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_BACnetDeviceObjectName.TabIndex = 46
        Me.tbAVC6_BACnetDeviceObjectName.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_BACnetSpeed
        '
        Me.tbAVC6_BACnetSpeed.Location = New System.Drawing.Point(199, 19)
        Me.tbAVC6_BACnetSpeed.Name = "tbAVC6_BACnetSpeed"
        Me.tbAVC6_BACnetSpeed.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_BACnetSpeed.TabIndex = 45
        Me.tbAVC6_BACnetSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1566
        '
        Me.Label1566.AutoSize = True
        Me.Label1566.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1566.Location = New System.Drawing.Point(305, 74)
        Me.Label1566.Name = "Label1566"
        Me.Label1566.Size = New System.Drawing.Size(142, 13)
        Me.Label1566.TabIndex = 44
        Me.Label1566.Text = "(BACnet Device Description)"
        '
        'Label1567
        '
        Me.Label1567.AutoSize = True
        Me.Label1567.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1567.Location = New System.Drawing.Point(305, 48)
        Me.Label1567.Name = "Label1567"
        Me.Label1567.Size = New System.Drawing.Size(115, 13)
        Me.Label1567.TabIndex = 43
        Me.Label1567.Text = "(BACnet Device name)"
        '
        'Label1568
        '
        Me.Label1568.AutoSize = True
        Me.Label1568.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1568.Location = New System.Drawing.Point(305, 22)
        Me.Label1568.Name = "Label1568"
        Me.Label1568.Size = New System.Drawing.Size(103, 13)
        Me.Label1568.TabIndex = 42
        Me.Label1568.Text = "(BACnet Baud Rate)"
        '
        'Label1569
        '
        Me.Label1569.AutoSize = True
        Me.Label1569.Location = New System.Drawing.Point(76, 230)
        Me.Label1569.Name = "Label1569"
        Me.Label1569.Size = New System.Drawing.Size(117, 13)
        Me.Label1569.TabIndex = 41
        Me.Label1569.Text = "FH Setpoint DI-2 State:"
        '
        'Label1570
        '
        Me.Label1570.AutoSize = True
        Me.Label1570.Location = New System.Drawing.Point(76, 204)
        Me.Label1570.Name = "Label1570"
        Me.Label1570.Size = New System.Drawing.Size(117, 13)
        Me.Label1570.TabIndex = 40
        Me.Label1570.Text = "FH Setpoint DI-1 State:"
        '
        'Label1571
        '
        Me.Label1571.AutoSize = True
        Me.Label1571.Location = New System.Drawing.Point(62, 178)
        Me.Label1571.Name = "Label1571"
        Me.Label1571.Size = New System.Drawing.Size(131, 13)
        Me.Label1571.TabIndex = 39
        Me.Label1571.Text = "FH Setpoint DI-2 Enabled:"
        '
        'Label1572
        '
        Me.Label1572.AutoSize = True
        Me.Label1572.Location = New System.Drawing.Point(62, 152)
        Me.Label1572.Name = "Label1572"
        Me.Label1572.Size = New System.Drawing.Size(131, 13)
        Me.Label1572.TabIndex = 38
        Me.Label1572.Text = "FH Setpoint DI-1 Enabled:"
        '
        'Label1573
        '
        Me.Label1573.AutoSize = True
        Me.Label1573.Location = New System.Drawing.Point(103, 126)
        Me.Label1573.Name = "Label1573"
        Me.Label1573.Size = New System.Drawing.Size(90, 13)
        Me.Label1573.TabIndex = 37
        Me.Label1573.Text = "FH Setpoint Text:"
        '
        'Label1574
        '
        Me.Label1574.AutoSize = True
        Me.Label1574.Location = New System.Drawing.Point(97, 100)
        Me.Label1574.Name = "Label1574"
        Me.Label1574.Size = New System.Drawing.Size(96, 13)
        Me.Label1574.TabIndex = 36
        Me.Label1574.Text = "FH Setpoint Value:"
        '
        'Label1575
        '
        Me.Label1575.AutoSize = True
        Me.Label1575.Location = New System.Drawing.Point(71, 74)
        Me.Label1575.Name = "Label1575"
        Me.Label1575.Size = New System.Drawing.Size(122, 13)
        Me.Label1575.TabIndex = 35
        Me.Label1575.Text = "Device Obj. Description:"
        '
        'Label1576
        '
        Me.Label1576.AutoSize = True
        Me.Label1576.Location = New System.Drawing.Point(84, 48)
        Me.Label1576.Name = "Label1576"
        Me.Label1576.Size = New System.Drawing.Size(109, 13)
        Me.Label1576.TabIndex = 34
        Me.Label1576.Text = "Device Object Name:"
        '
        'Label1577
        '
        Me.Label1577.AutoSize = True
        Me.Label1577.Location = New System.Drawing.Point(152, 22)
        Me.Label1577.Name = "Label1577"
        Me.Label1577.Size = New System.Drawing.Size(41, 13)
        Me.Label1577.TabIndex = 33
        Me.Label1577.Text = "Speed:"
        '
        'gbPurge
        '
        Me.gbPurge.BackColor = System.Drawing.SystemColors.Window
        Me.gbPurge.Controls.Add(Me.Label713)
        Me.gbPurge.Controls.Add(Me.Label745)
        Me.gbPurge.Controls.Add(Me.Label1506)
        Me.gbPurge.Controls.Add(Me.Label1537)
        Me.gbPurge.Controls.Add(Me.tbAVC6_purgeCfgPurgeActive)
        Me.gbPurge.Controls.Add(Me.tbAVC6_purgeCfgPurgeCfm)
        Me.gbPurge.Controls.Add(Me.tbAVC6_purgeCfgPurgeAct)
        Me.gbPurge.Controls.Add(Me.tbAVC6_purgeCfgHowPurge)
        Me.gbPurge.Controls.Add(Me.Label1582)
        Me.gbPurge.Controls.Add(Me.Label1583)
        Me.gbPurge.Controls.Add(Me.Label1584)
        Me.gbPurge.Controls.Add(Me.Label1585)
        Me.gbPurge.Location = New System.Drawing.Point(125, 96)
        Me.gbPurge.Name = "gbPurge"
        Me.gbPurge.Size = New System.Drawing.Size(543, 140)
        Me.gbPurge.TabIndex = 8
        Me.gbPurge.TabStop = False
        Me.gbPurge.Text = "Hood Purge"
        Me.gbPurge.Visible = False
        '
        'Label713
        '
        Me.Label713.AutoSize = True
        Me.Label713.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label713.Location = New System.Drawing.Point(306, 98)
        Me.Label713.Name = "Label713"
        Me.Label713.Size = New System.Drawing.Size(74, 13)
        Me.Label713.TabIndex = 27
        Me.Label713.Text = "(Purge Active)"
        '
        'Label745
        '
        Me.Label745.AutoSize = True
        Me.Label745.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label745.Location = New System.Drawing.Point(305, 72)
        Me.Label745.Name = "Label745"
        Me.Label745.Size = New System.Drawing.Size(66, 13)
        Me.Label745.TabIndex = 26
        Me.Label745.Text = "(Purge CFM)"
        '
        'Label1506
        '
        Me.Label1506.AutoSize = True
        Me.Label1506.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1506.Location = New System.Drawing.Point(305, 46)
        Me.Label1506.Name = "Label1506"
        Me.Label1506.Size = New System.Drawing.Size(60, 13)
        Me.Label1506.TabIndex = 25
        Me.Label1506.Text = "(Purge Act)"
        '
        'Label1537
        '
        Me.Label1537.AutoSize = True
        Me.Label1537.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1537.Location = New System.Drawing.Point(305, 22)
        Me.Label1537.Name = "Label1537"
        Me.Label1537.Size = New System.Drawing.Size(66, 13)
        Me.Label1537.TabIndex = 24
        Me.Label1537.Text = "(How Purge)"
        '
        'tbAVC6_purgeCfgPurgeActive
        '
        Me.tbAVC6_purgeCfgPurgeActive.Location = New System.Drawing.Point(200, 95)
        Me.tbAVC6_purgeCfgPurgeActive.Name = "tbAVC6_purgeCfgPurgeActive"
        Me.tbAVC6_purgeCfgPurgeActive.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_purgeCfgPurgeActive.TabIndex = 23
        Me.tbAVC6_purgeCfgPurgeActive.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_purgeCfgPurgeCfm
        '
        Me.tbAVC6_purgeCfgPurgeCfm.Location = New System.Drawing.Point(199, 69)
        Me.tbAVC6_purgeCfgPurgeCfm.Name = "tbAVC6_purgeCfgPurgeCfm"
        Me.tbAVC6_purgeCfgPurgeCfm.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_purgeCfgPurgeCfm.TabIndex = 22
        Me.tbAVC6_purgeCfgPurgeCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_purgeCfgPurgeAct
        '
        Me.tbAVC6_purgeCfgPurgeAct.Location = New System.Drawing.Point(199, 43)
        Me.tbAVC6_purgeCfgPurgeAct.Name = "tbAVC6_purgeCfgPurgeAct"
        Me.tbAVC6_purgeCfgPurgeAct.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_purgeCfgPurgeAct.TabIndex = 21
        Me.tbAVC6_purgeCfgPurgeAct.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_purgeCfgHowPurge
        '
        Me.tbAVC6_purgeCfgHowPurge.Location = New System.Drawing.Point(199, 19)
        Me.tbAVC6_purgeCfgHowPurge.Name = "tbAVC6_purgeCfgHowPurge"
        Me.tbAVC6_purgeCfgHowPurge.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_purgeCfgHowPurge.TabIndex = 20
        Me.tbAVC6_purgeCfgHowPurge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1582
        '
        Me.Label1582.AutoSize = True
        Me.Label1582.Location = New System.Drawing.Point(123, 98)
        Me.Label1582.Name = "Label1582"
        Me.Label1582.Size = New System.Drawing.Size(71, 13)
        Me.Label1582.TabIndex = 19
        Me.Label1582.Text = "Purge Active:"
        '
        'Label1583
        '
        Me.Label1583.AutoSize = True
        Me.Label1583.Location = New System.Drawing.Point(131, 72)
        Me.Label1583.Name = "Label1583"
        Me.Label1583.Size = New System.Drawing.Size(63, 13)
        Me.Label1583.TabIndex = 18
        Me.Label1583.Text = "Purge CFM:"
        '
        'Label1584
        '
        Me.Label1584.AutoSize = True
        Me.Label1584.Location = New System.Drawing.Point(136, 46)
        Me.Label1584.Name = "Label1584"
        Me.Label1584.Size = New System.Drawing.Size(57, 13)
        Me.Label1584.TabIndex = 17
        Me.Label1584.Text = "Purge Act:"
        '
        'Label1585
        '
        Me.Label1585.AutoSize = True
        Me.Label1585.Location = New System.Drawing.Point(131, 22)
        Me.Label1585.Name = "Label1585"
        Me.Label1585.Size = New System.Drawing.Size(63, 13)
        Me.Label1585.TabIndex = 16
        Me.Label1585.Text = "How Purge:"
        '
        'gbControl
        '
        Me.gbControl.BackColor = System.Drawing.SystemColors.Window
        Me.gbControl.Controls.Add(Me.Label629)
        Me.gbControl.Controls.Add(Me.tbAVC6_FlashCount)
        Me.gbControl.Controls.Add(Me.Label812)
        Me.gbControl.Controls.Add(Me.Label1504)
        Me.gbControl.Controls.Add(Me.Label1586)
        Me.gbControl.Controls.Add(Me.tbAVC6_avSet1_Mode)
        Me.gbControl.Controls.Add(Me.Label1505)
        Me.gbControl.Controls.Add(Me.Label1587)
        Me.gbControl.Controls.Add(Me.tbAVC6_flPid_P)
        Me.gbControl.Controls.Add(Me.Label1544)
        Me.gbControl.Controls.Add(Me.Label1543)
        Me.gbControl.Controls.Add(Me.tbAVC6_FtunefAtFilterMax)
        Me.gbControl.Controls.Add(Me.Label1542)
        Me.gbControl.Controls.Add(Me.Label1541)
        Me.gbControl.Controls.Add(Me.tbAVC6_FtuneFilterMax)
        Me.gbControl.Controls.Add(Me.Label1540)
        Me.gbControl.Controls.Add(Me.Label1538)
        Me.gbControl.Controls.Add(Me.tbAVC6_flPid_I)
        Me.gbControl.Controls.Add(Me.tbAVC6_flPid_D)
        Me.gbControl.Controls.Add(Me.Label1535)
        Me.gbControl.Controls.Add(Me.tbAVC6_flPid_Action)
        Me.gbControl.Controls.Add(Me.tbAVC6_flPid_DeadBand)
        Me.gbControl.Controls.Add(Me.Label1536)
        Me.gbControl.Controls.Add(Me.Label1518)
        Me.gbControl.Controls.Add(Me.Label1511)
        Me.gbControl.Controls.Add(Me.Label1519)
        Me.gbControl.Controls.Add(Me.tbAVC6_flPid_MinFlow)
        Me.gbControl.Controls.Add(Me.Label1520)
        Me.gbControl.Controls.Add(Me.Label1521)
        Me.gbControl.Controls.Add(Me.Label1517)
        Me.gbControl.Controls.Add(Me.Label1522)
        Me.gbControl.Controls.Add(Me.Label1513)
        Me.gbControl.Controls.Add(Me.Label1523)
        Me.gbControl.Controls.Add(Me.Label1516)
        Me.gbControl.Controls.Add(Me.Label1524)
        Me.gbControl.Controls.Add(Me.Label1514)
        Me.gbControl.Controls.Add(Me.Label1525)
        Me.gbControl.Controls.Add(Me.Label1515)
        Me.gbControl.Controls.Add(Me.tbAVC6_DuctArea)
        Me.gbControl.Controls.Add(Me.Label1557)
        Me.gbControl.Controls.Add(Me.Label1530)
        Me.gbControl.Controls.Add(Me.tbAVC6_DisplayedFvSecondFilter)
        Me.gbControl.Controls.Add(Me.tbAVC6_AoFaceOpenAreaFilter)
        Me.gbControl.Controls.Add(Me.Label1552)
        Me.gbControl.Controls.Add(Me.tbAVC6_DisplayedFaceOpenAreaFilter)
        Me.gbControl.Controls.Add(Me.Label1551)
        Me.gbControl.Controls.Add(Me.tbAVC6_AOFvFilter)
        Me.gbControl.Controls.Add(Me.Label1550)
        Me.gbControl.Controls.Add(Me.tbAVC6_DisplayedFvFilter)
        Me.gbControl.Controls.Add(Me.Label1549)
        Me.gbControl.Controls.Add(Me.tbAVC6_AoCfmFilter)
        Me.gbControl.Controls.Add(Me.Label1548)
        Me.gbControl.Controls.Add(Me.tbAVC6_DisplayedCfmFilter)
        Me.gbControl.Controls.Add(Me.Label1547)
        Me.gbControl.Controls.Add(Me.tbAVC6_flFactor)
        Me.gbControl.Controls.Add(Me.Label1546)
        Me.gbControl.Controls.Add(Me.Label1545)
        Me.gbControl.Location = New System.Drawing.Point(773, 96)
        Me.gbControl.Name = "gbControl"
        Me.gbControl.Size = New System.Drawing.Size(543, 533)
        Me.gbControl.TabIndex = 8
        Me.gbControl.TabStop = False
        Me.gbControl.Text = "Control Settings"
        Me.gbControl.Visible = False
        '
        'Label629
        '
        Me.Label629.AutoSize = True
        Me.Label629.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label629.Location = New System.Drawing.Point(305, 48)
        Me.Label629.Name = "Label629"
        Me.Label629.Size = New System.Drawing.Size(189, 13)
        Me.Label629.TabIndex = 11
        Me.Label629.Text = "(Number of Times Flash was written to)"
        '
        'tbAVC6_FlashCount
        '
        Me.tbAVC6_FlashCount.Location = New System.Drawing.Point(199, 45)
        Me.tbAVC6_FlashCount.Name = "tbAVC6_FlashCount"
        Me.tbAVC6_FlashCount.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_FlashCount.TabIndex = 10
        Me.tbAVC6_FlashCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label812
        '
        Me.Label812.AutoSize = True
        Me.Label812.Location = New System.Drawing.Point(125, 48)
        Me.Label812.Name = "Label812"
        Me.Label812.Size = New System.Drawing.Size(68, 13)
        Me.Label812.TabIndex = 9
        Me.Label812.Text = "Flash Writes:"
        '
        'Label1586
        '
        Me.Label1586.AutoSize = True
        Me.Label1586.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1586.Location = New System.Drawing.Point(305, 19)
        Me.Label1586.Name = "Label1586"
        Me.Label1586.Size = New System.Drawing.Size(200, 26)
        Me.Label1586.TabIndex = 8
        Me.Label1586.Text = "[0 = Analog Input 1, 1 = Digital Input 1/2," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 3 =" &
    " FH Mode, 4 = Hibernate Mode]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'tbAVC6_avSet1_Mode
        '
        Me.tbAVC6_avSet1_Mode.Location = New System.Drawing.Point(199, 19)
        Me.tbAVC6_avSet1_Mode.Name = "tbAVC6_avSet1_Mode"
        Me.tbAVC6_avSet1_Mode.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_avSet1_Mode.TabIndex = 7
        Me.tbAVC6_avSet1_Mode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1587
        '
        Me.Label1587.AutoSize = True
        Me.Label1587.Location = New System.Drawing.Point(122, 22)
        Me.Label1587.Name = "Label1587"
        Me.Label1587.Size = New System.Drawing.Size(71, 13)
        Me.Label1587.TabIndex = 6
        Me.Label1587.Text = "Airflow Mode:"
        '
        'gbEPI
        '
        Me.gbEPI.Controls.Add(Me.tbAVC6_KiCalLowDp)
        Me.gbEPI.Controls.Add(Me.Label1118)
        Me.gbEPI.Controls.Add(Me.Label1117)
        Me.gbEPI.Controls.Add(Me.Label1116)
        Me.gbEPI.Controls.Add(Me.Label1115)
        Me.gbEPI.Controls.Add(Me.Label1114)
        Me.gbEPI.Controls.Add(Me.Label1099)
        Me.gbEPI.Controls.Add(Me.Label1113)
        Me.gbEPI.Controls.Add(Me.Label1100)
        Me.gbEPI.Controls.Add(Me.Label1112)
        Me.gbEPI.Controls.Add(Me.Label1101)
        Me.gbEPI.Controls.Add(Me.Label1111)
        Me.gbEPI.Controls.Add(Me.Label1102)
        Me.gbEPI.Controls.Add(Me.Label1110)
        Me.gbEPI.Controls.Add(Me.Label1103)
        Me.gbEPI.Controls.Add(Me.Label1109)
        Me.gbEPI.Controls.Add(Me.Label1104)
        Me.gbEPI.Controls.Add(Me.tbAVC6_KiCalLowIntegral)
        Me.gbEPI.Controls.Add(Me.Label1105)
        Me.gbEPI.Controls.Add(Me.tbAVC6_KiCalHighDp)
        Me.gbEPI.Controls.Add(Me.Label1106)
        Me.gbEPI.Controls.Add(Me.tbAVC6_KiCalHighIntegral)
        Me.gbEPI.Controls.Add(Me.Label1107)
        Me.gbEPI.Controls.Add(Me.tbAVC6_KiCalFilter)
        Me.gbEPI.Controls.Add(Me.Label1108)
        Me.gbEPI.Controls.Add(Me.tbAVC6_KpCalLowDp)
        Me.gbEPI.Controls.Add(Me.tbAVC6_KpCalLowIntegral)
        Me.gbEPI.Controls.Add(Me.tbAVC6_KpCalHighDp)
        Me.gbEPI.Controls.Add(Me.tbAVC6_KpCalHighIntegral)
        Me.gbEPI.Controls.Add(Me.tbAVC6_KpCalFilter)
        Me.gbEPI.Location = New System.Drawing.Point(913, 27)
        Me.gbEPI.Name = "gbEPI"
        Me.gbEPI.Size = New System.Drawing.Size(543, 295)
        Me.gbEPI.TabIndex = 9
        Me.gbEPI.TabStop = False
        Me.gbEPI.Text = "EPI"
        Me.gbEPI.Visible = False
        '
        'gbRelayOutput
        '
        Me.gbRelayOutput.Controls.Add(Me.Label1087)
        Me.gbRelayOutput.Controls.Add(Me.tbAVC6_doSetValue)
        Me.gbRelayOutput.Controls.Add(Me.Label1088)
        Me.gbRelayOutput.Controls.Add(Me.Label1098)
        Me.gbRelayOutput.Controls.Add(Me.Label1089)
        Me.gbRelayOutput.Controls.Add(Me.Label1097)
        Me.gbRelayOutput.Controls.Add(Me.Label1090)
        Me.gbRelayOutput.Controls.Add(Me.Label1096)
        Me.gbRelayOutput.Controls.Add(Me.Label1091)
        Me.gbRelayOutput.Controls.Add(Me.Label1095)
        Me.gbRelayOutput.Controls.Add(Me.Label1092)
        Me.gbRelayOutput.Controls.Add(Me.Label1094)
        Me.gbRelayOutput.Controls.Add(Me.tbAVC6_doSetSashClosedLedColor)
        Me.gbRelayOutput.Controls.Add(Me.Label1093)
        Me.gbRelayOutput.Controls.Add(Me.tbAVC6_doSetReBeepExpMins)
        Me.gbRelayOutput.Controls.Add(Me.tbAVC6_doSetMinVolHighFvDevPercent)
        Me.gbRelayOutput.Controls.Add(Me.tbAVC6_doSetReBeepIntervalMins)
        Me.gbRelayOutput.Controls.Add(Me.tbAVC6_doSetMinVolHighFvTimeout)
        Me.gbRelayOutput.Location = New System.Drawing.Point(971, 36)
        Me.gbRelayOutput.Name = "gbRelayOutput"
        Me.gbRelayOutput.Size = New System.Drawing.Size(543, 243)
        Me.gbRelayOutput.TabIndex = 10
        Me.gbRelayOutput.TabStop = False
        Me.gbRelayOutput.Text = "Relay Output"
        Me.gbRelayOutput.Visible = False
        '
        'gbConfigSummarySP
        '
        Me.gbConfigSummarySP.Controls.Add(Me.TextBox1)
        Me.gbConfigSummarySP.Controls.Add(Me.Label43)
        Me.gbConfigSummarySP.Controls.Add(Me.Panel9)
        Me.gbConfigSummarySP.Controls.Add(Me.Panel8)
        Me.gbConfigSummarySP.Controls.Add(Me.Panel7)
        Me.gbConfigSummarySP.Controls.Add(Me.Panel4)
        Me.gbConfigSummarySP.Controls.Add(Me.Panel6)
        Me.gbConfigSummarySP.Controls.Add(Me.Panel5)
        Me.gbConfigSummarySP.Controls.Add(Me.lblSPPrintDate)
        Me.gbConfigSummarySP.Controls.Add(Me.Panel3)
        Me.gbConfigSummarySP.Controls.Add(Me.Panel2)
        Me.gbConfigSummarySP.Controls.Add(Me.Panel1)
        Me.gbConfigSummarySP.Controls.Add(Me.lblSPDateOfMfg)
        Me.gbConfigSummarySP.Controls.Add(Me.lblSPAvcFullScale)
        Me.gbConfigSummarySP.Controls.Add(Me.lblSPTag)
        Me.gbConfigSummarySP.Controls.Add(Me.lblSPVer)
        Me.gbConfigSummarySP.Controls.Add(Me.lblSPModelNumber)
        Me.gbConfigSummarySP.Controls.Add(Me.lblSPEsn)
        Me.gbConfigSummarySP.Controls.Add(Me.Label143)
        Me.gbConfigSummarySP.Controls.Add(Me.Label144)
        Me.gbConfigSummarySP.Controls.Add(Me.Label145)
        Me.gbConfigSummarySP.Controls.Add(Me.Label146)
        Me.gbConfigSummarySP.Controls.Add(Me.Label147)
        Me.gbConfigSummarySP.Controls.Add(Me.Label148)
        Me.gbConfigSummarySP.Controls.Add(Me.Label149)
        Me.gbConfigSummarySP.Location = New System.Drawing.Point(197, 915)
        Me.gbConfigSummarySP.Name = "gbConfigSummarySP"
        Me.gbConfigSummarySP.Size = New System.Drawing.Size(774, 739)
        Me.gbConfigSummarySP.TabIndex = 11
        Me.gbConfigSummarySP.TabStop = False
        Me.gbConfigSummarySP.Text = "Configuration Summary"
        Me.gbConfigSummarySP.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(79, 703)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(687, 20)
        Me.TextBox1.TabIndex = 172
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(7, 704)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(66, 17)
        Me.Label43.TabIndex = 171
        Me.Label43.Text = "NOTES:"
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.pnlStptDevConfig)
        Me.Panel9.Location = New System.Drawing.Point(410, 580)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(356, 120)
        Me.Panel9.TabIndex = 170
        '
        'pnlStptDevConfig
        '
        Me.pnlStptDevConfig.Controls.Add(Me.Label59)
        Me.pnlStptDevConfig.Controls.Add(Me.Label44)
        Me.pnlStptDevConfig.Controls.Add(Me.lblSPStptDeviation)
        Me.pnlStptDevConfig.Controls.Add(Me.Label76)
        Me.pnlStptDevConfig.Controls.Add(Me.Label45)
        Me.pnlStptDevConfig.Controls.Add(Me.Label77)
        Me.pnlStptDevConfig.Controls.Add(Me.Label56)
        Me.pnlStptDevConfig.Controls.Add(Me.lblSPStptDeviationAlarmState)
        Me.pnlStptDevConfig.Controls.Add(Me.lblSPStptDeviationOutDelay)
        Me.pnlStptDevConfig.Controls.Add(Me.Label46)
        Me.pnlStptDevConfig.Controls.Add(Me.lblSPStptDeviationInDelay)
        Me.pnlStptDevConfig.Controls.Add(Me.Label47)
        Me.pnlStptDevConfig.Location = New System.Drawing.Point(8, 8)
        Me.pnlStptDevConfig.Name = "pnlStptDevConfig"
        Me.pnlStptDevConfig.Size = New System.Drawing.Size(324, 96)
        Me.pnlStptDevConfig.TabIndex = 131
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(4, 4)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(251, 17)
        Me.Label59.TabIndex = 123
        Me.Label59.Text = "Setpoint Deviation Alarm Settings"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(272, 46)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(50, 13)
        Me.Label44.TabIndex = 129
        Me.Label44.Text = "Second"
        '
    End Sub

End Class
