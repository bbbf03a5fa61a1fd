Partial Class frmAVCConverter
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart29()
        Label1318.TabIndex = 384
        Label1318.Text = "(Delay before entering alarm state)"
        '
        'Label1319
        '
        Label1319.AutoSize = True
        Label1319.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1319.Location = New System.Drawing.Point(268, 333)
        Label1319.Name = "Label1319"
        Label1319.Size = New System.Drawing.Size(106, 13)
        Label1319.TabIndex = 383
        Label1319.Text = "(1 if enabled, 0 if not)"
        '
        'Label1320
        '
        Label1320.AutoSize = True
        Label1320.Location = New System.Drawing.Point(30, 330)
        Label1320.Name = "Label1320"
        Label1320.Size = New System.Drawing.Size(129, 13)
        Label1320.TabIndex = 360
        Label1320.Text = "CFM Dev. Alarm Enabled:"
        Label1320.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1321
        '
        Label1321.AutoSize = True
        Label1321.Location = New System.Drawing.Point(68, 356)
        Label1321.Name = "Label1321"
        Label1321.Size = New System.Drawing.Size(91, 13)
        Label1321.TabIndex = 361
        Label1321.Text = "FV Alarm InDelay:"
        Label1321.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1322
        '
        Label1322.AutoSize = True
        Label1322.Location = New System.Drawing.Point(17, 590)
        Label1322.Name = "Label1322"
        Label1322.Size = New System.Drawing.Size(142, 13)
        Label1322.TabIndex = 382
        Label1322.Text = "FV Deviation Alarm Enabled:"
        Label1322.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1323
        '
        Label1323.AutoSize = True
        Label1323.Location = New System.Drawing.Point(3, 564)
        Label1323.Name = "Label1323"
        Label1323.Size = New System.Drawing.Size(156, 13)
        Label1323.TabIndex = 381
        Label1323.Text = "FV Deviation Alarm Upper Limit:"
        Label1323.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1324
        '
        Label1324.AutoSize = True
        Label1324.Location = New System.Drawing.Point(3, 538)
        Label1324.Name = "Label1324"
        Label1324.Size = New System.Drawing.Size(156, 13)
        Label1324.TabIndex = 380
        Label1324.Text = "FV Deviation Alarm Lower Limit:"
        Label1324.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1325
        '
        Label1325.AutoSize = True
        Label1325.Location = New System.Drawing.Point(12, 512)
        Label1325.Name = "Label1325"
        Label1325.Size = New System.Drawing.Size(147, 13)
        Label1325.TabIndex = 379
        Label1325.Text = "FV Deviation Alarm OutDelay:"
        Label1325.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1326
        '
        Label1326.AutoSize = True
        Label1326.Location = New System.Drawing.Point(20, 486)
        Label1326.Name = "Label1326"
        Label1326.Size = New System.Drawing.Size(139, 13)
        Label1326.TabIndex = 378
        Label1326.Text = "FV Deviation Alarm InDelay:"
        Label1326.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg3CfmDevAlarmEnable
        '
        tbAVC6_vavCfg3CfmDevAlarmEnable.Location = New System.Drawing.Point(162, 327)
        Me.tbAVC6_vavCfg3CfmDevAlarmEnable.Name = "tbAVC6_vavCfg3CfmDevAlarmEnable"
        Me.tbAVC6_vavCfg3CfmDevAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmDevAlarmEnable.TabIndex = 362
        Me.tbAVC6_vavCfg3CfmDevAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1327
        '
        Label1327.AutoSize = True
        Label1327.Location = New System.Drawing.Point(65, 460)
        Label1327.Name = "Label1327"
        Label1327.Size = New System.Drawing.Size(94, 13)
        Label1327.TabIndex = 377
        Label1327.Text = "FV Alarm Enabled:"
        Label1327.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg3FvAlarmInDelay
        '
        tbAVC6_vavCfg3FvAlarmInDelay.Location = New System.Drawing.Point(162, 353)
        Me.tbAVC6_vavCfg3FvAlarmInDelay.Name = "tbAVC6_vavCfg3FvAlarmInDelay"
        Me.tbAVC6_vavCfg3FvAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3FvAlarmInDelay.TabIndex = 363
        Me.tbAVC6_vavCfg3FvAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1328
        '
        Label1328.AutoSize = True
        Label1328.Location = New System.Drawing.Point(51, 434)
        Label1328.Name = "Label1328"
        Label1328.Size = New System.Drawing.Size(108, 13)
        Label1328.TabIndex = 376
        Label1328.Text = "FV Alarm Upper Limit:"
        Label1328.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg3FvAlarmOutDelay
        '
        tbAVC6_vavCfg3FvAlarmOutDelay.Location = New System.Drawing.Point(162, 379)
        Me.tbAVC6_vavCfg3FvAlarmOutDelay.Name = "tbAVC6_vavCfg3FvAlarmOutDelay"
        Me.tbAVC6_vavCfg3FvAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3FvAlarmOutDelay.TabIndex = 364
        Me.tbAVC6_vavCfg3FvAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1329
        '
        Label1329.AutoSize = True
        Label1329.Location = New System.Drawing.Point(54, 408)
        Label1329.Name = "Label1329"
        Label1329.Size = New System.Drawing.Size(105, 13)
        Label1329.TabIndex = 375
        Label1329.Text = "FV Alarm Lower Limit"
        Label1329.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg3FvAlarmLowerLimit
        '
        tbAVC6_vavCfg3FvAlarmLowerLimit.Location = New System.Drawing.Point(162, 405)
        Me.tbAVC6_vavCfg3FvAlarmLowerLimit.Name = "tbAVC6_vavCfg3FvAlarmLowerLimit"
        Me.tbAVC6_vavCfg3FvAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3FvAlarmLowerLimit.TabIndex = 365
        Me.tbAVC6_vavCfg3FvAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1330
        '
        Label1330.AutoSize = True
        Label1330.Location = New System.Drawing.Point(60, 382)
        Label1330.Name = "Label1330"
        Label1330.Size = New System.Drawing.Size(99, 13)
        Label1330.TabIndex = 374
        Label1330.Text = "FV Alarm OutDelay:"
        Label1330.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg3FvAlarmUpperLimit
        '
        tbAVC6_vavCfg3FvAlarmUpperLimit.Location = New System.Drawing.Point(162, 431)
        Me.tbAVC6_vavCfg3FvAlarmUpperLimit.Name = "tbAVC6_vavCfg3FvAlarmUpperLimit"
        Me.tbAVC6_vavCfg3FvAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3FvAlarmUpperLimit.TabIndex = 366
        Me.tbAVC6_vavCfg3FvAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3FvAlarmEnable
        '
        tbAVC6_vavCfg3FvAlarmEnable.Location = New System.Drawing.Point(162, 457)
        Me.tbAVC6_vavCfg3FvAlarmEnable.Name = "tbAVC6_vavCfg3FvAlarmEnable"
        Me.tbAVC6_vavCfg3FvAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3FvAlarmEnable.TabIndex = 367
        Me.tbAVC6_vavCfg3FvAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3FvDevAlarmInDelay
        '
        tbAVC6_vavCfg3FvDevAlarmInDelay.Location = New System.Drawing.Point(162, 483)
        Me.tbAVC6_vavCfg3FvDevAlarmInDelay.Name = "tbAVC6_vavCfg3FvDevAlarmInDelay"
        Me.tbAVC6_vavCfg3FvDevAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3FvDevAlarmInDelay.TabIndex = 368
        Me.tbAVC6_vavCfg3FvDevAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3FvDevAlarmOutDelay
        '
        tbAVC6_vavCfg3FvDevAlarmOutDelay.Location = New System.Drawing.Point(162, 509)
        Me.tbAVC6_vavCfg3FvDevAlarmOutDelay.Name = "tbAVC6_vavCfg3FvDevAlarmOutDelay"
        Me.tbAVC6_vavCfg3FvDevAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3FvDevAlarmOutDelay.TabIndex = 369
        Me.tbAVC6_vavCfg3FvDevAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3FvDevAlarmEnable
        '
        tbAVC6_vavCfg3FvDevAlarmEnable.Location = New System.Drawing.Point(162, 587)
        Me.tbAVC6_vavCfg3FvDevAlarmEnable.Name = "tbAVC6_vavCfg3FvDevAlarmEnable"
        Me.tbAVC6_vavCfg3FvDevAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3FvDevAlarmEnable.TabIndex = 372
        Me.tbAVC6_vavCfg3FvDevAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3FvDevAlarmLowerLimit
        '
        tbAVC6_vavCfg3FvDevAlarmLowerLimit.Location = New System.Drawing.Point(162, 535)
        Me.tbAVC6_vavCfg3FvDevAlarmLowerLimit.Name = "tbAVC6_vavCfg3FvDevAlarmLowerLimit"
        Me.tbAVC6_vavCfg3FvDevAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3FvDevAlarmLowerLimit.TabIndex = 370
        Me.tbAVC6_vavCfg3FvDevAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3FvDevAlarmUpperLimit
        '
        tbAVC6_vavCfg3FvDevAlarmUpperLimit.Location = New System.Drawing.Point(162, 561)
        Me.tbAVC6_vavCfg3FvDevAlarmUpperLimit.Name = "tbAVC6_vavCfg3FvDevAlarmUpperLimit"
        Me.tbAVC6_vavCfg3FvDevAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3FvDevAlarmUpperLimit.TabIndex = 371
        Me.tbAVC6_vavCfg3FvDevAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1331
        '
        Label1331.AutoSize = True
        Label1331.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1331.Location = New System.Drawing.Point(268, 307)
        Label1331.Name = "Label1331"
        Label1331.Size = New System.Drawing.Size(191, 13)
        Label1331.TabIndex = 359
        Label1331.Text = "(Alarm Triggers if CFM Deviates above)"
        '
        'Label1332
        '
        Label1332.AutoSize = True
        Label1332.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1332.Location = New System.Drawing.Point(268, 73)
        Label1332.Name = "Label1332"
        Label1332.Size = New System.Drawing.Size(120, 13)
        Label1332.TabIndex = 348
        Label1332.Text = "(Maximum CFM Volume)"
        '
        'tbAVC6_vavCfg3CfmDevAlarmUpperLimit
        '
        tbAVC6_vavCfg3CfmDevAlarmUpperLimit.Location = New System.Drawing.Point(162, 301)
        Me.tbAVC6_vavCfg3CfmDevAlarmUpperLimit.Name = "tbAVC6_vavCfg3CfmDevAlarmUpperLimit"
        Me.tbAVC6_vavCfg3CfmDevAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmDevAlarmUpperLimit.TabIndex = 358
        Me.tbAVC6_vavCfg3CfmDevAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1333
        '
        Label1333.AutoSize = True
        Label1333.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1333.Location = New System.Drawing.Point(268, 47)
        Label1333.Name = "Label1333"
        Label1333.Size = New System.Drawing.Size(117, 13)
        Label1333.TabIndex = 347
        Label1333.Text = "(Minimum CFM Volume)"
        '
        'Label1334
        '
        Label1334.AutoSize = True
        Label1334.Location = New System.Drawing.Point(16, 304)
        Label1334.Name = "Label1334"
        Label1334.Size = New System.Drawing.Size(143, 13)
        Label1334.TabIndex = 357
        Label1334.Text = "CFM Dev. Alarm Upper Limit:"
        Label1334.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1335
        '
        Label1335.AutoSize = True
        Label1335.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1335.Location = New System.Drawing.Point(268, 18)
        Label1335.Name = "Label1335"
        Label1335.Size = New System.Drawing.Size(89, 13)
        Label1335.TabIndex = 346
        Label1335.Text = "(State 4 Setpoint)"
        '
        'Label1336
        '
        Label1336.AutoSize = True
        Label1336.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1336.Location = New System.Drawing.Point(268, 125)
        Label1336.Name = "Label1336"
        Label1336.Size = New System.Drawing.Size(160, 13)
        Label1336.TabIndex = 356
        Label1336.Text = "(Delay before exiting alarm state)"
        '
        'tbAVC6_vavCfg3CfmMaxVol
        '
        tbAVC6_vavCfg3CfmMaxVol.Location = New System.Drawing.Point(162, 67)
        Me.tbAVC6_vavCfg3CfmMaxVol.Name = "tbAVC6_vavCfg3CfmMaxVol"
        Me.tbAVC6_vavCfg3CfmMaxVol.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmMaxVol.TabIndex = 337
        Me.tbAVC6_vavCfg3CfmMaxVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1337
        '
        Label1337.AutoSize = True
        Label1337.Location = New System.Drawing.Point(110, 18)
        Label1337.Name = "Label1337"
        Label1337.Size = New System.Drawing.Size(49, 13)
        Label1337.TabIndex = 324
        Label1337.Text = "Setpoint:"
        '
        'Label1338
        '
        Label1338.AutoSize = True
        Label1338.Location = New System.Drawing.Point(45, 44)
        Label1338.Name = "Label1338"
        Label1338.Size = New System.Drawing.Size(114, 13)
        Label1338.TabIndex = 325
        Label1338.Text = "CFM Minimum Volume:"
        Label1338.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1339
        '
        Label1339.AutoSize = True
        Label1339.Location = New System.Drawing.Point(42, 70)
        Label1339.Name = "Label1339"
        Label1339.Size = New System.Drawing.Size(117, 13)
        Label1339.TabIndex = 326
        Label1339.Text = "CFM Maximum Volume:"
        Label1339.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg3Setpoint
        '
        tbAVC6_vavCfg3Setpoint.Location = New System.Drawing.Point(162, 15)
        Me.tbAVC6_vavCfg3Setpoint.Name = "tbAVC6_vavCfg3Setpoint"
        Me.tbAVC6_vavCfg3Setpoint.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3Setpoint.TabIndex = 335
        Me.tbAVC6_vavCfg3Setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3CfmMinVol
        '
        tbAVC6_vavCfg3CfmMinVol.Location = New System.Drawing.Point(162, 41)
        Me.tbAVC6_vavCfg3CfmMinVol.Name = "tbAVC6_vavCfg3CfmMinVol"
        Me.tbAVC6_vavCfg3CfmMinVol.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmMinVol.TabIndex = 336
        Me.tbAVC6_vavCfg3CfmMinVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1340
        '
        Label1340.AutoSize = True
        Label1340.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1340.Location = New System.Drawing.Point(268, 255)
        Label1340.Name = "Label1340"
        Label1340.Size = New System.Drawing.Size(160, 13)
        Label1340.TabIndex = 354
        Label1340.Text = "(Delay before exiting alarm state)"
        '
        'tbAVC6_vavCfg3CfmAlarmInDelay
        '
        tbAVC6_vavCfg3CfmAlarmInDelay.Location = New System.Drawing.Point(162, 93)
        Me.tbAVC6_vavCfg3CfmAlarmInDelay.Name = "tbAVC6_vavCfg3CfmAlarmInDelay"
        Me.tbAVC6_vavCfg3CfmAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmAlarmInDelay.TabIndex = 338
        Me.tbAVC6_vavCfg3CfmAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1341
        '
        Label1341.AutoSize = True
        Label1341.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1341.Location = New System.Drawing.Point(268, 229)
        Label1341.Name = "Label1341"
        Label1341.Size = New System.Drawing.Size(168, 13)
        Label1341.TabIndex = 353
        Label1341.Text = "(Delay before entering alarm state)"
        '
        'Label1342
        '
        Label1342.AutoSize = True
        Label1342.Location = New System.Drawing.Point(59, 96)
        Label1342.Name = "Label1342"
        Label1342.Size = New System.Drawing.Size(100, 13)
        Label1342.TabIndex = 327
        Label1342.Text = "CFM Alarm InDelay:"
        Label1342.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1343
        '
        Label1343.AutoSize = True
        Label1343.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1343.Location = New System.Drawing.Point(268, 203)
        Label1343.Name = "Label1343"
        Label1343.Size = New System.Drawing.Size(106, 13)
        Label1343.TabIndex = 352
        Label1343.Text = "(1 if enabled, 0 if not)"
        '
        'Label1344
        '
        Label1344.AutoSize = True
        Label1344.Location = New System.Drawing.Point(51, 122)
        Label1344.Name = "Label1344"
        Label1344.Size = New System.Drawing.Size(108, 13)
        Label1344.TabIndex = 328
        Label1344.Text = "CFM Alarm OutDelay:"
        Label1344.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1345
        '
        Label1345.AutoSize = True
        Label1345.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1345.Location = New System.Drawing.Point(268, 177)
        Label1345.Name = "Label1345"
        Label1345.Size = New System.Drawing.Size(189, 13)
        Label1345.TabIndex = 351
        Label1345.Text = "(Alarm Triggers if CFM rises above this)"
        '
        'Label1346
        '
        Label1346.AutoSize = True
        Label1346.Location = New System.Drawing.Point(42, 148)
        Label1346.Name = "Label1346"
        Label1346.Size = New System.Drawing.Size(117, 13)
        Label1346.TabIndex = 329
        Label1346.Text = "CFM Alarm Lower Limit:"
        Label1346.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1347
        '
        Label1347.AutoSize = True
        Label1347.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1347.Location = New System.Drawing.Point(268, 151)
        Label1347.Name = "Label1347"
        Label1347.Size = New System.Drawing.Size(184, 13)
        Label1347.TabIndex = 350
        Label1347.Text = "(Alarm Triggers if CFM falls below this)"
        '
        'Label1348
        '
        Label1348.AutoSize = True
        Label1348.Location = New System.Drawing.Point(42, 174)
        Label1348.Name = "Label1348"
        Label1348.Size = New System.Drawing.Size(117, 13)
        Label1348.TabIndex = 330
        Label1348.Text = "CFM Alarm Upper Limit:"
        Label1348.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1349
        '
        Label1349.AutoSize = True
        Label1349.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1349.Location = New System.Drawing.Point(268, 99)
        Label1349.Name = "Label1349"
        Label1349.Size = New System.Drawing.Size(168, 13)
        Label1349.TabIndex = 349
        Label1349.Text = "(Delay before entering alarm state)"
        '
        'Label1350
        '
        Label1350.AutoSize = True
        Label1350.Location = New System.Drawing.Point(56, 200)
        Label1350.Name = "Label1350"
        Label1350.Size = New System.Drawing.Size(103, 13)
        Label1350.TabIndex = 331
        Label1350.Text = "CFM Alarm Enabled:"
        Label1350.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1351
        '
        Label1351.AutoSize = True
        Label1351.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1351.Location = New System.Drawing.Point(268, 281)
        Label1351.Name = "Label1351"
        Label1351.Size = New System.Drawing.Size(189, 13)
        Label1351.TabIndex = 355
        Label1351.Text = "(Alarm Triggers if CFM Deviates below)"
        '
        'Label1352
        '
        Label1352.AutoSize = True
        Label1352.Location = New System.Drawing.Point(33, 226)
        Label1352.Name = "Label1352"
        Label1352.Size = New System.Drawing.Size(126, 13)
        Label1352.TabIndex = 332
        Label1352.Text = "CFM Dev. Alarm InDelay:"
        Label1352.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1353
        '
        Label1353.AutoSize = True
        Label1353.Location = New System.Drawing.Point(25, 252)
        Label1353.Name = "Label1353"
        Label1353.Size = New System.Drawing.Size(134, 13)
        Label1353.TabIndex = 333
        Label1353.Text = "CFM Dev. Alarm OutDelay:"
        Label1353.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1354
        '
        Label1354.AutoSize = True
        Label1354.Location = New System.Drawing.Point(16, 278)
        Label1354.Name = "Label1354"
        Label1354.Size = New System.Drawing.Size(143, 13)
        Label1354.TabIndex = 334
        Label1354.Text = "CFM Dev. Alarm Lower Limit:"
        Label1354.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg3CfmAlarmOutDelay
        '
        tbAVC6_vavCfg3CfmAlarmOutDelay.Location = New System.Drawing.Point(162, 119)
        Me.tbAVC6_vavCfg3CfmAlarmOutDelay.Name = "tbAVC6_vavCfg3CfmAlarmOutDelay"
        Me.tbAVC6_vavCfg3CfmAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmAlarmOutDelay.TabIndex = 339
        Me.tbAVC6_vavCfg3CfmAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3CfmAlarmLowerLimit
        '
        tbAVC6_vavCfg3CfmAlarmLowerLimit.Location = New System.Drawing.Point(162, 145)
        Me.tbAVC6_vavCfg3CfmAlarmLowerLimit.Name = "tbAVC6_vavCfg3CfmAlarmLowerLimit"
        Me.tbAVC6_vavCfg3CfmAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmAlarmLowerLimit.TabIndex = 340
        Me.tbAVC6_vavCfg3CfmAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3CfmAlarmUpperLimit
        '
        tbAVC6_vavCfg3CfmAlarmUpperLimit.Location = New System.Drawing.Point(162, 171)
        Me.tbAVC6_vavCfg3CfmAlarmUpperLimit.Name = "tbAVC6_vavCfg3CfmAlarmUpperLimit"
        Me.tbAVC6_vavCfg3CfmAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmAlarmUpperLimit.TabIndex = 341
        Me.tbAVC6_vavCfg3CfmAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3CfmAlarmEnable
        '
        tbAVC6_vavCfg3CfmAlarmEnable.Location = New System.Drawing.Point(162, 197)
        Me.tbAVC6_vavCfg3CfmAlarmEnable.Name = "tbAVC6_vavCfg3CfmAlarmEnable"
        Me.tbAVC6_vavCfg3CfmAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmAlarmEnable.TabIndex = 342
        Me.tbAVC6_vavCfg3CfmAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3CfmDevAlarmInDelay
        '
        tbAVC6_vavCfg3CfmDevAlarmInDelay.Location = New System.Drawing.Point(162, 223)
        Me.tbAVC6_vavCfg3CfmDevAlarmInDelay.Name = "tbAVC6_vavCfg3CfmDevAlarmInDelay"
        Me.tbAVC6_vavCfg3CfmDevAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmDevAlarmInDelay.TabIndex = 343
        Me.tbAVC6_vavCfg3CfmDevAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3CfmDevAlarmOutDelay
        '
        tbAVC6_vavCfg3CfmDevAlarmOutDelay.Location = New System.Drawing.Point(162, 249)
        Me.tbAVC6_vavCfg3CfmDevAlarmOutDelay.Name = "tbAVC6_vavCfg3CfmDevAlarmOutDelay"
        Me.tbAVC6_vavCfg3CfmDevAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmDevAlarmOutDelay.TabIndex = 344
        Me.tbAVC6_vavCfg3CfmDevAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3CfmDevAlarmLowerLimit
        '
        tbAVC6_vavCfg3CfmDevAlarmLowerLimit.Location = New System.Drawing.Point(162, 275)
        Me.tbAVC6_vavCfg3CfmDevAlarmLowerLimit.Name = "tbAVC6_vavCfg3CfmDevAlarmLowerLimit"
        Me.tbAVC6_vavCfg3CfmDevAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmDevAlarmLowerLimit.TabIndex = 345
        Me.tbAVC6_vavCfg3CfmDevAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tpAVC6_EnrgConsAlrm
        '
        Me.tpAVC6_EnrgConsAlrm.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Me.tbAVC6_EnrgConsAlrmOutDelay)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Me.tbAVC6_EnrgConsAlrmInDelay)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Me.tbAVC6_EnrgConsAlrmSashMaxOpenTrigger)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Me.tbAVC6_EnrgConsAlrmPresenceDetectedState)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Me.tbAVC6_EnrgConsAlrmSensorDigitalInput)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Me.tbAVC6_EnrgConsAlrmEnabled)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Me.tbAVC6_EnrgConsAlrmState)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Label1383)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Label1384)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Label1385)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Label1386)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Label1387)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Label1388)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Label1389)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Label1390)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Label1391)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Label1392)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Label1393)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Label1394)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Label1395)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Label1396)
        Me.tpAVC6_EnrgConsAlrm.Location = New System.Drawing.Point(4, 25)
        Me.tpAVC6_EnrgConsAlrm.Name = "tpAVC6_EnrgConsAlrm"
        Me.tpAVC6_EnrgConsAlrm.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_EnrgConsAlrm.Size = New System.Drawing.Size(501, 571)
        Me.tpAVC6_EnrgConsAlrm.TabIndex = 10
        Me.tpAVC6_EnrgConsAlrm.Text = "Energy Conservation"
        '
        'tbAVC6_EnrgConsAlrmOutDelay
        '
        tbAVC6_EnrgConsAlrmOutDelay.Location = New System.Drawing.Point(162, 171)
        Me.tbAVC6_EnrgConsAlrmOutDelay.Name = "tbAVC6_EnrgConsAlrmOutDelay"
        Me.tbAVC6_EnrgConsAlrmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_EnrgConsAlrmOutDelay.TabIndex = 43
        Me.tbAVC6_EnrgConsAlrmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_EnrgConsAlrmInDelay
        '
        tbAVC6_EnrgConsAlrmInDelay.Location = New System.Drawing.Point(162, 145)
        Me.tbAVC6_EnrgConsAlrmInDelay.Name = "tbAVC6_EnrgConsAlrmInDelay"
        Me.tbAVC6_EnrgConsAlrmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_EnrgConsAlrmInDelay.TabIndex = 42
        Me.tbAVC6_EnrgConsAlrmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_EnrgConsAlrmSashMaxOpenTrigger
        '
        tbAVC6_EnrgConsAlrmSashMaxOpenTrigger.Location = New System.Drawing.Point(162, 119)
        Me.tbAVC6_EnrgConsAlrmSashMaxOpenTrigger.Name = "tbAVC6_EnrgConsAlrmSashMaxOpenTrigger"
        Me.tbAVC6_EnrgConsAlrmSashMaxOpenTrigger.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_EnrgConsAlrmSashMaxOpenTrigger.TabIndex = 41
        Me.tbAVC6_EnrgConsAlrmSashMaxOpenTrigger.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_EnrgConsAlrmPresenceDetectedState
        '
        tbAVC6_EnrgConsAlrmPresenceDetectedState.Location = New System.Drawing.Point(162, 93)
        Me.tbAVC6_EnrgConsAlrmPresenceDetectedState.Name = "tbAVC6_EnrgConsAlrmPresenceDetectedState"
        Me.tbAVC6_EnrgConsAlrmPresenceDetectedState.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_EnrgConsAlrmPresenceDetectedState.TabIndex = 40
        Me.tbAVC6_EnrgConsAlrmPresenceDetectedState.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_EnrgConsAlrmSensorDigitalInput
        '
        tbAVC6_EnrgConsAlrmSensorDigitalInput.Location = New System.Drawing.Point(162, 67)
        Me.tbAVC6_EnrgConsAlrmSensorDigitalInput.Name = "tbAVC6_EnrgConsAlrmSensorDigitalInput"
        Me.tbAVC6_EnrgConsAlrmSensorDigitalInput.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_EnrgConsAlrmSensorDigitalInput.TabIndex = 39
        Me.tbAVC6_EnrgConsAlrmSensorDigitalInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_EnrgConsAlrmEnabled
        '
        tbAVC6_EnrgConsAlrmEnabled.Location = New System.Drawing.Point(162, 41)
        Me.tbAVC6_EnrgConsAlrmEnabled.Name = "tbAVC6_EnrgConsAlrmEnabled"
        Me.tbAVC6_EnrgConsAlrmEnabled.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_EnrgConsAlrmEnabled.TabIndex = 38
        Me.tbAVC6_EnrgConsAlrmEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_EnrgConsAlrmState
        '
        tbAVC6_EnrgConsAlrmState.Location = New System.Drawing.Point(162, 15)
        Me.tbAVC6_EnrgConsAlrmState.Name = "tbAVC6_EnrgConsAlrmState"
        Me.tbAVC6_EnrgConsAlrmState.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_EnrgConsAlrmState.TabIndex = 37
        Me.tbAVC6_EnrgConsAlrmState.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1383
        '
        Label1383.AutoSize = True
        Label1383.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1383.Location = New System.Drawing.Point(268, 174)
        Label1383.Name = "Label1383"
        Label1383.Size = New System.Drawing.Size(129, 13)
        Label1383.TabIndex = 36
        Label1383.Text = "(Delay before alarm stops)"
        '
        'Label1384
        '
        Label1384.AutoSize = True
        Label1384.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1384.Location = New System.Drawing.Point(268, 148)
        Label1384.Name = "Label1384"
        Label1384.Size = New System.Drawing.Size(135, 13)
        Label1384.TabIndex = 35
        Label1384.Text = "(Delay before alarm begins)"
        '
        'Label1385
        '
        Label1385.AutoSize = True
        Label1385.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1385.Location = New System.Drawing.Point(268, 122)
        Label1385.Name = "Label1385"
        Label1385.Size = New System.Drawing.Size(148, 13)
        Label1385.TabIndex = 34
        Label1385.Text = "(Sash position to trigger alarm)"
        '
        'Label1386
        '
        Label1386.AutoSize = True
        Label1386.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1386.Location = New System.Drawing.Point(268, 96)
        Label1386.Name = "Label1386"
        Label1386.Size = New System.Drawing.Size(120, 13)
        Label1386.TabIndex = 33
        Label1386.Text = "(If the alarm is detected)"
        '
        'Label1387
        '
        Label1387.AutoSize = True
        Label1387.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1387.Location = New System.Drawing.Point(268, 70)
        Label1387.Name = "Label1387"
        Label1387.Size = New System.Drawing.Size(163, 13)
        Label1387.TabIndex = 32
        Label1387.Text = "(If the alarm sensor is connected)"
        '
        'Label1388
        '
        Label1388.AutoSize = True
        Label1388.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1388.Location = New System.Drawing.Point(268, 44)
        Label1388.Name = "Label1388"
        Label1388.Size = New System.Drawing.Size(106, 13)
        Label1388.TabIndex = 31
        Label1388.Text = "(1 if enabled, 0 if not)"
        '
        'Label1389
        '
        Label1389.AutoSize = True
        Label1389.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1389.Location = New System.Drawing.Point(268, 18)
        Label1389.Name = "Label1389"
        Label1389.Size = New System.Drawing.Size(67, 13)
        Label1389.TabIndex = 30
        Label1389.Text = "(Alarm State)"
        '
        'Label1390
        '
        Label1390.AutoSize = True
        Label1390.Location = New System.Drawing.Point(79, 174)
        Label1390.Name = "Label1390"
        Label1390.Size = New System.Drawing.Size(83, 13)
        Label1390.TabIndex = 29
        Label1390.Text = "Alarm OutDelay:"
        '
        'Label1391
        '
        Label1391.AutoSize = True
        Label1391.Location = New System.Drawing.Point(84, 44)
        Label1391.Name = "Label1391"
        Label1391.Size = New System.Drawing.Size(78, 13)
        Label1391.TabIndex = 28
        Label1391.Text = "Alarm Enabled:"
        '
        'Label1392
        '
        Label1392.AutoSize = True
        Label1392.Location = New System.Drawing.Point(11, 122)
        Label1392.Name = "Label1392"
        Label1392.Size = New System.Drawing.Size(151, 13)
        Label1392.TabIndex = 27
        Label1392.Text = "Alarm Sash Max Open Trigger:"
        '
        'Label1393
        '
        Label1393.AutoSize = True
        Label1393.Location = New System.Drawing.Point(3, 96)
        Label1393.Name = "Label1393"
        Label1393.Size = New System.Drawing.Size(159, 13)
        Label1393.TabIndex = 26
        Label1393.Text = "Alarm Presence Detected State:"
        '
        'Label1394
        '
        Label1394.AutoSize = True
        Label1394.Location = New System.Drawing.Point(31, 70)
        Label1394.Name = "Label1394"
        Label1394.Size = New System.Drawing.Size(131, 13)
        Label1394.TabIndex = 25
        Label1394.Text = "Alarm Sensor Digital Input:"
        '
        'Label1395
        '
        Label1395.AutoSize = True
        Label1395.Location = New System.Drawing.Point(87, 148)
        Label1395.Name = "Label1395"
        Label1395.Size = New System.Drawing.Size(75, 13)
        Label1395.TabIndex = 24
        Label1395.Text = "Alarm InDelay:"
        '
        'Label1396
        '
        Label1396.AutoSize = True
        Label1396.Location = New System.Drawing.Point(98, 18)
        Label1396.Name = "Label1396"
        Label1396.Size = New System.Drawing.Size(64, 13)
        Label1396.TabIndex = 23
        Label1396.Text = "Alarm State:"
        '
        'Label50
        '
        Label50.AutoSize = True
        Label50.Location = New System.Drawing.Point(188, 741)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(45, 13)
        Label50.TabIndex = 30
        Label50.Text = "Label50"
        Label50.Visible = False
        '
        'Label1604
        '
        Label1604.AutoSize = True
        Label1604.Location = New System.Drawing.Point(813, 771)
        Label1604.Name = "Label1604"
        Label1604.Size = New System.Drawing.Size(57, 13)
        Label1604.TabIndex = 31
        Label1604.Text = "Label1604"
        Label1604.Visible = False
        '
        'cbSyncPages
        '
        cbSyncPages.AutoSize = True
        cbSyncPages.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbSyncPages.Location = New System.Drawing.Point(904, 741)
        Me.cbSyncPages.Name = "cbSyncPages"
        Me.cbSyncPages.Size = New System.Drawing.Size(83, 17)
        Me.cbSyncPages.TabIndex = 32
        Me.cbSyncPages.Text = "Sync Pages"
        Me.cbSyncPages.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbSyncPages.UseVisualStyleBackColor = True
        '
        'cbEncryptOutputFile
        '
        cbEncryptOutputFile.AutoSize = True
        cbEncryptOutputFile.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbEncryptOutputFile.Location = New System.Drawing.Point(871, 764)
        Me.cbEncryptOutputFile.Name = "cbEncryptOutputFile"
        Me.cbEncryptOutputFile.Size = New System.Drawing.Size(116, 17)
        Me.cbEncryptOutputFile.TabIndex = 33
        Me.cbEncryptOutputFile.Text = "Encrypt Output File"
        Me.cbEncryptOutputFile.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbEncryptOutputFile.UseVisualStyleBackColor = True
        '
        'btnCreateOutputFile
        '
        Me.btnCreateOutputFile.Location = New System.Drawing.Point(1005, 741)
        Me.btnCreateOutputFile.Name = "btnCreateOutputFile"
        Me.btnCreateOutputFile.Size = New System.Drawing.Size(151, 40)
        Me.btnCreateOutputFile.TabIndex = 34
        Me.btnCreateOutputFile.Text = "Create Converted Config File"
        Me.btnCreateOutputFile.UseVisualStyleBackColor = True

    End Sub

End Class
