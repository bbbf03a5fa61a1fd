Partial Class frmAVCPrint
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        Me.Label78.Size = New System.Drawing.Size(82, 13)
        Me.Label78.TabIndex = 40
        Me.Label78.Text = "% Deadband:"
        '
        'pnlShowDtuneConfig
        '
        Me.pnlShowDtuneConfig.Controls.Add(Me.Label79)
        Me.pnlShowDtuneConfig.Controls.Add(Me.lblSPDtuneVlvId)
        Me.pnlShowDtuneConfig.Controls.Add(Me.Label80)
        Me.pnlShowDtuneConfig.Controls.Add(Me.lblSPDtuneKi)
        Me.pnlShowDtuneConfig.Controls.Add(Me.lblSPDtuneKp)
        Me.pnlShowDtuneConfig.Controls.Add(Me.Label81)
        Me.pnlShowDtuneConfig.Location = New System.Drawing.Point(1054, 1200)
        Me.pnlShowDtuneConfig.Name = "pnlShowDtuneConfig"
        Me.pnlShowDtuneConfig.Size = New System.Drawing.Size(272, 64)
        Me.pnlShowDtuneConfig.TabIndex = 136
        Me.pnlShowDtuneConfig.Visible = False
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(5, 8)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(125, 13)
        Me.Label79.TabIndex = 135
        Me.Label79.Text = "Dynamic Tune VlvId:"
        '
        'lblSPDtuneVlvId
        '
        Me.lblSPDtuneVlvId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPDtuneVlvId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPDtuneVlvId.ForeColor = System.Drawing.Color.Blue
        Me.lblSPDtuneVlvId.Location = New System.Drawing.Point(132, 4)
        Me.lblSPDtuneVlvId.Name = "lblSPDtuneVlvId"
        Me.lblSPDtuneVlvId.Size = New System.Drawing.Size(132, 20)
        Me.lblSPDtuneVlvId.TabIndex = 134
        Me.lblSPDtuneVlvId.Text = "x"
        Me.lblSPDtuneVlvId.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(19, 46)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(111, 13)
        Me.Label80.TabIndex = 133
        Me.Label80.Text = "Dynamic Tune Kp:"
        '
        'lblSPDtuneKi
        '
        Me.lblSPDtuneKi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPDtuneKi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPDtuneKi.ForeColor = System.Drawing.Color.Blue
        Me.lblSPDtuneKi.Location = New System.Drawing.Point(132, 23)
        Me.lblSPDtuneKi.Name = "lblSPDtuneKi"
        Me.lblSPDtuneKi.Size = New System.Drawing.Size(132, 20)
        Me.lblSPDtuneKi.TabIndex = 44
        Me.lblSPDtuneKi.Text = "x"
        Me.lblSPDtuneKi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPDtuneKp
        '
        Me.lblSPDtuneKp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPDtuneKp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPDtuneKp.ForeColor = System.Drawing.Color.Blue
        Me.lblSPDtuneKp.Location = New System.Drawing.Point(132, 42)
        Me.lblSPDtuneKp.Name = "lblSPDtuneKp"
        Me.lblSPDtuneKp.Size = New System.Drawing.Size(132, 20)
        Me.lblSPDtuneKp.TabIndex = 132
        Me.lblSPDtuneKp.Text = "x"
        Me.lblSPDtuneKp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(23, 27)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(107, 13)
        Me.Label81.TabIndex = 47
        Me.Label81.Text = "Dynamic Tune Ki:"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(20, 71)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(131, 13)
        Me.Label84.TabIndex = 41
        Me.Label84.Text = "Stpt for Closed Valve:"
        '
        'lblSPPidP
        '
        Me.lblSPPidP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPPidP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPPidP.ForeColor = System.Drawing.Color.Blue
        Me.lblSPPidP.Location = New System.Drawing.Point(236, 27)
        Me.lblSPPidP.Name = "lblSPPidP"
        Me.lblSPPidP.Size = New System.Drawing.Size(52, 20)
        Me.lblSPPidP.TabIndex = 42
        Me.lblSPPidP.Text = "x"
        Me.lblSPPidP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(456, 49)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(16, 13)
        Me.Label85.TabIndex = 103
        Me.Label85.Text = "%"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(456, 29)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(16, 13)
        Me.Label86.TabIndex = 102
        Me.Label86.Text = "%"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(296, 47)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(101, 13)
        Me.Label91.TabIndex = 52
        Me.Label91.Text = "AVC Output Min:"
        '
        'lblSPPidI
        '
        Me.lblSPPidI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPPidI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPPidI.ForeColor = System.Drawing.Color.Blue
        Me.lblSPPidI.Location = New System.Drawing.Point(236, 46)
        Me.lblSPPidI.Name = "lblSPPidI"
        Me.lblSPPidI.Size = New System.Drawing.Size(52, 20)
        Me.lblSPPidI.TabIndex = 43
        Me.lblSPPidI.Text = "x"
        Me.lblSPPidI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(293, 29)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(104, 13)
        Me.Label92.TabIndex = 51
        Me.Label92.Text = "AVC Output Max:"
        '
        'lvlSPValveLowerLimit
        '
        Me.lvlSPValveLowerLimit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvlSPValveLowerLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvlSPValveLowerLimit.ForeColor = System.Drawing.Color.Blue
        Me.lvlSPValveLowerLimit.Location = New System.Drawing.Point(400, 45)
        Me.lvlSPValveLowerLimit.Name = "lvlSPValveLowerLimit"
        Me.lvlSPValveLowerLimit.Size = New System.Drawing.Size(52, 18)
        Me.lvlSPValveLowerLimit.TabIndex = 49
        Me.lvlSPValveLowerLimit.Text = "x"
        Me.lvlSPValveLowerLimit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPValveUpperLimit
        '
        Me.lblSPValveUpperLimit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPValveUpperLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPValveUpperLimit.ForeColor = System.Drawing.Color.Blue
        Me.lblSPValveUpperLimit.Location = New System.Drawing.Point(400, 26)
        Me.lblSPValveUpperLimit.Name = "lblSPValveUpperLimit"
        Me.lblSPValveUpperLimit.Size = New System.Drawing.Size(52, 20)
        Me.lblSPValveUpperLimit.TabIndex = 48
        Me.lblSPValveUpperLimit.Text = "x"
        Me.lblSPValveUpperLimit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(213, 31)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(19, 13)
        Me.Label93.TabIndex = 45
        Me.Label93.Text = "P:"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(217, 51)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(15, 13)
        Me.Label94.TabIndex = 46
        Me.Label94.Text = "I:"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.lblSPAo2FSOutput)
        Me.Panel6.Controls.Add(Me.Label130)
        Me.Panel6.Controls.Add(Me.lblSPAo2FaceVelocityFilter)
        Me.Panel6.Controls.Add(Me.Label132)
        Me.Panel6.Controls.Add(Me.lblSPAo2AirflowVolumeFilter)
        Me.Panel6.Controls.Add(Me.Label134)
        Me.Panel6.Controls.Add(Me.lblSPAo2SignalType)
        Me.Panel6.Controls.Add(Me.Label136)
        Me.Panel6.Controls.Add(Me.lblSPAo2SignalSource)
        Me.Panel6.Controls.Add(Me.Label138)
        Me.Panel6.Controls.Add(Me.Label139)
        Me.Panel6.Location = New System.Drawing.Point(410, 356)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(356, 88)
        Me.Panel6.TabIndex = 166
        '
        'lblSPAo2FSOutput
        '
        Me.lblSPAo2FSOutput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPAo2FSOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPAo2FSOutput.ForeColor = System.Drawing.Color.Blue
        Me.lblSPAo2FSOutput.Location = New System.Drawing.Point(248, 60)
        Me.lblSPAo2FSOutput.Name = "lblSPAo2FSOutput"
        Me.lblSPAo2FSOutput.Size = New System.Drawing.Size(80, 20)
        Me.lblSPAo2FSOutput.TabIndex = 145
        Me.lblSPAo2FSOutput.Text = "x"
        Me.lblSPAo2FSOutput.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(188, 64)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(58, 13)
        Me.Label130.TabIndex = 146
        Me.Label130.Text = "FS Output:"
        '
        'lblSPAo2FaceVelocityFilter
        '
        Me.lblSPAo2FaceVelocityFilter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPAo2FaceVelocityFilter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPAo2FaceVelocityFilter.ForeColor = System.Drawing.Color.Blue
        Me.lblSPAo2FaceVelocityFilter.Location = New System.Drawing.Point(124, 60)
        Me.lblSPAo2FaceVelocityFilter.Name = "lblSPAo2FaceVelocityFilter"
        Me.lblSPAo2FaceVelocityFilter.Size = New System.Drawing.Size(53, 20)
        Me.lblSPAo2FaceVelocityFilter.TabIndex = 143
        Me.lblSPAo2FaceVelocityFilter.Text = "x"
        Me.lblSPAo2FaceVelocityFilter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(24, 64)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(96, 13)
        Me.Label132.TabIndex = 144
        Me.Label132.Text = "Face Velocity Filter"
        '
        'lblSPAo2AirflowVolumeFilter
        '
        Me.lblSPAo2AirflowVolumeFilter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPAo2AirflowVolumeFilter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPAo2AirflowVolumeFilter.ForeColor = System.Drawing.Color.Blue
        Me.lblSPAo2AirflowVolumeFilter.Location = New System.Drawing.Point(124, 41)
        Me.lblSPAo2AirflowVolumeFilter.Name = "lblSPAo2AirflowVolumeFilter"
        Me.lblSPAo2AirflowVolumeFilter.Size = New System.Drawing.Size(53, 20)
        Me.lblSPAo2AirflowVolumeFilter.TabIndex = 141
        Me.lblSPAo2AirflowVolumeFilter.Text = "x"
        Me.lblSPAo2AirflowVolumeFilter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(20, 45)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(101, 13)
        Me.Label134.TabIndex = 142
        Me.Label134.Text = "Airflow Volume Filter"
        '
        'lblSPAo2SignalType
        '
        Me.lblSPAo2SignalType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPAo2SignalType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPAo2SignalType.ForeColor = System.Drawing.Color.Blue
        Me.lblSPAo2SignalType.Location = New System.Drawing.Point(248, 41)
        Me.lblSPAo2SignalType.Name = "lblSPAo2SignalType"
        Me.lblSPAo2SignalType.Size = New System.Drawing.Size(80, 20)
        Me.lblSPAo2SignalType.TabIndex = 139
        Me.lblSPAo2SignalType.Text = "x"
        Me.lblSPAo2SignalType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(180, 45)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(66, 13)
        Me.Label136.TabIndex = 140
        Me.Label136.Text = "Signal Type:"
        '
        'lblSPAo2SignalSource
        '
        Me.lblSPAo2SignalSource.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPAo2SignalSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPAo2SignalSource.ForeColor = System.Drawing.Color.Blue
        Me.lblSPAo2SignalSource.Location = New System.Drawing.Point(124, 22)
        Me.lblSPAo2SignalSource.Name = "lblSPAo2SignalSource"
        Me.lblSPAo2SignalSource.Size = New System.Drawing.Size(204, 20)
        Me.lblSPAo2SignalSource.TabIndex = 137
        Me.lblSPAo2SignalSource.Text = "x"
        Me.lblSPAo2SignalSource.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(44, 26)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(76, 13)
        Me.Label138.TabIndex = 138
        Me.Label138.Text = "Signal Source:"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(16, 0)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(282, 17)
        Me.Label139.TabIndex = 131
        Me.Label139.Text = "Analog Output 2 (AO-2) Configuration"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.lblSPAo1FSOutput)
        Me.Panel5.Controls.Add(Me.Label128)
        Me.Panel5.Controls.Add(Me.lblSPAo1FaceVelocityFilter)
        Me.Panel5.Controls.Add(Me.Label126)
        Me.Panel5.Controls.Add(Me.lblSPAo1AirflowVolumeFilter)
        Me.Panel5.Controls.Add(Me.Label124)
        Me.Panel5.Controls.Add(Me.lblSPAo1SignalType)
        Me.Panel5.Controls.Add(Me.Label95)
        Me.Panel5.Controls.Add(Me.lblSPAo1SignalSource)
        Me.Panel5.Controls.Add(Me.Label96)
        Me.Panel5.Controls.Add(Me.Label118)
        Me.Panel5.Location = New System.Drawing.Point(6, 356)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(404, 88)
        Me.Panel5.TabIndex = 165
        '
        'lblSPAo1FSOutput
        '
        Me.lblSPAo1FSOutput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPAo1FSOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPAo1FSOutput.ForeColor = System.Drawing.Color.Blue
        Me.lblSPAo1FSOutput.Location = New System.Drawing.Point(255, 64)
        Me.lblSPAo1FSOutput.Name = "lblSPAo1FSOutput"
        Me.lblSPAo1FSOutput.Size = New System.Drawing.Size(73, 20)
        Me.lblSPAo1FSOutput.TabIndex = 145
        Me.lblSPAo1FSOutput.Text = "x"
        Me.lblSPAo1FSOutput.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(194, 68)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(58, 13)
        Me.Label128.TabIndex = 146
        Me.Label128.Text = "FS Output:"
        '
        'lblSPAo1FaceVelocityFilter
        '
        Me.lblSPAo1FaceVelocityFilter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPAo1FaceVelocityFilter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPAo1FaceVelocityFilter.ForeColor = System.Drawing.Color.Blue
        Me.lblSPAo1FaceVelocityFilter.Location = New System.Drawing.Point(128, 64)
        Me.lblSPAo1FaceVelocityFilter.Name = "lblSPAo1FaceVelocityFilter"
        Me.lblSPAo1FaceVelocityFilter.Size = New System.Drawing.Size(55, 20)
        Me.lblSPAo1FaceVelocityFilter.TabIndex = 143
        Me.lblSPAo1FaceVelocityFilter.Text = "x"
        Me.lblSPAo1FaceVelocityFilter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(28, 68)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(96, 13)
        Me.Label126.TabIndex = 144
        Me.Label126.Text = "Face Velocity Filter"
        '
        'lblSPAo1AirflowVolumeFilter
        '
        Me.lblSPAo1AirflowVolumeFilter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPAo1AirflowVolumeFilter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPAo1AirflowVolumeFilter.ForeColor = System.Drawing.Color.Blue
        Me.lblSPAo1AirflowVolumeFilter.Location = New System.Drawing.Point(128, 45)
        Me.lblSPAo1AirflowVolumeFilter.Name = "lblSPAo1AirflowVolumeFilter"
        Me.lblSPAo1AirflowVolumeFilter.Size = New System.Drawing.Size(55, 20)
        Me.lblSPAo1AirflowVolumeFilter.TabIndex = 141
        Me.lblSPAo1AirflowVolumeFilter.Text = "x"
        Me.lblSPAo1AirflowVolumeFilter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(24, 49)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(101, 13)
        Me.Label124.TabIndex = 142
        Me.Label124.Text = "Airflow Volume Filter"
        '
        'lblSPAo1SignalType
        '
        Me.lblSPAo1SignalType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPAo1SignalType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPAo1SignalType.ForeColor = System.Drawing.Color.Blue
        Me.lblSPAo1SignalType.Location = New System.Drawing.Point(255, 45)
        Me.lblSPAo1SignalType.Name = "lblSPAo1SignalType"
        Me.lblSPAo1SignalType.Size = New System.Drawing.Size(73, 20)
        Me.lblSPAo1SignalType.TabIndex = 139
        Me.lblSPAo1SignalType.Text = "x"
        Me.lblSPAo1SignalType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(186, 49)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(66, 13)
        Me.Label95.TabIndex = 140
        Me.Label95.Text = "Signal Type:"
        '
        'lblSPAo1SignalSource
        '
        Me.lblSPAo1SignalSource.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPAo1SignalSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPAo1SignalSource.ForeColor = System.Drawing.Color.Blue
        Me.lblSPAo1SignalSource.Location = New System.Drawing.Point(128, 26)
        Me.lblSPAo1SignalSource.Name = "lblSPAo1SignalSource"
        Me.lblSPAo1SignalSource.Size = New System.Drawing.Size(200, 20)
        Me.lblSPAo1SignalSource.TabIndex = 137
        Me.lblSPAo1SignalSource.Text = "x"
        Me.lblSPAo1SignalSource.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(48, 30)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(76, 13)
        Me.Label96.TabIndex = 138
        Me.Label96.Text = "Signal Source:"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(16, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(282, 17)
        Me.Label118.TabIndex = 131
        Me.Label118.Text = "Analog Output 1 (AO-1) Configuration"
        '
        'lblSPPrintDate
        '
        Me.lblSPPrintDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPPrintDate.Location = New System.Drawing.Point(476, 16)
        Me.lblSPPrintDate.Name = "lblSPPrintDate"
        Me.lblSPPrintDate.Size = New System.Drawing.Size(262, 20)
        Me.lblSPPrintDate.TabIndex = 164
        Me.lblSPPrintDate.Text = "00/00/00"
        Me.lblSPPrintDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.lblSPBACnetPassword)
        Me.Panel3.Controls.Add(Me.Label97)
        Me.Panel3.Controls.Add(Me.Label99)
        Me.Panel3.Controls.Add(Me.lblSPPrioLevel)
        Me.Panel3.Controls.Add(Me.Label100)
        Me.Panel3.Controls.Add(Me.Label101)
        Me.Panel3.Controls.Add(Me.Label102)
        Me.Panel3.Controls.Add(Me.Label103)
        Me.Panel3.Controls.Add(Me.lblSPBacnetDefaultSetpoint)
        Me.Panel3.Controls.Add(Me.lblSPInstanceNumber)
        Me.Panel3.Controls.Add(Me.lblSPAfVolUnits)
        Me.Panel3.Controls.Add(Me.Label104)
        Me.Panel3.Controls.Add(Me.lblSPDataRate)
        Me.Panel3.Controls.Add(Me.lblSPMacAddress)
        Me.Panel3.Controls.Add(Me.rbSPBacnetInput)
        Me.Panel3.Location = New System.Drawing.Point(490, 96)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(276, 168)
        Me.Panel3.TabIndex = 163
        '
        'lblSPBACnetPassword
        '
        Me.lblSPBACnetPassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPBACnetPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPBACnetPassword.ForeColor = System.Drawing.Color.Blue
        Me.lblSPBACnetPassword.Location = New System.Drawing.Point(168, 141)
        Me.lblSPBACnetPassword.Name = "lblSPBACnetPassword"
        Me.lblSPBACnetPassword.Size = New System.Drawing.Size(96, 20)
        Me.lblSPBACnetPassword.TabIndex = 107
        Me.lblSPBACnetPassword.Text = "x"
        Me.lblSPBACnetPassword.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(64, 89)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(103, 13)
        Me.Label97.TabIndex = 36
        Me.Label97.Text = "Default Setpoint:"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(101, 145)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(65, 13)
        Me.Label99.TabIndex = 106
        Me.Label99.Text = "Password:"
        '
        'lblSPPrioLevel
        '
        Me.lblSPPrioLevel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPPrioLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPPrioLevel.ForeColor = System.Drawing.Color.Blue
        Me.lblSPPrioLevel.Location = New System.Drawing.Point(168, 122)
        Me.lblSPPrioLevel.Name = "lblSPPrioLevel"
        Me.lblSPPrioLevel.Size = New System.Drawing.Size(96, 20)
        Me.lblSPPrioLevel.TabIndex = 109
        Me.lblSPPrioLevel.Text = "x"
        Me.lblSPPrioLevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(80, 70)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(85, 13)
        Me.Label100.TabIndex = 35
        Me.Label100.Text = "AF Vol. Units:"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(37, 126)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(129, 13)
        Me.Label101.TabIndex = 108
        Me.Label101.Text = "Control Priority Level:"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(96, 51)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(69, 13)
        Me.Label102.TabIndex = 34
        Me.Label102.Text = "Data Rate:"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(80, 32)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(86, 13)
        Me.Label103.TabIndex = 33
        Me.Label103.Text = "MAC Address:"
        '
        'lblSPBacnetDefaultSetpoint
        '
        Me.lblSPBacnetDefaultSetpoint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPBacnetDefaultSetpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPBacnetDefaultSetpoint.ForeColor = System.Drawing.Color.Blue
        Me.lblSPBacnetDefaultSetpoint.Location = New System.Drawing.Point(168, 85)
        Me.lblSPBacnetDefaultSetpoint.Name = "lblSPBacnetDefaultSetpoint"
        Me.lblSPBacnetDefaultSetpoint.Size = New System.Drawing.Size(96, 20)
        Me.lblSPBacnetDefaultSetpoint.TabIndex = 32
        Me.lblSPBacnetDefaultSetpoint.Text = "x"
        Me.lblSPBacnetDefaultSetpoint.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPInstanceNumber
        '
        Me.lblSPInstanceNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPInstanceNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPInstanceNumber.ForeColor = System.Drawing.Color.Blue
        Me.lblSPInstanceNumber.Location = New System.Drawing.Point(168, 104)
        Me.lblSPInstanceNumber.Name = "lblSPInstanceNumber"
        Me.lblSPInstanceNumber.Size = New System.Drawing.Size(96, 20)
        Me.lblSPInstanceNumber.TabIndex = 105
        Me.lblSPInstanceNumber.Text = "x"
        Me.lblSPInstanceNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPAfVolUnits
        '
        Me.lblSPAfVolUnits.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPAfVolUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPAfVolUnits.ForeColor = System.Drawing.Color.Blue
        Me.lblSPAfVolUnits.Location = New System.Drawing.Point(168, 66)
        Me.lblSPAfVolUnits.Name = "lblSPAfVolUnits"
        Me.lblSPAfVolUnits.Size = New System.Drawing.Size(96, 20)
        Me.lblSPAfVolUnits.TabIndex = 31
        Me.lblSPAfVolUnits.Text = "x"
        Me.lblSPAfVolUnits.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(1, 108)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(165, 13)
        Me.Label104.TabIndex = 104
        Me.Label104.Text = "Dev. Obj. Instance Number:"
        '
        'lblSPDataRate
        '
        Me.lblSPDataRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPDataRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPDataRate.ForeColor = System.Drawing.Color.Blue
        Me.lblSPDataRate.Location = New System.Drawing.Point(168, 47)
        Me.lblSPDataRate.Name = "lblSPDataRate"
        Me.lblSPDataRate.Size = New System.Drawing.Size(96, 20)
        Me.lblSPDataRate.TabIndex = 30
        Me.lblSPDataRate.Text = "x"
        Me.lblSPDataRate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPMacAddress
        '
        Me.lblSPMacAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPMacAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPMacAddress.ForeColor = System.Drawing.Color.Blue
        Me.lblSPMacAddress.Location = New System.Drawing.Point(168, 28)
        Me.lblSPMacAddress.Name = "lblSPMacAddress"
        Me.lblSPMacAddress.Size = New System.Drawing.Size(96, 20)
        Me.lblSPMacAddress.TabIndex = 28
        Me.lblSPMacAddress.Text = "x"
        Me.lblSPMacAddress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rbSPBacnetInput
        '
        Me.rbSPBacnetInput.AutoCheck = False
        Me.rbSPBacnetInput.AutoSize = True
        Me.rbSPBacnetInput.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.rbSPBacnetInput.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.rbSPBacnetInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbSPBacnetInput.Location = New System.Drawing.Point(68, 4)
        Me.rbSPBacnetInput.Name = "rbSPBacnetInput"
        Me.rbSPBacnetInput.Size = New System.Drawing.Size(99, 17)
        Me.rbSPBacnetInput.TabIndex = 15
        Me.rbSPBacnetInput.TabStop = True
        Me.rbSPBacnetInput.Text = "BACnet MS/TP"
        Me.rbSPBacnetInput.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label153)
        Me.Panel2.Controls.Add(Me.Label152)
        Me.Panel2.Controls.Add(Me.Label151)
        Me.Panel2.Controls.Add(Me.Label150)
        Me.Panel2.Controls.Add(Me.Label106)
        Me.Panel2.Controls.Add(Me.Label109)
        Me.Panel2.Controls.Add(Me.Label110)
        Me.Panel2.Controls.Add(Me.Label111)
        Me.Panel2.Controls.Add(Me.Label114)
        Me.Panel2.Controls.Add(Me.Label115)
        Me.Panel2.Controls.Add(Me.Label116)
        Me.Panel2.Controls.Add(Me.Label119)
        Me.Panel2.Controls.Add(Me.lblSPDiClosedClosed)
        Me.Panel2.Controls.Add(Me.lblSPDiClosedOpen)
        Me.Panel2.Controls.Add(Me.lblSPDiOpenClosed)
        Me.Panel2.Controls.Add(Me.lblSPDiOpenOpen)
        Me.Panel2.Controls.Add(Me.Label123)
        Me.Panel2.Controls.Add(Me.Label125)
        Me.Panel2.Controls.Add(Me.Label127)
        Me.Panel2.Controls.Add(Me.rbSPDryContactInput)
        Me.Panel2.Location = New System.Drawing.Point(243, 96)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(247, 168)
        Me.Panel2.TabIndex = 162
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(206, 105)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(32, 13)
        Me.Label153.TabIndex = 44
        Me.Label153.Text = "CFM"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(206, 84)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(32, 13)
        Me.Label152.TabIndex = 43
        Me.Label152.Text = "CFM"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(206, 65)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(32, 13)
        Me.Label151.TabIndex = 42
        Me.Label151.Text = "CFM"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(206, 47)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(32, 13)
        Me.Label150.TabIndex = 41
        Me.Label150.Text = "CFM"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(64, 108)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(45, 13)
        Me.Label106.TabIndex = 40
        Me.Label106.Text = "Closed"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(16, 108)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(45, 13)
        Me.Label109.TabIndex = 39
        Me.Label109.Text = "Closed"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(64, 88)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(37, 13)
        Me.Label110.TabIndex = 38
        Me.Label110.Text = "Open"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(16, 88)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(45, 13)
        Me.Label111.TabIndex = 37
        Me.Label111.Text = "Closed"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(64, 68)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(45, 13)
        Me.Label114.TabIndex = 36
        Me.Label114.Text = "Closed"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(16, 68)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(37, 13)
        Me.Label115.TabIndex = 35
        Me.Label115.Text = "Open"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(64, 48)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(37, 13)
        Me.Label116.TabIndex = 34
        Me.Label116.Text = "Open"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(16, 48)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(37, 13)
        Me.Label119.TabIndex = 33
        Me.Label119.Text = "Open"
        '
        'lblSPDiClosedClosed
        '
        Me.lblSPDiClosedClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPDiClosedClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPDiClosedClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblSPDiClosedClosed.Location = New System.Drawing.Point(112, 101)
        Me.lblSPDiClosedClosed.Name = "lblSPDiClosedClosed"
        Me.lblSPDiClosedClosed.Size = New System.Drawing.Size(88, 20)
        Me.lblSPDiClosedClosed.TabIndex = 32
        Me.lblSPDiClosedClosed.Text = "x"
        Me.lblSPDiClosedClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPDiClosedOpen
        '
        Me.lblSPDiClosedOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPDiClosedOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPDiClosedOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblSPDiClosedOpen.Location = New System.Drawing.Point(112, 82)
        Me.lblSPDiClosedOpen.Name = "lblSPDiClosedOpen"
        Me.lblSPDiClosedOpen.Size = New System.Drawing.Size(88, 20)
        Me.lblSPDiClosedOpen.TabIndex = 31
        Me.lblSPDiClosedOpen.Text = "x"
        Me.lblSPDiClosedOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPDiOpenClosed
        '
        Me.lblSPDiOpenClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPDiOpenClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPDiOpenClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblSPDiOpenClosed.Location = New System.Drawing.Point(112, 63)
        Me.lblSPDiOpenClosed.Name = "lblSPDiOpenClosed"
        Me.lblSPDiOpenClosed.Size = New System.Drawing.Size(88, 20)
        Me.lblSPDiOpenClosed.TabIndex = 30
        Me.lblSPDiOpenClosed.Text = "x"
        Me.lblSPDiOpenClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPDiOpenOpen
        '
        Me.lblSPDiOpenOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPDiOpenOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPDiOpenOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblSPDiOpenOpen.Location = New System.Drawing.Point(112, 44)
        Me.lblSPDiOpenOpen.Name = "lblSPDiOpenOpen"
        Me.lblSPDiOpenOpen.Size = New System.Drawing.Size(88, 20)
        Me.lblSPDiOpenOpen.TabIndex = 28
        Me.lblSPDiOpenOpen.Text = "x"
        Me.lblSPDiOpenOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(108, 28)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(95, 13)
        Me.Label123.TabIndex = 26
        Me.Label123.Text = "AF Vol Setpoint"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(68, 28)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(31, 13)
        Me.Label125.TabIndex = 25
        Me.Label125.Text = "DI-2"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(20, 28)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(31, 13)
        Me.Label127.TabIndex = 24
        Me.Label127.Text = "DI-1"
        '
        'rbSPDryContactInput
        '
        Me.rbSPDryContactInput.AutoCheck = False
        Me.rbSPDryContactInput.AutoSize = True
        Me.rbSPDryContactInput.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.rbSPDryContactInput.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.rbSPDryContactInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbSPDryContactInput.Location = New System.Drawing.Point(68, 4)
        Me.rbSPDryContactInput.Name = "rbSPDryContactInput"
        Me.rbSPDryContactInput.Size = New System.Drawing.Size(113, 17)
        Me.rbSPDryContactInput.TabIndex = 15
        Me.rbSPDryContactInput.TabStop = True
        Me.rbSPDryContactInput.Text = "Dry Contact Inputs"
        Me.rbSPDryContactInput.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label157)
        Me.Panel1.Controls.Add(Me.Label156)
        Me.Panel1.Controls.Add(Me.Label155)
        Me.Panel1.Controls.Add(Me.Label154)
        Me.Panel1.Controls.Add(Me.Label129)
        Me.Panel1.Controls.Add(Me.Label131)
        Me.Panel1.Controls.Add(Me.Label133)
        Me.Panel1.Controls.Add(Me.Label135)
        Me.Panel1.Controls.Add(Me.lblSPAIInAfSetpointMax)
        Me.Panel1.Controls.Add(Me.lblSPAIInAfSetpointMin)
        Me.Panel1.Controls.Add(Me.lblSPAIInAfMax)
        Me.Panel1.Controls.Add(Me.lblSPAIInMax)
        Me.Panel1.Controls.Add(Me.lblSPAIInAfVolMin)
        Me.Panel1.Controls.Add(Me.lblSPAIInMin)
        Me.Panel1.Controls.Add(Me.Label137)
        Me.Panel1.Controls.Add(Me.Label140)
        Me.Panel1.Controls.Add(Me.Label141)
        Me.Panel1.Controls.Add(Me.rbSPAnalogInput)
        Me.Panel1.Controls.Add(Me.lblSPAISignalType)
        Me.Panel1.Controls.Add(Me.Label142)
        Me.Panel1.Location = New System.Drawing.Point(6, 96)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 168)
        Me.Panel1.TabIndex = 160
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(202, 128)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(32, 13)
        Me.Label157.TabIndex = 48
        Me.Label157.Text = "CFM"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
