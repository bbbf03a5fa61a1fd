Partial Class frmAVCPrint
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        '
        'Label1457
        '
        Me.Label1457.Size = New System.Drawing.Size(227, 13)
        Me.Label1457.TabIndex = 34
        Me.Label1457.Text = "(1 if the actuator position is overridden, 0 if not)"
        '
        'Label1458
        '
        Me.Label1458.AutoSize = True
        Me.Label1458.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1458.Location = New System.Drawing.Point(305, 100)
        Me.Label1458.Name = "Label1458"
        Me.Label1458.Size = New System.Drawing.Size(189, 13)
        Me.Label1458.TabIndex = 33
        Me.Label1458.Text = "(Delay before triggering actuator alarm)"
        '
        'Label1459
        '
        Me.Label1459.AutoSize = True
        Me.Label1459.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1459.Location = New System.Drawing.Point(305, 70)
        Me.Label1459.Name = "Label1459"
        Me.Label1459.Size = New System.Drawing.Size(131, 26)
        Me.Label1459.TabIndex = 32
        Me.Label1459.Text = "(Amount the Actuator can " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "deviate from set position)"
        '
        'Label1460
        '
        Me.Label1460.AutoSize = True
        Me.Label1460.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1460.Location = New System.Drawing.Point(305, 48)
        Me.Label1460.Name = "Label1460"
        Me.Label1460.Size = New System.Drawing.Size(132, 13)
        Me.Label1460.TabIndex = 31
        Me.Label1460.Text = "(Highest Actuator Position)"
        '
        'Label1461
        '
        Me.Label1461.AutoSize = True
        Me.Label1461.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1461.Location = New System.Drawing.Point(305, 22)
        Me.Label1461.Name = "Label1461"
        Me.Label1461.Size = New System.Drawing.Size(130, 13)
        Me.Label1461.TabIndex = 30
        Me.Label1461.Text = "(Lowest Actuator Position)"
        '
        'Label1462
        '
        Me.Label1462.AutoSize = True
        Me.Label1462.Location = New System.Drawing.Point(60, 152)
        Me.Label1462.Name = "Label1462"
        Me.Label1462.Size = New System.Drawing.Size(133, 13)
        Me.Label1462.TabIndex = 29
        Me.Label1462.Text = "Actuator Override Position:"
        '
        'tbAVC6_actOvr_Position
        '
        Me.tbAVC6_actOvr_Position.Location = New System.Drawing.Point(199, 149)
        Me.tbAVC6_actOvr_Position.Name = "tbAVC6_actOvr_Position"
        Me.tbAVC6_actOvr_Position.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_actOvr_Position.TabIndex = 28
        Me.tbAVC6_actOvr_Position.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1463
        '
        Me.Label1463.AutoSize = True
        Me.Label1463.Location = New System.Drawing.Point(58, 126)
        Me.Label1463.Name = "Label1463"
        Me.Label1463.Size = New System.Drawing.Size(135, 13)
        Me.Label1463.TabIndex = 27
        Me.Label1463.Text = "Actuator Override Enabled:"
        '
        'tbAVC6_actOvr_Enabled
        '
        Me.tbAVC6_actOvr_Enabled.Location = New System.Drawing.Point(199, 123)
        Me.tbAVC6_actOvr_Enabled.Name = "tbAVC6_actOvr_Enabled"
        Me.tbAVC6_actOvr_Enabled.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_actOvr_Enabled.TabIndex = 26
        Me.tbAVC6_actOvr_Enabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1464
        '
        Me.Label1464.AutoSize = True
        Me.Label1464.Location = New System.Drawing.Point(78, 100)
        Me.Label1464.Name = "Label1464"
        Me.Label1464.Size = New System.Drawing.Size(115, 13)
        Me.Label1464.TabIndex = 25
        Me.Label1464.Text = "Actuator Fault InDelay:"
        '
        'tbAVC6_actLimit_ActuatorFaultInDelay
        '
        Me.tbAVC6_actLimit_ActuatorFaultInDelay.Location = New System.Drawing.Point(199, 97)
        Me.tbAVC6_actLimit_ActuatorFaultInDelay.Name = "tbAVC6_actLimit_ActuatorFaultInDelay"
        Me.tbAVC6_actLimit_ActuatorFaultInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_actLimit_ActuatorFaultInDelay.TabIndex = 24
        Me.tbAVC6_actLimit_ActuatorFaultInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1465
        '
        Me.Label1465.AutoSize = True
        Me.Label1465.Location = New System.Drawing.Point(58, 74)
        Me.Label1465.Name = "Label1465"
        Me.Label1465.Size = New System.Drawing.Size(135, 13)
        Me.Label1465.TabIndex = 23
        Me.Label1465.Text = "Actuator Deviation Fault %:"
        '
        'tbAVC6_actLimit_ActuatorDeviationFaultPercent
        '
        Me.tbAVC6_actLimit_ActuatorDeviationFaultPercent.Location = New System.Drawing.Point(199, 71)
        Me.tbAVC6_actLimit_ActuatorDeviationFaultPercent.Name = "tbAVC6_actLimit_ActuatorDeviationFaultPercent"
        Me.tbAVC6_actLimit_ActuatorDeviationFaultPercent.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_actLimit_ActuatorDeviationFaultPercent.TabIndex = 22
        Me.tbAVC6_actLimit_ActuatorDeviationFaultPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1466
        '
        Me.Label1466.AutoSize = True
        Me.Label1466.Location = New System.Drawing.Point(94, 48)
        Me.Label1466.Name = "Label1466"
        Me.Label1466.Size = New System.Drawing.Size(99, 13)
        Me.Label1466.TabIndex = 21
        Me.Label1466.Text = "Actuator Limit High:"
        '
        'tbAVC6_actLimit_hi
        '
        Me.tbAVC6_actLimit_hi.Location = New System.Drawing.Point(199, 45)
        Me.tbAVC6_actLimit_hi.Name = "tbAVC6_actLimit_hi"
        Me.tbAVC6_actLimit_hi.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_actLimit_hi.TabIndex = 20
        Me.tbAVC6_actLimit_hi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1467
        '
        Me.Label1467.AutoSize = True
        Me.Label1467.Location = New System.Drawing.Point(96, 22)
        Me.Label1467.Name = "Label1467"
        Me.Label1467.Size = New System.Drawing.Size(97, 13)
        Me.Label1467.TabIndex = 19
        Me.Label1467.Text = "Actuator Limit Low:"
        '
        'tbAVC6_actLimit_lo
        '
        Me.tbAVC6_actLimit_lo.Location = New System.Drawing.Point(199, 19)
        Me.tbAVC6_actLimit_lo.Name = "tbAVC6_actLimit_lo"
        Me.tbAVC6_actLimit_lo.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_actLimit_lo.TabIndex = 18
        Me.tbAVC6_actLimit_lo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gbCFMCh1
        '
        Me.gbCFMCh1.BackColor = System.Drawing.SystemColors.Window
        Me.gbCFMCh1.Controls.Add(Me.Label1468)
        Me.gbCFMCh1.Controls.Add(Me.tbAVC6_maxCfm1_2)
        Me.gbCFMCh1.Controls.Add(Me.Label1469)
        Me.gbCFMCh1.Controls.Add(Me.Label1470)
        Me.gbCFMCh1.Controls.Add(Me.tbAVC6_CfmCal0Ch1_2HighCfm)
        Me.gbCFMCh1.Controls.Add(Me.Label1471)
        Me.gbCFMCh1.Controls.Add(Me.Label1472)
        Me.gbCFMCh1.Controls.Add(Me.tbAVC6_CfmCal0Ch1_2HighHz)
        Me.gbCFMCh1.Controls.Add(Me.Label1473)
        Me.gbCFMCh1.Controls.Add(Me.Label1474)
        Me.gbCFMCh1.Controls.Add(Me.tbAVC6_CfmCal0Ch1_2LowCfm)
        Me.gbCFMCh1.Controls.Add(Me.Label1475)
        Me.gbCFMCh1.Controls.Add(Me.Label1476)
        Me.gbCFMCh1.Controls.Add(Me.tbAVC6_CfmCal0Ch1_2LowHz)
        Me.gbCFMCh1.Controls.Add(Me.Label1477)
        Me.gbCFMCh1.Controls.Add(Me.Label1478)
        Me.gbCFMCh1.Controls.Add(Me.Label1479)
        Me.gbCFMCh1.Controls.Add(Me.tbAVC6_adjCfm0)
        Me.gbCFMCh1.Controls.Add(Me.Label1480)
        Me.gbCFMCh1.Controls.Add(Me.Label1481)
        Me.gbCFMCh1.Controls.Add(Me.tbAVC6_vlvId1)
        Me.gbCFMCh1.Controls.Add(Me.Label1482)
        Me.gbCFMCh1.Controls.Add(Me.Label1483)
        Me.gbCFMCh1.Controls.Add(Me.tbAVC6_cfmBiasSetValue)
        Me.gbCFMCh1.Controls.Add(Me.Label1484)
        Me.gbCFMCh1.Controls.Add(Me.tbAVC6_CfmCal0)
        Me.gbCFMCh1.Controls.Add(Me.Label1485)
        Me.gbCFMCh1.Location = New System.Drawing.Point(125, 96)
        Me.gbCFMCh1.Name = "gbCFMCh1"
        Me.gbCFMCh1.Size = New System.Drawing.Size(543, 279)
        Me.gbCFMCh1.TabIndex = 8
        Me.gbCFMCh1.TabStop = False
        Me.gbCFMCh1.Text = "Airflow Calibration Channel 1"
        Me.gbCFMCh1.Visible = False
        '
        'Label1468
        '
        Me.Label1468.AutoSize = True
        Me.Label1468.Location = New System.Drawing.Point(138, 230)
        Me.Label1468.Name = "Label1468"
        Me.Label1468.Size = New System.Drawing.Size(55, 13)
        Me.Label1468.TabIndex = 56
        Me.Label1468.Text = "Max CFM:"
        '
        'tbAVC6_maxCfm1_2
        '
        Me.tbAVC6_maxCfm1_2.Location = New System.Drawing.Point(199, 227)
        Me.tbAVC6_maxCfm1_2.Name = "tbAVC6_maxCfm1_2"
        Me.tbAVC6_maxCfm1_2.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_maxCfm1_2.TabIndex = 55
        Me.tbAVC6_maxCfm1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1469
        '
        Me.Label1469.AutoSize = True
        Me.Label1469.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1469.Location = New System.Drawing.Point(305, 230)
        Me.Label1469.Name = "Label1469"
        Me.Label1469.Size = New System.Drawing.Size(133, 13)
        Me.Label1469.TabIndex = 54
        Me.Label1469.Text = "(Channel 1 Maximum CFM)"
        '
        'Label1470
        '
        Me.Label1470.AutoSize = True
        Me.Label1470.Location = New System.Drawing.Point(136, 204)
        Me.Label1470.Name = "Label1470"
        Me.Label1470.Size = New System.Drawing.Size(57, 13)
        Me.Label1470.TabIndex = 53
        Me.Label1470.Text = "High CFM:"
        '
        'tbAVC6_CfmCal0Ch1_2HighCfm
        '
        Me.tbAVC6_CfmCal0Ch1_2HighCfm.Location = New System.Drawing.Point(199, 201)
        Me.tbAVC6_CfmCal0Ch1_2HighCfm.Name = "tbAVC6_CfmCal0Ch1_2HighCfm"
        Me.tbAVC6_CfmCal0Ch1_2HighCfm.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_CfmCal0Ch1_2HighCfm.TabIndex = 52
        Me.tbAVC6_CfmCal0Ch1_2HighCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1471
        '
        Me.Label1471.AutoSize = True
        Me.Label1471.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1471.Location = New System.Drawing.Point(305, 204)
        Me.Label1471.Name = "Label1471"
        Me.Label1471.Size = New System.Drawing.Size(109, 13)
        Me.Label1471.TabIndex = 51
        Me.Label1471.Text = "(Channel 1 high CFM)"
        '
        'Label1472
        '
        Me.Label1472.AutoSize = True
        Me.Label1472.Location = New System.Drawing.Point(145, 178)
        Me.Label1472.Name = "Label1472"
        Me.Label1472.Size = New System.Drawing.Size(48, 13)
        Me.Label1472.TabIndex = 50
        Me.Label1472.Text = "High Hz:"
        '
        'tbAVC6_CfmCal0Ch1_2HighHz
        '
        Me.tbAVC6_CfmCal0Ch1_2HighHz.Location = New System.Drawing.Point(199, 175)
        Me.tbAVC6_CfmCal0Ch1_2HighHz.Name = "tbAVC6_CfmCal0Ch1_2HighHz"
        Me.tbAVC6_CfmCal0Ch1_2HighHz.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_CfmCal0Ch1_2HighHz.TabIndex = 49
        Me.tbAVC6_CfmCal0Ch1_2HighHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1473
        '
        Me.Label1473.AutoSize = True
        Me.Label1473.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1473.Location = New System.Drawing.Point(305, 178)
        Me.Label1473.Name = "Label1473"
        Me.Label1473.Size = New System.Drawing.Size(100, 13)
        Me.Label1473.TabIndex = 48
        Me.Label1473.Text = "(Channel 1 high Hz)"
        '
        'Label1474
        '
        Me.Label1474.AutoSize = True
        Me.Label1474.Location = New System.Drawing.Point(138, 152)
        Me.Label1474.Name = "Label1474"
        Me.Label1474.Size = New System.Drawing.Size(55, 13)
        Me.Label1474.TabIndex = 47
        Me.Label1474.Text = "Low CFM:"
        '
        'tbAVC6_CfmCal0Ch1_2LowCfm
        '
        Me.tbAVC6_CfmCal0Ch1_2LowCfm.Location = New System.Drawing.Point(199, 149)
        Me.tbAVC6_CfmCal0Ch1_2LowCfm.Name = "tbAVC6_CfmCal0Ch1_2LowCfm"
        Me.tbAVC6_CfmCal0Ch1_2LowCfm.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_CfmCal0Ch1_2LowCfm.TabIndex = 46
        Me.tbAVC6_CfmCal0Ch1_2LowCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1475
        '
        Me.Label1475.AutoSize = True
        Me.Label1475.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1475.Location = New System.Drawing.Point(307, 152)
        Me.Label1475.Name = "Label1475"
        Me.Label1475.Size = New System.Drawing.Size(105, 13)
        Me.Label1475.TabIndex = 45
        Me.Label1475.Text = "(Channel 1 low CFM)"
        '
        'Label1476
        '
        Me.Label1476.AutoSize = True
        Me.Label1476.Location = New System.Drawing.Point(147, 126)
        Me.Label1476.Name = "Label1476"
        Me.Label1476.Size = New System.Drawing.Size(46, 13)
        Me.Label1476.TabIndex = 44
        Me.Label1476.Text = "Low Hz:"
        '
        'tbAVC6_CfmCal0Ch1_2LowHz
        '
        Me.tbAVC6_CfmCal0Ch1_2LowHz.Location = New System.Drawing.Point(199, 123)
        Me.tbAVC6_CfmCal0Ch1_2LowHz.Name = "tbAVC6_CfmCal0Ch1_2LowHz"
        Me.tbAVC6_CfmCal0Ch1_2LowHz.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_CfmCal0Ch1_2LowHz.TabIndex = 43
        Me.tbAVC6_CfmCal0Ch1_2LowHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1477
        '
        Me.Label1477.AutoSize = True
        Me.Label1477.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1477.Location = New System.Drawing.Point(305, 126)
        Me.Label1477.Name = "Label1477"
        Me.Label1477.Size = New System.Drawing.Size(96, 13)
        Me.Label1477.TabIndex = 42
        Me.Label1477.Text = "(Channel 1 low Hz)"
        '
        'Label1478
        '
        Me.Label1478.AutoSize = True
        Me.Label1478.Location = New System.Drawing.Point(140, 100)
        Me.Label1478.Name = "Label1478"
        Me.Label1478.Size = New System.Drawing.Size(53, 13)
        Me.Label1478.TabIndex = 41
        Me.Label1478.Text = "CFMCal0:"
        '
        'Label1479
        '
        Me.Label1479.AutoSize = True
        Me.Label1479.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1479.Location = New System.Drawing.Point(305, 22)
        Me.Label1479.Name = "Label1479"
        Me.Label1479.Size = New System.Drawing.Size(63, 13)
        Me.Label1479.TabIndex = 34
        Me.Label1479.Text = "(Valve 1 ID)"
        '
        'tbAVC6_adjCfm0
        '
        Me.tbAVC6_adjCfm0.Location = New System.Drawing.Point(199, 45)
        Me.tbAVC6_adjCfm0.Name = "tbAVC6_adjCfm0"
        Me.tbAVC6_adjCfm0.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_adjCfm0.TabIndex = 38
        Me.tbAVC6_adjCfm0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1480
        '
        Me.Label1480.AutoSize = True
        Me.Label1480.Location = New System.Drawing.Point(142, 22)
        Me.Label1480.Name = "Label1480"
        Me.Label1480.Size = New System.Drawing.Size(51, 13)
        Me.Label1480.TabIndex = 32
        Me.Label1480.Text = "Valve ID:"
        '
        'Label1481
        '
        Me.Label1481.AutoSize = True
        Me.Label1481.Location = New System.Drawing.Point(106, 48)
        Me.Label1481.Name = "Label1481"
        Me.Label1481.Size = New System.Drawing.Size(87, 13)
        Me.Label1481.TabIndex = 31
        Me.Label1481.Text = "CFM Adjustment:"
        '
        'tbAVC6_vlvId1
        '
        Me.tbAVC6_vlvId1.Location = New System.Drawing.Point(199, 19)
        Me.tbAVC6_vlvId1.Name = "tbAVC6_vlvId1"
        Me.tbAVC6_vlvId1.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vlvId1.TabIndex = 30
        Me.tbAVC6_vlvId1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1482
        '
        Me.Label1482.AutoSize = True
        Me.Label1482.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1482.Location = New System.Drawing.Point(66, 74)
        Me.Label1482.Name = "Label1482"
        Me.Label1482.Size = New System.Drawing.Size(127, 13)
        Me.Label1482.TabIndex = 33
        Me.Label1482.Text = "CFM Bias Setpoint Value:"
        '
        'Label1483
        '
        Me.Label1483.AutoSize = True
        Me.Label1483.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1483.Location = New System.Drawing.Point(305, 48)
        Me.Label1483.Name = "Label1483"
        Me.Label1483.Size = New System.Drawing.Size(119, 13)
        Me.Label1483.TabIndex = 35
        Me.Label1483.Text = "(CFM Adjustment value)"
        '
        'tbAVC6_cfmBiasSetValue
        '
        Me.tbAVC6_cfmBiasSetValue.Location = New System.Drawing.Point(199, 71)
        Me.tbAVC6_cfmBiasSetValue.Name = "tbAVC6_cfmBiasSetValue"
        Me.tbAVC6_cfmBiasSetValue.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_cfmBiasSetValue.TabIndex = 39
        Me.tbAVC6_cfmBiasSetValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1484
        '
        Me.Label1484.AutoSize = True
        Me.Label1484.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1484.Location = New System.Drawing.Point(305, 74)
        Me.Label1484.Name = "Label1484"
        Me.Label1484.Size = New System.Drawing.Size(130, 13)
        Me.Label1484.TabIndex = 36
        Me.Label1484.Text = "(CFM Bias Setpoint Value)"
        '
        'tbAVC6_CfmCal0
        '
        Me.tbAVC6_CfmCal0.Location = New System.Drawing.Point(199, 97)
        Me.tbAVC6_CfmCal0.Name = "tbAVC6_CfmCal0"
        Me.tbAVC6_CfmCal0.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_CfmCal0.TabIndex = 40
        Me.tbAVC6_CfmCal0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1485
        '
        Me.Label1485.AutoSize = True
        Me.Label1485.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1485.Location = New System.Drawing.Point(305, 100)
        Me.Label1485.Name = "Label1485"
        Me.Label1485.Size = New System.Drawing.Size(96, 13)
        Me.Label1485.TabIndex = 37
        Me.Label1485.Text = "(CFM Calibration 0)"
        '
        'gbCFMCh2
        '
        Me.gbCFMCh2.BackColor = System.Drawing.SystemColors.Window
        Me.gbCFMCh2.Controls.Add(Me.Label1486)
        Me.gbCFMCh2.Controls.Add(Me.Label1487)
        Me.gbCFMCh2.Controls.Add(Me.Label1488)
        Me.gbCFMCh2.Controls.Add(Me.Label1489)
        Me.gbCFMCh2.Controls.Add(Me.Label1490)
        Me.gbCFMCh2.Controls.Add(Me.Label1491)
        Me.gbCFMCh2.Controls.Add(Me.Label1492)
        Me.gbCFMCh2.Controls.Add(Me.Label1494)
        Me.gbCFMCh2.Controls.Add(Me.Label1495)
        Me.gbCFMCh2.Controls.Add(Me.tbAVC6_maxCfm3_4)
        Me.gbCFMCh2.Controls.Add(Me.Label1496)
        Me.gbCFMCh2.Controls.Add(Me.tbAVC6_CfmCal1Ch3_4HighCfm)
        Me.gbCFMCh2.Controls.Add(Me.Label1497)
        Me.gbCFMCh2.Controls.Add(Me.tbAVC6_CfmCal1Ch3_4HighHz)
        Me.gbCFMCh2.Controls.Add(Me.Label1498)
        Me.gbCFMCh2.Controls.Add(Me.tbAVC6_CfmCal1Ch3_4LowCfm)
        Me.gbCFMCh2.Controls.Add(Me.Label1499)
        Me.gbCFMCh2.Controls.Add(Me.tbAVC6_CfmCal1Ch3_4LowHz)
        Me.gbCFMCh2.Controls.Add(Me.Label1500)
        Me.gbCFMCh2.Controls.Add(Me.tbAVC6_adjCfm1)
        Me.gbCFMCh2.Controls.Add(Me.Label1501)
        Me.gbCFMCh2.Controls.Add(Me.Label1502)
        Me.gbCFMCh2.Controls.Add(Me.tbAVC6_vlvId2)
        Me.gbCFMCh2.Controls.Add(Me.tbAVC6_CfmCal1)
        Me.gbCFMCh2.Location = New System.Drawing.Point(125, 96)
        Me.gbCFMCh2.Name = "gbCFMCh2"
        Me.gbCFMCh2.Size = New System.Drawing.Size(543, 246)
        Me.gbCFMCh2.TabIndex = 8
        Me.gbCFMCh2.TabStop = False
        Me.gbCFMCh2.Text = "Airflow Calibration Channel 2"
        Me.gbCFMCh2.Visible = False
        '
        'Label1486
        '
        Me.Label1486.AutoSize = True
        Me.Label1486.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1486.Location = New System.Drawing.Point(305, 204)
        Me.Label1486.Name = "Label1486"
        Me.Label1486.Size = New System.Drawing.Size(133, 13)
        Me.Label1486.TabIndex = 86
        Me.Label1486.Text = "(Channel 2 Maximum CFM)"
        '
        'Label1487
        '
        Me.Label1487.AutoSize = True
        Me.Label1487.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1487.Location = New System.Drawing.Point(305, 178)
        Me.Label1487.Name = "Label1487"
        Me.Label1487.Size = New System.Drawing.Size(109, 13)
        Me.Label1487.TabIndex = 85
        Me.Label1487.Text = "(Channel 2 high CFM)"
        '
        'Label1488
        '
        Me.Label1488.AutoSize = True
        Me.Label1488.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1488.Location = New System.Drawing.Point(305, 152)
        Me.Label1488.Name = "Label1488"
        Me.Label1488.Size = New System.Drawing.Size(100, 13)
        Me.Label1488.TabIndex = 84
        Me.Label1488.Text = "(Channel 2 high Hz)"
        '
        'Label1489
        '
        Me.Label1489.AutoSize = True
        Me.Label1489.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1489.Location = New System.Drawing.Point(307, 126)
        Me.Label1489.Name = "Label1489"
        Me.Label1489.Size = New System.Drawing.Size(105, 13)
        Me.Label1489.TabIndex = 83
        Me.Label1489.Text = "(Channel 2 low CFM)"
        '
        'Label1490
        '
        Me.Label1490.AutoSize = True
        Me.Label1490.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1490.Location = New System.Drawing.Point(305, 100)
        Me.Label1490.Name = "Label1490"
        Me.Label1490.Size = New System.Drawing.Size(96, 13)
        Me.Label1490.TabIndex = 82
        Me.Label1490.Text = "(Channel 2 low Hz)"
        '
        'Label1491
        '
        Me.Label1491.AutoSize = True
        Me.Label1491.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1491.Location = New System.Drawing.Point(305, 22)
        Me.Label1491.Name = "Label1491"
        Me.Label1491.Size = New System.Drawing.Size(63, 13)
        Me.Label1491.TabIndex = 79
        Me.Label1491.Text = "(Valve 2 ID)"
        '
        'Label1492
        '
        Me.Label1492.AutoSize = True
        Me.Label1492.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1492.Location = New System.Drawing.Point(305, 48)
        Me.Label1492.Name = "Label1492"
        Me.Label1492.Size = New System.Drawing.Size(119, 13)
        Me.Label1492.TabIndex = 80
        Me.Label1492.Text = "(CFM Adjustment value)"
        '
        'Label1494
        '
        Me.Label1494.AutoSize = True
        Me.Label1494.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1494.Location = New System.Drawing.Point(305, 74)
        Me.Label1494.Name = "Label1494"
        Me.Label1494.Size = New System.Drawing.Size(96, 13)
        Me.Label1494.TabIndex = 81
        Me.Label1494.Text = "(CFM Calibration 1)"
        '
        'Label1495
        '
        Me.Label1495.AutoSize = True
        Me.Label1495.Location = New System.Drawing.Point(138, 204)
        Me.Label1495.Name = "Label1495"
        Me.Label1495.Size = New System.Drawing.Size(55, 13)
        Me.Label1495.TabIndex = 78
        Me.Label1495.Text = "Max CFM:"
        '
        'tbAVC6_maxCfm3_4
        '
        Me.tbAVC6_maxCfm3_4.Location = New System.Drawing.Point(199, 201)
        Me.tbAVC6_maxCfm3_4.Name = "tbAVC6_maxCfm3_4"
        Me.tbAVC6_maxCfm3_4.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_maxCfm3_4.TabIndex = 77
        Me.tbAVC6_maxCfm3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1496
        '
        Me.Label1496.AutoSize = True
        Me.Label1496.Location = New System.Drawing.Point(136, 178)
        Me.Label1496.Name = "Label1496"
        Me.Label1496.Size = New System.Drawing.Size(57, 13)
        Me.Label1496.TabIndex = 76
        Me.Label1496.Text = "High CFM:"
        '
        'tbAVC6_CfmCal1Ch3_4HighCfm
        '
        Me.tbAVC6_CfmCal1Ch3_4HighCfm.Location = New System.Drawing.Point(199, 175)
        Me.tbAVC6_CfmCal1Ch3_4HighCfm.Name = "tbAVC6_CfmCal1Ch3_4HighCfm"
        Me.tbAVC6_CfmCal1Ch3_4HighCfm.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_CfmCal1Ch3_4HighCfm.TabIndex = 75
        Me.tbAVC6_CfmCal1Ch3_4HighCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1497
        '
        Me.Label1497.AutoSize = True
        Me.Label1497.Location = New System.Drawing.Point(145, 152)
        Me.Label1497.Name = "Label1497"
        Me.Label1497.Size = New System.Drawing.Size(48, 13)
        Me.Label1497.TabIndex = 74
        Me.Label1497.Text = "High Hz:"
        '
        'tbAVC6_CfmCal1Ch3_4HighHz
        '
        Me.tbAVC6_CfmCal1Ch3_4HighHz.Location = New System.Drawing.Point(199, 149)
        Me.tbAVC6_CfmCal1Ch3_4HighHz.Name = "tbAVC6_CfmCal1Ch3_4HighHz"
        Me.tbAVC6_CfmCal1Ch3_4HighHz.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_CfmCal1Ch3_4HighHz.TabIndex = 73
        Me.tbAVC6_CfmCal1Ch3_4HighHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1498
        '
        Me.Label1498.AutoSize = True
        Me.Label1498.Location = New System.Drawing.Point(138, 126)
        Me.Label1498.Name = "Label1498"
        Me.Label1498.Size = New System.Drawing.Size(55, 13)
        Me.Label1498.TabIndex = 72
        Me.Label1498.Text = "Low CFM:"
        '
        'tbAVC6_CfmCal1Ch3_4LowCfm
        '
        Me.tbAVC6_CfmCal1Ch3_4LowCfm.Location = New System.Drawing.Point(199, 123)
        Me.tbAVC6_CfmCal1Ch3_4LowCfm.Name = "tbAVC6_CfmCal1Ch3_4LowCfm"
        Me.tbAVC6_CfmCal1Ch3_4LowCfm.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_CfmCal1Ch3_4LowCfm.TabIndex = 71
        Me.tbAVC6_CfmCal1Ch3_4LowCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1499
        '
        Me.Label1499.AutoSize = True
        Me.Label1499.Location = New System.Drawing.Point(147, 100)
        Me.Label1499.Name = "Label1499"
        Me.Label1499.Size = New System.Drawing.Size(46, 13)
        Me.Label1499.TabIndex = 70
        Me.Label1499.Text = "Low Hz:"
        '
        'tbAVC6_CfmCal1Ch3_4LowHz
        '
        Me.tbAVC6_CfmCal1Ch3_4LowHz.Location = New System.Drawing.Point(199, 97)
        Me.tbAVC6_CfmCal1Ch3_4LowHz.Name = "tbAVC6_CfmCal1Ch3_4LowHz"
        Me.tbAVC6_CfmCal1Ch3_4LowHz.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_CfmCal1Ch3_4LowHz.TabIndex = 69
        Me.tbAVC6_CfmCal1Ch3_4LowHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1500
        '
        Me.Label1500.AutoSize = True
        Me.Label1500.Location = New System.Drawing.Point(140, 74)
        Me.Label1500.Name = "Label1500"
        Me.Label1500.Size = New System.Drawing.Size(53, 13)
        Me.Label1500.TabIndex = 68
        Me.Label1500.Text = "CFMCal1:"
        '
        'tbAVC6_adjCfm1
        '
        Me.tbAVC6_adjCfm1.Location = New System.Drawing.Point(199, 45)
        Me.tbAVC6_adjCfm1.Name = "tbAVC6_adjCfm1"
        Me.tbAVC6_adjCfm1.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_adjCfm1.TabIndex = 66
        Me.tbAVC6_adjCfm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1501
        '
        Me.Label1501.AutoSize = True
        Me.Label1501.Location = New System.Drawing.Point(142, 22)
        Me.Label1501.Name = "Label1501"
        Me.Label1501.Size = New System.Drawing.Size(51, 13)
        Me.Label1501.TabIndex = 65
        Me.Label1501.Text = "Valve ID:"
        '
        'Label1502
        '
        Me.Label1502.AutoSize = True
        Me.Label1502.Location = New System.Drawing.Point(106, 48)
        Me.Label1502.Name = "Label1502"
        Me.Label1502.Size = New System.Drawing.Size(87, 13)
        Me.Label1502.TabIndex = 64
        Me.Label1502.Text = "CFM Adjustment:"
        '
        'tbAVC6_vlvId2
        '
        Me.tbAVC6_vlvId2.Location = New System.Drawing.Point(199, 19)
        Me.tbAVC6_vlvId2.Name = "tbAVC6_vlvId2"
        Me.tbAVC6_vlvId2.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vlvId2.TabIndex = 63
        Me.tbAVC6_vlvId2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_CfmCal1
        '
        Me.tbAVC6_CfmCal1.Location = New System.Drawing.Point(199, 71)
        Me.tbAVC6_CfmCal1.Name = "tbAVC6_CfmCal1"
        Me.tbAVC6_CfmCal1.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_CfmCal1.TabIndex = 67
        Me.tbAVC6_CfmCal1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gbDisplayUnits
        '
        Me.gbDisplayUnits.BackColor = System.Drawing.SystemColors.Window
        Me.gbDisplayUnits.Controls.Add(Me.Label1578)
        Me.gbDisplayUnits.Controls.Add(Me.tbAVC6_FhDisplayMode)
        Me.gbDisplayUnits.Controls.Add(Me.Label1579)
        Me.gbDisplayUnits.Controls.Add(Me.Label1507)
        Me.gbDisplayUnits.Controls.Add(Me.Label1508)
        Me.gbDisplayUnits.Controls.Add(Me.tbAVC6_DisplayVelUnits)
        Me.gbDisplayUnits.Controls.Add(Me.tbAVC6_DisplayVolUnits)
        Me.gbDisplayUnits.Controls.Add(Me.Label1532)
        Me.gbDisplayUnits.Controls.Add(Me.Label1533)
        Me.gbDisplayUnits.Location = New System.Drawing.Point(125, 96)
        Me.gbDisplayUnits.Name = "gbDisplayUnits"
        Me.gbDisplayUnits.Size = New System.Drawing.Size(543, 129)
        Me.gbDisplayUnits.TabIndex = 8
        Me.gbDisplayUnits.TabStop = False
        Me.gbDisplayUnits.Text = "Display Units"
        Me.gbDisplayUnits.Visible = False
        '
        'Label1578
        '
        Me.Label1578.AutoSize = True
        Me.Label1578.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1578.Location = New System.Drawing.Point(301, 80)
        Me.Label1578.Name = "Label1578"
        Me.Label1578.Size = New System.Drawing.Size(168, 13)
        Me.Label1578.TabIndex = 163
        Me.Label1578.Text = "(Display Mode for the Fume Hood)"
        '
        'tbAVC6_FhDisplayMode
        '
        Me.tbAVC6_FhDisplayMode.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tbAVC6_FhDisplayMode.Location = New System.Drawing.Point(195, 77)
        Me.tbAVC6_FhDisplayMode.Name = "tbAVC6_FhDisplayMode"
        Me.tbAVC6_FhDisplayMode.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_FhDisplayMode.TabIndex = 162
        Me.tbAVC6_FhDisplayMode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1579
        '
        Me.Label1579.AutoSize = True
        Me.Label1579.Location = New System.Drawing.Point(57, 80)
        Me.Label1579.Name = "Label1579"
        Me.Label1579.Size = New System.Drawing.Size(132, 13)
        Me.Label1579.TabIndex = 161
        Me.Label1579.Text = "Fume Hood Display Mode:"
        '
        'Label1507
        '
        Me.Label1507.AutoSize = True
        Me.Label1507.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1507.Location = New System.Drawing.Point(301, 54)
        Me.Label1507.Name = "Label1507"
        Me.Label1507.Size = New System.Drawing.Size(170, 13)
        Me.Label1507.TabIndex = 158
        Me.Label1507.Text = "(Velocity units for attached display)"
        '
        'Label1508
        '
        Me.Label1508.AutoSize = True
        Me.Label1508.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1508.Location = New System.Drawing.Point(301, 28)
        Me.Label1508.Name = "Label1508"
        Me.Label1508.Size = New System.Drawing.Size(168, 13)
        Me.Label1508.TabIndex = 157
        Me.Label1508.Text = "(Volume units for attached display)"
        '
        'tbAVC6_DisplayVelUnits
        '
        Me.tbAVC6_DisplayVelUnits.Location = New System.Drawing.Point(195, 51)
        Me.tbAVC6_DisplayVelUnits.Name = "tbAVC6_DisplayVelUnits"
        Me.tbAVC6_DisplayVelUnits.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_DisplayVelUnits.TabIndex = 154
        Me.tbAVC6_DisplayVelUnits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_DisplayVolUnits
        '
        Me.tbAVC6_DisplayVolUnits.Location = New System.Drawing.Point(195, 25)
        Me.tbAVC6_DisplayVolUnits.Name = "tbAVC6_DisplayVolUnits"
        Me.tbAVC6_DisplayVolUnits.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_DisplayVolUnits.TabIndex = 153
        Me.tbAVC6_DisplayVolUnits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1532
        '
        Me.Label1532.AutoSize = True
        Me.Label1532.Location = New System.Drawing.Point(78, 54)
        Me.Label1532.Name = "Label1532"
        Me.Label1532.Size = New System.Drawing.Size(111, 13)
        Me.Label1532.TabIndex = 152
        Me.Label1532.Text = "Display Velocity Units:"
        '
        'Label1533
        '
        Me.Label1533.AutoSize = True
        Me.Label1533.Location = New System.Drawing.Point(80, 28)
        Me.Label1533.Name = "Label1533"
        Me.Label1533.Size = New System.Drawing.Size(109, 13)
        Me.Label1533.TabIndex = 151
        Me.Label1533.Text = "Display Volume Units:"
        '
        'Label1504
        '
        Me.Label1504.AutoSize = True
        Me.Label1504.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1504.Location = New System.Drawing.Point(305, 490)
        Me.Label1504.Name = "Label1504"
        Me.Label1504.Size = New System.Drawing.Size(109, 13)
        Me.Label1504.TabIndex = 160
        Me.Label1504.Text = "(Ftune F at Filter Max)"
        '
        'Label1505
        '
        Me.Label1505.AutoSize = True
        Me.Label1505.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1505.Location = New System.Drawing.Point(305, 464)
        Me.Label1505.Name = "Label1505"
        Me.Label1505.Size = New System.Drawing.Size(88, 13)
        Me.Label1505.TabIndex = 159
        Me.Label1505.Text = "(Ftune Filter Max)"
        '
        'tbAVC6_FtunefAtFilterMax
        '
        Me.tbAVC6_FtunefAtFilterMax.Location = New System.Drawing.Point(199, 487)
        Me.tbAVC6_FtunefAtFilterMax.Name = "tbAVC6_FtunefAtFilterMax"
        Me.tbAVC6_FtunefAtFilterMax.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_FtunefAtFilterMax.TabIndex = 156
        Me.tbAVC6_FtunefAtFilterMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_FtuneFilterMax
        '
        Me.tbAVC6_FtuneFilterMax.Location = New System.Drawing.Point(199, 461)
        Me.tbAVC6_FtuneFilterMax.Name = "tbAVC6_FtuneFilterMax"
        Me.tbAVC6_FtuneFilterMax.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_FtuneFilterMax.TabIndex = 155
        Me.tbAVC6_FtuneFilterMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1535
        '
        Me.Label1535.AutoSize = True
        Me.Label1535.Location = New System.Drawing.Point(82, 490)
        Me.Label1535.Name = "Label1535"
        Me.Label1535.Size = New System.Drawing.Size(111, 13)
        Me.Label1535.TabIndex = 150
        Me.Label1535.Text = "FTune F At Filter Max:"
        '
        'Label1536
        '
        Me.Label1536.AutoSize = True
        Me.Label1536.Location = New System.Drawing.Point(104, 464)
        Me.Label1536.Name = "Label1536"
        Me.Label1536.Size = New System.Drawing.Size(89, 13)
        Me.Label1536.TabIndex = 149
        Me.Label1536.Text = "FTune Filter Max:"
        '
        'Label1509
        '
        Me.Label1509.AutoSize = True
        Me.Label1509.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1509.Location = New System.Drawing.Point(306, 333)
        Me.Label1509.Name = "Label1509"
        Me.Label1509.Size = New System.Drawing.Size(131, 13)
        Me.Label1509.TabIndex = 148
        Me.Label1509.Text = "(Velocity Units for BACnet)"
        '
        'Label1510
        '
        Me.Label1510.AutoSize = True
        Me.Label1510.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1510.Location = New System.Drawing.Point(306, 307)
        Me.Label1510.Name = "Label1510"
        Me.Label1510.Size = New System.Drawing.Size(127, 13)
        Me.Label1510.TabIndex = 147
        Me.Label1510.Text = "(Volume units for BACnet)"
        '
        'tbAVC6_BacNetVelUnits
        '
        Me.tbAVC6_BacNetVelUnits.Location = New System.Drawing.Point(200, 330)
        Me.tbAVC6_BacNetVelUnits.Name = "tbAVC6_BacNetVelUnits"
        Me.tbAVC6_BacNetVelUnits.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_BacNetVelUnits.TabIndex = 146
        Me.tbAVC6_BacNetVelUnits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_BacNetVolUnits
        '
        Me.tbAVC6_BacNetVolUnits.Location = New System.Drawing.Point(200, 304)
        Me.tbAVC6_BacNetVolUnits.Name = "tbAVC6_BacNetVolUnits"
        Me.tbAVC6_BacNetVolUnits.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_BacNetVolUnits.TabIndex = 145
        Me.tbAVC6_BacNetVolUnits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1511
        '
        Me.Label1511.AutoSize = True
        Me.Label1511.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1511.Location = New System.Drawing.Point(305, 204)
        Me.Label1511.Name = "Label1511"
        Me.Label1511.Size = New System.Drawing.Size(112, 13)
        Me.Label1511.TabIndex = 144
        Me.Label1511.Text = "(FL Pid Minimum Flow)"
        '
        'Label1512
        '
        Me.Label1512.AutoSize = True
        Me.Label1512.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1512.Location = New System.Drawing.Point(306, 281)
        Me.Label1512.Name = "Label1512"
        Me.Label1512.Size = New System.Drawing.Size(145, 13)
        Me.Label1512.TabIndex = 143
        Me.Label1512.Text = "(FL Pid BACnet Priority Level)"
        '
        'Label1513
        '
        Me.Label1513.AutoSize = True
        Me.Label1513.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1513.Location = New System.Drawing.Point(305, 178)
        Me.Label1513.Name = "Label1513"
        Me.Label1513.Size = New System.Drawing.Size(97, 13)
        Me.Label1513.TabIndex = 142
        Me.Label1513.Text = "(FL Pid DeadBand)"
        '
        'Label1514
        '
        Me.Label1514.AutoSize = True
        Me.Label1514.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1514.Location = New System.Drawing.Point(305, 152)
        Me.Label1514.Name = "Label1514"
        Me.Label1514.Size = New System.Drawing.Size(76, 13)
        Me.Label1514.TabIndex = 141
        Me.Label1514.Text = "(FL Pid Action)"
        '
        'Label1515
        '
        Me.Label1515.AutoSize = True
        Me.Label1515.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1515.Location = New System.Drawing.Point(305, 126)
        Me.Label1515.Name = "Label1515"
        Me.Label1515.Size = New System.Drawing.Size(54, 13)
        Me.Label1515.TabIndex = 140
        Me.Label1515.Text = "(FL Pid D)"
        '
        'Label1516
        '
        Me.Label1516.AutoSize = True
        Me.Label1516.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1516.Location = New System.Drawing.Point(305, 100)
        Me.Label1516.Name = "Label1516"
        Me.Label1516.Size = New System.Drawing.Size(49, 13)
        Me.Label1516.TabIndex = 139
        Me.Label1516.Text = "(FL Pid I)"
        '
        'Label1517
        '
        Me.Label1517.AutoSize = True
        Me.Label1517.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1517.Location = New System.Drawing.Point(305, 74)
        Me.Label1517.Name = "Label1517"
        Me.Label1517.Size = New System.Drawing.Size(53, 13)
        Me.Label1517.TabIndex = 138
        Me.Label1517.Text = "(FL Pid P)"
        '
        'Label1518
        '
        Me.Label1518.AutoSize = True
        Me.Label1518.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1518.Location = New System.Drawing.Point(305, 438)
        Me.Label1518.Name = "Label1518"
        Me.Label1518.Size = New System.Drawing.Size(142, 13)
        Me.Label1518.TabIndex = 137
        Me.Label1518.Text = "(Face Velocity Second Filter)"
        '
        'Label1519
        '
        Me.Label1519.AutoSize = True
        Me.Label1519.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1519.Location = New System.Drawing.Point(305, 412)
        Me.Label1519.Name = "Label1519"
        Me.Label1519.Size = New System.Drawing.Size(145, 13)
        Me.Label1519.TabIndex = 136
        Me.Label1519.Text = "(Analog Out Open Area Filter)"
        '
        'Label1520
        '
        Me.Label1520.AutoSize = True
        Me.Label1520.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1520.Location = New System.Drawing.Point(305, 386)
        Me.Label1520.Name = "Label1520"
        Me.Label1520.Size = New System.Drawing.Size(116, 13)
        Me.Label1520.TabIndex = 135
        Me.Label1520.Text = "(Face Open Area Filter)"
        '
        'Label1521
        '
        Me.Label1521.AutoSize = True
        Me.Label1521.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1521.Location = New System.Drawing.Point(305, 360)
        Me.Label1521.Name = "Label1521"
        Me.Label1521.Size = New System.Drawing.Size(158, 13)
        Me.Label1521.TabIndex = 134
        Me.Label1521.Text = "(Analog Out Face Velocity Filter)"
        '
        'Label1522
        '
        Me.Label1522.AutoSize = True
        Me.Label1522.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1522.Location = New System.Drawing.Point(305, 334)
        Me.Label1522.Name = "Label1522"
        Me.Label1522.Size = New System.Drawing.Size(102, 13)
        Me.Label1522.TabIndex = 133
        Me.Label1522.Text = "(Face Velocity Filter)"
        '
        'Label1523
        '
        Me.Label1523.AutoSize = True
        Me.Label1523.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1523.Location = New System.Drawing.Point(305, 308)
        Me.Label1523.Name = "Label1523"
        Me.Label1523.Size = New System.Drawing.Size(100, 13)
        Me.Label1523.TabIndex = 132
        Me.Label1523.Text = "(Analog Out 1 Filter)"
        '
        'Label1524
        '
        Me.Label1524.AutoSize = True
        Me.Label1524.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1524.Location = New System.Drawing.Point(305, 282)
        Me.Label1524.Name = "Label1524"
        Me.Label1524.Size = New System.Drawing.Size(60, 13)
        Me.Label1524.TabIndex = 131
        Me.Label1524.Text = "(CFM Filter)"
        '
        'Label1525
        '
        Me.Label1525.AutoSize = True
        Me.Label1525.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1525.Location = New System.Drawing.Point(305, 256)
        Me.Label1525.Name = "Label1525"
        Me.Label1525.Size = New System.Drawing.Size(68, 13)
        Me.Label1525.TabIndex = 130
        Me.Label1525.Text = "(Flow Factor)"
        '
        'Label1530
        '
        Me.Label1530.AutoSize = True
        Me.Label1530.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1530.Location = New System.Drawing.Point(305, 230)
        Me.Label1530.Name = "Label1530"
        Me.Label1530.Size = New System.Drawing.Size(91, 13)
        Me.Label1530.TabIndex = 125
        Me.Label1530.Text = "(Area of the Duct)"
        '
        'tbAVC6_flPid_MinFlow
        '
        Me.tbAVC6_flPid_MinFlow.Location = New System.Drawing.Point(199, 201)
        Me.tbAVC6_flPid_MinFlow.Name = "tbAVC6_flPid_MinFlow"
        Me.tbAVC6_flPid_MinFlow.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_flPid_MinFlow.TabIndex = 124
        Me.tbAVC6_flPid_MinFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_flPid_BacPrioLvl
        '
        Me.tbAVC6_flPid_BacPrioLvl.Location = New System.Drawing.Point(200, 278)
        Me.tbAVC6_flPid_BacPrioLvl.Name = "tbAVC6_flPid_BacPrioLvl"
        Me.tbAVC6_flPid_BacPrioLvl.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_flPid_BacPrioLvl.TabIndex = 123
        Me.tbAVC6_flPid_BacPrioLvl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    End Sub

End Class
