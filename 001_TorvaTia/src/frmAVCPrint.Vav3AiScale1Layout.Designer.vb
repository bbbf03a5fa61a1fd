Partial Class frmAVCPrint
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        tbAVC6_vavCfg3CfmDevAlarmEnable.TextAlign = HorizontalAlignment.Right
        Label1327.AutoSize = True
        Label1327.Location = New System.Drawing.Point(107, 464)
        Label1327.Name = "Label1327"
        Label1327.Size = New System.Drawing.Size(94, 13)
        Label1327.TabIndex = 445
        Label1327.Text = "FV Alarm Enabled:"
        Label1327.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        tbAVC6_vavCfg3FvAlarmInDelay.Location = New System.Drawing.Point(204, 357)
        tbAVC6_vavCfg3FvAlarmInDelay.Name = "tbAVC6_vavCfg3FvAlarmInDelay"
        tbAVC6_vavCfg3FvAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC6_vavCfg3FvAlarmInDelay.TabIndex = 433
        tbAVC6_vavCfg3FvAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label1328.AutoSize = True
        Label1328.Location = New System.Drawing.Point(93, 438)
        Label1328.Name = "Label1328"
        Label1328.Size = New System.Drawing.Size(108, 13)
        Label1328.TabIndex = 444
        Label1328.Text = "FV Alarm Upper Limit:"
        Label1328.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        tbAVC6_vavCfg3FvAlarmOutDelay.Location = New System.Drawing.Point(204, 383)
        tbAVC6_vavCfg3FvAlarmOutDelay.Name = "tbAVC6_vavCfg3FvAlarmOutDelay"
        tbAVC6_vavCfg3FvAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC6_vavCfg3FvAlarmOutDelay.TabIndex = 434
        tbAVC6_vavCfg3FvAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label1329.AutoSize = True
        Label1329.Location = New System.Drawing.Point(96, 412)
        Label1329.Name = "Label1329"
        Label1329.Size = New System.Drawing.Size(105, 13)
        Label1329.TabIndex = 443
        Label1329.Text = "FV Alarm Lower Limit"
        Label1329.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        tbAVC6_vavCfg3FvAlarmLowerLimit.Location = New System.Drawing.Point(204, 409)
        tbAVC6_vavCfg3FvAlarmLowerLimit.Name = "tbAVC6_vavCfg3FvAlarmLowerLimit"
        tbAVC6_vavCfg3FvAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC6_vavCfg3FvAlarmLowerLimit.TabIndex = 435
        tbAVC6_vavCfg3FvAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label1330.AutoSize = True
        Label1330.Location = New System.Drawing.Point(102, 386)
        Label1330.Name = "Label1330"
        Label1330.Size = New System.Drawing.Size(99, 13)
        Label1330.TabIndex = 442
        Label1330.Text = "FV Alarm OutDelay:"
        Label1330.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        tbAVC6_vavCfg3FvAlarmUpperLimit.Location = New System.Drawing.Point(204, 435)
        tbAVC6_vavCfg3FvAlarmUpperLimit.Name = "tbAVC6_vavCfg3FvAlarmUpperLimit"
        tbAVC6_vavCfg3FvAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC6_vavCfg3FvAlarmUpperLimit.TabIndex = 436
        tbAVC6_vavCfg3FvAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_vavCfg3FvAlarmEnable.Location = New System.Drawing.Point(204, 461)
        tbAVC6_vavCfg3FvAlarmEnable.Name = "tbAVC6_vavCfg3FvAlarmEnable"
        tbAVC6_vavCfg3FvAlarmEnable.Size = New System.Drawing.Size(100, 20)
        tbAVC6_vavCfg3FvAlarmEnable.TabIndex = 437
        tbAVC6_vavCfg3FvAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_vavCfg3FvDevAlarmInDelay.Location = New System.Drawing.Point(204, 487)
        tbAVC6_vavCfg3FvDevAlarmInDelay.Name = "tbAVC6_vavCfg3FvDevAlarmInDelay"
        tbAVC6_vavCfg3FvDevAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC6_vavCfg3FvDevAlarmInDelay.TabIndex = 438
        tbAVC6_vavCfg3FvDevAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_vavCfg3FvDevAlarmOutDelay.Location = New System.Drawing.Point(204, 513)
        tbAVC6_vavCfg3FvDevAlarmOutDelay.Name = "tbAVC6_vavCfg3FvDevAlarmOutDelay"
        tbAVC6_vavCfg3FvDevAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC6_vavCfg3FvDevAlarmOutDelay.TabIndex = 439
        tbAVC6_vavCfg3FvDevAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_vavCfg3FvDevAlarmLowerLimit.Location = New System.Drawing.Point(204, 539)
        tbAVC6_vavCfg3FvDevAlarmLowerLimit.Name = "tbAVC6_vavCfg3FvDevAlarmLowerLimit"
        tbAVC6_vavCfg3FvDevAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC6_vavCfg3FvDevAlarmLowerLimit.TabIndex = 440
        tbAVC6_vavCfg3FvDevAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_vavCfg3FvDevAlarmUpperLimit.Location = New System.Drawing.Point(204, 565)
        tbAVC6_vavCfg3FvDevAlarmUpperLimit.Name = "tbAVC6_vavCfg3FvDevAlarmUpperLimit"
        tbAVC6_vavCfg3FvDevAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC6_vavCfg3FvDevAlarmUpperLimit.TabIndex = 441
        tbAVC6_vavCfg3FvDevAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label1331.AutoSize = True
        Label1331.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1331.Location = New System.Drawing.Point(310, 311)
        Label1331.Name = "Label1331"
        Label1331.Size = New System.Drawing.Size(191, 13)
        Label1331.TabIndex = 429
        Label1331.Text = "(Alarm Triggers if CFM Deviates above)"
        Label1332.AutoSize = True
        Label1332.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1332.Location = New System.Drawing.Point(310, 77)
        Label1332.Name = "Label1332"
        Label1332.Size = New System.Drawing.Size(120, 13)
        Label1332.TabIndex = 418
        Label1332.Text = "(Maximum CFM Volume)"
        tbAVC6_vavCfg3CfmDevAlarmUpperLimit.Location = New System.Drawing.Point(204, 305)
        tbAVC6_vavCfg3CfmDevAlarmUpperLimit.Name = "tbAVC6_vavCfg3CfmDevAlarmUpperLimit"
        tbAVC6_vavCfg3CfmDevAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC6_vavCfg3CfmDevAlarmUpperLimit.TabIndex = 428
        tbAVC6_vavCfg3CfmDevAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label1333.AutoSize = True
        Label1333.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1333.Location = New System.Drawing.Point(310, 51)
        Label1333.Name = "Label1333"
        Label1333.Size = New System.Drawing.Size(117, 13)
        Label1333.TabIndex = 417
        Label1333.Text = "(Minimum CFM Volume)"
        Label1334.AutoSize = True
        Label1334.Location = New System.Drawing.Point(58, 308)
        Label1334.Name = "Label1334"
        Label1334.Size = New System.Drawing.Size(143, 13)
        Label1334.TabIndex = 427
        Label1334.Text = "CFM Dev. Alarm Upper Limit:"
        Label1334.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label1335.AutoSize = True
        Label1335.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1335.Location = New System.Drawing.Point(310, 22)
        Label1335.Name = "Label1335"
        Label1335.Size = New System.Drawing.Size(81, 13)
        Label1335.TabIndex = 416
        Label1335.Text = "(Alarm Setpoint)"
        Label1336.AutoSize = True
        Label1336.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1336.Location = New System.Drawing.Point(310, 129)
        Label1336.Name = "Label1336"
        Label1336.Size = New System.Drawing.Size(160, 13)
        Label1336.TabIndex = 426
        Label1336.Text = "(Delay before exiting alarm state)"
        tbAVC6_vavCfg3CfmMaxVol.Location = New System.Drawing.Point(204, 71)
        tbAVC6_vavCfg3CfmMaxVol.Name = "tbAVC6_vavCfg3CfmMaxVol"
        tbAVC6_vavCfg3CfmMaxVol.Size = New System.Drawing.Size(100, 20)
        tbAVC6_vavCfg3CfmMaxVol.TabIndex = 407
        tbAVC6_vavCfg3CfmMaxVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label1337.AutoSize = True
        Label1337.Location = New System.Drawing.Point(152, 22)
        Label1337.Name = "Label1337"
        Label1337.Size = New System.Drawing.Size(49, 13)
        Label1337.TabIndex = 394
        Label1337.Text = "Setpoint:"
        Label1338.AutoSize = True
        Label1338.Location = New System.Drawing.Point(87, 48)
        Label1338.Name = "Label1338"
        Label1338.Size = New System.Drawing.Size(114, 13)
        Label1338.TabIndex = 395
        Label1338.Text = "CFM Minimum Volume:"
        Label1338.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label1339.AutoSize = True
        Label1339.Location = New System.Drawing.Point(84, 74)
        Label1339.Name = "Label1339"
        Label1339.Size = New System.Drawing.Size(117, 13)
        Label1339.TabIndex = 396
        Label1339.Text = "CFM Maximum Volume:"
        Label1339.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        tbAVC6_vavCfg3Setpoint.Location = New System.Drawing.Point(204, 19)
        tbAVC6_vavCfg3Setpoint.Name = "tbAVC6_vavCfg3Setpoint"
        tbAVC6_vavCfg3Setpoint.Size = New System.Drawing.Size(100, 20)
        tbAVC6_vavCfg3Setpoint.TabIndex = 405
        tbAVC6_vavCfg3Setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_vavCfg3CfmMinVol.Location = New System.Drawing.Point(204, 45)
        tbAVC6_vavCfg3CfmMinVol.Name = "tbAVC6_vavCfg3CfmMinVol"
        tbAVC6_vavCfg3CfmMinVol.Size = New System.Drawing.Size(100, 20)
        tbAVC6_vavCfg3CfmMinVol.TabIndex = 406
        tbAVC6_vavCfg3CfmMinVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label1340.AutoSize = True
        Label1340.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1340.Location = New System.Drawing.Point(310, 259)
        Label1340.Name = "Label1340"
        Label1340.Size = New System.Drawing.Size(160, 13)
        Label1340.TabIndex = 424
        Label1340.Text = "(Delay before exiting alarm state)"
        tbAVC6_vavCfg3CfmAlarmInDelay.Location = New System.Drawing.Point(204, 97)
        tbAVC6_vavCfg3CfmAlarmInDelay.Name = "tbAVC6_vavCfg3CfmAlarmInDelay"
        tbAVC6_vavCfg3CfmAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC6_vavCfg3CfmAlarmInDelay.TabIndex = 408
        tbAVC6_vavCfg3CfmAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label1341.AutoSize = True
        Label1341.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1341.Location = New System.Drawing.Point(310, 233)
        Label1341.Name = "Label1341"
        Label1341.Size = New System.Drawing.Size(168, 13)
        Label1341.TabIndex = 423
        Label1341.Text = "(Delay before entering alarm state)"
        Label1342.AutoSize = True
        Label1342.Location = New System.Drawing.Point(101, 100)
        Label1342.Name = "Label1342"
        Label1342.Size = New System.Drawing.Size(100, 13)
        Label1342.TabIndex = 397
        Label1342.Text = "CFM Alarm InDelay:"
        Label1342.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label1343.AutoSize = True
        Label1343.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1343.Location = New System.Drawing.Point(310, 207)
        Label1343.Name = "Label1343"
        Label1343.Size = New System.Drawing.Size(106, 13)
        Label1343.TabIndex = 422
        Label1343.Text = "(1 if enabled, 0 if not)"
        Label1344.AutoSize = True
        Label1344.Location = New System.Drawing.Point(93, 126)
        Label1344.Name = "Label1344"
        Label1344.Size = New System.Drawing.Size(108, 13)
        Label1344.TabIndex = 398
        Label1344.Text = "CFM Alarm OutDelay:"
        Label1344.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label1345.AutoSize = True
        Label1345.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1345.Location = New System.Drawing.Point(310, 181)
        Label1345.Name = "Label1345"
        Label1345.Size = New System.Drawing.Size(189, 13)
        Label1345.TabIndex = 421
        Label1345.Text = "(Alarm Triggers if CFM rises above this)"
        Label1346.AutoSize = True
        Label1346.Location = New System.Drawing.Point(84, 152)
        Label1346.Name = "Label1346"
        Label1346.Size = New System.Drawing.Size(117, 13)
        Label1346.TabIndex = 399
        Label1346.Text = "CFM Alarm Lower Limit:"
        Label1346.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label1347.AutoSize = True
        Label1347.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1347.Location = New System.Drawing.Point(310, 155)
        Label1347.Name = "Label1347"
        Label1347.Size = New System.Drawing.Size(184, 13)
        Label1347.TabIndex = 420
        Label1347.Text = "(Alarm Triggers if CFM falls below this)"
        Label1348.AutoSize = True
        Label1348.Location = New System.Drawing.Point(84, 178)
        Label1348.Name = "Label1348"
        Label1348.Size = New System.Drawing.Size(117, 13)
        Label1348.TabIndex = 400
        Label1348.Text = "CFM Alarm Upper Limit:"
        Label1348.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label1349.AutoSize = True
        Label1349.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1349.Location = New System.Drawing.Point(310, 103)
        Label1349.Name = "Label1349"
        Label1349.Size = New System.Drawing.Size(168, 13)
        Label1349.TabIndex = 419
        Label1349.Text = "(Delay before entering alarm state)"
        Label1350.AutoSize = True
        Label1350.Location = New System.Drawing.Point(98, 204)
        Label1350.Name = "Label1350"
        Label1350.Size = New System.Drawing.Size(103, 13)
        Label1350.TabIndex = 401
        Label1350.Text = "CFM Alarm Enabled:"
        Label1350.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label1351.AutoSize = True
        Label1351.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1351.Location = New System.Drawing.Point(310, 285)
        Label1351.Name = "Label1351"
        Label1351.Size = New System.Drawing.Size(189, 13)
        Label1351.TabIndex = 425
        Label1351.Text = "(Alarm Triggers if CFM Deviates below)"
        Label1352.AutoSize = True
        Label1352.Location = New System.Drawing.Point(75, 230)
        Label1352.Name = "Label1352"
        Label1352.Size = New System.Drawing.Size(126, 13)
        Label1352.TabIndex = 402
        Label1352.Text = "CFM Dev. Alarm InDelay:"
        Label1352.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label1353.AutoSize = True
        Label1353.Location = New System.Drawing.Point(67, 256)
        Label1353.Name = "Label1353"
        Label1353.Size = New System.Drawing.Size(134, 13)
        Label1353.TabIndex = 403
        Label1353.Text = "CFM Dev. Alarm OutDelay:"
        Label1353.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label1354.AutoSize = True
        Label1354.Location = New System.Drawing.Point(58, 282)
        Label1354.Name = "Label1354"
        Label1354.Size = New System.Drawing.Size(143, 13)
        Label1354.TabIndex = 404
        Label1354.Text = "CFM Dev. Alarm Lower Limit:"
        Label1354.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        tbAVC6_vavCfg3CfmAlarmOutDelay.Location = New System.Drawing.Point(204, 123)
        tbAVC6_vavCfg3CfmAlarmOutDelay.Name = "tbAVC6_vavCfg3CfmAlarmOutDelay"
        tbAVC6_vavCfg3CfmAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC6_vavCfg3CfmAlarmOutDelay.TabIndex = 409
        tbAVC6_vavCfg3CfmAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_vavCfg3CfmAlarmLowerLimit.Location = New System.Drawing.Point(204, 149)
        tbAVC6_vavCfg3CfmAlarmLowerLimit.Name = "tbAVC6_vavCfg3CfmAlarmLowerLimit"
        tbAVC6_vavCfg3CfmAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC6_vavCfg3CfmAlarmLowerLimit.TabIndex = 410
        tbAVC6_vavCfg3CfmAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_vavCfg3CfmAlarmUpperLimit.Location = New System.Drawing.Point(204, 175)
        tbAVC6_vavCfg3CfmAlarmUpperLimit.Name = "tbAVC6_vavCfg3CfmAlarmUpperLimit"
        tbAVC6_vavCfg3CfmAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC6_vavCfg3CfmAlarmUpperLimit.TabIndex = 411
        tbAVC6_vavCfg3CfmAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_vavCfg3CfmAlarmEnable.Location = New System.Drawing.Point(204, 201)
        tbAVC6_vavCfg3CfmAlarmEnable.Name = "tbAVC6_vavCfg3CfmAlarmEnable"
        tbAVC6_vavCfg3CfmAlarmEnable.Size = New System.Drawing.Size(100, 20)
        tbAVC6_vavCfg3CfmAlarmEnable.TabIndex = 412
        tbAVC6_vavCfg3CfmAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_vavCfg3CfmDevAlarmInDelay.Location = New System.Drawing.Point(204, 227)
        tbAVC6_vavCfg3CfmDevAlarmInDelay.Name = "tbAVC6_vavCfg3CfmDevAlarmInDelay"
        tbAVC6_vavCfg3CfmDevAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC6_vavCfg3CfmDevAlarmInDelay.TabIndex = 413
        tbAVC6_vavCfg3CfmDevAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_vavCfg3CfmDevAlarmOutDelay.Location = New System.Drawing.Point(204, 253)
        tbAVC6_vavCfg3CfmDevAlarmOutDelay.Name = "tbAVC6_vavCfg3CfmDevAlarmOutDelay"
        tbAVC6_vavCfg3CfmDevAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC6_vavCfg3CfmDevAlarmOutDelay.TabIndex = 414
        tbAVC6_vavCfg3CfmDevAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_vavCfg3CfmDevAlarmLowerLimit.Location = New System.Drawing.Point(204, 279)
        tbAVC6_vavCfg3CfmDevAlarmLowerLimit.Name = "tbAVC6_vavCfg3CfmDevAlarmLowerLimit"
        tbAVC6_vavCfg3CfmDevAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC6_vavCfg3CfmDevAlarmLowerLimit.TabIndex = 415
        tbAVC6_vavCfg3CfmDevAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        gbAiScale1.BackColor = System.Drawing.SystemColors.Window
        gbAiScale1.Controls.Add(Label831)
        gbAiScale1.Controls.Add(tbAVC6_aiScale1_Vref)
        gbAiScale1.Controls.Add(Label832)
        gbAiScale1.Controls.Add(Label833)
        gbAiScale1.Controls.Add(tbAVC6_aiScale1_PrimaryCal2y)
        gbAiScale1.Controls.Add(Label834)
        gbAiScale1.Controls.Add(Label835)
        gbAiScale1.Controls.Add(Label836)
        gbAiScale1.Controls.Add(Label837)
        gbAiScale1.Controls.Add(Label838)
        gbAiScale1.Controls.Add(Label839)
        gbAiScale1.Controls.Add(Label840)
        gbAiScale1.Controls.Add(Label841)
        gbAiScale1.Controls.Add(Label842)
        gbAiScale1.Controls.Add(Label843)
        gbAiScale1.Controls.Add(Label844)
        gbAiScale1.Controls.Add(Label845)
        gbAiScale1.Controls.Add(Label846)
        gbAiScale1.Controls.Add(Label847)
        gbAiScale1.Controls.Add(Label848)
        gbAiScale1.Controls.Add(Label849)
        gbAiScale1.Controls.Add(tbAVC6_aiScale1_MaxInput)
        gbAiScale1.Controls.Add(tbAVC6_aiScale1_MinInput)
        gbAiScale1.Controls.Add(tbAVC6_aiScale1_SecondaryCal2y)
        gbAiScale1.Controls.Add(tbAVC6_aiScale1_SecondaryCal2x)
        gbAiScale1.Controls.Add(tbAVC6_aiScale1_SecondaryCal1y)
        gbAiScale1.Controls.Add(tbAVC6_aiScale1_TypeP4)
        gbAiScale1.Controls.Add(tbAVC6_aiScale1_TypeP3)
        gbAiScale1.Controls.Add(tbAVC6_aiScale1_TypeP2)
        gbAiScale1.Controls.Add(tbAVC6_aiScale1_TypeP1)
        gbAiScale1.Controls.Add(tbAVC6_aiScale1_Type)
        gbAiScale1.Controls.Add(tbAVC6_aiScale1_PrimaryCal2x)
        gbAiScale1.Controls.Add(tbAVC6_aiScale1_PrimaryCal1y)
        gbAiScale1.Controls.Add(tbAVC6_aiScale1_PrimaryCal1x)
        gbAiScale1.Controls.Add(tbAVC6_aiScale1_FullScaleInput)
        gbAiScale1.Controls.Add(tbAVC6_aiScale1_SecondaryCal1x)
        gbAiScale1.Controls.Add(Label850)
        gbAiScale1.Controls.Add(Label851)
        gbAiScale1.Controls.Add(Label852)
        gbAiScale1.Controls.Add(Label853)
        gbAiScale1.Controls.Add(Label854)
        gbAiScale1.Controls.Add(Label855)
        gbAiScale1.Controls.Add(Label856)
        gbAiScale1.Controls.Add(Label857)
        gbAiScale1.Controls.Add(Label858)
        gbAiScale1.Controls.Add(Label859)
        gbAiScale1.Controls.Add(Label860)
        gbAiScale1.Controls.Add(Label861)
        gbAiScale1.Controls.Add(Label862)
        gbAiScale1.Controls.Add(Label863)
        gbAiScale1.Controls.Add(Label864)
        gbAiScale1.Location = New System.Drawing.Point(125, 96)
        gbAiScale1.Name = "gbAiScale1"
        gbAiScale1.Size = New System.Drawing.Size(543, 482)
        gbAiScale1.TabIndex = 4
        gbAiScale1.TabStop = False
        gbAiScale1.Text = "Analog Input 1 Scale"
        gbAiScale1.Visible = False
        Label831.AutoSize = True
        Label831.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label831.Location = New System.Drawing.Point(317, 48)
        Label831.Name = "Label831"
        Label831.Size = New System.Drawing.Size(104, 13)
        Label831.TabIndex = 132
        Label831.Text = "(Analog Input VREF)"
        tbAVC6_aiScale1_Vref.Location = New System.Drawing.Point(199, 45)
        tbAVC6_aiScale1_Vref.Name = "tbAVC6_aiScale1_Vref"
        tbAVC6_aiScale1_Vref.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale1_Vref.TabIndex = 131
        tbAVC6_aiScale1_Vref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label832.AutoSize = True
        Label832.Location = New System.Drawing.Point(152, 48)
        Label832.Name = "Label832"
        Label832.Size = New System.Drawing.Size(38, 13)
        Label832.TabIndex = 130
        Label832.Text = "VREF:"
        Label833.AutoSize = True
        Label833.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label833.Location = New System.Drawing.Point(317, 155)
        Label833.Name = "Label833"
        Label833.Size = New System.Drawing.Size(153, 13)
        Label833.TabIndex = 129
        Label833.Text = "(Primary Point 2 - Y Coordinate)"
        tbAVC6_aiScale1_PrimaryCal2y.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale1_PrimaryCal2y.Location = New System.Drawing.Point(199, 149)
        tbAVC6_aiScale1_PrimaryCal2y.Name = "tbAVC6_aiScale1_PrimaryCal2y"
        tbAVC6_aiScale1_PrimaryCal2y.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale1_PrimaryCal2y.TabIndex = 128
        tbAVC6_aiScale1_PrimaryCal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label834.AutoSize = True
        Label834.Location = New System.Drawing.Point(56, 150)
        Label834.Name = "Label834"
        Label834.Size = New System.Drawing.Size(137, 13)
        Label834.TabIndex = 127
        Label834.Text = "Primary Calibration Point 2y:"
        Label835.AutoSize = True
        Label835.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label835.Location = New System.Drawing.Point(317, 441)
        Label835.Name = "Label835"
        Label835.Size = New System.Drawing.Size(206, 13)
        Label835.TabIndex = 126
        Label835.Text = "(Max. Input on the Analog Input 1 channel)"
        Label836.AutoSize = True
        Label836.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label836.Location = New System.Drawing.Point(317, 415)
        Label836.Name = "Label836"
        Label836.Size = New System.Drawing.Size(206, 13)
        Label836.TabIndex = 125
        Label836.Text = "(Min. Input on the Analog Input 1 channel)"
        Label837.AutoSize = True
        Label837.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label837.Location = New System.Drawing.Point(317, 389)
        Label837.Name = "Label837"
        Label837.Size = New System.Drawing.Size(170, 13)
        Label837.TabIndex = 124
        Label837.Text = "(Secondary Point 2 - Y Coordinate)"
        Label838.AutoSize = True
        Label838.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label838.Location = New System.Drawing.Point(317, 363)
        Label838.Name = "Label838"
        Label838.Size = New System.Drawing.Size(170, 13)
        Label838.TabIndex = 123
        Label838.Text = "(Secondary Point 2 - X Coordinate)"
        Label839.AutoSize = True
        Label839.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label839.Location = New System.Drawing.Point(317, 337)
        Label839.Name = "Label839"
        Label839.Size = New System.Drawing.Size(170, 13)
        Label839.TabIndex = 122
        Label839.Text = "(Secondary Point 1 - Y Coordinate)"
        Label840.AutoSize = True
        Label840.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label840.Location = New System.Drawing.Point(317, 285)
        Label840.Name = "Label840"
        Label840.Size = New System.Drawing.Size(166, 13)
        Label840.TabIndex = 120
        Label840.Text = "(Parameter 4 for the Analog Input)"
        Label841.AutoSize = True
        Label841.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label841.Location = New System.Drawing.Point(317, 259)
        Label841.Name = "Label841"
        Label841.Size = New System.Drawing.Size(166, 13)
        Label841.TabIndex = 119
        Label841.Text = "(Parameter 3 for the Analog Input)"
        Label842.AutoSize = True
        Label842.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label842.Location = New System.Drawing.Point(317, 233)
        Label842.Name = "Label842"
        Label842.Size = New System.Drawing.Size(166, 13)
        Label842.TabIndex = 118
        Label842.Text = "(Parameter 2 for the Analog Input)"
        Label843.AutoSize = True
        Label843.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label843.Location = New System.Drawing.Point(317, 207)
        Label843.Name = "Label843"
        Label843.Size = New System.Drawing.Size(166, 13)
        Label843.TabIndex = 117
        Label843.Text = "(Parameter 1 for the Analog Input)"
        Label844.AutoSize = True
        Label844.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label844.Location = New System.Drawing.Point(317, 181)
        Label844.Name = "Label844"
        Label844.Size = New System.Drawing.Size(197, 13)
        Label844.TabIndex = 116
        Label844.Text = "(Type of Input [Volts, Amps, Ohms, etc.])"
        Label845.AutoSize = True
        Label845.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label845.Location = New System.Drawing.Point(317, 129)
        Label845.Name = "Label845"
        Label845.Size = New System.Drawing.Size(153, 13)
        Label845.TabIndex = 115
        Label845.Text = "(Primary Point 2 - X Coordinate)"
        Label846.AutoSize = True
        Label846.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label846.Location = New System.Drawing.Point(317, 103)
        Label846.Name = "Label846"
        Label846.Size = New System.Drawing.Size(153, 13)
        Label846.TabIndex = 114
        Label846.Text = "(Primary Point 1 - Y Coordinate)"
        Label847.AutoSize = True
        Label847.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label847.Location = New System.Drawing.Point(317, 77)
        Label847.Name = "Label847"
        Label847.Size = New System.Drawing.Size(153, 13)
        Label847.TabIndex = 113
        Label847.Text = "(Primary Point 1 - X Coordinate)"
        Label848.AutoSize = True
        Label848.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label848.Location = New System.Drawing.Point(317, 22)
        Label848.Name = "Label848"
        Label848.Size = New System.Drawing.Size(122, 13)
        Label848.TabIndex = 112
        Label848.Text = "(Analog Input Full Scale)"
        Label849.AutoSize = True
        Label849.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label849.Location = New System.Drawing.Point(317, 311)
        Label849.Name = "Label849"
        Label849.Size = New System.Drawing.Size(170, 13)
        Label849.TabIndex = 121
        Label849.Text = "(Secondary Point 1 - X Coordinate)"
        tbAVC6_aiScale1_MaxInput.Location = New System.Drawing.Point(199, 435)
        tbAVC6_aiScale1_MaxInput.Name = "tbAVC6_aiScale1_MaxInput"
        tbAVC6_aiScale1_MaxInput.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale1_MaxInput.TabIndex = 111
        tbAVC6_aiScale1_MaxInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_aiScale1_MinInput.Location = New System.Drawing.Point(199, 409)
        tbAVC6_aiScale1_MinInput.Name = "tbAVC6_aiScale1_MinInput"
        tbAVC6_aiScale1_MinInput.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale1_MinInput.TabIndex = 110
        tbAVC6_aiScale1_MinInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_aiScale1_SecondaryCal2y.Location = New System.Drawing.Point(199, 383)
        tbAVC6_aiScale1_SecondaryCal2y.Name = "tbAVC6_aiScale1_SecondaryCal2y"
        tbAVC6_aiScale1_SecondaryCal2y.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale1_SecondaryCal2y.TabIndex = 109
        tbAVC6_aiScale1_SecondaryCal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_aiScale1_SecondaryCal2x.Location = New System.Drawing.Point(199, 357)
        tbAVC6_aiScale1_SecondaryCal2x.Name = "tbAVC6_aiScale1_SecondaryCal2x"
        tbAVC6_aiScale1_SecondaryCal2x.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale1_SecondaryCal2x.TabIndex = 108
        tbAVC6_aiScale1_SecondaryCal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_aiScale1_SecondaryCal1y.Location = New System.Drawing.Point(199, 331)
        tbAVC6_aiScale1_SecondaryCal1y.Name = "tbAVC6_aiScale1_SecondaryCal1y"
        tbAVC6_aiScale1_SecondaryCal1y.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale1_SecondaryCal1y.TabIndex = 107
        tbAVC6_aiScale1_SecondaryCal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_aiScale1_TypeP4.Location = New System.Drawing.Point(199, 279)
        tbAVC6_aiScale1_TypeP4.Name = "tbAVC6_aiScale1_TypeP4"
        tbAVC6_aiScale1_TypeP4.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale1_TypeP4.TabIndex = 106
        tbAVC6_aiScale1_TypeP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_aiScale1_TypeP3.Location = New System.Drawing.Point(199, 253)
        tbAVC6_aiScale1_TypeP3.Name = "tbAVC6_aiScale1_TypeP3"
        tbAVC6_aiScale1_TypeP3.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale1_TypeP3.TabIndex = 105
        tbAVC6_aiScale1_TypeP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_aiScale1_TypeP2.Location = New System.Drawing.Point(199, 227)
        tbAVC6_aiScale1_TypeP2.Name = "tbAVC6_aiScale1_TypeP2"
        tbAVC6_aiScale1_TypeP2.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale1_TypeP2.TabIndex = 104
        tbAVC6_aiScale1_TypeP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_aiScale1_TypeP1.Location = New System.Drawing.Point(199, 201)
        tbAVC6_aiScale1_TypeP1.Name = "tbAVC6_aiScale1_TypeP1"
        tbAVC6_aiScale1_TypeP1.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale1_TypeP1.TabIndex = 103
        tbAVC6_aiScale1_TypeP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_aiScale1_Type.Location = New System.Drawing.Point(199, 175)
        tbAVC6_aiScale1_Type.Name = "tbAVC6_aiScale1_Type"
        tbAVC6_aiScale1_Type.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale1_Type.TabIndex = 102
        tbAVC6_aiScale1_Type.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_aiScale1_PrimaryCal2x.Location = New System.Drawing.Point(199, 123)
        tbAVC6_aiScale1_PrimaryCal2x.Name = "tbAVC6_aiScale1_PrimaryCal2x"
        tbAVC6_aiScale1_PrimaryCal2x.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale1_PrimaryCal2x.TabIndex = 101
        tbAVC6_aiScale1_PrimaryCal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_aiScale1_PrimaryCal1y.Location = New System.Drawing.Point(199, 97)
        tbAVC6_aiScale1_PrimaryCal1y.Name = "tbAVC6_aiScale1_PrimaryCal1y"
        tbAVC6_aiScale1_PrimaryCal1y.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale1_PrimaryCal1y.TabIndex = 100
        tbAVC6_aiScale1_PrimaryCal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_aiScale1_PrimaryCal1x.Location = New System.Drawing.Point(199, 71)
        tbAVC6_aiScale1_PrimaryCal1x.Name = "tbAVC6_aiScale1_PrimaryCal1x"
        tbAVC6_aiScale1_PrimaryCal1x.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale1_PrimaryCal1x.TabIndex = 99
        tbAVC6_aiScale1_PrimaryCal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_aiScale1_FullScaleInput.Location = New System.Drawing.Point(199, 18)
        tbAVC6_aiScale1_FullScaleInput.Name = "tbAVC6_aiScale1_FullScaleInput"
        tbAVC6_aiScale1_FullScaleInput.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale1_FullScaleInput.TabIndex = 98
        tbAVC6_aiScale1_FullScaleInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_aiScale1_SecondaryCal1x.Location = New System.Drawing.Point(199, 305)
        tbAVC6_aiScale1_SecondaryCal1x.Name = "tbAVC6_aiScale1_SecondaryCal1x"
        tbAVC6_aiScale1_SecondaryCal1x.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale1_SecondaryCal1x.TabIndex = 97
        tbAVC6_aiScale1_SecondaryCal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label850.AutoSize = True
        Label850.Location = New System.Drawing.Point(112, 438)
        Label850.Name = "Label850"
        Label850.Size = New System.Drawing.Size(81, 13)
        Label850.TabIndex = 96
        Label850.Text = "Maximum Input:"
        Label851.AutoSize = True
        Label851.Location = New System.Drawing.Point(107, 22)
        Label851.Name = "Label851"
        Label851.Size = New System.Drawing.Size(83, 13)
        Label851.TabIndex = 82
        Label851.Text = "Full Scale Input:"
        Label852.AutoSize = True
        Label852.Location = New System.Drawing.Point(53, 74)
        Label852.Name = "Label852"
        Label852.Size = New System.Drawing.Size(137, 13)
        Label852.TabIndex = 83
        Label852.Text = "Primary Calibration Point 1x:"
        Label853.AutoSize = True
        Label853.Location = New System.Drawing.Point(112, 412)
        Label853.Name = "Label853"
        Label853.Size = New System.Drawing.Size(78, 13)
        Label853.TabIndex = 95
        Label853.Text = "Minimum Input:"
        Label854.AutoSize = True
        Label854.Location = New System.Drawing.Point(53, 100)
        Label854.Name = "Label854"
        Label854.Size = New System.Drawing.Size(137, 13)
        Label854.TabIndex = 84
        Label854.Text = "Primary Calibration Point 1y:"
        Label855.AutoSize = True
        Label855.Location = New System.Drawing.Point(56, 124)
        Label855.Name = "Label855"
        Label855.Size = New System.Drawing.Size(137, 13)
        Label855.TabIndex = 85
        Label855.Text = "Primary Calibration Point 2x:"
        Label856.AutoSize = True
        Label856.Location = New System.Drawing.Point(39, 386)
        Label856.Name = "Label856"
        Label856.Size = New System.Drawing.Size(154, 13)
        Label856.TabIndex = 94
        Label856.Text = "Secondary Calibration Point 2y:"
        Label857.AutoSize = True
        Label857.Location = New System.Drawing.Point(156, 178)
        Label857.Name = "Label857"
        Label857.Size = New System.Drawing.Size(34, 13)
        Label857.TabIndex = 86
        Label857.Text = "Type:"
        Label858.AutoSize = True
        Label858.Location = New System.Drawing.Point(96, 204)
        Label858.Name = "Label858"
        Label858.Size = New System.Drawing.Size(94, 13)
        Label858.TabIndex = 87
        Label858.Text = "Type Parameter 1:"
        Label859.AutoSize = True
        Label859.Location = New System.Drawing.Point(39, 360)
        Label859.Name = "Label859"
        Label859.Size = New System.Drawing.Size(154, 13)
        Label859.TabIndex = 93
        Label859.Text = "Secondary Calibration Point 2x:"
        Label860.AutoSize = True
        Label860.Location = New System.Drawing.Point(96, 230)
        Label860.Name = "Label860"
        Label860.Size = New System.Drawing.Size(94, 13)
        Label860.TabIndex = 88
        Label860.Text = "Type Parameter 2:"
        Label861.AutoSize = True
        Label861.Location = New System.Drawing.Point(96, 256)
        Label861.Name = "Label861"
        Label861.Size = New System.Drawing.Size(94, 13)
        Label861.TabIndex = 89
        Label861.Text = "Type Parameter 3:"
        Label862.AutoSize = True
        Label862.Location = New System.Drawing.Point(39, 334)
        Label862.Name = "Label862"
        Label862.Size = New System.Drawing.Size(154, 13)
        Label862.TabIndex = 92
        Label862.Text = "Secondary Calibration Point 1y:"
        Label863.AutoSize = True
        Label863.Location = New System.Drawing.Point(96, 282)
        Label863.Name = "Label863"
        Label863.Size = New System.Drawing.Size(94, 13)
        Label863.TabIndex = 90
        Label863.Text = "Type Parameter 4:"
        Label864.AutoSize = True
        Label864.Location = New System.Drawing.Point(39, 309)
        Label864.Name = "Label864"
        Label864.Size = New System.Drawing.Size(154, 13)
        Label864.TabIndex = 91
        Label864.Text = "Secondary Calibration Point 1x:"
        gbIdentification.BackColor = System.Drawing.SystemColors.Window
        gbIdentification.Controls.Add(Label21)
        gbIdentification.Controls.Add(tbAVC6_BTTagNumber)
        gbIdentification.Controls.Add(Label826)
        gbIdentification.Controls.Add(tbAVC6_bleEnabled)
        gbIdentification.Controls.Add(tbAVC6_bleConfigured)
        gbIdentification.Controls.Add(Label22)
        gbIdentification.Controls.Add(tbAVC6_bleRequestsTimeout)
        gbIdentification.Controls.Add(Label830)
        gbIdentification.Controls.Add(Label67)
        gbIdentification.Controls.Add(Label72)
        gbIdentification.Controls.Add(tbAVC6_AccuNetId)
        gbIdentification.Controls.Add(Label824)
        gbIdentification.Controls.Add(Label71)
        gbIdentification.Controls.Add(Label23)
        gbIdentification.Controls.Add(Label70)
        gbIdentification.Controls.Add(Label69)
        gbIdentification.Controls.Add(tbAVC6_resetBluetoothTimeout)
        gbIdentification.Controls.Add(Label24)
        gbIdentification.Controls.Add(tbAVC6_ModelOptions)
        gbIdentification.Controls.Add(cbAVC6_actuatorType)
        gbIdentification.Controls.Add(Label32)
        gbIdentification.Controls.Add(tbAVC6_DevModelString)
        gbIdentification.Controls.Add(Label1580)
        gbIdentification.Controls.Add(Label1581)
        gbIdentification.Controls.Add(Label25)
        gbIdentification.Controls.Add(Label26)
        gbIdentification.Controls.Add(Label27)
        gbIdentification.Controls.Add(tbAVC6_ActiveChannels)
        gbIdentification.Controls.Add(Label28)
        gbIdentification.Controls.Add(Label29)
        gbIdentification.Controls.Add(Label30)
        gbIdentification.Controls.Add(Label31)
        gbIdentification.Controls.Add(Label48)
        gbIdentification.Controls.Add(Label62)
        gbIdentification.Controls.Add(Label63)

    End Sub

End Class
