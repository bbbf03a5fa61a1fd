Partial Class frmAVCConverter
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        Label255.Location = New System.Drawing.Point(268, 486)
        Label255.Name = "Label255"
        Label255.Size = New System.Drawing.Size(168, 13)
        Label255.TabIndex = 254
        Label255.Text = "(Delay before entering alarm state)"
        '
        'Label256
        '
        Label256.AutoSize = True
        Label256.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label256.Location = New System.Drawing.Point(268, 460)
        Label256.Name = "Label256"
        Label256.Size = New System.Drawing.Size(106, 13)
        Label256.TabIndex = 253
        Label256.Text = "(1 if enabled, 0 if not)"
        '
        'Label257
        '
        Label257.AutoSize = True
        Label257.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label257.Location = New System.Drawing.Point(268, 408)
        Label257.Name = "Label257"
        Label257.Size = New System.Drawing.Size(180, 13)
        Label257.TabIndex = 252
        Label257.Text = "(Alarm Triggers if FV Deviates below)"
        '
        'Label258
        '
        Label258.AutoSize = True
        Label258.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label258.Location = New System.Drawing.Point(268, 307)
        Label258.Name = "Label258"
        Label258.Size = New System.Drawing.Size(191, 13)
        Label258.TabIndex = 251
        Label258.Text = "(Alarm Triggers if CFM Deviates above)"
        '
        'Label259
        '
        Label259.AutoSize = True
        Label259.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label259.Location = New System.Drawing.Point(268, 73)
        Label259.Name = "Label259"
        Label259.Size = New System.Drawing.Size(120, 13)
        Label259.TabIndex = 237
        Label259.Text = "(Maximum CFM Volume)"
        '
        'tbAVC5_vavCfg1CfmDevAlarmUpperLimit
        '
        tbAVC5_vavCfg1CfmDevAlarmUpperLimit.Location = New System.Drawing.Point(162, 301)
        tbAVC5_vavCfg1CfmDevAlarmUpperLimit.Name = "tbAVC5_vavCfg1CfmDevAlarmUpperLimit"
        tbAVC5_vavCfg1CfmDevAlarmUpperLimit.ReadOnly = True
        tbAVC5_vavCfg1CfmDevAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg1CfmDevAlarmUpperLimit.TabIndex = 250
        tbAVC5_vavCfg1CfmDevAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label260
        '
        Label260.AutoSize = True
        Label260.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label260.Location = New System.Drawing.Point(268, 47)
        Label260.Name = "Label260"
        Label260.Size = New System.Drawing.Size(117, 13)
        Label260.TabIndex = 236
        Label260.Text = "(Minimum CFM Volume)"
        '
        'Label261
        '
        Label261.AutoSize = True
        Label261.Location = New System.Drawing.Point(16, 304)
        Label261.Name = "Label261"
        Label261.Size = New System.Drawing.Size(143, 13)
        Label261.TabIndex = 249
        Label261.Text = "CFM Dev. Alarm Upper Limit:"
        Label261.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label262
        '
        Label262.AutoSize = True
        Label262.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label262.Location = New System.Drawing.Point(268, 18)
        Label262.Name = "Label262"
        Label262.Size = New System.Drawing.Size(89, 13)
        Label262.TabIndex = 235
        Label262.Text = "(State 2 Setpoint)"
        '
        'Label263
        '
        Label263.AutoSize = True
        Label263.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label263.Location = New System.Drawing.Point(268, 125)
        Label263.Name = "Label263"
        Label263.Size = New System.Drawing.Size(160, 13)
        Label263.TabIndex = 248
        Label263.Text = "(Delay before exiting alarm state)"
        '
        'tbAVC5_vavCfg1CfmMaxVol
        '
        tbAVC5_vavCfg1CfmMaxVol.Location = New System.Drawing.Point(162, 67)
        tbAVC5_vavCfg1CfmMaxVol.Name = "tbAVC5_vavCfg1CfmMaxVol"
        tbAVC5_vavCfg1CfmMaxVol.ReadOnly = True
        tbAVC5_vavCfg1CfmMaxVol.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg1CfmMaxVol.TabIndex = 204
        tbAVC5_vavCfg1CfmMaxVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label264
        '
        Label264.AutoSize = True
        Label264.Location = New System.Drawing.Point(110, 18)
        Label264.Name = "Label264"
        Label264.Size = New System.Drawing.Size(49, 13)
        Label264.TabIndex = 189
        Label264.Text = "Setpoint:"
        '
        'Label265
        '
        Label265.AutoSize = True
        Label265.Location = New System.Drawing.Point(45, 44)
        Label265.Name = "Label265"
        Label265.Size = New System.Drawing.Size(114, 13)
        Label265.TabIndex = 190
        Label265.Text = "CFM Minimum Volume:"
        Label265.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label266
        '
        Label266.AutoSize = True
        Label266.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label266.Location = New System.Drawing.Point(268, 385)
        Label266.Name = "Label266"
        Label266.Size = New System.Drawing.Size(160, 13)
        Label266.TabIndex = 247
        Label266.Text = "(Delay before exiting alarm state)"
        '
        'Label267
        '
        Label267.AutoSize = True
        Label267.Location = New System.Drawing.Point(42, 70)
        Label267.Name = "Label267"
        Label267.Size = New System.Drawing.Size(117, 13)
        Label267.TabIndex = 191
        Label267.Text = "CFM Maximum Volume:"
        Label267.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label268
        '
        Label268.AutoSize = True
        Label268.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label268.Location = New System.Drawing.Point(268, 359)
        Label268.Name = "Label268"
        Label268.Size = New System.Drawing.Size(168, 13)
        Label268.TabIndex = 246
        Label268.Text = "(Delay before entering alarm state)"
        '
        'tbAVC5_vavCfg1Setpoint
        '
        tbAVC5_vavCfg1Setpoint.Location = New System.Drawing.Point(162, 15)
        tbAVC5_vavCfg1Setpoint.Name = "tbAVC5_vavCfg1Setpoint"
        tbAVC5_vavCfg1Setpoint.ReadOnly = True
        tbAVC5_vavCfg1Setpoint.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg1Setpoint.TabIndex = 202
        tbAVC5_vavCfg1Setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label269
        '
        Label269.AutoSize = True
        Label269.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label269.Location = New System.Drawing.Point(268, 333)
        Label269.Name = "Label269"
        Label269.Size = New System.Drawing.Size(106, 13)
        Label269.TabIndex = 245
        Label269.Text = "(1 if enabled, 0 if not)"
        '
        'tbAVC5_vavCfg1CfmMinVol
        '
        tbAVC5_vavCfg1CfmMinVol.Location = New System.Drawing.Point(162, 41)
        tbAVC5_vavCfg1CfmMinVol.Name = "tbAVC5_vavCfg1CfmMinVol"
        tbAVC5_vavCfg1CfmMinVol.ReadOnly = True
        tbAVC5_vavCfg1CfmMinVol.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg1CfmMinVol.TabIndex = 203
        tbAVC5_vavCfg1CfmMinVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label270
        '
        Label270.AutoSize = True
        Label270.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label270.Location = New System.Drawing.Point(268, 255)
        Label270.Name = "Label270"
        Label270.Size = New System.Drawing.Size(160, 13)
        Label270.TabIndex = 243
        Label270.Text = "(Delay before exiting alarm state)"
        '
        'tbAVC5_vavCfg1CfmAlarmInDelay
        '
        tbAVC5_vavCfg1CfmAlarmInDelay.Location = New System.Drawing.Point(162, 93)
        tbAVC5_vavCfg1CfmAlarmInDelay.Name = "tbAVC5_vavCfg1CfmAlarmInDelay"
        tbAVC5_vavCfg1CfmAlarmInDelay.ReadOnly = True
        tbAVC5_vavCfg1CfmAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg1CfmAlarmInDelay.TabIndex = 205
        tbAVC5_vavCfg1CfmAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label271
        '
        Label271.AutoSize = True
        Label271.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label271.Location = New System.Drawing.Point(268, 229)
        Label271.Name = "Label271"
        Label271.Size = New System.Drawing.Size(168, 13)
        Label271.TabIndex = 242
        Label271.Text = "(Delay before entering alarm state)"
        '
        'Label272
        '
        Label272.AutoSize = True
        Label272.Location = New System.Drawing.Point(59, 96)
        Label272.Name = "Label272"
        Label272.Size = New System.Drawing.Size(100, 13)
        Label272.TabIndex = 192
        Label272.Text = "CFM Alarm InDelay:"
        Label272.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label273
        '
        Label273.AutoSize = True
        Label273.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label273.Location = New System.Drawing.Point(268, 203)
        Label273.Name = "Label273"
        Label273.Size = New System.Drawing.Size(106, 13)
        Label273.TabIndex = 241
        Label273.Text = "(1 if enabled, 0 if not)"
        '
        'Label274
        '
        Label274.AutoSize = True
        Label274.Location = New System.Drawing.Point(51, 122)
        Label274.Name = "Label274"
        Label274.Size = New System.Drawing.Size(108, 13)
        Label274.TabIndex = 193
        Label274.Text = "CFM Alarm OutDelay:"
        Label274.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label275
        '
        Label275.AutoSize = True
        Label275.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label275.Location = New System.Drawing.Point(268, 177)
        Label275.Name = "Label275"
        Label275.Size = New System.Drawing.Size(189, 13)
        Label275.TabIndex = 240
        Label275.Text = "(Alarm Triggers if CFM rises above this)"
        '
        'Label276
        '
        Label276.AutoSize = True
        Label276.Location = New System.Drawing.Point(42, 148)
        Label276.Name = "Label276"
        Label276.Size = New System.Drawing.Size(117, 13)
        Label276.TabIndex = 194
        Label276.Text = "CFM Alarm Lower Limit:"
        Label276.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label277
        '
        Label277.AutoSize = True
        Label277.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label277.Location = New System.Drawing.Point(268, 151)
        Label277.Name = "Label277"
        Label277.Size = New System.Drawing.Size(184, 13)
        Label277.TabIndex = 239
        Label277.Text = "(Alarm Triggers if CFM falls below this)"
        '
        'Label278
        '
        Label278.AutoSize = True
        Label278.Location = New System.Drawing.Point(42, 174)
        Label278.Name = "Label278"
        Label278.Size = New System.Drawing.Size(117, 13)
        Label278.TabIndex = 195
        Label278.Text = "CFM Alarm Upper Limit:"
        Label278.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label279
        '
        Label279.AutoSize = True
        Label279.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label279.Location = New System.Drawing.Point(268, 99)
        Label279.Name = "Label279"
        Label279.Size = New System.Drawing.Size(168, 13)
        Label279.TabIndex = 238
        Label279.Text = "(Delay before entering alarm state)"
        '
        'Label280
        '
        Label280.AutoSize = True
        Label280.Location = New System.Drawing.Point(56, 200)
        Label280.Name = "Label280"
        Label280.Size = New System.Drawing.Size(103, 13)
        Label280.TabIndex = 196
        Label280.Text = "CFM Alarm Enabled:"
        Label280.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label281
        '
        Label281.AutoSize = True
        Label281.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label281.Location = New System.Drawing.Point(268, 281)
        Label281.Name = "Label281"
        Label281.Size = New System.Drawing.Size(189, 13)
        Label281.TabIndex = 244
        Label281.Text = "(Alarm Triggers if CFM Deviates below)"
        '
        'Label282
        '
        Label282.AutoSize = True
        Label282.Location = New System.Drawing.Point(33, 226)
        Label282.Name = "Label282"
        Label282.Size = New System.Drawing.Size(126, 13)
        Label282.TabIndex = 197
        Label282.Text = "CFM Dev. Alarm InDelay:"
        Label282.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label283
        '
        Label283.AutoSize = True
        Label283.Location = New System.Drawing.Point(25, 252)
        Label283.Name = "Label283"
        Label283.Size = New System.Drawing.Size(134, 13)
        Label283.TabIndex = 198
        Label283.Text = "CFM Dev. Alarm OutDelay:"
        Label283.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label284
        '
        Label284.AutoSize = True
        Label284.Location = New System.Drawing.Point(16, 278)
        Label284.Name = "Label284"
        Label284.Size = New System.Drawing.Size(143, 13)
        Label284.TabIndex = 199
        Label284.Text = "CFM Dev. Alarm Lower Limit:"
        Label284.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label285
        '
        Label285.AutoSize = True
        Label285.Location = New System.Drawing.Point(30, 330)
        Label285.Name = "Label285"
        Label285.Size = New System.Drawing.Size(129, 13)
        Label285.TabIndex = 200
        Label285.Text = "CFM Dev. Alarm Enabled:"
        Label285.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label286
        '
        Label286.AutoSize = True
        Label286.Location = New System.Drawing.Point(68, 356)
        Label286.Name = "Label286"
        Label286.Size = New System.Drawing.Size(91, 13)
        Label286.TabIndex = 201
        Label286.Text = "FV Alarm InDelay:"
        Label286.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg1CfmAlarmOutDelay
        '
        tbAVC5_vavCfg1CfmAlarmOutDelay.Location = New System.Drawing.Point(162, 119)
        tbAVC5_vavCfg1CfmAlarmOutDelay.Name = "tbAVC5_vavCfg1CfmAlarmOutDelay"
        tbAVC5_vavCfg1CfmAlarmOutDelay.ReadOnly = True
        tbAVC5_vavCfg1CfmAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg1CfmAlarmOutDelay.TabIndex = 206
        tbAVC5_vavCfg1CfmAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg1CfmAlarmLowerLimit
        '
        tbAVC5_vavCfg1CfmAlarmLowerLimit.Location = New System.Drawing.Point(162, 145)
        tbAVC5_vavCfg1CfmAlarmLowerLimit.Name = "tbAVC5_vavCfg1CfmAlarmLowerLimit"
        tbAVC5_vavCfg1CfmAlarmLowerLimit.ReadOnly = True
        tbAVC5_vavCfg1CfmAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg1CfmAlarmLowerLimit.TabIndex = 207
        tbAVC5_vavCfg1CfmAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label287
        '
        Label287.AutoSize = True
        Label287.Location = New System.Drawing.Point(17, 616)
        Label287.Name = "Label287"
        Label287.Size = New System.Drawing.Size(142, 13)
        Label287.TabIndex = 234
        Label287.Text = "Sash Position Alarm InDelay:"
        Label287.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg1CfmAlarmUpperLimit
        '
        tbAVC5_vavCfg1CfmAlarmUpperLimit.Location = New System.Drawing.Point(162, 171)
        tbAVC5_vavCfg1CfmAlarmUpperLimit.Name = "tbAVC5_vavCfg1CfmAlarmUpperLimit"
        tbAVC5_vavCfg1CfmAlarmUpperLimit.ReadOnly = True
        tbAVC5_vavCfg1CfmAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg1CfmAlarmUpperLimit.TabIndex = 208
        tbAVC5_vavCfg1CfmAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label288
        '
        Label288.AutoSize = True
        Label288.Location = New System.Drawing.Point(17, 590)
        Label288.Name = "Label288"
        Label288.Size = New System.Drawing.Size(142, 13)
        Label288.TabIndex = 233
        Label288.Text = "FV Deviation Alarm Enabled:"
        Label288.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg1CfmAlarmEnabled
        '
        tbAVC5_vavCfg1CfmAlarmEnabled.Location = New System.Drawing.Point(162, 197)
        tbAVC5_vavCfg1CfmAlarmEnabled.Name = "tbAVC5_vavCfg1CfmAlarmEnabled"
        tbAVC5_vavCfg1CfmAlarmEnabled.ReadOnly = True
        tbAVC5_vavCfg1CfmAlarmEnabled.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg1CfmAlarmEnabled.TabIndex = 209
        tbAVC5_vavCfg1CfmAlarmEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label289
        '
        Label289.AutoSize = True
        Label289.Location = New System.Drawing.Point(3, 564)
        Label289.Name = "Label289"
        Label289.Size = New System.Drawing.Size(156, 13)
        Label289.TabIndex = 232
        Label289.Text = "FV Deviation Alarm Upper Limit:"
        Label289.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg1CfmDevAlarmInDelay
        '
        tbAVC5_vavCfg1CfmDevAlarmInDelay.Location = New System.Drawing.Point(162, 223)
        tbAVC5_vavCfg1CfmDevAlarmInDelay.Name = "tbAVC5_vavCfg1CfmDevAlarmInDelay"
        tbAVC5_vavCfg1CfmDevAlarmInDelay.ReadOnly = True
        tbAVC5_vavCfg1CfmDevAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg1CfmDevAlarmInDelay.TabIndex = 210
        tbAVC5_vavCfg1CfmDevAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label290
        '
        Label290.AutoSize = True
        Label290.Location = New System.Drawing.Point(3, 538)
        Label290.Name = "Label290"
        Label290.Size = New System.Drawing.Size(156, 13)
        Label290.TabIndex = 231
        Label290.Text = "FV Deviation Alarm Lower Limit:"
        Label290.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg1CfmDevAlarmOutDelay
        '
        tbAVC5_vavCfg1CfmDevAlarmOutDelay.Location = New System.Drawing.Point(162, 249)
        tbAVC5_vavCfg1CfmDevAlarmOutDelay.Name = "tbAVC5_vavCfg1CfmDevAlarmOutDelay"
        tbAVC5_vavCfg1CfmDevAlarmOutDelay.ReadOnly = True
        tbAVC5_vavCfg1CfmDevAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg1CfmDevAlarmOutDelay.TabIndex = 211
        tbAVC5_vavCfg1CfmDevAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label291
        '
        Label291.AutoSize = True
        Label291.Location = New System.Drawing.Point(12, 512)
        Label291.Name = "Label291"
        Label291.Size = New System.Drawing.Size(147, 13)
        Label291.TabIndex = 230
        Label291.Text = "FV Deviation Alarm OutDelay:"
        Label291.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg1CfmDevAlarmLowerLimit
        '
        tbAVC5_vavCfg1CfmDevAlarmLowerLimit.Location = New System.Drawing.Point(162, 275)
        tbAVC5_vavCfg1CfmDevAlarmLowerLimit.Name = "tbAVC5_vavCfg1CfmDevAlarmLowerLimit"
        tbAVC5_vavCfg1CfmDevAlarmLowerLimit.ReadOnly = True
        tbAVC5_vavCfg1CfmDevAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg1CfmDevAlarmLowerLimit.TabIndex = 212
        tbAVC5_vavCfg1CfmDevAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label292
        '
        Label292.AutoSize = True
        Label292.Location = New System.Drawing.Point(20, 486)
        Label292.Name = "Label292"
        Label292.Size = New System.Drawing.Size(139, 13)
        Label292.TabIndex = 229
        Label292.Text = "FV Deviation Alarm InDelay:"
        Label292.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg1CfmDevAlarmEnabled
        '
        tbAVC5_vavCfg1CfmDevAlarmEnabled.Location = New System.Drawing.Point(162, 327)
        tbAVC5_vavCfg1CfmDevAlarmEnabled.Name = "tbAVC5_vavCfg1CfmDevAlarmEnabled"
        tbAVC5_vavCfg1CfmDevAlarmEnabled.ReadOnly = True
        tbAVC5_vavCfg1CfmDevAlarmEnabled.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg1CfmDevAlarmEnabled.TabIndex = 213
        tbAVC5_vavCfg1CfmDevAlarmEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label293
        '
        Label293.AutoSize = True
        Label293.Location = New System.Drawing.Point(65, 460)
        Label293.Name = "Label293"
        Label293.Size = New System.Drawing.Size(94, 13)
        Label293.TabIndex = 228
        Label293.Text = "FV Alarm Enabled:"
        Label293.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg1FvAlarmInDelay
        '
        tbAVC5_vavCfg1FvAlarmInDelay.Location = New System.Drawing.Point(162, 353)
        tbAVC5_vavCfg1FvAlarmInDelay.Name = "tbAVC5_vavCfg1FvAlarmInDelay"
        tbAVC5_vavCfg1FvAlarmInDelay.ReadOnly = True
        tbAVC5_vavCfg1FvAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg1FvAlarmInDelay.TabIndex = 214
        tbAVC5_vavCfg1FvAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label294
        '
        Label294.AutoSize = True
        Label294.Location = New System.Drawing.Point(51, 434)
        Label294.Name = "Label294"
        Label294.Size = New System.Drawing.Size(108, 13)
        Label294.TabIndex = 227
        Label294.Text = "FV Alarm Upper Limit:"
        Label294.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg1FvAlarmOutDelay
        '
        tbAVC5_vavCfg1FvAlarmOutDelay.Location = New System.Drawing.Point(162, 379)
        tbAVC5_vavCfg1FvAlarmOutDelay.Name = "tbAVC5_vavCfg1FvAlarmOutDelay"
        tbAVC5_vavCfg1FvAlarmOutDelay.ReadOnly = True
        tbAVC5_vavCfg1FvAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg1FvAlarmOutDelay.TabIndex = 215
        tbAVC5_vavCfg1FvAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label295
        '
        Label295.AutoSize = True
        Label295.Location = New System.Drawing.Point(54, 408)
        Label295.Name = "Label295"
        Label295.Size = New System.Drawing.Size(105, 13)
        Label295.TabIndex = 226
        Label295.Text = "FV Alarm Lower Limit"
        Label295.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg1FvAlarmLowerLimit
        '
        tbAVC5_vavCfg1FvAlarmLowerLimit.Location = New System.Drawing.Point(162, 405)
        tbAVC5_vavCfg1FvAlarmLowerLimit.Name = "tbAVC5_vavCfg1FvAlarmLowerLimit"
        tbAVC5_vavCfg1FvAlarmLowerLimit.ReadOnly = True
        tbAVC5_vavCfg1FvAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg1FvAlarmLowerLimit.TabIndex = 216
        tbAVC5_vavCfg1FvAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label341
        '
        Label341.AutoSize = True
        Label341.Location = New System.Drawing.Point(60, 382)
        Label341.Name = "Label341"
        Label341.Size = New System.Drawing.Size(99, 13)
        Label341.TabIndex = 225
        Label341.Text = "FV Alarm OutDelay:"
        Label341.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg1FvAlarmUpperLimit
        '
        tbAVC5_vavCfg1FvAlarmUpperLimit.Location = New System.Drawing.Point(162, 431)
        tbAVC5_vavCfg1FvAlarmUpperLimit.Name = "tbAVC5_vavCfg1FvAlarmUpperLimit"
        tbAVC5_vavCfg1FvAlarmUpperLimit.ReadOnly = True
        tbAVC5_vavCfg1FvAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg1FvAlarmUpperLimit.TabIndex = 217
        tbAVC5_vavCfg1FvAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg1FvAlarmEnabled
        '
        tbAVC5_vavCfg1FvAlarmEnabled.Location = New System.Drawing.Point(162, 457)
        tbAVC5_vavCfg1FvAlarmEnabled.Name = "tbAVC5_vavCfg1FvAlarmEnabled"
        tbAVC5_vavCfg1FvAlarmEnabled.ReadOnly = True
        tbAVC5_vavCfg1FvAlarmEnabled.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg1FvAlarmEnabled.TabIndex = 218
        tbAVC5_vavCfg1FvAlarmEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg1FvDevAlarmInDelay
        '
        tbAVC5_vavCfg1FvDevAlarmInDelay.Location = New System.Drawing.Point(162, 483)
        tbAVC5_vavCfg1FvDevAlarmInDelay.Name = "tbAVC5_vavCfg1FvDevAlarmInDelay"
        tbAVC5_vavCfg1FvDevAlarmInDelay.ReadOnly = True
        tbAVC5_vavCfg1FvDevAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg1FvDevAlarmInDelay.TabIndex = 219
        tbAVC5_vavCfg1FvDevAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg1SashPositionAlarmInDelay
        '
        tbAVC5_vavCfg1SashPositionAlarmInDelay.Location = New System.Drawing.Point(162, 613)
        tbAVC5_vavCfg1SashPositionAlarmInDelay.Name = "tbAVC5_vavCfg1SashPositionAlarmInDelay"
        tbAVC5_vavCfg1SashPositionAlarmInDelay.ReadOnly = True
        tbAVC5_vavCfg1SashPositionAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg1SashPositionAlarmInDelay.TabIndex = 224
        tbAVC5_vavCfg1SashPositionAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg1FvDevAlarmOutDelay
        '
        tbAVC5_vavCfg1FvDevAlarmOutDelay.Location = New System.Drawing.Point(162, 509)
        tbAVC5_vavCfg1FvDevAlarmOutDelay.Name = "tbAVC5_vavCfg1FvDevAlarmOutDelay"
        tbAVC5_vavCfg1FvDevAlarmOutDelay.ReadOnly = True
        tbAVC5_vavCfg1FvDevAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg1FvDevAlarmOutDelay.TabIndex = 220
        tbAVC5_vavCfg1FvDevAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg1FvDevAlarmEnabled
        '
        tbAVC5_vavCfg1FvDevAlarmEnabled.Location = New System.Drawing.Point(162, 587)
        tbAVC5_vavCfg1FvDevAlarmEnabled.Name = "tbAVC5_vavCfg1FvDevAlarmEnabled"
        tbAVC5_vavCfg1FvDevAlarmEnabled.ReadOnly = True
        tbAVC5_vavCfg1FvDevAlarmEnabled.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg1FvDevAlarmEnabled.TabIndex = 223
        tbAVC5_vavCfg1FvDevAlarmEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg1FvDevAlarmLowerLimit
        '
        tbAVC5_vavCfg1FvDevAlarmLowerLimit.Location = New System.Drawing.Point(162, 535)
        tbAVC5_vavCfg1FvDevAlarmLowerLimit.Name = "tbAVC5_vavCfg1FvDevAlarmLowerLimit"
        tbAVC5_vavCfg1FvDevAlarmLowerLimit.ReadOnly = True
        tbAVC5_vavCfg1FvDevAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg1FvDevAlarmLowerLimit.TabIndex = 221
        tbAVC5_vavCfg1FvDevAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg1FvDevAlarmUpperLimit
        '
        tbAVC5_vavCfg1FvDevAlarmUpperLimit.Location = New System.Drawing.Point(162, 561)
        tbAVC5_vavCfg1FvDevAlarmUpperLimit.Name = "tbAVC5_vavCfg1FvDevAlarmUpperLimit"
        tbAVC5_vavCfg1FvDevAlarmUpperLimit.ReadOnly = True
        tbAVC5_vavCfg1FvDevAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg1FvDevAlarmUpperLimit.TabIndex = 222
        tbAVC5_vavCfg1FvDevAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label354
        '
        Label354.Location = New System.Drawing.Point(159, 616)
        Label354.Name = "Label354"
        Label354.Size = New System.Drawing.Size(100, 152)
        Label354.TabIndex = 398
        '
        'tpAVC5_vavCfg2
        '
        tpAVC5_vavCfg2.AutoScroll = True
        tpAVC5_vavCfg2.AutoScrollMargin = New System.Drawing.Size(0, 20)
        tpAVC5_vavCfg2.BackColor = System.Drawing.Color.Cornsilk
        tpAVC5_vavCfg2.Controls.Add(Label801)
        tpAVC5_vavCfg2.Controls.Add(Label802)
        tpAVC5_vavCfg2.Controls.Add(tbAVC5_vavCfg2SashPositionAlarmEnabled)
        tpAVC5_vavCfg2.Controls.Add(Label412)
        tpAVC5_vavCfg2.Controls.Add(Label413)
        tpAVC5_vavCfg2.Controls.Add(Label414)
        tpAVC5_vavCfg2.Controls.Add(Label415)
        tpAVC5_vavCfg2.Controls.Add(Label416)
        tpAVC5_vavCfg2.Controls.Add(Label417)
        tpAVC5_vavCfg2.Controls.Add(tbAVC5_vavCfg2RelayInverted)
        tpAVC5_vavCfg2.Controls.Add(tbAVC5_vavCfg2SashPositionAlarmUpperLimit)
        tpAVC5_vavCfg2.Controls.Add(Label418)
        tpAVC5_vavCfg2.Controls.Add(Label419)
        tpAVC5_vavCfg2.Controls.Add(tbAVC5_vavCfg2SashPositionAlarmLowerLimit)
        tpAVC5_vavCfg2.Controls.Add(tbAVC5_vavCfg2SashPositionAlarmOutDelay)
        tpAVC5_vavCfg2.Controls.Add(Label387)
        tpAVC5_vavCfg2.Controls.Add(Label388)
        tpAVC5_vavCfg2.Controls.Add(Label389)
        tpAVC5_vavCfg2.Controls.Add(Label390)
        tpAVC5_vavCfg2.Controls.Add(Label391)
        tpAVC5_vavCfg2.Controls.Add(Label392)
        tpAVC5_vavCfg2.Controls.Add(Label393)
        tpAVC5_vavCfg2.Controls.Add(Label394)
        tpAVC5_vavCfg2.Controls.Add(Label395)
        tpAVC5_vavCfg2.Controls.Add(Label396)
        tpAVC5_vavCfg2.Controls.Add(Label397)
        tpAVC5_vavCfg2.Controls.Add(Label398)
        tpAVC5_vavCfg2.Controls.Add(Label399)
        tpAVC5_vavCfg2.Controls.Add(Label400)
        tpAVC5_vavCfg2.Controls.Add(Label401)
        tpAVC5_vavCfg2.Controls.Add(Label402)
        tpAVC5_vavCfg2.Controls.Add(Label403)
        tpAVC5_vavCfg2.Controls.Add(Label404)
        tpAVC5_vavCfg2.Controls.Add(Label405)
        tpAVC5_vavCfg2.Controls.Add(Label406)
        tpAVC5_vavCfg2.Controls.Add(tbAVC5_vavCfg2CfmDevAlarmEnabled)
        tpAVC5_vavCfg2.Controls.Add(Label407)
        tpAVC5_vavCfg2.Controls.Add(tbAVC5_vavCfg2FvAlarmInDelay)
        tpAVC5_vavCfg2.Controls.Add(Label408)
        tpAVC5_vavCfg2.Controls.Add(tbAVC5_vavCfg2FvAlarmOutDelay)
        tpAVC5_vavCfg2.Controls.Add(Label409)
        tpAVC5_vavCfg2.Controls.Add(tbAVC5_vavCfg2FvAlarmLowerLimit)
        tpAVC5_vavCfg2.Controls.Add(Label410)
        tpAVC5_vavCfg2.Controls.Add(tbAVC5_vavCfg2FvAlarmUpperLimit)
        tpAVC5_vavCfg2.Controls.Add(tbAVC5_vavCfg2FvAlarmEnabled)
        tpAVC5_vavCfg2.Controls.Add(tbAVC5_vavCfg2FvDevAlarmInDelay)
        tpAVC5_vavCfg2.Controls.Add(tbAVC5_vavCfg2SashPositionAlarmInDelay)
        tpAVC5_vavCfg2.Controls.Add(tbAVC5_vavCfg2FvDevAlarmOutDelay)
        tpAVC5_vavCfg2.Controls.Add(tbAVC5_vavCfg2FvDevAlarmEnabled)
        tpAVC5_vavCfg2.Controls.Add(tbAVC5_vavCfg2FvDevAlarmLowerLimit)
        tpAVC5_vavCfg2.Controls.Add(tbAVC5_vavCfg2FvDevAlarmUpperLimit)
        tpAVC5_vavCfg2.Controls.Add(Label363)
        tpAVC5_vavCfg2.Controls.Add(Label364)
        tpAVC5_vavCfg2.Controls.Add(tbAVC5_vavCfg2CfmDevAlarmUpperLimit)
        tpAVC5_vavCfg2.Controls.Add(Label365)
        tpAVC5_vavCfg2.Controls.Add(Label366)
        tpAVC5_vavCfg2.Controls.Add(Label367)
        tpAVC5_vavCfg2.Controls.Add(Label368)
        tpAVC5_vavCfg2.Controls.Add(tbAVC5_vavCfg2CfmMaxVol)
        tpAVC5_vavCfg2.Controls.Add(Label369)
        tpAVC5_vavCfg2.Controls.Add(Label370)
        tpAVC5_vavCfg2.Controls.Add(Label371)
        tpAVC5_vavCfg2.Controls.Add(tbAVC5_vavCfg2Setpoint)
        tpAVC5_vavCfg2.Controls.Add(tbAVC5_vavCfg2CfmMinVol)
        tpAVC5_vavCfg2.Controls.Add(Label372)
        tpAVC5_vavCfg2.Controls.Add(tbAVC5_vavCfg2CfmAlarmInDelay)
        tpAVC5_vavCfg2.Controls.Add(Label373)
        tpAVC5_vavCfg2.Controls.Add(Label374)
        tpAVC5_vavCfg2.Controls.Add(Label375)
        tpAVC5_vavCfg2.Controls.Add(Label376)
        tpAVC5_vavCfg2.Controls.Add(Label377)
        tpAVC5_vavCfg2.Controls.Add(Label378)
        tpAVC5_vavCfg2.Controls.Add(Label379)
        tpAVC5_vavCfg2.Controls.Add(Label380)
        tpAVC5_vavCfg2.Controls.Add(Label381)
        tpAVC5_vavCfg2.Controls.Add(Label382)
        tpAVC5_vavCfg2.Controls.Add(Label383)
        tpAVC5_vavCfg2.Controls.Add(Label384)
        tpAVC5_vavCfg2.Controls.Add(Label385)
        tpAVC5_vavCfg2.Controls.Add(Label386)
        tpAVC5_vavCfg2.Controls.Add(tbAVC5_vavCfg2CfmAlarmOutDelay)
        tpAVC5_vavCfg2.Controls.Add(tbAVC5_vavCfg2CfmAlarmLowerLimit)
        tpAVC5_vavCfg2.Controls.Add(tbAVC5_vavCfg2CfmAlarmUpperLimit)
        tpAVC5_vavCfg2.Controls.Add(tbAVC5_vavCfg2CfmAlarmEnabled)
        tpAVC5_vavCfg2.Controls.Add(tbAVC5_vavCfg2CfmDevAlarmInDelay)
        tpAVC5_vavCfg2.Controls.Add(tbAVC5_vavCfg2CfmDevAlarmOutDelay)
        tpAVC5_vavCfg2.Controls.Add(tbAVC5_vavCfg2CfmDevAlarmLowerLimit)
        tpAVC5_vavCfg2.Controls.Add(Label411)
        tpAVC5_vavCfg2.Location = New System.Drawing.Point(4, 25)
        tpAVC5_vavCfg2.Name = "tpAVC5_vavCfg2"
        tpAVC5_vavCfg2.Padding = New System.Windows.Forms.Padding(3)
        tpAVC5_vavCfg2.Size = New System.Drawing.Size(501, 571)
        tpAVC5_vavCfg2.TabIndex = 6
        tpAVC5_vavCfg2.Text = "State 3"
        '
        'Label801
        '
        Label801.AutoSize = True
        Label801.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label801.Location = New System.Drawing.Point(268, 720)
        Label801.Name = "Label801"
        Label801.Size = New System.Drawing.Size(106, 13)
        Label801.TabIndex = 401
        Label801.Text = "(1 if enabled, 0 if not)"
        '
        'Label802
        '
        Label802.AutoSize = True
        Label802.Location = New System.Drawing.Point(14, 720)
        Label802.Name = "Label802"
        Label802.Size = New System.Drawing.Size(145, 13)
        Label802.TabIndex = 400
        Label802.Text = "Sash Position Alarm Enabled:"
        Label802.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg2SashPositionAlarmEnabled
        '
        tbAVC5_vavCfg2SashPositionAlarmEnabled.Location = New System.Drawing.Point(162, 717)
        tbAVC5_vavCfg2SashPositionAlarmEnabled.Name = "tbAVC5_vavCfg2SashPositionAlarmEnabled"
        tbAVC5_vavCfg2SashPositionAlarmEnabled.ReadOnly = True
        tbAVC5_vavCfg2SashPositionAlarmEnabled.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg2SashPositionAlarmEnabled.TabIndex = 399
        tbAVC5_vavCfg2SashPositionAlarmEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label412
        '
        Label412.AutoSize = True
        Label412.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label412.Location = New System.Drawing.Point(268, 746)
        Label412.Name = "Label412"
        Label412.Size = New System.Drawing.Size(107, 13)
        Label412.TabIndex = 337
        Label412.Text = "(Inverts Alarm States)"
        '
        'Label413
        '
        Label413.AutoSize = True
        Label413.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label413.Location = New System.Drawing.Point(268, 694)
        Label413.Name = "Label413"
        Label413.Size = New System.Drawing.Size(193, 13)
        Label413.TabIndex = 336
        Label413.Text = "(Alarm Triggers if Sash Deviates above)"
        '
        'Label414
        '
        Label414.AutoSize = True
        Label414.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label414.Location = New System.Drawing.Point(268, 668)
        Label414.Name = "Label414"
        Label414.Size = New System.Drawing.Size(191, 13)
        Label414.TabIndex = 335
        Label414.Text = "(Alarm Triggers if Sash Deviates below)"
        '
        'Label415
        '
        Label415.AutoSize = True
        Label415.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label415.Location = New System.Drawing.Point(268, 642)
        Label415.Name = "Label415"
        Label415.Size = New System.Drawing.Size(160, 13)
        Label415.TabIndex = 334
        Label415.Text = "(Delay before exiting alarm state)"
        '
        'Label416
        '
        Label416.AutoSize = True
        Label416.Location = New System.Drawing.Point(80, 746)
        Label416.Name = "Label416"
        Label416.Size = New System.Drawing.Size(79, 13)
        Label416.TabIndex = 333
        Label416.Text = "Relay Inverted:"
        Label416.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label417
        '
        Label417.AutoSize = True
        Label417.Location = New System.Drawing.Point(0, 694)
        Label417.Name = "Label417"
        Label417.Size = New System.Drawing.Size(159, 13)
        Label417.TabIndex = 332
        Label417.Text = "Sash Position Alarm Upper Limit:"
        Label417.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg2RelayInverted
        '
        tbAVC5_vavCfg2RelayInverted.Location = New System.Drawing.Point(162, 743)
        tbAVC5_vavCfg2RelayInverted.Name = "tbAVC5_vavCfg2RelayInverted"
        tbAVC5_vavCfg2RelayInverted.ReadOnly = True
        tbAVC5_vavCfg2RelayInverted.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg2RelayInverted.TabIndex = 331
        tbAVC5_vavCfg2RelayInverted.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg2SashPositionAlarmUpperLimit
        '
        tbAVC5_vavCfg2SashPositionAlarmUpperLimit.Location = New System.Drawing.Point(162, 691)
        tbAVC5_vavCfg2SashPositionAlarmUpperLimit.Name = "tbAVC5_vavCfg2SashPositionAlarmUpperLimit"
        tbAVC5_vavCfg2SashPositionAlarmUpperLimit.ReadOnly = True
        tbAVC5_vavCfg2SashPositionAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg2SashPositionAlarmUpperLimit.TabIndex = 330
        tbAVC5_vavCfg2SashPositionAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label418
        '
        Label418.AutoSize = True
        Label418.Location = New System.Drawing.Point(0, 668)
        Label418.Name = "Label418"
        Label418.Size = New System.Drawing.Size(159, 13)
        Label418.TabIndex = 329
        Label418.Text = "Sash Position Alarm Lower Limit:"
        Label418.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label419
        '
        Label419.AutoSize = True
        Label419.Location = New System.Drawing.Point(9, 642)
        Label419.Name = "Label419"
        Label419.Size = New System.Drawing.Size(150, 13)
        Label419.TabIndex = 328
        Label419.Text = "Sash Position Alarm OutDelay:"
        Label419.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg2SashPositionAlarmLowerLimit
        '
        tbAVC5_vavCfg2SashPositionAlarmLowerLimit.Location = New System.Drawing.Point(162, 665)
        tbAVC5_vavCfg2SashPositionAlarmLowerLimit.Name = "tbAVC5_vavCfg2SashPositionAlarmLowerLimit"
        tbAVC5_vavCfg2SashPositionAlarmLowerLimit.ReadOnly = True
        tbAVC5_vavCfg2SashPositionAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg2SashPositionAlarmLowerLimit.TabIndex = 327
        tbAVC5_vavCfg2SashPositionAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg2SashPositionAlarmOutDelay
        '
        tbAVC5_vavCfg2SashPositionAlarmOutDelay.Location = New System.Drawing.Point(162, 639)
        tbAVC5_vavCfg2SashPositionAlarmOutDelay.Name = "tbAVC5_vavCfg2SashPositionAlarmOutDelay"
        tbAVC5_vavCfg2SashPositionAlarmOutDelay.ReadOnly = True
        tbAVC5_vavCfg2SashPositionAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_vavCfg2SashPositionAlarmOutDelay.TabIndex = 326
        tbAVC5_vavCfg2SashPositionAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label387
        '
        Label387.AutoSize = True
        Label387.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label387.Location = New System.Drawing.Point(268, 564)
        Label387.Name = "Label387"
        Label387.Size = New System.Drawing.Size(182, 13)
        Label387.TabIndex = 323
        Label387.Text = "(Alarm Triggers if FV Deviates above)"
        '
        'Label388
        '
        Label388.AutoSize = True
        Label388.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label388.Location = New System.Drawing.Point(268, 616)
        Label388.Name = "Label388"
        Label388.Size = New System.Drawing.Size(168, 13)
        Label388.TabIndex = 322
        Label388.Text = "(Delay before entering alarm state)"
        '
        'Label389
        '
        Label389.AutoSize = True
        Label389.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label389.Location = New System.Drawing.Point(268, 590)
        Label389.Name = "Label389"
        Label389.Size = New System.Drawing.Size(106, 13)
        Label389.TabIndex = 321
        Label389.Text = "(1 if enabled, 0 if not)"
        '
        'Label390
        '
        Label390.AutoSize = True
        Label390.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label390.Location = New System.Drawing.Point(268, 538)
        Label390.Name = "Label390"
        Label390.Size = New System.Drawing.Size(180, 13)
        Label390.TabIndex = 320
        Label390.Text = "(Alarm Triggers if FV Deviates below)"
        '
        'Label391
        '
        Label391.AutoSize = True
        Label391.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label391.Location = New System.Drawing.Point(268, 434)
        Label391.Name = "Label391"
        Label391.Size = New System.Drawing.Size(182, 13)
        Label391.TabIndex = 319
        Label391.Text = "(Alarm Triggers if FV Deviates above)"
        '
        'Label392
        '
        Label392.AutoSize = True
        Label392.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label392.Location = New System.Drawing.Point(268, 512)
        Label392.Name = "Label392"
        Label392.Size = New System.Drawing.Size(160, 13)
        Label392.TabIndex = 318
        Label392.Text = "(Delay before exiting alarm state)"
        '
        'Label393
        '
        Label393.AutoSize = True
        Label393.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label393.Location = New System.Drawing.Point(268, 486)
        Label393.Name = "Label393"
        Label393.Size = New System.Drawing.Size(168, 13)
        Label393.TabIndex = 317
        Label393.Text = "(Delay before entering alarm state)"
        '
        'Label394
        '
        Label394.AutoSize = True
        Label394.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label394.Location = New System.Drawing.Point(268, 460)
        Label394.Name = "Label394"
        Label394.Size = New System.Drawing.Size(106, 13)
        Label394.TabIndex = 316
        Label394.Text = "(1 if enabled, 0 if not)"
        '
        'Label395
        '
        Label395.AutoSize = True
        Label395.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label395.Location = New System.Drawing.Point(268, 408)
        Label395.Name = "Label395"
        Label395.Size = New System.Drawing.Size(180, 13)
        Label395.TabIndex = 315
    End Sub

End Class
