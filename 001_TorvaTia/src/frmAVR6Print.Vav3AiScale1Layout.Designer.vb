Partial Class frmAVR6Print
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'tbAVC6_vavCfg3CfmDevAlarmEnable
        '
        Me.tbAVC6_vavCfg3CfmDevAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1327
        '
        Me.Label1327.AutoSize = True
        Me.Label1327.Location = New System.Drawing.Point(107, 464)
        Me.Label1327.Name = "Label1327"
        Me.Label1327.Size = New System.Drawing.Size(94, 13)
        Me.Label1327.TabIndex = 445
        Me.Label1327.Text = "FV Alarm Enabled:"
        Me.Label1327.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg3FvAlarmInDelay
        '
        Me.tbAVC6_vavCfg3FvAlarmInDelay.Location = New System.Drawing.Point(204, 357)
        Me.tbAVC6_vavCfg3FvAlarmInDelay.Name = "tbAVC6_vavCfg3FvAlarmInDelay"
        Me.tbAVC6_vavCfg3FvAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3FvAlarmInDelay.TabIndex = 433
        Me.tbAVC6_vavCfg3FvAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1328
        '
        Me.Label1328.AutoSize = True
        Me.Label1328.Location = New System.Drawing.Point(93, 438)
        Me.Label1328.Name = "Label1328"
        Me.Label1328.Size = New System.Drawing.Size(108, 13)
        Me.Label1328.TabIndex = 444
        Me.Label1328.Text = "FV Alarm Upper Limit:"
        Me.Label1328.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg3FvAlarmOutDelay
        '
        Me.tbAVC6_vavCfg3FvAlarmOutDelay.Location = New System.Drawing.Point(204, 383)
        Me.tbAVC6_vavCfg3FvAlarmOutDelay.Name = "tbAVC6_vavCfg3FvAlarmOutDelay"
        Me.tbAVC6_vavCfg3FvAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3FvAlarmOutDelay.TabIndex = 434
        Me.tbAVC6_vavCfg3FvAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1329
        '
        Me.Label1329.AutoSize = True
        Me.Label1329.Location = New System.Drawing.Point(96, 412)
        Me.Label1329.Name = "Label1329"
        Me.Label1329.Size = New System.Drawing.Size(105, 13)
        Me.Label1329.TabIndex = 443
        Me.Label1329.Text = "FV Alarm Lower Limit"
        Me.Label1329.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg3FvAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg3FvAlarmLowerLimit.Location = New System.Drawing.Point(204, 409)
        Me.tbAVC6_vavCfg3FvAlarmLowerLimit.Name = "tbAVC6_vavCfg3FvAlarmLowerLimit"
        Me.tbAVC6_vavCfg3FvAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3FvAlarmLowerLimit.TabIndex = 435
        Me.tbAVC6_vavCfg3FvAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1330
        '
        Me.Label1330.AutoSize = True
        Me.Label1330.Location = New System.Drawing.Point(102, 386)
        Me.Label1330.Name = "Label1330"
        Me.Label1330.Size = New System.Drawing.Size(99, 13)
        Me.Label1330.TabIndex = 442
        Me.Label1330.Text = "FV Alarm OutDelay:"
        Me.Label1330.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg3FvAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg3FvAlarmUpperLimit.Location = New System.Drawing.Point(204, 435)
        Me.tbAVC6_vavCfg3FvAlarmUpperLimit.Name = "tbAVC6_vavCfg3FvAlarmUpperLimit"
        Me.tbAVC6_vavCfg3FvAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3FvAlarmUpperLimit.TabIndex = 436
        Me.tbAVC6_vavCfg3FvAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3FvAlarmEnable
        '
        Me.tbAVC6_vavCfg3FvAlarmEnable.Location = New System.Drawing.Point(204, 461)
        Me.tbAVC6_vavCfg3FvAlarmEnable.Name = "tbAVC6_vavCfg3FvAlarmEnable"
        Me.tbAVC6_vavCfg3FvAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3FvAlarmEnable.TabIndex = 437
        Me.tbAVC6_vavCfg3FvAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3FvDevAlarmInDelay
        '
        Me.tbAVC6_vavCfg3FvDevAlarmInDelay.Location = New System.Drawing.Point(204, 487)
        Me.tbAVC6_vavCfg3FvDevAlarmInDelay.Name = "tbAVC6_vavCfg3FvDevAlarmInDelay"
        Me.tbAVC6_vavCfg3FvDevAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3FvDevAlarmInDelay.TabIndex = 438
        Me.tbAVC6_vavCfg3FvDevAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3FvDevAlarmOutDelay
        '
        Me.tbAVC6_vavCfg3FvDevAlarmOutDelay.Location = New System.Drawing.Point(204, 513)
        Me.tbAVC6_vavCfg3FvDevAlarmOutDelay.Name = "tbAVC6_vavCfg3FvDevAlarmOutDelay"
        Me.tbAVC6_vavCfg3FvDevAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3FvDevAlarmOutDelay.TabIndex = 439
        Me.tbAVC6_vavCfg3FvDevAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3FvDevAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg3FvDevAlarmLowerLimit.Location = New System.Drawing.Point(204, 539)
        Me.tbAVC6_vavCfg3FvDevAlarmLowerLimit.Name = "tbAVC6_vavCfg3FvDevAlarmLowerLimit"
        Me.tbAVC6_vavCfg3FvDevAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3FvDevAlarmLowerLimit.TabIndex = 440
        Me.tbAVC6_vavCfg3FvDevAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3FvDevAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg3FvDevAlarmUpperLimit.Location = New System.Drawing.Point(204, 565)
        Me.tbAVC6_vavCfg3FvDevAlarmUpperLimit.Name = "tbAVC6_vavCfg3FvDevAlarmUpperLimit"
        Me.tbAVC6_vavCfg3FvDevAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3FvDevAlarmUpperLimit.TabIndex = 441
        Me.tbAVC6_vavCfg3FvDevAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1331
        '
        Me.Label1331.AutoSize = True
        Me.Label1331.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1331.Location = New System.Drawing.Point(310, 311)
        Me.Label1331.Name = "Label1331"
        Me.Label1331.Size = New System.Drawing.Size(191, 13)
        Me.Label1331.TabIndex = 429
        Me.Label1331.Text = "(Alarm Triggers if CFM Deviates above)"
        '
        'Label1332
        '
        Me.Label1332.AutoSize = True
        Me.Label1332.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1332.Location = New System.Drawing.Point(310, 77)
        Me.Label1332.Name = "Label1332"
        Me.Label1332.Size = New System.Drawing.Size(120, 13)
        Me.Label1332.TabIndex = 418
        Me.Label1332.Text = "(Maximum CFM Volume)"
        '
        'tbAVC6_vavCfg3CfmDevAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg3CfmDevAlarmUpperLimit.Location = New System.Drawing.Point(204, 305)
        Me.tbAVC6_vavCfg3CfmDevAlarmUpperLimit.Name = "tbAVC6_vavCfg3CfmDevAlarmUpperLimit"
        Me.tbAVC6_vavCfg3CfmDevAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmDevAlarmUpperLimit.TabIndex = 428
        Me.tbAVC6_vavCfg3CfmDevAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1333
        '
        Me.Label1333.AutoSize = True
        Me.Label1333.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1333.Location = New System.Drawing.Point(310, 51)
        Me.Label1333.Name = "Label1333"
        Me.Label1333.Size = New System.Drawing.Size(117, 13)
        Me.Label1333.TabIndex = 417
        Me.Label1333.Text = "(Minimum CFM Volume)"
        '
        'Label1334
        '
        Me.Label1334.AutoSize = True
        Me.Label1334.Location = New System.Drawing.Point(58, 308)
        Me.Label1334.Name = "Label1334"
        Me.Label1334.Size = New System.Drawing.Size(143, 13)
        Me.Label1334.TabIndex = 427
        Me.Label1334.Text = "CFM Dev. Alarm Upper Limit:"
        Me.Label1334.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1335
        '
        Me.Label1335.AutoSize = True
        Me.Label1335.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1335.Location = New System.Drawing.Point(310, 22)
        Me.Label1335.Name = "Label1335"
        Me.Label1335.Size = New System.Drawing.Size(81, 13)
        Me.Label1335.TabIndex = 416
        Me.Label1335.Text = "(Alarm Setpoint)"
        '
        'Label1336
        '
        Me.Label1336.AutoSize = True
        Me.Label1336.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1336.Location = New System.Drawing.Point(310, 129)
        Me.Label1336.Name = "Label1336"
        Me.Label1336.Size = New System.Drawing.Size(160, 13)
        Me.Label1336.TabIndex = 426
        Me.Label1336.Text = "(Delay before exiting alarm state)"
        '
        'tbAVC6_vavCfg3CfmMaxVol
        '
        Me.tbAVC6_vavCfg3CfmMaxVol.Location = New System.Drawing.Point(204, 71)
        Me.tbAVC6_vavCfg3CfmMaxVol.Name = "tbAVC6_vavCfg3CfmMaxVol"
        Me.tbAVC6_vavCfg3CfmMaxVol.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmMaxVol.TabIndex = 407
        Me.tbAVC6_vavCfg3CfmMaxVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1337
        '
        Me.Label1337.AutoSize = True
        Me.Label1337.Location = New System.Drawing.Point(152, 22)
        Me.Label1337.Name = "Label1337"
        Me.Label1337.Size = New System.Drawing.Size(49, 13)
        Me.Label1337.TabIndex = 394
        Me.Label1337.Text = "Setpoint:"
        '
        'Label1338
        '
        Me.Label1338.AutoSize = True
        Me.Label1338.Location = New System.Drawing.Point(87, 48)
        Me.Label1338.Name = "Label1338"
        Me.Label1338.Size = New System.Drawing.Size(114, 13)
        Me.Label1338.TabIndex = 395
        Me.Label1338.Text = "CFM Minimum Volume:"
        Me.Label1338.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1339
        '
        Me.Label1339.AutoSize = True
        Me.Label1339.Location = New System.Drawing.Point(84, 74)
        Me.Label1339.Name = "Label1339"
        Me.Label1339.Size = New System.Drawing.Size(117, 13)
        Me.Label1339.TabIndex = 396
        Me.Label1339.Text = "CFM Maximum Volume:"
        Me.Label1339.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg3Setpoint
        '
        Me.tbAVC6_vavCfg3Setpoint.Location = New System.Drawing.Point(204, 19)
        Me.tbAVC6_vavCfg3Setpoint.Name = "tbAVC6_vavCfg3Setpoint"
        Me.tbAVC6_vavCfg3Setpoint.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3Setpoint.TabIndex = 405
        Me.tbAVC6_vavCfg3Setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3CfmMinVol
        '
        Me.tbAVC6_vavCfg3CfmMinVol.Location = New System.Drawing.Point(204, 45)
        Me.tbAVC6_vavCfg3CfmMinVol.Name = "tbAVC6_vavCfg3CfmMinVol"
        Me.tbAVC6_vavCfg3CfmMinVol.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmMinVol.TabIndex = 406
        Me.tbAVC6_vavCfg3CfmMinVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1340
        '
        Me.Label1340.AutoSize = True
        Me.Label1340.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1340.Location = New System.Drawing.Point(310, 259)
        Me.Label1340.Name = "Label1340"
        Me.Label1340.Size = New System.Drawing.Size(160, 13)
        Me.Label1340.TabIndex = 424
        Me.Label1340.Text = "(Delay before exiting alarm state)"
        '
        'tbAVC6_vavCfg3CfmAlarmInDelay
        '
        Me.tbAVC6_vavCfg3CfmAlarmInDelay.Location = New System.Drawing.Point(204, 97)
        Me.tbAVC6_vavCfg3CfmAlarmInDelay.Name = "tbAVC6_vavCfg3CfmAlarmInDelay"
        Me.tbAVC6_vavCfg3CfmAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmAlarmInDelay.TabIndex = 408
        Me.tbAVC6_vavCfg3CfmAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1341
        '
        Me.Label1341.AutoSize = True
        Me.Label1341.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1341.Location = New System.Drawing.Point(310, 233)
        Me.Label1341.Name = "Label1341"
        Me.Label1341.Size = New System.Drawing.Size(168, 13)
        Me.Label1341.TabIndex = 423
        Me.Label1341.Text = "(Delay before entering alarm state)"
        '
        'Label1342
        '
        Me.Label1342.AutoSize = True
        Me.Label1342.Location = New System.Drawing.Point(101, 100)
        Me.Label1342.Name = "Label1342"
        Me.Label1342.Size = New System.Drawing.Size(100, 13)
        Me.Label1342.TabIndex = 397
        Me.Label1342.Text = "CFM Alarm InDelay:"
        Me.Label1342.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1343
        '
        Me.Label1343.AutoSize = True
        Me.Label1343.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1343.Location = New System.Drawing.Point(310, 207)
        Me.Label1343.Name = "Label1343"
        Me.Label1343.Size = New System.Drawing.Size(106, 13)
        Me.Label1343.TabIndex = 422
        Me.Label1343.Text = "(1 if enabled, 0 if not)"
        '
        'Label1344
        '
        Me.Label1344.AutoSize = True
        Me.Label1344.Location = New System.Drawing.Point(93, 126)
        Me.Label1344.Name = "Label1344"
        Me.Label1344.Size = New System.Drawing.Size(108, 13)
        Me.Label1344.TabIndex = 398
        Me.Label1344.Text = "CFM Alarm OutDelay:"
        Me.Label1344.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1345
        '
        Me.Label1345.AutoSize = True
        Me.Label1345.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1345.Location = New System.Drawing.Point(310, 181)
        Me.Label1345.Name = "Label1345"
        Me.Label1345.Size = New System.Drawing.Size(189, 13)
        Me.Label1345.TabIndex = 421
        Me.Label1345.Text = "(Alarm Triggers if CFM rises above this)"
        '
        'Label1346
        '
        Me.Label1346.AutoSize = True
        Me.Label1346.Location = New System.Drawing.Point(84, 152)
        Me.Label1346.Name = "Label1346"
        Me.Label1346.Size = New System.Drawing.Size(117, 13)
        Me.Label1346.TabIndex = 399
        Me.Label1346.Text = "CFM Alarm Lower Limit:"
        Me.Label1346.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1347
        '
        Me.Label1347.AutoSize = True
        Me.Label1347.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1347.Location = New System.Drawing.Point(310, 155)
        Me.Label1347.Name = "Label1347"
        Me.Label1347.Size = New System.Drawing.Size(184, 13)
        Me.Label1347.TabIndex = 420
        Me.Label1347.Text = "(Alarm Triggers if CFM falls below this)"
        '
        'Label1348
        '
        Me.Label1348.AutoSize = True
        Me.Label1348.Location = New System.Drawing.Point(84, 178)
        Me.Label1348.Name = "Label1348"
        Me.Label1348.Size = New System.Drawing.Size(117, 13)
        Me.Label1348.TabIndex = 400
        Me.Label1348.Text = "CFM Alarm Upper Limit:"
        Me.Label1348.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1349
        '
        Me.Label1349.AutoSize = True
        Me.Label1349.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1349.Location = New System.Drawing.Point(310, 103)
        Me.Label1349.Name = "Label1349"
        Me.Label1349.Size = New System.Drawing.Size(168, 13)
        Me.Label1349.TabIndex = 419
        Me.Label1349.Text = "(Delay before entering alarm state)"
        '
        'Label1350
        '
        Me.Label1350.AutoSize = True
        Me.Label1350.Location = New System.Drawing.Point(98, 204)
        Me.Label1350.Name = "Label1350"
        Me.Label1350.Size = New System.Drawing.Size(103, 13)
        Me.Label1350.TabIndex = 401
        Me.Label1350.Text = "CFM Alarm Enabled:"
        Me.Label1350.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1351
        '
        Me.Label1351.AutoSize = True
        Me.Label1351.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1351.Location = New System.Drawing.Point(310, 285)
        Me.Label1351.Name = "Label1351"
        Me.Label1351.Size = New System.Drawing.Size(189, 13)
        Me.Label1351.TabIndex = 425
        Me.Label1351.Text = "(Alarm Triggers if CFM Deviates below)"
        '
        'Label1352
        '
        Me.Label1352.AutoSize = True
        Me.Label1352.Location = New System.Drawing.Point(75, 230)
        Me.Label1352.Name = "Label1352"
        Me.Label1352.Size = New System.Drawing.Size(126, 13)
        Me.Label1352.TabIndex = 402
        Me.Label1352.Text = "CFM Dev. Alarm InDelay:"
        Me.Label1352.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1353
        '
        Me.Label1353.AutoSize = True
        Me.Label1353.Location = New System.Drawing.Point(67, 256)
        Me.Label1353.Name = "Label1353"
        Me.Label1353.Size = New System.Drawing.Size(134, 13)
        Me.Label1353.TabIndex = 403
        Me.Label1353.Text = "CFM Dev. Alarm OutDelay:"
        Me.Label1353.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1354
        '
        Me.Label1354.AutoSize = True
        Me.Label1354.Location = New System.Drawing.Point(58, 282)
        Me.Label1354.Name = "Label1354"
        Me.Label1354.Size = New System.Drawing.Size(143, 13)
        Me.Label1354.TabIndex = 404
        Me.Label1354.Text = "CFM Dev. Alarm Lower Limit:"
        Me.Label1354.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg3CfmAlarmOutDelay
        '
        Me.tbAVC6_vavCfg3CfmAlarmOutDelay.Location = New System.Drawing.Point(204, 123)
        Me.tbAVC6_vavCfg3CfmAlarmOutDelay.Name = "tbAVC6_vavCfg3CfmAlarmOutDelay"
        Me.tbAVC6_vavCfg3CfmAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmAlarmOutDelay.TabIndex = 409
        Me.tbAVC6_vavCfg3CfmAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3CfmAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg3CfmAlarmLowerLimit.Location = New System.Drawing.Point(204, 149)
        Me.tbAVC6_vavCfg3CfmAlarmLowerLimit.Name = "tbAVC6_vavCfg3CfmAlarmLowerLimit"
        Me.tbAVC6_vavCfg3CfmAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmAlarmLowerLimit.TabIndex = 410
        Me.tbAVC6_vavCfg3CfmAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3CfmAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg3CfmAlarmUpperLimit.Location = New System.Drawing.Point(204, 175)
        Me.tbAVC6_vavCfg3CfmAlarmUpperLimit.Name = "tbAVC6_vavCfg3CfmAlarmUpperLimit"
        Me.tbAVC6_vavCfg3CfmAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmAlarmUpperLimit.TabIndex = 411
        Me.tbAVC6_vavCfg3CfmAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3CfmAlarmEnable
        '
        Me.tbAVC6_vavCfg3CfmAlarmEnable.Location = New System.Drawing.Point(204, 201)
        Me.tbAVC6_vavCfg3CfmAlarmEnable.Name = "tbAVC6_vavCfg3CfmAlarmEnable"
        Me.tbAVC6_vavCfg3CfmAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmAlarmEnable.TabIndex = 412
        Me.tbAVC6_vavCfg3CfmAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3CfmDevAlarmInDelay
        '
        Me.tbAVC6_vavCfg3CfmDevAlarmInDelay.Location = New System.Drawing.Point(204, 227)
        Me.tbAVC6_vavCfg3CfmDevAlarmInDelay.Name = "tbAVC6_vavCfg3CfmDevAlarmInDelay"
        Me.tbAVC6_vavCfg3CfmDevAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmDevAlarmInDelay.TabIndex = 413
        Me.tbAVC6_vavCfg3CfmDevAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3CfmDevAlarmOutDelay
        '
        Me.tbAVC6_vavCfg3CfmDevAlarmOutDelay.Location = New System.Drawing.Point(204, 253)
        Me.tbAVC6_vavCfg3CfmDevAlarmOutDelay.Name = "tbAVC6_vavCfg3CfmDevAlarmOutDelay"
        Me.tbAVC6_vavCfg3CfmDevAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmDevAlarmOutDelay.TabIndex = 414
        Me.tbAVC6_vavCfg3CfmDevAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3CfmDevAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg3CfmDevAlarmLowerLimit.Location = New System.Drawing.Point(204, 279)
        Me.tbAVC6_vavCfg3CfmDevAlarmLowerLimit.Name = "tbAVC6_vavCfg3CfmDevAlarmLowerLimit"
        Me.tbAVC6_vavCfg3CfmDevAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmDevAlarmLowerLimit.TabIndex = 415
        Me.tbAVC6_vavCfg3CfmDevAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gbAiScale1
        '
        Me.gbAiScale1.BackColor = System.Drawing.SystemColors.Window
        Me.gbAiScale1.Controls.Add(Me.Label831)
        Me.gbAiScale1.Controls.Add(Me.tbAVC6_aiScale1_Vref)
        Me.gbAiScale1.Controls.Add(Me.Label832)
        Me.gbAiScale1.Controls.Add(Me.Label833)
        Me.gbAiScale1.Controls.Add(Me.tbAVC6_aiScale1_PrimaryCal2y)
        Me.gbAiScale1.Controls.Add(Me.Label834)
        Me.gbAiScale1.Controls.Add(Me.Label835)
        Me.gbAiScale1.Controls.Add(Me.Label836)
        Me.gbAiScale1.Controls.Add(Me.Label837)
        Me.gbAiScale1.Controls.Add(Me.Label838)
        Me.gbAiScale1.Controls.Add(Me.Label839)
        Me.gbAiScale1.Controls.Add(Me.Label840)
        Me.gbAiScale1.Controls.Add(Me.Label841)
        Me.gbAiScale1.Controls.Add(Me.Label842)
        Me.gbAiScale1.Controls.Add(Me.Label843)
        Me.gbAiScale1.Controls.Add(Me.Label844)
        Me.gbAiScale1.Controls.Add(Me.Label845)
        Me.gbAiScale1.Controls.Add(Me.Label846)
        Me.gbAiScale1.Controls.Add(Me.Label847)
        Me.gbAiScale1.Controls.Add(Me.Label848)
        Me.gbAiScale1.Controls.Add(Me.Label849)
        Me.gbAiScale1.Controls.Add(Me.tbAVC6_aiScale1_MaxInput)
        Me.gbAiScale1.Controls.Add(Me.tbAVC6_aiScale1_MinInput)
        Me.gbAiScale1.Controls.Add(Me.tbAVC6_aiScale1_SecondaryCal2y)
        Me.gbAiScale1.Controls.Add(Me.tbAVC6_aiScale1_SecondaryCal2x)
        Me.gbAiScale1.Controls.Add(Me.tbAVC6_aiScale1_SecondaryCal1y)
        Me.gbAiScale1.Controls.Add(Me.tbAVC6_aiScale1_TypeP4)
        Me.gbAiScale1.Controls.Add(Me.tbAVC6_aiScale1_TypeP3)
        Me.gbAiScale1.Controls.Add(Me.tbAVC6_aiScale1_TypeP2)
        Me.gbAiScale1.Controls.Add(Me.tbAVC6_aiScale1_TypeP1)
        Me.gbAiScale1.Controls.Add(Me.tbAVC6_aiScale1_Type)
        Me.gbAiScale1.Controls.Add(Me.tbAVC6_aiScale1_PrimaryCal2x)
        Me.gbAiScale1.Controls.Add(Me.tbAVC6_aiScale1_PrimaryCal1y)
        Me.gbAiScale1.Controls.Add(Me.tbAVC6_aiScale1_PrimaryCal1x)
        Me.gbAiScale1.Controls.Add(Me.tbAVC6_aiScale1_FullScaleInput)
        Me.gbAiScale1.Controls.Add(Me.tbAVC6_aiScale1_SecondaryCal1x)
        Me.gbAiScale1.Controls.Add(Me.Label850)
        Me.gbAiScale1.Controls.Add(Me.Label851)
        Me.gbAiScale1.Controls.Add(Me.Label852)
        Me.gbAiScale1.Controls.Add(Me.Label853)
        Me.gbAiScale1.Controls.Add(Me.Label854)
        Me.gbAiScale1.Controls.Add(Me.Label855)
        Me.gbAiScale1.Controls.Add(Me.Label856)
        Me.gbAiScale1.Controls.Add(Me.Label857)
        Me.gbAiScale1.Controls.Add(Me.Label858)
        Me.gbAiScale1.Controls.Add(Me.Label859)
        Me.gbAiScale1.Controls.Add(Me.Label860)
        Me.gbAiScale1.Controls.Add(Me.Label861)
        Me.gbAiScale1.Controls.Add(Me.Label862)
        Me.gbAiScale1.Controls.Add(Me.Label863)
        Me.gbAiScale1.Controls.Add(Me.Label864)
        Me.gbAiScale1.Location = New System.Drawing.Point(125, 96)
        Me.gbAiScale1.Name = "gbAiScale1"
        Me.gbAiScale1.Size = New System.Drawing.Size(543, 482)
        Me.gbAiScale1.TabIndex = 4
        Me.gbAiScale1.TabStop = False
        Me.gbAiScale1.Text = "Analog Input 1 Scale"
        Me.gbAiScale1.Visible = False
        '
        'Label831
        '
        Me.Label831.AutoSize = True
        Me.Label831.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label831.Location = New System.Drawing.Point(317, 48)
        Me.Label831.Name = "Label831"
        Me.Label831.Size = New System.Drawing.Size(104, 13)
        Me.Label831.TabIndex = 132
        Me.Label831.Text = "(Analog Input VREF)"
        '
        'tbAVC6_aiScale1_Vref
        '
        Me.tbAVC6_aiScale1_Vref.Location = New System.Drawing.Point(199, 45)
        Me.tbAVC6_aiScale1_Vref.Name = "tbAVC6_aiScale1_Vref"
        Me.tbAVC6_aiScale1_Vref.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_Vref.TabIndex = 131
        Me.tbAVC6_aiScale1_Vref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label832
        '
        Me.Label832.AutoSize = True
        Me.Label832.Location = New System.Drawing.Point(152, 48)
        Me.Label832.Name = "Label832"
        Me.Label832.Size = New System.Drawing.Size(38, 13)
        Me.Label832.TabIndex = 130
        Me.Label832.Text = "VREF:"
        '
        'Label833
        '
        Me.Label833.AutoSize = True
        Me.Label833.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label833.Location = New System.Drawing.Point(317, 155)
        Me.Label833.Name = "Label833"
        Me.Label833.Size = New System.Drawing.Size(153, 13)
        Me.Label833.TabIndex = 129
        Me.Label833.Text = "(Primary Point 2 - Y Coordinate)"
        '
        'tbAVC6_aiScale1_PrimaryCal2y
        '
        Me.tbAVC6_aiScale1_PrimaryCal2y.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_aiScale1_PrimaryCal2y.Location = New System.Drawing.Point(199, 149)
        Me.tbAVC6_aiScale1_PrimaryCal2y.Name = "tbAVC6_aiScale1_PrimaryCal2y"
        Me.tbAVC6_aiScale1_PrimaryCal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_PrimaryCal2y.TabIndex = 128
        Me.tbAVC6_aiScale1_PrimaryCal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label834
        '
        Me.Label834.AutoSize = True
        Me.Label834.Location = New System.Drawing.Point(56, 150)
        Me.Label834.Name = "Label834"
        Me.Label834.Size = New System.Drawing.Size(137, 13)
        Me.Label834.TabIndex = 127
        Me.Label834.Text = "Primary Calibration Point 2y:"
        '
        'Label835
        '
        Me.Label835.AutoSize = True
        Me.Label835.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label835.Location = New System.Drawing.Point(317, 441)
        Me.Label835.Name = "Label835"
        Me.Label835.Size = New System.Drawing.Size(206, 13)
        Me.Label835.TabIndex = 126
        Me.Label835.Text = "(Max. Input on the Analog Input 1 channel)"
        '
        'Label836
        '
        Me.Label836.AutoSize = True
        Me.Label836.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label836.Location = New System.Drawing.Point(317, 415)
        Me.Label836.Name = "Label836"
        Me.Label836.Size = New System.Drawing.Size(206, 13)
        Me.Label836.TabIndex = 125
        Me.Label836.Text = "(Min. Input on the Analog Input 1 channel)"
        '
        'Label837
        '
        Me.Label837.AutoSize = True
        Me.Label837.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label837.Location = New System.Drawing.Point(317, 389)
        Me.Label837.Name = "Label837"
        Me.Label837.Size = New System.Drawing.Size(170, 13)
        Me.Label837.TabIndex = 124
        Me.Label837.Text = "(Secondary Point 2 - Y Coordinate)"
        '
        'Label838
        '
        Me.Label838.AutoSize = True
        Me.Label838.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label838.Location = New System.Drawing.Point(317, 363)
        Me.Label838.Name = "Label838"
        Me.Label838.Size = New System.Drawing.Size(170, 13)
        Me.Label838.TabIndex = 123
        Me.Label838.Text = "(Secondary Point 2 - X Coordinate)"
        '
        'Label839
        '
        Me.Label839.AutoSize = True
        Me.Label839.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label839.Location = New System.Drawing.Point(317, 337)
        Me.Label839.Name = "Label839"
        Me.Label839.Size = New System.Drawing.Size(170, 13)
        Me.Label839.TabIndex = 122
        Me.Label839.Text = "(Secondary Point 1 - Y Coordinate)"
        '
        'Label840
        '
        Me.Label840.AutoSize = True
        Me.Label840.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label840.Location = New System.Drawing.Point(317, 285)
        Me.Label840.Name = "Label840"
        Me.Label840.Size = New System.Drawing.Size(166, 13)
        Me.Label840.TabIndex = 120
        Me.Label840.Text = "(Parameter 4 for the Analog Input)"
        '
        'Label841
        '
        Me.Label841.AutoSize = True
        Me.Label841.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label841.Location = New System.Drawing.Point(317, 259)
        Me.Label841.Name = "Label841"
        Me.Label841.Size = New System.Drawing.Size(166, 13)
        Me.Label841.TabIndex = 119
        Me.Label841.Text = "(Parameter 3 for the Analog Input)"
        '
        'Label842
        '
        Me.Label842.AutoSize = True
        Me.Label842.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label842.Location = New System.Drawing.Point(317, 233)
        Me.Label842.Name = "Label842"
        Me.Label842.Size = New System.Drawing.Size(166, 13)
        Me.Label842.TabIndex = 118
        Me.Label842.Text = "(Parameter 2 for the Analog Input)"
        '
        'Label843
        '
        Me.Label843.AutoSize = True
        Me.Label843.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label843.Location = New System.Drawing.Point(317, 207)
        Me.Label843.Name = "Label843"
        Me.Label843.Size = New System.Drawing.Size(166, 13)
        Me.Label843.TabIndex = 117
        Me.Label843.Text = "(Parameter 1 for the Analog Input)"
        '
        'Label844
        '
        Me.Label844.AutoSize = True
        Me.Label844.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label844.Location = New System.Drawing.Point(317, 181)
        Me.Label844.Name = "Label844"
        Me.Label844.Size = New System.Drawing.Size(197, 13)
        Me.Label844.TabIndex = 116
        Me.Label844.Text = "(Type of Input [Volts, Amps, Ohms, etc.])"
        '
        'Label845
        '
        Me.Label845.AutoSize = True
        Me.Label845.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label845.Location = New System.Drawing.Point(317, 129)
        Me.Label845.Name = "Label845"
        Me.Label845.Size = New System.Drawing.Size(153, 13)
        Me.Label845.TabIndex = 115
        Me.Label845.Text = "(Primary Point 2 - X Coordinate)"
        '
        'Label846
        '
        Me.Label846.AutoSize = True
        Me.Label846.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label846.Location = New System.Drawing.Point(317, 103)
        Me.Label846.Name = "Label846"
        Me.Label846.Size = New System.Drawing.Size(153, 13)
        Me.Label846.TabIndex = 114
        Me.Label846.Text = "(Primary Point 1 - Y Coordinate)"
        '
        'Label847
        '
        Me.Label847.AutoSize = True
        Me.Label847.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label847.Location = New System.Drawing.Point(317, 77)
        Me.Label847.Name = "Label847"
        Me.Label847.Size = New System.Drawing.Size(153, 13)
        Me.Label847.TabIndex = 113
        Me.Label847.Text = "(Primary Point 1 - X Coordinate)"
        '
        'Label848
        '
        Me.Label848.AutoSize = True
        Me.Label848.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label848.Location = New System.Drawing.Point(317, 22)
        Me.Label848.Name = "Label848"
        Me.Label848.Size = New System.Drawing.Size(122, 13)
        Me.Label848.TabIndex = 112
        Me.Label848.Text = "(Analog Input Full Scale)"
        '
        'Label849
        '
        Me.Label849.AutoSize = True
        Me.Label849.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label849.Location = New System.Drawing.Point(317, 311)
        Me.Label849.Name = "Label849"
        Me.Label849.Size = New System.Drawing.Size(170, 13)
        Me.Label849.TabIndex = 121
        Me.Label849.Text = "(Secondary Point 1 - X Coordinate)"
        '
        'tbAVC6_aiScale1_MaxInput
        '
        Me.tbAVC6_aiScale1_MaxInput.Location = New System.Drawing.Point(199, 435)
        Me.tbAVC6_aiScale1_MaxInput.Name = "tbAVC6_aiScale1_MaxInput"
        Me.tbAVC6_aiScale1_MaxInput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_MaxInput.TabIndex = 111
        Me.tbAVC6_aiScale1_MaxInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_MinInput
        '
        Me.tbAVC6_aiScale1_MinInput.Location = New System.Drawing.Point(199, 409)
        Me.tbAVC6_aiScale1_MinInput.Name = "tbAVC6_aiScale1_MinInput"
        Me.tbAVC6_aiScale1_MinInput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_MinInput.TabIndex = 110
        Me.tbAVC6_aiScale1_MinInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_SecondaryCal2y
        '
        Me.tbAVC6_aiScale1_SecondaryCal2y.Location = New System.Drawing.Point(199, 383)
        Me.tbAVC6_aiScale1_SecondaryCal2y.Name = "tbAVC6_aiScale1_SecondaryCal2y"
        Me.tbAVC6_aiScale1_SecondaryCal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_SecondaryCal2y.TabIndex = 109
        Me.tbAVC6_aiScale1_SecondaryCal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_SecondaryCal2x
        '
        Me.tbAVC6_aiScale1_SecondaryCal2x.Location = New System.Drawing.Point(199, 357)
        Me.tbAVC6_aiScale1_SecondaryCal2x.Name = "tbAVC6_aiScale1_SecondaryCal2x"
        Me.tbAVC6_aiScale1_SecondaryCal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_SecondaryCal2x.TabIndex = 108
        Me.tbAVC6_aiScale1_SecondaryCal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_SecondaryCal1y
        '
        Me.tbAVC6_aiScale1_SecondaryCal1y.Location = New System.Drawing.Point(199, 331)
        Me.tbAVC6_aiScale1_SecondaryCal1y.Name = "tbAVC6_aiScale1_SecondaryCal1y"
        Me.tbAVC6_aiScale1_SecondaryCal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_SecondaryCal1y.TabIndex = 107
        Me.tbAVC6_aiScale1_SecondaryCal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_TypeP4
        '
        Me.tbAVC6_aiScale1_TypeP4.Location = New System.Drawing.Point(199, 279)
        Me.tbAVC6_aiScale1_TypeP4.Name = "tbAVC6_aiScale1_TypeP4"
        Me.tbAVC6_aiScale1_TypeP4.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_TypeP4.TabIndex = 106
        Me.tbAVC6_aiScale1_TypeP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_TypeP3
        '
        Me.tbAVC6_aiScale1_TypeP3.Location = New System.Drawing.Point(199, 253)
        Me.tbAVC6_aiScale1_TypeP3.Name = "tbAVC6_aiScale1_TypeP3"
        Me.tbAVC6_aiScale1_TypeP3.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_TypeP3.TabIndex = 105
        Me.tbAVC6_aiScale1_TypeP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_TypeP2
        '
        Me.tbAVC6_aiScale1_TypeP2.Location = New System.Drawing.Point(199, 227)
        Me.tbAVC6_aiScale1_TypeP2.Name = "tbAVC6_aiScale1_TypeP2"
        Me.tbAVC6_aiScale1_TypeP2.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_TypeP2.TabIndex = 104
        Me.tbAVC6_aiScale1_TypeP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_TypeP1
        '
        Me.tbAVC6_aiScale1_TypeP1.Location = New System.Drawing.Point(199, 201)
        Me.tbAVC6_aiScale1_TypeP1.Name = "tbAVC6_aiScale1_TypeP1"
        Me.tbAVC6_aiScale1_TypeP1.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_TypeP1.TabIndex = 103
        Me.tbAVC6_aiScale1_TypeP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_Type
        '
        Me.tbAVC6_aiScale1_Type.Location = New System.Drawing.Point(199, 175)
        Me.tbAVC6_aiScale1_Type.Name = "tbAVC6_aiScale1_Type"
        Me.tbAVC6_aiScale1_Type.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_Type.TabIndex = 102
        Me.tbAVC6_aiScale1_Type.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_PrimaryCal2x
        '
        Me.tbAVC6_aiScale1_PrimaryCal2x.Location = New System.Drawing.Point(199, 123)
        Me.tbAVC6_aiScale1_PrimaryCal2x.Name = "tbAVC6_aiScale1_PrimaryCal2x"
        Me.tbAVC6_aiScale1_PrimaryCal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_PrimaryCal2x.TabIndex = 101
        Me.tbAVC6_aiScale1_PrimaryCal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_PrimaryCal1y
        '
        Me.tbAVC6_aiScale1_PrimaryCal1y.Location = New System.Drawing.Point(199, 97)
        Me.tbAVC6_aiScale1_PrimaryCal1y.Name = "tbAVC6_aiScale1_PrimaryCal1y"
        Me.tbAVC6_aiScale1_PrimaryCal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_PrimaryCal1y.TabIndex = 100
        Me.tbAVC6_aiScale1_PrimaryCal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_PrimaryCal1x
        '
        Me.tbAVC6_aiScale1_PrimaryCal1x.Location = New System.Drawing.Point(199, 71)
        Me.tbAVC6_aiScale1_PrimaryCal1x.Name = "tbAVC6_aiScale1_PrimaryCal1x"
        Me.tbAVC6_aiScale1_PrimaryCal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_PrimaryCal1x.TabIndex = 99
        Me.tbAVC6_aiScale1_PrimaryCal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_FullScaleInput
        '
        Me.tbAVC6_aiScale1_FullScaleInput.Location = New System.Drawing.Point(199, 18)
        Me.tbAVC6_aiScale1_FullScaleInput.Name = "tbAVC6_aiScale1_FullScaleInput"
        Me.tbAVC6_aiScale1_FullScaleInput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_FullScaleInput.TabIndex = 98
        Me.tbAVC6_aiScale1_FullScaleInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_SecondaryCal1x
        '
        Me.tbAVC6_aiScale1_SecondaryCal1x.Location = New System.Drawing.Point(199, 305)
        Me.tbAVC6_aiScale1_SecondaryCal1x.Name = "tbAVC6_aiScale1_SecondaryCal1x"
        Me.tbAVC6_aiScale1_SecondaryCal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_SecondaryCal1x.TabIndex = 97
        Me.tbAVC6_aiScale1_SecondaryCal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label850
        '
        Me.Label850.AutoSize = True
        Me.Label850.Location = New System.Drawing.Point(112, 438)
        Me.Label850.Name = "Label850"
        Me.Label850.Size = New System.Drawing.Size(81, 13)
        Me.Label850.TabIndex = 96
        Me.Label850.Text = "Maximum Input:"
        '
        'Label851
        '
        Me.Label851.AutoSize = True
        Me.Label851.Location = New System.Drawing.Point(107, 22)
        Me.Label851.Name = "Label851"
        Me.Label851.Size = New System.Drawing.Size(83, 13)
        Me.Label851.TabIndex = 82
        Me.Label851.Text = "Full Scale Input:"
        '
        'Label852
        '
        Me.Label852.AutoSize = True
        Me.Label852.Location = New System.Drawing.Point(53, 74)
        Me.Label852.Name = "Label852"
        Me.Label852.Size = New System.Drawing.Size(137, 13)
        Me.Label852.TabIndex = 83
        Me.Label852.Text = "Primary Calibration Point 1x:"
        '
        'Label853
        '
        Me.Label853.AutoSize = True
        Me.Label853.Location = New System.Drawing.Point(112, 412)
        Me.Label853.Name = "Label853"
        Me.Label853.Size = New System.Drawing.Size(78, 13)
        Me.Label853.TabIndex = 95
        Me.Label853.Text = "Minimum Input:"
        '
        'Label854
        '
        Me.Label854.AutoSize = True
        Me.Label854.Location = New System.Drawing.Point(53, 100)
        Me.Label854.Name = "Label854"
        Me.Label854.Size = New System.Drawing.Size(137, 13)
        Me.Label854.TabIndex = 84
        Me.Label854.Text = "Primary Calibration Point 1y:"
        '
        'Label855
        '
        Me.Label855.AutoSize = True
        Me.Label855.Location = New System.Drawing.Point(56, 124)
        Me.Label855.Name = "Label855"
        Me.Label855.Size = New System.Drawing.Size(137, 13)
        Me.Label855.TabIndex = 85
        Me.Label855.Text = "Primary Calibration Point 2x:"
        '
        'Label856
        '
        Me.Label856.AutoSize = True
        Me.Label856.Location = New System.Drawing.Point(39, 386)
        Me.Label856.Name = "Label856"
        Me.Label856.Size = New System.Drawing.Size(154, 13)
        Me.Label856.TabIndex = 94
        Me.Label856.Text = "Secondary Calibration Point 2y:"
        '
        'Label857
        '
        Me.Label857.AutoSize = True
        Me.Label857.Location = New System.Drawing.Point(156, 178)
        Me.Label857.Name = "Label857"
        Me.Label857.Size = New System.Drawing.Size(34, 13)
        Me.Label857.TabIndex = 86
        Me.Label857.Text = "Type:"
        '
        'Label858
        '
        Me.Label858.AutoSize = True
        Me.Label858.Location = New System.Drawing.Point(96, 204)
        Me.Label858.Name = "Label858"
        Me.Label858.Size = New System.Drawing.Size(94, 13)
        Me.Label858.TabIndex = 87
        Me.Label858.Text = "Type Parameter 1:"
        '
        'Label859
        '
        Me.Label859.AutoSize = True
        Me.Label859.Location = New System.Drawing.Point(39, 360)
        Me.Label859.Name = "Label859"
        Me.Label859.Size = New System.Drawing.Size(154, 13)
        Me.Label859.TabIndex = 93
        Me.Label859.Text = "Secondary Calibration Point 2x:"
        '
        'Label860
        '
        Me.Label860.AutoSize = True
        Me.Label860.Location = New System.Drawing.Point(96, 230)
        Me.Label860.Name = "Label860"
        Me.Label860.Size = New System.Drawing.Size(94, 13)
        Me.Label860.TabIndex = 88
        Me.Label860.Text = "Type Parameter 2:"
        '
        'Label861
        '
        Me.Label861.AutoSize = True
        Me.Label861.Location = New System.Drawing.Point(96, 256)
        Me.Label861.Name = "Label861"
        Me.Label861.Size = New System.Drawing.Size(94, 13)
        Me.Label861.TabIndex = 89
        Me.Label861.Text = "Type Parameter 3:"
        '
        'Label862
        '
        Me.Label862.AutoSize = True
        Me.Label862.Location = New System.Drawing.Point(39, 334)
        Me.Label862.Name = "Label862"
        Me.Label862.Size = New System.Drawing.Size(154, 13)
        Me.Label862.TabIndex = 92
        Me.Label862.Text = "Secondary Calibration Point 1y:"
        '
        'Label863
        '
        Me.Label863.AutoSize = True
        Me.Label863.Location = New System.Drawing.Point(96, 282)
        Me.Label863.Name = "Label863"
        Me.Label863.Size = New System.Drawing.Size(94, 13)
        Me.Label863.TabIndex = 90
        Me.Label863.Text = "Type Parameter 4:"
        '
        'Label864
        '
        Me.Label864.AutoSize = True
        Me.Label864.Location = New System.Drawing.Point(39, 309)
        Me.Label864.Name = "Label864"
        Me.Label864.Size = New System.Drawing.Size(154, 13)
        Me.Label864.TabIndex = 91
        Me.Label864.Text = "Secondary Calibration Point 1x:"
        '
        'gbIdentification
        '
        Me.gbIdentification.BackColor = System.Drawing.SystemColors.Window
        Me.gbIdentification.Controls.Add(Me.Label21)
        Me.gbIdentification.Controls.Add(Me.tbAVC6_BTTagNumber)
        Me.gbIdentification.Controls.Add(Me.Label826)
        Me.gbIdentification.Controls.Add(Me.tbAVC6_bleEnabled)
        Me.gbIdentification.Controls.Add(Me.tbAVC6_bleConfigured)
        Me.gbIdentification.Controls.Add(Me.Label22)
        Me.gbIdentification.Controls.Add(Me.tbAVC6_bleRequestsTimeout)
        Me.gbIdentification.Controls.Add(Me.Label830)
        Me.gbIdentification.Controls.Add(Me.Label67)
        Me.gbIdentification.Controls.Add(Me.Label72)
        Me.gbIdentification.Controls.Add(Me.tbAVC6_AccuNetId)
        Me.gbIdentification.Controls.Add(Me.Label824)
        Me.gbIdentification.Controls.Add(Me.Label71)
        Me.gbIdentification.Controls.Add(Me.Label23)
        Me.gbIdentification.Controls.Add(Me.Label70)
        Me.gbIdentification.Controls.Add(Me.Label69)
        Me.gbIdentification.Controls.Add(Me.tbAVC6_resetBluetoothTimeout)
        Me.gbIdentification.Controls.Add(Me.Label24)
        Me.gbIdentification.Controls.Add(Me.tbAVC6_ModelOptions)
        Me.gbIdentification.Controls.Add(Me.cbAVC6_actuatorType)
        Me.gbIdentification.Controls.Add(Me.Label32)
        Me.gbIdentification.Controls.Add(Me.tbAVC6_DevModelString)
        Me.gbIdentification.Controls.Add(Me.Label1580)
        Me.gbIdentification.Controls.Add(Me.Label1581)
        Me.gbIdentification.Controls.Add(Me.Label25)
        Me.gbIdentification.Controls.Add(Me.Label26)
        Me.gbIdentification.Controls.Add(Me.Label27)
        Me.gbIdentification.Controls.Add(Me.tbAVC6_ActiveChannels)
        Me.gbIdentification.Controls.Add(Me.Label28)
        Me.gbIdentification.Controls.Add(Me.Label29)
        Me.gbIdentification.Controls.Add(Me.Label30)
        Me.gbIdentification.Controls.Add(Me.Label31)
        Me.gbIdentification.Controls.Add(Me.Label48)
        Me.gbIdentification.Controls.Add(Me.Label62)
        Me.gbIdentification.Controls.Add(Me.Label63)
    End Sub

End Class
