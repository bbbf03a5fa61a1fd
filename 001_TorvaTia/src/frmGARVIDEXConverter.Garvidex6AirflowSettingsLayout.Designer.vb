Partial Class frmGARVIDEXConverter
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'tbGARVIDEX6_lfecOn2
        '
        Me.tbGARVIDEX6_lfecOn2.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_lfecOn2.TabIndex = 57
        Me.tbGARVIDEX6_lfecOn2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_lfecOn1
        '
        Me.tbGARVIDEX6_lfecOn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_lfecOn1.Location = New System.Drawing.Point(169, 301)
        Me.tbGARVIDEX6_lfecOn1.Name = "tbGARVIDEX6_lfecOn1"
        Me.tbGARVIDEX6_lfecOn1.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_lfecOn1.TabIndex = 56
        Me.tbGARVIDEX6_lfecOn1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_lfecOff4
        '
        Me.tbGARVIDEX6_lfecOff4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_lfecOff4.Location = New System.Drawing.Point(169, 275)
        Me.tbGARVIDEX6_lfecOff4.Name = "tbGARVIDEX6_lfecOff4"
        Me.tbGARVIDEX6_lfecOff4.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_lfecOff4.TabIndex = 55
        Me.tbGARVIDEX6_lfecOff4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_lfecOff3
        '
        Me.tbGARVIDEX6_lfecOff3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_lfecOff3.Location = New System.Drawing.Point(169, 249)
        Me.tbGARVIDEX6_lfecOff3.Name = "tbGARVIDEX6_lfecOff3"
        Me.tbGARVIDEX6_lfecOff3.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_lfecOff3.TabIndex = 54
        Me.tbGARVIDEX6_lfecOff3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1443
        '
        Me.Label1443.AutoSize = True
        Me.Label1443.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1443.Location = New System.Drawing.Point(71, 382)
        Me.Label1443.Name = "Label1443"
        Me.Label1443.Size = New System.Drawing.Size(99, 13)
        Me.Label1443.TabIndex = 13
        Me.Label1443.Text = "Sensor 4 On Value:"
        '
        'Label1444
        '
        Me.Label1444.AutoSize = True
        Me.Label1444.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1444.Location = New System.Drawing.Point(71, 356)
        Me.Label1444.Name = "Label1444"
        Me.Label1444.Size = New System.Drawing.Size(99, 13)
        Me.Label1444.TabIndex = 12
        Me.Label1444.Text = "Sensor 3 On Value:"
        '
        'Label1445
        '
        Me.Label1445.AutoSize = True
        Me.Label1445.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1445.Location = New System.Drawing.Point(71, 330)
        Me.Label1445.Name = "Label1445"
        Me.Label1445.Size = New System.Drawing.Size(99, 13)
        Me.Label1445.TabIndex = 11
        Me.Label1445.Text = "Sensor 2 On Value:"
        '
        'Label1446
        '
        Me.Label1446.AutoSize = True
        Me.Label1446.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1446.Location = New System.Drawing.Point(71, 304)
        Me.Label1446.Name = "Label1446"
        Me.Label1446.Size = New System.Drawing.Size(99, 13)
        Me.Label1446.TabIndex = 10
        Me.Label1446.Text = "Sensor 1 On Value:"
        '
        'Label1447
        '
        Me.Label1447.AutoSize = True
        Me.Label1447.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1447.Location = New System.Drawing.Point(71, 278)
        Me.Label1447.Name = "Label1447"
        Me.Label1447.Size = New System.Drawing.Size(99, 13)
        Me.Label1447.TabIndex = 9
        Me.Label1447.Text = "Sensor 4 Off Value:"
        '
        'Label1448
        '
        Me.Label1448.AutoSize = True
        Me.Label1448.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1448.Location = New System.Drawing.Point(71, 252)
        Me.Label1448.Name = "Label1448"
        Me.Label1448.Size = New System.Drawing.Size(99, 13)
        Me.Label1448.TabIndex = 8
        Me.Label1448.Text = "Sensor 3 Off Value:"
        '
        'Label1449
        '
        Me.Label1449.AutoSize = True
        Me.Label1449.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1449.Location = New System.Drawing.Point(71, 226)
        Me.Label1449.Name = "Label1449"
        Me.Label1449.Size = New System.Drawing.Size(99, 13)
        Me.Label1449.TabIndex = 7
        Me.Label1449.Text = "Sensor 2 Off Value:"
        '
        'Label1450
        '
        Me.Label1450.AutoSize = True
        Me.Label1450.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1450.Location = New System.Drawing.Point(71, 200)
        Me.Label1450.Name = "Label1450"
        Me.Label1450.Size = New System.Drawing.Size(99, 13)
        Me.Label1450.TabIndex = 6
        Me.Label1450.Text = "Sensor 1 Off Value:"
        '
        'Label1451
        '
        Me.Label1451.AutoSize = True
        Me.Label1451.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1451.Location = New System.Drawing.Point(44, 148)
        Me.Label1451.Name = "Label1451"
        Me.Label1451.Size = New System.Drawing.Size(126, 13)
        Me.Label1451.TabIndex = 4
        Me.Label1451.Text = "Hz To Disable Side Flow:"
        '
        'Label1452
        '
        Me.Label1452.AutoSize = True
        Me.Label1452.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1452.Location = New System.Drawing.Point(5, 122)
        Me.Label1452.Name = "Label1452"
        Me.Label1452.Size = New System.Drawing.Size(165, 13)
        Me.Label1452.TabIndex = 3
        Me.Label1452.Text = "Channel 3/4 LFEC Cutoff Enable:"
        '
        'Label1453
        '
        Me.Label1453.AutoSize = True
        Me.Label1453.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1453.Location = New System.Drawing.Point(3, 96)
        Me.Label1453.Name = "Label1453"
        Me.Label1453.Size = New System.Drawing.Size(167, 13)
        Me.Label1453.TabIndex = 2
        Me.Label1453.Text = "Channel 3/4 LFEC Cutoff Disable:"
        '
        'Label1454
        '
        Me.Label1454.AutoSize = True
        Me.Label1454.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1454.Location = New System.Drawing.Point(2, 70)
        Me.Label1454.Name = "Label1454"
        Me.Label1454.Size = New System.Drawing.Size(168, 13)
        Me.Label1454.TabIndex = 1
        Me.Label1454.Text = "Channel 1/2 LFEC Cutoff Enable :"
        '
        'Label1455
        '
        Me.Label1455.AutoSize = True
        Me.Label1455.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1455.Location = New System.Drawing.Point(3, 44)
        Me.Label1455.Name = "Label1455"
        Me.Label1455.Size = New System.Drawing.Size(167, 13)
        Me.Label1455.TabIndex = 0
        Me.Label1455.Text = "Channel 1/2 LFEC Cutoff Disable:"
        '
        'Label1437
        '
        Me.Label1437.AutoSize = True
        Me.Label1437.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1437.Location = New System.Drawing.Point(19, 174)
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
        Me.tpGARVIDEX6_CFM.Size = New System.Drawing.Size(509, 624)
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
        Me.tpGARVIDEX6_Flow.Size = New System.Drawing.Size(509, 624)
        Me.tpGARVIDEX6_Flow.TabIndex = 10
        Me.tpGARVIDEX6_Flow.Text = "Units"
        Me.tpGARVIDEX6_Flow.ToolTipText = "Flow Relevant Settings"
        '
        'Label1508
        '
        Me.Label1508.AutoSize = True
        Me.Label1508.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1508.Location = New System.Drawing.Point(275, 46)
        Me.Label1508.Name = "Label1508"
        Me.Label1508.Size = New System.Drawing.Size(132, 13)
        Me.Label1508.TabIndex = 83
        Me.Label1508.Text = "(Units for attached display)"
        '
        'Label1510
        '
        Me.Label1510.AutoSize = True
        Me.Label1510.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1510.Location = New System.Drawing.Point(275, 20)
        Me.Label1510.Name = "Label1510"
        Me.Label1510.Size = New System.Drawing.Size(91, 13)
        Me.Label1510.TabIndex = 81
        Me.Label1510.Text = "(Units for BACnet)"
        '
        'tbGARVIDEX6_flUnitsDisplay
        '
        Me.tbGARVIDEX6_flUnitsDisplay.Location = New System.Drawing.Point(169, 43)
        Me.tbGARVIDEX6_flUnitsDisplay.Name = "tbGARVIDEX6_flUnitsDisplay"
        Me.tbGARVIDEX6_flUnitsDisplay.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_flUnitsDisplay.TabIndex = 76
        Me.tbGARVIDEX6_flUnitsDisplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_flUnitsBacnet
        '
        Me.tbGARVIDEX6_flUnitsBacnet.Location = New System.Drawing.Point(169, 17)
        Me.tbGARVIDEX6_flUnitsBacnet.Name = "tbGARVIDEX6_flUnitsBacnet"
        Me.tbGARVIDEX6_flUnitsBacnet.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_flUnitsBacnet.TabIndex = 74
        Me.tbGARVIDEX6_flUnitsBacnet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1531
        '
        Me.Label1531.AutoSize = True
        Me.Label1531.Location = New System.Drawing.Point(90, 20)
        Me.Label1531.Name = "Label1531"
        Me.Label1531.Size = New System.Drawing.Size(73, 13)
        Me.Label1531.TabIndex = 18
        Me.Label1531.Text = "BACnet Units:"
        '
        'Label1533
        '
        Me.Label1533.AutoSize = True
        Me.Label1533.Location = New System.Drawing.Point(92, 46)
        Me.Label1533.Name = "Label1533"
        Me.Label1533.Size = New System.Drawing.Size(71, 13)
        Me.Label1533.TabIndex = 27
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
        Me.tpGARVIDEX6_BACnet.Size = New System.Drawing.Size(509, 624)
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
        Me.tpGARVIDEX6_ControlSettings.Size = New System.Drawing.Size(509, 624)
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
        Me.Label1504.TabIndex = 102
        Me.Label1504.Text = "(Ftune F at Filter Max)"
        '
        'Label1505
        '
        Me.Label1505.AutoSize = True
        Me.Label1505.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1505.Location = New System.Drawing.Point(275, 174)
        Me.Label1505.Name = "Label1505"
        Me.Label1505.Size = New System.Drawing.Size(88, 13)
        Me.Label1505.TabIndex = 101
        Me.Label1505.Text = "(Ftune Filter Max)"
        '
        'tbGARVIDEX6_FtunefAtFilterMax
        '
        Me.tbGARVIDEX6_FtunefAtFilterMax.Location = New System.Drawing.Point(169, 197)
        Me.tbGARVIDEX6_FtunefAtFilterMax.Name = "tbGARVIDEX6_FtunefAtFilterMax"
        Me.tbGARVIDEX6_FtunefAtFilterMax.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_FtunefAtFilterMax.TabIndex = 100
        Me.tbGARVIDEX6_FtunefAtFilterMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_FtuneFilterMax
        '
        Me.tbGARVIDEX6_FtuneFilterMax.Location = New System.Drawing.Point(169, 171)
        Me.tbGARVIDEX6_FtuneFilterMax.Name = "tbGARVIDEX6_FtuneFilterMax"
        Me.tbGARVIDEX6_FtuneFilterMax.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_FtuneFilterMax.TabIndex = 99
        Me.tbGARVIDEX6_FtuneFilterMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1523
        '
        Me.Label1523.AutoSize = True
        Me.Label1523.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1523.Location = New System.Drawing.Point(275, 148)
        Me.Label1523.Name = "Label1523"
        Me.Label1523.Size = New System.Drawing.Size(100, 13)
        Me.Label1523.TabIndex = 98
        Me.Label1523.Text = "(Analog Out 1 Filter)"
        '
        'Label1524
        '
        Me.Label1524.AutoSize = True
        Me.Label1524.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1524.Location = New System.Drawing.Point(275, 122)
        Me.Label1524.Name = "Label1524"
        Me.Label1524.Size = New System.Drawing.Size(60, 13)
        Me.Label1524.TabIndex = 97
        Me.Label1524.Text = "(CFM Filter)"
        '
        'Label1530
        '
        Me.Label1530.AutoSize = True
        Me.Label1530.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1530.Location = New System.Drawing.Point(275, 96)
        Me.Label1530.Name = "Label1530"
        Me.Label1530.Size = New System.Drawing.Size(91, 13)
        Me.Label1530.TabIndex = 96
        Me.Label1530.Text = "(Area of the Duct)"
        '
        'tbGARVIDEX6_Ao1Filter
        '
        Me.tbGARVIDEX6_Ao1Filter.Location = New System.Drawing.Point(169, 145)
        Me.tbGARVIDEX6_Ao1Filter.Name = "tbGARVIDEX6_Ao1Filter"
        Me.tbGARVIDEX6_Ao1Filter.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_Ao1Filter.TabIndex = 95
        Me.tbGARVIDEX6_Ao1Filter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_CfmFilter
        '
        Me.tbGARVIDEX6_CfmFilter.Location = New System.Drawing.Point(169, 119)
        Me.tbGARVIDEX6_CfmFilter.Name = "tbGARVIDEX6_CfmFilter"
        Me.tbGARVIDEX6_CfmFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX6_CfmFilter.TabIndex = 94
        Me.tbGARVIDEX6_CfmFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1535
        '
        Me.Label1535.AutoSize = True
        Me.Label1535.Location = New System.Drawing.Point(52, 200)
        Me.Label1535.Name = "Label1535"
        Me.Label1535.Size = New System.Drawing.Size(111, 13)
        Me.Label1535.TabIndex = 93
        Me.Label1535.Text = "FTune F At Filter Max:"
        '
        'Label1536
        '
        Me.Label1536.AutoSize = True
        Me.Label1536.Location = New System.Drawing.Point(74, 174)
        Me.Label1536.Name = "Label1536"
        Me.Label1536.Size = New System.Drawing.Size(89, 13)
        Me.Label1536.TabIndex = 92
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
        Me.tbGARVIDEX6_demoMode.BackColor = System.Drawing.Color.Gold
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
    End Sub
End Class
