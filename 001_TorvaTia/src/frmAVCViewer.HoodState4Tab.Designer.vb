Partial Class frmAVCViewer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        Me.Label1283.Size = New System.Drawing.Size(106, 13)
        Me.Label1283.TabIndex = 280
        Me.Label1283.Text = "(1 if enabled, 0 if not)"
        '
        'Label1284
        '
        Me.Label1284.AutoSize = True
        Me.Label1284.Location = New System.Drawing.Point(51, 122)
        Me.Label1284.Name = "Label1284"
        Me.Label1284.Size = New System.Drawing.Size(108, 13)
        Me.Label1284.TabIndex = 256
        Me.Label1284.Text = "CFM Alarm OutDelay:"
        Me.Label1284.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1285
        '
        Me.Label1285.AutoSize = True
        Me.Label1285.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1285.Location = New System.Drawing.Point(268, 177)
        Me.Label1285.Name = "Label1285"
        Me.Label1285.Size = New System.Drawing.Size(189, 13)
        Me.Label1285.TabIndex = 279
        Me.Label1285.Text = "(Alarm Triggers if CFM rises above this)"
        '
        'Label1286
        '
        Me.Label1286.AutoSize = True
        Me.Label1286.Location = New System.Drawing.Point(42, 148)
        Me.Label1286.Name = "Label1286"
        Me.Label1286.Size = New System.Drawing.Size(117, 13)
        Me.Label1286.TabIndex = 257
        Me.Label1286.Text = "CFM Alarm Lower Limit:"
        Me.Label1286.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1287
        '
        Me.Label1287.AutoSize = True
        Me.Label1287.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1287.Location = New System.Drawing.Point(268, 151)
        Me.Label1287.Name = "Label1287"
        Me.Label1287.Size = New System.Drawing.Size(184, 13)
        Me.Label1287.TabIndex = 278
        Me.Label1287.Text = "(Alarm Triggers if CFM falls below this)"
        '
        'Label1288
        '
        Me.Label1288.AutoSize = True
        Me.Label1288.Location = New System.Drawing.Point(42, 174)
        Me.Label1288.Name = "Label1288"
        Me.Label1288.Size = New System.Drawing.Size(117, 13)
        Me.Label1288.TabIndex = 258
        Me.Label1288.Text = "CFM Alarm Upper Limit:"
        Me.Label1288.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1289
        '
        Me.Label1289.AutoSize = True
        Me.Label1289.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1289.Location = New System.Drawing.Point(268, 99)
        Me.Label1289.Name = "Label1289"
        Me.Label1289.Size = New System.Drawing.Size(168, 13)
        Me.Label1289.TabIndex = 277
        Me.Label1289.Text = "(Delay before entering alarm state)"
        '
        'Label1290
        '
        Me.Label1290.AutoSize = True
        Me.Label1290.Location = New System.Drawing.Point(56, 200)
        Me.Label1290.Name = "Label1290"
        Me.Label1290.Size = New System.Drawing.Size(103, 13)
        Me.Label1290.TabIndex = 259
        Me.Label1290.Text = "CFM Alarm Enabled:"
        Me.Label1290.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1291
        '
        Me.Label1291.AutoSize = True
        Me.Label1291.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1291.Location = New System.Drawing.Point(268, 281)
        Me.Label1291.Name = "Label1291"
        Me.Label1291.Size = New System.Drawing.Size(189, 13)
        Me.Label1291.TabIndex = 283
        Me.Label1291.Text = "(Alarm Triggers if CFM Deviates below)"
        '
        'Label1292
        '
        Me.Label1292.AutoSize = True
        Me.Label1292.Location = New System.Drawing.Point(33, 226)
        Me.Label1292.Name = "Label1292"
        Me.Label1292.Size = New System.Drawing.Size(126, 13)
        Me.Label1292.TabIndex = 260
        Me.Label1292.Text = "CFM Dev. Alarm InDelay:"
        Me.Label1292.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1293
        '
        Me.Label1293.AutoSize = True
        Me.Label1293.Location = New System.Drawing.Point(25, 252)
        Me.Label1293.Name = "Label1293"
        Me.Label1293.Size = New System.Drawing.Size(134, 13)
        Me.Label1293.TabIndex = 261
        Me.Label1293.Text = "CFM Dev. Alarm OutDelay:"
        Me.Label1293.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1294
        '
        Me.Label1294.AutoSize = True
        Me.Label1294.Location = New System.Drawing.Point(16, 278)
        Me.Label1294.Name = "Label1294"
        Me.Label1294.Size = New System.Drawing.Size(143, 13)
        Me.Label1294.TabIndex = 262
        Me.Label1294.Text = "CFM Dev. Alarm Lower Limit:"
        Me.Label1294.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1295
        '
        Me.Label1295.Location = New System.Drawing.Point(162, 616)
        Me.Label1295.Name = "Label1295"
        Me.Label1295.Size = New System.Drawing.Size(100, 152)
        Me.Label1295.TabIndex = 398
        '
        'tpAVC6_vavCfg3
        '
        Me.tpAVC6_vavCfg3.AutoScroll = True
        Me.tpAVC6_vavCfg3.AutoScrollMargin = New System.Drawing.Size(0, 20)
        Me.tpAVC6_vavCfg3.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1296)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1297)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.tbAVC6_vavCfg3SashPositionAlarmEnable)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.tbAVC6_vavCfg3RelayInverted)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.tbAVC6_vavCfg3SashPositionAlarmUpperLimit)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.tbAVC6_vavCfg3SashPositionAlarmLowerLimit)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.tbAVC6_vavCfg3SashPositionAlarmOutDelay)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.tbAVC6_vavCfg3SashPositionAlarmInDelay)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.tbAVC6_vavCfg3CfmDevAlarmEnable)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.tbAVC6_vavCfg3FvAlarmInDelay)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.tbAVC6_vavCfg3FvAlarmOutDelay)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.tbAVC6_vavCfg3FvAlarmLowerLimit)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.tbAVC6_vavCfg3FvAlarmUpperLimit)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.tbAVC6_vavCfg3FvAlarmEnable)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.tbAVC6_vavCfg3FvDevAlarmInDelay)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.tbAVC6_vavCfg3FvDevAlarmOutDelay)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.tbAVC6_vavCfg3FvDevAlarmEnable)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.tbAVC6_vavCfg3FvDevAlarmLowerLimit)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.tbAVC6_vavCfg3FvDevAlarmUpperLimit)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.tbAVC6_vavCfg3CfmDevAlarmUpperLimit)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.tbAVC6_vavCfg3CfmMaxVol)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.tbAVC6_vavCfg3Setpoint)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.tbAVC6_vavCfg3CfmMinVol)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.tbAVC6_vavCfg3CfmAlarmInDelay)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.tbAVC6_vavCfg3CfmAlarmOutDelay)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.tbAVC6_vavCfg3CfmAlarmLowerLimit)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.tbAVC6_vavCfg3CfmAlarmUpperLimit)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.tbAVC6_vavCfg3CfmAlarmEnable)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.tbAVC6_vavCfg3CfmDevAlarmInDelay)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.tbAVC6_vavCfg3CfmDevAlarmOutDelay)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.tbAVC6_vavCfg3CfmDevAlarmLowerLimit)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1298)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1299)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1300)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1301)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1302)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1303)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1304)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1305)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1306)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1307)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1308)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1309)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1310)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1311)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1312)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1313)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1314)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1315)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1316)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1317)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1318)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1319)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1320)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1321)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1322)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1323)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1324)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1325)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1326)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1327)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1328)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1329)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1330)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1331)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1332)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1333)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1334)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1335)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1336)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1337)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1338)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1339)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1340)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1341)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1342)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1343)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1344)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1345)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1346)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1347)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1348)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1349)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1350)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1351)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1352)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1353)
        Me.tpAVC6_vavCfg3.Controls.Add(Me.Label1354)
        Me.tpAVC6_vavCfg3.Location = New System.Drawing.Point(4, 25)
        Me.tpAVC6_vavCfg3.Name = "tpAVC6_vavCfg3"
        Me.tpAVC6_vavCfg3.Size = New System.Drawing.Size(501, 588)
        Me.tpAVC6_vavCfg3.TabIndex = 7
        Me.tpAVC6_vavCfg3.Text = "State 4"
        '
        'Label1296
        '
        Me.Label1296.AutoSize = True
        Me.Label1296.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1296.Location = New System.Drawing.Point(268, 720)
        Me.Label1296.Name = "Label1296"
        Me.Label1296.Size = New System.Drawing.Size(106, 13)
        Me.Label1296.TabIndex = 412
        Me.Label1296.Text = "(1 if enabled, 0 if not)"
        '
        'Label1297
        '
        Me.Label1297.AutoSize = True
        Me.Label1297.Location = New System.Drawing.Point(14, 720)
        Me.Label1297.Name = "Label1297"
        Me.Label1297.Size = New System.Drawing.Size(145, 13)
        Me.Label1297.TabIndex = 411
        Me.Label1297.Text = "Sash Position Alarm Enabled:"
        Me.Label1297.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg3SashPositionAlarmEnable
        '
        Me.tbAVC6_vavCfg3SashPositionAlarmEnable.Location = New System.Drawing.Point(162, 717)
        Me.tbAVC6_vavCfg3SashPositionAlarmEnable.Name = "tbAVC6_vavCfg3SashPositionAlarmEnable"
        Me.tbAVC6_vavCfg3SashPositionAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3SashPositionAlarmEnable.TabIndex = 410
        Me.tbAVC6_vavCfg3SashPositionAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3RelayInverted
        '
        Me.tbAVC6_vavCfg3RelayInverted.Location = New System.Drawing.Point(162, 743)
        Me.tbAVC6_vavCfg3RelayInverted.Name = "tbAVC6_vavCfg3RelayInverted"
        Me.tbAVC6_vavCfg3RelayInverted.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3RelayInverted.TabIndex = 403
        Me.tbAVC6_vavCfg3RelayInverted.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3SashPositionAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg3SashPositionAlarmUpperLimit.Location = New System.Drawing.Point(162, 691)
        Me.tbAVC6_vavCfg3SashPositionAlarmUpperLimit.Name = "tbAVC6_vavCfg3SashPositionAlarmUpperLimit"
        Me.tbAVC6_vavCfg3SashPositionAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3SashPositionAlarmUpperLimit.TabIndex = 402
        Me.tbAVC6_vavCfg3SashPositionAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3SashPositionAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg3SashPositionAlarmLowerLimit.Location = New System.Drawing.Point(162, 665)
        Me.tbAVC6_vavCfg3SashPositionAlarmLowerLimit.Name = "tbAVC6_vavCfg3SashPositionAlarmLowerLimit"
        Me.tbAVC6_vavCfg3SashPositionAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3SashPositionAlarmLowerLimit.TabIndex = 399
        Me.tbAVC6_vavCfg3SashPositionAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3SashPositionAlarmOutDelay
        '
        Me.tbAVC6_vavCfg3SashPositionAlarmOutDelay.Location = New System.Drawing.Point(162, 639)
        Me.tbAVC6_vavCfg3SashPositionAlarmOutDelay.Name = "tbAVC6_vavCfg3SashPositionAlarmOutDelay"
        Me.tbAVC6_vavCfg3SashPositionAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3SashPositionAlarmOutDelay.TabIndex = 398
        Me.tbAVC6_vavCfg3SashPositionAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3SashPositionAlarmInDelay
        '
        Me.tbAVC6_vavCfg3SashPositionAlarmInDelay.Location = New System.Drawing.Point(162, 613)
        Me.tbAVC6_vavCfg3SashPositionAlarmInDelay.Name = "tbAVC6_vavCfg3SashPositionAlarmInDelay"
        Me.tbAVC6_vavCfg3SashPositionAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3SashPositionAlarmInDelay.TabIndex = 394
        Me.tbAVC6_vavCfg3SashPositionAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3CfmDevAlarmEnable
        '
        Me.tbAVC6_vavCfg3CfmDevAlarmEnable.Location = New System.Drawing.Point(162, 327)
        Me.tbAVC6_vavCfg3CfmDevAlarmEnable.Name = "tbAVC6_vavCfg3CfmDevAlarmEnable"
        Me.tbAVC6_vavCfg3CfmDevAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmDevAlarmEnable.TabIndex = 362
        Me.tbAVC6_vavCfg3CfmDevAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3FvAlarmInDelay
        '
        Me.tbAVC6_vavCfg3FvAlarmInDelay.Location = New System.Drawing.Point(162, 353)
        Me.tbAVC6_vavCfg3FvAlarmInDelay.Name = "tbAVC6_vavCfg3FvAlarmInDelay"
        Me.tbAVC6_vavCfg3FvAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3FvAlarmInDelay.TabIndex = 363
        Me.tbAVC6_vavCfg3FvAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3FvAlarmOutDelay
        '
        Me.tbAVC6_vavCfg3FvAlarmOutDelay.Location = New System.Drawing.Point(162, 379)
        Me.tbAVC6_vavCfg3FvAlarmOutDelay.Name = "tbAVC6_vavCfg3FvAlarmOutDelay"
        Me.tbAVC6_vavCfg3FvAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3FvAlarmOutDelay.TabIndex = 364
        Me.tbAVC6_vavCfg3FvAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3FvAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg3FvAlarmLowerLimit.Location = New System.Drawing.Point(162, 405)
        Me.tbAVC6_vavCfg3FvAlarmLowerLimit.Name = "tbAVC6_vavCfg3FvAlarmLowerLimit"
        Me.tbAVC6_vavCfg3FvAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3FvAlarmLowerLimit.TabIndex = 365
        Me.tbAVC6_vavCfg3FvAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3FvAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg3FvAlarmUpperLimit.Location = New System.Drawing.Point(162, 431)
        Me.tbAVC6_vavCfg3FvAlarmUpperLimit.Name = "tbAVC6_vavCfg3FvAlarmUpperLimit"
        Me.tbAVC6_vavCfg3FvAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3FvAlarmUpperLimit.TabIndex = 366
        Me.tbAVC6_vavCfg3FvAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3FvAlarmEnable
        '
        Me.tbAVC6_vavCfg3FvAlarmEnable.Location = New System.Drawing.Point(162, 457)
        Me.tbAVC6_vavCfg3FvAlarmEnable.Name = "tbAVC6_vavCfg3FvAlarmEnable"
        Me.tbAVC6_vavCfg3FvAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3FvAlarmEnable.TabIndex = 367
        Me.tbAVC6_vavCfg3FvAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3FvDevAlarmInDelay
        '
        Me.tbAVC6_vavCfg3FvDevAlarmInDelay.Location = New System.Drawing.Point(162, 483)
        Me.tbAVC6_vavCfg3FvDevAlarmInDelay.Name = "tbAVC6_vavCfg3FvDevAlarmInDelay"
        Me.tbAVC6_vavCfg3FvDevAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3FvDevAlarmInDelay.TabIndex = 368
        Me.tbAVC6_vavCfg3FvDevAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3FvDevAlarmOutDelay
        '
        Me.tbAVC6_vavCfg3FvDevAlarmOutDelay.Location = New System.Drawing.Point(162, 509)
        Me.tbAVC6_vavCfg3FvDevAlarmOutDelay.Name = "tbAVC6_vavCfg3FvDevAlarmOutDelay"
        Me.tbAVC6_vavCfg3FvDevAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3FvDevAlarmOutDelay.TabIndex = 369
        Me.tbAVC6_vavCfg3FvDevAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3FvDevAlarmEnable
        '
        Me.tbAVC6_vavCfg3FvDevAlarmEnable.Location = New System.Drawing.Point(162, 587)
        Me.tbAVC6_vavCfg3FvDevAlarmEnable.Name = "tbAVC6_vavCfg3FvDevAlarmEnable"
        Me.tbAVC6_vavCfg3FvDevAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3FvDevAlarmEnable.TabIndex = 372
        Me.tbAVC6_vavCfg3FvDevAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3FvDevAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg3FvDevAlarmLowerLimit.Location = New System.Drawing.Point(162, 535)
        Me.tbAVC6_vavCfg3FvDevAlarmLowerLimit.Name = "tbAVC6_vavCfg3FvDevAlarmLowerLimit"
        Me.tbAVC6_vavCfg3FvDevAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3FvDevAlarmLowerLimit.TabIndex = 370
        Me.tbAVC6_vavCfg3FvDevAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3FvDevAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg3FvDevAlarmUpperLimit.Location = New System.Drawing.Point(162, 561)
        Me.tbAVC6_vavCfg3FvDevAlarmUpperLimit.Name = "tbAVC6_vavCfg3FvDevAlarmUpperLimit"
        Me.tbAVC6_vavCfg3FvDevAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3FvDevAlarmUpperLimit.TabIndex = 371
        Me.tbAVC6_vavCfg3FvDevAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3CfmDevAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg3CfmDevAlarmUpperLimit.Location = New System.Drawing.Point(162, 301)
        Me.tbAVC6_vavCfg3CfmDevAlarmUpperLimit.Name = "tbAVC6_vavCfg3CfmDevAlarmUpperLimit"
        Me.tbAVC6_vavCfg3CfmDevAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmDevAlarmUpperLimit.TabIndex = 358
        Me.tbAVC6_vavCfg3CfmDevAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3CfmMaxVol
        '
        Me.tbAVC6_vavCfg3CfmMaxVol.Location = New System.Drawing.Point(162, 67)
        Me.tbAVC6_vavCfg3CfmMaxVol.Name = "tbAVC6_vavCfg3CfmMaxVol"
        Me.tbAVC6_vavCfg3CfmMaxVol.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmMaxVol.TabIndex = 337
        Me.tbAVC6_vavCfg3CfmMaxVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3Setpoint
        '
        Me.tbAVC6_vavCfg3Setpoint.Location = New System.Drawing.Point(162, 15)
        Me.tbAVC6_vavCfg3Setpoint.Name = "tbAVC6_vavCfg3Setpoint"
        Me.tbAVC6_vavCfg3Setpoint.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3Setpoint.TabIndex = 335
        Me.tbAVC6_vavCfg3Setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3CfmMinVol
        '
        Me.tbAVC6_vavCfg3CfmMinVol.Location = New System.Drawing.Point(162, 41)
        Me.tbAVC6_vavCfg3CfmMinVol.Name = "tbAVC6_vavCfg3CfmMinVol"
        Me.tbAVC6_vavCfg3CfmMinVol.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmMinVol.TabIndex = 336
        Me.tbAVC6_vavCfg3CfmMinVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3CfmAlarmInDelay
        '
        Me.tbAVC6_vavCfg3CfmAlarmInDelay.Location = New System.Drawing.Point(162, 93)
        Me.tbAVC6_vavCfg3CfmAlarmInDelay.Name = "tbAVC6_vavCfg3CfmAlarmInDelay"
        Me.tbAVC6_vavCfg3CfmAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmAlarmInDelay.TabIndex = 338
        Me.tbAVC6_vavCfg3CfmAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3CfmAlarmOutDelay
        '
        Me.tbAVC6_vavCfg3CfmAlarmOutDelay.Location = New System.Drawing.Point(162, 119)
        Me.tbAVC6_vavCfg3CfmAlarmOutDelay.Name = "tbAVC6_vavCfg3CfmAlarmOutDelay"
        Me.tbAVC6_vavCfg3CfmAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmAlarmOutDelay.TabIndex = 339
        Me.tbAVC6_vavCfg3CfmAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3CfmAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg3CfmAlarmLowerLimit.Location = New System.Drawing.Point(162, 145)
        Me.tbAVC6_vavCfg3CfmAlarmLowerLimit.Name = "tbAVC6_vavCfg3CfmAlarmLowerLimit"
        Me.tbAVC6_vavCfg3CfmAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmAlarmLowerLimit.TabIndex = 340
        Me.tbAVC6_vavCfg3CfmAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3CfmAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg3CfmAlarmUpperLimit.Location = New System.Drawing.Point(162, 171)
        Me.tbAVC6_vavCfg3CfmAlarmUpperLimit.Name = "tbAVC6_vavCfg3CfmAlarmUpperLimit"
        Me.tbAVC6_vavCfg3CfmAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmAlarmUpperLimit.TabIndex = 341
        Me.tbAVC6_vavCfg3CfmAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3CfmAlarmEnable
        '
        Me.tbAVC6_vavCfg3CfmAlarmEnable.Location = New System.Drawing.Point(162, 197)
        Me.tbAVC6_vavCfg3CfmAlarmEnable.Name = "tbAVC6_vavCfg3CfmAlarmEnable"
        Me.tbAVC6_vavCfg3CfmAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmAlarmEnable.TabIndex = 342
        Me.tbAVC6_vavCfg3CfmAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3CfmDevAlarmInDelay
        '
        Me.tbAVC6_vavCfg3CfmDevAlarmInDelay.Location = New System.Drawing.Point(162, 223)
        Me.tbAVC6_vavCfg3CfmDevAlarmInDelay.Name = "tbAVC6_vavCfg3CfmDevAlarmInDelay"
        Me.tbAVC6_vavCfg3CfmDevAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmDevAlarmInDelay.TabIndex = 343
        Me.tbAVC6_vavCfg3CfmDevAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3CfmDevAlarmOutDelay
        '
        Me.tbAVC6_vavCfg3CfmDevAlarmOutDelay.Location = New System.Drawing.Point(162, 249)
        Me.tbAVC6_vavCfg3CfmDevAlarmOutDelay.Name = "tbAVC6_vavCfg3CfmDevAlarmOutDelay"
        Me.tbAVC6_vavCfg3CfmDevAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmDevAlarmOutDelay.TabIndex = 344
        Me.tbAVC6_vavCfg3CfmDevAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3CfmDevAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg3CfmDevAlarmLowerLimit.Location = New System.Drawing.Point(162, 275)
        Me.tbAVC6_vavCfg3CfmDevAlarmLowerLimit.Name = "tbAVC6_vavCfg3CfmDevAlarmLowerLimit"
        Me.tbAVC6_vavCfg3CfmDevAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmDevAlarmLowerLimit.TabIndex = 345
        Me.tbAVC6_vavCfg3CfmDevAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1298
        '
        Me.Label1298.AutoSize = True
        Me.Label1298.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1298.Location = New System.Drawing.Point(268, 746)
        Me.Label1298.Name = "Label1298"
        Me.Label1298.Size = New System.Drawing.Size(107, 13)
        Me.Label1298.TabIndex = 409
        Me.Label1298.Text = "(Inverts Alarm States)"
        '
        'Label1299
        '
        Me.Label1299.AutoSize = True
        Me.Label1299.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1299.Location = New System.Drawing.Point(268, 694)
        Me.Label1299.Name = "Label1299"
        Me.Label1299.Size = New System.Drawing.Size(193, 13)
        Me.Label1299.TabIndex = 408
        Me.Label1299.Text = "(Alarm Triggers if Sash Deviates above)"
        '
        'Label1300
        '
        Me.Label1300.AutoSize = True
        Me.Label1300.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1300.Location = New System.Drawing.Point(268, 668)
        Me.Label1300.Name = "Label1300"
        Me.Label1300.Size = New System.Drawing.Size(191, 13)
        Me.Label1300.TabIndex = 407
        Me.Label1300.Text = "(Alarm Triggers if Sash Deviates below)"
        '
        'Label1301
        '
        Me.Label1301.AutoSize = True
        Me.Label1301.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1301.Location = New System.Drawing.Point(268, 642)
        Me.Label1301.Name = "Label1301"
        Me.Label1301.Size = New System.Drawing.Size(160, 13)
        Me.Label1301.TabIndex = 406
        Me.Label1301.Text = "(Delay before exiting alarm state)"
        '
        'Label1302
        '
        Me.Label1302.AutoSize = True
        Me.Label1302.Location = New System.Drawing.Point(80, 746)
        Me.Label1302.Name = "Label1302"
        Me.Label1302.Size = New System.Drawing.Size(79, 13)
        Me.Label1302.TabIndex = 405
        Me.Label1302.Text = "Relay Inverted:"
        Me.Label1302.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1303
        '
        Me.Label1303.AutoSize = True
        Me.Label1303.Location = New System.Drawing.Point(0, 694)
        Me.Label1303.Name = "Label1303"
        Me.Label1303.Size = New System.Drawing.Size(159, 13)
        Me.Label1303.TabIndex = 404
        Me.Label1303.Text = "Sash Position Alarm Upper Limit:"
        Me.Label1303.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1304
        '
        Me.Label1304.AutoSize = True
        Me.Label1304.Location = New System.Drawing.Point(0, 668)
        Me.Label1304.Name = "Label1304"
        Me.Label1304.Size = New System.Drawing.Size(159, 13)
        Me.Label1304.TabIndex = 401
        Me.Label1304.Text = "Sash Position Alarm Lower Limit:"
        Me.Label1304.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1305
        '
        Me.Label1305.AutoSize = True
        Me.Label1305.Location = New System.Drawing.Point(9, 642)
        Me.Label1305.Name = "Label1305"
        Me.Label1305.Size = New System.Drawing.Size(150, 13)
        Me.Label1305.TabIndex = 400
        Me.Label1305.Text = "Sash Position Alarm OutDelay:"
        Me.Label1305.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1306
        '
        Me.Label1306.AutoSize = True
        Me.Label1306.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1306.Location = New System.Drawing.Point(268, 616)
        Me.Label1306.Name = "Label1306"
        Me.Label1306.Size = New System.Drawing.Size(168, 13)
        Me.Label1306.TabIndex = 396
        Me.Label1306.Text = "(Delay before entering alarm state)"
        '
        'Label1307
        '
        Me.Label1307.AutoSize = True
        Me.Label1307.Location = New System.Drawing.Point(17, 616)
        Me.Label1307.Name = "Label1307"
        Me.Label1307.Size = New System.Drawing.Size(142, 13)
        Me.Label1307.TabIndex = 395
        Me.Label1307.Text = "Sash Position Alarm InDelay:"
        Me.Label1307.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1308
        '
        Me.Label1308.Location = New System.Drawing.Point(162, 616)
        Me.Label1308.Name = "Label1308"
        Me.Label1308.Size = New System.Drawing.Size(100, 152)
        Me.Label1308.TabIndex = 397
        '
        'Label1309
        '
        Me.Label1309.AutoSize = True
        Me.Label1309.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1309.Location = New System.Drawing.Point(268, 564)
        Me.Label1309.Name = "Label1309"
        Me.Label1309.Size = New System.Drawing.Size(182, 13)
        Me.Label1309.TabIndex = 393
        Me.Label1309.Text = "(Alarm Triggers if FV Deviates above)"
        '
        'Label1310
        '
        Me.Label1310.AutoSize = True
        Me.Label1310.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1310.Location = New System.Drawing.Point(268, 590)
        Me.Label1310.Name = "Label1310"
        Me.Label1310.Size = New System.Drawing.Size(106, 13)
        Me.Label1310.TabIndex = 392
        Me.Label1310.Text = "(1 if enabled, 0 if not)"
        '
        'Label1311
        '
        Me.Label1311.AutoSize = True
        Me.Label1311.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1311.Location = New System.Drawing.Point(268, 538)
        Me.Label1311.Name = "Label1311"
        Me.Label1311.Size = New System.Drawing.Size(180, 13)
        Me.Label1311.TabIndex = 391
        Me.Label1311.Text = "(Alarm Triggers if FV Deviates below)"
        '
        'Label1312
        '
        Me.Label1312.AutoSize = True
        Me.Label1312.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1312.Location = New System.Drawing.Point(268, 434)
        Me.Label1312.Name = "Label1312"
        Me.Label1312.Size = New System.Drawing.Size(182, 13)
        Me.Label1312.TabIndex = 390
        Me.Label1312.Text = "(Alarm Triggers if FV Deviates above)"
        '
        'Label1313
        '
        Me.Label1313.AutoSize = True
        Me.Label1313.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1313.Location = New System.Drawing.Point(268, 512)
        Me.Label1313.Name = "Label1313"
        Me.Label1313.Size = New System.Drawing.Size(160, 13)
        Me.Label1313.TabIndex = 389
        Me.Label1313.Text = "(Delay before exiting alarm state)"
        '
        'Label1314
        '
        Me.Label1314.AutoSize = True
        Me.Label1314.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1314.Location = New System.Drawing.Point(268, 486)
        Me.Label1314.Name = "Label1314"
        Me.Label1314.Size = New System.Drawing.Size(168, 13)
        Me.Label1314.TabIndex = 388
        Me.Label1314.Text = "(Delay before entering alarm state)"
        '
        'Label1315
        '
        Me.Label1315.AutoSize = True
        Me.Label1315.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1315.Location = New System.Drawing.Point(268, 460)
        Me.Label1315.Name = "Label1315"
        Me.Label1315.Size = New System.Drawing.Size(106, 13)
        Me.Label1315.TabIndex = 387
        Me.Label1315.Text = "(1 if enabled, 0 if not)"
        '
        'Label1316
        '
        Me.Label1316.AutoSize = True
        Me.Label1316.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1316.Location = New System.Drawing.Point(268, 408)
        Me.Label1316.Name = "Label1316"
        Me.Label1316.Size = New System.Drawing.Size(180, 13)
        Me.Label1316.TabIndex = 386
        Me.Label1316.Text = "(Alarm Triggers if FV Deviates below)"
        '
        'Label1317
        '
        Me.Label1317.AutoSize = True
        Me.Label1317.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1317.Location = New System.Drawing.Point(268, 385)
        Me.Label1317.Name = "Label1317"
        Me.Label1317.Size = New System.Drawing.Size(160, 13)
        Me.Label1317.TabIndex = 385
        Me.Label1317.Text = "(Delay before exiting alarm state)"
        '
        'Label1318
        '
        Me.Label1318.AutoSize = True
        Me.Label1318.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1318.Location = New System.Drawing.Point(268, 359)
        Me.Label1318.Name = "Label1318"
        Me.Label1318.Size = New System.Drawing.Size(168, 13)
        Me.Label1318.TabIndex = 384
        Me.Label1318.Text = "(Delay before entering alarm state)"
        '
        'Label1319
        '
        Me.Label1319.AutoSize = True
        Me.Label1319.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1319.Location = New System.Drawing.Point(268, 333)
        Me.Label1319.Name = "Label1319"
        Me.Label1319.Size = New System.Drawing.Size(106, 13)
        Me.Label1319.TabIndex = 383
        Me.Label1319.Text = "(1 if enabled, 0 if not)"
        '
        'Label1320
        '
        Me.Label1320.AutoSize = True
        Me.Label1320.Location = New System.Drawing.Point(30, 330)
        Me.Label1320.Name = "Label1320"
        Me.Label1320.Size = New System.Drawing.Size(129, 13)
        Me.Label1320.TabIndex = 360
        Me.Label1320.Text = "CFM Dev. Alarm Enabled:"
        Me.Label1320.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1321
        '
        Me.Label1321.AutoSize = True
        Me.Label1321.Location = New System.Drawing.Point(68, 356)
        Me.Label1321.Name = "Label1321"
        Me.Label1321.Size = New System.Drawing.Size(91, 13)
        Me.Label1321.TabIndex = 361
        Me.Label1321.Text = "FV Alarm InDelay:"
        Me.Label1321.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1322
        '
        Me.Label1322.AutoSize = True
        Me.Label1322.Location = New System.Drawing.Point(17, 590)
        Me.Label1322.Name = "Label1322"
        Me.Label1322.Size = New System.Drawing.Size(142, 13)
        Me.Label1322.TabIndex = 382
        Me.Label1322.Text = "FV Deviation Alarm Enabled:"
        Me.Label1322.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1323
        '
        Me.Label1323.AutoSize = True
        Me.Label1323.Location = New System.Drawing.Point(3, 564)
        Me.Label1323.Name = "Label1323"
        Me.Label1323.Size = New System.Drawing.Size(156, 13)
        Me.Label1323.TabIndex = 381
        Me.Label1323.Text = "FV Deviation Alarm Upper Limit:"
        Me.Label1323.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1324
        '
        Me.Label1324.AutoSize = True
        Me.Label1324.Location = New System.Drawing.Point(3, 538)
        Me.Label1324.Name = "Label1324"
        Me.Label1324.Size = New System.Drawing.Size(156, 13)
        Me.Label1324.TabIndex = 380
        Me.Label1324.Text = "FV Deviation Alarm Lower Limit:"
        Me.Label1324.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1325
        '
        Me.Label1325.AutoSize = True
        Me.Label1325.Location = New System.Drawing.Point(12, 512)
        Me.Label1325.Name = "Label1325"
        Me.Label1325.Size = New System.Drawing.Size(147, 13)
        Me.Label1325.TabIndex = 379
        Me.Label1325.Text = "FV Deviation Alarm OutDelay:"
        Me.Label1325.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1326
        '
        Me.Label1326.AutoSize = True
        Me.Label1326.Location = New System.Drawing.Point(20, 486)
        Me.Label1326.Name = "Label1326"
        Me.Label1326.Size = New System.Drawing.Size(139, 13)
        Me.Label1326.TabIndex = 378
        Me.Label1326.Text = "FV Deviation Alarm InDelay:"
        Me.Label1326.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1327
        '
        Me.Label1327.AutoSize = True
        Me.Label1327.Location = New System.Drawing.Point(65, 460)
        Me.Label1327.Name = "Label1327"
        Me.Label1327.Size = New System.Drawing.Size(94, 13)
        Me.Label1327.TabIndex = 377
        Me.Label1327.Text = "FV Alarm Enabled:"
        Me.Label1327.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1328
        '
        Me.Label1328.AutoSize = True
        Me.Label1328.Location = New System.Drawing.Point(51, 434)
        Me.Label1328.Name = "Label1328"
        Me.Label1328.Size = New System.Drawing.Size(108, 13)
        Me.Label1328.TabIndex = 376
        Me.Label1328.Text = "FV Alarm Upper Limit:"
        Me.Label1328.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1329
        '
        Me.Label1329.AutoSize = True
        Me.Label1329.Location = New System.Drawing.Point(54, 408)
        Me.Label1329.Name = "Label1329"
        Me.Label1329.Size = New System.Drawing.Size(105, 13)
        Me.Label1329.TabIndex = 375
        Me.Label1329.Text = "FV Alarm Lower Limit"
        Me.Label1329.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1330
        '
        Me.Label1330.AutoSize = True
        Me.Label1330.Location = New System.Drawing.Point(60, 382)
        Me.Label1330.Name = "Label1330"
        Me.Label1330.Size = New System.Drawing.Size(99, 13)
        Me.Label1330.TabIndex = 374
        Me.Label1330.Text = "FV Alarm OutDelay:"
        Me.Label1330.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1331
        '
        Me.Label1331.AutoSize = True
        Me.Label1331.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1331.Location = New System.Drawing.Point(268, 307)
        Me.Label1331.Name = "Label1331"
        Me.Label1331.Size = New System.Drawing.Size(191, 13)
        Me.Label1331.TabIndex = 359
        Me.Label1331.Text = "(Alarm Triggers if CFM Deviates above)"
        '
        'Label1332
        '
        Me.Label1332.AutoSize = True
        Me.Label1332.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1332.Location = New System.Drawing.Point(268, 73)
        Me.Label1332.Name = "Label1332"
        Me.Label1332.Size = New System.Drawing.Size(120, 13)
        Me.Label1332.TabIndex = 348
        Me.Label1332.Text = "(Maximum CFM Volume)"
        '
        'Label1333
        '
        Me.Label1333.AutoSize = True
        Me.Label1333.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1333.Location = New System.Drawing.Point(268, 47)
        Me.Label1333.Name = "Label1333"
        Me.Label1333.Size = New System.Drawing.Size(117, 13)
        Me.Label1333.TabIndex = 347
        Me.Label1333.Text = "(Minimum CFM Volume)"
        '
        'Label1334
        '
        Me.Label1334.AutoSize = True
        Me.Label1334.Location = New System.Drawing.Point(16, 304)
        Me.Label1334.Name = "Label1334"
        Me.Label1334.Size = New System.Drawing.Size(143, 13)
        Me.Label1334.TabIndex = 357
        Me.Label1334.Text = "CFM Dev. Alarm Upper Limit:"
        Me.Label1334.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1335
        '
        Me.Label1335.AutoSize = True
        Me.Label1335.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1335.Location = New System.Drawing.Point(268, 18)
        Me.Label1335.Name = "Label1335"
        Me.Label1335.Size = New System.Drawing.Size(89, 13)
        Me.Label1335.TabIndex = 346
        Me.Label1335.Text = "(State 4 Setpoint)"
        '
        'Label1336
        '
        Me.Label1336.AutoSize = True
        Me.Label1336.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1336.Location = New System.Drawing.Point(268, 125)
        Me.Label1336.Name = "Label1336"
        Me.Label1336.Size = New System.Drawing.Size(160, 13)
        Me.Label1336.TabIndex = 356
        Me.Label1336.Text = "(Delay before exiting alarm state)"
        '
        'Label1337
        '
        Me.Label1337.AutoSize = True
        Me.Label1337.Location = New System.Drawing.Point(110, 18)
        Me.Label1337.Name = "Label1337"
        Me.Label1337.Size = New System.Drawing.Size(49, 13)
        Me.Label1337.TabIndex = 324
        Me.Label1337.Text = "Setpoint:"
        '
        'Label1338
        '
        Me.Label1338.AutoSize = True
        Me.Label1338.Location = New System.Drawing.Point(45, 44)
        Me.Label1338.Name = "Label1338"
        Me.Label1338.Size = New System.Drawing.Size(114, 13)
        Me.Label1338.TabIndex = 325
        Me.Label1338.Text = "CFM Minimum Volume:"
        Me.Label1338.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1339
        '
        Me.Label1339.AutoSize = True
        Me.Label1339.Location = New System.Drawing.Point(42, 70)
        Me.Label1339.Name = "Label1339"
        Me.Label1339.Size = New System.Drawing.Size(117, 13)
        Me.Label1339.TabIndex = 326
        Me.Label1339.Text = "CFM Maximum Volume:"
        Me.Label1339.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1340
        '
        Me.Label1340.AutoSize = True
        Me.Label1340.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1340.Location = New System.Drawing.Point(268, 255)
        Me.Label1340.Name = "Label1340"
        Me.Label1340.Size = New System.Drawing.Size(160, 13)
        Me.Label1340.TabIndex = 354
        Me.Label1340.Text = "(Delay before exiting alarm state)"
        '
        'Label1341
        '
        Me.Label1341.AutoSize = True
        Me.Label1341.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1341.Location = New System.Drawing.Point(268, 229)
        Me.Label1341.Name = "Label1341"
        Me.Label1341.Size = New System.Drawing.Size(168, 13)
        Me.Label1341.TabIndex = 353
        Me.Label1341.Text = "(Delay before entering alarm state)"
        '
        'Label1342
        '
        Me.Label1342.AutoSize = True
        Me.Label1342.Location = New System.Drawing.Point(59, 96)
        Me.Label1342.Name = "Label1342"
        Me.Label1342.Size = New System.Drawing.Size(100, 13)
        Me.Label1342.TabIndex = 327
        Me.Label1342.Text = "CFM Alarm InDelay:"
        Me.Label1342.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1343
        '
        Me.Label1343.AutoSize = True
        Me.Label1343.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1343.Location = New System.Drawing.Point(268, 203)
        Me.Label1343.Name = "Label1343"
        Me.Label1343.Size = New System.Drawing.Size(106, 13)
        Me.Label1343.TabIndex = 352
        Me.Label1343.Text = "(1 if enabled, 0 if not)"
        '
        'Label1344
        '
        Me.Label1344.AutoSize = True
        Me.Label1344.Location = New System.Drawing.Point(51, 122)
        Me.Label1344.Name = "Label1344"
        Me.Label1344.Size = New System.Drawing.Size(108, 13)
        Me.Label1344.TabIndex = 328
        Me.Label1344.Text = "CFM Alarm OutDelay:"
        Me.Label1344.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1345
        '
        Me.Label1345.AutoSize = True
        Me.Label1345.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1345.Location = New System.Drawing.Point(268, 177)
        Me.Label1345.Name = "Label1345"
        Me.Label1345.Size = New System.Drawing.Size(189, 13)
        Me.Label1345.TabIndex = 351
        Me.Label1345.Text = "(Alarm Triggers if CFM rises above this)"
        '
        'Label1346
        '
        Me.Label1346.AutoSize = True
        Me.Label1346.Location = New System.Drawing.Point(42, 148)
        Me.Label1346.Name = "Label1346"
        Me.Label1346.Size = New System.Drawing.Size(117, 13)
        Me.Label1346.TabIndex = 329
        Me.Label1346.Text = "CFM Alarm Lower Limit:"
        Me.Label1346.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1347
        '
        Me.Label1347.AutoSize = True
        Me.Label1347.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1347.Location = New System.Drawing.Point(268, 151)
        Me.Label1347.Name = "Label1347"
        Me.Label1347.Size = New System.Drawing.Size(184, 13)
        Me.Label1347.TabIndex = 350
        Me.Label1347.Text = "(Alarm Triggers if CFM falls below this)"
        '
        'Label1348
        '
        Me.Label1348.AutoSize = True
        Me.Label1348.Location = New System.Drawing.Point(42, 174)
        Me.Label1348.Name = "Label1348"
    End Sub
End Class
