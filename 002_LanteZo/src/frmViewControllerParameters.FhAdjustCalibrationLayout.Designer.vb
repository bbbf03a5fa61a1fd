Partial Class frmViewControllerParameters
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.tcControllerFHParameters.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcControllerFHParameters.Location = New System.Drawing.Point(12, 27)
        Me.tcControllerFHParameters.Name = "tcControllerFHParameters"
        Me.tcControllerFHParameters.SelectedIndex = 0
        Me.tcControllerFHParameters.Size = New System.Drawing.Size(712, 657)
        Me.tcControllerFHParameters.TabIndex = 17
        '
        'TabFHAdjustment
        '
        Me.TabFHAdjustment.BackColor = System.Drawing.Color.White
        Me.TabFHAdjustment.Controls.Add(Me.lblMaxCfm3_4FH)
        Me.TabFHAdjustment.Controls.Add(Me.Label108)
        Me.TabFHAdjustment.Controls.Add(Me.Label109)
        Me.TabFHAdjustment.Controls.Add(Me.Label110)
        Me.TabFHAdjustment.Controls.Add(Me.lblAdjVol0FH)
        Me.TabFHAdjustment.Controls.Add(Me.Panel15)
        Me.TabFHAdjustment.Controls.Add(Me.Label112)
        Me.TabFHAdjustment.Controls.Add(Me.Label113)
        Me.TabFHAdjustment.Controls.Add(Me.lblMaxCfm1_2FH)
        Me.TabFHAdjustment.Controls.Add(Me.lblAdjVol1FH)
        Me.TabFHAdjustment.Location = New System.Drawing.Point(4, 28)
        Me.TabFHAdjustment.Name = "TabFHAdjustment"
        Me.TabFHAdjustment.Padding = New System.Windows.Forms.Padding(3)
        Me.TabFHAdjustment.Size = New System.Drawing.Size(704, 625)
        Me.TabFHAdjustment.TabIndex = 0
        Me.TabFHAdjustment.Text = "Adjustment"
        '
        'lblMaxCfm3_4FH
        '
        Me.lblMaxCfm3_4FH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMaxCfm3_4FH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxCfm3_4FH.Location = New System.Drawing.Point(374, 314)
        Me.lblMaxCfm3_4FH.Name = "lblMaxCfm3_4FH"
        Me.lblMaxCfm3_4FH.Size = New System.Drawing.Size(70, 25)
        Me.lblMaxCfm3_4FH.TabIndex = 258
        Me.lblMaxCfm3_4FH.Text = "maxCfm"
        Me.lblMaxCfm3_4FH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label108
        '
        Me.Label108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(374, 268)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(70, 22)
        Me.Label108.TabIndex = 257
        Me.Label108.Text = "3 - 4"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label109
        '
        Me.Label109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(303, 268)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(70, 22)
        Me.Label109.TabIndex = 256
        Me.Label109.Text = "1 - 2"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label110
        '
        Me.Label110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label110.Location = New System.Drawing.Point(303, 245)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(141, 23)
        Me.Label110.TabIndex = 255
        Me.Label110.Text = "Valve Sensor Pair"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAdjVol0FH
        '
        Me.lblAdjVol0FH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAdjVol0FH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdjVol0FH.Location = New System.Drawing.Point(303, 290)
        Me.lblAdjVol0FH.Name = "lblAdjVol0FH"
        Me.lblAdjVol0FH.Size = New System.Drawing.Size(70, 24)
        Me.lblAdjVol0FH.TabIndex = 254
        Me.lblAdjVol0FH.Text = "adjVol0"
        Me.lblAdjVol0FH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel15
        '
        Me.Panel15.BackgroundImage = My.Resources.Resources.Valdarel_color_Logo_BG
        Me.Panel15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel15.Location = New System.Drawing.Point(3, 3)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(172, 82)
        Me.Panel15.TabIndex = 253
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(199, 294)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(102, 16)
        Me.Label112.TabIndex = 169
        Me.Label112.Text = "Balancer Offset:"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(219, 319)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(82, 16)
        Me.Label113.TabIndex = 162
        Me.Label113.Text = "Max Volume"
        '
        'lblMaxCfm1_2FH
        '
        Me.lblMaxCfm1_2FH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMaxCfm1_2FH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxCfm1_2FH.Location = New System.Drawing.Point(303, 314)
        Me.lblMaxCfm1_2FH.Name = "lblMaxCfm1_2FH"
        Me.lblMaxCfm1_2FH.Size = New System.Drawing.Size(70, 25)
        Me.lblMaxCfm1_2FH.TabIndex = 156
        Me.lblMaxCfm1_2FH.Text = "maxCfm"
        Me.lblMaxCfm1_2FH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAdjVol1FH
        '
        Me.lblAdjVol1FH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAdjVol1FH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdjVol1FH.Location = New System.Drawing.Point(374, 290)
        Me.lblAdjVol1FH.Name = "lblAdjVol1FH"
        Me.lblAdjVol1FH.Size = New System.Drawing.Size(70, 24)
        Me.lblAdjVol1FH.TabIndex = 148
        Me.lblAdjVol1FH.Text = "adjVol1"
        Me.lblAdjVol1FH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabFHCalibration
        '
        Me.TabFHCalibration.BackColor = System.Drawing.Color.White
        Me.TabFHCalibration.Controls.Add(Me.Panel21)
        Me.TabFHCalibration.Controls.Add(Me.Panel16)
        Me.TabFHCalibration.Controls.Add(Me.Label116)
        Me.TabFHCalibration.Controls.Add(Me.Label122)
        Me.TabFHCalibration.Controls.Add(Me.Label125)
        Me.TabFHCalibration.Controls.Add(Me.Label129)
        Me.TabFHCalibration.Controls.Add(Me.Label131)
        Me.TabFHCalibration.Controls.Add(Me.Label135)
        Me.TabFHCalibration.Controls.Add(Me.Label137)
        Me.TabFHCalibration.Controls.Add(Me.Label142)
        Me.TabFHCalibration.Controls.Add(Me.Label144)
        Me.TabFHCalibration.Controls.Add(Me.Label147)
        Me.TabFHCalibration.Controls.Add(Me.Label148)
        Me.TabFHCalibration.Controls.Add(Me.Label149)
        Me.TabFHCalibration.Controls.Add(Me.lblFpmCalLoHzFH)
        Me.TabFHCalibration.Controls.Add(Me.Label151)
        Me.TabFHCalibration.Controls.Add(Me.lblFpmCalHighFpmFH)
        Me.TabFHCalibration.Controls.Add(Me.lblFpmCalHighHzFH)
        Me.TabFHCalibration.Controls.Add(Me.lblFpmCalLoFpmFH)
        Me.TabFHCalibration.Controls.Add(Me.lblSensorOff4FH)
        Me.TabFHCalibration.Controls.Add(Me.lblSensorOff3FH)
        Me.TabFHCalibration.Controls.Add(Me.lblSensorOff2FH)
        Me.TabFHCalibration.Controls.Add(Me.lblSensorOff1FH)
        Me.TabFHCalibration.Controls.Add(Me.Label159)
        Me.TabFHCalibration.Controls.Add(Me.Label160)
        Me.TabFHCalibration.Controls.Add(Me.lblSensorOn4FH)
        Me.TabFHCalibration.Controls.Add(Me.lblSensorOn3FH)
        Me.TabFHCalibration.Controls.Add(Me.lblSensorOn2FH)
        Me.TabFHCalibration.Controls.Add(Me.lblSensorOn1FH)
        Me.TabFHCalibration.Location = New System.Drawing.Point(4, 28)
        Me.TabFHCalibration.Name = "TabFHCalibration"
        Me.TabFHCalibration.Padding = New System.Windows.Forms.Padding(3)
        Me.TabFHCalibration.Size = New System.Drawing.Size(704, 625)
        Me.TabFHCalibration.TabIndex = 1
        Me.TabFHCalibration.Text = "Calibration"
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.Label382)
        Me.Panel21.Controls.Add(Me.Label383)
        Me.Panel21.Controls.Add(Me.Label384)
        Me.Panel21.Controls.Add(Me.Label385)
        Me.Panel21.Controls.Add(Me.Label386)
        Me.Panel21.Controls.Add(Me.Label387)
        Me.Panel21.Controls.Add(Me.Label388)
        Me.Panel21.Controls.Add(Me.Label389)
        Me.Panel21.Controls.Add(Me.lblSetpointOffset)
        Me.Panel21.Controls.Add(Me.lblDeadband)
        Me.Panel21.Controls.Add(Me.lblCloseValveSetpoint)
        Me.Panel21.Controls.Add(Me.lblPidP)
        Me.Panel21.Controls.Add(Me.lblPidI)
        Me.Panel21.Controls.Add(Me.lvlValveLowerLimit)
        Me.Panel21.Controls.Add(Me.lblValveUpperLimit)
        Me.Panel21.Location = New System.Drawing.Point(171, 249)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(240, 178)
        Me.Panel21.TabIndex = 258
        '
        'Label382
        '
        Me.Label382.AutoSize = True
        Me.Label382.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label382.Location = New System.Drawing.Point(140, 112)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(17, 13)
        Me.Label382.TabIndex = 158
        Me.Label382.Text = "P:"
        '
        'Label383
        '
        Me.Label383.AutoSize = True
        Me.Label383.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label383.Location = New System.Drawing.Point(144, 132)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(13, 13)
        Me.Label383.TabIndex = 157
        Me.Label383.Text = "I:"
        '
        'Label384
        '
        Me.Label384.AutoSize = True
        Me.Label384.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label384.Location = New System.Drawing.Point(20, 73)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(136, 13)
        Me.Label384.TabIndex = 156
        Me.Label384.Text = "% Control Output Max Limit:"
        '
        'Label385
        '
        Me.Label385.AutoSize = True
        Me.Label385.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label385.Location = New System.Drawing.Point(84, 150)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(73, 13)
        Me.Label385.TabIndex = 155
        Me.Label385.Text = "Close @ SP <"
        '
        'Label386
        '
        Me.Label386.AutoSize = True
        Me.Label386.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label386.Location = New System.Drawing.Point(24, 93)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(133, 13)
        Me.Label386.TabIndex = 154
        Me.Label386.Text = "% Control Output Min Limit:"
        '
        'Label387
        '
        Me.Label387.AutoSize = True
        Me.Label387.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label387.Location = New System.Drawing.Point(88, 55)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(71, 13)
        Me.Label387.TabIndex = 153
        Me.Label387.Text = "% Deadband:"
        '
        'Label388
        '
        Me.Label388.AutoSize = True
        Me.Label388.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label388.Location = New System.Drawing.Point(76, 35)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(80, 13)
        Me.Label388.TabIndex = 152
        Me.Label388.Text = "Setpoint Offset:"
        '
        'Label389
        '
        Me.Label389.AutoSize = True
        Me.Label389.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label389.Location = New System.Drawing.Point(4, 0)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(222, 17)
        Me.Label389.TabIndex = 132
        Me.Label389.Text = "Controller Tuning Parameters"
        '
        'lblSetpointOffset
        '
        Me.lblSetpointOffset.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSetpointOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetpointOffset.ForeColor = System.Drawing.Color.Blue
        Me.lblSetpointOffset.Location = New System.Drawing.Point(160, 32)
        Me.lblSetpointOffset.Name = "lblSetpointOffset"
        Me.lblSetpointOffset.Size = New System.Drawing.Size(40, 20)
        Me.lblSetpointOffset.TabIndex = 36
        Me.lblSetpointOffset.Text = "x"
        Me.lblSetpointOffset.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDeadband
        '
        Me.lblDeadband.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDeadband.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeadband.ForeColor = System.Drawing.Color.Blue
        Me.lblDeadband.Location = New System.Drawing.Point(160, 51)
        Me.lblDeadband.Name = "lblDeadband"
        Me.lblDeadband.Size = New System.Drawing.Size(40, 20)
        Me.lblDeadband.TabIndex = 37
        Me.lblDeadband.Text = "x"
        Me.lblDeadband.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCloseValveSetpoint
        '
        Me.lblCloseValveSetpoint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCloseValveSetpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCloseValveSetpoint.ForeColor = System.Drawing.Color.Blue
        Me.lblCloseValveSetpoint.Location = New System.Drawing.Point(160, 146)
        Me.lblCloseValveSetpoint.Name = "lblCloseValveSetpoint"
        Me.lblCloseValveSetpoint.Size = New System.Drawing.Size(40, 20)
        Me.lblCloseValveSetpoint.TabIndex = 38
        Me.lblCloseValveSetpoint.Text = "x"
        Me.lblCloseValveSetpoint.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPidP
        '
        Me.lblPidP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPidP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPidP.ForeColor = System.Drawing.Color.Blue
        Me.lblPidP.Location = New System.Drawing.Point(160, 108)
        Me.lblPidP.Name = "lblPidP"
        Me.lblPidP.Size = New System.Drawing.Size(40, 20)
        Me.lblPidP.TabIndex = 42
        Me.lblPidP.Text = "x"
        Me.lblPidP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPidI
        '
        Me.lblPidI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPidI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPidI.ForeColor = System.Drawing.Color.Blue
        Me.lblPidI.Location = New System.Drawing.Point(160, 127)
        Me.lblPidI.Name = "lblPidI"
        Me.lblPidI.Size = New System.Drawing.Size(40, 20)
        Me.lblPidI.TabIndex = 43
        Me.lblPidI.Text = "x"
        Me.lblPidI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lvlValveLowerLimit
        '
        Me.lvlValveLowerLimit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvlValveLowerLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvlValveLowerLimit.ForeColor = System.Drawing.Color.Blue
        Me.lvlValveLowerLimit.Location = New System.Drawing.Point(160, 89)
        Me.lvlValveLowerLimit.Name = "lvlValveLowerLimit"
        Me.lvlValveLowerLimit.Size = New System.Drawing.Size(40, 20)
        Me.lvlValveLowerLimit.TabIndex = 49
        Me.lvlValveLowerLimit.Text = "x"
        Me.lvlValveLowerLimit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblValveUpperLimit
        '
        Me.lblValveUpperLimit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblValveUpperLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValveUpperLimit.ForeColor = System.Drawing.Color.Blue
        Me.lblValveUpperLimit.Location = New System.Drawing.Point(160, 70)
        Me.lblValveUpperLimit.Name = "lblValveUpperLimit"
        Me.lblValveUpperLimit.Size = New System.Drawing.Size(40, 20)
        Me.lblValveUpperLimit.TabIndex = 48
        Me.lblValveUpperLimit.Text = "x"
        Me.lblValveUpperLimit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel16
        '
        Me.Panel16.BackgroundImage = My.Resources.Resources.Valdarel_color_Logo_BG
        Me.Panel16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel16.Location = New System.Drawing.Point(3, 3)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(172, 82)
        Me.Panel16.TabIndex = 257
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(407, 215)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(83, 16)
        Me.Label116.TabIndex = 229
        Me.Label116.Text = "Sensor 4 Off:"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(407, 198)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(83, 16)
        Me.Label122.TabIndex = 228
        Me.Label122.Text = "Sensor 3 Off:"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(407, 181)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(83, 16)
        Me.Label125.TabIndex = 227
        Me.Label125.Text = "Sensor 2 Off:"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(407, 164)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(83, 16)
        Me.Label129.TabIndex = 226
        Me.Label129.Text = "Sensor 1 Off:"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(168, 215)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(84, 16)
        Me.Label131.TabIndex = 213
        Me.Label131.Text = "Sensor 4 On:"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(299, 43)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(68, 16)
        Me.Label135.TabIndex = 212
        Me.Label135.Text = "Cal Lo Hz:"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(254, 94)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(111, 16)
        Me.Label137.TabIndex = 211
        Me.Label137.Text = "Cal High Volume:"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(287, 77)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(81, 16)
        Me.Label142.TabIndex = 210
        Me.Label142.Text = "Cal High Hz:"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(267, 60)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(98, 16)
        Me.Label144.TabIndex = 209
        Me.Label144.Text = "Cal Lo Volume:"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(168, 198)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(84, 16)
        Me.Label147.TabIndex = 163
        Me.Label147.Text = "Sensor 3 On:"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(168, 181)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(84, 16)
        Me.Label148.TabIndex = 162
        Me.Label148.Text = "Sensor 2 On:"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.Location = New System.Drawing.Point(168, 164)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(84, 16)
        Me.Label149.TabIndex = 161
        Me.Label149.Text = "Sensor 1 On:"
        '
        'lblFpmCalLoHzFH
        '
        Me.lblFpmCalLoHzFH.AutoSize = True
        Me.lblFpmCalLoHzFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFpmCalLoHzFH.Location = New System.Drawing.Point(373, 43)
        Me.lblFpmCalLoHzFH.Name = "lblFpmCalLoHzFH"
        Me.lblFpmCalLoHzFH.Size = New System.Drawing.Size(81, 16)
        Me.lblFpmCalLoHzFH.TabIndex = 160
        Me.lblFpmCalLoHzFH.Text = "fpmCalLoHz"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(297, 24)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(136, 16)
        Me.Label151.TabIndex = 159
        Me.Label151.Text = "Sensor Calibration"
        '
        'lblFpmCalHighFpmFH
        '
        Me.lblFpmCalHighFpmFH.AutoSize = True
        Me.lblFpmCalHighFpmFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFpmCalHighFpmFH.Location = New System.Drawing.Point(373, 94)
        Me.lblFpmCalHighFpmFH.Name = "lblFpmCalHighFpmFH"
        Me.lblFpmCalHighFpmFH.Size = New System.Drawing.Size(105, 16)
        Me.lblFpmCalHighFpmFH.TabIndex = 158
        Me.lblFpmCalHighFpmFH.Text = "fpmCalHighFpm"
        '
        'lblFpmCalHighHzFH
        '
        Me.lblFpmCalHighHzFH.AutoSize = True
        Me.lblFpmCalHighHzFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFpmCalHighHzFH.Location = New System.Drawing.Point(374, 77)
        Me.lblFpmCalHighHzFH.Name = "lblFpmCalHighHzFH"
        Me.lblFpmCalHighHzFH.Size = New System.Drawing.Size(91, 16)
        Me.lblFpmCalHighHzFH.TabIndex = 157
        Me.lblFpmCalHighHzFH.Text = "fpmCalhighHz"
        '
        'lblFpmCalLoFpmFH
        '
        Me.lblFpmCalLoFpmFH.AutoSize = True
        Me.lblFpmCalLoFpmFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFpmCalLoFpmFH.Location = New System.Drawing.Point(373, 60)
        Me.lblFpmCalLoFpmFH.Name = "lblFpmCalLoFpmFH"
        Me.lblFpmCalLoFpmFH.Size = New System.Drawing.Size(92, 16)
        Me.lblFpmCalLoFpmFH.TabIndex = 156
        Me.lblFpmCalLoFpmFH.Text = "fpmCalLoFpm"
        '
        'lblSensorOff4FH
        '
        Me.lblSensorOff4FH.AutoSize = True
        Me.lblSensorOff4FH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSensorOff4FH.Location = New System.Drawing.Point(496, 215)
        Me.lblSensorOff4FH.Name = "lblSensorOff4FH"
        Me.lblSensorOff4FH.Size = New System.Drawing.Size(72, 16)
        Me.lblSensorOff4FH.TabIndex = 126
        Me.lblSensorOff4FH.Text = "sensorOff4"
        '
        'lblSensorOff3FH
        '
        Me.lblSensorOff3FH.AutoSize = True
        Me.lblSensorOff3FH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSensorOff3FH.Location = New System.Drawing.Point(496, 198)
        Me.lblSensorOff3FH.Name = "lblSensorOff3FH"
        Me.lblSensorOff3FH.Size = New System.Drawing.Size(72, 16)
        Me.lblSensorOff3FH.TabIndex = 125
        Me.lblSensorOff3FH.Text = "sensorOff3"
        '
        'lblSensorOff2FH
        '
        Me.lblSensorOff2FH.AutoSize = True
        Me.lblSensorOff2FH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSensorOff2FH.Location = New System.Drawing.Point(496, 181)
        Me.lblSensorOff2FH.Name = "lblSensorOff2FH"
        Me.lblSensorOff2FH.Size = New System.Drawing.Size(72, 16)
        Me.lblSensorOff2FH.TabIndex = 124
        Me.lblSensorOff2FH.Text = "sensorOff2"
        '
        'lblSensorOff1FH
        '
        Me.lblSensorOff1FH.AutoSize = True
        Me.lblSensorOff1FH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSensorOff1FH.Location = New System.Drawing.Point(496, 164)
        Me.lblSensorOff1FH.Name = "lblSensorOff1FH"
        Me.lblSensorOff1FH.Size = New System.Drawing.Size(72, 16)
        Me.lblSensorOff1FH.TabIndex = 123
        Me.lblSensorOff1FH.Text = "sensorOff1"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(412, 145)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(150, 16)
        Me.Label159.TabIndex = 116
        Me.Label159.Text = "SensorOff Threshold"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(168, 145)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(154, 16)
        Me.Label160.TabIndex = 115
        Me.Label160.Text = "Sensor On Threshold"
        '
        'lblSensorOn4FH
        '
        Me.lblSensorOn4FH.AutoSize = True
        Me.lblSensorOn4FH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSensorOn4FH.Location = New System.Drawing.Point(258, 215)
        Me.lblSensorOn4FH.Name = "lblSensorOn4FH"
        Me.lblSensorOn4FH.Size = New System.Drawing.Size(73, 16)
        Me.lblSensorOn4FH.TabIndex = 108
        Me.lblSensorOn4FH.Text = "sensorOn4"
        '
        'lblSensorOn3FH
        '
        Me.lblSensorOn3FH.AutoSize = True
        Me.lblSensorOn3FH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSensorOn3FH.Location = New System.Drawing.Point(258, 198)
        Me.lblSensorOn3FH.Name = "lblSensorOn3FH"
        Me.lblSensorOn3FH.Size = New System.Drawing.Size(73, 16)
        Me.lblSensorOn3FH.TabIndex = 107
        Me.lblSensorOn3FH.Text = "sensorOn3"
        '
        'lblSensorOn2FH
        '
        Me.lblSensorOn2FH.AutoSize = True
        Me.lblSensorOn2FH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSensorOn2FH.Location = New System.Drawing.Point(258, 181)
        Me.lblSensorOn2FH.Name = "lblSensorOn2FH"
        Me.lblSensorOn2FH.Size = New System.Drawing.Size(73, 16)
        Me.lblSensorOn2FH.TabIndex = 106
        Me.lblSensorOn2FH.Text = "sensorOn2"
        '
        'lblSensorOn1FH
        '
        Me.lblSensorOn1FH.AutoSize = True
        Me.lblSensorOn1FH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSensorOn1FH.Location = New System.Drawing.Point(258, 164)
        Me.lblSensorOn1FH.Name = "lblSensorOn1FH"
        Me.lblSensorOn1FH.Size = New System.Drawing.Size(73, 16)
        Me.lblSensorOn1FH.TabIndex = 105
        Me.lblSensorOn1FH.Text = "sensorOn1"
        '
        'TabFHConfiguration
        '
        Me.TabFHConfiguration.BackColor = System.Drawing.Color.White
        Me.TabFHConfiguration.Controls.Add(Me.lblFlUnits1VelDisplayFH)
        Me.TabFHConfiguration.Controls.Add(Me.Label152)
        Me.TabFHConfiguration.Controls.Add(Me.Label111)
        Me.TabFHConfiguration.Controls.Add(Me.lblBACnetVelUnitsFH)
        Me.TabFHConfiguration.Controls.Add(Me.Panel30)
        Me.TabFHConfiguration.Controls.Add(Me.Panel22)
        Me.TabFHConfiguration.Controls.Add(Me.lblBACnetFH)
        Me.TabFHConfiguration.Controls.Add(Me.Label166)
        Me.TabFHConfiguration.Controls.Add(Me.Label167)
        Me.TabFHConfiguration.Controls.Add(Me.Label168)
        Me.TabFHConfiguration.Controls.Add(Me.Label169)
        Me.TabFHConfiguration.Controls.Add(Me.Label170)
        Me.TabFHConfiguration.Controls.Add(Me.Label171)
        Me.TabFHConfiguration.Controls.Add(Me.Label172)
        Me.TabFHConfiguration.Controls.Add(Me.Label173)
        Me.TabFHConfiguration.Controls.Add(Me.Label174)
        Me.TabFHConfiguration.Controls.Add(Me.lblFlUnitsVolDisplayFH)
        Me.TabFHConfiguration.Controls.Add(Me.lblBACnetVolUnitsFH)
        Me.TabFHConfiguration.Controls.Add(Me.lblActiveChannelsFH)
        Me.TabFHConfiguration.Controls.Add(Me.Label178)
        Me.TabFHConfiguration.Controls.Add(Me.lblBACnetDevIDFH)
        Me.TabFHConfiguration.Controls.Add(Me.lblBACnetDevObjDescFH)
        Me.TabFHConfiguration.Controls.Add(Me.lblBACnetDevObjNameFH)
        Me.TabFHConfiguration.Controls.Add(Me.lblBACnetBaudFH)
        Me.TabFHConfiguration.Controls.Add(Me.lblMacAddrFH)
        Me.TabFHConfiguration.Controls.Add(Me.Panel17)
        Me.TabFHConfiguration.Location = New System.Drawing.Point(4, 28)
        Me.TabFHConfiguration.Name = "TabFHConfiguration"
        Me.TabFHConfiguration.Size = New System.Drawing.Size(704, 625)
        Me.TabFHConfiguration.TabIndex = 2
        Me.TabFHConfiguration.Text = "Configuration"
        '
        'lblFlUnits1VelDisplayFH
        '
        Me.lblFlUnits1VelDisplayFH.AutoSize = True
        Me.lblFlUnits1VelDisplayFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFlUnits1VelDisplayFH.Location = New System.Drawing.Point(507, 55)
        Me.lblFlUnits1VelDisplayFH.Name = "lblFlUnits1VelDisplayFH"
        Me.lblFlUnits1VelDisplayFH.Size = New System.Drawing.Size(97, 16)
        Me.lblFlUnits1VelDisplayFH.TabIndex = 261
        Me.lblFlUnits1VelDisplayFH.Text = "flUnits1Display"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(385, 55)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(116, 16)
        Me.Label152.TabIndex = 260
        Me.Label152.Text = "Display Vel. Units:"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(437, 190)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(64, 16)
        Me.Label111.TabIndex = 259
        Me.Label111.Text = "Vel Units:"
        '
        'lblBACnetVelUnitsFH
        '
        Me.lblBACnetVelUnitsFH.AutoSize = True
        Me.lblBACnetVelUnitsFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBACnetVelUnitsFH.Location = New System.Drawing.Point(507, 190)
        Me.lblBACnetVelUnitsFH.Name = "lblBACnetVelUnitsFH"
        Me.lblBACnetVelUnitsFH.Size = New System.Drawing.Size(74, 16)
        Me.lblBACnetVelUnitsFH.TabIndex = 258
        Me.lblBACnetVelUnitsFH.Text = "flVellUnits1"
        '
        'Panel30
        '
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Controls.Add(Me.lbldi1CfgActiveInactiveDelay)
        Me.Panel30.Controls.Add(Me.lbldi0CfgActiveInactiveDelay)
        Me.Panel30.Controls.Add(Me.lbldi1CfgInactiveActiveDelay)
        Me.Panel30.Controls.Add(Me.lbldi0CfgInactiveActiveDelay)
        Me.Panel30.Controls.Add(Me.Label404)
        Me.Panel30.Controls.Add(Me.Label405)
        Me.Panel30.Controls.Add(Me.Label406)
        Me.Panel30.Controls.Add(Me.Label407)
        Me.Panel30.Controls.Add(Me.lbl_vav3_Cfg_cfmMaxVol)
        Me.Panel30.Controls.Add(Me.lbl_vav3_Cfg_cfmMinVol)
        Me.Panel30.Controls.Add(Me.lbl_vav3_cfg_setpoint)
        Me.Panel30.Controls.Add(Me.Label408)
        Me.Panel30.Controls.Add(Me.Label409)
        Me.Panel30.Controls.Add(Me.lbl_vav2_Cfg_cfmMaxVol)
        Me.Panel30.Controls.Add(Me.lbl_vav2_Cfg_cfmMinVol)
        Me.Panel30.Controls.Add(Me.lbl_vav2_cfg_setpoint)
        Me.Panel30.Controls.Add(Me.Label410)
        Me.Panel30.Controls.Add(Me.Label411)
        Me.Panel30.Controls.Add(Me.lbl_vav1_Cfg_cfmMaxVol)
        Me.Panel30.Controls.Add(Me.lbl_vav1_Cfg_cfmMinVol)
        Me.Panel30.Controls.Add(Me.lbl_vav1_cfg_setpoint)
        Me.Panel30.Controls.Add(Me.Label412)
        Me.Panel30.Controls.Add(Me.Label413)
        Me.Panel30.Controls.Add(Me.lbl_vav0_Cfg_cfmMaxVol)
        Me.Panel30.Controls.Add(Me.lbl_vav0_Cfg_cfmMinVol)
        Me.Panel30.Controls.Add(Me.lbl_vav0_cfg_setpoint)
        Me.Panel30.Controls.Add(Me.lbldi1CfgLcdMessage)
        Me.Panel30.Controls.Add(Me.lbldi0CfgLcdMessage)
        Me.Panel30.Controls.Add(Me.Label414)
        Me.Panel30.Controls.Add(Me.Label415)
        Me.Panel30.Controls.Add(Me.Label416)
        Me.Panel30.Controls.Add(Me.Label417)
        Me.Panel30.Controls.Add(Me.Label418)
        Me.Panel30.Controls.Add(Me.Label419)
        Me.Panel30.Controls.Add(Me.Label420)
        Me.Panel30.Controls.Add(Me.Label421)
        Me.Panel30.Controls.Add(Me.Label422)
        Me.Panel30.Location = New System.Drawing.Point(18, 309)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(460, 231)
        Me.Panel30.TabIndex = 257
        '
        'lbldi1CfgActiveInactiveDelay
        '
        Me.lbldi1CfgActiveInactiveDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbldi1CfgActiveInactiveDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldi1CfgActiveInactiveDelay.ForeColor = System.Drawing.Color.Blue
        Me.lbldi1CfgActiveInactiveDelay.Location = New System.Drawing.Point(120, 204)
        Me.lbldi1CfgActiveInactiveDelay.Name = "lbldi1CfgActiveInactiveDelay"
        Me.lbldi1CfgActiveInactiveDelay.Size = New System.Drawing.Size(116, 23)
        Me.lbldi1CfgActiveInactiveDelay.TabIndex = 286
        Me.lbldi1CfgActiveInactiveDelay.Text = "x"
        Me.lbldi1CfgActiveInactiveDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbldi0CfgActiveInactiveDelay
        '
        Me.lbldi0CfgActiveInactiveDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbldi0CfgActiveInactiveDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldi0CfgActiveInactiveDelay.ForeColor = System.Drawing.Color.Blue
        Me.lbldi0CfgActiveInactiveDelay.Location = New System.Drawing.Point(4, 204)
        Me.lbldi0CfgActiveInactiveDelay.Name = "lbldi0CfgActiveInactiveDelay"
        Me.lbldi0CfgActiveInactiveDelay.Size = New System.Drawing.Size(116, 23)
        Me.lbldi0CfgActiveInactiveDelay.TabIndex = 285
        Me.lbldi0CfgActiveInactiveDelay.Text = "x"
        Me.lbldi0CfgActiveInactiveDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbldi1CfgInactiveActiveDelay
        '
        Me.lbldi1CfgInactiveActiveDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbldi1CfgInactiveActiveDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldi1CfgInactiveActiveDelay.ForeColor = System.Drawing.Color.Blue
        Me.lbldi1CfgInactiveActiveDelay.Location = New System.Drawing.Point(120, 181)
        Me.lbldi1CfgInactiveActiveDelay.Name = "lbldi1CfgInactiveActiveDelay"
        Me.lbldi1CfgInactiveActiveDelay.Size = New System.Drawing.Size(116, 23)
        Me.lbldi1CfgInactiveActiveDelay.TabIndex = 284
        Me.lbldi1CfgInactiveActiveDelay.Text = "x"
        Me.lbldi1CfgInactiveActiveDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbldi0CfgInactiveActiveDelay
        '
        Me.lbldi0CfgInactiveActiveDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbldi0CfgInactiveActiveDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldi0CfgInactiveActiveDelay.ForeColor = System.Drawing.Color.Blue
        Me.lbldi0CfgInactiveActiveDelay.Location = New System.Drawing.Point(4, 181)
        Me.lbldi0CfgInactiveActiveDelay.Name = "lbldi0CfgInactiveActiveDelay"
        Me.lbldi0CfgInactiveActiveDelay.Size = New System.Drawing.Size(116, 23)
        Me.lbldi0CfgInactiveActiveDelay.TabIndex = 283
        Me.lbldi0CfgInactiveActiveDelay.Text = "x"
        Me.lbldi0CfgInactiveActiveDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label404
        '
        Me.Label404.AutoSize = True
        Me.Label404.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label404.Location = New System.Drawing.Point(238, 186)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(151, 13)
        Me.Label404.TabIndex = 135
        Me.Label404.Text = "OPEN to CLOSED Delay (sec)"
        Me.Label404.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label405
        '
        Me.Label405.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label405.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label405.Location = New System.Drawing.Point(120, 158)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(116, 23)
        Me.Label405.TabIndex = 282
        Me.Label405.Text = "CLOSE"
        Me.Label405.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label406
        '
        Me.Label406.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label406.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label406.Location = New System.Drawing.Point(4, 158)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(116, 23)
        Me.Label406.TabIndex = 281
        Me.Label406.Text = "CLOSE"
        Me.Label406.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label407
        '
        Me.Label407.AutoSize = True
        Me.Label407.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label407.Location = New System.Drawing.Point(238, 210)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(151, 13)
        Me.Label407.TabIndex = 136
        Me.Label407.Text = "CLOSED to OPEN Delay (sec)"
        Me.Label407.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_vav3_Cfg_cfmMaxVol
        '
        Me.lbl_vav3_Cfg_cfmMaxVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_vav3_Cfg_cfmMaxVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_vav3_Cfg_cfmMaxVol.ForeColor = System.Drawing.Color.Blue
        Me.lbl_vav3_Cfg_cfmMaxVol.Location = New System.Drawing.Point(376, 158)
        Me.lbl_vav3_Cfg_cfmMaxVol.Name = "lbl_vav3_Cfg_cfmMaxVol"
        Me.lbl_vav3_Cfg_cfmMaxVol.Size = New System.Drawing.Size(68, 23)
        Me.lbl_vav3_Cfg_cfmMaxVol.TabIndex = 280
        Me.lbl_vav3_Cfg_cfmMaxVol.Text = "x"
        Me.lbl_vav3_Cfg_cfmMaxVol.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_vav3_Cfg_cfmMinVol
        '
        Me.lbl_vav3_Cfg_cfmMinVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_vav3_Cfg_cfmMinVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_vav3_Cfg_cfmMinVol.ForeColor = System.Drawing.Color.Blue
        Me.lbl_vav3_Cfg_cfmMinVol.Location = New System.Drawing.Point(312, 158)
        Me.lbl_vav3_Cfg_cfmMinVol.Name = "lbl_vav3_Cfg_cfmMinVol"
        Me.lbl_vav3_Cfg_cfmMinVol.Size = New System.Drawing.Size(65, 23)
        Me.lbl_vav3_Cfg_cfmMinVol.TabIndex = 279
        Me.lbl_vav3_Cfg_cfmMinVol.Text = "x"
        Me.lbl_vav3_Cfg_cfmMinVol.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_vav3_cfg_setpoint
        '
        Me.lbl_vav3_cfg_setpoint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_vav3_cfg_setpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_vav3_cfg_setpoint.ForeColor = System.Drawing.Color.Blue
        Me.lbl_vav3_cfg_setpoint.Location = New System.Drawing.Point(236, 158)
        Me.lbl_vav3_cfg_setpoint.Name = "lbl_vav3_cfg_setpoint"
        Me.lbl_vav3_cfg_setpoint.Size = New System.Drawing.Size(76, 23)
        Me.lbl_vav3_cfg_setpoint.TabIndex = 278
        Me.lbl_vav3_cfg_setpoint.Text = "x"
        Me.lbl_vav3_cfg_setpoint.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label408
        '
        Me.Label408.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label408.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label408.Location = New System.Drawing.Point(120, 135)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(116, 23)
        Me.Label408.TabIndex = 277
        Me.Label408.Text = "CLOSE"
        Me.Label408.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label409
        '
        Me.Label409.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label409.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label409.Location = New System.Drawing.Point(4, 135)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(116, 23)
        Me.Label409.TabIndex = 276
        Me.Label409.Text = "OPEN"
        Me.Label409.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_vav2_Cfg_cfmMaxVol
        '
        Me.lbl_vav2_Cfg_cfmMaxVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_vav2_Cfg_cfmMaxVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_vav2_Cfg_cfmMaxVol.ForeColor = System.Drawing.Color.Blue
        Me.lbl_vav2_Cfg_cfmMaxVol.Location = New System.Drawing.Point(376, 135)
        Me.lbl_vav2_Cfg_cfmMaxVol.Name = "lbl_vav2_Cfg_cfmMaxVol"
        Me.lbl_vav2_Cfg_cfmMaxVol.Size = New System.Drawing.Size(68, 23)
        Me.lbl_vav2_Cfg_cfmMaxVol.TabIndex = 275
        Me.lbl_vav2_Cfg_cfmMaxVol.Text = "x"
        Me.lbl_vav2_Cfg_cfmMaxVol.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_vav2_Cfg_cfmMinVol
        '
        Me.lbl_vav2_Cfg_cfmMinVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_vav2_Cfg_cfmMinVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_vav2_Cfg_cfmMinVol.ForeColor = System.Drawing.Color.Blue
        Me.lbl_vav2_Cfg_cfmMinVol.Location = New System.Drawing.Point(312, 135)
        Me.lbl_vav2_Cfg_cfmMinVol.Name = "lbl_vav2_Cfg_cfmMinVol"
        Me.lbl_vav2_Cfg_cfmMinVol.Size = New System.Drawing.Size(65, 23)
        Me.lbl_vav2_Cfg_cfmMinVol.TabIndex = 274
        Me.lbl_vav2_Cfg_cfmMinVol.Text = "x"
        Me.lbl_vav2_Cfg_cfmMinVol.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_vav2_cfg_setpoint
        '
        Me.lbl_vav2_cfg_setpoint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_vav2_cfg_setpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_vav2_cfg_setpoint.ForeColor = System.Drawing.Color.Blue
    End Sub

End Class
