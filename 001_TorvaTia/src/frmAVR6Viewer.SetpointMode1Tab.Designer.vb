Partial Class frmAVR6Viewer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        tbAVC6_vavCfg0SashPositionAlarmEnable.Location = New Point(162, 717)
        tbAVC6_vavCfg0SashPositionAlarmEnable.Name = "tbAVC6_vavCfg0SashPositionAlarmEnable"
        tbAVC6_vavCfg0SashPositionAlarmEnable.Size = New Size(100, 20)
        tbAVC6_vavCfg0SashPositionAlarmEnable.TabIndex = 156
        tbAVC6_vavCfg0SashPositionAlarmEnable.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0SashPositionAlarmUpperLimit
        '
        tbAVC6_vavCfg0SashPositionAlarmUpperLimit.Location = New Point(162, 691)
        tbAVC6_vavCfg0SashPositionAlarmUpperLimit.Name = "tbAVC6_vavCfg0SashPositionAlarmUpperLimit"
        tbAVC6_vavCfg0SashPositionAlarmUpperLimit.Size = New Size(100, 20)
        tbAVC6_vavCfg0SashPositionAlarmUpperLimit.TabIndex = 155
        tbAVC6_vavCfg0SashPositionAlarmUpperLimit.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0CfmDevAlarmUpperLimit
        '
        tbAVC6_vavCfg0CfmDevAlarmUpperLimit.Location = New Point(162, 301)
        tbAVC6_vavCfg0CfmDevAlarmUpperLimit.Name = "tbAVC6_vavCfg0CfmDevAlarmUpperLimit"
        tbAVC6_vavCfg0CfmDevAlarmUpperLimit.Size = New Size(100, 20)
        tbAVC6_vavCfg0CfmDevAlarmUpperLimit.TabIndex = 176
        tbAVC6_vavCfg0CfmDevAlarmUpperLimit.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0CfmMaxVol
        '
        tbAVC6_vavCfg0CfmMaxVol.Location = New Point(162, 67)
        tbAVC6_vavCfg0CfmMaxVol.Name = "tbAVC6_vavCfg0CfmMaxVol"
        tbAVC6_vavCfg0CfmMaxVol.Size = New Size(100, 20)
        tbAVC6_vavCfg0CfmMaxVol.TabIndex = 120
        tbAVC6_vavCfg0CfmMaxVol.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0Setpoint
        '
        tbAVC6_vavCfg0Setpoint.Location = New Point(162, 15)
        tbAVC6_vavCfg0Setpoint.Name = "tbAVC6_vavCfg0Setpoint"
        tbAVC6_vavCfg0Setpoint.Size = New Size(100, 20)
        tbAVC6_vavCfg0Setpoint.TabIndex = 118
        tbAVC6_vavCfg0Setpoint.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0CfmMinVol
        '
        tbAVC6_vavCfg0CfmMinVol.Location = New Point(162, 41)
        tbAVC6_vavCfg0CfmMinVol.Name = "tbAVC6_vavCfg0CfmMinVol"
        tbAVC6_vavCfg0CfmMinVol.Size = New Size(100, 20)
        tbAVC6_vavCfg0CfmMinVol.TabIndex = 119
        tbAVC6_vavCfg0CfmMinVol.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0CfmAlarmInDelay
        '
        tbAVC6_vavCfg0CfmAlarmInDelay.Location = New Point(162, 93)
        tbAVC6_vavCfg0CfmAlarmInDelay.Name = "tbAVC6_vavCfg0CfmAlarmInDelay"
        tbAVC6_vavCfg0CfmAlarmInDelay.Size = New Size(100, 20)
        tbAVC6_vavCfg0CfmAlarmInDelay.TabIndex = 121
        tbAVC6_vavCfg0CfmAlarmInDelay.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0CfmAlarmOutDelay
        '
        tbAVC6_vavCfg0CfmAlarmOutDelay.Location = New Point(162, 119)
        tbAVC6_vavCfg0CfmAlarmOutDelay.Name = "tbAVC6_vavCfg0CfmAlarmOutDelay"
        tbAVC6_vavCfg0CfmAlarmOutDelay.Size = New Size(100, 20)
        tbAVC6_vavCfg0CfmAlarmOutDelay.TabIndex = 122
        tbAVC6_vavCfg0CfmAlarmOutDelay.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0CfmAlarmLowerLimit
        '
        tbAVC6_vavCfg0CfmAlarmLowerLimit.Location = New Point(162, 145)
        tbAVC6_vavCfg0CfmAlarmLowerLimit.Name = "tbAVC6_vavCfg0CfmAlarmLowerLimit"
        tbAVC6_vavCfg0CfmAlarmLowerLimit.Size = New Size(100, 20)
        tbAVC6_vavCfg0CfmAlarmLowerLimit.TabIndex = 123
        tbAVC6_vavCfg0CfmAlarmLowerLimit.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0CfmAlarmUpperLimit
        '
        tbAVC6_vavCfg0CfmAlarmUpperLimit.Location = New Point(162, 171)
        tbAVC6_vavCfg0CfmAlarmUpperLimit.Name = "tbAVC6_vavCfg0CfmAlarmUpperLimit"
        tbAVC6_vavCfg0CfmAlarmUpperLimit.Size = New Size(100, 20)
        tbAVC6_vavCfg0CfmAlarmUpperLimit.TabIndex = 124
        tbAVC6_vavCfg0CfmAlarmUpperLimit.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0CfmAlarmEnable
        '
        tbAVC6_vavCfg0CfmAlarmEnable.Location = New Point(162, 197)
        tbAVC6_vavCfg0CfmAlarmEnable.Name = "tbAVC6_vavCfg0CfmAlarmEnable"
        tbAVC6_vavCfg0CfmAlarmEnable.Size = New Size(100, 20)
        tbAVC6_vavCfg0CfmAlarmEnable.TabIndex = 125
        tbAVC6_vavCfg0CfmAlarmEnable.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0CfmDevAlarmInDelay
        '
        tbAVC6_vavCfg0CfmDevAlarmInDelay.Location = New Point(162, 223)
        tbAVC6_vavCfg0CfmDevAlarmInDelay.Name = "tbAVC6_vavCfg0CfmDevAlarmInDelay"
        tbAVC6_vavCfg0CfmDevAlarmInDelay.Size = New Size(100, 20)
        tbAVC6_vavCfg0CfmDevAlarmInDelay.TabIndex = 126
        tbAVC6_vavCfg0CfmDevAlarmInDelay.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0CfmDevAlarmOutDelay
        '
        tbAVC6_vavCfg0CfmDevAlarmOutDelay.Location = New Point(162, 249)
        tbAVC6_vavCfg0CfmDevAlarmOutDelay.Name = "tbAVC6_vavCfg0CfmDevAlarmOutDelay"
        tbAVC6_vavCfg0CfmDevAlarmOutDelay.Size = New Size(100, 20)
        tbAVC6_vavCfg0CfmDevAlarmOutDelay.TabIndex = 127
        tbAVC6_vavCfg0CfmDevAlarmOutDelay.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0CfmDevAlarmLowerLimit
        '
        tbAVC6_vavCfg0CfmDevAlarmLowerLimit.Location = New Point(162, 275)
        tbAVC6_vavCfg0CfmDevAlarmLowerLimit.Name = "tbAVC6_vavCfg0CfmDevAlarmLowerLimit"
        tbAVC6_vavCfg0CfmDevAlarmLowerLimit.Size = New Size(100, 20)
        tbAVC6_vavCfg0CfmDevAlarmLowerLimit.TabIndex = 128
        tbAVC6_vavCfg0CfmDevAlarmLowerLimit.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0CfmDevAlarmEnable
        '
        tbAVC6_vavCfg0CfmDevAlarmEnable.Location = New Point(162, 327)
        tbAVC6_vavCfg0CfmDevAlarmEnable.Name = "tbAVC6_vavCfg0CfmDevAlarmEnable"
        tbAVC6_vavCfg0CfmDevAlarmEnable.Size = New Size(100, 20)
        tbAVC6_vavCfg0CfmDevAlarmEnable.TabIndex = 129
        tbAVC6_vavCfg0CfmDevAlarmEnable.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0FvAlarmInDelay
        '
        tbAVC6_vavCfg0FvAlarmInDelay.Location = New Point(162, 353)
        tbAVC6_vavCfg0FvAlarmInDelay.Name = "tbAVC6_vavCfg0FvAlarmInDelay"
        tbAVC6_vavCfg0FvAlarmInDelay.Size = New Size(100, 20)
        tbAVC6_vavCfg0FvAlarmInDelay.TabIndex = 130
        tbAVC6_vavCfg0FvAlarmInDelay.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0FvAlarmOutDelay
        '
        tbAVC6_vavCfg0FvAlarmOutDelay.Location = New Point(162, 379)
        tbAVC6_vavCfg0FvAlarmOutDelay.Name = "tbAVC6_vavCfg0FvAlarmOutDelay"
        tbAVC6_vavCfg0FvAlarmOutDelay.Size = New Size(100, 20)
        tbAVC6_vavCfg0FvAlarmOutDelay.TabIndex = 131
        tbAVC6_vavCfg0FvAlarmOutDelay.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0FvAlarmLowerLimit
        '
        tbAVC6_vavCfg0FvAlarmLowerLimit.Location = New Point(162, 405)
        tbAVC6_vavCfg0FvAlarmLowerLimit.Name = "tbAVC6_vavCfg0FvAlarmLowerLimit"
        tbAVC6_vavCfg0FvAlarmLowerLimit.Size = New Size(100, 20)
        tbAVC6_vavCfg0FvAlarmLowerLimit.TabIndex = 132
        tbAVC6_vavCfg0FvAlarmLowerLimit.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0FvAlarmUpperLimit
        '
        tbAVC6_vavCfg0FvAlarmUpperLimit.Location = New Point(162, 431)
        tbAVC6_vavCfg0FvAlarmUpperLimit.Name = "tbAVC6_vavCfg0FvAlarmUpperLimit"
        tbAVC6_vavCfg0FvAlarmUpperLimit.Size = New Size(100, 20)
        tbAVC6_vavCfg0FvAlarmUpperLimit.TabIndex = 133
        tbAVC6_vavCfg0FvAlarmUpperLimit.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0SashPositionAlarmLowerLimit
        '
        tbAVC6_vavCfg0SashPositionAlarmLowerLimit.Location = New Point(162, 665)
        tbAVC6_vavCfg0SashPositionAlarmLowerLimit.Name = "tbAVC6_vavCfg0SashPositionAlarmLowerLimit"
        tbAVC6_vavCfg0SashPositionAlarmLowerLimit.Size = New Size(100, 20)
        tbAVC6_vavCfg0SashPositionAlarmLowerLimit.TabIndex = 142
        tbAVC6_vavCfg0SashPositionAlarmLowerLimit.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0FvAlarmEnable
        '
        tbAVC6_vavCfg0FvAlarmEnable.Location = New Point(162, 457)
        tbAVC6_vavCfg0FvAlarmEnable.Name = "tbAVC6_vavCfg0FvAlarmEnable"
        tbAVC6_vavCfg0FvAlarmEnable.Size = New Size(100, 20)
        tbAVC6_vavCfg0FvAlarmEnable.TabIndex = 134
        tbAVC6_vavCfg0FvAlarmEnable.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0SashPositionAlarmOutDelay
        '
        tbAVC6_vavCfg0SashPositionAlarmOutDelay.Location = New Point(162, 639)
        tbAVC6_vavCfg0SashPositionAlarmOutDelay.Name = "tbAVC6_vavCfg0SashPositionAlarmOutDelay"
        tbAVC6_vavCfg0SashPositionAlarmOutDelay.Size = New Size(100, 20)
        tbAVC6_vavCfg0SashPositionAlarmOutDelay.TabIndex = 141
        tbAVC6_vavCfg0SashPositionAlarmOutDelay.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0FvDevAlarmInDelay
        '
        tbAVC6_vavCfg0FvDevAlarmInDelay.Location = New Point(162, 483)
        tbAVC6_vavCfg0FvDevAlarmInDelay.Name = "tbAVC6_vavCfg0FvDevAlarmInDelay"
        tbAVC6_vavCfg0FvDevAlarmInDelay.Size = New Size(100, 20)
        tbAVC6_vavCfg0FvDevAlarmInDelay.TabIndex = 135
        tbAVC6_vavCfg0FvDevAlarmInDelay.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0SashPositionAlarmInDelay
        '
        tbAVC6_vavCfg0SashPositionAlarmInDelay.Location = New Point(162, 613)
        tbAVC6_vavCfg0SashPositionAlarmInDelay.Name = "tbAVC6_vavCfg0SashPositionAlarmInDelay"
        tbAVC6_vavCfg0SashPositionAlarmInDelay.Size = New Size(100, 20)
        tbAVC6_vavCfg0SashPositionAlarmInDelay.TabIndex = 140
        tbAVC6_vavCfg0SashPositionAlarmInDelay.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0FvDevAlarmOutDelay
        '
        tbAVC6_vavCfg0FvDevAlarmOutDelay.Location = New Point(162, 509)
        tbAVC6_vavCfg0FvDevAlarmOutDelay.Name = "tbAVC6_vavCfg0FvDevAlarmOutDelay"
        tbAVC6_vavCfg0FvDevAlarmOutDelay.Size = New Size(100, 20)
        tbAVC6_vavCfg0FvDevAlarmOutDelay.TabIndex = 136
        tbAVC6_vavCfg0FvDevAlarmOutDelay.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0FvDevAlarmEnable
        '
        tbAVC6_vavCfg0FvDevAlarmEnable.Location = New Point(162, 587)
        tbAVC6_vavCfg0FvDevAlarmEnable.Name = "tbAVC6_vavCfg0FvDevAlarmEnable"
        tbAVC6_vavCfg0FvDevAlarmEnable.Size = New Size(100, 20)
        tbAVC6_vavCfg0FvDevAlarmEnable.TabIndex = 139
        tbAVC6_vavCfg0FvDevAlarmEnable.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0FvDevAlarmLowerLimit
        '
        tbAVC6_vavCfg0FvDevAlarmLowerLimit.Location = New Point(162, 535)
        tbAVC6_vavCfg0FvDevAlarmLowerLimit.Name = "tbAVC6_vavCfg0FvDevAlarmLowerLimit"
        tbAVC6_vavCfg0FvDevAlarmLowerLimit.Size = New Size(100, 20)
        tbAVC6_vavCfg0FvDevAlarmLowerLimit.TabIndex = 137
        tbAVC6_vavCfg0FvDevAlarmLowerLimit.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0FvDevAlarmUpperLimit
        '
        tbAVC6_vavCfg0FvDevAlarmUpperLimit.Location = New Point(162, 561)
        tbAVC6_vavCfg0FvDevAlarmUpperLimit.Name = "tbAVC6_vavCfg0FvDevAlarmUpperLimit"
        tbAVC6_vavCfg0FvDevAlarmUpperLimit.Size = New Size(100, 20)
        tbAVC6_vavCfg0FvDevAlarmUpperLimit.TabIndex = 138
        tbAVC6_vavCfg0FvDevAlarmUpperLimit.TextAlign = HorizontalAlignment.Right
        '
        'Label1121
        '
        Label1121.AutoSize = True
        Label1121.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Label1121.Location = New Point(268, 720)
        Label1121.Name = "Label1121"
        Label1121.Size = New Size(106, 13)
        Label1121.TabIndex = 191
        Label1121.Text = "(1 if enabled, 0 if not)"
        '
        'Label1122
        '
        Label1122.AutoSize = True
        Label1122.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Label1122.Location = New Point(268, 694)
        Label1122.Name = "Label1122"
        Label1122.Size = New Size(193, 13)
        Label1122.TabIndex = 190
        Label1122.Text = "(Alarm Triggers if Sash Deviates above)"
        '
        'Label1123
        '
        Label1123.AutoSize = True
        Label1123.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Label1123.Location = New Point(268, 668)
        Label1123.Name = "Label1123"
        Label1123.Size = New Size(191, 13)
        Label1123.TabIndex = 189
        Label1123.Text = "(Alarm Triggers if Sash Deviates below)"
        '
        'Label1124
        '
        Label1124.AutoSize = True
        Label1124.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Label1124.Location = New Point(268, 564)
        Label1124.Name = "Label1124"
        Label1124.Size = New Size(182, 13)
        Label1124.TabIndex = 188
        Label1124.Text = "(Alarm Triggers if FV Deviates above)"
        '
        'Label1125
        '
        Label1125.AutoSize = True
        Label1125.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Label1125.Location = New Point(268, 642)
        Label1125.Name = "Label1125"
        Label1125.Size = New Size(160, 13)
        Label1125.TabIndex = 187
        Label1125.Text = "(Delay before exiting alarm state)"
        '
        'Label1126
        '
        Label1126.AutoSize = True
        Label1126.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Label1126.Location = New Point(268, 616)
        Label1126.Name = "Label1126"
        Label1126.Size = New Size(168, 13)
        Label1126.TabIndex = 186
        Label1126.Text = "(Delay before entering alarm state)"
        '
        'Label1127
        '
        Label1127.AutoSize = True
        Label1127.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Label1127.Location = New Point(268, 590)
        Label1127.Name = "Label1127"
        Label1127.Size = New Size(106, 13)
        Label1127.TabIndex = 185
        Label1127.Text = "(1 if enabled, 0 if not)"
        '
        'Label1128
        '
        Label1128.AutoSize = True
        Label1128.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Label1128.Location = New Point(268, 538)
        Label1128.Name = "Label1128"
        Label1128.Size = New Size(180, 13)
        Label1128.TabIndex = 184
        Label1128.Text = "(Alarm Triggers if FV Deviates below)"
        '
        'Label1129
        '
        Label1129.AutoSize = True
        Label1129.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Label1129.Location = New Point(268, 434)
        Label1129.Name = "Label1129"
        Label1129.Size = New Size(182, 13)
        Label1129.TabIndex = 183
        Label1129.Text = "(Alarm Triggers if FV Deviates above)"
        '
        'Label1130
        '
        Label1130.AutoSize = True
        Label1130.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Label1130.Location = New Point(268, 512)
        Label1130.Name = "Label1130"
        Label1130.Size = New Size(160, 13)
        Label1130.TabIndex = 182
        Label1130.Text = "(Delay before exiting alarm state)"
        '
        'Label1131
        '
        Label1131.AutoSize = True
        Label1131.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Label1131.Location = New Point(268, 486)
        Label1131.Name = "Label1131"
        Label1131.Size = New Size(168, 13)
        Label1131.TabIndex = 181
        Label1131.Text = "(Delay before entering alarm state)"
        '
        'Label1132
        '
        Label1132.AutoSize = True
        Label1132.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Label1132.Location = New Point(268, 460)
        Label1132.Name = "Label1132"
        Label1132.Size = New Size(106, 13)
        Label1132.TabIndex = 180
        Label1132.Text = "(1 if enabled, 0 if not)"
        '
        'Label1133
        '
        Label1133.AutoSize = True
        Label1133.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Label1133.Location = New Point(268, 408)
        Label1133.Name = "Label1133"
        Label1133.Size = New Size(180, 13)
        Label1133.TabIndex = 179
        Label1133.Text = "(Alarm Triggers if FV Deviates below)"
        '
        'Label1134
        '
        Label1134.AutoSize = True
        Label1134.Location = New Point(14, 720)
        Label1134.Name = "Label1134"
        Label1134.Size = New Size(145, 13)
        Label1134.TabIndex = 158
        Label1134.Text = "Sash Position Alarm Enabled:"
        Label1134.TextAlign = ContentAlignment.MiddleRight
        '
        'Label1135
        '
        Label1135.AutoSize = True
        Label1135.Location = New Point(0, 694)
        Label1135.Name = "Label1135"
        Label1135.Size = New Size(159, 13)
        Label1135.TabIndex = 157
        Label1135.Text = "Sash Position Alarm Upper Limit:"
        Label1135.TextAlign = ContentAlignment.MiddleRight
        '
        'Label1136
        '
        Label1136.AutoSize = True
        Label1136.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Label1136.Location = New Point(268, 307)
        Label1136.Name = "Label1136"
        Label1136.Size = New Size(191, 13)
        Label1136.TabIndex = 177
        Label1136.Text = "(Alarm Triggers if CFM Deviates above)"
        '
        'Label1137
        '
        Label1137.AutoSize = True
        Label1137.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Label1137.Location = New Point(268, 73)
        Label1137.Name = "Label1137"
        Label1137.Size = New Size(120, 13)
        Label1137.TabIndex = 161
        Label1137.Text = "(Maximum CFM Volume)"
        '
        'Label1138
        '
        Label1138.AutoSize = True
        Label1138.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Label1138.Location = New Point(268, 47)
        Label1138.Name = "Label1138"
        Label1138.Size = New Size(117, 13)
        Label1138.TabIndex = 160
        Label1138.Text = "(Minimum CFM Volume)"
        '
        'Label1139
        '
        Label1139.AutoSize = True
        Label1139.Location = New Point(16, 304)
        Label1139.Name = "Label1139"
        Label1139.Size = New Size(143, 13)
        Label1139.TabIndex = 175
        Label1139.Text = "CFM Dev. Alarm Upper Limit:"
        Label1139.TextAlign = ContentAlignment.MiddleRight
        '
        'Label1140
        '
        Label1140.AutoSize = True
        Label1140.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Label1140.Location = New Point(268, 18)
        Label1140.Name = "Label1140"
        Label1140.Size = New Size(89, 13)
        Label1140.TabIndex = 159
        Label1140.Text = "(State 1 Setpoint)"
        '
        'Label1141
        '
        Label1141.AutoSize = True
        Label1141.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Label1141.Location = New Point(268, 125)
        Label1141.Name = "Label1141"
        Label1141.Size = New Size(160, 13)
        Label1141.TabIndex = 174
        Label1141.Text = "(Delay before exiting alarm state)"
        '
        'Label1142
        '
        Label1142.AutoSize = True
        Label1142.Location = New Point(110, 18)
        Label1142.Name = "Label1142"
        Label1142.Size = New Size(49, 13)
        Label1142.TabIndex = 105
        Label1142.Text = "Setpoint:"
        '
        'Label1143
        '
        Label1143.AutoSize = True
        Label1143.Location = New Point(45, 44)
        Label1143.Name = "Label1143"
        Label1143.Size = New Size(114, 13)
        Label1143.TabIndex = 106
        Label1143.Text = "CFM Minimum Volume:"
        Label1143.TextAlign = ContentAlignment.MiddleRight
        '
        'Label1144
        '
        Label1144.AutoSize = True
        Label1144.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Label1144.Location = New Point(268, 385)
        Label1144.Name = "Label1144"
        Label1144.Size = New Size(160, 13)
        Label1144.TabIndex = 171
        Label1144.Text = "(Delay before exiting alarm state)"
        '
        'Label1145
        '
        Label1145.AutoSize = True
        Label1145.Location = New Point(42, 70)
        Label1145.Name = "Label1145"
        Label1145.Size = New Size(117, 13)
        Label1145.TabIndex = 107
        Label1145.Text = "CFM Maximum Volume:"
        Label1145.TextAlign = ContentAlignment.MiddleRight
        '
        'Label1146
        '
        Label1146.AutoSize = True
        Label1146.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Label1146.Location = New Point(268, 359)
        Label1146.Name = "Label1146"
        Label1146.Size = New Size(168, 13)
        Label1146.TabIndex = 170
        Label1146.Text = "(Delay before entering alarm state)"
        '
        'Label1147
        '
        Label1147.AutoSize = True
        Label1147.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Label1147.Location = New Point(268, 333)
        Label1147.Name = "Label1147"
        Label1147.Size = New Size(106, 13)
        Label1147.TabIndex = 169
        Label1147.Text = "(1 if enabled, 0 if not)"
        '
        'Label1148
        '
        Label1148.AutoSize = True
        Label1148.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Label1148.Location = New Point(268, 255)
        Label1148.Name = "Label1148"
        Label1148.Size = New Size(160, 13)
        Label1148.TabIndex = 167
        Label1148.Text = "(Delay before exiting alarm state)"
        '
        'Label1149
        '
        Label1149.AutoSize = True
        Label1149.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Label1149.Location = New Point(268, 229)
        Label1149.Name = "Label1149"
        Label1149.Size = New Size(168, 13)
        Label1149.TabIndex = 166
        Label1149.Text = "(Delay before entering alarm state)"
        '
        'Label1150
        '
        Label1150.AutoSize = True
        Label1150.Location = New Point(59, 96)
        Label1150.Name = "Label1150"
        Label1150.Size = New Size(100, 13)
        Label1150.TabIndex = 108
        Label1150.Text = "CFM Alarm InDelay:"
        Label1150.TextAlign = ContentAlignment.MiddleRight
        '
        'Label1151
        '
        Label1151.AutoSize = True
        Label1151.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Label1151.Location = New Point(268, 203)
        Label1151.Name = "Label1151"
        Label1151.Size = New Size(106, 13)
        Label1151.TabIndex = 165
        Label1151.Text = "(1 if enabled, 0 if not)"
        '
        'Label1152
        '
        Label1152.AutoSize = True
        Label1152.Location = New Point(51, 122)
        Label1152.Name = "Label1152"
        Label1152.Size = New Size(108, 13)
        Label1152.TabIndex = 109
        Label1152.Text = "CFM Alarm OutDelay:"
        Label1152.TextAlign = ContentAlignment.MiddleRight
        '
        'Label1153
        '
        Label1153.AutoSize = True
        Label1153.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Label1153.Location = New Point(268, 177)
        Label1153.Name = "Label1153"
        Label1153.Size = New Size(189, 13)
        Label1153.TabIndex = 164
        Label1153.Text = "(Alarm Triggers if CFM rises above this)"
        '
        'Label1154
        '
        Label1154.AutoSize = True
        Label1154.Location = New Point(42, 148)
        Label1154.Name = "Label1154"
        Label1154.Size = New Size(117, 13)
        Label1154.TabIndex = 110
        Label1154.Text = "CFM Alarm Lower Limit:"
        Label1154.TextAlign = ContentAlignment.MiddleRight
        '
        'Label1155
        '
        Label1155.AutoSize = True
        Label1155.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Label1155.Location = New Point(268, 151)
        Label1155.Name = "Label1155"
        Label1155.Size = New Size(184, 13)
        Label1155.TabIndex = 163
        Label1155.Text = "(Alarm Triggers if CFM falls below this)"
        '
        'Label1156
        '
        Label1156.AutoSize = True
        Label1156.Location = New Point(42, 174)
        Label1156.Name = "Label1156"
        Label1156.Size = New Size(117, 13)
        Label1156.TabIndex = 111
        Label1156.Text = "CFM Alarm Upper Limit:"
        Label1156.TextAlign = ContentAlignment.MiddleRight
        '
        'Label1157
        '
        Label1157.AutoSize = True
        Label1157.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Label1157.Location = New Point(268, 99)
        Label1157.Name = "Label1157"
        Label1157.Size = New Size(168, 13)
        Label1157.TabIndex = 162
        Label1157.Text = "(Delay before entering alarm state)"
        '
        'Label1158
        '
        Label1158.AutoSize = True
        Label1158.Location = New Point(56, 200)
        Label1158.Name = "Label1158"
        Label1158.Size = New Size(103, 13)
        Label1158.TabIndex = 112
        Label1158.Text = "CFM Alarm Enabled:"
        Label1158.TextAlign = ContentAlignment.MiddleRight
        '
        'Label1159
        '
        Label1159.AutoSize = True
        Label1159.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Label1159.Location = New Point(268, 281)
        Label1159.Name = "Label1159"
        Label1159.Size = New Size(189, 13)
        Label1159.TabIndex = 168
        Label1159.Text = "(Alarm Triggers if CFM Deviates below)"
        '
        'Label1160
        '
        Label1160.AutoSize = True
        Label1160.Location = New Point(33, 226)
        Label1160.Name = "Label1160"
        Label1160.Size = New Size(126, 13)
        Label1160.TabIndex = 113
        Label1160.Text = "CFM Dev. Alarm InDelay:"
        Label1160.TextAlign = ContentAlignment.MiddleRight
        '
        'Label1161
        '
        Label1161.AutoSize = True
        Label1161.Location = New Point(25, 252)
        Label1161.Name = "Label1161"
        Label1161.Size = New Size(134, 13)
        Label1161.TabIndex = 114
        Label1161.Text = "CFM Dev. Alarm OutDelay:"
        Label1161.TextAlign = ContentAlignment.MiddleRight
        '
        'Label1162
        '
        Label1162.AutoSize = True
        Label1162.Location = New Point(16, 278)
        Label1162.Name = "Label1162"
        Label1162.Size = New Size(143, 13)
        Label1162.TabIndex = 115
        Label1162.Text = "CFM Dev. Alarm Lower Limit:"
        Label1162.TextAlign = ContentAlignment.MiddleRight
        '
        'Label1163
        '
        Label1163.AutoSize = True
        Label1163.Location = New Point(30, 330)
        Label1163.Name = "Label1163"
        Label1163.Size = New Size(129, 13)
        Label1163.TabIndex = 116
        Label1163.Text = "CFM Dev. Alarm Enabled:"
        Label1163.TextAlign = ContentAlignment.MiddleRight
        '
        'Label1164
        '
        Label1164.AutoSize = True
        Label1164.Location = New Point(68, 356)
        Label1164.Name = "Label1164"
        Label1164.Size = New Size(91, 13)
        Label1164.TabIndex = 117
        Label1164.Text = "FV Alarm InDelay:"
        Label1164.TextAlign = ContentAlignment.MiddleRight
        '
        'Label1165
        '
        Label1165.AutoSize = True
        Label1165.Location = New Point(0, 668)
        Label1165.Name = "Label1165"
        Label1165.Size = New Size(159, 13)
        Label1165.TabIndex = 154
        Label1165.Text = "Sash Position Alarm Lower Limit:"
        Label1165.TextAlign = ContentAlignment.MiddleRight
        '
        'Label1166
        '
        Label1166.AutoSize = True
        Label1166.Location = New Point(9, 642)
        Label1166.Name = "Label1166"
        Label1166.Size = New Size(150, 13)
        Label1166.TabIndex = 153
        Label1166.Text = "Sash Position Alarm OutDelay:"
        Label1166.TextAlign = ContentAlignment.MiddleRight
        '
        'Label1167
        '
        Label1167.AutoSize = True
        Label1167.Location = New Point(17, 616)
        Label1167.Name = "Label1167"
        Label1167.Size = New Size(142, 13)
        Label1167.TabIndex = 152
        Label1167.Text = "Sash Position Alarm InDelay:"
        Label1167.TextAlign = ContentAlignment.MiddleRight
        '
        'Label1168
        '
        Label1168.AutoSize = True
        Label1168.Location = New Point(17, 590)
        Label1168.Name = "Label1168"
        Label1168.Size = New Size(142, 13)
        Label1168.TabIndex = 151
        Label1168.Text = "FV Deviation Alarm Enabled:"
        Label1168.TextAlign = ContentAlignment.MiddleRight
        '
        'Label1169
        '
        Label1169.AutoSize = True
        Label1169.Location = New Point(3, 564)
        Label1169.Name = "Label1169"
        Label1169.Size = New Size(156, 13)
        Label1169.TabIndex = 150
        Label1169.Text = "FV Deviation Alarm Upper Limit:"
        Label1169.TextAlign = ContentAlignment.MiddleRight
        '
        'Label1170
        '
        Label1170.AutoSize = True
        Label1170.Location = New Point(3, 538)
        Label1170.Name = "Label1170"
        Label1170.Size = New Size(156, 13)
        Label1170.TabIndex = 149
        Label1170.Text = "FV Deviation Alarm Lower Limit:"
        Label1170.TextAlign = ContentAlignment.MiddleRight
        '
        'Label1171
        '
        Label1171.AutoSize = True
        Label1171.Location = New Point(12, 512)
        Label1171.Name = "Label1171"
        Label1171.Size = New Size(147, 13)
        Label1171.TabIndex = 148
        Label1171.Text = "FV Deviation Alarm OutDelay:"
        Label1171.TextAlign = ContentAlignment.MiddleRight
        '
        'Label1172
        '
        Label1172.AutoSize = True
        Label1172.Location = New Point(20, 486)
        Label1172.Name = "Label1172"
        Label1172.Size = New Size(139, 13)
        Label1172.TabIndex = 147
        Label1172.Text = "FV Deviation Alarm InDelay:"
        Label1172.TextAlign = ContentAlignment.MiddleRight
        '
        'Label1173
        '
        Label1173.AutoSize = True
        Label1173.Location = New Point(65, 460)
        Label1173.Name = "Label1173"
        Label1173.Size = New Size(94, 13)
        Label1173.TabIndex = 146
        Label1173.Text = "FV Alarm Enabled:"
        Label1173.TextAlign = ContentAlignment.MiddleRight
        '
        'Label1174
        '
        Label1174.AutoSize = True
        Label1174.Location = New Point(51, 434)
        Label1174.Name = "Label1174"
        Label1174.Size = New Size(108, 13)
        Label1174.TabIndex = 145
        Label1174.Text = "FV Alarm Upper Limit:"
        Label1174.TextAlign = ContentAlignment.MiddleRight
        '
        'Label1175
        '
        Label1175.AutoSize = True
        Label1175.Location = New Point(54, 408)
        Label1175.Name = "Label1175"
        Label1175.Size = New Size(105, 13)
        Label1175.TabIndex = 144
        Label1175.Text = "FV Alarm Lower Limit"
        Label1175.TextAlign = ContentAlignment.MiddleRight
        '
        'Label1176
        '
        Label1176.AutoSize = True
        Label1176.Location = New Point(60, 382)
        Label1176.Name = "Label1176"
        Label1176.Size = New Size(99, 13)
        Label1176.TabIndex = 143
        Label1176.Text = "FV Alarm OutDelay:"
        Label1176.TextAlign = ContentAlignment.MiddleRight
        '
        'Label1177
        '
        Label1177.Location = New Point(159, 619)
        Label1177.Name = "Label1177"
        Label1177.Size = New Size(100, 152)
        Label1177.TabIndex = 398
        '
        'tpAVC6_vavCfg1
        '
        tpAVC6_vavCfg1.AutoScroll = True
        tpAVC6_vavCfg1.AutoScrollMargin = New Size(0, 20)
        tpAVC6_vavCfg1.BackColor = Color.Cornsilk
        tpAVC6_vavCfg1.Controls.Add(Label1178)
        tpAVC6_vavCfg1.Controls.Add(Label1179)
        tpAVC6_vavCfg1.Controls.Add(tbAVC6_vavCfg1RelayInverted)
        tpAVC6_vavCfg1.Controls.Add(tbAVC6_vavCfg1SashPositionAlarmEnable)
        tpAVC6_vavCfg1.Controls.Add(tbAVC6_vavCfg1SashPositionAlarmUpperLimit)
        tpAVC6_vavCfg1.Controls.Add(tbAVC6_vavCfg1SashPositionAlarmLowerLimit)
        tpAVC6_vavCfg1.Controls.Add(tbAVC6_vavCfg1SashPositionAlarmOutDelay)
        tpAVC6_vavCfg1.Controls.Add(tbAVC6_vavCfg1CfmDevAlarmUpperLimit)
        tpAVC6_vavCfg1.Controls.Add(tbAVC6_vavCfg1CfmMaxVol)
        tpAVC6_vavCfg1.Controls.Add(tbAVC6_vavCfg1Setpoint)
        tpAVC6_vavCfg1.Controls.Add(tbAVC6_vavCfg1CfmMinVol)
        tpAVC6_vavCfg1.Controls.Add(tbAVC6_vavCfg1CfmAlarmInDelay)
        tpAVC6_vavCfg1.Controls.Add(tbAVC6_vavCfg1CfmAlarmOutDelay)
        tpAVC6_vavCfg1.Controls.Add(tbAVC6_vavCfg1CfmAlarmLowerLimit)
        tpAVC6_vavCfg1.Controls.Add(tbAVC6_vavCfg1CfmAlarmUpperLimit)
        tpAVC6_vavCfg1.Controls.Add(tbAVC6_vavCfg1CfmAlarmEnable)
        tpAVC6_vavCfg1.Controls.Add(tbAVC6_vavCfg1CfmDevAlarmInDelay)
        tpAVC6_vavCfg1.Controls.Add(tbAVC6_vavCfg1CfmDevAlarmOutDelay)
        tpAVC6_vavCfg1.Controls.Add(tbAVC6_vavCfg1CfmDevAlarmLowerLimit)
        tpAVC6_vavCfg1.Controls.Add(tbAVC6_vavCfg1CfmDevAlarmEnable)
        tpAVC6_vavCfg1.Controls.Add(tbAVC6_vavCfg1FvAlarmInDelay)
        tpAVC6_vavCfg1.Controls.Add(tbAVC6_vavCfg1FvAlarmOutDelay)
        tpAVC6_vavCfg1.Controls.Add(tbAVC6_vavCfg1FvAlarmLowerLimit)
        tpAVC6_vavCfg1.Controls.Add(tbAVC6_vavCfg1FvAlarmUpperLimit)
        tpAVC6_vavCfg1.Controls.Add(tbAVC6_vavCfg1FvAlarmEnable)
        tpAVC6_vavCfg1.Controls.Add(tbAVC6_vavCfg1FvDevAlarmInDelay)
        tpAVC6_vavCfg1.Controls.Add(tbAVC6_vavCfg1SashPositionAlarmInDelay)
        tpAVC6_vavCfg1.Controls.Add(tbAVC6_vavCfg1FvDevAlarmOutDelay)
        tpAVC6_vavCfg1.Controls.Add(tbAVC6_vavCfg1FvDevAlarmEnable)
        tpAVC6_vavCfg1.Controls.Add(tbAVC6_vavCfg1FvDevAlarmLowerLimit)
        tpAVC6_vavCfg1.Controls.Add(tbAVC6_vavCfg1FvDevAlarmUpperLimit)
        tpAVC6_vavCfg1.Controls.Add(Label1180)
        tpAVC6_vavCfg1.Controls.Add(Label1181)
        tpAVC6_vavCfg1.Controls.Add(Label1182)
        tpAVC6_vavCfg1.Controls.Add(Label1183)
        tpAVC6_vavCfg1.Controls.Add(Label1184)
        tpAVC6_vavCfg1.Controls.Add(Label1185)
        tpAVC6_vavCfg1.Controls.Add(Label1186)
        tpAVC6_vavCfg1.Controls.Add(Label1187)
        tpAVC6_vavCfg1.Controls.Add(Label1188)
        tpAVC6_vavCfg1.Controls.Add(Label1189)
        tpAVC6_vavCfg1.Controls.Add(Label1190)
        tpAVC6_vavCfg1.Controls.Add(Label1191)
        tpAVC6_vavCfg1.Controls.Add(Label1192)
        tpAVC6_vavCfg1.Controls.Add(Label1193)
        tpAVC6_vavCfg1.Controls.Add(Label1194)
        tpAVC6_vavCfg1.Controls.Add(Label1195)
        tpAVC6_vavCfg1.Controls.Add(Label1196)
        tpAVC6_vavCfg1.Controls.Add(Label1197)
        tpAVC6_vavCfg1.Controls.Add(Label1198)
        tpAVC6_vavCfg1.Controls.Add(Label1199)
        tpAVC6_vavCfg1.Controls.Add(Label1200)
        tpAVC6_vavCfg1.Controls.Add(Label1201)
        tpAVC6_vavCfg1.Controls.Add(Label1202)
        tpAVC6_vavCfg1.Controls.Add(Label1203)
        tpAVC6_vavCfg1.Controls.Add(Label1204)
        tpAVC6_vavCfg1.Controls.Add(Label1205)
        tpAVC6_vavCfg1.Controls.Add(Label1206)
        tpAVC6_vavCfg1.Controls.Add(Label1207)
        tpAVC6_vavCfg1.Controls.Add(Label1208)
        tpAVC6_vavCfg1.Controls.Add(Label1209)
        tpAVC6_vavCfg1.Controls.Add(Label1210)
        tpAVC6_vavCfg1.Controls.Add(Label1211)
        tpAVC6_vavCfg1.Controls.Add(Label1212)
        tpAVC6_vavCfg1.Controls.Add(Label1213)
        tpAVC6_vavCfg1.Controls.Add(Label1214)
        tpAVC6_vavCfg1.Controls.Add(Label1215)
        tpAVC6_vavCfg1.Controls.Add(Label1216)
        tpAVC6_vavCfg1.Controls.Add(Label1217)
        tpAVC6_vavCfg1.Controls.Add(Label1218)
        tpAVC6_vavCfg1.Controls.Add(Label1219)
        tpAVC6_vavCfg1.Controls.Add(Label1220)
        tpAVC6_vavCfg1.Controls.Add(Label1221)
        tpAVC6_vavCfg1.Controls.Add(Label1222)
        tpAVC6_vavCfg1.Controls.Add(Label1223)
        tpAVC6_vavCfg1.Controls.Add(Label1224)
        tpAVC6_vavCfg1.Controls.Add(Label1225)
        tpAVC6_vavCfg1.Controls.Add(Label1226)
        tpAVC6_vavCfg1.Controls.Add(Label1227)
        tpAVC6_vavCfg1.Controls.Add(Label1228)
        tpAVC6_vavCfg1.Controls.Add(Label1229)
        tpAVC6_vavCfg1.Controls.Add(Label1230)
        tpAVC6_vavCfg1.Controls.Add(Label1231)
        tpAVC6_vavCfg1.Controls.Add(Label1232)
        tpAVC6_vavCfg1.Controls.Add(Label1233)
        tpAVC6_vavCfg1.Controls.Add(Label1234)
        tpAVC6_vavCfg1.Controls.Add(Label1235)
        tpAVC6_vavCfg1.Controls.Add(Label1236)
        tpAVC6_vavCfg1.Location = New Point(4, 25)
        tpAVC6_vavCfg1.Name = "tpAVC6_vavCfg1"
        tpAVC6_vavCfg1.Padding = New Padding(3)
        tpAVC6_vavCfg1.Size = New Size(501, 588)
        tpAVC6_vavCfg1.TabIndex = 5
        tpAVC6_vavCfg1.Text = "Mode 2"
        '
        'Label1178
        '
        Label1178.AutoSize = True
        Label1178.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Label1178.Location = New Point(268, 746)
        Label1178.Name = "Label1178"
        Label1178.Size = New Size(107, 13)
        Label1178.TabIndex = 401
        Label1178.Text = "(Inverts Alarm States)"
        '
        'Label1179
        '
        Label1179.AutoSize = True
        Label1179.Location = New Point(80, 746)
        Label1179.Name = "Label1179"
        Label1179.Size = New Size(79, 13)
        Label1179.TabIndex = 400
        Label1179.Text = "Relay Inverted:"
        Label1179.TextAlign = ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg1RelayInverted
        '
        tbAVC6_vavCfg1RelayInverted.Location = New Point(162, 743)
        tbAVC6_vavCfg1RelayInverted.Name = "tbAVC6_vavCfg1RelayInverted"
        tbAVC6_vavCfg1RelayInverted.Size = New Size(100, 20)
        tbAVC6_vavCfg1RelayInverted.TabIndex = 399
        tbAVC6_vavCfg1RelayInverted.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1SashPositionAlarmEnable
        '
        tbAVC6_vavCfg1SashPositionAlarmEnable.Location = New Point(162, 717)
        tbAVC6_vavCfg1SashPositionAlarmEnable.Name = "tbAVC6_vavCfg1SashPositionAlarmEnable"
        tbAVC6_vavCfg1SashPositionAlarmEnable.Size = New Size(100, 20)
        tbAVC6_vavCfg1SashPositionAlarmEnable.TabIndex = 267
        tbAVC6_vavCfg1SashPositionAlarmEnable.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1SashPositionAlarmUpperLimit
        '
        tbAVC6_vavCfg1SashPositionAlarmUpperLimit.Location = New Point(162, 691)
        tbAVC6_vavCfg1SashPositionAlarmUpperLimit.Name = "tbAVC6_vavCfg1SashPositionAlarmUpperLimit"
        tbAVC6_vavCfg1SashPositionAlarmUpperLimit.Size = New Size(100, 20)
        tbAVC6_vavCfg1SashPositionAlarmUpperLimit.TabIndex = 266
        tbAVC6_vavCfg1SashPositionAlarmUpperLimit.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1SashPositionAlarmLowerLimit
        '
        tbAVC6_vavCfg1SashPositionAlarmLowerLimit.Location = New Point(162, 665)
        tbAVC6_vavCfg1SashPositionAlarmLowerLimit.Name = "tbAVC6_vavCfg1SashPositionAlarmLowerLimit"
        tbAVC6_vavCfg1SashPositionAlarmLowerLimit.Size = New Size(100, 20)
        tbAVC6_vavCfg1SashPositionAlarmLowerLimit.TabIndex = 263
        tbAVC6_vavCfg1SashPositionAlarmLowerLimit.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1SashPositionAlarmOutDelay
        '
        tbAVC6_vavCfg1SashPositionAlarmOutDelay.Location = New Point(162, 639)
        tbAVC6_vavCfg1SashPositionAlarmOutDelay.Name = "tbAVC6_vavCfg1SashPositionAlarmOutDelay"
        tbAVC6_vavCfg1SashPositionAlarmOutDelay.Size = New Size(100, 20)
        tbAVC6_vavCfg1SashPositionAlarmOutDelay.TabIndex = 262
        tbAVC6_vavCfg1SashPositionAlarmOutDelay.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1CfmDevAlarmUpperLimit
        '
        tbAVC6_vavCfg1CfmDevAlarmUpperLimit.Location = New Point(162, 301)
        tbAVC6_vavCfg1CfmDevAlarmUpperLimit.Name = "tbAVC6_vavCfg1CfmDevAlarmUpperLimit"
        tbAVC6_vavCfg1CfmDevAlarmUpperLimit.Size = New Size(100, 20)
    End Sub

End Class
