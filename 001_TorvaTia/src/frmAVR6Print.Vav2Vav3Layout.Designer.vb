Partial Class frmAVR6Print
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Label1256
        '
        Me.Label1256.AutoSize = True
        Me.Label1256.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1256.Location = New System.Drawing.Point(313, 389)
        Me.Label1256.Name = "Label1256"
        Me.Label1256.Size = New System.Drawing.Size(160, 13)
        Me.Label1256.TabIndex = 382
        Me.Label1256.Text = "(Delay before exiting alarm state)"
        '
        'Label1257
        '
        Me.Label1257.AutoSize = True
        Me.Label1257.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1257.Location = New System.Drawing.Point(313, 363)
        Me.Label1257.Name = "Label1257"
        Me.Label1257.Size = New System.Drawing.Size(168, 13)
        Me.Label1257.TabIndex = 381
        Me.Label1257.Text = "(Delay before entering alarm state)"
        '
        'Label1258
        '
        Me.Label1258.AutoSize = True
        Me.Label1258.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1258.Location = New System.Drawing.Point(313, 337)
        Me.Label1258.Name = "Label1258"
        Me.Label1258.Size = New System.Drawing.Size(106, 13)
        Me.Label1258.TabIndex = 380
        Me.Label1258.Text = "(1 if enabled, 0 if not)"
        '
        'Label1259
        '
        Me.Label1259.AutoSize = True
        Me.Label1259.Location = New System.Drawing.Point(75, 334)
        Me.Label1259.Name = "Label1259"
        Me.Label1259.Size = New System.Drawing.Size(129, 13)
        Me.Label1259.TabIndex = 360
        Me.Label1259.Text = "CFM Dev. Alarm Enabled:"
        Me.Label1259.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1260
        '
        Me.Label1260.AutoSize = True
        Me.Label1260.Location = New System.Drawing.Point(113, 360)
        Me.Label1260.Name = "Label1260"
        Me.Label1260.Size = New System.Drawing.Size(91, 13)
        Me.Label1260.TabIndex = 361
        Me.Label1260.Text = "FV Alarm InDelay:"
        Me.Label1260.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1263
        '
        Me.Label1263.AutoSize = True
        Me.Label1263.Location = New System.Drawing.Point(48, 568)
        Me.Label1263.Name = "Label1263"
        Me.Label1263.Size = New System.Drawing.Size(156, 13)
        Me.Label1263.TabIndex = 379
        Me.Label1263.Text = "FV Deviation Alarm Upper Limit:"
        Me.Label1263.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1264
        '
        Me.Label1264.AutoSize = True
        Me.Label1264.Location = New System.Drawing.Point(48, 542)
        Me.Label1264.Name = "Label1264"
        Me.Label1264.Size = New System.Drawing.Size(156, 13)
        Me.Label1264.TabIndex = 378
        Me.Label1264.Text = "FV Deviation Alarm Lower Limit:"
        Me.Label1264.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1265
        '
        Me.Label1265.AutoSize = True
        Me.Label1265.Location = New System.Drawing.Point(57, 516)
        Me.Label1265.Name = "Label1265"
        Me.Label1265.Size = New System.Drawing.Size(147, 13)
        Me.Label1265.TabIndex = 377
        Me.Label1265.Text = "FV Deviation Alarm OutDelay:"
        Me.Label1265.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1266
        '
        Me.Label1266.AutoSize = True
        Me.Label1266.Location = New System.Drawing.Point(65, 490)
        Me.Label1266.Name = "Label1266"
        Me.Label1266.Size = New System.Drawing.Size(139, 13)
        Me.Label1266.TabIndex = 376
        Me.Label1266.Text = "FV Deviation Alarm InDelay:"
        Me.Label1266.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg2CfmDevAlarmEnable
        '
        Me.tbAVC6_vavCfg2CfmDevAlarmEnable.Location = New System.Drawing.Point(207, 331)
        Me.tbAVC6_vavCfg2CfmDevAlarmEnable.Name = "tbAVC6_vavCfg2CfmDevAlarmEnable"
        Me.tbAVC6_vavCfg2CfmDevAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2CfmDevAlarmEnable.TabIndex = 362
        Me.tbAVC6_vavCfg2CfmDevAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1267
        '
        Me.Label1267.AutoSize = True
        Me.Label1267.Location = New System.Drawing.Point(110, 464)
        Me.Label1267.Name = "Label1267"
        Me.Label1267.Size = New System.Drawing.Size(94, 13)
        Me.Label1267.TabIndex = 375
        Me.Label1267.Text = "FV Alarm Enabled:"
        Me.Label1267.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg2FvAlarmInDelay
        '
        Me.tbAVC6_vavCfg2FvAlarmInDelay.Location = New System.Drawing.Point(207, 357)
        Me.tbAVC6_vavCfg2FvAlarmInDelay.Name = "tbAVC6_vavCfg2FvAlarmInDelay"
        Me.tbAVC6_vavCfg2FvAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2FvAlarmInDelay.TabIndex = 363
        Me.tbAVC6_vavCfg2FvAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1268
        '
        Me.Label1268.AutoSize = True
        Me.Label1268.Location = New System.Drawing.Point(96, 438)
        Me.Label1268.Name = "Label1268"
        Me.Label1268.Size = New System.Drawing.Size(108, 13)
        Me.Label1268.TabIndex = 374
        Me.Label1268.Text = "FV Alarm Upper Limit:"
        Me.Label1268.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg2FvAlarmOutDelay
        '
        Me.tbAVC6_vavCfg2FvAlarmOutDelay.Location = New System.Drawing.Point(207, 383)
        Me.tbAVC6_vavCfg2FvAlarmOutDelay.Name = "tbAVC6_vavCfg2FvAlarmOutDelay"
        Me.tbAVC6_vavCfg2FvAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2FvAlarmOutDelay.TabIndex = 364
        Me.tbAVC6_vavCfg2FvAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1269
        '
        Me.Label1269.AutoSize = True
        Me.Label1269.Location = New System.Drawing.Point(99, 412)
        Me.Label1269.Name = "Label1269"
        Me.Label1269.Size = New System.Drawing.Size(105, 13)
        Me.Label1269.TabIndex = 373
        Me.Label1269.Text = "FV Alarm Lower Limit"
        Me.Label1269.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg2FvAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg2FvAlarmLowerLimit.Location = New System.Drawing.Point(207, 409)
        Me.tbAVC6_vavCfg2FvAlarmLowerLimit.Name = "tbAVC6_vavCfg2FvAlarmLowerLimit"
        Me.tbAVC6_vavCfg2FvAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2FvAlarmLowerLimit.TabIndex = 365
        Me.tbAVC6_vavCfg2FvAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1270
        '
        Me.Label1270.AutoSize = True
        Me.Label1270.Location = New System.Drawing.Point(105, 386)
        Me.Label1270.Name = "Label1270"
        Me.Label1270.Size = New System.Drawing.Size(99, 13)
        Me.Label1270.TabIndex = 372
        Me.Label1270.Text = "FV Alarm OutDelay:"
        Me.Label1270.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg2FvAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg2FvAlarmUpperLimit.Location = New System.Drawing.Point(207, 435)
        Me.tbAVC6_vavCfg2FvAlarmUpperLimit.Name = "tbAVC6_vavCfg2FvAlarmUpperLimit"
        Me.tbAVC6_vavCfg2FvAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2FvAlarmUpperLimit.TabIndex = 366
        Me.tbAVC6_vavCfg2FvAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2FvAlarmEnable
        '
        Me.tbAVC6_vavCfg2FvAlarmEnable.Location = New System.Drawing.Point(207, 461)
        Me.tbAVC6_vavCfg2FvAlarmEnable.Name = "tbAVC6_vavCfg2FvAlarmEnable"
        Me.tbAVC6_vavCfg2FvAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2FvAlarmEnable.TabIndex = 367
        Me.tbAVC6_vavCfg2FvAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2FvDevAlarmInDelay
        '
        Me.tbAVC6_vavCfg2FvDevAlarmInDelay.Location = New System.Drawing.Point(207, 487)
        Me.tbAVC6_vavCfg2FvDevAlarmInDelay.Name = "tbAVC6_vavCfg2FvDevAlarmInDelay"
        Me.tbAVC6_vavCfg2FvDevAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2FvDevAlarmInDelay.TabIndex = 368
        Me.tbAVC6_vavCfg2FvDevAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2FvDevAlarmOutDelay
        '
        Me.tbAVC6_vavCfg2FvDevAlarmOutDelay.Location = New System.Drawing.Point(207, 513)
        Me.tbAVC6_vavCfg2FvDevAlarmOutDelay.Name = "tbAVC6_vavCfg2FvDevAlarmOutDelay"
        Me.tbAVC6_vavCfg2FvDevAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2FvDevAlarmOutDelay.TabIndex = 369
        Me.tbAVC6_vavCfg2FvDevAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2FvDevAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg2FvDevAlarmLowerLimit.Location = New System.Drawing.Point(207, 539)
        Me.tbAVC6_vavCfg2FvDevAlarmLowerLimit.Name = "tbAVC6_vavCfg2FvDevAlarmLowerLimit"
        Me.tbAVC6_vavCfg2FvDevAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2FvDevAlarmLowerLimit.TabIndex = 370
        Me.tbAVC6_vavCfg2FvDevAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2FvDevAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg2FvDevAlarmUpperLimit.Location = New System.Drawing.Point(207, 565)
        Me.tbAVC6_vavCfg2FvDevAlarmUpperLimit.Name = "tbAVC6_vavCfg2FvDevAlarmUpperLimit"
        Me.tbAVC6_vavCfg2FvDevAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2FvDevAlarmUpperLimit.TabIndex = 371
        Me.tbAVC6_vavCfg2FvDevAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1271
        '
        Me.Label1271.AutoSize = True
        Me.Label1271.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1271.Location = New System.Drawing.Point(313, 311)
        Me.Label1271.Name = "Label1271"
        Me.Label1271.Size = New System.Drawing.Size(191, 13)
        Me.Label1271.TabIndex = 359
        Me.Label1271.Text = "(Alarm Triggers if CFM Deviates above)"
        '
        'Label1272
        '
        Me.Label1272.AutoSize = True
        Me.Label1272.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1272.Location = New System.Drawing.Point(313, 77)
        Me.Label1272.Name = "Label1272"
        Me.Label1272.Size = New System.Drawing.Size(120, 13)
        Me.Label1272.TabIndex = 348
        Me.Label1272.Text = "(Maximum CFM Volume)"
        '
        'tbAVC6_vavCfg2CfmDevAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg2CfmDevAlarmUpperLimit.Location = New System.Drawing.Point(207, 305)
        Me.tbAVC6_vavCfg2CfmDevAlarmUpperLimit.Name = "tbAVC6_vavCfg2CfmDevAlarmUpperLimit"
        Me.tbAVC6_vavCfg2CfmDevAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2CfmDevAlarmUpperLimit.TabIndex = 358
        Me.tbAVC6_vavCfg2CfmDevAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1273
        '
        Me.Label1273.AutoSize = True
        Me.Label1273.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1273.Location = New System.Drawing.Point(313, 51)
        Me.Label1273.Name = "Label1273"
        Me.Label1273.Size = New System.Drawing.Size(117, 13)
        Me.Label1273.TabIndex = 347
        Me.Label1273.Text = "(Minimum CFM Volume)"
        '
        'Label1274
        '
        Me.Label1274.AutoSize = True
        Me.Label1274.Location = New System.Drawing.Point(61, 308)
        Me.Label1274.Name = "Label1274"
        Me.Label1274.Size = New System.Drawing.Size(143, 13)
        Me.Label1274.TabIndex = 357
        Me.Label1274.Text = "CFM Dev. Alarm Upper Limit:"
        Me.Label1274.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1275
        '
        Me.Label1275.AutoSize = True
        Me.Label1275.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1275.Location = New System.Drawing.Point(313, 22)
        Me.Label1275.Name = "Label1275"
        Me.Label1275.Size = New System.Drawing.Size(81, 13)
        Me.Label1275.TabIndex = 346
        Me.Label1275.Text = "(Alarm Setpoint)"
        '
        'Label1276
        '
        Me.Label1276.AutoSize = True
        Me.Label1276.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1276.Location = New System.Drawing.Point(313, 129)
        Me.Label1276.Name = "Label1276"
        Me.Label1276.Size = New System.Drawing.Size(160, 13)
        Me.Label1276.TabIndex = 356
        Me.Label1276.Text = "(Delay before exiting alarm state)"
        '
        'tbAVC6_vavCfg2CfmMaxVol
        '
        Me.tbAVC6_vavCfg2CfmMaxVol.Location = New System.Drawing.Point(207, 71)
        Me.tbAVC6_vavCfg2CfmMaxVol.Name = "tbAVC6_vavCfg2CfmMaxVol"
        Me.tbAVC6_vavCfg2CfmMaxVol.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2CfmMaxVol.TabIndex = 337
        Me.tbAVC6_vavCfg2CfmMaxVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1277
        '
        Me.Label1277.AutoSize = True
        Me.Label1277.Location = New System.Drawing.Point(155, 22)
        Me.Label1277.Name = "Label1277"
        Me.Label1277.Size = New System.Drawing.Size(49, 13)
        Me.Label1277.TabIndex = 324
        Me.Label1277.Text = "Setpoint:"
        '
        'Label1278
        '
        Me.Label1278.AutoSize = True
        Me.Label1278.Location = New System.Drawing.Point(90, 48)
        Me.Label1278.Name = "Label1278"
        Me.Label1278.Size = New System.Drawing.Size(114, 13)
        Me.Label1278.TabIndex = 325
        Me.Label1278.Text = "CFM Minimum Volume:"
        Me.Label1278.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1279
        '
        Me.Label1279.AutoSize = True
        Me.Label1279.Location = New System.Drawing.Point(87, 74)
        Me.Label1279.Name = "Label1279"
        Me.Label1279.Size = New System.Drawing.Size(117, 13)
        Me.Label1279.TabIndex = 326
        Me.Label1279.Text = "CFM Maximum Volume:"
        Me.Label1279.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg2Setpoint
        '
        Me.tbAVC6_vavCfg2Setpoint.Location = New System.Drawing.Point(207, 19)
        Me.tbAVC6_vavCfg2Setpoint.Name = "tbAVC6_vavCfg2Setpoint"
        Me.tbAVC6_vavCfg2Setpoint.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2Setpoint.TabIndex = 335
        Me.tbAVC6_vavCfg2Setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2CfmMinVol
        '
        Me.tbAVC6_vavCfg2CfmMinVol.Location = New System.Drawing.Point(207, 45)
        Me.tbAVC6_vavCfg2CfmMinVol.Name = "tbAVC6_vavCfg2CfmMinVol"
        Me.tbAVC6_vavCfg2CfmMinVol.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2CfmMinVol.TabIndex = 336
        Me.tbAVC6_vavCfg2CfmMinVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1280
        '
        Me.Label1280.AutoSize = True
        Me.Label1280.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1280.Location = New System.Drawing.Point(313, 259)
        Me.Label1280.Name = "Label1280"
        Me.Label1280.Size = New System.Drawing.Size(160, 13)
        Me.Label1280.TabIndex = 354
        Me.Label1280.Text = "(Delay before exiting alarm state)"
        '
        'tbAVC6_vavCfg2CfmAlarmInDelay
        '
        Me.tbAVC6_vavCfg2CfmAlarmInDelay.Location = New System.Drawing.Point(207, 97)
        Me.tbAVC6_vavCfg2CfmAlarmInDelay.Name = "tbAVC6_vavCfg2CfmAlarmInDelay"
        Me.tbAVC6_vavCfg2CfmAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2CfmAlarmInDelay.TabIndex = 338
        Me.tbAVC6_vavCfg2CfmAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1281
        '
        Me.Label1281.AutoSize = True
        Me.Label1281.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1281.Location = New System.Drawing.Point(313, 233)
        Me.Label1281.Name = "Label1281"
        Me.Label1281.Size = New System.Drawing.Size(168, 13)
        Me.Label1281.TabIndex = 353
        Me.Label1281.Text = "(Delay before entering alarm state)"
        '
        'Label1282
        '
        Me.Label1282.AutoSize = True
        Me.Label1282.Location = New System.Drawing.Point(104, 100)
        Me.Label1282.Name = "Label1282"
        Me.Label1282.Size = New System.Drawing.Size(100, 13)
        Me.Label1282.TabIndex = 327
        Me.Label1282.Text = "CFM Alarm InDelay:"
        Me.Label1282.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1283
        '
        Me.Label1283.AutoSize = True
        Me.Label1283.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1283.Location = New System.Drawing.Point(313, 207)
        Me.Label1283.Name = "Label1283"
        Me.Label1283.Size = New System.Drawing.Size(106, 13)
        Me.Label1283.TabIndex = 352
        Me.Label1283.Text = "(1 if enabled, 0 if not)"
        '
        'Label1284
        '
        Me.Label1284.AutoSize = True
        Me.Label1284.Location = New System.Drawing.Point(96, 126)
        Me.Label1284.Name = "Label1284"
        Me.Label1284.Size = New System.Drawing.Size(108, 13)
        Me.Label1284.TabIndex = 328
        Me.Label1284.Text = "CFM Alarm OutDelay:"
        Me.Label1284.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1285
        '
        Me.Label1285.AutoSize = True
        Me.Label1285.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1285.Location = New System.Drawing.Point(313, 181)
        Me.Label1285.Name = "Label1285"
        Me.Label1285.Size = New System.Drawing.Size(189, 13)
        Me.Label1285.TabIndex = 351
        Me.Label1285.Text = "(Alarm Triggers if CFM rises above this)"
        '
        'Label1286
        '
        Me.Label1286.AutoSize = True
        Me.Label1286.Location = New System.Drawing.Point(87, 152)
        Me.Label1286.Name = "Label1286"
        Me.Label1286.Size = New System.Drawing.Size(117, 13)
        Me.Label1286.TabIndex = 329
        Me.Label1286.Text = "CFM Alarm Lower Limit:"
        Me.Label1286.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1287
        '
        Me.Label1287.AutoSize = True
        Me.Label1287.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1287.Location = New System.Drawing.Point(313, 155)
        Me.Label1287.Name = "Label1287"
        Me.Label1287.Size = New System.Drawing.Size(184, 13)
        Me.Label1287.TabIndex = 350
        Me.Label1287.Text = "(Alarm Triggers if CFM falls below this)"
        '
        'Label1288
        '
        Me.Label1288.AutoSize = True
        Me.Label1288.Location = New System.Drawing.Point(87, 178)
        Me.Label1288.Name = "Label1288"
        Me.Label1288.Size = New System.Drawing.Size(117, 13)
        Me.Label1288.TabIndex = 330
        Me.Label1288.Text = "CFM Alarm Upper Limit:"
        Me.Label1288.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1289
        '
        Me.Label1289.AutoSize = True
        Me.Label1289.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1289.Location = New System.Drawing.Point(313, 103)
        Me.Label1289.Name = "Label1289"
        Me.Label1289.Size = New System.Drawing.Size(168, 13)
        Me.Label1289.TabIndex = 349
        Me.Label1289.Text = "(Delay before entering alarm state)"
        '
        'Label1290
        '
        Me.Label1290.AutoSize = True
        Me.Label1290.Location = New System.Drawing.Point(101, 204)
        Me.Label1290.Name = "Label1290"
        Me.Label1290.Size = New System.Drawing.Size(103, 13)
        Me.Label1290.TabIndex = 331
        Me.Label1290.Text = "CFM Alarm Enabled:"
        Me.Label1290.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1291
        '
        Me.Label1291.AutoSize = True
        Me.Label1291.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1291.Location = New System.Drawing.Point(313, 285)
        Me.Label1291.Name = "Label1291"
        Me.Label1291.Size = New System.Drawing.Size(189, 13)
        Me.Label1291.TabIndex = 355
        Me.Label1291.Text = "(Alarm Triggers if CFM Deviates below)"
        '
        'Label1292
        '
        Me.Label1292.AutoSize = True
        Me.Label1292.Location = New System.Drawing.Point(78, 230)
        Me.Label1292.Name = "Label1292"
        Me.Label1292.Size = New System.Drawing.Size(126, 13)
        Me.Label1292.TabIndex = 332
        Me.Label1292.Text = "CFM Dev. Alarm InDelay:"
        Me.Label1292.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1293
        '
        Me.Label1293.AutoSize = True
        Me.Label1293.Location = New System.Drawing.Point(70, 256)
        Me.Label1293.Name = "Label1293"
        Me.Label1293.Size = New System.Drawing.Size(134, 13)
        Me.Label1293.TabIndex = 333
        Me.Label1293.Text = "CFM Dev. Alarm OutDelay:"
        Me.Label1293.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1294
        '
        Me.Label1294.AutoSize = True
        Me.Label1294.Location = New System.Drawing.Point(61, 282)
        Me.Label1294.Name = "Label1294"
        Me.Label1294.Size = New System.Drawing.Size(143, 13)
        Me.Label1294.TabIndex = 334
        Me.Label1294.Text = "CFM Dev. Alarm Lower Limit:"
        Me.Label1294.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg2CfmAlarmOutDelay
        '
        Me.tbAVC6_vavCfg2CfmAlarmOutDelay.Location = New System.Drawing.Point(207, 123)
        Me.tbAVC6_vavCfg2CfmAlarmOutDelay.Name = "tbAVC6_vavCfg2CfmAlarmOutDelay"
        Me.tbAVC6_vavCfg2CfmAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2CfmAlarmOutDelay.TabIndex = 339
        Me.tbAVC6_vavCfg2CfmAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2CfmAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg2CfmAlarmLowerLimit.Location = New System.Drawing.Point(207, 149)
        Me.tbAVC6_vavCfg2CfmAlarmLowerLimit.Name = "tbAVC6_vavCfg2CfmAlarmLowerLimit"
        Me.tbAVC6_vavCfg2CfmAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2CfmAlarmLowerLimit.TabIndex = 340
        Me.tbAVC6_vavCfg2CfmAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2CfmAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg2CfmAlarmUpperLimit.Location = New System.Drawing.Point(207, 175)
        Me.tbAVC6_vavCfg2CfmAlarmUpperLimit.Name = "tbAVC6_vavCfg2CfmAlarmUpperLimit"
        Me.tbAVC6_vavCfg2CfmAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2CfmAlarmUpperLimit.TabIndex = 341
        Me.tbAVC6_vavCfg2CfmAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2CfmAlarmEnable
        '
        Me.tbAVC6_vavCfg2CfmAlarmEnable.Location = New System.Drawing.Point(207, 201)
        Me.tbAVC6_vavCfg2CfmAlarmEnable.Name = "tbAVC6_vavCfg2CfmAlarmEnable"
        Me.tbAVC6_vavCfg2CfmAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2CfmAlarmEnable.TabIndex = 342
        Me.tbAVC6_vavCfg2CfmAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2CfmDevAlarmInDelay
        '
        Me.tbAVC6_vavCfg2CfmDevAlarmInDelay.Location = New System.Drawing.Point(207, 227)
        Me.tbAVC6_vavCfg2CfmDevAlarmInDelay.Name = "tbAVC6_vavCfg2CfmDevAlarmInDelay"
        Me.tbAVC6_vavCfg2CfmDevAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2CfmDevAlarmInDelay.TabIndex = 343
        Me.tbAVC6_vavCfg2CfmDevAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2CfmDevAlarmOutDelay
        '
        Me.tbAVC6_vavCfg2CfmDevAlarmOutDelay.Location = New System.Drawing.Point(207, 253)
        Me.tbAVC6_vavCfg2CfmDevAlarmOutDelay.Name = "tbAVC6_vavCfg2CfmDevAlarmOutDelay"
        Me.tbAVC6_vavCfg2CfmDevAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2CfmDevAlarmOutDelay.TabIndex = 344
        Me.tbAVC6_vavCfg2CfmDevAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg2CfmDevAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg2CfmDevAlarmLowerLimit.Location = New System.Drawing.Point(207, 279)
        Me.tbAVC6_vavCfg2CfmDevAlarmLowerLimit.Name = "tbAVC6_vavCfg2CfmDevAlarmLowerLimit"
        Me.tbAVC6_vavCfg2CfmDevAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg2CfmDevAlarmLowerLimit.TabIndex = 345
        Me.tbAVC6_vavCfg2CfmDevAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gbVav3
        '
        Me.gbVav3.BackColor = System.Drawing.SystemColors.Window
        Me.gbVav3.Controls.Add(Me.Label1296)
        Me.gbVav3.Controls.Add(Me.Label1297)
        Me.gbVav3.Controls.Add(Me.tbAVC6_vavCfg3SashPositionAlarmEnable)
        Me.gbVav3.Controls.Add(Me.Label1298)
        Me.gbVav3.Controls.Add(Me.Label1299)
        Me.gbVav3.Controls.Add(Me.Label1300)
        Me.gbVav3.Controls.Add(Me.Label1301)
        Me.gbVav3.Controls.Add(Me.Label1302)
        Me.gbVav3.Controls.Add(Me.Label1303)
        Me.gbVav3.Controls.Add(Me.tbAVC6_vavCfg3RelayInverted)
        Me.gbVav3.Controls.Add(Me.tbAVC6_vavCfg3SashPositionAlarmUpperLimit)
        Me.gbVav3.Controls.Add(Me.Label1304)
        Me.gbVav3.Controls.Add(Me.Label1305)
        Me.gbVav3.Controls.Add(Me.tbAVC6_vavCfg3SashPositionAlarmLowerLimit)
        Me.gbVav3.Controls.Add(Me.tbAVC6_vavCfg3SashPositionAlarmOutDelay)
        Me.gbVav3.Controls.Add(Me.Label1306)
        Me.gbVav3.Controls.Add(Me.Label1307)
        Me.gbVav3.Controls.Add(Me.tbAVC6_vavCfg3SashPositionAlarmInDelay)
        Me.gbVav3.Controls.Add(Me.Label1310)
        Me.gbVav3.Controls.Add(Me.Label1322)
        Me.gbVav3.Controls.Add(Me.tbAVC6_vavCfg3FvDevAlarmEnable)
        Me.gbVav3.Controls.Add(Me.Label1309)
        Me.gbVav3.Controls.Add(Me.Label1311)
        Me.gbVav3.Controls.Add(Me.Label1312)
        Me.gbVav3.Controls.Add(Me.Label1313)
        Me.gbVav3.Controls.Add(Me.Label1314)
        Me.gbVav3.Controls.Add(Me.Label1315)
        Me.gbVav3.Controls.Add(Me.Label1316)
        Me.gbVav3.Controls.Add(Me.Label1317)
        Me.gbVav3.Controls.Add(Me.Label1318)
        Me.gbVav3.Controls.Add(Me.Label1319)
        Me.gbVav3.Controls.Add(Me.Label1320)
        Me.gbVav3.Controls.Add(Me.Label1321)
        Me.gbVav3.Controls.Add(Me.Label1323)
        Me.gbVav3.Controls.Add(Me.Label1324)
        Me.gbVav3.Controls.Add(Me.Label1325)
        Me.gbVav3.Controls.Add(Me.Label1326)
        Me.gbVav3.Controls.Add(Me.tbAVC6_vavCfg3CfmDevAlarmEnable)
        Me.gbVav3.Controls.Add(Me.Label1327)
        Me.gbVav3.Controls.Add(Me.tbAVC6_vavCfg3FvAlarmInDelay)
        Me.gbVav3.Controls.Add(Me.Label1328)
        Me.gbVav3.Controls.Add(Me.tbAVC6_vavCfg3FvAlarmOutDelay)
        Me.gbVav3.Controls.Add(Me.Label1329)
        Me.gbVav3.Controls.Add(Me.tbAVC6_vavCfg3FvAlarmLowerLimit)
        Me.gbVav3.Controls.Add(Me.Label1330)
        Me.gbVav3.Controls.Add(Me.tbAVC6_vavCfg3FvAlarmUpperLimit)
        Me.gbVav3.Controls.Add(Me.tbAVC6_vavCfg3FvAlarmEnable)
        Me.gbVav3.Controls.Add(Me.tbAVC6_vavCfg3FvDevAlarmInDelay)
        Me.gbVav3.Controls.Add(Me.tbAVC6_vavCfg3FvDevAlarmOutDelay)
        Me.gbVav3.Controls.Add(Me.tbAVC6_vavCfg3FvDevAlarmLowerLimit)
        Me.gbVav3.Controls.Add(Me.tbAVC6_vavCfg3FvDevAlarmUpperLimit)
        Me.gbVav3.Controls.Add(Me.Label1331)
        Me.gbVav3.Controls.Add(Me.Label1332)
        Me.gbVav3.Controls.Add(Me.tbAVC6_vavCfg3CfmDevAlarmUpperLimit)
        Me.gbVav3.Controls.Add(Me.Label1333)
        Me.gbVav3.Controls.Add(Me.Label1334)
        Me.gbVav3.Controls.Add(Me.Label1335)
        Me.gbVav3.Controls.Add(Me.Label1336)
        Me.gbVav3.Controls.Add(Me.tbAVC6_vavCfg3CfmMaxVol)
        Me.gbVav3.Controls.Add(Me.Label1337)
        Me.gbVav3.Controls.Add(Me.Label1338)
        Me.gbVav3.Controls.Add(Me.Label1339)
        Me.gbVav3.Controls.Add(Me.tbAVC6_vavCfg3Setpoint)
        Me.gbVav3.Controls.Add(Me.tbAVC6_vavCfg3CfmMinVol)
        Me.gbVav3.Controls.Add(Me.Label1340)
        Me.gbVav3.Controls.Add(Me.tbAVC6_vavCfg3CfmAlarmInDelay)
        Me.gbVav3.Controls.Add(Me.Label1341)
        Me.gbVav3.Controls.Add(Me.Label1342)
        Me.gbVav3.Controls.Add(Me.Label1343)
        Me.gbVav3.Controls.Add(Me.Label1344)
        Me.gbVav3.Controls.Add(Me.Label1345)
        Me.gbVav3.Controls.Add(Me.Label1346)
        Me.gbVav3.Controls.Add(Me.Label1347)
        Me.gbVav3.Controls.Add(Me.Label1348)
        Me.gbVav3.Controls.Add(Me.Label1349)
        Me.gbVav3.Controls.Add(Me.Label1350)
        Me.gbVav3.Controls.Add(Me.Label1351)
        Me.gbVav3.Controls.Add(Me.Label1352)
        Me.gbVav3.Controls.Add(Me.Label1353)
        Me.gbVav3.Controls.Add(Me.Label1354)
        Me.gbVav3.Controls.Add(Me.tbAVC6_vavCfg3CfmAlarmOutDelay)
        Me.gbVav3.Controls.Add(Me.tbAVC6_vavCfg3CfmAlarmLowerLimit)
        Me.gbVav3.Controls.Add(Me.tbAVC6_vavCfg3CfmAlarmUpperLimit)
        Me.gbVav3.Controls.Add(Me.tbAVC6_vavCfg3CfmAlarmEnable)
        Me.gbVav3.Controls.Add(Me.tbAVC6_vavCfg3CfmDevAlarmInDelay)
        Me.gbVav3.Controls.Add(Me.tbAVC6_vavCfg3CfmDevAlarmOutDelay)
        Me.gbVav3.Controls.Add(Me.tbAVC6_vavCfg3CfmDevAlarmLowerLimit)
        Me.gbVav3.Location = New System.Drawing.Point(125, 96)
        Me.gbVav3.Name = "gbVav3"
        Me.gbVav3.Size = New System.Drawing.Size(543, 783)
        Me.gbVav3.TabIndex = 4
        Me.gbVav3.TabStop = False
        Me.gbVav3.Text = "Hood State 4"
        Me.gbVav3.Visible = False
        '
        'Label1296
        '
        Me.Label1296.AutoSize = True
        Me.Label1296.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1296.Location = New System.Drawing.Point(310, 724)
        Me.Label1296.Name = "Label1296"
        Me.Label1296.Size = New System.Drawing.Size(106, 13)
        Me.Label1296.TabIndex = 480
        Me.Label1296.Text = "(1 if enabled, 0 if not)"
        '
        'Label1297
        '
        Me.Label1297.AutoSize = True
        Me.Label1297.Location = New System.Drawing.Point(56, 724)
        Me.Label1297.Name = "Label1297"
        Me.Label1297.Size = New System.Drawing.Size(145, 13)
        Me.Label1297.TabIndex = 479
        Me.Label1297.Text = "Sash Position Alarm Enabled:"
        Me.Label1297.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg3SashPositionAlarmEnable
        '
        Me.tbAVC6_vavCfg3SashPositionAlarmEnable.Location = New System.Drawing.Point(204, 721)
        Me.tbAVC6_vavCfg3SashPositionAlarmEnable.Name = "tbAVC6_vavCfg3SashPositionAlarmEnable"
        Me.tbAVC6_vavCfg3SashPositionAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3SashPositionAlarmEnable.TabIndex = 478
        Me.tbAVC6_vavCfg3SashPositionAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1298
        '
        Me.Label1298.AutoSize = True
        Me.Label1298.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1298.Location = New System.Drawing.Point(310, 750)
        Me.Label1298.Name = "Label1298"
        Me.Label1298.Size = New System.Drawing.Size(107, 13)
        Me.Label1298.TabIndex = 477
        Me.Label1298.Text = "(Inverts Alarm States)"
        '
        'Label1299
        '
        Me.Label1299.AutoSize = True
        Me.Label1299.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1299.Location = New System.Drawing.Point(310, 698)
        Me.Label1299.Name = "Label1299"
        Me.Label1299.Size = New System.Drawing.Size(191, 13)
        Me.Label1299.TabIndex = 476
        Me.Label1299.Text = "(Alarm Triggers if CFM Deviates above)"
        '
        'Label1300
        '
        Me.Label1300.AutoSize = True
        Me.Label1300.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1300.Location = New System.Drawing.Point(310, 672)
        Me.Label1300.Name = "Label1300"
        Me.Label1300.Size = New System.Drawing.Size(189, 13)
        Me.Label1300.TabIndex = 475
        Me.Label1300.Text = "(Alarm Triggers if CFM Deviates below)"
        '
        'Label1301
        '
        Me.Label1301.AutoSize = True
        Me.Label1301.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1301.Location = New System.Drawing.Point(310, 646)
        Me.Label1301.Name = "Label1301"
        Me.Label1301.Size = New System.Drawing.Size(160, 13)
        Me.Label1301.TabIndex = 474
        Me.Label1301.Text = "(Delay before exiting alarm state)"
        '
        'Label1302
        '
        Me.Label1302.AutoSize = True
        Me.Label1302.Location = New System.Drawing.Point(122, 750)
        Me.Label1302.Name = "Label1302"
        Me.Label1302.Size = New System.Drawing.Size(79, 13)
        Me.Label1302.TabIndex = 473
        Me.Label1302.Text = "Relay Inverted:"
        Me.Label1302.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1303
        '
        Me.Label1303.AutoSize = True
        Me.Label1303.Location = New System.Drawing.Point(42, 698)
        Me.Label1303.Name = "Label1303"
        Me.Label1303.Size = New System.Drawing.Size(159, 13)
        Me.Label1303.TabIndex = 472
        Me.Label1303.Text = "Sash Position Alarm Upper Limit:"
        Me.Label1303.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg3RelayInverted
        '
        Me.tbAVC6_vavCfg3RelayInverted.Location = New System.Drawing.Point(204, 747)
        Me.tbAVC6_vavCfg3RelayInverted.Name = "tbAVC6_vavCfg3RelayInverted"
        Me.tbAVC6_vavCfg3RelayInverted.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3RelayInverted.TabIndex = 471
        Me.tbAVC6_vavCfg3RelayInverted.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3SashPositionAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg3SashPositionAlarmUpperLimit.Location = New System.Drawing.Point(204, 695)
        Me.tbAVC6_vavCfg3SashPositionAlarmUpperLimit.Name = "tbAVC6_vavCfg3SashPositionAlarmUpperLimit"
        Me.tbAVC6_vavCfg3SashPositionAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3SashPositionAlarmUpperLimit.TabIndex = 470
        Me.tbAVC6_vavCfg3SashPositionAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1304
        '
        Me.Label1304.AutoSize = True
        Me.Label1304.Location = New System.Drawing.Point(42, 672)
        Me.Label1304.Name = "Label1304"
        Me.Label1304.Size = New System.Drawing.Size(159, 13)
        Me.Label1304.TabIndex = 469
        Me.Label1304.Text = "Sash Position Alarm Lower Limit:"
        Me.Label1304.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1305
        '
        Me.Label1305.AutoSize = True
        Me.Label1305.Location = New System.Drawing.Point(51, 646)
        Me.Label1305.Name = "Label1305"
        Me.Label1305.Size = New System.Drawing.Size(150, 13)
        Me.Label1305.TabIndex = 468
        Me.Label1305.Text = "Sash Position Alarm OutDelay:"
        Me.Label1305.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg3SashPositionAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg3SashPositionAlarmLowerLimit.Location = New System.Drawing.Point(204, 669)
        Me.tbAVC6_vavCfg3SashPositionAlarmLowerLimit.Name = "tbAVC6_vavCfg3SashPositionAlarmLowerLimit"
        Me.tbAVC6_vavCfg3SashPositionAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3SashPositionAlarmLowerLimit.TabIndex = 467
        Me.tbAVC6_vavCfg3SashPositionAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg3SashPositionAlarmOutDelay
        '
        Me.tbAVC6_vavCfg3SashPositionAlarmOutDelay.Location = New System.Drawing.Point(204, 643)
        Me.tbAVC6_vavCfg3SashPositionAlarmOutDelay.Name = "tbAVC6_vavCfg3SashPositionAlarmOutDelay"
        Me.tbAVC6_vavCfg3SashPositionAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3SashPositionAlarmOutDelay.TabIndex = 466
        Me.tbAVC6_vavCfg3SashPositionAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1306
        '
        Me.Label1306.AutoSize = True
        Me.Label1306.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1306.Location = New System.Drawing.Point(310, 620)
        Me.Label1306.Name = "Label1306"
        Me.Label1306.Size = New System.Drawing.Size(168, 13)
        Me.Label1306.TabIndex = 465
        Me.Label1306.Text = "(Delay before entering alarm state)"
        '
        'Label1307
        '
        Me.Label1307.AutoSize = True
        Me.Label1307.Location = New System.Drawing.Point(59, 620)
        Me.Label1307.Name = "Label1307"
        Me.Label1307.Size = New System.Drawing.Size(142, 13)
        Me.Label1307.TabIndex = 464
        Me.Label1307.Text = "Sash Position Alarm InDelay:"
        Me.Label1307.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg3SashPositionAlarmInDelay
        '
        Me.tbAVC6_vavCfg3SashPositionAlarmInDelay.Location = New System.Drawing.Point(204, 617)
        Me.tbAVC6_vavCfg3SashPositionAlarmInDelay.Name = "tbAVC6_vavCfg3SashPositionAlarmInDelay"
        Me.tbAVC6_vavCfg3SashPositionAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3SashPositionAlarmInDelay.TabIndex = 463
        Me.tbAVC6_vavCfg3SashPositionAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1310
        '
        Me.Label1310.AutoSize = True
        Me.Label1310.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1310.Location = New System.Drawing.Point(310, 594)
        Me.Label1310.Name = "Label1310"
        Me.Label1310.Size = New System.Drawing.Size(106, 13)
        Me.Label1310.TabIndex = 462
        Me.Label1310.Text = "(1 if enabled, 0 if not)"
        '
        'Label1322
        '
        Me.Label1322.AutoSize = True
        Me.Label1322.Location = New System.Drawing.Point(59, 594)
        Me.Label1322.Name = "Label1322"
        Me.Label1322.Size = New System.Drawing.Size(142, 13)
        Me.Label1322.TabIndex = 461
        Me.Label1322.Text = "FV Deviation Alarm Enabled:"
        Me.Label1322.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg3FvDevAlarmEnable
        '
        Me.tbAVC6_vavCfg3FvDevAlarmEnable.Location = New System.Drawing.Point(204, 591)
        Me.tbAVC6_vavCfg3FvDevAlarmEnable.Name = "tbAVC6_vavCfg3FvDevAlarmEnable"
        Me.tbAVC6_vavCfg3FvDevAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3FvDevAlarmEnable.TabIndex = 460
        Me.tbAVC6_vavCfg3FvDevAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1309
        '
        Me.Label1309.AutoSize = True
        Me.Label1309.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1309.Location = New System.Drawing.Point(310, 568)
        Me.Label1309.Name = "Label1309"
        Me.Label1309.Size = New System.Drawing.Size(191, 13)
        Me.Label1309.TabIndex = 459
        Me.Label1309.Text = "(Alarm Triggers if CFM Deviates above)"
        '
        'Label1311
        '
        Me.Label1311.AutoSize = True
        Me.Label1311.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1311.Location = New System.Drawing.Point(310, 542)
        Me.Label1311.Name = "Label1311"
        Me.Label1311.Size = New System.Drawing.Size(189, 13)
        Me.Label1311.TabIndex = 458
        Me.Label1311.Text = "(Alarm Triggers if CFM Deviates below)"
        '
        'Label1312
        '
        Me.Label1312.AutoSize = True
        Me.Label1312.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1312.Location = New System.Drawing.Point(310, 438)
        Me.Label1312.Name = "Label1312"
        Me.Label1312.Size = New System.Drawing.Size(191, 13)
        Me.Label1312.TabIndex = 457
        Me.Label1312.Text = "(Alarm Triggers if CFM Deviates above)"
        '
        'Label1313
        '
        Me.Label1313.AutoSize = True
        Me.Label1313.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1313.Location = New System.Drawing.Point(310, 516)
        Me.Label1313.Name = "Label1313"
        Me.Label1313.Size = New System.Drawing.Size(160, 13)
        Me.Label1313.TabIndex = 456
        Me.Label1313.Text = "(Delay before exiting alarm state)"
        '
        'Label1314
        '
        Me.Label1314.AutoSize = True
        Me.Label1314.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1314.Location = New System.Drawing.Point(310, 490)
        Me.Label1314.Name = "Label1314"
        Me.Label1314.Size = New System.Drawing.Size(168, 13)
        Me.Label1314.TabIndex = 455
        Me.Label1314.Text = "(Delay before entering alarm state)"
        '
        'Label1315
        '
        Me.Label1315.AutoSize = True
        Me.Label1315.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1315.Location = New System.Drawing.Point(310, 464)
        Me.Label1315.Name = "Label1315"
        Me.Label1315.Size = New System.Drawing.Size(106, 13)
        Me.Label1315.TabIndex = 454
        Me.Label1315.Text = "(1 if enabled, 0 if not)"
        '
        'Label1316
        '
        Me.Label1316.AutoSize = True
        Me.Label1316.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1316.Location = New System.Drawing.Point(310, 412)
        Me.Label1316.Name = "Label1316"
        Me.Label1316.Size = New System.Drawing.Size(189, 13)
        Me.Label1316.TabIndex = 453
        Me.Label1316.Text = "(Alarm Triggers if CFM Deviates below)"
        '
        'Label1317
        '
        Me.Label1317.AutoSize = True
        Me.Label1317.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1317.Location = New System.Drawing.Point(310, 389)
        Me.Label1317.Name = "Label1317"
        Me.Label1317.Size = New System.Drawing.Size(160, 13)
        Me.Label1317.TabIndex = 452
        Me.Label1317.Text = "(Delay before exiting alarm state)"
        '
        'Label1318
        '
        Me.Label1318.AutoSize = True
        Me.Label1318.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1318.Location = New System.Drawing.Point(310, 363)
        Me.Label1318.Name = "Label1318"
        Me.Label1318.Size = New System.Drawing.Size(168, 13)
        Me.Label1318.TabIndex = 451
        Me.Label1318.Text = "(Delay before entering alarm state)"
        '
        'Label1319
        '
        Me.Label1319.AutoSize = True
        Me.Label1319.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1319.Location = New System.Drawing.Point(310, 337)
        Me.Label1319.Name = "Label1319"
        Me.Label1319.Size = New System.Drawing.Size(106, 13)
        Me.Label1319.TabIndex = 450
        Me.Label1319.Text = "(1 if enabled, 0 if not)"
        '
        'Label1320
        '
        Me.Label1320.AutoSize = True
        Me.Label1320.Location = New System.Drawing.Point(72, 334)
        Me.Label1320.Name = "Label1320"
        Me.Label1320.Size = New System.Drawing.Size(129, 13)
        Me.Label1320.TabIndex = 430
        Me.Label1320.Text = "CFM Dev. Alarm Enabled:"
        Me.Label1320.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1321
        '
        Me.Label1321.AutoSize = True
        Me.Label1321.Location = New System.Drawing.Point(110, 360)
        Me.Label1321.Name = "Label1321"
        Me.Label1321.Size = New System.Drawing.Size(91, 13)
        Me.Label1321.TabIndex = 431
        Me.Label1321.Text = "FV Alarm InDelay:"
        Me.Label1321.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1323
        '
        Me.Label1323.AutoSize = True
        Me.Label1323.Location = New System.Drawing.Point(45, 568)
        Me.Label1323.Name = "Label1323"
        Me.Label1323.Size = New System.Drawing.Size(156, 13)
        Me.Label1323.TabIndex = 449
        Me.Label1323.Text = "FV Deviation Alarm Upper Limit:"
        Me.Label1323.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1324
        '
        Me.Label1324.AutoSize = True
        Me.Label1324.Location = New System.Drawing.Point(45, 542)
        Me.Label1324.Name = "Label1324"
        Me.Label1324.Size = New System.Drawing.Size(156, 13)
        Me.Label1324.TabIndex = 448
        Me.Label1324.Text = "FV Deviation Alarm Lower Limit:"
        Me.Label1324.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1325
        '
        Me.Label1325.AutoSize = True
        Me.Label1325.Location = New System.Drawing.Point(54, 516)
        Me.Label1325.Name = "Label1325"
        Me.Label1325.Size = New System.Drawing.Size(147, 13)
        Me.Label1325.TabIndex = 447
        Me.Label1325.Text = "FV Deviation Alarm OutDelay:"
        Me.Label1325.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1326
        '
        Me.Label1326.AutoSize = True
        Me.Label1326.Location = New System.Drawing.Point(62, 490)
        Me.Label1326.Name = "Label1326"
        Me.Label1326.Size = New System.Drawing.Size(139, 13)
        Me.Label1326.TabIndex = 446
        Me.Label1326.Text = "FV Deviation Alarm InDelay:"
        Me.Label1326.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg3CfmDevAlarmEnable
        '
        Me.tbAVC6_vavCfg3CfmDevAlarmEnable.Location = New System.Drawing.Point(204, 331)
        Me.tbAVC6_vavCfg3CfmDevAlarmEnable.Name = "tbAVC6_vavCfg3CfmDevAlarmEnable"
        Me.tbAVC6_vavCfg3CfmDevAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg3CfmDevAlarmEnable.TabIndex = 432
    End Sub

End Class
