Partial Class frmAVR6Print

    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()

        Me.lblSPStptDeviation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPStptDeviation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPStptDeviation.ForeColor = System.Drawing.Color.Blue
        Me.lblSPStptDeviation.Location = New System.Drawing.Point(208, 24)
        Me.lblSPStptDeviation.Name = "lblSPStptDeviation"
        Me.lblSPStptDeviation.Size = New System.Drawing.Size(60, 18)
        Me.lblSPStptDeviation.TabIndex = 113
        Me.lblSPStptDeviation.Text = "x"
        Me.lblSPStptDeviation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(272, 65)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(50, 13)
        Me.Label76.TabIndex = 130
        Me.Label76.Text = "Second"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(88, 26)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(116, 13)
        Me.Label45.TabIndex = 115
        Me.Label45.Text = "Setpoint Deviation:"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(272, 28)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(16, 13)
        Me.Label77.TabIndex = 128
        Me.Label77.Text = "%"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(52, 61)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(154, 13)
        Me.Label56.TabIndex = 118
        Me.Label56.Text = "Deviation Alarm outDelay:"
        '
        'lblSPStptDeviationAlarmState
        '
        Me.lblSPStptDeviationAlarmState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPStptDeviationAlarmState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPStptDeviationAlarmState.ForeColor = System.Drawing.Color.Blue
        Me.lblSPStptDeviationAlarmState.Location = New System.Drawing.Point(208, 75)
        Me.lblSPStptDeviationAlarmState.Name = "lblSPStptDeviationAlarmState"
        Me.lblSPStptDeviationAlarmState.Size = New System.Drawing.Size(60, 18)
        Me.lblSPStptDeviationAlarmState.TabIndex = 119
        Me.lblSPStptDeviationAlarmState.Text = "x"
        Me.lblSPStptDeviationAlarmState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPStptDeviationOutDelay
        '
        Me.lblSPStptDeviationOutDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPStptDeviationOutDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPStptDeviationOutDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblSPStptDeviationOutDelay.Location = New System.Drawing.Point(208, 58)
        Me.lblSPStptDeviationOutDelay.Name = "lblSPStptDeviationOutDelay"
        Me.lblSPStptDeviationOutDelay.Size = New System.Drawing.Size(60, 18)
        Me.lblSPStptDeviationOutDelay.TabIndex = 117
        Me.lblSPStptDeviationOutDelay.Text = "x"
        Me.lblSPStptDeviationOutDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(60, 44)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(146, 13)
        Me.Label46.TabIndex = 116
        Me.Label46.Text = "Deviation Alarm inDelay:"
        '
        'lblSPStptDeviationInDelay
        '
        Me.lblSPStptDeviationInDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPStptDeviationInDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPStptDeviationInDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblSPStptDeviationInDelay.Location = New System.Drawing.Point(208, 41)
        Me.lblSPStptDeviationInDelay.Name = "lblSPStptDeviationInDelay"
        Me.lblSPStptDeviationInDelay.Size = New System.Drawing.Size(60, 18)
        Me.lblSPStptDeviationInDelay.TabIndex = 120
        Me.lblSPStptDeviationInDelay.Text = "x"
        Me.lblSPStptDeviationInDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(56, 77)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(150, 13)
        Me.Label47.TabIndex = 121
        Me.Label47.Text = "Deviation Alarm Enabled:"
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label57)
        Me.Panel8.Controls.Add(Me.Label49)
        Me.Panel8.Controls.Add(Me.lblSPFlowAlarmInDelay)
        Me.Panel8.Controls.Add(Me.lblSPLowFlowAlarm)
        Me.Panel8.Controls.Add(Me.Label50)
        Me.Panel8.Controls.Add(Me.Label51)
        Me.Panel8.Controls.Add(Me.lblSPHighFlowAlarm)
        Me.Panel8.Controls.Add(Me.Label52)
        Me.Panel8.Controls.Add(Me.Label53)
        Me.Panel8.Controls.Add(Me.Label54)
        Me.Panel8.Controls.Add(Me.lblSPFlowAlarmState)
        Me.Panel8.Controls.Add(Me.Label55)
        Me.Panel8.Controls.Add(Me.Label58)
        Me.Panel8.Controls.Add(Me.Label64)
        Me.Panel8.Controls.Add(Me.lblSPFlowAlarmOutDelay)
        Me.Panel8.Location = New System.Drawing.Point(410, 444)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(356, 136)
        Me.Panel8.TabIndex = 169
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(20, 4)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(224, 17)
        Me.Label57.TabIndex = 122
        Me.Label57.Text = "Airflow Volume Alarm Settings"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(104, 53)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(111, 13)
        Me.Label49.TabIndex = 106
        Me.Label49.Text = "Airflow Low Alarm:"
        '
        'lblSPFlowAlarmInDelay
        '
        Me.lblSPFlowAlarmInDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPFlowAlarmInDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPFlowAlarmInDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblSPFlowAlarmInDelay.Location = New System.Drawing.Point(216, 68)
        Me.lblSPFlowAlarmInDelay.Name = "lblSPFlowAlarmInDelay"
        Me.lblSPFlowAlarmInDelay.Size = New System.Drawing.Size(60, 20)
        Me.lblSPFlowAlarmInDelay.TabIndex = 107
        Me.lblSPFlowAlarmInDelay.Text = "x"
        Me.lblSPFlowAlarmInDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPLowFlowAlarm
        '
        Me.lblSPLowFlowAlarm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPLowFlowAlarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPLowFlowAlarm.ForeColor = System.Drawing.Color.Blue
        Me.lblSPLowFlowAlarm.Location = New System.Drawing.Point(216, 49)
        Me.lblSPLowFlowAlarm.Name = "lblSPLowFlowAlarm"
        Me.lblSPLowFlowAlarm.Size = New System.Drawing.Size(60, 20)
        Me.lblSPLowFlowAlarm.TabIndex = 105
        Me.lblSPLowFlowAlarm.Text = "x"
        Me.lblSPLowFlowAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(100, 34)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(114, 13)
        Me.Label50.TabIndex = 104
        Me.Label50.Text = "Airflow High Alarm:"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(280, 54)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(25, 13)
        Me.Label51.TabIndex = 139
        Me.Label51.Text = "Vol"
        '
        'lblSPHighFlowAlarm
        '
        Me.lblSPHighFlowAlarm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPHighFlowAlarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPHighFlowAlarm.ForeColor = System.Drawing.Color.Blue
        Me.lblSPHighFlowAlarm.Location = New System.Drawing.Point(216, 30)
        Me.lblSPHighFlowAlarm.Name = "lblSPHighFlowAlarm"
        Me.lblSPHighFlowAlarm.Size = New System.Drawing.Size(60, 20)
        Me.lblSPHighFlowAlarm.TabIndex = 108
        Me.lblSPHighFlowAlarm.Text = "x"
        Me.lblSPHighFlowAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(280, 36)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(25, 13)
        Me.Label52.TabIndex = 138
        Me.Label52.Text = "Vol"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(84, 72)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(130, 13)
        Me.Label53.TabIndex = 109
        Me.Label53.Text = "Airflow Alarm inDelay:"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(80, 109)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(134, 13)
        Me.Label54.TabIndex = 112
        Me.Label54.Text = "Airflow Alarm Enabled:"
        '
        'lblSPFlowAlarmState
        '
        Me.lblSPFlowAlarmState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPFlowAlarmState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPFlowAlarmState.ForeColor = System.Drawing.Color.Blue
        Me.lblSPFlowAlarmState.Location = New System.Drawing.Point(216, 105)
        Me.lblSPFlowAlarmState.Name = "lblSPFlowAlarmState"
        Me.lblSPFlowAlarmState.Size = New System.Drawing.Size(60, 20)
        Me.lblSPFlowAlarmState.TabIndex = 111
        Me.lblSPFlowAlarmState.Text = "x"
        Me.lblSPFlowAlarmState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(280, 90)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(50, 13)
        Me.Label55.TabIndex = 127
        Me.Label55.Text = "Second"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(76, 90)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(138, 13)
        Me.Label58.TabIndex = 110
        Me.Label58.Text = "Airflow Alarm outDelay:"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(280, 72)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(50, 13)
        Me.Label64.TabIndex = 126
        Me.Label64.Text = "Second"
        '
        'lblSPFlowAlarmOutDelay
        '
        Me.lblSPFlowAlarmOutDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPFlowAlarmOutDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPFlowAlarmOutDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblSPFlowAlarmOutDelay.Location = New System.Drawing.Point(216, 86)
        Me.lblSPFlowAlarmOutDelay.Name = "lblSPFlowAlarmOutDelay"
        Me.lblSPFlowAlarmOutDelay.Size = New System.Drawing.Size(60, 20)
        Me.lblSPFlowAlarmOutDelay.TabIndex = 114
        Me.lblSPFlowAlarmOutDelay.Text = "x"
        Me.lblSPFlowAlarmOutDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label83)
        Me.Panel7.Controls.Add(Me.Label60)
        Me.Panel7.Controls.Add(Me.lblSPSensorOff1)
        Me.Panel7.Controls.Add(Me.lblSPSensorOn1)
        Me.Panel7.Controls.Add(Me.Label61)
        Me.Panel7.Controls.Add(Me.lblSPAmpthr1)
        Me.Panel7.Controls.Add(Me.Label73)
        Me.Panel7.Controls.Add(Me.lblSPSensor1_2FullScale)
        Me.Panel7.Controls.Add(Me.Label82)
        Me.Panel7.Controls.Add(Me.lblSPSensorOff2)
        Me.Panel7.Controls.Add(Me.lblSPSensorOn2)
        Me.Panel7.Controls.Add(Me.lblSPAmpthr2)
        Me.Panel7.Controls.Add(Me.Label89)
        Me.Panel7.Controls.Add(Me.Label88)
        Me.Panel7.Controls.Add(Me.Label120)
        Me.Panel7.Controls.Add(Me.lblSPSensor1_2CalLowHz)
        Me.Panel7.Controls.Add(Me.Label117)
        Me.Panel7.Controls.Add(Me.lblSPSensor1_2CalLowCfm)
        Me.Panel7.Controls.Add(Me.lblSPSensor1_2PercentAdj)
        Me.Panel7.Controls.Add(Me.Label113)
        Me.Panel7.Controls.Add(Me.Label112)
        Me.Panel7.Controls.Add(Me.pnlSecondValve)
        Me.Panel7.Controls.Add(Me.lblSPSensor1_2CalHighHz)
        Me.Panel7.Controls.Add(Me.Label122)
        Me.Panel7.Controls.Add(Me.lblSPSensor1_2CalHighCfm)
        Me.Panel7.Controls.Add(Me.Label107)
        Me.Panel7.Controls.Add(Me.Label108)
        Me.Panel7.Location = New System.Drawing.Point(6, 444)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(404, 256)
        Me.Panel7.TabIndex = 168
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(4, 4)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(234, 17)
        Me.Label83.TabIndex = 59
        Me.Label83.Text = "MEASUREMENT PARAMETERS"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(31, 65)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(108, 13)
        Me.Label60.TabIndex = 18
        Me.Label60.Text = "Sensor On > (Hz):"
        '
        'lblSPSensorOff1
        '
        Me.lblSPSensorOff1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPSensorOff1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPSensorOff1.ForeColor = System.Drawing.Color.Blue
        Me.lblSPSensorOff1.Location = New System.Drawing.Point(142, 80)
        Me.lblSPSensorOff1.Name = "lblSPSensorOff1"
        Me.lblSPSensorOff1.Size = New System.Drawing.Size(60, 20)
        Me.lblSPSensorOff1.TabIndex = 19
        Me.lblSPSensorOff1.Text = "x"
        Me.lblSPSensorOff1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPSensorOn1
        '
        Me.lblSPSensorOn1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPSensorOn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPSensorOn1.ForeColor = System.Drawing.Color.Blue
        Me.lblSPSensorOn1.Location = New System.Drawing.Point(142, 61)
        Me.lblSPSensorOn1.Name = "lblSPSensorOn1"
        Me.lblSPSensorOn1.Size = New System.Drawing.Size(60, 20)
        Me.lblSPSensorOn1.TabIndex = 17
        Me.lblSPSensorOn1.Text = "x"
        Me.lblSPSensorOn1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(14, 46)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(126, 13)
        Me.Label61.TabIndex = 16
        Me.Label61.Text = "Amplitude Threshold:"
        '
        'lblSPAmpthr1
        '
        Me.lblSPAmpthr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPAmpthr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPAmpthr1.ForeColor = System.Drawing.Color.Blue
        Me.lblSPAmpthr1.Location = New System.Drawing.Point(142, 42)
        Me.lblSPAmpthr1.Name = "lblSPAmpthr1"
        Me.lblSPAmpthr1.Size = New System.Drawing.Size(60, 20)
        Me.lblSPAmpthr1.TabIndex = 21
        Me.lblSPAmpthr1.Text = "N/A"
        Me.lblSPAmpthr1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(31, 84)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(109, 13)
        Me.Label73.TabIndex = 22
        Me.Label73.Text = "Sensor Off < (Hz):"
        '
        'lblSPSensor1_2FullScale
        '
        Me.lblSPSensor1_2FullScale.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPSensor1_2FullScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPSensor1_2FullScale.ForeColor = System.Drawing.Color.Blue
        Me.lblSPSensor1_2FullScale.Location = New System.Drawing.Point(142, 99)
        Me.lblSPSensor1_2FullScale.Name = "lblSPSensor1_2FullScale"
        Me.lblSPSensor1_2FullScale.Size = New System.Drawing.Size(119, 20)
        Me.lblSPSensor1_2FullScale.TabIndex = 23
        Me.lblSPSensor1_2FullScale.Text = "x"
        Me.lblSPSensor1_2FullScale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(37, 103)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(103, 13)
        Me.Label82.TabIndex = 58
        Me.Label82.Text = "Valve Full Scale:"
        '
        'lblSPSensorOff2
        '
        Me.lblSPSensorOff2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPSensorOff2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPSensorOff2.ForeColor = System.Drawing.Color.Blue
        Me.lblSPSensorOff2.Location = New System.Drawing.Point(201, 80)
        Me.lblSPSensorOff2.Name = "lblSPSensorOff2"
        Me.lblSPSensorOff2.Size = New System.Drawing.Size(60, 20)
        Me.lblSPSensorOff2.TabIndex = 61
        Me.lblSPSensorOff2.Text = "x"
        Me.lblSPSensorOff2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPSensorOn2
        '
        Me.lblSPSensorOn2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPSensorOn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPSensorOn2.ForeColor = System.Drawing.Color.Blue
        Me.lblSPSensorOn2.Location = New System.Drawing.Point(201, 61)
        Me.lblSPSensorOn2.Name = "lblSPSensorOn2"
        Me.lblSPSensorOn2.Size = New System.Drawing.Size(60, 20)
        Me.lblSPSensorOn2.TabIndex = 60
        Me.lblSPSensorOn2.Text = "x"
        Me.lblSPSensorOn2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPAmpthr2
        '
        Me.lblSPAmpthr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPAmpthr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPAmpthr2.ForeColor = System.Drawing.Color.Blue
        Me.lblSPAmpthr2.Location = New System.Drawing.Point(201, 42)
        Me.lblSPAmpthr2.Name = "lblSPAmpthr2"
        Me.lblSPAmpthr2.Size = New System.Drawing.Size(60, 20)
        Me.lblSPAmpthr2.TabIndex = 62
        Me.lblSPAmpthr2.Text = "N/A"
        Me.lblSPAmpthr2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label89
        '
        Me.Label89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(142, 23)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(60, 20)
        Me.Label89.TabIndex = 64
        Me.Label89.Text = "Sensor 1d"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label88
        '
        Me.Label88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(201, 23)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(60, 20)
        Me.Label88.TabIndex = 65
        Me.Label88.Text = "Sensor 2f"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(17, 212)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(123, 13)
        Me.Label120.TabIndex = 77
        Me.Label120.Text = "Hz Calibration Point:"
        '
        'lblSPSensor1_2CalLowHz
        '
        Me.lblSPSensor1_2CalLowHz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPSensor1_2CalLowHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPSensor1_2CalLowHz.ForeColor = System.Drawing.Color.Blue
        Me.lblSPSensor1_2CalLowHz.Location = New System.Drawing.Point(143, 208)
        Me.lblSPSensor1_2CalLowHz.Name = "lblSPSensor1_2CalLowHz"
        Me.lblSPSensor1_2CalLowHz.Size = New System.Drawing.Size(62, 20)
        Me.lblSPSensor1_2CalLowHz.TabIndex = 76
        Me.lblSPSensor1_2CalLowHz.Text = "x"
        Me.lblSPSensor1_2CalLowHz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(16, 193)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(126, 13)
        Me.Label117.TabIndex = 75
        Me.Label117.Text = "Vol Calibration Point:"
        '
        'lblSPSensor1_2CalLowCfm
        '
        Me.lblSPSensor1_2CalLowCfm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPSensor1_2CalLowCfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPSensor1_2CalLowCfm.ForeColor = System.Drawing.Color.Blue
        Me.lblSPSensor1_2CalLowCfm.Location = New System.Drawing.Point(143, 189)
        Me.lblSPSensor1_2CalLowCfm.Name = "lblSPSensor1_2CalLowCfm"
        Me.lblSPSensor1_2CalLowCfm.Size = New System.Drawing.Size(62, 20)
        Me.lblSPSensor1_2CalLowCfm.TabIndex = 79
        Me.lblSPSensor1_2CalLowCfm.Text = "x"
        Me.lblSPSensor1_2CalLowCfm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPSensor1_2PercentAdj
        '
        Me.lblSPSensor1_2PercentAdj.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPSensor1_2PercentAdj.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPSensor1_2PercentAdj.ForeColor = System.Drawing.Color.Blue
        Me.lblSPSensor1_2PercentAdj.Location = New System.Drawing.Point(143, 227)
        Me.lblSPSensor1_2PercentAdj.Name = "lblSPSensor1_2PercentAdj"
        Me.lblSPSensor1_2PercentAdj.Size = New System.Drawing.Size(118, 20)
        Me.lblSPSensor1_2PercentAdj.TabIndex = 81
        Me.lblSPSensor1_2PercentAdj.Text = "x"
        Me.lblSPSensor1_2PercentAdj.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(33, 231)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(108, 13)
        Me.Label113.TabIndex = 82
        Me.Label113.Text = "Equal % Cal. Adj.:"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(4, 131)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(208, 17)
        Me.Label112.TabIndex = 83
        Me.Label112.Text = "CALIBRATION CONSTANTS"
        '
        'pnlSecondValve
        '
        Me.pnlSecondValve.BackColor = System.Drawing.Color.Transparent
        Me.pnlSecondValve.Controls.Add(Me.lblSPSensorOff4)
        Me.pnlSecondValve.Controls.Add(Me.Label121)
        Me.pnlSecondValve.Controls.Add(Me.lblSPSensorOff3)
        Me.pnlSecondValve.Controls.Add(Me.lblSPSensorOn3)
        Me.pnlSecondValve.Controls.Add(Me.Label98)
        Me.pnlSecondValve.Controls.Add(Me.lblSPAmpthr3)
        Me.pnlSecondValve.Controls.Add(Me.label105)
        Me.pnlSecondValve.Controls.Add(Me.lblSPSensor3_4FullScale)
        Me.pnlSecondValve.Controls.Add(Me.lblSPSensor3_4CalHighCfm)
        Me.pnlSecondValve.Controls.Add(Me.lblSPSensorOn4)
        Me.pnlSecondValve.Controls.Add(Me.lblSPSensor3_4CalHighHz)
        Me.pnlSecondValve.Controls.Add(Me.lblSPAmpthr4)
        Me.pnlSecondValve.Controls.Add(Me.lblSPSensor3_4PercentAdj)
        Me.pnlSecondValve.Controls.Add(Me.Label90)
        Me.pnlSecondValve.Controls.Add(Me.lblSPSensor3_4CalLowCfm)
        Me.pnlSecondValve.Controls.Add(Me.Label87)
        Me.pnlSecondValve.Controls.Add(Me.lblSPSensor3_4CalLowHz)
        Me.pnlSecondValve.Location = New System.Drawing.Point(260, 8)
        Me.pnlSecondValve.Name = "pnlSecondValve"
        Me.pnlSecondValve.Size = New System.Drawing.Size(121, 244)
        Me.pnlSecondValve.TabIndex = 101
        Me.pnlSecondValve.Visible = False
        '
        'lblSPSensorOff4
        '
        Me.lblSPSensorOff4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPSensorOff4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPSensorOff4.ForeColor = System.Drawing.Color.Blue
        Me.lblSPSensorOff4.Location = New System.Drawing.Point(59, 72)
        Me.lblSPSensorOff4.Name = "lblSPSensorOff4"
        Me.lblSPSensorOff4.Size = New System.Drawing.Size(60, 20)
        Me.lblSPSensorOff4.TabIndex = 71
        Me.lblSPSensorOff4.Text = "x"
        Me.lblSPSensorOff4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label121
        '
        Me.Label121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(0, 143)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(118, 20)
        Me.Label121.TabIndex = 99
        Me.Label121.Text = "Sensor Pair 3 and 4"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPSensorOff3
        '
        Me.lblSPSensorOff3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPSensorOff3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPSensorOff3.ForeColor = System.Drawing.Color.Blue
        Me.lblSPSensorOff3.Location = New System.Drawing.Point(0, 72)
        Me.lblSPSensorOff3.Name = "lblSPSensorOff3"
        Me.lblSPSensorOff3.Size = New System.Drawing.Size(60, 20)
        Me.lblSPSensorOff3.TabIndex = 67
        Me.lblSPSensorOff3.Text = "x"
        Me.lblSPSensorOff3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPSensorOn3
        '
        Me.lblSPSensorOn3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPSensorOn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPSensorOn3.ForeColor = System.Drawing.Color.Blue
        Me.lblSPSensorOn3.Location = New System.Drawing.Point(0, 53)
        Me.lblSPSensorOn3.Name = "lblSPSensorOn3"
        Me.lblSPSensorOn3.Size = New System.Drawing.Size(60, 20)
        Me.lblSPSensorOn3.TabIndex = 66
        Me.lblSPSensorOn3.Text = "x"
        Me.lblSPSensorOn3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label98
        '
        Me.Label98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(60, 162)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(58, 20)
        Me.Label98.TabIndex = 97
        Me.Label98.Text = "High"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPAmpthr3
        '
        Me.lblSPAmpthr3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPAmpthr3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPAmpthr3.ForeColor = System.Drawing.Color.Blue
        Me.lblSPAmpthr3.Location = New System.Drawing.Point(0, 34)
        Me.lblSPAmpthr3.Name = "lblSPAmpthr3"
        Me.lblSPAmpthr3.Size = New System.Drawing.Size(60, 20)
        Me.lblSPAmpthr3.TabIndex = 68
        Me.lblSPAmpthr3.Text = "N/A"
        Me.lblSPAmpthr3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label105
        '
        Me.label105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label105.Location = New System.Drawing.Point(0, 162)
        Me.label105.Name = "label105"
        Me.label105.Size = New System.Drawing.Size(60, 20)
        Me.label105.TabIndex = 96
        Me.label105.Text = "Low"
        Me.label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPSensor3_4FullScale
        '
        Me.lblSPSensor3_4FullScale.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPSensor3_4FullScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPSensor3_4FullScale.ForeColor = System.Drawing.Color.Blue
        Me.lblSPSensor3_4FullScale.Location = New System.Drawing.Point(0, 91)
        Me.lblSPSensor3_4FullScale.Name = "lblSPSensor3_4FullScale"
        Me.lblSPSensor3_4FullScale.Size = New System.Drawing.Size(119, 20)
        Me.lblSPSensor3_4FullScale.TabIndex = 69
        Me.lblSPSensor3_4FullScale.Text = "x"
        Me.lblSPSensor3_4FullScale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPSensor3_4CalHighCfm
        '
        Me.lblSPSensor3_4CalHighCfm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPSensor3_4CalHighCfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPSensor3_4CalHighCfm.ForeColor = System.Drawing.Color.Blue
        Me.lblSPSensor3_4CalHighCfm.Location = New System.Drawing.Point(60, 181)
        Me.lblSPSensor3_4CalHighCfm.Name = "lblSPSensor3_4CalHighCfm"
        Me.lblSPSensor3_4CalHighCfm.Size = New System.Drawing.Size(58, 20)
        Me.lblSPSensor3_4CalHighCfm.TabIndex = 95
        Me.lblSPSensor3_4CalHighCfm.Text = "x"
        Me.lblSPSensor3_4CalHighCfm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPSensorOn4
        '
        Me.lblSPSensorOn4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPSensorOn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPSensorOn4.ForeColor = System.Drawing.Color.Blue
        Me.lblSPSensorOn4.Location = New System.Drawing.Point(59, 53)
        Me.lblSPSensorOn4.Name = "lblSPSensorOn4"
        Me.lblSPSensorOn4.Size = New System.Drawing.Size(60, 20)
        Me.lblSPSensorOn4.TabIndex = 70
        Me.lblSPSensorOn4.Text = "x"
        Me.lblSPSensorOn4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPSensor3_4CalHighHz
        '
        Me.lblSPSensor3_4CalHighHz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPSensor3_4CalHighHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPSensor3_4CalHighHz.ForeColor = System.Drawing.Color.Blue
        Me.lblSPSensor3_4CalHighHz.Location = New System.Drawing.Point(60, 200)
        Me.lblSPSensor3_4CalHighHz.Name = "lblSPSensor3_4CalHighHz"
        Me.lblSPSensor3_4CalHighHz.Size = New System.Drawing.Size(58, 20)
        Me.lblSPSensor3_4CalHighHz.TabIndex = 93
        Me.lblSPSensor3_4CalHighHz.Text = "x"
        Me.lblSPSensor3_4CalHighHz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPAmpthr4
        '
        Me.lblSPAmpthr4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPAmpthr4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPAmpthr4.ForeColor = System.Drawing.Color.Blue
        Me.lblSPAmpthr4.Location = New System.Drawing.Point(59, 34)
        Me.lblSPAmpthr4.Name = "lblSPAmpthr4"
        Me.lblSPAmpthr4.Size = New System.Drawing.Size(60, 20)
        Me.lblSPAmpthr4.TabIndex = 72
        Me.lblSPAmpthr4.Text = "N/A"
        Me.lblSPAmpthr4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPSensor3_4PercentAdj
        '
        Me.lblSPSensor3_4PercentAdj.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPSensor3_4PercentAdj.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPSensor3_4PercentAdj.ForeColor = System.Drawing.Color.Blue
        Me.lblSPSensor3_4PercentAdj.Location = New System.Drawing.Point(0, 219)
        Me.lblSPSensor3_4PercentAdj.Name = "lblSPSensor3_4PercentAdj"
        Me.lblSPSensor3_4PercentAdj.Size = New System.Drawing.Size(118, 20)
        Me.lblSPSensor3_4PercentAdj.TabIndex = 92
        Me.lblSPSensor3_4PercentAdj.Text = "x"
        Me.lblSPSensor3_4PercentAdj.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label90
        '
        Me.Label90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(0, 15)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(60, 20)
        Me.Label90.TabIndex = 73
        Me.Label90.Text = "Sensor 3d"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPSensor3_4CalLowCfm
        '
        Me.lblSPSensor3_4CalLowCfm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPSensor3_4CalLowCfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPSensor3_4CalLowCfm.ForeColor = System.Drawing.Color.Blue
        Me.lblSPSensor3_4CalLowCfm.Location = New System.Drawing.Point(0, 181)
        Me.lblSPSensor3_4CalLowCfm.Name = "lblSPSensor3_4CalLowCfm"
        Me.lblSPSensor3_4CalLowCfm.Size = New System.Drawing.Size(60, 20)
        Me.lblSPSensor3_4CalLowCfm.TabIndex = 91
        Me.lblSPSensor3_4CalLowCfm.Text = "x"
        Me.lblSPSensor3_4CalLowCfm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87
        '
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(59, 15)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(60, 20)
        Me.Label87.TabIndex = 74
        Me.Label87.Text = "Sensor 4f"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPSensor3_4CalLowHz
        '
        Me.lblSPSensor3_4CalLowHz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPSensor3_4CalLowHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPSensor3_4CalLowHz.ForeColor = System.Drawing.Color.Blue
        Me.lblSPSensor3_4CalLowHz.Location = New System.Drawing.Point(0, 200)
        Me.lblSPSensor3_4CalLowHz.Name = "lblSPSensor3_4CalLowHz"
        Me.lblSPSensor3_4CalLowHz.Size = New System.Drawing.Size(60, 20)
        Me.lblSPSensor3_4CalLowHz.TabIndex = 89
        Me.lblSPSensor3_4CalLowHz.Text = "x"
        Me.lblSPSensor3_4CalLowHz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPSensor1_2CalHighHz
        '
        Me.lblSPSensor1_2CalHighHz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPSensor1_2CalHighHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPSensor1_2CalHighHz.ForeColor = System.Drawing.Color.Blue
        Me.lblSPSensor1_2CalHighHz.Location = New System.Drawing.Point(205, 208)
        Me.lblSPSensor1_2CalHighHz.Name = "lblSPSensor1_2CalHighHz"
        Me.lblSPSensor1_2CalHighHz.Size = New System.Drawing.Size(56, 20)
        Me.lblSPSensor1_2CalHighHz.TabIndex = 84
        Me.lblSPSensor1_2CalHighHz.Text = "x"
        Me.lblSPSensor1_2CalHighHz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label122
        '
        Me.Label122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(143, 151)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(118, 20)
        Me.Label122.TabIndex = 98
        Me.Label122.Text = "Sensor Pair 1 and 2"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPSensor1_2CalHighCfm
        '
        Me.lblSPSensor1_2CalHighCfm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPSensor1_2CalHighCfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPSensor1_2CalHighCfm.ForeColor = System.Drawing.Color.Blue
        Me.lblSPSensor1_2CalHighCfm.Location = New System.Drawing.Point(205, 189)
        Me.lblSPSensor1_2CalHighCfm.Name = "lblSPSensor1_2CalHighCfm"
        Me.lblSPSensor1_2CalHighCfm.Size = New System.Drawing.Size(56, 20)
        Me.lblSPSensor1_2CalHighCfm.TabIndex = 86
        Me.lblSPSensor1_2CalHighCfm.Text = "x"
        Me.lblSPSensor1_2CalHighCfm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label107
        '
        Me.Label107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(205, 170)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(56, 20)
        Me.Label107.TabIndex = 88
        Me.Label107.Text = "High"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label108
        '
        Me.Label108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(143, 170)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(62, 20)
        Me.Label108.TabIndex = 87
        Me.Label108.Text = "Low"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Panel22)
        Me.Panel4.Controls.Add(Me.Label74)
        Me.Panel4.Controls.Add(Me.lblSPSetpointOffset)
        Me.Panel4.Controls.Add(Me.lblSPDeadband)
        Me.Panel4.Controls.Add(Me.lblSPCloseValveSetpoint)
        Me.Panel4.Controls.Add(Me.Label75)
        Me.Panel4.Controls.Add(Me.Label78)
        Me.Panel4.Controls.Add(Me.Label84)
        Me.Panel4.Controls.Add(Me.lblSPPidP)
        Me.Panel4.Controls.Add(Me.Label85)
        Me.Panel4.Controls.Add(Me.Label86)
        Me.Panel4.Controls.Add(Me.Label91)
        Me.Panel4.Controls.Add(Me.lblSPPidI)
        Me.Panel4.Controls.Add(Me.Label92)
        Me.Panel4.Controls.Add(Me.lvlSPValveLowerLimit)
        Me.Panel4.Controls.Add(Me.lblSPValveUpperLimit)
        Me.Panel4.Controls.Add(Me.Label93)
        Me.Panel4.Controls.Add(Me.Label94)
        Me.Panel4.Location = New System.Drawing.Point(6, 264)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(760, 92)
        Me.Panel4.TabIndex = 167
        '
        'Panel22
        '
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.Label256)
        Me.Panel22.Controls.Add(Me.lblSPMaxVolLimit)
        Me.Panel22.Controls.Add(Me.Label261)
        Me.Panel22.Controls.Add(Me.Label257)
        Me.Panel22.Controls.Add(Me.lblSPMinVolLimit)
        Me.Panel22.Location = New System.Drawing.Point(483, -1)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(278, 92)
        Me.Panel22.TabIndex = 104
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.Location = New System.Drawing.Point(181, 35)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(51, 13)
        Me.Label256.TabIndex = 296
        Me.Label256.Text = "Max. Vol."
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPMaxVolLimit
        '
        Me.lblSPMaxVolLimit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPMaxVolLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPMaxVolLimit.ForeColor = System.Drawing.Color.Blue
        Me.lblSPMaxVolLimit.Location = New System.Drawing.Point(159, 49)
        Me.lblSPMaxVolLimit.Name = "lblSPMaxVolLimit"
        Me.lblSPMaxVolLimit.Size = New System.Drawing.Size(97, 23)
        Me.lblSPMaxVolLimit.TabIndex = 294
        Me.lblSPMaxVolLimit.Text = "x"
        Me.lblSPMaxVolLimit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.Location = New System.Drawing.Point(64, 4)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(152, 17)
        Me.Label261.TabIndex = 292
        Me.Label261.Text = "Volume Limit Range"
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label257.Location = New System.Drawing.Point(41, 35)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(48, 13)
        Me.Label257.TabIndex = 295
        Me.Label257.Text = "Min. Vol."
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPMinVolLimit
        '
        Me.lblSPMinVolLimit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPMinVolLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPMinVolLimit.ForeColor = System.Drawing.Color.Blue
        Me.lblSPMinVolLimit.Location = New System.Drawing.Point(18, 49)
        Me.lblSPMinVolLimit.Name = "lblSPMinVolLimit"
    End Sub

End Class
