Partial Class frmAVCViewer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        '
        'Label1218 
        '
        Me.Label1218.Size = New System.Drawing.Size(168, 13)
        Me.Label1218.TabIndex = 238
        Me.Label1218.Text = "(Delay before entering alarm state)"
        '
        'Label1219 
        '
        Me.Label1219.AutoSize = True
        Me.Label1219.Location = New System.Drawing.Point(56, 200)
        Me.Label1219.Name = "Label1219"
        Me.Label1219.Size = New System.Drawing.Size(103, 13)
        Me.Label1219.TabIndex = 196
        Me.Label1219.Text = "CFM Alarm Enabled:"
        Me.Label1219.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1220 
        '
        Me.Label1220.AutoSize = True
        Me.Label1220.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1220.Location = New System.Drawing.Point(268, 281)
        Me.Label1220.Name = "Label1220"
        Me.Label1220.Size = New System.Drawing.Size(189, 13)
        Me.Label1220.TabIndex = 244
        Me.Label1220.Text = "(Alarm Triggers if CFM Deviates below)"
        '
        'Label1221 
        '
        Me.Label1221.AutoSize = True
        Me.Label1221.Location = New System.Drawing.Point(33, 226)
        Me.Label1221.Name = "Label1221"
        Me.Label1221.Size = New System.Drawing.Size(126, 13)
        Me.Label1221.TabIndex = 197
        Me.Label1221.Text = "CFM Dev. Alarm InDelay:"
        Me.Label1221.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1222 
        '
        Me.Label1222.AutoSize = True
        Me.Label1222.Location = New System.Drawing.Point(25, 252)
        Me.Label1222.Name = "Label1222"
        Me.Label1222.Size = New System.Drawing.Size(134, 13)
        Me.Label1222.TabIndex = 198
        Me.Label1222.Text = "CFM Dev. Alarm OutDelay:"
        Me.Label1222.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1223 
        '
        Me.Label1223.AutoSize = True
        Me.Label1223.Location = New System.Drawing.Point(16, 278)
        Me.Label1223.Name = "Label1223"
        Me.Label1223.Size = New System.Drawing.Size(143, 13)
        Me.Label1223.TabIndex = 199
        Me.Label1223.Text = "CFM Dev. Alarm Lower Limit:"
        Me.Label1223.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1224 
        '
        Me.Label1224.AutoSize = True
        Me.Label1224.Location = New System.Drawing.Point(30, 330)
        Me.Label1224.Name = "Label1224"
        Me.Label1224.Size = New System.Drawing.Size(129, 13)
        Me.Label1224.TabIndex = 200
        Me.Label1224.Text = "CFM Dev. Alarm Enabled:"
        Me.Label1224.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1225 
        '
        Me.Label1225.AutoSize = True
        Me.Label1225.Location = New System.Drawing.Point(68, 356)
        Me.Label1225.Name = "Label1225"
        Me.Label1225.Size = New System.Drawing.Size(91, 13)
        Me.Label1225.TabIndex = 201
        Me.Label1225.Text = "FV Alarm InDelay:"
        Me.Label1225.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1226 
        '
        Me.Label1226.AutoSize = True
        Me.Label1226.Location = New System.Drawing.Point(17, 616)
        Me.Label1226.Name = "Label1226"
        Me.Label1226.Size = New System.Drawing.Size(142, 13)
        Me.Label1226.TabIndex = 234
        Me.Label1226.Text = "Sash Position Alarm InDelay:"
        Me.Label1226.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1227 
        '
        Me.Label1227.AutoSize = True
        Me.Label1227.Location = New System.Drawing.Point(17, 590)
        Me.Label1227.Name = "Label1227"
        Me.Label1227.Size = New System.Drawing.Size(142, 13)
        Me.Label1227.TabIndex = 233
        Me.Label1227.Text = "FV Deviation Alarm Enabled:"
        Me.Label1227.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1228 
        '
        Me.Label1228.AutoSize = True
        Me.Label1228.Location = New System.Drawing.Point(3, 564)
        Me.Label1228.Name = "Label1228"
        Me.Label1228.Size = New System.Drawing.Size(156, 13)
        Me.Label1228.TabIndex = 232
        Me.Label1228.Text = "FV Deviation Alarm Upper Limit:"
        Me.Label1228.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1229 
        '
        Me.Label1229.AutoSize = True
        Me.Label1229.Location = New System.Drawing.Point(3, 538)
        Me.Label1229.Name = "Label1229"
        Me.Label1229.Size = New System.Drawing.Size(156, 13)
        Me.Label1229.TabIndex = 231
        Me.Label1229.Text = "FV Deviation Alarm Lower Limit:"
        Me.Label1229.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1230 
        '
        Me.Label1230.AutoSize = True
        Me.Label1230.Location = New System.Drawing.Point(12, 512)
        Me.Label1230.Name = "Label1230"
        Me.Label1230.Size = New System.Drawing.Size(147, 13)
        Me.Label1230.TabIndex = 230
        Me.Label1230.Text = "FV Deviation Alarm OutDelay:"
        Me.Label1230.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1231 
        '
        Me.Label1231.AutoSize = True
        Me.Label1231.Location = New System.Drawing.Point(20, 486)
        Me.Label1231.Name = "Label1231"
        Me.Label1231.Size = New System.Drawing.Size(139, 13)
        Me.Label1231.TabIndex = 229
        Me.Label1231.Text = "FV Deviation Alarm InDelay:"
        Me.Label1231.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1232 
        '
        Me.Label1232.AutoSize = True
        Me.Label1232.Location = New System.Drawing.Point(65, 460)
        Me.Label1232.Name = "Label1232"
        Me.Label1232.Size = New System.Drawing.Size(94, 13)
        Me.Label1232.TabIndex = 228
        Me.Label1232.Text = "FV Alarm Enabled:"
        Me.Label1232.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1233 
        '
        Me.Label1233.AutoSize = True
        Me.Label1233.Location = New System.Drawing.Point(51, 434)
        Me.Label1233.Name = "Label1233"
        Me.Label1233.Size = New System.Drawing.Size(108, 13)
        Me.Label1233.TabIndex = 227
        Me.Label1233.Text = "FV Alarm Upper Limit:"
        Me.Label1233.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1234 
        '
        Me.Label1234.AutoSize = True
        Me.Label1234.Location = New System.Drawing.Point(54, 408)
        Me.Label1234.Name = "Label1234"
        Me.Label1234.Size = New System.Drawing.Size(105, 13)
        Me.Label1234.TabIndex = 226
        Me.Label1234.Text = "FV Alarm Lower Limit"
        Me.Label1234.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1235 
        '
        Me.Label1235.AutoSize = True
        Me.Label1235.Location = New System.Drawing.Point(60, 382)
        Me.Label1235.Name = "Label1235"
        Me.Label1235.Size = New System.Drawing.Size(99, 13)
        Me.Label1235.TabIndex = 225
        Me.Label1235.Text = "FV Alarm OutDelay:"
        Me.Label1235.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1236 
        '
        Me.Label1236.Location = New System.Drawing.Point(159, 616)
        Me.Label1236.Name = "Label1236"
        Me.Label1236.Size = New System.Drawing.Size(100, 152)
        Me.Label1236.TabIndex = 398
        '
        'tpAVC6_vavCfg2 
        '
        Me.tpAVC6_vavCfg2.AutoScroll = True
        Me.tpAVC6_vavCfg2.AutoScrollMargin = New System.Drawing.Size(0, 20)
        Me.tpAVC6_vavCfg2.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1237)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1238)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.tbAVC6_vavCfg2SashPositionAlarmEnable)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.tbAVC6_vavCfg2RelayInverted)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.tbAVC6_vavCfg2SashPositionAlarmUpperLimit)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.tbAVC6_vavCfg2SashPositionAlarmLowerLimit)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.tbAVC6_vavCfg2SashPositionAlarmOutDelay)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.tbAVC6_vavCfg2CfmDevAlarmEnable)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.tbAVC6_vavCfg2FvAlarmInDelay)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.tbAVC6_vavCfg2FvAlarmOutDelay)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.tbAVC6_vavCfg2FvAlarmLowerLimit)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.tbAVC6_vavCfg2FvAlarmUpperLimit)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.tbAVC6_vavCfg2FvAlarmEnable)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.tbAVC6_vavCfg2FvDevAlarmInDelay)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.tbAVC6_vavCfg2SashPositionAlarmInDelay)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.tbAVC6_vavCfg2FvDevAlarmOutDelay)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.tbAVC6_vavCfg2FvDevAlarmEnable)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.tbAVC6_vavCfg2FvDevAlarmLowerLimit)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.tbAVC6_vavCfg2FvDevAlarmUpperLimit)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.tbAVC6_vavCfg2CfmDevAlarmUpperLimit)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.tbAVC6_vavCfg2CfmMaxVol)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.tbAVC6_vavCfg2Setpoint)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.tbAVC6_vavCfg2CfmMinVol)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.tbAVC6_vavCfg2CfmAlarmInDelay)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.tbAVC6_vavCfg2CfmAlarmOutDelay)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.tbAVC6_vavCfg2CfmAlarmLowerLimit)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.tbAVC6_vavCfg2CfmAlarmUpperLimit)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.tbAVC6_vavCfg2CfmAlarmEnable)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.tbAVC6_vavCfg2CfmDevAlarmInDelay)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.tbAVC6_vavCfg2CfmDevAlarmOutDelay)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.tbAVC6_vavCfg2CfmDevAlarmLowerLimit)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1239)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1240)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1241)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1242)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1243)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1244)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1245)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1246)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1247)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1248)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1249)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1250)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1251)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1252)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1253)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1254)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1255)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1256)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1257)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1258)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1259)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1260)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1261)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1262)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1263)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1264)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1265)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1266)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1267)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1268)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1269)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1270)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1271)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1272)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1273)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1274)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1275)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1276)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1277)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1278)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1279)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1280)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1281)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1282)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1283)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1284)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1285)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1286)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1287)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1288)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1289)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1290)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1291)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1292)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1293)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1294)
        Me.tpAVC6_vavCfg2.Controls.Add(Me.Label1295)
        Me.tpAVC6_vavCfg2.Location = New System.Drawing.Point(4, 25)
        Me.tpAVC6_vavCfg2.Name = "tpAVC6_vavCfg2"
        Me.tpAVC6_vavCfg2.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_vavCfg2.Size = New System.Drawing.Size(501, 588)
        Me.tpAVC6_vavCfg2.TabIndex = 6
        Me.tpAVC6_vavCfg2.Text = "State 3"
        '
        'Label1237 
        '
        Me.Label1237.AutoSize = True
        Me.Label1237.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1237.Location = New System.Drawing.Point(268, 720)
        Me.Label1237.Name = "Label1237"
        Me.Label1237.Size = New System.Drawing.Size(106, 13)
        Me.Label1237.TabIndex = 401
        Me.Label1237.Text = "(1 if enabled, 0 if not)"
        '
        'Label1238 
        '
        Me.Label1238.AutoSize = True
        Me.Label1238.Location = New System.Drawing.Point(14, 720)
        Me.Label1238.Name = "Label1238"
        Me.Label1238.Size = New System.Drawing.Size(145, 13)
        Me.Label1238.TabIndex = 400
        Me.Label1238.Text = "Sash Position Alarm Enabled:"
        Me.Label1238.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg2SashPositionAlarmEnable 
        '
        Me.tbAVC6_vavCfg2SashPositionAlarmEnable.Location = New System.Drawing.Point(162, 717)
        Me.tbAVC6_vavCfg2SashPositionAlarmEnable.Name = "tbAVC6_vavCfg2SashPositionAlarmEnable"
        Me.tbAVC6_vavCfg2SashPositionAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2SashPositionAlarmEnable.TabIndex = 399
        Me.tbAVC6_vavCfg2SashPositionAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2RelayInverted 
        '
        Me.tbAVC6_vavCfg2RelayInverted.Location = New System.Drawing.Point(162, 743)
        Me.tbAVC6_vavCfg2RelayInverted.Name = "tbAVC6_vavCfg2RelayInverted"
        Me.tbAVC6_vavCfg2RelayInverted.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2RelayInverted.TabIndex = 331
        Me.tbAVC6_vavCfg2RelayInverted.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2SashPositionAlarmUpperLimit 
        '
        Me.tbAVC6_vavCfg2SashPositionAlarmUpperLimit.Location = New System.Drawing.Point(162, 691)
        Me.tbAVC6_vavCfg2SashPositionAlarmUpperLimit.Name = "tbAVC6_vavCfg2SashPositionAlarmUpperLimit"
        Me.tbAVC6_vavCfg2SashPositionAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2SashPositionAlarmUpperLimit.TabIndex = 330
        Me.tbAVC6_vavCfg2SashPositionAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2SashPositionAlarmLowerLimit 
        '
        Me.tbAVC6_vavCfg2SashPositionAlarmLowerLimit.Location = New System.Drawing.Point(162, 665)
        Me.tbAVC6_vavCfg2SashPositionAlarmLowerLimit.Name = "tbAVC6_vavCfg2SashPositionAlarmLowerLimit"
        Me.tbAVC6_vavCfg2SashPositionAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2SashPositionAlarmLowerLimit.TabIndex = 327
        Me.tbAVC6_vavCfg2SashPositionAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2SashPositionAlarmOutDelay 
        '
        Me.tbAVC6_vavCfg2SashPositionAlarmOutDelay.Location = New System.Drawing.Point(162, 639)
        Me.tbAVC6_vavCfg2SashPositionAlarmOutDelay.Name = "tbAVC6_vavCfg2SashPositionAlarmOutDelay"
        Me.tbAVC6_vavCfg2SashPositionAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2SashPositionAlarmOutDelay.TabIndex = 326
        Me.tbAVC6_vavCfg2SashPositionAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2CfmDevAlarmEnable 
        '
        Me.tbAVC6_vavCfg2CfmDevAlarmEnable.Location = New System.Drawing.Point(162, 327)
        Me.tbAVC6_vavCfg2CfmDevAlarmEnable.Name = "tbAVC6_vavCfg2CfmDevAlarmEnable"
        Me.tbAVC6_vavCfg2CfmDevAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2CfmDevAlarmEnable.TabIndex = 290
        Me.tbAVC6_vavCfg2CfmDevAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2FvAlarmInDelay 
        '
        Me.tbAVC6_vavCfg2FvAlarmInDelay.Location = New System.Drawing.Point(162, 353)
        Me.tbAVC6_vavCfg2FvAlarmInDelay.Name = "tbAVC6_vavCfg2FvAlarmInDelay"
        Me.tbAVC6_vavCfg2FvAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2FvAlarmInDelay.TabIndex = 291
        Me.tbAVC6_vavCfg2FvAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2FvAlarmOutDelay 
        '
        Me.tbAVC6_vavCfg2FvAlarmOutDelay.Location = New System.Drawing.Point(162, 379)
        Me.tbAVC6_vavCfg2FvAlarmOutDelay.Name = "tbAVC6_vavCfg2FvAlarmOutDelay"
        Me.tbAVC6_vavCfg2FvAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2FvAlarmOutDelay.TabIndex = 292
        Me.tbAVC6_vavCfg2FvAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2FvAlarmLowerLimit 
        '
        Me.tbAVC6_vavCfg2FvAlarmLowerLimit.Location = New System.Drawing.Point(162, 405)
        Me.tbAVC6_vavCfg2FvAlarmLowerLimit.Name = "tbAVC6_vavCfg2FvAlarmLowerLimit"
        Me.tbAVC6_vavCfg2FvAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2FvAlarmLowerLimit.TabIndex = 293
        Me.tbAVC6_vavCfg2FvAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2FvAlarmUpperLimit 
        '
        Me.tbAVC6_vavCfg2FvAlarmUpperLimit.Location = New System.Drawing.Point(162, 431)
        Me.tbAVC6_vavCfg2FvAlarmUpperLimit.Name = "tbAVC6_vavCfg2FvAlarmUpperLimit"
        Me.tbAVC6_vavCfg2FvAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2FvAlarmUpperLimit.TabIndex = 294
        Me.tbAVC6_vavCfg2FvAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2FvAlarmEnable 
        '
        Me.tbAVC6_vavCfg2FvAlarmEnable.Location = New System.Drawing.Point(162, 457)
        Me.tbAVC6_vavCfg2FvAlarmEnable.Name = "tbAVC6_vavCfg2FvAlarmEnable"
        Me.tbAVC6_vavCfg2FvAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2FvAlarmEnable.TabIndex = 295
        Me.tbAVC6_vavCfg2FvAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2FvDevAlarmInDelay 
        '
        Me.tbAVC6_vavCfg2FvDevAlarmInDelay.Location = New System.Drawing.Point(162, 483)
        Me.tbAVC6_vavCfg2FvDevAlarmInDelay.Name = "tbAVC6_vavCfg2FvDevAlarmInDelay"
        Me.tbAVC6_vavCfg2FvDevAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2FvDevAlarmInDelay.TabIndex = 296
        Me.tbAVC6_vavCfg2FvDevAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2SashPositionAlarmInDelay 
        '
        Me.tbAVC6_vavCfg2SashPositionAlarmInDelay.Location = New System.Drawing.Point(162, 613)
        Me.tbAVC6_vavCfg2SashPositionAlarmInDelay.Name = "tbAVC6_vavCfg2SashPositionAlarmInDelay"
        Me.tbAVC6_vavCfg2SashPositionAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2SashPositionAlarmInDelay.TabIndex = 301
        Me.tbAVC6_vavCfg2SashPositionAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2FvDevAlarmOutDelay 
        '
        Me.tbAVC6_vavCfg2FvDevAlarmOutDelay.Location = New System.Drawing.Point(162, 509)
        Me.tbAVC6_vavCfg2FvDevAlarmOutDelay.Name = "tbAVC6_vavCfg2FvDevAlarmOutDelay"
        Me.tbAVC6_vavCfg2FvDevAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2FvDevAlarmOutDelay.TabIndex = 297
        Me.tbAVC6_vavCfg2FvDevAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2FvDevAlarmEnable 
        '
        Me.tbAVC6_vavCfg2FvDevAlarmEnable.Location = New System.Drawing.Point(162, 587)
        Me.tbAVC6_vavCfg2FvDevAlarmEnable.Name = "tbAVC6_vavCfg2FvDevAlarmEnable"
        Me.tbAVC6_vavCfg2FvDevAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2FvDevAlarmEnable.TabIndex = 300
        Me.tbAVC6_vavCfg2FvDevAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2FvDevAlarmLowerLimit 
        '
        Me.tbAVC6_vavCfg2FvDevAlarmLowerLimit.Location = New System.Drawing.Point(162, 535)
        Me.tbAVC6_vavCfg2FvDevAlarmLowerLimit.Name = "tbAVC6_vavCfg2FvDevAlarmLowerLimit"
        Me.tbAVC6_vavCfg2FvDevAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2FvDevAlarmLowerLimit.TabIndex = 298
        Me.tbAVC6_vavCfg2FvDevAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2FvDevAlarmUpperLimit 
        '
        Me.tbAVC6_vavCfg2FvDevAlarmUpperLimit.Location = New System.Drawing.Point(162, 561)
        Me.tbAVC6_vavCfg2FvDevAlarmUpperLimit.Name = "tbAVC6_vavCfg2FvDevAlarmUpperLimit"
        Me.tbAVC6_vavCfg2FvDevAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2FvDevAlarmUpperLimit.TabIndex = 299
        Me.tbAVC6_vavCfg2FvDevAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2CfmDevAlarmUpperLimit 
        '
        Me.tbAVC6_vavCfg2CfmDevAlarmUpperLimit.Location = New System.Drawing.Point(162, 301)
        Me.tbAVC6_vavCfg2CfmDevAlarmUpperLimit.Name = "tbAVC6_vavCfg2CfmDevAlarmUpperLimit"
        Me.tbAVC6_vavCfg2CfmDevAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2CfmDevAlarmUpperLimit.TabIndex = 286
        Me.tbAVC6_vavCfg2CfmDevAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2CfmMaxVol 
        '
        Me.tbAVC6_vavCfg2CfmMaxVol.Location = New System.Drawing.Point(162, 67)
        Me.tbAVC6_vavCfg2CfmMaxVol.Name = "tbAVC6_vavCfg2CfmMaxVol"
        Me.tbAVC6_vavCfg2CfmMaxVol.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2CfmMaxVol.TabIndex = 265
        Me.tbAVC6_vavCfg2CfmMaxVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2Setpoint 
        '
        Me.tbAVC6_vavCfg2Setpoint.Location = New System.Drawing.Point(162, 15)
        Me.tbAVC6_vavCfg2Setpoint.Name = "tbAVC6_vavCfg2Setpoint"
        Me.tbAVC6_vavCfg2Setpoint.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2Setpoint.TabIndex = 263
        Me.tbAVC6_vavCfg2Setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2CfmMinVol 
        '
        Me.tbAVC6_vavCfg2CfmMinVol.Location = New System.Drawing.Point(162, 41)
        Me.tbAVC6_vavCfg2CfmMinVol.Name = "tbAVC6_vavCfg2CfmMinVol"
        Me.tbAVC6_vavCfg2CfmMinVol.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2CfmMinVol.TabIndex = 264
        Me.tbAVC6_vavCfg2CfmMinVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2CfmAlarmInDelay 
        '
        Me.tbAVC6_vavCfg2CfmAlarmInDelay.Location = New System.Drawing.Point(162, 93)
        Me.tbAVC6_vavCfg2CfmAlarmInDelay.Name = "tbAVC6_vavCfg2CfmAlarmInDelay"
        Me.tbAVC6_vavCfg2CfmAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2CfmAlarmInDelay.TabIndex = 266
        Me.tbAVC6_vavCfg2CfmAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2CfmAlarmOutDelay 
        '
        Me.tbAVC6_vavCfg2CfmAlarmOutDelay.Location = New System.Drawing.Point(162, 119)
        Me.tbAVC6_vavCfg2CfmAlarmOutDelay.Name = "tbAVC6_vavCfg2CfmAlarmOutDelay"
        Me.tbAVC6_vavCfg2CfmAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2CfmAlarmOutDelay.TabIndex = 267
        Me.tbAVC6_vavCfg2CfmAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2CfmAlarmLowerLimit 
        '
        Me.tbAVC6_vavCfg2CfmAlarmLowerLimit.Location = New System.Drawing.Point(162, 145)
        Me.tbAVC6_vavCfg2CfmAlarmLowerLimit.Name = "tbAVC6_vavCfg2CfmAlarmLowerLimit"
        Me.tbAVC6_vavCfg2CfmAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2CfmAlarmLowerLimit.TabIndex = 268
        Me.tbAVC6_vavCfg2CfmAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2CfmAlarmUpperLimit 
        '
        Me.tbAVC6_vavCfg2CfmAlarmUpperLimit.Location = New System.Drawing.Point(162, 171)
        Me.tbAVC6_vavCfg2CfmAlarmUpperLimit.Name = "tbAVC6_vavCfg2CfmAlarmUpperLimit"
        Me.tbAVC6_vavCfg2CfmAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2CfmAlarmUpperLimit.TabIndex = 269
        Me.tbAVC6_vavCfg2CfmAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2CfmAlarmEnable 
        '
        Me.tbAVC6_vavCfg2CfmAlarmEnable.Location = New System.Drawing.Point(162, 197)
        Me.tbAVC6_vavCfg2CfmAlarmEnable.Name = "tbAVC6_vavCfg2CfmAlarmEnable"
        Me.tbAVC6_vavCfg2CfmAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2CfmAlarmEnable.TabIndex = 270
        Me.tbAVC6_vavCfg2CfmAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2CfmDevAlarmInDelay 
        '
        Me.tbAVC6_vavCfg2CfmDevAlarmInDelay.Location = New System.Drawing.Point(162, 223)
        Me.tbAVC6_vavCfg2CfmDevAlarmInDelay.Name = "tbAVC6_vavCfg2CfmDevAlarmInDelay"
        Me.tbAVC6_vavCfg2CfmDevAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2CfmDevAlarmInDelay.TabIndex = 271
        Me.tbAVC6_vavCfg2CfmDevAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2CfmDevAlarmOutDelay 
        '
        Me.tbAVC6_vavCfg2CfmDevAlarmOutDelay.Location = New System.Drawing.Point(162, 249)
        Me.tbAVC6_vavCfg2CfmDevAlarmOutDelay.Name = "tbAVC6_vavCfg2CfmDevAlarmOutDelay"
        Me.tbAVC6_vavCfg2CfmDevAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2CfmDevAlarmOutDelay.TabIndex = 272
        Me.tbAVC6_vavCfg2CfmDevAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2CfmDevAlarmLowerLimit 
        '
        Me.tbAVC6_vavCfg2CfmDevAlarmLowerLimit.Location = New System.Drawing.Point(162, 275)
        Me.tbAVC6_vavCfg2CfmDevAlarmLowerLimit.Name = "tbAVC6_vavCfg2CfmDevAlarmLowerLimit"
        Me.tbAVC6_vavCfg2CfmDevAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2CfmDevAlarmLowerLimit.TabIndex = 273
        Me.tbAVC6_vavCfg2CfmDevAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1239 
        '
        Me.Label1239.AutoSize = True
        Me.Label1239.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1239.Location = New System.Drawing.Point(268, 746)
        Me.Label1239.Name = "Label1239"
        Me.Label1239.Size = New System.Drawing.Size(107, 13)
        Me.Label1239.TabIndex = 337
        Me.Label1239.Text = "(Inverts Alarm States)"
        '
        'Label1240 
        '
        Me.Label1240.AutoSize = True
        Me.Label1240.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1240.Location = New System.Drawing.Point(268, 694)
        Me.Label1240.Name = "Label1240"
        Me.Label1240.Size = New System.Drawing.Size(193, 13)
        Me.Label1240.TabIndex = 336
        Me.Label1240.Text = "(Alarm Triggers if Sash Deviates above)"
        '
        'Label1241 
        '
        Me.Label1241.AutoSize = True
        Me.Label1241.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1241.Location = New System.Drawing.Point(268, 668)
        Me.Label1241.Name = "Label1241"
        Me.Label1241.Size = New System.Drawing.Size(191, 13)
        Me.Label1241.TabIndex = 335
        Me.Label1241.Text = "(Alarm Triggers if Sash Deviates below)"
        '
        'Label1242 
        '
        Me.Label1242.AutoSize = True
        Me.Label1242.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1242.Location = New System.Drawing.Point(268, 642)
        Me.Label1242.Name = "Label1242"
        Me.Label1242.Size = New System.Drawing.Size(160, 13)
        Me.Label1242.TabIndex = 334
        Me.Label1242.Text = "(Delay before exiting alarm state)"
        '
        'Label1243 
        '
        Me.Label1243.AutoSize = True
        Me.Label1243.Location = New System.Drawing.Point(80, 746)
        Me.Label1243.Name = "Label1243"
        Me.Label1243.Size = New System.Drawing.Size(79, 13)
        Me.Label1243.TabIndex = 333
        Me.Label1243.Text = "Relay Inverted:"
        Me.Label1243.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1244 
        '
        Me.Label1244.AutoSize = True
        Me.Label1244.Location = New System.Drawing.Point(0, 694)
        Me.Label1244.Name = "Label1244"
        Me.Label1244.Size = New System.Drawing.Size(159, 13)
        Me.Label1244.TabIndex = 332
        Me.Label1244.Text = "Sash Position Alarm Upper Limit:"
        Me.Label1244.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1245 
        '
        Me.Label1245.AutoSize = True
        Me.Label1245.Location = New System.Drawing.Point(0, 668)
        Me.Label1245.Name = "Label1245"
        Me.Label1245.Size = New System.Drawing.Size(159, 13)
        Me.Label1245.TabIndex = 329
        Me.Label1245.Text = "Sash Position Alarm Lower Limit:"
        Me.Label1245.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1246 
        '
        Me.Label1246.AutoSize = True
        Me.Label1246.Location = New System.Drawing.Point(9, 642)
        Me.Label1246.Name = "Label1246"
        Me.Label1246.Size = New System.Drawing.Size(150, 13)
        Me.Label1246.TabIndex = 328
        Me.Label1246.Text = "Sash Position Alarm OutDelay:"
        Me.Label1246.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1247 
        '
        Me.Label1247.AutoSize = True
        Me.Label1247.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1247.Location = New System.Drawing.Point(268, 564)
        Me.Label1247.Name = "Label1247"
        Me.Label1247.Size = New System.Drawing.Size(182, 13)
        Me.Label1247.TabIndex = 323
        Me.Label1247.Text = "(Alarm Triggers if FV Deviates above)"
        '
        'Label1248 
        '
        Me.Label1248.AutoSize = True
        Me.Label1248.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1248.Location = New System.Drawing.Point(268, 616)
        Me.Label1248.Name = "Label1248"
        Me.Label1248.Size = New System.Drawing.Size(168, 13)
        Me.Label1248.TabIndex = 322
        Me.Label1248.Text = "(Delay before entering alarm state)"
        '
        'Label1249 
        '
        Me.Label1249.AutoSize = True
        Me.Label1249.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1249.Location = New System.Drawing.Point(268, 590)
        Me.Label1249.Name = "Label1249"
        Me.Label1249.Size = New System.Drawing.Size(106, 13)
        Me.Label1249.TabIndex = 321
        Me.Label1249.Text = "(1 if enabled, 0 if not)"
        '
        'Label1250 
        '
        Me.Label1250.AutoSize = True
        Me.Label1250.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1250.Location = New System.Drawing.Point(268, 538)
        Me.Label1250.Name = "Label1250"
        Me.Label1250.Size = New System.Drawing.Size(180, 13)
        Me.Label1250.TabIndex = 320
        Me.Label1250.Text = "(Alarm Triggers if FV Deviates below)"
        '
        'Label1251 
        '
        Me.Label1251.AutoSize = True
        Me.Label1251.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1251.Location = New System.Drawing.Point(268, 434)
        Me.Label1251.Name = "Label1251"
        Me.Label1251.Size = New System.Drawing.Size(182, 13)
        Me.Label1251.TabIndex = 319
        Me.Label1251.Text = "(Alarm Triggers if FV Deviates above)"
        '
        'Label1252 
        '
        Me.Label1252.AutoSize = True
        Me.Label1252.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1252.Location = New System.Drawing.Point(268, 512)
        Me.Label1252.Name = "Label1252"
        Me.Label1252.Size = New System.Drawing.Size(160, 13)
        Me.Label1252.TabIndex = 318
        Me.Label1252.Text = "(Delay before exiting alarm state)"
        '
        'Label1253 
        '
        Me.Label1253.AutoSize = True
        Me.Label1253.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1253.Location = New System.Drawing.Point(268, 486)
        Me.Label1253.Name = "Label1253"
        Me.Label1253.Size = New System.Drawing.Size(168, 13)
        Me.Label1253.TabIndex = 317
        Me.Label1253.Text = "(Delay before entering alarm state)"
        '
        'Label1254 
        '
        Me.Label1254.AutoSize = True
        Me.Label1254.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1254.Location = New System.Drawing.Point(268, 460)
        Me.Label1254.Name = "Label1254"
        Me.Label1254.Size = New System.Drawing.Size(106, 13)
        Me.Label1254.TabIndex = 316
        Me.Label1254.Text = "(1 if enabled, 0 if not)"
        '
        'Label1255 
        '
        Me.Label1255.AutoSize = True
        Me.Label1255.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1255.Location = New System.Drawing.Point(268, 408)
        Me.Label1255.Name = "Label1255"
        Me.Label1255.Size = New System.Drawing.Size(180, 13)
        Me.Label1255.TabIndex = 315
        Me.Label1255.Text = "(Alarm Triggers if FV Deviates below)"
        '
        'Label1256 
        '
        Me.Label1256.AutoSize = True
        Me.Label1256.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1256.Location = New System.Drawing.Point(268, 385)
        Me.Label1256.Name = "Label1256"
        Me.Label1256.Size = New System.Drawing.Size(160, 13)
        Me.Label1256.TabIndex = 314
        Me.Label1256.Text = "(Delay before exiting alarm state)"
        '
        'Label1257 
        '
        Me.Label1257.AutoSize = True
        Me.Label1257.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1257.Location = New System.Drawing.Point(268, 359)
        Me.Label1257.Name = "Label1257"
        Me.Label1257.Size = New System.Drawing.Size(168, 13)
        Me.Label1257.TabIndex = 313
        Me.Label1257.Text = "(Delay before entering alarm state)"
        '
        'Label1258 
        '
        Me.Label1258.AutoSize = True
        Me.Label1258.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1258.Location = New System.Drawing.Point(268, 333)
        Me.Label1258.Name = "Label1258"
        Me.Label1258.Size = New System.Drawing.Size(106, 13)
        Me.Label1258.TabIndex = 312
        Me.Label1258.Text = "(1 if enabled, 0 if not)"
        '
        'Label1259 
        '
        Me.Label1259.AutoSize = True
        Me.Label1259.Location = New System.Drawing.Point(30, 330)
        Me.Label1259.Name = "Label1259"
        Me.Label1259.Size = New System.Drawing.Size(129, 13)
        Me.Label1259.TabIndex = 288
        Me.Label1259.Text = "CFM Dev. Alarm Enabled:"
        Me.Label1259.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1260 
        '
        Me.Label1260.AutoSize = True
        Me.Label1260.Location = New System.Drawing.Point(68, 356)
        Me.Label1260.Name = "Label1260"
        Me.Label1260.Size = New System.Drawing.Size(91, 13)
        Me.Label1260.TabIndex = 289
        Me.Label1260.Text = "FV Alarm InDelay:"
        Me.Label1260.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1261 
        '
        Me.Label1261.AutoSize = True
        Me.Label1261.Location = New System.Drawing.Point(17, 616)
        Me.Label1261.Name = "Label1261"
        Me.Label1261.Size = New System.Drawing.Size(142, 13)
        Me.Label1261.TabIndex = 311
        Me.Label1261.Text = "Sash Position Alarm InDelay:"
        Me.Label1261.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1262 
        '
        Me.Label1262.AutoSize = True
        Me.Label1262.Location = New System.Drawing.Point(17, 590)
        Me.Label1262.Name = "Label1262"
        Me.Label1262.Size = New System.Drawing.Size(142, 13)
        Me.Label1262.TabIndex = 310
        Me.Label1262.Text = "FV Deviation Alarm Enabled:"
        Me.Label1262.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1263 
        '
        Me.Label1263.AutoSize = True
        Me.Label1263.Location = New System.Drawing.Point(3, 564)
        Me.Label1263.Name = "Label1263"
        Me.Label1263.Size = New System.Drawing.Size(156, 13)
        Me.Label1263.TabIndex = 309
        Me.Label1263.Text = "FV Deviation Alarm Upper Limit:"
        Me.Label1263.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1264 
        '
        Me.Label1264.AutoSize = True
        Me.Label1264.Location = New System.Drawing.Point(3, 538)
        Me.Label1264.Name = "Label1264"
        Me.Label1264.Size = New System.Drawing.Size(156, 13)
        Me.Label1264.TabIndex = 308
        Me.Label1264.Text = "FV Deviation Alarm Lower Limit:"
        Me.Label1264.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1265 
        '
        Me.Label1265.AutoSize = True
        Me.Label1265.Location = New System.Drawing.Point(12, 512)
        Me.Label1265.Name = "Label1265"
        Me.Label1265.Size = New System.Drawing.Size(147, 13)
        Me.Label1265.TabIndex = 307
        Me.Label1265.Text = "FV Deviation Alarm OutDelay:"
        Me.Label1265.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1266 
        '
        Me.Label1266.AutoSize = True
        Me.Label1266.Location = New System.Drawing.Point(20, 486)
        Me.Label1266.Name = "Label1266"
        Me.Label1266.Size = New System.Drawing.Size(139, 13)
        Me.Label1266.TabIndex = 306
        Me.Label1266.Text = "FV Deviation Alarm InDelay:"
        Me.Label1266.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1267 
        '
        Me.Label1267.AutoSize = True
        Me.Label1267.Location = New System.Drawing.Point(65, 460)
        Me.Label1267.Name = "Label1267"
        Me.Label1267.Size = New System.Drawing.Size(94, 13)
        Me.Label1267.TabIndex = 305
        Me.Label1267.Text = "FV Alarm Enabled:"
        Me.Label1267.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1268 
        '
        Me.Label1268.AutoSize = True
        Me.Label1268.Location = New System.Drawing.Point(51, 434)
        Me.Label1268.Name = "Label1268"
        Me.Label1268.Size = New System.Drawing.Size(108, 13)
        Me.Label1268.TabIndex = 304
        Me.Label1268.Text = "FV Alarm Upper Limit:"
        Me.Label1268.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1269 
        '
        Me.Label1269.AutoSize = True
        Me.Label1269.Location = New System.Drawing.Point(54, 408)
        Me.Label1269.Name = "Label1269"
        Me.Label1269.Size = New System.Drawing.Size(105, 13)
        Me.Label1269.TabIndex = 303
        Me.Label1269.Text = "FV Alarm Lower Limit"
        Me.Label1269.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1270 
        '
        Me.Label1270.AutoSize = True
        Me.Label1270.Location = New System.Drawing.Point(60, 382)
        Me.Label1270.Name = "Label1270"
        Me.Label1270.Size = New System.Drawing.Size(99, 13)
        Me.Label1270.TabIndex = 302
        Me.Label1270.Text = "FV Alarm OutDelay:"
        Me.Label1270.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1271 
        '
        Me.Label1271.AutoSize = True
        Me.Label1271.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1271.Location = New System.Drawing.Point(268, 307)
        Me.Label1271.Name = "Label1271"
        Me.Label1271.Size = New System.Drawing.Size(191, 13)
        Me.Label1271.TabIndex = 287
        Me.Label1271.Text = "(Alarm Triggers if CFM Deviates above)"
        '
        'Label1272 
        '
        Me.Label1272.AutoSize = True
        Me.Label1272.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1272.Location = New System.Drawing.Point(268, 73)
        Me.Label1272.Name = "Label1272"
        Me.Label1272.Size = New System.Drawing.Size(120, 13)
        Me.Label1272.TabIndex = 276
        Me.Label1272.Text = "(Maximum CFM Volume)"
        '
        'Label1273 
        '
        Me.Label1273.AutoSize = True
        Me.Label1273.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1273.Location = New System.Drawing.Point(268, 47)
        Me.Label1273.Name = "Label1273"
        Me.Label1273.Size = New System.Drawing.Size(117, 13)
        Me.Label1273.TabIndex = 275
        Me.Label1273.Text = "(Minimum CFM Volume)"
        '
        'Label1274 
        '
        Me.Label1274.AutoSize = True
        Me.Label1274.Location = New System.Drawing.Point(16, 304)
        Me.Label1274.Name = "Label1274"
        Me.Label1274.Size = New System.Drawing.Size(143, 13)
        Me.Label1274.TabIndex = 285
        Me.Label1274.Text = "CFM Dev. Alarm Upper Limit:"
        Me.Label1274.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1275 
        '
        Me.Label1275.AutoSize = True
        Me.Label1275.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1275.Location = New System.Drawing.Point(268, 18)
        Me.Label1275.Name = "Label1275"
        Me.Label1275.Size = New System.Drawing.Size(89, 13)
        Me.Label1275.TabIndex = 274
        Me.Label1275.Text = "(State 3 Setpoint)"
        '
        'Label1276 
        '
        Me.Label1276.AutoSize = True
        Me.Label1276.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1276.Location = New System.Drawing.Point(268, 125)
        Me.Label1276.Name = "Label1276"
        Me.Label1276.Size = New System.Drawing.Size(160, 13)
        Me.Label1276.TabIndex = 284
        Me.Label1276.Text = "(Delay before exiting alarm state)"
        '
        'Label1277 
        '
        Me.Label1277.AutoSize = True
        Me.Label1277.Location = New System.Drawing.Point(110, 18)
        Me.Label1277.Name = "Label1277"
        Me.Label1277.Size = New System.Drawing.Size(49, 13)
        Me.Label1277.TabIndex = 252
        Me.Label1277.Text = "Setpoint:"
        '
        'Label1278 
        '
        Me.Label1278.AutoSize = True
        Me.Label1278.Location = New System.Drawing.Point(45, 44)
        Me.Label1278.Name = "Label1278"
        Me.Label1278.Size = New System.Drawing.Size(114, 13)
        Me.Label1278.TabIndex = 253
        Me.Label1278.Text = "CFM Minimum Volume:"
        Me.Label1278.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1279 
        '
        Me.Label1279.AutoSize = True
        Me.Label1279.Location = New System.Drawing.Point(42, 70)
        Me.Label1279.Name = "Label1279"
        Me.Label1279.Size = New System.Drawing.Size(117, 13)
        Me.Label1279.TabIndex = 254
        Me.Label1279.Text = "CFM Maximum Volume:"
        Me.Label1279.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1280 
        '
        Me.Label1280.AutoSize = True
        Me.Label1280.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1280.Location = New System.Drawing.Point(268, 255)
        Me.Label1280.Name = "Label1280"
        Me.Label1280.Size = New System.Drawing.Size(160, 13)
        Me.Label1280.TabIndex = 282
        Me.Label1280.Text = "(Delay before exiting alarm state)"
        '
        'Label1281 
        '
        Me.Label1281.AutoSize = True
        Me.Label1281.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1281.Location = New System.Drawing.Point(268, 229)
        Me.Label1281.Name = "Label1281"
        Me.Label1281.Size = New System.Drawing.Size(168, 13)
        Me.Label1281.TabIndex = 281
        Me.Label1281.Text = "(Delay before entering alarm state)"
        '
        'Label1282 
        '
        Me.Label1282.AutoSize = True
        Me.Label1282.Location = New System.Drawing.Point(59, 96)
        Me.Label1282.Name = "Label1282"
        Me.Label1282.Size = New System.Drawing.Size(100, 13)
        Me.Label1282.TabIndex = 255
        Me.Label1282.Text = "CFM Alarm InDelay:"
        Me.Label1282.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1283 
        '
        Me.Label1283.AutoSize = True
        Me.Label1283.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1283.Location = New System.Drawing.Point(268, 203)
        Me.Label1283.Name = "Label1283"
    End Sub
End Class
