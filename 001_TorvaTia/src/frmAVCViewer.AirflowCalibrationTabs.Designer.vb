Partial Class frmAVCViewer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()

        '
        'tbAVC6_lfecOn4
        '
        Me.tbAVC6_lfecOn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_lfecOn4.Location = New System.Drawing.Point(169, 379)
        Me.tbAVC6_lfecOn4.Name = "tbAVC6_lfecOn4"
        Me.tbAVC6_lfecOn4.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_lfecOn4.TabIndex = 29
        Me.tbAVC6_lfecOn4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOn3
        '
        Me.tbAVC6_lfecOn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_lfecOn3.Location = New System.Drawing.Point(169, 353)
        Me.tbAVC6_lfecOn3.Name = "tbAVC6_lfecOn3"
        Me.tbAVC6_lfecOn3.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_lfecOn3.TabIndex = 28
        Me.tbAVC6_lfecOn3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOn2
        '
        Me.tbAVC6_lfecOn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_lfecOn2.Location = New System.Drawing.Point(169, 327)
        Me.tbAVC6_lfecOn2.Name = "tbAVC6_lfecOn2"
        Me.tbAVC6_lfecOn2.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_lfecOn2.TabIndex = 27
        Me.tbAVC6_lfecOn2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOn1
        '
        Me.tbAVC6_lfecOn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_lfecOn1.Location = New System.Drawing.Point(169, 301)
        Me.tbAVC6_lfecOn1.Name = "tbAVC6_lfecOn1"
        Me.tbAVC6_lfecOn1.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_lfecOn1.TabIndex = 26
        Me.tbAVC6_lfecOn1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOff4
        '
        Me.tbAVC6_lfecOff4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_lfecOff4.Location = New System.Drawing.Point(169, 275)
        Me.tbAVC6_lfecOff4.Name = "tbAVC6_lfecOff4"
        Me.tbAVC6_lfecOff4.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_lfecOff4.TabIndex = 25
        Me.tbAVC6_lfecOff4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOff3
        '
        Me.tbAVC6_lfecOff3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_lfecOff3.Location = New System.Drawing.Point(169, 249)
        Me.tbAVC6_lfecOff3.Name = "tbAVC6_lfecOff3"
        Me.tbAVC6_lfecOff3.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_lfecOff3.TabIndex = 24
        Me.tbAVC6_lfecOff3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'tpAVC6_Actuator
        '
        Me.tpAVC6_Actuator.AutoScroll = True
        Me.tpAVC6_Actuator.AutoScrollMargin = New System.Drawing.Size(0, 10)
        Me.tpAVC6_Actuator.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_Actuator.Controls.Add(Me.Label1456)
        Me.tpAVC6_Actuator.Controls.Add(Me.Label1457)
        Me.tpAVC6_Actuator.Controls.Add(Me.Label1458)
        Me.tpAVC6_Actuator.Controls.Add(Me.Label1459)
        Me.tpAVC6_Actuator.Controls.Add(Me.Label1460)
        Me.tpAVC6_Actuator.Controls.Add(Me.Label1461)
        Me.tpAVC6_Actuator.Controls.Add(Me.Label1462)
        Me.tpAVC6_Actuator.Controls.Add(Me.tbAVC6_actOvr_Position)
        Me.tpAVC6_Actuator.Controls.Add(Me.Label1463)
        Me.tpAVC6_Actuator.Controls.Add(Me.tbAVC6_actOvr_Enabled)
        Me.tpAVC6_Actuator.Controls.Add(Me.Label1464)
        Me.tpAVC6_Actuator.Controls.Add(Me.tbAVC6_actLimit_ActuatorFaultInDelay)
        Me.tpAVC6_Actuator.Controls.Add(Me.Label1465)
        Me.tpAVC6_Actuator.Controls.Add(Me.tbAVC6_actLimit_ActuatorDeviationFaultPercent)
        Me.tpAVC6_Actuator.Controls.Add(Me.Label1466)
        Me.tpAVC6_Actuator.Controls.Add(Me.tbAVC6_actLimit_hi)
        Me.tpAVC6_Actuator.Controls.Add(Me.Label1467)
        Me.tpAVC6_Actuator.Controls.Add(Me.tbAVC6_actLimit_lo)
        Me.tpAVC6_Actuator.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC6_Actuator.Name = "tpAVC6_Actuator"
        Me.tpAVC6_Actuator.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_Actuator.Size = New System.Drawing.Size(509, 613)
        Me.tpAVC6_Actuator.TabIndex = 6
        Me.tpAVC6_Actuator.Text = "Actuator"
        '
        'Label1456
        '
        Me.Label1456.AutoSize = True
        Me.Label1456.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1456.Location = New System.Drawing.Point(275, 174)
        Me.Label1456.Name = "Label1456"
        Me.Label1456.Size = New System.Drawing.Size(169, 13)
        Me.Label1456.TabIndex = 17
        Me.Label1456.Text = "(Overridden Actuator position in %)"
        '
        'Label1457
        '
        Me.Label1457.AutoSize = True
        Me.Label1457.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1457.Location = New System.Drawing.Point(275, 148)
        Me.Label1457.Name = "Label1457"
        Me.Label1457.Size = New System.Drawing.Size(227, 13)
        Me.Label1457.TabIndex = 16
        Me.Label1457.Text = "(1 if the actuator position is overridden, 0 if not)"
        '
        'Label1458
        '
        Me.Label1458.AutoSize = True
        Me.Label1458.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1458.Location = New System.Drawing.Point(275, 122)
        Me.Label1458.Name = "Label1458"
        Me.Label1458.Size = New System.Drawing.Size(189, 13)
        Me.Label1458.TabIndex = 15
        Me.Label1458.Text = "(Delay before triggering actuator alarm)"
        '
        'Label1459
        '
        Me.Label1459.AutoSize = True
        Me.Label1459.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1459.Location = New System.Drawing.Point(275, 92)
        Me.Label1459.Name = "Label1459"
        Me.Label1459.Size = New System.Drawing.Size(131, 26)
        Me.Label1459.TabIndex = 14
        Me.Label1459.Text = "(Amount the Actuator can " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "deviate from set position)"
        '
        'Label1460
        '
        Me.Label1460.AutoSize = True
        Me.Label1460.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1460.Location = New System.Drawing.Point(275, 70)
        Me.Label1460.Name = "Label1460"
        Me.Label1460.Size = New System.Drawing.Size(132, 13)
        Me.Label1460.TabIndex = 13
        Me.Label1460.Text = "(Highest Actuator Position)"
        '
        'Label1461
        '
        Me.Label1461.AutoSize = True
        Me.Label1461.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1461.Location = New System.Drawing.Point(275, 44)
        Me.Label1461.Name = "Label1461"
        Me.Label1461.Size = New System.Drawing.Size(130, 13)
        Me.Label1461.TabIndex = 12
        Me.Label1461.Text = "(Lowest Actuator Position)"
        '
        'Label1462
        '
        Me.Label1462.AutoSize = True
        Me.Label1462.Location = New System.Drawing.Point(30, 174)
        Me.Label1462.Name = "Label1462"
        Me.Label1462.Size = New System.Drawing.Size(133, 13)
        Me.Label1462.TabIndex = 11
        Me.Label1462.Text = "Actuator Override Position:"
        '
        'tbAVC6_actOvr_Position
        '
        Me.tbAVC6_actOvr_Position.Location = New System.Drawing.Point(169, 171)
        Me.tbAVC6_actOvr_Position.Name = "tbAVC6_actOvr_Position"
        Me.tbAVC6_actOvr_Position.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_actOvr_Position.TabIndex = 10
        Me.tbAVC6_actOvr_Position.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1463
        '
        Me.Label1463.AutoSize = True
        Me.Label1463.Location = New System.Drawing.Point(28, 148)
        Me.Label1463.Name = "Label1463"
        Me.Label1463.Size = New System.Drawing.Size(135, 13)
        Me.Label1463.TabIndex = 9
        Me.Label1463.Text = "Actuator Override Enabled:"
        '
        'tbAVC6_actOvr_Enabled
        '
        Me.tbAVC6_actOvr_Enabled.Location = New System.Drawing.Point(169, 145)
        Me.tbAVC6_actOvr_Enabled.Name = "tbAVC6_actOvr_Enabled"
        Me.tbAVC6_actOvr_Enabled.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_actOvr_Enabled.TabIndex = 8
        Me.tbAVC6_actOvr_Enabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1464
        '
        Me.Label1464.AutoSize = True
        Me.Label1464.Location = New System.Drawing.Point(48, 122)
        Me.Label1464.Name = "Label1464"
        Me.Label1464.Size = New System.Drawing.Size(115, 13)
        Me.Label1464.TabIndex = 7
        Me.Label1464.Text = "Actuator Fault InDelay:"
        '
        'tbAVC6_actLimit_ActuatorFaultInDelay
        '
        Me.tbAVC6_actLimit_ActuatorFaultInDelay.Location = New System.Drawing.Point(169, 119)
        Me.tbAVC6_actLimit_ActuatorFaultInDelay.Name = "tbAVC6_actLimit_ActuatorFaultInDelay"
        Me.tbAVC6_actLimit_ActuatorFaultInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_actLimit_ActuatorFaultInDelay.TabIndex = 6
        Me.tbAVC6_actLimit_ActuatorFaultInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1465
        '
        Me.Label1465.AutoSize = True
        Me.Label1465.Location = New System.Drawing.Point(28, 96)
        Me.Label1465.Name = "Label1465"
        Me.Label1465.Size = New System.Drawing.Size(135, 13)
        Me.Label1465.TabIndex = 5
        Me.Label1465.Text = "Actuator Deviation Fault %:"
        '
        'tbAVC6_actLimit_ActuatorDeviationFaultPercent
        '
        Me.tbAVC6_actLimit_ActuatorDeviationFaultPercent.Location = New System.Drawing.Point(169, 93)
        Me.tbAVC6_actLimit_ActuatorDeviationFaultPercent.Name = "tbAVC6_actLimit_ActuatorDeviationFaultPercent"
        Me.tbAVC6_actLimit_ActuatorDeviationFaultPercent.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_actLimit_ActuatorDeviationFaultPercent.TabIndex = 4
        Me.tbAVC6_actLimit_ActuatorDeviationFaultPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1466
        '
        Me.Label1466.AutoSize = True
        Me.Label1466.Location = New System.Drawing.Point(64, 70)
        Me.Label1466.Name = "Label1466"
        Me.Label1466.Size = New System.Drawing.Size(99, 13)
        Me.Label1466.TabIndex = 3
        Me.Label1466.Text = "Actuator Limit High:"
        '
        'tbAVC6_actLimit_hi
        '
        Me.tbAVC6_actLimit_hi.Location = New System.Drawing.Point(169, 67)
        Me.tbAVC6_actLimit_hi.Name = "tbAVC6_actLimit_hi"
        Me.tbAVC6_actLimit_hi.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_actLimit_hi.TabIndex = 2
        Me.tbAVC6_actLimit_hi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1467
        '
        Me.Label1467.AutoSize = True
        Me.Label1467.Location = New System.Drawing.Point(66, 44)
        Me.Label1467.Name = "Label1467"
        Me.Label1467.Size = New System.Drawing.Size(97, 13)
        Me.Label1467.TabIndex = 1
        Me.Label1467.Text = "Actuator Limit Low:"
        '
        'tbAVC6_actLimit_lo
        '
        Me.tbAVC6_actLimit_lo.Location = New System.Drawing.Point(169, 41)
        Me.tbAVC6_actLimit_lo.Name = "tbAVC6_actLimit_lo"
        Me.tbAVC6_actLimit_lo.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_actLimit_lo.TabIndex = 0
        Me.tbAVC6_actLimit_lo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tpAVC6_CFM
        '
        Me.tpAVC6_CFM.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_CFM.Controls.Add(Me.tcAVC6_CFM)
        Me.tpAVC6_CFM.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC6_CFM.Name = "tpAVC6_CFM"
        Me.tpAVC6_CFM.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_CFM.Size = New System.Drawing.Size(509, 613)
        Me.tpAVC6_CFM.TabIndex = 9
        Me.tpAVC6_CFM.Text = "Airflow Calibration"
        '
        'tcAVC6_CFM
        '
        Me.tcAVC6_CFM.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.tcAVC6_CFM.Controls.Add(Me.tpAVC6_CFMCh1)
        Me.tcAVC6_CFM.Controls.Add(Me.tpAVC6_CFMCh2)
        Me.tcAVC6_CFM.Location = New System.Drawing.Point(0, 0)
        Me.tcAVC6_CFM.Name = "tcAVC6_CFM"
        Me.tcAVC6_CFM.SelectedIndex = 0
        Me.tcAVC6_CFM.Size = New System.Drawing.Size(509, 633)
        Me.tcAVC6_CFM.TabIndex = 0
        '
        'tpAVC6_CFMCh1
        '
        Me.tpAVC6_CFMCh1.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_CFMCh1.Controls.Add(Me.Label1468)
        Me.tpAVC6_CFMCh1.Controls.Add(Me.tbAVC6_maxCfm1_2)
        Me.tpAVC6_CFMCh1.Controls.Add(Me.Label1469)
        Me.tpAVC6_CFMCh1.Controls.Add(Me.Label1470)
        Me.tpAVC6_CFMCh1.Controls.Add(Me.tbAVC6_CfmCal0Ch1_2HighCfm)
        Me.tpAVC6_CFMCh1.Controls.Add(Me.Label1471)
        Me.tpAVC6_CFMCh1.Controls.Add(Me.Label1472)
        Me.tpAVC6_CFMCh1.Controls.Add(Me.tbAVC6_CfmCal0Ch1_2HighHz)
        Me.tpAVC6_CFMCh1.Controls.Add(Me.Label1473)
        Me.tpAVC6_CFMCh1.Controls.Add(Me.Label1474)
        Me.tpAVC6_CFMCh1.Controls.Add(Me.tbAVC6_CfmCal0Ch1_2LowCfm)
        Me.tpAVC6_CFMCh1.Controls.Add(Me.Label1475)
        Me.tpAVC6_CFMCh1.Controls.Add(Me.Label1476)
        Me.tpAVC6_CFMCh1.Controls.Add(Me.tbAVC6_CfmCal0Ch1_2LowHz)
        Me.tpAVC6_CFMCh1.Controls.Add(Me.Label1477)
        Me.tpAVC6_CFMCh1.Controls.Add(Me.Label1478)
        Me.tpAVC6_CFMCh1.Controls.Add(Me.Label1479)
        Me.tpAVC6_CFMCh1.Controls.Add(Me.tbAVC6_adjCfm0)
        Me.tpAVC6_CFMCh1.Controls.Add(Me.Label1480)
        Me.tpAVC6_CFMCh1.Controls.Add(Me.Label1481)
        Me.tpAVC6_CFMCh1.Controls.Add(Me.tbAVC6_vlvId1)
        Me.tpAVC6_CFMCh1.Controls.Add(Me.Label1482)
        Me.tpAVC6_CFMCh1.Controls.Add(Me.Label1483)
        Me.tpAVC6_CFMCh1.Controls.Add(Me.tbAVC6_cfmBiasSetValue)
        Me.tpAVC6_CFMCh1.Controls.Add(Me.Label1484)
        Me.tpAVC6_CFMCh1.Controls.Add(Me.tbAVC6_CfmCal0)
        Me.tpAVC6_CFMCh1.Controls.Add(Me.Label1485)
        Me.tpAVC6_CFMCh1.Location = New System.Drawing.Point(4, 25)
        Me.tpAVC6_CFMCh1.Name = "tpAVC6_CFMCh1"
        Me.tpAVC6_CFMCh1.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_CFMCh1.Size = New System.Drawing.Size(501, 604)
        Me.tpAVC6_CFMCh1.TabIndex = 0
        Me.tpAVC6_CFMCh1.Text = "Airflow Calibration Channel 1"
        Me.tpAVC6_CFMCh1.ToolTipText = "Sensors 1 and 2"
        '
        'Label1468
        '
        Me.Label1468.AutoSize = True
        Me.Label1468.Location = New System.Drawing.Point(104, 227)
        Me.Label1468.Name = "Label1468"
        Me.Label1468.Size = New System.Drawing.Size(55, 13)
        Me.Label1468.TabIndex = 29
        Me.Label1468.Text = "Max CFM:"
        '
        'tbAVC6_maxCfm1_2
        '
        Me.tbAVC6_maxCfm1_2.Location = New System.Drawing.Point(165, 224)
        Me.tbAVC6_maxCfm1_2.Name = "tbAVC6_maxCfm1_2"
        Me.tbAVC6_maxCfm1_2.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_maxCfm1_2.TabIndex = 28
        Me.tbAVC6_maxCfm1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1469
        '
        Me.Label1469.AutoSize = True
        Me.Label1469.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1469.Location = New System.Drawing.Point(271, 227)
        Me.Label1469.Name = "Label1469"
        Me.Label1469.Size = New System.Drawing.Size(133, 13)
        Me.Label1469.TabIndex = 27
        Me.Label1469.Text = "(Channel 1 Maximum CFM)"
        '
        'Label1470
        '
        Me.Label1470.AutoSize = True
        Me.Label1470.Location = New System.Drawing.Point(102, 201)
        Me.Label1470.Name = "Label1470"
        Me.Label1470.Size = New System.Drawing.Size(57, 13)
        Me.Label1470.TabIndex = 26
        Me.Label1470.Text = "High CFM:"
        '
        'tbAVC6_CfmCal0Ch1_2HighCfm
        '
        Me.tbAVC6_CfmCal0Ch1_2HighCfm.Location = New System.Drawing.Point(165, 198)
        Me.tbAVC6_CfmCal0Ch1_2HighCfm.Name = "tbAVC6_CfmCal0Ch1_2HighCfm"
        Me.tbAVC6_CfmCal0Ch1_2HighCfm.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_CfmCal0Ch1_2HighCfm.TabIndex = 25
        Me.tbAVC6_CfmCal0Ch1_2HighCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1471
        '
        Me.Label1471.AutoSize = True
        Me.Label1471.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1471.Location = New System.Drawing.Point(271, 201)
        Me.Label1471.Name = "Label1471"
        Me.Label1471.Size = New System.Drawing.Size(109, 13)
        Me.Label1471.TabIndex = 24
        Me.Label1471.Text = "(Channel 1 high CFM)"
        '
        'Label1472
        '
        Me.Label1472.AutoSize = True
        Me.Label1472.Location = New System.Drawing.Point(111, 175)
        Me.Label1472.Name = "Label1472"
        Me.Label1472.Size = New System.Drawing.Size(48, 13)
        Me.Label1472.TabIndex = 23
        Me.Label1472.Text = "High Hz:"
        '
        'tbAVC6_CfmCal0Ch1_2HighHz
        '
        Me.tbAVC6_CfmCal0Ch1_2HighHz.Location = New System.Drawing.Point(165, 172)
        Me.tbAVC6_CfmCal0Ch1_2HighHz.Name = "tbAVC6_CfmCal0Ch1_2HighHz"
        Me.tbAVC6_CfmCal0Ch1_2HighHz.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_CfmCal0Ch1_2HighHz.TabIndex = 22
        Me.tbAVC6_CfmCal0Ch1_2HighHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1473
        '
        Me.Label1473.AutoSize = True
        Me.Label1473.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1473.Location = New System.Drawing.Point(271, 175)
        Me.Label1473.Name = "Label1473"
        Me.Label1473.Size = New System.Drawing.Size(100, 13)
        Me.Label1473.TabIndex = 21
        Me.Label1473.Text = "(Channel 1 high Hz)"
        '
        'Label1474
        '
        Me.Label1474.AutoSize = True
        Me.Label1474.Location = New System.Drawing.Point(104, 149)
        Me.Label1474.Name = "Label1474"
        Me.Label1474.Size = New System.Drawing.Size(55, 13)
        Me.Label1474.TabIndex = 20
        Me.Label1474.Text = "Low CFM:"
        '
        'tbAVC6_CfmCal0Ch1_2LowCfm
        '
        Me.tbAVC6_CfmCal0Ch1_2LowCfm.Location = New System.Drawing.Point(165, 146)
        Me.tbAVC6_CfmCal0Ch1_2LowCfm.Name = "tbAVC6_CfmCal0Ch1_2LowCfm"
        Me.tbAVC6_CfmCal0Ch1_2LowCfm.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_CfmCal0Ch1_2LowCfm.TabIndex = 19
        Me.tbAVC6_CfmCal0Ch1_2LowCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1475
        '
        Me.Label1475.AutoSize = True
        Me.Label1475.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1475.Location = New System.Drawing.Point(273, 149)
        Me.Label1475.Name = "Label1475"
        Me.Label1475.Size = New System.Drawing.Size(105, 13)
        Me.Label1475.TabIndex = 18
        Me.Label1475.Text = "(Channel 1 low CFM)"
        '
        'Label1476
        '
        Me.Label1476.AutoSize = True
        Me.Label1476.Location = New System.Drawing.Point(113, 123)
        Me.Label1476.Name = "Label1476"
        Me.Label1476.Size = New System.Drawing.Size(46, 13)
        Me.Label1476.TabIndex = 17
        Me.Label1476.Text = "Low Hz:"
        '
        'tbAVC6_CfmCal0Ch1_2LowHz
        '
        Me.tbAVC6_CfmCal0Ch1_2LowHz.Location = New System.Drawing.Point(165, 120)
        Me.tbAVC6_CfmCal0Ch1_2LowHz.Name = "tbAVC6_CfmCal0Ch1_2LowHz"
        Me.tbAVC6_CfmCal0Ch1_2LowHz.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_CfmCal0Ch1_2LowHz.TabIndex = 16
        Me.tbAVC6_CfmCal0Ch1_2LowHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1477
        '
        Me.Label1477.AutoSize = True
        Me.Label1477.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1477.Location = New System.Drawing.Point(271, 123)
        Me.Label1477.Name = "Label1477"
        Me.Label1477.Size = New System.Drawing.Size(96, 13)
        Me.Label1477.TabIndex = 15
        Me.Label1477.Text = "(Channel 1 low Hz)"
        '
        'Label1478
        '
        Me.Label1478.AutoSize = True
        Me.Label1478.Location = New System.Drawing.Point(106, 97)
        Me.Label1478.Name = "Label1478"
        Me.Label1478.Size = New System.Drawing.Size(53, 13)
        Me.Label1478.TabIndex = 14
        Me.Label1478.Text = "CFMCal0:"
        '
        'Label1479
        '
        Me.Label1479.AutoSize = True
        Me.Label1479.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1479.Location = New System.Drawing.Point(271, 19)
        Me.Label1479.Name = "Label1479"
        Me.Label1479.Size = New System.Drawing.Size(63, 13)
        Me.Label1479.TabIndex = 2
        Me.Label1479.Text = "(Valve 1 ID)"
        '
        'tbAVC6_adjCfm0
        '
        Me.tbAVC6_adjCfm0.Location = New System.Drawing.Point(165, 42)
        Me.tbAVC6_adjCfm0.Name = "tbAVC6_adjCfm0"
        Me.tbAVC6_adjCfm0.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_adjCfm0.TabIndex = 10
        Me.tbAVC6_adjCfm0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1480
        '
        Me.Label1480.AutoSize = True
        Me.Label1480.Location = New System.Drawing.Point(108, 19)
        Me.Label1480.Name = "Label1480"
        Me.Label1480.Size = New System.Drawing.Size(51, 13)
        Me.Label1480.TabIndex = 1
        Me.Label1480.Text = "Valve ID:"
        '
        'Label1481
        '
        Me.Label1481.AutoSize = True
        Me.Label1481.Location = New System.Drawing.Point(72, 45)
        Me.Label1481.Name = "Label1481"
        Me.Label1481.Size = New System.Drawing.Size(87, 13)
        Me.Label1481.TabIndex = 0
        Me.Label1481.Text = "CFM Adjustment:"
        '
        'tbAVC6_vlvId1
        '
        Me.tbAVC6_vlvId1.Location = New System.Drawing.Point(165, 16)
        Me.tbAVC6_vlvId1.Name = "tbAVC6_vlvId1"
        Me.tbAVC6_vlvId1.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vlvId1.TabIndex = 0
        Me.tbAVC6_vlvId1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1482
        '
        Me.Label1482.AutoSize = True
        Me.Label1482.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1482.Location = New System.Drawing.Point(32, 71)
        Me.Label1482.Name = "Label1482"
        Me.Label1482.Size = New System.Drawing.Size(127, 13)
        Me.Label1482.TabIndex = 2
        Me.Label1482.Text = "CFM Bias Setpoint Value:"
        '
        'Label1483
        '
        Me.Label1483.AutoSize = True
        Me.Label1483.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1483.Location = New System.Drawing.Point(271, 45)
        Me.Label1483.Name = "Label1483"
        Me.Label1483.Size = New System.Drawing.Size(119, 13)
        Me.Label1483.TabIndex = 5
        Me.Label1483.Text = "(CFM Adjustment value)"
        '
        'tbAVC6_cfmBiasSetValue
        '
        Me.tbAVC6_cfmBiasSetValue.Location = New System.Drawing.Point(165, 68)
        Me.tbAVC6_cfmBiasSetValue.Name = "tbAVC6_cfmBiasSetValue"
        Me.tbAVC6_cfmBiasSetValue.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_cfmBiasSetValue.TabIndex = 12
        Me.tbAVC6_cfmBiasSetValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1484
        '
        Me.Label1484.AutoSize = True
        Me.Label1484.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1484.Location = New System.Drawing.Point(271, 71)
        Me.Label1484.Name = "Label1484"
        Me.Label1484.Size = New System.Drawing.Size(130, 13)
        Me.Label1484.TabIndex = 7
        Me.Label1484.Text = "(CFM Bias Setpoint Value)"
        '
        'tbAVC6_CfmCal0
        '
        Me.tbAVC6_CfmCal0.Location = New System.Drawing.Point(165, 94)
        Me.tbAVC6_CfmCal0.Name = "tbAVC6_CfmCal0"
        Me.tbAVC6_CfmCal0.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_CfmCal0.TabIndex = 13
        Me.tbAVC6_CfmCal0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1485
        '
        Me.Label1485.AutoSize = True
        Me.Label1485.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1485.Location = New System.Drawing.Point(271, 97)
        Me.Label1485.Name = "Label1485"
        Me.Label1485.Size = New System.Drawing.Size(96, 13)
        Me.Label1485.TabIndex = 8
        Me.Label1485.Text = "(CFM Calibration 0)"
        '
        'tpAVC6_CFMCh2
        '
        Me.tpAVC6_CFMCh2.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_CFMCh2.Controls.Add(Me.Label1486)
        Me.tpAVC6_CFMCh2.Controls.Add(Me.Label1487)
        Me.tpAVC6_CFMCh2.Controls.Add(Me.Label1488)
        Me.tpAVC6_CFMCh2.Controls.Add(Me.Label1489)
        Me.tpAVC6_CFMCh2.Controls.Add(Me.Label1490)
        Me.tpAVC6_CFMCh2.Controls.Add(Me.Label1491)
        Me.tpAVC6_CFMCh2.Controls.Add(Me.Label1492)
        Me.tpAVC6_CFMCh2.Controls.Add(Me.Label1494)
        Me.tpAVC6_CFMCh2.Controls.Add(Me.Label1495)
        Me.tpAVC6_CFMCh2.Controls.Add(Me.tbAVC6_maxCfm3_4)
        Me.tpAVC6_CFMCh2.Controls.Add(Me.Label1496)
        Me.tpAVC6_CFMCh2.Controls.Add(Me.tbAVC6_CfmCal1Ch3_4HighCfm)
        Me.tpAVC6_CFMCh2.Controls.Add(Me.Label1497)
        Me.tpAVC6_CFMCh2.Controls.Add(Me.tbAVC6_CfmCal1Ch3_4HighHz)
        Me.tpAVC6_CFMCh2.Controls.Add(Me.Label1498)
        Me.tpAVC6_CFMCh2.Controls.Add(Me.tbAVC6_CfmCal1Ch3_4LowCfm)
        Me.tpAVC6_CFMCh2.Controls.Add(Me.Label1499)
        Me.tpAVC6_CFMCh2.Controls.Add(Me.tbAVC6_CfmCal1Ch3_4LowHz)
        Me.tpAVC6_CFMCh2.Controls.Add(Me.Label1500)
        Me.tpAVC6_CFMCh2.Controls.Add(Me.tbAVC6_adjCfm1)
        Me.tpAVC6_CFMCh2.Controls.Add(Me.Label1501)
        Me.tpAVC6_CFMCh2.Controls.Add(Me.Label1502)
        Me.tpAVC6_CFMCh2.Controls.Add(Me.tbAVC6_vlvId2)
        Me.tpAVC6_CFMCh2.Controls.Add(Me.tbAVC6_CfmCal1)
        Me.tpAVC6_CFMCh2.Location = New System.Drawing.Point(4, 25)
        Me.tpAVC6_CFMCh2.Name = "tpAVC6_CFMCh2"
        Me.tpAVC6_CFMCh2.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_CFMCh2.Size = New System.Drawing.Size(501, 604)
        Me.tpAVC6_CFMCh2.TabIndex = 1
        Me.tpAVC6_CFMCh2.Text = "Airflow Calibration Channel 2"
        Me.tpAVC6_CFMCh2.ToolTipText = "Sensors 3 and 4"
        '
        'Label1486
        '
        Me.Label1486.AutoSize = True
        Me.Label1486.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1486.Location = New System.Drawing.Point(271, 201)
        Me.Label1486.Name = "Label1486"
        Me.Label1486.Size = New System.Drawing.Size(133, 13)
        Me.Label1486.TabIndex = 62
        Me.Label1486.Text = "(Channel 2 Maximum CFM)"
        '
        'Label1487
        '
        Me.Label1487.AutoSize = True
        Me.Label1487.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1487.Location = New System.Drawing.Point(271, 175)
        Me.Label1487.Name = "Label1487"
        Me.Label1487.Size = New System.Drawing.Size(109, 13)
        Me.Label1487.TabIndex = 61
        Me.Label1487.Text = "(Channel 2 high CFM)"
        '
        'Label1488
        '
        Me.Label1488.AutoSize = True
        Me.Label1488.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1488.Location = New System.Drawing.Point(271, 149)
        Me.Label1488.Name = "Label1488"
        Me.Label1488.Size = New System.Drawing.Size(100, 13)
        Me.Label1488.TabIndex = 60
        Me.Label1488.Text = "(Channel 2 high Hz)"
        '
        'Label1489
        '
        Me.Label1489.AutoSize = True
        Me.Label1489.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1489.Location = New System.Drawing.Point(273, 123)
        Me.Label1489.Name = "Label1489"
        Me.Label1489.Size = New System.Drawing.Size(105, 13)
        Me.Label1489.TabIndex = 59
        Me.Label1489.Text = "(Channel 2 low CFM)"
        '
        'Label1490
        '
        Me.Label1490.AutoSize = True
        Me.Label1490.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1490.Location = New System.Drawing.Point(271, 97)
        Me.Label1490.Name = "Label1490"
        Me.Label1490.Size = New System.Drawing.Size(96, 13)
        Me.Label1490.TabIndex = 58
        Me.Label1490.Text = "(Channel 2 low Hz)"
        '
        'Label1491
        '
        Me.Label1491.AutoSize = True
        Me.Label1491.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1491.Location = New System.Drawing.Point(271, 19)
        Me.Label1491.Name = "Label1491"
        Me.Label1491.Size = New System.Drawing.Size(63, 13)
        Me.Label1491.TabIndex = 54
        Me.Label1491.Text = "(Valve 2 ID)"
        '
        'Label1492
        '
        Me.Label1492.AutoSize = True
        Me.Label1492.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1492.Location = New System.Drawing.Point(271, 45)
        Me.Label1492.Name = "Label1492"
        Me.Label1492.Size = New System.Drawing.Size(119, 13)
        Me.Label1492.TabIndex = 55
        Me.Label1492.Text = "(CFM Adjustment value)"
        '
        'Label1494
        '
        Me.Label1494.AutoSize = True
        Me.Label1494.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1494.Location = New System.Drawing.Point(271, 71)
        Me.Label1494.Name = "Label1494"
        Me.Label1494.Size = New System.Drawing.Size(96, 13)
        Me.Label1494.TabIndex = 57
        Me.Label1494.Text = "(CFM Calibration 1)"
        '
        'Label1495
        '
        Me.Label1495.AutoSize = True
        Me.Label1495.Location = New System.Drawing.Point(104, 201)
        Me.Label1495.Name = "Label1495"
        Me.Label1495.Size = New System.Drawing.Size(55, 13)
        Me.Label1495.TabIndex = 53
        Me.Label1495.Text = "Max CFM:"
        '
        'tbAVC6_maxCfm3_4
        '
        Me.tbAVC6_maxCfm3_4.Location = New System.Drawing.Point(165, 198)
        Me.tbAVC6_maxCfm3_4.Name = "tbAVC6_maxCfm3_4"
        Me.tbAVC6_maxCfm3_4.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_maxCfm3_4.TabIndex = 52
        Me.tbAVC6_maxCfm3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1496
        '
        Me.Label1496.AutoSize = True
        Me.Label1496.Location = New System.Drawing.Point(102, 175)
        Me.Label1496.Name = "Label1496"
        Me.Label1496.Size = New System.Drawing.Size(57, 13)
        Me.Label1496.TabIndex = 50
        Me.Label1496.Text = "High CFM:"
        '
        'tbAVC6_CfmCal1Ch3_4HighCfm
        '
        Me.tbAVC6_CfmCal1Ch3_4HighCfm.Location = New System.Drawing.Point(165, 172)
        Me.tbAVC6_CfmCal1Ch3_4HighCfm.Name = "tbAVC6_CfmCal1Ch3_4HighCfm"
        Me.tbAVC6_CfmCal1Ch3_4HighCfm.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_CfmCal1Ch3_4HighCfm.TabIndex = 49
        Me.tbAVC6_CfmCal1Ch3_4HighCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1497
        '
        Me.Label1497.AutoSize = True
        Me.Label1497.Location = New System.Drawing.Point(111, 149)
        Me.Label1497.Name = "Label1497"
        Me.Label1497.Size = New System.Drawing.Size(48, 13)
        Me.Label1497.TabIndex = 47
        Me.Label1497.Text = "High Hz:"
        '
        'tbAVC6_CfmCal1Ch3_4HighHz
        '
        Me.tbAVC6_CfmCal1Ch3_4HighHz.Location = New System.Drawing.Point(165, 146)
        Me.tbAVC6_CfmCal1Ch3_4HighHz.Name = "tbAVC6_CfmCal1Ch3_4HighHz"
        Me.tbAVC6_CfmCal1Ch3_4HighHz.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_CfmCal1Ch3_4HighHz.TabIndex = 46
        Me.tbAVC6_CfmCal1Ch3_4HighHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1498
        '
        Me.Label1498.AutoSize = True
        Me.Label1498.Location = New System.Drawing.Point(104, 123)
        Me.Label1498.Name = "Label1498"
        Me.Label1498.Size = New System.Drawing.Size(55, 13)
        Me.Label1498.TabIndex = 44
        Me.Label1498.Text = "Low CFM:"
        '
        'tbAVC6_CfmCal1Ch3_4LowCfm
        '
        Me.tbAVC6_CfmCal1Ch3_4LowCfm.Location = New System.Drawing.Point(165, 120)
        Me.tbAVC6_CfmCal1Ch3_4LowCfm.Name = "tbAVC6_CfmCal1Ch3_4LowCfm"
        Me.tbAVC6_CfmCal1Ch3_4LowCfm.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_CfmCal1Ch3_4LowCfm.TabIndex = 43
        Me.tbAVC6_CfmCal1Ch3_4LowCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1499
        '
        Me.Label1499.AutoSize = True
        Me.Label1499.Location = New System.Drawing.Point(113, 97)
        Me.Label1499.Name = "Label1499"
        Me.Label1499.Size = New System.Drawing.Size(46, 13)
        Me.Label1499.TabIndex = 41
        Me.Label1499.Text = "Low Hz:"
        '
        'tbAVC6_CfmCal1Ch3_4LowHz
        '
        Me.tbAVC6_CfmCal1Ch3_4LowHz.Location = New System.Drawing.Point(165, 94)
        Me.tbAVC6_CfmCal1Ch3_4LowHz.Name = "tbAVC6_CfmCal1Ch3_4LowHz"
        Me.tbAVC6_CfmCal1Ch3_4LowHz.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_CfmCal1Ch3_4LowHz.TabIndex = 40
        Me.tbAVC6_CfmCal1Ch3_4LowHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1500
        '
        Me.Label1500.AutoSize = True
        Me.Label1500.Location = New System.Drawing.Point(106, 71)
        Me.Label1500.Name = "Label1500"
        Me.Label1500.Size = New System.Drawing.Size(53, 13)
        Me.Label1500.TabIndex = 38
        Me.Label1500.Text = "CFMCal1:"
        '
        'tbAVC6_adjCfm1
        '
        Me.tbAVC6_adjCfm1.Location = New System.Drawing.Point(165, 42)
        Me.tbAVC6_adjCfm1.Name = "tbAVC6_adjCfm1"
        Me.tbAVC6_adjCfm1.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_adjCfm1.TabIndex = 35
        Me.tbAVC6_adjCfm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1501
        '
        Me.Label1501.AutoSize = True
        Me.Label1501.Location = New System.Drawing.Point(108, 19)
        Me.Label1501.Name = "Label1501"
        Me.Label1501.Size = New System.Drawing.Size(51, 13)
        Me.Label1501.TabIndex = 29
        Me.Label1501.Text = "Valve ID:"
        '
        'Label1502
        '
        Me.Label1502.AutoSize = True
        Me.Label1502.Location = New System.Drawing.Point(72, 45)
        Me.Label1502.Name = "Label1502"
        Me.Label1502.Size = New System.Drawing.Size(87, 13)
        Me.Label1502.TabIndex = 28
        Me.Label1502.Text = "CFM Adjustment:"
        '
        'tbAVC6_vlvId2
        '
        Me.tbAVC6_vlvId2.Location = New System.Drawing.Point(165, 16)
        Me.tbAVC6_vlvId2.Name = "tbAVC6_vlvId2"
        Me.tbAVC6_vlvId2.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vlvId2.TabIndex = 27
        Me.tbAVC6_vlvId2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_CfmCal1
        '
        Me.tbAVC6_CfmCal1.Location = New System.Drawing.Point(165, 68)
        Me.tbAVC6_CfmCal1.Name = "tbAVC6_CfmCal1"
        Me.tbAVC6_CfmCal1.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_CfmCal1.TabIndex = 37
        Me.tbAVC6_CfmCal1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tpAVC6_DisplayUnits
        '
        Me.tpAVC6_DisplayUnits.AutoScroll = True
        Me.tpAVC6_DisplayUnits.AutoScrollMargin = New System.Drawing.Size(0, 20)
        Me.tpAVC6_DisplayUnits.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_DisplayUnits.Controls.Add(Me.Label1578)
        Me.tpAVC6_DisplayUnits.Controls.Add(Me.tbAVC6_FhDisplayMode)
        Me.tpAVC6_DisplayUnits.Controls.Add(Me.Label1579)
        Me.tpAVC6_DisplayUnits.Controls.Add(Me.Label1507)
        Me.tpAVC6_DisplayUnits.Controls.Add(Me.Label1508)
        Me.tpAVC6_DisplayUnits.Controls.Add(Me.tbAVC6_DisplayVelUnits)
        Me.tpAVC6_DisplayUnits.Controls.Add(Me.tbAVC6_DisplayVolUnits)
        Me.tpAVC6_DisplayUnits.Controls.Add(Me.Label1532)
        Me.tpAVC6_DisplayUnits.Controls.Add(Me.Label1533)
        Me.tpAVC6_DisplayUnits.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC6_DisplayUnits.Name = "tpAVC6_DisplayUnits"
        Me.tpAVC6_DisplayUnits.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_DisplayUnits.Size = New System.Drawing.Size(509, 613)
        Me.tpAVC6_DisplayUnits.TabIndex = 10
        Me.tpAVC6_DisplayUnits.Text = "Display Units"
        Me.tpAVC6_DisplayUnits.ToolTipText = "Flow Relevant Settings"
        '
        'Label1578
        '
        Me.Label1578.AutoSize = True
        Me.Label1578.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1578.Location = New System.Drawing.Point(268, 74)
        Me.Label1578.Name = "Label1578"
        Me.Label1578.Size = New System.Drawing.Size(168, 13)
        Me.Label1578.TabIndex = 90
        Me.Label1578.Text = "(Display Mode for the Fume Hood)"
        '
        'tbAVC6_FhDisplayMode
        '
        Me.tbAVC6_FhDisplayMode.BackColor = System.Drawing.Color.Gold
        Me.tbAVC6_FhDisplayMode.Location = New System.Drawing.Point(162, 71)
        Me.tbAVC6_FhDisplayMode.Name = "tbAVC6_FhDisplayMode"
        Me.tbAVC6_FhDisplayMode.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_FhDisplayMode.TabIndex = 89
        Me.tbAVC6_FhDisplayMode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1579
        '
        Me.Label1579.AutoSize = True
        Me.Label1579.Location = New System.Drawing.Point(24, 74)
        Me.Label1579.Name = "Label1579"
        Me.Label1579.Size = New System.Drawing.Size(132, 13)
        Me.Label1579.TabIndex = 88
        Me.Label1579.Text = "Fume Hood Display Mode:"
        '
        'Label1507
        '
        Me.Label1507.AutoSize = True
        Me.Label1507.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1507.Location = New System.Drawing.Point(268, 48)
        Me.Label1507.Name = "Label1507"
        Me.Label1507.Size = New System.Drawing.Size(170, 13)

    End Sub

End Class
