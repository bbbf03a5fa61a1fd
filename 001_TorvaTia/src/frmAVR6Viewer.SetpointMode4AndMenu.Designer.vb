Partial Class frmAVR6Viewer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAVR6Viewer))
        '
        'tbAVC6_vavCfg3FvDevAlarmUpperLimit
        '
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
        Me.Label1348.Size = New System.Drawing.Size(117, 13)
        Me.Label1348.TabIndex = 330
        Me.Label1348.Text = "CFM Alarm Upper Limit:"
        Me.Label1348.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1349
        '
        Me.Label1349.AutoSize = True
        Me.Label1349.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1349.Location = New System.Drawing.Point(268, 99)
        Me.Label1349.Name = "Label1349"
        Me.Label1349.Size = New System.Drawing.Size(168, 13)
        Me.Label1349.TabIndex = 349
        Me.Label1349.Text = "(Delay before entering alarm state)"
        '
        'Label1350
        '
        Me.Label1350.AutoSize = True
        Me.Label1350.Location = New System.Drawing.Point(56, 200)
        Me.Label1350.Name = "Label1350"
        Me.Label1350.Size = New System.Drawing.Size(103, 13)
        Me.Label1350.TabIndex = 331
        Me.Label1350.Text = "CFM Alarm Enabled:"
        Me.Label1350.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1351
        '
        Me.Label1351.AutoSize = True
        Me.Label1351.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1351.Location = New System.Drawing.Point(268, 281)
        Me.Label1351.Name = "Label1351"
        Me.Label1351.Size = New System.Drawing.Size(189, 13)
        Me.Label1351.TabIndex = 355
        Me.Label1351.Text = "(Alarm Triggers if CFM Deviates below)"
        '
        'Label1352
        '
        Me.Label1352.AutoSize = True
        Me.Label1352.Location = New System.Drawing.Point(33, 226)
        Me.Label1352.Name = "Label1352"
        Me.Label1352.Size = New System.Drawing.Size(126, 13)
        Me.Label1352.TabIndex = 332
        Me.Label1352.Text = "CFM Dev. Alarm InDelay:"
        Me.Label1352.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1353
        '
        Me.Label1353.AutoSize = True
        Me.Label1353.Location = New System.Drawing.Point(25, 252)
        Me.Label1353.Name = "Label1353"
        Me.Label1353.Size = New System.Drawing.Size(134, 13)
        Me.Label1353.TabIndex = 333
        Me.Label1353.Text = "CFM Dev. Alarm OutDelay:"
        Me.Label1353.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1354
        '
        Me.Label1354.AutoSize = True
        Me.Label1354.Location = New System.Drawing.Point(16, 278)
        Me.Label1354.Name = "Label1354"
        Me.Label1354.Size = New System.Drawing.Size(143, 13)
        Me.Label1354.TabIndex = 334
        Me.Label1354.Text = "CFM Dev. Alarm Lower Limit:"
        Me.Label1354.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(553, 24)
        Me.MenuStrip1.TabIndex = 43
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MainMenuToolStripMenuItem, Me.PrintToolStripMenuItem, Me.ConvertNewFileToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'MainMenuToolStripMenuItem
        '
        Me.MainMenuToolStripMenuItem.Name = "MainMenuToolStripMenuItem"
        Me.MainMenuToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.MainMenuToolStripMenuItem.Text = "Main Menu"
        Me.MainMenuToolStripMenuItem.Visible = False
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CurrentPageToolStripMenuItem, Me.AllPagesToolStripMenuItem, Me.SelectPagesToolStripMenuItem, Me.ConfigurationSummaryToolStripMenuItem})
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.PrintToolStripMenuItem.Text = "Print..."
        '
        'CurrentPageToolStripMenuItem
        '
        Me.CurrentPageToolStripMenuItem.Name = "CurrentPageToolStripMenuItem"
        Me.CurrentPageToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.CurrentPageToolStripMenuItem.Text = "Current Page"
        '
        'AllPagesToolStripMenuItem
        '
        Me.AllPagesToolStripMenuItem.Name = "AllPagesToolStripMenuItem"
        Me.AllPagesToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.AllPagesToolStripMenuItem.Text = "All Pages"
        '
        'SelectPagesToolStripMenuItem
        '
        Me.SelectPagesToolStripMenuItem.Name = "SelectPagesToolStripMenuItem"
        Me.SelectPagesToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.SelectPagesToolStripMenuItem.Text = "Select Pages"
        '
        'ConfigurationSummaryToolStripMenuItem
        '
        Me.ConfigurationSummaryToolStripMenuItem.Name = "ConfigurationSummaryToolStripMenuItem"
        Me.ConfigurationSummaryToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ConfigurationSummaryToolStripMenuItem.Text = "Configuration Summary"
        '
        'ConvertNewFileToolStripMenuItem
        '
        Me.ConvertNewFileToolStripMenuItem.Name = "ConvertNewFileToolStripMenuItem"
        Me.ConvertNewFileToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.ConvertNewFileToolStripMenuItem.Text = "View New File"
        Me.ConvertNewFileToolStripMenuItem.Visible = False
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.ViewHelpInformationToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ViewHelpInformationToolStripMenuItem
        '
        Me.ViewHelpInformationToolStripMenuItem.Name = "ViewHelpInformationToolStripMenuItem"
        Me.ViewHelpInformationToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.ViewHelpInformationToolStripMenuItem.Text = "View Help Information"
        '
        'btnCreateOutputFile
        '
        Me.btnCreateOutputFile.Location = New System.Drawing.Point(390, 738)
        Me.btnCreateOutputFile.Name = "btnCreateOutputFile"
        Me.btnCreateOutputFile.Size = New System.Drawing.Size(151, 40)
        Me.btnCreateOutputFile.TabIndex = 46
        Me.btnCreateOutputFile.Text = "Create Converted Config File"
        Me.btnCreateOutputFile.UseVisualStyleBackColor = True
        '
        'cbEncryptOutputFile
        '
        Me.cbEncryptOutputFile.AutoSize = True
        Me.cbEncryptOutputFile.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbEncryptOutputFile.Location = New System.Drawing.Point(256, 761)
        Me.cbEncryptOutputFile.Name = "cbEncryptOutputFile"
        Me.cbEncryptOutputFile.Size = New System.Drawing.Size(116, 17)
        Me.cbEncryptOutputFile.TabIndex = 45
        Me.cbEncryptOutputFile.Text = "Encrypt Output File"
        Me.cbEncryptOutputFile.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbEncryptOutputFile.UseVisualStyleBackColor = True
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 755)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 47
        Me.Button1.Text = "Clone"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(152, 742)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 48
        Me.Label1.Text = "AVR Form"
        '
        'frmAVR6Viewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Cornsilk
        Me.ClientSize = New System.Drawing.Size(553, 790)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnCreateOutputFile)
        Me.Controls.Add(Me.cbEncryptOutputFile)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.gbAVC6Config)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAVR6Viewer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AVR6 Config File Viewer"
        Me.gbAVC6Config.ResumeLayout(False)
        Me.tcAVC6.ResumeLayout(False)
        Me.tpAVC6_ID.ResumeLayout(False)
        Me.tpAVC6_ID.PerformLayout()
        Me.tpAVC6_AI.ResumeLayout(False)
        Me.tcAVC6_aiScale.ResumeLayout(False)
        Me.tpAVC6_aiScale1.ResumeLayout(False)
        Me.tpAVC6_aiScale1.PerformLayout()
        Me.tpAVC6_aiScale2.ResumeLayout(False)
        Me.tpAVC6_aiScale2.PerformLayout()
        Me.tpAVC6_aiScale3.ResumeLayout(False)
        Me.tpAVC6_aiScale3.PerformLayout()
        Me.tpAVC6_aiScale4.ResumeLayout(False)
        Me.tpAVC6_aiScale4.PerformLayout()
        Me.tpAVC6_AO.ResumeLayout(False)
        Me.tcAVC6_AnalogOut.ResumeLayout(False)
        Me.tpAVC6_aoScale1.ResumeLayout(False)
        Me.tpAVC6_aoScale1.PerformLayout()
        Me.tpAVC6_aoScale2.ResumeLayout(False)
        Me.tpAVC6_aoScale2.PerformLayout()
        Me.tpAVC6_aoScale3.ResumeLayout(False)
        Me.tpAVC6_aoScale3.PerformLayout()
        Me.tpAVC6_aoCfg1.ResumeLayout(False)
        Me.tpAVC6_aoCfg1.PerformLayout()
        Me.tpAVC6_aoCfg2.ResumeLayout(False)
        Me.tpAVC6_aoCfg2.PerformLayout()
        Me.tpAVC6_aoCfg3.ResumeLayout(False)
        Me.tpAVC6_aoCfg3.PerformLayout()
        Me.tpAVC6_DI.ResumeLayout(False)
        Me.tpAVC6_DI.PerformLayout()
        Me.tpAVC6_Alarms.ResumeLayout(False)
        Me.tcAVC6_Alarms.ResumeLayout(False)
        Me.tpAVC6_cfmAlrm.ResumeLayout(False)
        Me.tpAVC6_cfmAlrm.PerformLayout()
        Me.tpAVC6_devAlrm.ResumeLayout(False)
        Me.tpAVC6_devAlrm.PerformLayout()
        Me.tpAVC6_LFEC.ResumeLayout(False)
        Me.tpAVC6_LFEC.PerformLayout()
        Me.tpAVC6_Actuator.ResumeLayout(False)
        Me.tpAVC6_Actuator.PerformLayout()
        Me.tpAVC6_CFM.ResumeLayout(False)
        Me.tcAVC6_CFM.ResumeLayout(False)
        Me.tpAVC6_CFMCh1.ResumeLayout(False)
        Me.tpAVC6_CFMCh1.PerformLayout()
        Me.tpAVC6_CFMCh2.ResumeLayout(False)
        Me.tpAVC6_CFMCh2.PerformLayout()
        Me.tpAVC6_DisplayUnits.ResumeLayout(False)
        Me.tpAVC6_DisplayUnits.PerformLayout()
        Me.tpAVC6_BACnet.ResumeLayout(False)
        Me.tpAVC6_BACnet.PerformLayout()
        Me.tpAVC6_ControlSettings.ResumeLayout(False)
        Me.tpAVC6_ControlSettings.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.tcAVC6_HoodStateTable.ResumeLayout(False)
        Me.tpAVC6_RelayOutput.ResumeLayout(False)
        Me.tpAVC6_RelayOutput.PerformLayout()
        Me.tpAVC6_vavCfg0.ResumeLayout(False)
        Me.tpAVC6_vavCfg0.PerformLayout()
        Me.tpAVC6_vavCfg1.ResumeLayout(False)
        Me.tpAVC6_vavCfg1.PerformLayout()
        Me.tpAVC6_vavCfg2.ResumeLayout(False)
        Me.tpAVC6_vavCfg2.PerformLayout()
        Me.tpAVC6_vavCfg3.ResumeLayout(False)
        Me.tpAVC6_vavCfg3.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
