Partial Class frmAVR6Print
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart20()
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
        Me.lblFHSashPositionAlarmEnableState.Size = New System.Drawing.Size(80, 20)
        Me.lblFHSashPositionAlarmEnableState.TabIndex = 191
        Me.lblFHSashPositionAlarmEnableState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label207
        '
        Me.Label207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label207.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.Location = New System.Drawing.Point(376, 11)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(220, 20)
        Me.Label207.TabIndex = 190
        Me.Label207.Text = "Airflow Volume Alarms"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label208
        '
        Me.Label208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label208.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.Location = New System.Drawing.Point(496, 51)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(100, 32)
        Me.Label208.TabIndex = 189
        Me.Label208.Text = "Set Point Deviation (+/-) % Setpoint"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHVolSetpointDevClosedClosed
        '
        Me.lblFHVolSetpointDevClosedClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHVolSetpointDevClosedClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHVolSetpointDevClosedClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblFHVolSetpointDevClosedClosed.Location = New System.Drawing.Point(496, 140)
        Me.lblFHVolSetpointDevClosedClosed.Name = "lblFHVolSetpointDevClosedClosed"
        Me.lblFHVolSetpointDevClosedClosed.Size = New System.Drawing.Size(100, 20)
        Me.lblFHVolSetpointDevClosedClosed.TabIndex = 188
        Me.lblFHVolSetpointDevClosedClosed.Text = "x"
        Me.lblFHVolSetpointDevClosedClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHVolSetpointDevOpenClosed
        '
        Me.lblFHVolSetpointDevOpenClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHVolSetpointDevOpenClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHVolSetpointDevOpenClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblFHVolSetpointDevOpenClosed.Location = New System.Drawing.Point(496, 121)
        Me.lblFHVolSetpointDevOpenClosed.Name = "lblFHVolSetpointDevOpenClosed"
        Me.lblFHVolSetpointDevOpenClosed.Size = New System.Drawing.Size(100, 20)
        Me.lblFHVolSetpointDevOpenClosed.TabIndex = 187
        Me.lblFHVolSetpointDevOpenClosed.Text = "x"
        Me.lblFHVolSetpointDevOpenClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHVolSetpointDevClosedOpen
        '
        Me.lblFHVolSetpointDevClosedOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHVolSetpointDevClosedOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHVolSetpointDevClosedOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblFHVolSetpointDevClosedOpen.Location = New System.Drawing.Point(496, 102)
        Me.lblFHVolSetpointDevClosedOpen.Name = "lblFHVolSetpointDevClosedOpen"
        Me.lblFHVolSetpointDevClosedOpen.Size = New System.Drawing.Size(100, 20)
        Me.lblFHVolSetpointDevClosedOpen.TabIndex = 186
        Me.lblFHVolSetpointDevClosedOpen.Text = "x"
        Me.lblFHVolSetpointDevClosedOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHVolSetpointDevOpenOpen
        '
        Me.lblFHVolSetpointDevOpenOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHVolSetpointDevOpenOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHVolSetpointDevOpenOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblFHVolSetpointDevOpenOpen.Location = New System.Drawing.Point(496, 83)
        Me.lblFHVolSetpointDevOpenOpen.Name = "lblFHVolSetpointDevOpenOpen"
        Me.lblFHVolSetpointDevOpenOpen.Size = New System.Drawing.Size(100, 20)
        Me.lblFHVolSetpointDevOpenOpen.TabIndex = 185
        Me.lblFHVolSetpointDevOpenOpen.Text = "x"
        Me.lblFHVolSetpointDevOpenOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHVolSetpointDeviationAlarmEnableState
        '
        Me.lblFHVolSetpointDeviationAlarmEnableState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHVolSetpointDeviationAlarmEnableState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHVolSetpointDeviationAlarmEnableState.ForeColor = System.Drawing.Color.Blue
        Me.lblFHVolSetpointDeviationAlarmEnableState.Location = New System.Drawing.Point(496, 31)
        Me.lblFHVolSetpointDeviationAlarmEnableState.Name = "lblFHVolSetpointDeviationAlarmEnableState"
        Me.lblFHVolSetpointDeviationAlarmEnableState.Size = New System.Drawing.Size(100, 20)
        Me.lblFHVolSetpointDeviationAlarmEnableState.TabIndex = 184
        Me.lblFHVolSetpointDeviationAlarmEnableState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHVolAlarmEnableState
        '
        Me.lblFHVolAlarmEnableState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHVolAlarmEnableState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHVolAlarmEnableState.ForeColor = System.Drawing.Color.Blue
        Me.lblFHVolAlarmEnableState.Location = New System.Drawing.Point(376, 31)
        Me.lblFHVolAlarmEnableState.Name = "lblFHVolAlarmEnableState"
        Me.lblFHVolAlarmEnableState.Size = New System.Drawing.Size(120, 20)
        Me.lblFHVolAlarmEnableState.TabIndex = 183
        Me.lblFHVolAlarmEnableState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label209
        '
        Me.Label209.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label209.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.Location = New System.Drawing.Point(436, 51)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(60, 32)
        Me.Label209.TabIndex = 182
        Me.Label209.Text = "High Volume"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label210
        '
        Me.Label210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label210.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.Location = New System.Drawing.Point(376, 51)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(60, 32)
        Me.Label210.TabIndex = 181
        Me.Label210.Text = "Low Volume"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHHighVolClosedClosed
        '
        Me.lblFHHighVolClosedClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHHighVolClosedClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHHighVolClosedClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblFHHighVolClosedClosed.Location = New System.Drawing.Point(436, 140)
        Me.lblFHHighVolClosedClosed.Name = "lblFHHighVolClosedClosed"
        Me.lblFHHighVolClosedClosed.Size = New System.Drawing.Size(60, 20)
        Me.lblFHHighVolClosedClosed.TabIndex = 180
        Me.lblFHHighVolClosedClosed.Text = "x"
        Me.lblFHHighVolClosedClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHHighVolOpenClosed
        '
        Me.lblFHHighVolOpenClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHHighVolOpenClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHHighVolOpenClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblFHHighVolOpenClosed.Location = New System.Drawing.Point(436, 121)
        Me.lblFHHighVolOpenClosed.Name = "lblFHHighVolOpenClosed"
        Me.lblFHHighVolOpenClosed.Size = New System.Drawing.Size(60, 20)
        Me.lblFHHighVolOpenClosed.TabIndex = 179
        Me.lblFHHighVolOpenClosed.Text = "x"
        Me.lblFHHighVolOpenClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHHighVolClosedOpen
        '
        Me.lblFHHighVolClosedOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHHighVolClosedOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHHighVolClosedOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblFHHighVolClosedOpen.Location = New System.Drawing.Point(436, 102)
        Me.lblFHHighVolClosedOpen.Name = "lblFHHighVolClosedOpen"
        Me.lblFHHighVolClosedOpen.Size = New System.Drawing.Size(60, 20)
        Me.lblFHHighVolClosedOpen.TabIndex = 178
        Me.lblFHHighVolClosedOpen.Text = "x"
        Me.lblFHHighVolClosedOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHHighVolOpenOpen
        '
        Me.lblFHHighVolOpenOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHHighVolOpenOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHHighVolOpenOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblFHHighVolOpenOpen.Location = New System.Drawing.Point(436, 83)
        Me.lblFHHighVolOpenOpen.Name = "lblFHHighVolOpenOpen"
        Me.lblFHHighVolOpenOpen.Size = New System.Drawing.Size(60, 20)
        Me.lblFHHighVolOpenOpen.TabIndex = 177
        Me.lblFHHighVolOpenOpen.Text = "x"
        Me.lblFHHighVolOpenOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHLowVolClosedClosed
        '
        Me.lblFHLowVolClosedClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHLowVolClosedClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHLowVolClosedClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblFHLowVolClosedClosed.Location = New System.Drawing.Point(376, 140)
        Me.lblFHLowVolClosedClosed.Name = "lblFHLowVolClosedClosed"
        Me.lblFHLowVolClosedClosed.Size = New System.Drawing.Size(60, 20)
        Me.lblFHLowVolClosedClosed.TabIndex = 176
        Me.lblFHLowVolClosedClosed.Text = "x"
        Me.lblFHLowVolClosedClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHLowVolOpenClosed
        '
        Me.lblFHLowVolOpenClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHLowVolOpenClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHLowVolOpenClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblFHLowVolOpenClosed.Location = New System.Drawing.Point(376, 121)
        Me.lblFHLowVolOpenClosed.Name = "lblFHLowVolOpenClosed"
        Me.lblFHLowVolOpenClosed.Size = New System.Drawing.Size(60, 20)
        Me.lblFHLowVolOpenClosed.TabIndex = 175
        Me.lblFHLowVolOpenClosed.Text = "x"
        Me.lblFHLowVolOpenClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHLowVolClosedOpen
        '
        Me.lblFHLowVolClosedOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHLowVolClosedOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHLowVolClosedOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblFHLowVolClosedOpen.Location = New System.Drawing.Point(376, 102)
        Me.lblFHLowVolClosedOpen.Name = "lblFHLowVolClosedOpen"
        Me.lblFHLowVolClosedOpen.Size = New System.Drawing.Size(60, 20)
        Me.lblFHLowVolClosedOpen.TabIndex = 174
        Me.lblFHLowVolClosedOpen.Text = "x"
        Me.lblFHLowVolClosedOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHLowVolOpenOpen
        '
        Me.lblFHLowVolOpenOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHLowVolOpenOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHLowVolOpenOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblFHLowVolOpenOpen.Location = New System.Drawing.Point(376, 83)
        Me.lblFHLowVolOpenOpen.Name = "lblFHLowVolOpenOpen"
        Me.lblFHLowVolOpenOpen.Size = New System.Drawing.Size(60, 20)
        Me.lblFHLowVolOpenOpen.TabIndex = 173
        Me.lblFHLowVolOpenOpen.Text = "x"
        Me.lblFHLowVolOpenOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label211
        '
        Me.Label211.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label211.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.Location = New System.Drawing.Point(156, 11)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(220, 20)
        Me.Label211.TabIndex = 172
        Me.Label211.Text = "Face Velocity Alarms"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label212
        '
        Me.Label212.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label212.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.Location = New System.Drawing.Point(276, 51)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(100, 32)
        Me.Label212.TabIndex = 171
        Me.Label212.Text = "Set Point Deviation (+/-) % Setpoint"
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHFaceVelSetpointDevClosedClosed
        '
        Me.lblFHFaceVelSetpointDevClosedClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHFaceVelSetpointDevClosedClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHFaceVelSetpointDevClosedClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblFHFaceVelSetpointDevClosedClosed.Location = New System.Drawing.Point(276, 140)
        Me.lblFHFaceVelSetpointDevClosedClosed.Name = "lblFHFaceVelSetpointDevClosedClosed"
        Me.lblFHFaceVelSetpointDevClosedClosed.Size = New System.Drawing.Size(100, 20)
        Me.lblFHFaceVelSetpointDevClosedClosed.TabIndex = 170
        Me.lblFHFaceVelSetpointDevClosedClosed.Text = "x"
        Me.lblFHFaceVelSetpointDevClosedClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHFaceVelSetpointDevOpenClosed
        '
        Me.lblFHFaceVelSetpointDevOpenClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHFaceVelSetpointDevOpenClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHFaceVelSetpointDevOpenClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblFHFaceVelSetpointDevOpenClosed.Location = New System.Drawing.Point(276, 121)
        Me.lblFHFaceVelSetpointDevOpenClosed.Name = "lblFHFaceVelSetpointDevOpenClosed"
        Me.lblFHFaceVelSetpointDevOpenClosed.Size = New System.Drawing.Size(100, 20)
        Me.lblFHFaceVelSetpointDevOpenClosed.TabIndex = 169
        Me.lblFHFaceVelSetpointDevOpenClosed.Text = "x"
        Me.lblFHFaceVelSetpointDevOpenClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHFaceVelSetpointDevClosedOpen
        '
        Me.lblFHFaceVelSetpointDevClosedOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHFaceVelSetpointDevClosedOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHFaceVelSetpointDevClosedOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblFHFaceVelSetpointDevClosedOpen.Location = New System.Drawing.Point(276, 102)
        Me.lblFHFaceVelSetpointDevClosedOpen.Name = "lblFHFaceVelSetpointDevClosedOpen"
        Me.lblFHFaceVelSetpointDevClosedOpen.Size = New System.Drawing.Size(100, 20)
        Me.lblFHFaceVelSetpointDevClosedOpen.TabIndex = 168
        Me.lblFHFaceVelSetpointDevClosedOpen.Text = "x"
        Me.lblFHFaceVelSetpointDevClosedOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHFaceVelSetpointDevOpenOpen
        '
        Me.lblFHFaceVelSetpointDevOpenOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHFaceVelSetpointDevOpenOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHFaceVelSetpointDevOpenOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblFHFaceVelSetpointDevOpenOpen.Location = New System.Drawing.Point(276, 83)
        Me.lblFHFaceVelSetpointDevOpenOpen.Name = "lblFHFaceVelSetpointDevOpenOpen"
        Me.lblFHFaceVelSetpointDevOpenOpen.Size = New System.Drawing.Size(100, 20)
        Me.lblFHFaceVelSetpointDevOpenOpen.TabIndex = 167
        Me.lblFHFaceVelSetpointDevOpenOpen.Text = "x"
        Me.lblFHFaceVelSetpointDevOpenOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHVelSetpointDeviationAlarmEnableState
        '
        Me.lblFHVelSetpointDeviationAlarmEnableState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHVelSetpointDeviationAlarmEnableState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHVelSetpointDeviationAlarmEnableState.ForeColor = System.Drawing.Color.Blue
        Me.lblFHVelSetpointDeviationAlarmEnableState.Location = New System.Drawing.Point(276, 31)
        Me.lblFHVelSetpointDeviationAlarmEnableState.Name = "lblFHVelSetpointDeviationAlarmEnableState"
        Me.lblFHVelSetpointDeviationAlarmEnableState.Size = New System.Drawing.Size(100, 20)
        Me.lblFHVelSetpointDeviationAlarmEnableState.TabIndex = 166
        Me.lblFHVelSetpointDeviationAlarmEnableState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHVelAlarmEnableState
        '
        Me.lblFHVelAlarmEnableState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHVelAlarmEnableState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHVelAlarmEnableState.ForeColor = System.Drawing.Color.Blue
        Me.lblFHVelAlarmEnableState.Location = New System.Drawing.Point(156, 31)
        Me.lblFHVelAlarmEnableState.Name = "lblFHVelAlarmEnableState"
        Me.lblFHVelAlarmEnableState.Size = New System.Drawing.Size(120, 20)
        Me.lblFHVelAlarmEnableState.TabIndex = 165
        Me.lblFHVelAlarmEnableState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label213
        '
        Me.Label213.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label213.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.Location = New System.Drawing.Point(216, 51)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(60, 32)
        Me.Label213.TabIndex = 164
        Me.Label213.Text = "High Velocity"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl64
        '
        Me.lbl64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl64.Location = New System.Drawing.Point(156, 51)
        Me.lbl64.Name = "lbl64"
        Me.lbl64.Size = New System.Drawing.Size(60, 32)
        Me.lbl64.TabIndex = 163
        Me.lbl64.Text = "Low Velocity"
        Me.lbl64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHHighVelClosedClosed
        '
        Me.lblFHHighVelClosedClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHHighVelClosedClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHHighVelClosedClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblFHHighVelClosedClosed.Location = New System.Drawing.Point(216, 140)
        Me.lblFHHighVelClosedClosed.Name = "lblFHHighVelClosedClosed"
        Me.lblFHHighVelClosedClosed.Size = New System.Drawing.Size(60, 20)
        Me.lblFHHighVelClosedClosed.TabIndex = 161
        Me.lblFHHighVelClosedClosed.Text = "x"
        Me.lblFHHighVelClosedClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHHighVelOpenClosed
        '
        Me.lblFHHighVelOpenClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHHighVelOpenClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHHighVelOpenClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblFHHighVelOpenClosed.Location = New System.Drawing.Point(216, 121)
        Me.lblFHHighVelOpenClosed.Name = "lblFHHighVelOpenClosed"
        Me.lblFHHighVelOpenClosed.Size = New System.Drawing.Size(60, 20)
        Me.lblFHHighVelOpenClosed.TabIndex = 160
        Me.lblFHHighVelOpenClosed.Text = "x"
        Me.lblFHHighVelOpenClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHHighVelClosedOpen
        '
        Me.lblFHHighVelClosedOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHHighVelClosedOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHHighVelClosedOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblFHHighVelClosedOpen.Location = New System.Drawing.Point(216, 102)
        Me.lblFHHighVelClosedOpen.Name = "lblFHHighVelClosedOpen"
        Me.lblFHHighVelClosedOpen.Size = New System.Drawing.Size(60, 20)
        Me.lblFHHighVelClosedOpen.TabIndex = 159
        Me.lblFHHighVelClosedOpen.Text = "x"
        Me.lblFHHighVelClosedOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHHighVelOpenOpen
        '
        Me.lblFHHighVelOpenOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHHighVelOpenOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHHighVelOpenOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblFHHighVelOpenOpen.Location = New System.Drawing.Point(216, 83)
        Me.lblFHHighVelOpenOpen.Name = "lblFHHighVelOpenOpen"
        Me.lblFHHighVelOpenOpen.Size = New System.Drawing.Size(60, 20)
        Me.lblFHHighVelOpenOpen.TabIndex = 158
        Me.lblFHHighVelOpenOpen.Text = "x"
        Me.lblFHHighVelOpenOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHLowVelClosedClosed
        '
        Me.lblFHLowVelClosedClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHLowVelClosedClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHLowVelClosedClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblFHLowVelClosedClosed.Location = New System.Drawing.Point(156, 140)
        Me.lblFHLowVelClosedClosed.Name = "lblFHLowVelClosedClosed"
        Me.lblFHLowVelClosedClosed.Size = New System.Drawing.Size(60, 20)
        Me.lblFHLowVelClosedClosed.TabIndex = 157
        Me.lblFHLowVelClosedClosed.Text = "x"
        Me.lblFHLowVelClosedClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHLowVelOpenClosed
        '
        Me.lblFHLowVelOpenClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHLowVelOpenClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHLowVelOpenClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblFHLowVelOpenClosed.Location = New System.Drawing.Point(156, 121)
        Me.lblFHLowVelOpenClosed.Name = "lblFHLowVelOpenClosed"
        Me.lblFHLowVelOpenClosed.Size = New System.Drawing.Size(60, 20)
        Me.lblFHLowVelOpenClosed.TabIndex = 156
        Me.lblFHLowVelOpenClosed.Text = "x"
        Me.lblFHLowVelOpenClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHLowVelClosedOpen
        '
        Me.lblFHLowVelClosedOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHLowVelClosedOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHLowVelClosedOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblFHLowVelClosedOpen.Location = New System.Drawing.Point(156, 102)
        Me.lblFHLowVelClosedOpen.Name = "lblFHLowVelClosedOpen"
        Me.lblFHLowVelClosedOpen.Size = New System.Drawing.Size(60, 20)
        Me.lblFHLowVelClosedOpen.TabIndex = 155
        Me.lblFHLowVelClosedOpen.Text = "x"
        Me.lblFHLowVelClosedOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHLowVelOpenOpen
        '
        Me.lblFHLowVelOpenOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHLowVelOpenOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHLowVelOpenOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblFHLowVelOpenOpen.Location = New System.Drawing.Point(156, 83)
        Me.lblFHLowVelOpenOpen.Name = "lblFHLowVelOpenOpen"
        Me.lblFHLowVelOpenOpen.Size = New System.Drawing.Size(60, 20)
        Me.lblFHLowVelOpenOpen.TabIndex = 154
        Me.lblFHLowVelOpenOpen.Text = "x"
        Me.lblFHLowVelOpenOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label214
        '
        Me.Label214.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label214.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.Location = New System.Drawing.Point(96, 140)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(60, 20)
        Me.Label214.TabIndex = 153
        Me.Label214.Text = "CLOSED"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label215
        '
        Me.Label215.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label215.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.Location = New System.Drawing.Point(36, 140)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(60, 20)
        Me.Label215.TabIndex = 152
        Me.Label215.Text = "CLOSED"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label216
        '
        Me.Label216.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label216.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.Location = New System.Drawing.Point(96, 121)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(60, 20)
        Me.Label216.TabIndex = 151
        Me.Label216.Text = "CLOSED"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label217
        '
        Me.Label217.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label217.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label217.Location = New System.Drawing.Point(36, 121)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(60, 20)
        Me.Label217.TabIndex = 150
        Me.Label217.Text = "OPEN"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label218
        '
        Me.Label218.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label218.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.Location = New System.Drawing.Point(96, 102)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(60, 20)
        Me.Label218.TabIndex = 149
        Me.Label218.Text = "OPEN"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label219
        '
        Me.Label219.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label219.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label219.Location = New System.Drawing.Point(36, 102)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(60, 20)
        Me.Label219.TabIndex = 148
        Me.Label219.Text = "CLOSED"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label220
        '
        Me.Label220.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label220.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.Location = New System.Drawing.Point(96, 83)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(60, 20)
        Me.Label220.TabIndex = 147
        Me.Label220.Text = "OPEN"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label221
        '
        Me.Label221.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label221.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.Location = New System.Drawing.Point(36, 83)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(60, 20)
        Me.Label221.TabIndex = 146
        Me.Label221.Text = "OPEN"
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label222
        '
        Me.Label222.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label222.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.Location = New System.Drawing.Point(96, 43)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(60, 20)
        Me.Label222.TabIndex = 145
        Me.Label222.Text = "DI-2"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label223
        '
        Me.Label223.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label223.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.Location = New System.Drawing.Point(36, 43)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(60, 20)
        Me.Label223.TabIndex = 144
        Me.Label223.Text = "DI-1"
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHDi2EnableDisable
        '
        Me.lblFHDi2EnableDisable.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHDi2EnableDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHDi2EnableDisable.ForeColor = System.Drawing.Color.Blue
        Me.lblFHDi2EnableDisable.Location = New System.Drawing.Point(96, 63)
        Me.lblFHDi2EnableDisable.Name = "lblFHDi2EnableDisable"
        Me.lblFHDi2EnableDisable.Size = New System.Drawing.Size(60, 20)
        Me.lblFHDi2EnableDisable.TabIndex = 143
        Me.lblFHDi2EnableDisable.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHDi1EnableDisable
        '
        Me.lblFHDi1EnableDisable.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHDi1EnableDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHDi1EnableDisable.ForeColor = System.Drawing.Color.Blue
        Me.lblFHDi1EnableDisable.Location = New System.Drawing.Point(36, 63)
        Me.lblFHDi1EnableDisable.Name = "lblFHDi1EnableDisable"
        Me.lblFHDi1EnableDisable.Size = New System.Drawing.Size(60, 20)
        Me.lblFHDi1EnableDisable.TabIndex = 142
        Me.lblFHDi1EnableDisable.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.Location = New System.Drawing.Point(0, 0)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(151, 17)
        Me.Label224.TabIndex = 130
        Me.Label224.Text = "Alarm Configuration"
        '
        'Panel17
        '
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.Label225)
        Me.Panel17.Controls.Add(Me.Label226)
        Me.Panel17.Controls.Add(Me.Label227)
        Me.Panel17.Controls.Add(Me.Label228)
        Me.Panel17.Controls.Add(Me.Label229)
        Me.Panel17.Controls.Add(Me.Label230)
        Me.Panel17.Controls.Add(Me.lblFHSashConfiguration)
        Me.Panel17.Controls.Add(Me.lblFHAirfoilSlotHeight)
        Me.Panel17.Controls.Add(Me.Label231)
        Me.Panel17.Controls.Add(Me.lblFHBypassOpeningHeight)
        Me.Panel17.Controls.Add(Me.Label232)
        Me.Panel17.Controls.Add(Me.lblFHMaxHorzSashOpenHeight)
        Me.Panel17.Controls.Add(Me.Label233)
        Me.Panel17.Controls.Add(Me.lblFHMaxHorzSashOpenWidth)
        Me.Panel17.Controls.Add(Me.Label234)
        Me.Panel17.Controls.Add(Me.lblFHMaxVertSashOpenHeight)
        Me.Panel17.Controls.Add(Me.Label235)
        Me.Panel17.Controls.Add(Me.lblFHMaxVertSashOpenWidth)
        Me.Panel17.Controls.Add(Me.Label236)
        Me.Panel17.Controls.Add(Me.Label237)
        Me.Panel17.Controls.Add(Me.Label238)
        Me.Panel17.Location = New System.Drawing.Point(6, 115)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(240, 178)
        Me.Panel17.TabIndex = 148
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.Location = New System.Drawing.Point(200, 155)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(28, 13)
        Me.Label225.TabIndex = 159
        Me.Label225.Text = "Inch"
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.Location = New System.Drawing.Point(200, 136)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(28, 13)
        Me.Label226.TabIndex = 158
        Me.Label226.Text = "Inch"
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.Location = New System.Drawing.Point(200, 117)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(28, 13)
        Me.Label227.TabIndex = 157
        Me.Label227.Text = "Inch"
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.Location = New System.Drawing.Point(200, 98)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(28, 13)
        Me.Label228.TabIndex = 156
        Me.Label228.Text = "Inch"
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.Location = New System.Drawing.Point(200, 79)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(28, 13)
        Me.Label229.TabIndex = 155
        Me.Label229.Text = "Inch"
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.Location = New System.Drawing.Point(200, 60)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(28, 13)
        Me.Label230.TabIndex = 154
        Me.Label230.Text = "Inch"
        '
        'lblFHSashConfiguration
        '
        Me.lblFHSashConfiguration.BackColor = System.Drawing.Color.Transparent
        Me.lblFHSashConfiguration.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHSashConfiguration.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHSashConfiguration.ForeColor = System.Drawing.Color.Blue
        Me.lblFHSashConfiguration.Location = New System.Drawing.Point(4, 36)
        Me.lblFHSashConfiguration.Name = "lblFHSashConfiguration"
        Me.lblFHSashConfiguration.Size = New System.Drawing.Size(232, 20)
        Me.lblFHSashConfiguration.TabIndex = 153
        Me.lblFHSashConfiguration.Text = "x"
        Me.lblFHSashConfiguration.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHAirfoilSlotHeight
        '
        Me.lblFHAirfoilSlotHeight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHAirfoilSlotHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHAirfoilSlotHeight.ForeColor = System.Drawing.Color.Blue
        Me.lblFHAirfoilSlotHeight.Location = New System.Drawing.Point(128, 151)
        Me.lblFHAirfoilSlotHeight.Name = "lblFHAirfoilSlotHeight"
        Me.lblFHAirfoilSlotHeight.Size = New System.Drawing.Size(68, 20)
        Me.lblFHAirfoilSlotHeight.TabIndex = 150
        Me.lblFHAirfoilSlotHeight.Text = "x"
        Me.lblFHAirfoilSlotHeight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label231.Location = New System.Drawing.Point(36, 155)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(90, 13)
        Me.Label231.TabIndex = 151
        Me.Label231.Text = "Airfoil Slot Height:"
        '
        'lblFHBypassOpeningHeight
        '
        Me.lblFHBypassOpeningHeight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHBypassOpeningHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHBypassOpeningHeight.ForeColor = System.Drawing.Color.Blue
        Me.lblFHBypassOpeningHeight.Location = New System.Drawing.Point(128, 132)
        Me.lblFHBypassOpeningHeight.Name = "lblFHBypassOpeningHeight"
        Me.lblFHBypassOpeningHeight.Size = New System.Drawing.Size(68, 20)
        Me.lblFHBypassOpeningHeight.TabIndex = 147
        Me.lblFHBypassOpeningHeight.Text = "x"
        Me.lblFHBypassOpeningHeight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label232.Location = New System.Drawing.Point(4, 136)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(121, 13)
        Me.Label232.TabIndex = 148
        Me.Label232.Text = "Bypass Opening Height:"
        '
        'lblFHMaxHorzSashOpenHeight
        '
        Me.lblFHMaxHorzSashOpenHeight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHMaxHorzSashOpenHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHMaxHorzSashOpenHeight.ForeColor = System.Drawing.Color.Blue
        Me.lblFHMaxHorzSashOpenHeight.Location = New System.Drawing.Point(128, 94)
        Me.lblFHMaxHorzSashOpenHeight.Name = "lblFHMaxHorzSashOpenHeight"
        Me.lblFHMaxHorzSashOpenHeight.Size = New System.Drawing.Size(68, 20)
        Me.lblFHMaxHorzSashOpenHeight.TabIndex = 144
        Me.lblFHMaxHorzSashOpenHeight.Text = "x"
        Me.lblFHMaxHorzSashOpenHeight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label233.Location = New System.Drawing.Point(8, 98)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(118, 13)
        Me.Label233.TabIndex = 145
        Me.Label233.Text = "Max Horz Open Height:"
        '
        'lblFHMaxHorzSashOpenWidth
        '
        Me.lblFHMaxHorzSashOpenWidth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHMaxHorzSashOpenWidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHMaxHorzSashOpenWidth.ForeColor = System.Drawing.Color.Blue
        Me.lblFHMaxHorzSashOpenWidth.Location = New System.Drawing.Point(128, 113)
        Me.lblFHMaxHorzSashOpenWidth.Name = "lblFHMaxHorzSashOpenWidth"
        Me.lblFHMaxHorzSashOpenWidth.Size = New System.Drawing.Size(68, 20)
        Me.lblFHMaxHorzSashOpenWidth.TabIndex = 141
        Me.lblFHMaxHorzSashOpenWidth.Text = "x"
        Me.lblFHMaxHorzSashOpenWidth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label234.Location = New System.Drawing.Point(11, 117)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(115, 13)
        Me.Label234.TabIndex = 142
        Me.Label234.Text = "Max Horz Open Width:"
        '
        'lblFHMaxVertSashOpenHeight
        '
        Me.lblFHMaxVertSashOpenHeight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHMaxVertSashOpenHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHMaxVertSashOpenHeight.ForeColor = System.Drawing.Color.Blue
        Me.lblFHMaxVertSashOpenHeight.Location = New System.Drawing.Point(128, 56)
        Me.lblFHMaxVertSashOpenHeight.Name = "lblFHMaxVertSashOpenHeight"
        Me.lblFHMaxVertSashOpenHeight.Size = New System.Drawing.Size(68, 20)
        Me.lblFHMaxVertSashOpenHeight.TabIndex = 138
        Me.lblFHMaxVertSashOpenHeight.Text = "x"
        Me.lblFHMaxVertSashOpenHeight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.Location = New System.Drawing.Point(12, 60)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(115, 13)
        Me.Label235.TabIndex = 139
        Me.Label235.Text = "Max Vert Open Height:"
        '
        'lblFHMaxVertSashOpenWidth
        '
        Me.lblFHMaxVertSashOpenWidth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHMaxVertSashOpenWidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHMaxVertSashOpenWidth.ForeColor = System.Drawing.Color.Blue
        Me.lblFHMaxVertSashOpenWidth.Location = New System.Drawing.Point(128, 75)
        Me.lblFHMaxVertSashOpenWidth.Name = "lblFHMaxVertSashOpenWidth"
        Me.lblFHMaxVertSashOpenWidth.Size = New System.Drawing.Size(68, 20)
        Me.lblFHMaxVertSashOpenWidth.TabIndex = 134
        Me.lblFHMaxVertSashOpenWidth.Text = "x"
        Me.lblFHMaxVertSashOpenWidth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.Location = New System.Drawing.Point(14, 79)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(112, 13)
        Me.Label236.TabIndex = 136
        Me.Label236.Text = "Max Vert Open Width:"
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.Location = New System.Drawing.Point(4, 0)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(192, 17)
        Me.Label237.TabIndex = 129
        Me.Label237.Text = "Fume Hood Configuration"
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.Location = New System.Drawing.Point(56, 20)
    End Sub

End Class
