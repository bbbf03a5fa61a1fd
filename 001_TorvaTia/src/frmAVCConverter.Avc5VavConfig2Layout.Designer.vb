Partial Class frmAVCConverter
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
        Label395.Text = "(Alarm Triggers if FV Deviates below)"
        Label396.AutoSize = True
        Label396.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label396.Location = New System.Drawing.Point(268, 385)
        Label396.Name = "Label396"
        Label396.Size = New System.Drawing.Size(160, 13)
        Label396.TabIndex = 314
        Label396.Text = "(Delay before exiting alarm state)"
        Label397.AutoSize = True
        Label397.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label397.Location = New System.Drawing.Point(268, 359)
        Label397.Name = "Label397"
        Label397.Size = New System.Drawing.Size(168, 13)
        Label397.TabIndex = 313
        Label397.Text = "(Delay before entering alarm state)"
        Label398.AutoSize = True
        Label398.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label398.Location = New System.Drawing.Point(268, 333)
        Label398.Name = "Label398"
        Label398.Size = New System.Drawing.Size(106, 13)
        Label398.TabIndex = 312
        Label398.Text = "(1 if enabled, 0 if not)"
        Label399.AutoSize = True
        Label399.Location = New System.Drawing.Point(30, 330)
        Label399.Name = "Label399"
        Label399.Size = New System.Drawing.Size(129, 13)
        Label399.TabIndex = 288
        Label399.Text = "CFM Dev. Alarm Enabled:"
        Label399.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label400.AutoSize = True
        Label400.Location = New System.Drawing.Point(68, 356)
        Label400.Name = "Label400"
        Label400.Size = New System.Drawing.Size(91, 13)
        Label400.TabIndex = 289
        Label400.Text = "FV Alarm InDelay:"
        Label400.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label401.AutoSize = True
        Label401.Location = New System.Drawing.Point(17, 616)
        Label401.Name = "Label401"
        Label401.Size = New System.Drawing.Size(142, 13)
        Label401.TabIndex = 311
        Label401.Text = "Sash Position Alarm InDelay:"
        Label401.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label402.AutoSize = True
        Label402.Location = New System.Drawing.Point(17, 590)
        Label402.Name = "Label402"
        Label402.Size = New System.Drawing.Size(142, 13)
        Label402.TabIndex = 310
        Label402.Text = "FV Deviation Alarm Enabled:"
        Label402.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label403.AutoSize = True
        Label403.Location = New System.Drawing.Point(3, 564)
        Label403.Name = "Label403"
        Label403.Size = New System.Drawing.Size(156, 13)
        Label403.TabIndex = 309
        Label403.Text = "FV Deviation Alarm Upper Limit:"
        Label403.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label404.AutoSize = True
        Label404.Location = New System.Drawing.Point(3, 538)
        Label404.Name = "Label404"
        Label404.Size = New System.Drawing.Size(156, 13)
        Label404.TabIndex = 308
        Label404.Text = "FV Deviation Alarm Lower Limit:"
        Label404.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label405.AutoSize = True
        Label405.Location = New System.Drawing.Point(12, 512)
        Label405.Name = "Label405"
        Label405.Size = New System.Drawing.Size(147, 13)
        Label405.TabIndex = 307
        Label405.Text = "FV Deviation Alarm OutDelay:"
        Label405.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label406.AutoSize = True
        Label406.Location = New System.Drawing.Point(20, 486)
        Label406.Name = "Label406"
        Label406.Size = New System.Drawing.Size(139, 13)
        Label406.TabIndex = 306
        Label406.Text = "FV Deviation Alarm InDelay:"
        Label406.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        tbAVC5_vavCfg2CfmDevAlarmEnabled.Location = New System.Drawing.Point(162, 327)
        tbAVC5_vavCfg2CfmDevAlarmEnabled.Name = "tbAVC5_vavCfg2CfmDevAlarmEnabled"
        tbAVC5_vavCfg2CfmDevAlarmEnabled.ReadOnly = True
        tbAVC5_vavCfg2CfmDevAlarmEnabled.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg2CfmDevAlarmEnabled.TabIndex = 290
        tbAVC5_vavCfg2CfmDevAlarmEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label407.AutoSize = True
        Label407.Location = New System.Drawing.Point(65, 460)
        Label407.Name = "Label407"
        Label407.Size = New System.Drawing.Size(94, 13)
        Label407.TabIndex = 305
        Label407.Text = "FV Alarm Enabled:"
        Label407.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        tbAVC5_vavCfg2FvAlarmInDelay.Location = New System.Drawing.Point(162, 353)
        tbAVC5_vavCfg2FvAlarmInDelay.Name = "tbAVC5_vavCfg2FvAlarmInDelay"
        tbAVC5_vavCfg2FvAlarmInDelay.ReadOnly = True
        tbAVC5_vavCfg2FvAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg2FvAlarmInDelay.TabIndex = 291
        tbAVC5_vavCfg2FvAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label408.AutoSize = True
        Label408.Location = New System.Drawing.Point(51, 434)
        Label408.Name = "Label408"
        Label408.Size = New System.Drawing.Size(108, 13)
        Label408.TabIndex = 304
        Label408.Text = "FV Alarm Upper Limit:"
        Label408.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        tbAVC5_vavCfg2FvAlarmOutDelay.Location = New System.Drawing.Point(162, 379)
        tbAVC5_vavCfg2FvAlarmOutDelay.Name = "tbAVC5_vavCfg2FvAlarmOutDelay"
        tbAVC5_vavCfg2FvAlarmOutDelay.ReadOnly = True
        tbAVC5_vavCfg2FvAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg2FvAlarmOutDelay.TabIndex = 292
        tbAVC5_vavCfg2FvAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label409.AutoSize = True
        Label409.Location = New System.Drawing.Point(54, 408)
        Label409.Name = "Label409"
        Label409.Size = New System.Drawing.Size(105, 13)
        Label409.TabIndex = 303
        Label409.Text = "FV Alarm Lower Limit"
        Label409.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        tbAVC5_vavCfg2FvAlarmLowerLimit.Location = New System.Drawing.Point(162, 405)
        tbAVC5_vavCfg2FvAlarmLowerLimit.Name = "tbAVC5_vavCfg2FvAlarmLowerLimit"
        tbAVC5_vavCfg2FvAlarmLowerLimit.ReadOnly = True
        tbAVC5_vavCfg2FvAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg2FvAlarmLowerLimit.TabIndex = 293
        tbAVC5_vavCfg2FvAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label410.AutoSize = True
        Label410.Location = New System.Drawing.Point(60, 382)
        Label410.Name = "Label410"
        Label410.Size = New System.Drawing.Size(99, 13)
        Label410.TabIndex = 302
        Label410.Text = "FV Alarm OutDelay:"
        Label410.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        tbAVC5_vavCfg2FvAlarmUpperLimit.Location = New System.Drawing.Point(162, 431)
        tbAVC5_vavCfg2FvAlarmUpperLimit.Name = "tbAVC5_vavCfg2FvAlarmUpperLimit"
        tbAVC5_vavCfg2FvAlarmUpperLimit.ReadOnly = True
        tbAVC5_vavCfg2FvAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg2FvAlarmUpperLimit.TabIndex = 294
        tbAVC5_vavCfg2FvAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC5_vavCfg2FvAlarmEnabled.Location = New System.Drawing.Point(162, 457)
        tbAVC5_vavCfg2FvAlarmEnabled.Name = "tbAVC5_vavCfg2FvAlarmEnabled"
        tbAVC5_vavCfg2FvAlarmEnabled.ReadOnly = True
        tbAVC5_vavCfg2FvAlarmEnabled.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg2FvAlarmEnabled.TabIndex = 295
        tbAVC5_vavCfg2FvAlarmEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC5_vavCfg2FvDevAlarmInDelay.Location = New System.Drawing.Point(162, 483)
        tbAVC5_vavCfg2FvDevAlarmInDelay.Name = "tbAVC5_vavCfg2FvDevAlarmInDelay"
        tbAVC5_vavCfg2FvDevAlarmInDelay.ReadOnly = True
        tbAVC5_vavCfg2FvDevAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg2FvDevAlarmInDelay.TabIndex = 296
        tbAVC5_vavCfg2FvDevAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC5_vavCfg2SashPositionAlarmInDelay.Location = New System.Drawing.Point(162, 613)
        tbAVC5_vavCfg2SashPositionAlarmInDelay.Name = "tbAVC5_vavCfg2SashPositionAlarmInDelay"
        tbAVC5_vavCfg2SashPositionAlarmInDelay.ReadOnly = True
        tbAVC5_vavCfg2SashPositionAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg2SashPositionAlarmInDelay.TabIndex = 301
        tbAVC5_vavCfg2SashPositionAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC5_vavCfg2FvDevAlarmOutDelay.Location = New System.Drawing.Point(162, 509)
        tbAVC5_vavCfg2FvDevAlarmOutDelay.Name = "tbAVC5_vavCfg2FvDevAlarmOutDelay"
        tbAVC5_vavCfg2FvDevAlarmOutDelay.ReadOnly = True
        tbAVC5_vavCfg2FvDevAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg2FvDevAlarmOutDelay.TabIndex = 297
        tbAVC5_vavCfg2FvDevAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC5_vavCfg2FvDevAlarmEnabled.Location = New System.Drawing.Point(162, 587)
        tbAVC5_vavCfg2FvDevAlarmEnabled.Name = "tbAVC5_vavCfg2FvDevAlarmEnabled"
        tbAVC5_vavCfg2FvDevAlarmEnabled.ReadOnly = True
        tbAVC5_vavCfg2FvDevAlarmEnabled.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg2FvDevAlarmEnabled.TabIndex = 300
        tbAVC5_vavCfg2FvDevAlarmEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC5_vavCfg2FvDevAlarmLowerLimit.Location = New System.Drawing.Point(162, 535)
        tbAVC5_vavCfg2FvDevAlarmLowerLimit.Name = "tbAVC5_vavCfg2FvDevAlarmLowerLimit"
        tbAVC5_vavCfg2FvDevAlarmLowerLimit.ReadOnly = True
        tbAVC5_vavCfg2FvDevAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg2FvDevAlarmLowerLimit.TabIndex = 298
        tbAVC5_vavCfg2FvDevAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC5_vavCfg2FvDevAlarmUpperLimit.Location = New System.Drawing.Point(162, 561)
        tbAVC5_vavCfg2FvDevAlarmUpperLimit.Name = "tbAVC5_vavCfg2FvDevAlarmUpperLimit"
        tbAVC5_vavCfg2FvDevAlarmUpperLimit.ReadOnly = True
        tbAVC5_vavCfg2FvDevAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg2FvDevAlarmUpperLimit.TabIndex = 299
        tbAVC5_vavCfg2FvDevAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label363.AutoSize = True
        Label363.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label363.Location = New System.Drawing.Point(268, 307)
        Label363.Name = "Label363"
        Label363.Size = New System.Drawing.Size(191, 13)
        Label363.TabIndex = 287
        Label363.Text = "(Alarm Triggers if CFM Deviates above)"
        Label364.AutoSize = True
        Label364.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label364.Location = New System.Drawing.Point(268, 73)
        Label364.Name = "Label364"
        Label364.Size = New System.Drawing.Size(120, 13)
        Label364.TabIndex = 276
        Label364.Text = "(Maximum CFM Volume)"
        tbAVC5_vavCfg2CfmDevAlarmUpperLimit.Location = New System.Drawing.Point(162, 301)
        tbAVC5_vavCfg2CfmDevAlarmUpperLimit.Name = "tbAVC5_vavCfg2CfmDevAlarmUpperLimit"
        tbAVC5_vavCfg2CfmDevAlarmUpperLimit.ReadOnly = True
        tbAVC5_vavCfg2CfmDevAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg2CfmDevAlarmUpperLimit.TabIndex = 286
        tbAVC5_vavCfg2CfmDevAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label365.AutoSize = True
        Label365.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label365.Location = New System.Drawing.Point(268, 47)
        Label365.Name = "Label365"
        Label365.Size = New System.Drawing.Size(117, 13)
        Label365.TabIndex = 275
        Label365.Text = "(Minimum CFM Volume)"
        Label366.AutoSize = True
        Label366.Location = New System.Drawing.Point(16, 304)
        Label366.Name = "Label366"
        Label366.Size = New System.Drawing.Size(143, 13)
        Label366.TabIndex = 285
        Label366.Text = "CFM Dev. Alarm Upper Limit:"
        Label366.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label367.AutoSize = True
        Label367.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label367.Location = New System.Drawing.Point(268, 18)
        Label367.Name = "Label367"
        Label367.Size = New System.Drawing.Size(89, 13)
        Label367.TabIndex = 274
        Label367.Text = "(State 3 Setpoint)"
        Label368.AutoSize = True
        Label368.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label368.Location = New System.Drawing.Point(268, 125)
        Label368.Name = "Label368"
        Label368.Size = New System.Drawing.Size(160, 13)
        Label368.TabIndex = 284
        Label368.Text = "(Delay before exiting alarm state)"
        tbAVC5_vavCfg2CfmMaxVol.Location = New System.Drawing.Point(162, 67)
        tbAVC5_vavCfg2CfmMaxVol.Name = "tbAVC5_vavCfg2CfmMaxVol"
        tbAVC5_vavCfg2CfmMaxVol.ReadOnly = True
        tbAVC5_vavCfg2CfmMaxVol.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg2CfmMaxVol.TabIndex = 265
        tbAVC5_vavCfg2CfmMaxVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label369.AutoSize = True
        Label369.Location = New System.Drawing.Point(110, 18)
        Label369.Name = "Label369"
        Label369.Size = New System.Drawing.Size(49, 13)
        Label369.TabIndex = 252
        Label369.Text = "Setpoint:"
        Label370.AutoSize = True
        Label370.Location = New System.Drawing.Point(45, 44)
        Label370.Name = "Label370"
        Label370.Size = New System.Drawing.Size(114, 13)
        Label370.TabIndex = 253
        Label370.Text = "CFM Minimum Volume:"
        Label370.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label371.AutoSize = True
        Label371.Location = New System.Drawing.Point(42, 70)
        Label371.Name = "Label371"
        Label371.Size = New System.Drawing.Size(117, 13)
        Label371.TabIndex = 254
        Label371.Text = "CFM Maximum Volume:"
        Label371.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        tbAVC5_vavCfg2Setpoint.Location = New System.Drawing.Point(162, 15)
        tbAVC5_vavCfg2Setpoint.Name = "tbAVC5_vavCfg2Setpoint"
        tbAVC5_vavCfg2Setpoint.ReadOnly = True
        tbAVC5_vavCfg2Setpoint.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg2Setpoint.TabIndex = 263
        tbAVC5_vavCfg2Setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC5_vavCfg2CfmMinVol.Location = New System.Drawing.Point(162, 41)
        tbAVC5_vavCfg2CfmMinVol.Name = "tbAVC5_vavCfg2CfmMinVol"
        tbAVC5_vavCfg2CfmMinVol.ReadOnly = True
        tbAVC5_vavCfg2CfmMinVol.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg2CfmMinVol.TabIndex = 264
        tbAVC5_vavCfg2CfmMinVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label372.AutoSize = True
        Label372.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label372.Location = New System.Drawing.Point(268, 255)
        Label372.Name = "Label372"
        Label372.Size = New System.Drawing.Size(160, 13)
        Label372.TabIndex = 282
        Label372.Text = "(Delay before exiting alarm state)"
        tbAVC5_vavCfg2CfmAlarmInDelay.Location = New System.Drawing.Point(162, 93)
        tbAVC5_vavCfg2CfmAlarmInDelay.Name = "tbAVC5_vavCfg2CfmAlarmInDelay"
        tbAVC5_vavCfg2CfmAlarmInDelay.ReadOnly = True
        tbAVC5_vavCfg2CfmAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg2CfmAlarmInDelay.TabIndex = 266
        tbAVC5_vavCfg2CfmAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label373.AutoSize = True
        Label373.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label373.Location = New System.Drawing.Point(268, 229)
        Label373.Name = "Label373"
        Label373.Size = New System.Drawing.Size(168, 13)
        Label373.TabIndex = 281
        Label373.Text = "(Delay before entering alarm state)"
        Label374.AutoSize = True
        Label374.Location = New System.Drawing.Point(59, 96)
        Label374.Name = "Label374"
        Label374.Size = New System.Drawing.Size(100, 13)
        Label374.TabIndex = 255
        Label374.Text = "CFM Alarm InDelay:"
        Label374.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label375.AutoSize = True
        Label375.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label375.Location = New System.Drawing.Point(268, 203)
        Label375.Name = "Label375"
        Label375.Size = New System.Drawing.Size(106, 13)
        Label375.TabIndex = 280
        Label375.Text = "(1 if enabled, 0 if not)"
        Label376.AutoSize = True
        Label376.Location = New System.Drawing.Point(51, 122)
        Label376.Name = "Label376"
        Label376.Size = New System.Drawing.Size(108, 13)
        Label376.TabIndex = 256
        Label376.Text = "CFM Alarm OutDelay:"
        Label376.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label377.AutoSize = True
        Label377.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label377.Location = New System.Drawing.Point(268, 177)
        Label377.Name = "Label377"
        Label377.Size = New System.Drawing.Size(189, 13)
        Label377.TabIndex = 279
        Label377.Text = "(Alarm Triggers if CFM rises above this)"
        Label378.AutoSize = True
        Label378.Location = New System.Drawing.Point(42, 148)
        Label378.Name = "Label378"
        Label378.Size = New System.Drawing.Size(117, 13)
        Label378.TabIndex = 257
        Label378.Text = "CFM Alarm Lower Limit:"
        Label378.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label379.AutoSize = True
        Label379.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label379.Location = New System.Drawing.Point(268, 151)
        Label379.Name = "Label379"
        Label379.Size = New System.Drawing.Size(184, 13)
        Label379.TabIndex = 278
        Label379.Text = "(Alarm Triggers if CFM falls below this)"
        Label380.AutoSize = True
        Label380.Location = New System.Drawing.Point(42, 174)
        Label380.Name = "Label380"
        Label380.Size = New System.Drawing.Size(117, 13)
        Label380.TabIndex = 258
        Label380.Text = "CFM Alarm Upper Limit:"
        Label380.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label381.AutoSize = True
        Label381.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label381.Location = New System.Drawing.Point(268, 99)
        Label381.Name = "Label381"
        Label381.Size = New System.Drawing.Size(168, 13)
        Label381.TabIndex = 277
        Label381.Text = "(Delay before entering alarm state)"
        Label382.AutoSize = True
        Label382.Location = New System.Drawing.Point(56, 200)
        Label382.Name = "Label382"
        Label382.Size = New System.Drawing.Size(103, 13)
        Label382.TabIndex = 259
        Label382.Text = "CFM Alarm Enabled:"
        Label382.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label383.AutoSize = True
        Label383.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label383.Location = New System.Drawing.Point(268, 281)
        Label383.Name = "Label383"
        Label383.Size = New System.Drawing.Size(189, 13)
        Label383.TabIndex = 283
        Label383.Text = "(Alarm Triggers if CFM Deviates below)"
        Label384.AutoSize = True
        Label384.Location = New System.Drawing.Point(33, 226)
        Label384.Name = "Label384"
        Label384.Size = New System.Drawing.Size(126, 13)
        Label384.TabIndex = 260
        Label384.Text = "CFM Dev. Alarm InDelay:"
        Label384.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label385.AutoSize = True
        Label385.Location = New System.Drawing.Point(25, 252)
        Label385.Name = "Label385"
        Label385.Size = New System.Drawing.Size(134, 13)
        Label385.TabIndex = 261
        Label385.Text = "CFM Dev. Alarm OutDelay:"
        Label385.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label386.AutoSize = True
        Label386.Location = New System.Drawing.Point(16, 278)
        Label386.Name = "Label386"
        Label386.Size = New System.Drawing.Size(143, 13)
        Label386.TabIndex = 262
        Label386.Text = "CFM Dev. Alarm Lower Limit:"
        Label386.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        tbAVC5_vavCfg2CfmAlarmOutDelay.Location = New System.Drawing.Point(162, 119)
        tbAVC5_vavCfg2CfmAlarmOutDelay.Name = "tbAVC5_vavCfg2CfmAlarmOutDelay"
        tbAVC5_vavCfg2CfmAlarmOutDelay.ReadOnly = True
        tbAVC5_vavCfg2CfmAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg2CfmAlarmOutDelay.TabIndex = 267
        tbAVC5_vavCfg2CfmAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC5_vavCfg2CfmAlarmLowerLimit.Location = New System.Drawing.Point(162, 145)
        tbAVC5_vavCfg2CfmAlarmLowerLimit.Name = "tbAVC5_vavCfg2CfmAlarmLowerLimit"
        tbAVC5_vavCfg2CfmAlarmLowerLimit.ReadOnly = True
        tbAVC5_vavCfg2CfmAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg2CfmAlarmLowerLimit.TabIndex = 268
        tbAVC5_vavCfg2CfmAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC5_vavCfg2CfmAlarmUpperLimit.Location = New System.Drawing.Point(162, 171)
        tbAVC5_vavCfg2CfmAlarmUpperLimit.Name = "tbAVC5_vavCfg2CfmAlarmUpperLimit"
        tbAVC5_vavCfg2CfmAlarmUpperLimit.ReadOnly = True
        tbAVC5_vavCfg2CfmAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg2CfmAlarmUpperLimit.TabIndex = 269
        tbAVC5_vavCfg2CfmAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC5_vavCfg2CfmAlarmEnabled.Location = New System.Drawing.Point(162, 197)
        tbAVC5_vavCfg2CfmAlarmEnabled.Name = "tbAVC5_vavCfg2CfmAlarmEnabled"
        tbAVC5_vavCfg2CfmAlarmEnabled.ReadOnly = True
        tbAVC5_vavCfg2CfmAlarmEnabled.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg2CfmAlarmEnabled.TabIndex = 270
        tbAVC5_vavCfg2CfmAlarmEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC5_vavCfg2CfmDevAlarmInDelay.Location = New System.Drawing.Point(162, 223)
        tbAVC5_vavCfg2CfmDevAlarmInDelay.Name = "tbAVC5_vavCfg2CfmDevAlarmInDelay"
        tbAVC5_vavCfg2CfmDevAlarmInDelay.ReadOnly = True
        tbAVC5_vavCfg2CfmDevAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg2CfmDevAlarmInDelay.TabIndex = 271
        tbAVC5_vavCfg2CfmDevAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC5_vavCfg2CfmDevAlarmOutDelay.Location = New System.Drawing.Point(162, 249)
        tbAVC5_vavCfg2CfmDevAlarmOutDelay.Name = "tbAVC5_vavCfg2CfmDevAlarmOutDelay"
        tbAVC5_vavCfg2CfmDevAlarmOutDelay.ReadOnly = True
        tbAVC5_vavCfg2CfmDevAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg2CfmDevAlarmOutDelay.TabIndex = 272
        tbAVC5_vavCfg2CfmDevAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC5_vavCfg2CfmDevAlarmLowerLimit.Location = New System.Drawing.Point(162, 275)
        tbAVC5_vavCfg2CfmDevAlarmLowerLimit.Name = "tbAVC5_vavCfg2CfmDevAlarmLowerLimit"
        tbAVC5_vavCfg2CfmDevAlarmLowerLimit.ReadOnly = True
        tbAVC5_vavCfg2CfmDevAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg2CfmDevAlarmLowerLimit.TabIndex = 273
        tbAVC5_vavCfg2CfmDevAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label411.Location = New System.Drawing.Point(162, 616)
        Label411.Name = "Label411"
        Label411.Size = New System.Drawing.Size(100, 152)
        Label411.TabIndex = 398
        tpAVC5_vavCfg3.AutoScroll = True
        tpAVC5_vavCfg3.AutoScrollMargin = New System.Drawing.Size(0, 20)
        tpAVC5_vavCfg3.BackColor = System.Drawing.Color.Cornsilk
        tpAVC5_vavCfg3.Controls.Add(Label803)
        tpAVC5_vavCfg3.Controls.Add(Label804)
        tpAVC5_vavCfg3.Controls.Add(tbAVC5_vavCfg3SashPositionAlarmEnabled)
        tpAVC5_vavCfg3.Controls.Add(Label466)
        tpAVC5_vavCfg3.Controls.Add(Label467)
        tpAVC5_vavCfg3.Controls.Add(Label468)
        tpAVC5_vavCfg3.Controls.Add(Label469)
        tpAVC5_vavCfg3.Controls.Add(Label470)
        tpAVC5_vavCfg3.Controls.Add(Label471)
        tpAVC5_vavCfg3.Controls.Add(tbAVC5_vavCfg3RelayInverted)
        tpAVC5_vavCfg3.Controls.Add(tbAVC5_vavCfg3SashPositionAlarmUpperLimit)
        tpAVC5_vavCfg3.Controls.Add(Label472)
        tpAVC5_vavCfg3.Controls.Add(Label473)
        tpAVC5_vavCfg3.Controls.Add(tbAVC5_vavCfg3SashPositionAlarmLowerLimit)
        tpAVC5_vavCfg3.Controls.Add(tbAVC5_vavCfg3SashPositionAlarmOutDelay)
        tpAVC5_vavCfg3.Controls.Add(Label474)
        tpAVC5_vavCfg3.Controls.Add(Label475)
        tpAVC5_vavCfg3.Controls.Add(tbAVC5_vavCfg3SashPositionAlarmInDelay)
        tpAVC5_vavCfg3.Controls.Add(Label476)
        tpAVC5_vavCfg3.Controls.Add(Label420)
        tpAVC5_vavCfg3.Controls.Add(Label421)
        tpAVC5_vavCfg3.Controls.Add(Label422)
        tpAVC5_vavCfg3.Controls.Add(Label423)
        tpAVC5_vavCfg3.Controls.Add(Label424)
        tpAVC5_vavCfg3.Controls.Add(Label425)
        tpAVC5_vavCfg3.Controls.Add(Label426)
        tpAVC5_vavCfg3.Controls.Add(Label427)
        tpAVC5_vavCfg3.Controls.Add(Label428)
        tpAVC5_vavCfg3.Controls.Add(Label429)
        tpAVC5_vavCfg3.Controls.Add(Label430)
        tpAVC5_vavCfg3.Controls.Add(Label431)
        tpAVC5_vavCfg3.Controls.Add(Label432)
        tpAVC5_vavCfg3.Controls.Add(Label433)
        tpAVC5_vavCfg3.Controls.Add(Label434)
        tpAVC5_vavCfg3.Controls.Add(Label435)
        tpAVC5_vavCfg3.Controls.Add(Label436)
        tpAVC5_vavCfg3.Controls.Add(Label437)
        tpAVC5_vavCfg3.Controls.Add(tbAVC5_vavCfg3CfmDevAlarmEnabled)
        tpAVC5_vavCfg3.Controls.Add(Label438)
        tpAVC5_vavCfg3.Controls.Add(tbAVC5_vavCfg3FvAlarmInDelay)
        tpAVC5_vavCfg3.Controls.Add(Label439)
        tpAVC5_vavCfg3.Controls.Add(tbAVC5_vavCfg3FvAlarmOutDelay)
        tpAVC5_vavCfg3.Controls.Add(Label440)
        tpAVC5_vavCfg3.Controls.Add(tbAVC5_vavCfg3FvAlarmLowerLimit)
        tpAVC5_vavCfg3.Controls.Add(Label441)
        tpAVC5_vavCfg3.Controls.Add(tbAVC5_vavCfg3FvAlarmUpperLimit)
        tpAVC5_vavCfg3.Controls.Add(tbAVC5_vavCfg3FvAlarmEnabled)
        tpAVC5_vavCfg3.Controls.Add(tbAVC5_vavCfg3FvDevAlarmInDelay)
        tpAVC5_vavCfg3.Controls.Add(tbAVC5_vavCfg3FvDevAlarmOutDelay)
        tpAVC5_vavCfg3.Controls.Add(tbAVC5_vavCfg3FvDevAlarmEnabled)
        tpAVC5_vavCfg3.Controls.Add(tbAVC5_vavCfg3FvDevAlarmLowerLimit)
        tpAVC5_vavCfg3.Controls.Add(tbAVC5_vavCfg3FvDevAlarmUpperLimit)
        tpAVC5_vavCfg3.Controls.Add(Label442)
        tpAVC5_vavCfg3.Controls.Add(Label443)
        tpAVC5_vavCfg3.Controls.Add(tbAVC5_vavCfg3CfmDevAlarmUpperLimit)
        tpAVC5_vavCfg3.Controls.Add(Label444)
        tpAVC5_vavCfg3.Controls.Add(Label445)
        tpAVC5_vavCfg3.Controls.Add(Label446)
        tpAVC5_vavCfg3.Controls.Add(Label447)
        tpAVC5_vavCfg3.Controls.Add(tbAVC5_vavCfg3CfmMaxVol)
        tpAVC5_vavCfg3.Controls.Add(Label448)
        tpAVC5_vavCfg3.Controls.Add(Label449)
        tpAVC5_vavCfg3.Controls.Add(Label450)
        tpAVC5_vavCfg3.Controls.Add(tbAVC5_vavCfg3Setpoint)
        tpAVC5_vavCfg3.Controls.Add(tbAVC5_vavCfg3CfmMinVol)
        tpAVC5_vavCfg3.Controls.Add(Label451)
        tpAVC5_vavCfg3.Controls.Add(tbAVC5_vavCfg3CfmAlarmInDelay)
        tpAVC5_vavCfg3.Controls.Add(Label452)
        tpAVC5_vavCfg3.Controls.Add(Label453)
        tpAVC5_vavCfg3.Controls.Add(Label454)
        tpAVC5_vavCfg3.Controls.Add(Label455)
        tpAVC5_vavCfg3.Controls.Add(Label456)
        tpAVC5_vavCfg3.Controls.Add(Label457)
        tpAVC5_vavCfg3.Controls.Add(Label458)
        tpAVC5_vavCfg3.Controls.Add(Label459)
        tpAVC5_vavCfg3.Controls.Add(Label460)
        tpAVC5_vavCfg3.Controls.Add(Label461)
        tpAVC5_vavCfg3.Controls.Add(Label462)
        tpAVC5_vavCfg3.Controls.Add(Label463)
        tpAVC5_vavCfg3.Controls.Add(Label464)
        tpAVC5_vavCfg3.Controls.Add(Label465)
        tpAVC5_vavCfg3.Controls.Add(tbAVC5_vavCfg3CfmAlarmOutDelay)
        tpAVC5_vavCfg3.Controls.Add(tbAVC5_vavCfg3CfmAlarmLowerLimit)
        tpAVC5_vavCfg3.Controls.Add(tbAVC5_vavCfg3CfmAlarmUpperLimit)
        tpAVC5_vavCfg3.Controls.Add(tbAVC5_vavCfg3CfmAlarmEnabled)
        tpAVC5_vavCfg3.Controls.Add(tbAVC5_vavCfg3CfmDevAlarmInDelay)
        tpAVC5_vavCfg3.Controls.Add(tbAVC5_vavCfg3CfmDevAlarmOutDelay)
        tpAVC5_vavCfg3.Controls.Add(tbAVC5_vavCfg3CfmDevAlarmLowerLimit)
        tpAVC5_vavCfg3.Location = New System.Drawing.Point(4, 25)
        tpAVC5_vavCfg3.Name = "tpAVC5_vavCfg3"
        tpAVC5_vavCfg3.Size = New System.Drawing.Size(501, 571)
        tpAVC5_vavCfg3.TabIndex = 7
        tpAVC5_vavCfg3.Text = "State 4"
        Label803.AutoSize = True
        Label803.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label803.Location = New System.Drawing.Point(268, 720)
        Label803.Name = "Label803"
        Label803.Size = New System.Drawing.Size(106, 13)
        Label803.TabIndex = 412
        Label803.Text = "(1 if enabled, 0 if not)"
        Label804.AutoSize = True
        Label804.Location = New System.Drawing.Point(14, 720)
        Label804.Name = "Label804"
        Label804.Size = New System.Drawing.Size(145, 13)
        Label804.TabIndex = 411
        Label804.Text = "Sash Position Alarm Enabled:"
        Label804.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        tbAVC5_vavCfg3SashPositionAlarmEnabled.Location = New System.Drawing.Point(162, 717)
        tbAVC5_vavCfg3SashPositionAlarmEnabled.Name = "tbAVC5_vavCfg3SashPositionAlarmEnabled"
        tbAVC5_vavCfg3SashPositionAlarmEnabled.ReadOnly = True
        tbAVC5_vavCfg3SashPositionAlarmEnabled.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg3SashPositionAlarmEnabled.TabIndex = 410
        tbAVC5_vavCfg3SashPositionAlarmEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label466.AutoSize = True
        Label466.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label466.Location = New System.Drawing.Point(268, 746)
        Label466.Name = "Label466"
        Label466.Size = New System.Drawing.Size(107, 13)
        Label466.TabIndex = 409
        Label466.Text = "(Inverts Alarm States)"
        Label467.AutoSize = True
        Label467.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label467.Location = New System.Drawing.Point(268, 694)
        Label467.Name = "Label467"
        Label467.Size = New System.Drawing.Size(193, 13)
        Label467.TabIndex = 408
        Label467.Text = "(Alarm Triggers if Sash Deviates above)"
        Label468.AutoSize = True
        Label468.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label468.Location = New System.Drawing.Point(268, 668)
        Label468.Name = "Label468"
        Label468.Size = New System.Drawing.Size(191, 13)
        Label468.TabIndex = 407
        Label468.Text = "(Alarm Triggers if Sash Deviates below)"
        Label469.AutoSize = True
        Label469.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label469.Location = New System.Drawing.Point(268, 642)
        Label469.Name = "Label469"
        Label469.Size = New System.Drawing.Size(160, 13)
        Label469.TabIndex = 406
        Label469.Text = "(Delay before exiting alarm state)"
        Label470.AutoSize = True
        Label470.Location = New System.Drawing.Point(80, 746)
        Label470.Name = "Label470"
        Label470.Size = New System.Drawing.Size(79, 13)
        Label470.TabIndex = 405
        Label470.Text = "Relay Inverted:"
        Label470.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label471.AutoSize = True
        Label471.Location = New System.Drawing.Point(0, 694)
        Label471.Name = "Label471"
        Label471.Size = New System.Drawing.Size(159, 13)
        Label471.TabIndex = 404
        Label471.Text = "Sash Position Alarm Upper Limit:"
        Label471.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        tbAVC5_vavCfg3RelayInverted.Location = New System.Drawing.Point(162, 743)
        tbAVC5_vavCfg3RelayInverted.Name = "tbAVC5_vavCfg3RelayInverted"
        tbAVC5_vavCfg3RelayInverted.ReadOnly = True
        tbAVC5_vavCfg3RelayInverted.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg3RelayInverted.TabIndex = 403
        tbAVC5_vavCfg3RelayInverted.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC5_vavCfg3SashPositionAlarmUpperLimit.Location = New System.Drawing.Point(162, 691)
        tbAVC5_vavCfg3SashPositionAlarmUpperLimit.Name = "tbAVC5_vavCfg3SashPositionAlarmUpperLimit"
        tbAVC5_vavCfg3SashPositionAlarmUpperLimit.ReadOnly = True
        tbAVC5_vavCfg3SashPositionAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg3SashPositionAlarmUpperLimit.TabIndex = 402
        tbAVC5_vavCfg3SashPositionAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label472.AutoSize = True
        Label472.Location = New System.Drawing.Point(0, 668)
        Label472.Name = "Label472"
        Label472.Size = New System.Drawing.Size(159, 13)
        Label472.TabIndex = 401
        Label472.Text = "Sash Position Alarm Lower Limit:"
        Label472.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label473.AutoSize = True
        Label473.Location = New System.Drawing.Point(9, 642)
        Label473.Name = "Label473"
        Label473.Size = New System.Drawing.Size(150, 13)
        Label473.TabIndex = 400
        Label473.Text = "Sash Position Alarm OutDelay:"
        Label473.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        tbAVC5_vavCfg3SashPositionAlarmLowerLimit.Location = New System.Drawing.Point(162, 665)
        tbAVC5_vavCfg3SashPositionAlarmLowerLimit.Name = "tbAVC5_vavCfg3SashPositionAlarmLowerLimit"
        tbAVC5_vavCfg3SashPositionAlarmLowerLimit.ReadOnly = True
        tbAVC5_vavCfg3SashPositionAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg3SashPositionAlarmLowerLimit.TabIndex = 399
        tbAVC5_vavCfg3SashPositionAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC5_vavCfg3SashPositionAlarmOutDelay.Location = New System.Drawing.Point(162, 639)
        tbAVC5_vavCfg3SashPositionAlarmOutDelay.Name = "tbAVC5_vavCfg3SashPositionAlarmOutDelay"
        tbAVC5_vavCfg3SashPositionAlarmOutDelay.ReadOnly = True
        tbAVC5_vavCfg3SashPositionAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg3SashPositionAlarmOutDelay.TabIndex = 398
        tbAVC5_vavCfg3SashPositionAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label474.AutoSize = True
        Label474.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label474.Location = New System.Drawing.Point(268, 616)
        Label474.Name = "Label474"
        Label474.Size = New System.Drawing.Size(168, 13)
        Label474.TabIndex = 396
        Label474.Text = "(Delay before entering alarm state)"
        Label475.AutoSize = True
        Label475.Location = New System.Drawing.Point(17, 616)
        Label475.Name = "Label475"
        Label475.Size = New System.Drawing.Size(142, 13)
        Label475.TabIndex = 395
        Label475.Text = "Sash Position Alarm InDelay:"
        Label475.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        tbAVC5_vavCfg3SashPositionAlarmInDelay.Location = New System.Drawing.Point(162, 613)
        tbAVC5_vavCfg3SashPositionAlarmInDelay.Name = "tbAVC5_vavCfg3SashPositionAlarmInDelay"
        tbAVC5_vavCfg3SashPositionAlarmInDelay.ReadOnly = True
        tbAVC5_vavCfg3SashPositionAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg3SashPositionAlarmInDelay.TabIndex = 394
        tbAVC5_vavCfg3SashPositionAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label476.Location = New System.Drawing.Point(162, 616)
        Label476.Name = "Label476"
        Label476.Size = New System.Drawing.Size(100, 152)
        Label476.TabIndex = 397
        Label420.AutoSize = True
        Label420.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label420.Location = New System.Drawing.Point(268, 564)
        Label420.Name = "Label420"
        Label420.Size = New System.Drawing.Size(182, 13)
        Label420.TabIndex = 393
        Label420.Text = "(Alarm Triggers if FV Deviates above)"
        Label421.AutoSize = True
        Label421.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label421.Location = New System.Drawing.Point(268, 590)
        Label421.Name = "Label421"
        Label421.Size = New System.Drawing.Size(106, 13)
        Label421.TabIndex = 392
        Label421.Text = "(1 if enabled, 0 if not)"
        Label422.AutoSize = True
        Label422.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label422.Location = New System.Drawing.Point(268, 538)
        Label422.Name = "Label422"
        Label422.Size = New System.Drawing.Size(180, 13)
        Label422.TabIndex = 391
        Label422.Text = "(Alarm Triggers if FV Deviates below)"
        Label423.AutoSize = True
        Label423.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label423.Location = New System.Drawing.Point(268, 434)
        Label423.Name = "Label423"
        Label423.Size = New System.Drawing.Size(182, 13)
        Label423.TabIndex = 390
        Label423.Text = "(Alarm Triggers if FV Deviates above)"
        Label424.AutoSize = True
        Label424.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label424.Location = New System.Drawing.Point(268, 512)
        Label424.Name = "Label424"
        Label424.Size = New System.Drawing.Size(160, 13)
        Label424.TabIndex = 389
        Label424.Text = "(Delay before exiting alarm state)"
        Label425.AutoSize = True
        Label425.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label425.Location = New System.Drawing.Point(268, 486)
        Label425.Name = "Label425"
        Label425.Size = New System.Drawing.Size(168, 13)
        Label425.TabIndex = 388
        Label425.Text = "(Delay before entering alarm state)"
        Label426.AutoSize = True
        Label426.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label426.Location = New System.Drawing.Point(268, 460)
        Label426.Name = "Label426"
        Label426.Size = New System.Drawing.Size(106, 13)
        Label426.TabIndex = 387
        Label426.Text = "(1 if enabled, 0 if not)"
        Label427.AutoSize = True
        Label427.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label427.Location = New System.Drawing.Point(268, 408)
        Label427.Name = "Label427"
        Label427.Size = New System.Drawing.Size(180, 13)
        Label427.TabIndex = 386
        Label427.Text = "(Alarm Triggers if FV Deviates below)"
        Label428.AutoSize = True
    End Sub

End Class
