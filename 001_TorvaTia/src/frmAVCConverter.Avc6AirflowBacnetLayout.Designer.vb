Partial Class frmAVCConverter
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        Label1473.Location = New System.Drawing.Point(271, 175)
        Label1473.Name = "Label1473"
        Label1473.Size = New System.Drawing.Size(100, 13)
        Label1473.TabIndex = 21
        Label1473.Text = "(Channel 1 high Hz)"
        '
        'Label1474
        '
        Label1474.AutoSize = True
        Label1474.Location = New System.Drawing.Point(104, 149)
        Label1474.Name = "Label1474"
        Label1474.Size = New System.Drawing.Size(55, 13)
        Label1474.TabIndex = 20
        Label1474.Text = "Low CFM:"
        '
        'tbAVC6_CfmCal0Ch1_2LowCfm
        '
        tbAVC6_CfmCal0Ch1_2LowCfm.Location = New System.Drawing.Point(165, 146)
        tbAVC6_CfmCal0Ch1_2LowCfm.Name = "tbAVC6_CfmCal0Ch1_2LowCfm"
        tbAVC6_CfmCal0Ch1_2LowCfm.Size = New System.Drawing.Size(100, 20)
        tbAVC6_CfmCal0Ch1_2LowCfm.TabIndex = 19
        tbAVC6_CfmCal0Ch1_2LowCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1475
        '
        Label1475.AutoSize = True
        Label1475.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1475.Location = New System.Drawing.Point(273, 149)
        Label1475.Name = "Label1475"
        Label1475.Size = New System.Drawing.Size(105, 13)
        Label1475.TabIndex = 18
        Label1475.Text = "(Channel 1 low CFM)"
        '
        'Label1476
        '
        Label1476.AutoSize = True
        Label1476.Location = New System.Drawing.Point(113, 123)
        Label1476.Name = "Label1476"
        Label1476.Size = New System.Drawing.Size(46, 13)
        Label1476.TabIndex = 17
        Label1476.Text = "Low Hz:"
        '
        'tbAVC6_CfmCal0Ch1_2LowHz
        '
        tbAVC6_CfmCal0Ch1_2LowHz.Location = New System.Drawing.Point(165, 120)
        tbAVC6_CfmCal0Ch1_2LowHz.Name = "tbAVC6_CfmCal0Ch1_2LowHz"
        tbAVC6_CfmCal0Ch1_2LowHz.Size = New System.Drawing.Size(100, 20)
        tbAVC6_CfmCal0Ch1_2LowHz.TabIndex = 16
        tbAVC6_CfmCal0Ch1_2LowHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1477
        '
        Label1477.AutoSize = True
        Label1477.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1477.Location = New System.Drawing.Point(271, 123)
        Label1477.Name = "Label1477"
        Label1477.Size = New System.Drawing.Size(96, 13)
        Label1477.TabIndex = 15
        Label1477.Text = "(Channel 1 low Hz)"
        '
        'Label1478
        '
        Label1478.AutoSize = True
        Label1478.Location = New System.Drawing.Point(106, 97)
        Label1478.Name = "Label1478"
        Label1478.Size = New System.Drawing.Size(53, 13)
        Label1478.TabIndex = 14
        Label1478.Text = "CFMCal0:"
        '
        'Label1479
        '
        Label1479.AutoSize = True
        Label1479.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1479.Location = New System.Drawing.Point(271, 19)
        Label1479.Name = "Label1479"
        Label1479.Size = New System.Drawing.Size(63, 13)
        Label1479.TabIndex = 2
        Label1479.Text = "(Valve 1 ID)"
        '
        'tbAVC6_adjCfm0
        '
        tbAVC6_adjCfm0.Location = New System.Drawing.Point(165, 42)
        tbAVC6_adjCfm0.Name = "tbAVC6_adjCfm0"
        tbAVC6_adjCfm0.Size = New System.Drawing.Size(100, 20)
        tbAVC6_adjCfm0.TabIndex = 10
        tbAVC6_adjCfm0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1480
        '
        Label1480.AutoSize = True
        Label1480.Location = New System.Drawing.Point(108, 19)
        Label1480.Name = "Label1480"
        Label1480.Size = New System.Drawing.Size(51, 13)
        Label1480.TabIndex = 1
        Label1480.Text = "Valve ID:"
        '
        'Label1481
        '
        Label1481.AutoSize = True
        Label1481.Location = New System.Drawing.Point(72, 45)
        Label1481.Name = "Label1481"
        Label1481.Size = New System.Drawing.Size(87, 13)
        Label1481.TabIndex = 0
        Label1481.Text = "CFM Adjustment:"
        '
        'tbAVC6_vlvId1
        '
        tbAVC6_vlvId1.Location = New System.Drawing.Point(165, 16)
        tbAVC6_vlvId1.Name = "tbAVC6_vlvId1"
        tbAVC6_vlvId1.Size = New System.Drawing.Size(100, 20)
        tbAVC6_vlvId1.TabIndex = 0
        tbAVC6_vlvId1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1482
        '
        Label1482.AutoSize = True
        Label1482.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1482.Location = New System.Drawing.Point(32, 71)
        Label1482.Name = "Label1482"
        Label1482.Size = New System.Drawing.Size(127, 13)
        Label1482.TabIndex = 2
        Label1482.Text = "CFM Bias Setpoint Value:"
        '
        'Label1483
        '
        Label1483.AutoSize = True
        Label1483.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1483.Location = New System.Drawing.Point(271, 45)
        Label1483.Name = "Label1483"
        Label1483.Size = New System.Drawing.Size(119, 13)
        Label1483.TabIndex = 5
        Label1483.Text = "(CFM Adjustment value)"
        '
        'tbAVC6_cfmBiasSetValue
        '
        tbAVC6_cfmBiasSetValue.Location = New System.Drawing.Point(165, 68)
        tbAVC6_cfmBiasSetValue.Name = "tbAVC6_cfmBiasSetValue"
        tbAVC6_cfmBiasSetValue.Size = New System.Drawing.Size(100, 20)
        tbAVC6_cfmBiasSetValue.TabIndex = 12
        tbAVC6_cfmBiasSetValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1484
        '
        Label1484.AutoSize = True
        Label1484.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1484.Location = New System.Drawing.Point(271, 71)
        Label1484.Name = "Label1484"
        Label1484.Size = New System.Drawing.Size(130, 13)
        Label1484.TabIndex = 7
        Label1484.Text = "(CFM Bias Setpoint Value)"
        '
        'tbAVC6_CfmCal0
        '
        tbAVC6_CfmCal0.Location = New System.Drawing.Point(165, 94)
        tbAVC6_CfmCal0.Name = "tbAVC6_CfmCal0"
        tbAVC6_CfmCal0.Size = New System.Drawing.Size(100, 20)
        tbAVC6_CfmCal0.TabIndex = 13
        tbAVC6_CfmCal0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1485
        '
        Label1485.AutoSize = True
        Label1485.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1485.Location = New System.Drawing.Point(271, 97)
        Label1485.Name = "Label1485"
        Label1485.Size = New System.Drawing.Size(96, 13)
        Label1485.TabIndex = 8
        Label1485.Text = "(CFM Calibration 0)"
        '
        'tpAVC6_CFMCh2
        '
        tpAVC6_CFMCh2.BackColor = System.Drawing.Color.Cornsilk
        tpAVC6_CFMCh2.Controls.Add(Label1486)
        tpAVC6_CFMCh2.Controls.Add(Label1487)
        tpAVC6_CFMCh2.Controls.Add(Label1488)
        tpAVC6_CFMCh2.Controls.Add(Label1489)
        tpAVC6_CFMCh2.Controls.Add(Label1490)
        tpAVC6_CFMCh2.Controls.Add(Label1491)
        tpAVC6_CFMCh2.Controls.Add(Label1492)
        tpAVC6_CFMCh2.Controls.Add(Label1494)
        tpAVC6_CFMCh2.Controls.Add(Label1495)
        tpAVC6_CFMCh2.Controls.Add(tbAVC6_maxCfm3_4)
        tpAVC6_CFMCh2.Controls.Add(Label1496)
        tpAVC6_CFMCh2.Controls.Add(tbAVC6_CfmCal1Ch3_4HighCfm)
        tpAVC6_CFMCh2.Controls.Add(Label1497)
        tpAVC6_CFMCh2.Controls.Add(tbAVC6_CfmCal1Ch3_4HighHz)
        tpAVC6_CFMCh2.Controls.Add(Label1498)
        tpAVC6_CFMCh2.Controls.Add(tbAVC6_CfmCal1Ch3_4LowCfm)
        tpAVC6_CFMCh2.Controls.Add(Label1499)
        tpAVC6_CFMCh2.Controls.Add(tbAVC6_CfmCal1Ch3_4LowHz)
        tpAVC6_CFMCh2.Controls.Add(Label1500)
        tpAVC6_CFMCh2.Controls.Add(tbAVC6_adjCfm1)
        tpAVC6_CFMCh2.Controls.Add(Label1501)
        tpAVC6_CFMCh2.Controls.Add(Label1502)
        tpAVC6_CFMCh2.Controls.Add(tbAVC6_vlvId2)
        tpAVC6_CFMCh2.Controls.Add(tbAVC6_CfmCal1)
        tpAVC6_CFMCh2.Location = New System.Drawing.Point(4, 25)
        tpAVC6_CFMCh2.Name = "tpAVC6_CFMCh2"
        tpAVC6_CFMCh2.Padding = New System.Windows.Forms.Padding(3)
        tpAVC6_CFMCh2.Size = New System.Drawing.Size(501, 604)
        tpAVC6_CFMCh2.TabIndex = 1
        tpAVC6_CFMCh2.Text = "Airflow Calibration Channel 2"
        tpAVC6_CFMCh2.ToolTipText = "Sensors 3 and 4"
        '
        'Label1486
        '
        Label1486.AutoSize = True
        Label1486.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1486.Location = New System.Drawing.Point(271, 201)
        Label1486.Name = "Label1486"
        Label1486.Size = New System.Drawing.Size(133, 13)
        Label1486.TabIndex = 62
        Label1486.Text = "(Channel 2 Maximum CFM)"
        '
        'Label1487
        '
        Label1487.AutoSize = True
        Label1487.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1487.Location = New System.Drawing.Point(271, 175)
        Label1487.Name = "Label1487"
        Label1487.Size = New System.Drawing.Size(109, 13)
        Label1487.TabIndex = 61
        Label1487.Text = "(Channel 2 high CFM)"
        '
        'Label1488
        '
        Label1488.AutoSize = True
        Label1488.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1488.Location = New System.Drawing.Point(271, 149)
        Label1488.Name = "Label1488"
        Label1488.Size = New System.Drawing.Size(100, 13)
        Label1488.TabIndex = 60
        Label1488.Text = "(Channel 2 high Hz)"
        '
        'Label1489
        '
        Label1489.AutoSize = True
        Label1489.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1489.Location = New System.Drawing.Point(273, 123)
        Label1489.Name = "Label1489"
        Label1489.Size = New System.Drawing.Size(105, 13)
        Label1489.TabIndex = 59
        Label1489.Text = "(Channel 2 low CFM)"
        '
        'Label1490
        '
        Label1490.AutoSize = True
        Label1490.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1490.Location = New System.Drawing.Point(271, 97)
        Label1490.Name = "Label1490"
        Label1490.Size = New System.Drawing.Size(96, 13)
        Label1490.TabIndex = 58
        Label1490.Text = "(Channel 2 low Hz)"
        '
        'Label1491
        '
        Label1491.AutoSize = True
        Label1491.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1491.Location = New System.Drawing.Point(271, 19)
        Label1491.Name = "Label1491"
        Label1491.Size = New System.Drawing.Size(63, 13)
        Label1491.TabIndex = 54
        Label1491.Text = "(Valve 2 ID)"
        '
        'Label1492
        '
        Label1492.AutoSize = True
        Label1492.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1492.Location = New System.Drawing.Point(271, 45)
        Label1492.Name = "Label1492"
        Label1492.Size = New System.Drawing.Size(119, 13)
        Label1492.TabIndex = 55
        Label1492.Text = "(CFM Adjustment value)"
        '
        'Label1494
        '
        Label1494.AutoSize = True
        Label1494.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1494.Location = New System.Drawing.Point(271, 71)
        Label1494.Name = "Label1494"
        Label1494.Size = New System.Drawing.Size(96, 13)
        Label1494.TabIndex = 57
        Label1494.Text = "(CFM Calibration 1)"
        '
        'Label1495
        '
        Label1495.AutoSize = True
        Label1495.Location = New System.Drawing.Point(104, 201)
        Label1495.Name = "Label1495"
        Label1495.Size = New System.Drawing.Size(55, 13)
        Label1495.TabIndex = 53
        Label1495.Text = "Max CFM:"
        '
        'tbAVC6_maxCfm3_4
        '
        tbAVC6_maxCfm3_4.Location = New System.Drawing.Point(165, 198)
        tbAVC6_maxCfm3_4.Name = "tbAVC6_maxCfm3_4"
        tbAVC6_maxCfm3_4.Size = New System.Drawing.Size(100, 20)
        tbAVC6_maxCfm3_4.TabIndex = 52
        tbAVC6_maxCfm3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1496
        '
        Label1496.AutoSize = True
        Label1496.Location = New System.Drawing.Point(102, 175)
        Label1496.Name = "Label1496"
        Label1496.Size = New System.Drawing.Size(57, 13)
        Label1496.TabIndex = 50
        Label1496.Text = "High CFM:"
        '
        'tbAVC6_CfmCal1Ch3_4HighCfm
        '
        tbAVC6_CfmCal1Ch3_4HighCfm.Location = New System.Drawing.Point(165, 172)
        tbAVC6_CfmCal1Ch3_4HighCfm.Name = "tbAVC6_CfmCal1Ch3_4HighCfm"
        tbAVC6_CfmCal1Ch3_4HighCfm.Size = New System.Drawing.Size(100, 20)
        tbAVC6_CfmCal1Ch3_4HighCfm.TabIndex = 49
        tbAVC6_CfmCal1Ch3_4HighCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1497
        '
        Label1497.AutoSize = True
        Label1497.Location = New System.Drawing.Point(111, 149)
        Label1497.Name = "Label1497"
        Label1497.Size = New System.Drawing.Size(48, 13)
        Label1497.TabIndex = 47
        Label1497.Text = "High Hz:"
        '
        'tbAVC6_CfmCal1Ch3_4HighHz
        '
        tbAVC6_CfmCal1Ch3_4HighHz.Location = New System.Drawing.Point(165, 146)
        tbAVC6_CfmCal1Ch3_4HighHz.Name = "tbAVC6_CfmCal1Ch3_4HighHz"
        tbAVC6_CfmCal1Ch3_4HighHz.Size = New System.Drawing.Size(100, 20)
        tbAVC6_CfmCal1Ch3_4HighHz.TabIndex = 46
        tbAVC6_CfmCal1Ch3_4HighHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1498
        '
        Label1498.AutoSize = True
        Label1498.Location = New System.Drawing.Point(104, 123)
        Label1498.Name = "Label1498"
        Label1498.Size = New System.Drawing.Size(55, 13)
        Label1498.TabIndex = 44
        Label1498.Text = "Low CFM:"
        '
        'tbAVC6_CfmCal1Ch3_4LowCfm
        '
        tbAVC6_CfmCal1Ch3_4LowCfm.Location = New System.Drawing.Point(165, 120)
        tbAVC6_CfmCal1Ch3_4LowCfm.Name = "tbAVC6_CfmCal1Ch3_4LowCfm"
        tbAVC6_CfmCal1Ch3_4LowCfm.Size = New System.Drawing.Size(100, 20)
        tbAVC6_CfmCal1Ch3_4LowCfm.TabIndex = 43
        tbAVC6_CfmCal1Ch3_4LowCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1499
        '
        Label1499.AutoSize = True
        Label1499.Location = New System.Drawing.Point(113, 97)
        Label1499.Name = "Label1499"
        Label1499.Size = New System.Drawing.Size(46, 13)
        Label1499.TabIndex = 41
        Label1499.Text = "Low Hz:"
        '
        'tbAVC6_CfmCal1Ch3_4LowHz
        '
        tbAVC6_CfmCal1Ch3_4LowHz.Location = New System.Drawing.Point(165, 94)
        tbAVC6_CfmCal1Ch3_4LowHz.Name = "tbAVC6_CfmCal1Ch3_4LowHz"
        tbAVC6_CfmCal1Ch3_4LowHz.Size = New System.Drawing.Size(100, 20)
        tbAVC6_CfmCal1Ch3_4LowHz.TabIndex = 40
        tbAVC6_CfmCal1Ch3_4LowHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1500
        '
        Label1500.AutoSize = True
        Label1500.Location = New System.Drawing.Point(106, 71)
        Label1500.Name = "Label1500"
        Label1500.Size = New System.Drawing.Size(53, 13)
        Label1500.TabIndex = 38
        Label1500.Text = "CFMCal1:"
        '
        'tbAVC6_adjCfm1
        '
        tbAVC6_adjCfm1.Location = New System.Drawing.Point(165, 42)
        tbAVC6_adjCfm1.Name = "tbAVC6_adjCfm1"
        tbAVC6_adjCfm1.Size = New System.Drawing.Size(100, 20)
        tbAVC6_adjCfm1.TabIndex = 35
        tbAVC6_adjCfm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1501
        '
        Label1501.AutoSize = True
        Label1501.Location = New System.Drawing.Point(108, 19)
        Label1501.Name = "Label1501"
        Label1501.Size = New System.Drawing.Size(51, 13)
        Label1501.TabIndex = 29
        Label1501.Text = "Valve ID:"
        '
        'Label1502
        '
        Label1502.AutoSize = True
        Label1502.Location = New System.Drawing.Point(72, 45)
        Label1502.Name = "Label1502"
        Label1502.Size = New System.Drawing.Size(87, 13)
        Label1502.TabIndex = 28
        Label1502.Text = "CFM Adjustment:"
        '
        'tbAVC6_vlvId2
        '
        tbAVC6_vlvId2.Location = New System.Drawing.Point(165, 16)
        tbAVC6_vlvId2.Name = "tbAVC6_vlvId2"
        tbAVC6_vlvId2.Size = New System.Drawing.Size(100, 20)
        tbAVC6_vlvId2.TabIndex = 27
        tbAVC6_vlvId2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_CfmCal1
        '
        tbAVC6_CfmCal1.Location = New System.Drawing.Point(165, 68)
        tbAVC6_CfmCal1.Name = "tbAVC6_CfmCal1"
        tbAVC6_CfmCal1.Size = New System.Drawing.Size(100, 20)
        tbAVC6_CfmCal1.TabIndex = 37
        tbAVC6_CfmCal1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tpAVC6_DisplayUnits
        '
        tpAVC6_DisplayUnits.AutoScroll = True
        tpAVC6_DisplayUnits.AutoScrollMargin = New System.Drawing.Size(0, 20)
        tpAVC6_DisplayUnits.BackColor = System.Drawing.Color.Cornsilk
        tpAVC6_DisplayUnits.Controls.Add(Label1578)
        tpAVC6_DisplayUnits.Controls.Add(tbAVC6_FhDisplayMode)
        tpAVC6_DisplayUnits.Controls.Add(Label1579)
        tpAVC6_DisplayUnits.Controls.Add(Label1507)
        tpAVC6_DisplayUnits.Controls.Add(Label1508)
        tpAVC6_DisplayUnits.Controls.Add(tbAVC6_DisplayVelUnits)
        tpAVC6_DisplayUnits.Controls.Add(tbAVC6_DisplayVolUnits)
        tpAVC6_DisplayUnits.Controls.Add(Label1532)
        tpAVC6_DisplayUnits.Controls.Add(Label1533)
        tpAVC6_DisplayUnits.Location = New System.Drawing.Point(4, 73)
        tpAVC6_DisplayUnits.Name = "tpAVC6_DisplayUnits"
        tpAVC6_DisplayUnits.Padding = New System.Windows.Forms.Padding(3)
        tpAVC6_DisplayUnits.Size = New System.Drawing.Size(509, 607)
        tpAVC6_DisplayUnits.TabIndex = 10
        tpAVC6_DisplayUnits.Text = "Display Units"
        tpAVC6_DisplayUnits.ToolTipText = "Flow Relevant Settings"
        '
        'Label1578
        '
        Label1578.AutoSize = True
        Label1578.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1578.Location = New System.Drawing.Point(275, 74)
        Label1578.Name = "Label1578"
        Label1578.Size = New System.Drawing.Size(168, 13)
        Label1578.TabIndex = 90
        Label1578.Text = "(Display Mode for the Fume Hood)"
        '
        'tbAVC6_FhDisplayMode
        '
        tbAVC6_FhDisplayMode.BackColor = System.Drawing.Color.Gold
        tbAVC6_FhDisplayMode.Location = New System.Drawing.Point(169, 71)
        tbAVC6_FhDisplayMode.Name = "tbAVC6_FhDisplayMode"
        tbAVC6_FhDisplayMode.Size = New System.Drawing.Size(100, 20)
        tbAVC6_FhDisplayMode.TabIndex = 89
        tbAVC6_FhDisplayMode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1579
        '
        Label1579.AutoSize = True
        Label1579.Location = New System.Drawing.Point(31, 74)
        Label1579.Name = "Label1579"
        Label1579.Size = New System.Drawing.Size(132, 13)
        Label1579.TabIndex = 88
        Label1579.Text = "Fume Hood Display Mode:"
        '
        'Label1507
        '
        Label1507.AutoSize = True
        Label1507.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1507.Location = New System.Drawing.Point(275, 48)
        Label1507.Name = "Label1507"
        Label1507.Size = New System.Drawing.Size(170, 13)
        Label1507.TabIndex = 84
        Label1507.Text = "(Velocity units for attached display)"
        '
        'Label1508
        '
        Label1508.AutoSize = True
        Label1508.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1508.Location = New System.Drawing.Point(275, 22)
        Label1508.Name = "Label1508"
        Label1508.Size = New System.Drawing.Size(168, 13)
        Label1508.TabIndex = 83
        Label1508.Text = "(Volume units for attached display)"
        '
        'tbAVC6_DisplayVelUnits
        '
        tbAVC6_DisplayVelUnits.Location = New System.Drawing.Point(169, 45)
        tbAVC6_DisplayVelUnits.Name = "tbAVC6_DisplayVelUnits"
        tbAVC6_DisplayVelUnits.Size = New System.Drawing.Size(100, 20)
        tbAVC6_DisplayVelUnits.TabIndex = 77
        tbAVC6_DisplayVelUnits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_DisplayVolUnits
        '
        tbAVC6_DisplayVolUnits.Location = New System.Drawing.Point(169, 19)
        tbAVC6_DisplayVolUnits.Name = "tbAVC6_DisplayVolUnits"
        tbAVC6_DisplayVolUnits.Size = New System.Drawing.Size(100, 20)
        tbAVC6_DisplayVolUnits.TabIndex = 76
        tbAVC6_DisplayVolUnits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1532
        '
        Label1532.AutoSize = True
        Label1532.Location = New System.Drawing.Point(52, 48)
        Label1532.Name = "Label1532"
        Label1532.Size = New System.Drawing.Size(111, 13)
        Label1532.TabIndex = 28
        Label1532.Text = "Display Velocity Units:"
        '
        'Label1533
        '
        Label1533.AutoSize = True
        Label1533.Location = New System.Drawing.Point(54, 22)
        Label1533.Name = "Label1533"
        Label1533.Size = New System.Drawing.Size(109, 13)
        Label1533.TabIndex = 27
        Label1533.Text = "Display Volume Units:"
        '
        'tpAVC6_BACnet
        '
        tpAVC6_BACnet.BackColor = System.Drawing.Color.Cornsilk
        tpAVC6_BACnet.Controls.Add(Label1512)
        tpAVC6_BACnet.Controls.Add(tbAVC6_flPid_BacPrioLvl)
        tpAVC6_BACnet.Controls.Add(Label1539)
        tpAVC6_BACnet.Controls.Add(Label1509)
        tpAVC6_BACnet.Controls.Add(Label1510)
        tpAVC6_BACnet.Controls.Add(tbAVC6_BacNetVelUnits)
        tpAVC6_BACnet.Controls.Add(tbAVC6_BacNetVolUnits)
        tpAVC6_BACnet.Controls.Add(Label1531)
        tpAVC6_BACnet.Controls.Add(Label1534)
        tpAVC6_BACnet.Controls.Add(Label1558)
        tpAVC6_BACnet.Controls.Add(Label1559)
        tpAVC6_BACnet.Controls.Add(Label1560)
        tpAVC6_BACnet.Controls.Add(Label1561)
        tpAVC6_BACnet.Controls.Add(tbAVC6_flSafeSet_bacNETDefaultStpt)
        tpAVC6_BACnet.Controls.Add(Label1562)
        tpAVC6_BACnet.Controls.Add(Label1563)
        tpAVC6_BACnet.Controls.Add(Label1564)
        tpAVC6_BACnet.Controls.Add(Label1565)
        tpAVC6_BACnet.Controls.Add(tbAVC6_BACnetFHSetpointDi2State)
        tpAVC6_BACnet.Controls.Add(tbAVC6_BACnetFHSetpointDi1State)
        tpAVC6_BACnet.Controls.Add(tbAVC6_BACnetFHSetpointDi2Enabled)
        tpAVC6_BACnet.Controls.Add(tbAVC6_BACnetFHSetpointDi1Enabled)
        tpAVC6_BACnet.Controls.Add(tbAVC6_BACnetFHSetpointText)
        tpAVC6_BACnet.Controls.Add(tbAVC6_BACnetFHSetpointValue)
        tpAVC6_BACnet.Controls.Add(tbAVC6_BACnetDeviceObjectDescription)
        tpAVC6_BACnet.Controls.Add(tbAVC6_BACnetDeviceObjectName)
        tpAVC6_BACnet.Controls.Add(tbAVC6_BACnetSpeed)
        tpAVC6_BACnet.Controls.Add(Label1566)
        tpAVC6_BACnet.Controls.Add(Label1567)
        tpAVC6_BACnet.Controls.Add(Label1568)
        tpAVC6_BACnet.Controls.Add(Label1569)
        tpAVC6_BACnet.Controls.Add(Label1570)
        tpAVC6_BACnet.Controls.Add(Label1571)
        tpAVC6_BACnet.Controls.Add(Label1572)
        tpAVC6_BACnet.Controls.Add(Label1573)
        tpAVC6_BACnet.Controls.Add(Label1574)
        tpAVC6_BACnet.Controls.Add(Label1575)
        tpAVC6_BACnet.Controls.Add(Label1576)
        tpAVC6_BACnet.Controls.Add(Label1577)
        tpAVC6_BACnet.Location = New System.Drawing.Point(4, 73)
        tpAVC6_BACnet.Name = "tpAVC6_BACnet"
        tpAVC6_BACnet.Padding = New System.Windows.Forms.Padding(3)
        tpAVC6_BACnet.Size = New System.Drawing.Size(509, 607)
        tpAVC6_BACnet.TabIndex = 11
        tpAVC6_BACnet.Text = "BACnet"
        tpAVC6_BACnet.ToolTipText = "BACnet Relevant Settings"
        '
        'Label1512
        '
        Label1512.AutoSize = True
        Label1512.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1512.Location = New System.Drawing.Point(275, 341)
        Label1512.Name = "Label1512"
        Label1512.Size = New System.Drawing.Size(145, 13)
        Label1512.TabIndex = 94
        Label1512.Text = "(FL Pid BACnet Priority Level)"
        '
        'tbAVC6_flPid_BacPrioLvl
        '
        tbAVC6_flPid_BacPrioLvl.Location = New System.Drawing.Point(169, 338)
        tbAVC6_flPid_BacPrioLvl.Name = "tbAVC6_flPid_BacPrioLvl"
        tbAVC6_flPid_BacPrioLvl.Size = New System.Drawing.Size(100, 20)
        tbAVC6_flPid_BacPrioLvl.TabIndex = 93
        tbAVC6_flPid_BacPrioLvl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1539
        '
        Label1539.AutoSize = True
        Label1539.Location = New System.Drawing.Point(24, 341)
        Label1539.Name = "Label1539"
        Label1539.Size = New System.Drawing.Size(139, 13)
        Label1539.TabIndex = 92
        Label1539.Text = "FLPid BACnet Priority Level:"
        '
        'Label1509
        '
        Label1509.AutoSize = True
        Label1509.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1509.Location = New System.Drawing.Point(275, 315)
        Label1509.Name = "Label1509"
        Label1509.Size = New System.Drawing.Size(131, 13)
        Label1509.TabIndex = 88
        Label1509.Text = "(Velocity Units for BACnet)"
        '
        'Label1510
        '
        Label1510.AutoSize = True
        Label1510.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1510.Location = New System.Drawing.Point(275, 289)
        Label1510.Name = "Label1510"
        Label1510.Size = New System.Drawing.Size(127, 13)
        Label1510.TabIndex = 87
        Label1510.Text = "(Volume units for BACnet)"
        '
        'tbAVC6_BacNetVelUnits
        '
        tbAVC6_BacNetVelUnits.Location = New System.Drawing.Point(169, 312)
        tbAVC6_BacNetVelUnits.Name = "tbAVC6_BacNetVelUnits"
        tbAVC6_BacNetVelUnits.Size = New System.Drawing.Size(100, 20)
        tbAVC6_BacNetVelUnits.TabIndex = 86
        tbAVC6_BacNetVelUnits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_BacNetVolUnits
        '
        tbAVC6_BacNetVolUnits.Location = New System.Drawing.Point(169, 286)
        tbAVC6_BacNetVolUnits.Name = "tbAVC6_BacNetVolUnits"
        tbAVC6_BacNetVolUnits.Size = New System.Drawing.Size(100, 20)
        tbAVC6_BacNetVolUnits.TabIndex = 85
        tbAVC6_BacNetVolUnits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1531
        '
        Label1531.AutoSize = True
        Label1531.Location = New System.Drawing.Point(52, 289)
        Label1531.Name = "Label1531"
        Label1531.Size = New System.Drawing.Size(111, 13)
        Label1531.TabIndex = 83
        Label1531.Text = "BACnet Volume Units:"
        '
        'Label1534
        '
        Label1534.AutoSize = True
        Label1534.Location = New System.Drawing.Point(50, 315)
        Label1534.Name = "Label1534"
        Label1534.Size = New System.Drawing.Size(113, 13)
        Label1534.TabIndex = 84
        Label1534.Text = "BACnet Velocity Units:"
        '
        'Label1558
        '
        Label1558.AutoSize = True
        Label1558.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1558.Location = New System.Drawing.Point(275, 237)
        Label1558.Name = "Label1558"
        Label1558.Size = New System.Drawing.Size(157, 13)
        Label1558.TabIndex = 32
        Label1558.Text = "(Fume hood digital input 2 state)"
        '
        'Label1559
        '
        Label1559.AutoSize = True
        Label1559.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1559.Location = New System.Drawing.Point(275, 211)
        Label1559.Name = "Label1559"
        Label1559.Size = New System.Drawing.Size(157, 13)
        Label1559.TabIndex = 31
        Label1559.Text = "(Fume hood digital input 1 state)"
        '
        'Label1560
        '
        Label1560.AutoSize = True
        Label1560.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1560.Location = New System.Drawing.Point(275, 185)
        Label1560.Name = "Label1560"
        Label1560.Size = New System.Drawing.Size(172, 13)
        Label1560.TabIndex = 30
        Label1560.Text = "(Fume hood digital input 2 enabled)"
        '
        'Label1561
        '
        Label1561.AutoSize = True
        Label1561.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1561.Location = New System.Drawing.Point(275, 263)
        Label1561.Name = "Label1561"
        Label1561.Size = New System.Drawing.Size(153, 13)
        Label1561.TabIndex = 29
        Label1561.Text = "(BACnet Default Flow Setpoint)"
        '
        'tbAVC6_flSafeSet_bacNETDefaultStpt
        '
        tbAVC6_flSafeSet_bacNETDefaultStpt.Location = New System.Drawing.Point(169, 260)
        tbAVC6_flSafeSet_bacNETDefaultStpt.Name = "tbAVC6_flSafeSet_bacNETDefaultStpt"
        tbAVC6_flSafeSet_bacNETDefaultStpt.Size = New System.Drawing.Size(100, 20)
        tbAVC6_flSafeSet_bacNETDefaultStpt.TabIndex = 28
        tbAVC6_flSafeSet_bacNETDefaultStpt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1562
        '
        Label1562.AutoSize = True
        Label1562.Location = New System.Drawing.Point(77, 263)
        Label1562.Name = "Label1562"
        Label1562.Size = New System.Drawing.Size(86, 13)
        Label1562.TabIndex = 27
        Label1562.Text = "Default Setpoint:"
        '
        'Label1563
        '
        Label1563.AutoSize = True
        Label1563.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1563.Location = New System.Drawing.Point(275, 159)
        Label1563.Name = "Label1563"
        Label1563.Size = New System.Drawing.Size(172, 13)
        Label1563.TabIndex = 23
        Label1563.Text = "(Fume hood digital input 1 enabled)"
        '
        'Label1564
        '
        Label1564.AutoSize = True
        Label1564.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1564.Location = New System.Drawing.Point(275, 133)
        Label1564.Name = "Label1564"
        Label1564.Size = New System.Drawing.Size(126, 13)
        Label1564.TabIndex = 22
        Label1564.Text = "(Fume hood setpoint text)"
        '
        'Label1565
        '
        Label1565.AutoSize = True
        Label1565.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1565.Location = New System.Drawing.Point(275, 107)
        Label1565.Name = "Label1565"
        Label1565.Size = New System.Drawing.Size(106, 13)
        Label1565.TabIndex = 21
        Label1565.Text = "(Fume hood setpoint)"
        '
        'tbAVC6_BACnetFHSetpointDi2State
        '
        tbAVC6_BACnetFHSetpointDi2State.Location = New System.Drawing.Point(169, 234)
        tbAVC6_BACnetFHSetpointDi2State.Name = "tbAVC6_BACnetFHSetpointDi2State"
        tbAVC6_BACnetFHSetpointDi2State.Size = New System.Drawing.Size(100, 20)
        tbAVC6_BACnetFHSetpointDi2State.TabIndex = 20
        tbAVC6_BACnetFHSetpointDi2State.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_BACnetFHSetpointDi1State
        '
        tbAVC6_BACnetFHSetpointDi1State.Location = New System.Drawing.Point(169, 208)
        tbAVC6_BACnetFHSetpointDi1State.Name = "tbAVC6_BACnetFHSetpointDi1State"
        tbAVC6_BACnetFHSetpointDi1State.Size = New System.Drawing.Size(100, 20)
        tbAVC6_BACnetFHSetpointDi1State.TabIndex = 19
        tbAVC6_BACnetFHSetpointDi1State.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_BACnetFHSetpointDi2Enabled
        '
        tbAVC6_BACnetFHSetpointDi2Enabled.Location = New System.Drawing.Point(169, 182)
        tbAVC6_BACnetFHSetpointDi2Enabled.Name = "tbAVC6_BACnetFHSetpointDi2Enabled"
        tbAVC6_BACnetFHSetpointDi2Enabled.Size = New System.Drawing.Size(100, 20)
        tbAVC6_BACnetFHSetpointDi2Enabled.TabIndex = 18
        tbAVC6_BACnetFHSetpointDi2Enabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_BACnetFHSetpointDi1Enabled
        '
        tbAVC6_BACnetFHSetpointDi1Enabled.Location = New System.Drawing.Point(169, 156)
        tbAVC6_BACnetFHSetpointDi1Enabled.Name = "tbAVC6_BACnetFHSetpointDi1Enabled"
        tbAVC6_BACnetFHSetpointDi1Enabled.Size = New System.Drawing.Size(100, 20)
        tbAVC6_BACnetFHSetpointDi1Enabled.TabIndex = 17
        tbAVC6_BACnetFHSetpointDi1Enabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_BACnetFHSetpointText
        '
        tbAVC6_BACnetFHSetpointText.Location = New System.Drawing.Point(169, 130)
        tbAVC6_BACnetFHSetpointText.Name = "tbAVC6_BACnetFHSetpointText"
        tbAVC6_BACnetFHSetpointText.Size = New System.Drawing.Size(100, 20)
        tbAVC6_BACnetFHSetpointText.TabIndex = 16
        tbAVC6_BACnetFHSetpointText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_BACnetFHSetpointValue
        '
        tbAVC6_BACnetFHSetpointValue.Location = New System.Drawing.Point(169, 104)
        tbAVC6_BACnetFHSetpointValue.Name = "tbAVC6_BACnetFHSetpointValue"
        tbAVC6_BACnetFHSetpointValue.Size = New System.Drawing.Size(100, 20)
        tbAVC6_BACnetFHSetpointValue.TabIndex = 15
        tbAVC6_BACnetFHSetpointValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_BACnetDeviceObjectDescription
        '
        tbAVC6_BACnetDeviceObjectDescription.Location = New System.Drawing.Point(169, 78)
        tbAVC6_BACnetDeviceObjectDescription.Name = "tbAVC6_BACnetDeviceObjectDescription"
        tbAVC6_BACnetDeviceObjectDescription.Size = New System.Drawing.Size(100, 20)
        tbAVC6_BACnetDeviceObjectDescription.TabIndex = 14
        tbAVC6_BACnetDeviceObjectDescription.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_BACnetDeviceObjectName
        '
        tbAVC6_BACnetDeviceObjectName.Location = New System.Drawing.Point(169, 52)
        tbAVC6_BACnetDeviceObjectName.Name = "tbAVC6_BACnetDeviceObjectName"
        tbAVC6_BACnetDeviceObjectName.Size = New System.Drawing.Size(100, 20)
        tbAVC6_BACnetDeviceObjectName.TabIndex = 13
        tbAVC6_BACnetDeviceObjectName.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_BACnetSpeed
        '
        tbAVC6_BACnetSpeed.Location = New System.Drawing.Point(169, 26)
        tbAVC6_BACnetSpeed.Name = "tbAVC6_BACnetSpeed"
        tbAVC6_BACnetSpeed.Size = New System.Drawing.Size(100, 20)
        tbAVC6_BACnetSpeed.TabIndex = 12
        tbAVC6_BACnetSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1566
        '
        Label1566.AutoSize = True
        Label1566.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1566.Location = New System.Drawing.Point(275, 81)
        Label1566.Name = "Label1566"
        Label1566.Size = New System.Drawing.Size(142, 13)
        Label1566.TabIndex = 11
        Label1566.Text = "(BACnet Device Description)"
        '
        'Label1567
        '
        Label1567.AutoSize = True
        Label1567.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1567.Location = New System.Drawing.Point(275, 55)
        Label1567.Name = "Label1567"
        Label1567.Size = New System.Drawing.Size(115, 13)
        Label1567.TabIndex = 10
        Label1567.Text = "(BACnet Device name)"
        '
        'Label1568
        '
        Label1568.AutoSize = True
        Label1568.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1568.Location = New System.Drawing.Point(275, 29)
        Label1568.Name = "Label1568"
        Label1568.Size = New System.Drawing.Size(103, 13)
        Label1568.TabIndex = 9
        Label1568.Text = "(BACnet Baud Rate)"
        '
        'Label1569
        '
        Label1569.AutoSize = True
        Label1569.Location = New System.Drawing.Point(46, 237)
        Label1569.Name = "Label1569"
        Label1569.Size = New System.Drawing.Size(117, 13)
        Label1569.TabIndex = 8
        Label1569.Text = "FH Setpoint DI-2 State:"
        '
        'Label1570
        '
        Label1570.AutoSize = True
        Label1570.Location = New System.Drawing.Point(46, 211)
        Label1570.Name = "Label1570"
        Label1570.Size = New System.Drawing.Size(117, 13)
        Label1570.TabIndex = 7
        Label1570.Text = "FH Setpoint DI-1 State:"
        '
        'Label1571
        '
        Label1571.AutoSize = True
        Label1571.Location = New System.Drawing.Point(32, 185)
        Label1571.Name = "Label1571"
        Label1571.Size = New System.Drawing.Size(131, 13)
        Label1571.TabIndex = 6
        Label1571.Text = "FH Setpoint DI-2 Enabled:"
        '
        'Label1572
        '
        Label1572.AutoSize = True
        Label1572.Location = New System.Drawing.Point(32, 159)
        Label1572.Name = "Label1572"
        Label1572.Size = New System.Drawing.Size(131, 13)
        Label1572.TabIndex = 5
        Label1572.Text = "FH Setpoint DI-1 Enabled:"
        '
        'Label1573
        '
        Label1573.AutoSize = True
        Label1573.Location = New System.Drawing.Point(73, 133)
        Label1573.Name = "Label1573"
        Label1573.Size = New System.Drawing.Size(90, 13)
        Label1573.TabIndex = 4
        Label1573.Text = "FH Setpoint Text:"
        '
        'Label1574
        '
        Label1574.AutoSize = True
        Label1574.Location = New System.Drawing.Point(67, 107)
        Label1574.Name = "Label1574"
        Label1574.Size = New System.Drawing.Size(96, 13)
        Label1574.TabIndex = 3
        Label1574.Text = "FH Setpoint Value:"
        '
        'Label1575
        '
        Label1575.AutoSize = True
        Label1575.Location = New System.Drawing.Point(41, 81)
        Label1575.Name = "Label1575"
        Label1575.Size = New System.Drawing.Size(122, 13)
        Label1575.TabIndex = 2
        Label1575.Text = "Device Obj. Description:"
        '
        'Label1576
        '
        Label1576.AutoSize = True
        Label1576.Location = New System.Drawing.Point(54, 55)
        Label1576.Name = "Label1576"
        Label1576.Size = New System.Drawing.Size(109, 13)
        Label1576.TabIndex = 1
        Label1576.Text = "Device Object Name:"
        '
        'Label1577
        '
        Label1577.AutoSize = True
        Label1577.Location = New System.Drawing.Point(122, 29)
        Label1577.Name = "Label1577"
        Label1577.Size = New System.Drawing.Size(41, 13)
        Label1577.TabIndex = 0
        Label1577.Text = "Speed:"
        '
        'tpAVC6_ControlSettings
        '
        tpAVC6_ControlSettings.BackColor = System.Drawing.Color.Cornsilk
        tpAVC6_ControlSettings.Controls.Add(Label1530)
        tpAVC6_ControlSettings.Controls.Add(tbAVC6_DuctArea)
        tpAVC6_ControlSettings.Controls.Add(Label1557)
        tpAVC6_ControlSettings.Controls.Add(Label1504)
        tpAVC6_ControlSettings.Controls.Add(Label1505)
        tpAVC6_ControlSettings.Controls.Add(tbAVC6_FtunefAtFilterMax)
        tpAVC6_ControlSettings.Controls.Add(tbAVC6_FtuneFilterMax)
        tpAVC6_ControlSettings.Controls.Add(Label1535)
        tpAVC6_ControlSettings.Controls.Add(Label1536)
        tpAVC6_ControlSettings.Controls.Add(Label1518)
        tpAVC6_ControlSettings.Controls.Add(Label1519)
        tpAVC6_ControlSettings.Controls.Add(Label1520)
        tpAVC6_ControlSettings.Controls.Add(Label1521)
        tpAVC6_ControlSettings.Controls.Add(Label1522)
        tpAVC6_ControlSettings.Controls.Add(Label1523)
        tpAVC6_ControlSettings.Controls.Add(Label1524)
        tpAVC6_ControlSettings.Controls.Add(Label1525)
        tpAVC6_ControlSettings.Controls.Add(tbAVC6_DisplayedFvSecondFilter)
        tpAVC6_ControlSettings.Controls.Add(tbAVC6_AoFaceOpenAreaFilter)
        tpAVC6_ControlSettings.Controls.Add(tbAVC6_DisplayedFaceOpenAreaFilter)
        tpAVC6_ControlSettings.Controls.Add(tbAVC6_AOFvFilter)
        tpAVC6_ControlSettings.Controls.Add(tbAVC6_DisplayedFvFilter)
        tpAVC6_ControlSettings.Controls.Add(tbAVC6_AoCfmFilter)
        tpAVC6_ControlSettings.Controls.Add(tbAVC6_DisplayedCfmFilter)
        tpAVC6_ControlSettings.Controls.Add(tbAVC6_flFactor)
        tpAVC6_ControlSettings.Controls.Add(Label1545)
        tpAVC6_ControlSettings.Controls.Add(Label1546)
        tpAVC6_ControlSettings.Controls.Add(Label1547)
        tpAVC6_ControlSettings.Controls.Add(Label1548)
        tpAVC6_ControlSettings.Controls.Add(Label1549)
        tpAVC6_ControlSettings.Controls.Add(Label1550)
        tpAVC6_ControlSettings.Controls.Add(Label1551)
        tpAVC6_ControlSettings.Controls.Add(Label1552)
        tpAVC6_ControlSettings.Controls.Add(Label1511)
        tpAVC6_ControlSettings.Controls.Add(Label1513)
        tpAVC6_ControlSettings.Controls.Add(Label1514)
        tpAVC6_ControlSettings.Controls.Add(Label1515)
        tpAVC6_ControlSettings.Controls.Add(Label1516)
        tpAVC6_ControlSettings.Controls.Add(Label1517)
        tpAVC6_ControlSettings.Controls.Add(tbAVC6_flPid_MinFlow)
        tpAVC6_ControlSettings.Controls.Add(tbAVC6_flPid_DeadBand)
        tpAVC6_ControlSettings.Controls.Add(tbAVC6_flPid_Action)
        tpAVC6_ControlSettings.Controls.Add(tbAVC6_flPid_D)
        tpAVC6_ControlSettings.Controls.Add(tbAVC6_flPid_I)
        tpAVC6_ControlSettings.Controls.Add(tbAVC6_flPid_P)
        tpAVC6_ControlSettings.Controls.Add(Label1538)
        tpAVC6_ControlSettings.Controls.Add(Label1540)
        tpAVC6_ControlSettings.Controls.Add(Label1541)
        tpAVC6_ControlSettings.Controls.Add(Label1542)
        tpAVC6_ControlSettings.Controls.Add(Label1543)
        tpAVC6_ControlSettings.Controls.Add(Label1544)
        tpAVC6_ControlSettings.Controls.Add(Label629)
        tpAVC6_ControlSettings.Controls.Add(tbAVC6_FlashCount)
        tpAVC6_ControlSettings.Controls.Add(Label812)
        tpAVC6_ControlSettings.Controls.Add(Label1586)
        tpAVC6_ControlSettings.Controls.Add(tbAVC6_avSet1_Mode)
    End Sub

End Class
