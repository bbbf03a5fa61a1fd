Partial Class frmAVCConverter
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart24()
        Me.tpAVC6_ControlSettings.Controls.Add(Me.Label1587)
        Me.tpAVC6_ControlSettings.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC6_ControlSettings.Name = "tpAVC6_ControlSettings"
        Me.tpAVC6_ControlSettings.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_ControlSettings.Size = New System.Drawing.Size(509, 607)
        Me.tpAVC6_ControlSettings.TabIndex = 13
        Me.tpAVC6_ControlSettings.Text = "Control Settings"
        '
        'Label1530
        '
        Me.Label1530.AutoSize = True
        Me.Label1530.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1530.Location = New System.Drawing.Point(275, 278)
        Me.Label1530.Name = "Label1530"
        Me.Label1530.Size = New System.Drawing.Size(91, 13)
        Me.Label1530.TabIndex = 125
        Me.Label1530.Text = "(Area of the Duct)"
        '
        'tbAVC6_DuctArea
        '
        Me.tbAVC6_DuctArea.Location = New System.Drawing.Point(169, 275)
        Me.tbAVC6_DuctArea.Name = "tbAVC6_DuctArea"
        Me.tbAVC6_DuctArea.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_DuctArea.TabIndex = 124
        Me.tbAVC6_DuctArea.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1557
        '
        Me.Label1557.AutoSize = True
        Me.Label1557.Location = New System.Drawing.Point(105, 278)
        Me.Label1557.Name = "Label1557"
        Me.Label1557.Size = New System.Drawing.Size(58, 13)
        Me.Label1557.TabIndex = 123
        Me.Label1557.Text = "Duct Area:"
        '
        'Label1504
        '
        Me.Label1504.AutoSize = True
        Me.Label1504.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1504.Location = New System.Drawing.Point(275, 538)
        Me.Label1504.Name = "Label1504"
        Me.Label1504.Size = New System.Drawing.Size(109, 13)
        Me.Label1504.TabIndex = 122
        Me.Label1504.Text = "(Ftune F at Filter Max)"
        '
        'Label1505
        '
        Me.Label1505.AutoSize = True
        Me.Label1505.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1505.Location = New System.Drawing.Point(275, 512)
        Me.Label1505.Name = "Label1505"
        Me.Label1505.Size = New System.Drawing.Size(88, 13)
        Me.Label1505.TabIndex = 121
        Me.Label1505.Text = "(Ftune Filter Max)"
        '
        'tbAVC6_FtunefAtFilterMax
        '
        Me.tbAVC6_FtunefAtFilterMax.Location = New System.Drawing.Point(169, 535)
        Me.tbAVC6_FtunefAtFilterMax.Name = "tbAVC6_FtunefAtFilterMax"
        Me.tbAVC6_FtunefAtFilterMax.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_FtunefAtFilterMax.TabIndex = 120
        Me.tbAVC6_FtunefAtFilterMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_FtuneFilterMax
        '
        Me.tbAVC6_FtuneFilterMax.Location = New System.Drawing.Point(169, 509)
        Me.tbAVC6_FtuneFilterMax.Name = "tbAVC6_FtuneFilterMax"
        Me.tbAVC6_FtuneFilterMax.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_FtuneFilterMax.TabIndex = 119
        Me.tbAVC6_FtuneFilterMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1535
        '
        Me.Label1535.AutoSize = True
        Me.Label1535.Location = New System.Drawing.Point(52, 538)
        Me.Label1535.Name = "Label1535"
        Me.Label1535.Size = New System.Drawing.Size(111, 13)
        Me.Label1535.TabIndex = 118
        Me.Label1535.Text = "FTune F At Filter Max:"
        '
        'Label1536
        '
        Me.Label1536.AutoSize = True
        Me.Label1536.Location = New System.Drawing.Point(74, 512)
        Me.Label1536.Name = "Label1536"
        Me.Label1536.Size = New System.Drawing.Size(89, 13)
        Me.Label1536.TabIndex = 117
        Me.Label1536.Text = "FTune Filter Max:"
        '
        'Label1518
        '
        Me.Label1518.AutoSize = True
        Me.Label1518.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1518.Location = New System.Drawing.Point(275, 486)
        Me.Label1518.Name = "Label1518"
        Me.Label1518.Size = New System.Drawing.Size(142, 13)
        Me.Label1518.TabIndex = 116
        Me.Label1518.Text = "(Face Velocity Second Filter)"
        '
        'Label1519
        '
        Me.Label1519.AutoSize = True
        Me.Label1519.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1519.Location = New System.Drawing.Point(275, 460)
        Me.Label1519.Name = "Label1519"
        Me.Label1519.Size = New System.Drawing.Size(145, 13)
        Me.Label1519.TabIndex = 115
        Me.Label1519.Text = "(Analog Out Open Area Filter)"
        '
        'Label1520
        '
        Me.Label1520.AutoSize = True
        Me.Label1520.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1520.Location = New System.Drawing.Point(275, 434)
        Me.Label1520.Name = "Label1520"
        Me.Label1520.Size = New System.Drawing.Size(116, 13)
        Me.Label1520.TabIndex = 114
        Me.Label1520.Text = "(Face Open Area Filter)"
        '
        'Label1521
        '
        Me.Label1521.AutoSize = True
        Me.Label1521.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1521.Location = New System.Drawing.Point(275, 408)
        Me.Label1521.Name = "Label1521"
        Me.Label1521.Size = New System.Drawing.Size(158, 13)
        Me.Label1521.TabIndex = 113
        Me.Label1521.Text = "(Analog Out Face Velocity Filter)"
        '
        'Label1522
        '
        Me.Label1522.AutoSize = True
        Me.Label1522.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1522.Location = New System.Drawing.Point(275, 382)
        Me.Label1522.Name = "Label1522"
        Me.Label1522.Size = New System.Drawing.Size(102, 13)
        Me.Label1522.TabIndex = 112
        Me.Label1522.Text = "(Face Velocity Filter)"
        '
        'Label1523
        '
        Me.Label1523.AutoSize = True
        Me.Label1523.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1523.Location = New System.Drawing.Point(275, 356)
        Me.Label1523.Name = "Label1523"
        Me.Label1523.Size = New System.Drawing.Size(100, 13)
        Me.Label1523.TabIndex = 111
        Me.Label1523.Text = "(Analog Out 1 Filter)"
        '
        'Label1524
        '
        Me.Label1524.AutoSize = True
        Me.Label1524.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1524.Location = New System.Drawing.Point(275, 330)
        Me.Label1524.Name = "Label1524"
        Me.Label1524.Size = New System.Drawing.Size(60, 13)
        Me.Label1524.TabIndex = 110
        Me.Label1524.Text = "(CFM Filter)"
        '
        'Label1525
        '
        Me.Label1525.AutoSize = True
        Me.Label1525.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1525.Location = New System.Drawing.Point(275, 304)
        Me.Label1525.Name = "Label1525"
        Me.Label1525.Size = New System.Drawing.Size(68, 13)
        Me.Label1525.TabIndex = 109
        Me.Label1525.Text = "(Flow Factor)"
        '
        'tbAVC6_DisplayedFvSecondFilter
        '
        Me.tbAVC6_DisplayedFvSecondFilter.Location = New System.Drawing.Point(169, 483)
        Me.tbAVC6_DisplayedFvSecondFilter.Name = "tbAVC6_DisplayedFvSecondFilter"
        Me.tbAVC6_DisplayedFvSecondFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_DisplayedFvSecondFilter.TabIndex = 108
        Me.tbAVC6_DisplayedFvSecondFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoFaceOpenAreaFilter
        '
        Me.tbAVC6_AoFaceOpenAreaFilter.Location = New System.Drawing.Point(169, 457)
        Me.tbAVC6_AoFaceOpenAreaFilter.Name = "tbAVC6_AoFaceOpenAreaFilter"
        Me.tbAVC6_AoFaceOpenAreaFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoFaceOpenAreaFilter.TabIndex = 107
        Me.tbAVC6_AoFaceOpenAreaFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_DisplayedFaceOpenAreaFilter
        '
        Me.tbAVC6_DisplayedFaceOpenAreaFilter.Location = New System.Drawing.Point(169, 431)
        Me.tbAVC6_DisplayedFaceOpenAreaFilter.Name = "tbAVC6_DisplayedFaceOpenAreaFilter"
        Me.tbAVC6_DisplayedFaceOpenAreaFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_DisplayedFaceOpenAreaFilter.TabIndex = 106
        Me.tbAVC6_DisplayedFaceOpenAreaFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AOFvFilter
        '
        Me.tbAVC6_AOFvFilter.Location = New System.Drawing.Point(169, 405)
        Me.tbAVC6_AOFvFilter.Name = "tbAVC6_AOFvFilter"
        Me.tbAVC6_AOFvFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AOFvFilter.TabIndex = 105
        Me.tbAVC6_AOFvFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_DisplayedFvFilter
        '
        Me.tbAVC6_DisplayedFvFilter.Location = New System.Drawing.Point(169, 379)
        Me.tbAVC6_DisplayedFvFilter.Name = "tbAVC6_DisplayedFvFilter"
        Me.tbAVC6_DisplayedFvFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_DisplayedFvFilter.TabIndex = 104
        Me.tbAVC6_DisplayedFvFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfmFilter
        '
        Me.tbAVC6_AoCfmFilter.Location = New System.Drawing.Point(169, 353)
        Me.tbAVC6_AoCfmFilter.Name = "tbAVC6_AoCfmFilter"
        Me.tbAVC6_AoCfmFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfmFilter.TabIndex = 103
        Me.tbAVC6_AoCfmFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_DisplayedCfmFilter
        '
        Me.tbAVC6_DisplayedCfmFilter.Location = New System.Drawing.Point(169, 327)
        Me.tbAVC6_DisplayedCfmFilter.Name = "tbAVC6_DisplayedCfmFilter"
        Me.tbAVC6_DisplayedCfmFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_DisplayedCfmFilter.TabIndex = 102
        Me.tbAVC6_DisplayedCfmFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_flFactor
        '
        Me.tbAVC6_flFactor.Location = New System.Drawing.Point(169, 301)
        Me.tbAVC6_flFactor.Name = "tbAVC6_flFactor"
        Me.tbAVC6_flFactor.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_flFactor.TabIndex = 101
        Me.tbAVC6_flFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1545
        '
        Me.Label1545.AutoSize = True
        Me.Label1545.Location = New System.Drawing.Point(26, 486)
        Me.Label1545.Name = "Label1545"
        Me.Label1545.Size = New System.Drawing.Size(137, 13)
        Me.Label1545.TabIndex = 100
        Me.Label1545.Text = "Displayed FV Second Filter:"
        '
        'Label1546
        '
        Me.Label1546.AutoSize = True
        Me.Label1546.Location = New System.Drawing.Point(32, 460)
        Me.Label1546.Name = "Label1546"
        Me.Label1546.Size = New System.Drawing.Size(131, 13)
        Me.Label1546.TabIndex = 99
        Me.Label1546.Text = "AO Face Open Area Filter:"
        '
        'Label1547
        '
        Me.Label1547.AutoSize = True
        Me.Label1547.Location = New System.Drawing.Point(1, 435)
        Me.Label1547.Name = "Label1547"
        Me.Label1547.Size = New System.Drawing.Size(162, 13)
        Me.Label1547.TabIndex = 98
        Me.Label1547.Text = "Displayed Face Open Area Filter:"
        '
        'Label1548
        '
        Me.Label1548.AutoSize = True
        Me.Label1548.Location = New System.Drawing.Point(97, 408)
        Me.Label1548.Name = "Label1548"
        Me.Label1548.Size = New System.Drawing.Size(66, 13)
        Me.Label1548.TabIndex = 97
        Me.Label1548.Text = "AO FV Filter:"
        '
        'Label1549
        '
        Me.Label1549.AutoSize = True
        Me.Label1549.Location = New System.Drawing.Point(66, 382)
        Me.Label1549.Name = "Label1549"
        Me.Label1549.Size = New System.Drawing.Size(97, 13)
        Me.Label1549.TabIndex = 96
        Me.Label1549.Text = "Displayed FV Filter:"
        '
        'Label1550
        '
        Me.Label1550.AutoSize = True
        Me.Label1550.Location = New System.Drawing.Point(107, 356)
        Me.Label1550.Name = "Label1550"
        Me.Label1550.Size = New System.Drawing.Size(56, 13)
        Me.Label1550.TabIndex = 95
        Me.Label1550.Text = "AO1 Filter:"
        '
        'Label1551
        '
        Me.Label1551.AutoSize = True
        Me.Label1551.Location = New System.Drawing.Point(57, 331)
        Me.Label1551.Name = "Label1551"
        Me.Label1551.Size = New System.Drawing.Size(106, 13)
        Me.Label1551.TabIndex = 94
        Me.Label1551.Text = "Displayed CFM Filter:"
        '
        'Label1552
        '
        Me.Label1552.AutoSize = True
        Me.Label1552.Location = New System.Drawing.Point(98, 304)
        Me.Label1552.Name = "Label1552"
        Me.Label1552.Size = New System.Drawing.Size(65, 13)
        Me.Label1552.TabIndex = 93
        Me.Label1552.Text = "Flow Factor:"
        '
        'Label1511
        '
        Me.Label1511.AutoSize = True
        Me.Label1511.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1511.Location = New System.Drawing.Point(275, 252)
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
        Me.tbAVC6_flPid_MinFlow.Location = New System.Drawing.Point(169, 249)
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
        Me.Label1538.Location = New System.Drawing.Point(57, 252)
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
        Me.Label1586.Text = "[0 = Analog Input 1, 1 = Digital Input 1/2," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " " & _
            "3 = FH Mode, 4 = Hibernate Mode]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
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
        Me.tpAVC6_EPI.Controls.Add(Me.Label1103)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1104)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1105)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1106)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1107)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1108)
        Me.tpAVC6_EPI.Controls.Add(Me.tbAVC6_KpCalFilter)
        Me.tpAVC6_EPI.Controls.Add(Me.tbAVC6_KpCalHighIntegral)
        Me.tpAVC6_EPI.Controls.Add(Me.tbAVC6_KpCalHighDp)
        Me.tpAVC6_EPI.Controls.Add(Me.tbAVC6_KpCalLowIntegral)
        Me.tpAVC6_EPI.Controls.Add(Me.tbAVC6_KpCalLowDp)
        Me.tpAVC6_EPI.Controls.Add(Me.tbAVC6_KiCalFilter)
        Me.tpAVC6_EPI.Controls.Add(Me.tbAVC6_KiCalHighIntegral)
        Me.tpAVC6_EPI.Controls.Add(Me.tbAVC6_KiCalHighDp)
        Me.tpAVC6_EPI.Controls.Add(Me.tbAVC6_KiCalLowIntegral)
        Me.tpAVC6_EPI.Controls.Add(Me.tbAVC6_KiCalLowDp)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1109)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1110)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1111)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1112)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1113)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1114)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1115)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1116)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1117)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1118)
        Me.tpAVC6_EPI.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC6_EPI.Name = "tpAVC6_EPI"
        Me.tpAVC6_EPI.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_EPI.Size = New System.Drawing.Size(509, 607)
        Me.tpAVC6_EPI.TabIndex = 14
        Me.tpAVC6_EPI.Text = "EPI"
        '
        'Label1099
        '
        Me.Label1099.AutoSize = True
        Me.Label1099.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1099.Location = New System.Drawing.Point(275, 260)
        Me.Label1099.Name = "Label1099"
        Me.Label1099.Size = New System.Drawing.Size(66, 13)
        Me.Label1099.TabIndex = 87
        Me.Label1099.Text = "(Kp Cal filter)"
        '
        'Label1100
        '
        Me.Label1100.AutoSize = True
        Me.Label1100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1100.Location = New System.Drawing.Point(275, 234)
        Me.Label1100.Name = "Label1100"
        Me.Label1100.Size = New System.Drawing.Size(107, 13)
        Me.Label1100.TabIndex = 86
        Me.Label1100.Text = "(Kp Cal High Integral)"
        '
        'Label1101
        '
        Me.Label1101.AutoSize = True
        Me.Label1101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1101.Location = New System.Drawing.Point(275, 208)
        Me.Label1101.Name = "Label1101"
        Me.Label1101.Size = New System.Drawing.Size(86, 13)
        Me.Label1101.TabIndex = 85
        Me.Label1101.Text = "(Kp Cal High Dp)"
        '
        'Label1102
        '
        Me.Label1102.AutoSize = True
        Me.Label1102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1102.Location = New System.Drawing.Point(275, 182)
        Me.Label1102.Name = "Label1102"
        Me.Label1102.Size = New System.Drawing.Size(105, 13)
        Me.Label1102.TabIndex = 84
        Me.Label1102.Text = "(Kp Cal Low Integral)"
        '
        'Label1103
        '
        Me.Label1103.AutoSize = True
        Me.Label1103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1103.Location = New System.Drawing.Point(275, 156)
        Me.Label1103.Name = "Label1103"
        Me.Label1103.Size = New System.Drawing.Size(84, 13)
        Me.Label1103.TabIndex = 83
        Me.Label1103.Text = "(Kp Cal Low Dp)"
        '
        'Label1104
        '
        Me.Label1104.AutoSize = True
        Me.Label1104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1104.Location = New System.Drawing.Point(275, 130)
        Me.Label1104.Name = "Label1104"
        Me.Label1104.Size = New System.Drawing.Size(65, 13)
        Me.Label1104.TabIndex = 82
        Me.Label1104.Text = "(Ki Cal Filter)"
        '
        'Label1105
        '
        Me.Label1105.AutoSize = True
        Me.Label1105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1105.Location = New System.Drawing.Point(275, 104)
        Me.Label1105.Name = "Label1105"
        Me.Label1105.Size = New System.Drawing.Size(103, 13)
        Me.Label1105.TabIndex = 81
        Me.Label1105.Text = "(Ki Cal High Integral)"
        '
        'Label1106
        '
        Me.Label1106.AutoSize = True
        Me.Label1106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1106.Location = New System.Drawing.Point(275, 78)
        Me.Label1106.Name = "Label1106"
        Me.Label1106.Size = New System.Drawing.Size(82, 13)
        Me.Label1106.TabIndex = 80
        Me.Label1106.Text = "(Ki Cal High Dp)"
        '
        'Label1107
        '
        Me.Label1107.AutoSize = True
        Me.Label1107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1107.Location = New System.Drawing.Point(275, 52)
        Me.Label1107.Name = "Label1107"
        Me.Label1107.Size = New System.Drawing.Size(101, 13)
        Me.Label1107.TabIndex = 79
        Me.Label1107.Text = "(Ki Cal Low Integral)"
        '
        'Label1108
        '
        Me.Label1108.AutoSize = True
        Me.Label1108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1108.Location = New System.Drawing.Point(275, 26)
        Me.Label1108.Name = "Label1108"
        Me.Label1108.Size = New System.Drawing.Size(80, 13)
        Me.Label1108.TabIndex = 78
        Me.Label1108.Text = "(Ki Cal Low Dp)"
        '
        'tbAVC6_KpCalFilter
        '
        Me.tbAVC6_KpCalFilter.Location = New System.Drawing.Point(169, 257)
        Me.tbAVC6_KpCalFilter.Name = "tbAVC6_KpCalFilter"
        Me.tbAVC6_KpCalFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_KpCalFilter.TabIndex = 77
        Me.tbAVC6_KpCalFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_KpCalHighIntegral
        '
        Me.tbAVC6_KpCalHighIntegral.Location = New System.Drawing.Point(169, 231)
        Me.tbAVC6_KpCalHighIntegral.Name = "tbAVC6_KpCalHighIntegral"
        Me.tbAVC6_KpCalHighIntegral.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_KpCalHighIntegral.TabIndex = 76
        Me.tbAVC6_KpCalHighIntegral.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_KpCalHighDp
        '
        Me.tbAVC6_KpCalHighDp.Location = New System.Drawing.Point(169, 205)
        Me.tbAVC6_KpCalHighDp.Name = "tbAVC6_KpCalHighDp"
        Me.tbAVC6_KpCalHighDp.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_KpCalHighDp.TabIndex = 75
        Me.tbAVC6_KpCalHighDp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_KpCalLowIntegral
        '
        Me.tbAVC6_KpCalLowIntegral.Location = New System.Drawing.Point(169, 179)
        Me.tbAVC6_KpCalLowIntegral.Name = "tbAVC6_KpCalLowIntegral"
        Me.tbAVC6_KpCalLowIntegral.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_KpCalLowIntegral.TabIndex = 74
        Me.tbAVC6_KpCalLowIntegral.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_KpCalLowDp
        '
        Me.tbAVC6_KpCalLowDp.Location = New System.Drawing.Point(169, 153)
        Me.tbAVC6_KpCalLowDp.Name = "tbAVC6_KpCalLowDp"
        Me.tbAVC6_KpCalLowDp.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_KpCalLowDp.TabIndex = 73
        Me.tbAVC6_KpCalLowDp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_KiCalFilter
        '
        Me.tbAVC6_KiCalFilter.Location = New System.Drawing.Point(169, 127)
        Me.tbAVC6_KiCalFilter.Name = "tbAVC6_KiCalFilter"
        Me.tbAVC6_KiCalFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_KiCalFilter.TabIndex = 72
        Me.tbAVC6_KiCalFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_KiCalHighIntegral
        '
        Me.tbAVC6_KiCalHighIntegral.Location = New System.Drawing.Point(169, 101)
        Me.tbAVC6_KiCalHighIntegral.Name = "tbAVC6_KiCalHighIntegral"
        Me.tbAVC6_KiCalHighIntegral.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_KiCalHighIntegral.TabIndex = 71
        Me.tbAVC6_KiCalHighIntegral.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_KiCalHighDp
        '
        Me.tbAVC6_KiCalHighDp.Location = New System.Drawing.Point(169, 75)
        Me.tbAVC6_KiCalHighDp.Name = "tbAVC6_KiCalHighDp"
        Me.tbAVC6_KiCalHighDp.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_KiCalHighDp.TabIndex = 70
        Me.tbAVC6_KiCalHighDp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_KiCalLowIntegral
        '
        Me.tbAVC6_KiCalLowIntegral.Location = New System.Drawing.Point(169, 49)
        Me.tbAVC6_KiCalLowIntegral.Name = "tbAVC6_KiCalLowIntegral"
        Me.tbAVC6_KiCalLowIntegral.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_KiCalLowIntegral.TabIndex = 69
        Me.tbAVC6_KiCalLowIntegral.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_KiCalLowDp
        '
        Me.tbAVC6_KiCalLowDp.Location = New System.Drawing.Point(169, 23)
        Me.tbAVC6_KiCalLowDp.Name = "tbAVC6_KiCalLowDp"
        Me.tbAVC6_KiCalLowDp.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_KiCalLowDp.TabIndex = 68
        Me.tbAVC6_KiCalLowDp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1109
        '
        Me.Label1109.AutoSize = True
        Me.Label1109.Location = New System.Drawing.Point(97, 260)
        Me.Label1109.Name = "Label1109"
        Me.Label1109.Size = New System.Drawing.Size(66, 13)
        Me.Label1109.TabIndex = 67
        Me.Label1109.Text = "Kp Cal Filter:"
        '
        'Label1110
        '
        Me.Label1110.AutoSize = True
        Me.Label1110.Location = New System.Drawing.Point(59, 234)
        Me.Label1110.Name = "Label1110"
        Me.Label1110.Size = New System.Drawing.Size(104, 13)
        Me.Label1110.TabIndex = 66
        Me.Label1110.Text = "Kp Cal High Integral:"
        '
        'Label1111
        '
        Me.Label1111.AutoSize = True
        Me.Label1111.Location = New System.Drawing.Point(80, 208)
        Me.Label1111.Name = "Label1111"
        Me.Label1111.Size = New System.Drawing.Size(83, 13)
        Me.Label1111.TabIndex = 65
        Me.Label1111.Text = "Kp Cal High Dp:"
        '
        'Label1112
        '
        Me.Label1112.AutoSize = True
        Me.Label1112.Location = New System.Drawing.Point(61, 182)
        Me.Label1112.Name = "Label1112"
        Me.Label1112.Size = New System.Drawing.Size(102, 13)
        Me.Label1112.TabIndex = 64
        Me.Label1112.Text = "Kp Cal Low Integral:"
        '
        'Label1113
        '
        Me.Label1113.AutoSize = True
        Me.Label1113.Location = New System.Drawing.Point(82, 156)
        Me.Label1113.Name = "Label1113"
        Me.Label1113.Size = New System.Drawing.Size(81, 13)
        Me.Label1113.TabIndex = 63
        Me.Label1113.Text = "Kp Cal Low Dp:"
        '
        'Label1114
        '
        Me.Label1114.AutoSize = True
        Me.Label1114.Location = New System.Drawing.Point(101, 130)
        Me.Label1114.Name = "Label1114"
        Me.Label1114.Size = New System.Drawing.Size(62, 13)
        Me.Label1114.TabIndex = 62
        Me.Label1114.Text = "Ki Cal Filter:"
        '
        'Label1115
        '
        Me.Label1115.AutoSize = True
        Me.Label1115.Location = New System.Drawing.Point(63, 104)
        Me.Label1115.Name = "Label1115"
        Me.Label1115.Size = New System.Drawing.Size(100, 13)
        Me.Label1115.TabIndex = 61
        Me.Label1115.Text = "Ki Cal High Integral:"
        '
        'Label1116
        '
        Me.Label1116.AutoSize = True
        Me.Label1116.Location = New System.Drawing.Point(84, 78)
        Me.Label1116.Name = "Label1116"
        Me.Label1116.Size = New System.Drawing.Size(79, 13)
        Me.Label1116.TabIndex = 60
        Me.Label1116.Text = "Ki Cal High Dp:"
        '
        'Label1117
        '
        Me.Label1117.AutoSize = True
        Me.Label1117.Location = New System.Drawing.Point(65, 52)
        Me.Label1117.Name = "Label1117"
        Me.Label1117.Size = New System.Drawing.Size(98, 13)
        Me.Label1117.TabIndex = 59
        Me.Label1117.Text = "Ki Cal Low Integral:"
        '
        'Label1118
        '
        Me.Label1118.AutoSize = True
        Me.Label1118.Location = New System.Drawing.Point(86, 26)
        Me.Label1118.Name = "Label1118"
        Me.Label1118.Size = New System.Drawing.Size(77, 13)
        Me.Label1118.TabIndex = 58
        Me.Label1118.Text = "Ki Cal Low Dp:"
        '
        'tpAVC6_FHPurge
        '
        Me.tpAVC6_FHPurge.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_FHPurge.Controls.Add(Me.Label713)
        Me.tpAVC6_FHPurge.Controls.Add(Me.Label745)
        Me.tpAVC6_FHPurge.Controls.Add(Me.Label1506)
        Me.tpAVC6_FHPurge.Controls.Add(Me.Label1537)
        Me.tpAVC6_FHPurge.Controls.Add(Me.tbAVC6_purgeCfgPurgeActive)
        Me.tpAVC6_FHPurge.Controls.Add(Me.tbAVC6_purgeCfgPurgeCfm)
        Me.tpAVC6_FHPurge.Controls.Add(Me.tbAVC6_purgeCfgPurgeAct)
        Me.tpAVC6_FHPurge.Controls.Add(Me.tbAVC6_purgeCfgHowPurge)
        Me.tpAVC6_FHPurge.Controls.Add(Me.Label1582)
        Me.tpAVC6_FHPurge.Controls.Add(Me.Label1583)
        Me.tpAVC6_FHPurge.Controls.Add(Me.Label1584)
        Me.tpAVC6_FHPurge.Controls.Add(Me.Label1585)
        Me.tpAVC6_FHPurge.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC6_FHPurge.Name = "tpAVC6_FHPurge"
        Me.tpAVC6_FHPurge.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_FHPurge.Size = New System.Drawing.Size(509, 607)
        Me.tpAVC6_FHPurge.TabIndex = 12
        Me.tpAVC6_FHPurge.Text = "Hood Purge"
        '
        'Label713
        '
        Me.Label713.AutoSize = True
        Me.Label713.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label713.Location = New System.Drawing.Point(276, 116)
        Me.Label713.Name = "Label713"
        Me.Label713.Size = New System.Drawing.Size(74, 13)
        Me.Label713.TabIndex = 15
        Me.Label713.Text = "(Purge Active)"
        '
        'Label745
        '
        Me.Label745.AutoSize = True
        Me.Label745.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label745.Location = New System.Drawing.Point(275, 90)
        Me.Label745.Name = "Label745"
        Me.Label745.Size = New System.Drawing.Size(66, 13)
        Me.Label745.TabIndex = 14
        Me.Label745.Text = "(Purge CFM)"
        '
        'Label1506
        '
        Me.Label1506.AutoSize = True
        Me.Label1506.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1506.Location = New System.Drawing.Point(275, 64)
        Me.Label1506.Name = "Label1506"
        Me.Label1506.Size = New System.Drawing.Size(60, 13)
        Me.Label1506.TabIndex = 13
        Me.Label1506.Text = "(Purge Act)"
        '
        'Label1537
        '
        Me.Label1537.AutoSize = True
        Me.Label1537.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1537.Location = New System.Drawing.Point(275, 40)
        Me.Label1537.Name = "Label1537"
        Me.Label1537.Size = New System.Drawing.Size(66, 13)
        Me.Label1537.TabIndex = 12
        Me.Label1537.Text = "(How Purge)"
        '
        'tbAVC6_purgeCfgPurgeActive
        '
        Me.tbAVC6_purgeCfgPurgeActive.Location = New System.Drawing.Point(170, 113)
        Me.tbAVC6_purgeCfgPurgeActive.Name = "tbAVC6_purgeCfgPurgeActive"
        Me.tbAVC6_purgeCfgPurgeActive.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_purgeCfgPurgeActive.TabIndex = 11
        Me.tbAVC6_purgeCfgPurgeActive.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_purgeCfgPurgeCfm
        '
        Me.tbAVC6_purgeCfgPurgeCfm.Location = New System.Drawing.Point(169, 87)
        Me.tbAVC6_purgeCfgPurgeCfm.Name = "tbAVC6_purgeCfgPurgeCfm"
        Me.tbAVC6_purgeCfgPurgeCfm.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_purgeCfgPurgeCfm.TabIndex = 10
        Me.tbAVC6_purgeCfgPurgeCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_purgeCfgPurgeAct
        '
        Me.tbAVC6_purgeCfgPurgeAct.Location = New System.Drawing.Point(169, 61)
        Me.tbAVC6_purgeCfgPurgeAct.Name = "tbAVC6_purgeCfgPurgeAct"
        Me.tbAVC6_purgeCfgPurgeAct.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_purgeCfgPurgeAct.TabIndex = 9
        Me.tbAVC6_purgeCfgPurgeAct.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_purgeCfgHowPurge
        '
        Me.tbAVC6_purgeCfgHowPurge.Location = New System.Drawing.Point(169, 37)
        Me.tbAVC6_purgeCfgHowPurge.Name = "tbAVC6_purgeCfgHowPurge"
        Me.tbAVC6_purgeCfgHowPurge.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_purgeCfgHowPurge.TabIndex = 8
        Me.tbAVC6_purgeCfgHowPurge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1582
        '
        Me.Label1582.AutoSize = True
        Me.Label1582.Location = New System.Drawing.Point(93, 116)
        Me.Label1582.Name = "Label1582"
        Me.Label1582.Size = New System.Drawing.Size(71, 13)
        Me.Label1582.TabIndex = 3
        Me.Label1582.Text = "Purge Active:"
        '
        'Label1583
        '
        Me.Label1583.AutoSize = True
        Me.Label1583.Location = New System.Drawing.Point(101, 90)
        Me.Label1583.Name = "Label1583"
        Me.Label1583.Size = New System.Drawing.Size(63, 13)
        Me.Label1583.TabIndex = 2
        Me.Label1583.Text = "Purge CFM:"
        '
        'Label1584
        '
        Me.Label1584.AutoSize = True
        Me.Label1584.Location = New System.Drawing.Point(106, 64)
        Me.Label1584.Name = "Label1584"
        Me.Label1584.Size = New System.Drawing.Size(57, 13)
        Me.Label1584.TabIndex = 1
        Me.Label1584.Text = "Purge Act:"
        '
        'Label1585
        '
        Me.Label1585.AutoSize = True
        Me.Label1585.Location = New System.Drawing.Point(101, 40)
        Me.Label1585.Name = "Label1585"
        Me.Label1585.Size = New System.Drawing.Size(63, 13)
        Me.Label1585.TabIndex = 0
        Me.Label1585.Text = "How Purge:"
        '
        'tpAVC6_sashDef
        '
        Me.tpAVC6_sashDef.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_sashDef.Controls.Add(Me.lblAVC6_MaxHorzSashHeightUnits)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1605)
        Me.tpAVC6_sashDef.Controls.Add(Me.lblAVC6_MaxHorzSashWidthUnits)
        Me.tpAVC6_sashDef.Controls.Add(Me.tbAVC6_sashDefVertSashSensors)
        Me.tpAVC6_sashDef.Controls.Add(Me.lblAVC6_BypassSlotHeightUnits)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1606)
        Me.tpAVC6_sashDef.Controls.Add(Me.lblAVC6_AirfoilSlotHeightUnits)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1397)
        Me.tpAVC6_sashDef.Controls.Add(Me.lblAVC6_MaxVertSashHeightUnits)
        Me.tpAVC6_sashDef.Controls.Add(Me.tbAVC6_avSet3_oosVolCtrlStpt)
        Me.tpAVC6_sashDef.Controls.Add(Me.lblAVC6_MaxVertSashWidthUnits)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1398)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1399)
        Me.tpAVC6_sashDef.Controls.Add(Me.tbAVC6_avSet2_oosMinSashPercent)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1400)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1401)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1402)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1403)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1404)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1405)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1406)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1407)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1408)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1409)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1410)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1411)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1412)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1413)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1414)
        Me.tpAVC6_sashDef.Controls.Add(Me.tbAVC6_sashDefMinHorzOpenRaw)
        Me.tpAVC6_sashDef.Controls.Add(Me.tbAVC6_sashDefMaxHorzOpenRaw)
        Me.tpAVC6_sashDef.Controls.Add(Me.tbAVC6_sashDefMinVertOpenRaw)
        Me.tpAVC6_sashDef.Controls.Add(Me.tbAVC6_sashDefMaxVertOpenRaw)
        Me.tpAVC6_sashDef.Controls.Add(Me.tbAVC6_sashDefSashSensorFaultEnable)
        Me.tpAVC6_sashDef.Controls.Add(Me.tbAVC6_sashDefFvOpenAreaAdjust)
        Me.tpAVC6_sashDef.Controls.Add(Me.tbAVC6_sashDefSashMode)
        Me.tpAVC6_sashDef.Controls.Add(Me.tbAVC6_sashDefMaxHorzHeightFt)
        Me.tpAVC6_sashDef.Controls.Add(Me.tbAVC6_sashDefMaxHorzWidthFt)
        Me.tpAVC6_sashDef.Controls.Add(Me.tbAVC6_sashDefBypassSlotHeightFt)
        Me.tpAVC6_sashDef.Controls.Add(Me.tbAVC6_sashDefAirFoilSlotHeightFt)
        Me.tpAVC6_sashDef.Controls.Add(Me.tbAVC6_sashDefMaxVertHeightFt)
        Me.tpAVC6_sashDef.Controls.Add(Me.tbAVC6_sashDefMaxVertWidthFt)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1415)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1416)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1417)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1418)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1419)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1420)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1421)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1422)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1423)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1424)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1425)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1426)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1427)
    End Sub

End Class
