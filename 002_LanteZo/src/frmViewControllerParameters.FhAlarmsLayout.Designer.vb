Partial Class frmViewControllerParameters
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()


        'Label368
        '
        Me.Label368.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label368.Location = New System.Drawing.Point(36, 560)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(120, 20)
        Me.Label368.TabIndex = 243
        Me.Label368.Text = "Alarm Out-Delay (sec.)"
        Me.Label368.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label369
        '
        Me.Label369.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label369.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label369.Location = New System.Drawing.Point(36, 541)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(120, 20)
        Me.Label369.TabIndex = 242
        Me.Label369.Text = "Alarm In-Delay (sec.)"
        Me.Label369.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label370
        '
        Me.Label370.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label370.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label370.Location = New System.Drawing.Point(96, 522)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(60, 20)
        Me.Label370.TabIndex = 241
        Me.Label370.Text = "CLOSED"
        Me.Label370.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label371
        '
        Me.Label371.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label371.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label371.Location = New System.Drawing.Point(36, 522)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(60, 20)
        Me.Label371.TabIndex = 240
        Me.Label371.Text = "CLOSED"
        Me.Label371.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label372
        '
        Me.Label372.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label372.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label372.Location = New System.Drawing.Point(96, 503)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(60, 20)
        Me.Label372.TabIndex = 239
        Me.Label372.Text = "CLOSED"
        Me.Label372.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label373
        '
        Me.Label373.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label373.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label373.Location = New System.Drawing.Point(36, 503)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(60, 20)
        Me.Label373.TabIndex = 238
        Me.Label373.Text = "OPEN"
        Me.Label373.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label374
        '
        Me.Label374.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label374.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label374.Location = New System.Drawing.Point(96, 484)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(60, 20)
        Me.Label374.TabIndex = 237
        Me.Label374.Text = "OPEN"
        Me.Label374.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label375
        '
        Me.Label375.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label375.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label375.Location = New System.Drawing.Point(36, 484)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(60, 20)
        Me.Label375.TabIndex = 236
        Me.Label375.Text = "CLOSED"
        Me.Label375.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label376
        '
        Me.Label376.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label376.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label376.Location = New System.Drawing.Point(96, 465)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(60, 20)
        Me.Label376.TabIndex = 235
        Me.Label376.Text = "OPEN"
        Me.Label376.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label377
        '
        Me.Label377.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label377.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label377.Location = New System.Drawing.Point(36, 465)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(60, 20)
        Me.Label377.TabIndex = 234
        Me.Label377.Text = "OPEN"
        Me.Label377.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label378
        '
        Me.Label378.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label378.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label378.Location = New System.Drawing.Point(96, 425)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(60, 20)
        Me.Label378.TabIndex = 233
        Me.Label378.Text = "DI-2"
        Me.Label378.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label379
        '
        Me.Label379.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label379.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label379.Location = New System.Drawing.Point(36, 425)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(60, 20)
        Me.Label379.TabIndex = 232
        Me.Label379.Text = "DI-1"
        Me.Label379.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label380
        '
        Me.Label380.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label380.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label380.ForeColor = System.Drawing.Color.Blue
        Me.Label380.Location = New System.Drawing.Point(96, 445)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(60, 20)
        Me.Label380.TabIndex = 231
        Me.Label380.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label381
        '
        Me.Label381.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label381.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label381.ForeColor = System.Drawing.Color.Blue
        Me.Label381.Location = New System.Drawing.Point(36, 445)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(60, 20)
        Me.Label381.TabIndex = 230
        Me.Label381.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label288
        '
        Me.Label288.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label288.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label288.Location = New System.Drawing.Point(36, 369)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(120, 20)
        Me.Label288.TabIndex = 229
        Me.Label288.Text = "Alarm Out-Delay (sec.)"
        Me.Label288.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label289
        '
        Me.Label289.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label289.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label289.Location = New System.Drawing.Point(36, 350)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(120, 20)
        Me.Label289.TabIndex = 228
        Me.Label289.Text = "Alarm In-Delay (sec.)"
        Me.Label289.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label290
        '
        Me.Label290.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label290.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label290.Location = New System.Drawing.Point(96, 331)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(60, 20)
        Me.Label290.TabIndex = 227
        Me.Label290.Text = "CLOSED"
        Me.Label290.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label291
        '
        Me.Label291.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label291.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label291.Location = New System.Drawing.Point(36, 331)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(60, 20)
        Me.Label291.TabIndex = 226
        Me.Label291.Text = "CLOSED"
        Me.Label291.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label358
        '
        Me.Label358.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label358.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label358.Location = New System.Drawing.Point(96, 312)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(60, 20)
        Me.Label358.TabIndex = 225
        Me.Label358.Text = "CLOSED"
        Me.Label358.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label359
        '
        Me.Label359.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label359.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label359.Location = New System.Drawing.Point(36, 312)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(60, 20)
        Me.Label359.TabIndex = 224
        Me.Label359.Text = "OPEN"
        Me.Label359.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label360
        '
        Me.Label360.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label360.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label360.Location = New System.Drawing.Point(96, 293)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(60, 20)
        Me.Label360.TabIndex = 223
        Me.Label360.Text = "OPEN"
        Me.Label360.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label361
        '
        Me.Label361.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label361.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label361.Location = New System.Drawing.Point(36, 293)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(60, 20)
        Me.Label361.TabIndex = 222
        Me.Label361.Text = "CLOSED"
        Me.Label361.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label362
        '
        Me.Label362.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label362.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label362.Location = New System.Drawing.Point(96, 274)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(60, 20)
        Me.Label362.TabIndex = 221
        Me.Label362.Text = "OPEN"
        Me.Label362.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label363
        '
        Me.Label363.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label363.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label363.Location = New System.Drawing.Point(36, 274)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(60, 20)
        Me.Label363.TabIndex = 220
        Me.Label363.Text = "OPEN"
        Me.Label363.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label364
        '
        Me.Label364.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label364.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label364.Location = New System.Drawing.Point(96, 234)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(60, 20)
        Me.Label364.TabIndex = 219
        Me.Label364.Text = "DI-2"
        Me.Label364.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label365
        '
        Me.Label365.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label365.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label365.Location = New System.Drawing.Point(36, 234)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(60, 20)
        Me.Label365.TabIndex = 218
        Me.Label365.Text = "DI-1"
        Me.Label365.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label366
        '
        Me.Label366.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label366.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label366.ForeColor = System.Drawing.Color.Blue
        Me.Label366.Location = New System.Drawing.Point(96, 254)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(60, 20)
        Me.Label366.TabIndex = 217
        Me.Label366.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label367
        '
        Me.Label367.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label367.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label367.ForeColor = System.Drawing.Color.Blue
        Me.Label367.Location = New System.Drawing.Point(36, 254)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(60, 20)
        Me.Label367.TabIndex = 216
        Me.Label367.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label265
        '
        Me.Label265.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label265.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label265.Location = New System.Drawing.Point(276, 393)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(80, 72)
        Me.Label265.TabIndex = 215
        Me.Label265.Text = "Alarm Relay Normal Condition"
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlarmRelayNormalCondition
        '
        Me.lblAlarmRelayNormalCondition.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAlarmRelayNormalCondition.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlarmRelayNormalCondition.ForeColor = System.Drawing.Color.Blue
        Me.lblAlarmRelayNormalCondition.Location = New System.Drawing.Point(276, 465)
        Me.lblAlarmRelayNormalCondition.Name = "lblAlarmRelayNormalCondition"
        Me.lblAlarmRelayNormalCondition.Size = New System.Drawing.Size(80, 115)
        Me.lblAlarmRelayNormalCondition.TabIndex = 214
        Me.lblAlarmRelayNormalCondition.Text = "x"
        Me.lblAlarmRelayNormalCondition.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSashPositionAlarmOutDelay
        '
        Me.lblSashPositionAlarmOutDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSashPositionAlarmOutDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSashPositionAlarmOutDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblSashPositionAlarmOutDelay.Location = New System.Drawing.Point(156, 541)
        Me.lblSashPositionAlarmOutDelay.Name = "lblSashPositionAlarmOutDelay"
        Me.lblSashPositionAlarmOutDelay.Size = New System.Drawing.Size(80, 20)
        Me.lblSashPositionAlarmOutDelay.TabIndex = 213
        Me.lblSashPositionAlarmOutDelay.Text = "x"
        Me.lblSashPositionAlarmOutDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSashPositionAlarmInDelay
        '
        Me.lblSashPositionAlarmInDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSashPositionAlarmInDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSashPositionAlarmInDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblSashPositionAlarmInDelay.Location = New System.Drawing.Point(156, 560)
        Me.lblSashPositionAlarmInDelay.Name = "lblSashPositionAlarmInDelay"
        Me.lblSashPositionAlarmInDelay.Size = New System.Drawing.Size(80, 20)
        Me.lblSashPositionAlarmInDelay.TabIndex = 212
        Me.lblSashPositionAlarmInDelay.Text = "x"
        Me.lblSashPositionAlarmInDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSetpointVolDevAlarmOutDelay
        '
        Me.lblSetpointVolDevAlarmOutDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSetpointVolDevAlarmOutDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetpointVolDevAlarmOutDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblSetpointVolDevAlarmOutDelay.Location = New System.Drawing.Point(276, 350)
        Me.lblSetpointVolDevAlarmOutDelay.Name = "lblSetpointVolDevAlarmOutDelay"
        Me.lblSetpointVolDevAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.lblSetpointVolDevAlarmOutDelay.TabIndex = 211
        Me.lblSetpointVolDevAlarmOutDelay.Text = "x"
        Me.lblSetpointVolDevAlarmOutDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSetpointVolDevAlarmInDelay
        '
        Me.lblSetpointVolDevAlarmInDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSetpointVolDevAlarmInDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetpointVolDevAlarmInDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblSetpointVolDevAlarmInDelay.Location = New System.Drawing.Point(276, 369)
        Me.lblSetpointVolDevAlarmInDelay.Name = "lblSetpointVolDevAlarmInDelay"
        Me.lblSetpointVolDevAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.lblSetpointVolDevAlarmInDelay.TabIndex = 210
        Me.lblSetpointVolDevAlarmInDelay.Text = "x"
        Me.lblSetpointVolDevAlarmInDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVolAlarmOutDelay
        '
        Me.lblVolAlarmOutDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVolAlarmOutDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVolAlarmOutDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblVolAlarmOutDelay.Location = New System.Drawing.Point(156, 350)
        Me.lblVolAlarmOutDelay.Name = "lblVolAlarmOutDelay"
        Me.lblVolAlarmOutDelay.Size = New System.Drawing.Size(120, 20)
        Me.lblVolAlarmOutDelay.TabIndex = 209
        Me.lblVolAlarmOutDelay.Text = "x"
        Me.lblVolAlarmOutDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVolAlarmInDelay
        '
        Me.lblVolAlarmInDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVolAlarmInDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVolAlarmInDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblVolAlarmInDelay.Location = New System.Drawing.Point(156, 369)
        Me.lblVolAlarmInDelay.Name = "lblVolAlarmInDelay"
        Me.lblVolAlarmInDelay.Size = New System.Drawing.Size(120, 20)
        Me.lblVolAlarmInDelay.TabIndex = 208
        Me.lblVolAlarmInDelay.Text = "x"
        Me.lblVolAlarmInDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSetpointVelDevAlarmOutDelay
        '
        Me.lblSetpointVelDevAlarmOutDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSetpointVelDevAlarmOutDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetpointVelDevAlarmOutDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblSetpointVelDevAlarmOutDelay.Location = New System.Drawing.Point(276, 159)
        Me.lblSetpointVelDevAlarmOutDelay.Name = "lblSetpointVelDevAlarmOutDelay"
        Me.lblSetpointVelDevAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.lblSetpointVelDevAlarmOutDelay.TabIndex = 205
        Me.lblSetpointVelDevAlarmOutDelay.Text = "x"
        Me.lblSetpointVelDevAlarmOutDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSetpointVelDevAlarmInDelay
        '
        Me.lblSetpointVelDevAlarmInDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSetpointVelDevAlarmInDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetpointVelDevAlarmInDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblSetpointVelDevAlarmInDelay.Location = New System.Drawing.Point(276, 178)
        Me.lblSetpointVelDevAlarmInDelay.Name = "lblSetpointVelDevAlarmInDelay"
        Me.lblSetpointVelDevAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.lblSetpointVelDevAlarmInDelay.TabIndex = 204
        Me.lblSetpointVelDevAlarmInDelay.Text = "x"
        Me.lblSetpointVelDevAlarmInDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVelAlarmOutDelay
        '
        Me.lblVelAlarmOutDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVelAlarmOutDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelAlarmOutDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblVelAlarmOutDelay.Location = New System.Drawing.Point(156, 159)
        Me.lblVelAlarmOutDelay.Name = "lblVelAlarmOutDelay"
        Me.lblVelAlarmOutDelay.Size = New System.Drawing.Size(120, 20)
        Me.lblVelAlarmOutDelay.TabIndex = 203
        Me.lblVelAlarmOutDelay.Text = "x"
        Me.lblVelAlarmOutDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVelAlarmInDelay
        '
        Me.lblVelAlarmInDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVelAlarmInDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelAlarmInDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblVelAlarmInDelay.Location = New System.Drawing.Point(156, 178)
        Me.lblVelAlarmInDelay.Name = "lblVelAlarmInDelay"
        Me.lblVelAlarmInDelay.Size = New System.Drawing.Size(120, 20)
        Me.lblVelAlarmInDelay.TabIndex = 202
        Me.lblVelAlarmInDelay.Text = "x"
        Me.lblVelAlarmInDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label266
        '
        Me.Label266.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label266.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label266.Location = New System.Drawing.Point(36, 178)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(120, 20)
        Me.Label266.TabIndex = 199
        Me.Label266.Text = "Alarm Out-Delay (sec.)"
        Me.Label266.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label267
        '
        Me.Label267.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label267.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label267.Location = New System.Drawing.Point(36, 159)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(120, 20)
        Me.Label267.TabIndex = 198
        Me.Label267.Text = "Alarm In-Delay (sec.)"
        Me.Label267.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label268
        '
        Me.Label268.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label268.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label268.Location = New System.Drawing.Point(156, 393)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(80, 20)
        Me.Label268.TabIndex = 197
        Me.Label268.Text = "Sash Alarm"
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label269
        '
        Me.Label269.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label269.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label269.Location = New System.Drawing.Point(156, 433)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(80, 32)
        Me.Label269.TabIndex = 196
        Me.Label269.Text = "Sash Position % Open"
        Me.Label269.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSashPositionAlarmClosedClosed
        '
        Me.lblSashPositionAlarmClosedClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSashPositionAlarmClosedClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSashPositionAlarmClosedClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblSashPositionAlarmClosedClosed.Location = New System.Drawing.Point(156, 522)
        Me.lblSashPositionAlarmClosedClosed.Name = "lblSashPositionAlarmClosedClosed"
        Me.lblSashPositionAlarmClosedClosed.Size = New System.Drawing.Size(80, 20)
        Me.lblSashPositionAlarmClosedClosed.TabIndex = 195
        Me.lblSashPositionAlarmClosedClosed.Text = "x"
        Me.lblSashPositionAlarmClosedClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSashPositionAlarmOpenClosed
        '
        Me.lblSashPositionAlarmOpenClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSashPositionAlarmOpenClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSashPositionAlarmOpenClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblSashPositionAlarmOpenClosed.Location = New System.Drawing.Point(156, 503)
        Me.lblSashPositionAlarmOpenClosed.Name = "lblSashPositionAlarmOpenClosed"
        Me.lblSashPositionAlarmOpenClosed.Size = New System.Drawing.Size(80, 20)
        Me.lblSashPositionAlarmOpenClosed.TabIndex = 194
        Me.lblSashPositionAlarmOpenClosed.Text = "x"
        Me.lblSashPositionAlarmOpenClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSashPositionAlarmClosedOpen
        '
        Me.lblSashPositionAlarmClosedOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSashPositionAlarmClosedOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSashPositionAlarmClosedOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblSashPositionAlarmClosedOpen.Location = New System.Drawing.Point(156, 484)
        Me.lblSashPositionAlarmClosedOpen.Name = "lblSashPositionAlarmClosedOpen"
        Me.lblSashPositionAlarmClosedOpen.Size = New System.Drawing.Size(80, 20)
        Me.lblSashPositionAlarmClosedOpen.TabIndex = 193
        Me.lblSashPositionAlarmClosedOpen.Text = "x"
        Me.lblSashPositionAlarmClosedOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSashPositionAlarmOpenOpen
        '
        Me.lblSashPositionAlarmOpenOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSashPositionAlarmOpenOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSashPositionAlarmOpenOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblSashPositionAlarmOpenOpen.Location = New System.Drawing.Point(156, 465)
        Me.lblSashPositionAlarmOpenOpen.Name = "lblSashPositionAlarmOpenOpen"
        Me.lblSashPositionAlarmOpenOpen.Size = New System.Drawing.Size(80, 20)
        Me.lblSashPositionAlarmOpenOpen.TabIndex = 192
        Me.lblSashPositionAlarmOpenOpen.Text = "x"
        Me.lblSashPositionAlarmOpenOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSashPositionAlarmEnableState
        '
        Me.lblSashPositionAlarmEnableState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSashPositionAlarmEnableState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSashPositionAlarmEnableState.ForeColor = System.Drawing.Color.Blue
        Me.lblSashPositionAlarmEnableState.Location = New System.Drawing.Point(156, 413)
        Me.lblSashPositionAlarmEnableState.Name = "lblSashPositionAlarmEnableState"
        Me.lblSashPositionAlarmEnableState.Size = New System.Drawing.Size(80, 20)
        Me.lblSashPositionAlarmEnableState.TabIndex = 191
        Me.lblSashPositionAlarmEnableState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label270
        '
        Me.Label270.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label270.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label270.Location = New System.Drawing.Point(156, 202)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(220, 20)
        Me.Label270.TabIndex = 190
        Me.Label270.Text = "Airflow Volume Alarms"
        Me.Label270.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label271
        '
        Me.Label271.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label271.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label271.Location = New System.Drawing.Point(276, 242)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(100, 32)
        Me.Label271.TabIndex = 189
        Me.Label271.Text = "Set Point Deviation (+/-) % Setpoint"
        Me.Label271.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVolSetpointDevClosedClosed
        '
        Me.lblVolSetpointDevClosedClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVolSetpointDevClosedClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVolSetpointDevClosedClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblVolSetpointDevClosedClosed.Location = New System.Drawing.Point(276, 331)
        Me.lblVolSetpointDevClosedClosed.Name = "lblVolSetpointDevClosedClosed"
        Me.lblVolSetpointDevClosedClosed.Size = New System.Drawing.Size(100, 20)
        Me.lblVolSetpointDevClosedClosed.TabIndex = 188
        Me.lblVolSetpointDevClosedClosed.Text = "x"
        Me.lblVolSetpointDevClosedClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVolSetpointDevOpenClosed
        '
        Me.lblVolSetpointDevOpenClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVolSetpointDevOpenClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVolSetpointDevOpenClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblVolSetpointDevOpenClosed.Location = New System.Drawing.Point(276, 312)
        Me.lblVolSetpointDevOpenClosed.Name = "lblVolSetpointDevOpenClosed"
        Me.lblVolSetpointDevOpenClosed.Size = New System.Drawing.Size(100, 20)
        Me.lblVolSetpointDevOpenClosed.TabIndex = 187
        Me.lblVolSetpointDevOpenClosed.Text = "x"
        Me.lblVolSetpointDevOpenClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVolSetpointDevClosedOpen
        '
        Me.lblVolSetpointDevClosedOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVolSetpointDevClosedOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVolSetpointDevClosedOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblVolSetpointDevClosedOpen.Location = New System.Drawing.Point(276, 293)
        Me.lblVolSetpointDevClosedOpen.Name = "lblVolSetpointDevClosedOpen"
        Me.lblVolSetpointDevClosedOpen.Size = New System.Drawing.Size(100, 20)
        Me.lblVolSetpointDevClosedOpen.TabIndex = 186
        Me.lblVolSetpointDevClosedOpen.Text = "x"
        Me.lblVolSetpointDevClosedOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVolSetpointDevOpenOpen
        '
        Me.lblVolSetpointDevOpenOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVolSetpointDevOpenOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVolSetpointDevOpenOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblVolSetpointDevOpenOpen.Location = New System.Drawing.Point(276, 274)
        Me.lblVolSetpointDevOpenOpen.Name = "lblVolSetpointDevOpenOpen"
        Me.lblVolSetpointDevOpenOpen.Size = New System.Drawing.Size(100, 20)
        Me.lblVolSetpointDevOpenOpen.TabIndex = 185
        Me.lblVolSetpointDevOpenOpen.Text = "x"
        Me.lblVolSetpointDevOpenOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVolSetpointDeviationAlarmEnableState
        '
        Me.lblVolSetpointDeviationAlarmEnableState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVolSetpointDeviationAlarmEnableState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVolSetpointDeviationAlarmEnableState.ForeColor = System.Drawing.Color.Blue
        Me.lblVolSetpointDeviationAlarmEnableState.Location = New System.Drawing.Point(276, 222)
        Me.lblVolSetpointDeviationAlarmEnableState.Name = "lblVolSetpointDeviationAlarmEnableState"
        Me.lblVolSetpointDeviationAlarmEnableState.Size = New System.Drawing.Size(100, 20)
        Me.lblVolSetpointDeviationAlarmEnableState.TabIndex = 184
        Me.lblVolSetpointDeviationAlarmEnableState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVolAlarmEnableState
        '
        Me.lblVolAlarmEnableState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVolAlarmEnableState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVolAlarmEnableState.ForeColor = System.Drawing.Color.Blue
        Me.lblVolAlarmEnableState.Location = New System.Drawing.Point(156, 222)
        Me.lblVolAlarmEnableState.Name = "lblVolAlarmEnableState"
        Me.lblVolAlarmEnableState.Size = New System.Drawing.Size(120, 20)
        Me.lblVolAlarmEnableState.TabIndex = 183
        Me.lblVolAlarmEnableState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label272
        '
        Me.Label272.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label272.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label272.Location = New System.Drawing.Point(216, 242)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(60, 32)
        Me.Label272.TabIndex = 182
        Me.Label272.Text = "High Volume"
        Me.Label272.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label273
        '
        Me.Label273.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label273.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label273.Location = New System.Drawing.Point(156, 242)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(60, 32)
        Me.Label273.TabIndex = 181
        Me.Label273.Text = "Low Volume"
        Me.Label273.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHighVolClosedClosed
        '
        Me.lblHighVolClosedClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHighVolClosedClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighVolClosedClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblHighVolClosedClosed.Location = New System.Drawing.Point(216, 331)
        Me.lblHighVolClosedClosed.Name = "lblHighVolClosedClosed"
        Me.lblHighVolClosedClosed.Size = New System.Drawing.Size(60, 20)
        Me.lblHighVolClosedClosed.TabIndex = 180
        Me.lblHighVolClosedClosed.Text = "x"
        Me.lblHighVolClosedClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHighVolOpenClosed
        '
        Me.lblHighVolOpenClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHighVolOpenClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighVolOpenClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblHighVolOpenClosed.Location = New System.Drawing.Point(216, 312)
        Me.lblHighVolOpenClosed.Name = "lblHighVolOpenClosed"
        Me.lblHighVolOpenClosed.Size = New System.Drawing.Size(60, 20)
        Me.lblHighVolOpenClosed.TabIndex = 179
        Me.lblHighVolOpenClosed.Text = "x"
        Me.lblHighVolOpenClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHighVolClosedOpen
        '
        Me.lblHighVolClosedOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHighVolClosedOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighVolClosedOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblHighVolClosedOpen.Location = New System.Drawing.Point(216, 293)
        Me.lblHighVolClosedOpen.Name = "lblHighVolClosedOpen"
        Me.lblHighVolClosedOpen.Size = New System.Drawing.Size(60, 20)
        Me.lblHighVolClosedOpen.TabIndex = 178
        Me.lblHighVolClosedOpen.Text = "x"
        Me.lblHighVolClosedOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHighVolOpenOpen
        '
        Me.lblHighVolOpenOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHighVolOpenOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighVolOpenOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblHighVolOpenOpen.Location = New System.Drawing.Point(216, 274)
        Me.lblHighVolOpenOpen.Name = "lblHighVolOpenOpen"
        Me.lblHighVolOpenOpen.Size = New System.Drawing.Size(60, 20)
        Me.lblHighVolOpenOpen.TabIndex = 177
        Me.lblHighVolOpenOpen.Text = "x"
        Me.lblHighVolOpenOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLowVolClosedClosed
        '
        Me.lblLowVolClosedClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLowVolClosedClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowVolClosedClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblLowVolClosedClosed.Location = New System.Drawing.Point(156, 331)
        Me.lblLowVolClosedClosed.Name = "lblLowVolClosedClosed"
        Me.lblLowVolClosedClosed.Size = New System.Drawing.Size(60, 20)
        Me.lblLowVolClosedClosed.TabIndex = 176
        Me.lblLowVolClosedClosed.Text = "x"
        Me.lblLowVolClosedClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLowVolOpenClosed
        '
        Me.lblLowVolOpenClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLowVolOpenClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowVolOpenClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblLowVolOpenClosed.Location = New System.Drawing.Point(156, 312)
        Me.lblLowVolOpenClosed.Name = "lblLowVolOpenClosed"
        Me.lblLowVolOpenClosed.Size = New System.Drawing.Size(60, 20)
        Me.lblLowVolOpenClosed.TabIndex = 175
        Me.lblLowVolOpenClosed.Text = "x"
        Me.lblLowVolOpenClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLowVolClosedOpen
        '
        Me.lblLowVolClosedOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLowVolClosedOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowVolClosedOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblLowVolClosedOpen.Location = New System.Drawing.Point(156, 293)
        Me.lblLowVolClosedOpen.Name = "lblLowVolClosedOpen"
        Me.lblLowVolClosedOpen.Size = New System.Drawing.Size(60, 20)
        Me.lblLowVolClosedOpen.TabIndex = 174
        Me.lblLowVolClosedOpen.Text = "x"
        Me.lblLowVolClosedOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLowVolOpenOpen
        '
        Me.lblLowVolOpenOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLowVolOpenOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowVolOpenOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblLowVolOpenOpen.Location = New System.Drawing.Point(156, 274)
        Me.lblLowVolOpenOpen.Name = "lblLowVolOpenOpen"
        Me.lblLowVolOpenOpen.Size = New System.Drawing.Size(60, 20)
        Me.lblLowVolOpenOpen.TabIndex = 173
        Me.lblLowVolOpenOpen.Text = "x"
        Me.lblLowVolOpenOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label274
        '
        Me.Label274.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label274.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label274.Location = New System.Drawing.Point(156, 11)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(220, 20)
        Me.Label274.TabIndex = 172
        Me.Label274.Text = "Face Velocity Alarms"
        Me.Label274.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label275
        '
        Me.Label275.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label275.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label275.Location = New System.Drawing.Point(276, 51)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(100, 32)
        Me.Label275.TabIndex = 171
        Me.Label275.Text = "Set Point Deviation (+/-) % Setpoint"
        Me.Label275.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFaceVelSetpointDevClosedClosed
        '
        Me.lblFaceVelSetpointDevClosedClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFaceVelSetpointDevClosedClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFaceVelSetpointDevClosedClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblFaceVelSetpointDevClosedClosed.Location = New System.Drawing.Point(276, 140)
        Me.lblFaceVelSetpointDevClosedClosed.Name = "lblFaceVelSetpointDevClosedClosed"
        Me.lblFaceVelSetpointDevClosedClosed.Size = New System.Drawing.Size(100, 20)
        Me.lblFaceVelSetpointDevClosedClosed.TabIndex = 170
        Me.lblFaceVelSetpointDevClosedClosed.Text = "x"
        Me.lblFaceVelSetpointDevClosedClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFaceVelSetpointDevOpenClosed
        '
        Me.lblFaceVelSetpointDevOpenClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFaceVelSetpointDevOpenClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFaceVelSetpointDevOpenClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblFaceVelSetpointDevOpenClosed.Location = New System.Drawing.Point(276, 121)
        Me.lblFaceVelSetpointDevOpenClosed.Name = "lblFaceVelSetpointDevOpenClosed"
        Me.lblFaceVelSetpointDevOpenClosed.Size = New System.Drawing.Size(100, 20)
        Me.lblFaceVelSetpointDevOpenClosed.TabIndex = 169
        Me.lblFaceVelSetpointDevOpenClosed.Text = "x"
        Me.lblFaceVelSetpointDevOpenClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFaceVelSetpointDevClosedOpen
        '
        Me.lblFaceVelSetpointDevClosedOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFaceVelSetpointDevClosedOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFaceVelSetpointDevClosedOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblFaceVelSetpointDevClosedOpen.Location = New System.Drawing.Point(276, 102)
        Me.lblFaceVelSetpointDevClosedOpen.Name = "lblFaceVelSetpointDevClosedOpen"
        Me.lblFaceVelSetpointDevClosedOpen.Size = New System.Drawing.Size(100, 20)
        Me.lblFaceVelSetpointDevClosedOpen.TabIndex = 168
        Me.lblFaceVelSetpointDevClosedOpen.Text = "x"
        Me.lblFaceVelSetpointDevClosedOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFaceVelSetpointDevOpenOpen
        '
        Me.lblFaceVelSetpointDevOpenOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFaceVelSetpointDevOpenOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFaceVelSetpointDevOpenOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblFaceVelSetpointDevOpenOpen.Location = New System.Drawing.Point(276, 83)
        Me.lblFaceVelSetpointDevOpenOpen.Name = "lblFaceVelSetpointDevOpenOpen"
        Me.lblFaceVelSetpointDevOpenOpen.Size = New System.Drawing.Size(100, 20)
        Me.lblFaceVelSetpointDevOpenOpen.TabIndex = 167
        Me.lblFaceVelSetpointDevOpenOpen.Text = "x"
        Me.lblFaceVelSetpointDevOpenOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVelSetpointDeviationAlarmEnableState
        '
        Me.lblVelSetpointDeviationAlarmEnableState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVelSetpointDeviationAlarmEnableState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelSetpointDeviationAlarmEnableState.ForeColor = System.Drawing.Color.Blue
        Me.lblVelSetpointDeviationAlarmEnableState.Location = New System.Drawing.Point(276, 31)
        Me.lblVelSetpointDeviationAlarmEnableState.Name = "lblVelSetpointDeviationAlarmEnableState"
        Me.lblVelSetpointDeviationAlarmEnableState.Size = New System.Drawing.Size(100, 20)
        Me.lblVelSetpointDeviationAlarmEnableState.TabIndex = 166
        Me.lblVelSetpointDeviationAlarmEnableState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVelAlarmEnableState
        '
        Me.lblVelAlarmEnableState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVelAlarmEnableState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelAlarmEnableState.ForeColor = System.Drawing.Color.Blue
        Me.lblVelAlarmEnableState.Location = New System.Drawing.Point(156, 31)
        Me.lblVelAlarmEnableState.Name = "lblVelAlarmEnableState"
        Me.lblVelAlarmEnableState.Size = New System.Drawing.Size(120, 20)
        Me.lblVelAlarmEnableState.TabIndex = 165
        Me.lblVelAlarmEnableState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label276
        '
        Me.Label276.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label276.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label276.Location = New System.Drawing.Point(216, 51)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(60, 32)
        Me.Label276.TabIndex = 164
        Me.Label276.Text = "High Velocity"
        Me.Label276.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'lblHighVelClosedClosed
        '
        Me.lblHighVelClosedClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHighVelClosedClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighVelClosedClosed.ForeColor = System.Drawing.Color.Blue
    End Sub


End Class
