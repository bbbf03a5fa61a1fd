Partial Class frmAVCConverter
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Me.tbAVC5_vavCfg0SashPositionAlarmEnabled.Location = New System.Drawing.Point(162, 717)
        Me.tbAVC5_vavCfg0SashPositionAlarmEnabled.Name = "tbAVC5_vavCfg0SashPositionAlarmEnabled"
        Me.tbAVC5_vavCfg0SashPositionAlarmEnabled.ReadOnly = True
        Me.tbAVC5_vavCfg0SashPositionAlarmEnabled.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg0SashPositionAlarmEnabled.TabIndex = 156
        Me.tbAVC5_vavCfg0SashPositionAlarmEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label310.Location = New System.Drawing.Point(268, 73)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(120, 13)
        Me.Label310.TabIndex = 161
        Me.Label310.Text = "(Maximum CFM Volume)"
        '
        'tbAVC5_vavCfg0SashPositionAlarmUpperLimit
        '
        Me.tbAVC5_vavCfg0SashPositionAlarmUpperLimit.Location = New System.Drawing.Point(162, 691)
        Me.tbAVC5_vavCfg0SashPositionAlarmUpperLimit.Name = "tbAVC5_vavCfg0SashPositionAlarmUpperLimit"
        Me.tbAVC5_vavCfg0SashPositionAlarmUpperLimit.ReadOnly = True
        Me.tbAVC5_vavCfg0SashPositionAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg0SashPositionAlarmUpperLimit.TabIndex = 155
        Me.tbAVC5_vavCfg0SashPositionAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg0CfmDevAlarmUpperLimit
        '
        Me.tbAVC5_vavCfg0CfmDevAlarmUpperLimit.Location = New System.Drawing.Point(162, 301)
        Me.tbAVC5_vavCfg0CfmDevAlarmUpperLimit.Name = "tbAVC5_vavCfg0CfmDevAlarmUpperLimit"
        Me.tbAVC5_vavCfg0CfmDevAlarmUpperLimit.ReadOnly = True
        Me.tbAVC5_vavCfg0CfmDevAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg0CfmDevAlarmUpperLimit.TabIndex = 176
        Me.tbAVC5_vavCfg0CfmDevAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label311.Location = New System.Drawing.Point(268, 47)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(117, 13)
        Me.Label311.TabIndex = 160
        Me.Label311.Text = "(Minimum CFM Volume)"
        '
        'Label297
        '
        Me.Label297.AutoSize = True
        Me.Label297.Location = New System.Drawing.Point(16, 304)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(143, 13)
        Me.Label297.TabIndex = 175
        Me.Label297.Text = "CFM Dev. Alarm Upper Limit:"
        Me.Label297.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label312.Location = New System.Drawing.Point(268, 18)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(89, 13)
        Me.Label312.TabIndex = 159
        Me.Label312.Text = "(State 1 Setpoint)"
        '
        'Label298
        '
        Me.Label298.AutoSize = True
        Me.Label298.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label298.Location = New System.Drawing.Point(268, 125)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(160, 13)
        Me.Label298.TabIndex = 174
        Me.Label298.Text = "(Delay before exiting alarm state)"
        '
        'tbAVC5_vavCfg0CfmMaxVol
        '
        Me.tbAVC5_vavCfg0CfmMaxVol.Location = New System.Drawing.Point(162, 67)
        Me.tbAVC5_vavCfg0CfmMaxVol.Name = "tbAVC5_vavCfg0CfmMaxVol"
        Me.tbAVC5_vavCfg0CfmMaxVol.ReadOnly = True
        Me.tbAVC5_vavCfg0CfmMaxVol.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg0CfmMaxVol.TabIndex = 120
        Me.tbAVC5_vavCfg0CfmMaxVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label340
        '
        Me.Label340.AutoSize = True
        Me.Label340.Location = New System.Drawing.Point(110, 18)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(49, 13)
        Me.Label340.TabIndex = 105
        Me.Label340.Text = "Setpoint:"
        '
        'Label339
        '
        Me.Label339.AutoSize = True
        Me.Label339.Location = New System.Drawing.Point(45, 44)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(114, 13)
        Me.Label339.TabIndex = 106
        Me.Label339.Text = "CFM Minimum Volume:"
        Me.Label339.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label301.Location = New System.Drawing.Point(268, 385)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(160, 13)
        Me.Label301.TabIndex = 171
        Me.Label301.Text = "(Delay before exiting alarm state)"
        '
        'Label338
        '
        Me.Label338.AutoSize = True
        Me.Label338.Location = New System.Drawing.Point(42, 70)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(117, 13)
        Me.Label338.TabIndex = 107
        Me.Label338.Text = "CFM Maximum Volume:"
        Me.Label338.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label302.Location = New System.Drawing.Point(268, 359)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(168, 13)
        Me.Label302.TabIndex = 170
        Me.Label302.Text = "(Delay before entering alarm state)"
        '
        'tbAVC5_vavCfg0Setpoint
        '
        Me.tbAVC5_vavCfg0Setpoint.Location = New System.Drawing.Point(162, 15)
        Me.tbAVC5_vavCfg0Setpoint.Name = "tbAVC5_vavCfg0Setpoint"
        Me.tbAVC5_vavCfg0Setpoint.ReadOnly = True
        Me.tbAVC5_vavCfg0Setpoint.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg0Setpoint.TabIndex = 118
        Me.tbAVC5_vavCfg0Setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label303.Location = New System.Drawing.Point(268, 333)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(106, 13)
        Me.Label303.TabIndex = 169
        Me.Label303.Text = "(1 if enabled, 0 if not)"
        '
        'tbAVC5_vavCfg0CfmMinVol
        '
        Me.tbAVC5_vavCfg0CfmMinVol.Location = New System.Drawing.Point(162, 41)
        Me.tbAVC5_vavCfg0CfmMinVol.Name = "tbAVC5_vavCfg0CfmMinVol"
        Me.tbAVC5_vavCfg0CfmMinVol.ReadOnly = True
        Me.tbAVC5_vavCfg0CfmMinVol.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg0CfmMinVol.TabIndex = 119
        Me.tbAVC5_vavCfg0CfmMinVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label304.Location = New System.Drawing.Point(268, 255)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(160, 13)
        Me.Label304.TabIndex = 167
        Me.Label304.Text = "(Delay before exiting alarm state)"
        '
        'tbAVC5_vavCfg0CfmAlarmInDelay
        '
        Me.tbAVC5_vavCfg0CfmAlarmInDelay.Location = New System.Drawing.Point(162, 93)
        Me.tbAVC5_vavCfg0CfmAlarmInDelay.Name = "tbAVC5_vavCfg0CfmAlarmInDelay"
        Me.tbAVC5_vavCfg0CfmAlarmInDelay.ReadOnly = True
        Me.tbAVC5_vavCfg0CfmAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg0CfmAlarmInDelay.TabIndex = 121
        Me.tbAVC5_vavCfg0CfmAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label305.Location = New System.Drawing.Point(268, 229)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(168, 13)
        Me.Label305.TabIndex = 166
        Me.Label305.Text = "(Delay before entering alarm state)"
        '
        'Label337
        '
        Me.Label337.AutoSize = True
        Me.Label337.Location = New System.Drawing.Point(59, 96)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(100, 13)
        Me.Label337.TabIndex = 108
        Me.Label337.Text = "CFM Alarm InDelay:"
        Me.Label337.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label306.Location = New System.Drawing.Point(268, 203)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(106, 13)
        Me.Label306.TabIndex = 165
        Me.Label306.Text = "(1 if enabled, 0 if not)"
        '
        'Label336
        '
        Me.Label336.AutoSize = True
        Me.Label336.Location = New System.Drawing.Point(51, 122)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(108, 13)
        Me.Label336.TabIndex = 109
        Me.Label336.Text = "CFM Alarm OutDelay:"
        Me.Label336.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label307.Location = New System.Drawing.Point(268, 177)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(189, 13)
        Me.Label307.TabIndex = 164
        Me.Label307.Text = "(Alarm Triggers if CFM rises above this)"
        '
        'Label335
        '
        Me.Label335.AutoSize = True
        Me.Label335.Location = New System.Drawing.Point(42, 148)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(117, 13)
        Me.Label335.TabIndex = 110
        Me.Label335.Text = "CFM Alarm Lower Limit:"
        Me.Label335.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label308.Location = New System.Drawing.Point(268, 151)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(184, 13)
        Me.Label308.TabIndex = 163
        Me.Label308.Text = "(Alarm Triggers if CFM falls below this)"
        '
        'Label334
        '
        Me.Label334.AutoSize = True
        Me.Label334.Location = New System.Drawing.Point(42, 174)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(117, 13)
        Me.Label334.TabIndex = 111
        Me.Label334.Text = "CFM Alarm Upper Limit:"
        Me.Label334.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label309.Location = New System.Drawing.Point(268, 99)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(168, 13)
        Me.Label309.TabIndex = 162
        Me.Label309.Text = "(Delay before entering alarm state)"
        '
        'Label333
        '
        Me.Label333.AutoSize = True
        Me.Label333.Location = New System.Drawing.Point(56, 200)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(103, 13)
        Me.Label333.TabIndex = 112
        Me.Label333.Text = "CFM Alarm Enabled:"
        Me.Label333.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label313.Location = New System.Drawing.Point(268, 281)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(189, 13)
        Me.Label313.TabIndex = 168
        Me.Label313.Text = "(Alarm Triggers if CFM Deviates below)"
        '
        'Label332
        '
        Me.Label332.AutoSize = True
        Me.Label332.Location = New System.Drawing.Point(33, 226)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(126, 13)
        Me.Label332.TabIndex = 113
        Me.Label332.Text = "CFM Dev. Alarm InDelay:"
        Me.Label332.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label331
        '
        Me.Label331.AutoSize = True
        Me.Label331.Location = New System.Drawing.Point(25, 252)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(134, 13)
        Me.Label331.TabIndex = 114
        Me.Label331.Text = "CFM Dev. Alarm OutDelay:"
        Me.Label331.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label330
        '
        Me.Label330.AutoSize = True
        Me.Label330.Location = New System.Drawing.Point(16, 278)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(143, 13)
        Me.Label330.TabIndex = 115
        Me.Label330.Text = "CFM Dev. Alarm Lower Limit:"
        Me.Label330.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label329
        '
        Me.Label329.AutoSize = True
        Me.Label329.Location = New System.Drawing.Point(30, 330)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(129, 13)
        Me.Label329.TabIndex = 116
        Me.Label329.Text = "CFM Dev. Alarm Enabled:"
        Me.Label329.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label328
        '
        Me.Label328.AutoSize = True
        Me.Label328.Location = New System.Drawing.Point(68, 356)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(91, 13)
        Me.Label328.TabIndex = 117
        Me.Label328.Text = "FV Alarm InDelay:"
        Me.Label328.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.Location = New System.Drawing.Point(0, 668)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(159, 13)
        Me.Label316.TabIndex = 154
        Me.Label316.Text = "Sash Position Alarm Lower Limit:"
        Me.Label316.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg0CfmAlarmOutDelay
        '
        Me.tbAVC5_vavCfg0CfmAlarmOutDelay.Location = New System.Drawing.Point(162, 119)
        Me.tbAVC5_vavCfg0CfmAlarmOutDelay.Name = "tbAVC5_vavCfg0CfmAlarmOutDelay"
        Me.tbAVC5_vavCfg0CfmAlarmOutDelay.ReadOnly = True
        Me.tbAVC5_vavCfg0CfmAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg0CfmAlarmOutDelay.TabIndex = 122
        Me.tbAVC5_vavCfg0CfmAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.Location = New System.Drawing.Point(9, 642)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(150, 13)
        Me.Label317.TabIndex = 153
        Me.Label317.Text = "Sash Position Alarm OutDelay:"
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg0CfmAlarmLowerLimit
        '
        Me.tbAVC5_vavCfg0CfmAlarmLowerLimit.Location = New System.Drawing.Point(162, 145)
        Me.tbAVC5_vavCfg0CfmAlarmLowerLimit.Name = "tbAVC5_vavCfg0CfmAlarmLowerLimit"
        Me.tbAVC5_vavCfg0CfmAlarmLowerLimit.ReadOnly = True
        Me.tbAVC5_vavCfg0CfmAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg0CfmAlarmLowerLimit.TabIndex = 123
        Me.tbAVC5_vavCfg0CfmAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.Location = New System.Drawing.Point(17, 616)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(142, 13)
        Me.Label318.TabIndex = 152
        Me.Label318.Text = "Sash Position Alarm InDelay:"
        Me.Label318.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg0CfmAlarmUpperLimit
        '
        Me.tbAVC5_vavCfg0CfmAlarmUpperLimit.Location = New System.Drawing.Point(162, 171)
        Me.tbAVC5_vavCfg0CfmAlarmUpperLimit.Name = "tbAVC5_vavCfg0CfmAlarmUpperLimit"
        Me.tbAVC5_vavCfg0CfmAlarmUpperLimit.ReadOnly = True
        Me.tbAVC5_vavCfg0CfmAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg0CfmAlarmUpperLimit.TabIndex = 124
        Me.tbAVC5_vavCfg0CfmAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.Location = New System.Drawing.Point(17, 590)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(142, 13)
        Me.Label319.TabIndex = 151
        Me.Label319.Text = "FV Deviation Alarm Enabled:"
        Me.Label319.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg0CfmAlarmEnable
        '
        Me.tbAVC5_vavCfg0CfmAlarmEnable.Location = New System.Drawing.Point(162, 197)
        Me.tbAVC5_vavCfg0CfmAlarmEnable.Name = "tbAVC5_vavCfg0CfmAlarmEnable"
        Me.tbAVC5_vavCfg0CfmAlarmEnable.ReadOnly = True
        Me.tbAVC5_vavCfg0CfmAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg0CfmAlarmEnable.TabIndex = 125
        Me.tbAVC5_vavCfg0CfmAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Location = New System.Drawing.Point(3, 564)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(156, 13)
        Me.Label320.TabIndex = 150
        Me.Label320.Text = "FV Deviation Alarm Upper Limit:"
        Me.Label320.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg0CfmDevAlarmInDelay
        '
        Me.tbAVC5_vavCfg0CfmDevAlarmInDelay.Location = New System.Drawing.Point(162, 223)
        Me.tbAVC5_vavCfg0CfmDevAlarmInDelay.Name = "tbAVC5_vavCfg0CfmDevAlarmInDelay"
        Me.tbAVC5_vavCfg0CfmDevAlarmInDelay.ReadOnly = True
        Me.tbAVC5_vavCfg0CfmDevAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg0CfmDevAlarmInDelay.TabIndex = 126
        Me.tbAVC5_vavCfg0CfmDevAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label321
        '
        Me.Label321.AutoSize = True
        Me.Label321.Location = New System.Drawing.Point(3, 538)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(156, 13)
        Me.Label321.TabIndex = 149
        Me.Label321.Text = "FV Deviation Alarm Lower Limit:"
        Me.Label321.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg0CfmDevAlarmOutDelay
        '
        Me.tbAVC5_vavCfg0CfmDevAlarmOutDelay.Location = New System.Drawing.Point(162, 249)
        Me.tbAVC5_vavCfg0CfmDevAlarmOutDelay.Name = "tbAVC5_vavCfg0CfmDevAlarmOutDelay"
        Me.tbAVC5_vavCfg0CfmDevAlarmOutDelay.ReadOnly = True
        Me.tbAVC5_vavCfg0CfmDevAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg0CfmDevAlarmOutDelay.TabIndex = 127
        Me.tbAVC5_vavCfg0CfmDevAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label322
        '
        Me.Label322.AutoSize = True
        Me.Label322.Location = New System.Drawing.Point(12, 512)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(147, 13)
        Me.Label322.TabIndex = 148
        Me.Label322.Text = "FV Deviation Alarm OutDelay:"
        Me.Label322.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg0CfmDevAlarmLowerLimit
        '
        Me.tbAVC5_vavCfg0CfmDevAlarmLowerLimit.Location = New System.Drawing.Point(162, 275)
        Me.tbAVC5_vavCfg0CfmDevAlarmLowerLimit.Name = "tbAVC5_vavCfg0CfmDevAlarmLowerLimit"
        Me.tbAVC5_vavCfg0CfmDevAlarmLowerLimit.ReadOnly = True
        Me.tbAVC5_vavCfg0CfmDevAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg0CfmDevAlarmLowerLimit.TabIndex = 128
        Me.tbAVC5_vavCfg0CfmDevAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label323
        '
        Me.Label323.AutoSize = True
        Me.Label323.Location = New System.Drawing.Point(20, 486)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(139, 13)
        Me.Label323.TabIndex = 147
        Me.Label323.Text = "FV Deviation Alarm InDelay:"
        Me.Label323.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg0CfmDevAlarmEnabled
        '
        Me.tbAVC5_vavCfg0CfmDevAlarmEnabled.Location = New System.Drawing.Point(162, 327)
        Me.tbAVC5_vavCfg0CfmDevAlarmEnabled.Name = "tbAVC5_vavCfg0CfmDevAlarmEnabled"
        Me.tbAVC5_vavCfg0CfmDevAlarmEnabled.ReadOnly = True
        Me.tbAVC5_vavCfg0CfmDevAlarmEnabled.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg0CfmDevAlarmEnabled.TabIndex = 129
        Me.tbAVC5_vavCfg0CfmDevAlarmEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label324
        '
        Me.Label324.AutoSize = True
        Me.Label324.Location = New System.Drawing.Point(65, 460)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(94, 13)
        Me.Label324.TabIndex = 146
        Me.Label324.Text = "FV Alarm Enabled:"
        Me.Label324.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg0FvAlarmInDelay
        '
        Me.tbAVC5_vavCfg0FvAlarmInDelay.Location = New System.Drawing.Point(162, 353)
        Me.tbAVC5_vavCfg0FvAlarmInDelay.Name = "tbAVC5_vavCfg0FvAlarmInDelay"
        Me.tbAVC5_vavCfg0FvAlarmInDelay.ReadOnly = True
        Me.tbAVC5_vavCfg0FvAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg0FvAlarmInDelay.TabIndex = 130
        Me.tbAVC5_vavCfg0FvAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label325
        '
        Me.Label325.AutoSize = True
        Me.Label325.Location = New System.Drawing.Point(51, 434)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(108, 13)
        Me.Label325.TabIndex = 145
        Me.Label325.Text = "FV Alarm Upper Limit:"
        Me.Label325.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg0FvAlarmOutDelay
        '
        Me.tbAVC5_vavCfg0FvAlarmOutDelay.Location = New System.Drawing.Point(162, 379)
        Me.tbAVC5_vavCfg0FvAlarmOutDelay.Name = "tbAVC5_vavCfg0FvAlarmOutDelay"
        Me.tbAVC5_vavCfg0FvAlarmOutDelay.ReadOnly = True
        Me.tbAVC5_vavCfg0FvAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg0FvAlarmOutDelay.TabIndex = 131
        Me.tbAVC5_vavCfg0FvAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label326
        '
        Me.Label326.AutoSize = True
        Me.Label326.Location = New System.Drawing.Point(54, 408)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(105, 13)
        Me.Label326.TabIndex = 144
        Me.Label326.Text = "FV Alarm Lower Limit"
        Me.Label326.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg0FvAlarmLowerLimit
        '
        Me.tbAVC5_vavCfg0FvAlarmLowerLimit.Location = New System.Drawing.Point(162, 405)
        Me.tbAVC5_vavCfg0FvAlarmLowerLimit.Name = "tbAVC5_vavCfg0FvAlarmLowerLimit"
        Me.tbAVC5_vavCfg0FvAlarmLowerLimit.ReadOnly = True
        Me.tbAVC5_vavCfg0FvAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg0FvAlarmLowerLimit.TabIndex = 132
        Me.tbAVC5_vavCfg0FvAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label327
        '
        Me.Label327.AutoSize = True
        Me.Label327.Location = New System.Drawing.Point(60, 382)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(99, 13)
        Me.Label327.TabIndex = 143
        Me.Label327.Text = "FV Alarm OutDelay:"
        Me.Label327.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg0FvAlarmUpperLimit
        '
        Me.tbAVC5_vavCfg0FvAlarmUpperLimit.Location = New System.Drawing.Point(162, 431)
        Me.tbAVC5_vavCfg0FvAlarmUpperLimit.Name = "tbAVC5_vavCfg0FvAlarmUpperLimit"
        Me.tbAVC5_vavCfg0FvAlarmUpperLimit.ReadOnly = True
        Me.tbAVC5_vavCfg0FvAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg0FvAlarmUpperLimit.TabIndex = 133
        Me.tbAVC5_vavCfg0FvAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg0SashPositionAlarmLowerLimit
        '
        Me.tbAVC5_vavCfg0SashPositionAlarmLowerLimit.Location = New System.Drawing.Point(162, 665)
        Me.tbAVC5_vavCfg0SashPositionAlarmLowerLimit.Name = "tbAVC5_vavCfg0SashPositionAlarmLowerLimit"
        Me.tbAVC5_vavCfg0SashPositionAlarmLowerLimit.ReadOnly = True
        Me.tbAVC5_vavCfg0SashPositionAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg0SashPositionAlarmLowerLimit.TabIndex = 142
        Me.tbAVC5_vavCfg0SashPositionAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg0FvAlarmEnabled
        '
        Me.tbAVC5_vavCfg0FvAlarmEnabled.Location = New System.Drawing.Point(162, 457)
        Me.tbAVC5_vavCfg0FvAlarmEnabled.Name = "tbAVC5_vavCfg0FvAlarmEnabled"
        Me.tbAVC5_vavCfg0FvAlarmEnabled.ReadOnly = True
        Me.tbAVC5_vavCfg0FvAlarmEnabled.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg0FvAlarmEnabled.TabIndex = 134
        Me.tbAVC5_vavCfg0FvAlarmEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg0SashPositionAlarmOutDelay
        '
        Me.tbAVC5_vavCfg0SashPositionAlarmOutDelay.Location = New System.Drawing.Point(162, 639)
        Me.tbAVC5_vavCfg0SashPositionAlarmOutDelay.Name = "tbAVC5_vavCfg0SashPositionAlarmOutDelay"
        Me.tbAVC5_vavCfg0SashPositionAlarmOutDelay.ReadOnly = True
        Me.tbAVC5_vavCfg0SashPositionAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg0SashPositionAlarmOutDelay.TabIndex = 141
        Me.tbAVC5_vavCfg0SashPositionAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg0FvDevAlarmInDelay
        '
        Me.tbAVC5_vavCfg0FvDevAlarmInDelay.Location = New System.Drawing.Point(162, 483)
        Me.tbAVC5_vavCfg0FvDevAlarmInDelay.Name = "tbAVC5_vavCfg0FvDevAlarmInDelay"
        Me.tbAVC5_vavCfg0FvDevAlarmInDelay.ReadOnly = True
        Me.tbAVC5_vavCfg0FvDevAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg0FvDevAlarmInDelay.TabIndex = 135
        Me.tbAVC5_vavCfg0FvDevAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg0SashPositionAlarmInDelay
        '
        Me.tbAVC5_vavCfg0SashPositionAlarmInDelay.Location = New System.Drawing.Point(162, 613)
        Me.tbAVC5_vavCfg0SashPositionAlarmInDelay.Name = "tbAVC5_vavCfg0SashPositionAlarmInDelay"
        Me.tbAVC5_vavCfg0SashPositionAlarmInDelay.ReadOnly = True
        Me.tbAVC5_vavCfg0SashPositionAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg0SashPositionAlarmInDelay.TabIndex = 140
        Me.tbAVC5_vavCfg0SashPositionAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg0FvDevAlarmOutDelay
        '
        Me.tbAVC5_vavCfg0FvDevAlarmOutDelay.Location = New System.Drawing.Point(162, 509)
        Me.tbAVC5_vavCfg0FvDevAlarmOutDelay.Name = "tbAVC5_vavCfg0FvDevAlarmOutDelay"
        Me.tbAVC5_vavCfg0FvDevAlarmOutDelay.ReadOnly = True
        Me.tbAVC5_vavCfg0FvDevAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg0FvDevAlarmOutDelay.TabIndex = 136
        Me.tbAVC5_vavCfg0FvDevAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg0FvDevAlarmEnabled
        '
        Me.tbAVC5_vavCfg0FvDevAlarmEnabled.Location = New System.Drawing.Point(162, 587)
        Me.tbAVC5_vavCfg0FvDevAlarmEnabled.Name = "tbAVC5_vavCfg0FvDevAlarmEnabled"
        Me.tbAVC5_vavCfg0FvDevAlarmEnabled.ReadOnly = True
        Me.tbAVC5_vavCfg0FvDevAlarmEnabled.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg0FvDevAlarmEnabled.TabIndex = 139
        Me.tbAVC5_vavCfg0FvDevAlarmEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg0FvDevAlarmLowerLimit
        '
        Me.tbAVC5_vavCfg0FvDevAlarmLowerLimit.Location = New System.Drawing.Point(162, 535)
        Me.tbAVC5_vavCfg0FvDevAlarmLowerLimit.Name = "tbAVC5_vavCfg0FvDevAlarmLowerLimit"
        Me.tbAVC5_vavCfg0FvDevAlarmLowerLimit.ReadOnly = True
        Me.tbAVC5_vavCfg0FvDevAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg0FvDevAlarmLowerLimit.TabIndex = 137
        Me.tbAVC5_vavCfg0FvDevAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg0FvDevAlarmUpperLimit
        '
        Me.tbAVC5_vavCfg0FvDevAlarmUpperLimit.Location = New System.Drawing.Point(162, 561)
        Me.tbAVC5_vavCfg0FvDevAlarmUpperLimit.Name = "tbAVC5_vavCfg0FvDevAlarmUpperLimit"
        Me.tbAVC5_vavCfg0FvDevAlarmUpperLimit.ReadOnly = True
        Me.tbAVC5_vavCfg0FvDevAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg0FvDevAlarmUpperLimit.TabIndex = 138
        Me.tbAVC5_vavCfg0FvDevAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label342
        '
        Me.Label342.Location = New System.Drawing.Point(159, 619)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(100, 152)
        Me.Label342.TabIndex = 398
        '
        'tpAVC5_vavCfg1
        '
        Me.tpAVC5_vavCfg1.AutoScroll = True
        Me.tpAVC5_vavCfg1.AutoScrollMargin = New System.Drawing.Size(0, 20)
        Me.tpAVC5_vavCfg1.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label799)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label800)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.tbAVC5_vavCfg1RelayInverted)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label355)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label356)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label357)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label358)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label359)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label360)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.tbAVC5_vavCfg1SashPositionAlarmEnabled)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.tbAVC5_vavCfg1SashPositionAlarmUpperLimit)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label361)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label362)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.tbAVC5_vavCfg1SashPositionAlarmLowerLimit)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.tbAVC5_vavCfg1SashPositionAlarmOutDelay)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label49)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label250)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label251)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label252)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label253)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label254)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label255)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label256)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label257)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label258)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label259)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.tbAVC5_vavCfg1CfmDevAlarmUpperLimit)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label260)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label261)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label262)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label263)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.tbAVC5_vavCfg1CfmMaxVol)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label264)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label265)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label266)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label267)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label268)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.tbAVC5_vavCfg1Setpoint)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label269)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.tbAVC5_vavCfg1CfmMinVol)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label270)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.tbAVC5_vavCfg1CfmAlarmInDelay)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label271)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label272)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label273)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label274)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label275)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label276)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label277)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label278)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label279)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label280)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label281)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label282)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label283)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label284)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label285)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label286)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.tbAVC5_vavCfg1CfmAlarmOutDelay)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.tbAVC5_vavCfg1CfmAlarmLowerLimit)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label287)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.tbAVC5_vavCfg1CfmAlarmUpperLimit)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label288)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.tbAVC5_vavCfg1CfmAlarmEnabled)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label289)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.tbAVC5_vavCfg1CfmDevAlarmInDelay)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label290)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.tbAVC5_vavCfg1CfmDevAlarmOutDelay)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label291)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.tbAVC5_vavCfg1CfmDevAlarmLowerLimit)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label292)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.tbAVC5_vavCfg1CfmDevAlarmEnabled)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label293)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.tbAVC5_vavCfg1FvAlarmInDelay)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label294)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.tbAVC5_vavCfg1FvAlarmOutDelay)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label295)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.tbAVC5_vavCfg1FvAlarmLowerLimit)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label341)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.tbAVC5_vavCfg1FvAlarmUpperLimit)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.tbAVC5_vavCfg1FvAlarmEnabled)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.tbAVC5_vavCfg1FvDevAlarmInDelay)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.tbAVC5_vavCfg1SashPositionAlarmInDelay)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.tbAVC5_vavCfg1FvDevAlarmOutDelay)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.tbAVC5_vavCfg1FvDevAlarmEnabled)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.tbAVC5_vavCfg1FvDevAlarmLowerLimit)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.tbAVC5_vavCfg1FvDevAlarmUpperLimit)
        Me.tpAVC5_vavCfg1.Controls.Add(Me.Label354)
        Me.tpAVC5_vavCfg1.Location = New System.Drawing.Point(4, 25)
        Me.tpAVC5_vavCfg1.Name = "tpAVC5_vavCfg1"
        Me.tpAVC5_vavCfg1.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC5_vavCfg1.Size = New System.Drawing.Size(501, 571)
        Me.tpAVC5_vavCfg1.TabIndex = 5
        Me.tpAVC5_vavCfg1.Text = "State 2"
        '
        'Label799
        '
        Me.Label799.AutoSize = True
        Me.Label799.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label799.Location = New System.Drawing.Point(268, 746)
        Me.Label799.Name = "Label799"
        Me.Label799.Size = New System.Drawing.Size(107, 13)
        Me.Label799.TabIndex = 401
        Me.Label799.Text = "(Inverts Alarm States)"
        '
        'Label800
        '
        Me.Label800.AutoSize = True
        Me.Label800.Location = New System.Drawing.Point(80, 746)
        Me.Label800.Name = "Label800"
        Me.Label800.Size = New System.Drawing.Size(79, 13)
        Me.Label800.TabIndex = 400
        Me.Label800.Text = "Relay Inverted:"
        Me.Label800.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg1RelayInverted
        '
        Me.tbAVC5_vavCfg1RelayInverted.Location = New System.Drawing.Point(162, 743)
        Me.tbAVC5_vavCfg1RelayInverted.Name = "tbAVC5_vavCfg1RelayInverted"
        Me.tbAVC5_vavCfg1RelayInverted.ReadOnly = True
        Me.tbAVC5_vavCfg1RelayInverted.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg1RelayInverted.TabIndex = 399
        Me.tbAVC5_vavCfg1RelayInverted.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label355
        '
        Me.Label355.AutoSize = True
        Me.Label355.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label355.Location = New System.Drawing.Point(268, 720)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(106, 13)
        Me.Label355.TabIndex = 273
        Me.Label355.Text = "(1 if enabled, 0 if not)"
        '
        'Label356
        '
        Me.Label356.AutoSize = True
        Me.Label356.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label356.Location = New System.Drawing.Point(268, 694)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(193, 13)
        Me.Label356.TabIndex = 272
        Me.Label356.Text = "(Alarm Triggers if Sash Deviates above)"
        '
        'Label357
        '
        Me.Label357.AutoSize = True
        Me.Label357.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label357.Location = New System.Drawing.Point(268, 668)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(191, 13)
        Me.Label357.TabIndex = 271
        Me.Label357.Text = "(Alarm Triggers if Sash Deviates below)"
        '
        'Label358
        '
        Me.Label358.AutoSize = True
        Me.Label358.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label358.Location = New System.Drawing.Point(268, 642)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(160, 13)
        Me.Label358.TabIndex = 270
        Me.Label358.Text = "(Delay before exiting alarm state)"
        '
        'Label359
        '
        Me.Label359.AutoSize = True
        Me.Label359.Location = New System.Drawing.Point(14, 720)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(145, 13)
        Me.Label359.TabIndex = 269
        Me.Label359.Text = "Sash Position Alarm Enabled:"
        Me.Label359.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label360
        '
        Me.Label360.AutoSize = True
        Me.Label360.Location = New System.Drawing.Point(0, 694)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(159, 13)
        Me.Label360.TabIndex = 268
        Me.Label360.Text = "Sash Position Alarm Upper Limit:"
        Me.Label360.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg1SashPositionAlarmEnabled
        '
        Me.tbAVC5_vavCfg1SashPositionAlarmEnabled.Location = New System.Drawing.Point(162, 717)
        Me.tbAVC5_vavCfg1SashPositionAlarmEnabled.Name = "tbAVC5_vavCfg1SashPositionAlarmEnabled"
        Me.tbAVC5_vavCfg1SashPositionAlarmEnabled.ReadOnly = True
        Me.tbAVC5_vavCfg1SashPositionAlarmEnabled.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg1SashPositionAlarmEnabled.TabIndex = 267
        Me.tbAVC5_vavCfg1SashPositionAlarmEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg1SashPositionAlarmUpperLimit
        '
        Me.tbAVC5_vavCfg1SashPositionAlarmUpperLimit.Location = New System.Drawing.Point(162, 691)
        Me.tbAVC5_vavCfg1SashPositionAlarmUpperLimit.Name = "tbAVC5_vavCfg1SashPositionAlarmUpperLimit"
        Me.tbAVC5_vavCfg1SashPositionAlarmUpperLimit.ReadOnly = True
        Me.tbAVC5_vavCfg1SashPositionAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg1SashPositionAlarmUpperLimit.TabIndex = 266
        Me.tbAVC5_vavCfg1SashPositionAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label361
        '
        Me.Label361.AutoSize = True
        Me.Label361.Location = New System.Drawing.Point(0, 668)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(159, 13)
        Me.Label361.TabIndex = 265
        Me.Label361.Text = "Sash Position Alarm Lower Limit:"
        Me.Label361.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label362
        '
        Me.Label362.AutoSize = True
        Me.Label362.Location = New System.Drawing.Point(9, 642)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(150, 13)
        Me.Label362.TabIndex = 264
        Me.Label362.Text = "Sash Position Alarm OutDelay:"
        Me.Label362.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg1SashPositionAlarmLowerLimit
        '
        Me.tbAVC5_vavCfg1SashPositionAlarmLowerLimit.Location = New System.Drawing.Point(162, 665)
        Me.tbAVC5_vavCfg1SashPositionAlarmLowerLimit.Name = "tbAVC5_vavCfg1SashPositionAlarmLowerLimit"
        Me.tbAVC5_vavCfg1SashPositionAlarmLowerLimit.ReadOnly = True
        Me.tbAVC5_vavCfg1SashPositionAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg1SashPositionAlarmLowerLimit.TabIndex = 263
        Me.tbAVC5_vavCfg1SashPositionAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_vavCfg1SashPositionAlarmOutDelay
        '
        Me.tbAVC5_vavCfg1SashPositionAlarmOutDelay.Location = New System.Drawing.Point(162, 639)
        Me.tbAVC5_vavCfg1SashPositionAlarmOutDelay.Name = "tbAVC5_vavCfg1SashPositionAlarmOutDelay"
        Me.tbAVC5_vavCfg1SashPositionAlarmOutDelay.ReadOnly = True
        Me.tbAVC5_vavCfg1SashPositionAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg1SashPositionAlarmOutDelay.TabIndex = 262
        Me.tbAVC5_vavCfg1SashPositionAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(268, 564)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(182, 13)
        Me.Label49.TabIndex = 260
        Me.Label49.Text = "(Alarm Triggers if FV Deviates above)"
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label250.Location = New System.Drawing.Point(268, 616)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(168, 13)
        Me.Label250.TabIndex = 259
        Me.Label250.Text = "(Delay before entering alarm state)"
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.Location = New System.Drawing.Point(268, 590)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(106, 13)
        Me.Label251.TabIndex = 258
        Me.Label251.Text = "(1 if enabled, 0 if not)"
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.Location = New System.Drawing.Point(268, 538)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(180, 13)
        Me.Label252.TabIndex = 257
        Me.Label252.Text = "(Alarm Triggers if FV Deviates below)"
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label253.Location = New System.Drawing.Point(268, 434)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(182, 13)
        Me.Label253.TabIndex = 256
        Me.Label253.Text = "(Alarm Triggers if FV Deviates above)"
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label254.Location = New System.Drawing.Point(268, 512)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(160, 13)
        Me.Label254.TabIndex = 255
        Me.Label254.Text = "(Delay before exiting alarm state)"
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
