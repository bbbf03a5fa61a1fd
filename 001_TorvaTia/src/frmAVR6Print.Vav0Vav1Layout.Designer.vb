Partial Class frmAVR6Print
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.Label1127.Location = New System.Drawing.Point(301, 594)
        Me.Label1127.Name = "Label1127"
        Me.Label1127.Size = New System.Drawing.Size(106, 13)
        Me.Label1127.TabIndex = 425
        Me.Label1127.Text = "(1 if enabled, 0 if not)"
        '
        'Label1128
        '
        Me.Label1128.AutoSize = True
        Me.Label1128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1128.Location = New System.Drawing.Point(301, 542)
        Me.Label1128.Name = "Label1128"
        Me.Label1128.Size = New System.Drawing.Size(189, 13)
        Me.Label1128.TabIndex = 424
        Me.Label1128.Text = "(Alarm Triggers if CFM Deviates below)"
        '
        'Label1130
        '
        Me.Label1130.AutoSize = True
        Me.Label1130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1130.Location = New System.Drawing.Point(301, 516)
        Me.Label1130.Name = "Label1130"
        Me.Label1130.Size = New System.Drawing.Size(160, 13)
        Me.Label1130.TabIndex = 423
        Me.Label1130.Text = "(Delay before exiting alarm state)"
        '
        'Label1131
        '
        Me.Label1131.AutoSize = True
        Me.Label1131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1131.Location = New System.Drawing.Point(301, 490)
        Me.Label1131.Name = "Label1131"
        Me.Label1131.Size = New System.Drawing.Size(168, 13)
        Me.Label1131.TabIndex = 422
        Me.Label1131.Text = "(Delay before entering alarm state)"
        '
        'Label1134
        '
        Me.Label1134.AutoSize = True
        Me.Label1134.Location = New System.Drawing.Point(47, 724)
        Me.Label1134.Name = "Label1134"
        Me.Label1134.Size = New System.Drawing.Size(145, 13)
        Me.Label1134.TabIndex = 421
        Me.Label1134.Text = "Sash Position Alarm Enabled:"
        Me.Label1134.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1135
        '
        Me.Label1135.AutoSize = True
        Me.Label1135.Location = New System.Drawing.Point(33, 698)
        Me.Label1135.Name = "Label1135"
        Me.Label1135.Size = New System.Drawing.Size(159, 13)
        Me.Label1135.TabIndex = 420
        Me.Label1135.Text = "Sash Position Alarm Upper Limit:"
        Me.Label1135.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg0SashPositionAlarmEnable
        '
        Me.tbAVC6_vavCfg0SashPositionAlarmEnable.Location = New System.Drawing.Point(195, 721)
        Me.tbAVC6_vavCfg0SashPositionAlarmEnable.Name = "tbAVC6_vavCfg0SashPositionAlarmEnable"
        Me.tbAVC6_vavCfg0SashPositionAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0SashPositionAlarmEnable.TabIndex = 419
        Me.tbAVC6_vavCfg0SashPositionAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0SashPositionAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg0SashPositionAlarmUpperLimit.Location = New System.Drawing.Point(195, 695)
        Me.tbAVC6_vavCfg0SashPositionAlarmUpperLimit.Name = "tbAVC6_vavCfg0SashPositionAlarmUpperLimit"
        Me.tbAVC6_vavCfg0SashPositionAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0SashPositionAlarmUpperLimit.TabIndex = 418
        Me.tbAVC6_vavCfg0SashPositionAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1165
        '
        Me.Label1165.AutoSize = True
        Me.Label1165.Location = New System.Drawing.Point(33, 672)
        Me.Label1165.Name = "Label1165"
        Me.Label1165.Size = New System.Drawing.Size(159, 13)
        Me.Label1165.TabIndex = 417
        Me.Label1165.Text = "Sash Position Alarm Lower Limit:"
        Me.Label1165.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1166
        '
        Me.Label1166.AutoSize = True
        Me.Label1166.Location = New System.Drawing.Point(42, 646)
        Me.Label1166.Name = "Label1166"
        Me.Label1166.Size = New System.Drawing.Size(150, 13)
        Me.Label1166.TabIndex = 416
        Me.Label1166.Text = "Sash Position Alarm OutDelay:"
        Me.Label1166.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1167
        '
        Me.Label1167.AutoSize = True
        Me.Label1167.Location = New System.Drawing.Point(50, 620)
        Me.Label1167.Name = "Label1167"
        Me.Label1167.Size = New System.Drawing.Size(142, 13)
        Me.Label1167.TabIndex = 415
        Me.Label1167.Text = "Sash Position Alarm InDelay:"
        Me.Label1167.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1168
        '
        Me.Label1168.AutoSize = True
        Me.Label1168.Location = New System.Drawing.Point(50, 594)
        Me.Label1168.Name = "Label1168"
        Me.Label1168.Size = New System.Drawing.Size(142, 13)
        Me.Label1168.TabIndex = 414
        Me.Label1168.Text = "FV Deviation Alarm Enabled:"
        Me.Label1168.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1169
        '
        Me.Label1169.AutoSize = True
        Me.Label1169.Location = New System.Drawing.Point(36, 568)
        Me.Label1169.Name = "Label1169"
        Me.Label1169.Size = New System.Drawing.Size(156, 13)
        Me.Label1169.TabIndex = 413
        Me.Label1169.Text = "FV Deviation Alarm Upper Limit:"
        Me.Label1169.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1170
        '
        Me.Label1170.AutoSize = True
        Me.Label1170.Location = New System.Drawing.Point(36, 542)
        Me.Label1170.Name = "Label1170"
        Me.Label1170.Size = New System.Drawing.Size(156, 13)
        Me.Label1170.TabIndex = 412
        Me.Label1170.Text = "FV Deviation Alarm Lower Limit:"
        Me.Label1170.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1171
        '
        Me.Label1171.AutoSize = True
        Me.Label1171.Location = New System.Drawing.Point(45, 516)
        Me.Label1171.Name = "Label1171"
        Me.Label1171.Size = New System.Drawing.Size(147, 13)
        Me.Label1171.TabIndex = 411
        Me.Label1171.Text = "FV Deviation Alarm OutDelay:"
        Me.Label1171.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1172
        '
        Me.Label1172.AutoSize = True
        Me.Label1172.Location = New System.Drawing.Point(53, 490)
        Me.Label1172.Name = "Label1172"
        Me.Label1172.Size = New System.Drawing.Size(139, 13)
        Me.Label1172.TabIndex = 410
        Me.Label1172.Text = "FV Deviation Alarm InDelay:"
        Me.Label1172.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg0SashPositionAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg0SashPositionAlarmLowerLimit.Location = New System.Drawing.Point(195, 669)
        Me.tbAVC6_vavCfg0SashPositionAlarmLowerLimit.Name = "tbAVC6_vavCfg0SashPositionAlarmLowerLimit"
        Me.tbAVC6_vavCfg0SashPositionAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0SashPositionAlarmLowerLimit.TabIndex = 409
        Me.tbAVC6_vavCfg0SashPositionAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0SashPositionAlarmOutDelay
        '
        Me.tbAVC6_vavCfg0SashPositionAlarmOutDelay.Location = New System.Drawing.Point(195, 643)
        Me.tbAVC6_vavCfg0SashPositionAlarmOutDelay.Name = "tbAVC6_vavCfg0SashPositionAlarmOutDelay"
        Me.tbAVC6_vavCfg0SashPositionAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0SashPositionAlarmOutDelay.TabIndex = 408
        Me.tbAVC6_vavCfg0SashPositionAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0FvDevAlarmInDelay
        '
        Me.tbAVC6_vavCfg0FvDevAlarmInDelay.Location = New System.Drawing.Point(195, 487)
        Me.tbAVC6_vavCfg0FvDevAlarmInDelay.Name = "tbAVC6_vavCfg0FvDevAlarmInDelay"
        Me.tbAVC6_vavCfg0FvDevAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0FvDevAlarmInDelay.TabIndex = 402
        Me.tbAVC6_vavCfg0FvDevAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0SashPositionAlarmInDelay
        '
        Me.tbAVC6_vavCfg0SashPositionAlarmInDelay.Location = New System.Drawing.Point(195, 617)
        Me.tbAVC6_vavCfg0SashPositionAlarmInDelay.Name = "tbAVC6_vavCfg0SashPositionAlarmInDelay"
        Me.tbAVC6_vavCfg0SashPositionAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0SashPositionAlarmInDelay.TabIndex = 407
        Me.tbAVC6_vavCfg0SashPositionAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0FvDevAlarmOutDelay
        '
        Me.tbAVC6_vavCfg0FvDevAlarmOutDelay.Location = New System.Drawing.Point(195, 513)
        Me.tbAVC6_vavCfg0FvDevAlarmOutDelay.Name = "tbAVC6_vavCfg0FvDevAlarmOutDelay"
        Me.tbAVC6_vavCfg0FvDevAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0FvDevAlarmOutDelay.TabIndex = 403
        Me.tbAVC6_vavCfg0FvDevAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0FvDevAlarmEnable
        '
        Me.tbAVC6_vavCfg0FvDevAlarmEnable.Location = New System.Drawing.Point(195, 591)
        Me.tbAVC6_vavCfg0FvDevAlarmEnable.Name = "tbAVC6_vavCfg0FvDevAlarmEnable"
        Me.tbAVC6_vavCfg0FvDevAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0FvDevAlarmEnable.TabIndex = 406
        Me.tbAVC6_vavCfg0FvDevAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0FvDevAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg0FvDevAlarmLowerLimit.Location = New System.Drawing.Point(195, 539)
        Me.tbAVC6_vavCfg0FvDevAlarmLowerLimit.Name = "tbAVC6_vavCfg0FvDevAlarmLowerLimit"
        Me.tbAVC6_vavCfg0FvDevAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0FvDevAlarmLowerLimit.TabIndex = 404
        Me.tbAVC6_vavCfg0FvDevAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0FvDevAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg0FvDevAlarmUpperLimit.Location = New System.Drawing.Point(195, 565)
        Me.tbAVC6_vavCfg0FvDevAlarmUpperLimit.Name = "tbAVC6_vavCfg0FvDevAlarmUpperLimit"
        Me.tbAVC6_vavCfg0FvDevAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0FvDevAlarmUpperLimit.TabIndex = 405
        Me.tbAVC6_vavCfg0FvDevAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1129
        '
        Me.Label1129.AutoSize = True
        Me.Label1129.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1129.Location = New System.Drawing.Point(301, 438)
        Me.Label1129.Name = "Label1129"
        Me.Label1129.Size = New System.Drawing.Size(191, 13)
        Me.Label1129.TabIndex = 237
        Me.Label1129.Text = "(Alarm Triggers if CFM Deviates above)"
        '
        'Label1132
        '
        Me.Label1132.AutoSize = True
        Me.Label1132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1132.Location = New System.Drawing.Point(301, 464)
        Me.Label1132.Name = "Label1132"
        Me.Label1132.Size = New System.Drawing.Size(106, 13)
        Me.Label1132.TabIndex = 236
        Me.Label1132.Text = "(1 if enabled, 0 if not)"
        '
        'Label1133
        '
        Me.Label1133.AutoSize = True
        Me.Label1133.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1133.Location = New System.Drawing.Point(301, 412)
        Me.Label1133.Name = "Label1133"
        Me.Label1133.Size = New System.Drawing.Size(189, 13)
        Me.Label1133.TabIndex = 235
        Me.Label1133.Text = "(Alarm Triggers if CFM Deviates below)"
        '
        'Label1136
        '
        Me.Label1136.AutoSize = True
        Me.Label1136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1136.Location = New System.Drawing.Point(301, 311)
        Me.Label1136.Name = "Label1136"
        Me.Label1136.Size = New System.Drawing.Size(191, 13)
        Me.Label1136.TabIndex = 234
        Me.Label1136.Text = "(Alarm Triggers if CFM Deviates above)"
        '
        'Label1137
        '
        Me.Label1137.AutoSize = True
        Me.Label1137.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1137.Location = New System.Drawing.Point(301, 77)
        Me.Label1137.Name = "Label1137"
        Me.Label1137.Size = New System.Drawing.Size(120, 13)
        Me.Label1137.TabIndex = 220
        Me.Label1137.Text = "(Maximum CFM Volume)"
        '
        'tbAVC6_vavCfg0CfmDevAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg0CfmDevAlarmUpperLimit.Location = New System.Drawing.Point(195, 305)
        Me.tbAVC6_vavCfg0CfmDevAlarmUpperLimit.Name = "tbAVC6_vavCfg0CfmDevAlarmUpperLimit"
        Me.tbAVC6_vavCfg0CfmDevAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0CfmDevAlarmUpperLimit.TabIndex = 233
        Me.tbAVC6_vavCfg0CfmDevAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1138
        '
        Me.Label1138.AutoSize = True
        Me.Label1138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1138.Location = New System.Drawing.Point(301, 51)
        Me.Label1138.Name = "Label1138"
        Me.Label1138.Size = New System.Drawing.Size(117, 13)
        Me.Label1138.TabIndex = 219
        Me.Label1138.Text = "(Minimum CFM Volume)"
        '
        'Label1139
        '
        Me.Label1139.AutoSize = True
        Me.Label1139.Location = New System.Drawing.Point(49, 308)
        Me.Label1139.Name = "Label1139"
        Me.Label1139.Size = New System.Drawing.Size(143, 13)
        Me.Label1139.TabIndex = 232
        Me.Label1139.Text = "CFM Dev. Alarm Upper Limit:"
        Me.Label1139.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1140
        '
        Me.Label1140.AutoSize = True
        Me.Label1140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1140.Location = New System.Drawing.Point(301, 22)
        Me.Label1140.Name = "Label1140"
        Me.Label1140.Size = New System.Drawing.Size(81, 13)
        Me.Label1140.TabIndex = 218
        Me.Label1140.Text = "(Alarm Setpoint)"
        '
        'Label1141
        '
        Me.Label1141.AutoSize = True
        Me.Label1141.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1141.Location = New System.Drawing.Point(301, 129)
        Me.Label1141.Name = "Label1141"
        Me.Label1141.Size = New System.Drawing.Size(160, 13)
        Me.Label1141.TabIndex = 231
        Me.Label1141.Text = "(Delay before exiting alarm state)"
        '
        'tbAVC6_vavCfg0CfmMaxVol
        '
        Me.tbAVC6_vavCfg0CfmMaxVol.Location = New System.Drawing.Point(195, 71)
        Me.tbAVC6_vavCfg0CfmMaxVol.Name = "tbAVC6_vavCfg0CfmMaxVol"
        Me.tbAVC6_vavCfg0CfmMaxVol.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0CfmMaxVol.TabIndex = 199
        Me.tbAVC6_vavCfg0CfmMaxVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1142
        '
        Me.Label1142.AutoSize = True
        Me.Label1142.Location = New System.Drawing.Point(143, 22)
        Me.Label1142.Name = "Label1142"
        Me.Label1142.Size = New System.Drawing.Size(49, 13)
        Me.Label1142.TabIndex = 184
        Me.Label1142.Text = "Setpoint:"
        '
        'Label1143
        '
        Me.Label1143.AutoSize = True
        Me.Label1143.Location = New System.Drawing.Point(78, 48)
        Me.Label1143.Name = "Label1143"
        Me.Label1143.Size = New System.Drawing.Size(114, 13)
        Me.Label1143.TabIndex = 185
        Me.Label1143.Text = "CFM Minimum Volume:"
        Me.Label1143.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1144
        '
        Me.Label1144.AutoSize = True
        Me.Label1144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1144.Location = New System.Drawing.Point(301, 389)
        Me.Label1144.Name = "Label1144"
        Me.Label1144.Size = New System.Drawing.Size(160, 13)
        Me.Label1144.TabIndex = 230
        Me.Label1144.Text = "(Delay before exiting alarm state)"
        '
        'Label1145
        '
        Me.Label1145.AutoSize = True
        Me.Label1145.Location = New System.Drawing.Point(75, 74)
        Me.Label1145.Name = "Label1145"
        Me.Label1145.Size = New System.Drawing.Size(117, 13)
        Me.Label1145.TabIndex = 186
        Me.Label1145.Text = "CFM Maximum Volume:"
        Me.Label1145.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1146
        '
        Me.Label1146.AutoSize = True
        Me.Label1146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1146.Location = New System.Drawing.Point(301, 363)
        Me.Label1146.Name = "Label1146"
        Me.Label1146.Size = New System.Drawing.Size(168, 13)
        Me.Label1146.TabIndex = 229
        Me.Label1146.Text = "(Delay before entering alarm state)"
        '
        'tbAVC6_vavCfg0Setpoint
        '
        Me.tbAVC6_vavCfg0Setpoint.Location = New System.Drawing.Point(195, 19)
        Me.tbAVC6_vavCfg0Setpoint.Name = "tbAVC6_vavCfg0Setpoint"
        Me.tbAVC6_vavCfg0Setpoint.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0Setpoint.TabIndex = 197
        Me.tbAVC6_vavCfg0Setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1147
        '
        Me.Label1147.AutoSize = True
        Me.Label1147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1147.Location = New System.Drawing.Point(301, 337)
        Me.Label1147.Name = "Label1147"
        Me.Label1147.Size = New System.Drawing.Size(106, 13)
        Me.Label1147.TabIndex = 228
        Me.Label1147.Text = "(1 if enabled, 0 if not)"
        '
        'tbAVC6_vavCfg0CfmMinVol
        '
        Me.tbAVC6_vavCfg0CfmMinVol.Location = New System.Drawing.Point(195, 45)
        Me.tbAVC6_vavCfg0CfmMinVol.Name = "tbAVC6_vavCfg0CfmMinVol"
        Me.tbAVC6_vavCfg0CfmMinVol.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0CfmMinVol.TabIndex = 198
        Me.tbAVC6_vavCfg0CfmMinVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1148
        '
        Me.Label1148.AutoSize = True
        Me.Label1148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1148.Location = New System.Drawing.Point(301, 259)
        Me.Label1148.Name = "Label1148"
        Me.Label1148.Size = New System.Drawing.Size(160, 13)
        Me.Label1148.TabIndex = 226
        Me.Label1148.Text = "(Delay before exiting alarm state)"
        '
        'tbAVC6_vavCfg0CfmAlarmInDelay
        '
        Me.tbAVC6_vavCfg0CfmAlarmInDelay.Location = New System.Drawing.Point(195, 97)
        Me.tbAVC6_vavCfg0CfmAlarmInDelay.Name = "tbAVC6_vavCfg0CfmAlarmInDelay"
        Me.tbAVC6_vavCfg0CfmAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0CfmAlarmInDelay.TabIndex = 200
        Me.tbAVC6_vavCfg0CfmAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1149
        '
        Me.Label1149.AutoSize = True
        Me.Label1149.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1149.Location = New System.Drawing.Point(301, 233)
        Me.Label1149.Name = "Label1149"
        Me.Label1149.Size = New System.Drawing.Size(168, 13)
        Me.Label1149.TabIndex = 225
        Me.Label1149.Text = "(Delay before entering alarm state)"
        '
        'Label1150
        '
        Me.Label1150.AutoSize = True
        Me.Label1150.Location = New System.Drawing.Point(92, 100)
        Me.Label1150.Name = "Label1150"
        Me.Label1150.Size = New System.Drawing.Size(100, 13)
        Me.Label1150.TabIndex = 187
        Me.Label1150.Text = "CFM Alarm InDelay:"
        Me.Label1150.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1151
        '
        Me.Label1151.AutoSize = True
        Me.Label1151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1151.Location = New System.Drawing.Point(301, 207)
        Me.Label1151.Name = "Label1151"
        Me.Label1151.Size = New System.Drawing.Size(106, 13)
        Me.Label1151.TabIndex = 224
        Me.Label1151.Text = "(1 if enabled, 0 if not)"
        '
        'Label1152
        '
        Me.Label1152.AutoSize = True
        Me.Label1152.Location = New System.Drawing.Point(84, 126)
        Me.Label1152.Name = "Label1152"
        Me.Label1152.Size = New System.Drawing.Size(108, 13)
        Me.Label1152.TabIndex = 188
        Me.Label1152.Text = "CFM Alarm OutDelay:"
        Me.Label1152.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1153
        '
        Me.Label1153.AutoSize = True
        Me.Label1153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1153.Location = New System.Drawing.Point(301, 181)
        Me.Label1153.Name = "Label1153"
        Me.Label1153.Size = New System.Drawing.Size(189, 13)
        Me.Label1153.TabIndex = 223
        Me.Label1153.Text = "(Alarm Triggers if CFM rises above this)"
        '
        'Label1154
        '
        Me.Label1154.AutoSize = True
        Me.Label1154.Location = New System.Drawing.Point(75, 152)
        Me.Label1154.Name = "Label1154"
        Me.Label1154.Size = New System.Drawing.Size(117, 13)
        Me.Label1154.TabIndex = 189
        Me.Label1154.Text = "CFM Alarm Lower Limit:"
        Me.Label1154.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1155
        '
        Me.Label1155.AutoSize = True
        Me.Label1155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1155.Location = New System.Drawing.Point(301, 155)
        Me.Label1155.Name = "Label1155"
        Me.Label1155.Size = New System.Drawing.Size(184, 13)
        Me.Label1155.TabIndex = 222
        Me.Label1155.Text = "(Alarm Triggers if CFM falls below this)"
        '
        'Label1156
        '
        Me.Label1156.AutoSize = True
        Me.Label1156.Location = New System.Drawing.Point(75, 178)
        Me.Label1156.Name = "Label1156"
        Me.Label1156.Size = New System.Drawing.Size(117, 13)
        Me.Label1156.TabIndex = 190
        Me.Label1156.Text = "CFM Alarm Upper Limit:"
        Me.Label1156.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1157
        '
        Me.Label1157.AutoSize = True
        Me.Label1157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1157.Location = New System.Drawing.Point(301, 103)
        Me.Label1157.Name = "Label1157"
        Me.Label1157.Size = New System.Drawing.Size(168, 13)
        Me.Label1157.TabIndex = 221
        Me.Label1157.Text = "(Delay before entering alarm state)"
        '
        'Label1158
        '
        Me.Label1158.AutoSize = True
        Me.Label1158.Location = New System.Drawing.Point(89, 204)
        Me.Label1158.Name = "Label1158"
        Me.Label1158.Size = New System.Drawing.Size(103, 13)
        Me.Label1158.TabIndex = 191
        Me.Label1158.Text = "CFM Alarm Enabled:"
        Me.Label1158.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1159
        '
        Me.Label1159.AutoSize = True
        Me.Label1159.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1159.Location = New System.Drawing.Point(301, 285)
        Me.Label1159.Name = "Label1159"
        Me.Label1159.Size = New System.Drawing.Size(189, 13)
        Me.Label1159.TabIndex = 227
        Me.Label1159.Text = "(Alarm Triggers if CFM Deviates below)"
        '
        'Label1160
        '
        Me.Label1160.AutoSize = True
        Me.Label1160.Location = New System.Drawing.Point(66, 230)
        Me.Label1160.Name = "Label1160"
        Me.Label1160.Size = New System.Drawing.Size(126, 13)
        Me.Label1160.TabIndex = 192
        Me.Label1160.Text = "CFM Dev. Alarm InDelay:"
        Me.Label1160.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1161
        '
        Me.Label1161.AutoSize = True
        Me.Label1161.Location = New System.Drawing.Point(58, 256)
        Me.Label1161.Name = "Label1161"
        Me.Label1161.Size = New System.Drawing.Size(134, 13)
        Me.Label1161.TabIndex = 193
        Me.Label1161.Text = "CFM Dev. Alarm OutDelay:"
        Me.Label1161.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1162
        '
        Me.Label1162.AutoSize = True
        Me.Label1162.Location = New System.Drawing.Point(49, 282)
        Me.Label1162.Name = "Label1162"
        Me.Label1162.Size = New System.Drawing.Size(143, 13)
        Me.Label1162.TabIndex = 194
        Me.Label1162.Text = "CFM Dev. Alarm Lower Limit:"
        Me.Label1162.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1163
        '
        Me.Label1163.AutoSize = True
        Me.Label1163.Location = New System.Drawing.Point(63, 334)
        Me.Label1163.Name = "Label1163"
        Me.Label1163.Size = New System.Drawing.Size(129, 13)
        Me.Label1163.TabIndex = 195
        Me.Label1163.Text = "CFM Dev. Alarm Enabled:"
        Me.Label1163.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1164
        '
        Me.Label1164.AutoSize = True
        Me.Label1164.Location = New System.Drawing.Point(101, 360)
        Me.Label1164.Name = "Label1164"
        Me.Label1164.Size = New System.Drawing.Size(91, 13)
        Me.Label1164.TabIndex = 196
        Me.Label1164.Text = "FV Alarm InDelay:"
        Me.Label1164.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg0CfmAlarmOutDelay
        '
        Me.tbAVC6_vavCfg0CfmAlarmOutDelay.Location = New System.Drawing.Point(195, 123)
        Me.tbAVC6_vavCfg0CfmAlarmOutDelay.Name = "tbAVC6_vavCfg0CfmAlarmOutDelay"
        Me.tbAVC6_vavCfg0CfmAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0CfmAlarmOutDelay.TabIndex = 201
        Me.tbAVC6_vavCfg0CfmAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0CfmAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg0CfmAlarmLowerLimit.Location = New System.Drawing.Point(195, 149)
        Me.tbAVC6_vavCfg0CfmAlarmLowerLimit.Name = "tbAVC6_vavCfg0CfmAlarmLowerLimit"
        Me.tbAVC6_vavCfg0CfmAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0CfmAlarmLowerLimit.TabIndex = 202
        Me.tbAVC6_vavCfg0CfmAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0CfmAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg0CfmAlarmUpperLimit.Location = New System.Drawing.Point(195, 175)
        Me.tbAVC6_vavCfg0CfmAlarmUpperLimit.Name = "tbAVC6_vavCfg0CfmAlarmUpperLimit"
        Me.tbAVC6_vavCfg0CfmAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0CfmAlarmUpperLimit.TabIndex = 203
        Me.tbAVC6_vavCfg0CfmAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0CfmAlarmEnable
        '
        Me.tbAVC6_vavCfg0CfmAlarmEnable.Location = New System.Drawing.Point(195, 201)
        Me.tbAVC6_vavCfg0CfmAlarmEnable.Name = "tbAVC6_vavCfg0CfmAlarmEnable"
        Me.tbAVC6_vavCfg0CfmAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0CfmAlarmEnable.TabIndex = 204
        Me.tbAVC6_vavCfg0CfmAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0CfmDevAlarmInDelay
        '
        Me.tbAVC6_vavCfg0CfmDevAlarmInDelay.Location = New System.Drawing.Point(195, 227)
        Me.tbAVC6_vavCfg0CfmDevAlarmInDelay.Name = "tbAVC6_vavCfg0CfmDevAlarmInDelay"
        Me.tbAVC6_vavCfg0CfmDevAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0CfmDevAlarmInDelay.TabIndex = 205
        Me.tbAVC6_vavCfg0CfmDevAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0CfmDevAlarmOutDelay
        '
        Me.tbAVC6_vavCfg0CfmDevAlarmOutDelay.Location = New System.Drawing.Point(195, 253)
        Me.tbAVC6_vavCfg0CfmDevAlarmOutDelay.Name = "tbAVC6_vavCfg0CfmDevAlarmOutDelay"
        Me.tbAVC6_vavCfg0CfmDevAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0CfmDevAlarmOutDelay.TabIndex = 206
        Me.tbAVC6_vavCfg0CfmDevAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0CfmDevAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg0CfmDevAlarmLowerLimit.Location = New System.Drawing.Point(195, 279)
        Me.tbAVC6_vavCfg0CfmDevAlarmLowerLimit.Name = "tbAVC6_vavCfg0CfmDevAlarmLowerLimit"
        Me.tbAVC6_vavCfg0CfmDevAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0CfmDevAlarmLowerLimit.TabIndex = 207
        Me.tbAVC6_vavCfg0CfmDevAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0CfmDevAlarmEnable
        '
        Me.tbAVC6_vavCfg0CfmDevAlarmEnable.Location = New System.Drawing.Point(195, 331)
        Me.tbAVC6_vavCfg0CfmDevAlarmEnable.Name = "tbAVC6_vavCfg0CfmDevAlarmEnable"
        Me.tbAVC6_vavCfg0CfmDevAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0CfmDevAlarmEnable.TabIndex = 208
        Me.tbAVC6_vavCfg0CfmDevAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1173
        '
        Me.Label1173.AutoSize = True
        Me.Label1173.Location = New System.Drawing.Point(98, 464)
        Me.Label1173.Name = "Label1173"
        Me.Label1173.Size = New System.Drawing.Size(94, 13)
        Me.Label1173.TabIndex = 217
        Me.Label1173.Text = "FV Alarm Enabled:"
        Me.Label1173.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg0FvAlarmInDelay
        '
        Me.tbAVC6_vavCfg0FvAlarmInDelay.Location = New System.Drawing.Point(195, 357)
        Me.tbAVC6_vavCfg0FvAlarmInDelay.Name = "tbAVC6_vavCfg0FvAlarmInDelay"
        Me.tbAVC6_vavCfg0FvAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0FvAlarmInDelay.TabIndex = 209
        Me.tbAVC6_vavCfg0FvAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1174
        '
        Me.Label1174.AutoSize = True
        Me.Label1174.Location = New System.Drawing.Point(84, 438)
        Me.Label1174.Name = "Label1174"
        Me.Label1174.Size = New System.Drawing.Size(108, 13)
        Me.Label1174.TabIndex = 216
        Me.Label1174.Text = "FV Alarm Upper Limit:"
        Me.Label1174.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg0FvAlarmOutDelay
        '
        Me.tbAVC6_vavCfg0FvAlarmOutDelay.Location = New System.Drawing.Point(195, 383)
        Me.tbAVC6_vavCfg0FvAlarmOutDelay.Name = "tbAVC6_vavCfg0FvAlarmOutDelay"
        Me.tbAVC6_vavCfg0FvAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0FvAlarmOutDelay.TabIndex = 210
        Me.tbAVC6_vavCfg0FvAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1175
        '
        Me.Label1175.AutoSize = True
        Me.Label1175.Location = New System.Drawing.Point(87, 412)
        Me.Label1175.Name = "Label1175"
        Me.Label1175.Size = New System.Drawing.Size(105, 13)
        Me.Label1175.TabIndex = 215
        Me.Label1175.Text = "FV Alarm Lower Limit"
        Me.Label1175.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg0FvAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg0FvAlarmLowerLimit.Location = New System.Drawing.Point(195, 409)
        Me.tbAVC6_vavCfg0FvAlarmLowerLimit.Name = "tbAVC6_vavCfg0FvAlarmLowerLimit"
        Me.tbAVC6_vavCfg0FvAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0FvAlarmLowerLimit.TabIndex = 211
        Me.tbAVC6_vavCfg0FvAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1176
        '
        Me.Label1176.AutoSize = True
        Me.Label1176.Location = New System.Drawing.Point(93, 386)
        Me.Label1176.Name = "Label1176"
        Me.Label1176.Size = New System.Drawing.Size(99, 13)
        Me.Label1176.TabIndex = 214
        Me.Label1176.Text = "FV Alarm OutDelay:"
        Me.Label1176.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg0FvAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg0FvAlarmUpperLimit.Location = New System.Drawing.Point(195, 435)
        Me.tbAVC6_vavCfg0FvAlarmUpperLimit.Name = "tbAVC6_vavCfg0FvAlarmUpperLimit"
        Me.tbAVC6_vavCfg0FvAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0FvAlarmUpperLimit.TabIndex = 212
        Me.tbAVC6_vavCfg0FvAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0FvAlarmEnable
        '
        Me.tbAVC6_vavCfg0FvAlarmEnable.Location = New System.Drawing.Point(195, 461)
        Me.tbAVC6_vavCfg0FvAlarmEnable.Name = "tbAVC6_vavCfg0FvAlarmEnable"
        Me.tbAVC6_vavCfg0FvAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0FvAlarmEnable.TabIndex = 213
        Me.tbAVC6_vavCfg0FvAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gbVav1
        '
        Me.gbVav1.BackColor = System.Drawing.SystemColors.Window
        Me.gbVav1.Controls.Add(Me.Label1178)
        Me.gbVav1.Controls.Add(Me.Label1179)
        Me.gbVav1.Controls.Add(Me.tbAVC6_vavCfg1RelayInverted)
        Me.gbVav1.Controls.Add(Me.Label1180)
        Me.gbVav1.Controls.Add(Me.Label1181)
        Me.gbVav1.Controls.Add(Me.Label1182)
        Me.gbVav1.Controls.Add(Me.Label1183)
        Me.gbVav1.Controls.Add(Me.Label1184)
        Me.gbVav1.Controls.Add(Me.Label1185)
        Me.gbVav1.Controls.Add(Me.tbAVC6_vavCfg1SashPositionAlarmEnable)
        Me.gbVav1.Controls.Add(Me.tbAVC6_vavCfg1SashPositionAlarmUpperLimit)
        Me.gbVav1.Controls.Add(Me.Label1186)
        Me.gbVav1.Controls.Add(Me.Label1187)
        Me.gbVav1.Controls.Add(Me.tbAVC6_vavCfg1SashPositionAlarmLowerLimit)
        Me.gbVav1.Controls.Add(Me.tbAVC6_vavCfg1SashPositionAlarmOutDelay)
        Me.gbVav1.Controls.Add(Me.Label1189)
        Me.gbVav1.Controls.Add(Me.Label1190)
        Me.gbVav1.Controls.Add(Me.Label1226)
        Me.gbVav1.Controls.Add(Me.Label1227)
        Me.gbVav1.Controls.Add(Me.tbAVC6_vavCfg1SashPositionAlarmInDelay)
        Me.gbVav1.Controls.Add(Me.tbAVC6_vavCfg1FvDevAlarmEnable)
        Me.gbVav1.Controls.Add(Me.Label1188)
        Me.gbVav1.Controls.Add(Me.Label1191)
        Me.gbVav1.Controls.Add(Me.Label1192)
        Me.gbVav1.Controls.Add(Me.Label1193)
        Me.gbVav1.Controls.Add(Me.Label1194)
        Me.gbVav1.Controls.Add(Me.Label1195)
        Me.gbVav1.Controls.Add(Me.Label1196)
        Me.gbVav1.Controls.Add(Me.Label1197)
        Me.gbVav1.Controls.Add(Me.Label1198)
        Me.gbVav1.Controls.Add(Me.tbAVC6_vavCfg1CfmDevAlarmUpperLimit)
        Me.gbVav1.Controls.Add(Me.Label1199)
        Me.gbVav1.Controls.Add(Me.Label1200)
        Me.gbVav1.Controls.Add(Me.Label1201)
        Me.gbVav1.Controls.Add(Me.Label1202)
        Me.gbVav1.Controls.Add(Me.tbAVC6_vavCfg1CfmMaxVol)
        Me.gbVav1.Controls.Add(Me.Label1203)
        Me.gbVav1.Controls.Add(Me.Label1204)
        Me.gbVav1.Controls.Add(Me.Label1205)
        Me.gbVav1.Controls.Add(Me.Label1206)
        Me.gbVav1.Controls.Add(Me.Label1207)
        Me.gbVav1.Controls.Add(Me.tbAVC6_vavCfg1Setpoint)
        Me.gbVav1.Controls.Add(Me.Label1208)
        Me.gbVav1.Controls.Add(Me.tbAVC6_vavCfg1CfmMinVol)
        Me.gbVav1.Controls.Add(Me.Label1209)
        Me.gbVav1.Controls.Add(Me.tbAVC6_vavCfg1CfmAlarmInDelay)
        Me.gbVav1.Controls.Add(Me.Label1210)
        Me.gbVav1.Controls.Add(Me.Label1211)
        Me.gbVav1.Controls.Add(Me.Label1212)
        Me.gbVav1.Controls.Add(Me.Label1213)
        Me.gbVav1.Controls.Add(Me.Label1214)
        Me.gbVav1.Controls.Add(Me.Label1215)
        Me.gbVav1.Controls.Add(Me.Label1216)
        Me.gbVav1.Controls.Add(Me.Label1217)
        Me.gbVav1.Controls.Add(Me.Label1218)
        Me.gbVav1.Controls.Add(Me.Label1219)
        Me.gbVav1.Controls.Add(Me.Label1220)
        Me.gbVav1.Controls.Add(Me.Label1221)
        Me.gbVav1.Controls.Add(Me.Label1222)
        Me.gbVav1.Controls.Add(Me.Label1223)
        Me.gbVav1.Controls.Add(Me.Label1224)
        Me.gbVav1.Controls.Add(Me.Label1225)
        Me.gbVav1.Controls.Add(Me.tbAVC6_vavCfg1CfmAlarmOutDelay)
        Me.gbVav1.Controls.Add(Me.tbAVC6_vavCfg1CfmAlarmLowerLimit)
        Me.gbVav1.Controls.Add(Me.tbAVC6_vavCfg1CfmAlarmUpperLimit)
        Me.gbVav1.Controls.Add(Me.tbAVC6_vavCfg1CfmAlarmEnable)
        Me.gbVav1.Controls.Add(Me.Label1228)
        Me.gbVav1.Controls.Add(Me.tbAVC6_vavCfg1CfmDevAlarmInDelay)
        Me.gbVav1.Controls.Add(Me.Label1229)
        Me.gbVav1.Controls.Add(Me.tbAVC6_vavCfg1CfmDevAlarmOutDelay)
        Me.gbVav1.Controls.Add(Me.Label1230)
        Me.gbVav1.Controls.Add(Me.tbAVC6_vavCfg1CfmDevAlarmLowerLimit)
        Me.gbVav1.Controls.Add(Me.Label1231)
        Me.gbVav1.Controls.Add(Me.tbAVC6_vavCfg1CfmDevAlarmEnable)
        Me.gbVav1.Controls.Add(Me.Label1232)
        Me.gbVav1.Controls.Add(Me.tbAVC6_vavCfg1FvAlarmInDelay)
        Me.gbVav1.Controls.Add(Me.Label1233)
        Me.gbVav1.Controls.Add(Me.tbAVC6_vavCfg1FvAlarmOutDelay)
        Me.gbVav1.Controls.Add(Me.Label1234)
        Me.gbVav1.Controls.Add(Me.tbAVC6_vavCfg1FvAlarmLowerLimit)
        Me.gbVav1.Controls.Add(Me.Label1235)
        Me.gbVav1.Controls.Add(Me.tbAVC6_vavCfg1FvAlarmUpperLimit)
        Me.gbVav1.Controls.Add(Me.tbAVC6_vavCfg1FvAlarmEnable)
        Me.gbVav1.Controls.Add(Me.tbAVC6_vavCfg1FvDevAlarmInDelay)
        Me.gbVav1.Controls.Add(Me.tbAVC6_vavCfg1FvDevAlarmOutDelay)
        Me.gbVav1.Controls.Add(Me.tbAVC6_vavCfg1FvDevAlarmLowerLimit)
        Me.gbVav1.Controls.Add(Me.tbAVC6_vavCfg1FvDevAlarmUpperLimit)
        Me.gbVav1.Location = New System.Drawing.Point(125, 96)
        Me.gbVav1.Name = "gbVav1"
        Me.gbVav1.Size = New System.Drawing.Size(543, 783)
        Me.gbVav1.TabIndex = 1
        Me.gbVav1.TabStop = False
        Me.gbVav1.Text = "Hood State 2"
        Me.gbVav1.Visible = False
        '
        'Label1178
        '
        Me.Label1178.AutoSize = True
        Me.Label1178.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1178.Location = New System.Drawing.Point(312, 750)
        Me.Label1178.Name = "Label1178"
        Me.Label1178.Size = New System.Drawing.Size(107, 13)
        Me.Label1178.TabIndex = 423
        Me.Label1178.Text = "(Inverts Alarm States)"
        '
        'Label1179
        '
        Me.Label1179.AutoSize = True
        Me.Label1179.Location = New System.Drawing.Point(124, 750)
        Me.Label1179.Name = "Label1179"
        Me.Label1179.Size = New System.Drawing.Size(79, 13)
        Me.Label1179.TabIndex = 422
        Me.Label1179.Text = "Relay Inverted:"
        Me.Label1179.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg1RelayInverted
        '
        Me.tbAVC6_vavCfg1RelayInverted.Location = New System.Drawing.Point(206, 747)
        Me.tbAVC6_vavCfg1RelayInverted.Name = "tbAVC6_vavCfg1RelayInverted"
        Me.tbAVC6_vavCfg1RelayInverted.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1RelayInverted.TabIndex = 421
        Me.tbAVC6_vavCfg1RelayInverted.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1180
        '
        Me.Label1180.AutoSize = True
        Me.Label1180.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1180.Location = New System.Drawing.Point(312, 724)
        Me.Label1180.Name = "Label1180"
        Me.Label1180.Size = New System.Drawing.Size(106, 13)
        Me.Label1180.TabIndex = 419
        Me.Label1180.Text = "(1 if enabled, 0 if not)"
        '
        'Label1181
        '
        Me.Label1181.AutoSize = True
        Me.Label1181.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1181.Location = New System.Drawing.Point(312, 698)
        Me.Label1181.Name = "Label1181"
        Me.Label1181.Size = New System.Drawing.Size(191, 13)
        Me.Label1181.TabIndex = 418
        Me.Label1181.Text = "(Alarm Triggers if CFM Deviates above)"
        '
        'Label1182
        '
        Me.Label1182.AutoSize = True
        Me.Label1182.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1182.Location = New System.Drawing.Point(312, 672)
        Me.Label1182.Name = "Label1182"
        Me.Label1182.Size = New System.Drawing.Size(189, 13)
        Me.Label1182.TabIndex = 417
        Me.Label1182.Text = "(Alarm Triggers if CFM Deviates below)"
        '
        'Label1183
        '
        Me.Label1183.AutoSize = True
        Me.Label1183.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1183.Location = New System.Drawing.Point(312, 646)
        Me.Label1183.Name = "Label1183"
        Me.Label1183.Size = New System.Drawing.Size(160, 13)
        Me.Label1183.TabIndex = 416
        Me.Label1183.Text = "(Delay before exiting alarm state)"
        '
        'Label1184
        '
        Me.Label1184.AutoSize = True
        Me.Label1184.Location = New System.Drawing.Point(58, 724)
        Me.Label1184.Name = "Label1184"
        Me.Label1184.Size = New System.Drawing.Size(145, 13)
        Me.Label1184.TabIndex = 415
        Me.Label1184.Text = "Sash Position Alarm Enabled:"
        Me.Label1184.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1185
        '
        Me.Label1185.AutoSize = True
        Me.Label1185.Location = New System.Drawing.Point(44, 698)
        Me.Label1185.Name = "Label1185"
        Me.Label1185.Size = New System.Drawing.Size(159, 13)
        Me.Label1185.TabIndex = 414
        Me.Label1185.Text = "Sash Position Alarm Upper Limit:"
        Me.Label1185.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg1SashPositionAlarmEnable
        '
        Me.tbAVC6_vavCfg1SashPositionAlarmEnable.Location = New System.Drawing.Point(206, 721)
        Me.tbAVC6_vavCfg1SashPositionAlarmEnable.Name = "tbAVC6_vavCfg1SashPositionAlarmEnable"
        Me.tbAVC6_vavCfg1SashPositionAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1SashPositionAlarmEnable.TabIndex = 413
        Me.tbAVC6_vavCfg1SashPositionAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1SashPositionAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg1SashPositionAlarmUpperLimit.Location = New System.Drawing.Point(206, 695)
        Me.tbAVC6_vavCfg1SashPositionAlarmUpperLimit.Name = "tbAVC6_vavCfg1SashPositionAlarmUpperLimit"
        Me.tbAVC6_vavCfg1SashPositionAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1SashPositionAlarmUpperLimit.TabIndex = 412
        Me.tbAVC6_vavCfg1SashPositionAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1186
        '
        Me.Label1186.AutoSize = True
        Me.Label1186.Location = New System.Drawing.Point(44, 672)
        Me.Label1186.Name = "Label1186"
        Me.Label1186.Size = New System.Drawing.Size(159, 13)
        Me.Label1186.TabIndex = 411
        Me.Label1186.Text = "Sash Position Alarm Lower Limit:"
        Me.Label1186.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1187
        '
        Me.Label1187.AutoSize = True
        Me.Label1187.Location = New System.Drawing.Point(53, 646)
        Me.Label1187.Name = "Label1187"
        Me.Label1187.Size = New System.Drawing.Size(150, 13)
        Me.Label1187.TabIndex = 410
        Me.Label1187.Text = "Sash Position Alarm OutDelay:"
        Me.Label1187.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg1SashPositionAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg1SashPositionAlarmLowerLimit.Location = New System.Drawing.Point(206, 669)
        Me.tbAVC6_vavCfg1SashPositionAlarmLowerLimit.Name = "tbAVC6_vavCfg1SashPositionAlarmLowerLimit"
        Me.tbAVC6_vavCfg1SashPositionAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1SashPositionAlarmLowerLimit.TabIndex = 409
        Me.tbAVC6_vavCfg1SashPositionAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1SashPositionAlarmOutDelay
        '
        Me.tbAVC6_vavCfg1SashPositionAlarmOutDelay.Location = New System.Drawing.Point(206, 643)
        Me.tbAVC6_vavCfg1SashPositionAlarmOutDelay.Name = "tbAVC6_vavCfg1SashPositionAlarmOutDelay"
        Me.tbAVC6_vavCfg1SashPositionAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1SashPositionAlarmOutDelay.TabIndex = 408
        Me.tbAVC6_vavCfg1SashPositionAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1189
        '
        Me.Label1189.AutoSize = True
        Me.Label1189.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1189.Location = New System.Drawing.Point(312, 620)
        Me.Label1189.Name = "Label1189"
        Me.Label1189.Size = New System.Drawing.Size(168, 13)
        Me.Label1189.TabIndex = 407
        Me.Label1189.Text = "(Delay before entering alarm state)"
        '
        'Label1190
        '
        Me.Label1190.AutoSize = True
        Me.Label1190.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1190.Location = New System.Drawing.Point(312, 594)
        Me.Label1190.Name = "Label1190"
        Me.Label1190.Size = New System.Drawing.Size(106, 13)
        Me.Label1190.TabIndex = 406
        Me.Label1190.Text = "(1 if enabled, 0 if not)"
        '
        'Label1226
        '
        Me.Label1226.AutoSize = True
        Me.Label1226.Location = New System.Drawing.Point(61, 620)
        Me.Label1226.Name = "Label1226"
        Me.Label1226.Size = New System.Drawing.Size(142, 13)
        Me.Label1226.TabIndex = 405
        Me.Label1226.Text = "Sash Position Alarm InDelay:"
        Me.Label1226.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1227
        '
        Me.Label1227.AutoSize = True
        Me.Label1227.Location = New System.Drawing.Point(61, 594)
        Me.Label1227.Name = "Label1227"
        Me.Label1227.Size = New System.Drawing.Size(142, 13)
        Me.Label1227.TabIndex = 404
        Me.Label1227.Text = "FV Deviation Alarm Enabled:"
        Me.Label1227.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    End Sub
End Class
