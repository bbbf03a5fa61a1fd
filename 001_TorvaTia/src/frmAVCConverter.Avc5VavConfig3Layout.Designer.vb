Partial Class frmAVCConverter
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        '
        'Label428
        '
        Label428.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label428.Location = New System.Drawing.Point(268, 385)
        Label428.Name = "Label428"
        Label428.Size = New System.Drawing.Size(160, 13)
        Label428.TabIndex = 385
        Label428.Text = "(Delay before exiting alarm state)"
        '
        'Label429
        '
        Label429.AutoSize = True
        Label429.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label429.Location = New System.Drawing.Point(268, 359)
        Label429.Name = "Label429"
        Label429.Size = New System.Drawing.Size(168, 13)
        Label429.TabIndex = 384
        Label429.Text = "(Delay before entering alarm state)"
        '
        'Label430
        '
        Label430.AutoSize = True
        Label430.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label430.Location = New System.Drawing.Point(268, 333)
        Label430.Name = "Label430"
        Label430.Size = New System.Drawing.Size(106, 13)
        Label430.TabIndex = 383
        Label430.Text = "(1 if enabled, 0 if not)"
        '
        'Label431
        '
        Label431.AutoSize = True
        Label431.Location = New System.Drawing.Point(30, 330)
        Label431.Name = "Label431"
        Label431.Size = New System.Drawing.Size(129, 13)
        Label431.TabIndex = 360
        Label431.Text = "CFM Dev. Alarm Enabled:"
        Label431.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label432
        '
        Label432.AutoSize = True
        Label432.Location = New System.Drawing.Point(68, 356)
        Label432.Name = "Label432"
        Label432.Size = New System.Drawing.Size(91, 13)
        Label432.TabIndex = 361
        Label432.Text = "FV Alarm InDelay:"
        Label432.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label433
        '
        Label433.AutoSize = True
        Label433.Location = New System.Drawing.Point(17, 590)
        Label433.Name = "Label433"
        Label433.Size = New System.Drawing.Size(142, 13)
        Label433.TabIndex = 382
        Label433.Text = "FV Deviation Alarm Enabled:"
        Label433.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label434
        '
        Label434.AutoSize = True
        Label434.Location = New System.Drawing.Point(3, 564)
        Label434.Name = "Label434"
        Label434.Size = New System.Drawing.Size(156, 13)
        Label434.TabIndex = 381
        Label434.Text = "FV Deviation Alarm Upper Limit:"
        Label434.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label435
        '
        Label435.AutoSize = True
        Label435.Location = New System.Drawing.Point(3, 538)
        Label435.Name = "Label435"
        Label435.Size = New System.Drawing.Size(156, 13)
        Label435.TabIndex = 380
        Label435.Text = "FV Deviation Alarm Lower Limit:"
        Label435.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label436
        '
        Label436.AutoSize = True
        Label436.Location = New System.Drawing.Point(12, 512)
        Label436.Name = "Label436"
        Label436.Size = New System.Drawing.Size(147, 13)
        Label436.TabIndex = 379
        Label436.Text = "FV Deviation Alarm OutDelay:"
        Label436.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label437
        '
        Label437.AutoSize = True
        Label437.Location = New System.Drawing.Point(20, 486)
        Label437.Name = "Label437"
        Label437.Size = New System.Drawing.Size(139, 13)
        Label437.TabIndex = 378
        Label437.Text = "FV Deviation Alarm InDelay:"
        Label437.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg3CfmDevAlarmEnabled
        '
        tbAVC5_vavCfg3CfmDevAlarmEnabled.Location = New System.Drawing.Point(162, 327)
        tbAVC5_vavCfg3CfmDevAlarmEnabled.Name = "tbAVC5_vavCfg3CfmDevAlarmEnabled"
        tbAVC5_vavCfg3CfmDevAlarmEnabled.ReadOnly = True
        tbAVC5_vavCfg3CfmDevAlarmEnabled.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg3CfmDevAlarmEnabled.TabIndex = 362
        tbAVC5_vavCfg3CfmDevAlarmEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label438
        '
        Label438.AutoSize = True
        Label438.Location = New System.Drawing.Point(65, 460)
        Label438.Name = "Label438"
        Label438.Size = New System.Drawing.Size(94, 13)
        Label438.TabIndex = 377
        Label438.Text = "FV Alarm Enabled:"
        Label438.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg3FvAlarmInDelay
        '
        tbAVC5_vavCfg3FvAlarmInDelay.Location = New System.Drawing.Point(162, 353)
        tbAVC5_vavCfg3FvAlarmInDelay.Name = "tbAVC5_vavCfg3FvAlarmInDelay"
        tbAVC5_vavCfg3FvAlarmInDelay.ReadOnly = True
        tbAVC5_vavCfg3FvAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg3FvAlarmInDelay.TabIndex = 363
        tbAVC5_vavCfg3FvAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label439
        '
        Label439.AutoSize = True
        Label439.Location = New System.Drawing.Point(51, 434)
        Label439.Name = "Label439"
        Label439.Size = New System.Drawing.Size(108, 13)
        Label439.TabIndex = 376
        Label439.Text = "FV Alarm Upper Limit:"
        Label439.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg3FvAlarmOutDelay
        '
        tbAVC5_vavCfg3FvAlarmOutDelay.Location = New System.Drawing.Point(162, 379)
        tbAVC5_vavCfg3FvAlarmOutDelay.Name = "tbAVC5_vavCfg3FvAlarmOutDelay"
        tbAVC5_vavCfg3FvAlarmOutDelay.ReadOnly = True
        tbAVC5_vavCfg3FvAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg3FvAlarmOutDelay.TabIndex = 364
        tbAVC5_vavCfg3FvAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label440
        '
        Label440.AutoSize = True
        Label440.Location = New System.Drawing.Point(54, 408)
        Label440.Name = "Label440"
        Label440.Size = New System.Drawing.Size(105, 13)
        Label440.TabIndex = 375
        Label440.Text = "FV Alarm Lower Limit"
        Label440.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg3FvAlarmLowerLimit
        '
        tbAVC5_vavCfg3FvAlarmLowerLimit.Location = New System.Drawing.Point(162, 405)
        tbAVC5_vavCfg3FvAlarmLowerLimit.Name = "tbAVC5_vavCfg3FvAlarmLowerLimit"
        tbAVC5_vavCfg3FvAlarmLowerLimit.ReadOnly = True
        tbAVC5_vavCfg3FvAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg3FvAlarmLowerLimit.TabIndex = 365
        tbAVC5_vavCfg3FvAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label441
        '
        Label441.AutoSize = True
        Label441.Location = New System.Drawing.Point(60, 382)
        Label441.Name = "Label441"
        Label441.Size = New System.Drawing.Size(99, 13)
        Label441.TabIndex = 374
        Label441.Text = "FV Alarm OutDelay:"
        Label441.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg3FvAlarmUpperLimit
        '
        tbAVC5_vavCfg3FvAlarmUpperLimit.Location = New System.Drawing.Point(162, 431)
        tbAVC5_vavCfg3FvAlarmUpperLimit.Name = "tbAVC5_vavCfg3FvAlarmUpperLimit"
        tbAVC5_vavCfg3FvAlarmUpperLimit.ReadOnly = True
        tbAVC5_vavCfg3FvAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg3FvAlarmUpperLimit.TabIndex = 366
        tbAVC5_vavCfg3FvAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg3FvAlarmEnabled
        '
        tbAVC5_vavCfg3FvAlarmEnabled.Location = New System.Drawing.Point(162, 457)
        tbAVC5_vavCfg3FvAlarmEnabled.Name = "tbAVC5_vavCfg3FvAlarmEnabled"
        tbAVC5_vavCfg3FvAlarmEnabled.ReadOnly = True
        tbAVC5_vavCfg3FvAlarmEnabled.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg3FvAlarmEnabled.TabIndex = 367
        tbAVC5_vavCfg3FvAlarmEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg3FvDevAlarmInDelay
        '
        tbAVC5_vavCfg3FvDevAlarmInDelay.Location = New System.Drawing.Point(162, 483)
        tbAVC5_vavCfg3FvDevAlarmInDelay.Name = "tbAVC5_vavCfg3FvDevAlarmInDelay"
        tbAVC5_vavCfg3FvDevAlarmInDelay.ReadOnly = True
        tbAVC5_vavCfg3FvDevAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg3FvDevAlarmInDelay.TabIndex = 368
        tbAVC5_vavCfg3FvDevAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg3FvDevAlarmOutDelay
        '
        tbAVC5_vavCfg3FvDevAlarmOutDelay.Location = New System.Drawing.Point(162, 509)
        tbAVC5_vavCfg3FvDevAlarmOutDelay.Name = "tbAVC5_vavCfg3FvDevAlarmOutDelay"
        tbAVC5_vavCfg3FvDevAlarmOutDelay.ReadOnly = True
        tbAVC5_vavCfg3FvDevAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg3FvDevAlarmOutDelay.TabIndex = 369
        tbAVC5_vavCfg3FvDevAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg3FvDevAlarmEnabled
        '
        tbAVC5_vavCfg3FvDevAlarmEnabled.Location = New System.Drawing.Point(162, 587)
        tbAVC5_vavCfg3FvDevAlarmEnabled.Name = "tbAVC5_vavCfg3FvDevAlarmEnabled"
        tbAVC5_vavCfg3FvDevAlarmEnabled.ReadOnly = True
        tbAVC5_vavCfg3FvDevAlarmEnabled.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg3FvDevAlarmEnabled.TabIndex = 372
        tbAVC5_vavCfg3FvDevAlarmEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg3FvDevAlarmLowerLimit
        '
        tbAVC5_vavCfg3FvDevAlarmLowerLimit.Location = New System.Drawing.Point(162, 535)
        tbAVC5_vavCfg3FvDevAlarmLowerLimit.Name = "tbAVC5_vavCfg3FvDevAlarmLowerLimit"
        tbAVC5_vavCfg3FvDevAlarmLowerLimit.ReadOnly = True
        tbAVC5_vavCfg3FvDevAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg3FvDevAlarmLowerLimit.TabIndex = 370
        tbAVC5_vavCfg3FvDevAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg3FvDevAlarmUpperLimit
        '
        tbAVC5_vavCfg3FvDevAlarmUpperLimit.Location = New System.Drawing.Point(162, 561)
        tbAVC5_vavCfg3FvDevAlarmUpperLimit.Name = "tbAVC5_vavCfg3FvDevAlarmUpperLimit"
        tbAVC5_vavCfg3FvDevAlarmUpperLimit.ReadOnly = True
        tbAVC5_vavCfg3FvDevAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg3FvDevAlarmUpperLimit.TabIndex = 371
        tbAVC5_vavCfg3FvDevAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label442
        '
        Label442.AutoSize = True
        Label442.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label442.Location = New System.Drawing.Point(268, 307)
        Label442.Name = "Label442"
        Label442.Size = New System.Drawing.Size(191, 13)
        Label442.TabIndex = 359
        Label442.Text = "(Alarm Triggers if CFM Deviates above)"
        '
        'Label443
        '
        Label443.AutoSize = True
        Label443.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label443.Location = New System.Drawing.Point(268, 73)
        Label443.Name = "Label443"
        Label443.Size = New System.Drawing.Size(120, 13)
        Label443.TabIndex = 348
        Label443.Text = "(Maximum CFM Volume)"
        '
        'tbAVC5_vavCfg3CfmDevAlarmUpperLimit
        '
        tbAVC5_vavCfg3CfmDevAlarmUpperLimit.Location = New System.Drawing.Point(162, 301)
        tbAVC5_vavCfg3CfmDevAlarmUpperLimit.Name = "tbAVC5_vavCfg3CfmDevAlarmUpperLimit"
        tbAVC5_vavCfg3CfmDevAlarmUpperLimit.ReadOnly = True
        tbAVC5_vavCfg3CfmDevAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg3CfmDevAlarmUpperLimit.TabIndex = 358
        tbAVC5_vavCfg3CfmDevAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label444
        '
        Label444.AutoSize = True
        Label444.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label444.Location = New System.Drawing.Point(268, 47)
        Label444.Name = "Label444"
        Label444.Size = New System.Drawing.Size(117, 13)
        Label444.TabIndex = 347
        Label444.Text = "(Minimum CFM Volume)"
        '
        'Label445
        '
        Label445.AutoSize = True
        Label445.Location = New System.Drawing.Point(16, 304)
        Label445.Name = "Label445"
        Label445.Size = New System.Drawing.Size(143, 13)
        Label445.TabIndex = 357
        Label445.Text = "CFM Dev. Alarm Upper Limit:"
        Label445.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label446
        '
        Label446.AutoSize = True
        Label446.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label446.Location = New System.Drawing.Point(268, 18)
        Label446.Name = "Label446"
        Label446.Size = New System.Drawing.Size(89, 13)
        Label446.TabIndex = 346
        Label446.Text = "(State 4 Setpoint)"
        '
        'Label447
        '
        Label447.AutoSize = True
        Label447.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label447.Location = New System.Drawing.Point(268, 125)
        Label447.Name = "Label447"
        Label447.Size = New System.Drawing.Size(160, 13)
        Label447.TabIndex = 356
        Label447.Text = "(Delay before exiting alarm state)"
        '
        'tbAVC5_vavCfg3CfmMaxVol
        '
        tbAVC5_vavCfg3CfmMaxVol.Location = New System.Drawing.Point(162, 67)
        tbAVC5_vavCfg3CfmMaxVol.Name = "tbAVC5_vavCfg3CfmMaxVol"
        tbAVC5_vavCfg3CfmMaxVol.ReadOnly = True
        tbAVC5_vavCfg3CfmMaxVol.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg3CfmMaxVol.TabIndex = 337
        tbAVC5_vavCfg3CfmMaxVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label448
        '
        Label448.AutoSize = True
        Label448.Location = New System.Drawing.Point(110, 18)
        Label448.Name = "Label448"
        Label448.Size = New System.Drawing.Size(49, 13)
        Label448.TabIndex = 324
        Label448.Text = "Setpoint:"
        '
        'Label449
        '
        Label449.AutoSize = True
        Label449.Location = New System.Drawing.Point(45, 44)
        Label449.Name = "Label449"
        Label449.Size = New System.Drawing.Size(114, 13)
        Label449.TabIndex = 325
        Label449.Text = "CFM Minimum Volume:"
        Label449.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label450
        '
        Label450.AutoSize = True
        Label450.Location = New System.Drawing.Point(42, 70)
        Label450.Name = "Label450"
        Label450.Size = New System.Drawing.Size(117, 13)
        Label450.TabIndex = 326
        Label450.Text = "CFM Maximum Volume:"
        Label450.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg3Setpoint
        '
        tbAVC5_vavCfg3Setpoint.Location = New System.Drawing.Point(162, 15)
        tbAVC5_vavCfg3Setpoint.Name = "tbAVC5_vavCfg3Setpoint"
        tbAVC5_vavCfg3Setpoint.ReadOnly = True
        tbAVC5_vavCfg3Setpoint.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg3Setpoint.TabIndex = 335
        tbAVC5_vavCfg3Setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg3CfmMinVol
        '
        tbAVC5_vavCfg3CfmMinVol.Location = New System.Drawing.Point(162, 41)
        tbAVC5_vavCfg3CfmMinVol.Name = "tbAVC5_vavCfg3CfmMinVol"
        tbAVC5_vavCfg3CfmMinVol.ReadOnly = True
        tbAVC5_vavCfg3CfmMinVol.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg3CfmMinVol.TabIndex = 336
        tbAVC5_vavCfg3CfmMinVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label451
        '
        Label451.AutoSize = True
        Label451.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label451.Location = New System.Drawing.Point(268, 255)
        Label451.Name = "Label451"
        Label451.Size = New System.Drawing.Size(160, 13)
        Label451.TabIndex = 354
        Label451.Text = "(Delay before exiting alarm state)"
        '
        'tbAVC5_vavCfg3CfmAlarmInDelay
        '
        tbAVC5_vavCfg3CfmAlarmInDelay.Location = New System.Drawing.Point(162, 93)
        tbAVC5_vavCfg3CfmAlarmInDelay.Name = "tbAVC5_vavCfg3CfmAlarmInDelay"
        tbAVC5_vavCfg3CfmAlarmInDelay.ReadOnly = True
        tbAVC5_vavCfg3CfmAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg3CfmAlarmInDelay.TabIndex = 338
        tbAVC5_vavCfg3CfmAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label452
        '
        Label452.AutoSize = True
        Label452.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label452.Location = New System.Drawing.Point(268, 229)
        Label452.Name = "Label452"
        Label452.Size = New System.Drawing.Size(168, 13)
        Label452.TabIndex = 353
        Label452.Text = "(Delay before entering alarm state)"
        '
        'Label453
        '
        Label453.AutoSize = True
        Label453.Location = New System.Drawing.Point(59, 96)
        Label453.Name = "Label453"
        Label453.Size = New System.Drawing.Size(100, 13)
        Label453.TabIndex = 327
        Label453.Text = "CFM Alarm InDelay:"
        Label453.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label454
        '
        Label454.AutoSize = True
        Label454.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label454.Location = New System.Drawing.Point(268, 203)
        Label454.Name = "Label454"
        Label454.Size = New System.Drawing.Size(106, 13)
        Label454.TabIndex = 352
        Label454.Text = "(1 if enabled, 0 if not)"
        '
        'Label455
        '
        Label455.AutoSize = True
        Label455.Location = New System.Drawing.Point(51, 122)
        Label455.Name = "Label455"
        Label455.Size = New System.Drawing.Size(108, 13)
        Label455.TabIndex = 328
        Label455.Text = "CFM Alarm OutDelay:"
        Label455.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label456
        '
        Label456.AutoSize = True
        Label456.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label456.Location = New System.Drawing.Point(268, 177)
        Label456.Name = "Label456"
        Label456.Size = New System.Drawing.Size(189, 13)
        Label456.TabIndex = 351
        Label456.Text = "(Alarm Triggers if CFM rises above this)"
        '
        'Label457
        '
        Label457.AutoSize = True
        Label457.Location = New System.Drawing.Point(42, 148)
        Label457.Name = "Label457"
        Label457.Size = New System.Drawing.Size(117, 13)
        Label457.TabIndex = 329
        Label457.Text = "CFM Alarm Lower Limit:"
        Label457.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label458
        '
        Label458.AutoSize = True
        Label458.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label458.Location = New System.Drawing.Point(268, 151)
        Label458.Name = "Label458"
        Label458.Size = New System.Drawing.Size(184, 13)
        Label458.TabIndex = 350
        Label458.Text = "(Alarm Triggers if CFM falls below this)"
        '
        'Label459
        '
        Label459.AutoSize = True
        Label459.Location = New System.Drawing.Point(42, 174)
        Label459.Name = "Label459"
        Label459.Size = New System.Drawing.Size(117, 13)
        Label459.TabIndex = 330
        Label459.Text = "CFM Alarm Upper Limit:"
        Label459.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label460
        '
        Label460.AutoSize = True
        Label460.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label460.Location = New System.Drawing.Point(268, 99)
        Label460.Name = "Label460"
        Label460.Size = New System.Drawing.Size(168, 13)
        Label460.TabIndex = 349
        Label460.Text = "(Delay before entering alarm state)"
        '
        'Label461
        '
        Label461.AutoSize = True
        Label461.Location = New System.Drawing.Point(56, 200)
        Label461.Name = "Label461"
        Label461.Size = New System.Drawing.Size(103, 13)
        Label461.TabIndex = 331
        Label461.Text = "CFM Alarm Enabled:"
        Label461.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label462
        '
        Label462.AutoSize = True
        Label462.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label462.Location = New System.Drawing.Point(268, 281)
        Label462.Name = "Label462"
        Label462.Size = New System.Drawing.Size(189, 13)
        Label462.TabIndex = 355
        Label462.Text = "(Alarm Triggers if CFM Deviates below)"
        '
        'Label463
        '
        Label463.AutoSize = True
        Label463.Location = New System.Drawing.Point(33, 226)
        Label463.Name = "Label463"
        Label463.Size = New System.Drawing.Size(126, 13)
        Label463.TabIndex = 332
        Label463.Text = "CFM Dev. Alarm InDelay:"
        Label463.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label464
        '
        Label464.AutoSize = True
        Label464.Location = New System.Drawing.Point(25, 252)
        Label464.Name = "Label464"
        Label464.Size = New System.Drawing.Size(134, 13)
        Label464.TabIndex = 333
        Label464.Text = "CFM Dev. Alarm OutDelay:"
        Label464.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label465
        '
        Label465.AutoSize = True
        Label465.Location = New System.Drawing.Point(16, 278)
        Label465.Name = "Label465"
        Label465.Size = New System.Drawing.Size(143, 13)
        Label465.TabIndex = 334
        Label465.Text = "CFM Dev. Alarm Lower Limit:"
        Label465.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg3CfmAlarmOutDelay
        '
        tbAVC5_vavCfg3CfmAlarmOutDelay.Location = New System.Drawing.Point(162, 119)
        tbAVC5_vavCfg3CfmAlarmOutDelay.Name = "tbAVC5_vavCfg3CfmAlarmOutDelay"
        tbAVC5_vavCfg3CfmAlarmOutDelay.ReadOnly = True
        tbAVC5_vavCfg3CfmAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg3CfmAlarmOutDelay.TabIndex = 339
        tbAVC5_vavCfg3CfmAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg3CfmAlarmLowerLimit
        '
        tbAVC5_vavCfg3CfmAlarmLowerLimit.Location = New System.Drawing.Point(162, 145)
        tbAVC5_vavCfg3CfmAlarmLowerLimit.Name = "tbAVC5_vavCfg3CfmAlarmLowerLimit"
        tbAVC5_vavCfg3CfmAlarmLowerLimit.ReadOnly = True
        tbAVC5_vavCfg3CfmAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg3CfmAlarmLowerLimit.TabIndex = 340
        tbAVC5_vavCfg3CfmAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg3CfmAlarmUpperLimit
        '
        tbAVC5_vavCfg3CfmAlarmUpperLimit.Location = New System.Drawing.Point(162, 171)
        tbAVC5_vavCfg3CfmAlarmUpperLimit.Name = "tbAVC5_vavCfg3CfmAlarmUpperLimit"
        tbAVC5_vavCfg3CfmAlarmUpperLimit.ReadOnly = True
        tbAVC5_vavCfg3CfmAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg3CfmAlarmUpperLimit.TabIndex = 341
        tbAVC5_vavCfg3CfmAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg3CfmAlarmEnabled
        '
        tbAVC5_vavCfg3CfmAlarmEnabled.Location = New System.Drawing.Point(162, 197)
        tbAVC5_vavCfg3CfmAlarmEnabled.Name = "tbAVC5_vavCfg3CfmAlarmEnabled"
        tbAVC5_vavCfg3CfmAlarmEnabled.ReadOnly = True
        tbAVC5_vavCfg3CfmAlarmEnabled.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg3CfmAlarmEnabled.TabIndex = 342
        tbAVC5_vavCfg3CfmAlarmEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg3CfmDevAlarmInDelay
        '
        tbAVC5_vavCfg3CfmDevAlarmInDelay.Location = New System.Drawing.Point(162, 223)
        tbAVC5_vavCfg3CfmDevAlarmInDelay.Name = "tbAVC5_vavCfg3CfmDevAlarmInDelay"
        tbAVC5_vavCfg3CfmDevAlarmInDelay.ReadOnly = True
        tbAVC5_vavCfg3CfmDevAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg3CfmDevAlarmInDelay.TabIndex = 343
        tbAVC5_vavCfg3CfmDevAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg3CfmDevAlarmOutDelay
        '
        tbAVC5_vavCfg3CfmDevAlarmOutDelay.Location = New System.Drawing.Point(162, 249)
        tbAVC5_vavCfg3CfmDevAlarmOutDelay.Name = "tbAVC5_vavCfg3CfmDevAlarmOutDelay"
        tbAVC5_vavCfg3CfmDevAlarmOutDelay.ReadOnly = True
        tbAVC5_vavCfg3CfmDevAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg3CfmDevAlarmOutDelay.TabIndex = 344
        tbAVC5_vavCfg3CfmDevAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg3CfmDevAlarmLowerLimit
        '
        tbAVC5_vavCfg3CfmDevAlarmLowerLimit.Location = New System.Drawing.Point(162, 275)
        tbAVC5_vavCfg3CfmDevAlarmLowerLimit.Name = "tbAVC5_vavCfg3CfmDevAlarmLowerLimit"
        tbAVC5_vavCfg3CfmDevAlarmLowerLimit.ReadOnly = True
        tbAVC5_vavCfg3CfmDevAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg3CfmDevAlarmLowerLimit.TabIndex = 345
        tbAVC5_vavCfg3CfmDevAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tpAVC5_AlarmNRGCons
        '
        tpAVC5_AlarmNRGCons.BackColor = System.Drawing.Color.Cornsilk
        tpAVC5_AlarmNRGCons.Controls.Add(tbAVC5_EnrgConsAlrmOutDelay)
        tpAVC5_AlarmNRGCons.Controls.Add(tbAVC5_EnrgConsAlrmInDelay)
        tpAVC5_AlarmNRGCons.Controls.Add(tbAVC5_EnrgConsAlrmSashMaxOpenTrigger)
        tpAVC5_AlarmNRGCons.Controls.Add(tbAVC5_EnrgConsAlrmPresenceDetectedState)
        tpAVC5_AlarmNRGCons.Controls.Add(tbAVC5_EnrgConsAlrmSensorDigitalInput)
        tpAVC5_AlarmNRGCons.Controls.Add(tbAVC5_EnrgConsAlrmEnabled)
        tpAVC5_AlarmNRGCons.Controls.Add(tbAVC5_EnrgConsAlrmState)
        tpAVC5_AlarmNRGCons.Controls.Add(Label597)
        tpAVC5_AlarmNRGCons.Controls.Add(Label598)
        tpAVC5_AlarmNRGCons.Controls.Add(Label599)
        tpAVC5_AlarmNRGCons.Controls.Add(Label600)
        tpAVC5_AlarmNRGCons.Controls.Add(Label601)
        tpAVC5_AlarmNRGCons.Controls.Add(Label602)
        tpAVC5_AlarmNRGCons.Controls.Add(Label603)
        tpAVC5_AlarmNRGCons.Controls.Add(Label604)
        tpAVC5_AlarmNRGCons.Controls.Add(Label605)
        tpAVC5_AlarmNRGCons.Controls.Add(Label606)
        tpAVC5_AlarmNRGCons.Controls.Add(Label607)
        tpAVC5_AlarmNRGCons.Controls.Add(Label608)
        tpAVC5_AlarmNRGCons.Controls.Add(Label609)
        tpAVC5_AlarmNRGCons.Controls.Add(Label610)
        tpAVC5_AlarmNRGCons.Location = New System.Drawing.Point(4, 25)
        tpAVC5_AlarmNRGCons.Name = "tpAVC5_AlarmNRGCons"
        tpAVC5_AlarmNRGCons.Padding = New System.Windows.Forms.Padding(3)
        tpAVC5_AlarmNRGCons.Size = New System.Drawing.Size(501, 571)
        tpAVC5_AlarmNRGCons.TabIndex = 8
        tpAVC5_AlarmNRGCons.Text = "Energy Conservation"
        '
        'tbAVC5_EnrgConsAlrmOutDelay
        '
        tbAVC5_EnrgConsAlrmOutDelay.Location = New System.Drawing.Point(162, 171)
        tbAVC5_EnrgConsAlrmOutDelay.Name = "tbAVC5_EnrgConsAlrmOutDelay"
        tbAVC5_EnrgConsAlrmOutDelay.ReadOnly = True
        tbAVC5_EnrgConsAlrmOutDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_EnrgConsAlrmOutDelay.TabIndex = 43
        tbAVC5_EnrgConsAlrmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_EnrgConsAlrmInDelay
        '
        tbAVC5_EnrgConsAlrmInDelay.Location = New System.Drawing.Point(162, 145)
        tbAVC5_EnrgConsAlrmInDelay.Name = "tbAVC5_EnrgConsAlrmInDelay"
        tbAVC5_EnrgConsAlrmInDelay.ReadOnly = True
        tbAVC5_EnrgConsAlrmInDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_EnrgConsAlrmInDelay.TabIndex = 42
        tbAVC5_EnrgConsAlrmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_EnrgConsAlrmSashMaxOpenTrigger
        '
        tbAVC5_EnrgConsAlrmSashMaxOpenTrigger.Location = New System.Drawing.Point(162, 119)
        tbAVC5_EnrgConsAlrmSashMaxOpenTrigger.Name = "tbAVC5_EnrgConsAlrmSashMaxOpenTrigger"
        tbAVC5_EnrgConsAlrmSashMaxOpenTrigger.ReadOnly = True
        tbAVC5_EnrgConsAlrmSashMaxOpenTrigger.Size = New System.Drawing.Size(100, 20)
        tbAVC5_EnrgConsAlrmSashMaxOpenTrigger.TabIndex = 41
        tbAVC5_EnrgConsAlrmSashMaxOpenTrigger.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_EnrgConsAlrmPresenceDetectedState
        '
        tbAVC5_EnrgConsAlrmPresenceDetectedState.Location = New System.Drawing.Point(162, 93)
        tbAVC5_EnrgConsAlrmPresenceDetectedState.Name = "tbAVC5_EnrgConsAlrmPresenceDetectedState"
        tbAVC5_EnrgConsAlrmPresenceDetectedState.ReadOnly = True
        tbAVC5_EnrgConsAlrmPresenceDetectedState.Size = New System.Drawing.Size(100, 20)
        tbAVC5_EnrgConsAlrmPresenceDetectedState.TabIndex = 40
        tbAVC5_EnrgConsAlrmPresenceDetectedState.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_EnrgConsAlrmSensorDigitalInput
        '
        tbAVC5_EnrgConsAlrmSensorDigitalInput.Location = New System.Drawing.Point(162, 67)
        tbAVC5_EnrgConsAlrmSensorDigitalInput.Name = "tbAVC5_EnrgConsAlrmSensorDigitalInput"
        tbAVC5_EnrgConsAlrmSensorDigitalInput.ReadOnly = True
        tbAVC5_EnrgConsAlrmSensorDigitalInput.Size = New System.Drawing.Size(100, 20)
        tbAVC5_EnrgConsAlrmSensorDigitalInput.TabIndex = 39
        tbAVC5_EnrgConsAlrmSensorDigitalInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_EnrgConsAlrmEnabled
        '
        tbAVC5_EnrgConsAlrmEnabled.Location = New System.Drawing.Point(162, 41)
        tbAVC5_EnrgConsAlrmEnabled.Name = "tbAVC5_EnrgConsAlrmEnabled"
        tbAVC5_EnrgConsAlrmEnabled.ReadOnly = True
        tbAVC5_EnrgConsAlrmEnabled.Size = New System.Drawing.Size(100, 20)
        tbAVC5_EnrgConsAlrmEnabled.TabIndex = 38
        tbAVC5_EnrgConsAlrmEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_EnrgConsAlrmState
        '
        tbAVC5_EnrgConsAlrmState.Location = New System.Drawing.Point(162, 15)
        tbAVC5_EnrgConsAlrmState.Name = "tbAVC5_EnrgConsAlrmState"
        tbAVC5_EnrgConsAlrmState.ReadOnly = True
        tbAVC5_EnrgConsAlrmState.Size = New System.Drawing.Size(100, 20)
        tbAVC5_EnrgConsAlrmState.TabIndex = 37
        tbAVC5_EnrgConsAlrmState.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label597
        '
        Label597.AutoSize = True
        Label597.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label597.Location = New System.Drawing.Point(268, 174)
        Label597.Name = "Label597"
        Label597.Size = New System.Drawing.Size(129, 13)
        Label597.TabIndex = 36
        Label597.Text = "(Delay before alarm stops)"
        '
        'Label598
        '
        Label598.AutoSize = True
        Label598.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label598.Location = New System.Drawing.Point(268, 148)
        Label598.Name = "Label598"
        Label598.Size = New System.Drawing.Size(135, 13)
        Label598.TabIndex = 35
        Label598.Text = "(Delay before alarm begins)"
        '
        'Label599
        '
        Label599.AutoSize = True
        Label599.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label599.Location = New System.Drawing.Point(268, 122)
        Label599.Name = "Label599"
        Label599.Size = New System.Drawing.Size(148, 13)
        Label599.TabIndex = 34
        Label599.Text = "(Sash position to trigger alarm)"
        '
        'Label600
        '
        Label600.AutoSize = True
        Label600.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label600.Location = New System.Drawing.Point(268, 96)
        Label600.Name = "Label600"
        Label600.Size = New System.Drawing.Size(120, 13)
        Label600.TabIndex = 33
        Label600.Text = "(If the alarm is detected)"
        '
        'Label601
        '
        Label601.AutoSize = True
        Label601.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label601.Location = New System.Drawing.Point(268, 70)
        Label601.Name = "Label601"
        Label601.Size = New System.Drawing.Size(163, 13)
        Label601.TabIndex = 32
        Label601.Text = "(If the alarm sensor is connected)"
        '
        'Label602
        '
        Label602.AutoSize = True
        Label602.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label602.Location = New System.Drawing.Point(268, 44)
        Label602.Name = "Label602"
        Label602.Size = New System.Drawing.Size(106, 13)
        Label602.TabIndex = 31
        Label602.Text = "(1 if enabled, 0 if not)"
        '
        'Label603
        '
        Label603.AutoSize = True
        Label603.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label603.Location = New System.Drawing.Point(268, 18)
        Label603.Name = "Label603"
        Label603.Size = New System.Drawing.Size(67, 13)
        Label603.TabIndex = 30
        Label603.Text = "(Alarm State)"
        '
        'Label604
        '
        Label604.AutoSize = True
        Label604.Location = New System.Drawing.Point(79, 174)
        Label604.Name = "Label604"
        Label604.Size = New System.Drawing.Size(83, 13)
        Label604.TabIndex = 29
        Label604.Text = "Alarm OutDelay:"
        '
        'Label605
        '
        Label605.AutoSize = True
        Label605.Location = New System.Drawing.Point(84, 44)
        Label605.Name = "Label605"
        Label605.Size = New System.Drawing.Size(78, 13)
        Label605.TabIndex = 28
        Label605.Text = "Alarm Enabled:"
        '
        'Label606
        '
        Label606.AutoSize = True
        Label606.Location = New System.Drawing.Point(11, 122)
        Label606.Name = "Label606"
        Label606.Size = New System.Drawing.Size(151, 13)
        Label606.TabIndex = 27
        Label606.Text = "Alarm Sash Max Open Trigger:"
        '
        'Label607
        '
        Label607.AutoSize = True
        Label607.Location = New System.Drawing.Point(3, 96)
        Label607.Name = "Label607"
        Label607.Size = New System.Drawing.Size(159, 13)
        Label607.TabIndex = 26
        Label607.Text = "Alarm Presence Detected State:"
        '
        'Label608
        '
        Label608.AutoSize = True
        Label608.Location = New System.Drawing.Point(31, 70)
        Label608.Name = "Label608"
        Label608.Size = New System.Drawing.Size(131, 13)
        Label608.TabIndex = 25
        Label608.Text = "Alarm Sensor Digital Input:"
        '
        'Label609
        '
        Label609.AutoSize = True
        Label609.Location = New System.Drawing.Point(87, 148)
        Label609.Name = "Label609"
        Label609.Size = New System.Drawing.Size(75, 13)
        Label609.TabIndex = 24
        Label609.Text = "Alarm InDelay:"
        '
        'Label610
        '
        Label610.AutoSize = True
        Label610.Location = New System.Drawing.Point(98, 18)
        Label610.Name = "Label610"
        Label610.Size = New System.Drawing.Size(64, 13)
        Label610.TabIndex = 23
        Label610.Text = "Alarm State:"
        '
        'gbAVC6Config
        '
        gbAVC6Config.Controls.Add(tcAVC6)
        gbAVC6Config.Location = New System.Drawing.Point(637, 27)
        gbAVC6Config.Name = "gbAVC6Config"
        gbAVC6Config.Size = New System.Drawing.Size(529, 704)
        gbAVC6Config.TabIndex = 1
        gbAVC6Config.TabStop = False
        gbAVC6Config.Text = "AVC6000 Configuration"
        '
        'tcAVC6
        '
        tcAVC6.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        tcAVC6.Controls.Add(tpAVC6_ID)
        tcAVC6.Controls.Add(tpAVC6_AI)
        tcAVC6.Controls.Add(tpAVC6_AO)
        tcAVC6.Controls.Add(tpAVC6_DI)
        tcAVC6.Controls.Add(tpAVC6_Alarms)
        tcAVC6.Controls.Add(tpAVC6_LFEC)
        tcAVC6.Controls.Add(tpAVC6_Actuator)
        tcAVC6.Controls.Add(tpAVC6_CFM)
        tcAVC6.Controls.Add(tpAVC6_DisplayUnits)
        tcAVC6.Controls.Add(tpAVC6_BACnet)
        tcAVC6.Controls.Add(tpAVC6_ControlSettings)
        tcAVC6.Controls.Add(tpAVC6_EPI)
        tcAVC6.Controls.Add(tpAVC6_FHPurge)
        tcAVC6.Controls.Add(tpAVC6_sashDef)
        tcAVC6.Controls.Add(tpAVC6_HoodStateTable)
        tcAVC6.Location = New System.Drawing.Point(6, 14)
        tcAVC6.Multiline = True
        tcAVC6.Name = "tcAVC6"
        tcAVC6.SelectedIndex = 0
        tcAVC6.ShowToolTips = True
        tcAVC6.Size = New System.Drawing.Size(517, 684)
        tcAVC6.TabIndex = 1
        '
        'tpAVC6_ID
        '
        tpAVC6_ID.AutoScroll = True
        tpAVC6_ID.BackColor = System.Drawing.Color.Cornsilk
        tpAVC6_ID.Controls.Add(tbAVC6_ModelOptions)
        tpAVC6_ID.Controls.Add(cbAVC6_actuatorType)
        tpAVC6_ID.Controls.Add(Label32)
        tpAVC6_ID.Controls.Add(tbAVC6_DevModelString)
        tpAVC6_ID.Controls.Add(Label1580)
        tpAVC6_ID.Controls.Add(Label1581)
        tpAVC6_ID.Controls.Add(gbAVCNewParams)
        tpAVC6_ID.Controls.Add(Label25)
        tpAVC6_ID.Controls.Add(Label26)
        tpAVC6_ID.Controls.Add(Label27)
        tpAVC6_ID.Controls.Add(tbAVC6_ActiveChannels)
        tpAVC6_ID.Controls.Add(Label28)
        tpAVC6_ID.Controls.Add(Label29)
        tpAVC6_ID.Controls.Add(Label30)
        tpAVC6_ID.Controls.Add(Label31)
        tpAVC6_ID.Controls.Add(Label48)
        tpAVC6_ID.Controls.Add(Label62)
        tpAVC6_ID.Controls.Add(Label63)
        tpAVC6_ID.Controls.Add(Label65)
        tpAVC6_ID.Controls.Add(Label66)
        tpAVC6_ID.Controls.Add(Label68)
        tpAVC6_ID.Controls.Add(Label684)
        tpAVC6_ID.Controls.Add(Label685)
        tpAVC6_ID.Controls.Add(Label759)
        tpAVC6_ID.Controls.Add(Label762)
        tpAVC6_ID.Controls.Add(Label814)
        tpAVC6_ID.Controls.Add(tbAVC6_ElecSerialNumber)
        tpAVC6_ID.Controls.Add(tbAVC6_BACnetDeviceId)
        tpAVC6_ID.Controls.Add(tbAVC6_DevMfrDate)
        tpAVC6_ID.Controls.Add(tbAVC6_DevTagString)
        tpAVC6_ID.Controls.Add(tbAVC6_cavSetName4)
        tpAVC6_ID.Controls.Add(tbAVC6_cavSetName3)
        tpAVC6_ID.Controls.Add(tbAVC6_cavSetName2)
        tpAVC6_ID.Controls.Add(tbAVC6_cavSetName1)
        tpAVC6_ID.Controls.Add(tbAVC6_macAddress)
        tpAVC6_ID.Controls.Add(tbAVC6_CpuType)
        tpAVC6_ID.Controls.Add(tbAVC6_CpuIdNumber)
        tpAVC6_ID.Controls.Add(tbAVC6_DisplayVersion)
        tpAVC6_ID.Controls.Add(tbAVC6_CompileDate)
        tpAVC6_ID.Controls.Add(tbAVC6_TransmitterVersion)
        tpAVC6_ID.Controls.Add(Label815)
        tpAVC6_ID.Controls.Add(Label816)
        tpAVC6_ID.Controls.Add(Label817)
        tpAVC6_ID.Controls.Add(Label818)
        tpAVC6_ID.Controls.Add(Label819)
        tpAVC6_ID.Controls.Add(Label820)
        tpAVC6_ID.Controls.Add(Label821)
        tpAVC6_ID.Controls.Add(Label822)
        tpAVC6_ID.Controls.Add(Label823)
        tpAVC6_ID.Controls.Add(Label825)
        tpAVC6_ID.Controls.Add(Label827)
        tpAVC6_ID.Controls.Add(Label828)
        tpAVC6_ID.Controls.Add(Label829)
        tpAVC6_ID.Location = New System.Drawing.Point(4, 73)
        tpAVC6_ID.Name = "tpAVC6_ID"
        tpAVC6_ID.Padding = New System.Windows.Forms.Padding(3)
        tpAVC6_ID.Size = New System.Drawing.Size(509, 607)
        tpAVC6_ID.TabIndex = 0
        tpAVC6_ID.Text = "Device Identification"
        '
        'tbAVC6_ModelOptions
        '
        tbAVC6_ModelOptions.BackColor = System.Drawing.Color.Gold
        tbAVC6_ModelOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_ModelOptions.Location = New System.Drawing.Point(280, 305)
        tbAVC6_ModelOptions.Name = "tbAVC6_ModelOptions"
        tbAVC6_ModelOptions.Size = New System.Drawing.Size(54, 20)
        tbAVC6_ModelOptions.TabIndex = 70
        '
        'cbAVC6_actuatorType
        '
        cbAVC6_actuatorType.BackColor = System.Drawing.Color.Gold
        cbAVC6_actuatorType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cbAVC6_actuatorType.FormattingEnabled = True
        cbAVC6_actuatorType.Items.AddRange(New Object() {"03", "05", "07"})
        cbAVC6_actuatorType.Location = New System.Drawing.Point(230, 305)
        cbAVC6_actuatorType.Name = "cbAVC6_actuatorType"
        cbAVC6_actuatorType.Size = New System.Drawing.Size(42, 21)
        cbAVC6_actuatorType.TabIndex = 69
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label32.Location = New System.Drawing.Point(340, 308)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(82, 13)
        Label32.TabIndex = 68
        Label32.Text = "(Model Number)"
        '
        'tbAVC6_DevModelString
        '
        tbAVC6_DevModelString.BackColor = System.Drawing.Color.Gold
        tbAVC6_DevModelString.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_DevModelString.Location = New System.Drawing.Point(169, 305)
        tbAVC6_DevModelString.Name = "tbAVC6_DevModelString"
        tbAVC6_DevModelString.Size = New System.Drawing.Size(55, 20)
        tbAVC6_DevModelString.TabIndex = 66
        tbAVC6_DevModelString.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1580
        '
        Label1580.BackColor = System.Drawing.Color.Cornsilk
        Label1580.Location = New System.Drawing.Point(271, 308)
        Label1580.Name = "Label1580"
        Label1580.Size = New System.Drawing.Size(10, 13)
        Label1580.TabIndex = 67
        Label1580.Text = "-"
        '
        'Label1581
        '
        Label1581.BackColor = System.Drawing.Color.Cornsilk
        Label1581.Location = New System.Drawing.Point(222, 308)
        Label1581.Name = "Label1581"
        Label1581.Size = New System.Drawing.Size(10, 13)
        Label1581.TabIndex = 71
        Label1581.Text = "-"
        '
        'gbAVCNewParams
        '
        gbAVCNewParams.Controls.Add(Label21)
        gbAVCNewParams.Controls.Add(tbAVC6_BTTagNumber)
        gbAVCNewParams.Controls.Add(Label826)
        gbAVCNewParams.Controls.Add(tbAVC6_bleEnabled)
        gbAVCNewParams.Controls.Add(tbAVC6_bleConfigured)
        gbAVCNewParams.Controls.Add(Label22)
        gbAVCNewParams.Controls.Add(tbAVC6_bleRequestsTimeout)
        gbAVCNewParams.Controls.Add(Label830)
        gbAVCNewParams.Controls.Add(Label67)
        gbAVCNewParams.Controls.Add(Label72)
        gbAVCNewParams.Controls.Add(tbAVC6_AccuNetId)
        gbAVCNewParams.Controls.Add(Label824)
    End Sub
End Class
