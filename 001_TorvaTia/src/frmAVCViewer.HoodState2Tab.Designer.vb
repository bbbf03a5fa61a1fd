Partial Class frmAVCViewer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        '
        'Label1154
        '
        Me.Label1154.Name = "Label1154"
        Me.Label1154.Size = New System.Drawing.Size(117, 13)
        Me.Label1154.TabIndex = 110
        Me.Label1154.Text = "CFM Alarm Lower Limit:"
        Me.Label1154.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1155
        '
        Me.Label1155.AutoSize = True
        Me.Label1155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1155.Location = New System.Drawing.Point(268, 151)
        Me.Label1155.Name = "Label1155"
        Me.Label1155.Size = New System.Drawing.Size(184, 13)
        Me.Label1155.TabIndex = 163
        Me.Label1155.Text = "(Alarm Triggers if CFM falls below this)"
        '
        'Label1156
        '
        Me.Label1156.AutoSize = True
        Me.Label1156.Location = New System.Drawing.Point(42, 174)
        Me.Label1156.Name = "Label1156"
        Me.Label1156.Size = New System.Drawing.Size(117, 13)
        Me.Label1156.TabIndex = 111
        Me.Label1156.Text = "CFM Alarm Upper Limit:"
        Me.Label1156.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1157
        '
        Me.Label1157.AutoSize = True
        Me.Label1157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1157.Location = New System.Drawing.Point(268, 99)
        Me.Label1157.Name = "Label1157"
        Me.Label1157.Size = New System.Drawing.Size(168, 13)
        Me.Label1157.TabIndex = 162
        Me.Label1157.Text = "(Delay before entering alarm state)"
        '
        'Label1158
        '
        Me.Label1158.AutoSize = True
        Me.Label1158.Location = New System.Drawing.Point(56, 200)
        Me.Label1158.Name = "Label1158"
        Me.Label1158.Size = New System.Drawing.Size(103, 13)
        Me.Label1158.TabIndex = 112
        Me.Label1158.Text = "CFM Alarm Enabled:"
        Me.Label1158.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1159
        '
        Me.Label1159.AutoSize = True
        Me.Label1159.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1159.Location = New System.Drawing.Point(268, 281)
        Me.Label1159.Name = "Label1159"
        Me.Label1159.Size = New System.Drawing.Size(189, 13)
        Me.Label1159.TabIndex = 168
        Me.Label1159.Text = "(Alarm Triggers if CFM Deviates below)"
        '
        'Label1160
        '
        Me.Label1160.AutoSize = True
        Me.Label1160.Location = New System.Drawing.Point(33, 226)
        Me.Label1160.Name = "Label1160"
        Me.Label1160.Size = New System.Drawing.Size(126, 13)
        Me.Label1160.TabIndex = 113
        Me.Label1160.Text = "CFM Dev. Alarm InDelay:"
        Me.Label1160.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1161
        '
        Me.Label1161.AutoSize = True
        Me.Label1161.Location = New System.Drawing.Point(25, 252)
        Me.Label1161.Name = "Label1161"
        Me.Label1161.Size = New System.Drawing.Size(134, 13)
        Me.Label1161.TabIndex = 114
        Me.Label1161.Text = "CFM Dev. Alarm OutDelay:"
        Me.Label1161.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1162
        '
        Me.Label1162.AutoSize = True
        Me.Label1162.Location = New System.Drawing.Point(16, 278)
        Me.Label1162.Name = "Label1162"
        Me.Label1162.Size = New System.Drawing.Size(143, 13)
        Me.Label1162.TabIndex = 115
        Me.Label1162.Text = "CFM Dev. Alarm Lower Limit:"
        Me.Label1162.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1163
        '
        Me.Label1163.AutoSize = True
        Me.Label1163.Location = New System.Drawing.Point(30, 330)
        Me.Label1163.Name = "Label1163"
        Me.Label1163.Size = New System.Drawing.Size(129, 13)
        Me.Label1163.TabIndex = 116
        Me.Label1163.Text = "CFM Dev. Alarm Enabled:"
        Me.Label1163.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1164
        '
        Me.Label1164.AutoSize = True
        Me.Label1164.Location = New System.Drawing.Point(68, 356)
        Me.Label1164.Name = "Label1164"
        Me.Label1164.Size = New System.Drawing.Size(91, 13)
        Me.Label1164.TabIndex = 117
        Me.Label1164.Text = "FV Alarm InDelay:"
        Me.Label1164.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1165
        '
        Me.Label1165.AutoSize = True
        Me.Label1165.Location = New System.Drawing.Point(0, 668)
        Me.Label1165.Name = "Label1165"
        Me.Label1165.Size = New System.Drawing.Size(159, 13)
        Me.Label1165.TabIndex = 154
        Me.Label1165.Text = "Sash Position Alarm Lower Limit:"
        Me.Label1165.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1166
        '
        Me.Label1166.AutoSize = True
        Me.Label1166.Location = New System.Drawing.Point(9, 642)
        Me.Label1166.Name = "Label1166"
        Me.Label1166.Size = New System.Drawing.Size(150, 13)
        Me.Label1166.TabIndex = 153
        Me.Label1166.Text = "Sash Position Alarm OutDelay:"
        Me.Label1166.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1167
        '
        Me.Label1167.AutoSize = True
        Me.Label1167.Location = New System.Drawing.Point(17, 616)
        Me.Label1167.Name = "Label1167"
        Me.Label1167.Size = New System.Drawing.Size(142, 13)
        Me.Label1167.TabIndex = 152
        Me.Label1167.Text = "Sash Position Alarm InDelay:"
        Me.Label1167.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1168
        '
        Me.Label1168.AutoSize = True
        Me.Label1168.Location = New System.Drawing.Point(17, 590)
        Me.Label1168.Name = "Label1168"
        Me.Label1168.Size = New System.Drawing.Size(142, 13)
        Me.Label1168.TabIndex = 151
        Me.Label1168.Text = "FV Deviation Alarm Enabled:"
        Me.Label1168.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1169
        '
        Me.Label1169.AutoSize = True
        Me.Label1169.Location = New System.Drawing.Point(3, 564)
        Me.Label1169.Name = "Label1169"
        Me.Label1169.Size = New System.Drawing.Size(156, 13)
        Me.Label1169.TabIndex = 150
        Me.Label1169.Text = "FV Deviation Alarm Upper Limit:"
        Me.Label1169.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1170
        '
        Me.Label1170.AutoSize = True
        Me.Label1170.Location = New System.Drawing.Point(3, 538)
        Me.Label1170.Name = "Label1170"
        Me.Label1170.Size = New System.Drawing.Size(156, 13)
        Me.Label1170.TabIndex = 149
        Me.Label1170.Text = "FV Deviation Alarm Lower Limit:"
        Me.Label1170.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1171
        '
        Me.Label1171.AutoSize = True
        Me.Label1171.Location = New System.Drawing.Point(12, 512)
        Me.Label1171.Name = "Label1171"
        Me.Label1171.Size = New System.Drawing.Size(147, 13)
        Me.Label1171.TabIndex = 148
        Me.Label1171.Text = "FV Deviation Alarm OutDelay:"
        Me.Label1171.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1172
        '
        Me.Label1172.AutoSize = True
        Me.Label1172.Location = New System.Drawing.Point(20, 486)
        Me.Label1172.Name = "Label1172"
        Me.Label1172.Size = New System.Drawing.Size(139, 13)
        Me.Label1172.TabIndex = 147
        Me.Label1172.Text = "FV Deviation Alarm InDelay:"
        Me.Label1172.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1173
        '
        Me.Label1173.AutoSize = True
        Me.Label1173.Location = New System.Drawing.Point(65, 460)
        Me.Label1173.Name = "Label1173"
        Me.Label1173.Size = New System.Drawing.Size(94, 13)
        Me.Label1173.TabIndex = 146
        Me.Label1173.Text = "FV Alarm Enabled:"
        Me.Label1173.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1174
        '
        Me.Label1174.AutoSize = True
        Me.Label1174.Location = New System.Drawing.Point(51, 434)
        Me.Label1174.Name = "Label1174"
        Me.Label1174.Size = New System.Drawing.Size(108, 13)
        Me.Label1174.TabIndex = 145
        Me.Label1174.Text = "FV Alarm Upper Limit:"
        Me.Label1174.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1175
        '
        Me.Label1175.AutoSize = True
        Me.Label1175.Location = New System.Drawing.Point(54, 408)
        Me.Label1175.Name = "Label1175"
        Me.Label1175.Size = New System.Drawing.Size(105, 13)
        Me.Label1175.TabIndex = 144
        Me.Label1175.Text = "FV Alarm Lower Limit"
        Me.Label1175.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1176
        '
        Me.Label1176.AutoSize = True
        Me.Label1176.Location = New System.Drawing.Point(60, 382)
        Me.Label1176.Name = "Label1176"
        Me.Label1176.Size = New System.Drawing.Size(99, 13)
        Me.Label1176.TabIndex = 143
        Me.Label1176.Text = "FV Alarm OutDelay:"
        Me.Label1176.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1177
        '
        Me.Label1177.Location = New System.Drawing.Point(159, 619)
        Me.Label1177.Name = "Label1177"
        Me.Label1177.Size = New System.Drawing.Size(100, 152)
        Me.Label1177.TabIndex = 398
        '
        'tpAVC6_vavCfg1
        '
        Me.tpAVC6_vavCfg1.AutoScroll = True
        Me.tpAVC6_vavCfg1.AutoScrollMargin = New System.Drawing.Size(0, 20)
        Me.tpAVC6_vavCfg1.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1178)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1179)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.tbAVC6_vavCfg1RelayInverted)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.tbAVC6_vavCfg1SashPositionAlarmEnable)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.tbAVC6_vavCfg1SashPositionAlarmUpperLimit)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.tbAVC6_vavCfg1SashPositionAlarmLowerLimit)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.tbAVC6_vavCfg1SashPositionAlarmOutDelay)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.tbAVC6_vavCfg1CfmDevAlarmUpperLimit)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.tbAVC6_vavCfg1CfmMaxVol)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.tbAVC6_vavCfg1Setpoint)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.tbAVC6_vavCfg1CfmMinVol)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.tbAVC6_vavCfg1CfmAlarmInDelay)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.tbAVC6_vavCfg1CfmAlarmOutDelay)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.tbAVC6_vavCfg1CfmAlarmLowerLimit)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.tbAVC6_vavCfg1CfmAlarmUpperLimit)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.tbAVC6_vavCfg1CfmAlarmEnable)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.tbAVC6_vavCfg1CfmDevAlarmInDelay)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.tbAVC6_vavCfg1CfmDevAlarmOutDelay)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.tbAVC6_vavCfg1CfmDevAlarmLowerLimit)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.tbAVC6_vavCfg1CfmDevAlarmEnable)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.tbAVC6_vavCfg1FvAlarmInDelay)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.tbAVC6_vavCfg1FvAlarmOutDelay)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.tbAVC6_vavCfg1FvAlarmLowerLimit)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.tbAVC6_vavCfg1FvAlarmUpperLimit)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.tbAVC6_vavCfg1FvAlarmEnable)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.tbAVC6_vavCfg1FvDevAlarmInDelay)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.tbAVC6_vavCfg1SashPositionAlarmInDelay)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.tbAVC6_vavCfg1FvDevAlarmOutDelay)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.tbAVC6_vavCfg1FvDevAlarmEnable)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.tbAVC6_vavCfg1FvDevAlarmLowerLimit)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.tbAVC6_vavCfg1FvDevAlarmUpperLimit)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1180)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1181)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1182)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1183)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1184)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1185)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1186)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1187)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1188)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1189)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1190)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1191)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1192)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1193)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1194)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1195)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1196)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1197)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1198)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1199)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1200)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1201)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1202)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1203)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1204)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1205)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1206)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1207)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1208)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1209)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1210)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1211)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1212)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1213)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1214)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1215)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1216)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1217)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1218)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1219)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1220)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1221)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1222)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1223)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1224)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1225)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1226)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1227)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1228)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1229)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1230)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1231)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1232)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1233)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1234)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1235)
        Me.tpAVC6_vavCfg1.Controls.Add(Me.Label1236)
        Me.tpAVC6_vavCfg1.Location = New System.Drawing.Point(4, 25)
        Me.tpAVC6_vavCfg1.Name = "tpAVC6_vavCfg1"
        Me.tpAVC6_vavCfg1.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_vavCfg1.Size = New System.Drawing.Size(501, 588)
        Me.tpAVC6_vavCfg1.TabIndex = 5
        Me.tpAVC6_vavCfg1.Text = "State 2"
        '
        'Label1178
        '
        Me.Label1178.AutoSize = True
        Me.Label1178.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1178.Location = New System.Drawing.Point(268, 746)
        Me.Label1178.Name = "Label1178"
        Me.Label1178.Size = New System.Drawing.Size(107, 13)
        Me.Label1178.TabIndex = 401
        Me.Label1178.Text = "(Inverts Alarm States)"
        '
        'Label1179
        '
        Me.Label1179.AutoSize = True
        Me.Label1179.Location = New System.Drawing.Point(80, 746)
        Me.Label1179.Name = "Label1179"
        Me.Label1179.Size = New System.Drawing.Size(79, 13)
        Me.Label1179.TabIndex = 400
        Me.Label1179.Text = "Relay Inverted:"
        Me.Label1179.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg1RelayInverted
        '
        Me.tbAVC6_vavCfg1RelayInverted.Location = New System.Drawing.Point(162, 743)
        Me.tbAVC6_vavCfg1RelayInverted.Name = "tbAVC6_vavCfg1RelayInverted"
        Me.tbAVC6_vavCfg1RelayInverted.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1RelayInverted.TabIndex = 399
        Me.tbAVC6_vavCfg1RelayInverted.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1SashPositionAlarmEnable
        '
        Me.tbAVC6_vavCfg1SashPositionAlarmEnable.Location = New System.Drawing.Point(162, 717)
        Me.tbAVC6_vavCfg1SashPositionAlarmEnable.Name = "tbAVC6_vavCfg1SashPositionAlarmEnable"
        Me.tbAVC6_vavCfg1SashPositionAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1SashPositionAlarmEnable.TabIndex = 267
        Me.tbAVC6_vavCfg1SashPositionAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1SashPositionAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg1SashPositionAlarmUpperLimit.Location = New System.Drawing.Point(162, 691)
        Me.tbAVC6_vavCfg1SashPositionAlarmUpperLimit.Name = "tbAVC6_vavCfg1SashPositionAlarmUpperLimit"
        Me.tbAVC6_vavCfg1SashPositionAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1SashPositionAlarmUpperLimit.TabIndex = 266
        Me.tbAVC6_vavCfg1SashPositionAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1SashPositionAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg1SashPositionAlarmLowerLimit.Location = New System.Drawing.Point(162, 665)
        Me.tbAVC6_vavCfg1SashPositionAlarmLowerLimit.Name = "tbAVC6_vavCfg1SashPositionAlarmLowerLimit"
        Me.tbAVC6_vavCfg1SashPositionAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1SashPositionAlarmLowerLimit.TabIndex = 263
        Me.tbAVC6_vavCfg1SashPositionAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1SashPositionAlarmOutDelay
        '
        Me.tbAVC6_vavCfg1SashPositionAlarmOutDelay.Location = New System.Drawing.Point(162, 639)
        Me.tbAVC6_vavCfg1SashPositionAlarmOutDelay.Name = "tbAVC6_vavCfg1SashPositionAlarmOutDelay"
        Me.tbAVC6_vavCfg1SashPositionAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1SashPositionAlarmOutDelay.TabIndex = 262
        Me.tbAVC6_vavCfg1SashPositionAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1CfmDevAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg1CfmDevAlarmUpperLimit.Location = New System.Drawing.Point(162, 301)
        Me.tbAVC6_vavCfg1CfmDevAlarmUpperLimit.Name = "tbAVC6_vavCfg1CfmDevAlarmUpperLimit"
        Me.tbAVC6_vavCfg1CfmDevAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1CfmDevAlarmUpperLimit.TabIndex = 250
        Me.tbAVC6_vavCfg1CfmDevAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1CfmMaxVol
        '
        Me.tbAVC6_vavCfg1CfmMaxVol.Location = New System.Drawing.Point(162, 67)
        Me.tbAVC6_vavCfg1CfmMaxVol.Name = "tbAVC6_vavCfg1CfmMaxVol"
        Me.tbAVC6_vavCfg1CfmMaxVol.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1CfmMaxVol.TabIndex = 204
        Me.tbAVC6_vavCfg1CfmMaxVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1Setpoint
        '
        Me.tbAVC6_vavCfg1Setpoint.Location = New System.Drawing.Point(162, 15)
        Me.tbAVC6_vavCfg1Setpoint.Name = "tbAVC6_vavCfg1Setpoint"
        Me.tbAVC6_vavCfg1Setpoint.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1Setpoint.TabIndex = 202
        Me.tbAVC6_vavCfg1Setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1CfmMinVol
        '
        Me.tbAVC6_vavCfg1CfmMinVol.Location = New System.Drawing.Point(162, 41)
        Me.tbAVC6_vavCfg1CfmMinVol.Name = "tbAVC6_vavCfg1CfmMinVol"
        Me.tbAVC6_vavCfg1CfmMinVol.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1CfmMinVol.TabIndex = 203
        Me.tbAVC6_vavCfg1CfmMinVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1CfmAlarmInDelay
        '
        Me.tbAVC6_vavCfg1CfmAlarmInDelay.Location = New System.Drawing.Point(162, 93)
        Me.tbAVC6_vavCfg1CfmAlarmInDelay.Name = "tbAVC6_vavCfg1CfmAlarmInDelay"
        Me.tbAVC6_vavCfg1CfmAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1CfmAlarmInDelay.TabIndex = 205
        Me.tbAVC6_vavCfg1CfmAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1CfmAlarmOutDelay
        '
        Me.tbAVC6_vavCfg1CfmAlarmOutDelay.Location = New System.Drawing.Point(162, 119)
        Me.tbAVC6_vavCfg1CfmAlarmOutDelay.Name = "tbAVC6_vavCfg1CfmAlarmOutDelay"
        Me.tbAVC6_vavCfg1CfmAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1CfmAlarmOutDelay.TabIndex = 206
        Me.tbAVC6_vavCfg1CfmAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1CfmAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg1CfmAlarmLowerLimit.Location = New System.Drawing.Point(162, 145)
        Me.tbAVC6_vavCfg1CfmAlarmLowerLimit.Name = "tbAVC6_vavCfg1CfmAlarmLowerLimit"
        Me.tbAVC6_vavCfg1CfmAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1CfmAlarmLowerLimit.TabIndex = 207
        Me.tbAVC6_vavCfg1CfmAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1CfmAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg1CfmAlarmUpperLimit.Location = New System.Drawing.Point(162, 171)
        Me.tbAVC6_vavCfg1CfmAlarmUpperLimit.Name = "tbAVC6_vavCfg1CfmAlarmUpperLimit"
        Me.tbAVC6_vavCfg1CfmAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1CfmAlarmUpperLimit.TabIndex = 208
        Me.tbAVC6_vavCfg1CfmAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1CfmAlarmEnable
        '
        Me.tbAVC6_vavCfg1CfmAlarmEnable.Location = New System.Drawing.Point(162, 197)
        Me.tbAVC6_vavCfg1CfmAlarmEnable.Name = "tbAVC6_vavCfg1CfmAlarmEnable"
        Me.tbAVC6_vavCfg1CfmAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1CfmAlarmEnable.TabIndex = 209
        Me.tbAVC6_vavCfg1CfmAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1CfmDevAlarmInDelay
        '
        Me.tbAVC6_vavCfg1CfmDevAlarmInDelay.Location = New System.Drawing.Point(162, 223)
        Me.tbAVC6_vavCfg1CfmDevAlarmInDelay.Name = "tbAVC6_vavCfg1CfmDevAlarmInDelay"
        Me.tbAVC6_vavCfg1CfmDevAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1CfmDevAlarmInDelay.TabIndex = 210
        Me.tbAVC6_vavCfg1CfmDevAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1CfmDevAlarmOutDelay
        '
        Me.tbAVC6_vavCfg1CfmDevAlarmOutDelay.Location = New System.Drawing.Point(162, 249)
        Me.tbAVC6_vavCfg1CfmDevAlarmOutDelay.Name = "tbAVC6_vavCfg1CfmDevAlarmOutDelay"
        Me.tbAVC6_vavCfg1CfmDevAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1CfmDevAlarmOutDelay.TabIndex = 211
        Me.tbAVC6_vavCfg1CfmDevAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1CfmDevAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg1CfmDevAlarmLowerLimit.Location = New System.Drawing.Point(162, 275)
        Me.tbAVC6_vavCfg1CfmDevAlarmLowerLimit.Name = "tbAVC6_vavCfg1CfmDevAlarmLowerLimit"
        Me.tbAVC6_vavCfg1CfmDevAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1CfmDevAlarmLowerLimit.TabIndex = 212
        Me.tbAVC6_vavCfg1CfmDevAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1CfmDevAlarmEnable
        '
        Me.tbAVC6_vavCfg1CfmDevAlarmEnable.Location = New System.Drawing.Point(162, 327)
        Me.tbAVC6_vavCfg1CfmDevAlarmEnable.Name = "tbAVC6_vavCfg1CfmDevAlarmEnable"
        Me.tbAVC6_vavCfg1CfmDevAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1CfmDevAlarmEnable.TabIndex = 213
        Me.tbAVC6_vavCfg1CfmDevAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1FvAlarmInDelay
        '
        Me.tbAVC6_vavCfg1FvAlarmInDelay.Location = New System.Drawing.Point(162, 353)
        Me.tbAVC6_vavCfg1FvAlarmInDelay.Name = "tbAVC6_vavCfg1FvAlarmInDelay"
        Me.tbAVC6_vavCfg1FvAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1FvAlarmInDelay.TabIndex = 214
        Me.tbAVC6_vavCfg1FvAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1FvAlarmOutDelay
        '
        Me.tbAVC6_vavCfg1FvAlarmOutDelay.Location = New System.Drawing.Point(162, 379)
        Me.tbAVC6_vavCfg1FvAlarmOutDelay.Name = "tbAVC6_vavCfg1FvAlarmOutDelay"
        Me.tbAVC6_vavCfg1FvAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1FvAlarmOutDelay.TabIndex = 215
        Me.tbAVC6_vavCfg1FvAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1FvAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg1FvAlarmLowerLimit.Location = New System.Drawing.Point(162, 405)
        Me.tbAVC6_vavCfg1FvAlarmLowerLimit.Name = "tbAVC6_vavCfg1FvAlarmLowerLimit"
        Me.tbAVC6_vavCfg1FvAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1FvAlarmLowerLimit.TabIndex = 216
        Me.tbAVC6_vavCfg1FvAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1FvAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg1FvAlarmUpperLimit.Location = New System.Drawing.Point(162, 431)
        Me.tbAVC6_vavCfg1FvAlarmUpperLimit.Name = "tbAVC6_vavCfg1FvAlarmUpperLimit"
        Me.tbAVC6_vavCfg1FvAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1FvAlarmUpperLimit.TabIndex = 217
        Me.tbAVC6_vavCfg1FvAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1FvAlarmEnable
        '
        Me.tbAVC6_vavCfg1FvAlarmEnable.Location = New System.Drawing.Point(162, 457)
        Me.tbAVC6_vavCfg1FvAlarmEnable.Name = "tbAVC6_vavCfg1FvAlarmEnable"
        Me.tbAVC6_vavCfg1FvAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1FvAlarmEnable.TabIndex = 218
        Me.tbAVC6_vavCfg1FvAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1FvDevAlarmInDelay
        '
        Me.tbAVC6_vavCfg1FvDevAlarmInDelay.Location = New System.Drawing.Point(162, 483)
        Me.tbAVC6_vavCfg1FvDevAlarmInDelay.Name = "tbAVC6_vavCfg1FvDevAlarmInDelay"
        Me.tbAVC6_vavCfg1FvDevAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1FvDevAlarmInDelay.TabIndex = 219
        Me.tbAVC6_vavCfg1FvDevAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1SashPositionAlarmInDelay
        '
        Me.tbAVC6_vavCfg1SashPositionAlarmInDelay.Location = New System.Drawing.Point(162, 613)
        Me.tbAVC6_vavCfg1SashPositionAlarmInDelay.Name = "tbAVC6_vavCfg1SashPositionAlarmInDelay"
        Me.tbAVC6_vavCfg1SashPositionAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1SashPositionAlarmInDelay.TabIndex = 224
        Me.tbAVC6_vavCfg1SashPositionAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1FvDevAlarmOutDelay
        '
        Me.tbAVC6_vavCfg1FvDevAlarmOutDelay.Location = New System.Drawing.Point(162, 509)
        Me.tbAVC6_vavCfg1FvDevAlarmOutDelay.Name = "tbAVC6_vavCfg1FvDevAlarmOutDelay"
        Me.tbAVC6_vavCfg1FvDevAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1FvDevAlarmOutDelay.TabIndex = 220
        Me.tbAVC6_vavCfg1FvDevAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1FvDevAlarmEnable
        '
        Me.tbAVC6_vavCfg1FvDevAlarmEnable.Location = New System.Drawing.Point(162, 587)
        Me.tbAVC6_vavCfg1FvDevAlarmEnable.Name = "tbAVC6_vavCfg1FvDevAlarmEnable"
        Me.tbAVC6_vavCfg1FvDevAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1FvDevAlarmEnable.TabIndex = 223
        Me.tbAVC6_vavCfg1FvDevAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1FvDevAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg1FvDevAlarmLowerLimit.Location = New System.Drawing.Point(162, 535)
        Me.tbAVC6_vavCfg1FvDevAlarmLowerLimit.Name = "tbAVC6_vavCfg1FvDevAlarmLowerLimit"
        Me.tbAVC6_vavCfg1FvDevAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1FvDevAlarmLowerLimit.TabIndex = 221
        Me.tbAVC6_vavCfg1FvDevAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1FvDevAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg1FvDevAlarmUpperLimit.Location = New System.Drawing.Point(162, 561)
        Me.tbAVC6_vavCfg1FvDevAlarmUpperLimit.Name = "tbAVC6_vavCfg1FvDevAlarmUpperLimit"
        Me.tbAVC6_vavCfg1FvDevAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1FvDevAlarmUpperLimit.TabIndex = 222
        Me.tbAVC6_vavCfg1FvDevAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1180
        '
        Me.Label1180.AutoSize = True
        Me.Label1180.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1180.Location = New System.Drawing.Point(268, 720)
        Me.Label1180.Name = "Label1180"
        Me.Label1180.Size = New System.Drawing.Size(106, 13)
        Me.Label1180.TabIndex = 273
        Me.Label1180.Text = "(1 if enabled, 0 if not)"
        '
        'Label1181
        '
        Me.Label1181.AutoSize = True
        Me.Label1181.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1181.Location = New System.Drawing.Point(268, 694)
        Me.Label1181.Name = "Label1181"
        Me.Label1181.Size = New System.Drawing.Size(193, 13)
        Me.Label1181.TabIndex = 272
        Me.Label1181.Text = "(Alarm Triggers if Sash Deviates above)"
        '
        'Label1182
        '
        Me.Label1182.AutoSize = True
        Me.Label1182.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1182.Location = New System.Drawing.Point(268, 668)
        Me.Label1182.Name = "Label1182"
        Me.Label1182.Size = New System.Drawing.Size(191, 13)
        Me.Label1182.TabIndex = 271
        Me.Label1182.Text = "(Alarm Triggers if Sash Deviates below)"
        '
        'Label1183
        '
        Me.Label1183.AutoSize = True
        Me.Label1183.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1183.Location = New System.Drawing.Point(268, 642)
        Me.Label1183.Name = "Label1183"
        Me.Label1183.Size = New System.Drawing.Size(160, 13)
        Me.Label1183.TabIndex = 270
        Me.Label1183.Text = "(Delay before exiting alarm state)"
        '
        'Label1184
        '
        Me.Label1184.AutoSize = True
        Me.Label1184.Location = New System.Drawing.Point(14, 720)
        Me.Label1184.Name = "Label1184"
        Me.Label1184.Size = New System.Drawing.Size(145, 13)
        Me.Label1184.TabIndex = 269
        Me.Label1184.Text = "Sash Position Alarm Enabled:"
        Me.Label1184.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1185
        '
        Me.Label1185.AutoSize = True
        Me.Label1185.Location = New System.Drawing.Point(0, 694)
        Me.Label1185.Name = "Label1185"
        Me.Label1185.Size = New System.Drawing.Size(159, 13)
        Me.Label1185.TabIndex = 268
        Me.Label1185.Text = "Sash Position Alarm Upper Limit:"
        Me.Label1185.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1186
        '
        Me.Label1186.AutoSize = True
        Me.Label1186.Location = New System.Drawing.Point(0, 668)
        Me.Label1186.Name = "Label1186"
        Me.Label1186.Size = New System.Drawing.Size(159, 13)
        Me.Label1186.TabIndex = 265
        Me.Label1186.Text = "Sash Position Alarm Lower Limit:"
        Me.Label1186.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1187
        '
        Me.Label1187.AutoSize = True
        Me.Label1187.Location = New System.Drawing.Point(9, 642)
        Me.Label1187.Name = "Label1187"
        Me.Label1187.Size = New System.Drawing.Size(150, 13)
        Me.Label1187.TabIndex = 264
        Me.Label1187.Text = "Sash Position Alarm OutDelay:"
        Me.Label1187.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1188
        '
        Me.Label1188.AutoSize = True
        Me.Label1188.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1188.Location = New System.Drawing.Point(268, 564)
        Me.Label1188.Name = "Label1188"
        Me.Label1188.Size = New System.Drawing.Size(182, 13)
        Me.Label1188.TabIndex = 260
        Me.Label1188.Text = "(Alarm Triggers if FV Deviates above)"
        '
        'Label1189
        '
        Me.Label1189.AutoSize = True
        Me.Label1189.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1189.Location = New System.Drawing.Point(268, 616)
        Me.Label1189.Name = "Label1189"
        Me.Label1189.Size = New System.Drawing.Size(168, 13)
        Me.Label1189.TabIndex = 259
        Me.Label1189.Text = "(Delay before entering alarm state)"
        '
        'Label1190
        '
        Me.Label1190.AutoSize = True
        Me.Label1190.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1190.Location = New System.Drawing.Point(268, 590)
        Me.Label1190.Name = "Label1190"
        Me.Label1190.Size = New System.Drawing.Size(106, 13)
        Me.Label1190.TabIndex = 258
        Me.Label1190.Text = "(1 if enabled, 0 if not)"
        '
        'Label1191
        '
        Me.Label1191.AutoSize = True
        Me.Label1191.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1191.Location = New System.Drawing.Point(268, 538)
        Me.Label1191.Name = "Label1191"
        Me.Label1191.Size = New System.Drawing.Size(180, 13)
        Me.Label1191.TabIndex = 257
        Me.Label1191.Text = "(Alarm Triggers if FV Deviates below)"
        '
        'Label1192
        '
        Me.Label1192.AutoSize = True
        Me.Label1192.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1192.Location = New System.Drawing.Point(268, 434)
        Me.Label1192.Name = "Label1192"
        Me.Label1192.Size = New System.Drawing.Size(182, 13)
        Me.Label1192.TabIndex = 256
        Me.Label1192.Text = "(Alarm Triggers if FV Deviates above)"
        '
        'Label1193
        '
        Me.Label1193.AutoSize = True
        Me.Label1193.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1193.Location = New System.Drawing.Point(268, 512)
        Me.Label1193.Name = "Label1193"
        Me.Label1193.Size = New System.Drawing.Size(160, 13)
        Me.Label1193.TabIndex = 255
        Me.Label1193.Text = "(Delay before exiting alarm state)"
        '
        'Label1194
        '
        Me.Label1194.AutoSize = True
        Me.Label1194.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1194.Location = New System.Drawing.Point(268, 486)
        Me.Label1194.Name = "Label1194"
        Me.Label1194.Size = New System.Drawing.Size(168, 13)
        Me.Label1194.TabIndex = 254
        Me.Label1194.Text = "(Delay before entering alarm state)"
        '
        'Label1195
        '
        Me.Label1195.AutoSize = True
        Me.Label1195.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1195.Location = New System.Drawing.Point(268, 460)
        Me.Label1195.Name = "Label1195"
        Me.Label1195.Size = New System.Drawing.Size(106, 13)
        Me.Label1195.TabIndex = 253
        Me.Label1195.Text = "(1 if enabled, 0 if not)"
        '
        'Label1196
        '
        Me.Label1196.AutoSize = True
        Me.Label1196.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1196.Location = New System.Drawing.Point(268, 408)
        Me.Label1196.Name = "Label1196"
        Me.Label1196.Size = New System.Drawing.Size(180, 13)
        Me.Label1196.TabIndex = 252
        Me.Label1196.Text = "(Alarm Triggers if FV Deviates below)"
        '
        'Label1197
        '
        Me.Label1197.AutoSize = True
        Me.Label1197.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1197.Location = New System.Drawing.Point(268, 307)
        Me.Label1197.Name = "Label1197"
        Me.Label1197.Size = New System.Drawing.Size(191, 13)
        Me.Label1197.TabIndex = 251
        Me.Label1197.Text = "(Alarm Triggers if CFM Deviates above)"
        '
        'Label1198
        '
        Me.Label1198.AutoSize = True
        Me.Label1198.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1198.Location = New System.Drawing.Point(268, 73)
        Me.Label1198.Name = "Label1198"
        Me.Label1198.Size = New System.Drawing.Size(120, 13)
        Me.Label1198.TabIndex = 237
        Me.Label1198.Text = "(Maximum CFM Volume)"
        '
        'Label1199
        '
        Me.Label1199.AutoSize = True
        Me.Label1199.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1199.Location = New System.Drawing.Point(268, 47)
        Me.Label1199.Name = "Label1199"
        Me.Label1199.Size = New System.Drawing.Size(117, 13)
        Me.Label1199.TabIndex = 236
        Me.Label1199.Text = "(Minimum CFM Volume)"
        '
        'Label1200
        '
        Me.Label1200.AutoSize = True
        Me.Label1200.Location = New System.Drawing.Point(16, 304)
        Me.Label1200.Name = "Label1200"
        Me.Label1200.Size = New System.Drawing.Size(143, 13)
        Me.Label1200.TabIndex = 249
        Me.Label1200.Text = "CFM Dev. Alarm Upper Limit:"
        Me.Label1200.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1201
        '
        Me.Label1201.AutoSize = True
        Me.Label1201.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1201.Location = New System.Drawing.Point(268, 18)
        Me.Label1201.Name = "Label1201"
        Me.Label1201.Size = New System.Drawing.Size(89, 13)
        Me.Label1201.TabIndex = 235
        Me.Label1201.Text = "(State 2 Setpoint)"
        '
        'Label1202
        '
        Me.Label1202.AutoSize = True
        Me.Label1202.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1202.Location = New System.Drawing.Point(268, 125)
        Me.Label1202.Name = "Label1202"
        Me.Label1202.Size = New System.Drawing.Size(160, 13)
        Me.Label1202.TabIndex = 248
        Me.Label1202.Text = "(Delay before exiting alarm state)"
        '
        'Label1203
        '
        Me.Label1203.AutoSize = True
        Me.Label1203.Location = New System.Drawing.Point(110, 18)
        Me.Label1203.Name = "Label1203"
        Me.Label1203.Size = New System.Drawing.Size(49, 13)
        Me.Label1203.TabIndex = 189
        Me.Label1203.Text = "Setpoint:"
        '
        'Label1204
        '
        Me.Label1204.AutoSize = True
        Me.Label1204.Location = New System.Drawing.Point(45, 44)
        Me.Label1204.Name = "Label1204"
        Me.Label1204.Size = New System.Drawing.Size(114, 13)
        Me.Label1204.TabIndex = 190
        Me.Label1204.Text = "CFM Minimum Volume:"
        Me.Label1204.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1205
        '
        Me.Label1205.AutoSize = True
        Me.Label1205.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1205.Location = New System.Drawing.Point(268, 385)
        Me.Label1205.Name = "Label1205"
        Me.Label1205.Size = New System.Drawing.Size(160, 13)
        Me.Label1205.TabIndex = 247
        Me.Label1205.Text = "(Delay before exiting alarm state)"
        '
        'Label1206
        '
        Me.Label1206.AutoSize = True
        Me.Label1206.Location = New System.Drawing.Point(42, 70)
        Me.Label1206.Name = "Label1206"
        Me.Label1206.Size = New System.Drawing.Size(117, 13)
        Me.Label1206.TabIndex = 191
        Me.Label1206.Text = "CFM Maximum Volume:"
        Me.Label1206.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1207
        '
        Me.Label1207.AutoSize = True
        Me.Label1207.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1207.Location = New System.Drawing.Point(268, 359)
        Me.Label1207.Name = "Label1207"
        Me.Label1207.Size = New System.Drawing.Size(168, 13)
        Me.Label1207.TabIndex = 246
        Me.Label1207.Text = "(Delay before entering alarm state)"
        '
        'Label1208
        '
        Me.Label1208.AutoSize = True
        Me.Label1208.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1208.Location = New System.Drawing.Point(268, 333)
        Me.Label1208.Name = "Label1208"
        Me.Label1208.Size = New System.Drawing.Size(106, 13)
        Me.Label1208.TabIndex = 245
        Me.Label1208.Text = "(1 if enabled, 0 if not)"
        '
        'Label1209
        '
        Me.Label1209.AutoSize = True
        Me.Label1209.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1209.Location = New System.Drawing.Point(268, 255)
        Me.Label1209.Name = "Label1209"
        Me.Label1209.Size = New System.Drawing.Size(160, 13)
        Me.Label1209.TabIndex = 243
        Me.Label1209.Text = "(Delay before exiting alarm state)"
        '
        'Label1210
        '
        Me.Label1210.AutoSize = True
        Me.Label1210.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1210.Location = New System.Drawing.Point(268, 229)
        Me.Label1210.Name = "Label1210"
        Me.Label1210.Size = New System.Drawing.Size(168, 13)
        Me.Label1210.TabIndex = 242
        Me.Label1210.Text = "(Delay before entering alarm state)"
        '
        'Label1211
        '
        Me.Label1211.AutoSize = True
        Me.Label1211.Location = New System.Drawing.Point(59, 96)
        Me.Label1211.Name = "Label1211"
        Me.Label1211.Size = New System.Drawing.Size(100, 13)
        Me.Label1211.TabIndex = 192
        Me.Label1211.Text = "CFM Alarm InDelay:"
        Me.Label1211.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1212
        '
        Me.Label1212.AutoSize = True
        Me.Label1212.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1212.Location = New System.Drawing.Point(268, 203)
        Me.Label1212.Name = "Label1212"
        Me.Label1212.Size = New System.Drawing.Size(106, 13)
        Me.Label1212.TabIndex = 241
        Me.Label1212.Text = "(1 if enabled, 0 if not)"
        '
        'Label1213
        '
        Me.Label1213.AutoSize = True
        Me.Label1213.Location = New System.Drawing.Point(51, 122)
        Me.Label1213.Name = "Label1213"
        Me.Label1213.Size = New System.Drawing.Size(108, 13)
        Me.Label1213.TabIndex = 193
        Me.Label1213.Text = "CFM Alarm OutDelay:"
        Me.Label1213.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1214
        '
        Me.Label1214.AutoSize = True
        Me.Label1214.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1214.Location = New System.Drawing.Point(268, 177)
        Me.Label1214.Name = "Label1214"
        Me.Label1214.Size = New System.Drawing.Size(189, 13)
        Me.Label1214.TabIndex = 240
        Me.Label1214.Text = "(Alarm Triggers if CFM rises above this)"
        '
        'Label1215
        '
        Me.Label1215.AutoSize = True
        Me.Label1215.Location = New System.Drawing.Point(42, 148)
        Me.Label1215.Name = "Label1215"
        Me.Label1215.Size = New System.Drawing.Size(117, 13)
        Me.Label1215.TabIndex = 194
        Me.Label1215.Text = "CFM Alarm Lower Limit:"
        Me.Label1215.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1216
        '
        Me.Label1216.AutoSize = True
        Me.Label1216.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1216.Location = New System.Drawing.Point(268, 151)
        Me.Label1216.Name = "Label1216"
        Me.Label1216.Size = New System.Drawing.Size(184, 13)
        Me.Label1216.TabIndex = 239
        Me.Label1216.Text = "(Alarm Triggers if CFM falls below this)"
        '
        'Label1217
        '
        Me.Label1217.AutoSize = True
        Me.Label1217.Location = New System.Drawing.Point(42, 174)
        Me.Label1217.Name = "Label1217"
        Me.Label1217.Size = New System.Drawing.Size(117, 13)
        Me.Label1217.TabIndex = 195
        Me.Label1217.Text = "CFM Alarm Upper Limit:"
        Me.Label1217.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1218
        '
        Me.Label1218.AutoSize = True
        Me.Label1218.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1218.Location = New System.Drawing.Point(268, 99)
        Me.Label1218.Name = "Label1218"
    End Sub

End Class
