Partial Class frmAVCPrint
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart19()
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.lblFHFieldCalVelOffset)
        Me.Panel10.Controls.Add(Me.Label178)
        Me.Panel10.Controls.Add(Me.lblFHFieldCalVolOffset)
        Me.Panel10.Controls.Add(Me.Label179)
        Me.Panel10.Controls.Add(Me.Label180)
        Me.Panel10.Location = New System.Drawing.Point(6, 337)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(308, 46)
        Me.Panel10.TabIndex = 154
        '
        'lblFHFieldCalVelOffset
        '
        Me.lblFHFieldCalVelOffset.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHFieldCalVelOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHFieldCalVelOffset.ForeColor = System.Drawing.Color.Blue
        Me.lblFHFieldCalVelOffset.Location = New System.Drawing.Point(236, 20)
        Me.lblFHFieldCalVelOffset.Name = "lblFHFieldCalVelOffset"
        Me.lblFHFieldCalVelOffset.Size = New System.Drawing.Size(64, 20)
        Me.lblFHFieldCalVelOffset.TabIndex = 147
        Me.lblFHFieldCalVelOffset.Text = "x"
        Me.lblFHFieldCalVelOffset.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.Location = New System.Drawing.Point(164, 24)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(71, 13)
        Me.Label178.TabIndex = 148
        Me.Label178.Text = "Face Velocity"
        '
        'lblFHFieldCalVolOffset
        '
        Me.lblFHFieldCalVolOffset.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHFieldCalVolOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHFieldCalVolOffset.ForeColor = System.Drawing.Color.Blue
        Me.lblFHFieldCalVolOffset.Location = New System.Drawing.Point(92, 20)
        Me.lblFHFieldCalVolOffset.Name = "lblFHFieldCalVolOffset"
        Me.lblFHFieldCalVolOffset.Size = New System.Drawing.Size(56, 20)
        Me.lblFHFieldCalVolOffset.TabIndex = 145
        Me.lblFHFieldCalVolOffset.Text = "x"
        Me.lblFHFieldCalVolOffset.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.Location = New System.Drawing.Point(16, 24)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(76, 13)
        Me.Label179.TabIndex = 146
        Me.Label179.Text = "Airflow Volume"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.Location = New System.Drawing.Point(8, 0)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(185, 17)
        Me.Label180.TabIndex = 132
        Me.Label180.Text = "Field Calibration Factors"
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.lblFHPurgeConfig)
        Me.Panel12.Controls.Add(Me.Label181)
        Me.Panel12.Location = New System.Drawing.Point(6, 293)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(308, 44)
        Me.Panel12.TabIndex = 153
        '
        'lblFHPurgeConfig
        '
        Me.lblFHPurgeConfig.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHPurgeConfig.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHPurgeConfig.ForeColor = System.Drawing.Color.Blue
        Me.lblFHPurgeConfig.Location = New System.Drawing.Point(12, 20)
        Me.lblFHPurgeConfig.Name = "lblFHPurgeConfig"
        Me.lblFHPurgeConfig.Size = New System.Drawing.Size(288, 20)
        Me.lblFHPurgeConfig.TabIndex = 138
        Me.lblFHPurgeConfig.Text = "x"
        Me.lblFHPurgeConfig.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.Location = New System.Drawing.Point(8, 0)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(153, 17)
        Me.Label181.TabIndex = 132
        Me.Label181.Text = "Purge Configuration"
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label182)
        Me.Panel13.Controls.Add(Me.Label183)
        Me.Panel13.Controls.Add(Me.Label184)
        Me.Panel13.Controls.Add(Me.Label185)
        Me.Panel13.Controls.Add(Me.Label186)
        Me.Panel13.Controls.Add(Me.Label187)
        Me.Panel13.Controls.Add(Me.Label188)
        Me.Panel13.Controls.Add(Me.Label189)
        Me.Panel13.Controls.Add(Me.lblFHSetpointOffset)
        Me.Panel13.Controls.Add(Me.lblFHDeadband)
        Me.Panel13.Controls.Add(Me.lblFHCloseValveSetpoint)
        Me.Panel13.Controls.Add(Me.lblFHPidP)
        Me.Panel13.Controls.Add(Me.lblFHPidI)
        Me.Panel13.Controls.Add(Me.lvlFHValveLowerLimit)
        Me.Panel13.Controls.Add(Me.lblFHValveUpperLimit)
        Me.Panel13.Location = New System.Drawing.Point(246, 115)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(240, 178)
        Me.Panel13.TabIndex = 152
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.Location = New System.Drawing.Point(140, 112)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(17, 13)
        Me.Label182.TabIndex = 158
        Me.Label182.Text = "P:"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.Location = New System.Drawing.Point(144, 132)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(13, 13)
        Me.Label183.TabIndex = 157
        Me.Label183.Text = "I:"
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.Location = New System.Drawing.Point(20, 73)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(136, 13)
        Me.Label184.TabIndex = 156
        Me.Label184.Text = "% Control Output Max Limit:"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.Location = New System.Drawing.Point(84, 150)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(73, 13)
        Me.Label185.TabIndex = 155
        Me.Label185.Text = "Close @ SP <"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(24, 93)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(133, 13)
        Me.Label186.TabIndex = 154
        Me.Label186.Text = "% Control Output Min Limit:"
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.Location = New System.Drawing.Point(88, 55)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(71, 13)
        Me.Label187.TabIndex = 153
        Me.Label187.Text = "% Deadband:"
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.Location = New System.Drawing.Point(76, 35)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(80, 13)
        Me.Label188.TabIndex = 152
        Me.Label188.Text = "Setpoint Offset:"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.Location = New System.Drawing.Point(4, 0)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(222, 17)
        Me.Label189.TabIndex = 132
        Me.Label189.Text = "Controller Tuning Parameters"
        '
        'lblFHSetpointOffset
        '
        Me.lblFHSetpointOffset.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHSetpointOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHSetpointOffset.ForeColor = System.Drawing.Color.Blue
        Me.lblFHSetpointOffset.Location = New System.Drawing.Point(160, 32)
        Me.lblFHSetpointOffset.Name = "lblFHSetpointOffset"
        Me.lblFHSetpointOffset.Size = New System.Drawing.Size(40, 20)
        Me.lblFHSetpointOffset.TabIndex = 36
        Me.lblFHSetpointOffset.Text = "x"
        Me.lblFHSetpointOffset.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHDeadband
        '
        Me.lblFHDeadband.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHDeadband.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHDeadband.ForeColor = System.Drawing.Color.Blue
        Me.lblFHDeadband.Location = New System.Drawing.Point(160, 51)
        Me.lblFHDeadband.Name = "lblFHDeadband"
        Me.lblFHDeadband.Size = New System.Drawing.Size(40, 20)
        Me.lblFHDeadband.TabIndex = 37
        Me.lblFHDeadband.Text = "x"
        Me.lblFHDeadband.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHCloseValveSetpoint
        '
        Me.lblFHCloseValveSetpoint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHCloseValveSetpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHCloseValveSetpoint.ForeColor = System.Drawing.Color.Blue
        Me.lblFHCloseValveSetpoint.Location = New System.Drawing.Point(160, 146)
        Me.lblFHCloseValveSetpoint.Name = "lblFHCloseValveSetpoint"
        Me.lblFHCloseValveSetpoint.Size = New System.Drawing.Size(40, 20)
        Me.lblFHCloseValveSetpoint.TabIndex = 38
        Me.lblFHCloseValveSetpoint.Text = "x"
        Me.lblFHCloseValveSetpoint.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHPidP
        '
        Me.lblFHPidP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHPidP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHPidP.ForeColor = System.Drawing.Color.Blue
        Me.lblFHPidP.Location = New System.Drawing.Point(160, 108)
        Me.lblFHPidP.Name = "lblFHPidP"
        Me.lblFHPidP.Size = New System.Drawing.Size(40, 20)
        Me.lblFHPidP.TabIndex = 42
        Me.lblFHPidP.Text = "x"
        Me.lblFHPidP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHPidI
        '
        Me.lblFHPidI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHPidI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHPidI.ForeColor = System.Drawing.Color.Blue
        Me.lblFHPidI.Location = New System.Drawing.Point(160, 127)
        Me.lblFHPidI.Name = "lblFHPidI"
        Me.lblFHPidI.Size = New System.Drawing.Size(40, 20)
        Me.lblFHPidI.TabIndex = 43
        Me.lblFHPidI.Text = "x"
        Me.lblFHPidI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lvlFHValveLowerLimit
        '
        Me.lvlFHValveLowerLimit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvlFHValveLowerLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvlFHValveLowerLimit.ForeColor = System.Drawing.Color.Blue
        Me.lvlFHValveLowerLimit.Location = New System.Drawing.Point(160, 89)
        Me.lvlFHValveLowerLimit.Name = "lvlFHValveLowerLimit"
        Me.lvlFHValveLowerLimit.Size = New System.Drawing.Size(40, 20)
        Me.lvlFHValveLowerLimit.TabIndex = 49
        Me.lvlFHValveLowerLimit.Text = "x"
        Me.lvlFHValveLowerLimit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHValveUpperLimit
        '
        Me.lblFHValveUpperLimit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHValveUpperLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHValveUpperLimit.ForeColor = System.Drawing.Color.Blue
        Me.lblFHValveUpperLimit.Location = New System.Drawing.Point(160, 70)
        Me.lblFHValveUpperLimit.Name = "lblFHValveUpperLimit"
        Me.lblFHValveUpperLimit.Size = New System.Drawing.Size(40, 20)
        Me.lblFHValveUpperLimit.TabIndex = 48
        Me.lblFHValveUpperLimit.Text = "x"
        Me.lblFHValveUpperLimit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.lblFHAo2FSOutput)
        Me.Panel14.Controls.Add(Me.Label190)
        Me.Panel14.Controls.Add(Me.lblFHAo2FaceVelocityFilter)
        Me.Panel14.Controls.Add(Me.Label191)
        Me.Panel14.Controls.Add(Me.lblFHAo2AirflowVolumeFilter)
        Me.Panel14.Controls.Add(Me.Label192)
        Me.Panel14.Controls.Add(Me.lblFHAo2SignalType)
        Me.Panel14.Controls.Add(Me.Label193)
        Me.Panel14.Controls.Add(Me.lblFHAo2SignalSource)
        Me.Panel14.Controls.Add(Me.Label194)
        Me.Panel14.Controls.Add(Me.Label195)
        Me.Panel14.Location = New System.Drawing.Point(486, 207)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(288, 86)
        Me.Panel14.TabIndex = 151
        '
        'lblFHAo2FSOutput
        '
        Me.lblFHAo2FSOutput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHAo2FSOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHAo2FSOutput.ForeColor = System.Drawing.Color.Blue
        Me.lblFHAo2FSOutput.Location = New System.Drawing.Point(224, 61)
        Me.lblFHAo2FSOutput.Name = "lblFHAo2FSOutput"
        Me.lblFHAo2FSOutput.Size = New System.Drawing.Size(60, 20)
        Me.lblFHAo2FSOutput.TabIndex = 145
        Me.lblFHAo2FSOutput.Text = "x"
        Me.lblFHAo2FSOutput.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.Location = New System.Drawing.Point(162, 65)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(58, 13)
        Me.Label190.TabIndex = 146
        Me.Label190.Text = "FS Output:"
        '
        'lblFHAo2FaceVelocityFilter
        '
        Me.lblFHAo2FaceVelocityFilter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHAo2FaceVelocityFilter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHAo2FaceVelocityFilter.ForeColor = System.Drawing.Color.Blue
        Me.lblFHAo2FaceVelocityFilter.Location = New System.Drawing.Point(108, 60)
        Me.lblFHAo2FaceVelocityFilter.Name = "lblFHAo2FaceVelocityFilter"
        Me.lblFHAo2FaceVelocityFilter.Size = New System.Drawing.Size(40, 20)
        Me.lblFHAo2FaceVelocityFilter.TabIndex = 143
        Me.lblFHAo2FaceVelocityFilter.Text = "x"
        Me.lblFHAo2FaceVelocityFilter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.Location = New System.Drawing.Point(8, 64)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(96, 13)
        Me.Label191.TabIndex = 144
        Me.Label191.Text = "Face Velocity Filter"
        '
        'lblFHAo2AirflowVolumeFilter
        '
        Me.lblFHAo2AirflowVolumeFilter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHAo2AirflowVolumeFilter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHAo2AirflowVolumeFilter.ForeColor = System.Drawing.Color.Blue
        Me.lblFHAo2AirflowVolumeFilter.Location = New System.Drawing.Point(108, 41)
        Me.lblFHAo2AirflowVolumeFilter.Name = "lblFHAo2AirflowVolumeFilter"
        Me.lblFHAo2AirflowVolumeFilter.Size = New System.Drawing.Size(40, 20)
        Me.lblFHAo2AirflowVolumeFilter.TabIndex = 141
        Me.lblFHAo2AirflowVolumeFilter.Text = "x"
        Me.lblFHAo2AirflowVolumeFilter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.Location = New System.Drawing.Point(4, 45)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(101, 13)
        Me.Label192.TabIndex = 142
        Me.Label192.Text = "Airflow Volume Filter"
        '
        'lblFHAo2SignalType
        '
        Me.lblFHAo2SignalType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHAo2SignalType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHAo2SignalType.ForeColor = System.Drawing.Color.Blue
        Me.lblFHAo2SignalType.Location = New System.Drawing.Point(224, 42)
        Me.lblFHAo2SignalType.Name = "lblFHAo2SignalType"
        Me.lblFHAo2SignalType.Size = New System.Drawing.Size(60, 20)
        Me.lblFHAo2SignalType.TabIndex = 139
        Me.lblFHAo2SignalType.Text = "x"
        Me.lblFHAo2SignalType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.Location = New System.Drawing.Point(154, 46)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(66, 13)
        Me.Label193.TabIndex = 140
        Me.Label193.Text = "Signal Type:"
        '
        'lblFHAo2SignalSource
        '
        Me.lblFHAo2SignalSource.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHAo2SignalSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHAo2SignalSource.ForeColor = System.Drawing.Color.Blue
        Me.lblFHAo2SignalSource.Location = New System.Drawing.Point(80, 22)
        Me.lblFHAo2SignalSource.Name = "lblFHAo2SignalSource"
        Me.lblFHAo2SignalSource.Size = New System.Drawing.Size(204, 20)
        Me.lblFHAo2SignalSource.TabIndex = 137
        Me.lblFHAo2SignalSource.Text = "x"
        Me.lblFHAo2SignalSource.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.Location = New System.Drawing.Point(0, 26)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(76, 13)
        Me.Label194.TabIndex = 138
        Me.Label194.Text = "Signal Source:"
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.Location = New System.Drawing.Point(0, 0)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(282, 17)
        Me.Label195.TabIndex = 131
        Me.Label195.Text = "Analog Output 2 (AO-2) Configuration"
        '
        'Panel15
        '
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.lblFHAo1FSOutput)
        Me.Panel15.Controls.Add(Me.Label196)
        Me.Panel15.Controls.Add(Me.lblFHAo1FaceVelocityFilter)
        Me.Panel15.Controls.Add(Me.Label197)
        Me.Panel15.Controls.Add(Me.lblFHAo1AirflowVolumeFilter)
        Me.Panel15.Controls.Add(Me.Label198)
        Me.Panel15.Controls.Add(Me.lblFHAo1SignalType)
        Me.Panel15.Controls.Add(Me.Label199)
        Me.Panel15.Controls.Add(Me.lblFHAo1SignalSource)
        Me.Panel15.Controls.Add(Me.Label200)
        Me.Panel15.Controls.Add(Me.Label201)
        Me.Panel15.Location = New System.Drawing.Point(486, 115)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(288, 92)
        Me.Panel15.TabIndex = 150
        '
        'lblFHAo1FSOutput
        '
        Me.lblFHAo1FSOutput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHAo1FSOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHAo1FSOutput.ForeColor = System.Drawing.Color.Blue
        Me.lblFHAo1FSOutput.Location = New System.Drawing.Point(224, 64)
        Me.lblFHAo1FSOutput.Name = "lblFHAo1FSOutput"
        Me.lblFHAo1FSOutput.Size = New System.Drawing.Size(60, 20)
        Me.lblFHAo1FSOutput.TabIndex = 145
        Me.lblFHAo1FSOutput.Text = "x"
        Me.lblFHAo1FSOutput.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.Location = New System.Drawing.Point(162, 68)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(58, 13)
        Me.Label196.TabIndex = 146
        Me.Label196.Text = "FS Output:"
        '
        'lblFHAo1FaceVelocityFilter
        '
        Me.lblFHAo1FaceVelocityFilter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHAo1FaceVelocityFilter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHAo1FaceVelocityFilter.ForeColor = System.Drawing.Color.Blue
        Me.lblFHAo1FaceVelocityFilter.Location = New System.Drawing.Point(108, 64)
        Me.lblFHAo1FaceVelocityFilter.Name = "lblFHAo1FaceVelocityFilter"
        Me.lblFHAo1FaceVelocityFilter.Size = New System.Drawing.Size(44, 20)
        Me.lblFHAo1FaceVelocityFilter.TabIndex = 143
        Me.lblFHAo1FaceVelocityFilter.Text = "x"
        Me.lblFHAo1FaceVelocityFilter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.Location = New System.Drawing.Point(8, 68)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(96, 13)
        Me.Label197.TabIndex = 144
        Me.Label197.Text = "Face Velocity Filter"
        '
        'lblFHAo1AirflowVolumeFilter
        '
        Me.lblFHAo1AirflowVolumeFilter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHAo1AirflowVolumeFilter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHAo1AirflowVolumeFilter.ForeColor = System.Drawing.Color.Blue
        Me.lblFHAo1AirflowVolumeFilter.Location = New System.Drawing.Point(108, 45)
        Me.lblFHAo1AirflowVolumeFilter.Name = "lblFHAo1AirflowVolumeFilter"
        Me.lblFHAo1AirflowVolumeFilter.Size = New System.Drawing.Size(44, 20)
        Me.lblFHAo1AirflowVolumeFilter.TabIndex = 141
        Me.lblFHAo1AirflowVolumeFilter.Text = "x"
        Me.lblFHAo1AirflowVolumeFilter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.Location = New System.Drawing.Point(4, 49)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(101, 13)
        Me.Label198.TabIndex = 142
        Me.Label198.Text = "Airflow Volume Filter"
        '
        'lblFHAo1SignalType
        '
        Me.lblFHAo1SignalType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHAo1SignalType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHAo1SignalType.ForeColor = System.Drawing.Color.Blue
        Me.lblFHAo1SignalType.Location = New System.Drawing.Point(224, 45)
        Me.lblFHAo1SignalType.Name = "lblFHAo1SignalType"
        Me.lblFHAo1SignalType.Size = New System.Drawing.Size(60, 20)
        Me.lblFHAo1SignalType.TabIndex = 139
        Me.lblFHAo1SignalType.Text = "x"
        Me.lblFHAo1SignalType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.Location = New System.Drawing.Point(154, 49)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(66, 13)
        Me.Label199.TabIndex = 140
        Me.Label199.Text = "Signal Type:"
        '
        'lblFHAo1SignalSource
        '
        Me.lblFHAo1SignalSource.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHAo1SignalSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHAo1SignalSource.ForeColor = System.Drawing.Color.Blue
        Me.lblFHAo1SignalSource.Location = New System.Drawing.Point(84, 26)
        Me.lblFHAo1SignalSource.Name = "lblFHAo1SignalSource"
        Me.lblFHAo1SignalSource.Size = New System.Drawing.Size(200, 20)
        Me.lblFHAo1SignalSource.TabIndex = 137
        Me.lblFHAo1SignalSource.Text = "x"
        Me.lblFHAo1SignalSource.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.Location = New System.Drawing.Point(4, 30)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(76, 13)
        Me.Label200.TabIndex = 138
        Me.Label200.Text = "Signal Source:"
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.Location = New System.Drawing.Point(0, 0)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(282, 17)
        Me.Label201.TabIndex = 131
        Me.Label201.Text = "Analog Output 1 (AO-1) Configuration"
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.Label202)
        Me.Panel16.Controls.Add(Me.lblFHAlarmRelayNormalCondition)
        Me.Panel16.Controls.Add(Me.lblFHSashPositionAlarmOutDelay)
        Me.Panel16.Controls.Add(Me.lblFHSashPositionAlarmInDelay)
        Me.Panel16.Controls.Add(Me.lblFHSetpointVolDevAlarmOutDelay)
        Me.Panel16.Controls.Add(Me.lblFHSetpointVolDevAlarmInDelay)
        Me.Panel16.Controls.Add(Me.lblFHVolAlarmOutDelay)
        Me.Panel16.Controls.Add(Me.lblFHVolAlarmInDelay)
        Me.Panel16.Controls.Add(Me.lblFHSetpointVelDevAlarmOutDelay)
        Me.Panel16.Controls.Add(Me.lblFHSetpointVelDevAlarmInDelay)
        Me.Panel16.Controls.Add(Me.lblFHVelAlarmOutDelay)
        Me.Panel16.Controls.Add(Me.lblFHVelAlarmInDelay)
        Me.Panel16.Controls.Add(Me.Label203)
        Me.Panel16.Controls.Add(Me.Label204)
        Me.Panel16.Controls.Add(Me.Label205)
        Me.Panel16.Controls.Add(Me.Label206)
        Me.Panel16.Controls.Add(Me.lblFHSashPositionAlarmClosedClosed)
        Me.Panel16.Controls.Add(Me.lblFHSashPositionAlarmOpenClosed)
        Me.Panel16.Controls.Add(Me.lblFHSashPositionAlarmClosedOpen)
        Me.Panel16.Controls.Add(Me.lblFHSashPositionAlarmOpenOpen)
        Me.Panel16.Controls.Add(Me.lblFHSashPositionAlarmEnableState)
        Me.Panel16.Controls.Add(Me.Label207)
        Me.Panel16.Controls.Add(Me.Label208)
        Me.Panel16.Controls.Add(Me.lblFHVolSetpointDevClosedClosed)
        Me.Panel16.Controls.Add(Me.lblFHVolSetpointDevOpenClosed)
        Me.Panel16.Controls.Add(Me.lblFHVolSetpointDevClosedOpen)
        Me.Panel16.Controls.Add(Me.lblFHVolSetpointDevOpenOpen)
        Me.Panel16.Controls.Add(Me.lblFHVolSetpointDeviationAlarmEnableState)
        Me.Panel16.Controls.Add(Me.lblFHVolAlarmEnableState)
        Me.Panel16.Controls.Add(Me.Label209)
        Me.Panel16.Controls.Add(Me.Label210)
        Me.Panel16.Controls.Add(Me.lblFHHighVolClosedClosed)
        Me.Panel16.Controls.Add(Me.lblFHHighVolOpenClosed)
        Me.Panel16.Controls.Add(Me.lblFHHighVolClosedOpen)
        Me.Panel16.Controls.Add(Me.lblFHHighVolOpenOpen)
        Me.Panel16.Controls.Add(Me.lblFHLowVolClosedClosed)
        Me.Panel16.Controls.Add(Me.lblFHLowVolOpenClosed)
        Me.Panel16.Controls.Add(Me.lblFHLowVolClosedOpen)
        Me.Panel16.Controls.Add(Me.lblFHLowVolOpenOpen)
        Me.Panel16.Controls.Add(Me.Label211)
        Me.Panel16.Controls.Add(Me.Label212)
        Me.Panel16.Controls.Add(Me.lblFHFaceVelSetpointDevClosedClosed)
        Me.Panel16.Controls.Add(Me.lblFHFaceVelSetpointDevOpenClosed)
        Me.Panel16.Controls.Add(Me.lblFHFaceVelSetpointDevClosedOpen)
        Me.Panel16.Controls.Add(Me.lblFHFaceVelSetpointDevOpenOpen)
        Me.Panel16.Controls.Add(Me.lblFHVelSetpointDeviationAlarmEnableState)
        Me.Panel16.Controls.Add(Me.lblFHVelAlarmEnableState)
        Me.Panel16.Controls.Add(Me.Label213)
        Me.Panel16.Controls.Add(Me.lbl64)
        Me.Panel16.Controls.Add(Me.lblFHHighVelClosedClosed)
        Me.Panel16.Controls.Add(Me.lblFHHighVelOpenClosed)
        Me.Panel16.Controls.Add(Me.lblFHHighVelClosedOpen)
        Me.Panel16.Controls.Add(Me.lblFHHighVelOpenOpen)
        Me.Panel16.Controls.Add(Me.lblFHLowVelClosedClosed)
        Me.Panel16.Controls.Add(Me.lblFHLowVelOpenClosed)
        Me.Panel16.Controls.Add(Me.lblFHLowVelClosedOpen)
        Me.Panel16.Controls.Add(Me.lblFHLowVelOpenOpen)
        Me.Panel16.Controls.Add(Me.Label214)
        Me.Panel16.Controls.Add(Me.Label215)
        Me.Panel16.Controls.Add(Me.Label216)
        Me.Panel16.Controls.Add(Me.Label217)
        Me.Panel16.Controls.Add(Me.Label218)
        Me.Panel16.Controls.Add(Me.Label219)
        Me.Panel16.Controls.Add(Me.Label220)
        Me.Panel16.Controls.Add(Me.Label221)
        Me.Panel16.Controls.Add(Me.Label222)
        Me.Panel16.Controls.Add(Me.Label223)
        Me.Panel16.Controls.Add(Me.lblFHDi2EnableDisable)
        Me.Panel16.Controls.Add(Me.lblFHDi1EnableDisable)
        Me.Panel16.Controls.Add(Me.Label224)
        Me.Panel16.Location = New System.Drawing.Point(6, 576)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(768, 207)
        Me.Panel16.TabIndex = 149
        '
        'Label202
        '
        Me.Label202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label202.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.Location = New System.Drawing.Point(676, 11)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(80, 72)
        Me.Label202.TabIndex = 215
        Me.Label202.Text = "Alarm Relay Normal Condition"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHAlarmRelayNormalCondition
        '
        Me.lblFHAlarmRelayNormalCondition.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHAlarmRelayNormalCondition.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHAlarmRelayNormalCondition.ForeColor = System.Drawing.Color.Blue
        Me.lblFHAlarmRelayNormalCondition.Location = New System.Drawing.Point(676, 83)
        Me.lblFHAlarmRelayNormalCondition.Name = "lblFHAlarmRelayNormalCondition"
        Me.lblFHAlarmRelayNormalCondition.Size = New System.Drawing.Size(80, 115)
        Me.lblFHAlarmRelayNormalCondition.TabIndex = 214
        Me.lblFHAlarmRelayNormalCondition.Text = "x"
        Me.lblFHAlarmRelayNormalCondition.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHSashPositionAlarmOutDelay
        '
        Me.lblFHSashPositionAlarmOutDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHSashPositionAlarmOutDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHSashPositionAlarmOutDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblFHSashPositionAlarmOutDelay.Location = New System.Drawing.Point(596, 159)
        Me.lblFHSashPositionAlarmOutDelay.Name = "lblFHSashPositionAlarmOutDelay"
        Me.lblFHSashPositionAlarmOutDelay.Size = New System.Drawing.Size(80, 20)
        Me.lblFHSashPositionAlarmOutDelay.TabIndex = 213
        Me.lblFHSashPositionAlarmOutDelay.Text = "x"
        Me.lblFHSashPositionAlarmOutDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHSashPositionAlarmInDelay
        '
        Me.lblFHSashPositionAlarmInDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHSashPositionAlarmInDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHSashPositionAlarmInDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblFHSashPositionAlarmInDelay.Location = New System.Drawing.Point(596, 178)
        Me.lblFHSashPositionAlarmInDelay.Name = "lblFHSashPositionAlarmInDelay"
        Me.lblFHSashPositionAlarmInDelay.Size = New System.Drawing.Size(80, 20)
        Me.lblFHSashPositionAlarmInDelay.TabIndex = 212
        Me.lblFHSashPositionAlarmInDelay.Text = "x"
        Me.lblFHSashPositionAlarmInDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHSetpointVolDevAlarmOutDelay
        '
        Me.lblFHSetpointVolDevAlarmOutDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHSetpointVolDevAlarmOutDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHSetpointVolDevAlarmOutDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblFHSetpointVolDevAlarmOutDelay.Location = New System.Drawing.Point(496, 159)
        Me.lblFHSetpointVolDevAlarmOutDelay.Name = "lblFHSetpointVolDevAlarmOutDelay"
        Me.lblFHSetpointVolDevAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.lblFHSetpointVolDevAlarmOutDelay.TabIndex = 211
        Me.lblFHSetpointVolDevAlarmOutDelay.Text = "x"
        Me.lblFHSetpointVolDevAlarmOutDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHSetpointVolDevAlarmInDelay
        '
        Me.lblFHSetpointVolDevAlarmInDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHSetpointVolDevAlarmInDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHSetpointVolDevAlarmInDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblFHSetpointVolDevAlarmInDelay.Location = New System.Drawing.Point(496, 178)
        Me.lblFHSetpointVolDevAlarmInDelay.Name = "lblFHSetpointVolDevAlarmInDelay"
        Me.lblFHSetpointVolDevAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.lblFHSetpointVolDevAlarmInDelay.TabIndex = 210
        Me.lblFHSetpointVolDevAlarmInDelay.Text = "x"
        Me.lblFHSetpointVolDevAlarmInDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHVolAlarmOutDelay
        '
        Me.lblFHVolAlarmOutDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHVolAlarmOutDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHVolAlarmOutDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblFHVolAlarmOutDelay.Location = New System.Drawing.Point(376, 159)
        Me.lblFHVolAlarmOutDelay.Name = "lblFHVolAlarmOutDelay"
        Me.lblFHVolAlarmOutDelay.Size = New System.Drawing.Size(120, 20)
        Me.lblFHVolAlarmOutDelay.TabIndex = 209
        Me.lblFHVolAlarmOutDelay.Text = "x"
        Me.lblFHVolAlarmOutDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHVolAlarmInDelay
        '
        Me.lblFHVolAlarmInDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHVolAlarmInDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHVolAlarmInDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblFHVolAlarmInDelay.Location = New System.Drawing.Point(376, 178)
        Me.lblFHVolAlarmInDelay.Name = "lblFHVolAlarmInDelay"
        Me.lblFHVolAlarmInDelay.Size = New System.Drawing.Size(120, 20)
        Me.lblFHVolAlarmInDelay.TabIndex = 208
        Me.lblFHVolAlarmInDelay.Text = "x"
        Me.lblFHVolAlarmInDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHSetpointVelDevAlarmOutDelay
        '
        Me.lblFHSetpointVelDevAlarmOutDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHSetpointVelDevAlarmOutDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHSetpointVelDevAlarmOutDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblFHSetpointVelDevAlarmOutDelay.Location = New System.Drawing.Point(276, 159)
        Me.lblFHSetpointVelDevAlarmOutDelay.Name = "lblFHSetpointVelDevAlarmOutDelay"
        Me.lblFHSetpointVelDevAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.lblFHSetpointVelDevAlarmOutDelay.TabIndex = 205
        Me.lblFHSetpointVelDevAlarmOutDelay.Text = "x"
        Me.lblFHSetpointVelDevAlarmOutDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHSetpointVelDevAlarmInDelay
        '
        Me.lblFHSetpointVelDevAlarmInDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHSetpointVelDevAlarmInDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHSetpointVelDevAlarmInDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblFHSetpointVelDevAlarmInDelay.Location = New System.Drawing.Point(276, 178)
        Me.lblFHSetpointVelDevAlarmInDelay.Name = "lblFHSetpointVelDevAlarmInDelay"
        Me.lblFHSetpointVelDevAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.lblFHSetpointVelDevAlarmInDelay.TabIndex = 204
        Me.lblFHSetpointVelDevAlarmInDelay.Text = "x"
        Me.lblFHSetpointVelDevAlarmInDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHVelAlarmOutDelay
        '
        Me.lblFHVelAlarmOutDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHVelAlarmOutDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHVelAlarmOutDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblFHVelAlarmOutDelay.Location = New System.Drawing.Point(156, 159)
        Me.lblFHVelAlarmOutDelay.Name = "lblFHVelAlarmOutDelay"
        Me.lblFHVelAlarmOutDelay.Size = New System.Drawing.Size(120, 20)
        Me.lblFHVelAlarmOutDelay.TabIndex = 203
        Me.lblFHVelAlarmOutDelay.Text = "x"
        Me.lblFHVelAlarmOutDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHVelAlarmInDelay
        '
        Me.lblFHVelAlarmInDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHVelAlarmInDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHVelAlarmInDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblFHVelAlarmInDelay.Location = New System.Drawing.Point(156, 178)
        Me.lblFHVelAlarmInDelay.Name = "lblFHVelAlarmInDelay"
        Me.lblFHVelAlarmInDelay.Size = New System.Drawing.Size(120, 20)
        Me.lblFHVelAlarmInDelay.TabIndex = 202
        Me.lblFHVelAlarmInDelay.Text = "x"
        Me.lblFHVelAlarmInDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label203
        '
        Me.Label203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label203.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.Location = New System.Drawing.Point(36, 178)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(120, 20)
        Me.Label203.TabIndex = 199
        Me.Label203.Text = "Alarm Out-Delay (sec.)"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label204
        '
        Me.Label204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label204.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.Location = New System.Drawing.Point(36, 159)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(120, 20)
        Me.Label204.TabIndex = 198
        Me.Label204.Text = "Alarm In-Delay (sec.)"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label205
        '
        Me.Label205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label205.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.Location = New System.Drawing.Point(596, 11)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(80, 20)
        Me.Label205.TabIndex = 197
        Me.Label205.Text = "Sash Alarm"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label206
        '
        Me.Label206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label206.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.Location = New System.Drawing.Point(596, 51)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(80, 32)
        Me.Label206.TabIndex = 196
        Me.Label206.Text = "Sash Position % Open"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHSashPositionAlarmClosedClosed
        '
        Me.lblFHSashPositionAlarmClosedClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHSashPositionAlarmClosedClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHSashPositionAlarmClosedClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblFHSashPositionAlarmClosedClosed.Location = New System.Drawing.Point(596, 140)
        Me.lblFHSashPositionAlarmClosedClosed.Name = "lblFHSashPositionAlarmClosedClosed"
        Me.lblFHSashPositionAlarmClosedClosed.Size = New System.Drawing.Size(80, 20)
        Me.lblFHSashPositionAlarmClosedClosed.TabIndex = 195
        Me.lblFHSashPositionAlarmClosedClosed.Text = "x"
        Me.lblFHSashPositionAlarmClosedClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHSashPositionAlarmOpenClosed
        '
        Me.lblFHSashPositionAlarmOpenClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHSashPositionAlarmOpenClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHSashPositionAlarmOpenClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblFHSashPositionAlarmOpenClosed.Location = New System.Drawing.Point(596, 121)
        Me.lblFHSashPositionAlarmOpenClosed.Name = "lblFHSashPositionAlarmOpenClosed"
        Me.lblFHSashPositionAlarmOpenClosed.Size = New System.Drawing.Size(80, 20)
        Me.lblFHSashPositionAlarmOpenClosed.TabIndex = 194
        Me.lblFHSashPositionAlarmOpenClosed.Text = "x"
        Me.lblFHSashPositionAlarmOpenClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHSashPositionAlarmClosedOpen
        '
        Me.lblFHSashPositionAlarmClosedOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHSashPositionAlarmClosedOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHSashPositionAlarmClosedOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblFHSashPositionAlarmClosedOpen.Location = New System.Drawing.Point(596, 102)
        Me.lblFHSashPositionAlarmClosedOpen.Name = "lblFHSashPositionAlarmClosedOpen"
        Me.lblFHSashPositionAlarmClosedOpen.Size = New System.Drawing.Size(80, 20)
        Me.lblFHSashPositionAlarmClosedOpen.TabIndex = 193
        Me.lblFHSashPositionAlarmClosedOpen.Text = "x"
        Me.lblFHSashPositionAlarmClosedOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHSashPositionAlarmOpenOpen
        '
        Me.lblFHSashPositionAlarmOpenOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHSashPositionAlarmOpenOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHSashPositionAlarmOpenOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblFHSashPositionAlarmOpenOpen.Location = New System.Drawing.Point(596, 83)
        Me.lblFHSashPositionAlarmOpenOpen.Name = "lblFHSashPositionAlarmOpenOpen"
        Me.lblFHSashPositionAlarmOpenOpen.Size = New System.Drawing.Size(80, 20)
        Me.lblFHSashPositionAlarmOpenOpen.TabIndex = 192
        Me.lblFHSashPositionAlarmOpenOpen.Text = "x"
        Me.lblFHSashPositionAlarmOpenOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHSashPositionAlarmEnableState
        '
        Me.lblFHSashPositionAlarmEnableState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHSashPositionAlarmEnableState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHSashPositionAlarmEnableState.ForeColor = System.Drawing.Color.Blue
        Me.lblFHSashPositionAlarmEnableState.Location = New System.Drawing.Point(596, 31)
        Me.lblFHSashPositionAlarmEnableState.Name = "lblFHSashPositionAlarmEnableState"
    End Sub

End Class
