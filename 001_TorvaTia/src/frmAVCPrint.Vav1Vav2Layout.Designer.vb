Partial Class frmAVCPrint
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.tbAVC6_vavCfg1SashPositionAlarmInDelay.Location = New System.Drawing.Point(206, 617)
        Me.tbAVC6_vavCfg1SashPositionAlarmInDelay.Name = "tbAVC6_vavCfg1SashPositionAlarmInDelay"
        Me.tbAVC6_vavCfg1SashPositionAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1SashPositionAlarmInDelay.TabIndex = 403
        Me.tbAVC6_vavCfg1SashPositionAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1FvDevAlarmEnable
        '
        Me.tbAVC6_vavCfg1FvDevAlarmEnable.Location = New System.Drawing.Point(206, 591)
        Me.tbAVC6_vavCfg1FvDevAlarmEnable.Name = "tbAVC6_vavCfg1FvDevAlarmEnable"
        Me.tbAVC6_vavCfg1FvDevAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1FvDevAlarmEnable.TabIndex = 402
        Me.tbAVC6_vavCfg1FvDevAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1188
        '
        Me.Label1188.AutoSize = True
        Me.Label1188.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1188.Location = New System.Drawing.Point(312, 568)
        Me.Label1188.Name = "Label1188"
        Me.Label1188.Size = New System.Drawing.Size(191, 13)
        Me.Label1188.TabIndex = 326
        Me.Label1188.Text = "(Alarm Triggers if CFM Deviates above)"
        '
        'Label1191
        '
        Me.Label1191.AutoSize = True
        Me.Label1191.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1191.Location = New System.Drawing.Point(312, 542)
        Me.Label1191.Name = "Label1191"
        Me.Label1191.Size = New System.Drawing.Size(189, 13)
        Me.Label1191.TabIndex = 325
        Me.Label1191.Text = "(Alarm Triggers if CFM Deviates below)"
        '
        'Label1192
        '
        Me.Label1192.AutoSize = True
        Me.Label1192.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1192.Location = New System.Drawing.Point(312, 438)
        Me.Label1192.Name = "Label1192"
        Me.Label1192.Size = New System.Drawing.Size(191, 13)
        Me.Label1192.TabIndex = 324
        Me.Label1192.Text = "(Alarm Triggers if CFM Deviates above)"
        '
        'Label1193
        '
        Me.Label1193.AutoSize = True
        Me.Label1193.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1193.Location = New System.Drawing.Point(312, 516)
        Me.Label1193.Name = "Label1193"
        Me.Label1193.Size = New System.Drawing.Size(160, 13)
        Me.Label1193.TabIndex = 323
        Me.Label1193.Text = "(Delay before exiting alarm state)"
        '
        'Label1194
        '
        Me.Label1194.AutoSize = True
        Me.Label1194.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1194.Location = New System.Drawing.Point(312, 490)
        Me.Label1194.Name = "Label1194"
        Me.Label1194.Size = New System.Drawing.Size(168, 13)
        Me.Label1194.TabIndex = 322
        Me.Label1194.Text = "(Delay before entering alarm state)"
        '
        'Label1195
        '
        Me.Label1195.AutoSize = True
        Me.Label1195.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1195.Location = New System.Drawing.Point(312, 464)
        Me.Label1195.Name = "Label1195"
        Me.Label1195.Size = New System.Drawing.Size(106, 13)
        Me.Label1195.TabIndex = 321
        Me.Label1195.Text = "(1 if enabled, 0 if not)"
        '
        'Label1196
        '
        Me.Label1196.AutoSize = True
        Me.Label1196.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1196.Location = New System.Drawing.Point(312, 412)
        Me.Label1196.Name = "Label1196"
        Me.Label1196.Size = New System.Drawing.Size(189, 13)
        Me.Label1196.TabIndex = 320
        Me.Label1196.Text = "(Alarm Triggers if CFM Deviates below)"
        '
        'Label1197
        '
        Me.Label1197.AutoSize = True
        Me.Label1197.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1197.Location = New System.Drawing.Point(312, 311)
        Me.Label1197.Name = "Label1197"
        Me.Label1197.Size = New System.Drawing.Size(191, 13)
        Me.Label1197.TabIndex = 319
        Me.Label1197.Text = "(Alarm Triggers if CFM Deviates above)"
        '
        'Label1198
        '
        Me.Label1198.AutoSize = True
        Me.Label1198.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1198.Location = New System.Drawing.Point(312, 77)
        Me.Label1198.Name = "Label1198"
        Me.Label1198.Size = New System.Drawing.Size(120, 13)
        Me.Label1198.TabIndex = 305
        Me.Label1198.Text = "(Maximum CFM Volume)"
        '
        'tbAVC6_vavCfg1CfmDevAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg1CfmDevAlarmUpperLimit.Location = New System.Drawing.Point(206, 305)
        Me.tbAVC6_vavCfg1CfmDevAlarmUpperLimit.Name = "tbAVC6_vavCfg1CfmDevAlarmUpperLimit"
        Me.tbAVC6_vavCfg1CfmDevAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1CfmDevAlarmUpperLimit.TabIndex = 318
        Me.tbAVC6_vavCfg1CfmDevAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1199
        '
        Me.Label1199.AutoSize = True
        Me.Label1199.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1199.Location = New System.Drawing.Point(312, 51)
        Me.Label1199.Name = "Label1199"
        Me.Label1199.Size = New System.Drawing.Size(117, 13)
        Me.Label1199.TabIndex = 304
        Me.Label1199.Text = "(Minimum CFM Volume)"
        '
        'Label1200
        '
        Me.Label1200.AutoSize = True
        Me.Label1200.Location = New System.Drawing.Point(60, 308)
        Me.Label1200.Name = "Label1200"
        Me.Label1200.Size = New System.Drawing.Size(143, 13)
        Me.Label1200.TabIndex = 317
        Me.Label1200.Text = "CFM Dev. Alarm Upper Limit:"
        Me.Label1200.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1201
        '
        Me.Label1201.AutoSize = True
        Me.Label1201.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1201.Location = New System.Drawing.Point(312, 22)
        Me.Label1201.Name = "Label1201"
        Me.Label1201.Size = New System.Drawing.Size(81, 13)
        Me.Label1201.TabIndex = 303
        Me.Label1201.Text = "(Alarm Setpoint)"
        '
        'Label1202
        '
        Me.Label1202.AutoSize = True
        Me.Label1202.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1202.Location = New System.Drawing.Point(312, 129)
        Me.Label1202.Name = "Label1202"
        Me.Label1202.Size = New System.Drawing.Size(160, 13)
        Me.Label1202.TabIndex = 316
        Me.Label1202.Text = "(Delay before exiting alarm state)"
        '
        'tbAVC6_vavCfg1CfmMaxVol
        '
        Me.tbAVC6_vavCfg1CfmMaxVol.Location = New System.Drawing.Point(206, 71)
        Me.tbAVC6_vavCfg1CfmMaxVol.Name = "tbAVC6_vavCfg1CfmMaxVol"
        Me.tbAVC6_vavCfg1CfmMaxVol.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1CfmMaxVol.TabIndex = 276
        Me.tbAVC6_vavCfg1CfmMaxVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1203
        '
        Me.Label1203.AutoSize = True
        Me.Label1203.Location = New System.Drawing.Point(154, 22)
        Me.Label1203.Name = "Label1203"
        Me.Label1203.Size = New System.Drawing.Size(49, 13)
        Me.Label1203.TabIndex = 261
        Me.Label1203.Text = "Setpoint:"
        '
        'Label1204
        '
        Me.Label1204.AutoSize = True
        Me.Label1204.Location = New System.Drawing.Point(89, 48)
        Me.Label1204.Name = "Label1204"
        Me.Label1204.Size = New System.Drawing.Size(114, 13)
        Me.Label1204.TabIndex = 262
        Me.Label1204.Text = "CFM Minimum Volume:"
        Me.Label1204.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1205
        '
        Me.Label1205.AutoSize = True
        Me.Label1205.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1205.Location = New System.Drawing.Point(312, 389)
        Me.Label1205.Name = "Label1205"
        Me.Label1205.Size = New System.Drawing.Size(160, 13)
        Me.Label1205.TabIndex = 315
        Me.Label1205.Text = "(Delay before exiting alarm state)"
        '
        'Label1206
        '
        Me.Label1206.AutoSize = True
        Me.Label1206.Location = New System.Drawing.Point(86, 74)
        Me.Label1206.Name = "Label1206"
        Me.Label1206.Size = New System.Drawing.Size(117, 13)
        Me.Label1206.TabIndex = 263
        Me.Label1206.Text = "CFM Maximum Volume:"
        Me.Label1206.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1207
        '
        Me.Label1207.AutoSize = True
        Me.Label1207.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1207.Location = New System.Drawing.Point(312, 363)
        Me.Label1207.Name = "Label1207"
        Me.Label1207.Size = New System.Drawing.Size(168, 13)
        Me.Label1207.TabIndex = 314
        Me.Label1207.Text = "(Delay before entering alarm state)"
        '
        'tbAVC6_vavCfg1Setpoint
        '
        Me.tbAVC6_vavCfg1Setpoint.Location = New System.Drawing.Point(206, 19)
        Me.tbAVC6_vavCfg1Setpoint.Name = "tbAVC6_vavCfg1Setpoint"
        Me.tbAVC6_vavCfg1Setpoint.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1Setpoint.TabIndex = 274
        Me.tbAVC6_vavCfg1Setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1208
        '
        Me.Label1208.AutoSize = True
        Me.Label1208.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1208.Location = New System.Drawing.Point(312, 337)
        Me.Label1208.Name = "Label1208"
        Me.Label1208.Size = New System.Drawing.Size(106, 13)
        Me.Label1208.TabIndex = 313
        Me.Label1208.Text = "(1 if enabled, 0 if not)"
        '
        'tbAVC6_vavCfg1CfmMinVol
        '
        Me.tbAVC6_vavCfg1CfmMinVol.Location = New System.Drawing.Point(206, 45)
        Me.tbAVC6_vavCfg1CfmMinVol.Name = "tbAVC6_vavCfg1CfmMinVol"
        Me.tbAVC6_vavCfg1CfmMinVol.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1CfmMinVol.TabIndex = 275
        Me.tbAVC6_vavCfg1CfmMinVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1209
        '
        Me.Label1209.AutoSize = True
        Me.Label1209.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1209.Location = New System.Drawing.Point(312, 259)
        Me.Label1209.Name = "Label1209"
        Me.Label1209.Size = New System.Drawing.Size(160, 13)
        Me.Label1209.TabIndex = 311
        Me.Label1209.Text = "(Delay before exiting alarm state)"
        '
        'tbAVC6_vavCfg1CfmAlarmInDelay
        '
        Me.tbAVC6_vavCfg1CfmAlarmInDelay.Location = New System.Drawing.Point(206, 97)
        Me.tbAVC6_vavCfg1CfmAlarmInDelay.Name = "tbAVC6_vavCfg1CfmAlarmInDelay"
        Me.tbAVC6_vavCfg1CfmAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1CfmAlarmInDelay.TabIndex = 277
        Me.tbAVC6_vavCfg1CfmAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1210
        '
        Me.Label1210.AutoSize = True
        Me.Label1210.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1210.Location = New System.Drawing.Point(312, 233)
        Me.Label1210.Name = "Label1210"
        Me.Label1210.Size = New System.Drawing.Size(168, 13)
        Me.Label1210.TabIndex = 310
        Me.Label1210.Text = "(Delay before entering alarm state)"
        '
        'Label1211
        '
        Me.Label1211.AutoSize = True
        Me.Label1211.Location = New System.Drawing.Point(103, 100)
        Me.Label1211.Name = "Label1211"
        Me.Label1211.Size = New System.Drawing.Size(100, 13)
        Me.Label1211.TabIndex = 264
        Me.Label1211.Text = "CFM Alarm InDelay:"
        Me.Label1211.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1212
        '
        Me.Label1212.AutoSize = True
        Me.Label1212.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1212.Location = New System.Drawing.Point(312, 207)
        Me.Label1212.Name = "Label1212"
        Me.Label1212.Size = New System.Drawing.Size(106, 13)
        Me.Label1212.TabIndex = 309
        Me.Label1212.Text = "(1 if enabled, 0 if not)"
        '
        'Label1213
        '
        Me.Label1213.AutoSize = True
        Me.Label1213.Location = New System.Drawing.Point(95, 126)
        Me.Label1213.Name = "Label1213"
        Me.Label1213.Size = New System.Drawing.Size(108, 13)
        Me.Label1213.TabIndex = 265
        Me.Label1213.Text = "CFM Alarm OutDelay:"
        Me.Label1213.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1214
        '
        Me.Label1214.AutoSize = True
        Me.Label1214.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1214.Location = New System.Drawing.Point(312, 181)
        Me.Label1214.Name = "Label1214"
        Me.Label1214.Size = New System.Drawing.Size(189, 13)
        Me.Label1214.TabIndex = 308
        Me.Label1214.Text = "(Alarm Triggers if CFM rises above this)"
        '
        'Label1215
        '
        Me.Label1215.AutoSize = True
        Me.Label1215.Location = New System.Drawing.Point(86, 152)
        Me.Label1215.Name = "Label1215"
        Me.Label1215.Size = New System.Drawing.Size(117, 13)
        Me.Label1215.TabIndex = 266
        Me.Label1215.Text = "CFM Alarm Lower Limit:"
        Me.Label1215.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1216
        '
        Me.Label1216.AutoSize = True
        Me.Label1216.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1216.Location = New System.Drawing.Point(312, 155)
        Me.Label1216.Name = "Label1216"
        Me.Label1216.Size = New System.Drawing.Size(184, 13)
        Me.Label1216.TabIndex = 307
        Me.Label1216.Text = "(Alarm Triggers if CFM falls below this)"
        '
        'Label1217
        '
        Me.Label1217.AutoSize = True
        Me.Label1217.Location = New System.Drawing.Point(86, 178)
        Me.Label1217.Name = "Label1217"
        Me.Label1217.Size = New System.Drawing.Size(117, 13)
        Me.Label1217.TabIndex = 267
        Me.Label1217.Text = "CFM Alarm Upper Limit:"
        Me.Label1217.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1218
        '
        Me.Label1218.AutoSize = True
        Me.Label1218.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1218.Location = New System.Drawing.Point(312, 103)
        Me.Label1218.Name = "Label1218"
        Me.Label1218.Size = New System.Drawing.Size(168, 13)
        Me.Label1218.TabIndex = 306
        Me.Label1218.Text = "(Delay before entering alarm state)"
        '
        'Label1219
        '
        Me.Label1219.AutoSize = True
        Me.Label1219.Location = New System.Drawing.Point(100, 204)
        Me.Label1219.Name = "Label1219"
        Me.Label1219.Size = New System.Drawing.Size(103, 13)
        Me.Label1219.TabIndex = 268
        Me.Label1219.Text = "CFM Alarm Enabled:"
        Me.Label1219.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1220
        '
        Me.Label1220.AutoSize = True
        Me.Label1220.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1220.Location = New System.Drawing.Point(312, 285)
        Me.Label1220.Name = "Label1220"
        Me.Label1220.Size = New System.Drawing.Size(189, 13)
        Me.Label1220.TabIndex = 312
        Me.Label1220.Text = "(Alarm Triggers if CFM Deviates below)"
        '
        'Label1221
        '
        Me.Label1221.AutoSize = True
        Me.Label1221.Location = New System.Drawing.Point(77, 230)
        Me.Label1221.Name = "Label1221"
        Me.Label1221.Size = New System.Drawing.Size(126, 13)
        Me.Label1221.TabIndex = 269
        Me.Label1221.Text = "CFM Dev. Alarm InDelay:"
        Me.Label1221.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1222
        '
        Me.Label1222.AutoSize = True
        Me.Label1222.Location = New System.Drawing.Point(69, 256)
        Me.Label1222.Name = "Label1222"
        Me.Label1222.Size = New System.Drawing.Size(134, 13)
        Me.Label1222.TabIndex = 270
        Me.Label1222.Text = "CFM Dev. Alarm OutDelay:"
        Me.Label1222.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1223
        '
        Me.Label1223.AutoSize = True
        Me.Label1223.Location = New System.Drawing.Point(60, 282)
        Me.Label1223.Name = "Label1223"
        Me.Label1223.Size = New System.Drawing.Size(143, 13)
        Me.Label1223.TabIndex = 271
        Me.Label1223.Text = "CFM Dev. Alarm Lower Limit:"
        Me.Label1223.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1224
        '
        Me.Label1224.AutoSize = True
        Me.Label1224.Location = New System.Drawing.Point(74, 334)
        Me.Label1224.Name = "Label1224"
        Me.Label1224.Size = New System.Drawing.Size(129, 13)
        Me.Label1224.TabIndex = 272
        Me.Label1224.Text = "CFM Dev. Alarm Enabled:"
        Me.Label1224.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1225
        '
        Me.Label1225.AutoSize = True
        Me.Label1225.Location = New System.Drawing.Point(112, 360)
        Me.Label1225.Name = "Label1225"
        Me.Label1225.Size = New System.Drawing.Size(91, 13)
        Me.Label1225.TabIndex = 273
        Me.Label1225.Text = "FV Alarm InDelay:"
        Me.Label1225.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg1CfmAlarmOutDelay
        '
        Me.tbAVC6_vavCfg1CfmAlarmOutDelay.Location = New System.Drawing.Point(206, 123)
        Me.tbAVC6_vavCfg1CfmAlarmOutDelay.Name = "tbAVC6_vavCfg1CfmAlarmOutDelay"
        Me.tbAVC6_vavCfg1CfmAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1CfmAlarmOutDelay.TabIndex = 278
        Me.tbAVC6_vavCfg1CfmAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1CfmAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg1CfmAlarmLowerLimit.Location = New System.Drawing.Point(206, 149)
        Me.tbAVC6_vavCfg1CfmAlarmLowerLimit.Name = "tbAVC6_vavCfg1CfmAlarmLowerLimit"
        Me.tbAVC6_vavCfg1CfmAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1CfmAlarmLowerLimit.TabIndex = 279
        Me.tbAVC6_vavCfg1CfmAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1CfmAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg1CfmAlarmUpperLimit.Location = New System.Drawing.Point(206, 175)
        Me.tbAVC6_vavCfg1CfmAlarmUpperLimit.Name = "tbAVC6_vavCfg1CfmAlarmUpperLimit"
        Me.tbAVC6_vavCfg1CfmAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1CfmAlarmUpperLimit.TabIndex = 280
        Me.tbAVC6_vavCfg1CfmAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1CfmAlarmEnable
        '
        Me.tbAVC6_vavCfg1CfmAlarmEnable.Location = New System.Drawing.Point(206, 201)
        Me.tbAVC6_vavCfg1CfmAlarmEnable.Name = "tbAVC6_vavCfg1CfmAlarmEnable"
        Me.tbAVC6_vavCfg1CfmAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1CfmAlarmEnable.TabIndex = 281
        Me.tbAVC6_vavCfg1CfmAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1228
        '
        Me.Label1228.AutoSize = True
        Me.Label1228.Location = New System.Drawing.Point(47, 568)
        Me.Label1228.Name = "Label1228"
        Me.Label1228.Size = New System.Drawing.Size(156, 13)
        Me.Label1228.TabIndex = 302
        Me.Label1228.Text = "FV Deviation Alarm Upper Limit:"
        Me.Label1228.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg1CfmDevAlarmInDelay
        '
        Me.tbAVC6_vavCfg1CfmDevAlarmInDelay.Location = New System.Drawing.Point(206, 227)
        Me.tbAVC6_vavCfg1CfmDevAlarmInDelay.Name = "tbAVC6_vavCfg1CfmDevAlarmInDelay"
        Me.tbAVC6_vavCfg1CfmDevAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1CfmDevAlarmInDelay.TabIndex = 282
        Me.tbAVC6_vavCfg1CfmDevAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1229
        '
        Me.Label1229.AutoSize = True
        Me.Label1229.Location = New System.Drawing.Point(47, 542)
        Me.Label1229.Name = "Label1229"
        Me.Label1229.Size = New System.Drawing.Size(156, 13)
        Me.Label1229.TabIndex = 301
        Me.Label1229.Text = "FV Deviation Alarm Lower Limit:"
        Me.Label1229.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg1CfmDevAlarmOutDelay
        '
        Me.tbAVC6_vavCfg1CfmDevAlarmOutDelay.Location = New System.Drawing.Point(206, 253)
        Me.tbAVC6_vavCfg1CfmDevAlarmOutDelay.Name = "tbAVC6_vavCfg1CfmDevAlarmOutDelay"
        Me.tbAVC6_vavCfg1CfmDevAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1CfmDevAlarmOutDelay.TabIndex = 283
        Me.tbAVC6_vavCfg1CfmDevAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1230
        '
        Me.Label1230.AutoSize = True
        Me.Label1230.Location = New System.Drawing.Point(56, 516)
        Me.Label1230.Name = "Label1230"
        Me.Label1230.Size = New System.Drawing.Size(147, 13)
        Me.Label1230.TabIndex = 300
        Me.Label1230.Text = "FV Deviation Alarm OutDelay:"
        Me.Label1230.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg1CfmDevAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg1CfmDevAlarmLowerLimit.Location = New System.Drawing.Point(206, 279)
        Me.tbAVC6_vavCfg1CfmDevAlarmLowerLimit.Name = "tbAVC6_vavCfg1CfmDevAlarmLowerLimit"
        Me.tbAVC6_vavCfg1CfmDevAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1CfmDevAlarmLowerLimit.TabIndex = 284
        Me.tbAVC6_vavCfg1CfmDevAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1231
        '
        Me.Label1231.AutoSize = True
        Me.Label1231.Location = New System.Drawing.Point(64, 490)
        Me.Label1231.Name = "Label1231"
        Me.Label1231.Size = New System.Drawing.Size(139, 13)
        Me.Label1231.TabIndex = 299
        Me.Label1231.Text = "FV Deviation Alarm InDelay:"
        Me.Label1231.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg1CfmDevAlarmEnable
        '
        Me.tbAVC6_vavCfg1CfmDevAlarmEnable.Location = New System.Drawing.Point(206, 331)
        Me.tbAVC6_vavCfg1CfmDevAlarmEnable.Name = "tbAVC6_vavCfg1CfmDevAlarmEnable"
        Me.tbAVC6_vavCfg1CfmDevAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1CfmDevAlarmEnable.TabIndex = 285
        Me.tbAVC6_vavCfg1CfmDevAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1232
        '
        Me.Label1232.AutoSize = True
        Me.Label1232.Location = New System.Drawing.Point(109, 464)
        Me.Label1232.Name = "Label1232"
        Me.Label1232.Size = New System.Drawing.Size(94, 13)
        Me.Label1232.TabIndex = 298
        Me.Label1232.Text = "FV Alarm Enabled:"
        Me.Label1232.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg1FvAlarmInDelay
        '
        Me.tbAVC6_vavCfg1FvAlarmInDelay.Location = New System.Drawing.Point(206, 357)
        Me.tbAVC6_vavCfg1FvAlarmInDelay.Name = "tbAVC6_vavCfg1FvAlarmInDelay"
        Me.tbAVC6_vavCfg1FvAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1FvAlarmInDelay.TabIndex = 286
        Me.tbAVC6_vavCfg1FvAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1233
        '
        Me.Label1233.AutoSize = True
        Me.Label1233.Location = New System.Drawing.Point(95, 438)
        Me.Label1233.Name = "Label1233"
        Me.Label1233.Size = New System.Drawing.Size(108, 13)
        Me.Label1233.TabIndex = 297
        Me.Label1233.Text = "FV Alarm Upper Limit:"
        Me.Label1233.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg1FvAlarmOutDelay
        '
        Me.tbAVC6_vavCfg1FvAlarmOutDelay.Location = New System.Drawing.Point(206, 383)
        Me.tbAVC6_vavCfg1FvAlarmOutDelay.Name = "tbAVC6_vavCfg1FvAlarmOutDelay"
        Me.tbAVC6_vavCfg1FvAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1FvAlarmOutDelay.TabIndex = 287
        Me.tbAVC6_vavCfg1FvAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1234
        '
        Me.Label1234.AutoSize = True
        Me.Label1234.Location = New System.Drawing.Point(98, 412)
        Me.Label1234.Name = "Label1234"
        Me.Label1234.Size = New System.Drawing.Size(105, 13)
        Me.Label1234.TabIndex = 296
        Me.Label1234.Text = "FV Alarm Lower Limit"
        Me.Label1234.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg1FvAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg1FvAlarmLowerLimit.Location = New System.Drawing.Point(206, 409)
        Me.tbAVC6_vavCfg1FvAlarmLowerLimit.Name = "tbAVC6_vavCfg1FvAlarmLowerLimit"
        Me.tbAVC6_vavCfg1FvAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1FvAlarmLowerLimit.TabIndex = 288
        Me.tbAVC6_vavCfg1FvAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1235
        '
        Me.Label1235.AutoSize = True
        Me.Label1235.Location = New System.Drawing.Point(104, 386)
        Me.Label1235.Name = "Label1235"
        Me.Label1235.Size = New System.Drawing.Size(99, 13)
        Me.Label1235.TabIndex = 295
        Me.Label1235.Text = "FV Alarm OutDelay:"
        Me.Label1235.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg1FvAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg1FvAlarmUpperLimit.Location = New System.Drawing.Point(206, 435)
        Me.tbAVC6_vavCfg1FvAlarmUpperLimit.Name = "tbAVC6_vavCfg1FvAlarmUpperLimit"
        Me.tbAVC6_vavCfg1FvAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1FvAlarmUpperLimit.TabIndex = 289
        Me.tbAVC6_vavCfg1FvAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1FvAlarmEnable
        '
        Me.tbAVC6_vavCfg1FvAlarmEnable.Location = New System.Drawing.Point(206, 461)
        Me.tbAVC6_vavCfg1FvAlarmEnable.Name = "tbAVC6_vavCfg1FvAlarmEnable"
        Me.tbAVC6_vavCfg1FvAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1FvAlarmEnable.TabIndex = 290
        Me.tbAVC6_vavCfg1FvAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1FvDevAlarmInDelay
        '
        Me.tbAVC6_vavCfg1FvDevAlarmInDelay.Location = New System.Drawing.Point(206, 487)
        Me.tbAVC6_vavCfg1FvDevAlarmInDelay.Name = "tbAVC6_vavCfg1FvDevAlarmInDelay"
        Me.tbAVC6_vavCfg1FvDevAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1FvDevAlarmInDelay.TabIndex = 291
        Me.tbAVC6_vavCfg1FvDevAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1FvDevAlarmOutDelay
        '
        Me.tbAVC6_vavCfg1FvDevAlarmOutDelay.Location = New System.Drawing.Point(206, 513)
        Me.tbAVC6_vavCfg1FvDevAlarmOutDelay.Name = "tbAVC6_vavCfg1FvDevAlarmOutDelay"
        Me.tbAVC6_vavCfg1FvDevAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1FvDevAlarmOutDelay.TabIndex = 292
        Me.tbAVC6_vavCfg1FvDevAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1FvDevAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg1FvDevAlarmLowerLimit.Location = New System.Drawing.Point(206, 539)
        Me.tbAVC6_vavCfg1FvDevAlarmLowerLimit.Name = "tbAVC6_vavCfg1FvDevAlarmLowerLimit"
        Me.tbAVC6_vavCfg1FvDevAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1FvDevAlarmLowerLimit.TabIndex = 293
        Me.tbAVC6_vavCfg1FvDevAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg1FvDevAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg1FvDevAlarmUpperLimit.Location = New System.Drawing.Point(206, 565)
        Me.tbAVC6_vavCfg1FvDevAlarmUpperLimit.Name = "tbAVC6_vavCfg1FvDevAlarmUpperLimit"
        Me.tbAVC6_vavCfg1FvDevAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg1FvDevAlarmUpperLimit.TabIndex = 294
        Me.tbAVC6_vavCfg1FvDevAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gbVav2
        '
        Me.gbVav2.BackColor = System.Drawing.SystemColors.Window
        Me.gbVav2.Controls.Add(Me.Label1237)
        Me.gbVav2.Controls.Add(Me.Label1238)
        Me.gbVav2.Controls.Add(Me.tbAVC6_vavCfg2SashPositionAlarmEnable)
        Me.gbVav2.Controls.Add(Me.Label1239)
        Me.gbVav2.Controls.Add(Me.Label1240)
        Me.gbVav2.Controls.Add(Me.Label1241)
        Me.gbVav2.Controls.Add(Me.Label1242)
        Me.gbVav2.Controls.Add(Me.Label1243)
        Me.gbVav2.Controls.Add(Me.Label1244)
        Me.gbVav2.Controls.Add(Me.tbAVC6_vavCfg2RelayInverted)
        Me.gbVav2.Controls.Add(Me.tbAVC6_vavCfg2SashPositionAlarmUpperLimit)
        Me.gbVav2.Controls.Add(Me.Label1245)
        Me.gbVav2.Controls.Add(Me.Label1246)
        Me.gbVav2.Controls.Add(Me.tbAVC6_vavCfg2SashPositionAlarmLowerLimit)
        Me.gbVav2.Controls.Add(Me.tbAVC6_vavCfg2SashPositionAlarmOutDelay)
        Me.gbVav2.Controls.Add(Me.Label1248)
        Me.gbVav2.Controls.Add(Me.Label1249)
        Me.gbVav2.Controls.Add(Me.Label1261)
        Me.gbVav2.Controls.Add(Me.Label1262)
        Me.gbVav2.Controls.Add(Me.tbAVC6_vavCfg2SashPositionAlarmInDelay)
        Me.gbVav2.Controls.Add(Me.tbAVC6_vavCfg2FvDevAlarmEnable)
        Me.gbVav2.Controls.Add(Me.Label1247)
        Me.gbVav2.Controls.Add(Me.Label1250)
        Me.gbVav2.Controls.Add(Me.Label1251)
        Me.gbVav2.Controls.Add(Me.Label1252)
        Me.gbVav2.Controls.Add(Me.Label1253)
        Me.gbVav2.Controls.Add(Me.Label1254)
        Me.gbVav2.Controls.Add(Me.Label1255)
        Me.gbVav2.Controls.Add(Me.Label1256)
        Me.gbVav2.Controls.Add(Me.Label1257)
        Me.gbVav2.Controls.Add(Me.Label1258)
        Me.gbVav2.Controls.Add(Me.Label1259)
        Me.gbVav2.Controls.Add(Me.Label1260)
        Me.gbVav2.Controls.Add(Me.Label1263)
        Me.gbVav2.Controls.Add(Me.Label1264)
        Me.gbVav2.Controls.Add(Me.Label1265)
        Me.gbVav2.Controls.Add(Me.Label1266)
        Me.gbVav2.Controls.Add(Me.tbAVC6_vavCfg2CfmDevAlarmEnable)
        Me.gbVav2.Controls.Add(Me.Label1267)
        Me.gbVav2.Controls.Add(Me.tbAVC6_vavCfg2FvAlarmInDelay)
        Me.gbVav2.Controls.Add(Me.Label1268)
        Me.gbVav2.Controls.Add(Me.tbAVC6_vavCfg2FvAlarmOutDelay)
        Me.gbVav2.Controls.Add(Me.Label1269)
        Me.gbVav2.Controls.Add(Me.tbAVC6_vavCfg2FvAlarmLowerLimit)
        Me.gbVav2.Controls.Add(Me.Label1270)
        Me.gbVav2.Controls.Add(Me.tbAVC6_vavCfg2FvAlarmUpperLimit)
        Me.gbVav2.Controls.Add(Me.tbAVC6_vavCfg2FvAlarmEnable)
        Me.gbVav2.Controls.Add(Me.tbAVC6_vavCfg2FvDevAlarmInDelay)
        Me.gbVav2.Controls.Add(Me.tbAVC6_vavCfg2FvDevAlarmOutDelay)
        Me.gbVav2.Controls.Add(Me.tbAVC6_vavCfg2FvDevAlarmLowerLimit)
        Me.gbVav2.Controls.Add(Me.tbAVC6_vavCfg2FvDevAlarmUpperLimit)
        Me.gbVav2.Controls.Add(Me.Label1271)
        Me.gbVav2.Controls.Add(Me.Label1272)
        Me.gbVav2.Controls.Add(Me.tbAVC6_vavCfg2CfmDevAlarmUpperLimit)
        Me.gbVav2.Controls.Add(Me.Label1273)
        Me.gbVav2.Controls.Add(Me.Label1274)
        Me.gbVav2.Controls.Add(Me.Label1275)
        Me.gbVav2.Controls.Add(Me.Label1276)
        Me.gbVav2.Controls.Add(Me.tbAVC6_vavCfg2CfmMaxVol)
        Me.gbVav2.Controls.Add(Me.Label1277)
        Me.gbVav2.Controls.Add(Me.Label1278)
        Me.gbVav2.Controls.Add(Me.Label1279)
        Me.gbVav2.Controls.Add(Me.tbAVC6_vavCfg2Setpoint)
        Me.gbVav2.Controls.Add(Me.tbAVC6_vavCfg2CfmMinVol)
        Me.gbVav2.Controls.Add(Me.Label1280)
        Me.gbVav2.Controls.Add(Me.tbAVC6_vavCfg2CfmAlarmInDelay)
        Me.gbVav2.Controls.Add(Me.Label1281)
        Me.gbVav2.Controls.Add(Me.Label1282)
        Me.gbVav2.Controls.Add(Me.Label1283)
        Me.gbVav2.Controls.Add(Me.Label1284)
        Me.gbVav2.Controls.Add(Me.Label1285)
        Me.gbVav2.Controls.Add(Me.Label1286)
        Me.gbVav2.Controls.Add(Me.Label1287)
        Me.gbVav2.Controls.Add(Me.Label1288)
        Me.gbVav2.Controls.Add(Me.Label1289)
        Me.gbVav2.Controls.Add(Me.Label1290)
        Me.gbVav2.Controls.Add(Me.Label1291)
        Me.gbVav2.Controls.Add(Me.Label1292)
        Me.gbVav2.Controls.Add(Me.Label1293)
        Me.gbVav2.Controls.Add(Me.Label1294)
        Me.gbVav2.Controls.Add(Me.tbAVC6_vavCfg2CfmAlarmOutDelay)
        Me.gbVav2.Controls.Add(Me.tbAVC6_vavCfg2CfmAlarmLowerLimit)
        Me.gbVav2.Controls.Add(Me.tbAVC6_vavCfg2CfmAlarmUpperLimit)
        Me.gbVav2.Controls.Add(Me.tbAVC6_vavCfg2CfmAlarmEnable)
        Me.gbVav2.Controls.Add(Me.tbAVC6_vavCfg2CfmDevAlarmInDelay)
        Me.gbVav2.Controls.Add(Me.tbAVC6_vavCfg2CfmDevAlarmOutDelay)
        Me.gbVav2.Controls.Add(Me.tbAVC6_vavCfg2CfmDevAlarmLowerLimit)
        Me.gbVav2.Location = New System.Drawing.Point(125, 96)
        Me.gbVav2.Name = "gbVav2"
        Me.gbVav2.Size = New System.Drawing.Size(543, 783)
        Me.gbVav2.TabIndex = 2
        Me.gbVav2.TabStop = False
        Me.gbVav2.Text = "Hood State 3"
        Me.gbVav2.Visible = False
        '
        'Label1237
        '
        Me.Label1237.AutoSize = True
        Me.Label1237.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1237.Location = New System.Drawing.Point(313, 724)
        Me.Label1237.Name = "Label1237"
        Me.Label1237.Size = New System.Drawing.Size(106, 13)
        Me.Label1237.TabIndex = 422
        Me.Label1237.Text = "(1 if enabled, 0 if not)"
        '
        'Label1238
        '
        Me.Label1238.AutoSize = True
        Me.Label1238.Location = New System.Drawing.Point(59, 724)
        Me.Label1238.Name = "Label1238"
        Me.Label1238.Size = New System.Drawing.Size(145, 13)
        Me.Label1238.TabIndex = 421
        Me.Label1238.Text = "Sash Position Alarm Enabled:"
        Me.Label1238.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg2SashPositionAlarmEnable
        '
        Me.tbAVC6_vavCfg2SashPositionAlarmEnable.Location = New System.Drawing.Point(207, 721)
        Me.tbAVC6_vavCfg2SashPositionAlarmEnable.Name = "tbAVC6_vavCfg2SashPositionAlarmEnable"
        Me.tbAVC6_vavCfg2SashPositionAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2SashPositionAlarmEnable.TabIndex = 420
        Me.tbAVC6_vavCfg2SashPositionAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1239
        '
        Me.Label1239.AutoSize = True
        Me.Label1239.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1239.Location = New System.Drawing.Point(313, 750)
        Me.Label1239.Name = "Label1239"
        Me.Label1239.Size = New System.Drawing.Size(107, 13)
        Me.Label1239.TabIndex = 419
        Me.Label1239.Text = "(Inverts Alarm States)"
        '
        'Label1240
        '
        Me.Label1240.AutoSize = True
        Me.Label1240.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1240.Location = New System.Drawing.Point(313, 698)
        Me.Label1240.Name = "Label1240"
        Me.Label1240.Size = New System.Drawing.Size(191, 13)
        Me.Label1240.TabIndex = 418
        Me.Label1240.Text = "(Alarm Triggers if CFM Deviates above)"
        '
        'Label1241
        '
        Me.Label1241.AutoSize = True
        Me.Label1241.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1241.Location = New System.Drawing.Point(313, 672)
        Me.Label1241.Name = "Label1241"
        Me.Label1241.Size = New System.Drawing.Size(189, 13)
        Me.Label1241.TabIndex = 417
        Me.Label1241.Text = "(Alarm Triggers if CFM Deviates below)"
        '
        'Label1242
        '
        Me.Label1242.AutoSize = True
        Me.Label1242.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1242.Location = New System.Drawing.Point(313, 646)
        Me.Label1242.Name = "Label1242"
        Me.Label1242.Size = New System.Drawing.Size(160, 13)
        Me.Label1242.TabIndex = 416
        Me.Label1242.Text = "(Delay before exiting alarm state)"
        '
        'Label1243
        '
        Me.Label1243.AutoSize = True
        Me.Label1243.Location = New System.Drawing.Point(125, 750)
        Me.Label1243.Name = "Label1243"
        Me.Label1243.Size = New System.Drawing.Size(79, 13)
        Me.Label1243.TabIndex = 415
        Me.Label1243.Text = "Relay Inverted:"
        Me.Label1243.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1244
        '
        Me.Label1244.AutoSize = True
        Me.Label1244.Location = New System.Drawing.Point(45, 698)
        Me.Label1244.Name = "Label1244"
        Me.Label1244.Size = New System.Drawing.Size(159, 13)
        Me.Label1244.TabIndex = 414
        Me.Label1244.Text = "Sash Position Alarm Upper Limit:"
        Me.Label1244.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg2RelayInverted
        '
        Me.tbAVC6_vavCfg2RelayInverted.Location = New System.Drawing.Point(207, 747)
        Me.tbAVC6_vavCfg2RelayInverted.Name = "tbAVC6_vavCfg2RelayInverted"
        Me.tbAVC6_vavCfg2RelayInverted.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2RelayInverted.TabIndex = 413
        Me.tbAVC6_vavCfg2RelayInverted.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2SashPositionAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg2SashPositionAlarmUpperLimit.Location = New System.Drawing.Point(207, 695)
        Me.tbAVC6_vavCfg2SashPositionAlarmUpperLimit.Name = "tbAVC6_vavCfg2SashPositionAlarmUpperLimit"
        Me.tbAVC6_vavCfg2SashPositionAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2SashPositionAlarmUpperLimit.TabIndex = 412
        Me.tbAVC6_vavCfg2SashPositionAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1245
        '
        Me.Label1245.AutoSize = True
        Me.Label1245.Location = New System.Drawing.Point(45, 672)
        Me.Label1245.Name = "Label1245"
        Me.Label1245.Size = New System.Drawing.Size(159, 13)
        Me.Label1245.TabIndex = 411
        Me.Label1245.Text = "Sash Position Alarm Lower Limit:"
        Me.Label1245.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1246
        '
        Me.Label1246.AutoSize = True
        Me.Label1246.Location = New System.Drawing.Point(54, 646)
        Me.Label1246.Name = "Label1246"
        Me.Label1246.Size = New System.Drawing.Size(150, 13)
        Me.Label1246.TabIndex = 410
        Me.Label1246.Text = "Sash Position Alarm OutDelay:"
        Me.Label1246.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg2SashPositionAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg2SashPositionAlarmLowerLimit.Location = New System.Drawing.Point(207, 669)
        Me.tbAVC6_vavCfg2SashPositionAlarmLowerLimit.Name = "tbAVC6_vavCfg2SashPositionAlarmLowerLimit"
        Me.tbAVC6_vavCfg2SashPositionAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2SashPositionAlarmLowerLimit.TabIndex = 409
        Me.tbAVC6_vavCfg2SashPositionAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2SashPositionAlarmOutDelay
        '
        Me.tbAVC6_vavCfg2SashPositionAlarmOutDelay.Location = New System.Drawing.Point(207, 643)
        Me.tbAVC6_vavCfg2SashPositionAlarmOutDelay.Name = "tbAVC6_vavCfg2SashPositionAlarmOutDelay"
        Me.tbAVC6_vavCfg2SashPositionAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2SashPositionAlarmOutDelay.TabIndex = 408
        Me.tbAVC6_vavCfg2SashPositionAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1248
        '
        Me.Label1248.AutoSize = True
        Me.Label1248.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1248.Location = New System.Drawing.Point(313, 620)
        Me.Label1248.Name = "Label1248"
        Me.Label1248.Size = New System.Drawing.Size(168, 13)
        Me.Label1248.TabIndex = 407
        Me.Label1248.Text = "(Delay before entering alarm state)"
        '
        'Label1249
        '
        Me.Label1249.AutoSize = True
        Me.Label1249.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1249.Location = New System.Drawing.Point(313, 594)
        Me.Label1249.Name = "Label1249"
        Me.Label1249.Size = New System.Drawing.Size(106, 13)
        Me.Label1249.TabIndex = 406
        Me.Label1249.Text = "(1 if enabled, 0 if not)"
        '
        'Label1261
        '
        Me.Label1261.AutoSize = True
        Me.Label1261.Location = New System.Drawing.Point(62, 620)
        Me.Label1261.Name = "Label1261"
        Me.Label1261.Size = New System.Drawing.Size(142, 13)
        Me.Label1261.TabIndex = 405
        Me.Label1261.Text = "Sash Position Alarm InDelay:"
        Me.Label1261.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1262
        '
        Me.Label1262.AutoSize = True
        Me.Label1262.Location = New System.Drawing.Point(62, 594)
        Me.Label1262.Name = "Label1262"
        Me.Label1262.Size = New System.Drawing.Size(142, 13)
        Me.Label1262.TabIndex = 404
        Me.Label1262.Text = "FV Deviation Alarm Enabled:"
        Me.Label1262.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg2SashPositionAlarmInDelay
        '
        Me.tbAVC6_vavCfg2SashPositionAlarmInDelay.Location = New System.Drawing.Point(207, 617)
        Me.tbAVC6_vavCfg2SashPositionAlarmInDelay.Name = "tbAVC6_vavCfg2SashPositionAlarmInDelay"
        Me.tbAVC6_vavCfg2SashPositionAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2SashPositionAlarmInDelay.TabIndex = 403
        Me.tbAVC6_vavCfg2SashPositionAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2FvDevAlarmEnable
        '
        Me.tbAVC6_vavCfg2FvDevAlarmEnable.Location = New System.Drawing.Point(207, 591)
        Me.tbAVC6_vavCfg2FvDevAlarmEnable.Name = "tbAVC6_vavCfg2FvDevAlarmEnable"
        Me.tbAVC6_vavCfg2FvDevAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2FvDevAlarmEnable.TabIndex = 402
        Me.tbAVC6_vavCfg2FvDevAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1247
        '
        Me.Label1247.AutoSize = True
        Me.Label1247.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1247.Location = New System.Drawing.Point(313, 568)
        Me.Label1247.Name = "Label1247"
        Me.Label1247.Size = New System.Drawing.Size(191, 13)
        Me.Label1247.TabIndex = 389
        Me.Label1247.Text = "(Alarm Triggers if CFM Deviates above)"
        '
        'Label1250
        '
        Me.Label1250.AutoSize = True
        Me.Label1250.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1250.Location = New System.Drawing.Point(313, 542)
        Me.Label1250.Name = "Label1250"
        Me.Label1250.Size = New System.Drawing.Size(189, 13)
        Me.Label1250.TabIndex = 388
        Me.Label1250.Text = "(Alarm Triggers if CFM Deviates below)"
        '
        'Label1251
        '
        Me.Label1251.AutoSize = True
        Me.Label1251.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1251.Location = New System.Drawing.Point(313, 438)
        Me.Label1251.Name = "Label1251"
        Me.Label1251.Size = New System.Drawing.Size(191, 13)
        Me.Label1251.TabIndex = 387
        Me.Label1251.Text = "(Alarm Triggers if CFM Deviates above)"
        '
        'Label1252
        '
        Me.Label1252.AutoSize = True
        Me.Label1252.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1252.Location = New System.Drawing.Point(313, 516)
        Me.Label1252.Name = "Label1252"
        Me.Label1252.Size = New System.Drawing.Size(160, 13)
        Me.Label1252.TabIndex = 386
        Me.Label1252.Text = "(Delay before exiting alarm state)"
        '
        'Label1253
        '
        Me.Label1253.AutoSize = True
        Me.Label1253.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1253.Location = New System.Drawing.Point(313, 490)
        Me.Label1253.Name = "Label1253"
        Me.Label1253.Size = New System.Drawing.Size(168, 13)
        Me.Label1253.TabIndex = 385
        Me.Label1253.Text = "(Delay before entering alarm state)"
        '
        'Label1254
        '
        Me.Label1254.AutoSize = True
        Me.Label1254.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1254.Location = New System.Drawing.Point(313, 464)
        Me.Label1254.Name = "Label1254"
        Me.Label1254.Size = New System.Drawing.Size(106, 13)
        Me.Label1254.TabIndex = 384
        Me.Label1254.Text = "(1 if enabled, 0 if not)"
        '
        'Label1255
        '
        Me.Label1255.AutoSize = True
        Me.Label1255.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1255.Location = New System.Drawing.Point(313, 412)
        Me.Label1255.Name = "Label1255"
        Me.Label1255.Size = New System.Drawing.Size(189, 13)
        Me.Label1255.TabIndex = 383
        Me.Label1255.Text = "(Alarm Triggers if CFM Deviates below)"
    End Sub

End Class
